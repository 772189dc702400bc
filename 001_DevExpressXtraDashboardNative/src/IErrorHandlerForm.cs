/*
 * Extends IErrorHandler with an Initialize step that supplies an owner window and a look-and-feel.
 */
using DevExpress.DashboardCommon.Native;
using DevExpress.LookAndFeel;
using System.Windows.Forms;
namespace DevExpress.XtraDashboard.Native {
	public interface IErrorHandlerForm : IErrorHandler {
		void Initialize(IWin32Window owner, UserLookAndFeel lookAndFeel);
	}
}
