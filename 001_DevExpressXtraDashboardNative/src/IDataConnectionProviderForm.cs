/*
 * Extends the connection-parameters provider with an Initialize step that takes a viewer and a
 * wait-form activator.
 */
using DevExpress.DashboardCommon.DB;
using DevExpress.DashboardCommon.Native;
namespace DevExpress.XtraDashboard.Native {
	public interface IDataConnectionProviderForm : IDataConnectionParametersProvider {
		void Initialize(DashboardViewer viewer, IWaitFormActivator waitformActivator);
	}
}
