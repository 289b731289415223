' Stands in for the DevComponents DotNetBar style settings and enums: look-only values the forms
' set, kept as plain stored properties (the controls read a few of them when they paint).
Namespace DevComponents.DotNetBar

    Public Enum eDotNetBarStyle
        OfficeXP
        Office2007
        Office2010
        Office2016
        OfficeMobile2014
        StyleManagerControlled
    End Enum

    Public Enum eCornerType
        Square
        Diagonal
    End Enum

    Public Enum eStyleBorderType
        None
        Solid
    End Enum

    Public Enum eBorderType
        None
        SingleLine
    End Enum

    Public Enum eButtonColor
        Office2007WithBackground
        OrangeWithBackground
        BlueWithBackground
        MagentaWithBackground
        BlueOrb
        Magenta
        Flat
    End Enum

    Public Enum eColorSchemePart
        None
        PanelBackground
        PanelBackground2
        PanelBorder
        PanelText
        BarBackground
        BarBackground2
        BarCaptionBackground
        BarDockedBorder
        BarText
        ItemText
        ItemBackground
        ItemBackground2
        ItemPressedBackground
        ItemPressedBackground2
        ItemPressedBorder
    End Enum

    ' The values are the keys that open a drop-down (the forms also cast Keys.Alt Or Keys.Down).
    Public Enum eShortcut
        None = 0
        AltDown = Keys.Alt Or Keys.Down
        AltDownArrow = Keys.Alt Or Keys.Down
    End Enum

    Public Enum eWatermarkBehavior
        HideNonEmpty
        HideNonFocused
        HideNonFocus = HideNonFocused
    End Enum

    Public Enum eSymbolSet
        [Default]
        Material
    End Enum

    Public Enum eMenuVisibility
        [Default]
        VisibleAlways
    End Enum

    Public Enum eSuperTabStyle
        [Default]
        Office2010BackstageBlue
    End Enum

    Public Class RoundRectangleShapeDescriptor
    End Class

    ' Border and background of an element (BackgroundStyle, Border, the calendar's styles).
    Public Class ElementStyle
        Public Property [Class] As String = ""
        ''' <summary>
        ''' CornerType, the gradient settings and the border widths are only stored. PaintBorders
        ''' draws square one-pixel lines, whereas the library uses them for rounded or diagonal
        ''' corners, gradients and wider borders.
        ''' </summary>
        Public Property CornerType As eCornerType
        Public Property BackColor As Color
        Public Property BackColorGradientAngle As Integer
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BorderColor As Color
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property BorderTopColorSchemePart As eColorSchemePart
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderTop As eStyleBorderType
        Public Property BorderRight As eStyleBorderType
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderLeftWidth As Integer
        Public Property BorderTopWidth As Integer
        Public Property BorderRightWidth As Integer
        Public Property BorderBottomWidth As Integer

        ' Draws the solid borders the style asks for around r.
        Friend Sub PaintBorders(g As Graphics, r As Rectangle)
            Using p As New Pen(If(BorderColor.IsEmpty, SchemeColor(eColorSchemePart.PanelBorder), BorderColor))
                If BorderLeft = eStyleBorderType.Solid Then g.DrawLine(p, r.Left, r.Top, r.Left, r.Bottom - 1)
                If BorderTop = eStyleBorderType.Solid Then g.DrawLine(p, r.Left, r.Top, r.Right - 1, r.Top)
                If BorderRight = eStyleBorderType.Solid Then g.DrawLine(p, r.Right - 1, r.Top, r.Right - 1, r.Bottom - 1)
                If BorderBottom = eStyleBorderType.Solid Then g.DrawLine(p, r.Left, r.Bottom - 1, r.Right - 1, r.Bottom - 1)
            End Using
        End Sub

        ' The colour a scheme part stands for, from the system colours.
        Friend Shared Function SchemeColor(part As eColorSchemePart) As Color
            ' Scheme parts map to fixed system colours here, whereas the library takes them from
            ' the colour table of the current style, so colours on screen differ from the
            ' library's.
            Select Case part
                Case eColorSchemePart.None : Return Color.Empty
                Case eColorSchemePart.PanelText, eColorSchemePart.BarText, eColorSchemePart.ItemText : Return SystemColors.ControlText
                Case eColorSchemePart.PanelBorder, eColorSchemePart.BarDockedBorder, eColorSchemePart.ItemPressedBorder : Return SystemColors.ControlDark
                Case eColorSchemePart.PanelBackground2, eColorSchemePart.BarBackground2, eColorSchemePart.ItemBackground2 : Return SystemColors.ControlLight
                Case eColorSchemePart.ItemPressedBackground, eColorSchemePart.ItemPressedBackground2 : Return SystemColors.ControlDark
                Case Else : Return SystemColors.Control
            End Select
        End Function
    End Class

    ' A colour given either directly or as a scheme part.
    Public Class ItemStyleColor
        Public Property Color As Color
        Public Property ColorSchemePart As eColorSchemePart

        Friend ReadOnly Property Value As Color
            Get
                Return If(Color.IsEmpty, ElementStyle.SchemeColor(ColorSchemePart), Color)
            End Get
        End Property
    End Class

    ' PanelEx.Style: its background, border, text font, colour and alignment.
    Public Class ItemStyle
        Public ReadOnly Property BackColor1 As New ItemStyleColor
        Public ReadOnly Property BackColor2 As New ItemStyleColor
        Public ReadOnly Property BorderColor As New ItemStyleColor
        Public ReadOnly Property ForeColor As New ItemStyleColor
        Public Property Border As eBorderType
        Public Property Font As Font
        Public Property Alignment As StringAlignment = StringAlignment.Near
        Public Property GradientAngle As Integer
    End Class

    ' A text box's or date input's own button (ButtonCustom, ButtonCustom2, ButtonDropDown).
    Public Class InputButtonSettings
        Friend Changed As Action
        Private _visible As Boolean
        Private _text As String = ""

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If Changed IsNot Nothing Then Changed()
            End Set
        End Property

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                If Changed IsNot Nothing Then Changed()
            End Set
        End Property

        Public Property Symbol As String = ""
        Public Property SymbolColor As Color
        Public Property Shortcut As eShortcut
    End Class

End Namespace

Namespace DevComponents.Editors

    Public Enum eHorizontalAlignment
        Left
        Center
        Right
        Near = Left
        Far = Right
    End Enum

    Public Enum eDateTimePickerFormat
        [Short]
        [Long]
        Time
        Custom
    End Enum

End Namespace
