' Maintains menu entries, each a file name filed under a main category and up to two
' sub-categories, along with the per-user permission rows that grant access to each entry. On load
' the form fills the user grid with the master database's active users, and fills the entry list
' and the three category pickers from the company database. Double-clicking an entry copies it
' into the editor fields and selects every user who holds a permission row for it. Saving inserts
' or updates the entry and rewrites its permission rows, and deleting removes both; each then
' clears the editor with yeni and reloads with liste. Every database step shares the form-level
' connection Baglan: it is closed if left open, reopened, and closed again on both the success and
' error paths.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports Dash = DevExpress.DashboardWin
Imports ObredexCommon
Imports ObredexCommon.Obredex.Views
Imports ObredexCommon.Obredex.Editors
Imports Microsoft.SqlServer
Public Class Frm_MenuTanim
    ''' <summary>
    ''' When bekle is True, starting a new entry or opening another one asks for confirmation first;
    ''' yeni sets it back to False.
    ''' </summary>
    Dim bekle As Boolean = False
    ''' <summary>
    ''' One connection serves the whole form, built from the shared command's connection string;
    ''' each method reopens and closes it rather than keeping it open.
    ''' </summary>
    Dim Baglan As New SqlConnection(Islemler.Command.Connection.ConnectionString)
    Dim Msg As New Obredex.Editors.Messages(Islemler.ApplicationName)

    Dim Yetki As New Obredex.Yetki.Controls(Islemler.KulInfo.KULYETKIKOD, Islemler.Command)
    ''' <summary>
    ''' Stores only the chosen file's name, without its folder; cancelling the dialog leaves the
    ''' current text unchanged.
    ''' </summary>
    Private Sub ButtonEdit1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtDOSYANAME.ButtonClick
        Try
            Dim OpenDosya As New DevExpress.XtraEditors.XtraOpenFileDialog
            If OpenDosya.ShowDialog = DialogResult.OK Then
                txtDOSYANAME.Text = OpenDosya.SafeFileName.Trim
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Loads users with KULFLAG '1' from the master database's TKULDETAY into GridControl2; KULKOD
    ''' is the column the permission loops read from GridViewYetkiListesi.
    ''' </summary>
    Sub personelGetir()
        Try
            ' Closing first lets this run even if an earlier call left the connection open, since
            ' Open on an already open SqlConnection throws.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()

            Dim cmd As New SqlCommand()
            cmd.Connection = Baglan
            cmd.CommandText = "SELECT 
    KULKOD,KULADI,KULDEPARTMAN
FROM 
    " & Islemler.MasterName & "..TKULDETAY WITH (NOLOCK)
WHERE 
    KULFLAG = '1'"
            Dim da As New SqlDataAdapter(cmd)
            Dim DT As New DataTable
            da.Fill(DT)
            GridControl2.DataSource = DT
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
        Catch ex As Exception
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Validates the editor, then either inserts a new entry and grants it to the current user, or
    ''' updates an existing one and replaces its permissions with the users selected in
    ''' GridViewYetkiListesi.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Try
            ' Focus and filters are reset before anything else so that the selection loop in the
            ' update branch visits every user row.
            GridViewYetkiListesi.FocusedRowHandle = -1
            GridViewYetkiListesi.ClearColumnsFilter()
            GridViewYetkiListesi.ClearFindFilter()
            GridViewYetkiListesi.Focus()
            If txtDOSYANAME.Text.Trim = "" Then
                Msg.Mesaj("Lütfen Dosya Seçimi Yapınız ...", True)
                txtDOSYANAME.Focus()
                Exit Sub
            End If
            ' Only the main category and sub-category 1 are required; an empty sub-category 2 is
            ' saved as an empty string.
            If txtgategoriana.SelectedItem Is Nothing Then
                Msg.Mesaj("Lütfen Ana Kategori Belirtiniz ...", True)
                txtgategoriana.Focus()
                Exit Sub
            End If
            If txtgategori1.SelectedItem Is Nothing Then
                Msg.Mesaj("Lütfen Alt Kategori 1 Seçiniz ...", True)
                txtgategori1.Focus()
                Exit Sub
            End If
            ' An empty txtid means a new entry (0); otherwise it holds the id loaded by the
            ' double-click handler. Non-numeric text makes CInt throw, which ends in the Catch.
            Dim kayitno As Integer = If(txtid.Text.Trim = "", 0, CInt(txtid.Text.Trim))

            If Msg.Sor(Msg.AskSave, False) = Windows.Forms.DialogResult.OK Then

            Else
                Exit Sub
            End If
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim cmd As New SqlCommand
            cmd.Connection = Baglan
            If kayitno = 0 Then
                ' The INSERT and the SCOPE_IDENTITY select run as one batch, so the id returned is
                ' the one generated by this insert; ISNULL yields 0 if none was produced.
                cmd.CommandText = "INSERT INTO " & Islemler.SirketName & "..TRPRMENU(DOSYANAME,ANAMENU,ALTMENU1,ALTMENU2) VALUES(@DOSYANAME,
