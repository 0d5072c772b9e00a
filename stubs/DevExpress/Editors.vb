' Stand-in for DevExpress (not the vendor's code): the editors, message box, file dialog and group box
' that IsZekasi's forms use, built on the plain Windows Forms controls.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    Public Class XtraForm
        Inherits Form
        Public ReadOnly Property IconOptions As FormIconOptions
        Public Sub New()
            IconOptions = New FormIconOptions(Me)
        End Sub
    End Class

    Public Class FormIconOptions
        Private ReadOnly owner As Form
        Public Sub New(owner As Form)
            Me.owner = owner
        End Sub
        Public Property Icon As Icon
            Get
                Return owner.Icon
            End Get
            Set(value As Icon)
                If value IsNot Nothing Then owner.Icon = value
            End Set
        End Property
        Public Property Image As Image
    End Class

    ''' <summary>An editor: a plain Windows Forms control inside, its settings in Properties.</summary>
    Public MustInherit Class BaseEdit
        Inherits Control
        Protected ReadOnly Editor As Control
        Public Property EnterMoveNextControl As Boolean
        Public Property MenuManager As Object

        Protected Sub New(editor As Control)
            Me.Editor = editor
            editor.Dock = DockStyle.Fill
            Controls.Add(editor)
            AddHandler editor.KeyDown, AddressOf EditorKeyDown
            AddHandler editor.TextChanged, Sub() OnTextChanged(EventArgs.Empty)
        End Sub

        Public Overrides Property Text As String
            Get
                Return Editor.Text
            End Get
            Set(value As String)
                Editor.Text = value
            End Set
        End Property

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            Editor.Focus()
        End Sub

        Friend Overridable Sub ApplyReadOnly(value As Boolean)
            ' Read-only here disables the inner control, so it can't take focus or be selected.
            ' DevExpress keeps a read-only editor enabled and only blocks edits. TextEdit
            ' overrides this with TextBox.ReadOnly.
            Editor.Enabled = Not value
        End Sub

        Private Sub EditorKeyDown(sender As Object, e As KeyEventArgs)
            If e.KeyCode = Keys.Enter AndAlso EnterMoveNextControl AndAlso Parent IsNot Nothing Then
                Parent.SelectNextControl(Me, True, True, True, True)
                e.Handled = True
            End If
        End Sub
    End Class

    Public Class TextEdit
        Inherits BaseEdit
        Public ReadOnly Property Properties As RepositoryItemTextEdit
        Public Sub New()
            Me.New(New TextBox())
        End Sub
        Protected Sub New(box As TextBox)
            MyBase.New(box)
            Properties = CreateProperties()
            Properties.Owner = Me
        End Sub
        Protected Overridable Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemTextEdit()
        End Function
        Friend Overrides Sub ApplyReadOnly(value As Boolean)
            DirectCast(Editor, TextBox).ReadOnly = value
        End Sub
    End Class

    Public Class ButtonEdit
        Inherits TextEdit
        Private ReadOnly button As New Button With {.Dock = DockStyle.Right, .Width = 28, .Text = "...", .TabStop = False}
        Public Event ButtonClick As EventHandler(Of ButtonPressedEventArgs)

        Public Sub New()
            Controls.Add(button)
            ' One fixed ... button stands for all of Properties.Buttons. A click passes the first
            ' EditorButton, or Nothing when the collection is empty, whereas DevExpress draws a
            ' button for each EditorButton and passes the one clicked.
            AddHandler button.Click, Sub() OnButtonClick(New ButtonPressedEventArgs(If(Properties.Buttons.Count > 0, Properties.Buttons(0), Nothing)))
        End Sub
        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property
        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemButtonEdit()
        End Function
        Protected Overridable Sub OnButtonClick(e As ButtonPressedEventArgs)
            RaiseEvent ButtonClick(Me, e)
        End Sub
    End Class

    ''' <summary>
    ''' A combo box whose value (EditValue) is what was chosen or typed: SelectedItem is that value, even
    ''' when it is not one of Properties.Items, and SelectedIndex is its place in the list (-1 if none).
    ''' </summary>
    Public Class ComboBoxEdit
        Inherits BaseEdit
        Private editValueField As Object
        Private syncing As Boolean
        Public ReadOnly Property Properties As RepositoryItemComboBox

        Public Sub New()
            MyBase.New(New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDown})
            Properties = New RepositoryItemComboBox(Box.Items) With {.Owner = Me}
            AddHandler Box.TextChanged, Sub() If Not syncing Then editValueField = Box.Text
            AddHandler Box.SelectedIndexChanged, Sub() If Not syncing AndAlso Box.SelectedIndex >= 0 Then editValueField = Box.SelectedItem
        End Sub

        Private ReadOnly Property Box As ComboBox
            Get
                Return DirectCast(Editor, ComboBox)
            End Get
        End Property

        Public Property EditValue As Object
            Get
                Return editValueField
            End Get
            Set(value As Object)
                editValueField = value
                syncing = True
                Try
                    Dim index = If(value Is Nothing, -1, Box.Items.IndexOf(value))
                    Box.SelectedIndex = index
                    Box.Text = If(value Is Nothing, "", value.ToString())
                Finally
                    syncing = False
                End Try
            End Set
        End Property

        Public Property SelectedItem As Object
            Get
                Return editValueField
            End Get
            Set(value As Object)
                EditValue = value
            End Set
        End Property

        Public Property SelectedIndex As Integer
            Get
                Return If(editValueField Is Nothing, -1, Box.Items.IndexOf(editValueField))
            End Get
            Set(value As Integer)
                EditValue = If(value < 0 OrElse value >= Box.Items.Count, Nothing, Box.Items(value))
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return If(editValueField Is Nothing, "", editValueField.ToString())
            End Get
            Set(value As String)
                EditValue = value
            End Set
        End Property
    End Class

    Public Class LabelControl
        Inherits Label
        ''' <summary>
        ''' Appearance is kept but never applied to this label's font or colors, unlike DevExpress.
        ''' </summary>
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Sub New()
            AutoSize = True
        End Sub
    End Class

    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize
        Public ReadOnly Property CaptionImageOptions As New ImageOptions
        Public Property GroupStyle As GroupStyle
        ''' <summary>
        ''' ShowCaption is only stored, and the GroupBox still draws its Text.
        ''' </summary>
        Public Property ShowCaption As Boolean = True
        Public Property BorderStyle As BorderStyles
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XtraMessageBox
        ''' <summary>Shows a modal box and returns the button that was pressed.</summary>
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Using box As New XtraMessageBoxForm(text, caption, buttons, icon)
                Return box.ShowDialog()
            End Using
        End Function
    End Class

    Public Class XtraMessageBoxForm
        Inherits Form
        Public Sub New(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon)
            Me.Text = caption
            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterScreen
            MinimizeBox = False
            MaximizeBox = False
            ShowInTaskbar = False
            AutoSize = True
            AutoSizeMode = AutoSizeMode.GrowAndShrink
            Dim layout As New TableLayoutPanel With {.AutoSize = True, .ColumnCount = 2, .Padding = New Padding(12)}
            Dim picture As New PictureBox With {.Size = New Size(32, 32), .Image = IconFor(icon)?.ToBitmap()}
            layout.Controls.Add(picture, 0, 0)
            layout.Controls.Add(New Label With {.Text = text, .AutoSize = True, .MaximumSize = New Size(480, 0), .Margin = New Padding(8)}, 1, 0)
            Dim row As New FlowLayoutPanel With {.AutoSize = True, .FlowDirection = FlowDirection.RightToLeft, .Dock = DockStyle.Fill}
            Dim results = ResultsFor(buttons)
            For i = results.Length - 1 To 0 Step -1
                ' Button captions are the DialogResult names, such as OK and Cancel, unlike
                ' XtraMessageBox, which takes them from its localizer.
                Dim button As New Button With {.Text = results(i).ToString(), .DialogResult = results(i)}
                row.Controls.Add(button)
                If i = 0 Then AcceptButton = button
            Next
            If results.Contains(DialogResult.Cancel) OrElse results.Length = 1 Then CancelButton = DirectCast(row.Controls(0), Button)
            layout.Controls.Add(row, 0, 1)
            layout.SetColumnSpan(row, 2)
            Controls.Add(layout)
        End Sub

        Private Shared Function ResultsFor(buttons As MessageBoxButtons) As DialogResult()
            Select Case buttons
                Case MessageBoxButtons.OKCancel : Return {DialogResult.OK, DialogResult.Cancel}
                Case MessageBoxButtons.YesNo : Return {DialogResult.Yes, DialogResult.No}
                Case MessageBoxButtons.YesNoCancel : Return {DialogResult.Yes, DialogResult.No, DialogResult.Cancel}
                Case MessageBoxButtons.RetryCancel : Return {DialogResult.Retry, DialogResult.Cancel}
                Case MessageBoxButtons.AbortRetryIgnore : Return {DialogResult.Abort, DialogResult.Retry, DialogResult.Ignore}
                Case Else : Return {DialogResult.OK}
            End Select
        End Function

        Private Shared Function IconFor(icon As MessageBoxIcon) As Icon
            Select Case icon
                Case MessageBoxIcon.Error : Return SystemIcons.Error
                Case MessageBoxIcon.Warning : Return SystemIcons.Warning
                Case MessageBoxIcon.Question : Return SystemIcons.Question
                Case MessageBoxIcon.Information : Return SystemIcons.Information
                Case Else : Return Nothing
            End Select
        End Function
    End Class

    ''' <summary>The open-file dialog: the system's dialog, with the chosen file's name without its folder.</summary>
    Public Class XtraOpenFileDialog
        Inherits Component
        Private ReadOnly dialog As New OpenFileDialog
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Property FileName As String
            Get
                Return dialog.FileName
            End Get
            Set(value As String)
                dialog.FileName = value
            End Set
        End Property
        Public Property Title As String
            Get
                Return dialog.Title
            End Get
            Set(value As String)
                dialog.Title = value
            End Set
        End Property
        Public ReadOnly Property SafeFileName As String
            Get
                Return IO.Path.GetFileName(dialog.FileName)
            End Get
        End Property
        Public Function ShowDialog() As DialogResult
            Return dialog.ShowDialog()
        End Function
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum ButtonPredefines
        Glyph
        Combo
        Ellipsis
        DropDown
        Close
        OK
        Delete
        Search
        Clear
        SpinUp
        SpinDown
    End Enum

    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
    End Enum

    Public Enum StyleIndeterminate
        Grayed
        Checked
        Unchecked
        Inactive
    End Enum

    Public Class EditorButtonImageOptions
        Inherits ImageOptions
    End Class

    Public Class EditorButton
        Public ReadOnly Property Kind As ButtonPredefines
        Public ReadOnly Property Caption As String
        Public ReadOnly Property ImageOptions As EditorButtonImageOptions
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
            Caption = ""
            ImageOptions = New EditorButtonImageOptions()
        End Sub
        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean,
                       imageOptions As EditorButtonImageOptions, shortcut As KeyShortcut, appearance As AppearanceObject, appearanceHovered As AppearanceObject,
                       appearancePressed As AppearanceObject, appearanceDisabled As AppearanceObject, toolTip As String, tag As Object, superTip As Object,
                       toolTipAnchor As ToolTipAnchor)
            ' Only the kind, caption and image options are kept. Width, enabled, visible,
            ' shortcut, tool tip and tag are dropped in this stub, while DevExpress keeps them on
            ' the button.
            Me.Kind = kind
            Me.Caption = caption
            Me.ImageOptions = imageOptions
        End Sub
    End Class

    Public Class EditorButtonCollection
        Inherits List(Of EditorButton)
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Button As EditorButton
        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub
    End Class

    Public Class LookUpColumnInfo
        Public ReadOnly Property FieldName As String
        Public ReadOnly Property Caption As String
        Public Sub New(fieldName As String, caption As String)
            Me.FieldName = fieldName
            Me.Caption = caption
        End Sub
    End Class

    Public Class LookUpColumnInfoCollection
        Inherits List(Of LookUpColumnInfo)
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize
        Private readOnlyField As Boolean
        Friend Owner As BaseEdit
        Public Property Name As String
        Public Property AutoHeight As Boolean = True
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property [ReadOnly] As Boolean
            Get
                Return readOnlyField
            End Get
            Set(value As Boolean)
                readOnlyField = value
                If Owner IsNot Nothing Then Owner.ApplyReadOnly(value)
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        ''' <summary>
        ''' EditMask is only stored here, and no mask limits typing, unlike DevExpress.
        ''' </summary>
        Public ReadOnly Property Mask As New MaskProperties
    End Class

    Public Class MaskProperties
        Public Property EditMask As String
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Public ReadOnly Property Buttons As New EditorButtonCollection
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit
        Public ReadOnly Property Items As ComboBox.ObjectCollection
        Public Sub New(items As ComboBox.ObjectCollection)
            Me.Items = items
        End Sub
    End Class

    ''' <summary>Shows, in place of a value, the DisplayMember of the DataSource row whose ValueMember holds it.</summary>
    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemButtonEdit
        Public Property DataSource As Object
        Public Property ValueMember As String
        Public Property DisplayMember As String
        Public ReadOnly Property Columns As New LookUpColumnInfoCollection

        Public Function GetDisplayText(value As Object) As String
            ' Only a DataTable is searched in this stub. Any other DataSource, such as a list or a
            ' DataView, shows the value itself, whereas DevExpress lookups read those as well.
            Dim table = TryCast(DataSource, DataTable)
            If table IsNot Nothing AndAlso value IsNot Nothing AndAlso Not String.IsNullOrEmpty(ValueMember) Then
                For Each row As DataRow In table.Rows
                    If Object.Equals(row(ValueMember), value) OrElse row(ValueMember).ToString() = value.ToString() Then Return row(DisplayMember).ToString()
                Next
            End If
            Return If(value Is Nothing, "", value.ToString())
        End Function
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Public Property Caption As String
        Public Property NullStyle As StyleIndeterminate
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit
        Public Property IsFloatValue As Boolean
        Public Property MaxValue As Decimal
        Public Property MinValue As Decimal
    End Class

    Public Class RepositoryItemFontEdit
        Inherits RepositoryItemComboBox
        Public Sub New()
            ' The list starts empty here, unlike DevExpress, whose font edit lists the installed
            ' fonts.
            MyBase.New(New ComboBox().Items)
        End Sub
    End Class
End Namespace
