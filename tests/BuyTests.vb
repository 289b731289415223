Imports DrugManagementVB

' Purchase reports (PCM): the new and change window frmBuyBogo with its searches, the list frmBuy,
' the cancel window frmBuyCancel.
<Collection("Program")>
Public Class BuyTests

    ' Every report these tests make has this contact; tests/data/buy-disposal.sql removes them.
    Friend Const Contact As String = "14a-buydis"

    ' The two products of the supplier's sale get a hospital code unless another test's data
    ' matched them already: the program takes the first code of a product, and B14 would come first.
    Shared Sub New()
        ' Each entry is the value list of one INSERT; the second comma-separated field is the
        ' quoted product code, which the NOT EXISTS check compares, so a rerun or earlier data
        ' adds no second row for that code.
        For Each P In {"'B14001', '8806521001201', '샘플졸피뎀정10mg', '향정', '전문의약품', 30, '정', 1, '병'",
                       "'B14002', '8806521001403', '샘플펜타닐주50mcg', '마약', '전문의약품', 10, '앰플', 1, '상자'"}
            ' INSERT … SELECT … FROM DUAL WHERE NOT EXISTS inserts the row only when no row has
            ' that dpc_code. P.Split takes the quoted code with its leading space, which is still
            ' a valid SQL literal.
            My_EXECUTE(Connection, "INSERT INTO drugproductcode (dpc_ycode, dpc_code, dpc_name, dpc_druggubun, dpc_special, dpc_prdnsu, dpc_prdndanwi, dpc_prdusu, dpc_prdudanwi) " &
                                   "SELECT " & P & " FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM drugproductcode WHERE dpc_code = " & P.Split(","c)(1) & ")")
        Next
    End Sub

    ' Chooses the supplier W00000001 as a user does the first time: the favourites, then a search
    ' at NIMS that adds it there.
    Friend Shared Sub ChooseSupplier(b As frmBuyBogo)
        ' Every Ui.Inside here is set up before the click that opens its window: the matching
        ' window's handler before btnSearchCompany on the purchase window, and, inside it, the
        ' search handler before the matching window's own search button.
        Ui.Inside(Of frmMatchingCompany)(Sub(mc)
                                             Ui.Inside(Of frmSearchCompany)(Sub(sc)
                                                                                sc.txtDrugNo.Text = "W00000001"
                                                                                sc.btnSearch.PerformClick()
                                                                                Grid.Click(sc.sprCompany, 0, 0, True)
                                                                            End Sub)
                                             mc.btnSearchCompany.PerformClick()
                                             ' Once the NIMS search has added W00000001 to the
                                             ' favourites, its row is looked up by the supplier
                                             ' number in column 0 and not taken by position.
                                             Grid.Click(mc.sprCompany, Grid.RowOf(mc.sprCompany, 0, "W00000001"), 0, True)
                                         End Sub)
        b.btnSearchCompany.PerformClick()
    End Sub

    ' Picks the product from the matched products, as the product search shows them.
    Friend Shared Sub ChooseProduct(b As frmBuyBogo, Code As String)
        ' The product grid is searched by code in column 1, so the product that was matched to
        ' that code is picked whatever its row.
        Ui.Inside(Of frmSearchYs)(Sub(ys)
                                      Grid.Click(ys.sprProduct, Grid.RowOf(ys.sprProduct, 1, Code), 1, True)
                                  End Sub)
        b.btnSearchProduct.PerformClick()
    End Sub

    ' A new purchase of USu units of a lot (with a serial number, which a product matched as
    ' 중점관리대상 needs) of product 8806521001201, sent to NIMS through the purchase window; its
    ' user number.
    Friend Shared Function MakePurchase(LogR As LoginRecord, Lot As String, USu As Integer) As String
        Ui.Inside(Of frmBuyBogo)(Sub(b)
                                     ChooseSupplier(b)
                                     ChooseProduct(b, "8806521001201")
                                     b.txtJejoNo.Text = Lot
                                     ' The serial number is the lot with an S added, so each lot a
                                     ' test passes in gives its own serial.
                                     b.txtIlNo.Text = Lot & "S"
                                     b.dtiVal.Value = #1/31/2027#
                                     b.txtUSu.Text = CStr(USu)
                                     b.btnListAdd.PerformClick()
                                     b.txtName.Text = Contact
                                     b.btnOK.PerformClick()
                                 End Sub)
        ' The handler above is set up first; loading with "0" then opens the new purchase window
        ' that it fills and confirms.
        Ui.Run(Sub() clsDrugManagement.BuyBogoLoad(LogR, "0"))
        ' The report is found again through the shared contact name and not through anything the
        ' window returns.
        Return Newest("PCM")
    End Function

    ' The user number of the newest report of this kind that these tests made.
    Friend Shared Function Newest(Gubun As String) As String
        ' Reports saved at the same dm_indate are told apart by the higher user number, so the
        ' last one saved is returned.
        Return CStr(ProgramFixture.Scalar("SELECT dm_userno FROM drugmanagement WHERE dm_name = '" & Contact & "' AND dm_gubun = '" & Gubun & "' ORDER BY dm_indate DESC, dm_userno DESC LIMIT 1"))
    End Function

    Friend Shared Function Field(UserNo As String, Column As String) As String
        Return CStr(ProgramFixture.Scalar("SELECT " & Column & " FROM drugmanagement WHERE dm_userno = '" & UserNo & "'"))
    End Function

    ' The report's state at NIMS ("0" in force, "1" cancelled, "2" changed) as the program's
    ' report look-up gives it; Nothing when NIMS does not hold it.
    Friend Shared Function AtNims(LogR As LoginRecord, UserNo As String) As String
        Return Ui.Run(Function()
                          ' The look-up is run with the login's NIMS key and every filter empty,
                          ' and the matching row is then picked by its user report number.
                          Dim Dt As DataTable = Get_Reportdtl(LogR.NimsKey, "", "", "", "", "", "")
                          ' A look-up that gives no table counts as no rows, so AtNims gives
                          ' Nothing for it just as for a report that NIMS does not hold.
                          Dim Rows = If(Dt Is Nothing, {}, Dt.Select("USR_RPT_ID_NO = '" & UserNo & "'"))
                          Return If(Rows.Length = 0, Nothing, CStr(Rows(0)("STATUS")))
                      End Function)
    End Function

    <Fact>
    Public Sub ANewPurchaseIsSavedSentToNimsAndListed()
        Dim LogR As LoginRecord = ProgramFixture.Login()
        ' Messages shown before this test are skipped through this count, so only what this test
        ' caused is checked.
        Dim Before As Integer = Ui.Shown.Count
        ' Once the supplier is chosen the barcode window opens (setting AutoBarcode) and takes a scan.
        Ui.Inside(Of frmBuyBogo)(Sub(b)
                                     Ui.Inside(Of frmBarCode)(Sub(c)
                                                                  ' The scan alone supplies the product, lot, serial
                                                                  ' number and expiry. The test sets only the
                                                                  ' quantity, so the saved line checked below must
                                                                  ' carry those values from the scan.
                                                                  c.txtBarcode.Text = "01088065210012011727013110 14A-N1[GS]21000777"
                                                                  Grid.Key(c.txtBarcode, Keys.Enter)
                                                              End Sub)
                                     ChooseSupplier(b)
                                     b.txtUSu.Text = "2"
                                     b.btnListAdd.PerformClick()
                                     b.txtName.Text = Contact
                                     b.btnOK.PerformClick()
                                 End Sub)
        Ui.Run(Sub() clsDrugManagement.BuyBogoLoad(LogR, "0"))
        Dim UserNo As String = Newest("PCM")

        Assert.Contains("저장이 완료되었습니다", Ui.Shown.Skip(Before))
        Assert.Equal({"1", "W00000001"}, {Field(UserNo, "dm_send"), Field(UserNo, "dm_opdrugno")})
        ' The quantity becomes the in-amount in units: 2 packs times the 30 units per pack seeded
        ' for 8806521001201 gives 60.
        Assert.Equal("8806521001201 14A-N1 000777 20270131 60.0000", CStr(ProgramFixture.Scalar("SELECT CONCAT_WS(' ', dpl_code, dpl_jejono, dpl_ilno, dpl_validity, dpl_inamount) FROM drugproductlist WHERE dpl_userno = '" & UserNo & "'")))
        Assert.Equal("0", AtNims(LogR, UserNo))

        Dim Shown As String() = Ui.Run(Function()
                                            ' Loading with "99" opens the purchase list frmBuy
                                            ' instead of the new purchase window. The newest open
                                            ' one is used and is closed before the cells are
                                            ' returned.
                                            clsDrugManagement.BuyBogoLoad(LogR, "99")
                                            Dim l = Application.OpenForms.OfType(Of frmBuy).Last()
                                            l.btnSearch.PerformClick()
                                            Dim r As Integer = Grid.RowOf(l.sprList, 12, UserNo)
                                            ' When the report is not listed, an empty array is
                                            ' returned, so the assert below fails on the values
                                            ' instead of on a bad row index.
                                            Dim Cells As String() = If(r < 0, {}, {CStr(l.sprList.Sheets(0).Cells(r, 6).Value), CStr(l.sprList.Sheets(0).Cells(r, 7).Value), CStr(l.sprList.Sheets(0).Cells(r, 9).Value)})
                                            l.Close()
                                            Return Cells
                                        End Function)
        Assert.Equal({"신규보고", "정상", "Y"}, Shown)
    End Sub

    ' With the setting that shows the supplier's sales (an administrator's choice in frmSetting),
    ' a sale reported to NIMS fills the lines; ticked "not to NIMS", the report is only saved.
    <Fact>
    Public Sub APurchaseFromTheSuppliersSalesAtNimsCanBeKeptUnsent()
        Dim LogR As LoginRecord = ProgramFixture.Login()
        Dim Lines As Integer
        Ui.Inside(Of frmBuyBogo)(Sub(b)
                                     Ui.Inside(Of frmSetting)(Sub(st)
                                                                  ' The administrator tab is found by its caption, and
                                                                  ' the password has to be entered with Enter before
                                                                  ' the purchase setting can be ticked and saved.
                                                                  st.sTab.SelectedTabIndex = st.sTab.Tabs.IndexOf(st.sTab.Tabs.Cast(Of Object).First(Function(t) t.Text = "관리자설정"))
                                                                  st.txtPwd.Text = "ADMIN_PASSWORD"
                                                                  Grid.Key(st.txtPwd, Keys.Enter)
                                                                  st.chkPurchaseinfo.Checked = True
                                                                  st.btnSave.PerformClick()
                                                              End Sub)
                                     ' The settings handler was set up just before, so this click
                                     ' opens frmSetting and the handler switches on the supplier's
                                     ' sales before the purchase search runs.
                                     b.btnSetting.PerformClick()
                                     Ui.Inside(Of frmSearchPurchase)(Sub(sp)
                                                                         sp.dtiYmd.Value = #1/1/2024#
                                                                         sp.btnSearch.PerformClick()
                                                                         ' The supplier group row is found by its number in
                                                                         ' column 1. Clicking the sale's first row then takes
                                                                         ' that sale into the purchase.
                                                                         Grid.Click(sp.sprGroup, Grid.RowOf(sp.sprGroup, 1, "W00000001"), 1)
                                                                         Grid.Click(sp.sprList, 0, 0, True)
                                                                     End Sub)
                                     b.btnPurchase.PerformClick()
                                     ' Per the comment on the shared constructor, the sale holds
                                     ' the two seeded products, so this is expected to give 2
                                     ' lines.
                                     Lines = b.sprList.Sheets(0).RowCount
                                     ' Ticked, this keeps the report from NIMS: dm_send stays "0"
                                     ' and AtNims below finds nothing.
                                     b.chkSendNims.Checked = True
                                     b.txtName.Text = Contact
                                     b.btnOK.PerformClick()
                                 End Sub)
        Try
            Ui.Run(Sub() clsDrugManagement.BuyBogoLoad(LogR, "0"))
        Finally
            Dim Setting As New DrugManagementVB.My.MySettings With {.UsePurchaseinfo = False}
            Setting.Save()
        End Try
        Dim UserNo As String = Newest("PCM")

        Assert.Equal(2, Lines)
        Assert.Equal({"0", "W00000001", "2"}, {Field(UserNo, "dm_send"), Field(UserNo, "dm_opdrugno"), Field(UserNo, "dm_rnd")})
        Assert.Null(AtNims(LogR, UserNo))
    End Sub

    <Fact>
    Public Sub APurchaseMissingARequiredFieldIsRefused()
        Dim LogR As LoginRecord = ProgramFixture.Login()
        Dim Before As Integer = Ui.Shown.Count
        ' The count of this contact's reports is taken first so that the end can prove none of the
        ' refused attempts saved anything.
        Dim Saved As Object = ProgramFixture.Scalar("SELECT COUNT(*) FROM drugmanagement WHERE dm_name = '" & Contact & "'")
        Dim Lines As New List(Of Integer)
        Ui.Inside(Of frmBuyBogo)(Sub(b)
                                     ChooseSupplier(b)
                                     ' Asking for a lot before any product is chosen gives the
                                     ' "product code first" message.
                                     b.btnJejoNo.PerformClick()
                                     ChooseProduct(b, "8806521001201")
                                     b.dtiVal.Value = #1/31/2027#
                                     b.txtUSu.Text = "1"
                                     ' No lot number is given yet, so this add is refused with the
                                     ' lot-number message.
                                     b.btnListAdd.PerformClick()
                                     Ui.Inside(Of frmSearchSeqinfo)(Sub(sq)
                                                                        sq.txtNo.Text = "000102"
                                                                        sq.btnSearch.PerformClick()
                                                                        Grid.Click(sq.sprSeq, 0, 0, True)
                                                                    End Sub)
                                     b.btnIlNo.PerformClick()
                                     ' With the expiry cleared this add is refused for the missing
                                     ' expiry. The zero quantity after it is refused as well, so
                                     ' the list still has 0 lines.
                                     b.dtiVal.Value = Nothing
                                     b.btnListAdd.PerformClick()
                                     b.dtiVal.Value = #1/31/2027#
                                     b.txtUSu.Text = "0"
                                     b.btnListAdd.PerformClick()
                                     Lines.Add(b.sprList.Sheets(0).RowCount)
                                     b.txtUSu.Text = "1"
                                     ' Quantity 1 with every field set adds the first line.
                                     b.btnListAdd.PerformClick()
                                     b.txtName.Text = Contact
                                     ' With the mobile phone blank, OK refuses with the phone
                                     ' message and saves nothing.
                                     b.txtMPhone.Text = ""
                                     b.btnOK.PerformClick()
                                     b.txtMPhone.Text = "010-1414-0000"
                                     ' A product NIMS does not know (matched to B14009) is refused there.
                                     ChooseProduct(b, "8806521009999")
                                     b.txtJejoNo.Text = "14A-X1"
                                     b.dtiVal.Value = #1/31/2027#
                                     b.txtUSu.Text = "1"
                                     b.btnListAdd.PerformClick()
                                     ' NIMS refuses this report with E400. The two lines stay in
                                     ' the list, and nothing is saved, which the last assert
                                     ' checks.
                                     b.btnOK.PerformClick()
                                     Lines.Add(b.sprList.Sheets(0).RowCount)
                                 End Sub)
        Ui.Run(Sub() clsDrugManagement.BuyBogoLoad(LogR, "0"))

        Dim Said = Ui.Shown.Skip(Before).ToList()
        For Each Message In {"제품코드를 먼저 입력해 주세요.", "제조번호는 필수입력 사항입니다.", "유효기한은 필수입력사항입니다.",
                             "최소유통단위수량 또는 낱개단위수량을 확인해주세요.", "담당자 휴대전화를 확인해주세요."}
            Assert.Contains(Message, Said)
        Next
        Assert.Contains(Said, Function(m) m.Contains("보고 실패하였습니다") AndAlso m.Contains("E400"))
        Assert.Equal({0, 2}, Lines)
        Assert.Equal(Saved, ProgramFixture.Scalar("SELECT COUNT(*) FROM drugmanagement WHERE dm_name = '" & Contact & "'"))
    End Sub

    ' Opens the purchase list, finds the report and clicks its cancel (10) or change (11) cell.
    Friend Shared Sub ClickInList(LogR As LoginRecord, UserNo As String, Col As Integer)
        Ui.Run(Sub()
                   clsDrugManagement.BuyBogoLoad(LogR, "99")
                   Dim l = Application.OpenForms.OfType(Of frmBuy).Last()
                   l.btnSearch.PerformClick()
                   ' The row is found by user number in column 12 and the given column is clicked,
                   ' which opens the cancel or change window for that report.
                   Grid.Click(l.sprList, Grid.RowOf(l.sprList, 12, UserNo), Col)
                   l.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub AChangeAndACancelReferToTheEarlierReportAndNeedAReason()
        Dim LogR As LoginRecord = ProgramFixture.Login()
        Dim Before As Integer = Ui.Shown.Count
        Dim First As String = MakePurchase(LogR, "14A-C1", 1)

        Ui.Inside(Of frmBuyBogo)(Sub(b)
                                     b.btnOK.PerformClick()
                                     b.txtBigo.Text = "수량 정정"
                                     Grid.Click(b.sprList, 0, 0)
                                     b.txtUSu.Text = "3"
                                     b.btnReplace.PerformClick()
                                     b.btnOK.PerformClick()
                                 End Sub)
        ' The purchase window's handler was set up above, so clicking the change cell opens it for
        ' the first report.
        ClickInList(LogR, First, 11)
        Dim Change As String = Newest("PCM")
        Assert.Contains("취소 또는 변경보고시에는 사유를 입력해야합니다.", Ui.Shown.Skip(Before))
        ' The change report has code "2" and points back to the first report, whose state becomes
        ' "2" (changed).
        Assert.Equal({"2", First, "2"}, {Field(Change, "dm_bogocode"), Field(Change, "dm_refuserno"), Field(First, "dm_bogostate")})
        ' 3 packs times 30 units gives 90, against 30 in the first report.
        Assert.Equal(90D, CDec(ProgramFixture.Scalar("SELECT SUM(dpl_inamount) FROM drugproductlist WHERE dpl_userno = '" & Change & "'")))
        ' At NIMS the first report is now changed ("2") and the change is in force ("0").
        Assert.Equal({"2", "0"}, {AtNims(LogR, First), AtNims(LogR, Change)})

        Ui.Inside(Of frmBuyCancel)(Sub(c)
                                       ' The first click has no reason and gives the cancel-reason
                                       ' message. The second, with a reason, saves the cancel.
                                       c.btnCancelBogo.PerformClick()
                                       c.txtBigo.Text = "반품"
                                       c.btnCancelBogo.PerformClick()
                                   End Sub)
        ClickInList(LogR, Change, 10)
        Dim Cancel As String = Newest("PCM")
        Assert.Contains("취소사유를 입력해주세요.", Ui.Shown.Skip(Before))
        ' The cancel has code "1", refers to the change, and turns the change's state to "1"
        ' (cancelled), as NIMS also reports.
        Assert.Equal({"1", Change, "1"}, {Field(Cancel, "dm_bogocode"), Field(Cancel, "dm_refuserno"), Field(Change, "dm_bogostate")})
        Assert.Equal("1", AtNims(LogR, Change))
    End Sub

    ' The cancel window of a report that is not there says so, and its cancel button refuses
    ' instead of saving a cancel report built from nothing.
    <Fact>
    Public Sub CancellingAReportThatIsNotThereIsRefused()
        Dim Before As Integer = Ui.Shown.Count
        Dim Reports As Object = ProgramFixture.Scalar("SELECT COUNT(*) FROM drugmanagement")
        Ui.Run(Sub()
                   ' The user number belongs to no report. Using disposes the window once the
                   ' cancel has been tried.
                   Using c As New frmBuyCancel With {.LogR = ProgramFixture.Login(), .UserNO = "PCM20990101_01999990000"}
                       c.Show()
                       c.txtBigo.Text = "반품"
                       c.btnCancelBogo.PerformClick()
                   End Using
               End Sub)
        ' Exactly two not-found messages are expected: one when the window shows and one when its
        ' cancel button is pressed.
        Assert.Equal(2, Ui.Shown.Skip(Before).Count(Function(s) s.Contains("데이터가 존재하지 않습니다")))
        Assert.Equal(Reports, ProgramFixture.Scalar("SELECT COUNT(*) FROM drugmanagement"))
    End Sub
End Class
