' Stand-in for the FarPoint / GrapeCity Spread grid: the enumerations, borders, ranges and event
' argument classes the program names (FarPoint.Win, FarPoint.Win.Spread, FarPoint.Win.Spread.Model).

Namespace FarPoint.Win
    Public Enum VisualStyles : Auto : [On] : Off : End Enum
    Public Enum HorizontalAlignment : [Default] : General : Left : Center : Right : End Enum
    Public Enum VerticalAlignment : [Default] : General : Top : Center : Bottom : End Enum
    Public Enum CheckBoxPictureIndex
        [False]
        [True]
        Indeterminate
        FalsePressed
        TruePressed
        IndeterminatePressed
        FalseDisabled
        TrueDisabled
        IndeterminateDisabled
    End Enum
    Public Enum ComplexBorderSideStyle
        None
        ThinLine
        MediumLine
        ThickLine
        DoubleLine
        Dotted
        Dashed
        DashDot
        DashDotDot
        DashDotDotDash
        Solid
        Thin
        [Double]
    End Enum

    ''' <summary>One side of a cell border: a line style and colour.</summary>
    Public Class ComplexBorderSide
        Public Property Style As ComplexBorderSideStyle
        Public Property Color As Color
        Public Property Width As Integer = 1
        Public Sub New(style As ComplexBorderSideStyle)
            Me.New(style, Color.Black)
        End Sub
        Public Sub New(style As ComplexBorderSideStyle, color As Color)
            Me.Style = style : Me.Color = color
        End Sub
        Public Sub New(color As Color, width As Integer)
            Me.New(ComplexBorderSideStyle.ThinLine, color) : Me.Width = width
        End Sub
    End Class

    ''' <summary>The four sides of a cell border.</summary>
    Public Class ComplexBorder
        Public Property Left As ComplexBorderSide
        Public Property Top As ComplexBorderSide
        Public Property Right As ComplexBorderSide
        Public Property Bottom As ComplexBorderSide
        Public Sub New(left As ComplexBorderSide, top As ComplexBorderSide, right As ComplexBorderSide, bottom As ComplexBorderSide)
            Me.Left = left : Me.Top = top : Me.Right = right : Me.Bottom = bottom
        End Sub
        ''' <summary>
        ''' The inside side and the insideRows and insideColumns flags are ignored in this stub, so
        ''' no lines are kept for between the cells of a range. Spread's ComplexBorder keeps them
        ''' and draws those inner lines.
        ''' </summary>
        Public Sub New(left As ComplexBorderSide, top As ComplexBorderSide, right As ComplexBorderSide, bottom As ComplexBorderSide,
                       inside As ComplexBorderSide, insideRows As Boolean, insideColumns As Boolean)
            Me.New(left, top, right, bottom)
        End Sub
    End Class
End Namespace

Namespace FarPoint.Win.Spread.Model
    Public Enum ReferenceStyle : A1 : R1C1 : End Enum
    Public Enum SelectionPolicy : [Single] : Range : MultiRange : End Enum
    Public Enum SelectionUnit : Cell : Row : Column : End Enum
    Public Enum IncludeHeaders : None : ColumnHeadersCustomOnly : RowHeadersCustomOnly : BothCustomOnly : End Enum

    ''' <summary>A block of cells: first row and column and how many of each.</summary>
    Public Class CellRange
        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer
        Public ReadOnly Property RowCount As Integer
        Public ReadOnly Property ColumnCount As Integer
        Public Sub New(row As Integer, column As Integer, rowCount As Integer, columnCount As Integer)
            Me.Row = row : Me.Column = column : Me.RowCount = rowCount : Me.ColumnCount = columnCount
        End Sub
        Friend Function Contains(r As Integer, c As Integer) As Boolean
            Return (Row = -1 OrElse (r >= Row AndAlso r < Row + RowCount)) AndAlso
                   (Column = -1 OrElse (c >= Column AndAlso c < Column + ColumnCount))
        End Function
        Public Overrides Function Equals(obj As Object) As Boolean
            Dim o = TryCast(obj, CellRange)
            Return o IsNot Nothing AndAlso o.Row = Row AndAlso o.Column = Column AndAlso o.RowCount = RowCount AndAlso o.ColumnCount = ColumnCount
        End Function
        Public Overrides Function GetHashCode() As Integer
            Return Row Xor (Column << 8) Xor (RowCount << 16) Xor (ColumnCount << 24)
        End Function
    End Class
