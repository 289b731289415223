Imports DrugManagementVB

' Transfers out (TNT) and in (TNI): frmYangDo lists them, frmYangDoBogo and frmYangSuBogo
' file a new one or a change, frmYangDoCancel a cancel.
<Collection("Program")>
Public Class YangDoTests

    ' Opens the transfer list as the main window's menu does and files a new report, filled by Fill,
    ' from its button.
    Private Shared Function NewReport(Of T As Form)(LogR As LoginRecord, Out As Boolean, Fill As Action(Of T)) As frmYangDo
        ' Fill is registered before the click because btnNewBogo opens the report dialog modally,
        ' and the Invoke in Ui.Run only returns once that dialog and any dialogs it opens have
        ' closed.
        Ui.Inside(Fill)
        Return Ui.Run(Function()
                          clsDrugManagement.YangDoBogoLoad(LogR, Out, "99")
                          ' Last picks the list window just opened by YangDoBogoLoad, even when a
                          ' list from an earlier test is still open.
                          Dim L As frmYangDo = Application.OpenForms.OfType(Of frmYangDo).Last()
                          L.btnNewBogo.PerformClick()
                          ' The list is searched again after the report dialog has closed, so the
                          ' rows the tests read from sprList include the report just filed.
                          L.btnSearch.PerformClick()
                          Return L
                      End Function)
    End Function

    ' A transfer of one box of the lot to the pharmacy H00000002, picked as a user does: the partner
    ' from the frequent partners after a NIMS business search, the lot from our stock.
    Private Shared Sub FillOut(b As frmYangDoBogo, Lot As String)
        ' Answers nest in the order the dialogs open: the partner dialog's answer registers the
        ' answer for the business search before clicking the button that opens it, and the outer
        ' answer is registered before btnSearchCompany opens the partner dialog.
        Ui.Inside(Of frmMatchingCompany)(Sub(m)
                                             Ui.Inside(Of frmSearchCompany)(Sub(s)
                                                                                s.txtDrugNo.Text = "H00000002"
                                                                                s.btnSearch.PerformClick()
                                                                                ' The search for H00000002 is expected to return
                                                                                ' that business as row 0.
                                                                                Grid.Click(s.sprCompany, 0, 0, True)
                                                                            End Sub)
                                             m.btnSearchCompany.PerformClick()
                                             ' The partner row is found by the code in column 0
                                             ' rather than by position, so other partners in the
                                             ' list do not matter.
                                             Grid.Click(m.sprCompany, Grid.RowOf(m.sprCompany, 0, "H00000002"), 0, True)
                                         End Sub)
        b.btnSearchCompany.PerformClick()
        ' The stock row is found by the lot in column 3, and this answer is registered before
        ' btnSearchProduct opens the stock dialog.
        Ui.Inside(Of frmStock)(Sub(s) Grid.Click(s.sprStock, Grid.RowOf(s.sprStock, 3, Lot), 0, True))
        b.btnSearchProduct.PerformClick()
        ' Index 0 is chosen after the lists are filled; ATransferWithoutItsKindIsRefused later
        ' clears it to -1.
        b.cmbYangdoGubun.SelectedIndex = 0
        ' One box here becomes -10.0000 in drugproductlist, as ATransferOutIsSentSavedAndListed
        ' checks.
        b.txtUSu.Text = "1"
        b.txtName.Text = "14b-storyang"
        b.btnListAdd.PerformClick()
    End Sub

    ' Takes in the lot H00000002 transferred to us DaysAgo, picked from the incoming list at NIMS;
    ' Status gets the list's report state of that line.
    Private Shared Sub FillIn(b As frmYangSuBogo, DaysAgo As Integer, Optional Status As Action(Of String) = Nothing)
        Ui.Inside(Of frmSearchPurchase)(Sub(s)
                                            s.btnSearch.PerformClick()
                                            ' The group row is matched by the date DaysAgo days
                                            ' before now, in the list's own format, so DaysAgo
                                            ' must equal the day count passed to
                                            ' StorYang.TransferToUs.
                                            Grid.Click(s.sprGroup, Grid.RowOf(s.sprGroup, 0, Format(Now.AddDays(-DaysAgo), "yyyy년 MM월 dd일")), 0)
                                            ' The state is read from row 0, column 8 before that
                                            ' row is clicked, and only when the caller passed
                                            ' Status.
                                            Status?.Invoke(CStr(s.sprList.Sheets(0).Cells(0, 8).Value))
                                            Grid.Click(s.sprList, 0, 0, True)
                                        End Sub)
        ' The purchase dialog opens from btnAcceptinfo, after its answer was registered above.
        b.btnAcceptinfo.PerformClick()
        b.cmbYangdoGubun.SelectedIndex = 0
        b.txtName.Text = "14b-storyang"
    End Sub

    <Fact>
    Public Sub ATransferOutIsSentSavedAndListed()
        Dim LogR As LoginRecord = ProgramFixture.Login()
        ' Three boxes of the lot are bought first so that the stock dialog has a row for the lot.
        Ui.Run(Sub() StorYang.Buy(LogR, "14B-T1", 3))
        Dim L As frmYangDo = NewReport(Of frmYangDoBogo)(LogR, True, Sub(b)
                                                                         FillOut(b, "14B-T1")
                                                                         b.btnOK.PerformClick()
                                                                     End Sub)
        ' ReportOf gives the number of the report filed for the lot, and the list row is found by
        ' that number in column 13.
        Dim No As String = StorYang.ReportOf("14B-T1")
        Dim Row As Integer = Grid.RowOf(L.sprList, 13, No)
        Assert.Equal({"샘플약국", "H00000002", "신규보고", "정상", "Y"}, {2, 3, 7, 8, 10}.Select(Function(c) CStr(L.sprList.Sheets(0).Cells(Row, c).Value)))
        ' A report that nothing has replaced or cancelled reads "0" at NIMS here, against "1" and
        ' "2" for the older reports in the next test.
        Assert.Equal("0", StorYang.AtNims(LogR, "TNT", No))
        ' The lot leaves stock by ten ampoules and stays under focused control.
        Assert.Equal("-10.0000 1", ProgramFixture.Scalar("SELECT CONCAT_WS(' ', dpl_inamount, dpl_special) FROM drugproductlist WHERE dpl_userno = '" & No & "'"))
        Ui.Run(Sub() L.Close())
    End Sub

    <Fact>
    Public Sub AChangeAndACancelReferToTheEarlierTransfer()
        Dim LogR As LoginRecord = ProgramFixture.Login()
        Ui.Run(Sub() StorYang.Buy(LogR, "14B-T2", 3))
        Dim L As frmYangDo = NewReport(Of frmYangDoBogo)(LogR, True, Sub(b)
                                                                         FillOut(b, "14B-T2")
                                                                         b.btnOK.PerformClick()
                                                                     End Sub)
        Dim First As String = StorYang.ReportOf("14B-T2")
        ' This answer is for the change dialog that the click on column 12 below opens; it picks
        ' the filed line, raises the count from 1 to 2 and replaces it.
        Ui.Inside(Of frmYangDoBogo)(Sub(b)
                                        Grid.Click(b.sprList, 0, 0)
                                        b.txtUSu.Text = "2"
                                        b.btnReplace.PerformClick()
                                        b.txtBigo.Text = "수량 정정"
                                        b.btnOK.PerformClick()
                                    End Sub)
        Ui.Run(Sub() Grid.Click(L.sprList, Grid.RowOf(L.sprList, 13, First), 12))
        ' After the change, ReportOf returns the newer report's number, kept apart from First.
        Dim Changed As String = StorYang.ReportOf("14B-T2")
        Ui.Inside(Of frmYangDoCancel)(Sub(c)
                                          c.txtBigo.Text = "잘못 보고"
                                          ' The confirmation box opens from btnCancelBogo, so its
                                          ' Yes answer is registered inside the cancel dialog's
                                          ' answer, just before that click.
                                          Ui.ExpectMessage(DialogResult.Yes)
                                          c.btnCancelBogo.PerformClick()
                                      End Sub)
        ' Column 11 of the changed report's row opens the cancel dialog answered above.
        Ui.Run(Sub() Grid.Click(L.sprList, Grid.RowOf(L.sprList, 13, Changed), 11))
        ' Two boxes give -20.0000, twice the -10.0000 of one box.
        Assert.Equal("-20.0000", CStr(ProgramFixture.Scalar("SELECT dpl_inamount FROM drugproductlist WHERE dpl_userno = '" & Changed & "'")))
        Dim Cancel As String = CStr(ProgramFixture.Scalar("SELECT dm_userno FROM drugmanagement WHERE dm_refuserno = '" & Changed & "'"))
        ' Each report's second field is the first field of the report filed after it, and the
        ' change and the cancel carry the number of the report they follow; the first report
        ' carries none.
        Assert.Equal({"0 2 ", "2 1 " & First, "1 0 " & Changed}, {First, Changed, Cancel}.Select(Function(n) StorYang.Report(n)))
        Assert.Equal({"2", "1", "0"}, {First, Changed, Cancel}.Select(Function(n) StorYang.AtNims(LogR, "TNT", n)))
        Ui.Run(Sub() L.Close())
    End Sub

    <Fact>
    Public Sub ATransferWithoutItsKindIsRefused()
        Dim LogR As LoginRecord = ProgramFixture.Login()
        Ui.Run(Sub() StorYang.Buy(LogR, "14B-T3", 3))
        ' Ui.Shown keeps the boxes of all tests, so only those shown after this count are
        ' searched.
        Dim Before As Integer = Ui.Shown.Count
        Dim L As frmYangDo = NewReport(Of frmYangDoBogo)(LogR, True, Sub(b)
                                                                         FillOut(b, "14B-T3")
                                                                         ' The kind that FillOut set is cleared just before
                                                                         ' OK.
                                                                         b.cmbYangdoGubun.SelectedIndex = -1
                                                                         b.btnOK.PerformClick()
                                                                     End Sub)
        Assert.Contains("양도구분을 선택해주세요.", Ui.Shown.Skip(Before))
        ' An empty number means no report was filed for the lot.
        Assert.Equal("", StorYang.ReportOf("14B-T3"))
        Ui.Run(Sub() L.Close())
    End Sub

    <Fact>
    Public Sub ATransferInTakesWhatTheOtherBusinessTransferredToUs()
        Dim LogR As LoginRecord = ProgramFixture.Login()
        ' The third argument, 1, is the day count that FillIn below uses to find the incoming
        ' group.
        Ui.Run(Sub() StorYang.TransferToUs("14B-T4", 2, 1))
        Dim L As frmYangDo = NewReport(Of frmYangSuBogo)(LogR, False, Sub(b)
                                                                          FillIn(b, 1)
                                                                          b.btnOK.PerformClick()
                                                                      End Sub)
        Dim No As String = StorYang.ReportOf("14B-T4")
        Dim Row As Integer = Grid.RowOf(L.sprList, 13, No)
        Assert.Equal({"샘플약국", "H00000002", "신규보고", "정상", "Y"}, {2, 3, 7, 8, 10}.Select(Function(c) CStr(L.sprList.Sheets(0).Cells(Row, c).Value)))
        Assert.Equal("0", StorYang.AtNims(LogR, "TNI", No))
        ' The two boxes taken in are stored as 20.0000 under S0001.
        Assert.Equal("S0001 20.0000", ProgramFixture.Scalar("SELECT CONCAT_WS(' ', dpl_storage, dpl_inamount) FROM drugproductlist WHERE dpl_userno = '" & No & "'"))
        Ui.Run(Sub() L.Close())
    End Sub

    <Fact>
    Public Sub ATransferInChangeReplacesTheEarlierOne()
        Dim LogR As LoginRecord = ProgramFixture.Login()
        Ui.Run(Sub() StorYang.TransferToUs("14B-T5", 2, 2))
        Dim L As frmYangDo = NewReport(Of frmYangSuBogo)(LogR, False, Sub(b)
                                                                          FillIn(b, 2)
                                                                          b.btnOK.PerformClick()
                                                                      End Sub)
        Dim First As String = StorYang.ReportOf("14B-T5")
        Ui.Inside(Of frmYangSuBogo)(Sub(b)
                                        ' The filed line is picked and its count lowered from 2 to
                                        ' 1 before it is replaced.
                                        Grid.Click(b.sprList, 0, 0)
                                        b.txtUSu.Text = "1"
                                        b.btnReplace.PerformClick()
                                        b.txtBigo.Text = "수량 정정"
                                        b.btnOK.PerformClick()
                                    End Sub)
        Ui.Run(Sub() Grid.Click(L.sprList, Grid.RowOf(L.sprList, 13, First), 12))
        Dim Changed As String = StorYang.ReportOf("14B-T5")
        Assert.Equal({"0 2 ", "2 0 " & First}, {First, Changed}.Select(Function(n) StorYang.Report(n)))
        Assert.Equal({"2", "0"}, {First, Changed}.Select(Function(n) StorYang.AtNims(LogR, "TNI", n)))
        ' Lines whose dpl_dc is '1' are left out, so the sum 10.0000 is the one box of the change;
        ' the 20.0000 of the first take-in no longer counts.
        Assert.Equal("10.0000", CStr(ProgramFixture.Scalar("SELECT SUM(dpl_inamount) FROM drugproductlist WHERE dpl_jejono = '14B-T5' AND dpl_dc <> '1'")))
        Ui.Run(Sub() L.Close())
    End Sub

    <Fact>
    Public Sub ALotTakenInAgainAsksFirstAndNoKeepsItOff()
        Dim LogR As LoginRecord = ProgramFixture.Login()
        Ui.Run(Sub() StorYang.TransferToUs("14B-T6", 2, 3))
        Dim L As frmYangDo = NewReport(Of frmYangSuBogo)(LogR, False, Sub(b)
                                                                          FillIn(b, 3)
                                                                          b.btnOK.PerformClick()
                                                                      End Sub)
        Dim Before As Integer = Ui.Shown.Count, Status As String = "", Rows As Integer = -1
        ' The No answer is registered before FillIn opens the purchase dialog, because the
        ' question about the lot that was already filed comes from picking that line.
        Ui.Inside(Of frmYangSuBogo)(Sub(b)
                                        Ui.ExpectMessage(DialogResult.No)
                                        FillIn(b, 3, Sub(s) Status = s)
                                        ' Zero rows show that answering No kept the line off the
                                        ' new report.
                                        Rows = b.sprList.Sheets(0).RowCount
                                    End Sub)
        ' This click opens the dialog answered above, and the Invoke returns only after that
        ' dialog has closed.
        Ui.Run(Sub() L.btnNewBogo.PerformClick())
        ' The line read back from the incoming list is in the completed state after the first
        ' take-in.
        Assert.Equal("완료", Status)
        Assert.Contains(Ui.Shown.Skip(Before), Function(s) s.StartsWith("해당 제품은 보고가 되었던 동일 제품이 존재합니다."))
        Assert.Equal(0, Rows)
        Ui.Run(Sub() L.Close())
    End Sub
End Class
