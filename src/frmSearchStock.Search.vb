' Builds a drug stock lookup form that lists product lots in a spread sheet, either as local
' receipt/issue totals up to a chosen time or as NIMS stock compared against local stock, with a
' per-code subtotal row after each group. The constructor and Load prepare the panels, combos and
' labels; FormShowEvent or the Search button and Enter key then call Searching, which picks
' ListLoad or the expected-dosing load by tab. ListLoad shares the form-level SearchCancel flag
' with EnableEvent and FormClosed, so a long load that pumps messages can be stopped by closing
' the form. Double-clicking a row opens either a lot detail form or the expected-dosing view,
' based on the record stored in the row's first cell tag.
Imports DevComponents.DotNetBar
Imports FarPoint.Win.Spread

Partial Public Class frmSearchStock
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Becomes True only at the end of the Load handler.
    ''' </summary>
    Private FormLoadChk As Boolean = False
    ''' <summary>
    ''' Cancel flag polled by ListLoad's loops after each DoEvents; EnableEvent(False) clears it
    ''' when a load starts, and FormClosed sets it so a running load stops at its next row.
    ''' </summary>
    Private SearchCancel As Boolean = False

    Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' 컨트롤들의 전체 선택 및 커서 맨뒤로 설정
        SelectAllnCursor(Me)

        ' Both lists start empty and are filled only by ListLoad or the expected-dosing load.
        Me.sTab.SelectedTabIndex = 0
        Me.sprList.Sheets(0).RowCount = 0
        Me.sprListToBe.Sheets(0).RowCount = 0

        ' The three panels are moved into pnlTop and each docked left, so the order they are added
        ' in decides their left-to-right placement.
        pnlTop.Controls.Add(pnlWonneYmd)
        pnlWonneYmd.Dock = DockStyle.Left
        pnlTop.Controls.Add(pnlNimsYmd)
        pnlNimsYmd.Dock = DockStyle.Left
        pnlTop.Controls.Add(pnlStorage)
        pnlStorage.Dock = DockStyle.Left

        ' Tempering Loading : 날짜 콤보박스 설정
        DateTimeInputSetting()

        '20211026 수정교육사항
        ' 재고조사표  옵션(1:사용, 공란:사용안함)
        If WSREC.DrugBogoGubun = "1" Then
            ' With this option set to "1", the later-dosing tab and the two dosing/in-house stock
            ' columns are hidden and the form is narrowed by 120 pixels to drop the freed space.
            Me.sTabiLater.Visible = False
            With Me.sprList.Sheets(0)
                .Columns("투약예정량").Visible = False
                .Columns("원내재고량").Visible = False
            End With
            '실제 Width 조절
            Me.Width = Me.Width - 120
        End If
    End Sub

    Private Sub frmSearchStock_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Raised before Dispose so a ListLoad loop still running inside DoEvents sees the flag and
        ' exits instead of writing to a disposed sheet.
        SearchCancel = True

        Me.Dispose()
    End Sub

    Private Sub frmSearchStock_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' 병동 콤보박스 설정
        WardComboset(cmbWard)

        ' 날짜 라벨 설정
        Dim SearchDay As Date = Now.AddDays(1)
        ' The label shows tomorrow through the same day three months later, both in year-month-day
        ' form.
        Me.lblGigan.Text = "◎ 조회기간: " & Format(SearchDay, "yyyy년 MM월 dd일") & " ~ " & Format(SearchDay.AddMonths(3), "yyyy년 MM월 dd일")

        ' 조회구분
        Me.lblGubun.Text = "◎ 조회구분: " & IIf(WSREC.YakukYn = True, "약국데이터", "진료데이터")

        Me.FormLoadChk = True
    End Sub

    Private Sub frmSearchStock_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        Me.Activate()

    End Sub

    ''' <summary>
    ''' Fills the storage combo, selects the given storage if one is passed, copies the optional
    ''' product, lot, serial and name filters into a record and runs ListLoad with them.
    ''' </summary>
    Friend Sub FormShowEvent(FrmModal As Boolean, Optional ByVal Storage As String = "", Optional ByVal ProductCode As String = "", Optional ByVal JejoNO As String = "", Optional ByVal ilNO As String = "", Optional ByVal Myung As String = "")

        Dim DplR As New DrugProductListRecord

        Comboset_StorageByOPENAPI(LogR.NimsKey, Me.cmbStorage, LogR.DrugNo, True, True, "")
        If Storage <> "" Then
            Me.cmbStorage.Text = TextSet_StorageByOPENAPI(LogR.NimsKey, LogR.DrugNo, Storage)
        End If

        DplR.Code = ProductCode
        DplR.JejoNO = Trim(JejoNO)
        DplR.ilNO = Trim(ilNO)
        DplR.Myung = Trim(Myung)
        ' StorageSeek is given the combo text and DplR.Storage; whatever DplR.Storage holds
        ' afterwards is the storage filter ListLoad applies.
        StorageSeek(Me.cmbStorage.Text, DplR.Storage, "")

        ' ShowDialog blocks until the form closes, so a modal caller must load the list first; a
        ' modeless form is shown first so the progress bar is visible while it loads.
        If FrmModal = True Then
            ListLoad(DplR)
            Me.ShowDialog()
        Else
            Me.Show()
            ListLoad(DplR)
        End If
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Call Searching()
    End Sub

    ''' <summary>
    ''' Tab 0 searches held stock by product code, lot, serial, storage and name; any other tab
    ''' searches expected dosing by name and computer code only.
    ''' </summary>
    Private Sub Searching()
        Dim dplR As New DrugProductListRecord

        '' 재고보유현황
        If sTab.SelectedTabIndex = 0 Then
            dplR.Code = Trim(Me.txtProductCode.Text)
            dplR.JejoNO = Trim(Me.txtJejono.Text)
            dplR.ilNO = Trim(Me.txtilNO.Text)
            dplR.Myung = Trim(Me.txtMyung.Text)
            StorageSeek(Me.cmbStorage.Text, dplR.Storage, "")
            ListLoad(dplR)

            '' 투약예정량
        Else
            dplR.Myung = Trim(Me.txtMyung1.Text)
            dplR.yCode = Trim(Me.txtYcode1.Text)

            ToyakExpectedListLoad(dplR)
        End If
    End Sub

    ''' <summary>
    ''' Called with False when a load starts and True when it ends: False disables the filter panel
    ''' and Search button, shows the progress bar and clears SearchCancel; True reverses this and
    ''' leaves SearchCancel set.
    ''' </summary>
    Private Sub EnableEvent(bool As Boolean)
        SearchCancel = bool

        Me.pnlTop2.Enabled = bool
        Me.btnSearch.Enabled = bool

        Me.Bar.Visible = IIf(bool = True, False, True)
        Me.Bar.Value = 0
        Me.Bar.Text = ""
    End Sub

    ''' <summary>
    ''' Fills sprList either from local stock records summed up to dtiYmd (past-date checkbox on) or
    ''' from NIMS stock, emitting a subtotal row each time the computer code changes; n is the next
    ''' sheet row to write and is shared with the tot and tot2 lambdas.
    ''' </summary>
    Private Sub ListLoad(dplR As DrugProductListRecord)
        Dim sSql As String = "", amount As Decimal = 0, seoulamount As Decimal = 0
        Dim n As Integer = 0
        Dim nimsTotal As Decimal = 0

        sprList.Sheets(0).RowCount = 0

        Dim inamount As Decimal, beforeYcode As String = ""
        Dim chkall As Boolean = chkAllStock.Checked
        Dim pastYmdChecked As Boolean = chkPastYmd.Checked

        ' Writes one subtotal row at row n for the code just finished, adding one row to the sheet
        ' and advancing n; an empty code (nothing seen yet) writes nothing.
        Dim tot = Sub(nimsamount As Decimal, jegoamount As Decimal, sumYcode As String)
                      If sumYcode = "" Then Return
                      Me.sprList.Sheets(0).RowCount += 1
                      Dim r As Integer
                      With Me.sprList.Sheets(0).Columns
                          ' Walks every column whose index lies between the product code and stock
                          ' columns; the label, expiry, NIMS and stock cells get values and all
                          ' others get "-".
                          For r = .Item("제품코드").Index To .Item("재고량").Index
                              Select Case r
                                  Case .Item("전산코드").Index
                                      Me.sprList.Sheets(0).Cells(n, r).Text = "소계"
                                      Me.sprList.Sheets(0).Cells(n, r).ForeColor = Color.Black
                                  Case .Item("유통기한").Index
                                      Me.sprList.Sheets(0).Cells(n, r).Text = sumYcode
                                  Case .Item("Nims재고량").Index
                                      Me.sprList.Sheets(0).Cells(n, r).Text = nimsamount
                                      Me.sprList.Sheets(0).Cells(n, r).ForeColor = Color.Black
                                  Case .Item("재고량").Index
                                      Me.sprList.Sheets(0).Cells(n, r).Text = jegoamount
                                      Me.sprList.Sheets(0).Cells(n, r).ForeColor = Color.Black
                                  Case Else
                                      Me.sprList.Sheets(0).Cells(n, r).Text = "-"
                              End Select
                          Next r
                      End With

                      ' 마지막 줄 회색으로 칠해주기
                      With Me.sprList.Sheets(0)
                          For i As Integer = 1 To .ColumnCount - 1
                              .Cells(n, i).BackColor = Color.Silver
                          Next i

                          ' Shades the row Silver on both sides of the receipt date column so the
                          ' subtotal stands out from lot rows.
                          .Cells(n, 0, n, .Columns("입고일자").Index - 1).BackColor = Color.Silver
                          .Cells(n, .Columns("입고일자").Index + 1, n, .ColumnCount - 1).BackColor = Color.Silver

                      End With
                      n += 1

                  End Sub

        ' Locks the controls and resets the cancel flag before any row is written.
        EnableEvent(False)

        With Me.sprList.Sheets(0)
            ' 수불 반영데이터
            If pastYmdChecked = True Then

                .RowCount = 0

                ' Sums receipt/issue quantities per product, case-sensitive lot and serial, and
                ' storage, for entries dated at or before dtiYmd and not marked with dc '1';
                ' HAVING drops lots that net to zero.
                sSql = " SELECT dpl_ycode, dpl_myung, dpl_code, dpl_jejono, dpl_ilno, dpl_storage, dpl_prdusu, dpl_prdnsu, dpl_special, dpl_validity, "
                sSql = sSql & " SUM(ROUND(dpl_inamount, 4)) suminamount FROM drugproductlist "
                ' The picker value is formatted down to the second so it compares as text against
                ' dpl_indate in the same yyyyMMddHHmmss layout.
                sSql = sSql & " WHERE dpl_indate <= '" & Format(Me.dtiYmd.Value, "yyyyMMddHHmmss") & "' "
                sSql = sSql & " AND dpl_saup = '" & SqlText(LogR.Saup) & "' "
                sSql = sSql & " AND dpl_dc <> '1' "
                If Trim(dplR.Code) <> "" Then sSql = sSql & " AND dpl_code = '" & SqlText(dplR.Code) & "' "
                If Trim(dplR.JejoNO) <> "" Then sSql = sSql & " AND dpl_jejono = '" & SqlText(dplR.JejoNO) & "' "
                If Trim(dplR.ilNO) <> "" Then sSql = sSql & " AND dpl_ilno = '" & SqlText(dplR.ilNO) & "' "
                If Trim(dplR.Storage) <> "" Then sSql = sSql & " AND dpl_storage = '" & SqlText(dplR.Storage) & "' "
                If Trim(dplR.Myung) <> "" Then sSql = sSql & " AND dpl_myung LIKE '%" & SqlText(dplR.Myung) & "%' "
                ' BINARY keeps lot and serial numbers that differ only in letter case in separate
                ' groups.
                sSql = sSql & " GROUP BY dpl_code, BINARY(dpl_jejono), BINARY(dpl_ilno), dpl_storage "
                sSql = sSql & " HAVING suminamount <> 0 "

                Dim dt As DataTable = My_SELECT(Connection, sSql, WSREC.DBDir)

                If dt.Rows.Count > 0 Then

                    Dim Dic_Storage As Dictionary(Of String, String) = DicStorageSetting(LogR)

                    For Each R As DataRow In dt.Rows
                        Application.DoEvents()
                        If SearchCancel = True Then
                            EnableEvent(True)
                            Exit Sub
                        End If

                        Dim dpR As New DrugProductListRecord

                        dplReadFromDT(R, dpR)

                        ' The sheet grows 100 rows at a time; the unused tail is trimmed after the
                        ' loop.
                        If n >= .RowCount Then .RowCount += 100

                        ' A subtotal is written whenever the computer code differs from the
                        ' previous row's, so rows of one code that are not adjacent get more than
                        ' one subtotal. seoulamount is never added to in this branch, so these
                        ' subtotals show 0 in the NIMS column.
                        If beforeYcode <> dpR.yCode Then
                            tot(seoulamount, amount, beforeYcode)
                            amount = 0
                        End If

                        Dim tR As New DrugProductRecord
                        tR.Code = dpR.Code
                        tR.Myung = dpR.Myung
                        tR.Storage = dpR.Storage
                        tR.JejoNo = dpR.JejoNO
                        tR.ilNo = dpR.ilNO

                        beforeYcode = dpR.yCode

                        ' The tag carries the identifying lot record that the double-click handler
                        ' reads to open the detail form.
                        .Cells(n, 0).Tag = tR

                        .Cells(n, .Columns("입고일자").Index).Value = getDmYmd(dpR.Code, dpR.JejoNO, dpR.ilNO, dpR.Storage, dpR.Validity)
                        .Cells(n, .Columns("전산코드").Index).Value = dpR.yCode
                        .Cells(n, .Columns("제품코드").Index).Value = dpR.Code
                        .Cells(n, .Columns("명칭").Index).Value = dpR.Myung
                        .Cells(n, .Columns("제조번호").Index).Value = dpR.JejoNO
                        .Cells(n, .Columns("일련번호").Index).Value = dpR.ilNO
                        .Cells(n, .Columns("저장소").Index).Value = DicStorageText(Dic_Storage, dpR.Storage)
                        .Cells(n, .Columns("중점").Index).Value = IIf(dpR.Special = "1", "중점관리대상", "일반관리대상")
                        ' Turns an eight-digit date into dashed form, e.g. 20251231 becomes
                        ' 2025-12-31.
                        .Cells(n, .Columns("유통기한").Index).Value = Format(Format(Val(dpR.Validity), "0000-00-00"), "")
                        .Cells(n, .Columns("재고량").Index).Value = R("suminamount")
                        amount += R("suminamount")

                        n += 1
                    Next R

                    tot(seoulamount, amount, beforeYcode)

                End If

            Else '' Nims 데이터
                ' Holds every NIMS row before filtering, so per-code NIMS totals can be taken over
                ' all of them.
                Dim nDrugProductList As New List(Of DrugProductRecord)

                ' Sums NIMS quantity over the unfiltered list for one code, so the subtotal's NIMS
                ' cell can include lots hidden by the filters or the zero-stock rule.
                Dim sumNsu = Function(sumYcode As String) As Decimal
                                 Return nDrugProductList.Where(Function(x) x.yCode = sumYcode).Sum(Function(x) x.NSu)
                             End Function

                ' Subtotal wrapper for the NIMS branch; its NIMS figure comes from sumNsu rather
                ' than from the second argument.
                Dim tot2 = Sub(sumAmount As Decimal, sumNims As Decimal, sumYcode As String)
                               If Not String.IsNullOrEmpty(sumYcode) Then
                                   tot(sumNsu(sumYcode), sumAmount, sumYcode)
                               End If
                           End Sub

                Dim filteredList As New List(Of DrugProductRecord)

                ' A Nothing result ends the load with the controls restored and the sheet left
                ' empty.
                Dim dtmpNimsList As DataTable = Get_StockInfo_pd_v1(LogR.NimsKey, "1", "1", "")
                If dtmpNimsList Is Nothing Then
                    EnableEvent(True)
                    Exit Sub
                End If

                ' sSql is still empty on this path, so the filter matches every row and only the
                ' sort by product, lot, serial, storage and expiry is applied.
                Dim orderRows As DataRow() = dtmpNimsList.Select(sSql, "PRDUCT_CD, MNF_NO, MNF_SEQ, STORGE_NO, DDLN_YM")

                Dim OrderRowsCount As Integer = orderRows.Length

                If OrderRowsCount = 0 Then
                    EnableEvent(True)
                    Exit Sub
                End If

                .RowCount = OrderRowsCount

                For i As Integer = 0 To OrderRowsCount - 1

                    Application.DoEvents()
                    If SearchCancel = True Then
                        EnableEvent(True)
                        Exit Sub
                    End If

                    Dim R As DataRow = orderRows(i)

                    Dim tdpR As New DrugProductRecord
                    Dim OpenApiR As New OpenAPIRecord

                    ' Each NIMS row is mapped to a product record, and its computer code is looked
                    ' up from the product code so rows can be grouped by it.
                    OpenAPIRead(R, OpenApiR, "stockinfo_pd_v1")
                    tdpR.Storage = OpenApiR.Storage
                    tdpR.StorageName = OpenApiR.StorageName
                    tdpR.Code = OpenApiR.Code
                    tdpR.Myung = OpenApiR.Myung
                    tdpR.JejoNo = OpenApiR.Jejono
                    tdpR.Validity = OpenApiR.Validity
                    tdpR.ilNo = OpenApiR.ilno
                    tdpR.USu = OpenApiR.USu
                    tdpR.Special = OpenApiR.Special
                    tdpR.PrdUSu = 1
                    tdpR.PrdUDanwi = OpenApiR.PrdUDanwi
                    tdpR.PrdNSu = OpenApiR.PrdNSu
                    tdpR.NSu = OpenApiR.Nsu
                    tdpR.PrdNDanwi = OpenApiR.PrdNDanwi
                    tdpR.JegoYm = OpenApiR.JegoYm
                    tdpR.yCode = yCodeSeek_prd(tdpR.Code, "")

                    nDrugProductList.Add(tdpR)

                    ' The filters are optional: an empty filter field matches anything, and the
                    ' name matches as a case-sensitive substring.
                    If Trim(dplR.Code) = "" OrElse Trim(dplR.Code) = tdpR.Code Then
                        If Trim(dplR.JejoNO) = "" OrElse Trim(dplR.JejoNO) = tdpR.JejoNo Then
                            If Trim(dplR.ilNO) = "" OrElse Trim(dplR.ilNO) = tdpR.ilNo Then
                                If Trim(dplR.Storage) = "" OrElse Trim(dplR.Storage) = tdpR.Storage Then
                                    If Trim(dplR.Myung) = "" OrElse tdpR.Myung.IndexOf(dplR.Myung) <> -1 Then
                                        ' 바 설정
                                        Bar.Value = Int((i + 1) / OrderRowsCount * 100)
                                        Bar.Text = "제품 검색 중.. (" & tdpR.Myung & ") " & Bar.Value & "%"
                                        inamount = Get_JegoSum(LogR.Saup, tdpR.Code, tdpR.JejoNo, tdpR.ilNo, tdpR.Storage)
                                        '' 전체재고가 0 이면 목록에 출력하지 않도록(단, 체크박스 클릭시 전체재고가  0 이라도 출력)
                                        If Not (chkall = False AndAlso tdpR.NSu = 0 AndAlso inamount = 0) Then
                                            tdpR.dmYmd = getDmYmd(tdpR.Code, tdpR.JejoNo, tdpR.ilNo, tdpR.Storage, tdpR.Validity)
                                            filteredList.Add(tdpR)
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next i

                ' Groups by computer code, falling back to product code when it is empty, keeping
                ' groups in first-seen order and sorting each by receipt date; dates that do not
                ' parse as yyyy-MM-dd sort last as Date.MaxValue.
                Dim sortList As List(Of DrugProductRecord) = filteredList.GroupBy(Function(x) If(Not String.IsNullOrEmpty(x.yCode), x.yCode, x.Code)) _
                    .SelectMany(Function(g) g.OrderBy(Function(x)
                                                          Dim parsed As Date
                                                          If Date.TryParseExact(x.dmYmd, "yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, parsed) Then
                                                              Return parsed
                                                          Else
                                                              Return Date.MaxValue
                                                          End If
                                                      End Function)).ToList()

                With sprList.Sheets(0)
                    .RowCount = sortList.Count

                    For i As Integer = 0 To sortList.Count - 1

                        Dim tdpR As DrugProductRecord = sortList(i)

                        ' On a code change the finished group's subtotal is written and the
                        ' running sums reset; groups with an empty code get no subtotal because
                        ' tot2 skips them.
                        If beforeYcode <> tdpR.yCode Then
                            tot2(amount, seoulamount, beforeYcode)

                            seoulamount = 0
                            amount = 0

                            nimsTotal = 0
                        End If

                        nimsTotal += tdpR.NSu
                        beforeYcode = tdpR.yCode

                        ' The list was already filtered, so these checks pass again; the pass
                        ' mainly refreshes progress and re-reads the local stock sum for each row.
                        If Trim(dplR.Code) = "" OrElse Trim(dplR.Code) = tdpR.Code Then
                            If Trim(dplR.JejoNO) = "" OrElse Trim(dplR.JejoNO) = tdpR.JejoNo Then
                                If Trim(dplR.ilNO) = "" OrElse Trim(dplR.ilNO) = tdpR.ilNo Then
                                    If Trim(dplR.Storage) = "" OrElse Trim(dplR.Storage) = tdpR.Storage Then
                                        If Trim(dplR.Myung) = "" OrElse tdpR.Myung.IndexOf(dplR.Myung) <> -1 Then
                                            ' 바 설정
                                            Bar.Value = Int((i + 1) / sortList.Count * 100)
                                            Bar.Text = "제품 검색 중.. (" & tdpR.Myung & ") " & Bar.Value & "%"
                                            inamount = Get_JegoSum(LogR.Saup, tdpR.Code, tdpR.JejoNo, tdpR.ilNo, tdpR.Storage)
                                            '' 전체재고가 0 이면 목록에 출력하지 않도록(단, 체크박스 클릭시 전체재고가  0 이라도 출력)
                                            If Not (chkall = False AndAlso tdpR.NSu = 0 AndAlso inamount = 0) Then
                                                tdpR.dmYmd = getDmYmd(tdpR.Code, tdpR.JejoNo, tdpR.ilNo, tdpR.Storage, tdpR.Validity)
                                                .Cells(n, 0).Tag = tdpR

                                                .Cells(n, .Columns("입고일자").Index).Value = tdpR.dmYmd
                                                .Cells(n, .Columns("전산코드").Index).Value = tdpR.yCode
                                                .Cells(n, .Columns("제품코드").Index).Value = tdpR.Code
                                                .Cells(n, .Columns("명칭").Index).Value = tdpR.Myung
                                                .Cells(n, .Columns("제조번호").Index).Value = tdpR.JejoNo
                                                .Cells(n, .Columns("일련번호").Index).Value = tdpR.ilNo
                                                .Cells(n, .Columns("저장소").Index).Value = tdpR.StorageName & " / " & tdpR.Storage
                                                .Cells(n, .Columns("중점").Index).Value = tdpR.Special
                                                .Cells(n, .Columns("유통기한").Index).Value = Format(Val(tdpR.Validity), "0000-00-00")
                                                .Cells(n, .Columns("Nims재고량").Index).Value = tdpR.NSu
                                                .Cells(n, .Columns("재고량").Index).Value = inamount
                                                ' Mismatched NIMS and local quantities are shown in
                                                ' red across the NIMS-to-stock cells.
                                                If tdpR.NSu <> Get_JegoSum(LogR.Saup, tdpR.Code, tdpR.JejoNo, tdpR.ilNo, tdpR.Storage) Then
                                                    .Cells(n, .Columns("Nims재고량").Index, n, .Columns("재고량").Index).ForeColor = Color.Red
                                                End If

                                                seoulamount += tdpR.NSu
                                                amount += inamount

                                                n += 1
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If

                    Next i

                    ' Writes the last group's subtotal, which the loop itself never reaches.
                    tot2(amount, seoulamount, beforeYcode)
                End With
            End If


            ' Cuts the sheet back to the last row holding data, removing blank rows left by the
            ' 100-row growth or the preset count.
            .RowCount = .GetLastNonEmptyRow(NonEmptyItemFlag.Data) + 1
        End With

        EnableEvent(True)

    End Sub

    ''' <summary>
    ''' Returns "" for Nothing, otherwise the value with MySQL special characters escaped, for use
    ''' inside the single-quoted literals built in this class.
    ''' </summary>
    Private Function SqlText(value As String) As String
        If value Is Nothing Then Return ""
        Return MySql.Data.MySqlClient.MySqlHelper.EscapeString(value)
    End Function

    ''' <summary>
    ''' Finds the management date of the matching lot by joining product and management rows on user
    ''' number, restricted to three mtcode values, and returns it dashed, or "" when no row matches.
    ''' </summary>
    Private Function getDmYmd(Code As String, Jejono As String, Ilno As String, Storage As String, Validity As String) As String

        Dim sSql As String = "", dm_ymd As String = ""

        sSql = " SELECT dm_ymd, dp_jejono, dp_ilno FROM drugproduct "
        sSql = sSql & " INNER JOIN drugmanagement "
        sSql = sSql & " ON dp_userno = dm_userno "
        sSql = sSql & " WHERE dp_saup = '" & SqlText(LogR.Saup) & "' "
        sSql = sSql & " AND dp_dc = '0' "
        sSql = sSql & " AND dp_code = '" & SqlText(Code) & "' "
        sSql = sSql & " AND dp_jejono = '" & SqlText(Jejono) & "' "
        sSql = sSql & " AND dp_ilno = '" & SqlText(Ilno) & "' "
        sSql = sSql & " AND dp_storage = '" & SqlText(Storage) & "' "
        sSql = sSql & " AND dp_mtcode IN ('0201', '0401', '1605')"
        '' 대소문자 구분
        sSql = sSql & " HAVING BINARY(dp_jejono) = '" & SqlText(Jejono) & "' "
        sSql = sSql & " AND BINARY(dp_ilno) = '" & SqlText(Ilno) & "' "

        Dim dt As DataTable = My_SELECT(Connection, sSql, WSREC.DBDir)

        If dt.Rows.Count > 0 Then
            ' Only the first returned row is used when several match.
            dm_ymd = Trim(dt.Rows(0)("dm_ymd") & "")
        End If

        dt = Nothing

        getDmYmd = IIf(dm_ymd = "", "", Format(Val(dm_ymd), "0000-00-00"))
    End Function

    ''' <summary>
    ''' Enter in any of the four filter boxes runs the same search as the Search button.
    ''' </summary>
    Private Sub txtYsCode_KeyDown(sender As Object, e As KeyEventArgs) Handles txtProductCode.KeyDown, txtilNO.KeyDown, txtJejono.KeyDown, txtMyung.KeyDown
        If e.KeyCode = Keys.Enter Then

            Call Searching()

        End If
    End Sub

    Private Sub sprList_CellDoubleClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprList.CellDoubleClick
        Dim dpR As New DrugProductRecord

        With Me.sprList.Sheets(0)
            If .RowCount = 0 Then Exit Sub
            ' Clicks on the column header are ignored.
            If e.ColumnHeader Then Exit Sub

            If TypeOf .Cells(e.Row, 0).Tag Is DrugProductRecord Then
                dpR = CType(.Cells(e.Row, 0).Tag, DrugProductRecord)
            End If

            ' Rows with no record tag, or a record whose Code is empty, fall back to the computer
            ' code in the row's cell and open the expected-dosing view for it.
            If Trim(dpR.Code) = "" Then

                Dim sYcode As String = Trim(.Cells(e.Row, .Columns("전산코드").Index).Value)
                If sYcode = "" Then Exit Sub

                Dim tdm As New clsDrugManagement

                tdm.ToyakExpectedLoad(LogR, sYcode)
            Else
                Dim sform As frmStockList = New frmStockList()

                ' The detail form's start and end dates are both set to this form's query time.
                sform.dtiSymd.Value = dtiYmd.Value
                sform.EndDateInput.Value = dtiYmd.Value
                sform.LogR = Me.LogR
                sform.ProductRecord = dpR

                sform.ShowDialog()
            End If

        End With
    End Sub

End Class
