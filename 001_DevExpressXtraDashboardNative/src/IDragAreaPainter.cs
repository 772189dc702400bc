/*
 * Layers a section indent and a header color over a base painter contract that supplies an
 * ObjectPainter and horizontal margins.
 */
using DevExpress.Utils.Drawing;
using System.Drawing;
namespace DevExpress.XtraDashboard.Native {
	public interface IDragAreaPainter : IDragAreaPainterBase {
		int SectionIndent { get; }
		Color SectionHeaderColor { get; }
	}
	public interface IDragAreaPainterBase {
		ObjectPainter ObjectPainter { get; }
		int HorizontalMargins { get; }
	}
}
