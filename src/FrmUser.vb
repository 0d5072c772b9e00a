Imports DevExpress.XtraBars


Imports System.Data.SqlClient

Public Class FrmUser
    Dim isl As New islemler
    Dim Baglan As New SqlConnection(Islemler.Command.Connection.ConnectionString)
    ' The stored password of the user loaded by a double-click; saving it unchanged keeps it as it is.
    Dim kayitliSifre As String = ""
    Private Sub BarButtonItem4_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Try
            txtid.Text = ""
            txtkuladi.Text = ""
            txtkulkod.Text = ""
            txtsifre.Text = ""
            txtkulkod.Properties.ReadOnly = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Try


            If txtkulkod.Text.Trim() = "" Then
                isl.mesaj("Lütfen Kullanıcı Kodu Giriniz ...", True)
                Return
            End If


            If txtkuladi.Text.Trim() = "" Then
                isl.mesaj("Lütfen Kullanıcı Adı Giriniz ...", True)
                Return
            End If


            If txtsifre.Text.Trim() = "" Then
                isl.mesaj("Lütfen Şifre Giriniz ...", True)
                Return
            End If


            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim sql As New SqlCommand
            sql.Connection = Baglan

            If txtid.Text.Trim() = "" Then
                'yeni kayıt
                sql.CommandText = "SELECT * FROM [USER] WHERE USERKOD=@kod;"
                sql.Parameters.AddWithValue("@kod", txtkulkod.Text.Trim())
                Dim okuyucu As SqlDataReader = sql.ExecuteReader
                If okuyucu.Read Then
                    okuyucu.Close()
                    isl.mesaj("Kullanıcı Kodu Daha Önce Tanımlanmış ...", True)
                    If Baglan.State = ConnectionState.Open Then Baglan.Close()
                    Return

                End If

                okuyucu.Close()

                sql.CommandText = "INSERT INTO [USER](USERKOD,USERNAME,USERPASSWORD)
VALUES(@kod,@ad,@sifre);"
                sql.Parameters.AddWithValue("@ad", txtkuladi.Text.Trim())
                sql.Parameters.AddWithValue("@sifre", SifreOzeti(txtsifre.Text.Trim()))
                sql.ExecuteNonQuery()

            Else

                'guncelle
                sql.CommandText = "UPDATE [USER] SET USERNAME=@ad,USERPASSWORD=@sifre
WHERE USERID=@id;"
                sql.Parameters.AddWithValue("@ad", txtkuladi.Text.Trim())
                sql.Parameters.AddWithValue("@sifre", If(txtsifre.Text.Trim() = kayitliSifre, kayitliSifre, SifreOzeti(txtsifre.Text.Trim())))
                sql.Parameters.AddWithValue("@id", txtid.Text.Trim())
                sql.ExecuteNonQuery()
            End If

            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            txtid.Text = ""
            txtkuladi.Text = ""
            txtkulkod.Text = ""
            txtsifre.Text = ""
            txtkulkod.Properties.ReadOnly = False
            isl.mesaj("Kayıt İşlemi Başarıyla Tamamlandı ...", False)
            Liste()
        Catch ex As Exception
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            isl.hata(ex)
        End Try
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Try
            txtkulkod.Properties.ReadOnly = True
            Dim drow As DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
            txtid.Text = drow("USERID").ToString().Trim()
            txtkulkod.Text = drow("USERKOD").ToString().Trim()
            txtkuladi.Text = drow("USERNAME").ToString().Trim()
            kayitliSifre = drow("USERPASSWORD").ToString.Trim()
            txtsifre.Text = kayitliSifre
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Try
            If txtid.Text.Trim() = "" Then Exit Sub
            If isl.sor("", True) = DialogResult.OK Then
            Else
                Exit Sub
            End If


            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim sql As New SqlCommand
            sql.Connection = Baglan
            sql.CommandText = "delete from [USER] WHERE USERID=@id;"
            sql.Parameters.AddWithValue("@id", txtid.Text.Trim())
            sql.ExecuteNonQuery()
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            txtid.Text = ""
            txtkuladi.Text = ""
            txtkulkod.Text = ""
            txtsifre.Text = ""
            txtkulkod.Properties.ReadOnly = False
            isl.mesaj("Kayıt İşlemi Başarıyla Silindi ...", False)
            Liste()
        Catch ex As Exception
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            isl.hata(ex)
        End Try
    End Sub

    Private Sub FrmUser_Load(sender As Object, e As EventArgs) Handles Me.Load
        Liste()
    End Sub

    Sub Liste()
        Try
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim sql As New SqlCommand
            sql.Connection = Baglan
            sql.CommandText = "SELECT * FROM [USER] order by USERKOD;"
            Dim adp As New SqlDataAdapter(sql)
            Dim dt As New DataTable
            adp.Fill(dt)
            GridControl1.DataSource = dt

            If Baglan.State = ConnectionState.Open Then Baglan.Close()

        Catch ex As Exception
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            isl.hata(ex)
        End Try

    End Sub

    ''' <summary>
    ''' What is stored for a password: PBKDF2 (HMAC-SHA256, 100000 rounds) with a new random 16-byte salt,
    ''' the salt followed by the 16-byte key, in Base64 (44 characters).
    ''' </summary>
    Function SifreOzeti(sifre As String) As String
        Dim tuz(15) As Byte
        Using rastgele = Security.Cryptography.RandomNumberGenerator.Create()
            rastgele.GetBytes(tuz)
        End Using
        Using pbkdf2 As New Security.Cryptography.Rfc2898DeriveBytes(sifre, tuz, 100000, Security.Cryptography.HashAlgorithmName.SHA256)
            Return Convert.ToBase64String(tuz.Concat(pbkdf2.GetBytes(16)).ToArray())
        End Using
    End Function
End Class
