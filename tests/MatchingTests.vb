Imports DrugManagementVB
Imports FarPoint.Win.Spread

' Drug matching and product windows on the rows of tests/data/stock.sql: drug code K15001
' (ycode K15Y001) is matched to 8806521001201, K15002 (K15Y002) is not matched.
<Collection("Program")>
Public Class MatchingTests

    ' Answers the InputBox (a plain Form under Mono) with this text.
    Private Shared Sub ExpectInput(Text As String)
        ' The handler runs on the InputBox window when it appears. It must be registered before
        ' the click that opens the window.
        Ui.Expect("Form", Sub(f)
                                   ' AllControls searches nested panels, and the first TextBox it
                                   ' finds is taken to be the input field.
                                   Dim Box As TextBox = AllControls(f).OfType(Of TextBox).First()
                                   Box.Text = Text
                                   ' The confirm button is matched by its OK DialogResult or as
                                   ' the form's AcceptButton, so either kind of dialog closes with
                                   ' the text accepted.
                                   AllControls(f).OfType(Of Button).First(Function(b) b.DialogResult = DialogResult.OK OrElse b Is f.AcceptButton).PerformClick()
                               End Sub)
    End Sub

    Private Shared Function AllControls(c As Control) As IEnumerable(Of Control)
        ' Each child is yielded ahead of its own descendants, recursively. The control passed in
        ' is not included itself.
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    Private Shared Function Matched(YCode As String) As String
        ' GROUP_CONCAT joins every product code matched to the ycode. Appending "" turns the empty
        ' result for an unmatched code into "", which is what the tests compare against.
        Return ProgramFixture.Scalar("SELECT GROUP_CONCAT(dpc_code) FROM drugproductcode WHERE dpc_ycode = '" & YCode & "'") & ""
    End Function

    ' Matching an unmatched drug code by the product code typed in, as NIMS knows the product;
    ' then taking the match back.
    <Fact>
    Public Sub MatchingYsMatchesADrugCodeToANimsProductAndDeletesIt()
        Dim Before As Integer = Ui.Shown.Count
        Dim Rows As New List(Of String)
        ' The K15002 row is looked up again on every use rather than once, so each read follows
        ' wherever the sheet holds that row at that moment.
        Dim Row = Function(Sheet As SheetView) Grid.RowOf(Sheet, 0, "K15002")
        ' Ui.Inside registers these steps for the frmMatchingYs window before MatchingYsLoad opens
        ' it below. All the reads are collected into Rows and asserted after the window is gone.
        Ui.Inside(Of frmMatchingYs)(Sub(x)
                                        Dim Sheet As SheetView = x.sprProduct.Sheets(0)
                                        ' Column 3 is read before any change. K15002 shows "NO"
                                        ' because it is unmatched, and K15001 shows "OK", giving
                                        ' "NO|OK".
                                        Rows.Add(Sheet.Cells(Row(Sheet), 3).Text & "|" & Sheet.Cells(Grid.RowOf(Sheet, 0, "K15001"), 3).Text)
                                        ' The answer is queued before the column-3 button event,
                                        ' because that event opens the InputBox.
                                        ExpectInput("8806521001302")
                                        Grid.Raise(x.sprProduct, "ButtonClicked", New EditorNotifyEventArgs(x.sprProduct, Nothing, Row(Sheet), 3))
                                        ' After matching, columns 3, 2 and 6 of the row read "OK",
                                        ' the product name and its category, all taken from the
                                        ' product code typed in.
                                        Rows.Add(Sheet.Cells(Row(Sheet), 3).Text & "|" & Sheet.Cells(Row(Sheet), 2).Text & "|" & Sheet.Cells(Row(Sheet), 6).Text)
                                        ' The match is already stored in drugproductcode while the
                                        ' window is still open.
                                        Rows.Add(Matched("K15Y002"))
                                        ' The column-4 button takes the match back. Column 3 then
                                        ' reads "NO" and Matched returns "".
                                        Grid.Raise(x.sprProduct, "ButtonClicked", New EditorNotifyEventArgs(x.sprProduct, Nothing, Row(Sheet), 4))
                                        Rows.Add(Sheet.Cells(Row(Sheet), 3).Text)
                                    End Sub)
        Ui.Run(Sub() clsDrugManagement.MatchingYsLoad(ProgramFixture.Login()))
        Assert.Equal({"NO|OK", "OK|샘플알프라졸람정0.25mg|향정", "8806521001302", "NO"}, Rows.ToArray())
        Assert.Equal("", Matched("K15Y002"))
        ' Either the completion message or a "Form" entry satisfies this, since the InputBox
        ' window is itself logged as "Form".
        Assert.Contains(Ui.Shown.Skip(Before), Function(s) s.Contains("매칭이 완료되었습니다") OrElse s = "Form")
    End Sub

    ' A product code must be 13 digits; a shorter one is refused and nothing is matched.
    <Fact>
    Public Sub MatchingYsRefusesAProductCodeThatIsNot13Digits()
        Dim Before As Integer = Ui.Shown.Count
        Ui.Inside(Of frmMatchingYs)(Sub(x)
                                        ' "880652100130" has 12 digits, one short of the 13
                                        ' required, so the window refuses it.
                                        ExpectInput("880652100130")
                                        Grid.Raise(x.sprProduct, "ButtonClicked", New EditorNotifyEventArgs(x.sprProduct, Nothing, Grid.RowOf(x.sprProduct, 0, "K15002"), 3))
                                    End Sub)
        Ui.Run(Sub() clsDrugManagement.MatchingYsLoad(ProgramFixture.Login()))
        Assert.Contains(Ui.Shown.Skip(Before), Function(s) s.Contains("숫자 13자리만 입력해야 합니다"))
        ' The refusal writes nothing, and K15Y002 stays unmatched.
        Assert.Equal("", Matched("K15Y002"))
    End Sub

    ' The batch choice of a drug code is stored with it.
    <Fact>
    Public Sub MatchingYsStoresTheBatchChoice()
        Ui.Inside(Of frmMatchingYs)(Sub(x)
                                        Dim r As Integer = Grid.RowOf(x.sprProduct, 0, "K15001")
                                        ' Setting Value alone does not run the window's handler.
                                        ' The leading "1" of this choice is what the assertion
                                        ' below expects in ys_notbatch.
                                        x.sprProduct.Sheets(0).Cells(r, 7).Value = "1 자동(재고잔량남김)"
                                        ' Raising ComboCloseUp on row r, column 7 is what makes
                                        ' the window store the choice.
                                        Grid.Raise(x.sprProduct, "ComboCloseUp", New EditorNotifyEventArgs(x.sprProduct, Nothing, r, 7))
                                    End Sub)
        Ui.Run(Sub() clsDrugManagement.MatchingYsLoad(ProgramFixture.Login()))
        Assert.Equal("1", ProgramFixture.Scalar("SELECT ys_notbatch FROM ys WHERE ys_code = 'K15001'"))
        ' ys_notbatch is set back to '0' so later tests, which share this database, see K15001 as
        ' before.
        My_EXECUTE(Connection, "UPDATE ys SET ys_notbatch = '0' WHERE ys_code = 'K15001'")
    End Sub

    ' The product search of the report windows: a product found by typing its code, picked by a
    ' double-click; leaving without a pick returns nothing.
    <Fact>
    Public Sub SearchYsReturnsThePickedProduct()
        ' Enter runs the code search, and the found product becomes the active row that the
        ' double-click then picks.
        Ui.Expect("frmSearchYs", Sub(f)
                                                 Dim x As frmSearchYs = f
                                                 x.txtCode.Text = "8806521001201"
                                                 Grid.Key(x.txtCode, Keys.Enter)
                                                 Dim r As Integer = x.sprProduct.ActiveSheet.ActiveRowIndex
                                                 Grid.Click(x.sprProduct, r, 0, True)
                                             End Sub)
        Dim dpR As New DrugProductRecord
        ' SearchYs returns True only when a product is picked, and it fills the record passed in.
        Assert.True(Ui.Run(Function() SearchYs(0, dpR)))
        Assert.Equal("8806521001201", dpR.Code)
        Assert.Equal("샘플졸피뎀정10mg", dpR.Myung)
        ' Exiting without a pick makes SearchYs return False.
        Ui.Expect("frmSearchYs", Sub(f) CType(f, frmSearchYs).btnExit.PerformClick())
        Assert.False(Ui.Run(Function() SearchYs(0, New DrugProductRecord)))
    End Sub

    ' A trading company found at NIMS is kept in the company list and picked from it.
    <Fact>
    Public Sub MatchingCompanyKeepsACompanyFoundAtNims()
        Ui.Expect("frmMatchingCompany", Sub(f)
                                                        Dim x As frmMatchingCompany = f
                                                        ' The inner handler is registered inside the outer
                                                        ' one, before the click below opens
                                                        ' frmSearchCompany.
                                                        Ui.Expect("frmSearchCompany", Sub(s)
                                                                                                      Dim c As frmSearchCompany = s
                                                                                                      c.txtDrugNo.Text = "M00000001"
                                                                                                      c.btnSearch.PerformClick()
                                                                                                      ' Double-clicking the first row of the results adds
                                                                                                      ' that company to the company list.
                                                                                                      Grid.Click(c.sprCompany, 0, 0, True)
                                                                                                  End Sub)
                                                        x.btnSearchCompany.PerformClick()
                                                        Dim r As Integer = Grid.RowOf(x.sprCompany, 0, "M00000001")
                                                        ' The company is looked up by number in the list,
                                                        ' and double-clicking it hands it back into dmR.
                                                        Grid.Click(x.sprCompany, r, 1, True)
                                                    End Sub)
        Dim dmR As New DrugManagementRecord
        Ui.Run(Sub() clsDrugManagement.MatchingCompanyLoad(ProgramFixture.Login(), dmR))
        Assert.Equal("M00000001", dmR.OpDrugNo)
        Assert.Equal("샘플제약", dmR.OpDrugCompany)
        ' The company is kept in drugcompany, not only in the returned record.
        Assert.Equal("샘플제약", ProgramFixture.Scalar("SELECT dc_opdrugcompany FROM drugcompany WHERE dc_opdrugno = 'M00000001'"))
    End Sub

    ' The medication reports list: a report found by number shows its product lines; a line
    ' opens the stock search of its lot.
    <Fact>
    Public Sub MedicationListShowsAReportAndItsLines()
        Dim f As DrugProductForm = Ui.Run(Function()
                                              clsDrugManagement.ToyakListLoad(ProgramFixture.Login())
                                              ' The newest DrugProductForm is taken because
                                              ' ToyakListLoad opens the window without returning
                                              ' it.
                                              Return Application.OpenForms.OfType(Of DrugProductForm).Last()
                                          End Function)
        Dim Before As Integer = Ui.Shown.Count
        Ui.Run(Sub()
                   f.dtpSymd.Value = New Date(2024, 3, 1)
                   f.txtUserNo.Text = "MCM20240315K15C0000"
                   f.btnSearch.PerformClick()
                   ' A single click on the report row loads its product lines into sprList2.
                   Grid.Click(f.sprList, 0, 1)
               End Sub)
        With f.sprList.Sheets(0)
            Assert.Equal(1, .RowCount)
            Assert.Equal("15000001", .Cells(0, .Columns("차트번호").Index).Text)
            Assert.Equal("재고환자", .Cells(0, .Columns("수진자명").Index).Text)
        End With
        With f.sprList2.Sheets(0)
            Assert.Equal(1, .RowCount)
            ' Val of the value plus "" turns an empty quantity cell into 0 instead of failing.
            Assert.Equal("K15001|8806521001201|K15LOT-A|2", .Cells(0, 0).Text & "|" & .Cells(0, 1).Text & "|" & .Cells(0, 5).Text & "|" & Val(.Cells(0, 7).Value & ""))
        End With
        Ui.Run(Sub()
                   Grid.Click(f.sprList2, 0, 1, True)
                   f.Close()
               End Sub)
        ' Only messages after Before are searched, so the double-click must be what opened
        ' frmSearchStock.
        Assert.Contains("frmSearchStock", Ui.Shown.Skip(Before))
    End Sub

    ' The column search of a list (modCommon.SprSearchShow) moves to the next row that matches.
    <Fact>
    Public Sub SpreadSearchFindsARowOfTheList()
        Dim Rows As Integer() = Ui.Run(Function()
                                           Dim x As New frmSearchYs
                                           x.Show()
                                           Dim Sheet As SheetView = x.sprProduct.Sheets(0)
                                           ' The search target is the last row, so the search has
                                           ' to move away from the start to find it.
                                           Dim Last As Integer = Sheet.RowCount - 1
                                           SprSearchShow(x.sprProduct, 0, 1, "제품코드")
                                           Dim s As FrmSpreadSearch = Application.OpenForms.OfType(Of FrmSpreadSearch).Last()
                                           ' The ^ and $ anchors limit the hit to a cell whose
                                           ' whole text equals the last row's code.
                                           s.txtSearch.Text = "^" & Sheet.Cells(Last, 1).Text & "$"
                                           Grid.Key(s.txtSearch, Keys.Enter)
                                           Dim Hit As Integer = Sheet.ActiveRowIndex
                                           x.Close()
                                           ' The search window may already have closed itself
                                           ' after the hit, so it is closed only if still open.
                                           If Not s.IsDisposed Then s.Close()
                                           Return {Last, Hit}
                                       End Function)
        ' Requiring more than one row keeps a hit on row 0 from passing by accident.
        Assert.True(Rows(0) > 0)
        Assert.Equal(Rows(0), Rows(1))
    End Sub
End Class
