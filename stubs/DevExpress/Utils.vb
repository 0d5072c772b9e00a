' Stand-in for DevExpress (not the vendor's code): the shared utility types that IsZekasi's forms set.
' Appearance and option members keep the value they are given and do nothing else.

Namespace DevExpress.Utils
    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum ToolTipAnchor
        [Default]
        [Object]
        Cursor
    End Enum

    Public Enum GroupStyle
        [Default]
        Light
        Title
        Card
    End Enum

    Public Enum Locations
        [Default]
        Left
        Top
        Right
        Bottom
    End Enum

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
    End Class

    ''' <summary>
    ''' In the real library, setting Font, ForeColor or BackColor also turns on the matching
    ''' UseFont, UseForeColor or UseBackColor option, but here each option stays as it is set.
    ''' </summary>
    Public Class AppearanceObject
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property BackColor As Color
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    Public Class KeyShortcut
        Public ReadOnly Property Key As Keys
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
    End Class

    Public Class ImageOptions
        Public Property Image As Image
        Public Property LargeImage As Image
        Public Property HoverImage As Image
        Public Property SvgImage As Svg.SvgImage
        Public Property Icon As Icon
    End Class
End Namespace

Namespace DevExpress.Utils.Svg
    ''' <summary>An SVG image kept as its text; resources hand it over as a stream.</summary>
    Public Class SvgImage
        Public ReadOnly Property Text As String
        Public Sub New(stream As IO.Stream)
            Using reader As New IO.StreamReader(stream)
                Text = reader.ReadToEnd()
            End Using
        End Sub
    End Class
End Namespace

Namespace DevExpress.Utils.Drawing
    Public Enum ImageLayoutMode
        [Default]
        Stretch
        ZoomInside
        MiddleCenter
    End Enum
End Namespace

Namespace DevExpress.Data
    Public Enum SummaryItemType
        Sum
        Min
        Max
        Count
        Average
        Custom
        None
    End Enum
End Namespace

Namespace DevExpress.Skins
    Public Class SkinPaddingEdges
        Public Property Left As Integer
        Public Property Top As Integer
        Public Property Right As Integer
        Public Property Bottom As Integer
    End Class
End Namespace
