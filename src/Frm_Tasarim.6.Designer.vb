Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports Resources
Imports ObredexCommon
Imports DevExpress.DashboardWin.Bars
Imports DevExpress.DashboardCommon
Imports DevExpress.DashboardCommon.Localization
Imports DevExpress.DashboardWin
Imports DevExpress.DashboardWin.Widgets
Imports DevExpress.DataAccess.Excel
Imports DevExpress.Utils
Imports DevExpress.Dashboard
Imports DevExpress.Dashboard.Printing
Partial Class Frm_Tasarim
    Inherits RibbonForm

    Friend WithEvents ınsertTabContainerBarItem1 As InsertTabContainerBarItem
    Friend WithEvents ConvertDashboardItemTypeBarItem1 As ConvertDashboardItemTypeBarItem
    Friend WithEvents ConvertToPivotBarItem1 As ConvertToPivotBarItem
    Friend WithEvents ConvertToGridBarItem1 As ConvertToGridBarItem
    Friend WithEvents ConvertToChartBarItem1 As ConvertToChartBarItem
    Friend WithEvents ConvertToScatterChartBarItem1 As ConvertToScatterChartBarItem
    Friend WithEvents ConvertToPieBarItem1 As ConvertToPieBarItem
    Friend WithEvents ConvertToGaugeBarItem1 As ConvertToGaugeBarItem
    Friend WithEvents ConvertToCardBarItem1 As ConvertToCardBarItem
    Friend WithEvents ConvertToTreemapBarItem1 As ConvertToTreemapBarItem
    Friend WithEvents ConvertToChoroplethMapBarItem1 As ConvertToChoroplethMapBarItem
    Friend WithEvents ConvertGeoPointMapBaseBarItem1 As ConvertGeoPointMapBaseBarItem
    Friend WithEvents ConvertToGeoPointMapBarItem1 As ConvertToGeoPointMapBarItem
    Friend WithEvents ConvertToBubbleMapBarItem1 As ConvertToBubbleMapBarItem
    Friend WithEvents ConvertToPieMapBarItem1 As ConvertToPieMapBarItem
    Friend WithEvents ConvertToRangeFilterBarItem1 As ConvertToRangeFilterBarItem
    Friend WithEvents ConvertToFilterElementsBaseBarItem1 As ConvertToFilterElementsBaseBarItem
    Friend WithEvents ConvertToComboBoxBarItem1 As ConvertToComboBoxBarItem
    Friend WithEvents ConvertToListBoxBarItem1 As ConvertToListBoxBarItem
    Friend WithEvents ConvertToTreeViewBarItem1 As ConvertToTreeViewBarItem
    Friend WithEvents ConvertToDateFilterBarItem1 As ConvertToDateFilterBarItem
    Friend WithEvents ConvertToBoundImageBarItem1 As ConvertToBoundImageBarItem
    Friend WithEvents ConvertToTextBoxBarItem1 As ConvertToTextBoxBarItem
    Friend WithEvents DeleteTabContainerBarItem1 As DeleteTabContainerBarItem
    Friend WithEvents DeleteTabPageBarItem1 As DeleteTabPageBarItem
    Friend WithEvents DashboardParametersBarItem1 As DashboardParametersBarItem
    Friend WithEvents EditMongoDBConnectionBarItem1 As EditMongoDBConnectionBarItem
    Friend WithEvents EditXpoConnectionBarItem1 As EditXpoConnectionBarItem
    Friend WithEvents AddCalculatedFieldBarItem1 As AddCalculatedFieldBarItem
    Friend WithEvents EditJsonDataSourceBarItem1 As EditJsonDataSourceBarItem
    Friend WithEvents AddFederationQueryBarItem1 As AddFederationQueryBarItem
    Friend WithEvents EditFederationQueryBarItem1 As EditFederationQueryBarItem
    Friend WithEvents RenameFederationQueryBarItem1 As RenameFederationQueryBarItem
    Friend WithEvents DeleteFederationQueryBarItem1 As DeleteFederationQueryBarItem
    Friend WithEvents ManageMongoDBQueriesBarItem1 As ManageMongoDBQueriesBarItem
    Friend WithEvents RenameMongoDBQueryBarItem1 As RenameMongoDBQueryBarItem
    Friend WithEvents DeleteMongoDBQueryBarItem1 As DeleteMongoDBQueryBarItem
    Friend WithEvents DashboardSkinsBarItem2 As DashboardSkinsBarItem
    Friend WithEvents DashboardSkinDropDownButtonItem1 As DashboardSkinDropDownButtonItem
    Friend WithEvents DashboardSkinPaletteRibbonGalleryBarItem1 As DashboardSkinPaletteRibbonGalleryBarItem
    Friend WithEvents EditVisibleDataFilterBarItem1 As EditVisibleDataFilterBarItem
    Friend WithEvents ShowItemCaptionBarItem1 As ShowItemCaptionBarItem
    Friend WithEvents EditItemNamesBarItem1 As EditItemNamesBarItem
    Friend WithEvents PivotShowTotalsBarItem1 As PivotShowTotalsBarItem
    Friend WithEvents PivotShowColumnTotalsBarItem1 As PivotShowColumnTotalsBarItem
    Friend WithEvents PivotShowRowTotalsBarItem1 As PivotShowRowTotalsBarItem
    Friend WithEvents PivotShowGrandTotalsBarItem1 As PivotShowGrandTotalsBarItem
    Friend WithEvents PivotShowColumnGrandTotalsBarItem1 As PivotShowColumnGrandTotalsBarItem
    Friend WithEvents PivotShowRowGrandTotalsBarItem1 As PivotShowRowGrandTotalsBarItem
    Friend WithEvents PivotLayoutTypeBarItem1 As PivotLayoutTypeBarItem
    Friend WithEvents PivotLayoutTypeCompactBarItem1 As PivotLayoutTypeCompactBarItem
    Friend WithEvents PivotLayoutTypeTabularBarItem1 As PivotLayoutTypeTabularBarItem
    Friend WithEvents PivotRowTotalsPositionBarItem1 As PivotRowTotalsPositionBarItem
    Friend WithEvents PivotRowTotalsPositionTopBarItem1 As PivotRowTotalsPositionTopBarItem
    Friend WithEvents PivotRowTotalsPositionBottomBarItem1 As PivotRowTotalsPositionBottomBarItem
    Friend WithEvents PivotColumnTotalsPositionBarItem1 As PivotColumnTotalsPositionBarItem
    Friend WithEvents PivotColumnTotalsPositionNearBarItem1 As PivotColumnTotalsPositionNearBarItem
    Friend WithEvents PivotColumnTotalsPositionFarBarItem1 As PivotColumnTotalsPositionFarBarItem
    Friend WithEvents PivotValuesPositionBarItem1 As PivotValuesPositionBarItem
    Friend WithEvents PivotValuesPositionColumnsBarItem1 As PivotValuesPositionColumnsBarItem
    Friend WithEvents PivotValuesPositionRowsBarItem1 As PivotValuesPositionRowsBarItem
    Friend WithEvents PivotResetLayoutOptionsBarItem1 As PivotResetLayoutOptionsBarItem
End Class
