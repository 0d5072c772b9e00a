' Stand-in for DevExpress (not the vendor's code): the grid that IsZekasi's forms use. A DataTable data
' source is shown through the view's columns in a plain DataGridView; row handles are the places of the
' rows in the view's DataView, and the view keeps its own selection so that it works before the grid is shown.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid
    Public Class GridControl
        Inherits UserControl
        Implements ISupportInitialize
        Friend ReadOnly Table As New DataGridView With {
            .Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
            .AutoGenerateColumns = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .MultiSelect = False,
            .RowHeadersVisible = False}
        Private mainViewField As BaseView
        Private dataSourceField As Object
        Public ReadOnly Property ViewCollection As New List(Of BaseView)
        Public ReadOnly Property RepositoryItems As New List(Of RepositoryItem)
        Public ReadOnly Property EmbeddedNavigator As New NavigatorAppearance

        Public Sub New()
            Controls.Add(Table)
            AddHandler Table.DoubleClick, Sub(s, e) OnDoubleClick(e)
        End Sub

        Public Property MainView As BaseView
            Get
                Return mainViewField
            End Get
            Set(value As BaseView)
                mainViewField = value
                If value IsNot Nothing Then value.GridControl = Me
            End Set
        End Property

        Public Property DataSource As Object
            Get
                Return dataSourceField
            End Get
            Set(value As Object)
                dataSourceField = value
                If MainView IsNot Nothing Then MainView.Bind(value)
            End Set
        End Property

        ''' <summary>
        ''' BeginInit does nothing here, whereas the real control holds back its layout and data
        ''' updates until EndInit; in this stub only EndInit acts, binding the main view again.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If MainView IsNot Nothing Then MainView.Bind(dataSourceField)
        End Sub
    End Class

    Public Class NavigatorAppearance
        Public ReadOnly Property Appearance As New AppearanceObject
    End Class

    Public Class GridSummaryItem
        Public ReadOnly Property SummaryType As Data.SummaryItemType
        Public ReadOnly Property FieldName As String
        Public ReadOnly Property DisplayFormat As String
        Public Sub New(summaryType As Data.SummaryItemType, fieldName As String, displayFormat As String)
            Me.SummaryType = summaryType
            Me.FieldName = fieldName
            Me.DisplayFormat = displayFormat
        End Sub
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem
        Public Sub New(summaryType As Data.SummaryItemType, fieldName As String, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base
    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize
        Public Property GridControl As GridControl
        Public Property Name As String
        Public Property BorderStyle As BorderStyles
        Friend MustOverride Sub Bind(dataSource As Object)
        ''' <summary>
        ''' Both do nothing in this stub, whereas the real view defers its own initialization from
        ''' BeginInit until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Enum GridMultiSelectMode
        RowSelect
        CellSelect
        CheckBoxRowSelect
    End Enum

    Public Class GridOptionsView
        Public Property ColumnAutoWidth As Boolean = True
        Public Property ColumnHeaderAutoHeight As DefaultBoolean
        ''' <summary>
        ''' No auto filter row appears in the DataGridView, unlike the real view, which shows one
        ''' when this is True.
        ''' </summary>
        Public Property ShowAutoFilterRow As Boolean
        ''' <summary>
        ''' ShowFooter draws nothing here and column Summary items are never computed, while the
        ''' real view shows their totals in a footer.
        ''' </summary>
        Public Property ShowFooter As Boolean
        ''' <summary>
        ''' No group panel appears and rows cannot be grouped in this stub, unlike the real view.
        ''' </summary>
        Public Property ShowGroupPanel As Boolean = True
    End Class

    Public Class GridOptionsBehavior
        ''' <summary>
        ''' Editable is kept but ignored, since the DataGridView is always read-only, while the real
        ''' view lets users edit cells when this is True.
        ''' </summary>
        Public Property Editable As Boolean = True
    End Class

    Public Class GridOptionsSelection
        Public Property MultiSelect As Boolean
        ''' <summary>
        ''' MultiSelectMode is ignored and selection is always by whole rows, whereas the real view
        ''' shows a check box column for CheckBoxRowSelect and selects single cells for CellSelect.
        ''' </summary>
        Public Property MultiSelectMode As GridMultiSelectMode
    End Class

    Public Class GridViewAppearances
        Public ReadOnly Property HeaderPanel As New AppearanceObject
    End Class

    Public Class GridView
        Inherits BaseView
        Private rows As DataView
        Private ReadOnly selected As New HashSet(Of DataRow)
        Private focused As Integer = -1
        Private syncing As Boolean
        Private ctrlClick As Boolean
        Public ReadOnly Property Columns As New GridColumnCollection
        Public ReadOnly Property OptionsView As New GridOptionsView
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public ReadOnly Property Appearance As New GridViewAppearances
        ''' <summary>
        ''' These sizes are stored but never applied to the DataGridView, unlike the real view,
        ''' which lays out its panels and rows by them.
        ''' </summary>
        Public Property ColumnPanelRowHeight As Integer
        Public Property FooterPanelHeight As Integer
        Public Property RowHeight As Integer
        Public Property RowSeparatorHeight As Integer
        Public Property IndicatorWidth As Integer
        Public Property CustomizationFormBounds As Rectangle

        Private ReadOnly Property Table As DataGridView
            Get
                Return If(GridControl Is Nothing, Nothing, GridControl.Table)
            End Get
        End Property

        Friend Overrides Sub Bind(dataSource As Object)
            Dim source = TryCast(dataSource, DataTable)
            rows = If(source Is Nothing, TryCast(dataSource, DataView), New DataView(source))
            selected.Clear()
            focused = If(rows IsNot Nothing AndAlso rows.Count > 0, 0, -1)
            If Table Is Nothing Then Return
            RemoveHandler Table.MouseDown, AddressOf TableMouseDown
            RemoveHandler Table.MouseUp, AddressOf TableSelectionChanged
            RemoveHandler Table.KeyUp, AddressOf TableSelectionChanged
            RemoveHandler Table.CurrentCellChanged, AddressOf TableCurrentCellChanged
            RemoveHandler Table.DataBindingComplete, AddressOf TableBound
            RemoveHandler Table.CellFormatting, AddressOf TableCellFormatting
            RemoveHandler Table.ColumnWidthChanged, AddressOf TableColumnWidthChanged
            syncing = True
            Try
                Table.MultiSelect = OptionsSelection.MultiSelect
                ShowColumns()
                Table.DataSource = rows
            Finally
                syncing = False
            End Try
            AddHandler Table.MouseDown, AddressOf TableMouseDown
            AddHandler Table.MouseUp, AddressOf TableSelectionChanged
            AddHandler Table.KeyUp, AddressOf TableSelectionChanged
            AddHandler Table.CurrentCellChanged, AddressOf TableCurrentCellChanged
            AddHandler Table.DataBindingComplete, AddressOf TableBound
            AddHandler Table.CellFormatting, AddressOf TableCellFormatting
            AddHandler Table.ColumnWidthChanged, AddressOf TableColumnWidthChanged
            ShowSelection()
        End Sub

        Private Sub ShowColumns()
            Table.Columns.Clear()
            For Each column In Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex)
                Table.Columns.Add(New DataGridViewTextBoxColumn With {
                    .Name = column.Name, .DataPropertyName = column.FieldName, .HeaderText = column.Caption,
                    .Width = If(column.Width > 0, column.Width, 75), .Tag = column})
            Next
        End Sub

        Public ReadOnly Property DataRowCount As Integer
            Get
                Return If(rows Is Nothing, 0, rows.Count)
            End Get
        End Property

        Private Function IsDataRow(rowHandle As Integer) As Boolean
            Return rowHandle >= 0 AndAlso rowHandle < DataRowCount
        End Function

        Public Function GetDataRow(rowHandle As Integer) As DataRow
            Return If(IsDataRow(rowHandle), rows(rowHandle).Row, Nothing)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            Return If(IsDataRow(rowHandle), rows(rowHandle)(fieldName), Nothing)
        End Function

        ''' <summary>
        ''' Setting the focused row raises no FocusedRowChanged event here, unlike the real view.
        ''' </summary>
        Public Property FocusedRowHandle As Integer
            Get
                Return focused
            End Get
            Set(value As Integer)
                focused = value
                If Table Is Nothing OrElse Table.Rows.Count <> DataRowCount OrElse Table.Columns.Count = 0 Then Return
                syncing = True
                Try
                    Table.CurrentCell = If(IsDataRow(value), Table.Rows(value).Cells(0), Nothing)
                    ShowSelection()
                Finally
                    syncing = False
                End Try
            End Set
        End Property

        Public Function IsRowSelected(rowHandle As Integer) As Boolean
            Return IsDataRow(rowHandle) AndAlso selected.Contains(rows(rowHandle).Row)
        End Function

        ''' <summary>
        ''' No SelectionChanged event is raised here, unlike the real view.
        ''' </summary>
        Public Sub SelectRow(rowHandle As Integer)
            If Not IsDataRow(rowHandle) Then Return
            If Not OptionsSelection.MultiSelect Then selected.Clear()
            selected.Add(rows(rowHandle).Row)
            ShowSelection()
        End Sub

        Public Sub ClearSelection()
            selected.Clear()
            ShowSelection()
        End Sub

        Public Sub ClearColumnsFilter()
            If rows Is Nothing Then Return
            rows.RowFilter = ""
            ShowSelection()
        End Sub

        ''' <summary>The view's filter, as a DataView row filter ("[KULKOD] &lt;&gt; 'X'"); ClearColumnsFilter clears it.</summary>
        Public Property ActiveFilterString As String
            Get
                Return If(rows Is Nothing, "", rows.RowFilter)
            End Get
            Set(value As String)
                rows.RowFilter = value
                ShowSelection()
            End Set
        End Property

        ''' <summary>This stand-in has no find panel, so there is no find text to clear.</summary>
        Public Sub ClearFindFilter()
        End Sub

        Public Sub Focus()
            If GridControl IsNot Nothing Then GridControl.Focus()
        End Sub

        ''' <summary>Writes each column's field name, visibility, place and width.</summary>
        Public Sub SaveLayoutToXml(path As String)
            ' The real view also saves sorting, grouping and filter state by default, while this
            ' file holds only column settings.
            Dim layout As New XElement("Layout",
                From c In Columns Select New XElement("Column", New XAttribute("FieldName", c.FieldName), New XAttribute("Visible", c.Visible),
                                                      New XAttribute("VisibleIndex", c.VisibleIndex), New XAttribute("Width", c.Width)))
            layout.Save(path)
        End Sub

        Public Sub RestoreLayoutFromXml(path As String)
            For Each saved In XElement.Load(path).Elements("Column")
                Dim column = Columns.ColumnByFieldName(saved.@FieldName)
                If column Is Nothing Then Continue For
                column.Visible = CBool(saved.@Visible)
                column.VisibleIndex = CInt(saved.@VisibleIndex)
                column.Width = CInt(saved.@Width)
            Next
            If Table IsNot Nothing AndAlso rows IsNot Nothing Then Bind(rows)
        End Sub

        Private Sub ShowSelection()
            If Table Is Nothing OrElse Table.Rows.Count <> DataRowCount Then Return
            Dim wasSyncing = syncing
            syncing = True
            Try
                For i = 0 To Table.Rows.Count - 1
                    Table.Rows(i).Selected = selected.Contains(rows(i).Row)
                Next
            Finally
                syncing = wasSyncing
            End Try
        End Sub

        Private Sub TableBound(sender As Object, e As DataGridViewBindingCompleteEventArgs)
            ShowSelection()
        End Sub

        ''' <summary>The user's clicks and keys select rows; the grid's own changes (binding, focus) do not.
        ''' With MultiSelect on, Ctrl+click toggles the clicked row alone and leaves the others as they were.</summary>
        Private Sub TableSelectionChanged(sender As Object, e As EventArgs)
            If syncing OrElse Table.Rows.Count <> DataRowCount Then Return
            Dim click = TryCast(e, MouseEventArgs)
            If click IsNot Nothing AndAlso ctrlClick Then
                Dim hit = Table.HitTest(click.X, click.Y).RowIndex
                If hit >= 0 AndAlso Not selected.Remove(rows(hit).Row) Then selected.Add(rows(hit).Row)
                ShowSelection()
                Return
            End If
            selected.Clear()
            For Each row As DataGridViewRow In Table.SelectedRows
                selected.Add(rows(row.Index).Row)
            Next
        End Sub

        ''' <summary>Notes whether Ctrl is held as the click begins, as the key may be let go before the click ends.</summary>
        Private Sub TableMouseDown(sender As Object, e As MouseEventArgs)
            ctrlClick = OptionsSelection.MultiSelect AndAlso (Control.ModifierKeys And Keys.Control) = Keys.Control
        End Sub

        Private Sub TableCurrentCellChanged(sender As Object, e As EventArgs)
            If Not syncing AndAlso Table.CurrentCell IsNot Nothing Then focused = Table.CurrentCell.RowIndex
        End Sub

        Private Sub TableCellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            Dim lookup = TryCast(DirectCast(Table.Columns(e.ColumnIndex).Tag, GridColumn).ColumnEdit, RepositoryItemLookUpEdit)
            If lookup Is Nothing Then Return
            e.Value = lookup.GetDisplayText(e.Value)
            e.FormattingApplied = True
        End Sub

        Private Sub TableColumnWidthChanged(sender As Object, e As DataGridViewColumnEventArgs)
            DirectCast(e.Column.Tag, GridColumn).Width = e.Column.Width
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Columns
    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
    End Class

    Public Class GridColumn
        Inherits Component
        Public Property Caption As String
        Public Property FieldName As String
        Public Property Name As String
        Public Property Visible As Boolean
        Public Property VisibleIndex As Integer = -1
        Public Property Width As Integer = 75
        Public Property ColumnEdit As RepositoryItem
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property Summary As New List(Of GridSummaryItem)
    End Class

    Public Class GridColumnCollection
        Inherits List(Of GridColumn)
        Public Function ColumnByFieldName(fieldName As String) As GridColumn
            Return Find(Function(c) c.FieldName = fieldName)
        End Function
    End Class
End Namespace
