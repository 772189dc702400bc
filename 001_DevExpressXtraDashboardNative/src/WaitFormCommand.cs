/*
 * Lists five wait-form commands, numbered 0 to 4 in declaration order.
 */
namespace DevExpress.XtraDashboard.Native {
	public enum WaitFormCommand {
		SetWaitFormObject,
		EnableDescription,
		ShowCancelButton,
		SetPosition,
		EnableCancelButton
	}
}
