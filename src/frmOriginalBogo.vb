' Lists drug products from drugproductcode and lets the user report an opening stock quantity for
' each one that has no report yet. ListLoad fills the grid and calls OriginalBogoCheck once per
' product. A product that already has a sent record shows its summed amount and two image buttons;
' any other product gets an editable quantity in column 7. btnBogo_Click turns each positive
' quantity into one record through OriginalLineBogo. Clicking column 8 or 9 passes an existing
' record to clsDrugManagement. The code relies on two cell Tags: column 0 holds the row's
' DrugProductRecord and column 1 holds the existing UserNo.
Imports System.Data.OleDb
Imports DevComponents.DotNetBar

Public Class frmOriginalBogo
	''' <summary>
	''' ListLoad and UserNoSetting read LogR.Saup during Load, so LogR has to be filled before the
	''' form is shown.
	''' </summary>
	Friend LogR As LoginRecord
	''' <summary>
	''' Stays False until Load finishes, and is cleared again while CompanyComboSet puts the typed
	''' text back.
	''' </summary>
	Private FormLoadChk As Boolean = False

	''' <summary>
	''' Both images are built once in the constructor and reused for every row that already has a
	''' record.
	''' </summary>
	Private BogoCancelImg As Image
	Private BogoChangeImg As Image

	Public Sub New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call.
		SelectAllnCursor(Me)
		' OriginalLineBogo formats this date as yyyyMMdd for the report date.
		dtiYmd.Value = Now
		BogoCancelImg = MakingImage(3)
		BogoChangeImg = MakingImage(4)
	End Sub

	Private Sub frmOriginalBogo_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
		Me.Close()
	End Sub

	Private Sub frmOriginalBogo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
		Call ListLoad()

		Call UserNoSetting()

		FormLoadChk = True
	End Sub

	Private Sub ListLoad()
		Dim i As Integer, SqlQuery As String
		Dim dpR As DrugProductRecord
		Dim dmR As DrugManagementRecord
		Dim dt As System.Data.DataTable
		Dim BuyNsu As Decimal

		' Clearing the rows first means a reload replaces the grid instead of adding to it.
		sprList.Sheets(0).RowCount = 0

		SqlQuery = " SELECT * FROM drugproductcode" & vbCrLf
		SqlQuery = SqlQuery & "WHERE dpc_prdudanwi = '대표코드'" & vbCrLf
		SqlQuery = SqlQuery & "GROUP BY dpc_code" & vbCrLf
		SqlQuery = SqlQuery & "ORDER BY dpc_ycode "
		' GROUP BY dpc_code gives one grid row per product code, ordered by dpc_ycode. If no rows
		' come back, the grid stays empty.
		dt = My_SELECT(Connection, SqlQuery, WSREC.DBDir)
		If dt.Rows.Count = 0 Then
			dt = Nothing

			Exit Sub
		End If

		With sprList.Sheets(0)
			.RowCount = dt.Rows.Count

			For Each dr As DataRow In dt.Rows
				dpR = New DrugProductRecord
				dpR.Code = Trim(dr("dpc_code") & "")
				dpR.yCode = Trim(dr("dpc_ycode") & "")
				dpR.Myung = Trim(dr("dpc_name") & "")
				dpR.Special = IIf(Trim(dr("dpc_special") & "") = "중점관리대상", "1", "0")
				dpR.PrdNSu = Val(dr("dpc_prdnsu") & "")
				dpR.PrdNDanwi = Trim(dr("dpc_prdndanwi") & "")
				dpR.PrdUSu = Val(dr("dpc_prdusu") & "")
				dpR.PrdUDanwi = Trim(dr("dpc_prdudanwi") & "")

				' OriginalLineBogo reads this record back from the Tag and changes it in place.
				.Cells(i, 0).Tag = dpR

				dmR = New DrugManagementRecord
				' On a hit, the UserNo stored in the column 1 Tag lets sprList_CellClick find the
				' record. Column 7 is locked so the product cannot be reported twice.
				If OriginalBogoCheck(dpR.Code, BuyNsu, dmR) Then
					.Cells(i, 1).Tag = dmR.UserNo

					.Cells(i, 6).Value = BuyNsu

					.Cells(i, 7).Locked = True

					SpreadImageCell(.Cells(i, 8), BogoCancelImg)
					SpreadImageCell(.Cells(i, 9), BogoChangeImg)

					.Cells(i, 10).Value = dmR.OpDrugCompany
				Else
					' With no existing record, only column 7 can be edited and the two image
					' columns stay locked.
					.Cells(i, 7).BackColor = Color.FromArgb(205, 235, 205)
					.Cells(i, 7).Locked = False
					.Cells(i, 8, i, 9).Locked = True
				End If
				.Cells(i, 0).Value = dpR.yCode
				.Cells(i, 1).Value = dpR.Code
				.Cells(i, 2).Value = dpR.Myung
				.Cells(i, 3).Value = Trim(dr("dpc_special") & "")
				If dpR.Special = "1" Then .Cells(i, 3).BackColor = Color.FromArgb(255, 192, 255)
				.Cells(i, 4).Value = Trim(dr("dpc_druggubun") & "")
				' For example, PrdNSu 10 with PrdNDanwi "T" is shown as "10 T".
				.Cells(i, 5).Value = (dpR.PrdNSu & " " & dpR.PrdNDanwi)

				i = i + 1
			Next
		End With
	End Sub

	Private Sub cmbCompany_Enter(sender As Object, e As EventArgs) Handles cmbCompany.Enter
		' The company list is rebuilt each time the combo gets focus, so new companies show up
		' without reopening the form.
		Call CompanyComboSet()
	End Sub

	Private Sub CompanyComboSet()
		Dim Str As String = ""
		Dim SqlQuery As String
		Dim dt As System.Data.DataTable

		Str = Trim(cmbCompany.Text)

		cmbCompany.Items.Clear()

		SqlQuery = " SELECT * FROM drugcompany "
		dt = My_SELECT(Connection, SqlQuery, WSREC.DBDir)
		If dt.Rows.Count = 0 Then
			dt = Nothing

			Exit Sub
		End If
		For Each dr As DataRow In dt.Rows
			cmbCompany.Items.Add(Trim(dr("dc_opdrugcompany") & ""))
		Next
		dt = Nothing

		cmbCompany.DropDownWidth = 200

		' The typed text is set back after the item list is rebuilt. If the table is empty, the
		' method exits before this step.
		If Str <> "" Then
			FormLoadChk = False
			cmbCompany.Text = Str
			FormLoadChk = True
		End If
	End Sub

	''' <summary>
	''' Sums the rounded inflow amounts for this site and code where dpl_jejono and dpl_ilno are
	''' '9999', dpl_dc is not '1', and the joined record is sent. For example, 1.23456 and 2 give
	''' 1.2346 + 2 = 3.2346. Returns False when no row matches; otherwise it fills BuyAmount and dmR
	''' from the first row.
	''' </summary>
	Private Function OriginalBogoCheck(ByVal PCode As String, ByRef BuyAmount As Decimal, ByRef dmR As DrugManagementRecord) As Boolean
		Dim SqlQuery As String
		Dim dt As System.Data.DataTable

		SqlQuery = " SELECT SUM(ROUND(dpl_inamount, 4)) buyamount, dm_userno, dm_send, dm_opdrugcompany FROM drugproductlist " & vbCrLf
		SqlQuery = SqlQuery & " INNER JOIN drugmanagement ON dpl_userno = dm_userno " & vbCrLf
		SqlQuery = SqlQuery & " WHERE dpl_saup = '" & SqlStr(LogR.Saup) & "' " & vbCrLf
		SqlQuery = SqlQuery & " AND dpl_code = '" & SqlStr(PCode) & "' " & vbCrLf
		SqlQuery = SqlQuery & " AND dpl_jejono = '9999' " & vbCrLf
		SqlQuery = SqlQuery & " AND dpl_ilno = '9999' " & vbCrLf
		SqlQuery = SqlQuery & " AND dpl_dc <> '1' " & vbCrLf
		SqlQuery = SqlQuery & " AND dpl_inout = '0' " & vbCrLf
		SqlQuery = SqlQuery & " AND dm_send = '1' " & vbCrLf
		SqlQuery = SqlQuery & " GROUP BY dpl_code "
		dt = My_SELECT(Connection, SqlQuery, WSREC.DBDir)
		If dt.Rows.Count = 0 Then
			dt = Nothing

			Return False
		End If

		BuyAmount = Val(dt.Rows(0)("buyamount") & "")

		dmReadFromDT(dt.Rows(0), dmR)

		Return True
	End Function

	Private Sub UserNoSetting()
		' Takes five characters starting at position 15 of the next number, and Val drops the
		' leading zeros, so "00012" is shown as 12.
		txtUserSeq.Text = Val(Mid(Get_UserNo("PCM", LogR.Saup), 15, 5))
	End Sub

	Private Sub btnBogo_Click(sender As Object, e As EventArgs) Handles btnBogo.Click
		If Trim(cmbCompany.Text) = "" Then
			Msg("구입업체명을 입력해 주세요.", MessageBoxButtons.OK, 1, "")
			cmbCompany.Focus()
			Exit Sub
		End If

		If Msg("일괄보고를 진행하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = System.Windows.Forms.DialogResult.No Then Exit Sub

		Using f As New frmLoading
			f.LoadForm("기재고 일괄 보고 중...", "업체명", cmbCompany.Text, "약수가코드", "", sprList)

			With sprList.Sheets(0)
				For i As Integer = 0 To .RowCount - 1
					' Only rows whose column 7 holds a positive number are reported; blank, zero
					' and non-numeric values are skipped.
					If IsNumeric(.Cells(i, 7).Value) = True Then
						If Val(.Cells(i, 7).Value) > 0 Then
							f.DisplayValue(cmbCompany.Text, Trim(.Cells(i, 0).Value))

							Call OriginalLineBogo(i)

							' The number is refreshed after each save so the next row gets its own
							' UserNo.
							Call UserNoSetting()
						End If
					End If
				Next
				Msg("저장이 완료되었습니다", MessageBoxButtons.OK, 1, "")

				Call ListLoad()
			End With
		End Using
	End Sub

	''' <summary>
	''' Builds a one-line "PCM" record for a grid row. The UserNo comes from Check_UserNo using the
	''' sequence in txtUserSeq, so UserNoSetting has to run between calls.
	''' </summary>
	Private Sub OriginalLineBogo(ByVal Row As Integer)
		Dim dmR As DrugManagementRecord
		Dim dpR As DrugProductRecord

		dmR = New DrugManagementRecord
		dpR = New DrugProductRecord

		dmR.ListDpR = New List(Of DrugProductRecord)

		dmR.Saup = LogR.Saup
		dmR.Key = LogR.NimsKey
		dmR.Ymd = Format(dtiYmd.Value, "yyyyMMdd")
		dmR.DrugNo = LogR.DrugNo
		dmR.Gubun = "PCM"
		dmR.UserNo = Check_UserNo(Trim(txtUserSeq.Text), "PCM", LogR.Saup)
		dmR.BogoCode = 0
		dmR.BogoState = "0"
		dmR.RefUserNo = ""
		dmR.Bigo = ""
		dmR.BogoName = LogR.BogoName
		dmR.BogoCompany = LogR.Company
		dmR.Name = LogR.Name
		If dmR.Name = "" Then dmR.Name = dmR.BogoName
		dmR.Tel = LogR.Tel
		dmR.HpTel = LogR.HpTel
		dmR.RND = 1
		dmR.OpDrugNo = "NIMSINIT1"
		dmR.OpStorage = ""
		dmR.OpDrugCompany = Trim(cmbCompany.Text)
		dmR.InDate = Format(Now, "yyyyMMddHHmmss")
		dmR.Send = "1"
		dmR.FileCnt = 0
		dmR.NimsID = LogR.NimsID

		With sprList.Sheets(0)
			dpR = .Cells(Row, 0).Tag

			dpR.USu = 0
			dpR.NSu = Val(.Cells(Row, 7).Value)

			' A zero quantity returns before anything is built or saved.
			If dpR.NSu = 0 Then Exit Sub

			dpR.UserNo = dmR.UserNo
			' Each record holds one line, so the line number is the first 19 characters of UserNo
			' followed by "001".
			dpR.UserLineNo = Mid(dpR.UserNo, 1, 19) & Format(1, "000")
			dpR.Storage = "S0001"
			dpR.mtCode = "0201"
			dpR.JejoNo = "9999"
			dpR.ilNo = "9999"
			dpR.Barcode = ""
			dpR.Validity = "99991231"

			dmR.ListDpR.Add(dpR)

			' DrugMSave runs only when MakeBogoXml returns True; otherwise the row is left
			' unsaved.
			If MakeBogoXml(LogR.NimsKey, LogR.NimsEncKey, dmR, Me.Bounds, True) Then
				DrugMSave(dmR)
			End If
		End With
	End Sub

	Private Sub sprList_DialogKey(sender As Object, e As FarPoint.Win.Spread.DialogKeyEventArgs) Handles sprList.DialogKey
		Dim SpreadView As FarPoint.Win.Spread.SheetView

		If e.KeyCode = Keys.Enter Then
			SpreadView = sprList.Sheets(0)

			' Enter moves to the next unlocked quantity cell below the active row. If there is
			' none, the active cell stays where it is.
			For i As Integer = (SpreadView.ActiveRowIndex + 1) To SpreadView.RowCount - 1

				'-----잠긴 셀이 아니면
				If SpreadView.Cells(i, 7).Locked = False Then
					SpreadView.SetActiveCell(i, 7)

					Exit Sub
				End If
			Next
		End If
	End Sub

	Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
		Me.Close()
	End Sub

	Private Sub sprList_CellClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprList.CellClick
		Dim UserNo As String = ""
		Dim SqlQuery As String
		Dim dmR As DrugManagementRecord
		Dim dt As System.Data.DataTable
		Dim dpR As DrugProductRecord

		With sprList.Sheets(0)
			If .RowCount = 0 Then Exit Sub

			UserNo = Trim(.Cells(e.Row, 1).Tag & "")
			' Rows without an existing record have no UserNo Tag, so clicks on them do nothing.
			If UserNo = "" Then Exit Sub
		End With

		Select Case e.Column
			' Column 8 passes the stored UserNo with "1" to BuyBogoLoad, then the number and grid
			' are refreshed.
			Case 8
				sprList.Sheets(0).SetActiveCell(e.Row, e.Column)

				clsDrugManagement.BuyBogoLoad(LogR, "1", UserNo)

				'-----보고번호
				Call UserNoSetting()

				Call ListLoad()

			' Column 9 loads the header with its decrypted column and then the product lines
			' before calling OrignalBogoLoad with "2".
			Case 9
				sprList.Sheets(0).SetActiveCell(e.Row, e.Column)

				dmR = New DrugManagementRecord
				SqlQuery = "SELECT *, " & DecSql("dm_toyakyuhyungvalue", "toyakyuhyungvalue") & " FROM drugmanagement " & vbCrLf
				SqlQuery = SqlQuery & " WHERE dm_saup = '" & SqlStr(LogR.Saup) & "' " & vbCrLf
				SqlQuery = SqlQuery & " AND dm_userno = '" & SqlStr(UserNo) & "' "
				dt = My_SELECT(Connection, SqlQuery, WSREC.DBDir)
				If dt.Rows.Count = 0 Then
					dt = Nothing

					Msg("데이터가 존재하지 않습니다.", MessageBoxButtons.OK, 1, "")
					Exit Sub
				End If

				dmReadFromDT(dt.Rows(0), dmR)

				SqlQuery = " SELECT * FROM drugproduct " & vbCrLf
				SqlQuery = SqlQuery & " WHERE dp_saup = '" & SqlStr(LogR.Saup) & "' " & vbCrLf
				SqlQuery = SqlQuery & " AND dp_userno = '" & SqlStr(UserNo) & "' "
				dt = My_SELECT(Connection, SqlQuery, WSREC.DBDir)
				' With no product lines, the method exits quietly and the loader is never called.
				If dt.Rows.Count = 0 Then
					dt = Nothing

					Exit Sub
				End If

				dmR.ListDpR = New List(Of DrugProductRecord)
				For Each dr As DataRow In dt.Rows
					dpR = New DrugProductRecord
					dpReadFromDT(dr, dpR)
					' Each line is given the yCode shown in column 0 of the clicked row.
					dpR.yCode = Trim(sprList.Sheets(0).Cells(e.Row, 0).Value)
					dmR.ListDpR.Add(dpR)
				Next

				'-----기재고 로드
				clsDrugManagement.OrignalBogoLoad(LogR, "2", dmR)

				'-----보고번호
				Call UserNoSetting()

				Call ListLoad()
		End Select
	End Sub
End Class
