''' <summary>
''' Lists discontinued dispensing records (djl_dc = '2') whose dispensing date falls in the picked
''' range, optionally narrowed by the 반납/폐기 and 미처리/처리 option buttons, and shows them in the
''' sprJojeList grid. ListLoad runs on form load and on each search. It builds and runs the query,
''' then writes one blue header line per prescription number followed by one detail row per grouped
''' drug line. ListLoad also stores the range in Symd and Eymd, and the Excel export and print both
''' read that range back for their titles, so they describe the last search.
''' </summary>
Public Class frmJoje_DaysDCList
    ''' <summary>
    ''' Set only by ListLoad as yyyyMMdd text, so export and print captions show the last searched
    ''' range even if the pickers were changed afterwards.
    ''' </summary>
    Dim Symd As String
    Dim Eymd As String

    Public Sub New()
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        sprJojeList.Sheets(0).RowCount = 0
        dtpSymd.Value = Now
        dtpEymd.Value = Now

        SelectAllnCursor(Me)
    End Sub

    Private Sub frmJoje_DaysDCList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ListLoad()
    End Sub

    Private Sub ListLoad()
        Dim dt As DataTable
        Dim SqlQuery As String
        Dim wSep As String = ""
        Dim mJDLR As DrugJojeListRecord

        With sprJojeList.Sheets(0)
            .RowCount = 0

            Symd = Format(dtpSymd.Value, "yyyyMMdd")
            Eymd = Format(dtpEymd.Value, "yyyyMMdd")

            ' Each result row is one group: autolist and ymdlist gather the merged row ids and
            ' their sorted dates, chongto is the group sum (1 when every value is null), and memo
            ' is taken from any 'B' row of the same prescription whose djl_dc is not '1'.
            SqlQuery = " SELECT A.*, GROUP_CONCAT(DISTINCT(A.djl_auto)) autolist, GROUP_CONCAT(DISTINCT(A.djl_ymd) ORDER BY A.djl_ymd) ymdlist, IFNULL(SUM(A.djl_chongto), 1) chongto, "
            SqlQuery &= " (SELECT B.djl_memo FROM drugjojelist B WHERE djl_gubun = 'B' AND B.djl_jojeymd = A.djl_jojeymd AND B.djl_jojeno = A.djl_jojeno AND B.djl_dc <> '1' LIMIT 1) memo "
            SqlQuery &= " FROM drugjojelist A "
            SqlQuery &= " WHERE A.djl_gubun = 'A' "
            ' Plain string comparison is enough because yyyyMMdd text sorts in date order.
            SqlQuery &= " AND A.djl_jojeymd >= '" & Symd & "' "
            SqlQuery &= " AND A.djl_jojeymd <= '" & Eymd & "' "
            SqlQuery &= " AND A.djl_dc = '2' "

            ' Select Case True applies the first checked option; when neither option is checked,
            ' no filter is added on this column.
            Select Case True
                Case opt반납.Checked
                    SqlQuery &= " AND A.djl_dcgubun = '반납' "
                Case opt폐기.Checked
                    SqlQuery &= " AND A.djl_dcgubun = '폐기' "
            End Select

            Select Case True
                Case opt미처리.Checked
                    SqlQuery &= " AND A.djl_dcchk <> '1' "
                Case opt처리.Checked
                    SqlQuery &= " AND A.djl_dcchk = '1' "
            End Select

            SqlQuery &= " GROUP BY A.djl_jojeymd, A.djl_jojeno, A.djl_yscode, A.djl_ilto, A.djl_haesu, A.djl_chongto, A.djl_dc, A.djl_dcchk, A.djl_dcgubun "
            ' The ordering keeps all rows of one prescription adjacent, which the header-line test
            ' below depends on.
            SqlQuery &= " ORDER BY A.djl_jojeymd, A.djl_jojeno, A.djl_yscode "

            dt = My_SELECT(Connection, SqlQuery, WSREC.DBDir)

            ' An empty result leaves the grid at the zero rows set above.
            If dt.Rows.Count > 0 Then
                ' Starts at -1 so the first increment writes to row 0.
                Dim row As Integer = -1
                For Each tdr As DataRow In dt.Rows
                    mJDLR = djlReadFromDR(tdr)
                    Dim chongto As Integer = tdr("chongto")
                    Dim yscode = mJDLR.ysCode
                    Dim wYmd = mJDLR.JojeYmd
                    mJDLR.yCode = yCodeSeek(yscode, wYmd, "")
                    Dim wPrdCode = ""

                    Get_PrdCodes(mJDLR.yCode, wPrdCode)

                    ' Replaces the record's own value with the group sum from the query.
                    mJDLR.Chongto = chongto

                    ' A header line is written only when the date-plus-number key differs from the
                    ' previous row's key; later rows of the same prescription jump straight to the
                    ' detail row.
                    If wSep = mJDLR.JojeYmd & mJDLR.JojeNo Then GoTo SkipGroupLine

                    Dim memo = Trim(tdr("memo") & "")


                    row = row + 1
                    ' The grid grows in blocks of 100 rows, and the unused tail is trimmed after
                    ' the loop.
                    If row >= .RowCount Then .RowCount += 100

                    .Cells(row, 0).Locked = False
                    .Cells(row, 0).CellType = New GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType With {.ReadOnly = True}
                    .Cells(row, 0).Value = "처방전발급번호: " & mJDLR.JojeYmd & mJDLR.JojeNo & " / " & mJDLR.Suname & "(" & mJDLR.Chart & ")"
                    .AddSpanCell(row, .Columns("C").Index, 1, .Columns("약수가명칭").Index + 1)

                    .Cells(row, .Columns("일투").Index).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
                    .Cells(row, .Columns("일투").Index).CellType = New GrapeCity.Win.Spread.InputMan.CellType.GcTextBoxCellType With {.Multiline = True, .ReadOnly = True}
                    .Cells(row, .Columns("일투").Index).Value = memo
                    ' The memo is spread from the 일투 column to the last column so long multiline
                    ' text fits on the header line.
                    .AddSpanCell(row, .Columns("일투").Index, 1, .ColumnCount - .Columns("일투").Index)

                    .Cells(row, 0).Font = New Font(sprJojeList.Font, FontStyle.Bold)
                    .Cells(row, 0, row, .ColumnCount - 1).ForeColor = Color.Blue
                    ' Adds 5% to the preferred height so the multiline memo is not clipped.
                    .Rows(row).Height = .GetPreferredRowHeight(row) * 1.05
