' Stand-in for DevExpress (not the vendor's code): bar items, the ribbon, the ribbon form, the tab control
' and the splash wait form that IsZekasi's forms use. The ribbon shows each visible page as a tab, each
' group as a box and each item link as a button whose click raises the item's ItemClick.
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars
    Public Enum BarItemPaintStyle
        Standard
        Caption
        CaptionInMenu
        CaptionGlyph
    End Enum

    Public Enum BarItemVisibility
        Always
        Never
        OnlyInCustomizing
        OnlyInRuntime
    End Enum

    Public Class BarShortcut
        Public ReadOnly Property Key As Keys
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
    End Class

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As BarItemLink
        Public Sub New(item As BarItem, link As BarItemLink)
            Me.Item = item
            Me.Link = link
        End Sub
    End Class

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public Class BarItemImageOptions
        Inherits ImageOptions
    End Class

    Public Class BarItem
        Inherits Component
        Public Property Caption As String
        Public Property Id As Integer
        Public Property Name As String
        Public Property Enabled As Boolean = True
        Public Property Visibility As BarItemVisibility
        Public Property PaintStyle As BarItemPaintStyle
        Public Property RibbonStyle As RibbonItemStyles
        Public Property Hint As String
        Public Property Tag As Object
        Public Property ItemShortcut As BarShortcut
        Public ReadOnly Property ImageOptions As New BarItemImageOptions
        Public Event ItemClick As ItemClickEventHandler

        ''' <summary>Raises ItemClick, as a click on one of the item's links does.</summary>
        Public Sub PerformClick(Optional link As BarItemLink = Nothing)
            If Enabled Then RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me, link))
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class BarCheckItem
        Inherits BarItem
        Public Property Checked As Boolean
    End Class

    Public Class BarEditItem
        Inherits BarItem
        Public Property Edit As RepositoryItem
    End Class

    Public Class BarStaticItem
        Inherits BarItem
    End Class

    Public Class LinkPersistInfo
        Inherits BarItemLink
        Public Sub New(item As BarItem, Optional beginGroup As Boolean = False)
            MyBase.New(item, beginGroup)
        End Sub
    End Class

    Public Class BarLinkContainerItem
        Inherits BarItem
        Public ReadOnly Property LinksPersistInfo As New List(Of LinkPersistInfo)
    End Class

    Public Class BarSubItem
        Inherits BarLinkContainerItem
    End Class

    Public Class BarButtonGroup
        Inherits BarLinkContainerItem
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
    End Class

    Public Class BarItemLink
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property BeginGroup As Boolean
        Public Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub
    End Class

    Public Class BarItemLinkCollection
        Inherits List(Of BarItemLink)
        Public Overloads Function Add(item As BarItem) As BarItemLink
            Return Add(item, False)
        End Function
        Public Overloads Function Add(item As BarItem, beginGroup As Boolean) As BarItemLink
            Dim link As New BarItemLink(item, beginGroup)
            MyBase.Add(link)
            Return link
        End Function
    End Class

    Public Class BarItems
        Inherits List(Of BarItem)
    End Class

    ''' <summary>Holds the form's ribbon settings at design time; nothing to do at run time.</summary>
    Public Class FormAssistant
        Inherits Component
    End Class

    ''' <summary>Base of the controllers that tie a control's commands to bar items: they keep the items.</summary>
    Public Class BarController
        Inherits Component
        Implements ISupportInitialize
        Public ReadOnly Property BarItems As New BarItems
        Public Property Control As Object
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Ribbon
    Public Enum RibbonControlStyle
        [Default]
        Office2007
        Office2010
        Office2013
        Office2019
        OfficeUniversal
    End Enum

    Public Enum ShowPageHeadersMode
        [Default]
        Show
        Hide
        ShowOnMultiplePages
    End Enum

    <Flags>
    Public Enum RibbonItemStyles
        [Default] = 0
        Large = 1
        SmallWithText = 2
        SmallWithoutText = 4
        All = 7
    End Enum

    Public Enum ReduceOperationType
        LargeButtons
        SmallButtonsWithText
        ButtonGroups
        Gallery
        CollapseGroup
    End Enum

    Public Enum ReduceOperationBehavior
        [Single]
        UntilAvailable
    End Enum

    Public Class ReduceOperation
        Public Property Behavior As ReduceOperationBehavior
        Public Property GroupName As String
        Public Property ItemLinkIndex As Integer
        Public Property ItemLinksCount As Integer
        Public Property Operation As ReduceOperationType
    End Class

    Public Class RibbonForm
        Inherits XtraEditors.XtraForm
        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar

        ''' <summary>A key that is the ItemShortcut of one of the ribbon's items clicks that item.</summary>
        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
            If Ribbon IsNot Nothing Then
                For Each item In Ribbon.Items
                    If item.ItemShortcut IsNot Nothing AndAlso item.ItemShortcut.Key = keyData AndAlso item.Enabled Then
                        item.PerformClick()
                        Return True
                    End If
                Next
            End If
            Return MyBase.ProcessCmdKey(msg, keyData)
        End Function
    End Class

    Public Class RibbonPageGroup
        Inherits Component
        Public Property Name As String
        Public Property Text As String
        Public Property AllowTextClipping As Boolean = True
        Public Property CaptionButtonVisible As DefaultBoolean
        Public Property Visible As Boolean = True
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
    End Class

    Public Class RibbonPage
        Inherits Component
        Public Property Name As String
        Public Property Text As String
        Public Property Visible As Boolean = True
        Public ReadOnly Property Groups As New List(Of RibbonPageGroup)
        ''' <summary>
        ''' Reduce operations are kept but never applied in this stub. DevExpress uses them to
        ''' shrink groups when the ribbon is narrow.
        ''' </summary>
        Public ReadOnly Property ReduceOperations As New List(Of ReduceOperation)
    End Class

    Public Class RibbonPageCategoryAppearance
        Inherits AppearanceObject
    End Class

    Public Class RibbonPageCategory
        Inherits Component
        Public Property Name As String
        Public Property Text As String
        Public Property Visible As Boolean = True
        Public Property Control As Object
        Public ReadOnly Property Appearance As New RibbonPageCategoryAppearance
        Public ReadOnly Property Pages As New List(Of RibbonPage)
    End Class

    Public Class RibbonOptionsPageCategories
        Public Property ShowCaptions As Boolean = True
    End Class

    Public Class RibbonControl
        Inherits UserControl
        Implements ISupportInitialize
        Private ReadOnly tabs As New TabControl With {.Dock = DockStyle.Fill}
        Public ReadOnly Property Items As New BarItems
        Public ReadOnly Property Pages As New List(Of RibbonPage)
        Public ReadOnly Property PageCategories As New List(Of RibbonPageCategory)
        Public ReadOnly Property ExpandCollapseItem As New BarButtonItem
        Public ReadOnly Property OptionsPageCategories As New RibbonOptionsPageCategories
        Public Property MaxItemId As Integer
        ''' <summary>
        ''' RibbonStyle and the Show settings are only kept in this stub, and ShowPages reads none
        ''' of them. In DevExpress they change how the ribbon is drawn.
        ''' </summary>
        Public Property RibbonStyle As RibbonControlStyle
        Public Property ShowApplicationButton As DefaultBoolean
        Public Property ShowExpandCollapseButton As DefaultBoolean
        Public Property ShowItemCaptionsInPageHeader As Boolean
        Public Property ShowPageHeadersMode As ShowPageHeadersMode
        Public Property ShowPageHeadersInFormCaption As DefaultBoolean
        Public Property StatusBar As RibbonStatusBar

        Public Sub New()
            Dock = DockStyle.Top
            Height = 120
            Controls.Add(tabs)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ShowPages()
        End Sub

        ''' <summary>The pages shown: the ribbon's own, then those of its visible categories.</summary>
        Private ReadOnly Property VisiblePages As IEnumerable(Of RibbonPage)
            Get
                Return Pages.Concat(PageCategories.Where(Function(c) c.Visible).SelectMany(Function(c) c.Pages)).Where(Function(p) p.Visible)
            End Get
        End Property

        ''' <summary>
        ''' In this stub the ribbon is a TabControl rebuilt from VisiblePages, and EndInit calls
        ''' this. Pages, groups or links changed later show only after another ShowPages call,
        ''' unlike DevExpress, which repaints its own ribbon as they change.
        ''' </summary>
        Public Sub ShowPages()
            tabs.TabPages.Clear()
            For Each page In VisiblePages
                Dim tab As New TabPage(If(page.Text, page.Name)) With {.Tag = page}
                Dim groups As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False}
                For Each group In page.Groups.Where(Function(g) g.Visible)
                    groups.Controls.Add(GroupBox(group))
                Next
                tab.Controls.Add(groups)
                tabs.TabPages.Add(tab)
            Next
        End Sub

        Private Function GroupBox(group As RibbonPageGroup) As Control
            Dim box As New GroupBox With {.Text = If(group.Text, group.Name), .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .Tag = group}
            Dim buttons As New FlowLayoutPanel With {.Location = New Point(4, 16), .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .WrapContents = False}
            For Each link In group.ItemLinks
                Dim item = link.Item
                ' Only Never hides a button in this stub, so OnlyInCustomizing items are still
                ' shown. DevExpress shows them only while the user is customizing.
                If item.Visibility = BarItemVisibility.Never Then Continue For
                Dim button As New Button With {
                    .Text = If(item.Caption, item.Name), .Image = item.ImageOptions.Image, .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink,
                    .Enabled = item.Enabled, .TextImageRelation = TextImageRelation.ImageBeforeText, .Tag = link}
                AddHandler button.Click, Sub() item.PerformClick(link)
                buttons.Controls.Add(button)
            Next
            box.Controls.Add(buttons)
            Return box
        End Function
    End Class

    Public Class RibbonStatusBar
        Inherits UserControl
        Public Property Ribbon As RibbonControl
        ''' <summary>
        ''' Links added here are kept but never drawn in this stub, unlike DevExpress, which shows
        ''' them on the status bar.
        ''' </summary>
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public Sub New()
            Dock = DockStyle.Bottom
            Height = 24
        End Sub
    End Class

    Public Class BackstageViewClientControl
        Inherits UserControl
    End Class

    Public Class GalleryItem
        Public Property Caption As String
        Public Property Hint As String
        Public Property Tag As Object
        Public Property Value As Object
        Public Property Checked As Boolean
        Public ReadOnly Property ImageOptions As New ImageOptions
    End Class

    Public Class GalleryItemGroup
        Public Property Caption As String
        Public Property Visible As Boolean = True
        Public ReadOnly Property Items As New List(Of GalleryItem)
    End Class

    Public Class RibbonGalleryBarItem
        Inherits BarItem
        Public ReadOnly Property Gallery As New Gallery.InRibbonGallery
    End Class
