Imports DevExpress.XtraSplashScreen

Partial Public Class Frm_Tasarim
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' WithEvents lets event handlers on these ribbon items be bound with Handles clauses. The
    ''' items stay Nothing until InitializeComponent runs.
    ''' </summary>
    Friend WithEvents GalleryChartLegendPositionItem1 As DevExpress.DashboardWin.Bars.GalleryChartLegendPositionItem
    Friend WithEvents GalleryChartSeriesTypeItem1 As DevExpress.DashboardWin.Bars.GalleryChartSeriesTypeItem
    Friend WithEvents GalleryScatterChartLegendPositionItem1 As DevExpress.DashboardWin.Bars.GalleryScatterChartLegendPositionItem
    Friend WithEvents GalleryRangeFilterSeriesTypeItem1 As DevExpress.DashboardWin.Bars.GalleryRangeFilterSeriesTypeItem
    Friend WithEvents GalleryMapLegendPositionItem1 As DevExpress.DashboardWin.Bars.GalleryMapLegendPositionItem
    Friend WithEvents GalleryWeightedLegendPositionItem1 As DevExpress.DashboardWin.Bars.GalleryWeightedLegendPositionItem
    Friend WithEvents DateFilterTypeBarItem1 As DevExpress.DashboardWin.Bars.DateFilterTypeBarItem
    Friend WithEvents DateFilterExactTypeBarItem1 As DevExpress.DashboardWin.Bars.DateFilterExactTypeBarItem
    Friend WithEvents DateFilterFromTypeBarItem1 As DevExpress.DashboardWin.Bars.DateFilterFromTypeBarItem
    Friend WithEvents DateFilterToTypeBarItem1 As DevExpress.DashboardWin.Bars.DateFilterToTypeBarItem
    Friend WithEvents DateFilterRangeTypeBarItem1 As DevExpress.DashboardWin.Bars.DateFilterRangeTypeBarItem
    Friend WithEvents DateFilterArrangementModeBarItem1 As DevExpress.DashboardWin.Bars.DateFilterArrangementModeBarItem
    Friend WithEvents DateFilterAutoHeightArrangementModeBarItem1 As DevExpress.DashboardWin.Bars.DateFilterAutoHeightArrangementModeBarItem
    Friend WithEvents DateFilterHorizontalArrangementModeBarItem1 As DevExpress.DashboardWin.Bars.DateFilterHorizontalArrangementModeBarItem
    Friend WithEvents DateFilterVerticalArrangementModeBarItem1 As DevExpress.DashboardWin.Bars.DateFilterVerticalArrangementModeBarItem
    Friend WithEvents DateFilterDatePickerLocationBarItem1 As DevExpress.DashboardWin.Bars.DateFilterDatePickerLocationBarItem
    Friend WithEvents DateFilterFarDatePickerLocationBarItem1 As DevExpress.DashboardWin.Bars.DateFilterFarDatePickerLocationBarItem
    Friend WithEvents DateFilterNearDatePickerLocationBarItem1 As DevExpress.DashboardWin.Bars.DateFilterNearDatePickerLocationBarItem
    Friend WithEvents DateFilterHiddenDatePickerLocationBarItem1 As DevExpress.DashboardWin.Bars.DateFilterHiddenDatePickerLocationBarItem
    Friend WithEvents DateFilterEditDateTimePeriodsBarItem1 As DevExpress.DashboardWin.Bars.DateFilterEditDateTimePeriodsBarItem
    Friend WithEvents ShowGroupCaptionBarItem1 As DevExpress.DashboardWin.Bars.ShowGroupCaptionBarItem
    Friend WithEvents EditGroupNamesBarItem1 As DevExpress.DashboardWin.Bars.EditGroupNamesBarItem
    Friend WithEvents TabPageMasterFilterBarItem1 As DevExpress.DashboardWin.Bars.TabPageMasterFilterBarItem
    Friend WithEvents TabPageIgnoreMasterFilterBarItem1 As DevExpress.DashboardWin.Bars.TabPageIgnoreMasterFilterBarItem
    Friend WithEvents ShowTabPageCaptionBarItem1 As DevExpress.DashboardWin.Bars.ShowTabPageCaptionBarItem
    Friend WithEvents EditTabPageNamesBarItem1 As DevExpress.DashboardWin.Bars.EditTabPageNamesBarItem
    Friend WithEvents DisplayItemAsTabPageBarItem1 As DevExpress.DashboardWin.Bars.DisplayItemAsTabPageBarItem
    Friend WithEvents ReorderTabsBarItem1 As DevExpress.DashboardWin.Bars.ReorderTabsBarItem
    Friend WithEvents PivotLayoutRibbonPageGroup1 As DevExpress.DashboardWin.Bars.PivotLayoutRibbonPageGroup
    Friend WithEvents DateFilterToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.DateFilterToolsRibbonPageCategory
    Friend WithEvents DataRibbonPage18 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents ınteractivitySettingsRibbonPageGroup17 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents DashboardItemDesignRibbonPage19 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents DateFilterLayoutRibbonPageGroup1 As DevExpress.DashboardWin.Bars.DateFilterLayoutRibbonPageGroup
    Friend WithEvents DateFilterInteractivityRibbonPageGroup1 As DevExpress.DashboardWin.Bars.DateFilterInteractivityRibbonPageGroup
    Friend WithEvents TabPageToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.TabPageToolsRibbonPageCategory
    Friend WithEvents DataRibbonPage19 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents MasterFilterRibbonPageGroup13 As DevExpress.DashboardWin.Bars.MasterFilterRibbonPageGroup
    Friend WithEvents DashboardItemDesignRibbonPage20 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents CommonItemDesignRibbonPageGroup19 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents TabPageLayoutRibbonPageGroup1 As DevExpress.DashboardWin.Bars.TabPageLayoutRibbonPageGroup
    Friend WithEvents TabContainerToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.TabContainerToolsRibbonPageCategory
    Friend WithEvents DashboardItemDesignRibbonPage21 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents TabContainerReorderTabsRibbonPageGroup1 As DevExpress.DashboardWin.Bars.TabContainerReorderTabsRibbonPageGroup
    Friend WithEvents TabContainerOperationRibbonPageGroup1 As DevExpress.DashboardWin.Bars.TabContainerOperationRibbonPageGroup
    Friend WithEvents TabPageOperationRibbonPageGroup1 As DevExpress.DashboardWin.Bars.TabPageOperationRibbonPageGroup
    Friend WithEvents FederationDataSourceQueryRibbonPageGroup1 As DevExpress.DashboardWin.Bars.FederationDataSourceQueryRibbonPageGroup
    Friend WithEvents MongoDBDataSourceQueryRibbonPageGroup1 As DevExpress.DashboardWin.Bars.MongoDBDataSourceQueryRibbonPageGroup
    Friend WithEvents SkinPaletteGalleryRibbonPageGroup1 As DevExpress.DashboardWin.Bars.SkinPaletteGalleryRibbonPageGroup

    ''' <summary>
    ''' InitializeComponent must run first, because it builds the ribbon and the controls that the
    ''' Load handler and callers rely on.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Runs once the form is loaded, which is when the splash wait form is closed.
    ''' </summary>
    Private Sub Frm_Tasarim_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Any exception from closing the default wait form is discarded, so the designer still
            ' finishes loading whether or not a wait form is open.
            SplashScreenManager.CloseDefaultWaitForm()

        Catch ex As Exception
        End Try
    End Sub

