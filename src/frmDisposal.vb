' Searches the drugmanagement table for rows with dm_gubun 'AAR' and lists them in sprList, then
' shows the drugproduct lines of a clicked row in sprList2. ListLoad turns the combo boxes, date
' pickers and text boxes into one MySQL query. Each result row is read into a DrugManagementRecord
' and kept in the Tag of column 0, so later clicks can recover it without querying again. Clicking
' a row runs SebuDisplay, and clicking its cancel or change image passes the record to
' clsDrugManagement.DisposalBogoLoad and then reruns the search. LogR must be set before the form
' loads, because the Load handler and every query read it.
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread.Model
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports GrapeCity.Win.SpreadInputMan
Imports GrapeCity.Win.PluginInputMan
Imports DevComponents.DotNetBar
Imports System.Xml.XPath


Public Class frmDisposal
    ''' <summary>
    ''' The caller must assign this before showing the form: Load reads Company from it and each
    ''' query filters on its Saup.
    ''' </summary>
    Friend LogR As modStructure.LoginRecord
    Dim FormLoadChk As Boolean = False
    ''' <summary>
    ''' Both images are built once in the constructor and reused by every row that shows the cancel
    ''' and change buttons.
    ''' </summary>
    Dim BogoCancelImg As Image
    Dim BogoChangeImg As Image

    Sub New()
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()
        Call SelectAllnCursor(Me)

        ' The order of these items matters, because ListLoad derives codes from SelectedIndex.
        ' Index 0 adds no filter, index 1 excludes dm_bogocode '1', and indexes 2 to 4 map to
        ' codes '0' to '2', so index 3 filters on '1'.
        cmbBogoYuhyung.Items.AddRange(New String() {"▒▒  전체  ▒▒", "▒전체(취소X)▒", "신규보고", "보고취소", "보고변경"})
        ' ListLoad filters on dm_bogostate = SelectedIndex - 1, so the third item (index 2)
        ' selects state '1' and index 0 adds no filter.
        cmbBogoState.Items.AddRange(New String() {"▒▒  전체  ▒▒", "정상", "취소", "변경"})

        BogoCancelImg = MakingImage(3)
        BogoChangeImg = MakingImage(4)

        ' Sets both combos to index 1, both dates to today and empties both grids.
        Call Clear()
    End Sub

    Private Sub frmDrugBuyMain_Load(sender As Object, e As EventArgs) Handles Me.Load
        txtBogoCompany.Text = LogR.Company

        FormLoadChk = True
    End Sub

    Private Sub Clear()
        cmbBogoYuhyung.SelectedIndex = 1
        cmbBogoState.SelectedIndex = 1

        dtpSymd.Value = Now
        dtpEymd.Value = Now

        sprList.Sheets(0).RowCount = 0
        sprList2.Sheets(0).RowCount = 0
    End Sub

    Private Sub btnNewBogo_Click(sender As Object, e As EventArgs) Handles btnNewBogo.Click
        ' Mode "0" is called with no record. Modes "1" and "2" are used from sprList_CellClick
        ' with the clicked record.
        Call clsDrugManagement.DisposalBogoLoad(LogR, "0", Nothing)
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub frmDrugBuyMain_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
    Private Sub txtName_KeyDown(sender As Object, e As KeyEventArgs) Handles txtName.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnSearch.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' Only the code and name boxes are filled, and only when SearchYs reports success.
    ''' </summary>
    Private Sub txtYsCode_ButtonCustomClick(sender As Object, e As EventArgs) Handles txtCode.ButtonCustomClick
        Dim dpR As DrugProductRecord
        dpR = Nothing
        If SearchYs(2, dpR) Then
            txtCode.Text = dpR.Code
            txtMyung.Text = dpR.Myung
        End If
    End Sub

    Private Sub sprList2_CellDoubleClick(sender As Object, e As CellClickEventArgs) Handles sprList2.CellDoubleClick
        Dim dpR As DrugProductRecord
        dpR = Nothing

        With sprList2.Sheets(0)
            If .RowCount = 0 Then Exit Sub

            If TypeOf .Cells(.ActiveRowIndex, 0).Tag Is DrugProductRecord Then
                dpR = DirectCast(.Cells(.ActiveRowIndex, 0).Tag, DrugProductRecord)
            End If

            ' Opens the stock search for the storage, code and lot numbers of the double-clicked
            ' product line.
            If Trim(dpR.Code) <> "" Then
                Dim frmNew As New frmSearchStock
                frmNew.LogR = LogR
                frmNew.FormShowEvent(True, dpR.Storage, dpR.Code, dpR.JejoNo, dpR.ilNo, "")
            End If
        End With
    End Sub

    ''' <summary>
    ''' Escapes quotes and other special characters so that text typed by the user cannot end the
    ''' string literal it is placed inside.
    ''' </summary>
    Private Function SqlText(value As String) As String
        Return MySqlHelper.EscapeString(value)
    End Function

    Private Sub ListLoad()
        Dim SqlQuery As String
        Dim ds As DataTable
        Dim i As Integer
        Dim SearchYmd As String

        ' Chooses which date column the range applies to. The dates are compared as eight-digit
        ' yyyyMMdd strings, and both ends of the range are inclusive.
        SearchYmd = IIf(optBogoYmd.Checked, "dm_bogoymd", "dm_ymd")

        sprList.Tag = Nothing
        sprList.Sheets(0).RowCount = 0
        sprList2.Tag = Nothing
        sprList2.Sheets(0).RowCount = 0

        ' The LEFT JOIN returns one row per product line. GROUP BY dm_userno below collapses these
        ' back to one row per record, so the dp_ filters only decide which records appear.
        SqlQuery = " SELECT dm_userno, dm_refuserno, dm_ymd, dm_indate, dm_dsgubun, dm_dsway, " & vbCrLf _
             & " dm_dssayu, dm_dsymd, dm_dsplace, dm_dsoffice, " & vbCrLf _
             & " dm_name, dm_rnd, dm_bogocode, dm_bogostate, dm_bogocode, " & vbCrLf _
             & " dm_bogostate, dm_send, dm_bogoname, dm_tel, dm_hptel FROM drugmanagement " & vbCrLf _
             & " LEFT JOIN drugproduct " & vbCrLf _
             & " ON dm_userno = dp_userno " & vbCrLf _
             & " WHERE dm_saup = '" & SqlText(LogR.Saup) & "' " & vbCrLf _
             & " AND dm_gubun = 'AAR' " & vbCrLf _
             & " AND " & SearchYmd & " >= '" & Format(dtpSymd.Value, "yyyyMMdd") & "' " & vbCrLf _
             & " AND " & SearchYmd & " <= '" & Format(dtpEymd.Value, "yyyyMMdd") & "' "

        If cmbBogoYuhyung.SelectedIndex > 0 Then
            If cmbBogoYuhyung.SelectedIndex = 1 Then
                SqlQuery = SqlQuery & " AND dm_bogocode <> '1' "
            Else
                ' For example, SelectedIndex 4 gives CStr(2), so the filter is dm_bogocode = '2'.
                SqlQuery = SqlQuery & " AND dm_bogocode = '" & CStr(cmbBogoYuhyung.SelectedIndex - 2) & "' "
            End If
        End If

        If cmbBogoState.SelectedIndex > 0 Then
            SqlQuery = SqlQuery & " AND dm_bogostate = '" & CStr(cmbBogoState.SelectedIndex - 1) & "' "
        End If

        If Trim(txtName.Text) <> "" Then
            ' INSTR matches the name as a substring anywhere in dm_name.
            SqlQuery = SqlQuery & " AND INSTR(dm_name, '" & SqlText(Trim(txtName.Text)) & "') > 0 "
        End If

        If Trim(txtUserno.Text) <> "" Then
            SqlQuery = SqlQuery & " AND dm_userno = '" & SqlText(Trim(txtUserno.Text)) & "' "
        End If

        If Trim(txtCode.Text) <> "" Then
            SqlQuery = SqlQuery & " AND dp_code = '" & SqlText(Trim(txtCode.Text)) & "' "
        End If

        If Trim(txtJejoNO.Text) <> "" Then
            SqlQuery = SqlQuery & " AND dp_jejono = '" & SqlText(Trim(txtJejoNO.Text)) & "' "
        End If

        If Trim(txtilno.Text) <> "" Then
            SqlQuery = SqlQuery & " AND dp_ilno = '" & SqlText(Trim(txtilno.Text)) & "' "
        End If

        SqlQuery = SqlQuery & " GROUP BY dm_userno "

        ds = modCommon.My_SELECT(modCommon.Connection, SqlQuery, WSREC.DBDir)

        ' On an empty result both grids stay cleared, because they were reset above.
        If ds.Rows.Count = 0 Then
            ds = Nothing
            Exit Sub
        End If

        ' The rows are sorted by dm_indate in memory, newest first. The counter i starts at its
        ' default of 0 and advances once per row.
        Dim rows() As DataRow = ds.Select("", "dm_indate DESC")
        sprList.Sheets(0).RowCount = rows.Length
        ds = Nothing

        For Each row As DataRow In rows
            Dim dmR As DrugManagementRecord
            dmR = Nothing
            dmReadFromDT(row, dmR)

            With sprList.Sheets(0)
                .Cells(i, 0).Tag = dmR
                ' Val turns the stored digit string into a number, and the format pattern inserts
                ' the dash and colon separators between its digits.
                .Cells(i, 0).Value = Format(Val(dmR.InDate), "0000-00-00 00:00:00")
                .Cells(i, 1).Value = Format(Val(dmR.Ymd), "0000-00-00")
                .Cells(i, 2).Value = DisposalText("종류", dmR.DsGubun)
                .Cells(i, 3).Value = DisposalText("방법", dmR.DsWay)
                .Cells(i, 4).Value = dmR.Name
                .Cells(i, 5).Value = dmR.RND

                sprList_BogoCode(.Cells(i, 6), dmR)
                sprList_BogoState(.Cells(i, 7), dmR)
                sprList_Original(.Cells(i, 8), dmR)
                sprList_Send(.Cells(i, 9), dmR)

                ' Only rows whose BogoCode is not "1" and whose BogoState is "0" get the buttons.
                ' The Tag "1" is what sprList_CellClick checks, so clicks on columns 10 and 11 of
                ' other rows do nothing.
                If dmR.BogoCode <> "1" AndAlso dmR.BogoState = "0" Then
                    SpreadImageCell(.Cells(i, 10), BogoCancelImg)
                    .Cells(i, 10).Tag = "1"

                    SpreadImageCell(.Cells(i, 11), BogoChangeImg)
                    .Cells(i, 11).Tag = "1"
                End If

                ' The user number and reference user number are stored in columns 12 and 13.
                .Cells(i, 12).Value = dmR.UserNo
                .Cells(i, 13).Value = dmR.RefUserNo

                i = i + 1
            End With
        Next
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Call ListLoad()
    End Sub

    Private Sub sprList_CellClick(sender As Object, e As CellClickEventArgs) Handles sprList.CellClick
        With sprList.Sheets(0)
            ' Clicks on the column header and clicks on an empty grid are ignored.
            If e.ColumnHeader Or .RowCount = 0 Then Exit Sub

            Dim dmR As DrugManagementRecord
            dmR = Nothing
            If TypeOf .Cells(e.Row, 0).Tag Is DrugManagementRecord Then
                dmR = DirectCast(.Cells(e.Row, 0).Tag, DrugManagementRecord)
            End If

            If Trim(dmR.UserNo) <> "" Then
                ' For records with BogoCode "1", the product lines are looked up under RefUserNo
                ' instead. Such rows never get the button tags, so the swap only affects
                ' SebuDisplay.
                If dmR.BogoCode = "1" Then
                    dmR.UserNo = dmR.RefUserNo
                End If

                SebuDisplay(dmR)

                Select Case e.Column
                    Case 10
                        ' Moves the active cell back to column 0 of the clicked row before the
                        ' dialog opens.
                        .SetActiveCell(e.Row, 0)
                        If Trim(CStr(.Cells(e.Row, e.Column).Tag)) = "1" Then
                            '보고취소
                            clsDrugManagement.DisposalBogoLoad(LogR, "1", dmR)

                            ' The search is rerun so the list reflects whatever the cancel dialog
                            ' changed.
                            Me.btnSearch.PerformClick()
                        End If
                    Case 11
                        .SetActiveCell(e.Row, 0)
                        If Trim(CStr(.Cells(e.Row, e.Column).Tag)) = "1" Then
                            '보고변경
                            dmR.ListDpR = New List(Of DrugProductRecord)
                            With sprList2.Sheets(0)
                                For i As Integer = 0 To .RowCount - 1
                                    If TypeOf .Cells(i, 0).Tag Is DrugProductRecord Then
                                        dmR.ListDpR.Add(DirectCast(.Cells(i, 0).Tag, DrugProductRecord))
                                    End If
                                Next
                            End With

                            clsDrugManagement.DisposalBogoLoad(LogR, "2", dmR)

                            Me.btnSearch.PerformClick()
                        End If
                End Select
            End If
        End With
    End Sub

    Private Sub SebuDisplay(dmR As DrugManagementRecord)
        Dim SQLQuery As String
        Dim ds As DataTable

        With sprList2.Sheets(0)
            ' The grid is cleared first, so a record with no product lines shows an empty grid
            ' rather than stale rows.
            .RowCount = 0

            SQLQuery = " SELECT * FROM drugproduct " & vbCrLf _
                     & " WHERE dp_saup = '" & SqlText(LogR.Saup) & "' " & vbCrLf _
                     & " AND dp_userno = '" & SqlText(dmR.UserNo) & "' " & vbCrLf _
                     & " ORDER BY dp_userlineno "
            ds = My_SELECT(Connection, SQLQuery, WSREC.DBDir)

            If ds.Rows.Count = 0 Then
                ds = Nothing
                Exit Sub
            End If

            .RowCount = ds.Rows.Count

            Dim i As Integer
            For Each row As DataRow In ds.Rows
                Dim dpR As DrugProductRecord
                dpR = Nothing
                dpReadFromDT(row, dpR)

                With sprList2.Sheets(0)
                    .Cells(i, 0).Tag = dpR
                    .Cells(i, 0).Value = dpR.Code
                    ' Lines with DC "1" are labelled "DC" and the whole row is coloured red.
                    If dpR.DC = "1" Then
                        .Cells(i, 1).Value = "DC"
                        .Cells(i, 0, i, .ColumnCount - 1).ForeColor = Color.Red
                    End If
                    .Cells(i, 2).Value = dpR.Myung
                    .Cells(i, 3).Value = dpR.Storage
                    .Cells(i, 4).Value = dpR.JejoNo
                    .Cells(i, 5).Value = dpR.ilNo
                    ' Each quantity is shown together with its unit, separated by a space.
                    .Cells(i, 6).Value = CStr(dpR.USu) & " " & CStr(dpR.PrdUDanwi)
                    .Cells(i, 7).Value = CStr(dpR.NSu) & " " & CStr(dpR.PrdNDanwi)

                    ' Special "1" marks the line as 중점관리대상 with a shaded cell, and any other value
                    ' shows 일반관리대상.
                    If dpR.Special = "1" Then
                        .Cells(i, 8).Value = "중점관리대상"
                        .Cells(i, 8).BackColor = Color.FromArgb(192, 192, 255)
                    Else
                        .Cells(i, 8).Value = "일반관리대상"
                    End If
                End With

                i = i + 1
            Next
        End With
    End Sub

    Private Sub btnDsamount_Click(sender As Object, e As EventArgs) Handles btnDsamount.Click
        ' Passes the same login record to the form opened here.
        Call clsDrugManagement.DsAmountForm(LogR)
    End Sub
End Class
