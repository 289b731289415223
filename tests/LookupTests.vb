Imports DrugManagementVB
Imports FarPoint.Win.Spread

' Look-ups at the NIMS stand-in: its reference data (NimsData.xml) and the reports this run sent
' to it (a purchase of lot K15LOT-R made through the purchase window).
<Collection("Program")>
Public Class LookupTests

    Private Shared Made As Boolean

    Private Shared Sub PurchaseOnce()
        If Made Then Return
        StockTests.Purchase("K15LOT-R", 2)
        Made = True
    End Sub

    Private Shared Function Rows(Sheet As SheetView, ParamArray Cols As String()) As List(Of String)
        Dim L As New List(Of String)
        For r As Integer = 0 To Sheet.RowCount - 1
            L.Add(String.Join("|", Cols.Select(Function(c) Trim(Sheet.Cells(r, Sheet.Columns(c).Index).Text))))
        Next
        Return L
    End Function

    ' Report details of the purchases: by product with the quantity NIMS holds, the day's counts
    ' at NIMS and in the ledger, and the check of each report on both sides.
    <Fact>
    Public Sub ReportDetailsShowTodaysPurchaseAtNims()
        PurchaseOnce()
        Dim UserNo As String = ProgramFixture.Scalar("SELECT dm_userno FROM drugmanagement JOIN drugproduct ON dp_userno = dm_userno WHERE dp_jejono = 'K15LOT-R' AND dm_send = '1' ORDER BY dm_indate DESC LIMIT 1")
        Dim f As frmReportDtl = Ui.Run(Function()
                                           clsDrugManagement.ReportDtlLoad(ProgramFixture.Login(), "PCM")
                                           Dim x As frmReportDtl = Application.OpenForms.OfType(Of frmReportDtl).Last()
                                           x.btnSearch.PerformClick()
                                           Return x
                                       End Function)
        Dim Detail As SheetView = f.DetailSheet.Sheets("검색")
        Assert.Contains("샘플졸피뎀정10mg|8806521001201|K15LOT-R|2|입고|정상|" & UserNo, Rows(Detail, "제품명", "제품코드", "제조번호", "Nims보고수량", "입출고", "상태", "사용자보고식별번호"))
        With f.sprCnt.Sheets(0)
            Assert.Equal(1, .RowCount)
            Assert.Equal(Format(Now, "yyyy년 MM월 dd일"), .Cells(0, .Columns("조회일자").Index).Text)
            Assert.True(Val(.Cells(0, .Columns("Nims신규").Index).Value & "") >= 1)
        End With

        ' The check: the purchase is at NIMS and in the ledger; an unsent one only in the ledger.
        Ui.Run(Sub()
                   f.optSearchGu2.Checked = True
                   f.btnSearch.PerformClick()
               End Sub)
        Dim Check As List(Of String) = Rows(f.DetailSheet.Sheets("보고검증"), "사용자보고식별번호", "보고종류", "Nims보고", "연계보고보고", "비고")
        Assert.Contains(UserNo & "|구입|O|O|", Check)
        Assert.Contains("PCM" & Format(Now, "yyyyMMdd") & "K15U0000|구입|X|O|Nims보고 누락", Check)
        Ui.Run(Sub() f.Close())
    End Sub

    ' Print and Excel export of the report details lead to the print and the save of the list.
    <Fact>
    Public Sub ReportDetailsPrintAndExcelExport()
        PurchaseOnce()
        Dim Before As Integer = Ui.Shown.Count
        Ui.ExpectMessage(DialogResult.No)
        Ui.Run(Sub()
                   Dim f As New frmReportDtl With {.LogR = ProgramFixture.Login(), .CategoryCode = "PCM"}
                   f.Show()
                   f.btnSearch.PerformClick()
                   f.btnPrint.PerformClick()
                   f.btnExcel.PerformClick()
                   f.Close()
               End Sub)
        Dim Seen As List(Of String) = Ui.Shown.Skip(Before).ToList()
        Assert.Contains(Seen, Function(s) s.Contains("출력하시겠습니까"))
        Assert.Contains("DialogForm", Seen)
    End Sub

    ' Stock in/out history at NIMS: the purchase as an incoming line with the product's total.
    <Fact>
    Public Sub StockInOutHistoryShowsThePurchase()
        PurchaseOnce()
        Dim Sheet As SheetView = Ui.Run(Function()
                                            Dim f As New frmStockIoInfo_ft With {.LogR = ProgramFixture.Login()}
                                            f.Show()
                                            f.txtMyung.Text = "졸피뎀"
                                            Grid.Key(f.txtMyung, Keys.Enter)
                                            Return f.sprStock.Sheets(0)
                                        End Function)
        Dim L As List(Of String) = Rows(Sheet, "취급일자", "보고구분", "제조번호", "저장소", "입고수량", "상대업체명")
        Assert.Contains(Format(Now, "yyyy-MM-dd") & "|구입|K15LOT-R|S0001 / 기본저장소|2|샘플약품도매", L)
        Dim Total As Integer = L.FindIndex(Function(x) x.StartsWith("합계|"))
        Assert.True(Total > 0)
        Assert.Equal(L.Take(Total).Sum(Function(x) Val(x.Split("|"c)(4))), Val(L(Total).Split("|"c)(4)))
    End Sub

    ' Lot numbers at NIMS: the serials of a lot, picked by a double-click; a search needs a number.
    <Fact>
    Public Sub SeqInfoListsTheSerialsOfALot()
        Dim Before As Integer = Ui.Shown.Count
        Dim f As frmSearchSeqinfo = Nothing
        Ui.Expect("frmSearchSeqinfo", Sub(d)
                                                      f = d
                                                      f.btnSearch.PerformClick()
                                                      f.txtNo.Text = "ZP2401"
                                                      f.btnSearch.PerformClick()
                                                      Grid.Click(f.sprSeq, 1, 0, True)
                                                  End Sub)
        Ui.Run(Sub()
                   Dim x As New frmSearchSeqinfo With {.LogR = ProgramFixture.Login()}
                   x.txtCode.Text = "8806521001201"
                   x.ShowDialog()
               End Sub)
        Assert.Contains(Ui.Shown.Skip(Before), Function(s) s.Contains("검색번호는 필수입력 값입니다"))
        Assert.Equal({"ZP2401|000101|2027-01-31", "ZP2401|000102|2027-01-31"}, Enumerable.Range(0, f.sprSeq.Sheets(0).RowCount).Select(Function(r) f.sprSeq.Sheets(0).Cells(r, 0).Text & "|" & f.sprSeq.Sheets(0).Cells(r, 1).Text & "|" & f.sprSeq.Sheets(0).Cells(r, 2).Text).ToArray())
        Assert.Equal("000102", f.dpR.ilNo)
        Assert.Equal("20270131", f.dpR.Validity)
    End Sub

    ' A supplier's sales to this clinic at NIMS, grouped by day and supplier; a group's lines go
    ' back to the purchase report.
    <Fact>
    Public Sub SearchPurchaseListsTheSalesToThisClinic()
        Dim f As frmSearchPurchase = Nothing
        Ui.Expect("frmSearchPurchase", Sub(d)
                                                       f = d
                                                       f.dtiYmd.Value = New Date(2024, 1, 1)
                                                       f.btnSearch.PerformClick()
                                                       Grid.Click(f.sprGroup, 0, 0)
                                                       Grid.Click(f.sprList, 0, 0, True)
                                                   End Sub)
        Ui.Run(Sub()
                   Dim x As New frmSearchPurchase With {.LogR = ProgramFixture.Login()}
                   x.PurchaseSetting()
                   x.ShowDialog()
               End Sub)
        With f.sprGroup.Sheets(0)
            Assert.Equal(1, .RowCount)
            Assert.Equal("2024년 01월 05일|W00000001|샘플약품도매|2", .Cells(0, 0).Text & "|" & .Cells(0, 1).Text & "|" & .Cells(0, 2).Text & "|" & .Cells(0, 4).Text)
        End With
        Assert.Equal("W00000001", f.tdmR.OpDrugNo)
        Assert.Equal({"8806521001201|ZP2401|000101|0201", "8806521001403|FT2402|000201|0201"}, f.tdmR.ListDpR.Select(Function(p) p.Code & "|" & p.JejoNo & "|" & p.ilNo & "|" & p.mtCode).ToArray())
    End Sub
End Class
