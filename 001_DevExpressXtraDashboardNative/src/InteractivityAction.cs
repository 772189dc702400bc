/*
 * Lists three interactivity modes; None is 0 and is therefore the default value.
 */
namespace DevExpress.XtraDashboard.Native {
	public enum InteractivityAction {
		None,
		DrillDown,
		MasterFilter
	}
}
