/*
 * Declares small enums and one static class of int constants for the Native namespace. No enum
 * member has an explicit value, so each value is its position, and each enum's first member is its
 * default.
 */
using System;
namespace DevExpress.XtraDashboard.Native {
	public enum ContentArrangementOptions {
		Default,
		AlignCenter,
		IgnoreProportions
	}
	public enum ContentProviderChangeReason { ItemProperties, Data }
	/// <summary>
	/// Dashboard is 0 and DashboardItem is 1. As const fields, these values are copied into
	/// referencing code at compile time, so changing one means rebuilding those callers.
	/// </summary>
	public static class DashboardBarDockColumns {
		public const int Dashboard = 0;
		public const int DashboardItem = 1;
	}
	public enum DataFieldsBrowserGroupType {
		Text,
		DateTime,
		Bool,
		Integer,
		Float,
		Decimal,
		Custom,
		DataSource,
		Complex,
		List,
		Unknown
	}
	public enum DragAreaHistoryItemOperation {
		Insert,
		Set,
		Remove,
		BeginMove,
		EndMove,
		InsertGroup,
		RemoveGroup,
		CustomSectionOperation,
		CustomOptionsOperation
	}
	public enum DragItemSizeState {
		Normal,
		ShrunkFromPrevious,
		ShrunkFromNext
	}
	public enum DragItemState {
		Normal,
		Hot,
		Selected,
		DropTarget,
		PlaceHolder,
		PlaceHolderDropDestination
	}
	public enum GaugeTheme {
		Default,
		White,
		DarkNight,
		DeepFire,
		IceColdZone,
		GothicMat,
		ShiningDark,
		AfricaSunset,
		Mechanical,
		SilverBlur,
		PureDark,
		CleanWhite,
		SportCar,
		Military,
		Retro,
		Disco
	}
	public enum OptionsButtonState {
		Normal,
		Hot,
		Selected
	}
}
