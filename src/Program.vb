Imports System.Configuration
Imports System.Data.SqlClient
Imports DevExpress.XtraSplashScreen

''' <summary>
''' The start: reads App.config, sets on islemler the state that the screens read, then opens the
''' screen named by the first argument (FrmUser, Frm_MenuTanim, or else the dashboard designer).
''' </summary>
Public Module Program

    <STAThread>
    Public Sub Main(args As String())
        Application.EnableVisualStyles()
        ' With no argument, the empty string falls to Case Else, so the dashboard designer opens.
        Application.Run(Baslat(If(args.Length > 0, args(0), "")))
    End Sub

    Public Function Baslat(ekran As String) As Form
        Dim ayar = ConfigurationManager.AppSettings
        ' The connection is only built here, not opened. MasterOku takes its connection string, so
        ' this must be set before the two queries below.
        islemler.Command = New SqlCommand With {.Connection = New SqlConnection(ConfigurationManager.ConnectionStrings("IsZekasi").ConnectionString)}
        islemler.ApplicationName = ayar("ApplicationName")
        islemler.SirketName = ayar("SirketName")
        islemler.MasterName = ayar("MasterName")
        islemler.LayoutPath = ayar("LayoutPath")
        islemler.kulkod = ayar("KulKod")

        ' MasterName is pasted into the SQL as the database prefix, while the user code goes in as
        ' the @KULKOD parameter that MasterOku adds. When no row matches, kuladi and KulInfo stay
        ' unset.
        Dim kullanici = MasterOku("SELECT * FROM " & islemler.MasterName & "..TKULDETAY WHERE KULKOD=@KULKOD")
        If kullanici.Rows.Count > 0 Then
            islemler.kuladi = kullanici.Rows(0)("KULADI").ToString.Trim
            islemler.KulInfo = New KullaniciBilgi(kullanici.Rows(0))
        End If
        ' Every user's code and name, with no filter.
        islemler.DtKullanicilar = MasterOku("SELECT KULKOD, KULADI FROM " & islemler.MasterName & "..TKULDETAY")

        Select Case ekran
            Case "FrmUser"
                Return New FrmUser
            Case "Frm_MenuTanim"
                Return New Frm_MenuTanim
            Case Else
                ' Only the designer path shows the wait form, and it does so before that form is
                ' built.
                SplashScreenManager.ShowDefaultWaitForm()
                Return New FrmDesinger
        End Select
    End Function

    Private Function MasterOku(sql As String) As DataTable
        Dim dt As New DataTable
        ' The adapter gets only the connection string, so on each call it opens and closes a
        ' connection of its own.
        Using da As New SqlDataAdapter(sql, islemler.Command.Connection.ConnectionString)
            da.SelectCommand.Parameters.AddWithValue("@KULKOD", islemler.kulkod)
            da.Fill(dt)
        End Using
        Return dt
    End Function

End Module

''' <summary>The logged-in user's row of MasterName..TKULDETAY, as the screens read it.</summary>
Public Class KullaniciBilgi
    Public ReadOnly KULYETKIKOD As String

    Public Sub New(satir As DataRow)
        KULYETKIKOD = satir("KULYETKIKOD").ToString.Trim
    End Sub
End Class
