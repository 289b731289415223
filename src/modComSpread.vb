' Helper routines for FarPoint Spread grids: finding and jumping to a row by code, drawing outline
' borders around a cell block, toggling column sort on header clicks, saving a sheet to a file the
' user picks, and handling selection on right-click. Each routine takes the grid or sheet as a
' parameter, and the module keeps no fields of its own. The two header-sort routines remember the
' last sort direction in a header Tag between clicks. They use the same toggle and differ only in
' where that flag is stored and whether buttons other than the left one are accepted.
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions
Imports FarPoint.Win
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.Model

Module modComSpread
    ''' <summary>
    ''' In NotSort mode the search starts below the active row and wraps to the top, ending at the
    ''' active row itself, so repeated calls step through the matches. Otherwise the sheet is
    ''' re-sorted by Col and the first row starting with seekCode is chosen. Nothing changes when no
    ''' row matches.
    ''' </summary>
    Public Sub SpreadSeek(Spread As FpSpread, Col As Integer, seekCode As String, Optional NotSort As Boolean = False, Optional NotFocus As Boolean = False)

        With Spread.ActiveSheet
            Dim I As Integer
            Dim sVal As String
            Dim chkOK As Boolean = False
            Dim Pattern As String = seekCode
            ' seekCode is used as a regular expression, so characters such as ".", "(" or "*" act
            ' as pattern syntax rather than literal text.
            ' A code that is not a valid pattern is matched as literal text instead.
            Dim RegPattern As String = seekCode
            Try
                ' Regex.IsMatch throws ArgumentException for a malformed pattern, so testing it
                ' against an empty string validates the pattern. For example, "A(" fails and
                ' becomes "A\(".
                Regex.IsMatch("", RegPattern)
            Catch ex As ArgumentException
                RegPattern = Regex.Escape(seekCode)
            End Try
            ' The match is unanchored, so "12" finds "A123", and an empty code matches every row.
            Dim RegTest As Func(Of String, Boolean) = Function(Value) CBool(Regex.IsMatch(Value, RegPattern, RegexOptions.IgnoreCase))

            If NotSort Then
                For I = (.ActiveRowIndex + 1) To .GetLastNonEmptyRow(NonEmptyItemFlag.Data)
                    ' Appending "" turns an empty cell's Nothing into an empty string.
                    sVal = .Cells(I, Col).Value & ""

                    chkOK = RegTest(sVal)

                    If chkOK = True Then Exit For
                Next

                If chkOK = False Then
                    ' The wrap includes the active row, so if that row is the only match it is
                    ' selected again.
                    For I = 0 To .ActiveRowIndex
                        sVal = .Cells(I, Col).Value & ""
                        chkOK = RegTest(sVal)
                        If chkOK = True Then Exit For
                    Next
                End If
            Else
                ' Sorting ascending means the scan below stops at the lowest value that starts
                ' with the code.
                .SortRows(Col, True, False)
                For I = 0 To .GetLastNonEmptyRow(NonEmptyItemFlag.Data)
                    sVal = .Cells(I, Col).Value & ""
                    ' This branch compares plain text, not a regex. InStr returning 1 means the
                    ' cell starts with the code, ignoring case. An empty code also returns 1,
                    ' which picks row 0.
                    If InStr(1, sVal, Pattern, CompareMethod.Text) = 1 Then
                        chkOK = True
                        Exit For
                    End If
                Next
            End If

            If chkOK = True Then
                With Spread
                    If NotFocus = False Then .Focus()
                    .ActiveSheet.SetActiveCell(I, Col)
                    .SetViewportTopRow(0, I)
                End With
            End If
        End With
    End Sub

    ''' <summary>
    ''' Draws a frame on the outer edges of the block from (Row, Col) to (Row2, Col2), only on the
    ''' sides whose flags are True. The line is black double unless BorderSide is given. Inner cells
    ''' keep their borders.
    ''' </summary>
    Public Sub BorderSet(SpreadSheetView As SheetView,
                         Row As Integer, Col As Integer, Row2 As Integer, Col2 As Integer,
                         Optional BorderSide As ComplexBorderSide = Nothing,
                         Optional Left As Boolean = False, Optional Top As Boolean = False, Optional Right As Boolean = False, Optional Bottom As Boolean = False)

        Dim Item(3) As ComplexBorderSide, CellRanges As CellRange

        If BorderSide Is Nothing Then
            BorderSide = New ComplexBorderSide(ComplexBorderSideStyle.DoubleLine, Color.Black)
        End If

        ' Rebuilds a cell border from its current four sides (index 0 left, 1 top, 2 right, 3
        ' bottom) and swaps in BorderSide only at index when the flag is set, so the other sides
        ' are kept. A cell with no border starts with all sides Nothing.
        Dim GetBorder As Func(Of ComplexBorder, Boolean, Integer, ComplexBorder) =
            Function(Border, GetSideBoolean, index)
                ' Item is captured from the outer scope, so it is recreated on each call to keep
                ' one cell's sides out of the next.
                Item = New ComplexBorderSide(3) {}
                If Border IsNot Nothing Then
                    Item(0) = Border.Left
                    Item(1) = Border.Top
                    Item(2) = Border.Right
                    Item(3) = Border.Bottom
                End If

                If GetSideBoolean = True Then
                    Item(index) = BorderSide
                End If

                '새로 반환
                Return New ComplexBorder(Item(0), Item(1), Item(2), Item(3))
            End Function

        With SpreadSheetView
            For iRow As Integer = Row To Row2
                .Cells(iRow, Col).Border = GetBorder(.Cells(iRow, Col).Border, Left, 0) 'Left
                .Cells(iRow, Col2).Border = GetBorder(.Cells(iRow, Col2).Border, Right, 2) 'Right
                ' When the right-edge cell belongs to a span, the right side is also given to the
                ' cell at the span's starting column in that row.
                CellRanges = .GetSpanCell(iRow, Col2)
                If CellRanges IsNot Nothing Then
                    .Cells(iRow, CellRanges.Column).Border = GetBorder(.Cells(iRow, CellRanges.Column).Border, Right, 2) 'Right
                End If
            Next

            For iCol As Integer = Col To Col2
                .Cells(Row, iCol).Border = GetBorder(.Cells(Row, iCol).Border, Top, 1) 'Top
                .Cells(Row2, iCol).Border = GetBorder(.Cells(Row2, iCol).Border, Bottom, 3) 'Bottom
                ' Likewise, when the bottom-edge cell belongs to a span, the bottom side is also
                ' given to the cell in the span's starting row.
                CellRanges = .GetSpanCell(Row2, iCol)
                If CellRanges IsNot Nothing Then
                    .Cells(CellRanges.Row, iCol).Border = GetBorder(.Cells(CellRanges.Row, iCol).Border, Bottom, 3) 'Bottom
                End If
            Next
        End With
    End Sub

    ''' <summary>
    ''' Only a left click on a column header sorts. An empty Tag sorts descending and stores "1", so
    ''' the next click sorts ascending and clears the Tag again.
    ''' </summary>
    Public Sub SprSort(ByVal Spread As FpSpread, ByVal e As CellClickEventArgs)
        Dim v As String

        If e.Button <> System.Windows.Forms.MouseButtons.Left Then Exit Sub

        With Spread.ActiveSheet
            If e.ColumnHeader = False Then Exit Sub

            v = .ColumnHeader.Columns(e.Column).Tag

            ' A Tag of Nothing compares equal to "" in Visual Basic, so an untouched column sorts
            ' descending first.
            If v = "" Then
                .SortRows(e.Column, False, False)
                v = "1"
            Else
                .SortRows(e.Column, True, False)
                v = ""
            End If
            .ColumnHeader.Columns(e.Column).Tag = v
        End With
    End Sub
    Public Sub SaveExcel(ByVal Title As String, ByVal FpSpread As FarPoint.Win.Spread.FpSpread, Optional ByVal MsgYn As Boolean = True)
        Dim SaveFileDialog1 As New System.Windows.Forms.SaveFileDialog
        Dim FileDir As String
        Dim nSheet As Integer

        ' The index is kept so that unprotecting and protecting act on the sheet that was active
        ' when the call started.
        nSheet = FpSpread.ActiveSheetIndex

        If FpSpread.ActiveSheet.RowCount = 0 Then
            Msg("엑셀 저장 할 자료가 없습니다. 조회 후 엑셀 저장하세요.!!!", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If


        Try


            With SaveFileDialog1
                .FileName = Title & " " & Format(Date.Now, "yyyy/MM/dd")
                .Title = Title & "저장"
                .Filter = "(*.csv)|*.csv|(*.xls)|*.xls|All files (*.*)|*.*"
                .FilterIndex = 1
                .RestoreDirectory = True

                If .ShowDialog() = DialogResult.OK Then

                    FileDir = .FileName
                    If FileDir <> "" Then
                        ' Protection is lifted for the export and then set on, which leaves the
                        ' sheet protected whatever its state was before.
                        FpSpread.Sheets(nSheet).Protect = False
                        FpSpread.SaveExcel(FileDir, FarPoint.Win.Spread.Model.IncludeHeaders.ColumnHeadersCustomOnly)
                        FpSpread.Sheets(nSheet).Protect = True
                    End If

                    If MsgYn = True Then Msg("저장되었습니다.", MessageBoxButtons.OK, 1, "")

                End If
            End With

        Catch ex As Exception
            ' Any exception from the dialog or the save ends here. Like the success message, this
            ' one appears only with MsgYn, while the no-data message always shows.
            If MsgYn = True Then Msg("저장에 실패하였습니다.", MessageBoxButtons.OK, 1, "")
        End Try
    End Sub
    '--------------------------------------------------------------------------------------
    '   설명 : 우클릭시 로우 포커스 변경
    '--------------------------------------------------------------------------------------
    Public Sub SetActiveCell_RClick(ByVal Spread As FpSpread, ByVal e As FarPoint.Win.Spread.CellClickEventArgs)
        ' Only a right click on a data cell is handled.
        If e.Button <> System.Windows.Forms.MouseButtons.Right Then Exit Sub
        If e.ColumnHeader Then Exit Sub

        With Spread.ActiveSheet

            ' With more than one selection range, or one range spanning several rows, the active
            ' cell stays put and the block is kept. With no selection or a single-row one, the
            ' clicked cell becomes active.
            If .GetSelections().Count > 1 Then
                Exit Sub
            Else
                If .SelectionCount = 0 OrElse .GetSelection(0).RowCount = 1 Then
                    .SetActiveCell(e.Row, e.Column)
                End If
            End If
        End With
    End Sub
    '--------------------------------------------------------------------------------------
    '   설명 : 멀티로우 체크시 블럭설정
    '--------------------------------------------------------------------------------------
    Public Function IsBlockedSpread(ByVal Spread As FpSpread, Optional ByVal nSheet As Integer = 0) As Boolean
        With Spread.Sheets(nSheet)
            ' AndAlso ensures GetSelection(0) is read only when a range exists. For example, one
            ' range covering rows 3 to 5 has RowCount 3 and returns True, as do two single-row
            ' ranges.
            If .SelectionCount > 0 AndAlso (.SelectionCount > 1 Or .GetSelection(0).RowCount > 1) Then
                IsBlockedSpread = True
            Else
                IsBlockedSpread = False
            End If
        End With
    End Function
    ''' <summary>
    ''' Uses the same toggle as SprSort, but keeps the flag, trimmed, in the Tag of header cell row
    ''' 0. When OnlyLeft is False, any mouse button sorts.
    ''' </summary>
    Public Sub SpreadSort(ByVal Spread As FpSpread, ByVal e As CellClickEventArgs, Optional ByVal OnlyLeft As Boolean = True)
        Dim v As String

        If e.ColumnHeader = False Then Exit Sub
        If OnlyLeft = True AndAlso e.Button <> System.Windows.Forms.MouseButtons.Left Then Exit Sub

        With Spread.ActiveSheet

            v = Trim(.ColumnHeader.Cells(0, e.Column).Tag)

            If v = "" Then
                .SortRows(e.Column, False, False)
                v = "1"
            Else
                .SortRows(e.Column, True, False)
                v = ""
            End If
            .ColumnHeader.Cells(0, e.Column).Tag = v
        End With
    End Sub
End Module
