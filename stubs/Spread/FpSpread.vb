' Stand-in for the FarPoint / GrapeCity Spread grid control (FarPoint.Win.Spread.FpSpread): draws the
' active sheet, scrolls, selects, edits cells and raises the grid's events.
Imports System.ComponentModel
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread.Model

Namespace FarPoint.Win.Spread
    ''' <summary>One direction of the view: the shown indexes in order with their pixel sizes.</summary>
    Friend Class Axis
        Public ReadOnly Idx As New List(Of Integer)
        Public ReadOnly Sizes As New List(Of Integer)
        Public Start As Integer     ' ordinal of the first index shown
        Public Origin As Integer    ' pixel where it begins
        Public Limit As Integer     ' pixel where the view ends

        Public Sub Add(index As Integer, size As Integer)
            Idx.Add(index) : Sizes.Add(size)
        End Sub

        Public ReadOnly Property Total As Integer
            Get
                Return Sizes.Sum()
            End Get
        End Property

        ''' <summary>(ordinal, pixel position) of each index in view.</summary>
        Public Iterator Function Shown() As IEnumerable(Of Integer())
            Dim p = Origin
            For o = Math.Max(0, Start) To Idx.Count - 1
                If p >= Limit Then Exit For
                Yield New Integer() {o, p}
                p += Sizes(o)
            Next
        End Function

        Public Function Ordinal(index As Integer) As Integer
            Dim o = Idx.BinarySearch(index)
            Return If(o >= 0, o, Not o)
        End Function

        ''' <summary>Pixel position of an index, also outside the view (hidden: where the next one starts).</summary>
        Public Function Pos(index As Integer) As Integer
            Dim o = Ordinal(index), p = Origin
            If o >= Start Then
                For i = Start To o - 1 : p += Sizes(i) : Next
            Else
                For i = o To Start - 1 : p -= Sizes(i) : Next
            End If
            Return p
        End Function

        ''' <summary>Pixels taken by the shown indexes in [index, index + count).</summary>
        Public Function Extent(index As Integer, count As Integer) As Integer
            Dim s = 0
            For o = Ordinal(index) To Idx.Count - 1
                If Idx(o) >= index + count Then Exit For
                s += Sizes(o)
            Next
            Return s
        End Function

        ''' <summary>How many indexes from ordinal start fit in the given pixels (at least 1).</summary>
        Public Function Fit(fromOrdinal As Integer, pixels As Integer) As Integer
            Dim n = 0, p = 0
            For o = fromOrdinal To Idx.Count - 1
                p += Sizes(o)
                If p > pixels Then Exit For
                n += 1
            Next
            Return Math.Max(1, n)
        End Function

        ''' <summary>The index at a pixel position in view, or -1.</summary>
        Public Function At(pixel As Integer) As Integer
            For Each s In Shown()
                If pixel >= s(1) AndAlso pixel < s(1) + Sizes(s(0)) Then Return Idx(s(0))
            Next
            Return -1
        End Function
    End Class

    Public Class InputMap
        Private ReadOnly _map As New Dictionary(Of Keys, Object)
        Public Sub Put(key As Keystroke, action As Object)
            _map(key.KeyData) = action
        End Sub
        Friend Function [Get](key As Keystroke) As Object
            Dim a As Object = Nothing
            _map.TryGetValue(key.KeyData, a)
            Return a
        End Function
    End Class

    Public Class Keystroke
        Public ReadOnly Property KeyData As Keys
        Public Sub New(keyCode As Keys, modifiers As Keys)
            KeyData = keyCode Or modifiers
        End Sub
    End Class

    ''' <summary>Actions an input map can bind a key to.</summary>
    Public NotInheritable Class SpreadActions
        Public Shared ReadOnly ClipboardCopyAsString As New Object
    End Class

    Public Class FpSpread
        Inherits Control
        Implements ISupportInitialize

        Public Event CellClick As EventHandler(Of CellClickEventArgs)
        Public Event CellDoubleClick As EventHandler(Of CellClickEventArgs)
        Public Event EditChange As EventHandler(Of EditorNotifyEventArgs)
        Public Event ButtonClicked As EventHandler(Of EditorNotifyEventArgs)
        Public Event ComboCloseUp As EventHandler(Of EditorNotifyEventArgs)
        Public Event TopChange As EventHandler(Of TopChangeEventArgs)
        Public Event EnterCell As EventHandler(Of EnterCellEventArgs)
        Public Event EditModeOn As EventHandler
        Public Event DialogKey As EventHandler(Of DialogKeyEventArgs)

        Private ReadOnly _sheets As SheetViewCollection
        Private _activeSheetIndex As Integer
        Private _borderStyle As BorderStyle = BorderStyle.Fixed3D
        Private ReadOnly _vsb As New VScrollBar With {.Visible = False, .TabStop = False}
        Private ReadOnly _hsb As New HScrollBar With {.Visible = False, .TabStop = False}
        Private _syncing As Boolean
        Private ReadOnly _viewTop As New Dictionary(Of SheetView, Integer)
        Private ReadOnly _viewLeft As New Dictionary(Of SheetView, Integer)
        Private _anchorRow As Integer
        Private ReadOnly _inputMap As New InputMap
        ' Layout of the last paint.
        Private _rowsAx, _colsAx As Axis
        Private _data, _colHdr, _rowHdr, _tabs As Rectangle
        ' Cell editing.
        Private _editor As Control
        Private _editSheet As SheetView
        Private _editRow, _editCol As Integer
        Private _editOld As Object
        Private _editStartText As String
        Private _editQuiet As Boolean

        Public Sub New()
            _sheets = New SheetViewCollection(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or
                     ControlStyles.UserPaint Or ControlStyles.Selectable, True)
            BackColor = SystemColors.Window
            Controls.Add(_vsb) : Controls.Add(_hsb)
            AddHandler _vsb.ValueChanged, Sub() If Not _syncing Then ScrollTo(_rowsAx, _vsb.Value, True)
            AddHandler _hsb.ValueChanged, Sub() If Not _syncing Then ScrollTo(_colsAx, _hsb.Value, False)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

#Region "Settings"
        Public ReadOnly Property Sheets As SheetViewCollection
            Get
                Return _sheets
            End Get
        End Property

        Public Property ActiveSheetIndex As Integer
            Get
                Return If(_sheets.Count = 0, -1, Math.Min(Math.Max(0, _activeSheetIndex), _sheets.Count - 1))
            End Get
            Set(value As Integer)
                If value = _activeSheetIndex Then Return
                EndEdit(True)
                _activeSheetIndex = value
                Invalidate()
            End Set
        End Property

        Public Property ActiveSheet As SheetView
            Get
                Dim i = ActiveSheetIndex
                Return If(i < 0, Nothing, _sheets(i))
            End Get
            Set(value As SheetView)
                Dim i = _sheets.IndexOf(value)
                If i >= 0 Then ActiveSheetIndex = i
            End Set
        End Property

        Public Property BorderStyle As BorderStyle
            Get
                Return _borderStyle
            End Get
            Set(value As BorderStyle)
                _borderStyle = value : Invalidate()
            End Set
        End Property

        Public ReadOnly Property NamedStyles As New NamedStyleCollection
        ''' <summary>
        ''' Only these settings objects are held here, and the drawing code reads neither of them,
        ''' unlike Spread, where they set the look and sizes of the scroll bars.
        ''' </summary>
        Public ReadOnly Property HorizontalScrollBar As New ScrollBarSettings
        Public ReadOnly Property VerticalScrollBar As New ScrollBarSettings
        Public Property HorizontalScrollBarPolicy As ScrollBarPolicy
        Public Property VerticalScrollBarPolicy As ScrollBarPolicy
        Public Property TabStripPolicy As TabStripPolicy
        ''' <summary>
        ''' This is kept only: no insert tab is drawn on the tab strip here, unlike Spread, which
        ''' shows one at the end of the strip when this is True.
        ''' </summary>
        Public Property TabStripInsertTab As Boolean = True
        ''' <summary>
        ''' This is stored but never acted on, so no text tips appear here, unlike Spread, which
        ''' shows them as the policy says.
        ''' </summary>
        Public Property TextTipPolicy As TextTipPolicy
        ''' <summary>
        ''' This is stored but not applied. Painting here uses the cell styles or fixed colours,
        ''' unlike Spread, where a skin sets the look of headers, cells and selection.
        ''' </summary>
        Public Property Skin As SpreadSkin
        Public Property FocusRenderer As Object
        Public Property RetainSelectionBlock As Boolean = True
        ''' <summary>The active cell is always being edited (when it may be).</summary>
        Public Property EditModePermanent As Boolean
        ''' <summary>Editing starts with the cell's text selected, so typing replaces it.</summary>
        Public Property EditModeReplace As Boolean
        Public Property PaintSelectionHeader As Boolean = True

        ''' <summary>The cursor for a part of the grid; the normal one is the control's cursor.</summary>
        Public Sub SetCursor(type As CursorType, cursor As Cursor)
            ' Only CursorType.Normal has any effect in this stub. Cursors set for headers or other
            ' parts are dropped, unlike Spread, which shows each one over its part of the grid.
            If type = CursorType.Normal Then Me.Cursor = cursor
        End Sub

        Public Function GetInputMap(mode As InputMapMode) As InputMap
            ' The mode is ignored, so every InputMapMode shares one map here, unlike Spread, which
            ' keeps a separate map for each mode.
            Return _inputMap
        End Function

        ''' <summary>The object events name as their view.</summary>
        Public Function GetRootWorkbook() As Object
            Return Me
        End Function
#End Region

#Region "Layout"
        Friend Sub SheetChanged(sheet As SheetView)
            If sheet Is Nothing OrElse sheet Is ActiveSheet Then Invalidate()
        End Sub

        Private Function ViewTop(sheet As SheetView) As Integer
            Dim v = 0
            _viewTop.TryGetValue(sheet, v)
            Return v
        End Function

        Private Function ViewLeft(sheet As SheetView) As Integer
            Dim v = 0
            _viewLeft.TryGetValue(sheet, v)
            Return v
        End Function

        Private ReadOnly Property ShowTabs As Boolean
            Get
                Return TabStripPolicy = TabStripPolicy.Always OrElse (TabStripPolicy = TabStripPolicy.AsNeeded AndAlso _sheets.Count > 1)
            End Get
        End Property

        ''' <summary>Works out where headers, cells, scroll bars and tabs go.</summary>
        Private Sub DoLayout()
            Dim sheet = ActiveSheet
            Dim b = If(_borderStyle = BorderStyle.None, 0, 1)
            Dim client = Rectangle.Inflate(ClientRectangle, -b, -b)
            _rowsAx = New Axis : _colsAx = New Axis
            If sheet Is Nothing Then
                _data = client : _colHdr = Rectangle.Empty : _rowHdr = Rectangle.Empty : _tabs = Rectangle.Empty
                _vsb.Visible = False : _hsb.Visible = False
                Return
            End If
            For r = 0 To sheet.RowCount - 1
                Dim row = sheet.Rows.List(r)
                If row.Visible Then _rowsAx.Add(r, Math.Max(1, CInt(row.Height)))
            Next
            For c = 0 To sheet.ColumnCount - 1
                Dim col = sheet.Columns.List(c)
                If col.Visible AndAlso col.Width > 0 Then _colsAx.Add(c, CInt(col.Width))
            Next
            Dim hdrH = 0, rhW = 0
            If sheet.ColumnHeader.Visible Then hdrH = sheet.HeaderArea.RowsObj.List.Where(Function(x) x.Visible).Sum(Function(x) CInt(x.Height))
            If sheet.RowHeader.Visible Then rhW = sheet.RowHeaderArea.ColsObj.List.Where(Function(x) x.Visible).Sum(Function(x) CInt(x.Width))
            Dim sbW = SystemInformation.VerticalScrollBarWidth, sbH = SystemInformation.HorizontalScrollBarHeight
            Dim tabsOn = ShowTabs
            Dim showV = VerticalScrollBarPolicy = ScrollBarPolicy.Always, showH = HorizontalScrollBarPolicy = ScrollBarPolicy.Always OrElse tabsOn
            For pass = 1 To 2
                Dim availH = client.Height - hdrH - If(showH, sbH, 0)
                Dim availW = client.Width - rhW - If(showV, sbW, 0)
                If VerticalScrollBarPolicy = ScrollBarPolicy.AsNeeded AndAlso _rowsAx.Total > availH Then showV = True
                If HorizontalScrollBarPolicy = ScrollBarPolicy.AsNeeded AndAlso _colsAx.Total > availW Then showH = True
            Next
            Dim bottom = If(showH, sbH, 0), right = If(showV, sbW, 0)
            _colHdr = New Rectangle(client.X + rhW, client.Y, Math.Max(0, client.Width - rhW - right), hdrH)
            _rowHdr = New Rectangle(client.X, client.Y + hdrH, rhW, Math.Max(0, client.Height - hdrH - bottom))
            _data = New Rectangle(_colHdr.X, _rowHdr.Y, _colHdr.Width, _rowHdr.Height)
            Dim tabW = If(tabsOn, Math.Min(client.Width \ 2, _sheets.Count * 90), 0)
            _tabs = If(tabsOn, New Rectangle(client.X, client.Bottom - sbH, tabW, sbH), Rectangle.Empty)

            ' Keep the first shown row and column within what can be scrolled to.
            Dim maxTop = MaxStart(_rowsAx, _data.Height)
            Dim top = Math.Min(_rowsAx.Ordinal(ViewTop(sheet)), maxTop)
            Dim maxLeft = MaxStart(_colsAx, _data.Width)
            Dim left = Math.Min(_colsAx.Ordinal(ViewLeft(sheet)), maxLeft)
            _rowsAx.Start = Math.Max(0, top) : _rowsAx.Origin = _data.Y : _rowsAx.Limit = _data.Bottom
            _colsAx.Start = Math.Max(0, left) : _colsAx.Origin = _data.X : _colsAx.Limit = _data.Right

            _syncing = True
            Try
                _vsb.Visible = showV
                If showV Then
                    _vsb.Bounds = New Rectangle(client.Right - sbW, client.Y, sbW, client.Height - bottom)
                    SyncBar(_vsb, _rowsAx, _data.Height)
                End If
                _hsb.Visible = showH
                If showH Then
                    _hsb.Bounds = New Rectangle(client.X + tabW, client.Bottom - sbH, Math.Max(0, client.Width - tabW - right), sbH)
                    SyncBar(_hsb, _colsAx, _data.Width)
                End If
            Finally
                _syncing = False
            End Try
        End Sub

        ''' <summary>The last ordinal that may be first shown, so that the end of the sheet fills the view.</summary>
        Private Shared Function MaxStart(ax As Axis, pixels As Integer) As Integer
            Dim p = 0
            For o = ax.Idx.Count - 1 To 0 Step -1
                p += ax.Sizes(o)
                If p > pixels Then Return Math.Min(ax.Idx.Count - 1, o + 1)
            Next
            Return 0
        End Function

        Private Shared Sub SyncBar(bar As ScrollBar, ax As Axis, pixels As Integer)
            Dim page = ax.Fit(ax.Start, pixels)
            bar.Minimum = 0
            bar.Maximum = Math.Max(0, ax.Idx.Count - 1)
            bar.LargeChange = Math.Max(1, page)
            bar.SmallChange = 1
            bar.Value = Math.Min(Math.Max(0, ax.Start), bar.Maximum)
        End Sub

        Private Sub ScrollTo(ax As Axis, ordinal As Integer, rows As Boolean)
            Dim sheet = ActiveSheet
            If sheet Is Nothing OrElse ax Is Nothing OrElse ax.Idx.Count = 0 Then Return
            ordinal = Math.Max(0, Math.Min(ordinal, ax.Idx.Count - 1))
            If rows Then
                Dim old = ViewTop(sheet), nw = ax.Idx(ordinal)
                If old = nw Then Return
                _viewTop(sheet) = nw
                PlaceEditor()
                Invalidate()
                RaiseEvent TopChange(Me, New TopChangeEventArgs(old, nw))
            Else
                ' Horizontal scrolling raises no event in this stub, unlike Spread, which raises
                ' LeftChange when the left column of the view changes.
                _viewLeft(sheet) = ax.Idx(ordinal)
                PlaceEditor()
                Invalidate()
            End If
        End Sub

        ''' <summary>Scrolls so that row becomes the top row of the view.</summary>
        Public Sub SetViewportTopRow(viewportIndex As Integer, row As Integer)
            Dim sheet = ActiveSheet
            If sheet Is Nothing Then Return
            DoLayout()
            ScrollTo(_rowsAx, Math.Min(_rowsAx.Ordinal(row), MaxStart(_rowsAx, _data.Height)), True)
        End Sub

        ''' <summary>Scrolls just enough to bring the active cell into view.</summary>
        Private Sub ShowActiveCell()
            Dim sheet = ActiveSheet
            If sheet Is Nothing Then Return
            DoLayout()
            ScrollInto(_rowsAx, sheet.ActiveRowIndex, _data.Bottom, True)
            ScrollInto(_colsAx, sheet.ActiveColumnIndex, _data.Right, False)
        End Sub

        ' Scrolls the axis so that the row or column at index lies between its start and the limit.
        Private Sub ScrollInto(ax As Axis, index As Integer, limit As Integer, rows As Boolean)
            Dim o = ax.Ordinal(index)
            If o < ax.Start Then
                ScrollTo(ax, o, rows)
            ElseIf o < ax.Idx.Count Then
                Dim far = ax.Pos(index) + ax.Sizes(o)
                If far > limit Then
                    Dim s = ax.Start, excess = far - limit
                    While excess > 0 AndAlso s < o
                        excess -= ax.Sizes(s) : s += 1
                    End While
                    ScrollTo(ax, s, rows)
                End If
            End If
        End Sub

        ''' <summary>The rectangle a data cell (or the span it heads) takes on screen.</summary>
        Private Function CellBounds(sheet As SheetView, r As Integer, c As Integer) As Rectangle
            Dim span = sheet.DataArea.SpanAt(r, c)
            Dim rr = If(span Is Nothing, r, span.Row), cc = If(span Is Nothing, c, span.Column)
            Dim rn = If(span Is Nothing, 1, span.RowCount), cn = If(span Is Nothing, 1, span.ColumnCount)
            Return New Rectangle(_colsAx.Pos(cc), _rowsAx.Pos(rr), _colsAx.Extent(cc, cn), _rowsAx.Extent(rr, rn))
        End Function
