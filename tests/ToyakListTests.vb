Imports DrugManagementVB
Imports FarPoint.Win.Spread

' The medication list (frmToyakList) and its dialogs, on the prescriptions of 2026-11-10 in
' tests/data/toyak.sql.
<Collection("Program")>
Public Class ToyakListTests

    ''' <summary>
    ''' The flag is shared by all the tests of the class, so the purchase is made at most once per
    ''' run.
    ''' </summary>
    Private Shared Bought As Boolean

    ' The stock the reports take from, bought once a run through the purchase report path the
    ' report windows use, so that the NIMS stand-in holds it too: midazolam lots T13LOT-A (30
    ' ampoules) and T13LOT-C serial T13SEQ1 (twice, with two expiry dates) in the safe S0002, the
    ' expired T13LOT-OLD in S0001, and alprazolam T13LOT-B (100 tablets) in S0002.
    Private Shared Sub Buy()
        ' Tests call Buy freely, and every call after the first successful one returns here.
        If Bought Then Return
        Dim LogR = ProgramFixture.Login()
        Ui.Run(Sub()
                   ' All five lots go on one purchase report from wholesaler W00000001, filed with
                   ' the login's key.
                   Dim dm As New DrugManagementRecord With {.Saup = "01", .Key = LogR.NimsKey, .Ymd = "20261101", .DrugNo = LogR.DrugNo, .Gubun = "PCM",
                       .UserNo = Get_UserNo("PCM", "01"), .RefUserNo = "", .BogoCode = "0", .Bigo = "", .SubulBigo = "", .BogoName = LogR.BogoName,
                       .BogoCompany = LogR.Company, .Name = LogR.Name, .Tel = LogR.Tel, .HpTel = LogR.HpTel, .OpDrugCompany = "샘플약품도매",
                       .OpDrugNo = "W00000001", .OpStorage = "S0001", .NimsID = LogR.NimsID, .InDate = Format(Now, "yyyyMMddHHmmss"), .Send = "1",
                       .ListDpR = New List(Of DrugProductRecord)}
                   ' Each string splits on spaces into storage, product code, lot, serial (an
                   ' underscore for none), expiry, units and yCode. The two T13LOT-C lines differ
                   ' only in expiry.
                   For Each L In {"S0002 8806521001504 T13LOT-A _ 20991231 3 T13Y001", "S0001 8806521001504 T13LOT-OLD _ 20260101 1 T13Y001",
                                  "S0002 8806521001302 T13LOT-B _ 20991231 1 T13Y002", "S0002 8806521001504 T13LOT-C T13SEQ1 20991231 1 T13Y001",
                                  "S0002 8806521001504 T13LOT-C T13SEQ1 20981231 1 T13Y001"}.Select(Function(x) Split(x))
                       ' The line number is the first 19 characters of the report number plus a
                       ' three-digit count. The first line gets 001, and the fifth gets 005.
                       Dim dp As New DrugProductRecord With {.UserNo = dm.UserNo, .UserLineNo = Mid(dm.UserNo, 1, 19) & Format(dm.ListDpR.Count + 1, "000"),
                           .Storage = L(0), .mtCode = "0201", .Code = L(1), .JejoNo = L(2), .ilNo = Replace(L(3), "_", ""), .Validity = L(4), .USu = Val(L(5)),
                           .yCode = L(6), .Barcode = ""}
                       ' The product name and the units are filled in from the product code, not
                       ' written out here.
                       yCodeSeek_prd(dp.Code, dp.Myung)
                       ReplaceProductDanwi(dp.Code, dp.PrdUDanwi, dp.PrdNDanwi, dp.PrdUSu, dp.PrdNSu)
                       dm.ListDpR.Add(dp)
                   Next
                   ' RND counts the lines, five here.
                   dm.RND = dm.ListDpR.Count
                   ' The report is inserted first, then sent, saved, and its check entry updated,
                   ' in that order.
                   Insert_DrugManagement(dm, 1)
                   If Not modXML.MakeBogoXml(LogR.NimsKey, LogR.NimsEncKey, dm, Drawing.Rectangle.Empty, True) Then Throw New Exception("purchase report refused: " & Ui.Shown.Last())
                   DrugMSave(dm)
                   modXML.DrugManageCheck_Update(dm, 0)
               End Sub)
        ' The flag is set only after every step succeeded, so a refused purchase is tried again by
        ' the next test that calls Buy.
        Bought = True
    End Sub

    ' The list of 2026-11-10 (on the UI thread), outpatients unless said, searched for the chart.
    Private Shared Function OpenList(Optional Chart As String = "", Optional Inpatient As Boolean = False) As frmToyakList
        ' The form is shown before its filters are set, and the search runs last, so the list
        ' reflects these filters.
        Dim f As New frmToyakList With {.LogR = ProgramFixture.Login()}
        f.Show()
        f.StartDatePicker.Value = New Date(2026, 11, 10)
        f.EndDatePicker.Value = New Date(2026, 11, 10)
        ' Both option buttons are set explicitly, so the patient type does not depend on which one
        ' the form checks first.
        f.optWe.Checked = Not Inpatient
        f.optIb.Checked = Inpatient
        f.txtChart.Text = Chart
        f.btnSearch.PerformClick()
        Return f
    End Function

    ' In frmToyakBogo: picks the prescribed ampoules (T13001), ticks the lot (which fills in the
    ' amounts) and adds it to the report.
    Private Shared Sub AddLot(b As frmToyakBogo, Lot As String)
        ' Column 0 of the prescription grid holds the prescribed code. Clicking it loads that
        ' product's lots into the grid below.
        Grid.Click(b.sprYsList, Grid.RowOf(b.sprYsList, 0, "T13001"), 0)
        Dim Sheet = b.sprYsListSub.Sheets(0)
        ' The lot row is found by the header 제조번호, not by a column number.
        Dim r = Grid.RowOf(Sheet, "제조번호", Lot)
        Sheet.Cells(r, 0).Value = True
        ' Setting the cell value alone does not raise the click event, so ButtonClicked is raised
        ' by hand for row r, column 0. That lets the form fill in the amounts before the line is
        ' added.
        Grid.Raise(b.sprYsListSub, "ButtonClicked", New EditorNotifyEventArgs(b.sprYsListSub, Nothing, r, 0))
        b.btnLineAdd.PerformClick()
    End Sub

    ' Reports the chart's prescription by hand: its 신규 button on the list opens frmToyakBogo.
    Private Shared Sub ReportByHand(Chart As String, Lot As String, Optional BeforeOK As Action(Of frmToyakBogo) = Nothing)
        ' Buy comes first, so the lot to tick is in stock when the dialog opens.
        Buy()
        ' The handler is set before the list's 신규 click below opens frmToyakBogo.
        Ui.Inside(Of frmToyakBogo)(Sub(b)
                                       AddLot(b, Lot)
                                       BeforeOK?.Invoke(b)
                                       b.btnOK.PerformClick()
                                   End Sub)
        Ui.Run(Sub()
                   Dim f = OpenList(Chart)
                   ' Row 0 is used, so the chart's search must list its prescription first. Once
                   ' the dialog returns, the list is closed.
                   Grid.Click(f.sprList, 0, f.sprList.ActiveSheet.Columns("신규").Index)
                   f.Close()
               End Sub)
    End Sub

    ' Ticks the charts' prescriptions on the list (the box stands on a prescription's first row)
    ' and reports them at once from the safe S0002.
    Private Shared Sub ReportBatch(ParamArray Charts() As String)
        Buy()
        ' The amount dialog appears when the batch button is clicked. FindString picks the first
        ' storage whose text starts with 마약류금고.
        Ui.Inside(Of frmToyakListAmount)(Sub(a)
                                             a.cmbStorage.SelectedIndex = a.cmbStorage.FindString("마약류금고")
                                             a.btnOK.PerformClick()
                                         End Sub)
        Ui.Run(Sub()
                   Dim f = OpenList()
                   With f.sprList.Sheets("미처리")
                       For r = 0 To .RowCount - 1
                           ' Column 2 holds the chart number. Only a row whose column 0 is a
                           ' checkbox is ticked, which limits each prescription to one tick.
                           If Charts.Contains(CStr(.Cells(r, 2).Value)) AndAlso TypeOf .Cells(r, 0).CellType Is CellType.CheckBoxCellType Then .Cells(r, 0).Value = True
                       Next
                   End With
                   ' The batch runs on the ticked rows and shows its per-chart results as
                   ' messages, which the tests read through ShownSince.
                   f.btnBatch.PerformClick()
                   f.Close()
               End Sub)
    End Sub

    Private Shared Function NimsStock(yCode As String) As Decimal
        ' The stock NIMS reports for the yCode under the login's key, read on the UI thread.
        Return Ui.Run(Function() GetNimsJegoByYcode(ProgramFixture.Login().NimsKey, yCode))
    End Function

    Private Shared Function Reports(Chart As String) As DataTable
        ' Rows come back in report-number order, and the tests read the first row as the original
        ' report and later rows as its change or cancel.
        Return My_SELECT(Connection, "SELECT * FROM drugmanagement WHERE dm_toyakuserno = '" & Chart & "' ORDER BY dm_userno")
    End Function

    Private Shared Function Reported(jyAuto As Integer) As String
        ' jy_etc18 of a prescription row reads 1 once it is reported and 0 after a cancel, as the
        ' tests below assert.
        Return CStr(ProgramFixture.Scalar("SELECT jy_etc18 FROM jinryo01.jy202611 WHERE jy_auto = " & jyAuto))
    End Function

    Private Shared Function ShownSince(Count As Integer) As String
        ' The messages are joined with line feeds, so a test can look for a substring or split
        ' them back apart.
        Return String.Join(vbLf, Ui.Shown.Skip(Count))
    End Function

    <Fact>
    Public Sub TheListShowsTheDaysPrescriptionsByPatientTypeWardAndChart()
        Ui.Run(Sub()
                   Dim f = OpenList()
                   Dim Sheet = f.sprList.ActiveSheet
                   Assert.Equal("미처리", Sheet.SheetName)
                   ' The row is found by the header 차트번호. RowOf gives -1 when no row holds the
                   ' chart, as with the inpatient 13000009 in this outpatient list.
                   Dim r = Grid.RowOf(Sheet, "차트번호", "13000003")
                   Assert.Equal("투약수동", Sheet.Cells(r, 3).Value)
                   Assert.Equal("20261110-00003", Sheet.Cells(r, 6).Value)
                   Assert.Equal("T13Y002", Sheet.Cells(r, 9).Value)
                   Assert.Equal("OK", Sheet.Cells(r, 11).Value)
                   Assert.Equal("NO", Sheet.Cells(Grid.RowOf(Sheet, "차트번호", "13000004"), 11).Value)
                   Assert.Equal(-1, Grid.RowOf(Sheet, "차트번호", "13000009"))

                   ' Inpatients of the ward T13 only.
                   f.optIb.Checked = True
                   f.cmbWard.SelectedValue = "T13"
                   f.btnSearch.PerformClick()
                   ' Only chart 13000009 is listed for ward T13.
                   Assert.Equal(1, Sheet.RowCount)
                   Assert.Equal("13000009", Sheet.Cells(0, 2).Value)
                   Assert.Equal("913/0101/01", Sheet.Cells(0, 7).Value)

                   ' Cancel when no search runs empties the list and the filters.
                   f.txtChart.Text = "13000009"
                   ' Cancel with no search running clears both the rows and the chart box.
                   f.btnCancel.PerformClick()
                   Assert.Equal(0, Sheet.RowCount)
                   Assert.Equal("", f.txtChart.Text)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub ReportingAPrescriptionByHandSendsItToNimsAndMarksItReported()
        Buy()
        ' NIMS stock is read before the report, so the drop it causes can be checked.
        Dim Stock = NimsStock("T13Y001")
        ReportByHand("13000001", "T13LOT-A", Sub(b)
                                                 Assert.Equal("투약일반", b.txtSuname.Text)
                                                 Assert.Equal("F20", b.txtSkCode.Text)
                                                 Assert.Equal("박티삼", b.txtDoctor.Text)
                                                 Assert.True(b.optJumin.Checked)
                                             End Sub)
        Dim dm = Reports("13000001")
        Assert.Equal(1, dm.Rows.Count)
        Assert.Equal("0", dm.Rows(0)("dm_bogocode"))
        Assert.Equal("2026111000001", dm.Rows(0)("dm_toyakgyobu"))
        ' Half an ampoule given, the other half of the ampoule thrown away.
        Assert.Equal("0.5000 0.5000 T13LOT-A", ProgramFixture.Scalar("SELECT CONCAT(dp_outamount, ' ', dp_dsamount, ' ', dp_jejono) FROM drugproduct WHERE dp_userno = '" & CStr(dm.Rows(0)("dm_userno")) & "'"))
        Assert.Equal("1", Reported(1300001))
        ' Half an ampoule given plus half thrown away takes a whole ampoule, so NIMS stock drops
        ' by 1.
        Assert.Equal(Stock - 1, NimsStock("T13Y001"))
        ' The report as the NIMS stand-in keeps it names the institution (setup 01/003).
        Dim Sent = IO.Directory.GetFiles(ProgramFixture.NimsReports).Select(Function(x) IO.File.ReadAllText(x)).Single(Function(x) x.Contains(CStr(dm.Rows(0)("dm_userno"))))
        Assert.Contains("<MDC_INSTT_NM><![CDATA[샘플의원]]></MDC_INSTT_NM>", Sent)
        ' Once the prescription is reported, searching its chart leaves the first sheet empty.
        Assert.Equal(0, Ui.Run(Function()
                                   Dim f = OpenList("13000001")
                                   f.Close()
                                   Return f.sprList.Sheets(0).RowCount
                               End Function))
    End Sub

    <Fact>
    Public Sub AForeignersRegistrationNumberIsReportedAsSuch()
        ReportByHand("13000007", "T13LOT-A", Sub(b)
                                                 Assert.True(b.optWeJumin.Checked)
                                                 Assert.Equal("8001075234567", b.txtToyakUserno.Text)
                                             End Sub)
        ' A report made with optWeJumin is saved with patient type 02.
        Assert.Equal("02", Reports("13000007").Rows(0)("dm_toyakyuhyung"))
    End Sub

    <Fact>
    Public Sub AnExpiredLotIsShownBeforeTheReportAndCancellingSavesNothing()
        Dim Count = Ui.Shown.Count
        ' The expired lot's check dialog opens before the report. Its first row shows the lot's
        ' expiry, and cancelling there stops the whole report.
        Ui.Inside(Of frmEdChk)(Sub(e)
                                   Assert.Equal("2026-01-01", e.sprED.Sheets(0).Cells(0, e.sprED.Sheets(0).Columns("유통기한").Index).Value)
                                   e.btnCancel.PerformClick()
                               End Sub)
        ReportByHand("13000008", "T13LOT-OLD")
        ' Ui.Shown also records dialogs by type name, which is how this assert sees that frmEdChk
        ' was opened.
        Assert.Contains("frmEdChk", ShownSince(Count))
        Assert.Equal(0, Reports("13000008").Rows.Count)
        ' NotEqual allows both 0 and no value, so the flag is only checked not to read 1.
        Assert.NotEqual("1", Reported(1300008))
    End Sub

    <Fact>
    Public Sub TheReportDialogRefusesTooLittleStockNoProductAndAnAlreadyReportedPrescription()
        Dim Count = Ui.Shown.Count
        ' 13000012 needs 100 ampoules; the lot holds fewer.
        ReportByHand("13000012", "T13LOT-A")
        Assert.Contains("투약량을 확인해주세요.", ShownSince(Count))
        Assert.Contains("보고할 제품을 등록해주세요.", ShownSince(Count))
        ' Another user reports 13000015 while the dialog is open.
        ReportByHand("13000015", "T13LOT-A", Sub(b) My_EXECUTE(Connection, "UPDATE jinryo01.jy202611 SET jy_etc18 = '1' WHERE jy_auto = 1300015"))
        Assert.Contains("이미 보고완료된 데이터가 존재합니다.", ShownSince(Count))
        ' Only the ampoule of 13000018 is added: a part report needs a reason.
        Ui.ExpectMessage(DialogResult.Yes)
        ReportByHand("13000018", "T13LOT-A")
        Assert.Contains("아직 등록되지 않은 제품이 존재합니다.", ShownSince(Count))
        Assert.Contains("사유를 입력하지 않으면 부분 보고를 할 수 없습니다.", ShownSince(Count))
        ' None of the three refused charts has a saved report.
        Assert.Equal(0, Reports("13000012").Rows.Count + Reports("13000015").Rows.Count + Reports("13000018").Rows.Count)
    End Sub

    <Fact>
    Public Sub AReportNimsCannotTakeIsNotSaved()
        Buy()
        ' URIR is kept in Saved so the Finally below can put it back even if the report throws.
        Dim Saved = URIR
        Dim Down = URIR
        ' Nothing is expected to listen on port 1 of the loopback address, so the send fails.
        Down.Upload = "http://127.0.0.1:1/api/upload_s.do"
        URIR = Down
        Try
            ReportByHand("13000014", "T13LOT-A")
        Finally
            URIR = Saved
        End Try
        Assert.Equal(0, Reports("13000014").Rows.Count)
        ' COUNT(*) comes back as a Long, hence 0L, and no check entry is left for the chart.
        Assert.Equal(0L, ProgramFixture.Scalar("SELECT COUNT(*) FROM drugmanagementcheck WHERE dm_chart = '13000014'"))
        Assert.NotEqual("1", Reported(1300014))
    End Sub

    <Fact>
    Public Sub AReportLeftUnfinishedIsCancelledBeforeTheNextOne()
        Buy()
        ' A report of 13000013 that was started but never finished stays pending.
        Dim LogR = ProgramFixture.Login()
        Dim UserNo = Ui.Run(Function()
                                ' This report has no product lines and is inserted without being
                                ' sent, which leaves it pending for the chart.
                                Dim dm As New DrugManagementRecord With {.Saup = "01", .Key = LogR.NimsKey, .Ymd = "20261110", .DrugNo = LogR.DrugNo, .Gubun = "MCM",
                                    .UserNo = Get_UserNo("MCM", "01"), .RefUserNo = "", .BogoCode = "0", .Bigo = "", .SubulBigo = "", .BogoName = LogR.BogoName,
                                    .BogoCompany = LogR.Company, .Name = LogR.Name, .Tel = LogR.Tel, .HpTel = LogR.HpTel, .ToyakGubun = "01", .ToyakYuhyung = "01",
                                    .ToyakChart = "13000013", .ToyakSuName = "미완보고", .InDate = Format(Now, "yyyyMMddHHmmss"), .Send = "1"}
                                Insert_DrugManagement(dm, 1, "13000013", "2", "11", "T13")
                                Return dm.UserNo
                            End Function)
        Dim Count = Ui.Shown.Count
        ' The check dialog lists the pending report number in column 9. Clicking column 11 of that
        ' row cancels it before the new report goes on.
        Ui.Inside(Of frmToyakCheck)(Sub(c)
                                        Assert.Equal(UserNo, c.sprList.Sheets(0).Cells(0, 9).Value)
                                        Grid.Click(c.sprList, 0, 11)
                                    End Sub)
        ReportByHand("13000013", "T13LOT-A")
        Assert.Contains("frmToyakCheck", ShownSince(Count))
        ' dm_dc = 1 on the pending report's check entry marks it as cancelled.
        Assert.Equal("1", ProgramFixture.Scalar("SELECT dm_dc FROM drugmanagementcheck WHERE dm_userno = '" & UserNo & "'"))
        Assert.Equal(1, Reports("13000013").Rows.Count)
    End Sub

    <Fact>
    Public Sub BatchReportsMatchedAutomaticPrescriptionsAndTellsWhyTheOthersWereNot()
        Buy()
        Dim Stock = NimsStock("T13Y001")
        Dim Count = Ui.Shown.Count
        ' Four charts are ticked: one matched prescription, one hand-picked, one unmatched and one
        ' short of stock. Each gets its own result line.
        ReportBatch("13000002", "13000003", "13000004", "13000012")
        Dim Shown = ShownSince(Count)
        Assert.Contains("frmToyakListAmount", Shown)
        Assert.Contains("2026-11-10 13000002 투약일괄 - 보고성공★", Shown)
        Assert.Contains("2026-11-10 13000003 투약수동 - 수동(사용자선택) 제품 포함 건", Shown)
        Assert.Contains("2026-11-10 13000004 투약미매칭 - 제품코드 매칭 필요", Shown)
        Assert.Contains("2026-11-10 13000012 재고부족 - 재고 수량 부족", Shown)
        ' 13000002's two lines are one report.
        Dim dm = Reports("13000002")
        Assert.Equal(1, dm.Rows.Count)
        ' The two prescription lines of 13000002 go on one report, so dm_rnd is 2.
        Assert.Equal(2, dm.Rows(0)("dm_rnd"))
        Assert.Equal(0, Reports("13000003").Rows.Count + Reports("13000004").Rows.Count + Reports("13000012").Rows.Count)
        ' Both prescription rows, 1300002 and 1300017, are marked reported by the single report.
        Assert.Equal("1 1", Reported(1300002) & " " & Reported(1300017))
        ' NIMS stock drops by 3 across the batch.
        Assert.Equal(Stock - 3, NimsStock("T13Y001"))
    End Sub

    <Fact>
    Public Sub ChangingASentReportReplacesItWithTheLotAndExpiryChosen()
        ReportBatch("13000005")
        Dim First = CStr(Reports("13000005").Rows(0)("dm_userno"))
        Dim Count = Ui.Shown.Count
        ' T13LOT-C was bought with two expiries, so the change asks which one to use and 20981231
        ' is chosen by its place in VList.
        Ui.Inside(Of frmValidityChoice)(Sub(v)
                                            v.lstValidity.SelectedIndex = v.VList.IndexOf("20981231")
                                            v.btnOK.PerformClick()
                                        End Sub)
        Ui.Inside(Of frmToyakChangeBogo)(Sub(c)
                                             Dim Sheet = c.sprUpdate.Sheets(0)
                                             Sheet.Cells(0, Sheet.Columns("제조번호").Index).Value = "T13LOT-C"
                                             Sheet.Cells(0, Sheet.Columns("일련번호").Index).Value = "T13SEQ1"
                                             ' Typing into the cells does not raise EditChange, so
                                             ' it is raised on the serial cell to make the form
                                             ' look up the expiry of the chosen lot and serial.
                                             Grid.Raise(c.sprUpdate, "EditChange", New EditorNotifyEventArgs(c.sprUpdate, Nothing, 0, Sheet.Columns("일련번호").Index))
                                             Assert.Equal("2098-12-31", Sheet.Cells(0, Sheet.Columns("유효기간").Index).Value)
                                             ' The first click has no reason and is refused, which
                                             ' gives the message checked below. The second click,
                                             ' with a reason, files the change.
                                             c.btnChangeBogo.PerformClick()
                                             c.txtBigo.Text = "제품 변경"
                                             c.btnChangeBogo.PerformClick()
                                         End Sub)
        Ui.Run(Sub()
                   Dim f = OpenList()
                   f.optOK.Checked = True
                   f.btnSearch.PerformClick()
                   Dim Sheet = f.sprList.ActiveSheet
                   Assert.Equal("완료", Sheet.SheetName)
                   ' The 변경 column of the completed row opens the change dialog. After it, the row
                   ' shows the new lot.
                   Grid.Click(f.sprList, Grid.RowOf(Sheet, "차트번호", "13000005"), Sheet.Columns("변경").Index)
                   Assert.Equal("T13LOT-C", Sheet.Cells(Grid.RowOf(Sheet, "차트번호", "13000005"), Sheet.Columns("제조번호").Index).Value)
                   f.Close()
               End Sub)
        Assert.Contains("변경사유를 입력해주세요.", ShownSince(Count))
        Dim dm = Reports("13000005")
        Assert.Equal(2, dm.Rows.Count)
        ' The original is state 2, changed, and the second report is code 2 referring to it.
        Assert.Equal("2", dm.Rows(0)("dm_bogostate"))
        Assert.Equal("2 " & First, dm.Rows(1)("dm_bogocode") & " " & dm.Rows(1)("dm_refuserno"))
        ' The change line holds the serial typed and the expiry chosen in frmValidityChoice.
        Assert.Equal("T13SEQ1 20981231", ProgramFixture.Scalar("SELECT CONCAT(dp_ilno, ' ', dp_validity) FROM drugproduct WHERE dp_userno = '" & CStr(dm.Rows(1)("dm_userno")) & "'"))
        Assert.Equal("1", Reported(1300005))
    End Sub

    <Fact>
    Public Sub CancellingASentReportWithdrawsItAndPutsThePrescriptionBack()
        Buy()
        Dim Stock = NimsStock("T13Y001")
        ReportBatch("13000006")
        Dim Count = Ui.Shown.Count
        ' The focus is read inside the handler, on the UI thread, while the dialog is still open.
        Dim Typing As Boolean
        Ui.Inside(Of frmToyakCancel)(Sub(c)
                                         ' The first click has no reason and is refused, and the
                                         ' reason box is meant to be left focused.
                                         c.btnCancelBogo.PerformClick()
                                         ' After the refusal the keyboard is back in the reason box.
                                         Typing = c.txtBigo.Focused
                                         c.txtBigo.Text = "처방 취소"
                                         c.btnCancelBogo.PerformClick()
                                     End Sub)
        Ui.Run(Sub()
                   Dim f = OpenList()
                   f.optOK.Checked = True
                   f.btnSearch.PerformClick()
                   Dim Sheet = f.sprList.ActiveSheet
                   ' The 취소 column opens the cancel dialog. Once the cancel is filed, the chart
                   ' leaves the completed list.
                   Grid.Click(f.sprList, Grid.RowOf(Sheet, "차트번호", "13000006"), Sheet.Columns("취소").Index)
                   Assert.Equal(-1, Grid.RowOf(Sheet, "차트번호", "13000006"))
                   f.Close()
               End Sub)
        Assert.Contains("취소사유를 입력해주세요.", ShownSince(Count))
        Assert.True(Typing)
        Dim dm = Reports("13000006")
        Assert.Equal("1", dm.Rows(0)("dm_bogostate"))
        Assert.Equal("1 처방 취소", dm.Rows(1)("dm_bogocode") & " " & dm.Rows(1)("dm_bigo"))
        ' The cancel puts the prescription flag back to 0, so the prescription can be reported
        ' again.
        Assert.Equal("0", Reported(1300006))
        ' The cancel gives the reported stock back, so NIMS stock ends where it started.
        Assert.Equal(Stock, NimsStock("T13Y001"))
    End Sub

    <Fact>
    Public Sub DisposalAfterUseListsWhatWasThrownAway()
        ReportByHand("13000011", "T13LOT-A")
        Dim Row = Ui.Run(Function()
                             Dim f = OpenList()
                             ' Each window is found in OpenForms by name as the previous button
                             ' opens it.
                             f.btnDis.PerformClick()
                             Dim Disposal = CType(Application.OpenForms("frmDisposal"), frmDisposal)
                             Disposal.btnDsamount.PerformClick()
                             Dim d = CType(Application.OpenForms("frmToyakDsamount"), frmToyakDsamount)
                             d.dtpSymd.Value = New Date(2026, 11, 10)
                             d.dtpEymd.Value = New Date(2026, 11, 10)
                             d.txtChart.Text = "13000011"
                             d.btnSearch.PerformClick()
                             Dim Sheet = d.sprDs.Sheets(0)
                             ' The first ten columns of the first row are joined with pipes, and
                             ' the row count is put in front.
                             Dim Text = String.Join("|", Enumerable.Range(0, 10).Select(Function(c) CStr(Sheet.Cells(0, c).Value)))
                             Text = Sheet.RowCount & " " & Text
                             d.Close() : Disposal.Close() : f.Close()
                             Return Text
                         End Function)
        ' The one row shows the half ampoule thrown away from T13LOT-A in S0002 when 13000011 was
        ' reported by hand.
        Assert.Equal("1 2026-11-10|폐기환자|8806521001504|T13Y001|샘플미다졸람주5mg|T13LOT-A||S0002|2099-12-31|0.5000", Row)
    End Sub

    <Fact>
    Public Sub ExpectedUseListsTheComingDosesOfTheDrug()
        Dim Rows As String = ""
        ' The handler is set before ToyakExpectedLoad opens the dialog. Rows is filled inside it
        ' and read after Ui.Run returns.
        Ui.Inside(Of frmToyakExpected)(Sub(x)
                                           Dim Sheet = x.sprList.Sheets(0)
                                           Dim r = Grid.RowOf(Sheet, "차트번호", "13000010")
                                           Rows = Sheet.Cells(r, Sheet.Columns("수진자명").Index).Value & " " & Sheet.Cells(r, Sheet.Columns("투여량").Index).Value
                                       End Sub)
        Ui.Run(Sub()
                   Dim Opener As New clsDrugManagement
                   Opener.ToyakExpectedLoad(ProgramFixture.Login(), "T13Y001")
               End Sub)
        ' The patient name and the dose, 3.0000, of chart 13000010 in the expected-use list.
        Assert.Equal("예정환자 3.0000", Rows)
    End Sub

    <Fact>
    Public Sub PatientLookUpPutsTheChosenPatientInTheChartBox()
        ' The handler searches by name, presses Enter and picks the first row found.
        Ui.Inside(Of frmInjukSearch)(Sub(s)
                                         s.txtSeek.Text = "투약미매칭"
                                         Grid.Key(s.txtSeek, Keys.Enter)
                                         Grid.Click(s.sprWj, 0, 0, True)
                                     End Sub)
        Dim Found = Ui.Run(Function()
                               Dim f = OpenList()
                               ' ButtonCustom2Click opens the patient search. The box then holds
                               ' the chart followed by the name in brackets, and the search still
                               ' finds that chart.
                               Grid.Raise(f.txtChart, "ButtonCustom2Click", EventArgs.Empty)
                               f.btnSearch.PerformClick()
                               Dim Text = f.txtChart.Text & " " & f.sprList.Sheets(0).RowCount & " " & CStr(f.sprList.Sheets(0).Cells(0, 2).Value)
                               f.Close()
                               Return Text
                           End Function)
        Assert.Equal("13000004 (투약미매칭) 1 13000004", Found)
    End Sub

    <Fact>
    Public Sub DrugCodeLookUpPutsTheChosenCodeInTheBoxAndTheListSumsItsDoses()
        ' The row is found by the header 전산코드.
        Ui.Inside(Of frmSearchYs)(Sub(s) Grid.Click(s.sprProduct, Grid.RowOf(s.sprProduct, "전산코드", "T13Y004"), 0, True))
        Dim Found = Ui.Run(Function()
                               Dim f = OpenList()
                               ' ButtonCustomClick opens the drug-code search, and the chosen code
                               ' is put in the box before the list is searched.
                               Grid.Raise(f.txtYCode, "ButtonCustomClick", EventArgs.Empty)
                               f.btnSearch.PerformClick()
                               Dim Sheet = f.sprList.Sheets(0)
                               Dim Text = f.txtYCode.Text & " " & Sheet.RowCount & " " & CStr(Sheet.Cells(0, 2).Value) & " " & CStr(Sheet.Cells(1, 0).Value)
                               f.Close()
                               Return Text
                           End Function)
        ' One prescription of T13Y004 is listed, followed by a row with the total dose.
        Assert.Equal("T13Y004 2 13000016 총 투여량: 2.0000", Found)
    End Sub

    <Fact>
    Public Sub TheButtonsOpenTheOtherWindowsAndPrintAndExcelOfTheList()
        Dim Count = Ui.Shown.Count
        ' No is queued as the answer to the print question, so nothing is printed.
        Ui.ExpectMessage(DialogResult.No)
        Dim Opened = Ui.Run(Function()
                                Dim f = OpenList()
                                Dim Names As New List(Of String)
                                For Each b In New Object() {f.btnBuy, f.btnNewBogo, f.btnOriginal, f.btnToyak, f.btnDis, f.btnDsNewBogo, f.btnStorage, f.btnStorageBogo,
                                                            f.btnYangDo, f.btnYangDoBogo, f.btnYangSu, f.btnYangsuBogo, f.btnMatchingYs, f.btnStock, f.btnReportDtl,
                                                            f.btnStockIoInfo_ft, f.btnPrint, f.btnExcel}
                                    ' The forms open before each click are kept, so only the
                                    ' windows that click opened are named and closed.
                                    Dim Before = Application.OpenForms.Cast(Of Form).ToList()
                                    b.PerformClick()
                                    ' ToList copies the new forms first, so closing them does not
                                    ' change OpenForms while it is looped over.
                                    For Each x In Application.OpenForms.Cast(Of Form).Except(Before).ToList()
                                        Names.Add(x.GetType().Name)
                                        x.Close()
                                    Next
                                Next
                                f.Close()
                                Return String.Join(" ", Names)
                            End Function)
        ' Between this list and the shown one below there are 18 entries, as many as the buttons
        ' clicked. btnYangDo and btnYangSu both open frmYangDo.
        Assert.Equal("frmBuy DrugProductForm frmDisposal frmDisposalBogo frmStorage frmYangDo frmYangDo frmSearchStock frmReportDtl frmStockIoInfo_ft", Opened)
        Dim Shown = ShownSince(Count).Split(vbLf)
        ' The print asks first (SpreadPrint); the Excel export asks for a file (SaveExcel).
        Assert.Equal({"frmBuyBogo", "frmOriginalBogo", "frmStorageBogo", "frmYangDoBogo", "frmYangSuBogo", "frmMatchingYs", "출력하시겠습니까?", "DialogForm"}, Shown)
    End Sub
End Class
