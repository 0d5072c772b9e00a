Imports DevExpress.XtraSplashScreen

Public Class BaslatTests

    <Fact>
    Public Sub Baslat_AyarlardanVeMerkezdenDurumuKurarVeIstenenEkraniAcar()
        ' Baslat leaves its state in islemler's members, so the asserts after the Using block
        ' still hold even though the returned form is already disposed.
        Using form = Program.Baslat("FrmUser")
            Assert.IsType(Of FrmUser)(form)
        End Using
        Assert.Contains("Initial Catalog=IsZekasi", islemler.Command.Connection.ConnectionString)
        Assert.Equal("IsZekasi", islemler.ApplicationName)
        Assert.Equal("SIRKET", islemler.SirketName)
        Assert.Equal("MERKEZ", islemler.MasterName)
        Assert.Equal("Layout", islemler.LayoutPath)
        Assert.Equal("ADMIN", islemler.kulkod)
        Assert.Equal("Sistem Yöneticisi", islemler.kuladi)
        Assert.Equal("Y01", islemler.KulInfo.KULYETKIKOD)
        ' The user codes must come back in exactly this order, ESKI included, so changing the
        ' sample data or the query's ordering breaks this assert.
        Assert.Equal({"ADMIN", "AYSE", "MEHMET", "ESKI"}, islemler.DtKullanicilar.Rows.Cast(Of DataRow).Select(Function(r) r("KULKOD").ToString()).ToArray())
    End Sub

    <Fact>
    Public Sub Baslat_EkranAdiYoksaTasarimciyiBekleFormununArkasindaAcar_YukleninceBekleFormuKapanir()
        ' With an empty screen name, Baslat returns the designer form with a wait form already
        ' open. The wait form must be gone once Show and DoEvents have run the designer's loading.
        Dim form = DirectCast(Program.Baslat(""), FrmDesinger)
        Assert.Single(Application.OpenForms.OfType(Of DefaultWaitForm)())
        form.Show()
        Application.DoEvents()
        Assert.Empty(Application.OpenForms.OfType(Of DefaultWaitForm)())
        Assert.Equal({"HomeRibbonPage1", "DataSourceRibbonPage1", "ViewRibbonPage1"}, Kontroller(Of TabControl)(form.RibbonControl1).Single().TabPages.Cast(Of TabPage).Select(Function(p) p.Text))
        Dim dugmeler = Kontroller(Of Button)(form.RibbonControl1).Select(Function(b) b.Text).ToList()
        Assert.Contains("FileNewBarItem1", dugmeler)
        Assert.Contains("DashboardSkinDropDownButtonItem1", dugmeler)
        ' The skin drop-down item must be present while the separate skins bar item is absent.
        Assert.DoesNotContain("DashboardSkinsBarItem1", dugmeler)
        Assert.True(form.DashboardDesigner1.Visible)
        Assert.Equal(DockStyle.Fill, form.DashboardDesigner1.Dock)
        form.Close()
        form.Dispose()
    End Sub

End Class