@ANAMENU,
@ALTMENU1,
@ALTMENU2);
SELECT ISNULL(CAST(SCOPE_IDENTITY() AS INT), 0);"
                cmd.Parameters.AddWithValue("@DOSYANAME", txtDOSYANAME.Text.Trim)
                cmd.Parameters.AddWithValue("@ANAMENU", txtgategoriana.SelectedItem.ToString.Trim)
                cmd.Parameters.AddWithValue("@ALTMENU1", If(txtgategori1.SelectedItem Is Nothing, "", txtgategori1.SelectedItem.ToString.Trim))
                cmd.Parameters.AddWithValue("@ALTMENU2", If(txtgategori2.SelectedItem Is Nothing, "", txtgategori2.SelectedItem.ToString.Trim))
                ' ExecuteScalar returns the new MENUID, for example 42, which becomes the
                ' TISYETKIMENU value '42' in the permission insert below.
                kayitno = cmd.ExecuteScalar
                'kendi yetkisini atadığı için onu veriyoruz...
                cmd.Parameters.Clear()
                ' On this path only Islemler.KulKod gets a permission row; users selected in the
                ' grid are not stored for a new entry.
                cmd.CommandText = "INSERT INTO " & Islemler.SirketName & "..TISYETKI(TISYETKIKULKOD,TISYETKIMENU,TISYETKIIZIN) VALUES(@KULKOD,@MENU,'1')"
                ' Appending an empty string turns a Nothing code into an empty string rather than
                ' leaving the parameter without a value.
                cmd.Parameters.AddWithValue("@KULKOD", Islemler.KulKod & "")
                cmd.Parameters.AddWithValue("@MENU", CStr(kayitno))
                cmd.ExecuteNonQuery()
            Else
                cmd.CommandText = "update " & Islemler.SirketName & "..TRPRMENU SET
