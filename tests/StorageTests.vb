Imports DrugManagementVB

' Storage moves: frmStorage lists them, frmStorageBogo files a new one or a change,
' frmStorageCancel a cancel. Each test buys its own lot first (the NIMS stand-in starts empty).
<Collection("Program")>
Public Class StorageTests

    ' Opens the move list as the main window's menu does and files a move of one box of the lot from
    ' the basic storage into the safe through its new-report button; Change alters the filled form.
    Private Shared Function NewMove(LogR As LoginRecord, Lot As String, Optional Change As Action(Of frmStorageBogo) = Nothing) As frmStorage
        ' The handler is registered before the Ui.Run below, because the new-report button clicked
        ' there is what opens frmStorageBogo.
        Ui.Inside(Of frmStorageBogo)(Sub(b)
                                         ' The item is found by its text. If the text is not in
                                         ' the list, IndexOf gives -1 and the combo is left with
                                         ' no selection.
                                         b.cmbOpStorage.SelectedIndex = b.cmbOpStorage.Items.IndexOf("마약류금고 / S0002")
                                         ' The out-storage combo gets the same enter event it
                                         ' would get from a user clicking into it, and only then
                                         ' is its item looked up by text.
                                         Grid.RaiseOn(b.cmbOutStorage, "OnEnter", EventArgs.Empty)
                                         b.cmbOutStorage.SelectedIndex = b.cmbOutStorage.Items.IndexOf("기본저장소 / S0001")
                                         ' Column 3 of the stock grid holds the lot number. The
                                         ' row exists only because Buy has already put this lot
                                         ' into S0001.
                                         Grid.Click(b.sprStorage, Grid.RowOf(b.sprStorage, 3, Lot), 0, True)
                                         b.txtUSu.Text = "1"
                                         b.txtName.Text = "14b-storyang"
                                         ' The line is added to the report before Change runs, so
                                         ' Change alters the filled form, such as a cleared phone
                                         ' or a ticked checkbox, just before OK.
                                         b.btnListAdd.PerformClick()
                                         Change?.Invoke(b)
                                         b.btnOK.PerformClick()
                                     End Sub)
        ' Buying, opening the list and clicking all run on the UI thread, so the dialog handler
        ' above sees the form these calls open.
        Return Ui.Run(Function()
                          ' Three boxes are bought, and the move takes only one of them.
                          StorYang.Buy(LogR, Lot, 3)
                          clsDrugManagement.StorageBogoLoad(LogR, "99")
                          ' Last() takes the newest frmStorage, so a list left open by another
                          ' test is not picked.
                          Dim L As frmStorage = Application.OpenForms.OfType(Of frmStorage).Last()
                          L.btnNewBogo.PerformClick()
                          ' The search refreshes the list, so the move just filed has a row for
                          ' the asserts to find.
                          L.btnSearch.PerformClick()
                          Return L
                      End Function)
    End Function

    <Fact>
    Public Sub AMoveIsSentSavedAndListed()
        Dim LogR As LoginRecord = ProgramFixture.Login()
        Dim L As frmStorage = NewMove(LogR, "14B-S1")
        Dim No As String = StorYang.ReportOf("14B-S1")
        ' Column 11 of the move list holds the report number.
        Dim Row As Integer = Grid.RowOf(L.sprList, 11, No)
        Assert.Equal({"신규보고", "정상", "Y"}, {5, 6, 8}.Select(Function(c) CStr(L.sprList.Sheets(0).Cells(Row, c).Value)))
        Assert.Equal("0", StorYang.AtNims(LogR, "SMM", No))
        ' The move is saved as two lines in line order: a 1602 line out of S0001 and a 1605 line
        ' into S0002. One box counts as 10 because Buy records 10 ampoules per box, so 1 × 10
        ' gives -10 out and +10 in.
        Assert.Equal("1602 S0001 -10.0000,1605 S0002 10.0000", ProgramFixture.Scalar("SELECT GROUP_CONCAT(CONCAT_WS(' ', dp_mtcode, dpl_storage, dpl_inamount) ORDER BY dpl_userlineno) FROM drugproductlist JOIN drugproduct ON dp_userlineno = dpl_userlineno WHERE dpl_userno = '" & No & "'"))
        Ui.Run(Sub() L.Close())
    End Sub

    <Fact>
    Public Sub AChangeAndACancelReferToTheEarlierMove()
        Dim LogR As LoginRecord = ProgramFixture.Login()
        Dim L As frmStorage = NewMove(LogR, "14B-S2")
        Dim First As String = StorYang.ReportOf("14B-S2")
        ' This handler handles the change dialog, which the click on column 10 of the first
        ' report's row opens below.
        Ui.Inside(Of frmStorageBogo)(Sub(b)
                                         ' The first report line is chosen, its quantity is raised
                                         ' to 2 boxes and replaced, and a reason is given before
                                         ' OK.
                                         Grid.Click(b.sprList, 0, 0)
                                         b.txtUSu.Text = "2"
                                         b.btnReplace.PerformClick()
                                         b.txtBigo.Text = "수량 정정"
                                         b.btnOK.PerformClick()
                                     End Sub)
        Ui.Run(Sub() Grid.Click(L.sprList, Grid.RowOf(L.sprList, 11, First), 10))
        ' ReportOf takes the greatest report number of the lot, so after the change it returns the
        ' change report and no longer the first one.
        Dim Changed As String = StorYang.ReportOf("14B-S2")
        Ui.Inside(Of frmStorageCancel)(Sub(c)
                                           c.txtBigo.Text = "잘못 보고"
                                           ' Yes is queued as the answer to the confirmation that
                                           ' the cancel button asks.
                                           Ui.ExpectMessage(DialogResult.Yes)
                                           c.btnCancelBogo.PerformClick()
                                       End Sub)
        Ui.Run(Sub()
                   L.btnSearch.PerformClick()
                   ' Column 9 of the change report's row opens the cancel dialog that the handler
                   ' above fills.
                   Grid.Click(L.sprList, Grid.RowOf(L.sprList, 11, Changed), 9)
               End Sub)
        ' The change line is 2 boxes × 10 ampoules, leaving S0001 as -20.
        Assert.Equal("-20.0000", CStr(ProgramFixture.Scalar("SELECT dpl_inamount FROM drugproductlist WHERE dpl_userno = '" & Changed & "' AND dpl_storage = 'S0001'")))
        ' The cancel report is found by its reference to the change report, because its own number
        ' is not known to the test.
        Dim Cancel As String = CStr(ProgramFixture.Scalar("SELECT dm_userno FROM drugmanagement WHERE dm_refuserno = '" & Changed & "'"))
        ' Each entry reads code, state, reference. The first report is in force as code 0 but now
        ' state 2, changed. The change is code 2, cancelled as state 1, and points at the first.
        ' The cancel is code 1 and points at the change. CONCAT_WS keeps an empty reference, which
        ' leaves the trailing space.
        Assert.Equal({"0 2 ", "2 1 " & First, "1 0 " & Changed}, {First, Changed, Cancel}.Select(Function(n) StorYang.Report(n)))
        Assert.Equal({"2", "1", "0"}, {First, Changed, Cancel}.Select(Function(n) StorYang.AtNims(LogR, "SMM", n)))
        Ui.Run(Sub() L.Close())
    End Sub

    <Fact>
    Public Sub AMoveKeptUnsentStaysOffNimsSoItsSentCancelIsRefused()
        Dim LogR As LoginRecord = ProgramFixture.Login()
        ' Ticking chkSendNims here leads to an N in column 8 of the list and to no report at NIMS,
        ' as the two asserts below check.
        Dim L As frmStorage = NewMove(LogR, "14B-S3", Sub(b) b.chkSendNims.Checked = True)
        Dim No As String = StorYang.ReportOf("14B-S3")
        Assert.Equal("N", CStr(L.sprList.Sheets(0).Cells(Grid.RowOf(L.sprList, 11, No), 8).Value))
        Assert.Null(StorYang.AtNims(LogR, "SMM", No))

        ' Only the messages shown after this count are searched, so messages from earlier tests
        ' cannot match.
        Dim Before As Integer = Ui.Shown.Count
        Ui.Inside(Of frmStorageCancel)(Sub(c)
                                           ' The cancel dialog opens with the box already ticked.
                                           ' Unticking it makes the cancel go to NIMS, which
                                           ' answers with a failure carrying E600 because it never
                                           ' got the move.
                                           Assert.True(c.chkSendNims.Checked)
                                           c.chkSendNims.Checked = False
                                           c.txtBigo.Text = "잘못 보고"
                                           Ui.ExpectMessage(DialogResult.Yes)
                                           c.btnCancelBogo.PerformClick()
                                       End Sub)
        Ui.Run(Sub() Grid.Click(L.sprList, Grid.RowOf(L.sprList, 11, No), 9))
        Assert.Contains(Ui.Shown.Skip(Before), Function(s) s.Contains("보고 실패") AndAlso s.Contains("E600"))
        ' The refused cancel leaves the move at code 0, state 0 with no reference.
        Assert.Equal("0 0 ", StorYang.Report(No))
        ' No cancel report referring to the move was saved.
        Assert.Null(ProgramFixture.Scalar("SELECT dm_userno FROM drugmanagement WHERE dm_refuserno = '" & No & "'"))
        Ui.Run(Sub() L.Close())
    End Sub

    <Fact>
    Public Sub AMoveWithoutTheMobileNumberIsRefused()
        Dim LogR As LoginRecord = ProgramFixture.Login()
        Dim Before As Integer = Ui.Shown.Count
        Dim L As frmStorage = NewMove(LogR, "14B-S4", Sub(b) b.txtMPhone.Text = "")
        Assert.Contains("담당자 휴대전화를 확인해주세요.", Ui.Shown.Skip(Before))
        ' Purchase lines have code 0201, so a 1602 line of this lot could only come from the
        ' refused move's out line.
        Assert.Null(ProgramFixture.Scalar("SELECT dp_userno FROM drugproduct WHERE dp_jejono = '14B-S4' AND dp_mtcode = '1602'"))
        Ui.Run(Sub() L.Close())
    End Sub
