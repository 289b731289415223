' Stand-in for the FarPoint / GrapeCity Spread grid: the sheet's data model - cells, rows, columns,
' their collections and the header / footer areas (FarPoint.Win.Spread.Cell, Row, Column ...).
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread.Model
Imports GrapeCity.Spreadsheet.Win

Namespace FarPoint.Win.Spread
    ''' <summary>What one cell stores: its value, tag, span and own style.</summary>
    Friend Class CellData
        Inherits BaseStyleInfo
        Public Value As Object
        Public Tag As Object
        Public RowSpan As Integer = 1
        Public ColumnSpan As Integer = 1
    End Class

    Friend Enum AreaKind : Data : ColumnHeader : RowHeader : ColumnFooter : End Enum

    ''' <summary>
    ''' One part of a sheet (data, column header, row header, column footer): which row and column
    ''' lists it spans, where its cells live and its default style.
    ''' </summary>
    Friend Class Area
        Friend ReadOnly Sheet As SheetView
        Friend ReadOnly Kind As AreaKind
        Friend RowsObj As Rows
        Friend ColsObj As Columns
        Friend Style As StyleInfo
        Private _spans As List(Of CellRange)

        Friend Sub New(sheet As SheetView, kind As AreaKind, rows As Rows, cols As Columns)
            Me.Sheet = sheet : Me.Kind = kind : RowsObj = rows : ColsObj = cols
            Style = New StyleInfo With {.Owner = sheet}
        End Sub

        Friend ReadOnly Property RowCount As Integer
            Get
                Return RowsObj.List.Count
            End Get
        End Property
        Friend ReadOnly Property ColumnCount As Integer
            Get
                Return ColsObj.List.Count
            End Get
        End Property

        Private Function Store(row As Row, create As Boolean) As Dictionary(Of Integer, CellData)
            If Kind = AreaKind.RowHeader Then
                If row.HeaderCells Is Nothing AndAlso create Then row.HeaderCells = New Dictionary(Of Integer, CellData)
                Return row.HeaderCells
            End If
            If row.Cells Is Nothing AndAlso create Then row.Cells = New Dictionary(Of Integer, CellData)
            Return row.Cells
        End Function

        ''' <summary>The stored cell, made on demand when create is set; Nothing outside the area.</summary>
        Friend Function Data(r As Integer, c As Integer, create As Boolean) As CellData
            If r < 0 OrElse c < 0 OrElse r >= RowCount OrElse c >= ColumnCount Then Return Nothing
            Dim d = Store(RowsObj.List(r), create)
            If d Is Nothing Then Return Nothing
            Dim cd As CellData = Nothing
            If Not d.TryGetValue(c, cd) AndAlso create Then
                cd = New CellData With {.Owner = Sheet}
                d(c) = cd
            End If
            Return cd
        End Function

        Friend Function Value(r As Integer, c As Integer) As Object
            Dim cd = Data(r, c, False)
            Return If(cd Is Nothing, Nothing, cd.Value)
        End Function

        Friend Sub DropColumnsFrom(count As Integer)
            For Each row In RowsObj.List
                Dim d = Store(row, False)
                If d Is Nothing Then Continue For
                For Each k In d.Keys.Where(Function(x) x >= count).ToList()
                    d.Remove(k)
                Next
            Next
        End Sub

        ''' <summary>The spans of the area, gathered from the anchor cells and kept until a change.</summary>
        Friend Function Spans() As List(Of CellRange)
            If _spans Is Nothing Then
                _spans = New List(Of CellRange)
                For r = 0 To RowCount - 1
                    Dim d = Store(RowsObj.List(r), False)
                    If d Is Nothing Then Continue For
                    For Each kv In d
                        If kv.Value.RowSpan > 1 OrElse kv.Value.ColumnSpan > 1 Then
                            _spans.Add(New CellRange(r, kv.Key, Math.Max(1, kv.Value.RowSpan), Math.Max(1, kv.Value.ColumnSpan)))
                        End If
                    Next
                Next
            End If
            Return _spans
        End Function

        Friend Sub SpansChanged()
            _spans = Nothing
        End Sub

        Friend Function SpanAt(r As Integer, c As Integer) As CellRange
            For Each s In Spans()
                If s.Contains(r, c) Then Return s
            Next
            Return Nothing
        End Function

        ''' <summary>The styles that decide a cell's look, nearest first.</summary>
        Friend Function Chain(r As Integer, c As Integer) As List(Of BaseStyleInfo)
            Dim l As New List(Of BaseStyleInfo)
            Dim cd = Data(r, c, False)
            If cd IsNot Nothing Then l.Add(cd)
            If r >= 0 AndAlso r < RowCount Then l.Add(RowsObj.List(r))
            If Kind = AreaKind.Data OrElse Kind = AreaKind.RowHeader Then
                If c >= 0 AndAlso c < ColumnCount Then l.Add(ColsObj.List(c))
            End If
            l.Add(Style)
            Dim spread = Sheet.FpSpread
            Dim parent = Style.Parent
            Dim guard = 0
            While spread IsNot Nothing AndAlso Not String.IsNullOrEmpty(parent) AndAlso guard < 8
                Dim ns = spread.NamedStyles(parent)
                If ns Is Nothing Then Exit While
                l.Add(ns) : parent = ns.Parent : guard += 1
            End While
            Return l
        End Function

        Friend Function BackColor(r As Integer, c As Integer) As Color
            For Each s In Chain(r, c)
                If Not s.BackColor.IsEmpty Then Return s.BackColor
            Next
            Return Color.Empty
        End Function
        Friend Function ForeColor(r As Integer, c As Integer) As Color
            For Each s In Chain(r, c)
                If Not s.ForeColor.IsEmpty Then Return s.ForeColor
            Next
            Return Color.Empty
        End Function
        Friend Function Font(r As Integer, c As Integer) As Font
            For Each s In Chain(r, c)
                If s.Font IsNot Nothing Then Return s.Font
            Next
            Return If(Sheet.FpSpread IsNot Nothing, Sheet.FpSpread.Font, Control.DefaultFont)
        End Function
        Friend Function HAlign(r As Integer, c As Integer) As CellHorizontalAlignment
            For Each s In Chain(r, c)
                If s.HAlign.HasValue AndAlso s.HAlign.Value <> CellHorizontalAlignment.General Then Return s.HAlign.Value
            Next
            Return CellHorizontalAlignment.General
        End Function
        Friend Function VAlign(r As Integer, c As Integer) As CellVerticalAlignment
            For Each s In Chain(r, c)
                If s.VAlign.HasValue AndAlso s.VAlign.Value <> CellVerticalAlignment.General Then Return s.VAlign.Value
            Next
            Return CellVerticalAlignment.General
        End Function
        Friend Function Locked(r As Integer, c As Integer) As Boolean
            For Each s In Chain(r, c)
                If s.LockedValue.HasValue Then Return s.LockedValue.Value
            Next
            Return False
        End Function
        Friend Function CellType(r As Integer, c As Integer) As BaseCellType
            For Each s In Chain(r, c)
                If s.CellType IsNot Nothing Then Return s.CellType
            Next
            Return Nothing
        End Function
        Friend Function Border(r As Integer, c As Integer) As ComplexBorder
            For Each s In Chain(r, c)
                If s.Border IsNot Nothing Then Return s.Border
            Next
            Return Nothing
        End Function

        ''' <summary>The text a cell shows, as its cell type formats the value.</summary>
        Friend Function Text(r As Integer, c As Integer) As String
            Dim v = Value(r, c)
            If Kind = AreaKind.Data AndAlso Not Sheet.DisplayZero AndAlso v IsNot Nothing AndAlso
               Not TypeOf v Is String AndAlso Not TypeOf v Is Boolean AndAlso IsNumeric(v) AndAlso CDbl(v) = 0 Then Return ""
            Return BaseCellType.Resolve(CellType(r, c)).Format(v)
        End Function
    End Class

    ''' <summary>A cell or block of cells: reading gives the first cell, writing sets every cell.</summary>
    Public Class Cell
        Friend ReadOnly Area As Area
        Friend ReadOnly R1, C1, R2, C2 As Integer

        Friend Sub New(area As Area, r1 As Integer, c1 As Integer, r2 As Integer, c2 As Integer)
            Me.Area = area : Me.R1 = r1 : Me.C1 = c1 : Me.R2 = r2 : Me.C2 = c2
        End Sub

        Private Sub Apply(action As Action(Of CellData))
            For r = R1 To R2
                For c = C1 To C2
                    Dim cd = Area.Data(r, c, True)
                    If cd IsNot Nothing Then action(cd)
                Next
            Next
            Area.Sheet.Touch()
        End Sub

        Private ReadOnly Property First As CellData
            Get
                Return Area.Data(R1, C1, False)
            End Get
        End Property

        Public Property Value As Object
            Get
                Dim cd = First
                Return If(cd Is Nothing, Nothing, cd.Value)
            End Get
            Set(v As Object)
                Apply(Sub(cd) cd.Value = v)
            End Set
        End Property

        Public Property Text As String
            Get
                Return Area.Text(R1, C1)
            End Get
            Set(v As String)
                For r = R1 To R2
                    For c = C1 To C2
                        Dim cd = Area.Data(r, c, True)
                        If cd IsNot Nothing Then cd.Value = BaseCellType.Resolve(Area.CellType(r, c)).Parse(v)
                    Next
                Next
                Area.Sheet.Touch()
            End Set
        End Property

        Public Property Tag As Object
            Get
                Dim cd = First
                Return If(cd Is Nothing, Nothing, cd.Tag)
            End Get
            Set(v As Object)
                Apply(Sub(cd) cd.Tag = v)
            End Set
        End Property

        Public Property Locked As Boolean
            Get
                Return Area.Locked(R1, C1)
            End Get
            Set(v As Boolean)
                Apply(Sub(cd) cd.Locked = v)
            End Set
        End Property

        Public Property CellType As BaseCellType
            Get
                Return Area.CellType(R1, C1)
            End Get
            Set(v As BaseCellType)
                Apply(Sub(cd) cd.CellType = v)
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return Area.BackColor(R1, C1)
            End Get
            Set(v As Color)
                Apply(Sub(cd) cd.BackColor = v)
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return Area.ForeColor(R1, C1)
            End Get
            Set(v As Color)
                Apply(Sub(cd) cd.ForeColor = v)
            End Set
        End Property

        Public Property Font As Font
            Get
                Return Area.Font(R1, C1)
            End Get
            Set(v As Font)
                Apply(Sub(cd) cd.Font = v)
            End Set
        End Property

        Public Property HorizontalAlignment As CellHorizontalAlignment
            Get
                Return Area.HAlign(R1, C1)
            End Get
            Set(v As CellHorizontalAlignment)
                Apply(Sub(cd) cd.HorizontalAlignment = v)
            End Set
        End Property

        Public Property VerticalAlignment As CellVerticalAlignment
            Get
                Return Area.VAlign(R1, C1)
            End Get
            Set(v As CellVerticalAlignment)
                Apply(Sub(cd) cd.VerticalAlignment = v)
            End Set
        End Property

        Public Property Border As ComplexBorder
            Get
                Return Area.Border(R1, C1)
            End Get
            Set(v As ComplexBorder)
                Apply(Sub(cd) cd.Border = v)
            End Set
        End Property

        Public Property TabStop As Boolean
            Get
                Dim cd = First
                Return cd Is Nothing OrElse cd.TabStop
            End Get
            Set(v As Boolean)
                Apply(Sub(cd) cd.TabStop = v)
            End Set
        End Property

        Public Property VisualStyles As VisualStyles
            Get
                Dim cd = First
                Return If(cd Is Nothing, VisualStyles.Auto, cd.VisualStyles)
            End Get
            Set(v As VisualStyles)
                Apply(Sub(cd) cd.VisualStyles = v)
            End Set
        End Property

        Public Property ColumnSpan As Integer
            Get
                Dim cd = First
                Return If(cd Is Nothing, 1, cd.ColumnSpan)
            End Get
            Set(v As Integer)
                Apply(Sub(cd) cd.ColumnSpan = Math.Max(1, v))
                Area.SpansChanged()
            End Set
        End Property

        Public Property RowSpan As Integer
            Get
                Dim cd = First
                Return If(cd Is Nothing, 1, cd.RowSpan)
            End Get
            Set(v As Integer)
                Apply(Sub(cd) cd.RowSpan = Math.Max(1, v))
                Area.SpansChanged()
            End Set
        End Property
    End Class

    ''' <summary>Cells of an area, by row and column (and a block by its two corners).</summary>
    Public Class Cells
        Friend ReadOnly Area As Area
        Friend Sub New(area As Area)
            Me.Area = area
        End Sub
        Default Public ReadOnly Property Item(row As Integer, column As Integer) As Cell
            Get
                Return New Cell(Area, row, column, row, column)
            End Get
        End Property
        Default Public ReadOnly Property Item(row As Integer, column As Integer, row2 As Integer, column2 As Integer) As Cell
            Get
                Return New Cell(Area, Math.Min(row, row2), Math.Min(column, column2), Math.Max(row, row2), Math.Max(column, column2))
            End Get
        End Property
        Public Function [Get](row As Integer, column As Integer) As Cell
            Return Item(row, column)
        End Function
    End Class

    ''' <summary>A row: height, visibility, tag and its own style.</summary>
    Public Class Row
        Inherits BaseStyleInfo
        Friend Collection As Rows
        Friend Cells As Dictionary(Of Integer, CellData)
        Friend HeaderCells As Dictionary(Of Integer, CellData)
        Private _visible As Boolean = True
        Private _height As Single = -1

        Public ReadOnly Property Index As Integer
            Get
                Return If(Collection Is Nothing, -1, Collection.List.IndexOf(Me))
            End Get
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : Touch()
            End Set
        End Property
        Public Property Height As Single
            Get
                If _height >= 0 OrElse Collection Is Nothing OrElse Collection.Default Is Me Then Return If(_height >= 0, _height, 20)
                Return Collection.Default.Height
            End Get
            Set(value As Single)
                _height = value : Touch()
            End Set
        End Property
        Public Property Tag As Object
        Public Property Resizable As Boolean = True

        ''' <summary>Takes this row out of its sheet.</summary>
        Public Sub Remove()
            Dim i = Index
            If i >= 0 Then Collection.Sheet.RemoveRows(i, 1)
        End Sub
    End Class

    ''' <summary>A column: width, visibility, label (its header text), tag and its own style.</summary>
    Public Class Column
        Inherits BaseStyleInfo
        Friend Collection As Columns
        Private _visible As Boolean = True
        Private _width As Single = -1
        Private _label As String

        Public ReadOnly Property Index As Integer
            Get
                Return If(Collection Is Nothing, -1, Collection.List.IndexOf(Me))
            End Get
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : Touch()
            End Set
        End Property
        Public Property Width As Single
            Get
                If _width >= 0 OrElse Collection Is Nothing OrElse Collection.Default Is Me Then Return If(_width >= 0, _width, 60)
                Return Collection.Default.Width
            End Get
            Set(value As Single)
                _width = value : Touch()
            End Set
        End Property
        ''' <summary>The header text: the bottom column header cell of this column.</summary>
        Public Property Label As String
            Get
                Dim hdr = HeaderArea()
                If hdr Is Nothing Then Return _label
                Dim v = hdr.Value(hdr.RowCount - 1, Index)
                Return If(v Is Nothing, Nothing, CStr(v))
            End Get
            Set(value As String)
                Dim hdr = HeaderArea()
                If hdr Is Nothing Then
                    _label = value
                Else
                    Dim cd = hdr.Data(hdr.RowCount - 1, Index, True)
                    If cd IsNot Nothing Then cd.Value = value
                    Touch()
                End If
            End Set
        End Property
        Private Function HeaderArea() As Area
            If Owner Is Nothing OrElse Collection Is Nothing OrElse Collection IsNot Owner.Columns OrElse Index < 0 Then Return Nothing
            Dim hdr = Owner.ColumnHeader.Area
            Return If(hdr.RowCount > 0, hdr, Nothing)
        End Function
        Public Property Tag As Object
        Public Property Resizable As Boolean = True
    End Class

    ''' <summary>The rows of an area, with the default row that unset heights come from.</summary>
    Public Class Rows
        Friend ReadOnly List As New List(Of Row)
        Friend ReadOnly Sheet As SheetView
        Public ReadOnly Property [Default] As Row

        Friend Sub New(sheet As SheetView, defaultHeight As Single)
            Me.Sheet = sheet
            [Default] = New Row With {.Owner = sheet, .Collection = Me, .Height = defaultHeight}
        End Sub

        Friend Sub Resize(count As Integer)
            count = Math.Max(0, count)
            While List.Count > count
                List.RemoveAt(List.Count - 1)
            End While
            While List.Count < count
                List.Add(New Row With {.Owner = Sheet, .Collection = Me})
            End While
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As Row
            Get
                Return List(index)
            End Get
        End Property
        Public Function [Get](index As Integer) As Row
            Return List(index)
        End Function
        Public Property Count As Integer
            Get
                Return List.Count
            End Get
            Set(value As Integer)
                If Me Is Sheet.Rows Then Sheet.RowCount = value Else Resize(value)
            End Set
        End Property
    End Class

    ''' <summary>The columns of an area; a column is found by index, or by its tag or label.</summary>
    Public Class Columns
        Friend ReadOnly List As New List(Of Column)
        Friend ReadOnly Sheet As SheetView
        Public ReadOnly Property [Default] As Column

        Friend Sub New(sheet As SheetView, defaultWidth As Single)
            Me.Sheet = sheet
            [Default] = New Column With {.Owner = sheet, .Collection = Me, .Width = defaultWidth}
        End Sub

        Friend Sub Resize(count As Integer)
            count = Math.Max(0, count)
            While List.Count > count
                List.RemoveAt(List.Count - 1)
            End While
            While List.Count < count
                List.Add(New Column With {.Owner = Sheet, .Collection = Me})
            End While
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As Column
            Get
                Return List(index)
            End Get
        End Property
        Default Public ReadOnly Property Item(name As String) As Column
            Get
                Dim col = List.FirstOrDefault(Function(c) c.Tag IsNot Nothing AndAlso Convert.ToString(c.Tag) = name)
                If col Is Nothing Then col = List.FirstOrDefault(Function(c) c.Label = name)
                Return col
            End Get
        End Property
        Public Function [Get](index As Integer) As Column
            Return List(index)
        End Function
        Public ReadOnly Property Count As Integer
            Get
                Return List.Count
            End Get
        End Property
    End Class

    ''' <summary>The column header: header rows over the sheet's columns.</summary>
    Public Class ColumnHeader
        Friend ReadOnly Area As Area
        Private _visible As Boolean = True
        Friend Sub New(area As Area, visible As Boolean)
            Me.Area = area : _visible = visible
        End Sub
        Public ReadOnly Property Cells As Cells
            Get
                Return New Cells(Area)
            End Get
        End Property
        Public ReadOnly Property Columns As Columns
            Get
                Return Area.ColsObj
            End Get
        End Property
        Public ReadOnly Property Rows As Rows
            Get
                Return Area.RowsObj
            End Get
        End Property
        Public Property RowCount As Integer
            Get
                Return Area.RowCount
            End Get
            Set(value As Integer)
                Area.RowsObj.Resize(value) : Area.SpansChanged() : Area.Sheet.Touch()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : Area.Sheet.Touch()
            End Set
        End Property
        Public Property DefaultStyle As StyleInfo
            Get
                Return Area.Style
            End Get
            Set(value As StyleInfo)
                Area.Style = value : Area.Sheet.Touch()
            End Set
        End Property
    End Class

    ''' <summary>The column footer (kept, not drawn unless made visible).</summary>
    Public Class ColumnFooter
        Inherits ColumnHeader
        Friend Sub New(area As Area)
            MyBase.New(area, False)
        End Sub
    End Class

    ''' <summary>The row header: header columns over the sheet's rows.</summary>
    Public Class RowHeader
        Friend ReadOnly Area As Area
        Private _visible As Boolean = True
        Friend Sub New(area As Area)
            Me.Area = area
        End Sub
        Public ReadOnly Property Cells As Cells
            Get
                Return New Cells(Area)
            End Get
        End Property
        Public ReadOnly Property Columns As Columns
            Get
                Return Area.ColsObj
            End Get
        End Property
        Public ReadOnly Property Rows As Rows
            Get
                Return Area.RowsObj
            End Get
        End Property
        Public Property ColumnCount As Integer
            Get
                Return Area.ColumnCount
            End Get
            Set(value As Integer)
                Area.ColsObj.Resize(value) : Area.Sheet.Touch()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : Area.Sheet.Touch()
            End Set
        End Property
        Public Property DefaultStyle As StyleInfo
            Get
                Return Area.Style
            End Get
            Set(value As StyleInfo)
                Area.Style = value : Area.Sheet.Touch()
            End Set
        End Property
    End Class

    ''' <summary>Look-only: the filter bar's default style.</summary>
    Public Class FilterBar
        Public Property DefaultStyle As New StyleInfo
    End Class
End Namespace
