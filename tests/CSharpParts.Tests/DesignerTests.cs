/*
 * Checks that each module designer, created by full type name from the audit trail designer's
 * assembly and then run through Initialize and InitializeNewComponent as a design host would,
 * leaves the expected result: web designers record their skin files, and the audit trail designer
 * sets the module's audit data type.
 */
using System;
using System.Collections;
using System.ComponentModel;
using System.ComponentModel.Design;
using DevExpress.ExpressApp.AuditTrail;
using DevExpress.ExpressApp.AuditTrail.Design;
using DevExpress.ExpressApp.Design;
using DevExpress.Persistent.AuditTrail;
using Xunit;
namespace CSharpParts.Tests {
	/// <summary>
	/// The audit trail test expects the designer to assign this class as the module's audit data
	/// type.
	/// </summary>
	public class TestAuditDataItem : IBaseAuditDataItemPersistent {
	}
	/// <summary>
	/// Each designer runs as a design host calls it: created by type name, initialized on a new
	/// component, then InitializeNewComponent.
	/// </summary>
	public class DesignerTests {
		static ComponentDesigner Run(string typeName, IComponent component) {
			// Passing true makes GetType throw on an unknown name instead of returning null.
			Type type = typeof(AuditTrailDesigner).Assembly.GetType("DevExpress.ExpressApp." + typeName, true);
			// True allows a non-public constructor.
			ComponentDesigner designer = (ComponentDesigner)Activator.CreateInstance(type, true);
			designer.Initialize(component);
			// For web designers this call, after Initialize, is what fills SkinFiles.
			designer.InitializeNewComponent(new Hashtable());
			return designer;
		}
		[Theory]
		[InlineData("HtmlPropertyEditor.Web.Design.HtmlPropertyEditorAspNetModuleDesigner", "ASPxHtmlEditor.skin", "ASPxSpellChecker.skin")]
		[InlineData("PivotChart.Web.Design.PivotChartWebDesigner", "ASPxPivotGrid.skin")]
		[InlineData("Reports.Web.Design.ReportsWebDesigner", "ReportToolbar.skin", "ReportViewer.skin")]
		public void WebDesignerHandsOnItsSkinFiles(string typeName, params string[] skinFiles) {
			AspNetModuleDesignerBase designer = (AspNetModuleDesignerBase)Run(typeName, new Component());
			// Order and count both matter, so skin names must be listed as the designer returns
			// them.
			Assert.Equal(skinFiles, designer.SkinFiles);
		}
		[Fact]
		public void AuditTrailDesignerAssignsTheAuditDataTypeFound() {
			AuditTrailModule module = new AuditTrailModule();
			Run("AuditTrail.Design.AuditTrailDesigner", module);
			Assert.Equal(typeof(TestAuditDataItem), module.AuditDataItemPersistentType);
		}
	}
}