End Class

' Helpers of the storage, transfer and original report tests.
Friend Module StorYang
    ' The newest report (other than the purchase) with a line of the lot; "" when there is none.
    Friend Function ReportOf(Lot As String) As String
        ' Lines with code 0201 are the purchase lines Buy files, so they are left out. MAX gives
        ' the greatest report number, which the tests take as the latest report.
        Return ProgramFixture.Scalar("SELECT MAX(dp_userno) FROM drugproduct WHERE dp_jejono = '" & Lot & "' AND dp_mtcode <> '0201'") & ""
    End Function

    ' Report code, state and the report it refers to, as saved.
    Friend Function Report(UserNo As String) As String
        ' CONCAT_WS skips NULLs but not empty strings, so a report with an empty reference reads
        ' like "0 2 ", with a trailing space.
        Return CStr(ProgramFixture.Scalar("SELECT CONCAT_WS(' ', dm_bogocode, dm_bogostate, dm_refuserno) FROM drugmanagement WHERE dm_userno = '" & UserNo & "'"))
    End Function

    ' The state NIMS gives the report (0 in force, 1 cancelled, 2 changed), as the program looks it up; Nothing when NIMS has no such report.
    Friend Function AtNims(LogR As LoginRecord, Kind As String, UserNo As String) As String
        ' The lookup runs on the UI thread with every filter but the key and the kind left empty.
        Dim Dt As DataTable = Ui.Run(Function() Get_Reportdtl(LogR.NimsKey, Kind, "", "", "", "", ""))
        ' When the lookup returns no table, the result is Nothing through ?.; when no row matches,
        ' FirstOrDefault gives Nothing.
        Return Dt?.Select("USR_RPT_ID_NO = '" & UserNo & "'").Select(Function(r) CStr(r("STATUS"))).FirstOrDefault()
    End Function

    ' Stock of a lot (serial 000201, a product under focused control) of the fentanyl product in
    ' storage S0001, bought from the wholesaler through the program's purchase report as frmBuyBogo
    ' files it: sent to the NIMS stand-in, then saved.
    Friend Sub Buy(LogR As LoginRecord, Lot As String, Units As Integer)
        ' The purchase is taken from the wholesaler W00000001 into S0001, as reported by the
        ' logged-in user, with a number from Get_UserNo.
        Dim dmR As New DrugManagementRecord With {.Saup = LogR.Saup, .Key = LogR.NimsKey, .DrugNo = LogR.DrugNo, .NimsID = LogR.NimsID,
            .BogoCompany = LogR.Company, .Gubun = "PCM", .UserNo = Get_UserNo("PCM", LogR.Saup), .Ymd = Format(Now, "yyyyMMdd"), .BogoCode = "0",
            .BogoState = "0", .RefUserNo = "", .Bigo = "", .BogoName = LogR.BogoName, .Name = "14b-storyang", .Tel = LogR.Tel, .HpTel = LogR.HpTel,
            .RND = 1, .OpDrugNo = "W00000001", .OpDrugCompany = "샘플약품도매", .OpStorage = "S0001", .InDate = Format(Now, "yyyyMMddHHmmss"), .Send = "1",
            .ListDpR = New List(Of DrugProductRecord)}
        ' The line number is the first 19 characters of the report number plus 001. Code 0201 is
        ' the code that ReportOf leaves out. Each box is 10 ampoules (PrdNSu).
        dmR.ListDpR.Add(New DrugProductRecord With {.UserNo = dmR.UserNo, .UserLineNo = Left(dmR.UserNo, 19) & "001", .Storage = "S0001", .mtCode = "0201",
            .Code = "8806521001403", .yCode = "S14001", .JejoNo = Lot, .ilNo = "000201", .USu = Units, .PrdUDanwi = "상자", .NSu = 0, .PrdNDanwi = "앰플",
            .Myung = "샘플펜타닐주50mcg", .Barcode = "", .PrdUSu = 1, .PrdNSu = 10, .Validity = "20260228", .Special = "1"})
        ' The report is sent first and saved only once NIMS has taken it. On refusal, the
        ' exception carries every message shown so far.
        If Not MakeBogoXml(LogR.NimsKey, LogR.NimsEncKey, dmR, Drawing.Rectangle.Empty, True) Then Throw New Exception("purchase not accepted: " & String.Join(" / ", Ui.Shown))
        DrugMSave(dmR)
    End Sub

    ' A transfer of a lot of the fentanyl product from the pharmacy H00000002 to us DaysAgo, reported by
    ' the pharmacy with its own NIMS key through the program's report path (held at the NIMS stand-in only).
    Friend Sub TransferToUs(Lot As String, Units As Integer, DaysAgo As Integer)
        ' The report number is TNT, the time down to milliseconds and 14b, so calls made in
        ' different milliseconds get different numbers. The date is DaysAgo days back.
        Dim dmR As New DrugManagementRecord With {.Saup = "02", .DrugNo = "H00000002", .NimsID = "H00000002", .BogoCompany = "샘플약국", .Gubun = "TNT",
            .UserNo = "TNT" & Format(Now, "yyyyMMdd_HHmmssfff") & "14b", .Ymd = Format(Now.AddDays(-DaysAgo), "yyyyMMdd"), .BogoCode = "0", .RefUserNo = "", .Bigo = "",
            .BogoName = "최약사", .Name = "최약사", .Tel = "02-234-5678", .HpTel = "010-2345-6789", .RND = 1, .OpDrugNo = "H00000001",
            .OpDrugCompany = "샘플의원", .OpStorage = "S0001", .Transfer = "01", .InDate = Format(Now, "yyyyMMddHHmmss"), .ListDpR = New List(Of DrugProductRecord)}
        ' Here the line number is the whole report number plus 001, unlike Buy, which cuts it to
        ' 19 characters first.
        dmR.ListDpR.Add(New DrugProductRecord With {.UserNo = dmR.UserNo, .UserLineNo = dmR.UserNo & "001", .Storage = "S0001", .mtCode = "0302",
            .Code = "8806521001403", .JejoNo = Lot, .ilNo = "000201", .USu = Units, .PrdUDanwi = "상자", .NSu = 0, .PrdNDanwi = "앰플",
            .Myung = "샘플펜타닐주50mcg", .Barcode = "", .PrdUSu = 1, .PrdNSu = 10, .Validity = "20260228"})
        ' The report is sent with the pharmacy's key pair instead of the login's. DrugMSave is not
        ' called, so the local tables never hold it.
        If Not MakeBogoXml("FC10322D63224BA9942C5FDFD2B7B793", "A02384CFF28364EF310D1B133CA23489697AEFE657F1601FFE30E47C7556F6777464ED1DB04679AFA2CBF67A79B1835B24D1F21813EA093F8CDC160E173A8544FB8D71B8044F9E15D4274F1BD03C667A4AA2A5B856612520086A35044EF4AED1FB88F7351C5F144ED37E7EA2E7159B8A1D846ACE87B155DAA4CC02A43C4EF6C3",
                           dmR, Drawing.Rectangle.Empty, True) Then Throw New Exception("transfer not accepted: " & String.Join(" / ", Ui.Shown))
    End Sub
End Module
