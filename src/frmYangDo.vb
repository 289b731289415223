' Shows report rows of one kind, chosen by GubunCode, in the upper grid and the product lines of a
' clicked report in the lower grid, and launches new, cancel and change reports from them. The
' constructor fills the filter combos and resets the screen, and Load sets the title and colours,
' so LogR and GubunCode must be assigned before the form is shown. btnSearch_Click builds a query
' from the filters and tags each upper row with its DrugManagementRecord. sprList_CellClick reads
' that tag back, lists its products through SebuDisplay, and for the cancel and change columns
' passes the record to clsDrugManagement.YangDoBogoLoad and then searches again.
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls

Public Class frmYangDo

    ''' <summary>
    ''' Supplies Saup for every query and Company for the header box; it must be set before Load and
    ''' before any search.
    ''' </summary>
    Friend LogR As modStructure.LoginRecord
    ''' <summary>
    ''' Drives the dm_gubun filter, the title and colours, and the flag passed to YangDoBogoLoad,
    ''' which is True only for "TNT".
    ''' </summary>
    Friend GubunCode As String

    Dim FormLoadChk As Boolean = False

    ''' <summary>
    ''' Built once in the constructor and placed in grid columns 11 and 12 of rows that may still be
    ''' cancelled or changed.
    ''' </summary>
    Private BogoCancelImg As Image
    Private BogoChangeImg As Image

    Sub New()
        ' InitializeComponent() 메서드가 있는 경우 반드시 이 메서드 호출 후 초기화 코드 작성할 것
        InitializeComponent()

        SelectAllnCursor(Me)

        ' Item order matters: btnSearch_Click turns the selected index into a dm_bogocode filter,
        ' so inserting an item shifts every code.
        cmbBogoYuhyung.Items.AddRange(New String() {"▒▒  전체  ▒▒", "▒전체(취소X)▒", "신규보고", "보고취소", "보고변경"})
        ' Index 1 to 3 become dm_bogostate '0' to '2'; index 0 adds no filter.
        cmbBogoState.Items.AddRange(New String() {"▒▒  전체  ▒▒", "정상", "취소", "변경"})

        BogoCancelImg = MakingImage(3)
        BogoChangeImg = MakingImage(4)

        Clear()
    End Sub

#Region "폼로드 및 해제"

    Private Sub frmDrugBuyMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        txtBogoCompany.Text = LogR.Company

        ' Any value other than "TNT" takes the second title and colour set.
        If GubunCode = "TNT" Then
            Me.Text = "양도보고 리스트"

            pnlTop.Text = "양도보고 리스트"   'Title Text 'Title

            Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(245, Byte), Integer))
            pnlTop.Style.BackColor1.Color = Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
            pnlTop.Style.BackColor2.Color = Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))

        Else
            Me.Text = "양수보고 리스트"

            pnlTop.Text = "양수보고 리스트"   'Title Text 'Title

            Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(245, Byte), Integer))
            pnlTop.Style.BackColor1.Color = Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(245, Byte), Integer))
            pnlTop.Style.BackColor2.Color = Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))


        End If
        FormLoadChk = True
    End Sub

    ''' <summary>
    ''' Default filters are index 1 in both combos and a range from today to today, so the first
    ''' search covers only today's normal reports that are not cancel reports.
    ''' </summary>
    Private Sub Clear()
        cmbBogoYuhyung.SelectedIndex = 1
        cmbBogoState.SelectedIndex = 1

        dtpSymd.Value = Now
        dtpEymd.Value = Now

        With sprList
            .Sheets(0).RowCount = 0
        End With

        With sprList2
            .Sheets(0).RowCount = 0
        End With

    End Sub


#End Region

