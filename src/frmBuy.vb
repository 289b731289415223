' Searches purchase reports (dm_gubun 'PCM') and lets the user open new, cancel or change reports
' for them. btnSearch builds a filtered query, sorts the result newest first and fills sprList
' with one row per report, keeping each DrugManagementRecord in column 0's Tag. Clicking a row
' runs SebuDisplay, which loads that report's product lines into sprList2. Columns 10 and 11 hand
' the record to BuyBogoLoad and then rerun the search. LogR must be assigned before the form
' loads, because Load reads its Company and both queries filter on its Saup.
Imports System.Collections.Generic
Imports System.Data
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.Model
Imports DrugManagementVB.modCommon
Imports DrugManagementVB.modStructure
Imports DrugManagementVB.modDrugManagement
Imports DrugManagementVB.clsDrugManagement


Public Class frmBuy
    Inherits DevComponents.DotNetBar.OfficeForm

	Friend LogR As LoginRecord	
	Private FormLoadChk As Boolean = False
	''' <summary>
	''' Built once in the constructor and placed only in rows that can still be cancelled or
	''' changed.
	''' </summary>
	Private BogoCancelImg As Image
	Private BogoChangeImg As Image
    Public Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        SelectAllnCursor(Me)

        ' Index order matters: 0 means no filter, 1 excludes bogocode '1', and indexes 2 to 4 map
        ' to bogocode 0 to 2 in btnSearch.
        cmbBogoYuhyung.Items.AddRange(New String() {"▒▒  전체  ▒▒", "▒전체(취소X)▒", "신규보고", "보고취소", "보고변경"})
        ' Index 0 means no filter; indexes 1 to 3 map to bogostate 0 to 2.
        cmbBogoState.Items.AddRange(New String() {"▒▒  전체  ▒▒", "정상", "취소", "변경"})
		BogoCancelImg = MakingImage(3)
		BogoChangeImg = MakingImage(4)
		Clear()

    End Sub
	Private Sub frmDrugBuyMain_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
		txtBogoCompany.Text = LogR.Company
		FormLoadChk = True
	End Sub
	Private Sub Clear()
		' Index 1 on both combos means the default search hides bogocode '1' rows and shows only
		' state '0'; both pickers set to the same day give a one-day range.
		cmbBogoYuhyung.SelectedIndex = 1
		cmbBogoState.SelectedIndex = 1
		StartDatePicker.Value = VariableModule.Now
		EndDatePicker.Value = VariableModule.Now
		sprList.Sheets(0).RowCount = 0
		sprList2.Sheets(0).RowCount = 0
	End Sub

	Private Function SqlText(ByVal Value As String) As String
		Return Global.MySql.Data.MySqlClient.MySqlHelper.EscapeString(Value)
	End Function

	Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
		Dim strSql As String
		Dim sdt As DataTable
		Dim Row As Integer
		Dim dmR As DrugManagementRecord
		' Checking optBogoYmd filters on dm_bogoymd, otherwise on dm_ymd.
		Dim YmdSaveField As String = IIf(optBogoYmd.Checked, "dm_bogoymd", "dm_ymd")
		Dim ArrSdr() As DataRow
		
		' The grids are cleared first so that a search with no matches leaves both empty.
		sprList.Tag = Nothing
		sprList.Sheets(0).RowCount = 0
		sprList2.Tag = Nothing
		sprList2.Sheets(0).RowCount = 0
		' The yyyyMMdd strings compare in date order, and both ends of the range are inclusive.
		strSql = _
			" SELECT dm_userno, dm_refuserno, dm_ymd, dm_indate, dm_opdrugcompany, dm_opdrugno, " & vbCrLf & _
			" dm_opstorage, dm_name, dm_rnd, dm_bogocode, dm_bogostate, dm_bogocode, " & vbCrLf & _
			" dm_bogostate, dm_send, dm_bogoname, dm_tel, dm_hptel FROM drugmanagement " & vbCrLf & _
			" LEFT JOIN drugproduct " & vbCrLf & _
			" ON dm_userno = dp_userno " & vbCrLf & _
			" WHERE dm_saup = '" & LogR.Saup & "' " & vbCrLf & _
			" AND dm_gubun = 'PCM' " & vbCrLf & _
			" AND " & YmdSaveField & " >= '" & Format(StartDatePicker.Value, "yyyyMMdd") & "' "  & vbCrLf & _
			" AND " & YmdSaveField & " <= '" & Format(EndDatePicker.Value, "yyyyMMdd") & "' "
				
		If cmbBogoYuhyung.SelectedIndex > 0 Then
			If cmbBogoYuhyung.SelectedIndex = 1 Then
                strSql = strSql & " AND dm_bogocode <> '1' "
            Else
                ' For example, "보고변경" is index 4, which gives dm_bogocode = '2'.
                strSql = strSql & " AND dm_bogocode = '" & cmbBogoYuhyung.SelectedIndex - 2 & "' "
			End If
		End If
		If cmbBogoState.SelectedIndex > 0 Then
			' For example, "취소" is index 2, which gives dm_bogostate = '1'.
			strSql = strSql & " AND dm_bogostate = '" & cmbBogoState.SelectedIndex - 1 & "' "
		End If
		If Trim(txtName.Text) <> "" Then
			' INSTR matches any part of the name or company, while code, jejo and serial below
			' must match exactly.
			strSql = strSql & " AND INSTR(dm_name, '" & SqlText(Trim(txtName.Text)) & "') > 0 "
		End If
		If Trim(txtOpCompany.Text) <> "" Then
			strSql = strSql & " AND INSTR(dm_opdrugcompany, '" & SqlText(Trim(txtOpCompany.Text)) & "') > 0 "
		End If
		If Trim(txtCode.Text) <> "" Then
			strSql = strSql & " AND dp_code = '" & SqlText(Trim(txtCode.Text)) & "' "
		End If
		If Trim(txtJejoNO.Text) <> "" Then
			strSql = strSql & " AND dp_jejono = '" & SqlText(Trim(txtJejoNO.Text)) & "' "
		End If
		If Trim(SerialNoTextBox.Text)  <> "" Then
			strSql = strSql & " AND dp_ilno = '" & SqlText(Trim(SerialNoTextBox.Text)) & "' "
		End If

		' The LEFT JOIN yields one row per product line, so grouping by dm_userno collapses them
		' back to one row per report; product filters only decide which reports qualify.
		strSql = strSql & " GROUP BY dm_userno "

		sdt = My_SELECT(Connection, strSql, WSREC.DBDir)

		If sdt.Rows.Count = 0 Then
			sdt = Nothing
			Exit Sub
		End If
		' The empty filter keeps every row, and the sort shows the newest report first.
		ArrSdr = sdt.Select("", "dm_indate DESC")
		sprList.Sheets(0).RowCount = ArrSdr.Length

		sdt = Nothing
		Row = 0
		For Each Sdr As DataRow In ArrSdr
			dmR = Nothing
			dmReadFromDT(Sdr, dmR)
			With sprList.Sheets(0)
				.Cells(Row, 0).Tag = dmR
				' Val drops any padding and the mask inserts separators, so 12345678 formatted
				' "0000-00-00" becomes "1234-56-78".
				.Cells(Row, 0).Value = Format(Val(dmR.InDate), "0000-00-00 00:00:00")
				.Cells(Row, 1).Value = Format(Val(dmR.Ymd), "0000-00-00")
				.Cells(Row, 2).Value = dmR.OpDrugCompany
				.Cells(Row, 3).Value = dmR.OpDrugNo
				.Cells(Row, 4).Value = dmR.Name
				.Cells(Row, 5).Value = dmR.RND
				modDrugManagement.sprList_BogoCode(.Cells(Row, 6), dmR)
				modDrugManagement.sprList_BogoState(.Cells(Row, 7), dmR)
				modDrugManagement.sprList_Original(.Cells(Row, 8), dmR)
				modDrugManagement.sprList_Send(.Cells(Row, 9), dmR)

				' Only these rows get Tag "1" in columns 10 and 11; CellClick checks that Tag, so
				' clicks on other rows there just show details.
				If Not dmR.BogoCode = "1" AndAlso dmR.BogoState = "0" Then
					modDrugManagement.SpreadImageCell(.Cells(Row, 10), BogoCancelImg)
					.Cells(Row, 10).Tag = "1"

					modDrugManagement.SpreadImageCell(.Cells(Row, 11), BogoChangeImg)
					.Cells(Row, 11).Tag = "1"
				End If
				.Cells(Row, 12).Value = dmR.UserNo
				.Cells(Row, 13).Value = dmR.RefUserNo
				Row = Row + 1
			End With
		Next
	End Sub

	Private Sub sprList_CellClick(ByVal sender As Object, ByVal e As CellClickEventArgs) Handles sprList.CellClick
		Dim dmR As DrugManagementRecord
		Dim Row As Integer
		With sprList.Sheets(0)
			' Header clicks and an empty grid are ignored.
			If e.ColumnHeader Or .RowCount = 0 Then Exit Sub

			dmR = Nothing
			If TypeOf .Cells(e.Row, 0).Tag Is DrugManagementRecord Then dmR = .Cells(e.Row, 0).Tag
			If Not Trim(dmR.UserNo) = "" Then
				' For a bogocode "1" record, the referenced report's number is used for the
				' details and for the cancel that follows.
				If dmR.BogoCode = "1" Then dmR.UserNo = dmR.RefUserNo
				SebuDisplay(dmR)

				Select Case e.Column
					Case 10  '보고취소
						.SetActiveCell(e.Row, 0)
						If Trim(.Cells(e.Row, e.Column).Tag) = "1" Then
							BuyBogoLoad(LogR, "1", dmR.UserNo)
							btnSearch.PerformClick()
						End If
					Case 11  '보고변경
						.SetActiveCell(e.Row, 0)
						If Trim(.Cells(e.Row, e.Column).Tag) = "1" Then
							' Records with this OpDrugNo are refused here, and the message sends
							' the user to stock management instead.
							If dmR.OpDrugNo = "NIMSINIT1" Then
								Msg("기재고변경은 기재고관리에서 진행해 주세요.", MessageBoxButtons.OK, 1, "")
								Exit Sub
							End If
							' The product list comes from sprList2, which SebuDisplay has just
							' filled for this row, so it holds this report's lines in
							' dp_userlineno order.
							dmR.ListDpR = New List(Of DrugProductRecord)
							With sprList2.Sheets(0)
								For Row = 0 To .RowCount - 1
									If TypeOf .Cells(Row, 0).Tag Is DrugProductRecord Then dmR.ListDpR.Add(.Cells(Row, 0).Tag)
								Next
							End With
							BuyBogoLoad(LogR, "2", dmR)
							' The search is rerun so that states and buttons reflect the new
							' report.
							btnSearch.PerformClick()
						End If
				End Select
			End If
		End With
	End Sub

	Private Sub SebuDisplay(dmR As DrugManagementRecord)
		Dim strSql As String
		Dim sdt As DataTable
		Dim Row As Integer
		sprList2.Sheets(0).RowCount = 0

		strSql = _
			" SELECT * FROM drugproduct " & vbCrLf & _
			" WHERE dp_saup = '" & LogR.Saup & "' " & vbCrLf & _
			" AND dp_userno = '" & dmR.UserNo & "' " & vbCrLf & _
			" ORDER BY dp_userlineno "

		sdt = My_SELECT(Connection, strSql, WSREC.DBDir)

		If sdt.Rows.Count = 0 Then
			sdt = Nothing
			Exit Sub
		End If

		sprList2.Sheets(0).RowCount = sdt.Rows.Count

		Row = 0
		Dim dpR As DrugProductRecord
		For Each sdr As DataRow In sdt.Rows
			dpR = Nothing
			dpReadFromDT(sdr, dpR)
			With sprList2.Sheets(0)
				.Cells(Row, 0).Tag = dpR
				.Cells(Row, 0).Value = dpR.Code
				' A DC line is labelled in column 1 and its whole row turns red.
				If dpR.DC = "1" Then
					.Cells(Row, 1).Value = "DC"
					.Cells(Row, 0, Row, .ColumnCount - 1).ForeColor = Color.Red

				End If
				.Cells(Row, 2).Value = dpR.Myung
				.Cells(Row, 3).Value = dpR.Storage
				.Cells(Row, 4).Value = dpR.JejoNo
				.Cells(Row, 5).Value = dpR.ilNo
				.Cells(Row, 6).Value = dpR.USu & " " & dpR.PrdUDanwi
				.Cells(Row, 7).Value = dpR.NSu & " " & dpR.PrdNDanwi

				' Special "1" lines are labelled and shaded; all other lines get the general
				' label.
				If dpR.Special = "1" Then
					.Cells(Row, 8).Value = "중점관리대상"
					.Cells(Row, 8).BackColor = Color.FromArgb(192, 192, 255)
				Else
					.Cells(Row, 8).Value = "일반관리대상"
				End If
				Row = Row + 1
			End With
		Next
	End Sub

	Private Sub btnNewBogo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNewBogo.Click
		BuyBogoLoad(LogR, "0", Nothing)
	End Sub

	Private Sub btnExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExit.Click
		Close()
	End Sub
	Private Sub frmDrugBuyMain_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
		' The form disposes itself once closed, so it cannot be shown again.
		Dispose()
	End Sub

	''' <summary>
	''' Pressing Enter in the name or company box runs the same search as the button.
	''' </summary>
	Private Sub txtName_KeyDown(sender As Object, e As KeyEventArgs) Handles txtName.KeyDown, txtOpCompany.KeyDown
		If e.KeyCode = Keys.Enter Then
			btnSearch.PerformClick()
		End If
	End Sub

	Private Sub sprList2_CellDoubleClick(sender As Object, e As CellClickEventArgs) Handles sprList2.CellDoubleClick
		Dim dpR As New DrugProductRecord
		With sprList2.Sheets(0)
			If .RowCount = 0 Then Exit Sub
			' The active row is used; if its Tag is not a product record, dpR stays a fresh record
			' and the Code check decides.
			If TypeOf .Cells(.ActiveRowIndex, 0).Tag Is DrugProductRecord Then dpR = .Cells(.ActiveRowIndex, 0).Tag
			If Not Trim(dpR.Code) = "" Then
				Dim frmNew As New frmSearchStock With {.LogR = LogR}
				frmNew.FormShowEvent(True, dpR.Storage, dpR.Code, dpR.JejoNo, dpR.ilNo, "")
			End If
		End With
	End Sub

	Private Sub txtYsCode_ButtonCustomClick(sender As Object, e As EventArgs) Handles txtCode.ButtonCustomClick
		Dim dpR As New DrugProductRecord
		' The picker fills dpR only on success, and then both code and name are copied to the
		' form.
		If modDrugManagement.SearchYs(2, dpR) = True Then
			txtCode.Text = dpR.Code
			txtMyung.Text = dpR.Myung
		End If
	End Sub

	Private Sub btnOriginal_Click(sender As Object, e As EventArgs) Handles btnOriginal.Click
		' Starts an original report with no existing record.
		OrignalBogoLoad(LogR, "0", Nothing)
	End Sub
End Class