#End Region

#Region "Painting"
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            DoLayout()
            Dim g = e.Graphics
            Dim sheet = ActiveSheet
            g.Clear(If(sheet Is Nothing, SystemColors.AppWorkspace, sheet.GrayAreaBackColor))
            If sheet IsNot Nothing Then
                ' Column header: all header rows over the shown columns.
                Dim hdrRows As New Axis With {.Origin = _colHdr.Y, .Limit = _colHdr.Bottom}
                For Each row In sheet.HeaderArea.RowsObj.List
                    If row.Visible Then hdrRows.Add(row.Index, CInt(row.Height))
                Next
                Dim rhCols As New Axis With {.Origin = _rowHdr.X, .Limit = _rowHdr.Right}
                For Each col In sheet.RowHeaderArea.ColsObj.List
                    If col.Visible Then rhCols.Add(col.Index, CInt(col.Width))
                Next
                If _colHdr.Height > 0 Then PaintArea(g, sheet, sheet.HeaderArea, hdrRows, _colsAx, _colHdr)
                If _rowHdr.Width > 0 Then PaintArea(g, sheet, sheet.RowHeaderArea, _rowsAx, rhCols, _rowHdr)
                PaintArea(g, sheet, sheet.DataArea, _rowsAx, _colsAx, _data)
                If _colHdr.Height > 0 AndAlso _rowHdr.Width > 0 Then
                    Dim corner As New Rectangle(_rowHdr.X, _colHdr.Y, _rowHdr.Width, _colHdr.Height)
                    Using br As New SolidBrush(HeaderBack(sheet.SheetCornerStyle))
                        g.FillRectangle(br, corner)
                    End Using
                    g.DrawRectangle(SystemPens.ControlDark, corner.X, corner.Y, corner.Width - 1, corner.Height - 1)
                End If
                PaintActiveCell(g, sheet)
                If Not _tabs.IsEmpty Then PaintTabs(g)
            End If
            Select Case _borderStyle
                Case BorderStyle.FixedSingle : g.DrawRectangle(Pens.DimGray, 0, 0, Width - 1, Height - 1)
                Case BorderStyle.Fixed3D : ControlPaint.DrawBorder3D(g, ClientRectangle, Border3DStyle.SunkenOuter)
            End Select
            MyBase.OnPaint(e)
        End Sub

        Private Shared Function HeaderBack(style As StyleInfo) As Color
            Return If(style IsNot Nothing AndAlso Not style.BackColor.IsEmpty, style.BackColor, Color.FromArgb(241, 241, 241))
        End Function

        ''' <summary>Draws the cells of one area that fall in view, spans as one merged cell.</summary>
        Private Sub PaintArea(g As Graphics, sheet As SheetView, area As Area, rows As Axis, cols As Axis, bounds As Rectangle)
            Dim state = g.Save()
            g.SetClip(bounds)
            Dim shownRows = rows.Shown().ToList(), shownCols = cols.Shown().ToList()
            If shownRows.Count > 0 AndAlso shownCols.Count > 0 Then
                Dim rFirst = rows.Idx(shownRows(0)(0)), rLast = rows.Idx(shownRows.Last()(0))
                Dim cFirst = cols.Idx(shownCols(0)(0)), cLast = cols.Idx(shownCols.Last()(0))
                Dim spans = area.Spans().Where(Function(s) s.Row <= rLast AndAlso s.Row + s.RowCount > rFirst AndAlso
                                                           s.Column <= cLast AndAlso s.Column + s.ColumnCount > cFirst).ToList()
                For Each sr In shownRows
                    Dim r = rows.Idx(sr(0)), h = rows.Sizes(sr(0))
                    For Each sc In shownCols
                        Dim c = cols.Idx(sc(0))
                        If spans.Count > 0 AndAlso spans.Any(Function(s) s.Contains(r, c)) Then Continue For
                        PaintCell(g, sheet, area, r, c, New Rectangle(sc(1), sr(1), cols.Sizes(sc(0)), h))
                    Next
                Next
                For Each s In spans
                    Dim rect As New Rectangle(cols.Pos(s.Column), rows.Pos(s.Row), cols.Extent(s.Column, s.ColumnCount), rows.Extent(s.Row, s.RowCount))
                    If rect.Width > 0 AndAlso rect.Height > 0 Then PaintCell(g, sheet, area, s.Row, s.Column, rect)
                Next
            End If
            g.Restore(state)
        End Sub

        Private Sub PaintCell(g As Graphics, sheet As SheetView, area As Area, r As Integer, c As Integer, rect As Rectangle)
            Dim isData = area.Kind = AreaKind.Data
            Dim back = area.BackColor(r, c)
            If back.IsEmpty Then back = If(isData, SystemColors.Window, Color.FromArgb(241, 241, 241))
            Dim selected = False
            If isData Then
                selected = sheet.IsSelected(r, c) OrElse (sheet.OperationMode = OperationMode.RowMode AndAlso r = sheet.ActiveRowIndex)
            ElseIf PaintSelectionHeader Then
                selected = (area.Kind = AreaKind.RowHeader AndAlso r = sheet.ActiveRowIndex) OrElse
                           (area.Kind = AreaKind.ColumnHeader AndAlso c = sheet.ActiveColumnIndex AndAlso sheet.OperationMode = OperationMode.Normal)
            End If
            If selected AndAlso Not _printing Then back = Blend(back, If(isData, SystemColors.Highlight, Color.FromArgb(255, 200, 120)), If(isData, 0.28, 0.35))
            Using br As New SolidBrush(back)
                g.FillRectangle(br, rect)
            End Using

            Dim fore = area.ForeColor(r, c)
            If fore.IsEmpty Then fore = SystemColors.ControlText
            Dim value = area.Value(r, c)
            Dim text As String
            Dim ct As BaseCellType
            If isData Then
                ct = BaseCellType.Resolve(area.CellType(r, c))
                text = area.Text(r, c)
            Else
                ct = BaseCellType.Resolve(Nothing)
                text = If(value Is Nothing, AutoHeaderText(sheet, area, r, c), BaseCellType.Resolve(Nothing).Format(value))
            End If
            Dim h = area.HAlign(r, c)
            If h = CellHorizontalAlignment.General OrElse h = CellHorizontalAlignment.Justify OrElse h = CellHorizontalAlignment.Distributed Then
                h = If(isData, ct.NaturalAlignment(value), CellHorizontalAlignment.Center)
            End If
            Dim v = area.VAlign(r, c)
            If v = CellVerticalAlignment.General OrElse v = CellVerticalAlignment.Justify OrElse v = CellVerticalAlignment.Distributed Then v = CellVerticalAlignment.Center
            Dim look As New CellLook With {.Font = area.Font(r, c), .ForeColor = fore, .HAlign = h, .VAlign = v, .Enabled = Enabled}
            Dim state = g.Save()
            g.IntersectClip(rect)
            ct.Paint(g, rect, value, text, look)
            g.Restore(state)

            ' Grid lines on the right and bottom edges, then any border of the cell's own.
            If isData Then
                Dim hl = sheet.HorizontalGridLine, vl = sheet.VerticalGridLine
                If hl IsNot Nothing AndAlso hl.Type <> GridLineType.None Then
                    Using p As New Pen(hl.Color)
                        g.DrawLine(p, rect.X, rect.Bottom - 1, rect.Right - 1, rect.Bottom - 1)
                    End Using
                End If
                If vl IsNot Nothing AndAlso vl.Type <> GridLineType.None Then
                    Using p As New Pen(vl.Color)
                        g.DrawLine(p, rect.Right - 1, rect.Y, rect.Right - 1, rect.Bottom - 1)
                    End Using
                End If
            Else
                Using p As New Pen(Color.FromArgb(200, 200, 200))
                    g.DrawLine(p, rect.X, rect.Bottom - 1, rect.Right - 1, rect.Bottom - 1)
                    g.DrawLine(p, rect.Right - 1, rect.Y, rect.Right - 1, rect.Bottom - 1)
                End Using
            End If
            Dim border = area.Border(r, c)
            If border IsNot Nothing Then
                DrawSide(g, border.Left, rect.X, rect.Y, rect.X, rect.Bottom - 1)
                DrawSide(g, border.Top, rect.X, rect.Y, rect.Right - 1, rect.Y)
                DrawSide(g, border.Right, rect.Right - 1, rect.Y, rect.Right - 1, rect.Bottom - 1)
                DrawSide(g, border.Bottom, rect.X, rect.Bottom - 1, rect.Right - 1, rect.Bottom - 1)
            End If
        End Sub

        ''' <summary>Header text where none is set: column letters (or numbers) and row numbers.</summary>
        Private Shared Function AutoHeaderText(sheet As SheetView, area As Area, r As Integer, c As Integer) As String
            If area.Kind = AreaKind.ColumnHeader AndAlso r = area.RowCount - 1 Then
                If sheet.ReferenceStyle = ReferenceStyle.R1C1 Then Return CStr(c + 1)
                Dim s = "", n = c + 1
                While n > 0
                    s = ChrW(AscW("A"c) + (n - 1) Mod 26) & s : n = (n - 1) \ 26
                End While
                Return s
            End If
            If area.Kind = AreaKind.RowHeader AndAlso c = area.ColumnCount - 1 Then Return CStr(r + 1)
            Return ""
        End Function

        Private Shared Sub DrawSide(g As Graphics, side As ComplexBorderSide, x1 As Integer, y1 As Integer, x2 As Integer, y2 As Integer)
            If side Is Nothing OrElse side.Style = ComplexBorderSideStyle.None Then Return
            Dim w = If(side.Style = ComplexBorderSideStyle.MediumLine, 2, If(side.Style = ComplexBorderSideStyle.ThickLine, 3, 1))
            Using p As New Pen(If(side.Color.IsEmpty, Color.Black, side.Color), w)
                Select Case side.Style
                    Case ComplexBorderSideStyle.Dotted : p.DashStyle = Drawing2D.DashStyle.Dot
                    Case ComplexBorderSideStyle.Dashed : p.DashStyle = Drawing2D.DashStyle.Dash
                    Case ComplexBorderSideStyle.DashDot : p.DashStyle = Drawing2D.DashStyle.DashDot
                    Case ComplexBorderSideStyle.DashDotDot, ComplexBorderSideStyle.DashDotDotDash : p.DashStyle = Drawing2D.DashStyle.DashDotDot
                End Select
                g.DrawLine(p, x1, y1, x2, y2)
                If side.Style = ComplexBorderSideStyle.DoubleLine OrElse side.Style = ComplexBorderSideStyle.Double Then
                    If y1 = y2 Then g.DrawLine(p, x1, y1 - 2, x2, y2 - 2) Else g.DrawLine(p, x1 - 2, y1, x2 - 2, y2)
                End If
            End Using
        End Sub

        Private Shared Function Blend(a As Color, b As Color, t As Double) As Color
            Return Color.FromArgb(CInt(a.R + (CInt(b.R) - a.R) * t), CInt(a.G + (CInt(b.G) - a.G) * t), CInt(a.B + (CInt(b.B) - a.B) * t))
        End Function

        Private Sub PaintActiveCell(g As Graphics, sheet As SheetView)
            If sheet.RowCount = 0 OrElse sheet.ColumnCount = 0 OrElse sheet.OperationMode = OperationMode.RowMode OrElse
               sheet.OperationMode = OperationMode.ReadOnly Then Return
            Dim r = sheet.ActiveRowIndex, c = sheet.ActiveColumnIndex
            If r >= sheet.RowCount OrElse c >= sheet.ColumnCount OrElse Not sheet.Rows(r).Visible OrElse Not sheet.Columns(c).Visible Then Return
            Dim rect = CellBounds(sheet, r, c)
            Dim fr = TryCast(FocusRenderer, FlatFocusIndicatorRenderer)
            Dim state = g.Save()
            g.SetClip(_data)
            Using p As New Pen(If(fr IsNot Nothing, fr.Color, Color.Black), If(fr IsNot Nothing, Math.Max(1, fr.Thickness), 2))
                g.DrawRectangle(p, rect.X, rect.Y, rect.Width - 1, rect.Height - 1)
            End Using
            g.Restore(state)
        End Sub

        Private Sub PaintTabs(g As Graphics)
            g.FillRectangle(SystemBrushes.Control, _tabs)
            Dim w = _tabs.Width \ Math.Max(1, _sheets.Count)
            For i = 0 To _sheets.Count - 1
                Dim r As New Rectangle(_tabs.X + i * w, _tabs.Y, w, _tabs.Height - 1)
                g.FillRectangle(If(i = ActiveSheetIndex, Brushes.White, SystemBrushes.ControlLight), r)
                g.DrawRectangle(SystemPens.ControlDark, r)
                BaseCellType.DrawText(g, r, _sheets(i).SheetName, New CellLook With {.Font = Font, .ForeColor = SystemColors.ControlText,
                                      .HAlign = CellHorizontalAlignment.Center, .VAlign = CellVerticalAlignment.Center}, False)
            Next
        End Sub
