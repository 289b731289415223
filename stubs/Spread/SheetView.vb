' Stand-in for the FarPoint / GrapeCity Spread grid: SheetView, one sheet of the grid - its data,
' headers, selection, active cell, sorting, row insertion and removal, spans and tag search.
Imports System.ComponentModel
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread.Model

Namespace FarPoint.Win.Spread
    Public Class SheetView
        Implements ISupportInitialize

        Friend DataArea, HeaderArea, RowHeaderArea, FooterArea As Area
        Private _rows As Rows
        Private _cols As Columns
        Private _columnHeader As ColumnHeader
        Private _rowHeader As RowHeader
        Private _columnFooter As ColumnFooter
        Private ReadOnly _selections As New List(Of CellRange)
        Private _activeRow, _activeCol As Integer
        Private _protect As Boolean = True
        Private _operationMode As OperationMode
        Private _displayZero As Boolean = True
        Friend Owner As FpSpread

        Public Sub New()
            Reset()
        End Sub

        ''' <summary>Back to an empty sheet with default settings.</summary>
        Public Sub Reset()
            _rows = New Rows(Me, 20)
            _cols = New Columns(Me, 60)
            Dim hdrRows As New Rows(Me, 20), ftrRows As New Rows(Me, 20), rhCols As New Columns(Me, 40)
            DataArea = New Area(Me, AreaKind.Data, _rows, _cols)
            HeaderArea = New Area(Me, AreaKind.ColumnHeader, hdrRows, _cols)
            RowHeaderArea = New Area(Me, AreaKind.RowHeader, _rows, rhCols)
            FooterArea = New Area(Me, AreaKind.ColumnFooter, ftrRows, _cols)
            hdrRows.Resize(1) : ftrRows.Resize(1) : rhCols.Resize(1)
            _columnHeader = New ColumnHeader(HeaderArea, True)
            _rowHeader = New RowHeader(RowHeaderArea)
            _columnFooter = New ColumnFooter(FooterArea)
            _rows.Resize(0) : _cols.Resize(0)
            _selections.Clear()
            _activeRow = 0 : _activeCol = 0
            PrintInfo = New PrintInfo
            Touch()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Touch()
        End Sub

        ''' <summary>Tells the grid that shows this sheet to draw again.</summary>
        Friend Sub Touch()
            If Owner IsNot Nothing Then Owner.SheetChanged(Me)
        End Sub

        Public ReadOnly Property FpSpread As FpSpread
            Get
                Return Owner
            End Get
        End Property

        Public Property SheetName As String = "Sheet1"
        Public Property ReferenceStyle As ReferenceStyle
        Public Property ActiveSkin As SheetSkin
        Public Property SelectionPolicy As SelectionPolicy = SelectionPolicy.MultiRange
        Public Property SelectionUnit As SelectionUnit
        Public Property GrayAreaBackColor As Color = Color.FromArgb(238, 238, 238)
        Public Property HorizontalGridLine As New GridLine(GridLineType.Flat)
        Public Property VerticalGridLine As New GridLine(GridLineType.Flat)
        Public Property FilterBar As New FilterBar
        Public Property FilterBarHeaderStyle As New StyleInfo
        Public Property SheetCornerStyle As New StyleInfo
        Public Property ColumnFooterSheetCornerStyle As New StyleInfo
        Public Property PrintInfo As PrintInfo

        Public Property OperationMode As OperationMode
            Get
                Return _operationMode
            End Get
            Set(value As OperationMode)
                _operationMode = value : Touch()
            End Set
        End Property

        Public Property Protect As Boolean
            Get
                Return _protect
            End Get
            Set(value As Boolean)
                _protect = value
            End Set
        End Property

        ''' <summary>False shows numeric zero values as blank cells.</summary>
        Public Property DisplayZero As Boolean
            Get
                Return _displayZero
            End Get
            Set(value As Boolean)
                _displayZero = value : Touch()
            End Set
        End Property

        Public Property DefaultStyle As StyleInfo
            Get
                Return DataArea.Style
            End Get
            Set(value As StyleInfo)
                DataArea.Style = value : Touch()
            End Set
        End Property

        Public ReadOnly Property Cells As Cells
            Get
                Return New Cells(DataArea)
            End Get
        End Property
        Public ReadOnly Property Rows As Rows
            Get
                Return _rows
            End Get
        End Property
        Public ReadOnly Property Columns As Columns
            Get
                Return _cols
            End Get
        End Property
        Public ReadOnly Property ColumnHeader As ColumnHeader
            Get
                Return _columnHeader
            End Get
        End Property
        Public ReadOnly Property RowHeader As RowHeader
            Get
                Return _rowHeader
            End Get
        End Property
        Public ReadOnly Property ColumnFooter As ColumnFooter
            Get
                Return _columnFooter
            End Get
        End Property

        Public Property RowCount As Integer
            Get
                Return _rows.Count
            End Get
            Set(value As Integer)
                If value = _rows.Count Then Return
                _rows.Resize(value)
                _selections.RemoveAll(Function(s) s.Row >= value)
                If _activeRow >= value Then _activeRow = Math.Max(0, value - 1)
                DataArea.SpansChanged() : RowHeaderArea.SpansChanged()
                Touch()
            End Set
        End Property

        Public Property ColumnCount As Integer
            Get
                Return _cols.Count
            End Get
            Set(value As Integer)
                If value = _cols.Count Then Return
                _cols.Resize(value)
                For Each a In {DataArea, HeaderArea, FooterArea}
                    a.DropColumnsFrom(value) : a.SpansChanged()
                Next
                Touch()
            End Set
        End Property

        ' ---- Values ----

        Friend Function GetText(row As Integer, column As Integer) As String
            Return DataArea.Text(row, column)
        End Function

        ''' <summary>The first cell after startCell (row by row) whose tag equals tag; Nothing if none.</summary>
        Public Function GetCellFromTag(startCell As Cell, tag As Object) As Cell
            Dim start = If(startCell Is Nothing, -1, startCell.R1 * ColumnCount + startCell.C1)
            For r = 0 To RowCount - 1
                Dim d = _rows.List(r).Cells
                If d Is Nothing Then Continue For
                For Each c In d.Keys.OrderBy(Function(k) k)
                    If r * ColumnCount + c <= start Then Continue For
                    Dim t = d(c).Tag
                    If t IsNot Nothing AndAlso (Object.Equals(t, tag) OrElse (TypeOf t Is String AndAlso TypeOf tag Is String AndAlso CStr(t) = CStr(tag))) Then
                        Return Cells(r, c)
                    End If
                Next
            Next
            Return Nothing
        End Function

        ''' <summary>Index of the last row holding a value (Data) or a tag (Tag); -1 if none.</summary>
        Public Function GetLastNonEmptyRow(flag As NonEmptyItemFlag) As Integer
            For r = RowCount - 1 To 0 Step -1
                Dim d = _rows.List(r).Cells
                If d Is Nothing Then Continue For
                For Each cd In d.Values
                    If (flag And NonEmptyItemFlag.Data) <> 0 AndAlso cd.Value IsNot Nothing AndAlso Not (TypeOf cd.Value Is String AndAlso CStr(cd.Value) = "") Then Return r
                    If (flag And NonEmptyItemFlag.Tag) <> 0 AndAlso cd.Tag IsNot Nothing Then Return r
                Next
            Next
            Return -1
        End Function

        ' ---- Rows ----

        ''' <summary>Height the row needs to show all its cells' text, wrapped to the column widths.</summary>
        Public Function GetPreferredRowHeight(row As Integer) As Single
            Dim h = 0
            For c = 0 To ColumnCount - 1
                If Not Columns(c).Visible Then Continue For
                Dim text = DataArea.Text(row, c)
                If String.IsNullOrEmpty(text) Then Continue For
                Dim span = DataArea.SpanAt(row, c)
                If span IsNot Nothing AndAlso (span.Row <> row OrElse span.Column <> c) Then Continue For
                Dim w = 0
                For cc = c To c + If(span Is Nothing, 1, span.ColumnCount) - 1
                    If cc < ColumnCount AndAlso Columns(cc).Visible Then w += CInt(Columns(cc).Width)
                Next
                Dim sz = TextRenderer.MeasureText(text, DataArea.Font(row, c), New Size(Math.Max(1, w - 4), 0), TextFormatFlags.WordBreak)
                h = Math.Max(h, sz.Height + 4)
            Next
            Return Math.Max(h, Rows.Default.Height)
        End Function

        ''' <summary>Removes count rows from row on.</summary>
        Public Sub RemoveRows(row As Integer, count As Integer)
            If row < 0 OrElse row >= RowCount OrElse count <= 0 Then Return
            count = Math.Min(count, RowCount - row)
            _rows.List.RemoveRange(row, count)
            _selections.Clear()
            If _activeRow >= row + count Then
                _activeRow -= count
            ElseIf _activeRow >= RowCount Then
                _activeRow = Math.Max(0, RowCount - 1)
            End If
            DataArea.SpansChanged() : RowHeaderArea.SpansChanged()
            Touch()
        End Sub

        ''' <summary>
        ''' Sorts the rows (with all they hold) on one column's values. Numbers compare as numbers,
        ''' everything else as text; empty cells go last. Rows of equal value keep their order.
        ''' </summary>
        Public Function SortRows(column As Integer, ascending As Boolean, showIndicator As Boolean) As Boolean
            ' The showIndicator argument is ignored in this stub, unlike Spread, where it controls
            ' whether the sort indicator appears in the sorted column's header.
            If column < 0 OrElse column >= ColumnCount OrElse RowCount < 2 Then Return False
            Dim keyed = _rows.List.Select(Function(r, i) New With {.Row = r, .Pos = i, .Key = DataArea.Value(i, column)}).ToList()
            Dim sign = If(ascending, 1, -1)
            keyed.Sort(Function(a, b)
                           Dim ea = IsEmptyValue(a.Key), eb = IsEmptyValue(b.Key)
                           If ea OrElse eb Then
                               If ea AndAlso eb Then Return a.Pos.CompareTo(b.Pos)
                               Return If(ea, 1, -1)
                           End If
                           Dim c = CompareValues(a.Key, b.Key) * sign
                           Return If(c <> 0, c, a.Pos.CompareTo(b.Pos))
                       End Function)
            _rows.List.Clear()
            _rows.List.AddRange(keyed.Select(Function(k) k.Row))
            _selections.Clear()
            DataArea.SpansChanged() : RowHeaderArea.SpansChanged()
            Touch()
            Return True
        End Function

        Private Shared Function IsEmptyValue(v As Object) As Boolean
            Return v Is Nothing OrElse IsDBNull(v) OrElse (TypeOf v Is String AndAlso CStr(v) = "")
        End Function

        Private Shared Function IsNumber(v As Object) As Boolean
            Return Not TypeOf v Is String AndAlso Not TypeOf v Is Boolean AndAlso Not TypeOf v Is Date AndAlso IsNumeric(v)
        End Function

        Private Shared Function CompareValues(a As Object, b As Object) As Integer
            If IsNumber(a) AndAlso IsNumber(b) Then Return CDbl(a).CompareTo(CDbl(b))
            If TypeOf a Is Date AndAlso TypeOf b Is Date Then Return CDate(a).CompareTo(CDate(b))
            Return String.Compare(Convert.ToString(a), Convert.ToString(b), StringComparison.CurrentCultureIgnoreCase)
        End Function

        ' ---- Spans ----

        Public Sub AddSpanCell(row As Integer, column As Integer, rowCount As Integer, columnCount As Integer)
            Dim cell = Cells(row, column)
            cell.RowSpan = rowCount
            cell.ColumnSpan = columnCount
        End Sub

        ''' <summary>The span that covers the cell; Nothing when the cell is in none.</summary>
        Public Function GetSpanCell(row As Integer, column As Integer) As CellRange
            Return DataArea.SpanAt(row, column)
        End Function

        ' ---- Active cell and selection ----

        Public Property ActiveRowIndex As Integer
            Get
                Return If(RowCount = 0, -1, _activeRow)
            End Get
            Set(value As Integer)
                SetActiveCell(value, _activeCol)
            End Set
        End Property

        Public Property ActiveColumnIndex As Integer
            Get
                Return If(ColumnCount = 0, -1, _activeCol)
            End Get
            Set(value As Integer)
                SetActiveCell(_activeRow, value)
            End Set
        End Property

        ''' <summary>Makes the cell the active one and drops the selection.</summary>
        Public Sub SetActiveCell(row As Integer, column As Integer)
            _selections.Clear()
            MoveActiveCell(row, column)
        End Sub

        Friend Sub MoveActiveCell(row As Integer, column As Integer)
            Dim changed = row <> _activeRow OrElse column <> _activeCol
            _activeRow = Math.Max(0, row) : _activeCol = Math.Max(0, column)
            Touch()
            If changed AndAlso Owner IsNot Nothing Then Owner.ActiveCellMoved(Me)
        End Sub

        Public Sub AddSelection(row As Integer, column As Integer, rowCount As Integer, columnCount As Integer)
            Dim r As New CellRange(row, column, rowCount, columnCount)
            If Not _selections.Contains(r) Then _selections.Add(r)
            Touch()
        End Sub

        Public ReadOnly Property SelectionCount As Integer
            Get
                Return _selections.Count
            End Get
        End Property

        Public Function GetSelection(index As Integer) As CellRange
            Return If(index >= 0 AndAlso index < _selections.Count, _selections(index), Nothing)
        End Function

        Public Function GetSelections() As CellRange()
            Return _selections.ToArray()
        End Function

        Public Function IsSelected(row As Integer, column As Integer) As Boolean
            Return _selections.Any(Function(s) s.Contains(row, column))
        End Function

        Friend Sub SelectOnly(range As CellRange)
            _selections.Clear()
            If range IsNot Nothing Then _selections.Add(range)
            Touch()
        End Sub
    End Class

    ''' <summary>The sheets of a grid, by index or by name.</summary>
    Public Class SheetViewCollection
        Private ReadOnly _owner As FpSpread
        Private ReadOnly _list As New List(Of SheetView)

        Friend Sub New(owner As FpSpread)
            _owner = owner
        End Sub

        Friend Sub Add(sheet As SheetView)
            sheet.Owner = _owner
            _list.Add(sheet)
            _owner.SheetChanged(sheet)
        End Sub
        Public Sub AddRange(sheets As SheetView())
            For Each s In sheets
                Add(s)
            Next
        End Sub
        Public ReadOnly Property Count As Integer
            Get
                Return _list.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(index As Integer) As SheetView
            Get
                Return _list(index)
            End Get
        End Property
        Default Public ReadOnly Property Item(name As String) As SheetView
            Get
                Return _list.FirstOrDefault(Function(s) s.SheetName = name)
            End Get
        End Property
        Friend Function IndexOf(sheet As SheetView) As Integer
            Return _list.IndexOf(sheet)
        End Function
    End Class
End Namespace
