Imports System.Security.Cryptography

Public Class FrmUserTests

    ''' <summary>
    ''' Reads a user's stored row straight from the database, not from the form, so asserts see what
    ''' was actually saved.
    ''' </summary>
    Private Shared Function Kullanici(kod As String) As DataTable
        Return Sorgu("SELECT * FROM [USER] WHERE USERKOD=@p0", kod)
    End Function

    Private Shared Sub Doldur(form As FrmUser, kod As String, ad As String, sifre As String)
        form.txtkulkod.Text = kod
        form.txtkuladi.Text = ad
        form.txtsifre.Text = sifre
    End Sub

    Private Shared Sub Sec(form As FrmUser, kod As String)
        Dim view = form.GridView1
        ' Focuses the grid row whose USERKOD matches, then double-clicks it so the form loads that
        ' user; First throws if the code is not listed.
        view.FocusedRowHandle = Enumerable.Range(0, view.DataRowCount).First(Function(i) view.GetRowCellValue(i, "USERKOD").ToString() = kod)
        CiftTikla(form.GridControl1)
    End Sub

    Private Shared Function Kodlar(form As FrmUser) As List(Of String)
        Return Enumerable.Range(0, form.GridView1.DataRowCount).Select(Function(i) form.GridView1.GetRowCellValue(i, "USERKOD").ToString()).ToList()
    End Function

    ''' <summary>Whether the stored value is the password's PBKDF2 (HMAC-SHA256, 100000 rounds): 16 bytes of salt, then 16 of key.</summary>
    Private Shared Function Ozetlenmis(kayitli As Object, sifre As String) As Boolean
        ' The first 16 stored bytes are the salt, so deriving 16 bytes from the candidate password
        ' must reproduce the last 16. A value that is not Base64, such as the plain x of the
        ' inserted rows, throws a FormatException instead.
        Dim bayt = Convert.FromBase64String(kayitli.ToString())
        Using pbkdf2 As New Rfc2898DeriveBytes(sifre, bayt.Take(16).ToArray(), 100000, HashAlgorithmName.SHA256)
            Return bayt.Length = 32 AndAlso bayt.Skip(16).SequenceEqual(pbkdf2.GetBytes(16))
        End Using
    End Function

    <Fact>
    Public Sub Acilis_KullanicilariKodSirasiylaListeler()
        ' LISTE2 is inserted before LISTE1, so the ordinal-order assert below passes only if the
        ' list is sorted by code rather than by insertion order.
        Sorgu("INSERT INTO [USER](USERKOD,USERNAME,USERPASSWORD) VALUES('LISTE2','Liste İki','x');INSERT INTO [USER](USERKOD,USERNAME,USERPASSWORD) VALUES('LISTE1','Liste Bir','x')")
        Dim form = DirectCast(Ac("FrmUser"), FrmUser)
        Dim liste = Kodlar(form)
        ' The grid count is compared as a Long, so this expects COUNT(*) to arrive as a 64-bit
        ' value; a boxed Integer would not equal it.
        Assert.Equal(Sorgu("SELECT COUNT(*) FROM [USER]").Rows(0)(0), CLng(liste.Count))
        Assert.Equal(liste.OrderBy(Function(k) k, StringComparer.Ordinal), liste)
        Assert.Contains("LISTE1", liste)
        Kapat(form)
    End Sub

    <Fact>
    Public Sub Kaydet_YeniKullaniciyiEklerVeBasariMesajiGosterir()
        Dim form = DirectCast(Ac("FrmUser"), FrmUser)
        Doldur(form, "YENI1", "Yeni Kullanıcı", "gizli")
        Using kutular As New Kutular()
            Tikla(form, "Kaydet")
            ' Kutular records each box's text as it answers it, so exactly one box, with this
            ' text, must appear during the click.
            Assert.Equal({"Kayıt İşlemi Başarıyla Tamamlandı ..."}, kutular.Mesajlar)
        End Using
        Dim satir = Kullanici("YENI1").Rows(0)
        Assert.Equal("Yeni Kullanıcı", satir("USERNAME"))
        Assert.True(Ozetlenmis(satir("USERPASSWORD"), "gizli"))
        ' A successful save also clears the code field.
        Assert.Equal("", form.txtkulkod.Text)
        Assert.Contains("YENI1", Kodlar(form))
        Kapat(form)
    End Sub

    ''' <summary>
    ''' The third case passes a single space as the password, so a blank-only password must be
    ''' refused just like an empty one.
    ''' </summary>
    <Theory>
    <InlineData("", "Ad", "sifre", "Lütfen Kullanıcı Kodu Giriniz ...")>
    <InlineData("BOSAD", "", "sifre", "Lütfen Kullanıcı Adı Giriniz ...")>
    <InlineData("BOSSIFRE", "Ad", " ", "Lütfen Şifre Giriniz ...")>
    <InlineData("ADMIN2", "Ad", "sifre", "Kullanıcı Kodu Daha Önce Tanımlanmış ...")>
    Public Sub Kaydet_EksikYaDaTanimliKoduReddeder(kod As String, ad As String, sifre As String, mesaj As String)
        ' ADMIN2 is inserted only when missing, so the duplicate-code case holds however often the
        ' theory runs against the same data.
        Sorgu("INSERT INTO [USER](USERKOD,USERNAME,USERPASSWORD) SELECT 'ADMIN2','Önceki','x' WHERE NOT EXISTS (SELECT 1 FROM [USER] WHERE USERKOD='ADMIN2')")
        Dim form = DirectCast(Ac("FrmUser"), FrmUser)
        Dim onceki = Sorgu("SELECT COUNT(*) FROM [USER]").Rows(0)(0)
        Doldur(form, kod, ad, sifre)
        Using kutular As New Kutular()
            Tikla(form, "Kaydet")
            Assert.Equal({mesaj}, kutular.Mesajlar)
        End Using
        ' A refused save must leave the user count unchanged.
        Assert.Equal(onceki, Sorgu("SELECT COUNT(*) FROM [USER]").Rows(0)(0))
        Kapat(form)
    End Sub

    <Fact>
    Public Sub CiftTiklama_KullaniciyiYukler_KaydetGunceller_YeniTemizler()
        Dim form = DirectCast(Ac("FrmUser"), FrmUser)
        Doldur(form, "DUZELT", "Eski Ad", "eski")
        Using New Kutular()
            Tikla(form, "Kaydet")
        End Using
        Sec(form, "DUZELT")
        Assert.Equal("Eski Ad", form.txtkuladi.Text)
        ' Loading a user must not put the stored password back into the field as typed.
        Assert.NotEqual("eski", form.txtsifre.Text)
        ' The single DUZELT row checked below shows that saves made after loading update the user
        ' rather than insert a new one.
        Assert.True(form.txtkulkod.Properties.ReadOnly)
        form.txtkuladi.Text = "Yeni Ad"
        Using New Kutular()
            Tikla(form, "Kaydet")
        End Using
        ' A save that changed only the name must keep a hash that still verifies against the old
        ' password.
        Assert.True(Ozetlenmis(Kullanici("DUZELT").Rows(0)("USERPASSWORD"), "eski"))
        Sec(form, "DUZELT")
        form.txtsifre.Text = "yeni"
        Using New Kutular()
            Tikla(form, "Kaydet")
        End Using
        Dim satir = Kullanici("DUZELT").Rows(0)
        Assert.Equal("Yeni Ad", satir("USERNAME"))
        Assert.True(Ozetlenmis(satir("USERPASSWORD"), "yeni"))
        Assert.Equal(1, Kullanici("DUZELT").Rows.Count)

        Sec(form, "DUZELT")
        Tikla(form, "Yeni")
        ' Yeni clears all four fields, the id included, and makes the code editable again.
        Assert.Equal({"", "", "", ""}, {form.txtid.Text, form.txtkulkod.Text, form.txtkuladi.Text, form.txtsifre.Text})
        Assert.False(form.txtkulkod.Properties.ReadOnly)
        Kapat(form)
    End Sub

    <Fact>
    Public Sub Sil_SorarVeYukluKullaniciyiSiler_KapatEkraniKapatir()
        Sorgu("INSERT INTO [USER](USERKOD,USERNAME,USERPASSWORD) VALUES('SILINECEK','Silinecek','x')")
        Dim form = DirectCast(Ac("FrmUser"), FrmUser)
        Sec(form, "SILINECEK")
        ' Cancelling the confirmation box must leave the user in place.
        Using New Kutular(DialogResult.Cancel)
            Tikla(form, "Sil")
        End Using
        Assert.Equal(1, Kullanici("SILINECEK").Rows.Count)
        Using kutular As New Kutular(DialogResult.OK)
            Tikla(form, "Sil")
            ' The confirmation box's label reads empty, and the success message follows it.
            Assert.Equal({"", "Kayıt İşlemi Başarıyla Silindi ..."}, kutular.Mesajlar)
        End Using
        Assert.Equal(0, Kullanici("SILINECEK").Rows.Count)
        Assert.DoesNotContain("SILINECEK", Kodlar(form))
        Tikla(form, "Kapat")
        ' Closing is accepted whether the form ends up disposed or only hidden.
        Assert.True(form.IsDisposed OrElse Not form.Visible)
    End Sub

End Class
