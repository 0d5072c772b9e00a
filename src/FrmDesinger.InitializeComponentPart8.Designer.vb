Imports System

Partial Public Class FrmDesinger
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    '''<summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim reduceOperation113 As DevExpress.XtraBars.Ribbon.ReduceOperation = New DevExpress.XtraBars.Ribbon.ReduceOperation()
        Me.FilterElementTypeRibbonPageGroup1.Name = "FilterElementTypeRibbonPageGroup1"
        Me.FilterElementTypeRibbonPageGroup1.Visible = False
        Me.FilterElementItemOptionsRibbonPageGroup1.AllowTextClipping = False
        Me.FilterElementItemOptionsRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.FilterElementItemOptionsRibbonPageGroup1.ItemLinks.Add(Me.FilterElementShowAllValueBarItem1)
        Me.FilterElementItemOptionsRibbonPageGroup1.ItemLinks.Add(Me.FilterElementEnableSearchBarItem1)
        Me.FilterElementItemOptionsRibbonPageGroup1.Name = "FilterElementItemOptionsRibbonPageGroup1"
        Me.FilterElementItemOptionsRibbonPageGroup1.Visible = False
        Me.TreeViewOptionsRibbonPageGroup1.AllowTextClipping = False
        Me.TreeViewOptionsRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.TreeViewOptionsRibbonPageGroup1.ItemLinks.Add(Me.FilterElementEnableSearchBarItem1)
        Me.TreeViewOptionsRibbonPageGroup1.Name = "TreeViewOptionsRibbonPageGroup1"
        Me.TreeViewOptionsRibbonPageGroup1.Visible = False
        Me.TreeViewLayoutRibbonPageGroup1.AllowTextClipping = False
        Me.TreeViewLayoutRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.TreeViewLayoutRibbonPageGroup1.ItemLinks.Add(Me.TreeViewAutoExpandBarItem1)
        Me.TreeViewLayoutRibbonPageGroup1.Name = "TreeViewLayoutRibbonPageGroup1"
        Me.TreeViewLayoutRibbonPageGroup1.Visible = False
        Me.DateFilterToolsRibbonPageCategory1.Control = Me.DashboardDesigner1
        Me.DateFilterToolsRibbonPageCategory1.Name = "DateFilterToolsRibbonPageCategory1"
        Me.DateFilterToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.DataRibbonPage14, Me.DashboardItemDesignRibbonPage14})
        Me.DateFilterToolsRibbonPageCategory1.Visible = False
        Me.DataRibbonPage14.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ınteractivitySettingsRibbonPageGroup14})
        Me.DataRibbonPage14.Name = "DataRibbonPage14"
        Me.DataRibbonPage14.Visible = False
        Me.ınteractivitySettingsRibbonPageGroup14.AllowTextClipping = False
        Me.ınteractivitySettingsRibbonPageGroup14.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ınteractivitySettingsRibbonPageGroup14.ItemLinks.Add(Me.CrossDataSourceFilteringBarItem1)
        Me.ınteractivitySettingsRibbonPageGroup14.ItemLinks.Add(Me.ıgnoreMasterFiltersBarItem1)
        Me.ınteractivitySettingsRibbonPageGroup14.Name = "ınteractivitySettingsRibbonPageGroup14"
        Me.DashboardItemDesignRibbonPage14.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.DateFilterLayoutRibbonPageGroup1, Me.DateFilterInteractivityRibbonPageGroup1})
        Me.DashboardItemDesignRibbonPage14.Name = "DashboardItemDesignRibbonPage14"
        Me.DashboardItemDesignRibbonPage14.Visible = False
        Me.DateFilterLayoutRibbonPageGroup1.AllowTextClipping = False
        Me.DateFilterLayoutRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateFilterLayoutRibbonPageGroup1.ItemLinks.Add(Me.DateFilterTypeBarItem1)
        Me.DateFilterLayoutRibbonPageGroup1.ItemLinks.Add(Me.DateFilterArrangementModeBarItem1)
        Me.DateFilterLayoutRibbonPageGroup1.ItemLinks.Add(Me.DateFilterDatePickerLocationBarItem1)
        Me.DateFilterLayoutRibbonPageGroup1.Name = "DateFilterLayoutRibbonPageGroup1"
        Me.DateFilterInteractivityRibbonPageGroup1.AllowTextClipping = False
        Me.DateFilterInteractivityRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateFilterInteractivityRibbonPageGroup1.ItemLinks.Add(Me.DateFilterEditDateTimePeriodsBarItem1)
        Me.DateFilterInteractivityRibbonPageGroup1.Name = "DateFilterInteractivityRibbonPageGroup1"
        Me.BoundImageToolsRibbonPageCategory1.Control = Me.DashboardDesigner1
        Me.BoundImageToolsRibbonPageCategory1.Name = "BoundImageToolsRibbonPageCategory1"
        Me.BoundImageToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.DataRibbonPage15, Me.DashboardItemDesignRibbonPage15})
        Me.BoundImageToolsRibbonPageCategory1.Visible = False
        Me.DataRibbonPage15.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.FilteringRibbonPageGroup14, Me.ınteractivitySettingsRibbonPageGroup15})
        Me.DataRibbonPage15.Name = "DataRibbonPage15"
        Me.DataRibbonPage15.Visible = False
        Me.FilteringRibbonPageGroup14.AllowTextClipping = False
        Me.FilteringRibbonPageGroup14.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.FilteringRibbonPageGroup14.ItemLinks.Add(Me.EditFilterBarItem1)
        Me.FilteringRibbonPageGroup14.ItemLinks.Add(Me.ClearFilterBarItem1)
        Me.FilteringRibbonPageGroup14.ItemLinks.Add(Me.EditVisibleDataFilterBarItem1)
        Me.FilteringRibbonPageGroup14.Name = "FilteringRibbonPageGroup14"
        Me.ınteractivitySettingsRibbonPageGroup15.AllowTextClipping = False
        Me.ınteractivitySettingsRibbonPageGroup15.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ınteractivitySettingsRibbonPageGroup15.ItemLinks.Add(Me.ıgnoreMasterFiltersBarItem1)
        Me.ınteractivitySettingsRibbonPageGroup15.Name = "ınteractivitySettingsRibbonPageGroup15"
        Me.DashboardItemDesignRibbonPage15.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonItemDesignRibbonPageGroup14, Me.ımageSizeModeRibbonPageGroup1, Me.ımageAlignmentRibbonPageGroup1})
        Me.DashboardItemDesignRibbonPage15.Name = "DashboardItemDesignRibbonPage15"
        Me.DashboardItemDesignRibbonPage15.Visible = False
        Me.CommonItemDesignRibbonPageGroup14.AllowTextClipping = False
        Me.CommonItemDesignRibbonPageGroup14.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.CommonItemDesignRibbonPageGroup14.ItemLinks.Add(Me.ShowItemCaptionBarItem1)
        Me.CommonItemDesignRibbonPageGroup14.ItemLinks.Add(Me.EditItemNamesBarItem1)
        Me.CommonItemDesignRibbonPageGroup14.Name = "CommonItemDesignRibbonPageGroup14"
        Me.ımageSizeModeRibbonPageGroup1.AllowTextClipping = False
        Me.ımageSizeModeRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ımageSizeModeRibbonPageGroup1.ItemLinks.Add(Me.ımageSizeModeClipBarItem1)
        Me.ımageSizeModeRibbonPageGroup1.ItemLinks.Add(Me.ımageSizeModeStretchBarItem1)
        Me.ımageSizeModeRibbonPageGroup1.ItemLinks.Add(Me.ımageSizeModeSqueezeBarItem1)
        Me.ımageSizeModeRibbonPageGroup1.ItemLinks.Add(Me.ımageSizeModeZoomBarItem1)
        Me.ımageSizeModeRibbonPageGroup1.Name = "ımageSizeModeRibbonPageGroup1"
        Me.ımageAlignmentRibbonPageGroup1.AllowTextClipping = False
        Me.ımageAlignmentRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ımageAlignmentRibbonPageGroup1.ItemLinks.Add(Me.ımageAlignmentTopLeftBarItem1)
        Me.ımageAlignmentRibbonPageGroup1.ItemLinks.Add(Me.ımageAlignmentCenterLeftBarItem1)
        Me.ımageAlignmentRibbonPageGroup1.ItemLinks.Add(Me.ımageAlignmentBottomLeftBarItem1)
        Me.ımageAlignmentRibbonPageGroup1.ItemLinks.Add(Me.ımageAlignmentTopCenterBarItem1)
        Me.ımageAlignmentRibbonPageGroup1.ItemLinks.Add(Me.ımageAlignmentCenterCenterBarItem1)
        Me.ımageAlignmentRibbonPageGroup1.ItemLinks.Add(Me.ımageAlignmentBottomCenterBarItem1)
        Me.ımageAlignmentRibbonPageGroup1.ItemLinks.Add(Me.ımageAlignmentTopRightBarItem1)
        Me.ımageAlignmentRibbonPageGroup1.ItemLinks.Add(Me.ımageAlignmentCenterRightBarItem1)
        Me.ımageAlignmentRibbonPageGroup1.ItemLinks.Add(Me.ımageAlignmentBottomRightBarItem1)
        Me.ımageAlignmentRibbonPageGroup1.Name = "ımageAlignmentRibbonPageGroup1"
        Me.TextBoxToolsRibbonPageCategory1.Control = Me.DashboardDesigner1
        Me.TextBoxToolsRibbonPageCategory1.Name = "TextBoxToolsRibbonPageCategory1"
        Me.TextBoxToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.DataRibbonPage16, Me.DashboardItemDesignRibbonPage16})
        Me.TextBoxToolsRibbonPageCategory1.Visible = False
        Me.DataRibbonPage16.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.FilteringRibbonPageGroup15, Me.ınteractivitySettingsRibbonPageGroup16})
        Me.DataRibbonPage16.Name = "DataRibbonPage16"
        Me.DataRibbonPage16.Visible = False
        Me.FilteringRibbonPageGroup15.AllowTextClipping = False
        Me.FilteringRibbonPageGroup15.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.FilteringRibbonPageGroup15.ItemLinks.Add(Me.EditFilterBarItem1)
        Me.FilteringRibbonPageGroup15.ItemLinks.Add(Me.ClearFilterBarItem1)
        Me.FilteringRibbonPageGroup15.ItemLinks.Add(Me.EditVisibleDataFilterBarItem1)
        Me.FilteringRibbonPageGroup15.Name = "FilteringRibbonPageGroup15"
        Me.ınteractivitySettingsRibbonPageGroup16.AllowTextClipping = False
        Me.ınteractivitySettingsRibbonPageGroup16.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ınteractivitySettingsRibbonPageGroup16.ItemLinks.Add(Me.ıgnoreMasterFiltersBarItem1)
        Me.ınteractivitySettingsRibbonPageGroup16.Name = "ınteractivitySettingsRibbonPageGroup16"
        Me.DashboardItemDesignRibbonPage16.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonItemDesignRibbonPageGroup15, Me.TextBoxEditingRibbonPageGroup1})
        Me.DashboardItemDesignRibbonPage16.Name = "DashboardItemDesignRibbonPage16"
        Me.DashboardItemDesignRibbonPage16.Visible = False
        Me.CommonItemDesignRibbonPageGroup15.AllowTextClipping = False
        Me.CommonItemDesignRibbonPageGroup15.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.CommonItemDesignRibbonPageGroup15.ItemLinks.Add(Me.ShowItemCaptionBarItem1)
        Me.CommonItemDesignRibbonPageGroup15.ItemLinks.Add(Me.EditItemNamesBarItem1)
        Me.CommonItemDesignRibbonPageGroup15.Name = "CommonItemDesignRibbonPageGroup15"
        Me.TextBoxEditingRibbonPageGroup1.AllowTextClipping = False
        Me.TextBoxEditingRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.TextBoxEditingRibbonPageGroup1.ItemLinks.Add(Me.TextBoxEditTextBarItem1)
        Me.TextBoxEditingRibbonPageGroup1.ItemLinks.Add(Me.TextBoxInsertFieldBarItem1)
        Me.TextBoxEditingRibbonPageGroup1.Name = "TextBoxEditingRibbonPageGroup1"
        Me.TreemapToolsRibbonPageCategory1.Control = Me.DashboardDesigner1
        Me.TreemapToolsRibbonPageCategory1.Name = "TreemapToolsRibbonPageCategory1"
        Me.TreemapToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.DataRibbonPage17, Me.DashboardItemDesignRibbonPage17})
        Me.TreemapToolsRibbonPageCategory1.Visible = False
        Me.DataRibbonPage17.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.FilteringRibbonPageGroup16, Me.MasterFilterRibbonPageGroup11, Me.ınteractivitySettingsRibbonPageGroup17})
        Me.DataRibbonPage17.Name = "DataRibbonPage17"
        Me.DataRibbonPage17.Visible = False
        Me.FilteringRibbonPageGroup16.AllowTextClipping = False
        Me.FilteringRibbonPageGroup16.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.FilteringRibbonPageGroup16.ItemLinks.Add(Me.EditFilterBarItem1)
        Me.FilteringRibbonPageGroup16.ItemLinks.Add(Me.ClearFilterBarItem1)
        Me.FilteringRibbonPageGroup16.ItemLinks.Add(Me.EditVisibleDataFilterBarItem1)
        Me.FilteringRibbonPageGroup16.Name = "FilteringRibbonPageGroup16"
        Me.MasterFilterRibbonPageGroup11.AllowTextClipping = False
        Me.MasterFilterRibbonPageGroup11.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.MasterFilterRibbonPageGroup11.ItemLinks.Add(Me.MasterFilterBarItem1)
        Me.MasterFilterRibbonPageGroup11.ItemLinks.Add(Me.MultipleValuesMasterFilterBarItem1)
        Me.MasterFilterRibbonPageGroup11.ItemLinks.Add(Me.DrillDownBarItem1)
        Me.MasterFilterRibbonPageGroup11.Name = "MasterFilterRibbonPageGroup11"
        Me.ınteractivitySettingsRibbonPageGroup17.AllowTextClipping = False
        Me.ınteractivitySettingsRibbonPageGroup17.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ınteractivitySettingsRibbonPageGroup17.ItemLinks.Add(Me.CrossDataSourceFilteringBarItem1)
        Me.ınteractivitySettingsRibbonPageGroup17.ItemLinks.Add(Me.ıgnoreMasterFiltersBarItem1)
        Me.ınteractivitySettingsRibbonPageGroup17.Name = "ınteractivitySettingsRibbonPageGroup17"
        Me.DashboardItemDesignRibbonPage17.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonItemDesignRibbonPageGroup16, Me.TreemapLayoutRibbonPageGroup1, Me.TreemapTileLabelsRibbonPageGroup1, Me.TreemapGroupLabelsRibbonPageGroup1, Me.ColoringOptionsRibbonPageGroup6})
        Me.DashboardItemDesignRibbonPage17.Name = "DashboardItemDesignRibbonPage17"
        Me.DashboardItemDesignRibbonPage17.Visible = False
        Me.CommonItemDesignRibbonPageGroup16.AllowTextClipping = False
        Me.CommonItemDesignRibbonPageGroup16.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.CommonItemDesignRibbonPageGroup16.ItemLinks.Add(Me.ShowItemCaptionBarItem1)
        Me.CommonItemDesignRibbonPageGroup16.ItemLinks.Add(Me.EditItemNamesBarItem1)
        Me.CommonItemDesignRibbonPageGroup16.Name = "CommonItemDesignRibbonPageGroup16"
        Me.TreemapLayoutRibbonPageGroup1.AllowTextClipping = False
        Me.TreemapLayoutRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.TreemapLayoutRibbonPageGroup1.ItemLinks.Add(Me.TreemapSliceAndDiceLayoutAlgorithmBarItem1)
        Me.TreemapLayoutRibbonPageGroup1.ItemLinks.Add(Me.TreemapSquarifiedLayoutAlgorithmBarItem1)
        Me.TreemapLayoutRibbonPageGroup1.ItemLinks.Add(Me.TreemapStripedLayoutAlgorithmBarItem1)
        Me.TreemapLayoutRibbonPageGroup1.ItemLinks.Add(Me.TreemapLayoutDirectionBarItem1)
        Me.TreemapLayoutRibbonPageGroup1.Name = "TreemapLayoutRibbonPageGroup1"
        Me.TreemapTileLabelsRibbonPageGroup1.AllowTextClipping = False
        Me.TreemapTileLabelsRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.TreemapTileLabelsRibbonPageGroup1.ItemLinks.Add(Me.TreemapTileLabelsBarItem1)
        Me.TreemapTileLabelsRibbonPageGroup1.ItemLinks.Add(Me.TreemapTileTooltipsBarItem1)
        Me.TreemapTileLabelsRibbonPageGroup1.Name = "TreemapTileLabelsRibbonPageGroup1"
        Me.TreemapGroupLabelsRibbonPageGroup1.AllowTextClipping = False
        Me.TreemapGroupLabelsRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.TreemapGroupLabelsRibbonPageGroup1.ItemLinks.Add(Me.TreemapGroupLabelsBarItem1)
        Me.TreemapGroupLabelsRibbonPageGroup1.ItemLinks.Add(Me.TreemapGroupTooltipsBarItem1)
        Me.TreemapGroupLabelsRibbonPageGroup1.Name = "TreemapGroupLabelsRibbonPageGroup1"
        Me.ColoringOptionsRibbonPageGroup6.AllowTextClipping = False
        Me.ColoringOptionsRibbonPageGroup6.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ColoringOptionsRibbonPageGroup6.ItemLinks.Add(Me.UseGlobalColorsBarItem1)
        Me.ColoringOptionsRibbonPageGroup6.ItemLinks.Add(Me.UseLocalColorsBarItem1)
        Me.ColoringOptionsRibbonPageGroup6.ItemLinks.Add(Me.EditActualColorsBarItem1)
        Me.ColoringOptionsRibbonPageGroup6.Name = "ColoringOptionsRibbonPageGroup6"
        Me.ımageToolsRibbonPageCategory1.Control = Me.DashboardDesigner1
        Me.ımageToolsRibbonPageCategory1.Name = "ımageToolsRibbonPageCategory1"
        Me.ımageToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.DashboardItemDesignRibbonPage18})
        Me.ımageToolsRibbonPageCategory1.Visible = False
        Me.DashboardItemDesignRibbonPage18.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonItemDesignRibbonPageGroup17, Me.ımageOpenRibbonPageGroup1, Me.ımageSizeModeRibbonPageGroup2, Me.ımageAlignmentRibbonPageGroup2})
        Me.DashboardItemDesignRibbonPage18.Name = "DashboardItemDesignRibbonPage18"
        Me.DashboardItemDesignRibbonPage18.Visible = False
        Me.CommonItemDesignRibbonPageGroup17.AllowTextClipping = False
        Me.CommonItemDesignRibbonPageGroup17.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.CommonItemDesignRibbonPageGroup17.ItemLinks.Add(Me.ShowItemCaptionBarItem1)
        Me.CommonItemDesignRibbonPageGroup17.ItemLinks.Add(Me.EditItemNamesBarItem1)
        Me.CommonItemDesignRibbonPageGroup17.Name = "CommonItemDesignRibbonPageGroup17"
        Me.ımageOpenRibbonPageGroup1.AllowTextClipping = False
        Me.ımageOpenRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ımageOpenRibbonPageGroup1.ItemLinks.Add(Me.ımageLoadBarItem1)
        Me.ımageOpenRibbonPageGroup1.ItemLinks.Add(Me.ımageImportBarItem1)
        Me.ımageOpenRibbonPageGroup1.Name = "ımageOpenRibbonPageGroup1"
        Me.ımageSizeModeRibbonPageGroup2.AllowTextClipping = False
        Me.ımageSizeModeRibbonPageGroup2.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ımageSizeModeRibbonPageGroup2.ItemLinks.Add(Me.ımageSizeModeClipBarItem1)
        Me.ımageSizeModeRibbonPageGroup2.ItemLinks.Add(Me.ımageSizeModeStretchBarItem1)
        Me.ımageSizeModeRibbonPageGroup2.ItemLinks.Add(Me.ımageSizeModeSqueezeBarItem1)
        Me.ımageSizeModeRibbonPageGroup2.ItemLinks.Add(Me.ımageSizeModeZoomBarItem1)
        Me.ımageSizeModeRibbonPageGroup2.Name = "ımageSizeModeRibbonPageGroup2"
        Me.ımageAlignmentRibbonPageGroup2.AllowTextClipping = False
        Me.ımageAlignmentRibbonPageGroup2.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ımageAlignmentRibbonPageGroup2.ItemLinks.Add(Me.ımageAlignmentTopLeftBarItem1)
        Me.ımageAlignmentRibbonPageGroup2.ItemLinks.Add(Me.ımageAlignmentCenterLeftBarItem1)
        Me.ımageAlignmentRibbonPageGroup2.ItemLinks.Add(Me.ımageAlignmentBottomLeftBarItem1)
        Me.ımageAlignmentRibbonPageGroup2.ItemLinks.Add(Me.ımageAlignmentTopCenterBarItem1)
        Me.ımageAlignmentRibbonPageGroup2.ItemLinks.Add(Me.ımageAlignmentCenterCenterBarItem1)
        Me.ımageAlignmentRibbonPageGroup2.ItemLinks.Add(Me.ımageAlignmentBottomCenterBarItem1)
        Me.ımageAlignmentRibbonPageGroup2.ItemLinks.Add(Me.ımageAlignmentTopRightBarItem1)
        Me.ımageAlignmentRibbonPageGroup2.ItemLinks.Add(Me.ımageAlignmentCenterRightBarItem1)
        Me.ımageAlignmentRibbonPageGroup2.ItemLinks.Add(Me.ımageAlignmentBottomRightBarItem1)
        Me.ımageAlignmentRibbonPageGroup2.Name = "ımageAlignmentRibbonPageGroup2"
        Me.GroupToolsRibbonPageCategory1.Control = Me.DashboardDesigner1
        Me.GroupToolsRibbonPageCategory1.Name = "GroupToolsRibbonPageCategory1"
        Me.GroupToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.DataRibbonPage18, Me.DashboardItemDesignRibbonPage19})
        Me.GroupToolsRibbonPageCategory1.Visible = False
        Me.DataRibbonPage18.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.MasterFilterRibbonPageGroup12})
        Me.DataRibbonPage18.Name = "DataRibbonPage18"
        Me.DataRibbonPage18.Visible = False
        Me.MasterFilterRibbonPageGroup12.AllowTextClipping = False
        Me.MasterFilterRibbonPageGroup12.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.MasterFilterRibbonPageGroup12.ItemLinks.Add(Me.GroupMasterFilterBarItem1)
        Me.MasterFilterRibbonPageGroup12.ItemLinks.Add(Me.GroupIgnoreMasterFilterBarItem1)
        Me.MasterFilterRibbonPageGroup12.Name = "MasterFilterRibbonPageGroup12"
        Me.DashboardItemDesignRibbonPage19.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonItemDesignRibbonPageGroup18})
        Me.DashboardItemDesignRibbonPage19.Name = "DashboardItemDesignRibbonPage19"
        Me.DashboardItemDesignRibbonPage19.Visible = False
        Me.CommonItemDesignRibbonPageGroup18.AllowTextClipping = False
        Me.CommonItemDesignRibbonPageGroup18.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.CommonItemDesignRibbonPageGroup18.ItemLinks.Add(Me.ShowGroupCaptionBarItem1)
        Me.CommonItemDesignRibbonPageGroup18.ItemLinks.Add(Me.EditGroupNamesBarItem1)
        Me.CommonItemDesignRibbonPageGroup18.Name = "CommonItemDesignRibbonPageGroup18"
        Me.TabPageToolsRibbonPageCategory1.Control = Me.DashboardDesigner1
        Me.TabPageToolsRibbonPageCategory1.Name = "TabPageToolsRibbonPageCategory1"
        Me.TabPageToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.DataRibbonPage19, Me.DashboardItemDesignRibbonPage20})
        Me.TabPageToolsRibbonPageCategory1.Visible = False
        Me.DataRibbonPage19.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.MasterFilterRibbonPageGroup13})
        Me.DataRibbonPage19.Name = "DataRibbonPage19"
        Me.DataRibbonPage19.Visible = False
        Me.MasterFilterRibbonPageGroup13.AllowTextClipping = False
        Me.MasterFilterRibbonPageGroup13.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.MasterFilterRibbonPageGroup13.ItemLinks.Add(Me.TabPageMasterFilterBarItem1)
        Me.MasterFilterRibbonPageGroup13.ItemLinks.Add(Me.TabPageIgnoreMasterFilterBarItem1)
        Me.MasterFilterRibbonPageGroup13.Name = "MasterFilterRibbonPageGroup13"
        Me.DashboardItemDesignRibbonPage20.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonItemDesignRibbonPageGroup19, Me.TabPageLayoutRibbonPageGroup1})
        Me.DashboardItemDesignRibbonPage20.Name = "DashboardItemDesignRibbonPage20"
        Me.DashboardItemDesignRibbonPage20.Visible = False
        Me.CommonItemDesignRibbonPageGroup19.AllowTextClipping = False
        Me.CommonItemDesignRibbonPageGroup19.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.CommonItemDesignRibbonPageGroup19.ItemLinks.Add(Me.ShowTabPageCaptionBarItem1)
        Me.CommonItemDesignRibbonPageGroup19.ItemLinks.Add(Me.EditTabPageNamesBarItem1)
        Me.CommonItemDesignRibbonPageGroup19.Name = "CommonItemDesignRibbonPageGroup19"
        Me.TabPageLayoutRibbonPageGroup1.AllowTextClipping = False
        Me.TabPageLayoutRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.TabPageLayoutRibbonPageGroup1.ItemLinks.Add(Me.DisplayItemAsTabPageBarItem1)
        Me.TabPageLayoutRibbonPageGroup1.Name = "TabPageLayoutRibbonPageGroup1"
        Me.TabContainerToolsRibbonPageCategory1.Control = Me.DashboardDesigner1
        Me.TabContainerToolsRibbonPageCategory1.Name = "TabContainerToolsRibbonPageCategory1"
        Me.TabContainerToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.DashboardItemDesignRibbonPage21})
        Me.TabContainerToolsRibbonPageCategory1.Visible = False
        Me.DashboardItemDesignRibbonPage21.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.TabContainerReorderTabsRibbonPageGroup1})
        Me.DashboardItemDesignRibbonPage21.Name = "DashboardItemDesignRibbonPage21"
        Me.DashboardItemDesignRibbonPage21.Visible = False
        Me.TabContainerReorderTabsRibbonPageGroup1.AllowTextClipping = False
        Me.TabContainerReorderTabsRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.TabContainerReorderTabsRibbonPageGroup1.ItemLinks.Add(Me.ReorderTabsBarItem1)
        Me.TabContainerReorderTabsRibbonPageGroup1.Name = "TabContainerReorderTabsRibbonPageGroup1"
        Me.TextBoxEditorRibbonPageCategory1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.TextBoxEditorRibbonPageCategory1.Appearance.Options.UseBackColor = True
        Me.TextBoxEditorRibbonPageCategory1.Control = Nothing
        Me.TextBoxEditorRibbonPageCategory1.Name = "TextBoxEditorRibbonPageCategory1"
        Me.TextBoxEditorRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.FileRibbonPage1, Me.HomeRibbonPage2, Me.ınsertRibbonPage1})
        Me.FileRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonRibbonPageGroup1})
        Me.FileRibbonPage1.Name = "FileRibbonPage1"
        Me.FileRibbonPage1.Visible = False
        Me.CommonRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.CommonRibbonPageGroup1.ItemLinks.Add(Me.UndoItem1)
        Me.CommonRibbonPageGroup1.ItemLinks.Add(Me.RedoItem1)
        Me.CommonRibbonPageGroup1.ItemLinks.Add(Me.FileOpenItem1)
        Me.CommonRibbonPageGroup1.Name = "CommonRibbonPageGroup1"
        Me.HomeRibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ClipboardRibbonPageGroup1, Me.FontRibbonPageGroup1, Me.ParagraphRibbonPageGroup1, Me.StylesRibbonPageGroup1, Me.EditingRibbonPageGroup1})
        Me.HomeRibbonPage2.Name = "HomeRibbonPage2"
        reduceOperation113.Behavior = DevExpress.XtraBars.Ribbon.ReduceOperationBehavior.UntilAvailable
        reduceOperation113.GroupName = Nothing
        reduceOperation113.ItemLinkIndex = 0
        reduceOperation113.ItemLinksCount = 0
        reduceOperation113.Operation = DevExpress.XtraBars.Ribbon.ReduceOperationType.LargeButtons
        Me.HomeRibbonPage2.ReduceOperations.Add(reduceOperation113)
        Me.HomeRibbonPage2.Visible = False
        Me.ClipboardRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ClipboardRibbonPageGroup1.ItemLinks.Add(Me.PasteItem1)
        Me.ClipboardRibbonPageGroup1.ItemLinks.Add(Me.CutItem1)
        Me.ClipboardRibbonPageGroup1.ItemLinks.Add(Me.CopyItem1)
        Me.ClipboardRibbonPageGroup1.ItemLinks.Add(Me.PasteSpecialItem1)
        Me.ClipboardRibbonPageGroup1.Name = "ClipboardRibbonPageGroup1"
        Me.FontRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.FontRibbonPageGroup1.ItemLinks.Add(Me.BarButtonGroup1)
        Me.FontRibbonPageGroup1.ItemLinks.Add(Me.BarButtonGroup2)
        Me.FontRibbonPageGroup1.ItemLinks.Add(Me.BarButtonGroup3)
        Me.FontRibbonPageGroup1.ItemLinks.Add(Me.ChangeTextCaseItem1)
        Me.FontRibbonPageGroup1.ItemLinks.Add(Me.ClearFormattingItem1)
        Me.FontRibbonPageGroup1.Name = "FontRibbonPageGroup1"
        Me.ParagraphRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ParagraphRibbonPageGroup1.ItemLinks.Add(Me.BarButtonGroup4)
        Me.ParagraphRibbonPageGroup1.ItemLinks.Add(Me.BarButtonGroup5)
        Me.ParagraphRibbonPageGroup1.ItemLinks.Add(Me.BarButtonGroup6)
        Me.ParagraphRibbonPageGroup1.ItemLinks.Add(Me.BarButtonGroup7)
        Me.ParagraphRibbonPageGroup1.Name = "ParagraphRibbonPageGroup1"
        Me.StylesRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.StylesRibbonPageGroup1.ItemLinks.Add(Me.GalleryChangeStyleItem1)
        Me.StylesRibbonPageGroup1.Name = "StylesRibbonPageGroup1"
        Me.EditingRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.EditingRibbonPageGroup1.ItemLinks.Add(Me.FindItem1)
        Me.EditingRibbonPageGroup1.ItemLinks.Add(Me.ReplaceItem1)
        Me.EditingRibbonPageGroup1.Name = "EditingRibbonPageGroup1"
        Me.ınsertRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.TablesRibbonPageGroup1, Me.ıllustrationsRibbonPageGroup1, Me.LinksRibbonPageGroup1, Me.SymbolsRibbonPageGroup1})
        Me.ınsertRibbonPage1.Name = "ınsertRibbonPage1"
        Me.ınsertRibbonPage1.Visible = False
        Me.TablesRibbonPageGroup1.AllowTextClipping = False
        Me.TablesRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.TablesRibbonPageGroup1.ItemLinks.Add(Me.ınsertTableItem1)
        Me.TablesRibbonPageGroup1.Name = "TablesRibbonPageGroup1"
        Me.ıllustrationsRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ıllustrationsRibbonPageGroup1.ItemLinks.Add(Me.ınsertFloatingPictureItem1)
        Me.ıllustrationsRibbonPageGroup1.Name = "ıllustrationsRibbonPageGroup1"
        Me.LinksRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.LinksRibbonPageGroup1.ItemLinks.Add(Me.ınsertBookmarkItem1)
        Me.LinksRibbonPageGroup1.ItemLinks.Add(Me.ınsertHyperlinkItem1)
        Me.LinksRibbonPageGroup1.Name = "LinksRibbonPageGroup1"
        Me.SymbolsRibbonPageGroup1.AllowTextClipping = False
        Me.SymbolsRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.SymbolsRibbonPageGroup1.ItemLinks.Add(Me.ınsertSymbolItem1)
    End Sub
End Class
