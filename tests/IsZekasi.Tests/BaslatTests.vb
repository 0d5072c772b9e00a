Imports DevExpress.XtraSplashScreen

Public Class BaslatTests

    <Fact>
    Public Sub Baslat_AyarlardanVeMerkezdenDurumuKurarVeIstenenEkraniAcar()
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
        Assert.Equal({"ADMIN", "AYSE", "MEHMET", "ESKI"}, islemler.DtKullanicilar.Rows.Cast(Of DataRow).Select(Function(r) r("KULKOD").ToString()).ToArray())
    End Sub

    <Fact>
    Public Sub Baslat_EkranAdiYoksaTasarimciyiBekleFormununArkasindaAcar()
        Dim form = Program.Baslat("")
        Assert.IsType(Of FrmDesinger)(form)
        Assert.Single(Application.OpenForms.OfType(Of DefaultWaitForm)())
        form.Show()
        Application.DoEvents()
        Assert.Empty(Application.OpenForms.OfType(Of DefaultWaitForm)())
        form.Close()
        form.Dispose()
    End Sub

End Class
