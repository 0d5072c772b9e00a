Imports DevExpress.DashboardCommon

Partial Class FrmDesinger
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

End Class
