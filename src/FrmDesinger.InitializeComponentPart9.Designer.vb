Partial Class FrmDesinger
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm



    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()

        'SymbolsRibbonPageGroup1
        '
        Me.SymbolsRibbonPageGroup1.Name = "SymbolsRibbonPageGroup1"
        '
        'HomeRibbonPage1
        '
        Me.HomeRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.FileRibbonPageGroup1, Me.QuickAccessHistoryRibbonPageGroup1, Me.HistoryRibbonPageGroup1, Me.ınsertRibbonPageGroup1, Me.ıtemOperationRibbonPageGroup1, Me.GroupOperationRibbonPageGroup1, Me.TabContainerOperationRibbonPageGroup1, Me.TabPageOperationRibbonPageGroup1, Me.DashboardDesignRibbonPageGroup1})
        Me.HomeRibbonPage1.Name = "HomeRibbonPage1"
        '
        'FileRibbonPageGroup1
        '
        Me.FileRibbonPageGroup1.AllowTextClipping = False
        Me.FileRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.FileRibbonPageGroup1.ItemLinks.Add(Me.FileNewBarItem1)
        Me.FileRibbonPageGroup1.ItemLinks.Add(Me.FileOpenBarItem1)
        Me.FileRibbonPageGroup1.ItemLinks.Add(Me.FileSaveBarItem1)
        Me.FileRibbonPageGroup1.ItemLinks.Add(Me.FileSaveAsBarItem1)
        Me.FileRibbonPageGroup1.Name = "FileRibbonPageGroup1"
        '
        'QuickAccessHistoryRibbonPageGroup1
        '
        Me.QuickAccessHistoryRibbonPageGroup1.AllowTextClipping = False
        Me.QuickAccessHistoryRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.QuickAccessHistoryRibbonPageGroup1.ItemLinks.Add(Me.QuickAccessUndoBarItem1)
        Me.QuickAccessHistoryRibbonPageGroup1.ItemLinks.Add(Me.QuickAccessRedoBarItem1)
        Me.QuickAccessHistoryRibbonPageGroup1.Name = "QuickAccessHistoryRibbonPageGroup1"
        Me.QuickAccessHistoryRibbonPageGroup1.Visible = False
        '
        'HistoryRibbonPageGroup1
        '
        Me.HistoryRibbonPageGroup1.AllowTextClipping = False
        Me.HistoryRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.HistoryRibbonPageGroup1.ItemLinks.Add(Me.UndoBarItem1)
        Me.HistoryRibbonPageGroup1.ItemLinks.Add(Me.RedoBarItem1)
        Me.HistoryRibbonPageGroup1.Name = "HistoryRibbonPageGroup1"
        '
        'ınsertRibbonPageGroup1
        '
        Me.ınsertRibbonPageGroup1.AllowTextClipping = False
        Me.ınsertRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ınsertRibbonPageGroup1.ItemLinks.Add(Me.ınsertPivotBarItem1)
        Me.ınsertRibbonPageGroup1.ItemLinks.Add(Me.ınsertGridBarItem1)
        Me.ınsertRibbonPageGroup1.ItemLinks.Add(Me.ınsertChartBarItem1)
        Me.ınsertRibbonPageGroup1.ItemLinks.Add(Me.ınsertScatterChartBarItem1)
        Me.ınsertRibbonPageGroup1.ItemLinks.Add(Me.ınsertPiesBarItem1)
        Me.ınsertRibbonPageGroup1.ItemLinks.Add(Me.ınsertGaugesBarItem1)
        Me.ınsertRibbonPageGroup1.ItemLinks.Add(Me.ınsertCardsBarItem1)
        Me.ınsertRibbonPageGroup1.ItemLinks.Add(Me.ınsertTreemapBarItem1)
        Me.ınsertRibbonPageGroup1.ItemLinks.Add(Me.ınsertChoroplethMapBarItem1)
        Me.ınsertRibbonPageGroup1.ItemLinks.Add(Me.ınsertGeoPointMapBarSubItem1)
        Me.ınsertRibbonPageGroup1.ItemLinks.Add(Me.ınsertRangeFilterBarItem1)
        Me.ınsertRibbonPageGroup1.ItemLinks.Add(Me.ınsertFilterElementSubItem1)
        Me.ınsertRibbonPageGroup1.ItemLinks.Add(Me.ınsertImagesBarSubItem1)
        Me.ınsertRibbonPageGroup1.ItemLinks.Add(Me.ınsertTextBoxBarItem1)
        Me.ınsertRibbonPageGroup1.ItemLinks.Add(Me.ınsertGroupBarItem1)
        Me.ınsertRibbonPageGroup1.ItemLinks.Add(Me.ınsertTabContainerBarItem1)
        Me.ınsertRibbonPageGroup1.Name = "ınsertRibbonPageGroup1"
        '
        'ıtemOperationRibbonPageGroup1
        '
        Me.ıtemOperationRibbonPageGroup1.AllowTextClipping = False
        Me.ıtemOperationRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ıtemOperationRibbonPageGroup1.ItemLinks.Add(Me.DuplicateItemBarItem1)
        Me.ıtemOperationRibbonPageGroup1.ItemLinks.Add(Me.DeleteItemBarItem1)
        Me.ıtemOperationRibbonPageGroup1.ItemLinks.Add(Me.ConvertDashboardItemTypeBarItem1)
        Me.ıtemOperationRibbonPageGroup1.ItemLinks.Add(Me.RemoveDataItemsBarItem1)
        Me.ıtemOperationRibbonPageGroup1.ItemLinks.Add(Me.TransposeItemBarItem1)
        Me.ıtemOperationRibbonPageGroup1.ItemLinks.Add(Me.EditRulesBarItem1)
        Me.ıtemOperationRibbonPageGroup1.Name = "ıtemOperationRibbonPageGroup1"
        Me.ıtemOperationRibbonPageGroup1.Visible = False
        '
        'GroupOperationRibbonPageGroup1
        '
        Me.GroupOperationRibbonPageGroup1.AllowTextClipping = False
        Me.GroupOperationRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.GroupOperationRibbonPageGroup1.ItemLinks.Add(Me.DeleteGroupBarItem1)
        Me.GroupOperationRibbonPageGroup1.Name = "GroupOperationRibbonPageGroup1"
        Me.GroupOperationRibbonPageGroup1.Visible = False
        '
        'TabContainerOperationRibbonPageGroup1
        '
        Me.TabContainerOperationRibbonPageGroup1.AllowTextClipping = False
        Me.TabContainerOperationRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.TabContainerOperationRibbonPageGroup1.ItemLinks.Add(Me.DeleteTabContainerBarItem1)
        Me.TabContainerOperationRibbonPageGroup1.Name = "TabContainerOperationRibbonPageGroup1"
        Me.TabContainerOperationRibbonPageGroup1.Visible = False
        '
        'TabPageOperationRibbonPageGroup1
        '
        Me.TabPageOperationRibbonPageGroup1.AllowTextClipping = False
        Me.TabPageOperationRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.TabPageOperationRibbonPageGroup1.ItemLinks.Add(Me.DeleteTabPageBarItem1)
        Me.TabPageOperationRibbonPageGroup1.Name = "TabPageOperationRibbonPageGroup1"
        Me.TabPageOperationRibbonPageGroup1.Visible = False
        '
        'DashboardDesignRibbonPageGroup1
        '
        Me.DashboardDesignRibbonPageGroup1.AllowTextClipping = False
        Me.DashboardDesignRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.DashboardDesignRibbonPageGroup1.ItemLinks.Add(Me.DashboardTitleBarItem1)
        Me.DashboardDesignRibbonPageGroup1.ItemLinks.Add(Me.SetCurrencyCultureBarItem1)
        Me.DashboardDesignRibbonPageGroup1.ItemLinks.Add(Me.DashboardColorSchemeBarItem1)
        Me.DashboardDesignRibbonPageGroup1.ItemLinks.Add(Me.DashboardParametersBarItem1)
        Me.DashboardDesignRibbonPageGroup1.ItemLinks.Add(Me.DashboardAutomaticUpdatesBarItem1)
        Me.DashboardDesignRibbonPageGroup1.ItemLinks.Add(Me.UpdateDataBarItem1)
        Me.DashboardDesignRibbonPageGroup1.Name = "DashboardDesignRibbonPageGroup1"
        '
        'DataSourceRibbonPage1
        '
        Me.DataSourceRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.DataSourceRibbonPageGroup1, Me.SqlDataSourceQueryRibbonPageGroup1, Me.ExtractSourceRibbonPageGroup1, Me.FederationDataSourceQueryRibbonPageGroup1, Me.MongoDBDataSourceQueryRibbonPageGroup1, Me.DataSourceFilteringRibbonPageGroup1})
        Me.DataSourceRibbonPage1.Name = "DataSourceRibbonPage1"
        '
        'DataSourceRibbonPageGroup1
        '
        Me.DataSourceRibbonPageGroup1.AllowTextClipping = False
        Me.DataSourceRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.DataSourceRibbonPageGroup1.ItemLinks.Add(Me.NewDataSourceBarItem1)
        Me.DataSourceRibbonPageGroup1.ItemLinks.Add(Me.EditSqlConnectionBarItem1)
        Me.DataSourceRibbonPageGroup1.ItemLinks.Add(Me.EditMongoDBConnectionBarItem1)
        Me.DataSourceRibbonPageGroup1.ItemLinks.Add(Me.EditXpoConnectionBarItem1)
        Me.DataSourceRibbonPageGroup1.ItemLinks.Add(Me.EditOlapConnectionBarItem1)
        Me.DataSourceRibbonPageGroup1.ItemLinks.Add(Me.EditObjectDataSourceBarItem1)
        Me.DataSourceRibbonPageGroup1.ItemLinks.Add(Me.EditExcelDataSourceBarItem1)
        Me.DataSourceRibbonPageGroup1.ItemLinks.Add(Me.EditEFDataSourceBarItem1)
        Me.DataSourceRibbonPageGroup1.ItemLinks.Add(Me.EditExtractOptionsBarItem1)
        Me.DataSourceRibbonPageGroup1.ItemLinks.Add(Me.RenameDataSourceBarItem1)
        Me.DataSourceRibbonPageGroup1.ItemLinks.Add(Me.DeleteDataSourceBarItem1)
        Me.DataSourceRibbonPageGroup1.ItemLinks.Add(Me.ServerModeBarItem1)
        Me.DataSourceRibbonPageGroup1.ItemLinks.Add(Me.UpateDataExtractBarItem1)
        Me.DataSourceRibbonPageGroup1.ItemLinks.Add(Me.AddCalculatedFieldBarItem1)
        Me.DataSourceRibbonPageGroup1.ItemLinks.Add(Me.EditJsonDataSourceBarItem1)
        Me.DataSourceRibbonPageGroup1.Name = "DataSourceRibbonPageGroup1"
        '
        'SqlDataSourceQueryRibbonPageGroup1
        '
        Me.SqlDataSourceQueryRibbonPageGroup1.AllowTextClipping = False
        Me.SqlDataSourceQueryRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.SqlDataSourceQueryRibbonPageGroup1.ItemLinks.Add(Me.AddQueryBarItem1)
        Me.SqlDataSourceQueryRibbonPageGroup1.ItemLinks.Add(Me.EditQueryBarItem1)
        Me.SqlDataSourceQueryRibbonPageGroup1.ItemLinks.Add(Me.RenameQueryBarItem1)
        Me.SqlDataSourceQueryRibbonPageGroup1.ItemLinks.Add(Me.EditQueryFilterBarItem1)
        Me.SqlDataSourceQueryRibbonPageGroup1.ItemLinks.Add(Me.DeleteQueryBarItem1)
        Me.SqlDataSourceQueryRibbonPageGroup1.Name = "SqlDataSourceQueryRibbonPageGroup1"
        Me.SqlDataSourceQueryRibbonPageGroup1.Visible = False
        '
        'ExtractSourceRibbonPageGroup1
        '
        Me.ExtractSourceRibbonPageGroup1.AllowTextClipping = False
        Me.ExtractSourceRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ExtractSourceRibbonPageGroup1.ItemLinks.Add(Me.EditExtractSourceConnectionBarItem1)
        Me.ExtractSourceRibbonPageGroup1.ItemLinks.Add(Me.EditExtractSourceBarItem1)
        Me.ExtractSourceRibbonPageGroup1.ItemLinks.Add(Me.EditExtractSourceQueryBarItem1)
        Me.ExtractSourceRibbonPageGroup1.Name = "ExtractSourceRibbonPageGroup1"
        Me.ExtractSourceRibbonPageGroup1.Visible = False
        '
        'FederationDataSourceQueryRibbonPageGroup1
        '
        Me.FederationDataSourceQueryRibbonPageGroup1.AllowTextClipping = False
        Me.FederationDataSourceQueryRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.FederationDataSourceQueryRibbonPageGroup1.ItemLinks.Add(Me.AddFederationQueryBarItem1)
        Me.FederationDataSourceQueryRibbonPageGroup1.ItemLinks.Add(Me.EditFederationQueryBarItem1)
        Me.FederationDataSourceQueryRibbonPageGroup1.ItemLinks.Add(Me.RenameFederationQueryBarItem1)
        Me.FederationDataSourceQueryRibbonPageGroup1.ItemLinks.Add(Me.DeleteFederationQueryBarItem1)
        Me.FederationDataSourceQueryRibbonPageGroup1.Name = "FederationDataSourceQueryRibbonPageGroup1"
        Me.FederationDataSourceQueryRibbonPageGroup1.Visible = False
        '
        'MongoDBDataSourceQueryRibbonPageGroup1
        '
        Me.MongoDBDataSourceQueryRibbonPageGroup1.AllowTextClipping = False
        Me.MongoDBDataSourceQueryRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.MongoDBDataSourceQueryRibbonPageGroup1.ItemLinks.Add(Me.ManageMongoDBQueriesBarItem1)
        Me.MongoDBDataSourceQueryRibbonPageGroup1.ItemLinks.Add(Me.RenameMongoDBQueryBarItem1)
        Me.MongoDBDataSourceQueryRibbonPageGroup1.ItemLinks.Add(Me.DeleteMongoDBQueryBarItem1)
        Me.MongoDBDataSourceQueryRibbonPageGroup1.Name = "MongoDBDataSourceQueryRibbonPageGroup1"
        Me.MongoDBDataSourceQueryRibbonPageGroup1.Visible = False
        '
        'DataSourceFilteringRibbonPageGroup1
        '
        Me.DataSourceFilteringRibbonPageGroup1.AllowTextClipping = False
        Me.DataSourceFilteringRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.DataSourceFilteringRibbonPageGroup1.ItemLinks.Add(Me.EditDataSourceFilterBarItem1)
        Me.DataSourceFilteringRibbonPageGroup1.ItemLinks.Add(Me.ClearDataSourceFilterBarItem1)
        Me.DataSourceFilteringRibbonPageGroup1.Name = "DataSourceFilteringRibbonPageGroup1"
        Me.DataSourceFilteringRibbonPageGroup1.Visible = False
        '
        'ViewRibbonPage1
        '
        Me.ViewRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.SkinsRibbonPageGroup1, Me.SkinPaletteGalleryRibbonPageGroup1})
        Me.ViewRibbonPage1.Name = "ViewRibbonPage1"
        '
        'SkinsRibbonPageGroup1
        '
        Me.SkinsRibbonPageGroup1.AllowTextClipping = False
        Me.SkinsRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.SkinsRibbonPageGroup1.ItemLinks.Add(Me.DashboardSkinsBarItem1)
        Me.SkinsRibbonPageGroup1.ItemLinks.Add(Me.DashboardSkinDropDownButtonItem1)
        Me.SkinsRibbonPageGroup1.Name = "SkinsRibbonPageGroup1"
        '
        'SkinPaletteGalleryRibbonPageGroup1
        '
        Me.SkinPaletteGalleryRibbonPageGroup1.AllowTextClipping = False
        Me.SkinPaletteGalleryRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.SkinPaletteGalleryRibbonPageGroup1.ItemLinks.Add(Me.DashboardSkinPaletteRibbonGalleryBarItem1)
        Me.SkinPaletteGalleryRibbonPageGroup1.Name = "SkinPaletteGalleryRibbonPageGroup1"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 714)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(994, 26)
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'DashboardBarController1
        '
        Me.DashboardBarController1.BarItems.Add(Me.FileNewBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.FileOpenBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.FileSaveBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.FileSaveAsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.QuickAccessUndoBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.QuickAccessRedoBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.UndoBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.RedoBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ınsertPivotBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ınsertGridBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ınsertChartBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ınsertScatterChartBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ınsertPiesBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ınsertGaugesBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ınsertCardsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ınsertTreemapBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ınsertChoroplethMapBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ınsertGeoPointMapBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ınsertBubbleMapBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ınsertPieMapBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ınsertGeoPointMapBarSubItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ınsertRangeFilterBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ınsertComboBoxBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ınsertListBoxBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ınsertTreeViewBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ınsertDateFilterBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ınsertFilterElementSubItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ınsertImageBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ınsertBoundImageBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ınsertImagesBarSubItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ınsertTextBoxBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ınsertGroupBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ınsertTabContainerBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DuplicateItemBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DeleteItemBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToPivotBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToGridBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToChartBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToScatterChartBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToPieBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToGaugeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToCardBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToTreemapBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToChoroplethMapBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToGeoPointMapBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToBubbleMapBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToPieMapBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertGeoPointMapBaseBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToRangeFilterBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToComboBoxBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToListBoxBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToTreeViewBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToDateFilterBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToFilterElementsBaseBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToBoundImageBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertToTextBoxBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ConvertDashboardItemTypeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.RemoveDataItemsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.TransposeItemBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditRulesBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DeleteGroupBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DeleteTabContainerBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DeleteTabPageBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DashboardTitleBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.SetCurrencyCultureBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DashboardColorSchemeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DashboardParametersBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DashboardAutomaticUpdatesBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.UpdateDataBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.NewDataSourceBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditSqlConnectionBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditMongoDBConnectionBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditXpoConnectionBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditOlapConnectionBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditObjectDataSourceBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditExcelDataSourceBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditEFDataSourceBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditExtractOptionsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.RenameDataSourceBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DeleteDataSourceBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ServerModeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.UpateDataExtractBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.AddCalculatedFieldBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditJsonDataSourceBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.AddQueryBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditQueryBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.RenameQueryBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditQueryFilterBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DeleteQueryBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditExtractSourceConnectionBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditExtractSourceBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditExtractSourceQueryBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.AddFederationQueryBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditFederationQueryBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.RenameFederationQueryBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DeleteFederationQueryBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ManageMongoDBQueriesBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.RenameMongoDBQueryBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DeleteMongoDBQueryBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditDataSourceFilterBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ClearDataSourceFilterBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DashboardSkinsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DashboardSkinDropDownButtonItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DashboardSkinPaletteRibbonGalleryBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditFilterBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ClearFilterBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditVisibleDataFilterBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ıgnoreMasterFiltersBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ShowItemCaptionBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditItemNamesBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotAutoExpandColumnBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotAutoExpandRowBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotInitialStateBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotShowColumnTotalsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotShowRowTotalsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotShowTotalsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotShowColumnGrandTotalsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotShowRowGrandTotalsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotShowGrandTotalsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotLayoutTypeCompactBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotLayoutTypeTabularBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotLayoutTypeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotRowTotalsPositionTopBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotRowTotalsPositionBottomBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotRowTotalsPositionBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotColumnTotalsPositionNearBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotColumnTotalsPositionFarBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotColumnTotalsPositionBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotValuesPositionColumnsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotValuesPositionRowsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotValuesPositionBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PivotResetLayoutOptionsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.MasterFilterBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.MultipleValuesMasterFilterBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.DrillDownBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.CrossDataSourceFilteringBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GridHorizontalLinesBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GridVerticalLinesBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GridBandedRowsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GridMergeCellsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GridColumnHeadersBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GridWordWrapBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GridAutoFitToContentsColumnWidthModeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GridAutoFitToGridColumnWidthModeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ManualGridColumnWidthModeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ChartTargetDimensionsArgumentsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ChartTargetDimensionsSeriesBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ChartTargetDimensionsPointsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ChartRotateBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ChartXAxisSettingsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ChartYAxisSettingsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ChartShowLegendBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GalleryChartLegendPositionItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GalleryChartSeriesTypeItem1)
        Me.DashboardBarController1.BarItems.Add(Me.UseGlobalColorsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.UseLocalColorsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.EditActualColorsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ScatterChartRotateBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ScatterChartXAxisSettingsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ScatterChartYAxisSettingsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ScatterChartPointLabelOptionsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ScatterChartShowLegendBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.GalleryScatterChartLegendPositionItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieTargetDimensionsArgumentsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieTargetDimensionsSeriesBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieTargetDimensionsPointsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ContentAutoArrangeBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ContentArrangeInColumnsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ContentArrangeInRowsBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.ContentArrangementCountBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieLabelsDataLabelsNoneBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieLabelsDataLabelArgumentBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieLabelsDataLabelsValueBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieLabelsDataLabelsArgumentAndValueBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieLabelsDataLabelsPercentBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieLabelsDataLabelsValueAndPercentBarItem1)
        Me.DashboardBarController1.BarItems.Add(Me.PieLabelsDataLabelsArgumentAndPercentBarItem1)

    End Sub

End Class
