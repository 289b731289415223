''' <summary>
''' Searches report records whose dm_gubun is 'SMM' for the logged-in business (from drugmanagement)
''' and lists them in sprList, newest first. It filters by a date range, report type, report state,
''' name, product fields and storage. Clicking a row loads that record's product lines into
''' sprList2. Clicking the image in column 9 or 10 passes the record to
''' clsDrugManagement.StorageBogoLoad with mode "1" or "2" and then reruns the search. The
''' new-report button uses mode "0". LogR must be assigned before the form loads, because the Load
''' handler, every query and every StorageBogoLoad call read it.
''' </summary>
Public Class frmStorage
    Inherits DevComponents.DotNetBar.OfficeForm
    ' [ [ [ prepare ] ] ]
    Friend LogR As modStructure.LoginRecord

    ''' <summary>
    ''' Set to True at the end of the Load handler, once the storage combo has been filled.
    ''' </summary>
    Private FormLoadChk As Boolean = False
    ''' <summary>
    ''' Built once in the constructor and placed in columns 9 and 10 of result rows that may still
    ''' be cancelled or changed.
    ''' </summary>
    Private BogoCancelImg As Image, BogoChangeImg As Image

    Public Sub New()
        MyBase.New()

        '    This call is required by the Windows Form Designer.
        InitializeComponent()

        '    Add any initialization after the InitializeComponent() call.
        SelectAllnCursor(Me)

        ' Item order is meaningful: btnSearch treats index 0 as no filter and index 1 as excluding
        ' dm_bogocode '1'. It maps indexes 2 to 4 to codes '0' to '2' by subtracting 2.
        cmbBogoYuhyung.Items.AddRange(New Object() {"▒▒  전체  ▒▒",
                                                    "▒전체(취소X)▒",
                                                    "신규보고",
                                                    "보고취소",
                                                    "보고변경"
                                                    })
        ' Index 0 adds no filter; indexes 1 to 3 map to dm_bogostate '0' to '2' by subtracting 1.
        cmbBogoState.Items.AddRange(New Object() {"▒▒  전체  ▒▒",
                                                  "정상",
                                                  "취소",
                                                  "변경"
                                                    })
        ' Both images are made before Clear runs, so they are ready before the first search fills
        ' the grid.
        BogoCancelImg = MakingImage(3)
        BogoChangeImg = MakingImage(4)

        ' Resets the filters to their defaults before the form is shown.
        Clear()
    End Sub

    ''' <summary>
    ''' Reads LogR, so the caller has to set it before showing the form. It fills cmbOpStorage,
    ''' whose text btnSearch later resolves to a storage number.
    ''' </summary>
    Private Sub frmDrugBuyMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.txtBogoCompany.Text = LogR.Company
        Call Comboset_StorageByOPENAPI(LogR.NimsKey, cmbOpStorage, LogR.DrugNo, True, True, "")
        FormLoadChk = True
    End Sub

    Private Sub Clear()
        ' Index 1 on both combos means the default search excludes code '1' rows and shows only
        ' state '0'.
        Me.cmbBogoYuhyung.SelectedIndex = 1
        Me.cmbBogoState.SelectedIndex = 1
        ' Both dates start at today, so the first search covers a single day.
        Me.dtpSymd.Value = Now
        Me.dtpEymd.Value = Now
        Me.sprList.Sheets(0).RowCount = 0
        Me.sprList2.Sheets(0).RowCount = 0
    End Sub

    Private Shared Function SqlText(value As String) As String
        ' Doubles backslashes and single quotes for embedding in a quoted SQL literal. For
        ' example, a'b\c becomes a''b\\c.
        Return Replace(Replace(value, "\", "\\"), "'", "''")
    End Function

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Dim sql As String, DT As DataTable
        Dim row As Integer
        ' Picks which date column the range applies to: dm_bogoymd when optBogoYmd is checked,
        ' otherwise dm_ymd.
        Dim logic As String = IIf(Me.optBogoYmd.Checked, "dm_bogoymd", "dm_ymd")
        Dim OpenStorageNo As String = ""

        Dim OpenStorageName As String = cmbOpStorage.Text
        Dim NimsStorageName As String = ""
        ' OpenStorageNo starts empty. If it is still blank after this call, no storage condition
        ' is added to the query.
        Call StorageSeek(OpenStorageName, OpenStorageNo, NimsStorageName)

        ' Both grids are emptied up front, so a search with no hits leaves nothing stale on
        ' screen.
        Me.sprList.Sheets(0).RowCount = 0
        Me.sprList2.Sheets(0).RowCount = 0

        ' The LEFT JOIN lets the product-level filters (code, lot and serial fields) match any
        ' line of a record. The yyyyMMdd strings make the date range an inclusive string
        ' comparison.
        sql = " SELECT dm_userno, dm_refuserno, dm_ymd, dm_indate, dm_opstorage, " & vbCrLf &
              " dm_name, dm_rnd, dm_bogocode, dm_bogostate, dm_bogocode, " & vbCrLf &
              " dm_bogostate, dm_send, dm_bogoname, dm_tel, dm_hptel FROM drugmanagement " & vbCrLf &
              " LEFT JOIN drugproduct " & vbCrLf &
              " ON dm_userno = dp_userno AND dm_saup = dp_saup " & vbCrLf &
              " WHERE dm_saup = '" & SqlText(LogR.Saup) & "' " & vbCrLf &
              " AND dm_gubun = 'SMM' " & vbCrLf &
              " AND " & logic & " >= '" & Format(Me.dtpSymd.Value, "yyyyMMdd") & "' " & vbCrLf &
              " AND " & logic & " <= '" & Format(Me.dtpEymd.Value, "yyyyMMdd") & "' "
        If Me.cmbBogoYuhyung.SelectedIndex > 0 Then
            If Me.cmbBogoYuhyung.SelectedIndex = 1 Then
                sql = sql & " AND dm_bogocode <> '1' "
            Else
                ' Example: index 3 yields dm_bogocode = '1'.
                sql = sql & " AND dm_bogocode = '" & (Me.cmbBogoYuhyung.SelectedIndex - 2) & "' "
            End If
        End If
        If Me.cmbBogoState.SelectedIndex > 0 Then
            sql = sql & " AND dm_bogostate = '" & (Me.cmbBogoState.SelectedIndex - 1) & "' "
        End If

        If Trim(Me.txtName.Text) <> "" Then
            ' INSTR greater than 0 makes the name filter a substring match.
            sql = sql & " AND INSTR(dm_name, '" & SqlText(Trim(Me.txtName.Text)) & "') > 0 "
        End If

        If Trim(Me.txtCode.Text) <> "" Then
            sql = sql & " AND dp_code = '" & SqlText(Trim(Me.txtCode.Text)) & "' "
        End If

        If Trim(Me.txtJejoNO.Text) <> "" Then
            sql = sql & " AND dp_jejono = '" & SqlText(Trim(Me.txtJejoNO.Text)) & "' "
        End If

        If Trim(Me.txtilno.Text) <> "" Then
            sql = sql & " AND dp_ilno = '" & SqlText(Trim(Me.txtilno.Text)) & "' "
        End If

        If Trim(OpenStorageNo) <> "" Then
            sql = sql & " AND dm_opstorage = '" & SqlText(Trim(OpenStorageNo)) & "' "
        End If

        ' Grouping by dm_userno collapses the joined product rows back to one row per record.
        sql = sql & " GROUP BY dm_userno "

        '전체리스트
        DT = My_SELECT(Connection, sql, WSREC.DBDir)
        If DT.Rows.Count = 0 Then
            DT = Nothing
            Exit Sub
        End If
        ' A Select with an empty filter returns every row, here sorted by dm_indate descending so
        ' the newest entries come first.
        Dim DR() As DataRow = DT.Select("", "dm_indate DESC")
        ' The grid is sized to the row count before filling, and the row counter starts at 0.
        Me.sprList.Sheets(0).RowCount = DT.Rows.Count
        DT = Nothing

        ' Maps storage codes to display text; it is built once per search rather than once per
        ' row.
        Dim dic As Dictionary(Of String, String) = DicStorageSetting(LogR)

        For Each DR1 As DataRow In DR
            Dim dmR As DrugManagementRecord = Nothing
            Call dmReadFromDT(DR1, dmR)

            With Me.sprList.Sheets(0)
                .Cells(row, 0).Tag = dmR
                ' The numeric InDate is split by the mask into date and time groups. A 14-digit
                ' value becomes "dddd-dd-dd dd:dd:dd".
                .Cells(row, 0).Value = Format(Val(dmR.InDate), "0000-00-00 00:00:00")
                .Cells(row, 1).Value = Format(Val(dmR.Ymd), "0000-00-00")
                .Cells(row, 2).Value = DicStorageText(dic, dmR.OpStorage)
                .Cells(row, 3).Value = dmR.Name
                .Cells(row, 4).Value = dmR.RND
                sprList_BogoCode(.Cells(row, 5), dmR)
                sprList_BogoState(.Cells(row, 6), dmR)
                sprList_Original(.Cells(row, 7), dmR)
                sprList_Send(.Cells(row, 8), dmR)
                ' Cancel and change images are added only when the code is not '1' and the state
                ' is '0'. The click handler acts on those columns only when the cell's Tag is "1".
                If dmR.BogoCode <> "1" Then
                    If dmR.BogoState = "0" Then
                        SpreadImageCell(.Cells(row, 9), Me.BogoCancelImg)
                        SpreadImageCell(.Cells(row, 10), Me.BogoChangeImg)
                    End If
                End If
                ' Columns 11 and 12 keep the record keys alongside the record stored in the Tag of
                ' column 0.
                .Cells(row, 11).Value = dmR.UserNo
                .Cells(row, 12).Value = dmR.RefUserNo

                row += 1
            End With
        Next
    End Sub

    Private Sub sprList_CellClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprList.CellClick
        With Me.sprList.Sheets(0)
            ' Ignores header clicks and clicks on an empty grid.
            If e.ColumnHeader Or .RowCount = 0 Then Exit Sub

            Dim dmR As DrugManagementRecord = Nothing
            If TypeOf .Cells(e.Row, 0).Tag Is DrugManagementRecord Then
                dmR = DirectCast(.Cells(e.Row, 0).Tag, DrugManagementRecord)
            End If
            If Trim(dmR.UserNo) = "" Then Exit Sub
            ' For code '1' records, UserNo is replaced by RefUserNo, so both the detail grid and
            ' StorageBogoLoad work on the referenced record's lines.
            If dmR.BogoCode = "1" Then
                dmR.UserNo = dmR.RefUserNo
            End If
            ' The detail grid is reloaded on every click before the column is checked. Column 10
            ' therefore reads the lines of the clicked record.
            Call SebuDisplay(dmR)

            Select Case e.Column
                Case 9
                    .SetActiveCell(e.Row, 0)
                    If Trim(.Cells(e.Row, e.Column).Tag) = "1" Then
                        ' Mode "1" is sent for the cancel column; the search is then rerun so the
                        ' grid reflects the new state.
                        Call clsDrugManagement.StorageBogoLoad(LogR, "1", dmR)

                        Call btnSearch.PerformClick()
                    End If
                Case 10
                    .SetActiveCell(e.Row, 0)
                    If Trim(.Cells(e.Row, e.Column).Tag) = "1" Then
                        dmR.ListDpR = New List(Of DrugProductRecord)
                        With Me.sprList2.Sheets(0)
                            ' Detail rows are read in pairs: the even row supplies the record, and
                            ' whichever row of the pair has mtCode "1605" supplies OpStorage.
                            ' Example: rows 0 (1602) and 1 (1605) give row 0's record with row 1's
                            ' Storage as OpStorage.
                            For row As Integer = 0 To .RowCount - 1 Step 2
                                Dim dpR As DrugProductRecord = Nothing
                                For row2 As Integer = row To row + 1
                                    Dim d1 As DrugProductRecord = Nothing
                                    If TypeOf .Cells(row2, 0).Tag Is DrugProductRecord Then
                                        d1 = DirectCast(.Cells(row2, 0).Tag, DrugProductRecord)
                                    End If
                                    If (row2 Mod 2) = 0 Then
                                        dpR = d1
                                    End If
                                    If d1.mtCode = "1605" Then
                                        dpR.OpStorage = d1.Storage
                                    End If
                                Next
                                dmR.ListDpR.Add(dpR)
                            Next
                        End With
                        ' Mode "2" is sent for the change column, carrying the paired lines built
                        ' above.
                        Call clsDrugManagement.StorageBogoLoad(LogR, "2", dmR)
                        Call btnSearch.PerformClick()
                    End If
            End Select
        End With

    End Sub

    ''' <summary>
    ''' Loads every drugproduct line for the business and the given UserNo, ordered by
    ''' dp_userlineno, into sprList2.
    ''' </summary>
    Private Sub SebuDisplay(dmR As DrugManagementRecord)
        Me.sprList2.Sheets(0).RowCount = 0

        Dim sql As String = " SELECT * FROM drugproduct " & vbCrLf &
                            " WHERE dp_saup = '" & SqlText(LogR.Saup) & "' " & vbCrLf &
                            " AND dp_userno = '" & SqlText(dmR.UserNo) & "' " & vbCrLf &
                            " ORDER BY dp_userlineno "
        Dim DT As DataTable = My_SELECT(Connection, sql, WSREC.DBDir)
        If DT.Rows.Count = 0 Then
            DT = Nothing
            Exit Sub
        End If
        Dim row As Integer
        Me.sprList2.Sheets(0).RowCount = DT.Rows.Count

        Dim dic As Dictionary(Of String, String) = DicStorageSetting(LogR)

        For Each dr1 As DataRow In DT.Rows
            Dim dpR As DrugProductRecord = Nothing
            Call dpReadFromDT(dr1, dpR)

            With Me.sprList2.Sheets(0)
                .Cells(row, 0).Tag = dpR
                .Cells(row, 0).Value = dpR.Code
                ' DC lines are marked in column 1 and shown in red across the whole row.
                If dpR.DC = "1" Then
                    .Cells(row, 1).Value = "DC"
                    .Cells(row, 0, row, .ColumnCount - 1).ForeColor = Color.Red
                End If
                .Cells(row, 2).Value = dpR.Myung
                ' Only mtCode 1602 and 1605 get a label and shading in columns 3 and 4; other
                ' codes leave column 3 blank.
                Select Case dpR.mtCode
                    Case "1602" ' 출고
                        .Cells(row, 3).Value = "출고"
                        .Cells(row, 3, row, 4).BackColor = Color.FromArgb(220, 235, 200)
                    Case "1605" ' 입고
                        .Cells(row, 3).Value = "입고"
                        .Cells(row, 3, row, 4).BackColor = Color.FromArgb(250, 190, 145)
                End Select

                .Cells(row, 4).Value = DicStorageText(dic, dpR.Storage)
                .Cells(row, 5).Value = dpR.JejoNo
                .Cells(row, 6).Value = dpR.ilNo
                ' Quantity and unit are joined with a space for display.
                .Cells(row, 7).Value = dpR.USu & " " & dpR.PrdUDanwi
                .Cells(row, 8).Value = dpR.NSu & " " & dpR.PrdNDanwi
                ' Special '1' lines are labelled and shaded; all other lines get the other label.
                If dpR.Special = "1" Then
                    .Cells(row, 9).Value = "중점관리대상"
                    .Cells(row, 9).BackColor = Color.FromArgb(192, 192, 255)
                Else
                    .Cells(row, 9).Value = "일반관리대상"
                End If
                row += 1
            End With
        Next
    End Sub

    Private Sub btnNewBogo_Click(sender As Object, e As EventArgs) Handles btnNewBogo.Click
        ' Mode "0" with no record starts a new report; the list is not refreshed here.
        Call clsDrugManagement.StorageBogoLoad(LogR, "0", Nothing)
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub frmDrugBuyMain_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Disposes the form once it has closed.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Uses the active row, not e.Row, to pick the line whose stock is looked up.
    ''' </summary>
    Private Sub sprList2_CellDoubleClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprList2.CellDoubleClick
        Dim r As DrugProductRecord = Nothing
        With Me.sprList2.Sheets(0)
            If .RowCount = 0 Then Exit Sub
            If TypeOf .Cells(.ActiveRowIndex, 0).Tag Is DrugProductRecord Then
                r = DirectCast(.Cells(.ActiveRowIndex, 0).Tag, DrugProductRecord)
            End If
            If Trim(r.Code) = "" Then Exit Sub
        End With
        Dim frm As New frmSearchStock
        frm.LogR = Me.LogR
        ' Opens a stock search prefilled with the line's storage, code and lot fields.
        frm.FormShowEvent(True, r.Storage, r.Code, r.JejoNo, r.ilNo, "")
    End Sub

    Private Sub txtYsCode_ButtonCustomClick(sender As Object, e As EventArgs) Handles txtCode.ButtonCustomClick
        Dim r As DrugProductRecord = Nothing
        ' The code and name boxes are filled only when SearchYs returns True.
        If SearchYs(2, r) Then
            Me.txtCode.Text = r.Code
            Me.txtMyung.Text = r.Myung
        End If
    End Sub
End Class
