/*
 * Adds two contracts on IDragAreaPainterBase: a group painter with group, item and button indents
 * and a drop-indicator color, and an options-button painter that maps given bounds to actual
 * bounds.
 */
using DevExpress.Utils;
using DevExpress.Utils.Drawing;
using System.Drawing;
namespace DevExpress.XtraDashboard.Native {
	public interface IDragGroupPainter : IDragAreaPainterBase {
		int GroupIndent { get; }
		int ItemIndent { get; }
		int ButtonIndent { get; }
		Color DropIndicatorColor { get; }
	}
	public interface IDragItemOptionsButtonPainter : IDragAreaPainterBase {
		Rectangle GetActualBounds(Rectangle bounds);
	}
}
