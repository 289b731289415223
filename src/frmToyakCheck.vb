' Lists drug-management check records for the logged-in saup and the Gubun value that have report
' code 0, are not marked dc and have check N, and lets the user send a cancellation report for any
' row. Callers set LogR and Gubun before calling ListLoad. ListLoad stores each record in its
' row's first cell tag. The cell-click handler reads that record back, rewrites it as a cancel
' report, sends it through MakeBogoXml, deletes local rows, updates the check record and reloads.
' When nothing is left, the form closes with ReturnBool set to True.
Imports DevComponents.DotNetBar
Public Class frmToyakCheck


    Dim CancelImage As Image
    Friend ReturnBool As Boolean
    Friend LogR As LoginRecord
    Friend Gubun As String

    Public Sub New()
        ' Stays False unless a cancellation leaves the list empty, so a caller can tell whether
        ' the form closed that way.
        ReturnBool = False
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()
        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        SelectAllnCursor(Me)

        ' Image used as the cancel button in column 11 of every loaded row.
        CancelImage = MakingImage(3)

        ' The single reason is preselected, so the empty-reason check in the click handler only
        ' fires if the user clears the text.
        CancelReasonBox.Items.Add("연계보고상 데이터 불일치로 인한 취소보고.")
        CancelReasonBox.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' SQL 문자열 리터럴에 넣을 값을 이스케이프
    ''' </summary>
    Private Function SqlText(Value As String) As String
        ' Nothing becomes an empty string, so the query gets '' instead of failing on
        ' concatenation.
        If Value Is Nothing Then Return ""
        Return MySql.Data.MySqlClient.MySqlHelper.EscapeString(Value)
    End Function

    Friend Function ListLoad() As Boolean
        sprList.Sheets(0).RowCount = 0

        '삭제, 재보고 되지 않은 신규 데이터 불러옴
        Dim SQL As String
        SQL = " SELECT * FROM drugmanagementcheck " & vbCrLf
        SQL = SQL & " WHERE dm_saup = '" & SqlText(LogR.Saup) & "' " & vbCrLf
        SQL = SQL & " AND dm_gubun = '" & SqlText(Gubun) & "' " & vbCrLf
        SQL = SQL & " AND dm_bogocode = '0' " & vbCrLf
        SQL = SQL & " AND dm_dc <> '1' " & vbCrLf
        SQL = SQL & " AND dm_check = 'N' " & vbCrLf
        Dim I As Integer
        Dim DT As DataTable
        DT = modCommon.My_SELECT(Connection, SQL, WSREC.DBDir)
        ' An empty result returns False and leaves the grid at zero rows, which was set at the
        ' start.
        If DT.Rows.Count = 0 Then
            DT = Nothing
            Return False
        End If

        With sprList.Sheets(0)
            .RowCount = DT.Rows.Count
            For Each DR As DataRow In DT.Rows
                Dim DMR As DrugManagementRecord = New DrugManagementRecord
                dmReadFromDT(DR, DMR)
                ' The record kept in the tag is the only source the click handler uses to build
                ' the cancellation.
                .Cells(I, 0).Tag = DMR
                ' Only codes 0 and 1 get a label, and the query filters on 0. Any other code
                ' leaves the cell blank.
                Select Case DMR.BogoCode
                    Case "0"    '일반 건별보고 입력
                        .Cells(I, 0).Value = "신규"
                    Case "1"    '일반 건별보고 취소
                        .Cells(I, 0).Value = "취소"
                End Select
                ' Val reads the digits and the format inserts hyphens after the fourth and sixth
                ' digits. A non-numeric value yields 0000-00-00.
                .Cells(I, 1).Value = Format(Val(DMR.Ymd), "0000-00-00")
                .Cells(I, 2).Value = DMR.Saup
                .Cells(I, 3).Value = DMR.Chart
                .Cells(I, 4).Value = DMR.ToyakSuName
                ' Only "1" shows as inpatient; any other value, including empty, shows as
                ' outpatient.
                .Cells(I, 5).Value = IIf(DMR.Weibgu = "1", "입원", "외래")
                .Cells(I, 6).Value = DMR.Yuhyung
                .Cells(I, 7).Value = DMR.Jinchal
                .Cells(I, 8).Value = DMR.ToyakGyobu
                .Cells(I, 9).Value = DMR.UserNo
                .Cells(I, 10).Value = Format(Val(DMR.InDate), "0000-00-00 00:00:00")
                .Cells(I, 11).CellType = New FarPoint.Win.Spread.CellType.ImageCellType
                .Cells(I, 11).Value = CancelImage
                I += 1
            Next
        End With
        Return True
    End Function

    Private Sub sprList_CellClick(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprList.CellClick

        Dim sheet As FarPoint.Win.Spread.SheetView = sprList.Sheets(0)
        '행수 체크
        If sheet.RowCount = 0 Then Return
        '행 헤더 클릭시에는 나감              Or 취소 버튼이 아니면 나감
        If e.ColumnHeader = True Or Not e.Column = 11 Then Return
        Dim DMR As DrugManagementRecord = New DrugManagementRecord
        ' If the tag holds no record, an empty one stays. Its UserNo is empty or Nothing, which VB
        ' treats as equal to "", so the next check exits.
        If TypeOf (sheet.Cells(e.Row, 0).Tag) Is DrugManagementRecord Then
            DMR = CType(sheet.Cells(e.Row, 0).Tag, DrugManagementRecord)
        End If
        If DMR.UserNo = "" Then Return

        '취소보고 시작.-------------------
        DMR.Bigo = Replace(CancelReasonBox.Text, "'", "`")
        If Trim(DMR.Bigo) = "" Then
            Msg("취소사유를 입력해주세요.", MessageBoxButtons.OK, 1, "")
            Return
        End If

        ' The old report number is kept as the reference before a new MCM number, timestamped to
        ' ten-thousandths of a second, replaces it.
        DMR.RefUserNo = DMR.UserNo
        DMR.UserNo = "MCM" & Format(Now, "yyyyMMdd_HHmmssffff")
        DMR.BogoCode = "1"
        DMR.ToyakYuhyungValue = Get_WjJumin(DMR.Chart)
        DMR.FileCnt = 0
        DMR.NimsID = LogR.NimsID
        DMR.InDate = Format(Now, "yyyyMMddHHmmss")
        DMR.Send = "1"
        ' Only the message differs on failure. The delete, update and reload below run either way.
        If MakeBogoXml(LogR.NimsKey, LogR.NimsEncKey, DMR, Me.Bounds, False) = True Then
            Msg("정상적으로 취소처리 되었습니다.", MessageBoxButtons.OK, 1, "")
        Else
            Msg("처리되었습니다.", MessageBoxButtons.OK, 1, "")
        End If

        DeleteDrugData(DMR.UserNo)
        DrugManageCheck_Update(DMR, 1)

        ' ListLoad resets the grid to zero rows when nothing is found, which triggers the close.
        ListLoad()
        If sprList.Sheets(0).RowCount = 0 Then
            ReturnBool = True
            Me.Close()
        End If
        sheet = Nothing
    End Sub
    ''' <summary>
    ''' 취소보고할 자료를 제거
    ''' </summary>
    Private Sub DeleteDrugData(UserNo As String)
        Dim SQL As String
        ' Removes rows in three tables keyed by the same user number.
        SQL = " DELETE FROM drugmanagement WHERE dm_userno = '" & SqlText(UserNo) & "' "
        My_EXECUTE(Connection, SQL, WSREC.DBDir)
        SQL = " DELETE FROM drugproduct WHERE dp_userno = '" & SqlText(UserNo) & "' "
        My_EXECUTE(Connection, SQL, WSREC.DBDir)
        SQL = " DELETE FROM drugproductlist WHERE dpl_userno = '" & SqlText(UserNo) & "' "
        My_EXECUTE(Connection, SQL, WSREC.DBDir)
    End Sub

    ''' <summary>
    ''' 차트번호로 wj테이블에서 최근 주민번호 가져옴
    ''' </summary>
    Friend Function Get_WjJumin(Chart As String) As String

        Dim SQL As String, Jumin As String
        SQL = " SELECT " & Decryptsql("wj_jumin", "wjjumin") & " FROM wj " & vbCrLf
        SQL = SQL & " WHERE wj_chart = '" & SqlText(Chart) & "' " & vbCrLf
        ' Takes the row with the highest wj_auto for the chart. An unknown chart returns "".
        SQL = SQL & " ORDER BY wj_auto DESC LIMIT 1"
        Dim DT As DataTable = My_SELECT(Connection, SQL, WSREC.DBDir)
        'No record
        If DT.Rows.Count = 0 Then
            DT = Nothing
            Return ""
        End If
        Jumin = DecryptValue(Trim(DT.Rows(0).Item("wjjumin") & ""), "")

        Return Jumin
    End Function
    Private Sub frmToyakCheck_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The form disposes itself once closed, so it cannot be shown again after closing.
        Me.Dispose()
    End Sub
End Class
