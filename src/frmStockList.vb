''' <summary>
''' Shows the total received quantity and a grid of dispensing records for one drug product, which
''' the caller passes in through ProductRecord before the form loads; the grid is limited to a date
''' range and ends with a totals row. Load copies the product fields into the search boxes and runs
''' StockListLoad. The Search button reruns StockListLoad with whatever the boxes then hold. Both
''' queries are built as text, with user values passed through SqlText, and both filter on dpl_saup
''' from LogR. The chart box turns a typed chart number or name into "chart (name)" text, and the
''' first token of that text then narrows the dispensing query.
''' </summary>
Public Class frmStockList

    ''' <summary>
    ''' Load reads these fields into the search boxes, so the caller fills this record before
    ''' showing the form.
    ''' </summary>
    Friend ProductRecord As modStructure.DrugProductRecord
    ''' <summary>
    ''' Its Saup value restricts both queries in StockListLoad through dpl_saup.
    ''' </summary>
    Friend LogR As modStructure.LoginRecord

    Public Sub New()

        InitializeComponent()

        Call modDrugManagement.SelectAllnCursor(Me)

        ' Both ends of the date range start at the current day, so the first listing covers only
        ' today's records.
        dtiSymd.Value = Now
        EndDateInput.Value = Now

    End Sub

    Private Sub frmStockList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        With ProductRecord
            txtProductCode.Text = .Code
            txtProductName.Text = .Myung
            txtStorage.Text = .Storage
            txtJejono.Text = .JejoNo
            SerialNoTextBox.Text = .ilNo
        End With

        Call StockListLoad()

    End Sub

    ''' <summary>
    ''' Returns an empty string for Nothing; otherwise it returns the value with MySQL special
    ''' characters escaped, so it can sit inside the single-quoted literals built below.
    ''' </summary>
    Private Function SqlText(ByVal Value As String) As String

        If Value Is Nothing Then Return ""

        Return MySql.Data.MySqlClient.MySqlHelper.EscapeString(Value)

    End Function

    Private Sub StockListLoad()

        Dim SS As String

        Dim DT As DataTable

        Dim RowNum As Integer = 0
        Dim L_TotalQty As Decimal = 0

        ' Clearing the grid first means a search that finds nothing leaves the grid empty and also
        ' skips the totals row.
        sprList.Sheets(0).RowCount = 0

        Dim SearchRecord As modStructure.DrugProductRecord = New modStructure.DrugProductRecord

        With SearchRecord
            .Code = Trim(txtProductCode.Text)
            .Myung = Trim(txtProductName.Text)
            .Storage = Trim(txtStorage.Text)
            .JejoNo = Trim(txtJejono.Text)
            .ilNo = Trim(SerialNoTextBox.Text)
        End With

        ' Keeps only the text before the first space, so "chart (name)" yields just the chart
        ' number; an empty box gives an empty string and no chart filter.
        Dim V_ChartNo As String = Trim(Split(Trim(txtChart.Text), " ")(0))

        ' Sums incoming rows (dpl_inout '0') per lot and serial and leaves out rows whose dpl_dc
        ' is '1'.
        SS = " SELECT SUM(ROUND(dpl_inamount, 4)) inamount, dpl_jejono, dpl_ilno FROM drugproductlist " & vbCrLf
        SS = SS & " WHERE dpl_saup = '" & SqlText(LogR.Saup) & "' " & vbCrLf
        SS = SS & " AND dpl_code = '" & SqlText(SearchRecord.Code) & "' "
        If SearchRecord.Storage <> "" Then SS = SS & " AND dpl_storage = '" & SqlText(SearchRecord.Storage) & "' " & vbCrLf
        If SearchRecord.JejoNo <> "" Then SS = SS & " AND dpl_jejono = '" & SqlText(SearchRecord.JejoNo) & "' " & vbCrLf
        If SearchRecord.ilNo <> "" Then SS = SS & " AND dpl_ilno = '" & SqlText(SearchRecord.ilNo) & "' " & vbCrLf
        SS = SS & " AND dpl_dc <> '1' " & vbCrLf
        SS = SS & " AND dpl_inout = '0' " & vbCrLf
        SS = SS & " GROUP BY dpl_code, dpl_jejono, dpl_ilno "
        ' The binary comparison is byte-exact and applies even when the boxes are empty; in that
        ' case only the group with empty lot and serial values is summed.
        SS = SS & " HAVING BINARY(dpl_jejono) = '" & SqlText(SearchRecord.JejoNo) & "' "
        SS = SS & " AND BINARY(dpl_ilno) = '" & SqlText(SearchRecord.ilNo) & "' "

        DT = My_SELECT(modCommon.Connection, SS, WSREC.DBDir)

        ' With no matching group, txtinamount shows 0.
        If DT.Rows.Count > 0 Then
            ' Appending "" turns a NULL sum into an empty string, which Val reads as 0.
            txtinamount.Text = Val(DT.Rows(0)(0) & "")
        Else
            txtinamount.Text = 0
        End If

        ' Lists outgoing rows (dpl_inout '1') with the patient name from drugmanagement, limited
        ' to the chosen date range and, when a chart is given, to that chart.
        SS = " SELECT dpl_indate, dpl_userno, dpl_chart, dpl_ymd, dm_toyaksuname, dpl_weibgu, " & vbCrLf
        SS = SS & " dpl_yuhyung, dpl_jinchal, dpl_inamount, dpl_jejono, dpl_ilno FROM drugproductlist " & vbCrLf
        SS = SS & " INNER JOIN drugmanagement " & vbCrLf
        SS = SS & " ON dpl_userno = dm_userno " & vbCrLf
        SS = SS & " WHERE dpl_saup = '" & SqlText(LogR.Saup) & "' " & vbCrLf

        SS = SS & " AND dpl_code = '" & SqlText(SearchRecord.Code) & "' "
        If SearchRecord.Storage <> "" Then SS = SS & " AND dpl_storage = '" & SqlText(SearchRecord.Storage) & "' " & vbCrLf
        If SearchRecord.JejoNo <> "" Then SS = SS & " AND dpl_jejono = '" & SqlText(SearchRecord.JejoNo) & "' " & vbCrLf
        If SearchRecord.ilNo <> "" Then SS = SS & " AND dpl_ilno = '" & SqlText(SearchRecord.ilNo) & "' " & vbCrLf
        If V_ChartNo <> "" Then SS = SS & " AND dpl_chart = '" & SqlText(V_ChartNo) & "' " & vbCrLf
        SS = SS & " AND dpl_dc <> '1' " & vbCrLf

        SS = SS & " AND dpl_inout = '1' " & vbCrLf
        ' The first eight characters of dpl_indate are compared as text against the pickers, which
        ' are formatted the same way; both ends of the range are inclusive.
        SS = SS & " AND SUBSTRING(dpl_indate, 1, 8) >= '" & Format(dtiSymd.Value, "yyyyMMdd") & "' " & vbCrLf
        SS = SS & " AND SUBSTRING(dpl_indate, 1, 8) <= '" & Format(EndDateInput.Value, "yyyyMMdd") & "' "

        ' Applies the same exact lot and serial match as the sum query, here without any grouping.
        SS = SS & " HAVING BINARY(dpl_jejono) = '" & SqlText(SearchRecord.JejoNo) & "' "
        SS = SS & " AND BINARY(dpl_ilno) = '" & SqlText(SearchRecord.ilNo) & "' "

        DT = My_SELECT(modCommon.Connection, SS, WSREC.DBDir)

        If DT.Rows.Count > 0 Then

            With sprList.Sheets(0)
                .RowCount = DT.Rows.Count

                ' DataTable.Select sorts the rows newest first whatever order the database
                ' returned them in, and RowNum tracks the grid row separately.
                For Each R As DataRow In DT.Select("", "dpl_indate DESC")

                    ' Val turns the stored digit string into a number, and the mask inserts dashes
                    ' and colons, so a 14-digit value is shown as date and time fields.
                    .Cells(RowNum, 0).Value = Format(Val(R("dpl_indate") & ""), "0000-00-00 00:00:00")       ''투약보고일시

                    .Cells(RowNum, 1).Value = Trim(R("dpl_userno") & "")                                               ''사용자보고식별번호

                    .Cells(RowNum, 2).Value = Format(Val(R("dpl_ymd") & ""), "0000-00-00")                 ''처방날짜
                    .Cells(RowNum, 3).Value = Trim(R("dpl_chart") & "")                               ''차트번호
                    .Cells(RowNum, 4).Value = Trim(R("dm_toyaksuname") & "")                                        ''수진자명

                    ' Code 1 shows inpatient and code 2 shows outpatient; any other code leaves
                    ' the cell blank.
                    Select Case Trim(R("dpl_weibgu") & "")        ''외/입
                        Case "1"                                               ''입원
                            .Cells(RowNum, 5).Value = "입원"

                        Case "2"                                               ''외래
                            .Cells(RowNum, 5).Value = "외래"

                    End Select

                    .Cells(RowNum, 6).Value = Trim(R("dpl_yuhyung") & "")                                              ''유형
                    .Cells(RowNum, 7).Value = Trim(R("dpl_jinchal") & "")                                         ''진료실

                    ' Amounts are shown and totaled as absolute values, so rows stored with a
                    ' negative sign add up as positive quantities.
                    .Cells(RowNum, 8).Value = Math.Abs(R.Item("dpl_inamount"))     ''투약량
                    RowNum = RowNum + 1

                    L_TotalQty += Math.Abs(R.Item("dpl_inamount"))                                     ''합계 투약량

                Next

            End With

        End If

        '합계표시
        With sprList.Sheets(0)

            ' The extra row is added only when record rows exist.
            If .RowCount <> 0 Then

                .RowCount += 1

                ' With three record rows in rows 0 to 2, the last data row is 2, so the totals go
                ' in row 3, which is the row just added.
                RowNum = .GetLastNonEmptyRow(FarPoint.Win.Spread.NonEmptyItemFlag.Data) + 1

                .Cells(RowNum, 0).Value = "투약계 ===========>"
                .Cells(RowNum, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
                .Cells(RowNum, 0, RowNum, .ColumnCount - 1).BackColor = Color.FromArgb(225, 255, 225)

                ' Merges the label across every column except the last one, which receives the
                ' total quantity.
                .AddSpanCell(RowNum, 0, 1, .ColumnCount - 1)

                .Cells(RowNum, .ColumnCount - 1).Value = L_TotalQty

            End If

        End With

    End Sub
    Private Sub frmStockList_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        ' Disposes the form once it has closed, including when it was shown modally, where closing
        ' alone does not dispose it.
        Call Me.Dispose()

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click

        Call Me.Close()

    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click

        ' Runs the queries again using the current box contents and dates, not the values in
        ' ProductRecord.
        Call StockListLoad()

    End Sub

    Private Sub txtChart_ButtonCustomClick(sender As Object, e As EventArgs) Handles txtChart.ButtonCustomClick

        ' The clear button empties the box, which removes the chart filter from the next search.
        txtChart.Text = ""

    End Sub

    ''' <summary>
    ''' Calls InjukSearch with Value, then reads Value as a fixed layout: the chart number in the
    ''' first eight characters and the name from the eleventh character on.
    ''' </summary>
    Private Sub InjukSearchShow(Optional Value As String = "")

        Dim clsDrug As clsDrugManagement = New clsDrugManagement

        Call clsDrug.InjukSearch("통합", Value, "")

        Dim chart_no As String = Mid(Value, 1, 8)

        ' When the first eight characters are blank, the box is left as it was.
        If Trim(chart_no) <> "" Then

            Dim chart_nm As String = Mid(Value, 11)

            txtChart.Text = chart_no & " (" & chart_nm & ")"

        End If

    End Sub
    Private Sub txtChart_ButtonCustom2Click(sender As Object, e As EventArgs) Handles txtChart.ButtonCustom2Click

        Call InjukSearchShow()

    End Sub

    Private Sub txtChart_KeyDown(sender As Object, e As KeyEventArgs) Handles txtChart.KeyDown

        If e.KeyCode = Keys.Enter Then

            ' Only the first eight characters are used, which matches the width of a zero-padded
            ' chart number.
            Dim ChartNo As String = Trim(Microsoft.VisualBasic.Left(txtChart.Text, 8))

            Dim SS As String = " SELECT wj_chart, wj_suname FROM wj"

            If IsNumeric(ChartNo) Then

                ' Numeric input is zero-padded to eight digits, so 1234 becomes 00001234.
                ChartNo = Format(Val(ChartNo), "00000000")
                SS = SS & " WHERE wj_chart = '" & ChartNo & "' "

            Else

                ' Any other input is looked up as an exact patient name.
                SS = SS & " WHERE wj_suname = '" & SqlText(ChartNo) & "' "

            End If

            Dim DT As DataTable = My_SELECT(modCommon.Connection, SS, WSREC.DBDir)

            ' No match opens the search with no text, one match fills the box directly, and
            ' several matches open the search with the typed text.
            Select Case DT.Rows.Count

                Case 0
                    Call InjukSearchShow()

                Case 1

                    txtChart.Text = Trim(DT.Rows(0)("wj_chart")) & " (" & Trim(DT.Rows(0)("wj_suname")) & ")"

                Case Else
                    Call InjukSearchShow(ChartNo)

            End Select

        End If

    End Sub

End Class