End Namespace

Namespace DevExpress.XtraBars.Ribbon.Gallery
    Public Enum ItemCheckMode
        None
        SingleCheck
        SingleRadio
        Multiple
    End Enum

    Public Class BaseGallery
        Public Property ColumnCount As Integer
        Public Property RowCount As Integer
        Public Property ImageSize As Size
        Public Property ItemCheckMode As ItemCheckMode
        Public Property AllowHoverImages As Boolean
        Public Property FixedHoverImageSize As Boolean = True
        Public Property ItemImageLayout As Utils.Drawing.ImageLayoutMode
        Public Property ItemImageLocation As Locations
        Public Property ItemImagePadding As Skins.SkinPaddingEdges
        Public ReadOnly Property Groups As New List(Of GalleryItemGroup)
    End Class

    Public Class InRibbonGallery
        Inherits BaseGallery
    End Class
End Namespace

Namespace DevExpress.XtraTab
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize
        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XtraTabPage
        Inherits TabPage
        Public ReadOnly Property ImageOptions As New ImageOptions
    End Class
End Namespace

Namespace DevExpress.XtraSplashScreen
    ''' <summary>Shows and closes the one default wait form of the process.</summary>
    Public Class SplashScreenManager
        Private Shared waitForm As Form

        Public Shared Sub ShowDefaultWaitForm()
            If waitForm IsNot Nothing Then Return
            waitForm = New DefaultWaitForm()
            ' In this stub the wait form runs on the calling thread, so it repaints only when that
            ' thread handles messages. DevExpress shows its wait form on a thread of its own.
            waitForm.Show()
            waitForm.Refresh()
        End Sub

        Public Shared Sub CloseDefaultWaitForm()
            If waitForm Is Nothing Then Throw New InvalidOperationException("Splash Form is not displayed")
            waitForm.Close()
            waitForm = Nothing
        End Sub
    End Class

    Public Class DefaultWaitForm
        Inherits Form
        Public Sub New()
            Text = "Please Wait"
            FormBorderStyle = FormBorderStyle.FixedToolWindow
            StartPosition = FormStartPosition.CenterScreen
            ShowInTaskbar = False
            TopMost = True
            ClientSize = New Size(240, 70)
            Controls.Add(New Label With {.Text = "Loading ...", .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter})
        End Sub
    End Class
End Namespace
