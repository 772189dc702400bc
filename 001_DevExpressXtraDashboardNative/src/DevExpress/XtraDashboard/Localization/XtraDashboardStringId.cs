/*
 * Declares one public enum of 424 members with no explicit values, so each member's value is its
 * position in declaration order, from MenuDimensionSortBy at 0 to ConnectionErrorFormDetailPattern
 * at 423. Members are grouped by name prefix: Menu, FileFilter, Tooltip, Message, Wizard,
 * QueryDesignControl, JoinEditor, DashboardDesigner, Ribbon, Command, HistoryItem, Recent, Delta,
 * NumericFormat, DateTimeFormat and others. Many Command members come as a Caption followed by its
 * Description. Because the values are positional, the order of the members is part of each
 * member's numeric identity.
 */
namespace DevExpress.XtraDashboard.Localization {
	#region XtraDashboardStringId
	/// <summary>
	/// The underlying type is int by default. default(XtraDashboardStringId), and any unassigned
	/// field of this type, equals MenuDimensionSortBy because that member is 0. Inserting, removing
	/// or reordering a member renumbers every member after it, so an integer kept in place of a
	/// name would then mean a different member. Appending after ConnectionErrorFormDetailPattern
	/// leaves all existing values as they are.
	/// </summary>
	public enum XtraDashboardStringId {
		/// <summary>
		/// This is the first member, with value 0; MenuMore is 1 and MenuDateTimeFormatFormat is 2.
		/// </summary>
		MenuDimensionSortBy,
		MenuMore,
		MenuDateTimeFormatFormat,
		/// <summary>
		/// The FileFilter members take 3 to 5 and the Tooltip members take 6 to 8.
		/// </summary>
		FileFilterAll,
		FileFilterDashboards,
		FileFilterAllImages,
		TooltipGroupByType,
		TooltipSortAscending,
		TooltipSortDescending,
		MessageBoxWarningTitle,
		MessageBoxErrorTitle,
		MessageNullDashboard,
		/// <summary>
		/// Each group starts at the count of members declared before it. For example, 12 members
		/// precede WizardCustomConnectionString, so it is 12. The Wizard members run 12 to 17 and
		/// the QueryDesignControl members 18 to 24.
		/// </summary>
		WizardCustomConnectionString,
		WizardDataSourceNameExistsMessage,
		WizardDataConnectionNameExistsMessage,
		WizardCannotConnectMessage,
		WizardCannotRetrieveDatabasesMessage,
		WizardDataSourceCreatedMessage,
		QueryDesignControlRemoveTables,
		QueryDesignControlExpressionChanged,
		QueryDesignControlNoSelection,
		QueryDesignControlAliasAlreadyExists,
		QueryDesignControlTableNameEmpty,
		QueryDesignControlTableNameAlreadyExists,
		QueryDesignControlDataPreviewCaption,
		/// <summary>
		/// ConnectingToDatabaseMessage is 25, apart from the Wizard group; the three PasswordForm
		/// members follow at 26 to 28.
		/// </summary>
		ConnectingToDatabaseMessage,
		PasswordFormProvider,
		PasswordFormServer,
		PasswordFormDatabase,
		/// <summary>
		/// The JoinEditor members hold 29 to 37. The six operators keep the order Equal, NotEqual,
		/// Greater, GreaterOrEqual, Less, LessOrEqual, at 31 to 36.
		/// </summary>
		JoinEditorEmptyColumnText,
		JoinEditorEmptyTableText,
		JoinEditorEqualOperator,
		JoinEditorNotEqualOperator,
		JoinEditorGreaterOperator,
		JoinEditorGreaterOrEqualOperator,
		JoinEditorLessOperator,
		JoinEditorLessOrEqualOperator,
		JoinEditorFillAllFieldsException,
		/// <summary>
		/// The DashboardDesigner members begin at 38. The Message and error members after them run
		/// to 52; for example, DashboardOpeningError is 48 and DashboardSavingError is 50.
		/// </summary>
		DashboardDesignerCaption,
		DashboardDesignerDefaultDashboardName,
		DashboardDesignerUnableCreateRibbonMessage,
		DashboardDesignerUnableCreateBarsMessage,
		DashboardDesignerConfirmSaveMessage,
		DashboardDesignerDataReducedMessage,
		MessageFileNotFound,
		MessageConfirmUnpinnedItemsRemove,
		MessageDashboardItemAlreadyExists,
		DashboardViewerEmptyDesignerMessage,
		DashboardOpeningError,
		DashboardLoadingError,
		DashboardSavingError,
		DashboardErrorFormDatasourceInitializationText,
		DashboardErrorFormFileOpenText,
		BarDashboardCaption,
		/// <summary>
		/// There are nine RibbonPageCategory names at 54 to 62, for Pivot, Grid, Chart, Pies,
		/// Gauges, Cards, Image, TextBox and RangeFilter. The CommandInsert pairs below repeat
		/// these same nine kinds in the same order.
		/// </summary>
		RibbonPageCategoryPivotToolsName,
		RibbonPageCategoryGridToolsName,
		RibbonPageCategoryChartToolsName,
		RibbonPageCategoryPiesToolsName,
		RibbonPageCategoryGaugesToolsName,
		RibbonPageCategoryCardsToolsName,
		RibbonPageCategoryImageToolsName,
		RibbonPageCategoryTextBoxToolsName,
		RibbonPageCategoryRangeFilterToolsName,
		/// <summary>
		/// The RibbonPage captions take 63 to 68 and the RibbonGroup captions 69 to 90.
		/// </summary>
		RibbonPageDashboardCaption,
		RibbonPageDataCaption,
		RibbonPageLayoutAndStyleCaption,
		RibbonPageImageOptionsCaption,
		RibbonPageTextBoxFormatCaption,
		RibbonPageRangeFilterStyleCaption,
		RibbonGroupFileCaption,
		RibbonGroupHistoryCaption,
		RibbonGroupDataSourceCaption,
		RibbonGroupInsertCaption,
		RibbonGroupItemsCaption,
		RibbonGroupSkinsCaption,
		RibbonGroupFilteringCaption,
		RibbonGroupMasterFilterCaption,
		RibbonGroupDrillDownCaption,
		RibbonGroupContentArrangementCaption,
		RibbonGroupGridCellsCaption,
		RibbonGroupChartLayoutCaption,
		RibbonGroupChartSeriesTypeCaption,
		RibbonGroupPieStyleCaption,
		RibbonGroupPieLabelsCaption,
		RibbonGroupGaugeStyleCaption,
		RibbonGroupImageOpenCaption,
		RibbonGroupImageSizeModeCaption,
		RibbonGroupImageAlignmentCaption,
		RibbonGroupTextBoxSettingsCaption,
		RibbonGroupRangeFilterSeriesTypeCaption,
		RibbonGroupFormatCaption,
		/// <summary>
		/// From here most Command members pair a Caption with the Description declared right after
		/// it, so the description is the caption plus one: CommandNewDashboardCaption is 91 and
		/// CommandNewDashboardDescription is 92. This +1 rule breaks wherever a caption has several
		/// descriptions or none.
		/// </summary>
		CommandNewDashboardCaption,
		CommandNewDashboardDescription,
		CommandOpenDashboardCaption,
		CommandOpenDashboardDescription,
		CommandSaveDashboardCaption,
		CommandSaveDashboardDescription,
		CommandSaveAsDashboardCaption,
		CommandSaveAsDashboardDescription,
		CommandUndoCaption,
		CommandUndoDescription,
		CommandRedoCaption,
		CommandRedoDescription,
		CommandNewDataSourceCaption,
		CommandNewDataSourceDescription,
		CommandEditDataSourceCaption,
		CommandEditDataSourceDescription,
		CommandDeleteDataSourceCaption,
		CommandDeleteDataSourceDescription,
		CommandSetCurrencyCultureCaption,
		CommandSetCurrencyCultureDescription,
		/// <summary>
		/// The nine CommandInsert pairs run from 111, CommandInsertPivotCaption, to 128,
		/// CommandInsertRangeFilterDescription.
		/// </summary>
		CommandInsertPivotCaption,
		CommandInsertPivotDescription,
		CommandInsertGridCaption,
		CommandInsertGridDescription,
		CommandInsertChartCaption,
		CommandInsertChartDescription,
		CommandInsertPiesCaption,
		CommandInsertPiesDescription,
		CommandInsertGaugesCaption,
		CommandInsertGaugesDescription,
		CommandInsertCardsCaption,
		CommandInsertCardsDescription,
		CommandInsertImageCaption,
		CommandInsertImageDescription,
		CommandInsertTextBoxCaption,
		CommandInsertTextBoxDescription,
		CommandInsertRangeFilterCaption,
		CommandInsertRangeFilterDescription,
		CommandDuplicateItemCaption,
		CommandDuplicateItemDescription,
		CommandDeleteItemCaption,
		CommandDeleteItemDescription,
		CommandEditNamesCaption,
		CommandEditNamesDescription,
		CommandShowCaptionCaption,
		CommandShowCaptionDescription,
		CommandEditFilterCaption,
		CommandEditFilterDescription,
		CommandClearFilterCaption,
		CommandClearFilterDescription,
		/// <summary>
		/// One caption has three descriptions. CommandMasterFilterCaption is 141, and the Grid,
		/// Gauges and Cards descriptions follow at 142, 143 and 144.
		/// </summary>
		CommandMasterFilterCaption,
		CommandGridMasterFilterDescription,
		CommandGaugesMasterFilterDescription,
		CommandCardsMasterFilterDescription,
		/// <summary>
		/// The FilterBySeries and FilterByArguments captions each take a Chart and a Pie
		/// description. So the Pie description is the caption plus two:
		/// CommandFilterBySeriesCaption is 145 and CommandPieFilterBySeriesDescription is 147.
		/// After this, captions no longer fall on odd values; CommandFilterByArgumentsCaption is
		/// 148.
		/// </summary>
		CommandFilterBySeriesCaption,
		CommandChartFilterBySeriesDescription,
		CommandPieFilterBySeriesDescription,
		CommandFilterByArgumentsCaption,
		CommandChartFilterByArgumentsDescription,
		CommandPieFilterByArgumentsDescription,
		CommandCrossDataSourceFilteringCaption,
		CommandCrossDataSourceFilteringDescription,
		CommandIgnoreMasterFiltersCaption,
		CommandIgnoreMasterFiltersDescription,
		/// <summary>
		/// The drill-down members repeat the master-filter shape. CommandDrillDownCaption, at 155,
		/// has Grid, Gauges and Cards descriptions, and the series and argument captions each carry
		/// Chart and Pie descriptions.
		/// </summary>
		CommandDrillDownCaption,
		CommandGridDrillDownDescription,
		CommandGaugesDrillDownDescription,
		CommandCardsDrillDownDescription,
		CommandDrillDownOnSeriesCaption,
		CommandChartDrillDownOnSeriesDescription,
		CommandPieDrillDownOnSeriesDescription,
		CommandDrillDownOnArgumentsCaption,
		CommandChartDrillDownOnArgumentsDescription,
		CommandPieDrillDownOnArgumentsDescription,
		CommandContentAutoArrangeCaption,
		CommandContentAutoArrangeDescription,
		CommandContentArrangeInColumnsCaption,
		CommandContentArrangeInColumnsDescription,
		CommandContentArrangeInRowsCaption,
		CommandContentArrangeInRowsDescription,
		CommandContentArrangementCountCaption,
		CommandContentArrangementCountDescription,
		CommandGridHorizontalLinesCaption,
		CommandGridHorizontalLinesDescription,
		CommandGridVerticalLinesCaption,
		CommandGridVerticalLinesDescription,
		CommandGridMergeCellsCaption,
		CommandGridMergeCellsDescription,
		CommandGridBandedRowsCaption,
		CommandGridBandedRowsDescription,
		CommandGridColumnHeadersCaption,
		CommandGridColumnHeadersDescription,
		CommandChartRotateCaption,
		CommandChartRotateDescription,
		CommandChartShowLegendCaption,
		CommandChartShowLegendDescription,
		CommandChartYAxisSettingsCaption,
		CommandChartYAxisSettingsDescription,
		CommandPieStylePieCaption,
		CommandPieStylePieDescription,
		CommandPieStyleDonutCaption,
		CommandPieStyleDonutDescription,
		/// <summary>
		/// The DataLabels parent pair is followed by eight content pairs: None, Argument, Percent,
		/// Value, ValueAndPercent, ArgumentAndPercent, ArgumentAndValue, ArgumentValueAndPercent.
		/// The Tooltips block below repeats these in the same order, so each Tooltips member is its
		/// DataLabels counterpart plus 18; CommandPieLabelsDataLabelsCaption is 193 and
		/// CommandPieLabelsTooltipsCaption is 211.
		/// </summary>
		CommandPieLabelsDataLabelsCaption,
		CommandPieLabelsDataLabelsDescription,
		CommandPieLabelsDataLabelsNoneCaption,
		CommandPieLabelsDataLabelsNoneDescription,
		CommandPieLabelsDataLabelsArgumentCaption,
		CommandPieLabelsDataLabelsArgumentDescription,
		CommandPieLabelsDataLabelsPercentCaption,
		CommandPieLabelsDataLabelsPercentDescription,
		CommandPieLabelsDataLabelsValueCaption,
		CommandPieLabelsDataLabelsValueDescription,
		CommandPieLabelsDataLabelsValueAndPercentCaption,
		CommandPieLabelsDataLabelsValueAndPercentDescription,
		CommandPieLabelsDataLabelsArgumentAndPercentCaption,
		CommandPieLabelsDataLabelsArgumentAndPercentDescription,
		CommandPieLabelsDataLabelsArgumentAndValueCaption,
		CommandPieLabelsDataLabelsArgumentAndValueDescription,
		CommandPieLabelsDataLabelsArgumentValueAndPercentCaption,
		CommandPieLabelsDataLabelsArgumentValueAndPercentDescription,
		CommandPieLabelsTooltipsCaption,
		CommandPieLabelsTooltipsDescription,
		CommandPieLabelsTooltipsNoneCaption,
		CommandPieLabelsTooltipsNoneDescription,
		CommandPieLabelsTooltipsArgumentCaption,
		CommandPieLabelsTooltipsArgumentDescription,
		CommandPieLabelsTooltipsPercentCaption,
		CommandPieLabelsTooltipsPercentDescription,
		CommandPieLabelsTooltipsValueCaption,
		CommandPieLabelsTooltipsValueDescription,
		CommandPieLabelsTooltipsValueAndPercentCaption,
		CommandPieLabelsTooltipsValueAndPercentDescription,
		CommandPieLabelsTooltipsArgumentAndPercentCaption,
		CommandPieLabelsTooltipsArgumentAndPercentDescription,
		CommandPieLabelsTooltipsArgumentAndValueCaption,
		CommandPieLabelsTooltipsArgumentAndValueDescription,
		CommandPieLabelsTooltipsArgumentValueAndPercentCaption,
		CommandPieLabelsTooltipsArgumentValueAndPercentDescription,
		/// <summary>
		/// The legend-position parent pair is followed by six position pairs: None, Left, Right,
		/// Top, Bottom, TopRight.
		/// </summary>
		CommandPieLabelsLegendPositionCaption,
		CommandPieLabelsLegendPositionDescription,
		CommandPieLabelsLegendPositionNoneCaption,
		CommandPieLabelsLegendPositionNoneDescription,
		CommandPieLabelsLegendPositionLeftCaption,
		CommandPieLabelsLegendPositionLeftDescription,
		CommandPieLabelsLegendPositionRightCaption,
		CommandPieLabelsLegendPositionRightDescription,
		CommandPieLabelsLegendPositionTopCaption,
		CommandPieLabelsLegendPositionTopDescription,
		CommandPieLabelsLegendPositionBottomCaption,
		CommandPieLabelsLegendPositionBottomDescription,
		CommandPieLabelsLegendPositionTopRightCaption,
		CommandPieLabelsLegendPositionTopRightDescription,
		/// <summary>
		/// The seven gauge-style pairs run from 243 to 256.
		/// </summary>
		CommandGaugeStyleFullCircularCaption,
		CommandGaugeStyleFullCircularDescription,
		CommandGaugeStyleHalfCircularCaption,
		CommandGaugeStyleHalfCircularDescription,
		CommandGaugeStyleLeftQuarterCircularCaption,
		CommandGaugeStyleLeftQuarterCircularDescription,
		CommandGaugeStyleRightQuarterCircularCaption,
		CommandGaugeStyleRightQuarterCircularDescription,
		CommandGaugeStyleThreeForthCircularCaption,
		CommandGaugeStyleThreeForthCircularDescription,
		CommandGaugeStyleLinearHorizontalCaption,
		CommandGaugeStyleLinearHorizontalDescription,
		CommandGaugeStyleLinearVerticalCaption,
		CommandGaugeStyleLinearVerticalDescription,
		CommandImageLoadCaption,
		CommandImageLoadDescription,
		CommandImageImportCaption,
		CommandImageImportDescription,
		/// <summary>
		/// CommandImageSizeMode, at 261, has neither a Caption nor a Description suffix and no
		/// partner. The Clip, Stretch, Squeeze and Zoom pairs follow at 262 to 269.
		/// </summary>
		CommandImageSizeMode,
		CommandImageSizeModeClipCaption,
		CommandImageSizeModeClipDescription,
		CommandImageSizeModeStretchCaption,
		CommandImageSizeModeStretchDescription,
		CommandImageSizeModeSqueezeCaption,
		CommandImageSizeModeSqueezeDescription,
		CommandImageSizeModeZoomCaption,
		CommandImageSizeModeZoomDescription,
		/// <summary>
		/// CommandImageAlignmentCaption, at 270, has no Description. The nine alignment pairs at
		/// 271 to 288 are ordered by column: Left, then Center, then Right, each going Top, Center,
		/// Bottom.
		/// </summary>
		CommandImageAlignmentCaption,
		CommandImageAlignmentTopLeftCaption,
		CommandImageAlignmentTopLeftDescription,
		CommandImageAlignmentCenterLeftCaption,
		CommandImageAlignmentCenterLeftDescription,
		CommandImageAlignmentBottomLeftCaption,
		CommandImageAlignmentBottomLeftDescription,
		CommandImageAlignmentTopCenterCaption,
		CommandImageAlignmentTopCenterDescription,
		CommandImageAlignmentCenterCenterCaption,
		CommandImageAlignmentCenterCenterDescription,
		CommandImageAlignmentBottomCenterCaption,
		CommandImageAlignmentBottomCenterDescription,
		CommandImageAlignmentTopRightCaption,
		CommandImageAlignmentTopRightDescription,
		CommandImageAlignmentCenterRightCaption,
		CommandImageAlignmentCenterRightDescription,
		CommandImageAlignmentBottomRightCaption,
		CommandImageAlignmentBottomRightDescription,
		CommandTextBoxEditTextCaption,
		CommandTextBoxEditTextDescription,
		/// <summary>
		/// The six range-filter series pairs, Line, StackedLine, FullStackedLine, Area, StackedArea
		/// and FullStackedArea, run from 291 to 302.
		/// </summary>
		CommandRangeFilterSeriesTypeLineCaption,
		CommandRangeFilterSeriesTypeLineDescription,
		CommandRangeFilterSeriesTypeStackedLineCaption,
		CommandRangeFilterSeriesTypeStackedLineDescription,
		CommandRangeFilterSeriesTypeFullStackedLineCaption,
		CommandRangeFilterSeriesTypeFullStackedLineDescription,
		CommandRangeFilterSeriesTypeAreaCaption,
		CommandRangeFilterSeriesTypeAreaDescription,
		CommandRangeFilterSeriesTypeStackedAreaCaption,
		CommandRangeFilterSeriesTypeStackedAreaDescription,
		CommandRangeFilterSeriesTypeFullStackedAreaCaption,
		CommandRangeFilterSeriesTypeFullStackedAreaDescription,
		/// <summary>
		/// The last five Command members, 303 to 307, carry neither suffix and form no pairs; the
		/// four DesignerAction members follow at 308 to 311.
		/// </summary>
		CommandDimensionSortAscending,
		CommandDimensionSortDescending,
		CommandDimensionSortByMe,
		CommandDimensionTopN,
		CommandNumericFormat,
		DesignerActionListCreateRibbonTransaction,
		DesignerActionListCreateBarsTransaction,
		DesignerActionMethodCreateRibbonItem,
		DesignerActionMethodCreateBarsItem,
		/// <summary>
		/// The HistoryItem members run 312 to 362, with one member each and no suffix. Their order
		/// differs from that of the Command groups, starting with Enabling and Disabling, so no
		/// fixed offset links a Command member to a HistoryItem member.
		/// </summary>
		HistoryItemEnabling,
		HistoryItemDisabling,
		HistoryItemNewDataSource,
		HistoryItemEditDataSource,
		HistoryItemDeleteDataSource,
		HistoryItemInsertItem,
		HistoryItemDuplicateItem,
		HistoryItemDeleteItem,
		HistoryItemSetCurrencyCulture,
		HistoryItemEditNames,
		HistoryItemLayoutChanged,
		HistoryItemShowCaption,
		HistoryItemEditFilter,
		HistoryItemMasterFilter,
		HistoryItemFilterBySeries,
		HistoryItemFilterByArgument,
		HistoryItemCrossDataSourceFiltering,
		HistoryItemIgnoreMasterFilters,
		HistoryItemDrillDown,
		HistoryItemDrillDownOnSeries,
		HistoryItemDrillDownOnArguments,
		HistoryItemContentArrangement,
		HistoryItemGridHorizontalLines,
		HistoryItemGridVerticalLines,
		HistoryItemGridMergeCells,
		HistoryItemGridBandedRows,
		HistoryItemGridColumnHeaders,
		HistoryItemGridColumnOptions,
		HistoryItemChartSeriesType,
		HistoryItemChartRotate,
		HistoryItemChartShowLegend,
		HistoryItemChartYAxisSettings,
		HistoryItemPieStyle,
		HistoryItemPieLabelContentType,
		HistoryItemPieTooltipContentType,
		HistoryItemPieLegendPosition,
		HistoryItemGaugeViewType,
		HistoryItemGaugeRange,
		HistoryItemImageOpen,
		HistoryItemImageSizeMode,
		HistoryItemImageAlignment,
		HistoryItemTextBoxEditText,
		HistoryItemRangeFilterSeriesType,
		HistoryItemModifyBindings,
		HistoryItemMeasureSummaryType,
		HistoryItemDimensionSortOrder,
		HistoryItemDimensionSorting,
		HistoryItemDimensionSpecifyTopN,
		HistoryItemDataItemNumericFormat,
		HistoryItemDataItemDateTimeFormat,
		HistoryItemDimensionGroupInterval,
		/// <summary>
		/// UndoText is 363, RedoText 364, UndoRedoSingleAction 365 and UndoRedoActionsCount 366;
		/// the five Image messages follow at 367 to 371.
		/// </summary>
		UndoText,
		RedoText,
		UndoRedoSingleAction,
		UndoRedoActionsCount,
		ImageWrongFormatMessage,
		ImageFileCorruptedMessage,
		ImageNotFoundMessage,
		ImageGeneralExceptionMessage,
		ImageCorruptedMessage,
		/// <summary>
		/// The Recent members take 372 to 379.
		/// </summary>
		RecentDashboardsCaption,
		RecentItemsMenuEmptyText,
		RecentBarButtonItemOpenCommand,
		RecentBarButtonItemPinCommand,
		RecentBarButtonItemUnpinCommand,
		RecentBarButtonItemRemoveCommand,
		RecentBarButtonItemClearFilesCommand,
		RecentBarButtonItemClearFoldersCommand,
		/// <summary>
		/// The Delta members run 380 to 390: four value types, five indication modes, then two
		/// threshold types without the Caption suffix.
		/// </summary>
		DeltaValueTypeActualValueCaption,
		DeltaValueTypeAbsoluteVariationCaption,
		DeltaValueTypePercentVariationCaption,
		DeltaValueTypePercentOfTargetCaption,
		DeltaIndicationModeGreaterIsGoodCaption,
		DeltaIndicationModeLessIsGoodCaption,
		DeltaIndicationModeWarningIfGreaterCaption,
		DeltaIndicationModeWarningIfLessCaption,
		DeltaIndicationModeNoIndicationCaption,
		DeltaThresholdTypeAbsolute,
		DeltaThresholdTypePercent,
		/// <summary>
		/// The units Auto, Ones, Thousands, Millions and Billions take 391 to 395, and the six
		/// format types take 396 to 401.
		/// </summary>
		NumericFormatUnitAutoCaption,
		NumericFormatUnitOnesCaption,
		NumericFormatUnitThousandsCaption,
		NumericFormatUnitMillionsCaption,
		NumericFormatUnitBillionsCaption,
		NumericFormatFormatTypeAutoCaption,
		NumericFormatFormatTypeGeneralCaption,
		NumericFormatFormatTypeNumberCaption,
		NumericFormatFormatTypeCurrencyCaption,
		NumericFormatFormatTypeScientificCaption,
		NumericFormatFormatTypePercentCaption,
		CurrencyInvariantRegion,
		DashboardCurrencyUseCurrentCurrency,
		DataItemCurrencyUseDashboardCurrency,
		/// <summary>
		/// The seventeen DateTimeFormat members at 405 to 421 come in Year (3), Quarter (3), Month
		/// (4), DayOfWeek (4) and DateTime (3) groups, and each group starts with Default.
		/// </summary>
		DateTimeFormatYearFormatDefaultCaption,
		DateTimeFormatYearFormatFullCaption,
		DateTimeFormatYearFormatAbbreviatedCaption,
		DateTimeFormatQuarterFormatDefaultCaption,
		DateTimeFormatQuarterFormatNumericCaption,
		DateTimeFormatQuarterFormatFullCaption,
		DateTimeFormatMonthFormatDefaultCaption,
		DateTimeFormatMonthFormatFullCaption,
		DateTimeFormatMonthFormatAbbreviatedCaption,
		DateTimeFormatMonthFormatNumericCaption,
		DateTimeFormatDayOfWeekFormatDefaultCaption,
		DateTimeFormatDayOfWeekFormatFullCaption,
		DateTimeFormatDayOfWeekFormatAbbreviatedCaption,
		DateTimeFormatDayOfWeekFormatNumericCaption,
		DateTimeFormatDateTimeFormatDefaultCaption,
		DateTimeFormatDateTimeFormatShortCaption,
		DateTimeFormatDateTimeFormatLongCaption,
		ChartCannotRenderData,
		/// <summary>
		/// This is the last member, 423. The trailing comma after it is legal in C#, and a member
		/// appended next would get 424.
		/// </summary>
		ConnectionErrorFormDetailPattern,
	}
	#endregion
}
