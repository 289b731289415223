' Stand-in for the FarPoint / GrapeCity Spread grid: style objects (BaseStyleInfo, StyleInfo,
' NamedStyle) and the look-only skins, renderers and scroll bar settings the designer files set.
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType

Namespace GrapeCity.Spreadsheet.Win
    ''' <summary>
    ''' The style settings shared by cells, rows, columns, default styles and named styles. A colour
    ''' left Empty, a font left Nothing and an alignment or lock never set count as "not set", so the
    ''' next level (row, column, default style, parent named style) decides.
    ''' </summary>
    Public Class BaseStyleInfo
        Friend Owner As SheetView
        Private _back, _fore As Color
        Private _font As Font
        Friend HAlign As CellHorizontalAlignment?
        Friend VAlign As CellVerticalAlignment?
        Friend LockedValue As Boolean?
        Private _cellType As BaseCellType
        Private _border As FarPoint.Win.ComplexBorder

        Friend Sub Touch()
            If Owner IsNot Nothing Then Owner.Touch()
        End Sub

        Public Property BackColor As Color
            Get
                Return _back
            End Get
            Set(value As Color)
                _back = value : Touch()
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return _fore
            End Get
            Set(value As Color)
                _fore = value : Touch()
            End Set
        End Property
        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value : Touch()
            End Set
        End Property
        Public Property HorizontalAlignment As CellHorizontalAlignment
            Get
                Return HAlign.GetValueOrDefault()
            End Get
            Set(value As CellHorizontalAlignment)
                HAlign = value : Touch()
            End Set
        End Property
        Public Property VerticalAlignment As CellVerticalAlignment
            Get
                Return VAlign.GetValueOrDefault()
            End Get
            Set(value As CellVerticalAlignment)
                VAlign = value : Touch()
            End Set
        End Property
        Public Property Locked As Boolean
            Get
                Return LockedValue.GetValueOrDefault()
            End Get
            Set(value As Boolean)
                LockedValue = value : Touch()
            End Set
        End Property
        Public Property CellType As BaseCellType
            Get
                Return _cellType
            End Get
            Set(value As BaseCellType)
                _cellType = value : Touch()
            End Set
        End Property
        Public Property Border As FarPoint.Win.ComplexBorder
            Get
                Return _border
            End Get
            Set(value As FarPoint.Win.ComplexBorder)
                _border = value : Touch()
            End Set
        End Property
        ''' <summary>Name of the named style this one falls back on.</summary>
        Public Property Parent As String
        Public Property TabStop As Boolean = True
        Public Property NoteIndicatorColor As Color
        Public Property NoteStyle As NoteStyle
        Public Property VisualStyles As FarPoint.Win.VisualStyles
        ''' <summary>Look-only: the designer hands renderers and cell types here.</summary>
        Public Property Renderer As Object
    End Class
End Namespace

Namespace FarPoint.Win.Spread
    ''' <summary>A default style of an area (data, headers, footer, filter bar, corner).</summary>
    Public Class StyleInfo
        Inherits GrapeCity.Spreadsheet.Win.BaseStyleInfo
    End Class

    ''' <summary>A style with a name; a default style points at it through Parent.</summary>
    Public Class NamedStyle
        Inherits StyleInfo
        Public Property Name As String
        Public Sub New()
        End Sub
        Public Sub New(name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class NamedStyleCollection
        Inherits List(Of NamedStyle)
        Public Overloads Sub AddRange(styles As NamedStyle())
            For Each s In styles
                Dim i = FindIndex(Function(x) x.Name = s.Name)
                If i >= 0 Then Me(i) = s Else Add(s)
            Next
        End Sub
        Default Public Overloads ReadOnly Property Item(name As String) As NamedStyle
            Get
                Return Find(Function(x) x.Name = name)
            End Get
        End Property
        Default Public Overloads Property Item(index As Integer) As NamedStyle
            Get
                Return MyBase.Item(index)
            End Get
            Set(value As NamedStyle)
                MyBase.Item(index) = value
            End Set
        End Property
    End Class

    ' ---- Look-only settings: skins, renderers, scroll bar appearance. ----

    Public Class StatusBarSkin
        Public Property Name As String
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public Property ZoomButtonHoverColor As Color
        Public Property ZoomSliderColor As Color
        Public Property ZoomSliderHoverColor As Color
        Public Property ZoomSliderTrackColor As Color
    End Class

    Public Class SpreadSkin
        Public Property Name As String
        Public Property DefaultStyle As NamedStyle
        Public Property ColumnHeaderDefaultStyle As NamedStyle
        Public Property ColumnFooterDefaultStyle As NamedStyle
        Public Property RowHeaderDefaultStyle As NamedStyle
        Public Property CornerDefaultStyle As NamedStyle
        Public Property CornerFooterDefaultStyle As NamedStyle
        Public Property FilterBarDefaultStyle As NamedStyle
        Public Property FilterBarHeaderDefaultStyle As NamedStyle
        Public Property FocusRenderer As Object
        Public Property InterfaceRenderer As Object
        Public Property ScrollBarRenderer As Object
        Public Property SelectionRenderer As Object
        Public Property StatusBarSkin As StatusBarSkin
    End Class

    ''' <summary>The built-in skins a designer names.</summary>
    Public NotInheritable Class DefaultSpreadSkins
        ''' <summary>
        ''' Each built-in skin in this stub carries only its name, with every default style,
        ''' renderer and status bar skin left Nothing, unlike Spread's built-in skins, which come
        ''' with their own styles and renderers.
        ''' </summary>
        Public Shared ReadOnly Property Office2016White As New SpreadSkin With {.Name = "Office2016White"}
        Public Shared ReadOnly Property Office2016Colorful As New SpreadSkin With {.Name = "Office2016Colorful"}
    End Class

    ''' <summary>A sheet skin (the sheet's ActiveSkin).</summary>
    Public Class SheetSkin
        Public Property Name As String
    End Class

    Public NotInheritable Class DefaultSkins
        Public Shared ReadOnly Property [Default] As New SheetSkin With {.Name = "Default"}
    End Class

    Public Class FpScrollBarButtonCollection
        Public ReadOnly Property Names As String()
        Public Sub New(buttons As String)
            Names = Split(buttons, ",")
        End Sub
    End Class

    ''' <summary>Settings of one of the grid's scroll bars.</summary>
    Public Class ScrollBarSettings
        Public Property Buttons As FpScrollBarButtonCollection
        Public Property Name As String
        Public Property Renderer As Object
        Public Property TabIndex As Integer
    End Class

    Public Class FlatScrollBarRenderer
        Public Property ArrowColor As Color
        Public Property BackColor As Color
        Public Property BorderActiveColor As Color
        Public Property TrackBarBackColor As Color
    End Class

    Public Class EnhancedScrollBarRenderer
        Public Property ArrowColor As Color
        Public Property ArrowHoveredColor As Color
        Public Property ArrowSelectedColor As Color
        Public Property ButtonBackgroundColor As Color
        Public Property ButtonBorderColor As Color
        Public Property ButtonHoveredBackgroundColor As Color
        Public Property ButtonHoveredBorderColor As Color
        Public Property ButtonSelectedBackgroundColor As Color
        Public Property ButtonSelectedBorderColor As Color
        Public Property TrackBarBackgroundColor As Color
        Public Property TrackBarSelectedBackgroundColor As Color
    End Class

    Public Class FlatFocusIndicatorRenderer
        Public Property Thickness As Integer = 1
        Public Property Color As Color = Color.Black
        Public Sub New()
        End Sub
        Public Sub New(thickness As Integer, color As Color)
            Me.Thickness = thickness : Me.Color = color
        End Sub
        ''' <summary>
        ''' innerColor is ignored in this stub and only thickness and color are kept, unlike
        ''' Spread's renderer, which uses the inner colour when it draws the focus rectangle.
        ''' </summary>
        Public Sub New(thickness As Integer, color As Color, innerColor As Color)
            Me.New(thickness, color)
        End Sub
    End Class

    Public Class FlatInterfaceRenderer
        Public Property ArrowColorDisabled As Color
        Public Property ArrowColorEnabled As Color
        Public Property SplitBarBackgroundColor As Color
    End Class

    Public Class EnhancedInterfaceRenderer
        Public Property ArrowColorEnabled As Color
        Public Property GrayAreaColor As Color
        Public Property RangeGroupBackgroundColor As Color
        Public Property RangeGroupButtonBorderColor As Color
        Public Property RangeGroupLineColor As Color
        Public Property ScrollBoxBackgroundColor As Color
        Public Property SheetTabBorderColor As Color
        Public Property SheetTabLowerActiveColor As Color
        Public Property SheetTabLowerNormalColor As Color
        Public Property SheetTabUpperActiveColor As Color
        Public Property SheetTabUpperNormalColor As Color
        Public Property SplitBarBackgroundColor As Color
        Public Property SplitBarDarkColor As Color
        Public Property SplitBoxBackgroundColor As Color
        Public Property SplitBoxBorderColor As Color
        Public Property TabStripBackgroundColor As Color
        Public Property TabStripButtonBorderColor As Color
        Public Property TabStripButtonFlatStyle As FlatStyle
        Public Property TabStripButtonLowerActiveColor As Color
        Public Property TabStripButtonLowerNormalColor As Color
        Public Property TabStripButtonLowerPressedColor As Color
        Public Property TabStripButtonUpperActiveColor As Color
        Public Property TabStripButtonUpperNormalColor As Color
        Public Property TabStripButtonUpperPressedColor As Color
    End Class

    Public Class DefaultSelectionRenderer
    End Class
    Public Class FlatSelectionRenderer
    End Class
    Public Class GradientSelectionRenderer
        ''' <summary>
        ''' The two colours, the gradient mode and alpha are all ignored in this stub, unlike
        ''' Spread's renderer, which paints the selection with that gradient.
        ''' </summary>
        Public Sub New(color1 As Color, color2 As Color, mode As Drawing2D.LinearGradientMode, alpha As Integer)
        End Sub
    End Class
End Namespace

Namespace FarPoint.Win.Spread.CellType
    ''' <summary>Look-only header renderer settings.</summary>
    Public Class HeaderRenderer
        Public Property Name As String
        Public Property ActiveFontStyle As FontStyle
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public Property DarkColor As Color
        Public Property LightColor As Color
        Public Property HorizontalAlignment As FarPoint.Win.HorizontalAlignment
        Public Property VerticalAlignment As FarPoint.Win.VerticalAlignment
        Public Property PictureZoomEffect As Boolean
        Public Property RightToLeft As RightToLeft
        Public Property TextRotationAngle As Double
        Public Property ZoomFactor As Single = 1
        Public Property ActiveBackgroundColor As Color
        Public Property NormalBackgroundColor As Color
        Public Property NormalGridLineColor As Color
        Public Property GridLineColor As Color
        Public Property SelectedActiveBackgroundColor As Color
        Public Property SelectedBackgroundColor As Color
        Public Property SelectedGridLineColor As Color
    End Class

    Public Class FlatColumnHeaderRenderer : Inherits HeaderRenderer : End Class
    Public Class FlatRowHeaderRenderer : Inherits HeaderRenderer : End Class
    Public Class FlatColumnFooterRenderer : Inherits HeaderRenderer : End Class
    Public Class FlatFilterBarHeaderRenderer : Inherits HeaderRenderer : End Class
    Public Class FlatCornerHeaderRenderer : Inherits HeaderRenderer : End Class
    Public Class FlatCornerFooterRenderer : Inherits HeaderRenderer : End Class
    Public Class EnhancedColumnHeaderRenderer : Inherits HeaderRenderer : End Class
    Public Class EnhancedRowHeaderRenderer : Inherits HeaderRenderer : End Class
    Public Class EnhancedCornerRenderer : Inherits HeaderRenderer : End Class
End Namespace