End Namespace

Namespace FarPoint.Win.Spread
    Public Enum CellHorizontalAlignment : General : Left : Center : Right : Justify : Distributed : [Default] = General : End Enum
    Public Enum CellVerticalAlignment : General : Top : Center : Bottom : Justify : Distributed : [Default] = General : End Enum
    Public Enum OperationMode : Normal : [ReadOnly] : RowMode : SingleSelect : MultiSelect : ExtendedSelect : End Enum
    Public Enum ScrollBarPolicy : AsNeeded : Always : Never : End Enum
    Public Enum NonEmptyItemFlag : Data = 1 : Style = 2 : Tag = 4 : Note = 8 : All = 15 : End Enum
    Public Enum CursorType : Normal : ColumnResize : RowResize : Button : LockedCell : ColumnHeader : RowHeader : End Enum
    Public Enum NoteStyle : Hidden : PopupNote : StickyNote : HoverShowIndicator : End Enum
    Public Enum TextTipPolicy : Off : Floating : Fixed : FixedFocused : FloatingFocusOnly : End Enum
    Public Enum TabStripPolicy : AsNeeded : Always : Never : End Enum
    Public Enum GridLineType : None : Flat : Raised : Lowered : End Enum
    Public Enum InputMapMode : WhenFocused : WhenAncestorOfFocused : End Enum

    ''' <summary>A grid line drawn between cells: its type and colour.</summary>
    Public Class GridLine
        Public ReadOnly Property Type As GridLineType
        Public ReadOnly Property Color As Color
        Public Sub New(type As GridLineType)
            Me.New(type, Color.FromArgb(212, 212, 212))
        End Sub
        Public Sub New(type As GridLineType, color As Color)
            Me.Type = type : Me.Color = color
        End Sub
        ''' <summary>
        ''' This overload and the next one drop the highlight colour, the shadow colour and the
        ''' width, keeping only the type and the colour. Spread's GridLine keeps the highlight and
        ''' shadow colours and uses them to draw Raised and Lowered lines.
        ''' </summary>
        Public Sub New(type As GridLineType, color As Color, highlightColor As Color, shadowColor As Color)
            Me.New(type, color)
        End Sub
        Public Sub New(type As GridLineType, color As Color, highlightColor As Color, shadowColor As Color, width As Integer)
            Me.New(type, color)
        End Sub
    End Class

    Public Class CellClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property View As Object
        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer
        Public ReadOnly Property X As Integer
        Public ReadOnly Property Y As Integer
        Public ReadOnly Property Button As MouseButtons
        Public ReadOnly Property ColumnHeader As Boolean
        Public ReadOnly Property RowHeader As Boolean
        Public Property Cancel As Boolean
        Public Sub New(view As Object, row As Integer, column As Integer, x As Integer, y As Integer, button As MouseButtons, columnHeader As Boolean, rowHeader As Boolean)
            Me.View = view : Me.Row = row : Me.Column = column : Me.X = x : Me.Y = y
            Me.Button = button : Me.ColumnHeader = columnHeader : Me.RowHeader = rowHeader
        End Sub
    End Class

    Public Class EditorNotifyEventArgs
        Inherits EventArgs
        Public ReadOnly Property View As Object
        Public ReadOnly Property EditingControl As Control
        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer
        Public Sub New(view As Object, editingControl As Control, row As Integer, column As Integer)
            Me.View = view : Me.EditingControl = editingControl : Me.Row = row : Me.Column = column
        End Sub
    End Class

    Public Class EnterCellEventArgs
        Inherits EventArgs
        Public ReadOnly Property View As Object
        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer
        Public Sub New(view As Object, row As Integer, column As Integer)
            Me.View = view : Me.Row = row : Me.Column = column
        End Sub
    End Class

    Public Class DialogKeyEventArgs
        Inherits KeyEventArgs
        Public Sub New(keyData As Keys)
            MyBase.New(keyData)
        End Sub
    End Class

    Public Class TopChangeEventArgs
        Inherits EventArgs
        Public ReadOnly Property OldTop As Integer
        Public ReadOnly Property NewTop As Integer
        Public Sub New(oldTop As Integer, newTop As Integer)
            Me.OldTop = oldTop : Me.NewTop = newTop
        End Sub
    End Class
End Namespace
