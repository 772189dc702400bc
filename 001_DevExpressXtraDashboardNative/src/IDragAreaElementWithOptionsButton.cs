/*
 * Lets a drag-area element take an OptionsButtonState, returning a bool, and show a popup for a
 * DragAreaControl.
 */
namespace DevExpress.XtraDashboard.Native {
	public interface IDragAreaElementWithOptionsButton {
		bool SetOptionsButtonState(OptionsButtonState state);
		void ShowPopup(DragAreaControl dragArea);
	}
}