#Region "폼 이벤트"

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Dim sWhere As String
        Dim dtTEMP As DataTable
        Dim dmR As DrugManagementRecord
        Dim Scol As Integer

        ' The option picks which date column the range is applied to.
        Dim BogoGubun As String = IIf(optBogoYmd.Checked, "dm_bogoymd", "dm_ymd")

        ' Both grids are emptied first, so a search with no hits leaves nothing stale on screen.
        sprList.Tag = Nothing
        sprList.Sheets(0).RowCount = 0
        sprList2.Tag = Nothing
        sprList2.Sheets(0).RowCount = 0

        ' The left join yields one row per product line; the GROUP BY added at the end folds them
        ' back to one row per report.
        sWhere = " SELECT dm_userno, dm_refuserno, dm_ymd, dm_indate, dm_opdrugcompany, dm_opdrugno, " & vbCrLf
        sWhere &= " dm_opstorage, dm_name, dm_rnd, dm_bogocode, dm_bogostate, dm_bogocode, " & vbCrLf
        sWhere &= " dm_bogostate, dm_send, dm_bogoname, dm_tel, dm_hptel, dm_transfer FROM drugmanagement " & vbCrLf
        sWhere &= " LEFT JOIN drugproduct " & vbCrLf
        sWhere &= " ON dm_userno = dp_userno " & vbCrLf
        sWhere &= " WHERE dm_saup = '" & LogR.Saup & "' " & vbCrLf
        sWhere &= " AND dm_gubun = '" & GubunCode & "' " & vbCrLf
        ' yyyyMMdd strings sort like dates, so both bounds are inclusive; the same day in both
        ' pickers returns that day only.
        sWhere &= " AND " & BogoGubun & " >= '" & Format(dtpSymd.Value, "yyyyMMdd") & "' " & vbCrLf
        sWhere &= " AND " & BogoGubun & " <= '" & Format(dtpEymd.Value, "yyyyMMdd") & "' "


        With cmbBogoYuhyung
            If .SelectedIndex > 0 Then
                ' Index 1 keeps every report except those with code '1'.
                If .SelectedIndex = 1 Then   '전체 - 취소보고
                    sWhere &= " AND dm_bogocode <> '1' "
                Else
                    ' Index 2, 3 and 4 map to codes '0', '1' and '2'; for example index 3 gives
                    ' dm_bogocode = '1'.
                    sWhere &= " AND dm_bogocode = '" & .SelectedIndex - 2 & "' " '20150323
                End If
            End If
        End With
        With cmbBogoState
            If .SelectedIndex > 0 Then sWhere &= " AND dm_bogostate = '" & .SelectedIndex - 1 & "' "
        End With

        If Trim(txtName.Text) <> "" Then
            ' INSTR makes this a substring match rather than an exact one.
            sWhere &= " AND INSTR(dm_name, '" & SqlText(Trim(txtName.Text)) & "') > 0 "
        End If

        If Trim(txtOpCompany.Text) <> "" Then
            sWhere &= " AND INSTR(dm_opdrugcompany, '" & SqlText(Trim(txtOpCompany.Text)) & "') > 0 "
        End If

        If Trim(txtCode.Text) <> "" Then
            ' Product filters are exact matches; a report is kept when any of its product lines
            ' matches.
            sWhere &= " AND dp_code = '" & SqlText(Trim(txtCode.Text)) & "' "
        End If

        If Trim(txtJejoNO.Text) <> "" Then
            sWhere &= " AND dp_jejono = '" & SqlText(Trim(txtJejoNO.Text)) & "' "
        End If
        If Trim(txtilno.Text) <> "" Then
            sWhere &= " AND dp_ilno = '" & SqlText(Trim(txtilno.Text)) & "' "
        End If
        sWhere &= " GROUP BY dm_userno "

        dtTEMP = My_SELECT(Connection, sWhere, WSREC.DBDir)

        If dtTEMP.Rows.Count = 0 Then GoTo END_PROC

        ' Rows are written newest entry first.
        Dim drTemp() As DataRow = dtTEMP.Select("", "dm_indate DESC")

        sprList.Sheets(0).RowCount = drTemp.Length

        dtTEMP = Nothing

        ' Scol is never assigned before the loop, so it starts at 0 and counts rows written.
        For Each dr As DataRow In drTemp
            dmR = New DrugManagementRecord

            dmReadFromDT(dr, dmR)

            With sprList.Sheets(0)
                ' The record kept in the tag is what the click handler reads back.
                .Cells(Scol, 0).Tag = dmR
                ' A 14-digit value such as 20150323101500 displays as 2015-03-23 10:15:00.
                .Cells(Scol, 0).Value = Format(Val(dmR.InDate), "0000-00-00 00:00:00")
                .Cells(Scol, 1).Value = Format(Val(dmR.Ymd), "0000-00-00")
                .Cells(Scol, 2).Value = dmR.OpDrugCompany   '상대약국 - 양수또는 양도
                .Cells(Scol, 3).Value = dmR.OpDrugNo        '상대약국 허가번호 - 양수또는 양도
                .Cells(Scol, 4).Value = YangDoText(dmR.Transfer) '양도인지, 양수인지 구분

                .Cells(Scol, 5).Value = dmR.Name
                .Cells(Scol, 6).Value = dmR.RND
                sprList_BogoCode(.Cells(Scol, 7), dmR)
                sprList_BogoState(.Cells(Scol, 8), dmR)
                sprList_Original(.Cells(Scol, 9), dmR)
                sprList_Send(.Cells(Scol, 10), dmR)

                ' Cancel and change images appear only on reports that are not cancel reports and
                ' whose state is '0'.
                If dmR.BogoCode <> "1" Then

                    If dmR.BogoState = "0" Then '정상
                        SpreadImageCell(.Cells(Scol, 11), BogoCancelImg)
                        SpreadImageCell(.Cells(Scol, 12), BogoChangeImg)
                    End If
                End If


                .Cells(Scol, 13).Value = dmR.UserNo
                .Cells(Scol, 14).Value = dmR.RefUserNo

                Scol += 1
            End With
        Next

        Exit Sub

