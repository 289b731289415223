' Lists drug product records that have a positive used-and-discarded amount for a date range, and
' lets the user print or export the list to Excel. The search button runs ListLoad, which builds a
' SQL query from the login record's Saup value, the two date pickers, an optional product code and
' an optional chart number. It then copies each returned row into the spread grid through a
' DrugProductListRecord. The product popup fills the code box that later narrows the search.
Imports System.Windows.Forms
Imports FarPoint.Win.Spread
Imports DevComponents

Public Class frmToyakDsamount
    ''' <summary>
    ''' ListLoad reads LogR.Saup, and nothing in this form assigns LogR, so the caller must set it
    ''' before any search runs.
    ''' </summary>
    Friend LogR As LoginRecord

#Region "Local Function 처방코드 조회"

    ''' <summary>
    ''' Both pickers start at today, so a search with default dates covers a single day.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        sprDs.Sheets(0).RowCount = 0
        dtpSymd.Value = Now
        dtpEymd.Value = Now
        txtChartEvent_Set(txtChart) '챠트번호 EVENT Setting
    End Sub
#End Region

#Region "From Close"
    ''' <summary>
    ''' The form disposes itself when it closes, so it cannot be shown again after closing.
    ''' </summary>
    Private Sub frmToyakDsamount_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub
#End Region

#Region "ListLoad"
    Private Sub ListLoad()
        Dim SQL As String
        Dim DtTemp As DataTable
        Dim i As Integer
        Dim ChartNo As String

        ' Only the first space-separated token is used as the chart number, so "12345 Name" gives
        ' "12345". An empty box gives "", which skips the chart filter.
        ChartNo = Trim(Split(Trim(txtChart.Text), " ")(0))

        sprDs.Sheets(0).RowCount = 0

        ' The dates are compared as yyyyMMdd strings, which works because fixed-width digit
        ' strings sort in date order. Both ends of the range are included.
        SQL = " SELECT * FROM drugproductlist " & vbNewLine
        SQL = SQL & " INNER JOIN drugmanagement " & vbNewLine
        SQL = SQL & " ON dpl_userno = dm_userno " & vbNewLine
        SQL = SQL & " WHERE dpl_saup = '" & LogR.Saup & "' " & vbNewLine
        SQL = SQL & " AND dpl_inout = '1' " & vbNewLine
        SQL = SQL & " AND dpl_dc <> '1' " & vbNewLine
        SQL = SQL & " AND dpl_dsamount > 0 " & vbNewLine
        SQL = SQL & " AND dpl_ymd >= '" & Format(dtpSymd.Value, "yyyyMMdd") & "' " & vbNewLine
        SQL = SQL & " AND dpl_ymd <= '" & Format(dtpEymd.Value, "yyyyMMdd") & "' " & vbNewLine

        ' Backslashes and single quotes are doubled before the value is placed in the literal, so
        ' O'K becomes O''K.
        If Trim(txtCode.Text) <> "" Then
            SQL = SQL & " AND dpl_code = '" & Replace(Replace(Trim(txtCode.Text), "\", "\\"), "'", "''") & "' "
        End If

        If ChartNo <> "" Then
            SQL = SQL & " AND dpl_chart = '" & Replace(Replace(ChartNo, "\", "\\"), "'", "''") & "' "
        End If

        DtTemp = My_SELECT(Connection, SQL, WSREC.DBDir)

        ' The grid was already cleared above, so an empty result leaves no rows.
        If DtTemp.Rows.Count = 0 Then Exit Sub

        With sprDs.Sheets(0)
            ' The row count is set once before the loop, and i tracks the grid row matching each
            ' DataRow.
            .RowCount = DtTemp.Rows.Count
            i = 0
            For Each MsRow As DataRow In DtTemp.Rows
                Dim DRow As New DrugProductListRecord
                dplReadFromDT(MsRow, DRow)

                ' Val followed by the mask turns an eight-digit value such as "12345678" into
                ' "1234-56-78".
                .Cells(i, 0).Value = Format(Val(DRow.Ymd), "0000-00-00")                        '취급일자
                ' Appending "" turns a DBNull name into an empty string before Trim.
                .Cells(i, 1).Value = Trim(MsRow("dm_toyaksuname") & "")                           '환자명
                .Cells(i, 2).Value = DRow.Code                                                  '제품코드
                .Cells(i, 3).Value = DRow.yCode                                            '전산코드
                .Cells(i, 4).Value = DRow.Myung                                                 '제품명
                .Cells(i, 5).Value = DRow.JejoNO                                                '제조번호
                .Cells(i, 6).Value = DRow.ilNO                                                  '일련번호
                .Cells(i, 7).Value = DRow.Storage                                               '저장소
                .Cells(i, 8).Value = Format(Val(DRow.Validity), "0000-00-00")                   '유통기한
                .Cells(i, 9).Value = DRow.DsAmount                                              '사용후폐기량
                .Cells(i, 10).Value = Format(Val(DRow.InDate), "0000-00-00 00:00:00")           '입력일자
                i += 1
            Next
        End With
    End Sub
#End Region

#Region "조회"
    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        ListLoad()
    End Sub
#End Region

#Region "제품 팝업"
    ''' <summary>
    ''' Code and name change only when the popup returns True. Only txtCode feeds the query.
    ''' </summary>
    Private Sub txtCode_ButtonCustomClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCode.ButtonCustomClick
        Dim DRec As New DrugProductRecord
        If SearchYs(2, DRec) = True Then
            txtCode.Text = DRec.Code
            txtMyung.Text = DRec.Myung
        End If
    End Sub
#End Region

#Region "종료"
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
#End Region

#Region "출력"
    ''' <summary>
    ''' The header and footer strings use Spread print codes: /c, /l and /r align text, /n breaks
    ''' lines and /p inserts the page number.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Dim strDTP As String
        Dim HFont As String = "/fn""돋움""/fz""20""/fb0/fi0/fu0/fk0/fs1"
        Dim FFont As String = "/fn""돋움""/fz""10""/fb0/fi0/fu0/fk0/fs2"
        Dim strHead As String
        Dim strFoot As String

        strDTP = Format(Date.Now, "yyyy-MM-dd")

        strHead = "/c" & HFont & "마약류통합관리시스템(사용 후 폐기량)출력" & "/n" & " /n "
        strFoot = "/l" & FFont & "출력일자 : " & strDTP & "/r" & "#Page : /p/n "
        SpreadPrint(sprDs, 0, strHead, strFoot, True, PrintHeader.Show, PrintHeader.Show)

    End Sub
#End Region

#Region "엑셀로 변환"
    ''' <summary>
    ''' Exports the current grid contents under the given title.
    ''' </summary>
    Private Sub btnExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcel.Click
        SaveExcel("사용 후 폐기량 조회", sprDs, True)
    End Sub
#End Region


End Class
