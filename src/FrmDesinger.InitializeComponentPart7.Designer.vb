Partial Public Class FrmDesinger
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        '
        'ınteractivitySettingsRibbonPageGroup7
        '
        Me.ınteractivitySettingsRibbonPageGroup7.AllowTextClipping = False
        Me.ınteractivitySettingsRibbonPageGroup7.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.ınteractivitySettingsRibbonPageGroup7.ItemLinks.Add(Me.CrossDataSourceFilteringBarItem1)
        Me.ınteractivitySettingsRibbonPageGroup7.ItemLinks.Add(Me.ıgnoreMasterFiltersBarItem1)
        Me.ınteractivitySettingsRibbonPageGroup7.Name = "ınteractivitySettingsRibbonPageGroup7"
        '
        'DashboardItemDesignRibbonPage7
        '
        Me.DashboardItemDesignRibbonPage7.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonItemDesignRibbonPageGroup7, Me.ContentArrangementRibbonPageGroup3})
        Me.DashboardItemDesignRibbonPage7.Name = "DashboardItemDesignRibbonPage7"
        Me.DashboardItemDesignRibbonPage7.Visible = False
        '
        'CommonItemDesignRibbonPageGroup7
        '
        Me.CommonItemDesignRibbonPageGroup7.AllowTextClipping = False
        Me.CommonItemDesignRibbonPageGroup7.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.CommonItemDesignRibbonPageGroup7.ItemLinks.Add(Me.ShowItemCaptionBarItem1)
        Me.CommonItemDesignRibbonPageGroup7.ItemLinks.Add(Me.EditItemNamesBarItem1)
        Me.CommonItemDesignRibbonPageGroup7.Name = "CommonItemDesignRibbonPageGroup7"
        '
        'ContentArrangementRibbonPageGroup3
        '
        Me.ContentArrangementRibbonPageGroup3.AllowTextClipping = False
        Me.ContentArrangementRibbonPageGroup3.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.ContentArrangementRibbonPageGroup3.ItemLinks.Add(Me.ContentAutoArrangeBarItem1)
        Me.ContentArrangementRibbonPageGroup3.ItemLinks.Add(Me.ContentArrangeInColumnsBarItem1)
        Me.ContentArrangementRibbonPageGroup3.ItemLinks.Add(Me.ContentArrangeInRowsBarItem1)
        Me.ContentArrangementRibbonPageGroup3.ItemLinks.Add(Me.ContentArrangementCountBarItem1)
        Me.ContentArrangementRibbonPageGroup3.Name = "ContentArrangementRibbonPageGroup3"
        '
        'RangeFilterToolsRibbonPageCategory1
        '
        Me.RangeFilterToolsRibbonPageCategory1.Control = Me.DashboardDesigner1
        Me.RangeFilterToolsRibbonPageCategory1.Name = "RangeFilterToolsRibbonPageCategory1"
        Me.RangeFilterToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.DataRibbonPage8, Me.DashboardItemDesignRibbonPage8})
        Me.RangeFilterToolsRibbonPageCategory1.Visible = False
        '
        'DataRibbonPage8
        '
        Me.DataRibbonPage8.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.FilteringRibbonPageGroup8, Me.ınteractivitySettingsRibbonPageGroup8})
        Me.DataRibbonPage8.Name = "DataRibbonPage8"
        Me.DataRibbonPage8.Visible = False
        '
        'FilteringRibbonPageGroup8
        '
        Me.FilteringRibbonPageGroup8.AllowTextClipping = False
        Me.FilteringRibbonPageGroup8.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.FilteringRibbonPageGroup8.ItemLinks.Add(Me.EditFilterBarItem1)
        Me.FilteringRibbonPageGroup8.ItemLinks.Add(Me.ClearFilterBarItem1)
        Me.FilteringRibbonPageGroup8.ItemLinks.Add(Me.EditVisibleDataFilterBarItem1)
        Me.FilteringRibbonPageGroup8.Name = "FilteringRibbonPageGroup8"
        '
        'ınteractivitySettingsRibbonPageGroup8
        '
        Me.ınteractivitySettingsRibbonPageGroup8.AllowTextClipping = False
        Me.ınteractivitySettingsRibbonPageGroup8.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.ınteractivitySettingsRibbonPageGroup8.ItemLinks.Add(Me.CrossDataSourceFilteringBarItem1)
        Me.ınteractivitySettingsRibbonPageGroup8.ItemLinks.Add(Me.ıgnoreMasterFiltersBarItem1)
        Me.ınteractivitySettingsRibbonPageGroup8.Name = "ınteractivitySettingsRibbonPageGroup8"
        '
        'DashboardItemDesignRibbonPage8
        '
        Me.DashboardItemDesignRibbonPage8.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonItemDesignRibbonPageGroup8, Me.RangeFilterSeriesTypeRibbonPageGroup1, Me.RangeFilterInteractivityRibbonPageGroup1, Me.ColoringOptionsRibbonPageGroup4})
        Me.DashboardItemDesignRibbonPage8.Name = "DashboardItemDesignRibbonPage8"
        Me.DashboardItemDesignRibbonPage8.Visible = False
        '
        'CommonItemDesignRibbonPageGroup8
        '
        Me.CommonItemDesignRibbonPageGroup8.AllowTextClipping = False
        Me.CommonItemDesignRibbonPageGroup8.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.CommonItemDesignRibbonPageGroup8.ItemLinks.Add(Me.ShowItemCaptionBarItem1)
        Me.CommonItemDesignRibbonPageGroup8.ItemLinks.Add(Me.EditItemNamesBarItem1)
        Me.CommonItemDesignRibbonPageGroup8.Name = "CommonItemDesignRibbonPageGroup8"
        '
        'RangeFilterSeriesTypeRibbonPageGroup1
        '
        Me.RangeFilterSeriesTypeRibbonPageGroup1.AllowTextClipping = False
        Me.RangeFilterSeriesTypeRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RangeFilterSeriesTypeRibbonPageGroup1.ItemLinks.Add(Me.GalleryRangeFilterSeriesTypeItem1)
        Me.RangeFilterSeriesTypeRibbonPageGroup1.Name = "RangeFilterSeriesTypeRibbonPageGroup1"
        '
        'RangeFilterInteractivityRibbonPageGroup1
        '
        Me.RangeFilterInteractivityRibbonPageGroup1.AllowTextClipping = False
        Me.RangeFilterInteractivityRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RangeFilterInteractivityRibbonPageGroup1.ItemLinks.Add(Me.RangeFilterEditDateTimePeriodsBarItem1)
        Me.RangeFilterInteractivityRibbonPageGroup1.Name = "RangeFilterInteractivityRibbonPageGroup1"
        '
        'ColoringOptionsRibbonPageGroup4
        '
        Me.ColoringOptionsRibbonPageGroup4.AllowTextClipping = False
        Me.ColoringOptionsRibbonPageGroup4.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.ColoringOptionsRibbonPageGroup4.ItemLinks.Add(Me.UseGlobalColorsBarItem1)
        Me.ColoringOptionsRibbonPageGroup4.ItemLinks.Add(Me.UseLocalColorsBarItem1)
        Me.ColoringOptionsRibbonPageGroup4.ItemLinks.Add(Me.EditActualColorsBarItem1)
        Me.ColoringOptionsRibbonPageGroup4.Name = "ColoringOptionsRibbonPageGroup4"
        '
        'ChoroplethMapToolsRibbonPageCategory1
        '
        Me.ChoroplethMapToolsRibbonPageCategory1.Control = Me.DashboardDesigner1
        Me.ChoroplethMapToolsRibbonPageCategory1.Name = "ChoroplethMapToolsRibbonPageCategory1"
        Me.ChoroplethMapToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.DataRibbonPage9, Me.DashboardItemDesignRibbonPage9})
        Me.ChoroplethMapToolsRibbonPageCategory1.Visible = False
        '
        'DataRibbonPage9
        '
        Me.DataRibbonPage9.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.FilteringRibbonPageGroup9, Me.MasterFilterRibbonPageGroup7, Me.ınteractivitySettingsRibbonPageGroup9})
        Me.DataRibbonPage9.Name = "DataRibbonPage9"
        Me.DataRibbonPage9.Visible = False
        '
        'FilteringRibbonPageGroup9
        '
        Me.FilteringRibbonPageGroup9.AllowTextClipping = False
        Me.FilteringRibbonPageGroup9.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.FilteringRibbonPageGroup9.ItemLinks.Add(Me.EditFilterBarItem1)
        Me.FilteringRibbonPageGroup9.ItemLinks.Add(Me.ClearFilterBarItem1)
        Me.FilteringRibbonPageGroup9.ItemLinks.Add(Me.EditVisibleDataFilterBarItem1)
        Me.FilteringRibbonPageGroup9.Name = "FilteringRibbonPageGroup9"
        '
        'MasterFilterRibbonPageGroup7
        '
        Me.MasterFilterRibbonPageGroup7.AllowTextClipping = False
        Me.MasterFilterRibbonPageGroup7.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.MasterFilterRibbonPageGroup7.ItemLinks.Add(Me.MasterFilterBarItem1)
        Me.MasterFilterRibbonPageGroup7.ItemLinks.Add(Me.MultipleValuesMasterFilterBarItem1)
        Me.MasterFilterRibbonPageGroup7.ItemLinks.Add(Me.DrillDownBarItem1)
        Me.MasterFilterRibbonPageGroup7.Name = "MasterFilterRibbonPageGroup7"
        '
        'ınteractivitySettingsRibbonPageGroup9
        '
        Me.ınteractivitySettingsRibbonPageGroup9.AllowTextClipping = False
        Me.ınteractivitySettingsRibbonPageGroup9.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.ınteractivitySettingsRibbonPageGroup9.ItemLinks.Add(Me.CrossDataSourceFilteringBarItem1)
        Me.ınteractivitySettingsRibbonPageGroup9.ItemLinks.Add(Me.ıgnoreMasterFiltersBarItem1)
        Me.ınteractivitySettingsRibbonPageGroup9.Name = "ınteractivitySettingsRibbonPageGroup9"
        '
        'DashboardItemDesignRibbonPage9
        '
        Me.DashboardItemDesignRibbonPage9.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonItemDesignRibbonPageGroup9, Me.MapShapefileRibbonPageGroup1, Me.MapNavigationPageGroup1, Me.MapShapeLabelsAttributePageGroup1, Me.MapLegendPositionPageGroup1})
        Me.DashboardItemDesignRibbonPage9.Name = "DashboardItemDesignRibbonPage9"
        Me.DashboardItemDesignRibbonPage9.Visible = False
        '
        'CommonItemDesignRibbonPageGroup9
        '
        Me.CommonItemDesignRibbonPageGroup9.AllowTextClipping = False
        Me.CommonItemDesignRibbonPageGroup9.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.CommonItemDesignRibbonPageGroup9.ItemLinks.Add(Me.ShowItemCaptionBarItem1)
        Me.CommonItemDesignRibbonPageGroup9.ItemLinks.Add(Me.EditItemNamesBarItem1)
        Me.CommonItemDesignRibbonPageGroup9.Name = "CommonItemDesignRibbonPageGroup9"
        '
        'MapShapefileRibbonPageGroup1
        '
        Me.MapShapefileRibbonPageGroup1.AllowTextClipping = False
        Me.MapShapefileRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.MapShapefileRibbonPageGroup1.ItemLinks.Add(Me.MapLoadBarItem1)
        Me.MapShapefileRibbonPageGroup1.ItemLinks.Add(Me.MapImportBarItem1)
        Me.MapShapefileRibbonPageGroup1.ItemLinks.Add(Me.MapDefaultShapefileBarItem1)
        Me.MapShapefileRibbonPageGroup1.Name = "MapShapefileRibbonPageGroup1"
        '
        'MapNavigationPageGroup1
        '
        Me.MapNavigationPageGroup1.AllowTextClipping = False
        Me.MapNavigationPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.MapNavigationPageGroup1.ItemLinks.Add(Me.MapLockNavigationBarItem1)
        Me.MapNavigationPageGroup1.ItemLinks.Add(Me.MapFullExtentBarItem1)
        Me.MapNavigationPageGroup1.Name = "MapNavigationPageGroup1"
        '
        'MapShapeLabelsAttributePageGroup1
        '
        Me.MapShapeLabelsAttributePageGroup1.AllowTextClipping = False
        Me.MapShapeLabelsAttributePageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.MapShapeLabelsAttributePageGroup1.ItemLinks.Add(Me.ChoroplethMapShapeLabelsAttributeBarItem1)
        Me.MapShapeLabelsAttributePageGroup1.Name = "MapShapeLabelsAttributePageGroup1"
        '
        'MapLegendPositionPageGroup1
        '
        Me.MapLegendPositionPageGroup1.AllowTextClipping = False
        Me.MapLegendPositionPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.MapLegendPositionPageGroup1.ItemLinks.Add(Me.MapShowLegendBarItem1)
        Me.MapLegendPositionPageGroup1.ItemLinks.Add(Me.GalleryMapLegendPositionItem1)
        Me.MapLegendPositionPageGroup1.Name = "MapLegendPositionPageGroup1"
        '
        'GeoPointMapToolsRibbonPageCategory1
        '
        Me.GeoPointMapToolsRibbonPageCategory1.Control = Me.DashboardDesigner1
        Me.GeoPointMapToolsRibbonPageCategory1.Name = "GeoPointMapToolsRibbonPageCategory1"
        Me.GeoPointMapToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.DataRibbonPage10, Me.DashboardItemDesignRibbonPage10})
        Me.GeoPointMapToolsRibbonPageCategory1.Visible = False
        '
        'DataRibbonPage10
        '
        Me.DataRibbonPage10.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.FilteringRibbonPageGroup10, Me.MasterFilterRibbonPageGroup8, Me.ınteractivitySettingsRibbonPageGroup10, Me.GeoPointMapClusterizationRibbonPageGroup1})
        Me.DataRibbonPage10.Name = "DataRibbonPage10"
        Me.DataRibbonPage10.Visible = False
        '
        'FilteringRibbonPageGroup10
        '
        Me.FilteringRibbonPageGroup10.AllowTextClipping = False
        Me.FilteringRibbonPageGroup10.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.FilteringRibbonPageGroup10.ItemLinks.Add(Me.EditFilterBarItem1)
        Me.FilteringRibbonPageGroup10.ItemLinks.Add(Me.ClearFilterBarItem1)
        Me.FilteringRibbonPageGroup10.ItemLinks.Add(Me.EditVisibleDataFilterBarItem1)
        Me.FilteringRibbonPageGroup10.Name = "FilteringRibbonPageGroup10"
        '
        'MasterFilterRibbonPageGroup8
        '
        Me.MasterFilterRibbonPageGroup8.AllowTextClipping = False
        Me.MasterFilterRibbonPageGroup8.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.MasterFilterRibbonPageGroup8.ItemLinks.Add(Me.MasterFilterBarItem1)
        Me.MasterFilterRibbonPageGroup8.ItemLinks.Add(Me.MultipleValuesMasterFilterBarItem1)
        Me.MasterFilterRibbonPageGroup8.ItemLinks.Add(Me.DrillDownBarItem1)
        Me.MasterFilterRibbonPageGroup8.Name = "MasterFilterRibbonPageGroup8"
        '
        'ınteractivitySettingsRibbonPageGroup10
        '
        Me.ınteractivitySettingsRibbonPageGroup10.AllowTextClipping = False
        Me.ınteractivitySettingsRibbonPageGroup10.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.ınteractivitySettingsRibbonPageGroup10.ItemLinks.Add(Me.CrossDataSourceFilteringBarItem1)
        Me.ınteractivitySettingsRibbonPageGroup10.ItemLinks.Add(Me.ıgnoreMasterFiltersBarItem1)
        Me.ınteractivitySettingsRibbonPageGroup10.Name = "ınteractivitySettingsRibbonPageGroup10"
        '
        'GeoPointMapClusterizationRibbonPageGroup1
        '
        Me.GeoPointMapClusterizationRibbonPageGroup1.AllowTextClipping = False
        Me.GeoPointMapClusterizationRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.GeoPointMapClusterizationRibbonPageGroup1.ItemLinks.Add(Me.GeoPointMapClusterizationBarItem1)
        Me.GeoPointMapClusterizationRibbonPageGroup1.Name = "GeoPointMapClusterizationRibbonPageGroup1"
        '
        'DashboardItemDesignRibbonPage10
        '
        Me.DashboardItemDesignRibbonPage10.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonItemDesignRibbonPageGroup10, Me.MapShapefileRibbonPageGroup2, Me.MapNavigationPageGroup2, Me.MapShapeLabelsAttributePageGroup2})
        Me.DashboardItemDesignRibbonPage10.Name = "DashboardItemDesignRibbonPage10"
        Me.DashboardItemDesignRibbonPage10.Visible = False
        '
        'CommonItemDesignRibbonPageGroup10
        '
        Me.CommonItemDesignRibbonPageGroup10.AllowTextClipping = False
        Me.CommonItemDesignRibbonPageGroup10.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.CommonItemDesignRibbonPageGroup10.ItemLinks.Add(Me.ShowItemCaptionBarItem1)
        Me.CommonItemDesignRibbonPageGroup10.ItemLinks.Add(Me.EditItemNamesBarItem1)
        Me.CommonItemDesignRibbonPageGroup10.Name = "CommonItemDesignRibbonPageGroup10"
        '
        'MapShapefileRibbonPageGroup2
        '
        Me.MapShapefileRibbonPageGroup2.AllowTextClipping = False
        Me.MapShapefileRibbonPageGroup2.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.MapShapefileRibbonPageGroup2.ItemLinks.Add(Me.MapLoadBarItem1)
        Me.MapShapefileRibbonPageGroup2.ItemLinks.Add(Me.MapImportBarItem1)
        Me.MapShapefileRibbonPageGroup2.ItemLinks.Add(Me.MapDefaultShapefileBarItem1)
        Me.MapShapefileRibbonPageGroup2.Name = "MapShapefileRibbonPageGroup2"
        '
        'MapNavigationPageGroup2
        '
        Me.MapNavigationPageGroup2.AllowTextClipping = False
        Me.MapNavigationPageGroup2.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.MapNavigationPageGroup2.ItemLinks.Add(Me.MapLockNavigationBarItem1)
        Me.MapNavigationPageGroup2.ItemLinks.Add(Me.MapFullExtentBarItem1)
        Me.MapNavigationPageGroup2.Name = "MapNavigationPageGroup2"
        '
        'MapShapeLabelsAttributePageGroup2
        '
        Me.MapShapeLabelsAttributePageGroup2.AllowTextClipping = False
        Me.MapShapeLabelsAttributePageGroup2.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.MapShapeLabelsAttributePageGroup2.ItemLinks.Add(Me.MapShapeTitleAttributeBarItem1)
        Me.MapShapeLabelsAttributePageGroup2.Name = "MapShapeLabelsAttributePageGroup2"
        '
        'BubbleMapToolsRibbonPageCategory1
        '
        Me.BubbleMapToolsRibbonPageCategory1.Control = Me.DashboardDesigner1
        Me.BubbleMapToolsRibbonPageCategory1.Name = "BubbleMapToolsRibbonPageCategory1"
        Me.BubbleMapToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.DataRibbonPage11, Me.DashboardItemDesignRibbonPage11})
        Me.BubbleMapToolsRibbonPageCategory1.Visible = False
        '
        'DataRibbonPage11
        '
        Me.DataRibbonPage11.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.FilteringRibbonPageGroup11, Me.MasterFilterRibbonPageGroup9, Me.ınteractivitySettingsRibbonPageGroup11, Me.GeoPointMapClusterizationRibbonPageGroup2})
        Me.DataRibbonPage11.Name = "DataRibbonPage11"
        Me.DataRibbonPage11.Visible = False
        '
        'FilteringRibbonPageGroup11
        '
        Me.FilteringRibbonPageGroup11.AllowTextClipping = False
        Me.FilteringRibbonPageGroup11.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.FilteringRibbonPageGroup11.ItemLinks.Add(Me.EditFilterBarItem1)
        Me.FilteringRibbonPageGroup11.ItemLinks.Add(Me.ClearFilterBarItem1)
        Me.FilteringRibbonPageGroup11.ItemLinks.Add(Me.EditVisibleDataFilterBarItem1)
        Me.FilteringRibbonPageGroup11.Name = "FilteringRibbonPageGroup11"
        '
        'MasterFilterRibbonPageGroup9
        '
        Me.MasterFilterRibbonPageGroup9.AllowTextClipping = False
        Me.MasterFilterRibbonPageGroup9.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.MasterFilterRibbonPageGroup9.ItemLinks.Add(Me.MasterFilterBarItem1)
        Me.MasterFilterRibbonPageGroup9.ItemLinks.Add(Me.MultipleValuesMasterFilterBarItem1)
        Me.MasterFilterRibbonPageGroup9.ItemLinks.Add(Me.DrillDownBarItem1)
        Me.MasterFilterRibbonPageGroup9.Name = "MasterFilterRibbonPageGroup9"
        '
        'ınteractivitySettingsRibbonPageGroup11
        '
        Me.ınteractivitySettingsRibbonPageGroup11.AllowTextClipping = False
        Me.ınteractivitySettingsRibbonPageGroup11.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.ınteractivitySettingsRibbonPageGroup11.ItemLinks.Add(Me.CrossDataSourceFilteringBarItem1)
        Me.ınteractivitySettingsRibbonPageGroup11.ItemLinks.Add(Me.ıgnoreMasterFiltersBarItem1)
        Me.ınteractivitySettingsRibbonPageGroup11.Name = "ınteractivitySettingsRibbonPageGroup11"
        '
        'GeoPointMapClusterizationRibbonPageGroup2
        '
        Me.GeoPointMapClusterizationRibbonPageGroup2.AllowTextClipping = False
        Me.GeoPointMapClusterizationRibbonPageGroup2.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.GeoPointMapClusterizationRibbonPageGroup2.ItemLinks.Add(Me.GeoPointMapClusterizationBarItem1)
        Me.GeoPointMapClusterizationRibbonPageGroup2.Name = "GeoPointMapClusterizationRibbonPageGroup2"
        '
        'DashboardItemDesignRibbonPage11
        '
        Me.DashboardItemDesignRibbonPage11.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonItemDesignRibbonPageGroup11, Me.MapShapefileRibbonPageGroup3, Me.MapNavigationPageGroup3, Me.MapShapeLabelsAttributePageGroup3, Me.MapLegendPositionPageGroup2, Me.WeightedLegendPageGroup1})
        Me.DashboardItemDesignRibbonPage11.Name = "DashboardItemDesignRibbonPage11"
        Me.DashboardItemDesignRibbonPage11.Visible = False
        '
        'CommonItemDesignRibbonPageGroup11
        '
        Me.CommonItemDesignRibbonPageGroup11.AllowTextClipping = False
        Me.CommonItemDesignRibbonPageGroup11.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.CommonItemDesignRibbonPageGroup11.ItemLinks.Add(Me.ShowItemCaptionBarItem1)
        Me.CommonItemDesignRibbonPageGroup11.ItemLinks.Add(Me.EditItemNamesBarItem1)
        Me.CommonItemDesignRibbonPageGroup11.Name = "CommonItemDesignRibbonPageGroup11"
        '
        'MapShapefileRibbonPageGroup3
        '
        Me.MapShapefileRibbonPageGroup3.AllowTextClipping = False
        Me.MapShapefileRibbonPageGroup3.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.MapShapefileRibbonPageGroup3.ItemLinks.Add(Me.MapLoadBarItem1)
        Me.MapShapefileRibbonPageGroup3.ItemLinks.Add(Me.MapImportBarItem1)
        Me.MapShapefileRibbonPageGroup3.ItemLinks.Add(Me.MapDefaultShapefileBarItem1)
        Me.MapShapefileRibbonPageGroup3.Name = "MapShapefileRibbonPageGroup3"
        '
        'MapNavigationPageGroup3
        '
        Me.MapNavigationPageGroup3.AllowTextClipping = False
        Me.MapNavigationPageGroup3.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.MapNavigationPageGroup3.ItemLinks.Add(Me.MapLockNavigationBarItem1)
        Me.MapNavigationPageGroup3.ItemLinks.Add(Me.MapFullExtentBarItem1)
        Me.MapNavigationPageGroup3.Name = "MapNavigationPageGroup3"
        '
        'MapShapeLabelsAttributePageGroup3
        '
        Me.MapShapeLabelsAttributePageGroup3.AllowTextClipping = False
        Me.MapShapeLabelsAttributePageGroup3.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.MapShapeLabelsAttributePageGroup3.ItemLinks.Add(Me.MapShapeTitleAttributeBarItem1)
        Me.MapShapeLabelsAttributePageGroup3.Name = "MapShapeLabelsAttributePageGroup3"
        '
        'MapLegendPositionPageGroup2
        '
        Me.MapLegendPositionPageGroup2.AllowTextClipping = False
        Me.MapLegendPositionPageGroup2.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.MapLegendPositionPageGroup2.ItemLinks.Add(Me.MapShowLegendBarItem1)
        Me.MapLegendPositionPageGroup2.ItemLinks.Add(Me.GalleryMapLegendPositionItem1)
        Me.MapLegendPositionPageGroup2.Name = "MapLegendPositionPageGroup2"
        '
        'WeightedLegendPageGroup1
        '
        Me.WeightedLegendPageGroup1.AllowTextClipping = False
        Me.WeightedLegendPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.WeightedLegendPageGroup1.ItemLinks.Add(Me.ChangeWeightedLegendTypeBarItem1)
        Me.WeightedLegendPageGroup1.ItemLinks.Add(Me.GalleryWeightedLegendPositionItem1)
        Me.WeightedLegendPageGroup1.Name = "WeightedLegendPageGroup1"
        '
        'PieMapToolsRibbonPageCategory1
        '
        Me.PieMapToolsRibbonPageCategory1.Control = Me.DashboardDesigner1
        Me.PieMapToolsRibbonPageCategory1.Name = "PieMapToolsRibbonPageCategory1"
        Me.PieMapToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.DataRibbonPage12, Me.DashboardItemDesignRibbonPage12})
        Me.PieMapToolsRibbonPageCategory1.Visible = False
        '
        'DataRibbonPage12
        '
        Me.DataRibbonPage12.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.FilteringRibbonPageGroup12, Me.MasterFilterRibbonPageGroup10, Me.ınteractivitySettingsRibbonPageGroup12, Me.GeoPointMapClusterizationRibbonPageGroup3})
        Me.DataRibbonPage12.Name = "DataRibbonPage12"
        Me.DataRibbonPage12.Visible = False
        '
        'FilteringRibbonPageGroup12
        '
        Me.FilteringRibbonPageGroup12.AllowTextClipping = False
        Me.FilteringRibbonPageGroup12.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.FilteringRibbonPageGroup12.ItemLinks.Add(Me.EditFilterBarItem1)
        Me.FilteringRibbonPageGroup12.ItemLinks.Add(Me.ClearFilterBarItem1)
        Me.FilteringRibbonPageGroup12.ItemLinks.Add(Me.EditVisibleDataFilterBarItem1)
        Me.FilteringRibbonPageGroup12.Name = "FilteringRibbonPageGroup12"
        '
        'MasterFilterRibbonPageGroup10
        '
        Me.MasterFilterRibbonPageGroup10.AllowTextClipping = False
        Me.MasterFilterRibbonPageGroup10.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.MasterFilterRibbonPageGroup10.ItemLinks.Add(Me.MasterFilterBarItem1)
        Me.MasterFilterRibbonPageGroup10.ItemLinks.Add(Me.MultipleValuesMasterFilterBarItem1)
        Me.MasterFilterRibbonPageGroup10.ItemLinks.Add(Me.DrillDownBarItem1)
        Me.MasterFilterRibbonPageGroup10.Name = "MasterFilterRibbonPageGroup10"
        '
        'ınteractivitySettingsRibbonPageGroup12
        '
        Me.ınteractivitySettingsRibbonPageGroup12.AllowTextClipping = False
        Me.ınteractivitySettingsRibbonPageGroup12.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.ınteractivitySettingsRibbonPageGroup12.ItemLinks.Add(Me.CrossDataSourceFilteringBarItem1)
        Me.ınteractivitySettingsRibbonPageGroup12.ItemLinks.Add(Me.ıgnoreMasterFiltersBarItem1)
        Me.ınteractivitySettingsRibbonPageGroup12.Name = "ınteractivitySettingsRibbonPageGroup12"
        '
        'GeoPointMapClusterizationRibbonPageGroup3
        '
        Me.GeoPointMapClusterizationRibbonPageGroup3.AllowTextClipping = False
        Me.GeoPointMapClusterizationRibbonPageGroup3.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.GeoPointMapClusterizationRibbonPageGroup3.ItemLinks.Add(Me.GeoPointMapClusterizationBarItem1)
        Me.GeoPointMapClusterizationRibbonPageGroup3.Name = "GeoPointMapClusterizationRibbonPageGroup3"
        '
        'DashboardItemDesignRibbonPage12
        '
        Me.DashboardItemDesignRibbonPage12.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonItemDesignRibbonPageGroup12, Me.MapShapefileRibbonPageGroup4, Me.MapNavigationPageGroup4, Me.MapShapeLabelsAttributePageGroup4, Me.MapLegendPositionPageGroup3, Me.WeightedLegendPageGroup2, Me.PieMapOptionsPageGroup1, Me.ColoringOptionsRibbonPageGroup5})
        Me.DashboardItemDesignRibbonPage12.Name = "DashboardItemDesignRibbonPage12"
        Me.DashboardItemDesignRibbonPage12.Visible = False
        '
        'CommonItemDesignRibbonPageGroup12
        '
        Me.CommonItemDesignRibbonPageGroup12.AllowTextClipping = False
        Me.CommonItemDesignRibbonPageGroup12.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.CommonItemDesignRibbonPageGroup12.ItemLinks.Add(Me.ShowItemCaptionBarItem1)
        Me.CommonItemDesignRibbonPageGroup12.ItemLinks.Add(Me.EditItemNamesBarItem1)
        Me.CommonItemDesignRibbonPageGroup12.Name = "CommonItemDesignRibbonPageGroup12"
        '
        'MapShapefileRibbonPageGroup4
        '
        Me.MapShapefileRibbonPageGroup4.AllowTextClipping = False
        Me.MapShapefileRibbonPageGroup4.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.MapShapefileRibbonPageGroup4.ItemLinks.Add(Me.MapLoadBarItem1)
        Me.MapShapefileRibbonPageGroup4.ItemLinks.Add(Me.MapImportBarItem1)
        Me.MapShapefileRibbonPageGroup4.ItemLinks.Add(Me.MapDefaultShapefileBarItem1)
        Me.MapShapefileRibbonPageGroup4.Name = "MapShapefileRibbonPageGroup4"
        '
        'MapNavigationPageGroup4
        '
        Me.MapNavigationPageGroup4.AllowTextClipping = False
        Me.MapNavigationPageGroup4.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.MapNavigationPageGroup4.ItemLinks.Add(Me.MapLockNavigationBarItem1)
        Me.MapNavigationPageGroup4.ItemLinks.Add(Me.MapFullExtentBarItem1)
        Me.MapNavigationPageGroup4.Name = "MapNavigationPageGroup4"
        '
        'MapShapeLabelsAttributePageGroup4
        '
        Me.MapShapeLabelsAttributePageGroup4.AllowTextClipping = False
        Me.MapShapeLabelsAttributePageGroup4.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.MapShapeLabelsAttributePageGroup4.ItemLinks.Add(Me.MapShapeTitleAttributeBarItem1)
        Me.MapShapeLabelsAttributePageGroup4.Name = "MapShapeLabelsAttributePageGroup4"
        '
        'MapLegendPositionPageGroup3
        '
        Me.MapLegendPositionPageGroup3.AllowTextClipping = False
        Me.MapLegendPositionPageGroup3.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.MapLegendPositionPageGroup3.ItemLinks.Add(Me.MapShowLegendBarItem1)
        Me.MapLegendPositionPageGroup3.ItemLinks.Add(Me.GalleryMapLegendPositionItem1)
        Me.MapLegendPositionPageGroup3.Name = "MapLegendPositionPageGroup3"
        '
        'WeightedLegendPageGroup2
        '
        Me.WeightedLegendPageGroup2.AllowTextClipping = False
        Me.WeightedLegendPageGroup2.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.WeightedLegendPageGroup2.ItemLinks.Add(Me.ChangeWeightedLegendTypeBarItem1)
        Me.WeightedLegendPageGroup2.ItemLinks.Add(Me.GalleryWeightedLegendPositionItem1)
        Me.WeightedLegendPageGroup2.Name = "WeightedLegendPageGroup2"
        '
        'PieMapOptionsPageGroup1
        '
        Me.PieMapOptionsPageGroup1.AllowTextClipping = False
        Me.PieMapOptionsPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.PieMapOptionsPageGroup1.ItemLinks.Add(Me.PieMapIsWeightedBarItem1)
        Me.PieMapOptionsPageGroup1.Name = "PieMapOptionsPageGroup1"
        '
        'ColoringOptionsRibbonPageGroup5
        '
        Me.ColoringOptionsRibbonPageGroup5.AllowTextClipping = False
        Me.ColoringOptionsRibbonPageGroup5.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.ColoringOptionsRibbonPageGroup5.ItemLinks.Add(Me.UseGlobalColorsBarItem1)
        Me.ColoringOptionsRibbonPageGroup5.ItemLinks.Add(Me.UseLocalColorsBarItem1)
        Me.ColoringOptionsRibbonPageGroup5.ItemLinks.Add(Me.EditActualColorsBarItem1)
        Me.ColoringOptionsRibbonPageGroup5.Name = "ColoringOptionsRibbonPageGroup5"
        '
        'FilterElementToolsRibbonPageCategory1
        '
        Me.FilterElementToolsRibbonPageCategory1.Control = Me.DashboardDesigner1
        Me.FilterElementToolsRibbonPageCategory1.Name = "FilterElementToolsRibbonPageCategory1"
        Me.FilterElementToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.DataRibbonPage13, Me.DashboardItemDesignRibbonPage13})
        Me.FilterElementToolsRibbonPageCategory1.Visible = False
        '
        'DataRibbonPage13
        '
        Me.DataRibbonPage13.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.FilteringRibbonPageGroup13, Me.ınteractivitySettingsRibbonPageGroup13})
        Me.DataRibbonPage13.Name = "DataRibbonPage13"
        Me.DataRibbonPage13.Visible = False
        '
        'FilteringRibbonPageGroup13
        '
        Me.FilteringRibbonPageGroup13.AllowTextClipping = False
        Me.FilteringRibbonPageGroup13.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.FilteringRibbonPageGroup13.ItemLinks.Add(Me.EditFilterBarItem1)
        Me.FilteringRibbonPageGroup13.ItemLinks.Add(Me.ClearFilterBarItem1)
        Me.FilteringRibbonPageGroup13.ItemLinks.Add(Me.EditVisibleDataFilterBarItem1)
        Me.FilteringRibbonPageGroup13.Name = "FilteringRibbonPageGroup13"
        '
        'ınteractivitySettingsRibbonPageGroup13
        '
        Me.ınteractivitySettingsRibbonPageGroup13.AllowTextClipping = False
        Me.ınteractivitySettingsRibbonPageGroup13.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.ınteractivitySettingsRibbonPageGroup13.ItemLinks.Add(Me.CrossDataSourceFilteringBarItem1)
        Me.ınteractivitySettingsRibbonPageGroup13.ItemLinks.Add(Me.ıgnoreMasterFiltersBarItem1)
        Me.ınteractivitySettingsRibbonPageGroup13.Name = "ınteractivitySettingsRibbonPageGroup13"
        '
        'DashboardItemDesignRibbonPage13
        '
        Me.DashboardItemDesignRibbonPage13.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonItemDesignRibbonPageGroup13})
        Me.DashboardItemDesignRibbonPage13.Name = "DashboardItemDesignRibbonPage13"
        Me.DashboardItemDesignRibbonPage13.Visible = False
        '
        'CommonItemDesignRibbonPageGroup13
        '
        Me.CommonItemDesignRibbonPageGroup13.AllowTextClipping = False
        Me.CommonItemDesignRibbonPageGroup13.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.CommonItemDesignRibbonPageGroup13.ItemLinks.Add(Me.ShowItemCaptionBarItem1)
        Me.CommonItemDesignRibbonPageGroup13.ItemLinks.Add(Me.EditItemNamesBarItem1)
        Me.CommonItemDesignRibbonPageGroup13.Name = "CommonItemDesignRibbonPageGroup13"
    End Sub

End Class
