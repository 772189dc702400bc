/*
 * Describes an undoable step with a caption, whose Undo and Redo each receive the
 * DashboardDesigner to act on.
 */
namespace DevExpress.XtraDashboard.Native {
	public interface IHistoryItem {
		string Caption { get; }
		void Undo(DashboardDesigner designer);
		void Redo(DashboardDesigner designer);
	}
}