' Reached both after a new header and by the jump, so wSep always holds the key of the row just
' written.
SkipGroupLine:
                    wSep = mJDLR.JojeYmd & mJDLR.JojeNo

                    row = row + 1
                    If row >= .RowCount Then .RowCount += 100

                    .Cells(row, 0).Tag = mJDLR
                    If mJDLR.DC = "2" Then
                        .Cells(row, .Columns("C").Index).Value = IIf(mJDLR.DCChk = "1", True, False)
                        .Cells(row, .Columns("DC").Index).Value = mJDLR.DCGubun
                        .Cells(row, .Columns("DC").Index).ForeColor = Color.Red
                    Else
                        .Cells(row, .Columns("C").Index).Value = IIf(mJDLR.Chk = "1", True, False)
                    End If
                    .Cells(row, .Columns("코드").Index).Value = mJDLR.ysCode
                    .Cells(row, .Columns("전산코드").Index).Value = mJDLR.yCode
                    .Cells(row, .Columns("약수가명칭").Index).Value = mJDLR.Myung
                    .Cells(row, .Columns("일투").Index).Value = mJDLR.ilto
                    .Cells(row, .Columns("D").Index).Value = mJDLR.Haesu
                    .Cells(row, .Columns("총").Index).Value = mJDLR.Chongto
                    ' Usage is the daily amount times the summed total, for example 0.5 × 6 = 3.
                    .Cells(row, .Columns("사용량").Index).Value = mJDLR.ilto * mJDLR.Chongto

                    .Cells(row, .Columns("구분").Index).Value = Strings.Left(wPrdCode, 2)

                    Dim wYmds = Trim(tdr("ymdlist") & "")
                    ' Split returns at least one element even for empty text, so this check never
                    ' skips the period cell.
                    Dim aymd = Split(wYmds, ",")
                    If aymd.Length > 0 Then
                        ' Min and Max compare the yyyyMMdd strings, and Val followed by the
                        ' 0000-00-00 pattern turns each 8-digit value into yyyy-MM-dd.
                        .Cells(row, .Columns("기간").Index).Value = Format(Val(aymd.Min()), "0000-00-00") & "~" &
                                                                    Format(Val(aymd.Max()), "0000-00-00")
                        .Cells(row, .Columns("일자리스트").Index).Value = wYmds
                    End If

                    If wPrdCode = "중점관리대상" Then .Cells(row, .Columns("코드").Index).BackColor = Color.FromArgb(192, 192, 255)
                Next

                ' Cuts the grid back to the last row holding data, dropping the spare rows added
                ' in blocks of 100.
                .RowCount = .GetLastNonEmptyRow(FarPoint.Win.Spread.NonEmptyItemFlag.Data) + 1
            End If

        End With
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ListLoad()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnExcel_Click(sender As Object, e As EventArgs) Handles btnExcel.Click
        ' The saved name embeds the last searched range, formatted as yyyy-MM-dd.
        SaveExcel("일자별DC리스트(" & Format(Val(Symd), "0000-00-00") & "~" & Format(Val(Eymd), "0000-00-00") & ")", Me.sprJojeList, True)
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        ' Header and footer format codes for SpreadPrint: the title uses a 20-point font and the
        ' footer a 10-point font.
        Dim f1 As String = "/fn""돋움""/fz""20""/fb0/fi0/fu0/fk0/fs1"
        Dim f2 As String = "/fn""돋움""/fz""10""/fb0/fi0/fu0/fk0/fs2"

        Dim head As String = "/c" & f1 & "조제보고 일자별 DC 리스트/n /n "
        ' The footer puts the range at the left and the page number at the right.
        Dim foot As String = "/l" & f2 & "조제기간 : " & Format(Val(Symd), "0000-00-00") & "~" & Format(Val(Eymd), "0000-00-00") & "/r#Page : /p/n "

        SpreadPrint(Me.sprJojeList, 0, head, foot, True, FarPoint.Win.Spread.PrintHeader.Show, FarPoint.Win.Spread.PrintHeader.Show)
    End Sub
End Class
