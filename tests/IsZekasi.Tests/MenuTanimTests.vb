Imports System.IO

''' <summary>
''' Tests the menu definition form against its database tables: menus live in TRPRMENU and per-user
''' permissions in TISYETKI. Shared helpers seed a menu with permission rows, read back a menu's
''' user codes, focus a grid row and double-click it to load a menu, prefill the required fields and
''' collect the selected user codes. Most tests open the form, act through buttons, keys or dialogs
''' while a Kutular instance answers and records message boxes, then check database rows and form
''' state before closing the form. The layout tests rely on per-user XML files under Layout/ADMIN.
''' </summary>
Public Class MenuTanimTests
    ''' <summary>
    ''' Expected message texts are compared exactly, so any wording change in the form must be
    ''' mirrored here.
    ''' </summary>
    Private Const AskSave = "Kaydetmek İstediğinizden Emin misiniz ..."
    Private Const Saved = "Kayıt İşlemi Başarıyla Tamamlandı ..."
    Private Const AskClose = "Pencereyi Kapatmak İstediğinizden Emin misiniz..."

    ''' <summary>
    ''' Inserts one menu with fixed categories Satış/Aylık/empty, then one permission row with flag
    ''' '1' per user code; with no codes no permission rows are made. Example: MenuEkle("Sil.repx",
    ''' "ADMIN", "AYSE") yields one menu and two permission rows.
    ''' </summary>
    Private Shared Function MenuEkle(dosya As String, ParamArray yetkililer As String()) As Long
        ' SCOPE_IDENTITY runs in the same batch, so the id returned is the one created by this
        ' insert.
        Dim id = CLng(Sorgu("INSERT INTO SIRKET..TRPRMENU(DOSYANAME,ANAMENU,ALTMENU1,ALTMENU2) VALUES(@p0,'Satış','Aylık','');SELECT SCOPE_IDENTITY()", dosya).Rows(0)(0))
        For Each kod In yetkililer
            Sorgu("INSERT INTO SIRKET..TISYETKI(TISYETKIKULKOD,TISYETKIMENU,TISYETKIIZIN) VALUES(@p0,@p1,'1')", kod, id)
        Next
        Return id
    End Function

    ''' <summary>
    ''' Sorting by user code lets tests compare arrays in order; a menu with no permissions gives an
    ''' empty array.
    ''' </summary>
    Private Shared Function Yetkililer(id As Long) As String()
        Return Sorgu("SELECT TISYETKIKULKOD FROM SIRKET..TISYETKI WHERE TISYETKIMENU=@p0 ORDER BY TISYETKIKULKOD", id).Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString()).ToArray()
    End Function

    Private Shared Sub MenuAc(form As Frm_MenuTanim, dosya As String)
        Dim view = form.GridView1
        ' First throws if no grid row has this file name; the row must be focused before the
        ' double-click so the form loads that menu.
        view.FocusedRowHandle = Enumerable.Range(0, view.DataRowCount).First(Function(i) view.GetRowCellValue(i, "DOSYANAME").ToString() = dosya)
        CiftTikla(form.GridControl1)
    End Sub

    Private Shared Function Doldurulmus(dosya As String, ana As String, alt1 As String) As Frm_MenuTanim
        Dim form = DirectCast(Ac("Frm_MenuTanim"), Frm_MenuTanim)
        form.txtDOSYANAME.Text = dosya
        form.txtgategoriana.Text = ana
        form.txtgategori1.Text = alt1
        Return form
    End Function

    Private Shared Function Secili(form As Frm_MenuTanim) As String()
        Dim view = form.GridViewYetkiListesi
        ' Codes come back in grid row order, not selection order.
        Return Enumerable.Range(0, view.DataRowCount).Where(Function(i) view.IsRowSelected(i)).Select(Function(i) view.GetRowCellValue(i, "KULKOD").ToString()).ToArray()
    End Function

    <Fact>
    Public Sub Acilis_MenuleriVeKategorileriListeler_YetkiDuzeniniKullaniciIcinGeriYukler()
        ' Two seeded menus share ALTMENU1 'Aylık' but differ in ANAMENU and ALTMENU2, which tests
        ' distinct filling of each combo.
        MenuEkle("Acilis.repx")
        Sorgu("INSERT INTO SIRKET..TRPRMENU(DOSYANAME,ANAMENU,ALTMENU1,ALTMENU2) VALUES('Acilis2.repx','Finans','Aylık','Şube')")
        ' The layout file is written before the form opens, so its load must apply the stored 123
        ' width to GridColumn5.
        Directory.CreateDirectory(Path.Combine("Layout", "ADMIN"))
        File.WriteAllText(Path.Combine("Layout", "ADMIN", "Frm_MenuTanim.GridViewYetkiListesi.xml"),
            "<Layout><Column FieldName=""KULDEPARTMAN"" Visible=""true"" VisibleIndex=""2"" Width=""123"" /></Layout>")
        Dim form = DirectCast(Ac("Frm_MenuTanim"), Frm_MenuTanim)
        Assert.Equal(CLng(Sorgu("SELECT COUNT(*) FROM SIRKET..TRPRMENU").Rows(0)(0)), CLng(form.GridView1.DataRowCount))
        Dim liste = Function(combo As DevExpress.XtraEditors.ComboBoxEdit) combo.Properties.Items.Cast(Of Object).Select(Function(o) o.ToString()).ToList()
        ' Main-category items must equal the distinct ANAMENU values in sorted order.
        Assert.Equal(Sorgu("SELECT DISTINCT ANAMENU FROM SIRKET..TRPRMENU ORDER BY ANAMENU").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString()), liste(form.txtgategoriana))
        Assert.Contains("Finans", liste(form.txtgategoriana))
        ' Assert.Single with a value demands exactly one 'Aylık' item even though both seeded
        ' menus use it.
        Assert.Single(liste(form.txtgategori1), "Aylık")
        ' The empty ALTMENU2 of the first menu must appear as an empty item.
        Assert.Contains("", liste(form.txtgategori2))
        Assert.Contains("Şube", liste(form.txtgategori2))
        Assert.Equal(123, form.GridColumn5.Width)
        Kapat(form)
    End Sub

    <Fact>
    Public Sub DosyaSecimi_YalnizcaDosyaAdiniAlir()
        ' A random temp folder keeps the chosen file's path apart from the working folder.
        Dim klasor = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim dosya = Path.Combine(klasor, "Satis.repx")
        File.WriteAllText(dosya, "<Dashboard />")
        Dim form = DirectCast(Ac("Frm_MenuTanim"), Frm_MenuTanim)
        ' The file dialog is modal, so the click below blocks; timer ticks still run inside the
        ' dialog's message loop, find the other visible form with a combo box, type the full path
        ' and press Open. Stopping first keeps later ticks from acting again.
        Using zamanlayici As New Timer With {.Interval = 50}
            AddHandler zamanlayici.Tick,
                Sub()
                    Dim dialog = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f IsNot form AndAlso f.Visible AndAlso Kontroller(Of ComboBox)(f).Any())
                    If dialog Is Nothing Then Return
                    zamanlayici.Stop()
                    Kontroller(Of ComboBox)(dialog).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = dosya
                    Kontroller(Of Button)(dialog).First(Function(b) b.Text.Replace("&", "") = "Open").PerformClick()
                End Sub
            zamanlayici.Start()
            ' The only button inside the file-name editor opens the dialog.
            Kontroller(Of Button)(form.txtDOSYANAME).Single().PerformClick()
        End Using
        ' Only the file name is kept, not the folder part of the chosen path.
        Assert.Equal("Satis.repx", form.txtDOSYANAME.Text)
        Kapat(form)
    End Sub

    <Fact>
    Public Sub Kaydet_OnaylananYeniMenuyuEklerVeKullaniciyaYetkiVerir()
        Dim form = Doldurulmus("Ekle.repx", "Üretim", "Günlük")
        ' Cancelling the confirmation must leave the table untouched.
        Using kutular As New Kutular(DialogResult.Cancel)
            Tikla(form, "Kaydet")
            Assert.Equal({AskSave}, kutular.Mesajlar)
        End Using
        Assert.Equal(0, Sorgu("SELECT * FROM SIRKET..TRPRMENU WHERE DOSYANAME='Ekle.repx'").Rows.Count)
        ' Two OK answers cover the confirmation and the success message.
        Using kutular As New Kutular(DialogResult.OK, DialogResult.OK)
            Tikla(form, "Kaydet")
            Assert.Equal({AskSave, Saved}, kutular.Mesajlar)
        End Using
        Dim satir = Sorgu("SELECT * FROM SIRKET..TRPRMENU WHERE DOSYANAME='Ekle.repx'").Rows.Cast(Of DataRow).Single()
        Assert.Equal({"Üretim", "Günlük", ""}, {satir("ANAMENU"), satir("ALTMENU1"), satir("ALTMENU2")})
        ' Only ADMIN gets permission on a new menu.
        Assert.Equal({"ADMIN"}, Yetkililer(CLng(satir("MENUID"))))
        ' After saving, the file name is cleared and the new category is added to the main combo.
        Assert.Equal("", form.txtDOSYANAME.Text)
        Assert.Contains("Üretim", form.txtgategoriana.Properties.Items.Cast(Of Object).Select(Function(o) o.ToString()))
        Kapat(form)
    End Sub

    ''' <summary>
    ''' Each case leaves one required field empty; with no answers given, only the warning is
    ''' expected, proving validation runs before the save confirmation.
    ''' </summary>
    <Theory>
    <InlineData("", "Satış", "Aylık", "Lütfen Dosya Seçimi Yapınız ...")>
    <InlineData("Red.repx", Nothing, "Aylık", "Lütfen Ana Kategori Belirtiniz ...")>
    <InlineData("Red.repx", "Satış", Nothing, "Lütfen Alt Kategori 1 Seçiniz ...")>
    Public Sub Kaydet_DosyaAnaKategoriVeAltKategori1OlmadanReddeder(dosya As String, ana As String, alt1 As String, mesaj As String)
        Dim form = DirectCast(Ac("Frm_MenuTanim"), Frm_MenuTanim)
        form.txtDOSYANAME.Text = dosya
        form.txtgategoriana.SelectedItem = ana
        form.txtgategori1.SelectedItem = alt1
        Using kutular As New Kutular()
            Tikla(form, "Kaydet")
            Assert.Equal({mesaj}, kutular.Mesajlar)
        End Using
        Assert.Equal(0, Sorgu("SELECT * FROM SIRKET..TRPRMENU WHERE DOSYANAME='Red.repx'").Rows.Count)
        Kapat(form)
    End Sub

    <Fact>
    Public Sub Kaydet_VeritabaniHatasiniMesajiylaGosterirVeEkraniKorur()
        Dim form = Doldurulmus("Hata.repx", "Satış", "Aylık")
        ' The real company name is restored in Finally so a failed assertion does not leave later
        ' tests pointed at a missing database.
        Dim sirket = islemler.SirketName
        islemler.SirketName = "YOKSIRKET"
        Try
            Using kutular As New Kutular(DialogResult.OK, DialogResult.OK)
                Tikla(form, "Kaydet")
                Assert.Equal(AskSave, kutular.Mesajlar(0))
                ' The second message carries the database error text instead of the success
                ' message.
                Assert.Contains("no such table: YOKSIRKET.TRPRMENU", kutular.Mesajlar(1))
            End Using
        Finally
            islemler.SirketName = sirket
        End Try
        ' A failed save keeps the entered values and writes no row.
        Assert.Equal("Hata.repx", form.txtDOSYANAME.Text)
        Assert.Equal(0, Sorgu("SELECT * FROM SIRKET..TRPRMENU WHERE DOSYANAME='Hata.repx'").Rows.Count)
        Kapat(form)
    End Sub

    <Fact>
    Public Sub CiftTiklama_MenuyuVeYetkililerini_Yukler_KaydetSecilenlerleDegistirir()
        Dim id = MenuEkle("Duzelt.repx", "ADMIN", "MEHMET")
        Dim form = DirectCast(Ac("Frm_MenuTanim"), Frm_MenuTanim)
        ' Users are listed sorted: ADMIN, AYSE, MEHMET.
        Assert.Equal({"ADMIN", "AYSE", "MEHMET"}, Enumerable.Range(0, form.GridViewYetkiListesi.DataRowCount).Select(Function(i) form.GridViewYetkiListesi.GetRowCellValue(i, "KULKOD").ToString()))
        ' This filter hides MEHMET, yet the selection check below expects him, so loading a menu
        ' has to clear it.
        form.GridViewYetkiListesi.ActiveFilterString = "[KULKOD] <> 'MEHMET'"
        MenuAc(form, "Duzelt.repx")
        Assert.Equal(CStr(id), form.txtid.Text)
        Assert.Equal({"Duzelt.repx", "Satış", "Aylık", ""}, {form.txtDOSYANAME.Text, form.txtgategoriana.Text, form.txtgategori1.Text, form.txtgategori2.Text})
        Assert.Equal({"ADMIN", "MEHMET"}, Secili(form))

        form.txtDOSYANAME.Text = "Duzeltildi.repx"
        form.GridViewYetkiListesi.ClearSelection()
        ' Row 1 is AYSE, so saving replaces ADMIN and MEHMET with AYSE alone.
        form.GridViewYetkiListesi.SelectRow(1)
        Using kutular As New Kutular(DialogResult.OK, DialogResult.OK)
            Tikla(form, "Kaydet")
            Assert.Equal({AskSave, Saved}, kutular.Mesajlar)
        End Using
        ' The rename updates the existing MENUID instead of adding a row.
        Assert.Equal("Duzeltildi.repx", Sorgu("SELECT DOSYANAME FROM SIRKET..TRPRMENU WHERE MENUID=@p0", id).Rows(0)(0))
        Assert.Equal({"AYSE"}, Yetkililer(id))
        Kapat(form)
    End Sub

    <Fact>
    Public Sub Sil_OnaylanincaMenuyuVeYetkileriniSiler()
        Dim id = MenuEkle("Sil.repx", "ADMIN", "AYSE")
        Dim form = DirectCast(Ac("Frm_MenuTanim"), Frm_MenuTanim)
        MenuAc(form, "Sil.repx")
        ' Cancelling the delete confirmation keeps the menu.
        Using New Kutular(DialogResult.Cancel)
            Tikla(form, "Sil")
        End Using
        Assert.Equal(1, Sorgu("SELECT * FROM SIRKET..TRPRMENU WHERE MENUID=@p0", id).Rows.Count)
        Using kutular As New Kutular(DialogResult.OK, DialogResult.OK)
            Tikla(form, "Sil")
            Assert.Equal({"Silmek İstediğinizden Emin misiniz ...", "Kayıt İşlemi Başarıyla Silindi ..."}, kutular.Mesajlar)
        End Using
        Assert.Equal(0, Sorgu("SELECT * FROM SIRKET..TRPRMENU WHERE MENUID=@p0", id).Rows.Count)
        ' Deleting the menu also removes its permission rows and clears the id field.
        Assert.Empty(Yetkililer(id))
        Assert.Equal("", form.txtid.Text)
        Kapat(form)
    End Sub

    <Fact>
    Public Sub Kapatma_OnceSorar_DuzeniKullaniciIcinKaydeder()
        Dim dosya = Path.Combine("Layout", "ADMIN", "Frm_MenuTanim.GridViewYetkiListesi.xml")
        ' The layout file is removed so the test proves closing writes it.
        If File.Exists(dosya) Then File.Delete(dosya)
        Dim form = DirectCast(Ac("Frm_MenuTanim"), Frm_MenuTanim)
        form.GridColumn7.Width = 211
        ' The Close button and Escape both ask first; Cancel keeps the form open and writes no
        ' layout.
        Using kutular As New Kutular(DialogResult.Cancel)
            Tikla(form, "Kapat")
            Assert.Equal({AskClose}, kutular.Mesajlar)
        End Using
        Using kutular As New Kutular(DialogResult.Cancel)
            Tus(form, Keys.Escape)
            Assert.Equal({AskClose}, kutular.Mesajlar)
        End Using
        Assert.True(form.Visible)
        Assert.False(File.Exists(dosya))
        Using kutular As New Kutular(DialogResult.OK)
            ' Closing directly also asks; OK closes the form and saves the changed 211 width.
            form.Close()
            Assert.Equal({AskClose}, kutular.Mesajlar)
        End Using
        Assert.False(form.Visible)
        Assert.Contains("Width=""211""", File.ReadAllText(dosya))
    End Sub

End Class
