/*
 * Web module designer, kept out of the toolbox, whose override reports one skin file: the pivot
 * grid skin.
 */
using System.ComponentModel;
using System.Drawing.Design;





using DevExpress.ExpressApp.Design;

namespace DevExpress.ExpressApp.PivotChart.Web.Design {
    [ToolboxItem(false)]
    class PivotChartWebDesigner : AspNetModuleDesignerBase {
        protected override string[] GetSkinFileNames() {
            return new[] { "ASPxPivotGrid.skin" };
        }
    }
}
