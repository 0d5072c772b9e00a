Partial Class FrmDesinger
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

End Class
