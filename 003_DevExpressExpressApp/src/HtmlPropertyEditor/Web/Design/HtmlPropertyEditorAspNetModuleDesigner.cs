/*
 * Defines a designer for the HTML property editor's ASP.NET module, hidden from the toolbox, whose
 * only customization is the list of skin files it supplies.
 */
using System.ComponentModel;
using DevExpress.ExpressApp.Design;
namespace DevExpress.ExpressApp.HtmlPropertyEditor.Web.Design {
	[ToolboxItem(false)]
	internal class HtmlPropertyEditorAspNetModuleDesigner : AspNetModuleDesignerBase {
		/// <summary>
		/// Returns a new array naming two skin files, one for the HTML editor and one for the spell
		/// checker.
		/// </summary>
		protected override string[] GetSkinFileNames() {
			return new string[] {
				"ASPxHtmlEditor.skin",
				"ASPxSpellChecker.skin"
			};
		}
	}
}
