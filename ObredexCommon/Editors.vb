Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid

Namespace Obredex.Editors

    ''' <summary>The screens' message boxes, captioned with the application's name.</summary>
    Public Class Messages
        Private ReadOnly baslik As String

        Public ReadOnly AskSave As String = "Kaydetmek İstediğinizden Emin misiniz ..."
        Public ReadOnly AskDelete As String = "Silmek İstediğinizden Emin misiniz ..."
        Public ReadOnly Saved As String = "Kayıt İşlemi Başarıyla Tamamlandı ..."
        Public ReadOnly Deleted As String = "Kayıt İşlemi Başarıyla Silindi ..."

        Public Sub New(applicationName As String)
            baslik = applicationName
        End Sub

        Public Sub Mesaj(metin As String, hatami As Boolean)
            XtraMessageBox.Show(metin, baslik, MessageBoxButtons.OK, If(hatami, MessageBoxIcon.Error, MessageBoxIcon.Information))
        End Sub

        Public Function Sor(metin As String, hatami As Boolean) As DialogResult
            Return XtraMessageBox.Show(metin, baslik, MessageBoxButtons.OKCancel, If(hatami, MessageBoxIcon.Error, MessageBoxIcon.Asterisk))
        End Function

        Public Sub Hata(ex As Exception)
            XtraMessageBox.Show(ex.Message & vbCrLf & ex.StackTrace, baslik, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Sub
    End Class

    ''' <summary>Keeps a grid view's layout per user: in LayoutPath\userCode\form.view.xml.</summary>
    Public Class SaveRestore
        Private ReadOnly klasor As String

        Public Sub New(layoutPath As String, userCode As String)
            klasor = Path.Combine(layoutPath, userCode)
        End Sub

        ''' <summary>Restores the view's saved layout now, and saves it when its form closes.</summary>
        Public Sub EventObject(view As GridView, formName As String)
            Dim dosya = Path.Combine(klasor, formName & "." & view.Name & ".xml")
            If File.Exists(dosya) Then view.RestoreLayoutFromXml(dosya)
            AddHandler view.GridControl.FindForm().FormClosed,
                Sub()
                    Directory.CreateDirectory(klasor)
                    view.SaveLayoutToXml(dosya)
                End Sub
        End Sub
    End Class

End Namespace

Namespace Obredex.Views

    Public Class Grid
        Private ReadOnly view As GridView

        Public Sub New(view As GridView)
            Me.view = view
        End Sub

        ''' <summary>The list settings: a row indicator of the given width and the auto filter row.</summary>
        Public Sub VeriListeAyar(indicatorWidth As Integer)
            view.IndicatorWidth = indicatorWidth
            view.OptionsView.ShowAutoFilterRow = True
        End Sub
    End Class

End Namespace

Namespace Obredex.Yetki

    ''' <summary>The permission checks of a user's permission code, on the program's command.</summary>
    Public Class Controls
        Public ReadOnly YetkiKodu As String
        Public ReadOnly Command As SqlCommand

        Public Sub New(yetkiKodu As String, command As SqlCommand)
            Me.YetkiKodu = yetkiKodu
            Me.Command = command
        End Sub
    End Class

End Namespace