End Class


''' <summary>
''' The three message helpers are instance members, so callers need an islemler instance to use
''' them.
''' </summary>
Public Class islemler
    ''' <summary>
    ''' Shared fields hold one value for the whole process, visible to every instance and to code
    ''' that never creates one.
    ''' </summary>
    Public Shared kulkod, kuladi As String


    Public Function sor(ByVal Mesaj As String, ByVal Hatami As Boolean) As DialogResult
        Try
            If Hatami = True Then
                ' The only difference between the two branches is the icon: the error icon when
                ' Hatami is True, the asterisk icon otherwise. Both offer OK and Cancel, and the
                ' chosen button is returned to the caller.
                sor = DevExpress.XtraEditors.XtraMessageBox.Show(Mesaj, "Obredex Tech", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                sor = DevExpress.XtraEditors.XtraMessageBox.Show(Mesaj, "Obredex Tech", MessageBoxButtons.OKCancel, MessageBoxIcon.Asterisk)
            End If
            ' The result was already assigned to the function name; this returns that same
            ' DialogResult.
            Return sor
        Catch ex As Exception
            ' Rethrows the original exception with its stack trace intact, so a failure to show
            ' the box reaches the caller.
            Throw
        End Try
    End Function

    Public Sub mesaj(ByVal Metin As String, ByVal Hatami As Boolean)
        Try
            If Hatami = True Then
                ' OK-only notice. Hatami chooses between the error and information icons, and
                ' nothing is returned.
                DevExpress.XtraEditors.XtraMessageBox.Show(Metin, "Obredex Tech", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                DevExpress.XtraEditors.XtraMessageBox.Show(Metin, "Obredex Tech", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            Throw
        End Try
    End Sub


    Public Sub hata(ByVal ex As Exception)
        Try
            ' Message and stack trace are joined with a CR LF pair so the trace starts on its own
            ' line. If the exception was never thrown, StackTrace is Nothing and VB string
            ' concatenation treats it as empty, so only the message shows.
            DevExpress.XtraEditors.XtraMessageBox.Show(ex.Message + Chr(13) + Chr(10) + ex.StackTrace, "Obredex Tech", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch exe As Exception
            Throw
        End Try
    End Sub

End Class
