/*
 * Declares an internal version-string constant and a web module designer, hidden from the toolbox,
 * whose override returns two skin file names.
 */
using System.ComponentModel;
using DevExpress.ExpressApp.Design;

namespace DevExpress.ExpressApp.Utils {
	internal class Consts {
		public const string FileVersion = "12.2.8.0";
	}
}

namespace DevExpress.ExpressApp.Reports.Web.Design {
	[ToolboxItem(false)]
	public class ReportsWebDesigner : AspNetModuleDesignerBase {
		/// <summary>
		/// A new array is built on each call, so a caller changing it does not affect later calls.
		/// </summary>
		protected override string[] GetSkinFileNames() {
			return new string[] { "ReportToolbar.skin", "ReportViewer.skin" };
		}
	}
}
