/*
 * Declares four internal enums for result state, scroll axes, scroll unit and positioning
 * direction; each enum's first member is its default.
 */
namespace DevExpress.XtraDashboard.Native {
	enum ResultType {
		Warning,
		Good,
		Bad
	}
	enum ScrollMode {
		None,
		Vertical,
		Horizontal,
		Both
	}
	enum ScrollType { ByPixel, ByItem }
	enum PositioningDirection {
		Vertical,
		Horizontal
	}
}