#End Region

#Region "Mouse"
        Private Enum HitKind : None : Data : ColumnHeader : RowHeader : Corner : Tab : End Enum

        Private Function HitTest(p As Point, ByRef row As Integer, ByRef col As Integer) As HitKind
            row = -1 : col = -1
            If _rowsAx Is Nothing Then DoLayout()
            If _tabs.Contains(p) Then
                col = (p.X - _tabs.X) \ Math.Max(1, _tabs.Width \ Math.Max(1, _sheets.Count))
                Return HitKind.Tab
            End If
            Dim sheet = ActiveSheet
            If sheet Is Nothing Then Return HitKind.None
            If _data.Contains(p) Then
                row = _rowsAx.At(p.Y) : col = _colsAx.At(p.X)
                If row < 0 OrElse col < 0 Then Return HitKind.None
                Dim span = sheet.DataArea.SpanAt(row, col)
                If span IsNot Nothing Then row = span.Row : col = span.Column
                Return HitKind.Data
            End If
            If _colHdr.Contains(p) Then
                col = _colsAx.At(p.X)
                Return If(col < 0, HitKind.None, HitKind.ColumnHeader)
            End If
            If _rowHdr.Contains(p) Then
                row = _rowsAx.At(p.Y)
                Return If(row < 0, HitKind.None, HitKind.RowHeader)
            End If
            If p.X < _colHdr.X AndAlso p.Y < _rowHdr.Y Then Return HitKind.Corner
            Return HitKind.None
        End Function

        ''' <summary>
        ''' Only the press is handled here. Dragging does not extend the selection, and header edges
        ''' cannot be dragged to resize rows or columns, unlike Spread, which does both.
        ''' </summary>
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If Not Focused Then Focus()
            Dim row, col As Integer
            Dim hit = HitTest(e.Location, row, col)
            If hit <> HitKind.Data OrElse row <> _editRow OrElse col <> _editCol Then EndEdit(True)
            Dim sheet = ActiveSheet
            Select Case hit
                Case HitKind.Tab
                    If col < _sheets.Count Then ActiveSheetIndex = col
                Case HitKind.ColumnHeader
                    ' A column-header click only raises CellClick here. Unlike Spread, it neither
                    ' selects the column nor moves the active cell.
                    RaiseEvent CellClick(Me, New CellClickEventArgs(Me, -1, col, e.X, e.Y, e.Button, True, False))
                Case HitKind.RowHeader
                    Dim args As New CellClickEventArgs(Me, row, -1, e.X, e.Y, e.Button, False, True)
                    RaiseEvent CellClick(Me, args)
                    If Not args.Cancel AndAlso e.Button = MouseButtons.Left AndAlso sheet.ColumnCount > 0 Then
                        sheet.MoveActiveCell(row, sheet.ActiveColumnIndex)
                        sheet.SelectOnly(New CellRange(row, -1, 1, -1))
                        _anchorRow = row
                    End If
                Case HitKind.Data
                    Dim args As New CellClickEventArgs(Me, row, col, e.X, e.Y, e.Button, False, False)
                    RaiseEvent CellClick(Me, args)
                    If args.Cancel OrElse e.Button <> MouseButtons.Left Then Return
                    Dim wasActive = row = sheet.ActiveRowIndex AndAlso col = sheet.ActiveColumnIndex
                    SelectCell(sheet, row, col, ModifierKeys)
                    Dim ct = BaseCellType.Resolve(sheet.DataArea.CellType(row, col))
                    If Not CanEdit(sheet, row, col) Then Return
                    Select Case ct.Editor
                        Case EditorKind.Toggle
                            sheet.DataArea.Data(row, col, True).Value = Not CheckBoxCellType.IsChecked(sheet.DataArea.Value(row, col))
                            Invalidate()
                            RaiseEvent ButtonClicked(Me, New EditorNotifyEventArgs(Me, Nothing, row, col))
                        Case EditorKind.Button
                            RaiseEvent ButtonClicked(Me, New EditorNotifyEventArgs(Me, Nothing, row, col))
                        Case EditorKind.Combo, EditorKind.Text
                            If wasActive OrElse EditModePermanent Then BeginEdit(Nothing)
                    End Select
            End Select
        End Sub

        ''' <summary>Moves the active cell and the selection as a click (with Shift or Ctrl) does.</summary>
        Private Sub SelectCell(sheet As SheetView, row As Integer, col As Integer, mods As Keys)
            Dim rowUnit = sheet.SelectionUnit = SelectionUnit.Row OrElse sheet.OperationMode = OperationMode.RowMode OrElse
                          sheet.OperationMode = OperationMode.SingleSelect OrElse sheet.OperationMode = OperationMode.MultiSelect OrElse
                          sheet.OperationMode = OperationMode.ExtendedSelect
            Dim multi = sheet.OperationMode = OperationMode.ExtendedSelect OrElse sheet.OperationMode = OperationMode.MultiSelect OrElse
                        (sheet.OperationMode = OperationMode.Normal AndAlso sheet.SelectionPolicy = SelectionPolicy.MultiRange)
            If (mods And Keys.Shift) <> 0 AndAlso multi AndAlso sheet.OperationMode <> OperationMode.MultiSelect Then
                Dim r0 = Math.Min(_anchorRow, row), n = Math.Abs(row - _anchorRow) + 1
                sheet.SelectOnly(If(rowUnit, New CellRange(r0, -1, n, -1), New CellRange(r0, Math.Min(sheet.ActiveColumnIndex, col), n, Math.Abs(col - sheet.ActiveColumnIndex) + 1)))
                sheet.MoveActiveCell(row, col)
                Return
            End If
            If (mods And Keys.Control) <> 0 AndAlso multi OrElse sheet.OperationMode = OperationMode.MultiSelect Then
                sheet.MoveActiveCell(row, col)
                sheet.AddSelection(row, If(rowUnit, -1, col), 1, If(rowUnit, -1, 1))
            Else
                sheet.SetActiveCell(row, col)
                If rowUnit Then sheet.SelectOnly(New CellRange(row, -1, 1, -1))
            End If
            _anchorRow = row
        End Sub

        Protected Overrides Sub OnMouseDoubleClick(e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            Dim row, col As Integer
            Dim hit = HitTest(e.Location, row, col)
            If hit <> HitKind.Data AndAlso hit <> HitKind.ColumnHeader AndAlso hit <> HitKind.RowHeader Then Return
            Dim args As New CellClickEventArgs(Me, row, col, e.X, e.Y, e.Button, hit = HitKind.ColumnHeader, hit = HitKind.RowHeader)
            RaiseEvent CellDoubleClick(Me, args)
            If hit = HitKind.Data AndAlso Not args.Cancel AndAlso e.Button = MouseButtons.Left AndAlso _editor Is Nothing Then
                Dim sheet = ActiveSheet
                If sheet IsNot Nothing AndAlso sheet.ActiveRowIndex = row AndAlso sheet.ActiveColumnIndex = col Then BeginEdit(Nothing)
            End If
        End Sub

        Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            If _rowsAx Is Nothing OrElse ActiveSheet Is Nothing Then Return
            Dim target = _rowsAx.Start - Math.Sign(e.Delta) * 3
            ScrollTo(_rowsAx, Math.Max(0, Math.Min(target, MaxStart(_rowsAx, _data.Height))), True)
        End Sub
#End Region

#Region "Keyboard"
        Protected Overrides Function IsInputKey(keyData As Keys) As Boolean
            Select Case keyData And Keys.KeyCode
                Case Keys.Up, Keys.Down, Keys.Left, Keys.Right, Keys.PageUp, Keys.PageDown, Keys.Home, Keys.End,
                     Keys.Enter, Keys.Tab, Keys.Escape
                    Return True
            End Select
            Return MyBase.IsInputKey(keyData)
        End Function

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If Not e.Handled Then HandleKey(e.KeyData)
        End Sub

        ''' <summary>What a key does in the grid once the form's KeyDown handlers have seen it.</summary>
        Private Sub HandleKey(keyData As Keys)
            Dim sheet = ActiveSheet
            If sheet Is Nothing OrElse sheet.RowCount = 0 OrElse sheet.ColumnCount = 0 Then Return
            Dim key = keyData And Keys.KeyCode, shift = (keyData And Keys.Shift) <> 0
            Dim r = sheet.ActiveRowIndex, c = sheet.ActiveColumnIndex
            Select Case key
                Case Keys.Enter, Keys.Tab, Keys.Escape
                    Dim dk As New DialogKeyEventArgs(keyData)
                    RaiseEvent DialogKey(Me, dk)
                    If dk.Handled OrElse r <> sheet.ActiveRowIndex OrElse c <> sheet.ActiveColumnIndex Then Return
                    If key = Keys.Enter Then MoveBy(sheet, If(shift, -1, 1), 0, False)
                    If key = Keys.Tab Then MoveBy(sheet, 0, If(shift, -1, 1), False)
                Case Keys.Up : MoveBy(sheet, -1, 0, shift)
                Case Keys.Down : MoveBy(sheet, 1, 0, shift)
                Case Keys.Left : MoveBy(sheet, 0, -1, shift)
                Case Keys.Right : MoveBy(sheet, 0, 1, shift)
                Case Keys.PageUp : MoveBy(sheet, -Math.Max(1, _rowsAx.Fit(_rowsAx.Start, _data.Height) - 1), 0, shift)
                Case Keys.PageDown : MoveBy(sheet, Math.Max(1, _rowsAx.Fit(_rowsAx.Start, _data.Height) - 1), 0, shift)
                Case Keys.Home : MoveBy(sheet, 0, -sheet.ColumnCount, shift)
                Case Keys.End : MoveBy(sheet, 0, sheet.ColumnCount, shift)
                Case Keys.F2 : BeginEdit(Nothing)
                Case Keys.Space
                    If CanEdit(sheet, r, c) AndAlso BaseCellType.Resolve(sheet.DataArea.CellType(r, c)).Editor = EditorKind.Toggle Then
                        sheet.DataArea.Data(r, c, True).Value = Not CheckBoxCellType.IsChecked(sheet.DataArea.Value(r, c))
                        Invalidate()
                        RaiseEvent ButtonClicked(Me, New EditorNotifyEventArgs(Me, Nothing, r, c))
                    End If
                Case Keys.C
                    ' Only the C key is looked up in the input map, and only the copy action runs.
                    ' Nothing is copied unless a caller has bound it, unlike Spread, which runs
                    ' whatever action is bound to any mapped keystroke.
                    If _inputMap.Get(New Keystroke(key, keyData And Keys.Modifiers)) Is SpreadActions.ClipboardCopyAsString Then CopySelection(sheet)
            End Select
        End Sub

        ''' <summary>Moves the active cell by whole shown rows / columns, skipping hidden ones.</summary>
        Private Sub MoveBy(sheet As SheetView, dRows As Integer, dCols As Integer, extend As Boolean)
            If _rowsAx Is Nothing Then DoLayout()
            Dim ro = _rowsAx.Ordinal(sheet.ActiveRowIndex), co = _colsAx.Ordinal(sheet.ActiveColumnIndex)
            If _rowsAx.Idx.Count = 0 OrElse _colsAx.Idx.Count = 0 Then Return
            ro = Math.Max(0, Math.Min(_rowsAx.Idx.Count - 1, ro + dRows))
            co = Math.Max(0, Math.Min(_colsAx.Idx.Count - 1, co + dCols))
            Dim r = _rowsAx.Idx(ro), c = _colsAx.Idx(co)
            If r = sheet.ActiveRowIndex AndAlso c = sheet.ActiveColumnIndex Then Return
            SelectCell(sheet, r, c, If(extend, Keys.Shift, Keys.None))
            ShowActiveCell()
            If EditModePermanent Then BeginEdit(Nothing)
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse Char.IsControl(e.KeyChar) OrElse _editor IsNot Nothing Then Return
            Dim sheet = ActiveSheet
            If sheet Is Nothing OrElse sheet.RowCount = 0 Then Return
            Dim ct = BaseCellType.Resolve(sheet.DataArea.CellType(sheet.ActiveRowIndex, sheet.ActiveColumnIndex))
            If ct.Editor = EditorKind.Text AndAlso Not ct.IsReadOnly AndAlso CanEdit(sheet, sheet.ActiveRowIndex, sheet.ActiveColumnIndex) Then
                BeginEdit(e.KeyChar.ToString())
                e.Handled = True
            End If
        End Sub

        ''' <summary>Copies the selected cells' texts, tab between columns and a line a row.</summary>
        Private Sub CopySelection(sheet As SheetView)
            Dim range = sheet.GetSelection(0)
            Dim r0 = sheet.ActiveRowIndex, c0 = sheet.ActiveColumnIndex, rn = 1, cn = 1
            If range IsNot Nothing Then
                r0 = Math.Max(0, range.Row) : rn = If(range.RowCount < 0, sheet.RowCount, range.RowCount)
                c0 = Math.Max(0, range.Column) : cn = If(range.ColumnCount < 0, sheet.ColumnCount, range.ColumnCount)
            End If
            Dim lines As New List(Of String)
            For r = r0 To Math.Min(sheet.RowCount, r0 + rn) - 1
                Dim rr = r
                lines.Add(String.Join(vbTab, Enumerable.Range(c0, Math.Max(0, Math.Min(sheet.ColumnCount, c0 + cn) - c0)).Select(Function(c) sheet.GetText(rr, c))))
            Next
            Try
                Clipboard.SetText(String.Join(vbCrLf, lines))
            Catch ex As Exception
                ' No clipboard to be had: nothing copied.
            End Try
        End Sub
