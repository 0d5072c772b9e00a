Imports System.Reflection
Imports DevExpress.XtraEditors

''' <summary>
''' Drives the screens as a user would: opens them through the start, clicks the ribbon's buttons,
''' double-clicks grids and answers the message boxes. The data is the SQL Server stand-in's, laid by
''' the test command from src/Schema.sql and src/OrnekVeri.sql.
''' </summary>
Public Module Ekran

    Public Function Ac(ekran As String) As Form
        Dim form = Program.Baslat(ekran)
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Public Iterator Function Kontroller(Of T As Control)(ust As Control) As IEnumerable(Of T)
        For Each alt As Control In ust.Controls
            If TypeOf alt Is T Then Yield DirectCast(alt, T)
            For Each ic In Kontroller(Of T)(alt)
                Yield ic
            Next
        Next
    End Function

    ''' <summary>Clicks the ribbon button with this caption.</summary>
    Public Sub Tikla(form As Form, baslik As String)
        Kontroller(Of Button)(form).First(Function(b) b.Text = baslik).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Presses a key on the form, where the keyboard's keys arrive first.</summary>
    Public Sub Tus(form As Form, tus As Keys)
        GetType(Form).GetMethod("ProcessCmdKey", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form, {New Message(), tus})
        Application.DoEvents()
    End Sub

    ''' <summary>Double-clicks the grid, on its focused row.</summary>
    Public Sub CiftTikla(grid As Control)
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(grid, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>Runs SQL on the stand-in, with @p0, @p1 ... taken from the values.</summary>
    Public Function Sorgu(sql As String, ParamArray degerler As Object()) As DataTable
        Dim dt As New DataTable
        Using da As New SqlDataAdapter(sql, Configuration.ConfigurationManager.ConnectionStrings("IsZekasi").ConnectionString)
            For i = 0 To degerler.Length - 1
                da.SelectCommand.Parameters.AddWithValue("@p" & i, degerler(i))
            Next
            da.Fill(dt)
        End Using
        Return dt
    End Function

    ''' <summary>Closes the form, answering OK to whatever it asks.</summary>
    Public Sub Kapat(form As Form)
        Using New Kutular()
            form.Close()
        End Using
        form.Dispose()
    End Sub

End Module

''' <summary>
''' While alive, answers each message box that opens with the next of the given answers (OK when they
''' run out), and keeps the texts that the boxes showed.
''' </summary>
Public Class Kutular
    Implements IDisposable
    Public ReadOnly Mesajlar As New List(Of String)
    Private ReadOnly cevaplar As Queue(Of DialogResult)
    Private WithEvents Zamanlayici As New Timer With {.Interval = 20}

    Public Sub New(ParamArray cevaplar As DialogResult())
        Me.cevaplar = New Queue(Of DialogResult)(cevaplar)
        Zamanlayici.Start()
    End Sub

    Private Sub Zamanlayici_Tick(sender As Object, e As EventArgs) Handles Zamanlayici.Tick
        For Each kutu In Application.OpenForms.OfType(Of XtraMessageBoxForm)().ToList()
            If Not kutu.Visible Then Continue For
            Mesajlar.Add(Kontroller(Of Label)(kutu).Single().Text)
            Dim cevap = If(cevaplar.Count > 0, cevaplar.Dequeue(), DialogResult.OK)
            Kontroller(Of Button)(kutu).Single(Function(b) b.DialogResult = cevap).PerformClick()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Zamanlayici.Dispose()
    End Sub
End Class
