' Stand-in for DevExpress (not the vendor's code): the dashboard designer is a blank design surface; its
' backstage view, controllers and the rich-text font size editor keep what the designer form sets on them.
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon

Namespace DevExpress.XtraBars.Ribbon
    Public Class BackstageViewItemBase
        Inherits Component
        Public Property Caption As String
        Public Property Name As String
    End Class

    Public Class BackstageViewTabItem
        Inherits BackstageViewItemBase
        Public Property ContentControl As BackstageViewClientControl
        Public Property Selected As Boolean
    End Class

    Public Class BackstageViewButtonItem
        Inherits BackstageViewItemBase
    End Class

    ''' <summary>The backstage view: hidden until the ribbon's application button opens it.</summary>
    Public Class BackstageViewControl
        Inherits UserControl
        Implements ISupportInitialize
        Public ReadOnly Property Items As New List(Of BackstageViewItemBase)
        Public Property OwnerControl As RibbonControl
        Public Property SelectedTab As BackstageViewTabItem
        Public Sub New()
            Visible = False
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.DashboardWin
    ''' <summary>The dashboard design surface: blank in this stand-in.</summary>
    Public Class DashboardDesigner
        Inherits UserControl
        Implements ISupportInitialize
        ''' <summary>
        ''' In this stub the designer is only a blank bordered control that loads, shows and edits
        ''' no dashboard, unlike DevExpress.
        ''' </summary>
        Public Sub New()
            BackColor = SystemColors.Window
            BorderStyle = BorderStyle.FixedSingle
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.DashboardWin.Native
    Public Class DashboardBarAndDockingController
        Inherits BarController
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class
End Namespace

Namespace DevExpress.DashboardWin.Bars
    Public Class DashboardBarController
        Inherits BarController
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class TextBoxEditorBarController
        Inherits BarController
        Public Property Designer As Object
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class DashboardBackstageViewControl : Inherits BackstageViewControl : End Class
    Public Class RecentDashboardsControl : Inherits UserControl : End Class
    Public Class DashboardBackstageRecentTab : Inherits BackstageViewTabItem : End Class
    Public Class DashboardBackstageNewButton : Inherits BackstageViewButtonItem : End Class
    Public Class DashboardBackstageOpenButton : Inherits BackstageViewButtonItem : End Class
    Public Class DashboardBackstageSaveButton : Inherits BackstageViewButtonItem : End Class
    Public Class DashboardBackstageSaveAsButton : Inherits BackstageViewButtonItem : End Class
End Namespace

Namespace DevExpress.XtraRichEdit.Design
    Public Class RepositoryItemRichEditFontSizeEdit
        Inherits XtraEditors.Repository.RepositoryItemFontEdit
        ''' <summary>
        ''' The size list stays empty in this stub, where DevExpress offers font sizes.
        ''' </summary>
        Public Property Control As Object
    End Class
End Namespace
