Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.Model

Partial Public Class frmToyakBogo
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Clicking a prescription row loads the lots that can cover it into sprYsListSub. The total,
    ''' the selection and the lot grid are reset first, so every early exit below leaves no row
    ''' selected and an empty lot grid.
    ''' </summary>
    Private Sub sprYsList_CellClick(sender As Object, e As CellClickEventArgs) Handles sprYsList.CellClick
        Dim jyR As jyRecord = New jyRecord
        TotalAmount = 0
        SelectedRow = -1
        sprYsListSub.Sheets(0).RowCount = 0

        With sprYsList.Sheets(0)
            If .RowCount = 0 Then Exit Sub

            ' A row whose tag is not a jyRecord keeps the new empty record.
            If TypeOf .Cells(e.Row, 0).Tag Is jyRecord Then jyR = .Cells(e.Row, 0).Tag

            If Trim(jyR.ysCode) = "" Then Exit Sub
            ' The prescription's total becomes the target that LabelSet and the used-amount
            ' autofill compare against.
            TotalAmount = jyR.TotalAmount

        End With

        Dim dt_ds As DataTable
        Dim sql As String

        ' The result is placed straight inside the IN (...) list below, so it must already be a
        ' comma-separated list of SQL values.
        Dim ysCode As String = Get_PrdCodes(yCodeSeek(jyR.ysCode, Format(dtiYmd.Value, "yyyyMMdd"), ""), "")

        ' Stock is summed per storage, code, lot and serial number. BINARY makes the grouping and
        ' ordering of lot and serial numbers byte-wise, so values that differ only in letter case
        ' stay separate lots. Rows with dpl_dc '1' are left out.
        sql = "SELECT dpl_auto, dpl_ycode, dpl_code, dpl_storage, dpl_jejono, dpl_ilno, dpl_yscode, " & vbCrLf &
                " dpl_myung, dpl_special, dpl_prdusu, dpl_prdudanwi, dpl_prdnsu, dpl_prdndanwi, dpl_validity, " & vbCrLf &
                " SUM(ROUND(dpl_inamount, 4)) suminamount, dm_ymd, dm_indate " &
                "FROM drugproductlist, drugmanagement " & vbCrLf &
                " WHERE dpl_userno = dm_userno " & vbCrLf &
                " AND dpl_saup = '" & LogR.Saup & "' " & vbCrLf &
                " AND dpl_code IN (" & ysCode & ") " & vbCrLf &
                " AND dpl_dc <> '1' " & vbCrLf &
                " GROUP BY dpl_storage, dpl_code, BINARY(dpl_jejono), BINARY(dpl_ilno) " & vbCrLf &
                " ORDER BY dpl_storage, dpl_code, BINARY(dpl_jejono), BINARY(dpl_ilno) "
        dt_ds = My_SELECT(Connection, sql, WSREC.DBDir)

        ' With no stock rows, SelectedRow stays -1 and the lot grid stays empty.
        If dt_ds.Rows.Count = 0 Then
            dt_ds = Nothing
            Exit Sub
        End If

        Dim dicST As Dictionary(Of String, String) = DicStorageSetting(LogR)

        '사용량
        Dim UseSpr As SheetView = sprYsListSub.Sheets(0)
        ' Rows are sized for every query row at first. Rows skipped below are trimmed at the end.
        UseSpr.RowCount = dt_ds.Rows.Count

        Dim Lotlis As New List(Of DrugProductRecord)  '-- 가져온 데이터를 제품코드-제조번호 단위로 리스트업해 저장한 리스트
        Dim rowNum As Integer = 0

        ' Only lots with a positive summed stock are kept.
        For Each dr_ds As DataRow In dt_ds.Select("suminamount > 0") ''재고량이 마이너스인 경우는 제외
            Dim rLot As DrugProductRecord = New DrugProductRecord
            rLot.SumInamount = Val(dr_ds("suminamount") & "") '재고량
            rLot.dmIndate = Trim(dr_ds("dm_indate") & "") '입고일자
            rLot.Code = Trim(dr_ds("dpl_code") & "")
            rLot.Storage = Trim(dr_ds("dpl_storage") & "")
            rLot.JejoNo = Trim(dr_ds("dpl_jejono") & "")
            rLot.ilNo = Trim(dr_ds("dpl_ilno") & "")
            rLot.yCode = Trim(dr_ds("dpl_ycode") & "")
            rLot.Myung = Trim(dr_ds("dpl_myung") & "")
            rLot.Special = Trim(dr_ds("dpl_special") & "")
            rLot.PrdUSu = Val(dr_ds("dpl_prdusu") & "")
            rLot.PrdUDanwi = Trim(dr_ds("dpl_prdudanwi") & "")
            rLot.PrdNSu = Val(dr_ds("dpl_prdnsu") & "")
            rLot.PrdNDanwi = Trim(dr_ds("dpl_prdndanwi") & "")
            rLot.Validity = Trim(dr_ds("dpl_validity") & "") '유효기간
            rLot.dmYmd = Trim(dr_ds("dm_ymd") & "") '장부 등록일자
            ' Each lot carries the clicked prescription record. btnLineAdd and the check-box
            ' handler read its dose fields and ysCode from here.
            rLot.JyR = jyR
            Lotlis.Add(rLot)
        Next

        '총약품 재고량에서 전에 사용한 마약을 마이너스 해주고 리스트 업 한다
        Dim naganLotlis As New List(Of DrugProductRecord)
        ' Lots are ordered by storage, then book date, then in-date, then ascending stock within
        ' each in-date. The smallest remainders come first, so they are offered and used up first.
        ' Keys compare as strings.
        For Each keyPos As IGrouping(Of String, DrugProductRecord) In Lotlis.GroupBy(Function(t) t.Storage).OrderBy(Function(t) t.Key)
            ' 저장소 별 아이템 추가 
            For Each keyYmd As IGrouping(Of String, DrugProductRecord) In keyPos.GroupBy(Function(t) t.dmYmd).OrderBy(Function(t) t.Key)
                '입고일 별 아이템 추가 '입고일 순서대로 총 약품 먼저 배당하기 위해(제일 우측 소숫점 아이템부터 먼저 추가)
                For Each keydmIndate As IGrouping(Of String, DrugProductRecord) In keyYmd.GroupBy(Function(t) t.dmIndate).OrderBy(Function(t) t.Key)
                    For Each lot As DrugProductRecord In keydmIndate.OrderBy(Function(t) t.SumInamount)
                        'lot(제품코드+제조번호+일련번호+저장소)별 아이템 추가 ' 가나다 순으로 추가
                        naganLotlis.Add(lot)
                    Next
                Next
            Next
        Next

        Lotlis.Clear()
        Lotlis = Nothing

        For xx As Integer = 0 To naganLotlis.Count - 1
            Dim dm As DrugProductRecord = naganLotlis(xx)

            ' The same key format as btnLineAdd's DicKey. DicPrd holds what earlier added rows
            ' already took from each lot. Example: summed stock 10 with 2.5 already taken shows
            ' 7.5. With 10 taken, the lot is skipped.
            Dim key As String = dm.Code & dm.JejoNo & dm.ilNo & dm.Storage
            If key <> "" Then
                Dim OpenN As Decimal = 0
                If DicPrd.TryGetValue(key, OpenN) Then

                    dm.SumInamount -= OpenN

                    If dm.SumInamount <= 0 Then
                        Continue For
                    End If
                End If
            End If

            ' btnLineAdd reads this tag back as the row's product record.
            UseSpr.Cells(rowNum, 0).Tag = dm
            SpreadChkCell(UseSpr.Cells(rowNum, 0), TrueImg, FalseImg)

            UseSpr.Cells(rowNum, UseSpr.Columns("저장소").Index).Value = DicStorageText(dicST, dm.Storage)
            UseSpr.Cells(rowNum, UseSpr.Columns("제품코드").Index).Value = dm.Code
            UseSpr.Cells(rowNum, UseSpr.Columns("제조번호").Index).Value = dm.JejoNo
            UseSpr.Cells(rowNum, UseSpr.Columns("일련번호").Index).Value = dm.ilNo
            UseSpr.Cells(rowNum, UseSpr.Columns("제품명").Index).Value = dm.Myung
            UseSpr.Cells(rowNum, UseSpr.Columns("재고량").Index).Value = dm.SumInamount
            ' Used and discarded start at 0. They are filled when the row's check box is ticked.
            UseSpr.Cells(rowNum, UseSpr.Columns("사용량").Index).Value = 0
            UseSpr.Cells(rowNum, UseSpr.Columns("폐기량").Index).Value = 0
            ' Validity is formatted as a number, so 20251231 shows as 2025-12-31.
            UseSpr.Cells(rowNum, UseSpr.Columns("유효기간").Index).Value = Format(Val(dm.Validity), "0000-00-00")

            rowNum += 1
        Next

        ' Skipped lots leave blank rows at the end, and this cuts the grid back to the last row
        ' holding data.
        UseSpr.RowCount = UseSpr.GetLastNonEmptyRow(NonEmptyItemFlag.Data) + 1
        UseSpr = Nothing

        dt_ds = Nothing
        ' The selection is set only after a successful load. btnLineAdd removes this row from
        ' sprYsList.
        SelectedRow = e.Row

        LabelSet()
    End Sub

    ''' <summary>
    ''' Sums used and discarded amounts over checked rows into the ByRef arguments and returns their
    ''' total. Example: rows with 2 + 0.5 and 1 + 0 give OutSum 3, DsSum 0.5 and a result of 3.5. An
    ''' empty grid gives 0.
    ''' </summary>
    Private Function Get_inAmount(Optional ByRef OutSum As Decimal = 0, Optional ByRef DsSum As Decimal = 0) As Decimal
        OutSum = 0
        DsSum = 0

        With sprYsListSub.Sheets(0)
            For ixRow As Integer = 0 To .RowCount - 1
                ' An unset check-box value also compares equal to False, so such rows count as
                ' unchecked.
                If .Cells(ixRow, 0).Value = False Then Continue For
                OutSum += Val(.Cells(ixRow, .Columns("사용량").Index).Value)
                DsSum += Val(.Cells(ixRow, .Columns("폐기량").Index).Value)
            Next
        End With

        Return OutSum + DsSum
    End Function

    ''' <summary>
    ''' Editing either the used or the discarded column recomputes that row's remaining stock.
    ''' Example: stock 5, used 4, discarded 1.5 shows -0.5.
    ''' </summary>
    Private Sub sprYsListSub_EditChange(sender As Object, e As EditorNotifyEventArgs) Handles sprYsListSub.EditChange
        With sprYsListSub.Sheets(0)
            Dim rAmt As Decimal = Val(.Cells(e.Row, .Columns("재고량").Index).Value) '재고량
            Dim uAmt As Decimal = Val(.Cells(e.Row, .Columns("사용량").Index).Value) '사용량
            Dim dAmt As Decimal = Val(.Cells(e.Row, .Columns("폐기량").Index).Value) '폐기량

            Select Case e.Column
                Case .Columns("사용량").Index, .Columns("폐기량").Index
                    .Cells(e.Row, .Columns("잔여재고량").Index).Value = rAmt - (uAmt + dAmt)
            End Select

            LabelSet()

            ' The add button follows only the row just edited. Any row whose used plus discarded
            ' exceeds its stock disables it.
            If rAmt < uAmt + dAmt Then
                btnLineAdd.Enabled = False
            Else
                btnLineAdd.Enabled = True
            End If
        End With
    End Sub

    ''' <summary>
    ''' Colours the info label against the prescription total: blue when the entered amounts exceed
    ''' it, green when equal, red when below.
    ''' </summary>
    Private Sub LabelSet()
        Const Msg1 As String = "  ▣ 제품을 선택후 사용할 제품을 선택하여 추가 후 보고해 주세요."
        Const Msg2 As String = "  ▣ 제품 사용량 및 폐기량을 입력후 추가버튼을 눌러주세요."
        Dim PutAmount As Decimal
        Dim PutAmount1 As Decimal = 0
        Dim PutAmount2 As Decimal = 0

        PutAmount = Get_inAmount(PutAmount1, PutAmount2)

        If PutAmount > TotalAmount Then
            lblInfo.ForeColor = Color.Blue
        ElseIf PutAmount = TotalAmount Then
            lblInfo.ForeColor = Color.Green
        Else
            lblInfo.ForeColor = Color.Red
        End If

        ' With no selected row, only the instruction text is shown, without amounts.
        If SelectedRow = -1 Then
            lblInfo.Text = Msg1
        Else
            lblInfo.Text = Msg2 & " (제품사용량: " & PutAmount & " / " & TotalAmount & ")"
        End If

    End Sub

    ''' <summary>
    ''' Returns the ys_amp value of the first matching row, or "0" when the drug is not found. The
    ''' caller treats "1" as an ampoule.
    ''' </summary>
    Private Function AmpSeek(ysCode As String) As String
        Dim rStr As String
        Dim sql As String = String.Format(" SELECT ys_amp FROM ys WHERE ys_code = '{0}' ", ysCode)
        Dim dt As DataTable = My_SELECT(Connection, sql, WSREC.DBDir)

        If dt.Rows.Count <> 0 Then
            rStr = dt.Rows(0)("ys_amp")
        Else
            rStr = "0"
        End If

        Return rStr
    End Function

    ''' <summary>
    ''' Ticking a lot's check box fills in its used amount from what the prescription still needs.
    ''' Unticking resets the row.
    ''' </summary>
    Private Sub sprYsListSub_ButtonClicked(sender As Object, e As EditorNotifyEventArgs) Handles sprYsListSub.ButtonClicked
        With sprYsListSub.Sheets(0)
            If .RowCount = 0 OrElse e.Column <> 0 Then Exit Sub

            If .Cells(e.Row, 0).Value = True Then

                ' The tag was set when the lot grid was filled, so it is a DrugProductRecord.
                Dim jyR As jyRecord = CType(.Cells(e.Row, 0).Tag, DrugProductRecord).JyR

                Dim ysCode As String = jyR.ysCode  '마약제품 약품코드
                Dim ampYN As String = AmpSeek(ysCode) '앰플여부
                Dim QtyAmt As Decimal = 0 '수량
                ' Only the used sum is taken. This row was just ticked, but its used amount is
                ' still 0, so QtyAmt reflects the other checked rows.
                Get_inAmount(QtyAmt)
                Dim jjAmt As Decimal = Val(.Cells(e.Row, .Columns("재고량").Index).Value) '재고량
                Dim remAmt As Decimal = RoundD(TotalAmount - QtyAmt, 4, False, "")  '잔여량
                Dim remAmt2 As Decimal = RoundD(jjAmt, 4, False, "") '잔여량

                .Cells(e.Row, .Columns("사용량").Index, e.Row, .Columns("폐기량").Index).Locked = False

                ' When the lot covers the remainder, it supplies exactly that. Example: total 2.3,
                ' others 1, stock 5 gives used 1.3. For an ampoule, discarded is ceil(1.3) - 1.3 =
                ' 0.7, leaving 3.0.
                If TotalAmount - QtyAmt <= jjAmt Then
                    .Cells(e.Row, .Columns("사용량").Index).Value = RoundD(TotalAmount - QtyAmt, 4, False, "")
                    If ampYN = "1" Then
                        .Cells(e.Row, .Columns("폐기량").Index).Value = Math.Ceiling(remAmt) - remAmt
                    Else
                        .Cells(e.Row, .Columns("폐기량").Index).Value = 0
                    End If
                    .Cells(e.Row, .Columns("잔여재고량").Index).Value = RoundD(jjAmt - (Val(.Cells(e.Row, .Columns("사용량").Index).Value) + Val(.Cells(e.Row, .Columns("폐기량").Index).Value)), 4, False, "")
                Else
                    .Cells(e.Row, .Columns("사용량").Index).Value = RoundD(jjAmt, 4, False, "")
                    If ampYN = "1" Then
                        .Cells(e.Row, .Columns("폐기량").Index).Value = Math.Ceiling(remAmt2) - remAmt2
                    Else
                        .Cells(e.Row, .Columns("폐기량").Index).Value = 0
                    End If
                    .Cells(e.Row, .Columns("잔여재고량").Index).Value = 0
                End If

                .Cells(e.Row, .Columns("사용량").Index).BackColor = Color.FromArgb(255, 220, 255)
                .Cells(e.Row, .Columns("사용량").Index).ForeColor = Color.Blue
                .Cells(e.Row, .Columns("폐기량").Index).BackColor = Color.FromArgb(220, 220, 255)
                .Cells(e.Row, .Columns("폐기량").Index).ForeColor = Color.Red
                .Cells(e.Row, .Columns("잔여재고량").Index).BackColor = Color.FromArgb(220, 220, 220)

            Else
                ' Unticking locks and zeroes the amounts, so Get_inAmount and btnLineAdd ignore
                ' the row.
                .Cells(e.Row, .Columns("사용량").Index, e.Row, .Columns("폐기량").Index).Locked = True
                .Cells(e.Row, .Columns("사용량").Index, e.Row, .Columns("폐기량").Index).Value = 0
                .Cells(e.Row, .Columns("잔여재고량").Index).Value = Nothing
                .Cells(e.Row, .Columns("사용량").Index, e.Row, .Columns("잔여재고량").Index).BackColor = Nothing
                .Cells(e.Row, .Columns("사용량").Index, e.Row, .Columns("잔여재고량").Index).ForeColor = Nothing
            End If


        End With

        ' Refreshes the label so it shows the new checked totals.
        LabelSet()
    End Sub

End Class
