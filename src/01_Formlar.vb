' Closes the startup wait form when the designer form loads, and holds process-wide shared state
' plus instance helpers that show DevExpress message boxes. Each helper shows an error icon when
' its Boolean flag is True and rethrows any failure unchanged.
Imports DevExpress.XtraSplashScreen

Partial Public Class FrmDesinger
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub FrmDesinger_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Any exception from closing the wait form is swallowed, so closing it can never stop
            ' the form from loading.
            SplashScreenManager.CloseDefaultWaitForm()

        Catch ex As Exception
        End Try
    End Sub

End Class


Public Class islemler
    Public Shared kulkod, kuladi As String
    ''' <summary>
    ''' The rest of the process-wide state, set once by the start (Program.Baslat) from App.config
    ''' and the master database.
    ''' </summary>
    Public Shared Command As SqlClient.SqlCommand
    Public Shared ApplicationName, SirketName, MasterName, LayoutPath As String
    Public Shared KulInfo As KullaniciBilgi
    Public Shared DtKullanicilar As DataTable


    ''' <summary>
    ''' Returns the chosen button, OK or Cancel; when Hatami is False an asterisk icon replaces the
    ''' error icon.
    ''' </summary>
    Public Function sor(ByVal Mesaj As String, ByVal Hatami As Boolean) As DialogResult
        Try
            If Hatami = True Then
                sor = DevExpress.XtraEditors.XtraMessageBox.Show(Mesaj, "Obredex Tech", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                sor = DevExpress.XtraEditors.XtraMessageBox.Show(Mesaj, "Obredex Tech", MessageBoxButtons.OKCancel, MessageBoxIcon.Asterisk)
            End If
            Return sor
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Offers only an OK button, so nothing is returned.
    ''' </summary>
    Public Sub mesaj(ByVal Metin As String, ByVal Hatami As Boolean)
        Try
            If Hatami = True Then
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
            ' A CRLF puts the stack trace on its own line.
            DevExpress.XtraEditors.XtraMessageBox.Show(ex.Message + vbCrLf + ex.StackTrace, "Obredex Tech", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch exe As Exception
            Throw
        End Try
    End Sub

End Class
