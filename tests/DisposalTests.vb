Imports DrugManagementVB

' Disposal reports (AAR): the new and change window frmDisposalBogo (also called from a dispensing
' line), the list frmDisposal, the cancel window frmDisposalCancel. Each test buys its own lot first.
<Collection("Program")>
Public Class DisposalTests

    ' Fills an open disposal window: the lot from the stock list, NSu pieces, type 1, reason 01,
    ' method 1, a place, and the office found at NIMS.
    Private Shared Sub Fill(d As frmDisposalBogo, Lot As String, NSu As Integer)
        ' The stock list gets its handler here, before the btnSearchProduct click below that
        ' brings it up. The double click on the row whose column 3 holds Lot is what picks the lot
        ' for the disposal window.
        Ui.Inside(Of frmStock)(Sub(s)
                                   Grid.Click(s.sprStock, Grid.RowOf(s.sprStock, 3, Lot), 3, True)
                               End Sub)
        d.btnSearchProduct.PerformClick()
        ' NSu goes in as text. The refused-fields test passes 0 here so that btnListAdd meets the
        ' quantity check.
        d.txtNSu.Text = CStr(NSu)
        d.btnListAdd.PerformClick()
        Kind(d)
        ' The contact name is also what the refused-fields test counts drugmanagement rows by, so
        ' a disposal saved through Fill can be found under it.
        d.txtName.Text = BuyTests.Contact
    End Sub

    ''' <summary>
    ''' Sets every kind field of the window to a known value. Index 0 of the type, reason and method
    ''' lists is saved as "1", "01" and "1", which the first test reads back from dm_dsgubun,
    ''' dm_dssayu and dm_dsway. The dispensing-line test also calls it on its own, because there the
    ''' lot and amount come prefilled.
    ''' </summary>
    Private Shared Sub Kind(d As frmDisposalBogo)
        d.cmbDsGubun.SelectedIndex = 0
        d.cmbDsSayu.SelectedIndex = 0
        d.cmbDsWay.SelectedIndex = 0
        d.txtDsPlace.Text = "14a 폐기장"
        ' The office search handler types a name, searches and double-clicks the first row found.
        ' btnOffice then opens the search, and the chosen office's code is what the tests later
        ' find in dm_dsoffice ("3650000").
        Ui.Inside(Of frmSearchOfficeinfo)(Sub(o)
                                              o.txtOfficeName.Text = "샘플구"
                                              o.btnSearch.PerformClick()
                                              Grid.Click(o.sprOffice, 0, 0, True)
                                          End Sub)
        d.btnOffice.PerformClick()
    End Sub

    ' A new disposal of NSu pieces of the lot through the window the menu opens; its user number.
    Private Shared Function MakeDisposal(LogR As LoginRecord, Lot As String, NSu As Integer) As String
        Ui.Run(Sub()
                   ' The "0" argument opens the new-report window, while InList passes "99" for
                   ' the list. Last() takes the window just opened even if an older one is still
                   ' around.
                   clsDrugManagement.DisposalBogoLoad(LogR, "0")
                   Dim d = Application.OpenForms.OfType(Of frmDisposalBogo).Last()
                   Fill(d, Lot, NSu)
                   d.btnOK.PerformClick()
                   ' The window is closed at once, so later lookups through OpenForms.Last() meet
                   ' no leftover disposal window.
                   d.Close()
               End Sub)
        ' The user number is read back as the newest "AAR" report rather than from the window.
        ' This holds because tests in the Program collection do not run in parallel, so no other
        ' disposal can be saved in between.
        Return BuyTests.Newest("AAR")
    End Function

    ''' <summary>
    ''' Sums the lot's stock movements, leaving out rows whose dpl_dc is "1". A purchase of 1 comes
    ''' to 30 here, so a disposal of 5 leaves 25. In the change test the replaced report's rows stop
    ''' counting, which gives 30 - 7 = 23 and then 30 again after the cancel.
    ''' </summary>
    Private Shared Function Stock(Lot As String) As Decimal
        Return CDec(ProgramFixture.Scalar("SELECT SUM(dpl_inamount) FROM drugproductlist WHERE dpl_jejono = '" & Lot & "' AND dpl_dc <> '1'"))
    End Function

    ' Opens the disposal list, finds the report and clicks its cancel (10) or change (11) cell;
    ' gives the report's type, state and "sent" cells as the list shows them before the click.
    Private Shared Function InList(LogR As LoginRecord, UserNo As String, Optional Col As Integer = -1) As String()
        Return Ui.Run(Function()
                          ' "99" opens the list. btnSearch fills sprList, and column 12 holds each
                          ' report's user number.
                          clsDrugManagement.DisposalBogoLoad(LogR, "99")
                          Dim l = Application.OpenForms.OfType(Of frmDisposal).Last()
                          l.btnSearch.PerformClick()
                          Dim r As Integer = Grid.RowOf(l.sprList, 12, UserNo)
                          ' When the report is not found the result is an empty array, so a
                          ' comparison with three expected cells fails in the test's assertion.
                          ' Columns 6, 7 and 9 give the type, state and sent flag.
                          Dim Cells As String() = If(r < 0, {}, {6, 7, 9}.Select(Function(c) CStr(l.sprList.Sheets(0).Cells(r, c).Value)).ToArray())
                          ' With the default -1 nothing is clicked. A test that passes a column
                          ' sets its Ui.Inside handler for the window that opens before calling.
                          If Col >= 0 Then Grid.Click(l.sprList, r, Col)
                          l.Close()
                          Return Cells
                      End Function)
    End Function

    <Fact>
    Public Sub ANewDisposalIsSavedSentToNimsAndListed()
        Dim LogR As LoginRecord = ProgramFixture.Login()
        BuyTests.MakePurchase(LogR, "14A-D1", 1)
        ' Ui.Shown holds every message shown so far, so counting it now lets the assertions look
        ' only at what this disposal shows.
        Dim Before As Integer = Ui.Shown.Count
        Dim UserNo As String = MakeDisposal(LogR, "14A-D1", 5)

        Assert.Contains("저장이 완료되었습니다", Ui.Shown.Skip(Before))
        ' The stored codes of the new report: sent "1", then the kind values Kind chose, then the
        ' office picked in the search.
        Assert.Equal({"1", "1", "01", "1", "3650000"}, {"dm_send", "dm_dsgubun", "dm_dssayu", "dm_dsway", "dm_dsoffice"}.Select(Function(c) BuyTests.Field(UserNo, c)))
        Assert.Equal(25D, Stock("14A-D1"))
        ' "0" is what the NIMS look-up gives a live new report. The change test expects "2" for a
        ' replaced report and "1" for a cancelled one.
        Assert.Equal("0", BuyTests.AtNims(LogR, UserNo))
        ' No column is passed, so the list only gives back its cells: new report, normal state,
        ' sent "Y".
        Assert.Equal({"신규보고", "정상", "Y"}, InList(LogR, UserNo))
    End Sub
    <Fact>
    Public Sub AChangeAndACancelReferToTheEarlierReportAndNeedAReason()
        Dim LogR As LoginRecord = ProgramFixture.Login()
        BuyTests.MakePurchase(LogR, "14A-D2", 1)
        Dim First As String = MakeDisposal(LogR, "14A-D2", 5)
        Dim Before As Integer = Ui.Shown.Count

        ' Handles the change window that InList's click on column 11 opens below. The first OK has
        ' no reason and must be refused with the reason message. Only the second OK, after txtBigo
        ' is filled, saves the change report of 7 pieces.
        Ui.Inside(Of frmDisposalBogo)(Sub(d)
                                          Grid.Click(d.sprList, 0, 0)
                                          d.txtNSu.Text = "7"
                                          d.btnReplace.PerformClick()
                                          d.btnOK.PerformClick()
                                          d.txtBigo.Text = "수량 정정"
                                          d.btnOK.PerformClick()
                                      End Sub)
        InList(LogR, First, 11)
        Dim Change As String = BuyTests.Newest("AAR")
        Assert.Contains("취소 또는 변경보고시에는 사유를 입력해야합니다.", Ui.Shown.Skip(Before))
        ' The change report has code "2" and refers to the first report. The first report's own
        ' state turns "2", and the office chosen earlier is carried over.
        Assert.Equal({"2", First, "2", "3650000"}, {BuyTests.Field(Change, "dm_bogocode"), BuyTests.Field(Change, "dm_refuserno"), BuyTests.Field(First, "dm_bogostate"), BuyTests.Field(Change, "dm_dsoffice")})
        ' 30 bought, the first report's 5 no longer counted, and 7 taken by the change: 23.
        Assert.Equal(23D, Stock("14A-D2"))
        Assert.Equal({"2", "0"}, {BuyTests.AtNims(LogR, First), BuyTests.AtNims(LogR, Change)})

        ' Handles the cancel window from InList's click on column 10. As with the change, the
        ' first click without a reason is refused.
        Ui.Inside(Of frmDisposalCancel)(Sub(c)
                                            c.btnCancelBogo.PerformClick()
                                            c.txtBigo.Text = "오입력"
                                            c.btnCancelBogo.PerformClick()
                                        End Sub)
        InList(LogR, Change, 10)
        Dim Cancel As String = BuyTests.Newest("AAR")
        Assert.Contains("취소사유를 입력해주세요.", Ui.Shown.Skip(Before))
        ' The cancel report has code "1" and refers to the change report, whose state turns "1".
        Assert.Equal({"1", Change, "1"}, {BuyTests.Field(Cancel, "dm_bogocode"), BuyTests.Field(Cancel, "dm_refuserno"), BuyTests.Field(Change, "dm_bogostate")})
        ' With the change cancelled no disposal of this lot counts any more, so the stock is back
        ' at the 30 bought.
        Assert.Equal(30D, Stock("14A-D2"))
        Assert.Equal("1", BuyTests.AtNims(LogR, Change))
    End Sub

    ' A dispensing line hands its lot and amount over; the window is modal and gives back the line
    ' of the dispensing memo.
    <Fact>
    Public Sub ADisposalFromADispensingLineGivesBackItsMemoLine()
        Dim LogR As LoginRecord = ProgramFixture.Login()
        BuyTests.MakePurchase(LogR, "14A-D3", 1)
        ' Handles the modal window that DisposalBogoLoad_Link opens below. The lot and amount come
        ' in from the call, so btnListAdd is clicked without the stock list, and only the kind
        ' fields and the contact are filled by hand.
        Ui.Inside(Of frmDisposalBogo)(Sub(d)
                                          d.btnListAdd.PerformClick()
                                          Kind(d)
                                          d.txtName.Text = BuyTests.Contact
                                          d.btnOK.PerformClick()
                                      End Sub)
        ' The last argument, 3, is the amount: it is the "수량: 3" in the memo, and it takes the lot
        ' from 30 to 27.
        Dim Memo As String = Ui.Run(Function() clsDrugManagement.DisposalBogoLoad_Link(LogR, "8806521001201", "샘플졸피뎀정10mg", "14A-D3", "", "S0001", "0", 1, "병", 30, "정", "20270131", 3))
        Dim UserNo As String = BuyTests.Newest("AAR")

        Assert.Equal("[폐기," & UserNo & "] 샘플졸피뎀정10mg.. * 수량: 3", Memo)
        Assert.Equal(27D, Stock("14A-D3"))
        Assert.Equal("0", BuyTests.AtNims(LogR, UserNo))
    End Sub

    <Fact>
    Public Sub ADisposalMissingARequiredFieldIsRefused()
        Dim LogR As LoginRecord = ProgramFixture.Login()
        BuyTests.MakePurchase(LogR, "14A-D4", 1)
        Dim Before As Integer = Ui.Shown.Count
        ' Counts the rows under the contact name before any attempt. The count must be the same at
        ' the end, since every OK below is refused.
        Dim Saved As Object = ProgramFixture.Scalar("SELECT COUNT(*) FROM drugmanagement WHERE dm_name = '" & BuyTests.Contact & "'")
        Ui.Run(Sub()
                   clsDrugManagement.DisposalBogoLoad(LogR, "0")
                   Dim d = Application.OpenForms.OfType(Of frmDisposalBogo).Last()
                   ' OK on an empty window meets the empty-list check, then btnListAdd without a
                   ' product meets the product-code check.
                   d.btnOK.PerformClick()
                   d.btnListAdd.PerformClick()
                   ' Fill with 0 pieces reaches the quantity check at btnListAdd while still
                   ' filling every other field. One piece is then added so the list is no longer
                   ' empty.
                   Fill(d, "14A-D4", 0)
                   d.txtNSu.Text = "1"
                   d.btnListAdd.PerformClick()
                   ' From here one field at a time is emptied before OK. The place is put back
                   ' before the office code is cleared, so the next OK is missing only the office.
                   d.txtDsPlace.Text = ""
                   d.btnOK.PerformClick()
                   d.txtDsPlace.Text = "14a 폐기장"
                   d.txtOfficeCode.Text = ""
                   d.btnOK.PerformClick()
                   d.cmbDsGubun.SelectedIndex = -1
                   d.btnOK.PerformClick()
                   d.Close()
               End Sub)

        Dim Said = Ui.Shown.Skip(Before).ToList()
        For Each Message In {"추가된 목록이 없습니다.", "제품코드를 입력해주세요.", "최소유통단위수량 또는 낱개단위수량을 확인해주세요.",
                             "폐기장소를 입력해주세요.", "관할관청 코드를 입력해주세요.", "폐기종류를 선택해주세요."}
            Assert.Contains(Message, Said)
        Next
        Assert.Equal(Saved, ProgramFixture.Scalar("SELECT COUNT(*) FROM drugmanagement WHERE dm_name = '" & BuyTests.Contact & "'"))
    End Sub

    ' The settings window keeps a default type, place and office for new disposals; a disposal
    ' ticked "not to NIMS" is saved only.
    <Fact>
    Public Sub SettingsFillANewDisposalThatCanBeKeptUnsent()
        Dim LogR As LoginRecord = ProgramFixture.Login()
        BuyTests.MakePurchase(LogR, "14A-D5", 1)
        ' Set inside the Ui.Run lambda so the values can be asserted after it.
        Dim Filled As String() = Nothing
        ' The settings are written back in Finally because saved MySettings persist and would
        ' otherwise prefill the type, place and office of later new disposals.
        Try
            Ui.Run(Sub()
                       clsDrugManagement.DisposalBogoLoad(LogR, "0")
                       Dim d = Application.OpenForms.OfType(Of frmDisposalBogo).Last()
                       ' Handles the settings window that btnSetting opens below. It picks index 2
                       ' of the type list, types a place, finds an office by its code, and saves.
                       Ui.Inside(Of frmSetting)(Sub(st)
                                                    st.cmbDsGubun.SelectedIndex = 2
                                                    st.txtDsPlace.Text = "14a 소각장"
                                                    Ui.Inside(Of frmSearchOfficeinfo)(Sub(o)
                                                                                          o.txtOfficeCode.Text = "6410000"
                                                                                          o.btnSearch.PerformClick()
                                                                                          Grid.Click(o.sprOffice, 0, 0, True)
                                                                                      End Sub)
                                                    st.btnOffice.PerformClick()
                                                    st.btnSave.PerformClick()
                                                End Sub)
                       d.btnSetting.PerformClick()
                       ' Read straight after btnSetting returns, so these are the values the
                       ' window took from the saved settings. Index 2 shows as "2 공무원입회" and is
                       ' stored as dm_dsgubun "2".
                       Filled = {d.cmbDsGubun.Text, d.txtDsPlace.Text, d.txtOfficeCode.Text, d.txtOffice.Text}
                       Ui.Inside(Of frmStock)(Sub(s) Grid.Click(s.sprStock, Grid.RowOf(s.sprStock, 3, "14A-D5"), 3, True))
                       d.btnSearchProduct.PerformClick()
                       d.txtNSu.Text = "2"
                       d.btnListAdd.PerformClick()
                       d.cmbDsSayu.SelectedIndex = 0
                       d.cmbDsWay.SelectedIndex = 0
                       ' With the box ticked, dm_send is saved as "0" and the NIMS look-up gives
                       ' Nothing for the report.
                       d.chkSendNims.Checked = True
                       d.txtName.Text = BuyTests.Contact
                       d.btnOK.PerformClick()
                       d.Close()
                   End Sub)
        Finally
            ' A new MySettings is given type 0, an empty place and "|" as the office, then saved.
            Dim Setting As New DrugManagementVB.My.MySettings With {.ds_gubun = 0, .ds_place = "", .ds_office = "|"}
            Setting.Save()
        End Try
        Dim UserNo As String = BuyTests.Newest("AAR")

        Assert.Equal({"2 공무원입회", "14a 소각장", "6410000", "샘플시청"}, Filled)
        Assert.Equal({"0", "2", "14a 소각장", "6410000"}, {"dm_send", "dm_dsgubun", "dm_dsplace", "dm_dsoffice"}.Select(Function(c) BuyTests.Field(UserNo, c)))
        Assert.Null(BuyTests.AtNims(LogR, UserNo))
        ' The list shows the report as a normal new report whose sent cell reads "N".
        Assert.Equal({"신규보고", "정상", "N"}, InList(LogR, UserNo))
    End Sub
End Class
