''' <summary>
''' Compares, for each prescription in a chosen date range, the amount of each drug code dispensed
''' with the amount reported for it, and shows the result in the sprCompare grid. ListLoad first
''' collects the matching prescriptions. For each one it sums dispensed quantities from drugjojelist
''' and reported OutAmount values from drugproduct, both keyed by yscode, and writes one grid row
''' per code with an O or X match mark. The searched range is kept in Symd and Eymd, which the print
''' header reads, so a printout shows the range of the last search and not the current picker
''' values. Double-clicking a row reads the prescription key from a cell Tag and, after
''' confirmation, passes it to an open frmJoje_Main.
''' </summary>
Public Class frmJoje_Compare
    ''' <summary>
    ''' Set only by ListLoad as yyyyMMdd strings; btnPrint_Click reuses them, so printing before any
    ''' search prints an empty range.
    ''' </summary>
    Dim Symd As String = ""
    Dim Eymd As String = ""
    ''' <summary>
    ''' One bold font shared by every highlighted cell; it is created once here and released in the
    ''' Disposed handler.
    ''' </summary>
    Dim BoldFont As Font

    Public Sub New()
        InitializeComponent()

        dtpSymd.Value = Now
        dtpEymd.Value = Now

        ' Start with an empty grid; ListLoad appends rows after the current RowCount.
        sprCompare.Sheets(0).RowCount = 0

        BoldFont = New Font(sprCompare.Font, FontStyle.Bold)

        Call SelectAllnCursor(Me)
    End Sub

    Private Sub frmJoje_Compare_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        BoldFont.Dispose()
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Call ListLoad()
    End Sub

    ''' <summary>
    ''' Doubles backslashes and single quotes so a value can sit inside a quoted SQL literal, e.g.
    ''' O'Neil becomes O''Neil; the appended "" turns Nothing into an empty string.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(Replace(value & "", "\", "\\"), "'", "''")
    End Function

    Private Sub ListLoad()
        Dim SQL As String
        Dim DT As DataTable

        ' Clear earlier results, since every group below is appended at the current RowCount.
        sprCompare.Sheets(0).RowCount = 0

        Symd = Format(dtpSymd.Value, "yyyyMMdd")
        Eymd = Format(dtpEymd.Value, "yyyyMMdd")

        Dim masterList As List(Of Tuple(Of String, String, String, String, String)) = New List(Of Tuple(Of String, String, String, String, String))

        ' Header query: one row per prescription date and number with djl_chk = '1', plus the memo
        ' of the first non-cancelled 'B' row for the same prescription, if there is one.
        SQL = " SELECT djl_jojeymd, djl_jojeno, djl_chart, djl_suname, (SELECT B.djl_memo FROM drugjojelist B WHERE djl_gubun = 'B' AND B.djl_jojeymd = A.djl_jojeymd AND B.djl_jojeno = A.djl_jojeno AND B.djl_dc <> '1' LIMIT 1) memo FROM drugjojelist A "
        SQL += " WHERE A.djl_gubun = 'A' "
        SQL += " AND A.djl_jojeymd >= '" & Symd & "' "
        SQL += " AND A.djl_jojeymd <= '" & Eymd & "' "
        SQL += " AND A.djl_chk = '1' "
        SQL += " AND A.djl_dc <> '1' "
        SQL += " GROUP BY A.djl_jojeymd, A.djl_jojeno "
        SQL += " ORDER BY A.djl_jojeymd, A.djl_jojeno "

        DT = My_SELECT(Connection, SQL, WSREC.DBDir)
        If DT.Rows.Count > 0 Then
            For Each DR As DataRow In DT.Rows
                Dim djlRec As DrugJojeListRecord = djlReadFromDR(DR)
                ' The memo column comes straight from the row, because djlReadFromDR is not shown
                ' reading it; a null memo becomes "".
                masterList.Add(Tuple.Create(Of String, String, String, String, String)(djlRec.JojeYmd, djlRec.JojeNo, djlRec.Chart, djlRec.Suname, Trim(DR("memo") & "")))
            Next
        End If
        DT = Nothing

        If masterList.Count > 0 Then
            For masterList_i As Integer = 0 To masterList.Count - 1
                Dim masterListItm As Tuple(Of String, String, String, String, String) = masterList(masterList_i)
                Dim JojeYmd As String = masterListItm.Item1
                Dim JojeNo As String = masterListItm.Item2
                Dim chart As String = masterListItm.Item3
                Dim suname As String = masterListItm.Item4
                Dim memo As String = masterListItm.Item5

                ' Per-prescription maps keyed by yscode: the suffix-less maps hold the dispensing
                ' side, the "2" maps hold the reported side, and ysCodeList keeps the union of
                ' codes in first-seen order.
                Dim ysCodeList As List(Of String) = New List(Of String)
                Dim ysCodeMyung As Dictionary(Of String, String) = New Dictionary(Of String, String)
                Dim ysCodeMyung2 As Dictionary(Of String, String) = New Dictionary(Of String, String)
                Dim JojeAmt As Dictionary(Of String, Decimal) = New Dictionary(Of String, Decimal)
                Dim JojeAmt2 As Dictionary(Of String, Decimal) = New Dictionary(Of String, Decimal)

                ' IFNULL returns 1 when the summed chongto is null, so such rows count their ilto
                ' once.
                SQL = " SELECT djl_yscode, djl_myung, djl_ilto, IFNULL(SUM(djl_chongto), 1) chongto FROM drugjojelist "
                SQL += " WHERE djl_gubun = 'A' "
                SQL += " AND djl_jojeymd = '" & SqlText(JojeYmd) & "' "
                SQL += " AND djl_jojeno = '" & SqlText(JojeNo) & "' "
                SQL += " AND djl_dc NOT IN ('1', '2')  "
                SQL += " GROUP BY djl_yscode, djl_ilto, djl_haesu, djl_chongto "

                DT = My_SELECT(Connection, SQL, WSREC.DBDir)
                If DT.Rows.Count > 0 Then
                    For Each DR As DataRow In DT.Rows
                        Dim djlRec As DrugJojeListRecord = djlReadFromDR(DR)

                        If Not ysCodeList.Contains(djlRec.ysCode) Then
                            ysCodeList.Add(djlRec.ysCode)
                        End If

                        If Not ysCodeMyung.Keys.Contains(djlRec.ysCode) Then
                            ysCodeMyung.Add(djlRec.ysCode, djlRec.Myung)
                        End If

                        ' Dispensed amount is ilto times chongto, e.g. ilto 0.5 and chongto 6 give
                        ' 3.00; several groups with the same yscode are added together below.
                        Dim chongto As Integer = CInt(DR("chongto"))
                        Dim jtoal As Decimal = RoundD(djlRec.ilto * chongto, 2, False, "")

                        If Not JojeAmt.Keys.Contains(djlRec.ysCode) Then
                            JojeAmt.Add(djlRec.ysCode, jtoal)
                        Else
                            JojeAmt(djlRec.ysCode) += jtoal
                        End If
                    Next
                End If
                DT = Nothing

                ' The prescription's user number links it to the reported drugproduct rows.
                Dim JojeUserno As String = CStr(Get_JojeUserno(JojeYmd, JojeNo))

                SQL = " SELECT drugproduct.*, dpl_yscode FROM drugproduct "
                SQL += " INNER JOIN drugproductlist "
                SQL += " ON dp_userno = dpl_userno AND dp_userlineno = dpl_userlineno "
                SQL += " WHERE dp_userno = '" & SqlText(JojeUserno) & "' "
                SQL += " AND dp_dc <> '1' "
                SQL += " GROUP BY dp_userno, dp_userlineno "

                DT = My_SELECT(Connection, SQL, WSREC.DBDir)
                If DT.Rows.Count > 0 Then
                    For Each DR As DataRow In DT.Rows
                        Dim dpRec As New DrugProductRecord
                        dpReadFromDT(DR, dpRec)

                        ' yscode is taken from the joined list row and overwrites whatever
                        ' dpReadFromDT set.
                        dpRec.ysCode = Trim(DR("dpl_yscode") & "")

                        ' Codes found only in reports are appended after the dispensing codes, so
                        ' they appear last in the group.
                        If Not ysCodeList.Contains(dpRec.ysCode) Then
                            ysCodeList.Add(dpRec.ysCode)
                        End If

                        If Not ysCodeMyung2.Keys.Contains(dpRec.ysCode) Then
                            ysCodeMyung2.Add(dpRec.ysCode, dpRec.Myung)
                        End If

                        Dim JojeAmt2_Val As Decimal = dpRec.OutAmount

                        If Not JojeAmt2.Keys.Contains(dpRec.ysCode) Then
                            JojeAmt2.Add(dpRec.ysCode, JojeAmt2_Val)
                        Else
                            JojeAmt2(dpRec.ysCode) += JojeAmt2_Val
                        End If
                    Next
                End If
                DT = Nothing

                ' A prescription with no codes on either side adds no rows.
                If ysCodeList.Count > 0 Then
                    With sprCompare.Sheets(0)
                        Dim sprListRowIdx As Integer = .RowCount
                        .RowCount = .RowCount + ysCodeList.Count

                        ' Prescription details go only into the group's first row; the following
                        ' rows carry item data only.
                        .Cells(sprListRowIdx, .Columns("사용자보고식별번호").Index).Value = JojeUserno
                        .Cells(sprListRowIdx, .Columns("처방전발급번호").Index).Value = JojeYmd & JojeNo
                        .Cells(sprListRowIdx, .Columns("조제일자").Index).Value = Format(Val(JojeYmd), "0000-00-00")
                        .Cells(sprListRowIdx, .Columns("차트번호").Index).Value = chart
                        .Cells(sprListRowIdx, .Columns("수진자명").Index).Value = suname

                        For ysCodeList_i As Integer = 0 To ysCodeList.Count - 1
                            Dim ysCode As String = ysCodeList(ysCodeList_i)

                            If ysCodeMyung.Keys.Contains(ysCode) Then
                                .Cells(sprListRowIdx, .Columns("약수가명칭").Index).Value = ysCodeMyung(ysCode)
                            End If

                            If ysCodeMyung2.Keys.Contains(ysCode) Then
                                .Cells(sprListRowIdx, .Columns("제품명").Index).Value = ysCodeMyung2(ysCode)
                            End If

                            Dim JojeAmt_val As Decimal = 0D
                            Dim JojeAmt2_val As Decimal = 0D

                            If JojeAmt.Keys.Contains(ysCode) Then
                                JojeAmt_val = JojeAmt(ysCode)
                            End If

                            If JojeAmt2.Keys.Contains(ysCode) Then
                                JojeAmt2_val = JojeAmt2(ysCode)
                            End If

                            ' The Tag is written on every row of the group so a double-click on
                            ' any of its rows finds the prescription key.
                            .Cells(sprListRowIdx, .Columns("처방전발급번호").Index).Tag = JojeYmd & JojeNo
                            .Cells(sprListRowIdx, .Columns("조제사용량").Index).Value = JojeAmt_val
                            .Cells(sprListRowIdx, .Columns("보고사용량").Index).Value = JojeAmt2_val

                            .Cells(sprListRowIdx, .Columns("조제사용량").Index).Font = BoldFont
                            .Cells(sprListRowIdx, .Columns("보고사용량").Index).Font = BoldFont

                            ' A code missing on one side counts as 0, so a code present on only
                            ' one side is marked X unless its amount is 0.
                            If JojeAmt_val = JojeAmt2_val Then
                                .Cells(sprListRowIdx, .Columns("일치여부").Index).Value = "O"
                                .Cells(sprListRowIdx, .Columns("일치여부").Index).ForeColor = Color.Blue
                            Else
                                .Cells(sprListRowIdx, .Columns("일치여부").Index).Value = "X"
                                .Cells(sprListRowIdx, .Columns("일치여부").Index).ForeColor = Color.Red
                            End If
                            .Cells(sprListRowIdx, .Columns("일치여부").Index).Font = BoldFont

                            sprListRowIdx += 1
                        Next

                        If sprListRowIdx > 0 Then
                            ' Draws a border under the group's last row (the final flag is the
                            ' only one set), which visually separates prescriptions.
                            BorderSet(sprCompare.ActiveSheet, sprListRowIdx - 1, 0, sprListRowIdx - 1, .ColumnCount - 1, Nothing, False, False, False, True)
                        End If

                    End With
                End If

            Next
        End If

    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnExcel_Click(sender As Object, e As EventArgs) Handles btnExcel.Click
        SaveExcel("조제/보고내역 일자별 사용량 비교", sprCompare, True)
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        ' Print header control codes set the font name, size and style flags for the title and
        ' subtitle parts.
        Dim Title As String = "/fn""돋움""/fz""20""/fb0/fi0/fu0/fk0/fs1"
        Dim SubTitle As String = "/fn""돋움""/fz""10""/fb0/fi0/fu0/fk0/fs2"
        Dim sTitle As String
        Dim sLeft As String
        sTitle = "/c" & Title & "조제보고 일자별 보고사용량 비교" & "/n /n "  ' Title
        ' Left header shows the last searched range formatted as 0000-00-00, with the page number
        ' on the right.
        sLeft = "/l" & SubTitle & "조제기간 : " & Format(Val(Symd), "0000-00-00") & "~" & Format(Val(Eymd), "0000-00-00") & "/r#Page : /p/n " ' 검색시
        SpreadPrint(sprCompare, 0, sTitle, sLeft, True, FarPoint.Win.Spread.PrintHeader.Show, FarPoint.Win.Spread.PrintHeader.Show)
    End Sub

    Private Sub sprCompare_CellDoubleClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprCompare.CellDoubleClick
        Dim sprSheet As FarPoint.Win.Spread.SheetView = sprCompare.Sheets(0)

        ' Ignore double-clicks on the column header or on an empty grid.
        If e.ColumnHeader Or sprSheet.RowCount = 0 Then
            Exit Sub
        End If

        Dim JojeYmdCol = sprSheet.Columns("처방전발급번호").Index
        ' The row comes from the sheet's active row, not from the event arguments.
        Dim JojeYmdRow = sprSheet.ActiveRowIndex

        Dim JojeYmdNo As String = Trim(CStr(sprSheet.Cells(JojeYmdRow, JojeYmdCol).Tag))

        ' Rows with no Tag, such as a clicked header area, carry no prescription to open.
        If JojeYmdNo = "" Then
            Exit Sub
        End If

        If Msg("해당 보고건으로 바로 이동하시겠습니까?", MessageBoxButtons.YesNo, 1, "") <> DialogResult.Yes Then
            Exit Sub
        End If

        ' The jump only happens when frmJoje_Main is already open; otherwise nothing further is
        ' done.
        Dim openForm As Form = Application.OpenForms("frmJoje_Main")

        If openForm IsNot Nothing Then
            CType(openForm, frmJoje_Main).GyobuLoad(JojeYmdNo)

            ' Cancelling the event stops the grid's default double-click handling after the main
            ' form has loaded the prescription.
            e.Cancel = True
        End If

        sprSheet = Nothing
    End Sub
End Class
