' Shows one day's dispensing records in a spread grid for a batch report, and exports or prints
' that grid. The search button clears the sheet and calls ListLoad, which queries the picked date
' and writes one row per returned record. Excel export and printing use whatever rows the grid
' holds, labelled with the picker's current date.
Imports DevComponents.DotNetBar
Imports FarPoint.Win
Imports FarPoint.Win.Spread
Imports System.Data.SqlClient
Public Class frmJoje_BatchBogo

    Public Sub New()
        Call InitializeComponent()

        '조회일자 세팅
        dtpYmd.Value = Now
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ' ListLoad writes over the rows from the top, so the last search's rows go first.
        sprJojeList.Sheets(0).RowCount = 0
        ListLoad()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnExcel_Click(sender As Object, e As EventArgs) Handles btnExcel.Click
        SaveExcel("조제 일자별 일괄보고(" & Format(dtpYmd.Value, "yyyy-MM-dd") & ")", sprJojeList, True)
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Dim f1 As String = "/fn""돋움""/fz""20""/fb0/fi0/fu0/fk0/fs1"
        Dim f2 As String = "/fn""돋움""/fz""10""/fb0/fi0/fu0/fk0/fs2"

        ' Spread print codes centre the title in the header; the footer puts the date on the left
        ' and the page number on the right.
        Dim head As String = "/c" & f1 & "조제 일자별 일괄보고/n /n "
        Dim foot As String = "/l" & f2 & "조제일자 : " & Format(dtpYmd.Value, "yyyy-MM-dd") & "/r#Page : /p/n "

        SpreadPrint(sprJojeList, 0, head, foot, True, FarPoint.Win.Spread.PrintHeader.Show, FarPoint.Win.Spread.PrintHeader.Show)
    End Sub

    Private Sub ListLoad()
        Dim StrSql As String
        Dim dt As DataTable
        Dim sp As SheetView

        Dim strYmd As String
        Dim iLng As Integer
        Dim strTmp As String
        Dim strJojeUserno As String

        strYmd = Format(dtpYmd.Value, "yyyyMMdd")

        ' Starts at -1 so the first increment in the loop writes row 0.
        iLng = -1
        strTmp = ""

        StrSql = " SELECT * FROM drugjojelist "
        StrSql &= " WHERE djl_gubun = 'A'"
        ' The date is formatted as yyyyMMdd so it matches the stored djl_jojeymd text.
        StrSql &= " AND djl_jojeymd = '" & strYmd & "'"
        StrSql &= " AND djl_dc = '0' "
        StrSql &= " GROUP BY djl_jojeymd, djl_jojeno, djl_chk, djl_yscode, djl_ilto, djl_haesu, djl_chongto "
        StrSql &= " ORDER BY djl_jojeymd, djl_jojeno "

        dt = My_SELECT(Connection, StrSql, WSREC.DBDir)

        If dt.Rows.Count > 0 Then
            sp = sprJojeList.Sheets(0)

            For Each dr As DataRow In dt.Rows
                Dim rec As DrugJojeListRecord = djlReadFromDR(dr)

                strJojeUserno = Get_JojeUserno(rec.JojeYmd, rec.JojeNo)
                Dim strRowNo As String = rec.JojeYmd & rec.JojeNo

                iLng += 1
                ' Grows the sheet in steps of 100, e.g. row 0 on an empty sheet raises the count
                ' to 100, and row 100 raises it to 200.
                If iLng >= sp.RowCount Then sp.RowCount += 100

                ' The shown code comes from a lookup on the record's ysCode and date.
                rec.yCode = yCodeSeek(rec.ysCode, rec.JojeYmd, "")

                ' Issue number, chart and name go only on a prescription's first row; the ORDER BY
                ' keeps its rows together.
                If strTmp <> strRowNo Then
                    sp.Cells(iLng, sp.Columns("처방전발급번호").Index).Value = strRowNo
                    sp.Cells(iLng, sp.Columns("차트번호").Index).Value = rec.Chart
                    sp.Cells(iLng, sp.Columns("수진자명").Index).Value = rec.Suname
                End If

                sp.Cells(iLng, sp.Columns("코드").Index).Value = rec.ysCode
                sp.Cells(iLng, sp.Columns("전산코드").Index).Value = rec.yCode
                sp.Cells(iLng, sp.Columns("약수가명칭").Index).Value = rec.Myung
                sp.Cells(iLng, sp.Columns("일투").Index).Value = rec.ilto
                sp.Cells(iLng, sp.Columns("D").Index).Value = rec.Haesu
                sp.Cells(iLng, sp.Columns("총").Index).Value = rec.Chongto

                strTmp = strRowNo
            Next

            ' Trims the unused padding rows, keeping rows up to the last one with data.
            sp.RowCount = sp.GetLastNonEmptyRow(NonEmptyItemFlag.Data) + 1
            sp = Nothing
        End If

        dt = Nothing
    End Sub

End Class
