using System;
using System.Collections;
using System.ComponentModel;
using System.ComponentModel.Design;
using System.Reflection;
using DevExpress.ExpressApp.AuditTrail;
using DevExpress.ExpressApp.AuditTrail.Design;
using DevExpress.ExpressApp.Design;
using DevExpress.Persistent.AuditTrail;
namespace DesignHost {
	/// <summary>
	/// The audit data type the audit trail designer finds among the loaded assemblies.
	/// </summary>
	public class AuditDataItem : IBaseAuditDataItemPersistent {
	}
	static class Program {
		static readonly Assembly parts = typeof(AuditTrailDesigner).Assembly;
		// Creates a designer by full type name, as a designer host does (some are internal),
		// and initializes it on a new component.
		static ComponentDesigner CreateDesigner(string typeName, IComponent component) {
			ComponentDesigner designer = (ComponentDesigner)Activator.CreateInstance(parts.GetType(typeName, true), true);
			designer.Initialize(component);
			designer.InitializeNewComponent(new Hashtable());
			return designer;
		}
		static void Main() {
			foreach (string typeName in new string[] {
				"DevExpress.ExpressApp.HtmlPropertyEditor.Web.Design.HtmlPropertyEditorAspNetModuleDesigner",
				"DevExpress.ExpressApp.PivotChart.Web.Design.PivotChartWebDesigner",
				"DevExpress.ExpressApp.Reports.Web.Design.ReportsWebDesigner"
			}) {
				AspNetModuleDesignerBase designer = (AspNetModuleDesignerBase)CreateDesigner(typeName, new Component());
				Console.WriteLine("{0}: skin files {1}", designer.GetType().Name, string.Join(", ", designer.SkinFiles));
			}
			AuditTrailModule module = new AuditTrailModule();
			CreateDesigner("DevExpress.ExpressApp.AuditTrail.Design.AuditTrailDesigner", module);
			Console.WriteLine("AuditTrailDesigner: audit data type {0}", module.AuditDataItemPersistentType);
		}
	}
}
