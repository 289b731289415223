Imports DrugManagementVB

' The original (opening stock) report: frmOriginalBogo lists the representative product
' codes and reports each entered quantity as a purchase of lot 9999; frmOriginalBogoChange changes one
' and frmBuyCancel cancels one.
<Collection("Program")>
Public Class OriginalTests

    ' Opens the original report as the main window's menu does; Fill gets it with the row of S14002.
    Private Shared Sub Open(LogR As LoginRecord, Fill As Action(Of frmOriginalBogo, Integer))
        ' Fill gets the index of the row whose column 0 holds S14002, so the test follows that
        ' product wherever the list places it.
        Ui.Inside(Of frmOriginalBogo)(Sub(f) Fill(f, Grid.RowOf(f.sprList, 0, "S14002")))
        Ui.Run(Sub() clsDrugManagement.OrignalBogoLoad(LogR, "0"))
    End Sub

    <Fact>
    Public Sub TheOriginalReportIsSentChangedAndCancelled()
        ' Login sets the module's user to admin and returns the record of business 01, which the
        ' load call inside Open needs.
        Dim LogR As LoginRecord = ProgramFixture.Login()
        ' The three snapshots are taken inside the window callback and compared only after Open
        ' returns.
        Dim Reported, Changed, Cancelled As String
        Open(LogR, Sub(f, r)
                       ' Cells reads the row fresh on each call: columns 6 and 10 (shown quantity
                       ' and company), then whether quantity column 7 is locked. After the report
                       ' this gives "25", the company text and "True".
                       Dim Cells = Function() String.Join(" ", {6, 10}.Select(Function(c) CStr(f.sprList.Sheets(0).Cells(r, c).Value))) & " " & f.sprList.Sheets(0).Cells(r, 7).Locked
                       ' Column 7 is where the quantity is typed; once reported, the same number
                       ' shows in column 6.
                       f.sprList.Sheets(0).Cells(r, 7).Value = 25
                       f.cmbCompany.Text = "14b 도매"
                       ' The Yes answer is queued before the click, so the report's confirmation
                       ' goes ahead instead of stopping the report.
                       Ui.ExpectMessage(DialogResult.Yes)
                       f.btnBogo.PerformClick()
                       ' A reported row shows its quantity and company and takes no second report.
                       Reported = Cells()
                       ' The change window is handled before the click on column 9 that opens it;
                       ' 20 replaces the reported 25.
                       Ui.Inside(Of frmOriginalBogoChange)(Sub(c)
                                                               c.txtNSu.Text = "20"
                                                               c.txtBigo.Text = "재고 정정"
                                                               c.btnBogoChange.PerformClick()
                                                           End Sub)
                       Grid.Click(f.sprList, r, 9)
                       Changed = Cells()
                       ' The cancel window is opened by the click on column 8, and its own
                       ' confirmation is answered Yes.
                       Ui.Inside(Of frmBuyCancel)(Sub(c)
                                                      c.txtBigo.Text = "잘못 보고"
                                                      Ui.ExpectMessage(DialogResult.Yes)
                                                      c.btnCancelBogo.PerformClick()
                                                  End Sub)
                       Grid.Click(f.sprList, r, 8)
                       ' After the cancel both cells are empty and column 7 is unlocked again, so
                       ' the joined text is two spaces and "False".
                       Cancelled = Cells()
                   End Sub)
        Assert.Equal({"25 14b 도매 True", "20 14b 도매 True", "  False"}, {Reported, Changed, Cancelled})
        ' Ordering by dp_userno puts the first report in Nos(0) and the change in Nos(1), both
        ' under lot 9999.
        Dim Nos() As String = CStr(ProgramFixture.Scalar("SELECT GROUP_CONCAT(dp_userno ORDER BY dp_userno) FROM drugproduct WHERE dp_code = '8806521001403' AND dp_jejono = '9999'")).Split(","c)
        ' The cancel is found through dm_refuserno, which points at the change record it undoes.
        Dim Cancel As String = CStr(ProgramFixture.Scalar("SELECT dm_userno FROM drugmanagement WHERE dm_refuserno = '" & Nos(1) & "'"))
        ' The last part of each Report text is the record it refers to: empty for the report, the
        ' report for the change, the change for the cancel.
        Assert.Equal({"0 2 ", "2 1 " & Nos(0), "1 0 " & Nos(1)}, {Nos(0), Nos(1), Cancel}.Select(Function(n) StorYang.Report(n)))
        Assert.Equal({"2", "1", "0"}, {Nos(0), Nos(1), Cancel}.Select(Function(n) StorYang.AtNims(LogR, "PCM", n)))
        ' Once cancelled, no ledger row of lot 9999 is left with dpl_dc other than '1'.
        Assert.Null(ProgramFixture.Scalar("SELECT dpl_userno FROM drugproductlist WHERE dpl_code = '8806521001403' AND dpl_jejono = '9999' AND dpl_dc <> '1'"))
    End Sub

    <Fact>
    Public Sub AnOriginalReportWithoutTheCompanyIsRefused()
        Dim LogR As LoginRecord = ProgramFixture.Login()
        ' Before marks how much Ui.Shown already held, so Skip keeps only what this test showed.
        Dim Before As Integer = Ui.Shown.Count
        Open(LogR, Sub(f, r)
                       f.sprList.Sheets(0).Cells(r, 7).Value = 5
                       f.btnBogo.PerformClick()
                   End Sub)
        ' Only the window and the company message appear, with no confirmation prompt, so the
        ' refusal comes before any question is asked.
        Assert.Equal({"frmOriginalBogo", "구입업체명을 입력해 주세요."}, Ui.Shown.Skip(Before))
    End Sub
End Class