#End Region

#Region "Editing"
        Friend Sub ActiveCellMoved(sheet As SheetView)
            If _editor IsNot Nothing AndAlso (sheet IsNot _editSheet OrElse sheet.ActiveRowIndex <> _editRow OrElse sheet.ActiveColumnIndex <> _editCol) Then EndEdit(True)
            If sheet Is ActiveSheet Then RaiseEvent EnterCell(Me, New EnterCellEventArgs(Me, sheet.ActiveRowIndex, sheet.ActiveColumnIndex))
        End Sub

        ''' <summary>
        ''' Whether the cell may go into edit mode: editing operation modes only, and not a locked
        ''' cell of a protected sheet. A read-only text cell does, with an editor that takes no typing.
        ''' </summary>
        Private Function CanEdit(sheet As SheetView, r As Integer, c As Integer) As Boolean
            If Not Enabled OrElse r < 0 OrElse c < 0 OrElse r >= sheet.RowCount OrElse c >= sheet.ColumnCount Then Return False
            If sheet.OperationMode <> OperationMode.Normal AndAlso sheet.OperationMode <> OperationMode.RowMode Then Return False
            Return Not (sheet.Protect AndAlso sheet.DataArea.Locked(r, c))
        End Function

        ''' <summary>Puts an editor over the active cell: a text box, or a drop-down list for combo cells.</summary>
        Private Sub BeginEdit(initialText As String)
            Dim sheet = ActiveSheet
            If sheet Is Nothing OrElse _editor IsNot Nothing Then Return
            Dim r = sheet.ActiveRowIndex, c = sheet.ActiveColumnIndex
            If Not CanEdit(sheet, r, c) Then Return
            Dim ct = BaseCellType.Resolve(sheet.DataArea.CellType(r, c))
            Dim value = sheet.DataArea.Value(r, c)
            ShowActiveCell()
            _editSheet = sheet : _editRow = r : _editCol = c : _editOld = value
            _editQuiet = True
            Select Case ct.Editor
                Case EditorKind.Text
                    Dim tb As New TextBox With {.BorderStyle = BorderStyle.None, .Multiline = ct.WrapsText,
                                                .Font = sheet.DataArea.Font(r, c), .ReadOnly = ct.IsReadOnly}
                    If initialText IsNot Nothing Then
                        tb.Text = initialText
                    ElseIf TypeOf ct Is NumberCellType AndAlso value IsNot Nothing AndAlso IsNumeric(value) AndAlso Not TypeOf value Is String Then
                        tb.Text = CDbl(value).ToString()
                    Else
                        tb.Text = ct.Format(value)
                    End If
                    _editStartText = If(initialText Is Nothing, tb.Text, Nothing)
                    AddHandler tb.TextChanged, AddressOf Editor_TextChanged
                    AddHandler tb.KeyDown, AddressOf Editor_KeyDown
                    AddHandler tb.LostFocus, AddressOf Editor_LostFocus
                    _editor = tb
                Case EditorKind.Combo
                    Dim cb As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Font = sheet.DataArea.Font(r, c)}
                    Dim items = ct.ComboItems()
                    For Each it In items
                        cb.Items.Add(it.Key)
                    Next
                    cb.Tag = items
                    cb.SelectedIndex = items.FindIndex(Function(it) Object.Equals(CStr(it.Value), CStr(If(value, ""))))
                    AddHandler cb.SelectionChangeCommitted, AddressOf Combo_Committed
                    AddHandler cb.DropDownClosed, AddressOf Combo_Closed
                    AddHandler cb.KeyDown, AddressOf Editor_KeyDown
                    _editor = cb
                Case Else
                    Return
            End Select
            Controls.Add(_editor)
            PlaceEditor()
            _editor.Focus()
            Dim tbox = TryCast(_editor, TextBox)
            If tbox IsNot Nothing Then
                If EditModeReplace AndAlso initialText Is Nothing Then tbox.SelectAll() Else tbox.SelectionStart = tbox.TextLength
            End If
            _editQuiet = False
            RaiseEvent EditModeOn(Me, EventArgs.Empty)
            ' A handler of EditModeOn may have changed whether the cell takes typing.
            If tbox IsNot Nothing AndAlso _editor Is tbox Then tbox.ReadOnly = BaseCellType.Resolve(sheet.DataArea.CellType(r, c)).IsReadOnly
            Dim combo = TryCast(_editor, ComboBox)
            If combo IsNot Nothing AndAlso initialText Is Nothing Then combo.DroppedDown = True
        End Sub

        Private Sub PlaceEditor()
            If _editor Is Nothing OrElse _editSheet IsNot ActiveSheet Then Return
            DoLayout()
            Dim rect = Rectangle.Intersect(CellBounds(_editSheet, _editRow, _editCol), _data)
            If TypeOf _editor Is TextBox AndAlso Not CType(_editor, TextBox).Multiline Then
                _editor.Bounds = New Rectangle(rect.X + 2, rect.Y + Math.Max(0, (rect.Height - _editor.Height) \ 2), Math.Max(1, rect.Width - 4), _editor.Height)
            Else
                _editor.Bounds = New Rectangle(rect.X + 1, rect.Y + 1, Math.Max(1, rect.Width - 2), Math.Max(1, rect.Height - 2))
            End If
        End Sub

        Private Sub StoreEdited(value As Object)
            Dim cd = _editSheet.DataArea.Data(_editRow, _editCol, True)
            If cd IsNot Nothing Then cd.Value = value
            _editSheet.Touch()
        End Sub

        ''' <summary>Each change of the text goes into the cell at once, then EditChange is raised.</summary>
        Private Sub Editor_TextChanged(sender As Object, e As EventArgs)
            ' The cell's value changes with each keystroke in this stub, unlike Spread, which
            ' keeps the editor's text apart from the cell until edit mode ends.
            If _editQuiet OrElse _editor Is Nothing Then Return
            Dim ct = BaseCellType.Resolve(_editSheet.DataArea.CellType(_editRow, _editCol))
            StoreEdited(ct.Parse(_editor.Text))
            RaiseEvent EditChange(Me, New EditorNotifyEventArgs(Me, _editor, _editRow, _editCol))
        End Sub

        Private Sub Editor_KeyDown(sender As Object, e As KeyEventArgs)
            Select Case e.KeyCode
                Case Keys.Escape
                    e.SuppressKeyPress = True
                    BeginInvoke(New Action(Sub() EndEdit(False)))
                Case Keys.Enter, Keys.Tab, Keys.Up, Keys.Down
                    If TypeOf sender Is ComboBox AndAlso CType(sender, ComboBox).DroppedDown Then Return
                    If TypeOf sender Is TextBox AndAlso CType(sender, TextBox).Multiline AndAlso e.KeyCode <> Keys.Tab AndAlso Not e.Control Then Return
                    e.SuppressKeyPress = True : e.Handled = True
                    Dim keyData = e.KeyData
                    BeginInvoke(New Action(Sub()
                                               EndEdit(True)
                                               OnKeyDown(New KeyEventArgs(keyData))
                                           End Sub))
            End Select
        End Sub

        Private Sub Editor_LostFocus(sender As Object, e As EventArgs)
            If sender Is _editor Then BeginInvoke(New Action(Sub() If sender Is _editor AndAlso Not _editor.Focused Then EndEdit(True)))
        End Sub

        Private Sub Combo_Committed(sender As Object, e As EventArgs)
            Dim cb = CType(sender, ComboBox)
            Dim items = CType(cb.Tag, List(Of KeyValuePair(Of String, Object)))
            If cb.SelectedIndex >= 0 AndAlso sender Is _editor Then StoreEdited(items(cb.SelectedIndex).Value)
        End Sub

        ''' <summary>The list closed: keep the chosen item, raise ComboCloseUp and end editing.</summary>
        Private Sub Combo_Closed(sender As Object, e As EventArgs)
            If sender IsNot _editor Then Return
            Combo_Committed(sender, e)
            Dim r = _editRow, c = _editCol
            RaiseEvent ComboCloseUp(Me, New EditorNotifyEventArgs(Me, _editor, r, c))
            BeginInvoke(New Action(Sub() If sender Is _editor Then EndEdit(True)))
        End Sub

        ''' <summary>
        ''' Ends editing: keeps the edited text as the cell's value (a number out of range gives the
        ''' old one back; text left as it was keeps the value untouched) or restores the old value.
        ''' </summary>
        Friend Sub EndEdit(commit As Boolean)
            If _editor Is Nothing Then Return
            Dim ed = _editor
            _editor = Nothing
            Dim ct = BaseCellType.Resolve(_editSheet.DataArea.CellType(_editRow, _editCol))
            If Not commit Then
                StoreEdited(_editOld)
            ElseIf TypeOf ed Is TextBox AndAlso ed.Text <> _editStartText Then
                Dim v = ct.Parse(ed.Text)
                Dim num = TryCast(ct, NumberCellType)
                If num IsNot Nothing AndAlso Not num.InRange(v) Then v = _editOld
                StoreEdited(v)
            End If
            Dim hadFocus = ed.Focused
            Controls.Remove(ed)
            ed.Dispose()
            If hadFocus Then Focus()
        End Sub
#End Region
    End Class
End Namespace
