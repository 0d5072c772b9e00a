Partial Public Class FrmDesinger
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.ınteractivitySettingsRibbonPageGroup11 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.GeoPointMapClusterizationRibbonPageGroup2 = New DevExpress.DashboardWin.Bars.GeoPointMapClusterizationRibbonPageGroup()
        Me.DashboardItemDesignRibbonPage11 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.CommonItemDesignRibbonPageGroup11 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.MapShapefileRibbonPageGroup3 = New DevExpress.DashboardWin.Bars.MapShapefileRibbonPageGroup()
        Me.MapNavigationPageGroup3 = New DevExpress.DashboardWin.Bars.MapNavigationPageGroup()
        Me.MapShapeLabelsAttributePageGroup3 = New DevExpress.DashboardWin.Bars.MapShapeLabelsAttributePageGroup()
        Me.MapLegendPositionPageGroup2 = New DevExpress.DashboardWin.Bars.MapLegendPositionPageGroup()
        Me.WeightedLegendPageGroup1 = New DevExpress.DashboardWin.Bars.WeightedLegendPageGroup()
        Me.PieMapToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.PieMapToolsRibbonPageCategory()
        Me.DataRibbonPage12 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.FilteringRibbonPageGroup12 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.MasterFilterRibbonPageGroup10 = New DevExpress.DashboardWin.Bars.MasterFilterRibbonPageGroup()
        Me.ınteractivitySettingsRibbonPageGroup12 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.GeoPointMapClusterizationRibbonPageGroup3 = New DevExpress.DashboardWin.Bars.GeoPointMapClusterizationRibbonPageGroup()
        Me.DashboardItemDesignRibbonPage12 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.CommonItemDesignRibbonPageGroup12 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.MapShapefileRibbonPageGroup4 = New DevExpress.DashboardWin.Bars.MapShapefileRibbonPageGroup()
        Me.MapNavigationPageGroup4 = New DevExpress.DashboardWin.Bars.MapNavigationPageGroup()
        Me.MapShapeLabelsAttributePageGroup4 = New DevExpress.DashboardWin.Bars.MapShapeLabelsAttributePageGroup()
        Me.MapLegendPositionPageGroup3 = New DevExpress.DashboardWin.Bars.MapLegendPositionPageGroup()
        Me.WeightedLegendPageGroup2 = New DevExpress.DashboardWin.Bars.WeightedLegendPageGroup()
        Me.PieMapOptionsPageGroup1 = New DevExpress.DashboardWin.Bars.PieMapOptionsPageGroup()
        Me.ColoringOptionsRibbonPageGroup5 = New DevExpress.DashboardWin.Bars.ColoringOptionsRibbonPageGroup()
        Me.FilterElementToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.FilterElementToolsRibbonPageCategory()
        Me.DataRibbonPage13 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.FilteringRibbonPageGroup13 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.ınteractivitySettingsRibbonPageGroup13 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.DashboardItemDesignRibbonPage13 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.CommonItemDesignRibbonPageGroup13 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.FilterElementTypeRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.FilterElementTypeRibbonPageGroup()
        Me.FilterElementItemOptionsRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.FilterElementItemOptionsRibbonPageGroup()
        Me.TreeViewOptionsRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.TreeViewOptionsRibbonPageGroup()
        Me.TreeViewLayoutRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.TreeViewLayoutRibbonPageGroup()
        Me.DateFilterToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.DateFilterToolsRibbonPageCategory()
        Me.DataRibbonPage14 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.ınteractivitySettingsRibbonPageGroup14 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.DashboardItemDesignRibbonPage14 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.DateFilterLayoutRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.DateFilterLayoutRibbonPageGroup()
        Me.DateFilterInteractivityRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.DateFilterInteractivityRibbonPageGroup()
        Me.BoundImageToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.BoundImageToolsRibbonPageCategory()
        Me.DataRibbonPage15 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.FilteringRibbonPageGroup14 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.ınteractivitySettingsRibbonPageGroup15 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.DashboardItemDesignRibbonPage15 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.CommonItemDesignRibbonPageGroup14 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.ımageSizeModeRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.ImageSizeModeRibbonPageGroup()
        Me.ımageAlignmentRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.ImageAlignmentRibbonPageGroup()
        Me.TextBoxToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.TextBoxToolsRibbonPageCategory()
        Me.DataRibbonPage16 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.FilteringRibbonPageGroup15 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.ınteractivitySettingsRibbonPageGroup16 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.DashboardItemDesignRibbonPage16 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.CommonItemDesignRibbonPageGroup15 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.TextBoxEditingRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.TextBoxEditingRibbonPageGroup()
        Me.TreemapToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.TreemapToolsRibbonPageCategory()
        Me.DataRibbonPage17 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.FilteringRibbonPageGroup16 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.MasterFilterRibbonPageGroup11 = New DevExpress.DashboardWin.Bars.MasterFilterRibbonPageGroup()
        Me.ınteractivitySettingsRibbonPageGroup17 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.DashboardItemDesignRibbonPage17 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.CommonItemDesignRibbonPageGroup16 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.TreemapLayoutRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.TreemapLayoutRibbonPageGroup()
        Me.TreemapTileLabelsRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.TreemapTileLabelsRibbonPageGroup()
        Me.TreemapGroupLabelsRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.TreemapGroupLabelsRibbonPageGroup()
        Me.ColoringOptionsRibbonPageGroup6 = New DevExpress.DashboardWin.Bars.ColoringOptionsRibbonPageGroup()
        Me.ımageToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.ImageToolsRibbonPageCategory()
        Me.DashboardItemDesignRibbonPage18 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.CommonItemDesignRibbonPageGroup17 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.ımageOpenRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.ImageOpenRibbonPageGroup()
        Me.ımageSizeModeRibbonPageGroup2 = New DevExpress.DashboardWin.Bars.ImageSizeModeRibbonPageGroup()
        Me.ımageAlignmentRibbonPageGroup2 = New DevExpress.DashboardWin.Bars.ImageAlignmentRibbonPageGroup()
        Me.GroupToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.GroupToolsRibbonPageCategory()
        Me.DataRibbonPage18 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.MasterFilterRibbonPageGroup12 = New DevExpress.DashboardWin.Bars.MasterFilterRibbonPageGroup()
        Me.DashboardItemDesignRibbonPage19 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.CommonItemDesignRibbonPageGroup18 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.TabPageToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.TabPageToolsRibbonPageCategory()
        Me.DataRibbonPage19 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.MasterFilterRibbonPageGroup13 = New DevExpress.DashboardWin.Bars.MasterFilterRibbonPageGroup()
        Me.DashboardItemDesignRibbonPage20 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.CommonItemDesignRibbonPageGroup19 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.TabPageLayoutRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.TabPageLayoutRibbonPageGroup()
        Me.TabContainerToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.TabContainerToolsRibbonPageCategory()
        Me.DashboardItemDesignRibbonPage21 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.TabContainerReorderTabsRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.TabContainerReorderTabsRibbonPageGroup()
        Me.TextBoxEditorRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.TextBoxEditorRibbonPageCategory()
        Me.FileRibbonPage1 = New DevExpress.XtraRichEdit.UI.FileRibbonPage()
        Me.CommonRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.CommonRibbonPageGroup()
        Me.HomeRibbonPage2 = New DevExpress.XtraRichEdit.UI.HomeRibbonPage()
        Me.ClipboardRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.ClipboardRibbonPageGroup()
        Me.FontRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.FontRibbonPageGroup()
        Me.ParagraphRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.ParagraphRibbonPageGroup()
        Me.StylesRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.StylesRibbonPageGroup()
        Me.EditingRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.EditingRibbonPageGroup()
        Me.ınsertRibbonPage1 = New DevExpress.XtraRichEdit.UI.InsertRibbonPage()
        Me.TablesRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.TablesRibbonPageGroup()
        Me.ıllustrationsRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.IllustrationsRibbonPageGroup()
        Me.LinksRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.LinksRibbonPageGroup()
        Me.SymbolsRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.SymbolsRibbonPageGroup()
        Me.HomeRibbonPage1 = New DevExpress.DashboardWin.Bars.HomeRibbonPage()
        Me.FileRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.FileRibbonPageGroup()
        Me.QuickAccessHistoryRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.QuickAccessHistoryRibbonPageGroup()
        Me.HistoryRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.HistoryRibbonPageGroup()
        Me.ınsertRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.InsertRibbonPageGroup()
        Me.ıtemOperationRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.ItemOperationRibbonPageGroup()
        Me.GroupOperationRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.GroupOperationRibbonPageGroup()
        Me.TabContainerOperationRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.TabContainerOperationRibbonPageGroup()
        Me.TabPageOperationRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.TabPageOperationRibbonPageGroup()
        Me.DashboardDesignRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.DashboardDesignRibbonPageGroup()
        Me.DataSourceRibbonPage1 = New DevExpress.DashboardWin.Bars.DataSourceRibbonPage()
        Me.DataSourceRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.DataSourceRibbonPageGroup()
        Me.SqlDataSourceQueryRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.SqlDataSourceQueryRibbonPageGroup()
        Me.ExtractSourceRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.ExtractSourceRibbonPageGroup()
        Me.FederationDataSourceQueryRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.FederationDataSourceQueryRibbonPageGroup()
        Me.MongoDBDataSourceQueryRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.MongoDBDataSourceQueryRibbonPageGroup()
        Me.DataSourceFilteringRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.DataSourceFilteringRibbonPageGroup()
        Me.ViewRibbonPage1 = New DevExpress.DashboardWin.Bars.ViewRibbonPage()
        Me.SkinsRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.SkinsRibbonPageGroup()
        Me.SkinPaletteGalleryRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.SkinPaletteGalleryRibbonPageGroup()
        Me.DashboardBarController1 = New DevExpress.DashboardWin.Bars.DashboardBarController(Me.components)
        Me.TextBoxEditorBarController1 = New DevExpress.DashboardWin.Bars.TextBoxEditorBarController(Me.components)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DashboardBackstageViewControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DashboardBackstageViewControl1.SuspendLayout()
        CType(Me.DashboardBarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BackstageViewClientControl1.SuspendLayout()
        CType(Me.DashboardDesigner1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemFontEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichEditFontSizeEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DashboardBarController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxEditorBarController1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.FileNewBarItem1, Me.FileOpenBarItem1, Me.FileSaveBarItem1, Me.FileSaveAsBarItem1, Me.QuickAccessUndoBarItem1, Me.QuickAccessRedoBarItem1, Me.UndoBarItem1, Me.RedoBarItem1, Me.ınsertPivotBarItem1, Me.ınsertGridBarItem1, Me.ınsertChartBarItem1, Me.ınsertScatterChartBarItem1, Me.ınsertPiesBarItem1, Me.ınsertGaugesBarItem1, Me.ınsertCardsBarItem1, Me.ınsertTreemapBarItem1, Me.ınsertChoroplethMapBarItem1, Me.ınsertGeoPointMapBarSubItem1, Me.ınsertGeoPointMapBarItem1, Me.ınsertBubbleMapBarItem1, Me.ınsertPieMapBarItem1, Me.ınsertRangeFilterBarItem1, Me.ınsertFilterElementSubItem1, Me.ınsertComboBoxBarItem1, Me.ınsertListBoxBarItem1, Me.ınsertTreeViewBarItem1, Me.ınsertDateFilterBarItem1, Me.ınsertImagesBarSubItem1, Me.ınsertImageBarItem1, Me.ınsertBoundImageBarItem1, Me.ınsertTextBoxBarItem1, Me.ınsertGroupBarItem1, Me.ınsertTabContainerBarItem1, Me.DuplicateItemBarItem1, Me.DeleteItemBarItem1, Me.ConvertDashboardItemTypeBarItem1, Me.ConvertToPivotBarItem1, Me.ConvertToGridBarItem1, Me.ConvertToChartBarItem1, Me.ConvertToScatterChartBarItem1, Me.ConvertToPieBarItem1, Me.ConvertToGaugeBarItem1, Me.ConvertToCardBarItem1, Me.ConvertToTreemapBarItem1, Me.ConvertToChoroplethMapBarItem1, Me.ConvertGeoPointMapBaseBarItem1, Me.ConvertToGeoPointMapBarItem1, Me.ConvertToBubbleMapBarItem1, Me.ConvertToPieMapBarItem1, Me.ConvertToRangeFilterBarItem1, Me.ConvertToFilterElementsBaseBarItem1, Me.ConvertToComboBoxBarItem1, Me.ConvertToListBoxBarItem1, Me.ConvertToTreeViewBarItem1, Me.ConvertToDateFilterBarItem1, Me.ConvertToBoundImageBarItem1, Me.ConvertToTextBoxBarItem1, Me.RemoveDataItemsBarItem1, Me.TransposeItemBarItem1, Me.EditRulesBarItem1, Me.DeleteGroupBarItem1, Me.DeleteTabContainerBarItem1, Me.DeleteTabPageBarItem1, Me.DashboardTitleBarItem1, Me.SetCurrencyCultureBarItem1, Me.DashboardColorSchemeBarItem1, Me.DashboardParametersBarItem1, Me.DashboardAutomaticUpdatesBarItem1, Me.UpdateDataBarItem1, Me.NewDataSourceBarItem1, Me.EditSqlConnectionBarItem1, Me.EditMongoDBConnectionBarItem1, Me.EditXpoConnectionBarItem1, Me.EditOlapConnectionBarItem1, Me.EditObjectDataSourceBarItem1, Me.EditExcelDataSourceBarItem1, Me.EditEFDataSourceBarItem1, Me.EditExtractOptionsBarItem1, Me.RenameDataSourceBarItem1, Me.DeleteDataSourceBarItem1, Me.ServerModeBarItem1, Me.UpateDataExtractBarItem1, Me.AddCalculatedFieldBarItem1, Me.EditJsonDataSourceBarItem1, Me.AddQueryBarItem1, Me.EditQueryBarItem1, Me.RenameQueryBarItem1, Me.EditQueryFilterBarItem1, Me.DeleteQueryBarItem1, Me.EditExtractSourceConnectionBarItem1, Me.EditExtractSourceBarItem1, Me.EditExtractSourceQueryBarItem1, Me.AddFederationQueryBarItem1, Me.EditFederationQueryBarItem1, Me.RenameFederationQueryBarItem1, Me.DeleteFederationQueryBarItem1, Me.ManageMongoDBQueriesBarItem1, Me.RenameMongoDBQueryBarItem1, Me.DeleteMongoDBQueryBarItem1, Me.EditDataSourceFilterBarItem1, Me.ClearDataSourceFilterBarItem1, Me.DashboardSkinsBarItem1, Me.DashboardSkinDropDownButtonItem1, Me.DashboardSkinPaletteRibbonGalleryBarItem1, Me.EditFilterBarItem1, Me.ClearFilterBarItem1, Me.EditVisibleDataFilterBarItem1, Me.ıgnoreMasterFiltersBarItem1, Me.ShowItemCaptionBarItem1, Me.EditItemNamesBarItem1, Me.PivotInitialStateBarItem1, Me.PivotAutoExpandColumnBarItem1, Me.PivotAutoExpandRowBarItem1, Me.PivotShowTotalsBarItem1, Me.PivotShowColumnTotalsBarItem1, Me.PivotShowRowTotalsBarItem1, Me.PivotShowGrandTotalsBarItem1, Me.PivotShowColumnGrandTotalsBarItem1, Me.PivotShowRowGrandTotalsBarItem1, Me.PivotLayoutTypeBarItem1, Me.PivotLayoutTypeCompactBarItem1, Me.PivotLayoutTypeTabularBarItem1, Me.PivotRowTotalsPositionBarItem1, Me.PivotRowTotalsPositionTopBarItem1, Me.PivotRowTotalsPositionBottomBarItem1, Me.PivotColumnTotalsPositionBarItem1, Me.PivotColumnTotalsPositionNearBarItem1, Me.PivotColumnTotalsPositionFarBarItem1, Me.PivotValuesPositionBarItem1, Me.PivotValuesPositionColumnsBarItem1, Me.PivotValuesPositionRowsBarItem1, Me.PivotResetLayoutOptionsBarItem1, Me.MasterFilterBarItem1, Me.MultipleValuesMasterFilterBarItem1, Me.DrillDownBarItem1, Me.CrossDataSourceFilteringBarItem1, Me.GridHorizontalLinesBarItem1, Me.GridVerticalLinesBarItem1, Me.GridBandedRowsBarItem1, Me.GridMergeCellsBarItem1, Me.GridColumnHeadersBarItem1, Me.GridWordWrapBarItem1, Me.GridAutoFitToContentsColumnWidthModeBarItem1, Me.GridAutoFitToGridColumnWidthModeBarItem1, Me.ManualGridColumnWidthModeBarItem1, Me.ChartTargetDimensionsArgumentsBarItem1, Me.ChartTargetDimensionsSeriesBarItem1, Me.ChartTargetDimensionsPointsBarItem1, Me.ChartRotateBarItem1, Me.ChartXAxisSettingsBarItem1, Me.ChartYAxisSettingsBarItem1, Me.ChartShowLegendBarItem1, Me.GalleryChartLegendPositionItem1, Me.GalleryChartSeriesTypeItem1, Me.UseGlobalColorsBarItem1, Me.UseLocalColorsBarItem1, Me.EditActualColorsBarItem1, Me.ScatterChartRotateBarItem1, Me.ScatterChartXAxisSettingsBarItem1, Me.ScatterChartYAxisSettingsBarItem1, Me.ScatterChartPointLabelOptionsBarItem1, Me.ScatterChartShowLegendBarItem1, Me.GalleryScatterChartLegendPositionItem1, Me.PieTargetDimensionsArgumentsBarItem1, Me.PieTargetDimensionsSeriesBarItem1, Me.PieTargetDimensionsPointsBarItem1, Me.ContentAutoArrangeBarItem1, Me.ContentArrangeInColumnsBarItem1, Me.ContentArrangeInRowsBarItem1, Me.ContentArrangementCountBarItem1, Me.PieLabelsDataLabelsBarItem1, Me.PieLabelsDataLabelsNoneBarItem1, Me.PieLabelsDataLabelArgumentBarItem1, Me.PieLabelsDataLabelsValueBarItem1, Me.PieLabelsDataLabelsArgumentAndValueBarItem1, Me.PieLabelsDataLabelsPercentBarItem1, Me.PieLabelsDataLabelsValueAndPercentBarItem1, Me.PieLabelsDataLabelsArgumentAndPercentBarItem1, Me.PieLabelsDataLabelsArgumentValueAndPercentBarItem1, Me.PieLabelPositionBarItem1, Me.PieLabelPositionOutsideBarItem1, Me.PieLabelPositionInsideBarItem1, Me.PieTooltipsBarItem1, Me.PieLabelsTooltipsNoneBarItem1, Me.PieLabelsTooltipsArgumentBarItem1, Me.PieLabelsTooltipsValueBarItem1, Me.PieLabelsTooltipsArgumentAndValueBarItem1, Me.PieLabelsTooltipsPercentBarItem1, Me.PieLabelsTooltipsValueAndPercentBarItem1, Me.PieLabelsTooltipsArgumentAndPercentBarItem1, Me.PieLabelsTooltipsArgumentValueAndPercentBarItem1, Me.PieStylePieBarItem1, Me.PieStyleDonutBarItem1, Me.PieShowCaptionsBarItem1, Me.GaugeStyleFullCircularBarItem1, Me.GaugeStyleHalfCircularBarItem1, Me.GaugeStyleLeftQuarterCircularBarItem1, Me.GaugeStyleRightQuarterCircularBarItem1, Me.GaugeStyleThreeForthCircularBarItem1, Me.GaugeStyleLinearHorizontalBarItem1, Me.GaugeStyleLinearVerticalBarItem1, Me.GaugeShowCaptionsBarItem1, Me.GalleryRangeFilterSeriesTypeItem1, Me.RangeFilterEditDateTimePeriodsBarItem1, Me.MapLoadBarItem1, Me.MapImportBarItem1, Me.MapDefaultShapefileBarItem1, Me.MapWorldCountriesBarItem1, Me.MapEuropeBarItem1, Me.MapAsiaBarItem1, Me.MapNorthAmericaBarItem1, Me.MapSouthAmericaBarItem1, Me.MapAfricaBarItem1, Me.MapUSABarItem1, Me.MapCanadaBarItem1, Me.MapLockNavigationBarItem1, Me.MapFullExtentBarItem1, Me.ChoroplethMapShapeLabelsAttributeBarItem1, Me.MapShowLegendBarItem1, Me.GalleryMapLegendPositionItem1, Me.GeoPointMapClusterizationBarItem1, Me.MapShapeTitleAttributeBarItem1, Me.ChangeWeightedLegendTypeBarItem1, Me.WeightedLegendNoneBarItem1, Me.WeightedLegendLinearBarItem1, Me.WeightedLegendNestedBarItem1, Me.GalleryWeightedLegendPositionItem1, Me.PieMapIsWeightedBarItem1, Me.ComboBoxStandardTypeBarItem1, Me.ComboBoxCheckedTypeBarItem1, Me.ListBoxCheckedTypeBarItem1, Me.ListBoxRadioTypeBarItem1, Me.FilterElementShowAllValueBarItem1, Me.FilterElementEnableSearchBarItem1, Me.TreeViewAutoExpandBarItem1, Me.DateFilterTypeBarItem1, Me.DateFilterExactTypeBarItem1, Me.DateFilterFromTypeBarItem1, Me.DateFilterToTypeBarItem1, Me.DateFilterRangeTypeBarItem1, Me.DateFilterArrangementModeBarItem1, Me.DateFilterAutoHeightArrangementModeBarItem1, Me.DateFilterHorizontalArrangementModeBarItem1, Me.DateFilterVerticalArrangementModeBarItem1, Me.DateFilterDatePickerLocationBarItem1, Me.DateFilterFarDatePickerLocationBarItem1, Me.DateFilterNearDatePickerLocationBarItem1, Me.DateFilterHiddenDatePickerLocationBarItem1, Me.DateFilterEditDateTimePeriodsBarItem1, Me.ımageSizeModeClipBarItem1, Me.ımageSizeModeStretchBarItem1, Me.ımageSizeModeSqueezeBarItem1, Me.ımageSizeModeZoomBarItem1, Me.ımageAlignmentTopLeftBarItem1, Me.ımageAlignmentCenterLeftBarItem1, Me.ımageAlignmentBottomLeftBarItem1, Me.ımageAlignmentTopCenterBarItem1, Me.ımageAlignmentCenterCenterBarItem1, Me.ımageAlignmentBottomCenterBarItem1, Me.ımageAlignmentTopRightBarItem1, Me.ımageAlignmentCenterRightBarItem1, Me.ımageAlignmentBottomRightBarItem1, Me.TextBoxEditTextBarItem1, Me.TextBoxInsertFieldBarItem1, Me.TreemapSliceAndDiceLayoutAlgorithmBarItem1, Me.TreemapSquarifiedLayoutAlgorithmBarItem1, Me.TreemapStripedLayoutAlgorithmBarItem1, Me.TreemapLayoutDirectionBarItem1, Me.TreemapBottomLeftToTopRightLayoutDirectionBarItem1, Me.TreemapBottomRightToTopLeftLayoutDirectionBarItem1, Me.TreemapTopLeftToBottomRightLayoutDirectionBarItem1, Me.TreemapTopRightToBottomLeftLayoutDirectionBarItem1, Me.TreemapTileLabelsBarItem1, Me.TreemapTileLabelsNoneBarItem1, Me.TreemapTileLabelsArgumentBarItem1, Me.TreemapTileLabelsValueBarItem1, Me.TreemapTileLabelsArgumentAndValueBarItem1, Me.TreemapTileTooltipsBarItem1, Me.TreemapTileTooltipsNoneBarItem1, Me.TreemapTileTooltipsArgumentBarItem1, Me.TreemapTileTooltipsValueBarItem1, Me.TreemapTileTooltipsArgumentAndValueBarItem1, Me.TreemapGroupLabelsBarItem1, Me.TreemapGroupLabelsNoneBarItem1, Me.TreemapGroupLabelsArgumentBarItem1, Me.TreemapGroupLabelsValueBarItem1, Me.TreemapGroupLabelsArgumentAndValueBarItem1, Me.TreemapGroupTooltipsBarItem1, Me.TreemapGroupTooltipsNoneBarItem1, Me.TreemapGroupTooltipsArgumentBarItem1, Me.TreemapGroupTooltipsValueBarItem1, Me.TreemapGroupTooltipsArgumentAndValueBarItem1, Me.ımageLoadBarItem1, Me.ımageImportBarItem1, Me.GroupMasterFilterBarItem1, Me.GroupIgnoreMasterFilterBarItem1, Me.ShowGroupCaptionBarItem1, Me.EditGroupNamesBarItem1, Me.TabPageMasterFilterBarItem1, Me.TabPageIgnoreMasterFilterBarItem1, Me.ShowTabPageCaptionBarItem1, Me.EditTabPageNamesBarItem1, Me.DisplayItemAsTabPageBarItem1, Me.ReorderTabsBarItem1, Me.BarButtonGroup1, Me.BarButtonGroup2, Me.BarButtonGroup3, Me.BarButtonGroup4, Me.BarButtonGroup5, Me.BarButtonGroup6, Me.BarButtonGroup7, Me.UndoItem1, Me.RedoItem1, Me.FileOpenItem1, Me.PasteItem1, Me.CutItem1, Me.CopyItem1, Me.PasteSpecialItem1, Me.ChangeFontNameItem1, Me.ChangeFontSizeItem1, Me.FontSizeIncreaseItem1, Me.FontSizeDecreaseItem1, Me.ToggleFontBoldItem1, Me.ToggleFontItalicItem1, Me.ToggleFontUnderlineItem1, Me.ToggleFontDoubleUnderlineItem1, Me.ToggleFontStrikeoutItem1, Me.ToggleFontDoubleStrikeoutItem1, Me.ToggleFontSuperscriptItem1, Me.ToggleFontSubscriptItem1, Me.ChangeFontColorItem1, Me.ChangeFontHighlightColorItem1, Me.ChangeTextCaseItem1, Me.MakeTextUpperCaseItem1, Me.MakeTextLowerCaseItem1, Me.CapitalizeEachWordCaseItem1, Me.ToggleTextCaseItem1, Me.ClearFormattingItem1, Me.ToggleBulletedListItem1, Me.ToggleNumberingListItem1, Me.ToggleMultiLevelListItem1, Me.RtlToggleBulletedListItem1, Me.RtlToggleNumberingListItem1, Me.RtlToggleMultiLevelListItem1, Me.DecreaseIndentItem1, Me.ıncreaseIndentItem1, Me.RtlDecreaseIndentItem1, Me.RtlIncreaseIndentItem1, Me.ToggleParagraphLeftToRightItem1, Me.ToggleParagraphRightToLeftItem1, Me.ToggleShowWhitespaceItem1, Me.ToggleParagraphAlignmentLeftItem1, Me.ToggleParagraphAlignmentCenterItem1, Me.ToggleParagraphAlignmentRightItem1, Me.ToggleParagraphAlignmentJustifyItem1, Me.ToggleParagraphAlignmentArabicJustifyGroupItem1, Me.ToggleParagraphAlignmentArabicJustifyItem1, Me.ToggleParagraphAlignmentJustifyLowItem1, Me.ToggleParagraphAlignmentJustifyMediumItem1, Me.ToggleParagraphAlignmentJustifyHighItem1, Me.ToggleParagraphAlignmentDistributeItem1, Me.ToggleParagraphAlignmentThaiDistributeItem1, Me.ChangeParagraphLineSpacingItem1, Me.SetSingleParagraphSpacingItem1, Me.SetSesquialteralParagraphSpacingItem1, Me.SetDoubleParagraphSpacingItem1, Me.ShowLineSpacingFormItem1, Me.AddSpacingBeforeParagraphItem1, Me.RemoveSpacingBeforeParagraphItem1, Me.AddSpacingAfterParagraphItem1, Me.RemoveSpacingAfterParagraphItem1, Me.ChangeParagraphBackColorItem1, Me.GalleryChangeStyleItem1, Me.FindItem1, Me.ReplaceItem1, Me.ınsertTableItem1, Me.ınsertFloatingPictureItem1, Me.ınsertBookmarkItem1, Me.ınsertHyperlinkItem1, Me.ınsertSymbolItem1})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 381
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.PageCategories.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageCategory() {Me.PivotToolsRibbonPageCategory1, Me.GridToolsRibbonPageCategory1, Me.ChartToolsRibbonPageCategory1, Me.ScatterChartToolsRibbonPageCategory1, Me.PiesToolsRibbonPageCategory1, Me.GaugesToolsRibbonPageCategory1, Me.CardsToolsRibbonPageCategory1, Me.RangeFilterToolsRibbonPageCategory1, Me.ChoroplethMapToolsRibbonPageCategory1, Me.GeoPointMapToolsRibbonPageCategory1, Me.BubbleMapToolsRibbonPageCategory1, Me.PieMapToolsRibbonPageCategory1, Me.FilterElementToolsRibbonPageCategory1, Me.DateFilterToolsRibbonPageCategory1, Me.BoundImageToolsRibbonPageCategory1, Me.TextBoxToolsRibbonPageCategory1, Me.TreemapToolsRibbonPageCategory1, Me.ımageToolsRibbonPageCategory1, Me.GroupToolsRibbonPageCategory1, Me.TabPageToolsRibbonPageCategory1, Me.TabContainerToolsRibbonPageCategory1, Me.TextBoxEditorRibbonPageCategory1})
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.HomeRibbonPage1, Me.DataSourceRibbonPage1, Me.ViewRibbonPage1})
        Me.RibbonControl1.Size = New System.Drawing.Size(994, 158)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        '
        'DashboardBackstageViewControl1
        '
        Me.DashboardBackstageViewControl1.Controls.Add(Me.BackstageViewClientControl1)
        Me.DashboardBackstageViewControl1.Items.AddRange(New DevExpress.XtraBars.Ribbon.BackstageViewItemBase() {Me.DashboardBackstageRecentTab1, Me.DashboardBackstageNewButton1, Me.DashboardBackstageOpenButton1, Me.DashboardBackstageSaveButton1, Me.DashboardBackstageSaveAsButton1})
        Me.DashboardBackstageViewControl1.Location = New System.Drawing.Point(12, 160)
        Me.DashboardBackstageViewControl1.Name = "DashboardBackstageViewControl1"
        Me.DashboardBackstageViewControl1.OwnerControl = Me.RibbonControl1
        Me.DashboardBackstageViewControl1.SelectedTab = Me.DashboardBackstageRecentTab1
        Me.DashboardBackstageViewControl1.Size = New System.Drawing.Size(640, 480)
        Me.DashboardBackstageViewControl1.TabIndex = 1
        '
        'BackstageViewClientControl1
        '
        Me.BackstageViewClientControl1.Controls.Add(Me.RecentDashboardsControl1)
        Me.BackstageViewClientControl1.Location = New System.Drawing.Point(132, 62)
        Me.BackstageViewClientControl1.Name = "BackstageViewClientControl1"
        Me.BackstageViewClientControl1.Size = New System.Drawing.Size(507, 417)
        Me.BackstageViewClientControl1.TabIndex = 1
        '
        'RecentDashboardsControl1
        '
        Me.RecentDashboardsControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RecentDashboardsControl1.Location = New System.Drawing.Point(0, 0)
        Me.RecentDashboardsControl1.Name = "RecentDashboardsControl1"
        Me.RecentDashboardsControl1.Size = New System.Drawing.Size(507, 417)
        Me.RecentDashboardsControl1.TabIndex = 0
        '
        'DashboardBackstageRecentTab1
        '
        Me.DashboardBackstageRecentTab1.Caption = "Recent"
        Me.DashboardBackstageRecentTab1.ContentControl = Me.BackstageViewClientControl1
        Me.DashboardBackstageRecentTab1.Name = "DashboardBackstageRecentTab1"
        Me.DashboardBackstageRecentTab1.Selected = True
        '
        'DashboardBackstageNewButton1
        '
        Me.DashboardBackstageNewButton1.Caption = "New"
        Me.DashboardBackstageNewButton1.Name = "DashboardBackstageNewButton1"
        '
        'DashboardBackstageOpenButton1
        '
        Me.DashboardBackstageOpenButton1.Caption = "Open"
        Me.DashboardBackstageOpenButton1.Name = "DashboardBackstageOpenButton1"
        '
        'DashboardBackstageSaveButton1
        '
        Me.DashboardBackstageSaveButton1.Caption = "Save"
        Me.DashboardBackstageSaveButton1.Name = "DashboardBackstageSaveButton1"
        '
        'DashboardBackstageSaveAsButton1
        '
        Me.DashboardBackstageSaveAsButton1.Caption = "Save As"
        Me.DashboardBackstageSaveAsButton1.Name = "DashboardBackstageSaveAsButton1"
        '
        'DashboardDesigner1
        '
        Me.DashboardDesigner1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DashboardDesigner1.Location = New System.Drawing.Point(0, 158)
        Me.DashboardDesigner1.Name = "DashboardDesigner1"
        Me.DashboardDesigner1.Size = New System.Drawing.Size(994, 556)
        Me.DashboardDesigner1.TabIndex = 0
        '
        'FileNewBarItem1
        '
        Me.FileNewBarItem1.Id = 1
        Me.FileNewBarItem1.Name = "FileNewBarItem1"
        '
        'FileOpenBarItem1
        '
        Me.FileOpenBarItem1.Id = 2
        Me.FileOpenBarItem1.Name = "FileOpenBarItem1"
        '
        'FileSaveBarItem1
        '
        Me.FileSaveBarItem1.Id = 3
        Me.FileSaveBarItem1.Name = "FileSaveBarItem1"
        '
        'FileSaveAsBarItem1
        '
        Me.FileSaveAsBarItem1.Id = 4
        Me.FileSaveAsBarItem1.Name = "FileSaveAsBarItem1"
        '
        'QuickAccessUndoBarItem1
        '
        Me.QuickAccessUndoBarItem1.Id = 5
        Me.QuickAccessUndoBarItem1.Name = "QuickAccessUndoBarItem1"
        '
        'QuickAccessRedoBarItem1
        '
        Me.QuickAccessRedoBarItem1.Id = 6
        Me.QuickAccessRedoBarItem1.Name = "QuickAccessRedoBarItem1"
        '
        'UndoBarItem1
        '
        Me.UndoBarItem1.Id = 7
        Me.UndoBarItem1.Name = "UndoBarItem1"
        '
        'RedoBarItem1
        '
        Me.RedoBarItem1.Id = 8
        Me.RedoBarItem1.Name = "RedoBarItem1"
        '
        'ınsertPivotBarItem1
        '
        Me.ınsertPivotBarItem1.Id = 9
        Me.ınsertPivotBarItem1.Name = "ınsertPivotBarItem1"
        '
        'ınsertGridBarItem1
        '
        Me.ınsertGridBarItem1.Id = 10
        Me.ınsertGridBarItem1.Name = "ınsertGridBarItem1"
        '
        'ınsertChartBarItem1
        '
        Me.ınsertChartBarItem1.Id = 11
        Me.ınsertChartBarItem1.Name = "ınsertChartBarItem1"
        '
        'ınsertScatterChartBarItem1
        '
        Me.ınsertScatterChartBarItem1.Id = 12
        Me.ınsertScatterChartBarItem1.Name = "ınsertScatterChartBarItem1"
        '
        'ınsertPiesBarItem1
        '
        Me.ınsertPiesBarItem1.Id = 13
        Me.ınsertPiesBarItem1.Name = "ınsertPiesBarItem1"
        '
        'ınsertGaugesBarItem1
        '
        Me.ınsertGaugesBarItem1.Id = 14
        Me.ınsertGaugesBarItem1.Name = "ınsertGaugesBarItem1"
        '
        'ınsertCardsBarItem1
        '
        Me.ınsertCardsBarItem1.Id = 15
        Me.ınsertCardsBarItem1.Name = "ınsertCardsBarItem1"
        '
        'ınsertTreemapBarItem1
        '
        Me.ınsertTreemapBarItem1.Id = 16
        Me.ınsertTreemapBarItem1.Name = "ınsertTreemapBarItem1"
        '
        'ınsertChoroplethMapBarItem1
        '
        Me.ınsertChoroplethMapBarItem1.Id = 17
        Me.ınsertChoroplethMapBarItem1.Name = "ınsertChoroplethMapBarItem1"
        '
        'ınsertGeoPointMapBarSubItem1
        '
        Me.ınsertGeoPointMapBarSubItem1.Id = 18
        Me.ınsertGeoPointMapBarSubItem1.Name = "ınsertGeoPointMapBarSubItem1"
        '
        'ınsertGeoPointMapBarItem1
        '
        Me.ınsertGeoPointMapBarItem1.Id = 19
        Me.ınsertGeoPointMapBarItem1.Name = "ınsertGeoPointMapBarItem1"
        '
        'ınsertBubbleMapBarItem1
        '
        Me.ınsertBubbleMapBarItem1.Id = 20
        Me.ınsertBubbleMapBarItem1.Name = "ınsertBubbleMapBarItem1"
        '
        'ınsertPieMapBarItem1
        '
        Me.ınsertPieMapBarItem1.Id = 21
        Me.ınsertPieMapBarItem1.Name = "ınsertPieMapBarItem1"
        '
        'ınsertRangeFilterBarItem1
        '
        Me.ınsertRangeFilterBarItem1.Id = 22
        Me.ınsertRangeFilterBarItem1.Name = "ınsertRangeFilterBarItem1"
        '
        'ınsertFilterElementSubItem1
        '
        Me.ınsertFilterElementSubItem1.Id = 23
        Me.ınsertFilterElementSubItem1.Name = "ınsertFilterElementSubItem1"
        '
        'ınsertComboBoxBarItem1
        '
        Me.ınsertComboBoxBarItem1.Id = 24
        Me.ınsertComboBoxBarItem1.Name = "ınsertComboBoxBarItem1"
        '
        'ınsertListBoxBarItem1
        '
        Me.ınsertListBoxBarItem1.Id = 25
        Me.ınsertListBoxBarItem1.Name = "ınsertListBoxBarItem1"
        '
        'ınsertTreeViewBarItem1
        '
        Me.ınsertTreeViewBarItem1.Id = 26
        Me.ınsertTreeViewBarItem1.Name = "ınsertTreeViewBarItem1"
        '
        'ınsertDateFilterBarItem1
        '
        Me.ınsertDateFilterBarItem1.Id = 27
        Me.ınsertDateFilterBarItem1.Name = "ınsertDateFilterBarItem1"
        '
        'ınsertImagesBarSubItem1
        '
        Me.ınsertImagesBarSubItem1.Id = 28
        Me.ınsertImagesBarSubItem1.Name = "ınsertImagesBarSubItem1"
        '
        'ınsertImageBarItem1
        '
        Me.ınsertImageBarItem1.Id = 29
        Me.ınsertImageBarItem1.Name = "ınsertImageBarItem1"
        '
        'ınsertBoundImageBarItem1
        '
        Me.ınsertBoundImageBarItem1.Id = 30
        Me.ınsertBoundImageBarItem1.Name = "ınsertBoundImageBarItem1"
        '
        'ınsertTextBoxBarItem1
        '
        Me.ınsertTextBoxBarItem1.Id = 31
        Me.ınsertTextBoxBarItem1.Name = "ınsertTextBoxBarItem1"
        '
        'ınsertGroupBarItem1
        '
        Me.ınsertGroupBarItem1.Id = 32
        Me.ınsertGroupBarItem1.Name = "ınsertGroupBarItem1"
        '
        'ınsertTabContainerBarItem1
        '
        Me.ınsertTabContainerBarItem1.Id = 33
        Me.ınsertTabContainerBarItem1.Name = "ınsertTabContainerBarItem1"
        '
        'DuplicateItemBarItem1
        '
        Me.DuplicateItemBarItem1.Id = 34
        Me.DuplicateItemBarItem1.Name = "DuplicateItemBarItem1"
        '
        'DeleteItemBarItem1
        '
        Me.DeleteItemBarItem1.Id = 35
        Me.DeleteItemBarItem1.Name = "DeleteItemBarItem1"
        '
        'ConvertDashboardItemTypeBarItem1
        '
        Me.ConvertDashboardItemTypeBarItem1.Id = 36
        Me.ConvertDashboardItemTypeBarItem1.Name = "ConvertDashboardItemTypeBarItem1"
        '
        'ConvertToPivotBarItem1
        '
        Me.ConvertToPivotBarItem1.Id = 37
        Me.ConvertToPivotBarItem1.Name = "ConvertToPivotBarItem1"
        '
        'ConvertToGridBarItem1
        '
        Me.ConvertToGridBarItem1.Id = 38
        Me.ConvertToGridBarItem1.Name = "ConvertToGridBarItem1"
        '
        'ConvertToChartBarItem1
        '
        Me.ConvertToChartBarItem1.Id = 39
        Me.ConvertToChartBarItem1.Name = "ConvertToChartBarItem1"
        '
        'ConvertToScatterChartBarItem1
        '
        Me.ConvertToScatterChartBarItem1.Id = 40
        Me.ConvertToScatterChartBarItem1.Name = "ConvertToScatterChartBarItem1"
        '
        'ConvertToPieBarItem1
        '
        Me.ConvertToPieBarItem1.Id = 41
        Me.ConvertToPieBarItem1.Name = "ConvertToPieBarItem1"
        '
        'ConvertToGaugeBarItem1
        '
        Me.ConvertToGaugeBarItem1.Id = 42
        Me.ConvertToGaugeBarItem1.Name = "ConvertToGaugeBarItem1"
        '
        'ConvertToCardBarItem1
        '
        Me.ConvertToCardBarItem1.Id = 43
        Me.ConvertToCardBarItem1.Name = "ConvertToCardBarItem1"
        '
        'ConvertToTreemapBarItem1
        '
        Me.ConvertToTreemapBarItem1.Id = 44
        Me.ConvertToTreemapBarItem1.Name = "ConvertToTreemapBarItem1"
        '
        'ConvertToChoroplethMapBarItem1
        '
        Me.ConvertToChoroplethMapBarItem1.Id = 45
        Me.ConvertToChoroplethMapBarItem1.Name = "ConvertToChoroplethMapBarItem1"
        '
        'ConvertGeoPointMapBaseBarItem1
        '
        Me.ConvertGeoPointMapBaseBarItem1.Id = 46
        Me.ConvertGeoPointMapBaseBarItem1.Name = "ConvertGeoPointMapBaseBarItem1"
        '
        'ConvertToGeoPointMapBarItem1
        '
        Me.ConvertToGeoPointMapBarItem1.Id = 47
        Me.ConvertToGeoPointMapBarItem1.Name = "ConvertToGeoPointMapBarItem1"
        '
        'ConvertToBubbleMapBarItem1
        '
        Me.ConvertToBubbleMapBarItem1.Id = 48
        Me.ConvertToBubbleMapBarItem1.Name = "ConvertToBubbleMapBarItem1"
        '
        'ConvertToPieMapBarItem1
        '
        Me.ConvertToPieMapBarItem1.Id = 49
        Me.ConvertToPieMapBarItem1.Name = "ConvertToPieMapBarItem1"
        '
        'ConvertToRangeFilterBarItem1
        '
        Me.ConvertToRangeFilterBarItem1.Id = 50
        Me.ConvertToRangeFilterBarItem1.Name = "ConvertToRangeFilterBarItem1"
        '
        'ConvertToFilterElementsBaseBarItem1
        '
        Me.ConvertToFilterElementsBaseBarItem1.Id = 51
        Me.ConvertToFilterElementsBaseBarItem1.Name = "ConvertToFilterElementsBaseBarItem1"
        '
        'ConvertToComboBoxBarItem1
        '
        Me.ConvertToComboBoxBarItem1.Id = 52
        Me.ConvertToComboBoxBarItem1.Name = "ConvertToComboBoxBarItem1"
        '
        'ConvertToListBoxBarItem1
        '
        Me.ConvertToListBoxBarItem1.Id = 53
        Me.ConvertToListBoxBarItem1.Name = "ConvertToListBoxBarItem1"
        '
        'ConvertToTreeViewBarItem1
        '
        Me.ConvertToTreeViewBarItem1.Id = 54
        Me.ConvertToTreeViewBarItem1.Name = "ConvertToTreeViewBarItem1"
        '
        'ConvertToDateFilterBarItem1
        '
        Me.ConvertToDateFilterBarItem1.Id = 55
        Me.ConvertToDateFilterBarItem1.Name = "ConvertToDateFilterBarItem1"
        '
        'ConvertToBoundImageBarItem1
        '
        Me.ConvertToBoundImageBarItem1.Id = 56
        Me.ConvertToBoundImageBarItem1.Name = "ConvertToBoundImageBarItem1"
        '
        'ConvertToTextBoxBarItem1
        '
        Me.ConvertToTextBoxBarItem1.Id = 57
        Me.ConvertToTextBoxBarItem1.Name = "ConvertToTextBoxBarItem1"
        '
        'RemoveDataItemsBarItem1
        '
        Me.RemoveDataItemsBarItem1.Id = 58
        Me.RemoveDataItemsBarItem1.Name = "RemoveDataItemsBarItem1"
        '
        'TransposeItemBarItem1
        '
        Me.TransposeItemBarItem1.Id = 59
        Me.TransposeItemBarItem1.Name = "TransposeItemBarItem1"
        '
        'EditRulesBarItem1
        '
        Me.EditRulesBarItem1.Id = 60
        Me.EditRulesBarItem1.Name = "EditRulesBarItem1"
        '
        'DeleteGroupBarItem1
        '
        Me.DeleteGroupBarItem1.Id = 61
        Me.DeleteGroupBarItem1.Name = "DeleteGroupBarItem1"
        '
        'DeleteTabContainerBarItem1
        '
        Me.DeleteTabContainerBarItem1.Id = 62
        Me.DeleteTabContainerBarItem1.Name = "DeleteTabContainerBarItem1"
        '
        'DeleteTabPageBarItem1
        '
        Me.DeleteTabPageBarItem1.Id = 63
        Me.DeleteTabPageBarItem1.Name = "DeleteTabPageBarItem1"
        '
        'DashboardTitleBarItem1
        '
        Me.DashboardTitleBarItem1.Id = 64
        Me.DashboardTitleBarItem1.Name = "DashboardTitleBarItem1"
        '
        'SetCurrencyCultureBarItem1
        '
        Me.SetCurrencyCultureBarItem1.Id = 65
        Me.SetCurrencyCultureBarItem1.Name = "SetCurrencyCultureBarItem1"
        '
        'DashboardColorSchemeBarItem1
        '
        Me.DashboardColorSchemeBarItem1.Id = 66
        Me.DashboardColorSchemeBarItem1.Name = "DashboardColorSchemeBarItem1"
        '
        'DashboardParametersBarItem1
        '
        Me.DashboardParametersBarItem1.Id = 67
        Me.DashboardParametersBarItem1.Name = "DashboardParametersBarItem1"
        '
        'DashboardAutomaticUpdatesBarItem1
        '
        Me.DashboardAutomaticUpdatesBarItem1.Id = 68
        Me.DashboardAutomaticUpdatesBarItem1.Name = "DashboardAutomaticUpdatesBarItem1"
        '
        'UpdateDataBarItem1
        '
        Me.UpdateDataBarItem1.Id = 69
        Me.UpdateDataBarItem1.Name = "UpdateDataBarItem1"
        '
        'NewDataSourceBarItem1
        '
        Me.NewDataSourceBarItem1.Id = 70
        Me.NewDataSourceBarItem1.Name = "NewDataSourceBarItem1"
        '
        'EditSqlConnectionBarItem1
        '
        Me.EditSqlConnectionBarItem1.Id = 71
        Me.EditSqlConnectionBarItem1.Name = "EditSqlConnectionBarItem1"
        '
        'EditMongoDBConnectionBarItem1
        '
        Me.EditMongoDBConnectionBarItem1.Id = 72
        Me.EditMongoDBConnectionBarItem1.Name = "EditMongoDBConnectionBarItem1"
        '
        'EditXpoConnectionBarItem1
        '
        Me.EditXpoConnectionBarItem1.Id = 73
        Me.EditXpoConnectionBarItem1.Name = "EditXpoConnectionBarItem1"
    End Sub

End Class
