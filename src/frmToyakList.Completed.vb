Partial Public Class frmToyakList
    Inherits DevComponents.DotNetBar.OfficeForm

    Private Sub ListLoad_Complete()
        Dim sql As String
        ' IIf yields "2" when optWe is checked and "1" otherwise; the value filters dpl_weibgu and
        ' also decides whether bscode is looked up per row below.
        Dim WeBgu As String = IIf(optWe.Checked = True, "2", "1")
        ' Only the first space-separated token of the chart box is used, so an entry such as
        ' "12345 Kim" filters on "12345".
        Dim ToyakChart As String = Trim(Split(Trim(txtChart.Text), " ")(0))
        Dim Jinchal As String = Trim(cmbJinchal.SelectedValue)
        Dim Ward As String = Trim(cmbWard.SelectedValue)
        Dim YCode As String = Trim(txtYCode.Text)
        Dim PrdCodes As String = Nothing
        ' A product code turns on the product filter; when it is set, the change/cancel images and
        ' 상병 are not drawn, and a totals row is appended at the end.
        If Not YCode = "" Then PrdCodes = Get_PrdCodes(YCode, "")
        ' Searching, the disabled search button and the visible progress bar stay in this state
        ' until the same calls are reversed at the end of the method.
        Searching = True
        SearchCancel = False
        CtrlEabled(False, btnSearch)
        BarVisible(True)

        sprList.Sheets("완료").RowCount = 0
        sql = " SELECT dm_userno, dm_ymd, dm_toyakuserno, dm_toyaksuname, dm_toyakdoctor, dm_toyakgyobu, dm_toyakskcode, dm_toyakuserno, "
        ' The empty bscode column is a placeholder so the DataTable already has a slot that the
        ' per-row BsCodeSeek loop can fill.
        sql &= " dp_userlineno, dp_code, dp_jejono, dp_ilno, dp_myung, dp_htoyak, dp_ilto, dp_haesu, dp_chongto, dp_outamount, dp_dsamount, dp_special, '' bscode "
        sql &= " FROM drugmanagement "
        sql &= " LEFT JOIN drugproduct "
        sql &= " ON dm_userno = dp_userno "
        sql &= " LEFT JOIN drugproductlist "
        sql &= " ON dm_userno = dpl_userno "
        sql &= " WHERE dm_saup = '" & LogR.Saup & "' "
        sql &= " AND dm_gubun = 'MCM' "
        sql &= " AND dm_ymd >= '" & Format(StartDatePicker.Value, "yyyyMMdd") & "' "
        sql &= " AND dm_ymd <= '" & Format(EndDatePicker.Value, "yyyyMMdd") & "' "
        sql &= " AND dm_bogocode <> '1' "
        sql &= " AND dm_bogostate = '0' "
        sql &= " AND dpl_weibgu = '" & WeBgu & "' "
        If Not Jinchal = "" Then
            sql &= " AND dpl_jinchal = '" & Jinchal & "' "
        End If
        If Not ToyakChart = "" Then
            ' Backslashes and single quotes are doubled before the chart number is embedded in the
            ' string literal.
            sql &= " AND dm_toyakuserno = '" & Replace(Replace(ToyakChart, "\", "\\"), "'", "''") & "' "
        End If
        If Not PrdCodes = "" Then
            ' PrdCodes is inserted verbatim inside IN ( ... ), so it must already be a
            ' comma-separated list of quoted values.
            sql &= " AND dp_code IN (" & PrdCodes & ") "
        End If
        ' Grouping by report number and line number leaves one row per product line even if the
        ' drugproductlist join matches several rows.
        sql &= " GROUP BY dm_userno, dp_userlineno "
        sql &= " ORDER BY dm_ymd, dm_toyakgyobu, dm_userno, dp_userlineno "

        Dim Rdr As DataTable = My_SELECT(Connection, sql, WSREC.DBDir)
        If Rdr.Rows.Count > 0 Then
            ' Only when WeBgu is "1" is bscode filled in; otherwise it keeps the empty string from
            ' the query, and StationSeek is later called with "".
            If WeBgu = "1" Then
                Dim Chart As String
                Dim Ymd As String
                Dim BsCode As String
                For i As Integer = 0 To Rdr.Rows.Count - 1
                    Chart = Trim(Rdr.Rows(i)("dm_toyakuserno") & "")
                    Ymd = Trim(Rdr.Rows(i)("dm_ymd") & "")
                    BsCode = BsCodeSeek(WeBgu, Chart, Ymd)
                    Rdr.Rows(i)("bscode") = BsCode
                Next
            End If
            Dim ix As Integer = -1
            Dim uNo As String = ""
            Dim ctImg As New FarPoint.Win.Spread.CellType.ImageCellType
            Dim Start As Integer = 0
            Dim Finish As Integer = Rdr.Rows.Count
            With sprList.Sheets("완료")
                ' Val reads the leading number of the combo text, so "1…" sorts by chart first,
                ' "2…" by bscode first, and anything else keeps the query's own order.
                Dim mSort As Double = Val(cmbSort.Text)
                Dim sortBy As String
                Select Case mSort
                    Case 1 : sortBy = "dm_toyakuserno, dm_ymd, dm_toyakgyobu, dm_userno, dp_userlineno "
                    Case 2 : sortBy = "bscode, dm_ymd, dm_toyakgyobu, dm_userno, dp_userlineno, dm_toyakuserno"
                    Case Else : sortBy = "dm_ymd, dm_toyakgyobu, dm_userno, dp_userlineno"
                End Select
                ' Rows are re-sorted in memory because bscode exists only after the lookup loop,
                ' so SQL could not order on it.
                For Each row As DataRow In Rdr.Select("", sortBy)
                    Dim VO As New DrugManagementRecord
                    Dim PO As New DrugProductRecord
                    dmReadFromDT(row, VO)
                    dpReadFromDT(row, PO)
                    Dim BsCode As String = Trim(row("bscode") & "")
                    Dim Station As String = StationSeek(BsCode)
                    ' The ward filter is applied here rather than in SQL because the station comes
                    ' from StationSeek on the computed bscode.
                    If Ward = "" OrElse Ward = Station Then
                        ix += 1
                        ' The sheet grows in blocks of 100 rows; surplus empty rows are trimmed
                        ' after the loop.
                        If ix >= .RowCount Then .RowCount += 100
                        ' Header cells are written only on the first row of each report number
                        ' (uNo holds the previous one), so one prescription shows as a block of
                        ' product lines; this only works while the sort keeps those rows adjacent.
                        If Not uNo = VO.UserNo Then
                            ' The eight-digit day string is formatted by digit position, e.g.
                            ' 12345678 becomes "1234-56-78".
                            .Cells(ix, .Columns("일자").Index).Value = Format(Val(VO.Ymd), "0000-00-00")
                            .Cells(ix, .Columns("차트번호").Index).Value = VO.ToyakChart
                            .Cells(ix, .Columns("수진자명").Index).Value = VO.ToyakSuName
                            .Cells(ix, .Columns("진료실").Index).Value = VO.ToyakDoctor
                            ' The 13-digit issue number is split as 8 and 5 digits, e.g.
                            ' 1234567890123 becomes "12345678-90123".
                            .Cells(ix, .Columns("처방전발급번호").Index).Value = Format(Val(VO.ToyakGyobu), "00000000-00000")
                            If PrdCodes = "" Then
                                .Cells(ix, .Columns("변경").Index).CellType = ctImg
                                .Cells(ix, .Columns("변경").Index).Value = My.Resources.buttonimage_change
                                .Cells(ix, .Columns("취소").Index).CellType = ctImg
                                .Cells(ix, .Columns("취소").Index).Value = My.Resources.buttonimage_cancel
                                .Cells(ix, .Columns("상병").Index).Value = VO.ToyakSkCode
                            End If
                            ' Only a nine-digit code is shown, split 3/4/2, e.g. 123456789 becomes
                            ' "123/4567/89".
                            If BsCode.Length = 9 Then
                                .Cells(ix, .Columns("병동").Index).Value = Format(Val(BsCode), "000/0000/00")
                            End If
                            ' A line is drawn under the previous row to close the prior
                            ' prescription block; the last block is closed after the loop.
                            If ix > 0 Then
                                BorderSet(sprList.Sheets("완료"), ix - 1, 0, ix - 1, .ColumnCount - 1, New FarPoint.Win.ComplexBorderSide(Color.FromArgb(150, 192, 255), 1), False, False, False, True)
                            End If
                            DoEvents(50)
                        End If
                        uNo = VO.UserNo
                        ' The report number is also kept in the date cell's Tag on every line, so
                        ' any row can be traced back to its report.
                        .Cells(ix, .Columns("일자").Index).Tag = VO.UserNo
                        .Cells(ix, .Columns("제품코드").Index).Value = PO.Code
                        .Cells(ix, .Columns("제품코드").Index).Value = PO.Code
                        .Cells(ix, .Columns("제조번호").Index).Value = PO.JejoNo
                        .Cells(ix, .Columns("일련번호").Index).Value = PO.ilNo
                        .Cells(ix, .Columns("명칭").Index).Value = PO.Myung
                        .Cells(ix, .Columns("일회투약량").Index).Value = RoundD(PO.hToyak, 4, False, "")
                        .Cells(ix, .Columns("일투").Index).Value = RoundD(PO.ilto, 4, False, "")
                        .Cells(ix, .Columns("D").Index).Value = PO.haesu
                        .Cells(ix, .Columns("총투").Index).Value = PO.Chongto
                        .Cells(ix, .Columns("사용량").Index).Value = PO.OutAmount
                        .Cells(ix, .Columns("사용후폐기량").Index).Value = PO.DsAmount
                        ' The dispensed quantity shown is the used amount plus the amount
                        ' discarded after use.
                        .Cells(ix, .Columns("투약수량").Index).Value = PO.OutAmount + PO.DsAmount
                        .Cells(ix, .Columns("사용자보고식별번호").Index).Value = VO.UserNo
                        .Cells(ix, .Columns("사용자보고라인식별번호").Index).Value = PO.UserLineNo
                        ' A missing 상병 code tints the header span from 일자 through 처방전발급번호.
                        If VO.ToyakSkCode = "" Then
                            .Cells(ix, .Columns("일자").Index, ix, .Columns("처방전발급번호").Index).BackColor = Color.FromArgb(255, 210, 255)
                        End If
                        If PO.Special = "1" Then .Cells(ix, .Columns("제품코드").Index).BackColor = Color.FromArgb(192, 192, 255)
                    End If
                    ' Progress counts every fetched row, including rows dropped by the ward
                    ' filter; for example, 3 of 8 gives Int(37.5) = 37, shown as "37%".
                    Start += 1
                    Bar.Value = Int(Start / Finish * 100)
                    Bar.Text = Bar.Value & "%"
                Next
            End With
            ' The row count is cut back to the last row holding data, which removes the unused
            ' part of the last 100-row block.
            sprList.Sheets("완료").RowCount = sprList.Sheets("완료").GetLastNonEmptyRow(FarPoint.Win.Spread.NonEmptyItemFlag.Data) + 1
            ' This draws the closing border under the final block, which the in-loop border logic
            ' never reaches.
            If sprList.Sheets("완료").RowCount > 0 Then BorderSet(sprList.Sheets("완료"), sprList.Sheets("완료").RowCount - 1, 0, sprList.Sheets("완료").RowCount - 1, sprList.Sheets("완료").ColumnCount - 1, New FarPoint.Win.ComplexBorderSide(Color.FromArgb(150, 192, 255), 1), False, False, False, True)
            ' Totals are added only when a product filter was used, because only then do all rows
            ' refer to the same product codes.
            If Not PrdCodes = "" And sprList.Sheets("완료").RowCount > 0 Then
                Dim SaleQ As Decimal = 0
                Dim DPage As Decimal = 0
                For ix = 0 To sprList.Sheets("완료").RowCount - 1
                    ' Cell values are summed through Val, so empty cells count as 0.
                    SaleQ += Val(sprList.Sheets("완료").Cells(ix, sprList.Sheets("완료").Columns("사용량").Index).Value)
                    DPage += Val(sprList.Sheets("완료").Cells(ix, sprList.Sheets("완료").Columns("사용후폐기량").Index).Value)
                Next
                sprList.Sheets("완료").RowCount += 1
                Dim row As Integer = sprList.Sheets("완료").RowCount - 1
                ' The label cell spans from column 0 through the 총투 column, leaving the three
                ' quantity columns free for the sums.
                sprList.Sheets("완료").AddSpanCell(row, 0, 1, sprList.Sheets("완료").Columns("총투").Index + 1)
                sprList.Sheets("완료").Cells(row, 0).Value = "합계 = = = =>"
                sprList.Sheets("완료").Cells(row, sprList.Sheets("완료").Columns("사용량").Index).Value = SaleQ
                sprList.Sheets("완료").Cells(row, sprList.Sheets("완료").Columns("사용후폐기량").Index).Value = DPage
                sprList.Sheets("완료").Cells(row, sprList.Sheets("완료").Columns("투약수량").Index).Value = SaleQ + DPage
                sprList.Sheets("완료").Cells(row, 0, row, sprList.Sheets("완료").ColumnCount - 1).BackColor = Color.Beige
                sprList.Sheets("완료").Cells(row, 0, row, sprList.Sheets("완료").ColumnCount - 1).Font = New Font(sprList.Sheets("완료").FpSpread.Font, FontStyle.Bold)
                sprList.Sheets("완료").Cells(row, 0, row, sprList.Sheets("완료").ColumnCount - 1).ForeColor = Color.Blue
                If sprList.Sheets("완료").RowCount > 0 Then BorderSet(sprList.Sheets("완료"), sprList.Sheets("완료").RowCount - 1, 0, sprList.Sheets("완료").RowCount - 1, sprList.Sheets("완료").ColumnCount - 1, New FarPoint.Win.ComplexBorderSide(Color.FromArgb(150, 192, 255), 1), False, False, False, True)
            End If
        End If
        ' The DataTable is disposed and the UI state set at the start is restored.
        Rdr.Dispose()
        Rdr = Nothing
        CtrlEabled(True, btnSearch)
        BarVisible(False)
        Searching = False
    End Sub
End Class
