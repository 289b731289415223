Imports DrugManagementVB
Imports FarPoint.Win.Spread

' Stock windows on the rows of tests/data/stock.sql: lots K15LOT-A (10 in, 2 out to chart
' 15000001) and K15LOT-B (4 in, expired 2025-12-31) of product 8806521001201 (drug code K15001,
' ycode K15Y001) in storage S0001.
<Collection("Program")>
Public Class StockTests

    ''' <summary>
    ''' Col may be a column label or an index. Appending "" turns an empty cell into empty text,
    ''' which Val reads as 0, so blank cells compare as zero.
    ''' </summary>
    Friend Shared Function Num(Sheet As SheetView, Row As Integer, Col As Object) As Decimal
        Return CDec(Val(Sheet.Cells(Row, If(TypeOf Col Is String, Sheet.Columns(Col).Index, Col)).Value & ""))
    End Function

    ''' <summary>
    ''' A lot's ledger stock is the sum of dpl_inamount over business 01 rows not marked dpl_dc '1'.
    ''' A lot with no rows reads as 0 through the same empty-text path.
    ''' </summary>
    Friend Shared Function Ledger(Lot As String) As Decimal
        Return CDec(Val(ProgramFixture.Scalar("SELECT SUM(dpl_inamount) FROM drugproductlist WHERE dpl_saup = '01' AND dpl_jejono = '" & Lot & "' AND dpl_dc <> '1'") & ""))
    End Function

    ' A purchase of Pieces of the zolpidem lot from the wholesaler, reported to NIMS through the
    ' purchase window.
    Friend Shared Sub Purchase(Lot As String, Pieces As Integer)
        ' Every field of the purchase window is filled before btnListAdd puts the line in the
        ' list. btnOK then saves it with chkSendNims cleared.
        Ui.Inside(Of frmBuyBogo)(Sub(Buy)
                                     Buy.cmbOpDrugNo.Text = "W00000001"
                                     Buy.txtOpDrugCompany.Text = "샘플약품도매"
                                     Buy.txtProductCode.Text = "8806521001201"
                                     Buy.txtProductMyung.Text = "샘플졸피뎀정10mg"
                                     Buy.txtJejoNo.Text = Lot
                                     Buy.dtiVal.Value = New Date(2027, 1, 31)
                                     Buy.txtNSu.Text = Pieces
                                     Buy.chkSendNims.Checked = False
                                     Buy.btnListAdd.PerformClick()
                                     Buy.btnOK.PerformClick()
                                 End Sub)
        ' The load opens the purchase window that the Inside callback fills, using a fresh login
        ' record.
        Ui.Run(Sub() clsDrugManagement.BuyBogoLoad(ProgramFixture.Login(), "0"))
    End Sub

    ''' <summary>
    ''' The window is prepared through FormShowEvent rather than shown, and each caller closes it
    ''' when done.
    ''' </summary>
    Private Shared Function OpenSearchStock() As frmSearchStock
        Return Ui.Run(Function()
                          Dim x As New frmSearchStock With {.LogR = ProgramFixture.Login()}
                          x.FormShowEvent(False)
                          Return x
                      End Function)
    End Function

    ' Stock by lot: the lot's stock at NIMS beside the ledger's, and the ledger's alone as of a
    ' date (past-date search).
    <Fact>
    Public Sub SearchStockShowsNimsStockBesideTheLedger()
        ' A new lot bought in 5 pieces makes its expected NIMS stock exactly 5, with no earlier
        ' rows to add in.
        Purchase("K15LOT-N", 5)
        Dim f As frmSearchStock = OpenSearchStock()
        Dim Sheet As SheetView = f.sprList.Sheets(0)
        Ui.Run(Sub()
                   f.txtJejono.Text = "K15LOT-N"
                   f.btnSearch.PerformClick()
               End Sub)
        ' RowOf gives -1 when the lot is missing, and the failure message then lists everything
        ' shown so far.
        Dim r As Integer = Grid.RowOf(Sheet, "제조번호", "K15LOT-N")
        Assert.True(r >= 0, String.Join(" / ", Ui.Shown))
        Assert.Equal(5D, Num(Sheet, r, "Nims재고량"))
        Assert.Equal(Ledger("K15LOT-N"), Num(Sheet, r, "재고량"))

        Ui.Run(Sub()
                   f.chkPastYmd.Checked = True
                   f.txtJejono.Text = "K15LOT-A"
                   f.btnSearch.PerformClick()
               End Sub)
        r = Grid.RowOf(Sheet, "제조번호", "K15LOT-A")
        Assert.True(r >= 0)
        Assert.Equal(Ledger("K15LOT-A"), Num(Sheet, r, "재고량"))

        ' With no filter, each run of rows of one 전산코드 ends in its own subtotal row (제품코드
        ' "-"), which sums the run's 재고량.
        Ui.Run(Sub()
                   f.txtJejono.Text = ""
                   f.btnSearch.PerformClick()
               End Sub)
        ' Sum totals the current run of 전산코드, Prev holds the last code seen, and Runs counts only
        ' runs with a non-empty code.
        Dim Sum As Decimal = 0, Prev As String = "", Runs As Integer = 0, Subtotals As Integer = 0
        For i = 0 To Sheet.RowCount - 1
            Dim Code As String = Sheet.Cells(i, Sheet.Columns("전산코드").Index).Value & ""
            ' A subtotal row must equal the sum of the rows above it in its run. For example, rows
            ' of 3 and 4 under one code need a subtotal of 7.
            If CStr(Sheet.Cells(i, Sheet.Columns("제품코드").Index).Value) = "-" Then
                Assert.Equal(Sum, Num(Sheet, i, "재고량"))
                Subtotals += 1
            Else
                ' Both statements after Then depend on the code change. A run with an empty code
                ' resets Sum but adds no run, so Runs can match Subtotals.
                If Code <> Prev Then Sum = 0 : Runs += If(Code = "", 0, 1)
                Sum += Num(Sheet, i, "재고량") : Prev = Code
            End If
        Next
        ' More than one run is required so that the subtotal check covers several codes, not just
        ' one.
        Assert.True(Runs > 1)
        Assert.Equal(Runs, Subtotals)
        Ui.Run(Sub() f.Close())
    End Sub

    ' A stock change from a row's menu is a purchase report kept in the ledger, not sent to NIMS.
    <Fact>
    Public Sub AStockChangeIsKeptInTheLedgerUnsent()
        ' The stock before the change is read first, so only the change's own 3 pieces are
        ' measured.
        Dim Before As Decimal = Ledger("K15LOT-B")
        Dim f As frmSearchStock = OpenSearchStock()
        Dim Sheet As SheetView = f.sprList.Sheets(0)
        Ui.Run(Sub()
                   f.chkPastYmd.Checked = True
                   f.txtJejono.Text = "K15LOT-B"
                   f.btnSearch.PerformClick()
               End Sub)
        Dim r As Integer = Grid.RowOf(Sheet, "제조번호", "K15LOT-B")
        ' Only the quantity is entered; the rest of the purchase window is left as the stock
        ' change opens it.
        Ui.Inside(Of frmBuyBogo)(Sub(Buy)
                                     Buy.txtNSu.Text = "3"
                                     Buy.btnListAdd.PerformClick()
                                     Buy.btnOK.PerformClick()
                                 End Sub)
        Ui.Run(Sub()
                   ' The right-click on row r selects it and opens the menu ctms. The menu is then
                   ' closed and its item clicked directly.
                   Grid.Click(f.sprList, r, 1, Button:=MouseButtons.Right)
                   f.ctms.Close()
                   f.재고변경.PerformClick()
               End Sub)
        ' The ledger must grow by exactly the 3 pieces entered.
        Assert.True(Before + 3 = Ledger("K15LOT-B"), String.Join(" / ", Ui.Shown))
        ' The newest PCM record of lot K15LOT-B, by dm_indate, must have dm_send "0", meaning it
        ' was kept but not sent.
        Assert.Equal("0", ProgramFixture.Scalar("SELECT dm_send FROM drugmanagement JOIN drugproduct ON dp_userno = dm_userno WHERE dp_jejono = 'K15LOT-B' AND dm_gubun = 'PCM' ORDER BY dm_indate DESC LIMIT 1"))
        Ui.Run(Sub() f.Close())
    End Sub

    ' The expected-use tab: tomorrow's prescriptions of the drug code against the ledger's stock.
    <Fact>
    Public Sub ExpectedUseTabSetsTomorrowsUseAgainstStock()
        Dim f As frmSearchStock = OpenSearchStock()
        Dim Sheet As SheetView = f.sprListToBe.Sheets(0)
        Ui.Run(Sub()
                   ' Tab index 1 is the expected-use tab, whose results go to sprListToBe.
                   f.sTab.SelectedTabIndex = 1
                   f.txtYcode1.Text = "K15Y001"
                   f.btnSearch.PerformClick()
               End Sub)
        Dim r As Integer = Grid.RowOf(Sheet, 0, "K15Y001")
        Assert.True(r >= 0, String.Join(" / ", Ui.Shown))
        ' The expected stock sums every live lot of the product, not just one lot.
        Dim Stock As Decimal = CDec(ProgramFixture.Scalar("SELECT SUM(dpl_inamount) FROM drugproductlist WHERE dpl_saup = '01' AND dpl_code = '8806521001201' AND dpl_dc <> '1'"))
        ' Column 4 holds the expected use of 3 and column 5 the stock; 차 is stock minus use, for
        ' example a stock of 14 gives 11.
        Assert.Equal(3D, Num(Sheet, r, 4))
        Assert.Equal(Stock, Num(Sheet, r, 5))
        Assert.Equal(Stock - 3, Num(Sheet, r, "차"))
        ' A row leads to the patients of the expected use.
        Dim Before As Integer = Ui.Shown.Count
        Ui.Run(Sub()
                   ' A double-click on the row's first column should open frmToyakExpected.
                   Grid.Click(f.sprListToBe, r, 0, True)
                   f.Close()
               End Sub)
        Assert.Contains("frmToyakExpected", Ui.Shown.Skip(Before))
    End Sub

    ' Both print buttons lead to the print of the list shown.
    <Fact>
    Public Sub PrintButtonsPrintTheList()
        Dim f As frmSearchStock = OpenSearchStock()
        Dim Before As Integer = Ui.Shown.Count
        ' One No is queued for each print button's question, so nothing is printed and exactly two
        ' questions are counted.
        Ui.ExpectMessage(DialogResult.No)
        Ui.ExpectMessage(DialogResult.No)
        Ui.Run(Sub()
                   f.chkPastYmd.Checked = True
                   f.txtJejono.Text = "K15LOT-A"
                   f.btnSearch.PerformClick()
                   f.btnPrint.PerformClick()
                   f.btnPrint_landScape.PerformClick()
                   f.Close()
               End Sub)
        Assert.Equal(2, Ui.Shown.Skip(Before).Count(Function(s) s.Contains("출력하시겠습니까")))
    End Sub

    ' The stock picker of the disposal and transfer reports: a lot found by name, picked by a
    ' double-click, goes back to the caller.
    <Fact>
    Public Sub StockPickerReturnsTheChosenLot()
        ' The product is searched by part of its name, and only the row whose column 3 holds
        ' K15LOT-A is double-clicked.
        Ui.Inside(Of frmStock)(Sub(x)
                                   x.txtProductName.Text = "졸피뎀"
                                   x.btnSearch.PerformClick()
                                   Dim r As Integer = Grid.RowOf(x.sprStock, 3, "K15LOT-A")
                                   If r >= 0 Then Grid.Click(x.sprStock, r, 1, True)
                               End Sub)
        ' StockLoad opens the picker and fills dplR with the lot chosen there.
        Dim Picked As DrugProductListRecord = Ui.Run(Function()
                                                         Dim dplR As New DrugProductListRecord
                                                         clsDrugManagement.StockLoad(ProgramFixture.Login(), dplR)
                                                         Return dplR
                                                     End Function)
        Assert.Equal("K15LOT-A", Picked.JejoNO)
        Assert.Equal("8806521001201", Picked.Code)
        Assert.Equal("S0001", Picked.Storage)
    End Sub

    ' A lot's row in the stock search opens its medication history: the dose given to chart
    ' 15000001 and the total.
    <Fact>
    Public Sub StockListShowsALotsMedications()
        Dim f As frmSearchStock = OpenSearchStock()
        Dim Sheet As SheetView = f.sprList.Sheets(0)
        Dim Rows As New List(Of String)
        Ui.Inside(Of frmStockList)(Sub(x)
                                       ' The start date is set before the search so that the lot's
                                       ' dose falls inside the range.
                                       x.dtiSymd.Value = New Date(2024, 3, 1)
                                       x.btnSearch.PerformClick()
                                       With x.sprList.Sheets(0)
                                           For i As Integer = 0 To .RowCount - 1
                                               ' Each row is read as chart, name and quantity from
                                               ' columns 3, 4 and 8; the total row has empty chart
                                               ' and name.
                                               Rows.Add(.Cells(i, 3).Text & "|" & .Cells(i, 4).Text & "|" & Val(.Cells(i, 8).Value & ""))
                                           Next
                                       End With
                                   End Sub)
        Ui.Run(Sub()
                   f.chkPastYmd.Checked = True
                   f.txtJejono.Text = "K15LOT-A"
                   f.btnSearch.PerformClick()
                   Dim r As Integer = Grid.RowOf(Sheet, "제조번호", "K15LOT-A")
                   ' A double-click on the lot's row opens frmStockList, whose callback has
                   ' already been set up.
                   Grid.Click(f.sprList, r, 1, True)
                   f.Close()
               End Sub)
        ' One dose of 2 to the chart, followed by the total row of 2.
        Assert.Equal({"15000001|재고환자|2", "||2"}, Rows.ToArray())
    End Sub

    ' Choosing another lot for a dose: lots of the drug code in the storage, the first to expire
    ' first; the ticked one goes back.
    <Fact>
    Public Sub ChangeOfLotReturnsTheTickedLot()
        Dim Lots As New List(Of String)
        Dim f As frmChgExpProd = Nothing
        Ui.Expect("frmChgExpProd", Sub(d)
                                        Dim x As frmChgExpProd = d
                                        With x.sprList.Sheets(0)
                                            For i As Integer = 0 To .RowCount - 1
                                                ' Only K15LOT-* lots are collected, in grid order,
                                                ' so the order check covers the test lots alone.
                                                If Trim(.Cells(i, .Columns("제조번호").Index).Text) Like "K15LOT-*" Then Lots.Add(.Cells(i, .Columns("제조번호").Index).Text)
                                            Next
                                            ' The click on column 0 of K15LOT-B's row ticks it
                                            ' before btnChoice is pressed.
                                            Grid.Click(x.sprList, Grid.RowOf(x.sprList, "제조번호", "K15LOT-B"), 0)
                                        End With
                                        x.btnChoice.PerformClick()
                                    End Sub)
        Ui.Run(Sub()
                   f = New frmChgExpProd With {.yCode = "K15Y001", .LogR = ProgramFixture.Login(), .Storage = "S0001"}
                   f.ShowDialog()
               End Sub)
        ' K15LOT-B comes first because it expires before K15LOT-A.
        Assert.Equal({"K15LOT-B", "K15LOT-A"}, Lots.ToArray())
        Assert.Equal("K15LOT-B", f.JejoNo)
        ' The chosen lot's expiry comes back in yyyyMMdd form.
        Assert.Equal("20251231", f.Validity)
    End Sub

    ' Choosing nothing asks whether to leave; No keeps the window open.
    <Fact>
    Public Sub ChangeOfLotWithNothingTickedAsksFirst()
        Dim f As frmChgExpProd = Nothing
        Dim Open As Boolean
        Dim Before As Integer = Ui.Shown.Count
        Ui.Expect("frmChgExpProd", Sub(d)
                                        ' The No answer is queued before the click, so the
                                        ' question about leaving with nothing chosen keeps the
                                        ' window open.
                                        Ui.ExpectMessage(DialogResult.No)
                                        CType(d, frmChgExpProd).btnChoice.PerformClick()
                                        ' Open records whether the window survived the No answer;
                                        ' btnExit then closes it so ShowDialog returns.
                                        Open = Not d.IsDisposed
                                        CType(d, frmChgExpProd).btnExit.PerformClick()
                                    End Sub)
        Ui.Run(Sub()
                   f = New frmChgExpProd With {.yCode = "K15Y001", .LogR = ProgramFixture.Login(), .Storage = "S0001"}
                   f.ShowDialog()
               End Sub)
        Assert.True(Open)
        Assert.Contains(Ui.Shown.Skip(Before), Function(s) s.Contains("선택된 제품이 없습니다"))
        ' With nothing chosen, JejoNo stays empty.
        Assert.Equal("", f.JejoNo)
    End Sub

    ' The expiry check before a medication report lists the expired lots; reporting anyway
    ' leaves 0, closing the window stops the report (2).
    <Fact>
    Public Sub ExpiryCheckListsExpiredLotsAndClosingStopsTheReport()
        Dim Ed As String = ""
        ' Lot K15LOT-B counts as expired as of today, while K15LOT-A at an early date does not. Ed
        ' is passed as a variable, so whatever EDchk leaves in it becomes the entry's EdYmd.
        Assert.True(clsDrugManagement.EDchk("8806521001201", "K15LOT-B", "", Ed, Format(Now, "yyyyMMdd")))
        Assert.False(clsDrugManagement.EDchk("8806521001201", "K15LOT-A", "", "", "20240101"))
        Dim Shown As New List(Of String)
        ' Run records the chart label and the first grid row's lot and expiry, applies Answer, and
        ' returns the closed window for its results.
        Dim Run = Function(Answer As Action(Of frmEdChk)) As frmEdChk
                      Ui.Expect("frmEdChk", Sub(d)
                                                 Dim x As frmEdChk = d
                                                 Shown.Add(x.lblChart.Text & "|" & x.sprED.Sheets(0).Cells(0, x.sprED.Sheets(0).Columns("제조번호").Index).Text & "|" & x.sprED.Sheets(0).Cells(0, x.sprED.Sheets(0).Columns("유통기한").Index).Text)
                                                 Answer(x)
                                             End Sub)
                      Return Ui.Run(Function()
                                        ' The list holds a single entry for the expired lot, so
                                        ' row 0 is that entry.
                                        Dim x As New frmEdChk With {.Batch = False}
                                        x.EdList = New List(Of EdModel) From {New EdModel With {.Chart = "15000001", .SuName = "재고환자", .Code = "8806521001201", .Jejo = "K15LOT-B", .ilNo = "", .Name = "샘플졸피뎀정10mg", .EdYmd = Ed}}
                                        x.ShowDialog()
                                        Return x
                                    End Function)
                  End Function
        Dim Report As frmEdChk = Run(Sub(x) x.btnBogo.PerformClick())
        ' Reporting anyway leaves BogoCancel at 0 and sets BogoBool.
        Assert.Equal(0, Report.BogoCancel)
        Assert.True(Report.BogoBool)
        Dim Closed As frmEdChk = Run(Sub(x) x.Close())
        ' Closing the window instead sets BogoCancel to 2.
        Assert.Equal(2, Closed.BogoCancel)
        Assert.Equal("15000001|K15LOT-B|2025-12-31", Shown(0))
    End Sub
End Class
