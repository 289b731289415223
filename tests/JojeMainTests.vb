Imports System.Reflection
Imports DrugManagementVB
Imports FarPoint.Win.Spread

' The dispensing window (frmJoje_Main) and its dialogs on the dispensings of 2024-06-10 in
' tests/data/joje.sql, reported to the NIMS stand-in.
<Collection("Program")>
Public Class JojeMainTests

#Region "Helpers"
    ' Opens the window as the start does (after closing one a test left open) on 2024-06-10.
    Private Shared Function Open() As frmJoje_Main
        ' frmMatchingYs, matching a product by its code, unmatches every other code of that product.
        Dim Data As String = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "joje.sql"))
        ' Only the first REPLACE INTO drugproductcode statement is cut out, from its start up to
        ' the next semicolon, and run again. Each window then opens on the product codes joje.sql
        ' sets.
        Dim At As Integer = Data.IndexOf("REPLACE INTO drugproductcode")
        My_EXECUTE(Connection, Data.Substring(At, Data.IndexOf(";", At) - At))
        ' Windows left open by an earlier test are closed first. The new window gets its login
        ' through the initializer, which runs before Show. The same day is set as start and end
        ' before the search fills the lists.
        Return Ui.Run(Function()
                          For Each Old In Application.OpenForms.OfType(Of frmJoje_Main).ToList()
                              Old.Close()
                          Next
                          Dim f As New frmJoje_Main With {.LogR = ProgramFixture.Login()}
                          f.Show()
                          f.dtpSymd.Value = New Date(2024, 6, 10)
                          f.dtpEymd.Value = New Date(2024, 6, 10)
                          f.btnListSearch.PerformClick()
                          Return f
                      End Function)
    End Function

    ''' <summary>
    ''' Reads a cell by the column's tag or label rather than by its index.
    ''' </summary>
    Private Shared Function Cell(Spr As FpSpread, Row As Integer, Column As String) As String
        Return CStr(Spr.Sheets(0).Cells(Row, Spr.Sheets(0).Columns(Column).Index).Value)
    End Function

    ' Picks the prescription in the list as a click on its row does.
    Private Shared Sub Pick(f As frmJoje_Main, Gyobu As String, Optional Spr As FpSpread = Nothing)
        ' The main list is used unless another grid, such as the DC list, is passed.
        Spr = If(Spr, f.sprList)
        Grid.Click(Spr, Grid.RowOf(Spr, "처방전발급번호", Gyobu), 0)
    End Sub

    ' Ticks the lot in the stock list as a click on its box does.
    Private Shared Sub TickLot(f As frmJoje_Main, Lot As String)
        ' The cell is set to True before ButtonClicked is raised, as a real click changes the box
        ' first. The window then fills in the lot's used amount, which the hand-added-line test
        ' checks as 3.
        Dim r As Integer = Grid.RowOf(f.sprJegoList, "제조번호", Lot)
        f.sprJegoList.Sheets(0).Cells(r, 0).Value = True
        Grid.Raise(f.sprJegoList, "ButtonClicked", New EditorNotifyEventArgs(f.sprJegoList, Nothing, r, 0))
    End Sub

    ''' <summary>
    ''' Picks the prescription, fills its report lines from stock and reports it. Tests that need a
    ''' prescription already reported use this first.
    ''' </summary>
    Private Shared Sub Report(f As frmJoje_Main, Gyobu As String)
        Pick(f, Gyobu)
        f.btnAutoLineAdd.PerformClick()
        f.btnBogo.PerformClick()
    End Sub

    ''' <summary>
    ''' A missing row and a NULL both come back as "", which is what the tests assert for a report
    ''' that was never saved.
    ''' </summary>
    Private Shared Function Db(Sql As String) As String
        Dim Value As Object = ProgramFixture.Scalar(Sql)
        Return If(Value Is Nothing OrElse IsDBNull(Value), "", CStr(Value))
    End Function

    ' The reports of the business that the NIMS stand-in holds for the day, by the program's own look-up.
    Private Shared Function NimsStatus(f As frmJoje_Main, UserNo As String) As String
        ' Only "PMM" reports of the single test day are asked for. A missing table, no row with
        ' that USR_RPT_ID_NO, or an empty UserNo all give "", which the kept-from-NIMS test relies
        ' on.
        Dim Dt As DataTable = Ui.Run(Function() Get_Reportdtl(f.LogR.NimsKey, "PMM", "", "", "", "20240610", "20240610"))
        If Dt Is Nothing Then Return ""
        Dim Rows = Dt.Select("USR_RPT_ID_NO = '" & UserNo & "'")
        Return If(Rows.Length = 0, "", CStr(Rows(0)("STATUS")))
    End Function

    ''' <summary>
    ''' Joins the messages shown since the count into one string, so Assert.Contains can look for
    ''' part of a longer message.
    ''' </summary>
    Private Shared Function ShownSince(Before As Integer) As String
        Return String.Join(vbLf, Ui.Shown.Skip(Before))
    End Function
#End Region

    <Fact>
    Public Sub TheListShowsTheDaysPrescriptionsOfEachTab()
        Dim f = Open()
        Dim Before = Ui.Shown.Count
        Ui.Run(Sub()
                   Dim r = Grid.RowOf(f.sprList, "처방전발급번호", "2024061012002")
                   Assert.Equal("조제자동", Cell(f.sprList, r, "수진자명"))
                   Assert.Equal("보험", Cell(f.sprList, r, "유형"))
                   Assert.Equal("J12 제이진료실", Cell(f.sprList, r, "진료실"))
                   Assert.Equal("외래", Cell(f.sprList, r, "외/입"))
                   ' 12012 is already reported, so it stays off the unprocessed tab, while 12011
                   ' appears in the separate DC list.
                   Assert.Equal(-1, Grid.RowOf(f.sprList, "처방전발급번호", "2024061012012"))
                   Assert.NotEqual(-1, Grid.RowOf(f.sprDCList, "처방전발급번호", "2024061012011"))
                   ' Choosing the processed tab reloads sprList with reported prescriptions and
                   ' turns btnBogo into the change-report button.
                   f.tabList.SelectedTab = f.stabiOk
                   Assert.NotEqual(-1, Grid.RowOf(f.sprList, "처방전발급번호", "2024061012012"))
                   Assert.Equal(-1, Grid.RowOf(f.sprList, "처방전발급번호", "2024061012002"))
                   Assert.Equal("변경보고", f.btnBogo.Text)
                   ' A start a day after the end is refused with the period message when
                   ' searching.
                   f.dtpSymd.Value = New Date(2024, 6, 11)
                   f.btnListSearch.PerformClick()
               End Sub)
        Assert.Contains("기간을 확인하세요.", ShownSince(Before))
    End Sub

    <Fact>
    Public Sub PickingAPrescriptionShowsThePatientAndItsDrugs()
        Dim f = Open()
        Ui.Run(Sub()
                   Pick(f, "2024061012001")
                   ' The two illness codes of 12001 are joined with "/".
                   Assert.Equal("F51/G47", f.InfoSet("질병분류기호"))
                   Pick(f, "2024061012002")
                   Assert.Equal("조제자동", f.InfoSet("환자명"))
                   Assert.Equal("1980-01-02", f.InfoSet("생년월일"))
                   Assert.Equal("여자", f.InfoSet("성별"))
                   Assert.Equal("F51", f.InfoSet("질병분류기호"))
                   Assert.Equal("김제이", f.InfoSet("처방의명"))
                   Assert.Equal("12345", f.InfoSet("면허번호"))
                   Assert.Equal("12345678", f.InfoSet("요양기관기호"))
                   Assert.Equal("2024061012002", f.InfoSet("처방전발급번호"))
                   ' Picking 12002 fills the info grid from its patient and prescriber and shows
                   ' it as not reported yet.
                   Assert.Equal("보고되지 않았습니다.", f.InfoSet("보고구분2"))
                   ' 2 days of 2 a day, and 1 day more given out later (drugjojeout).
                   Assert.Equal(1, f.sprJojeList.Sheets(0).RowCount)
                   ' 총 is 3 (2 days plus the 1 given out later), and 사용량 is 6, which is 3 × 2 a
                   ' day.
                   Assert.Equal("3", Cell(f.sprJojeList, 0, "총"))
                   Assert.Equal("6", Cell(f.sprJojeList, 0, "사용량"))
                   ' Clicking column 2 of the drug line loads its lots into sprJegoList. The stock
                   ' shown for J12LOT-A must equal the sum of that lot's rows not marked dc "1".
                   Grid.Click(f.sprJojeList, 0, 2)
                   Assert.Equal(Val(Db("SELECT SUM(dpl_inamount) FROM drugproductlist WHERE dpl_jejono = 'J12LOT-A' AND dpl_dc <> '1'")),
                                Val(Cell(f.sprJegoList, Grid.RowOf(f.sprJegoList, "제조번호", "J12LOT-A"), "재고량")))
               End Sub)
    End Sub

    <Fact>
    Public Sub ALineAddedByHandIsReportedToNims()
        Dim f = Open()
        Dim Before = Ui.Shown.Count
        Ui.Run(Sub()
                   Pick(f, "2024061012001")
                   ' This is the hand path: the drug line, then a ticked lot, then btnLineAdd,
                   ' which makes one report line and a matching "O" in the compare grid.
                   Grid.Click(f.sprJojeList, 0, 2)
                   TickLot(f, "J12LOT-A")
                   Assert.Equal("3", Cell(f.sprJegoList, Grid.RowOf(f.sprJegoList, "제조번호", "J12LOT-A"), "사용량"))
                   f.btnLineAdd.PerformClick()
                   Assert.Equal(1, f.sprBogoList.Sheets(0).RowCount)
                   Assert.Equal("O", Cell(f.sprCompare, 0, "일치여부"))
                   f.btnBogo.PerformClick()
               End Sub)
        Assert.Contains("저장이 완료되었습니다", ShownSince(Before))
        ' The saved report is found by prescription number and kind "PMM". Its illness codes, its
        ' -3 on the lot for chart 12000001, and djl_chk "1" on the dispensing line are checked,
        ' and NIMS holds it as new ("0").
        Dim UserNo = Db("SELECT dm_userno FROM drugmanagement WHERE dm_toyakgyobu = '2024061012001' AND dm_gubun = 'PMM'")
        Assert.Equal("F51/G47", Db("SELECT dm_toyakskcode FROM drugmanagement WHERE dm_userno = '" & UserNo & "'"))
        Assert.Equal("-3.0000", Db("SELECT dpl_inamount FROM drugproductlist WHERE dpl_userno = '" & UserNo & "' AND dpl_jejono = 'J12LOT-A' AND dpl_chart = '12000001'"))
        Assert.Equal("1", Db("SELECT djl_chk FROM drugjojelist WHERE djl_jojeymd = '20240610' AND djl_jojeno = '12001'"))
        Assert.Equal("0", NimsStatus(f, UserNo))
        ' Once reported, the prescription is listed on the processed tab.
        Ui.Run(Sub() f.tabList.SelectedTab = f.stabiOk)
        Assert.NotEqual(-1, Ui.Run(Function() Grid.RowOf(f.sprList, "처방전발급번호", "2024061012001")))
    End Sub

    <Fact>
    Public Sub AutoLineAddFillsTheReportFromStock()
        Dim f = Open()
        Ui.Run(Sub()
                   Pick(f, "2024061012002")
                   ' Auto fill takes J12LOT-A for the full 6, ticks the drug line's C column and
                   ' makes the compare a match.
                   f.btnAutoLineAdd.PerformClick()
                   Assert.Equal(1, f.sprBogoList.Sheets(0).RowCount)
                   Assert.Equal("J12LOT-A", Cell(f.sprBogoList, 0, "제조번호"))
                   Assert.Equal("6", Cell(f.sprBogoList, 0, "사용량"))
                   Assert.Equal("True", Cell(f.sprJojeList, 0, "C"))
                   Assert.Equal("O", Cell(f.sprCompare, 0, "일치여부"))
               End Sub)
    End Sub

    <Fact>
    Public Sub StockAndReportLinesAreCheckedOnEntry()
        Dim f = Open()
        Dim Before = Ui.Shown.Count
        Ui.Run(Sub()
                   Pick(f, "2024061012002")
                   Grid.Click(f.sprJojeList, 0, 2)
                   f.btnLineAdd.PerformClick()
                   Dim r = Grid.RowOf(f.sprJegoList, "제조번호", "J12LOT-A")
                   TickLot(f, "J12LOT-A")
                   With f.sprJegoList.Sheets(0)
                       ' A used amount far above stock is written to the cell and EditChange is
                       ' raised as typing would raise it. The window warns that the amount is
                       ' wrong and disables btnLineAdd.
                       .Cells(r, .Columns("사용량").Index).Value = 100000
                       Grid.Raise(f.sprJegoList, "EditChange", New EditorNotifyEventArgs(f.sprJegoList, Nothing, r, .Columns("사용량").Index))
                   End With
                   Assert.False(f.btnLineAdd.Enabled)
                   ' Auto fill still works here. Its daily dose is then set to 0, which is refused
                   ' and set back to 2.
                   f.btnAutoLineAdd.PerformClick()
                   With f.sprBogoList.Sheets(0)
                       .Cells(0, .Columns("일투").Index).Value = 0
                       Grid.Raise(f.sprBogoList, "EditChange", New EditorNotifyEventArgs(f.sprBogoList, Nothing, 0, .Columns("일투").Index))
                       Assert.Equal("2", Cell(f.sprBogoList, 0, "일투"))
                   End With
                   ' Delete takes a line of a reported prescription out.
                   f.tabList.SelectedTab = f.stabiOk
                   Pick(f, "2024061012012")
                   ' 12012 has one reported line. With that line active, Delete removes it and the
                   ' compare turns to "X".
                   f.sprBogoList.Sheets(0).SetActiveCell(0, 0)
                   Grid.Key(f.sprBogoList, Keys.Delete)
                   Assert.Equal(0, f.sprBogoList.Sheets(0).RowCount)
                   Assert.Equal("X", Cell(f.sprCompare, 0, "일치여부"))
               End Sub)
        Dim Shown = ShownSince(Before)
        Assert.Contains("투약수량이 올바르지 않습니다.", Shown)
        Assert.Contains("일투는 0보다 커야합니다.", Shown)
    End Sub

    <Fact>
    Public Sub AnAmpouleAsksForWhatIsLeftInIt()
        Dim f = Open()
        Dim Before = Ui.Shown.Count
        ' The queued No answers the question the ampoule raises about what is left in it.
        Ui.ExpectMessage(DialogResult.No)
        Ui.Run(Sub()
                   Pick(f, "2024061012014")
                   Grid.Click(f.sprJojeList, 0, 2)
                   TickLot(f, "J12LOT-A")
                   ' 0.5 a day for 2 days is used, the other half of each ampoule thrown away.
                   Assert.Equal("1", Cell(f.sprJegoList, Grid.RowOf(f.sprJegoList, "제조번호", "J12LOT-A"), "사용량"))
                   ' With No, the waste left is 0 against the computed 1.0000, so the line is
                   ' refused and no report line is made.
                   f.btnLineAdd.PerformClick()
                   Assert.Equal(0, f.sprBogoList.Sheets(0).RowCount)
               End Sub)
        Assert.Contains("사용후 폐기량(0)이 계산된 사용후 폐기량(1.0000)보다 작습니다", ShownSince(Before))
    End Sub

    <Fact>
    Public Sub SelectedPrescriptionsAreReportedInOneGo()
        Dim f = Open()
        Dim Before = Ui.Shown.Count
        ' Yes confirms reporting the selection.
        Ui.ExpectMessage(DialogResult.Yes)
        Ui.Run(Sub()
                   ' The active cell and two full-row selections act as a user selecting both
                   ' rows. The menu item then reports each selected prescription on its own.
                   With f.sprList.Sheets(0)
                       .SetActiveCell(Grid.RowOf(f.sprList, "처방전발급번호", "2024061012005"), 0)
                       .AddSelection(Grid.RowOf(f.sprList, "처방전발급번호", "2024061012005"), 0, 1, .ColumnCount)
                       .AddSelection(Grid.RowOf(f.sprList, "처방전발급번호", "2024061012006"), 0, 1, .ColumnCount)
                   End With
                   f.선택건조제보고.PerformClick()
               End Sub)
        Dim Shown = ShownSince(Before)
        ' 12005 is reported, while 12006 is refused for holding an intensively managed item, so
        ' its dispensing stays unmarked (djl_chk "0").
        Assert.Contains("2024061012005 - 보고성공★", Shown)
        Assert.Contains("2024061012006 - 중점 관리품목 포함 건", Shown)
        Assert.Equal("0", NimsStatus(f, Db("SELECT dm_userno FROM drugmanagement WHERE dm_toyakgyobu = '2024061012005'")))
        Assert.Equal("0", Db("SELECT djl_chk FROM drugjojelist WHERE djl_jojeymd = '20240610' AND djl_jojeno = '12006'"))
    End Sub

    <Fact>
    Public Sub ACancelReportWithdrawsTheReport()
        Dim f = Open()
        Ui.Run(Sub() Report(f, "2024061012003"))
        Dim UserNo = Db("SELECT dm_userno FROM drugmanagement WHERE dm_toyakgyobu = '2024061012003'")
        Dim Before = Ui.Shown.Count
        ' Each call sets the handler for the cancel dialog before btnCancelBogo opens it. The
        ' handler types the reason and confirms.
        Dim Cancel = Sub(Reason As String)
                         Ui.Expect("frmJoje_Cancel", Sub(d)
                                                         CType(d, frmJoje_Cancel).txtBigo.Text = Reason
                                                         CType(d, frmJoje_Cancel).btnCancelBogo.PerformClick()
                                                     End Sub)
                         Ui.Run(Sub()
                                    f.tabList.SelectedTab = f.stabiOk
                                    Pick(f, "2024061012003")
                                    f.btnCancelBogo.PerformClick()
                                End Sub)
                     End Sub
        ' An empty reason is refused, and NIMS still holds the report as new.
        Cancel("")
        Assert.Contains("`취소보고`는 사유를 반드시 입력하셔야 합니다.", ShownSince(Before))
        Assert.Equal("0", NimsStatus(f, UserNo))
        ' With a reason, NIMS marks the report "1" and its own state turns "1". The reason is
        ' saved on a cancel report (code "1") that refers to it, and the dispensing is unmarked
        ' again. Every stock row of the report gets dpl_dc "1" (the MIN over them is "1"), so
        ' stock sums leave them out.
        Cancel("처방 취소")
        Assert.Contains("취소되었습니다.", ShownSince(Before))
        Assert.Equal("1", NimsStatus(f, UserNo))
        Assert.Equal("1", Db("SELECT dm_bogostate FROM drugmanagement WHERE dm_userno = '" & UserNo & "'"))
        Assert.Equal("처방 취소", Db("SELECT dm_bigo FROM drugmanagement WHERE dm_refuserno = '" & UserNo & "' AND dm_bogocode = '1'"))
        Assert.Equal("0", Db("SELECT djl_chk FROM drugjojelist WHERE djl_jojeymd = '20240610' AND djl_jojeno = '12003'"))
        Assert.Equal("1", Db("SELECT MIN(dpl_dc) FROM drugproductlist WHERE dpl_userno = '" & UserNo & "'"))
        ' The main window must be enabled again after the dialog closes.
        Assert.True(Ui.Run(Function() f.Enabled))
    End Sub

    <Fact>
    Public Sub AChangeReportReplacesTheReport()
        Dim f = Open()
        Ui.Run(Sub() Report(f, "2024061012004"))
        Dim UserNo = Db("SELECT dm_userno FROM drugmanagement WHERE dm_toyakgyobu = '2024061012004'")
        Dim Before = Ui.Shown.Count
        ' Yes confirms the change. The handler that follows fills the reason box: it is a plain
        ' Form, so its first TextBox takes the reason and OK closes it.
        Ui.ExpectMessage(DialogResult.Yes)
        ' The reason is asked in an input box.
        Ui.Expect("Form", Sub(d)
                              d.Controls.OfType(Of TextBox).First().Text = "수량 정정"
                              d.DialogResult = DialogResult.OK
                          End Sub)
        Ui.Run(Sub()
                   f.tabList.SelectedTab = f.stabiOk
                   Pick(f, "2024061012004")
                   ' The reported prescription shows its one line. btnCorrection keeps that line,
                   ' with 4 used, for editing, and btnBogo sends the change.
                   Assert.Equal("보고된 상태입니다.", f.InfoSet("보고구분2"))
                   Assert.Equal(1, f.sprBogoList.Sheets(0).RowCount)
                   f.btnCorrection.PerformClick()
                   Assert.Equal(1, f.sprBogoList.Sheets(0).RowCount)
                   Assert.Equal("4", Cell(f.sprBogoList, 0, "사용량"))
                   f.btnBogo.PerformClick()
               End Sub)
        Assert.Contains("저장이 완료되었습니다", ShownSince(Before))
        ' The change report is found by its reference, code "2" and reason. NIMS shows the old
        ' report as changed ("2") and the new one as "0", and the dispensing now points to the new
        ' user number. Only one -4 is counted for chart 12000004, so the replaced report's rows no
        ' longer count.
        Dim NewNo = Db("SELECT dm_userno FROM drugmanagement WHERE dm_refuserno = '" & UserNo & "' AND dm_bogocode = '2' AND dm_bigo = '수량 정정'")
        Assert.Equal("2", NimsStatus(f, UserNo))
        Assert.Equal("0", NimsStatus(f, NewNo))
        Assert.Equal(NewNo, Db("SELECT djl_userno FROM drugjojelist WHERE djl_jojeymd = '20240610' AND djl_jojeno = '12004'"))
        Assert.Equal("-4.0000", Db("SELECT SUM(dpl_inamount) FROM drugproductlist WHERE dpl_chart = '12000004' AND dpl_dc <> '1'"))
    End Sub

    <Fact>
    Public Sub ClearAndCancelResetTheScreen()
        Dim f = Open()
        Ui.Run(Sub()
                   Pick(f, "2024061012002")
                   f.btnAutoLineAdd.PerformClick()
                   ' Clear empties the report lines and unticks C but keeps the prescription.
                   ' Cancel then also empties the patient info and the drug lines.
                   f.btnClear.PerformClick()
                   Assert.Equal(0, f.sprBogoList.Sheets(0).RowCount)
                   Assert.Equal("False", Cell(f.sprJojeList, 0, "C"))
                   Assert.Equal("조제자동", f.InfoSet("환자명"))
                   f.btnCancel.PerformClick()
                   Assert.Equal("", f.InfoSet("환자명"))
                   Assert.Equal(0, f.sprJojeList.Sheets(0).RowCount)
               End Sub)
    End Sub

    <Fact>
    Public Sub AReportKeptFromNimsIsOnlySaved()
        Dim f = Open()
        Dim Before = Ui.Shown.Count
        Ui.Run(Sub()
                   Pick(f, "2024061012013")
                   ' The check box stays hidden until Ctrl+Shift+Alt is pressed on the window.
                   ' Keys.ShiftKey is the key itself, and the others are the modifiers held with
                   ' it.
                   Assert.False(f.chkSendNims.Visible)
                   Grid.Key(f, Keys.ShiftKey Or Keys.Control Or Keys.Alt Or Keys.Shift)
                   Assert.True(f.chkSendNims.Visible)
                   f.chkSendNims.Checked = True
                   f.btnAutoLineAdd.PerformClick()
                   ' With the box ticked, the report is saved with dm_send "0" and does not reach
                   ' NIMS, so the look-up finds nothing.
                   f.btnBogo.PerformClick()
               End Sub)
        Assert.Contains("Nims홈페이지에 데이터를 전송하지않습니다", ShownSince(Before))
        Dim UserNo = Db("SELECT dm_userno FROM drugmanagement WHERE dm_toyakgyobu = '2024061012013'")
        Assert.Equal("0", Db("SELECT dm_send FROM drugmanagement WHERE dm_userno = '" & UserNo & "'"))
        Assert.Equal("", NimsStatus(f, UserNo))
    End Sub

    <Fact>
    Public Sub DCLinesAreMarkedDoneAndTheirKindChanged()
        Dim f = Open()
        ' Joins djl_chk, djl_dcchk and djl_dcgubun of 12011's discontinued line (djl_dc "2") into
        ' one string, so each stage is a single assertion.
        Dim Chk = Function() Db("SELECT CONCAT(djl_chk, djl_dcchk, djl_dcgubun) FROM drugjojelist WHERE djl_jojeymd = '20240610' AND djl_jojeno = '12011' AND djl_dc = '2'")
        Ui.Run(Sub()
                   ' The right click makes the DC row active for the context menu. Marking it done
                   ' takes it off the list and sets both flags to "1", with the kind still 폐기.
                   Grid.Click(f.sprDCList, Grid.RowOf(f.sprDCList, "처방전발급번호", "2024061012011"), 0, Button:=MouseButtons.Right)
                   f.DC건완료처리.PerformClick()
                   Assert.Equal(-1, Grid.RowOf(f.sprDCList, "처방전발급번호", "2024061012011"))
               End Sub)
        Assert.Equal("11폐기", Chk())
        Ui.Run(Sub()
                   f.tabList.SelectedTab = f.stabiOk
                   ' On the processed tab the same row is marked undone, which puts both flags
                   ' back to "0".
                   Grid.Click(f.sprDCList, Grid.RowOf(f.sprDCList, "처방전발급번호", "2024061012011"), 0, Button:=MouseButtons.Right)
                   f.DC건미처리.PerformClick()
               End Sub)
        Assert.Equal("00폐기", Chk())
        Ui.Run(Sub()
                   f.tabList.SelectedTab = f.stabiNot
                   Pick(f, "2024061012011", f.sprDCList)
                   ' btnDC lists the discontinued drug with 1 piece. A right click on J12002
                   ' offers only the change to 반납, since its kind is 폐기. Choosing it changes both
                   ' the grid cell and the stored kind.
                   f.btnDC.PerformClick()
                   Assert.Equal("제이알프라졸람주", Cell(f.sprDCJojeList, 0, "약수가명칭"))
                   Assert.Equal(1, Val(Cell(f.sprDCJojeList, 0, "DC수량")))
                   Dim r = Grid.RowOf(f.sprJojeList, "코드", "J12002")
                   Grid.Click(f.sprJojeList, r, 1, Button:=MouseButtons.Right)
                   Assert.True(f.DC구분변경반납.Visible AndAlso Not f.DC구분변경폐기.Visible)
                   f.DC구분변경반납.PerformClick()
                   Assert.Equal("반납", Cell(f.sprJojeList, r, "DC"))
               End Sub)
        Assert.Equal("00반납", Chk())
    End Sub

    <Fact>
    Public Sub ADisposalIsReportedFromADiscontinuedLine()
        Dim f = Open()
        Ui.Run(Sub() Report(f, "2024061012008"))
        ' Set by a handler that runs when the disposal window opens from the menu item below, so
        ' the window's fields can be read afterwards.
        Dim Disposal As frmDisposalBogo = Nothing
        Ui.Inside(Of frmDisposalBogo)(Sub(d) Disposal = d)
        Ui.Run(Sub()
                   f.tabList.SelectedTab = f.stabiOk
                   Pick(f, "2024061012008")
                   ' On a reported prescription, the discontinued line's context menu offers a
                   ' disposal report. The window it opens takes the product code, lot and 1 piece
                   ' of that line.
                   Grid.Click(f.sprJojeList, Grid.RowOf(f.sprJojeList, "코드", "J12002"), 1, Button:=MouseButtons.Right)
                   Assert.True(f.폐기보고하기.Visible)
                   f.폐기보고하기.PerformClick()
               End Sub)
        Assert.Equal("8806521001302", Disposal.txtProductCode.Text)
        Assert.Equal("J12LOT-A", Disposal.txtJejoNo.Text)
        Assert.Equal(1, Val(Disposal.txtNSu.Text))
    End Sub

    <Fact>
    Public Sub TheMemoIsSavedAndDeleted()
        Dim f = Open()
        ' Joins the memos of the prescription's "B" rows not marked dc "1". Db turns NULL into "",
        ' so after the deletion the result is "".
        Dim Memo = Function() Db("SELECT GROUP_CONCAT(djl_memo) FROM drugjojelist WHERE djl_gubun = 'B' AND djl_jojeymd = '20240610' AND djl_jojeno = '12007' AND djl_dc <> '1'")
        Ui.Run(Sub()
                   Pick(f, "2024061012007")
                   f.rtxtMemo.Text = "보호자 수령"
                   ' After saving and searching again, the memo shows in the list's memo column
                   ' and comes back in the box when the prescription is picked again.
                   f.btnMemoSave.PerformClick()
                   f.btnListSearch.PerformClick()
                   Assert.Equal("보호자 수령", Cell(f.sprList, Grid.RowOf(f.sprList, "처방전발급번호", "2024061012007"), "메모"))
                   Pick(f, "2024061012007")
                   Assert.Equal("보호자 수령", f.rtxtMemo.Text)
               End Sub)
        Assert.Equal("보호자 수령", Memo())
        Ui.Run(Sub() f.btnMemoDelete.PerformClick())
        Assert.Equal("", Memo())
    End Sub

    <Fact>
    Public Sub APrescriptionIsFoundByItsNumber()
        Dim f = Open()
        Dim Before = Ui.Shown.Count
        Ui.Run(Sub()
                   f.tabList.SelectedTab = f.stabiOk
                   ' An unknown number gives the not-found message. A known number is found even
                   ' from the processed tab: the window switches to the unprocessed tab where
                   ' 12002 lies and picks it.
                   f.txtGyobuSearch.Text = "2024061012099"
                   Grid.Key(f.txtGyobuSearch, Keys.Enter)
                   f.txtGyobuSearch.Text = "2024061012002"
                   Grid.Key(f.txtGyobuSearch, Keys.Enter)
                   Assert.Equal("미처리", f.tabList.SelectedTab.Text)
                   Assert.Equal("조제자동", f.InfoSet("환자명"))
               End Sub)
        Assert.Contains("해당 처방전발급번호의 데이터가 검색되지 않았습니다.", ShownSince(Before))
    End Sub

    <Fact>
    Public Sub TheReceptionNumberFillsAForeignersId()
        Dim f = Open()
        Ui.Run(Sub()
                   Pick(f, "2024061012010")
                   ' The identifier type "02" is read through the cell's tag, and the identifier
                   ' itself starts empty.
                   Assert.Equal("02", f.sprInfo.Sheets(0).GetCellFromTag(Nothing, "조제투약환자식별번호유형").Value)
                   Assert.Equal("", f.InfoSet("조제투약환자식별번호"))
                   ' Entering edit mode on the info grid shows the foreign-number button, which
                   ' fills the identifier from the reception number.
                   Grid.Raise(f.sprInfo, "EditModeOn", EventArgs.Empty)
                   Assert.True(f.btnWjForeignNum.Visible)
                   f.btnWjForeignNum.PerformClick()
                   Assert.Equal("8001105234567", f.InfoSet("조제투약환자식별번호"))
               End Sub)
    End Sub

    <Fact>
    Public Sub AnExpiredLotStopsTheReport()
        Dim f = Open()
        Dim EdYmd As String = Nothing
        ' The expiry dialog is handled when it opens: row 0's expiry is kept and Cancel is
        ' pressed, which must stop the report.
        Ui.Expect("frmEdChk", Sub(d)
                                  Dim e = CType(d, frmEdChk)
                                  EdYmd = CStr(e.sprED.Sheets(0).Cells(0, e.sprED.Sheets(0).Columns("유통기한").Index).Value)
                                  e.btnCancel.PerformClick()
                              End Sub)
        Ui.Run(Sub()
                   Pick(f, "2024061012009")
                   Grid.Click(f.sprJojeList, 0, 2)
                   TickLot(f, "J12LOT-X")
                   f.btnLineAdd.PerformClick()
                   f.btnBogo.PerformClick()
               End Sub)
        Assert.Equal("2024-01-01", EdYmd)
        ' Nothing is saved, and the window is enabled again afterwards.
        Assert.Equal("", Db("SELECT dm_userno FROM drugmanagement WHERE dm_toyakgyobu = '2024061012009'"))
        Assert.True(Ui.Run(Function() f.Enabled))
    End Sub

    <Fact>
    Public Sub AReportNeedsAnIllnessCode()
        Dim f = Open()
        Dim Before = Ui.Shown.Count
        ' 12007 has no illness code, so reporting it shows the message and saves nothing.
        Ui.Run(Sub() Report(f, "2024061012007"))
        Assert.Contains("상병이 존재하지 않습니다. 상병기호를 입력해주세요.", ShownSince(Before))
        Assert.Equal("", Db("SELECT dm_userno FROM drugmanagement WHERE dm_toyakgyobu = '2024061012007'"))
    End Sub

    <Fact>
    Public Sub TheDayCompareListsUsesAndLeadsToThePrescription()
        Dim f = Open()
        Dim Before = Ui.Shown.Count
        ' Answers are queued in the order the questions come: No for the print question from
        ' btnPrint, then Yes for going to the prescription on the double click.
        Ui.ExpectMessage(DialogResult.No)
        Ui.ExpectMessage(DialogResult.Yes)
        Ui.Run(Sub()
                   f.btnDaysCompare.PerformClick()
                   Dim c = Application.OpenForms.OfType(Of frmJoje_Compare).First()
                   c.dtpSymd.Value = New Date(2024, 6, 10)
                   c.dtpEymd.Value = New Date(2024, 6, 10)
                   c.btnSearch.PerformClick()
                   Dim r = Grid.RowOf(c.sprCompare, "처방전발급번호", "2024061012012")
                   ' 3 used against 2 reported gives "X". Val followed by & "" turns the reported
                   ' cell into "2" whatever decimals it carries.
                   Assert.Equal("3", Cell(c.sprCompare, r, "조제사용량"))
                   Assert.Equal("2", Val(Cell(c.sprCompare, r, "보고사용량")) & "")
                   Assert.Equal("X", Cell(c.sprCompare, r, "일치여부"))
                   c.btnPrint.PerformClick()
                   ' The double click brings the main window to the processed tab with 12012
                   ' picked and its report line shown.
                   Grid.Click(c.sprCompare, r, 0, Twice:=True)
                   c.Close()
                   Assert.Equal("처리완료", f.tabList.SelectedTab.Text)
                   Assert.Equal("보고완료", f.InfoSet("환자명"))
                   Assert.Equal("보고된 상태입니다.", f.InfoSet("보고구분2"))
                   Assert.Equal("J12LOT-A", Cell(f.sprBogoList, 0, "제조번호"))
               End Sub)
        Assert.Contains("출력하시겠습니까?", ShownSince(Before))
    End Sub

    <Fact>
    Public Sub TheReportListLeadsToTheReport()
        Dim f = Open()
        ' Yes answers the question raised by the double click, which picks 12012 in the main
        ' window.
        Ui.ExpectMessage(DialogResult.Yes)
        Ui.Run(Sub()
                   f.btnJoje.PerformClick()
                   Dim l = Application.OpenForms.OfType(Of frmJoje_List).First()
                   l.dtpSymd.Value = New Date(2024, 6, 10)
                   l.dtpEymd.Value = New Date(2024, 6, 10)
                   l.btnSearch.PerformClick()
                   Grid.Click(l.sprList, Grid.RowOf(l.sprList, "처방전발급번호", "2024061012012"), 0, Twice:=True)
                   l.Close()
                   Assert.Equal("보고완료", f.InfoSet("환자명"))
               End Sub)
    End Sub

    <Fact>
    Public Sub TheDaysDCListShowsDiscontinuedLines()
        Dim f = Open()
        Dim Before = Ui.Shown.Count
        ' No answers the print question.
        Ui.ExpectMessage(DialogResult.No)
        Ui.Run(Sub()
                   f.btnDaysDCList.PerformClick()
                   Dim d = Application.OpenForms.OfType(Of frmJoje_DaysDCList).First()
                   d.dtpSymd.Value = New Date(2024, 6, 10)
                   d.dtpEymd.Value = New Date(2024, 6, 10)
                   ' The list has a heading row for each prescription in this text, with its lines
                   ' below it.
                   Dim Header = "처방전발급번호: 2024061012008 / 조제디씨(12000008)"
                   Dim Rows = Function() Enumerable.Range(0, d.sprJojeList.Sheets(0).RowCount).Select(Function(r) CStr(d.sprJojeList.Sheets(0).Cells(r, 0).Value)).ToList()
                   ' With all processed and kind 반납 chosen, the heading is missing. With 폐기 it
                   ' appears, and J12002 with 1 used is the row under it.
                   d.opt처리전체.Checked = True
                   d.opt반납.Checked = True
                   d.btnSearch.PerformClick()
                   Assert.DoesNotContain(Header, Rows())
                   d.opt폐기.Checked = True
                   d.btnSearch.PerformClick()
                   Dim r8 = Rows().IndexOf(Header)
                   Assert.Equal("J12002", Cell(d.sprJojeList, r8 + 1, "코드"))
                   Assert.Equal("1", Val(Cell(d.sprJojeList, r8 + 1, "사용량")) & "")
                   d.btnPrint.PerformClick()
                   d.Close()
               End Sub)
        Assert.Contains("출력하시겠습니까?", ShownSince(Before))
    End Sub

    <Fact>
    Public Sub TheDaysBatchListShowsEachPrescriptionsLinesUnderItsNumber()
        Dim f = Open()
        Dim Before = Ui.Shown.Count
        ' No answers the print question.
        Ui.ExpectMessage(DialogResult.No)
        Ui.Run(Sub()
                   f.btnBatchBogo.PerformClick()
                   Dim b = Application.OpenForms.OfType(Of frmJoje_BatchBogo).First()
                   Dim Column = Function(Name As String) Enumerable.Range(0, b.sprJojeList.Sheets(0).RowCount).Select(Function(r) Cell(b.sprJojeList, r, Name) & "").ToList()
                   b.dtpYmd.Value = New Date(2024, 6, 11)
                   b.btnSearch.PerformClick()
                   ' Each prescription's number, chart and patient name sit on its first line
                   ' only, so its second line shows "" there. The first two codes are sorted
                   ' before comparing, so their order does not matter.
                   Assert.Equal({"2024061112101", "", "2024061112102"}, Column("처방전발급번호"))
                   Assert.Equal({"12000015", "", "12000016"}, Column("차트번호"))
                   Assert.Equal({"일괄두약", "", "일괄한약"}, Column("수진자명"))
                   Assert.Equal({"J12001", "J12003"}, Column("코드").Take(2).OrderBy(Function(x) x))
                   Assert.Equal("J12Y001", Cell(b.sprJojeList, 2, "전산코드"))
                   b.btnPrint.PerformClick()
                   ' A day without batch dispensings leaves the grid empty.
                   b.dtpYmd.Value = New Date(2024, 6, 12)
                   b.btnSearch.PerformClick()
                   Assert.Equal(0, b.sprJojeList.Sheets(0).RowCount)
                   b.Close()
               End Sub)
        Assert.Contains("출력하시겠습니까?", ShownSince(Before))
    End Sub

    <Fact>
    Public Sub TheButtonsOpenTheirWindows()
        Dim f = Open()
        ' Each entry holds a button name and the form type its click should open, separated by a
        ' space.
        Dim Expected = {"btnBuy frmBuy", "btnNewBogo frmBuyBogo", "btnOriginal frmOriginalBogo", "btnDis frmDisposal", "btnDsNewBogo frmDisposalBogo",
                        "btnStorage frmStorage", "btnStorageBogo frmStorageBogo", "btnYangDo frmYangDo", "btnYangDoBogo frmYangDoBogo", "btnYangSu frmYangDo",
                        "btnYangsuBogo frmYangSuBogo", "btnStock frmSearchStock", "btnMatchingYs frmMatchingYs", "btnReportDtl frmReportDtl",
                        "btnStockIoInfo_ft frmStockIoInfo_ft"}
        For Each Pair In Expected
            Dim Parts = Pair.Split(" "c)
            Dim Before = Ui.Shown.Count
            Dim Opened = Ui.Run(Function()
                                    Dim Open = Application.OpenForms.Cast(Of Form).ToList()
                                    ' The button is reached through its "_" field, the backing
                                    ' field VB makes for a WithEvents control, and is clicked by
                                    ' name.
                                    CallByName(f.GetType().GetField("_" & Parts(0), BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), "PerformClick", CallType.Method)
                                    ' New windows are those that were not open before the click,
                                    ' and they are closed at once. Their type names, together with
                                    ' any messages shown, are searched for the expected name.
                                    Dim NewForms = Application.OpenForms.Cast(Of Form).Where(Function(x) Not Open.Contains(x)).ToList()
                                    NewForms.ForEach(Sub(x) x.Close())
                                    Return NewForms.Select(Function(x) x.GetType().Name).Concat(Ui.Shown.Skip(Before)).ToList()
                                End Function)
            Assert.True(Opened.Contains(Parts(1)), Pair & ": " & String.Join(",", Opened))
        Next
    End Sub
End Class