DOSYANAME=@DOSYANAME,
ANAMENU=@ANAMENU,
ALTMENU1=@ALTMENU1,
ALTMENU2=@ALTMENU2
WHERE MENUID=@MENUID;"
                cmd.Parameters.AddWithValue("@DOSYANAME", txtDOSYANAME.Text.Trim)
                cmd.Parameters.AddWithValue("@ANAMENU", txtgategoriana.SelectedItem.ToString.Trim)
                cmd.Parameters.AddWithValue("@ALTMENU1", If(txtgategori1.SelectedItem Is Nothing, "", txtgategori1.SelectedItem.ToString.Trim))
                cmd.Parameters.AddWithValue("@ALTMENU2", If(txtgategori2.SelectedItem Is Nothing, "", txtgategori2.SelectedItem.ToString.Trim))
                cmd.Parameters.AddWithValue("@MENUID", txtid.Text.Trim)
                cmd.ExecuteNonQuery()

                cmd.Parameters.Clear()
                ' All existing permission rows for the entry are removed before re-inserting, so
                ' deselected users lose access and reselected ones are not duplicated.
                cmd.CommandText = "DELETE " & Islemler.SirketName & "..TISYETKI WHERE TISYETKIMENU=@MENU"
                cmd.Parameters.AddWithValue("@MENU", CStr(kayitno))
                cmd.ExecuteNonQuery()
                'Kullanıcı yetkilerini seçtiği için onları veriyoruz...
                For i As Integer = 0 To GridViewYetkiListesi.DataRowCount - 1
                    ' Each selected row yields one permission row; if no row is selected, the
                    ' entry is left with no permission rows at all.
                    If GridViewYetkiListesi.IsRowSelected(i) = True Then
                        Dim kayitkullanicikod As String
                        kayitkullanicikod = GridViewYetkiListesi.GetRowCellValue(i, "KULKOD").ToString
                        cmd.Parameters.Clear()
                        cmd.CommandText = "INSERT INTO " & Islemler.SirketName & "..TISYETKI(TISYETKIKULKOD,TISYETKIMENU,TISYETKIIZIN) 
                                            VALUES(@KULKOD,
                                            @MENU,
                                            '" & True & "')"
                        cmd.Parameters.AddWithValue("@KULKOD", kayitkullanicikod)
                        cmd.Parameters.AddWithValue("@MENU", CStr(kayitno))
                        cmd.ExecuteNonQuery()
                    End If
                Next
            End If
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Msg.Mesaj(Msg.Saved, False)
            ' yeni clears the editor and reloads users; liste then refreshes the entry grid and
            ' the pickers, so a newly used category value appears.
            yeni()
            liste()
        Catch ex As Exception
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Binds secKullanici to the shared user table, displaying KULADI and storing KULKOD; no query
    ''' runs here.
    ''' </summary>
    Sub KullaniciGetir()
        Try
            secKullanici.DataSource = Islemler.DtKullanicilar
            secKullanici.ValueMember = "KULKOD"
            secKullanici.DisplayMember = "KULADI"
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
        Catch ex As Exception

            Msg.Hata(ex)
        End Try
    End Sub
    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        Try
            ' Closing raises FormClosing, which asks for confirmation and may cancel the close.
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Frm_MenuTanim_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Every close, including the one from BarButtonItem4, waits on this answer; anything
            ' other than OK keeps the form open.
            If Msg.Sor("Pencereyi Kapatmak İstediğinizden Emin misiniz...", True) = DialogResult.OK Then
                e.Cancel = False
            Else
                e.Cancel = True
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Starts a new entry, asking first when bekle marks unsaved changes.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Try

            If bekle = True Then
                If Msg.Sor("Ekrandaki Bilgi Kayıt Edilmemiş." & vbCrLf & "Yinede Yeni Kayıt Açmak İstediğinizden Emin misiniz ...", True) = DialogResult.OK Then

                Else
                    Exit Sub
                End If
            End If
            yeni()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Resets the editor to the new-entry state: an empty id (so the next save inserts), no
    ''' category picked, the list tab shown and the user grid reloaded.
    ''' </summary>
    Sub yeni()
        Try
            txtid.Text = ""
            txtDOSYANAME.Text = ""
            txtgategoriana.SelectedIndex = -1
            txtgategori1.SelectedIndex = -1
            txtgategori2.SelectedIndex = -1
            XtraTabControl1.SelectedTabPage = tabMenuListesi
            personelGetir()
            bekle = False
        Catch ex As Exception
            ' bekle is cleared on the error path too, so a failed reset does not keep prompting.
            bekle = False
        End Try
    End Sub
    Private Sub Frm_MenuTanim_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Restores this user's saved layout of the user grid under the form's name and sets up
            ' its list behaviour before any data is loaded.
            Dim Layout As New Obredex.Editors.SaveRestore(Islemler.LayoutPath, Islemler.KulKod)
            Layout.EventObject(GridViewYetkiListesi, Me.Name)

            Dim viewlist As New Obredex.Views.Grid(GridViewYetkiListesi)
            viewlist.VeriListeAyar(50)

            ' Users are bound first, then the user grid is filled, then the entry list and
            ' pickers.
            KullaniciGetir()
            personelGetir()
            liste()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Reuses one command for four queries, changing only CommandText: the full entry list for
    ''' GridControl1, then the distinct values of each category column for the three pickers.
    ''' </summary>
    Sub liste()
        Try

            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim cmd As New SqlCommand()
            cmd.Connection = Baglan
            cmd.CommandText = "select * from " & Islemler.SirketName & "..TRPRMENU order by MENUID asc"
            Dim da As New SqlDataAdapter(cmd)
            Dim DT As New DataTable
            da.Fill(DT)
            GridControl1.DataSource = DT
            'Ana kategori Doldurma...
            cmd.CommandText = "select ANAMENU from " & Islemler.SirketName & "..TRPRMENU group by ANAMENU order by ANAMENU asc"
            ' GROUP BY returns each value once, sorted; a NULL group becomes an empty item because
            ' DBNull.ToString returns an empty string.
            Dim da2 As New SqlDataAdapter(cmd)
            Dim DT2 As New DataTable
            da2.Fill(DT2)
            ' Clearing first stops repeated liste calls after each save or delete from stacking
            ' duplicate items.
            txtgategoriana.Properties.Items.Clear()
            For i = 0 To DT2.Rows.Count - 1
                txtgategoriana.Properties.Items.Add(DT2.Rows(i)("ANAMENU").ToString.Trim)
            Next
            'Alt kategori 1 doldurma...
            cmd.CommandText = "select ALTMENU1 from " & Islemler.SirketName & "..TRPRMENU group by ALTMENU1 order by ALTMENU1 asc"
            Dim da3 As New SqlDataAdapter(cmd)
            Dim DT3 As New DataTable
            da3.Fill(DT3)
            txtgategori1.Properties.Items.Clear()
            For i = 0 To DT3.Rows.Count - 1
                txtgategori1.Properties.Items.Add(DT3.Rows(i)("ALTMENU1").ToString.Trim)
            Next
            'Alt kategori 2 doldurma...
            cmd.CommandText = "select ALTMENU2 from " & Islemler.SirketName & "..TRPRMENU group by ALTMENU2 order by ALTMENU2 asc"
            Dim da4 As New SqlDataAdapter(cmd)
            Dim DT4 As New DataTable
            da4.Fill(DT4)
            txtgategori2.Properties.Items.Clear()
            For i = 0 To DT4.Rows.Count - 1
                txtgategori2.Properties.Items.Add(DT4.Rows(i)("ALTMENU2").ToString.Trim)
            Next

            If Baglan.State = ConnectionState.Open Then Baglan.Close()
        Catch ex As Exception

            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Copies the focused entry into the editor and selects, in GridViewYetkiListesi, every user
    ''' who has a permission row for it.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Try
            If bekle = True Then
                If Msg.Sor("Ekrandaki Bilgi Kayıt Edilmemiş." & vbCrLf & "Yinede Kaydı Açmak İstediğinizden Emin misiniz...", False) = DialogResult.OK Then

                Else
                    Exit Sub
                End If

            End If

            ' With no focused row dr is Nothing and the next line throws; the Catch reports it
            ' through Msg.Hata.
            Dim dr As DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
            txtid.Text = dr("MENUID").ToString.Trim
            txtDOSYANAME.Text = dr("DOSYANAME").ToString.Trim
            txtgategoriana.Text = dr("ANAMENU").ToString.Trim
            txtgategori1.Text = dr("ALTMENU1").ToString.Trim
            txtgategori2.Text = dr("ALTMENU2").ToString.Trim
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim cmd As New SqlCommand()
            ' The selection is cleared first so that only users stored for this entry end up
            ' selected, and the filters too, as DataRowCount counts only the rows that pass them.
            GridViewYetkiListesi.ClearSelection()
            GridViewYetkiListesi.ClearColumnsFilter()
            GridViewYetkiListesi.ClearFindFilter()
            Dim dt2 As New DataTable
            ' The adapter wraps cmd before its connection and text are set, which works because
            ' Fill reads them only when it runs.
            Dim da2 As New SqlDataAdapter(cmd)
            cmd.Connection = Baglan
            'O kayıtta kullanıcı yetkisi var mı diye kontrol ediyor..
            cmd.CommandText = "SELECT * FROM " & Islemler.SirketName & "..TISYETKI WHERE TISYETKIMENU=@MENU"
            ' The id is passed as text, the same form in which the save handler writes it with
            ' CStr(kayitno).
            cmd.Parameters.AddWithValue("@MENU", txtid.Text)
            da2.Fill(dt2)
            For i = 0 To dt2.Rows.Count - 1
                Dim kayitkullanici As String = dt2.Rows(i)("TISYETKIKULKOD").ToString.Trim
                For s = 0 To GridViewYetkiListesi.DataRowCount - 1
                    ' Codes from TISYETKI are trimmed but grid values are not, so 'K01 ' in the
                    ' table matches a grid 'K01', while a grid value with trailing spaces would
                    ' not match.
                    If GridViewYetkiListesi.GetRowCellValue(s, "KULKOD").ToString = kayitkullanici Then
                        ' SelectRow adds to the existing selection; the save handler later reads
                        ' it back with IsRowSelected.
                        GridViewYetkiListesi.SelectRow(s)
                    End If
                Next
            Next
            If Baglan.State = ConnectionState.Open Then Baglan.Close()

        Catch ex As Exception
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the loaded entry and its permission rows; does nothing when no entry is loaded.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Try

            If txtid.Text.Trim = "" Then
                Exit Sub
            End If
            If Msg.Sor(Msg.AskDelete, True) = Windows.Forms.DialogResult.OK Then

            Else
                Exit Sub
            End If
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim cmd As New SqlCommand
            cmd.Connection = Baglan
            cmd.CommandText = "delete from " & Islemler.SirketName & "..TRPRMENU where MENUID=@MENUID"
            cmd.Parameters.AddWithValue("@MENUID", txtid.Text.Trim)
            cmd.ExecuteNonQuery()
            ' Parameters is not cleared, so the @MENUID value from the first delete still applies
            ' and both statements target the same id.
            cmd.CommandText = "DELETE FROM " & Islemler.SirketName & "..TISYETKI WHERE TISYETKIMENU=@MENUID"
            cmd.ExecuteNonQuery()
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Msg.Mesaj(Msg.Deleted, True)
            yeni()
            liste()
        Catch ex As Exception
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Msg.Hata(ex)
        End Try
    End Sub
End Class
