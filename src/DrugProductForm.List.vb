' Searches drug management report records and lists them in a grid. The constructor fills the
' report-type and state combos, then Clear sets their defaults and empties both grids.
' btnSearch_Click builds a SQL query from the filter controls, sorts the result by report time,
' and writes one grid row per report. It stores each row's record in the Tag of the row's first
' cell. sprList_CellClick reads that record back, shows its details, and may open a change or
' cancel dialog before running the search again.
Imports FarPoint.Win.Spread

Partial Public Class DrugProductForm
    Inherits DevComponents.DotNetBar.OfficeForm

    Dim FormLoadChk As Boolean = False

    Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()
        SelectAllnCursor(Me)
        ' Report-type index 0 applies no filter and index 1 excludes dm_bogocode '1'. Indexes 2 to
        ' 4 map to codes '0' to '2' through SelectedIndex - 2. State indexes 1 to 3 map to
        ' dm_bogostate '0' to '2' through SelectedIndex - 1.
        cmbBogoYuhyung.Items.AddRange({"▒▒  전체  ▒▒", "▒전체(취소X)▒", "신규보고", "보고취소", "보고변경"})
        cmbBogoState.Items.AddRange({"▒▒  전체  ▒▒", "정상", "취소", "변경"})

        ' Clear sets SelectedIndex to 1, so both combos must already hold their items when it
        ' runs.
        Clear()
    End Sub

    Private Sub frmToyak_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub frmToyak_Load(sender As Object, e As EventArgs) Handles Me.Load
        txtBogoCompany.Text = LogR.Company

        FormLoadChk = True
    End Sub
    Private Sub Clear()
        ' Index 1 is the default for both combos: report code '1' is left out and only state '0'
        ' is shown.
        cmbBogoYuhyung.SelectedIndex = 1
        cmbBogoState.SelectedIndex = 1

        dtpSymd.Value = Now
        dtpEymd.Value = Now

        sprList.Sheets(0).RowCount = 0
        sprList2.Sheets(0).RowCount = 0
    End Sub

    Private Function SqlText(ByVal value As String) As String
        ' Appending "" turns Nothing into an empty string. Backslashes and single quotes are
        ' doubled so the value stays inside its quoted SQL literal.
        Return Replace(Replace(value & "", "\", "\\"), "'", "''")
    End Function

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Dim MyDT As DataTable
        Dim sql As String
        Dim I As Integer
        ' Picks which date column the range applies to. Both bounds are inclusive. Dates are
        ' formatted as yyyyMMdd, so string order matches date order.
        Dim Used_ymd As String = IIf(optBogoYmd.Checked, "dm_bogoymd", "dm_ymd")

        sprList.Sheets(0).RowCount = 0
        sprList2.Sheets(0).RowCount = 0

        sql = " SELECT dm_userno, dm_refuserno, dm_bogocode, dm_bogostate, dm_ymd, dm_indate, dm_toyakskcode, " & vbNewLine &
               " dm_toyaksuname, dm_toyakdoctor, dm_toyakgyobu, dm_bogoname, dm_send, dm_subulbigo, dpl_chart, " & vbNewLine &
               " dpl_yuhyung, dpl_jinchal FROM drugmanagement " & vbNewLine &
               " LEFT JOIN drugproduct " & vbNewLine &
               " ON dm_userno = dp_userno " & vbNewLine &
               " LEFT JOIN drugproductlist " & vbNewLine &
               " ON dm_userno = dpl_userno " & vbNewLine &
               " WHERE dm_saup = '" & SqlText(LogR.Saup) & "' " & vbNewLine &
               " AND dm_gubun = 'MCM' " & vbNewLine &
               " AND " & Used_ymd & " >= '" & Format(dtpSymd.Value, "yyyyMMdd") & "' " & vbNewLine &
               " AND " & Used_ymd & " <= '" & Format(dtpEymd.Value, "yyyyMMdd") & "' "

        If cmbBogoYuhyung.SelectedIndex > 0 Then
            If cmbBogoYuhyung.SelectedIndex = 1 Then
                sql = sql & " AND dm_bogocode <> '1' "
            Else
                ' For example, "보고취소" is index 3, which gives dm_bogocode = '1'.
                sql = sql & " AND dm_bogocode = '" & (cmbBogoYuhyung.SelectedIndex - 2) & "' "
            End If
        End If

        If cmbBogoState.SelectedIndex > 0 Then
            sql = sql & " AND dm_bogostate = '" & (cmbBogoState.SelectedIndex - 1) & "' "
        End If

        If Trim(txtName.Text) <> "" Then
            ' INSTR > 0 matches names that contain the text anywhere, not only exact names.
            sql = sql & " AND INSTR(dm_name, '" & SqlText(Trim(txtName.Text)) & "') > 0 "
        End If

        If Trim(txtCode.Text) <> "" Then
            sql = sql & " AND dp_code = '" & SqlText(Trim(txtCode.Text)) & "' "
        End If

        If Trim(txtJejoNO.Text) <> "" Then
            sql = sql & " AND dp_jejono = '" & SqlText(Trim(txtJejoNO.Text)) & "' "
        End If

        If Trim(txtilno.Text) <> "" Then
            sql = sql & " AND dp_ilno = '" & SqlText(Trim(txtilno.Text)) & "' "
        End If

        If Trim(txtSuname.Text) <> "" Then
            sql = sql & " AND INSTR(dm_toyaksuname, '" & SqlText(Trim(txtSuname.Text)) & "') > 0 "
        End If

        If Trim(txtUserNo.Text) <> "" Then
            sql = sql & " AND dm_userno = '" & SqlText(Trim(txtUserNo.Text)) & "' "
        End If

        ' The left joins can return several rows per report, so grouping by dm_userno keeps one
        ' row for each.
        sql = sql & " GROUP BY dm_userno "

        MyDT = My_SELECT(Connection, sql, WSREC.DBDir)

        ' The grids were already emptied above, so a search with no matches leaves them blank.
        If MyDT.Rows.Count = 0 Then
            MyDT = Nothing
            Exit Sub
        End If
        Dim mydr As DataRow() = MyDT.Select("", "dm_indate DESC")
        sprList.Sheets(0).RowCount = mydr.Length

        MyDT = Nothing

        For Each DR As DataRow In mydr
            Dim rec As New DrugManagementRecord, WITH_1 As SheetView
            Dim btnImg As New FarPoint.Win.Spread.CellType.ImageCellType

            dmReadFromDT(DR, rec)

            WITH_1 = sprList.Sheets(0)

            ' The row's record is stored here so that sprList_CellClick can read it back.
            WITH_1.Cells(I, 0).Tag = rec

            ' Rows whose Send value is "0" are shaded across every column.
            If rec.Send = "0" Then
                WITH_1.Cells(I, 0, I, WITH_1.ColumnCount - 1).BackColor = Color.LightGray
            End If

            ' Val turns the digit string into a number, and the format mask inserts the
            ' separators. For example, 12345678 becomes "1234-56-78" in the column below.
            WITH_1.Cells(I, WITH_1.Columns("보고일시").Index).Value = Format(Val(rec.InDate), "0000-00-00 00:00:00")
            WITH_1.Cells(I, WITH_1.Columns("취급일자").Index).Value = Format(Val(rec.Ymd), "0000-00-00")
            WITH_1.Cells(I, WITH_1.Columns("차트번호").Index).Value = Trim(DR("dpl_chart") & "")
            WITH_1.Cells(I, WITH_1.Columns("수진자명").Index).Value = rec.ToyakSuName
            WITH_1.Cells(I, WITH_1.Columns("유형").Index).Value = CodeMyungSeek("유형", Trim(DR("dpl_yuhyung") & ""), False, "", False)
            WITH_1.Cells(I, WITH_1.Columns("진료실").Index).Value = Trim(DR("dpl_jinchal") & "")
            WITH_1.Cells(I, WITH_1.Columns("처방의명").Index).Value = rec.ToyakDoctor
            WITH_1.Cells(I, WITH_1.Columns("처방전발급번호").Index).Value = rec.ToyakGyobu
            WITH_1.Cells(I, WITH_1.Columns("상병기호").Index).Value = rec.ToyakSkCode

            WITH_1.Cells(I, WITH_1.Columns("담당자명").Index).Value = rec.BogoName

            sprList_BogoCode(WITH_1.Cells(I, WITH_1.Columns("보고유형").Index), rec)
            sprList_BogoState(WITH_1.Cells(I, WITH_1.Columns("보고구분").Index), rec)
            sprList_Send(WITH_1.Cells(I, WITH_1.Columns("Nims전송").Index), rec)

            ' Only reports whose code is not '1' and whose state is '0' get image buttons.
            ' sprList_CellClick checks for this cell type before opening a dialog.
            If rec.BogoCode <> "1" Then
                If rec.BogoState = "0" Then
                    WITH_1.Cells(I, WITH_1.Columns("변경").Index).CellType = btnImg
                    WITH_1.Cells(I, WITH_1.Columns("변경").Index).Value = My.Resources.buttonimage_change
                    WITH_1.Cells(I, WITH_1.Columns("취소").Index).CellType = btnImg
                    WITH_1.Cells(I, WITH_1.Columns("취소").Index).Value = My.Resources.buttonimage_cancel
                End If
            End If

            WITH_1.Cells(I, WITH_1.Columns("사용자보고식별번호").Index).Value = rec.UserNo
            WITH_1.Cells(I, WITH_1.Columns("참조사용자보고식별번호").Index).Value = rec.RefUserNo
            WITH_1.Cells(I, WITH_1.Columns("수불비고").Index).Value = rec.SubulBigo


            WITH_1 = Nothing

            I = I + 1
        Next
    End Sub

    Private Sub txtCode_ButtonCustomClick(sender As Object, e As EventArgs) Handles txtCode.ButtonCustomClick
        Dim rec As New DrugProductRecord

        ' When the lookup returns True, the chosen product's code and name fill the filter boxes.
        If SearchYs(2, rec) = True Then
            txtCode.Text = rec.Code

            txtMyung.Text = rec.Myung
        End If
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub sprList_CellClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprList.CellClick
        Dim rec As New DrugManagementRecord, WITH_1 As SheetView

        WITH_1 = sprList.Sheets(0)

        ' Guards against clicks when the grid has no rows.
        If WITH_1.RowCount = 0 Then Exit Sub

        Dim objXY As Object = WITH_1.Cells(e.Row, 0).Tag

        ' If the Tag holds no DrugManagementRecord, rec stays the newly created record.
        If TypeOf objXY Is DrugManagementRecord Then rec = DirectCast(objXY, DrugManagementRecord)

        If Trim(rec.UserNo) = "" Then Exit Sub

        ' Reports with code '1' use their referenced report number, so both the details and the
        ' dialogs work on the referenced report.
        If rec.BogoCode = "1" Then
            rec.UserNo = rec.RefUserNo
        End If

        ' The details are shown on every click, before the code checks which column was clicked.
        SebuDisplay(rec)

        With WITH_1
            Select Case e.Column
                Case .Columns("변경").Index
                    If TypeOf .Cells(e.Row, e.Column).CellType Is FarPoint.Win.Spread.CellType.ImageCellType Then
                        Using FRM As New frmToyakChangeBogo

                            FRM.LogR = LogR
                            FRM.UserNO = Trim(rec.UserNo)

                            FRM.ShowDialog()
                        End Using
                        ' Running the search again refreshes the grid after the dialog closes,
                        ' whatever the dialog did.
                        btnSearch.PerformClick()
                    End If
                Case .Columns("취소").Index
                    If TypeOf .Cells(e.Row, e.Column).CellType Is FarPoint.Win.Spread.CellType.ImageCellType Then
                        ' Moves the active cell to the clicked cancel button before the dialog
                        ' opens.
                        .SetActiveCell(e.Row, e.Column)
                        Using FRM As New frmToyakCancel

                            FRM.LogR = LogR
                            FRM.UserNO = Trim(rec.UserNo)

                            FRM.ShowDialog()
                        End Using

                        btnSearch.PerformClick()
                    End If
            End Select
        End With
    End Sub


End Class