END_PROC:

        dtTEMP = Nothing

    End Sub

    ''' <summary>
    ''' Any body click lists the clicked report's products; clicks on columns 11 or 12 also raise a
    ''' cancel or change report.
    ''' </summary>
    Private Sub sprList_CellClick(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprList.CellClick
        Dim dmR As DrugManagementRecord

        With sprList.Sheets(0)
            If e.ColumnHeader = True Then Exit Sub
            If .RowCount = 0 Then Exit Sub

            dmR = New DrugManagementRecord

            ' Without a record tag the fresh record keeps a blank UserNo and the next check exits.
            If TypeOf .Cells(e.Row, 0).Tag Is DrugManagementRecord Then dmR = CType(.Cells(e.Row, 0).Tag, DrugManagementRecord)

            If Trim(dmR.UserNo) = "" Then Exit Sub

            ' A cancel report lists the products of the report it refers to.
            If dmR.BogoCode = "1" Then '취소보고인 경우 본보고 자료 읽어옴

                dmR.UserNo = dmR.RefUserNo
            End If

            SebuDisplay(dmR)


            Select Case e.Column
                Case 11 '보고취소
                    .SetActiveCell(e.Row, 0)

                    ' Cells whose tag is not "1" do nothing here.
                    If Trim(CStr(.Cells(e.Row, e.Column).Tag)) <> "1" Then Exit Sub

                    ' Mode "1" requests cancellation of this record.
                    clsDrugManagement.YangDoBogoLoad(LogR, IIf(GubunCode = "TNT", True, False), "1", dmR)


                    ' Searching again clears both grids and reloads the list so the new report
                    ' appears.
                    btnSearch.PerformClick()

                Case 12 '보고변경
                    .SetActiveCell(e.Row, 0)

                    If Trim(CStr(.Cells(e.Row, e.Column).Tag)) <> "1" Then Exit Sub

                    ' The change carries the product lines that SebuDisplay has just loaded into
                    ' the lower grid for this record.
                    dmR.ListDpR = New List(Of DrugProductRecord)

                    With sprList2.Sheets(0)
                        For i As Integer = 0 To .RowCount - 1

                            If TypeOf .Cells(i, 0).Tag Is DrugProductRecord Then dmR.ListDpR.Add(CType(.Cells(i, 0).Tag, DrugProductRecord))
                        Next
                    End With

                    ' Mode "2" requests a change report.
                    clsDrugManagement.YangDoBogoLoad(LogR, IIf(GubunCode = "TNT", True, False), "2", dmR)

                    btnSearch.PerformClick()

            End Select

        End With

    End Sub

    ''' <summary>
    ''' Fills the lower grid with the product lines of dmR.UserNo in line-number order, tagging each
    ''' row with its DrugProductRecord for the double-click handler.
    ''' </summary>
    Private Sub SebuDisplay(ByVal dmR As DrugManagementRecord)
        Dim dtTEMP As DataTable
        Dim sWhere As String
        Dim dpR As DrugProductRecord


        sprList2.Sheets(0).RowCount = 0

        sWhere = " SELECT * FROM drugproduct " & vbCrLf
        sWhere &= " WHERE dp_saup = '" & LogR.Saup & "' " & vbCrLf
        sWhere &= " AND dp_userno = '" & dmR.UserNo & "' " & vbCrLf
        sWhere &= " ORDER BY dp_userlineno "

        dtTEMP = My_SELECT(Connection, sWhere, WSREC.DBDir)

        If dtTEMP.Rows.Count = 0 Then GoTo END_PROC

        sprList2.Sheets(0).RowCount = dtTEMP.Rows.Count

        Dim Scol As Integer

        For Each dr As DataRow In dtTEMP.Rows
            dpR = New DrugProductRecord

            dpReadFromDT(dr, dpR)

            With sprList2.Sheets(0)
                .Cells(Scol, 0).Tag = dpR
                .Cells(Scol, 0).Value = dpR.Code
                ' Flagged lines get "DC" in column 1 and red text across the whole row.
                If dpR.DC = "1" Then
                    .Cells(Scol, 1).Value = "DC"
                    .Cells(Scol, 0, Scol, .ColumnCount - 1).ForeColor = Color.Red
                End If
                .Cells(Scol, 2).Value = dpR.Myung
                .Cells(Scol, 3).Value = dpR.Storage
                .Cells(Scol, 4).Value = dpR.JejoNo
                .Cells(Scol, 5).Value = dpR.ilNo
                ' Quantity and unit are joined into one display string.
                .Cells(Scol, 6).Value = dpR.USu & " " & dpR.PrdUDanwi
                .Cells(Scol, 7).Value = dpR.NSu & " " & dpR.PrdNDanwi
                ' Flag "1" takes the first label and a tinted background; any other value takes
                ' the second label.
                If dpR.Special = "1" Then
                    .Cells(Scol, 8).Value = "중점관리대상"
                    .Cells(Scol, 8).BackColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
                Else
                    .Cells(Scol, 8).Value = "일반관리대상"
                End If

                Scol += 1
            End With
        Next

        Exit Sub

END_PROC:

        dtTEMP = Nothing
    End Sub

    ''' <summary>
    ''' Mode "0" with no record starts a new report; codes other than "TNT" and "TNI" do nothing.
    ''' </summary>
    Private Sub btnNewBogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewBogo.Click
        Select Case GubunCode
            Case "TNT"
                clsDrugManagement.YangDoBogoLoad(LogR, True, "0", Nothing)
            Case "TNI"
                clsDrugManagement.YangDoBogoLoad(LogR, False, "0", Nothing)
        End Select

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub frmDrugBuyMain_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Enter in either text box runs the search.
    ''' </summary>
    Private Sub txtName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtOpCompany.KeyDown, txtName.KeyDown
        If e.KeyCode = Windows.Forms.Keys.Enter Then btnSearch.PerformClick()
    End Sub

#End Region
    ''' <summary>
    ''' Reads the active row rather than e.Row, then opens a stock search on that product's storage,
    ''' code and lot numbers; rows without a product code are ignored.
    ''' </summary>
    Private Sub sprList2_CellDoubleClick(sender As Object, e As CellClickEventArgs) Handles sprList2.CellDoubleClick
        Dim dpR As New DrugProductRecord

        With sprList2.Sheets(0)
            If .RowCount = 0 Then Exit Sub
            If TypeOf .Cells(.ActiveRowIndex, 0).Tag Is DrugProductRecord Then dpR = CType(.Cells(.ActiveRowIndex, 0).Tag, DrugProductRecord)
            If Trim(dpR.Code) = "" Then Exit Sub
        End With

        With New frmSearchStock
            .LogR = LogR
            .FormShowEvent(True, dpR.Storage, dpR.Code, dpR.JejoNo, dpR.ilNo, "")
        End With
    End Sub

    ''' <summary>
    ''' When the lookup succeeds, the chosen code fills txtCode, which the next search matches
    ''' exactly against dp_code.
    ''' </summary>
    Private Sub txtYsCode_ButtonCustomClick(sender As Object, e As EventArgs) Handles txtCode.ButtonCustomClick
        Dim dpR As New DrugProductRecord

        If SearchYs(2, dpR) Then
            txtCode.Text = dpR.Code
            txtMyung.Text = dpR.Myung
        End If
    End Sub

    ''' <summary>
    ''' Doubles backslashes and single quotes so an apostrophe typed by the user stays inside the
    ''' quoted SQL literal.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        ' For example, a'b\c becomes a''b\\c.
        Return Replace(Replace(value, "\", "\\"), "'", "''")
    End Function

End Class
