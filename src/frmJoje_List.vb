''' <summary>
''' 조제보고 리스트: the dispensing reports (PMM) of the logged-in business over a dispensing-date
''' range, newest report first. A report is changed or cancelled in frmJoje_Main, so a double-click
''' on a row takes its prescription there, as frmJoje_Compare does.
''' </summary>
Public Class frmJoje_List

    ''' <summary>
    ''' ListLoad runs on Load and reads LogR.Saup, so the caller must assign LogR before the form is
    ''' shown.
    ''' </summary>
    Friend LogR As modStructure.LoginRecord

    Public Sub New()
        InitializeComponent()
        SelectAllnCursor(Me)

        ' Both ends of the range start at today, so the first list shows only today's dispensing
        ' dates.
        dtpSymd.Value = Now
        dtpEymd.Value = Now
        sprList.Sheets(0).RowCount = 0
    End Sub

    Private Sub frmJoje_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ListLoad()
    End Sub

    Private Sub frmJoje_List_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ListLoad()
    End Sub

    Private Sub btnExcel_Click(sender As Object, e As EventArgs) Handles btnExcel.Click
        SaveExcel("조제보고 리스트(" & Format(dtpSymd.Value, "yyyy-MM-dd") & "~" & Format(dtpEymd.Value, "yyyy-MM-dd") & ")", sprList, True)
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub ListLoad()
        ' dm_ymd is compared as eight-digit yyyyMMdd text. Fixed-width digits sort in date order,
        ' and both ends of the range are inclusive.
        Dim Sql As String = " SELECT dm_userno, dm_refuserno, dm_bogocode, dm_bogostate, dm_ymd, dm_indate, dm_send, dm_bogoname, " &
                            " dm_toyakuserno, dm_toyaksuname, dm_toyakdoctor, dm_toyakgyobu FROM drugmanagement " &
                            " WHERE dm_saup = @saup AND dm_gubun = 'PMM' " &
                            " AND dm_ymd >= @symd AND dm_ymd <= @eymd " &
                            " ORDER BY dm_indate DESC "
        Dim Dt As New DataTable

        ' The shared connection is switched to WSREC.DBDir only when it points at another
        ' database. The name check ignores case.
        If UCase(Connection.Database) <> UCase(WSREC.DBDir) Then Connection.ChangeDatabase(WSREC.DBDir)
        Using Cmd As New MySql.Data.MySqlClient.MySqlCommand(Sql, Connection)
            Cmd.Parameters.AddWithValue("@saup", LogR.Saup)
            Cmd.Parameters.AddWithValue("@symd", Format(dtpSymd.Value, "yyyyMMdd"))
            Cmd.Parameters.AddWithValue("@eymd", Format(dtpEymd.Value, "yyyyMMdd"))
            Using Adapt As New MySql.Data.MySqlClient.MySqlDataAdapter(Cmd)
                Adapt.Fill(Dt)
            End Using
        End Using

        With sprList.Sheets(0)
            ' Setting RowCount replaces all earlier rows. An empty result leaves the grid empty.
            .RowCount = Dt.Rows.Count
            For Row As Integer = 0 To Dt.Rows.Count - 1
                Dim dmR As New DrugManagementRecord
                dmReadFromDT(Dt.Rows(Row), dmR)

                ' The full record is kept in the Tag so that a double-click can read it back.
                .Cells(Row, 0).Tag = dmR
                ' Reports saved with Send "0" were not sent to Nims, so their whole row is shaded
                ' grey.
                If dmR.Send = "0" Then .Cells(Row, 0, Row, .ColumnCount - 1).BackColor = Color.LightGray

                ' InDate holds yyyyMMddHHmmss digits. Val makes them a number and the mask inserts
                ' the separators, so 14 digits become "0000-00-00 00:00:00" shape.
                .Cells(Row, .Columns("보고일시").Index).Value = Format(Val(dmR.InDate), "0000-00-00 00:00:00")
                .Cells(Row, .Columns("조제일자").Index).Value = Format(Val(dmR.Ymd), "0000-00-00")
                .Cells(Row, .Columns("처방전발급번호").Index).Value = dmR.ToyakGyobu
                .Cells(Row, .Columns("차트번호").Index).Value = dmR.ToyakChart
                .Cells(Row, .Columns("수진자명").Index).Value = dmR.ToyakSuName
                .Cells(Row, .Columns("처방의명").Index).Value = dmR.ToyakDoctor
                sprList_BogoCode(.Cells(Row, .Columns("보고유형").Index), dmR)
                sprList_BogoState(.Cells(Row, .Columns("보고구분").Index), dmR)
                sprList_Send(.Cells(Row, .Columns("Nims전송").Index), dmR)
                .Cells(Row, .Columns("담당자명").Index).Value = dmR.BogoName
                .Cells(Row, .Columns("사용자보고식별번호").Index).Value = dmR.UserNo
                .Cells(Row, .Columns("참조사용자보고식별번호").Index).Value = dmR.RefUserNo
            Next
        End With
    End Sub

    Private Sub sprList_CellDoubleClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprList.CellDoubleClick
        ' Double-clicks on the column header are ignored.
        If e.ColumnHeader Then Exit Sub

        With sprList.Sheets(0)
            ' Rows whose Tag is not a report record are ignored, which also guards the cast below.
            If .RowCount = 0 OrElse Not TypeOf .Cells(e.Row, 0).Tag Is DrugManagementRecord Then Exit Sub
            Dim dmR As DrugManagementRecord = .Cells(e.Row, 0).Tag

            If Msg("해당 보고건으로 바로 이동하시겠습니까?", MessageBoxButtons.YesNo, 1, "") <> DialogResult.Yes Then Exit Sub

            ' Only an already open frmJoje_Main receives the prescription number. If none is open,
            ' answering Yes does nothing.
            Dim openForm As Form = Application.OpenForms("frmJoje_Main")
            If openForm IsNot Nothing Then CType(openForm, frmJoje_Main).GyobuLoad(Trim(dmR.ToyakGyobu))
        End With
    End Sub

End Class
