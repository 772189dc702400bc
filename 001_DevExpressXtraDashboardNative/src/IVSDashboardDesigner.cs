/*
 * Exposes a read-only SourceDirectory string from any designer that implements it.
 */
namespace DevExpress.XtraDashboard.Native {
	public interface IVSDashboardDesigner {
		string SourceDirectory { get; }
	}
}
