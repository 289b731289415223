' Builds a storage-move report. The user picks an inbound storage, then an outbound storage, whose
' stock lots load into sprStorage. Double-clicking a lot fills the detail fields; the user then
' enters unit and piece counts and adds the line to sprList. On OK, each sprList row becomes two
' product records under one DrugManagementRecord, which goes through MakeBogoXml when Send is "1"
' and is then saved with DrugMSave. NewBogoSetting or ChangeBogoSetting prepares the form for a
' new or change report, and FormLoadChk keeps the outbound combo's change handler from querying
' during setup and programmatic text resets.
Imports DevComponents.DotNetBar
Imports FarPoint.Win.Spread
Imports MySql.Data.MySqlClient

Partial Public Class frmStorageBogo
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' False until Load finishes; cmbOutStorage_SelectedIndexChanged ignores events while it is
    ''' False, and cmbOutStorage_Enter clears it briefly while restoring the combo text.
    ''' </summary>
    Friend FormLoadChk As Boolean = False

    Public Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        SelectAllnCursor(Me)
        ' Runs before Load, while FormLoadChk is still False, so resetting cmbOutStorage to index
        ' -1 here does not start a list query.
        Clear()
        DateInput.Value = Now
        ' Display text only; the saved report date comes from DateInput in btnOK_Click.
        txtBogoYmd.Text = Format(Now, "yyyy년 MM월 dd일")
    End Sub
    Private Sub frmStorageBogo_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
    Private Sub frmStorageBogo_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Any row left in sprList counts as unreported work, and answering No cancels the close; a
        ' successful OK empties sprList, so no prompt follows it.
        If sprList.Sheets(0).RowCount > 0 Then
            If Msg("보고되지 않은 정보가 존재합니다. 종료하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = Windows.Forms.DialogResult.No Then e.Cancel = True
        End If
    End Sub

    Private Sub frmStorageBogo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sets txtUserSeq from the next user number before FormLoadChk lets combo events run.
        UserSeqClear()
        FormLoadChk = True
    End Sub

    Friend Sub NewBogoSetting()
        ' "0" marks a new report; btnOK_Click then stores an empty Bigo and skips the reason
        ' check.
        BogoCode = "0"

        Comboset_StorageByOPENAPI(LogR.NimsKey, cmbOpStorage, LogR.DrugNo, False, False, "")

        Me.pnlTop.Text = "저장소이동 (신규보고)"
        txtBogoName.Text = LogR.BogoName
        txtName.Text = LogR.Name
        txtTel.Text = LogR.Tel
        txtMPhone.Text = LogR.HpTel
    End Sub

    Friend Sub ChangeBogoSetting(ByVal dmR As DrugManagementRecord)
        ' "2" marks a change report, so btnOK_Click requires a reason in txtBigo, which is made
        ' visible below.
        BogoCode = "2"

        Comboset_StorageByOPENAPI(LogR.NimsKey, cmbOpStorage, LogR.DrugNo, True, False, "")
        cmbOpStorage.Text = TextSet_StorageByOPENAPI(LogR.NimsKey, LogR.DrugNo, dmR.OpStorage)
        ' The inbound storage stays fixed to the original report's value, and cmbOutStorage_Enter
        ' removes it from the outbound choices.
        cmbOpStorage.Enabled = False

        ' When the original report had Send "0", the box is forced on and locked, so the change
        ' keeps the same Send value.
        If dmR.Send = "0" Then
            chkSendNims.Checked = True
            chkSendNims.Enabled = False
        End If

        lblBigo.Visible = True
        txtBigo.Visible = True

        Me.pnlTop.Text = "저장소이동 (변경보고)"

        ' Carried into DMR.RefUserNo when the change report is saved.
        RefUserNo = dmR.UserNo '원보고번호 변경보고시 사용

        txtName.Text = dmR.Name
        txtTel.Text = dmR.Tel
        txtMPhone.Text = dmR.HpTel
        txtBogoName.Text = dmR.BogoName

        ' dmR.Ymd is split as 4-2-2 digits by the mask; if the result is not a valid date,
        ' DateInput keeps its current value.
        If IsDate(Format(Val(dmR.Ymd), "0000-00-00")) Then DateInput.Value = Format(Val(dmR.Ymd), "0000-00-00")

        ' Reloads the original report's lines into sprList through the same add path that
        ' btnListAdd uses.
        LineADD(True, dmR.ListDpR.ToArray)

    End Sub

    ''' <summary>
    ''' Sums rounded inbound amounts per product code and per case-sensitive (BINARY) manufacture
    ''' and serial number within one storage, skipping rows whose dpl_dc is '1'. Lots that net to
    ''' zero are hidden, and each shown row keeps its DrugProductListRecord in column 0's Tag for
    ''' the double-click handler.
    ''' </summary>
    Friend Sub ListLoad(ByVal dplR As DrugProductListRecord)
        sprStorage.Sheets(0).RowCount = 0

        Dim SQL As String
        Dim DT As DataTable
        Dim r As Integer
        Dim sv As SheetView
        ' With no storage the grid stays empty (cleared above) and no query runs.
        If Trim(dplR.Storage) = "" Then Exit Sub

        SQL = " SELECT dpl_ycode, dpl_myung, dpl_code, dpl_jejono, dpl_ilno, dpl_storage, " & ControlChars.CrLf _
            & " dpl_prdusu, dpl_prdnsu, dpl_special, dpl_validity, SUM(ROUND(dpl_inamount, 4)) suminamount FROM drugproductlist " & ControlChars.CrLf _
            & " WHERE dpl_saup = '" & MySqlHelper.EscapeString(LogR.Saup & "") & "' " & ControlChars.CrLf _
            & " AND dpl_dc <> '1' " & ControlChars.CrLf _
            & " AND dpl_storage = '" & MySqlHelper.EscapeString(dplR.Storage) & "' " & ControlChars.CrLf

        ' Optional name filter, matched as a substring anywhere in dpl_myung.
        If dplR.Myung <> "" Then SQL = SQL _
                        & " AND INSTR(dpl_myung, '" & MySqlHelper.EscapeString(dplR.Myung) & "') > 0 " & ControlChars.CrLf

        SQL = SQL _
                & " GROUP BY dpl_storage, dpl_code, BINARY(dpl_jejono), BINARY(dpl_ilno) " & ControlChars.CrLf _
                & " ORDER BY dpl_storage, dpl_code, BINARY(dpl_jejono), BINARY(dpl_ilno) "

        DT = My_SELECT(Connection, SQL, WSREC.DBDir)
        If DT.Rows.Count = 0 Then
            DT = Nothing
            Exit Sub
        End If

        sv = sprStorage.Sheets(0)
        ' Rows are sized for every result; rows skipped below are trimmed afterwards.
        sv.RowCount = DT.Rows.Count
        Dim SumInAmount As Decimal

        For Each ROW As DataRow In DT.Rows
            dplR = Nothing
            dplReadFromDT(ROW, dplR)
            SumInAmount = Val(ROW("suminamount") & "")

            ' The Decimal is tested as a Boolean, so any nonzero sum passes and lots whose sum is
            ' zero are left out.
            If SumInAmount Then
                sv.Cells(r, 0).Tag = dplR
                sv.Cells(r, 0).Value = dplR.yCode
                sv.Cells(r, 1).Value = dplR.Myung
                sv.Cells(r, 2).Value = dplR.Code
                sv.Cells(r, 3).Value = dplR.JejoNO
                sv.Cells(r, 4).Value = dplR.ilNO
                sv.Cells(r, 5).Value = dplR.Storage
                sv.Cells(r, 6).Value = SumInAmount
                sv.Cells(r, 7).Value = Format(Val(dplR.Validity), "0000-00-00")
                r = r + 1
            End If
        Next

        ' Trims the unused rows: for example, 5 results with 2 zero sums fill rows 0-2, so
        ' RowCount becomes 2+1=3.
        sv.RowCount = sv.GetLastNonEmptyRow(NonEmptyItemFlag.Data) + 1
        sv = Nothing
        DT = Nothing
    End Sub


    Private Sub cmbOutStorage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbOutStorage.SelectedIndexChanged
        If FormLoadChk = False Then Exit Sub
        Dim dplR As DrugProductListRecord
        dplR = Nothing
        ' ListLoad depends on dplR.Storage set from the outbound combo text.
        StorageSeek(cmbOutStorage.Text, dplR.Storage, dplR.StorageName)
        ListLoad(dplR)
    End Sub

    Private Sub txtMyung_KeyDown(sender As Object, e As KeyEventArgs) Handles txtMyung.KeyDown
        ' Enter reruns the query for the current outbound storage, filtered by the typed name.
        If e.KeyCode = Keys.Enter Then
            Dim dplR As DrugProductListRecord
            dplR = Nothing
            StorageSeek(cmbOutStorage.Text, dplR.Storage, dplR.StorageName)
            dplR.Myung = Trim(txtMyung.Text)
            ListLoad(dplR)
        End If
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub Clear()
        OutStorageSearchClear()
        OutStorageInfoClear()
        CountLabel.Text = "수량: 0"
        sprList.Sheets(0).RowCount = 0
    End Sub

    Private Sub OutStorageSearchClear()
        cmbOutStorage.SelectedIndex = -1
        txtMyung.Text = ""
        sprStorage.Sheets(0).RowCount = 0
    End Sub
    Private Sub OutStorageInfoClear()
        txtProductCode.Text = ""
        txtProductMyung.Text = ""
        txtBarcode.Text = ""
        txtJejoNo.Text = ""
        txtIlNo.Text = ""
        txtSpecial.Text = ""
        txtValidity.Text = ""
        ' Resets the per-unit piece count, so the quantity label computes USu*0+NSu.
        txtPrdNSu.Text = 0
        lblPrdNDanwi.Text = ""
        txtPrdUSu.Text = 0
        lblPrdUDanwi.Text = ""
        lblNDanwi.Text = ""
        lblUDanwi.Text = ""
        txtUSu.Text = "0"
        txtNSu.Text = "0"
        btnReplace.Text = "수정"
        btnReplace.Enabled = False
    End Sub
    ''' <summary>
    ''' Total = USu × per-unit pieces (txtPrdNSu) + NSu; for example, 2 units of 10 plus 3 gives 23.
    ''' If either box is not numeric, the total shows 0.
    ''' </summary>
    Private Sub txtUSu_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUSu.TextChanged, txtNSu.TextChanged
        If IsNumeric(txtUSu.Text) And IsNumeric(txtNSu.Text) Then
            Dim USu As Decimal = CDec(txtUSu.Text)
            Dim NSu As Decimal = CDec(txtNSu.Text)
            CountLabel.Text = "수량: " & (USu * Val(txtPrdNSu.Text) + NSu)
        Else
            CountLabel.Text = "수량: " & 0
        End If

    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        Clear()
        UserSeqClear()
    End Sub

    Private Sub cmbOutStorage_Enter(sender As Object, e As EventArgs) Handles cmbOutStorage.Enter
        ' Outbound choices depend on the inbound storage; without one, the list is emptied and the
        ' user is warned.
        If cmbOpStorage.SelectedIndex = -1 Or Trim(cmbOpStorage.Text) = "" Then
            cmbOutStorage.Items.Clear()
            Msg("입고 저장소를 먼저 선택해주세요.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If
        ' Saved because repopulating the items would lose the current selection.
        Dim CName As String = cmbOutStorage.Text
        Comboset_StorageByOPENAPI(LogR.NimsKey, cmbOutStorage, LogR.DrugNo, False, False, "")
        Dim FName As String = cmbOpStorage.Text

        ' Stops the inbound storage from being chosen as the outbound one; btnListAdd_Click checks
        ' this again.
        cmbOutStorage.Items.Remove(FName)

        If CName <> "" Then '기존 콤보 선택값이 있는경우 이항목을 선택한것으로 한다

            ' Stops the text restore from triggering ListLoad.
            FormLoadChk = False

            cmbOutStorage.Text = CName
            FormLoadChk = True

        End If
    End Sub


    Private Sub sprStorage_CellDoubleClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprStorage.CellDoubleClick
        Dim dplR As DrugProductListRecord
        dplR = Nothing
        With sprStorage.Sheets(0)
            ' Header clicks and an empty grid are ignored; if the Tag is not a
            ' DrugProductListRecord, dplR stays Nothing and the Code check below skips filling.
            If e.ColumnHeader Or .RowCount = 0 Then Exit Sub
            If TypeOf (.Cells(e.Row, 0).Tag) Is DrugProductListRecord Then dplR = .Cells(e.Row, 0).Tag
        End With

        ' Clears the previous lot's details first, so stale values never mix with the new ones.
        OutStorageInfoClear()

        If dplR.Code <> "" Then
            txtProductCode.Text = dplR.Code
            txtProductMyung.Text = dplR.Myung
            txtJejoNo.Text = dplR.JejoNO
            txtIlNo.Text = dplR.ilNO
            txtBarcode.Text = dplR.BarCode
            txtSpecial.Text = IIf(dplR.Special = "1", "중점관리대상", "일반관리대상")
            txtValidity.Text = dplR.Validity

            ReplaceProductDanwi(dplR.Code, dplR.PrdUDanwi, dplR.PrdNDanwi, 0, 0)

            txtPrdNSu.Text = dplR.PrdNSu : lblPrdNDanwi.Text = dplR.PrdNDanwi
            txtPrdUSu.Text = dplR.PrdUSu : lblPrdUDanwi.Text = dplR.PrdUDanwi


            lblNDanwi.Text = dplR.PrdNDanwi
            lblUDanwi.Text = dplR.PrdUDanwi

            cmbOutStorage.Text = TextSet_StorageByOPENAPI(LogR.NimsKey, LogR.DrugNo, dplR.Storage)
            ' Cancels the default double-click handling so focus can move straight to the unit
            ' count.
            e.Cancel = True
            txtUSu.Focus()
        End If
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Dim DMR As DrugManagementRecord
        DMR = Nothing

        Dim dpR As DrugProductRecord
        dpR = Nothing

        If sprList.Sheets(0).RowCount = 0 Then
            Msg("추가된 목록이 없습니다.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If
        ' Locks the panel for the whole save; every exit path after this point re-enables it.
        pnlTop.Enabled = False


        DMR.ListDpR = New List(Of DrugProductRecord)
        DMR.Saup = LogR.Saup
        DMR.Key = LogR.NimsKey
        DMR.DrugNo = LogR.DrugNo
        DMR.NimsID = LogR.NimsID
        DMR.BogoCompany = LogR.Company
        DMR.Gubun = "SMM"

        DMR.UserNo = Check_UserNo(Trim(txtUserSeq.Text), DMR.Gubun, LogR.Saup)

        DMR.Ymd = Format(DateInput.Value, "yyyyMMdd")
        DMR.BogoCode = BogoCode
        DMR.BogoState = "0" ' 0 : 입력중, 1: 송신대기, 3: 확인완료, 2: 전송완료 , 4: 전송오류
        DMR.RefUserNo = RefUserNo ' 원보고번호 변경보고시 사용
        ' New reports store no reason; single quotes are swapped for backquotes.
        DMR.Bigo = IIf(BogoCode = "0", "", Replace(txtBigo.Text, "'", "`"))
        DMR.BogoName = Trim(txtBogoName.Text)
        DMR.Name = Trim(txtName.Text)
        If DMR.Name = "" Then DMR.Name = DMR.BogoName
        DMR.Tel = Trim(txtTel.Text)
        DMR.HpTel = Trim(txtMPhone.Text)
        ' Two records per list row, one outbound and one inbound; for example, 3 rows give 6.
        DMR.RND = sprList.Sheets(0).RowCount * 2
        DMR.InDate = Format(Now, "yyyyMMddHHmmss")
        DMR.Send = IIf(chkSendNims.Checked, "0", "1")

        StorageSeek(cmbOpStorage.Text, DMR.OpStorage, DMR.OpStorageName)

        DMR.FileCnt = 0

        ' Only the first failed check is reported, and nothing is saved when any check fails.
        If DMR.RND = 0 Then
            Msg("추가된 목록이 없습니다.", MessageBoxButtons.OK, 1, "")
        ElseIf Trim(DMR.BogoName) = "" Then
            Msg("보고자명을 확인해주세요.", MessageBoxButtons.OK, 1, "")
        ElseIf Trim(DMR.Name) = "" Then
            Msg("담당자명을 확인해주세요.", MessageBoxButtons.OK, 1, "")
        ElseIf Trim(DMR.Tel) = "" Then
            Msg("담당자 전화번호를 확인해주세요.", MessageBoxButtons.OK, 1, "")
        ElseIf Trim(DMR.HpTel) = "" Then
            Msg("담당자 휴대전화를 확인해주세요.", MessageBoxButtons.OK, 1, "")
        ElseIf Trim(DMR.BogoCode) <> "0" AndAlso Trim(DMR.Bigo) = "" Then
            Msg("취소 또는 변경보고시에는 사유를 입력해야합니다.", MessageBoxButtons.OK, 1, "")
            txtBigo.Focus()
        Else

            ' Last row index; ys is a Double used directly as the sheet row.
            Dim Max As Double = DMR.RND / 2 - 1
            Dim ys As Double = 0

            For ys = 0 To Max

                With sprList.Sheets(0)
                    ' d=0 keeps the outbound storage with mtCode "1602", and d=1 uses OpStorage
                    ' with "1605". Line numbers append a three-digit sequence ys*2+1+d to the
                    ' first 19 characters of UserNo, so row 0 gives 001 and 002, and row 1 gives
                    ' 003 and 004.
                    For d As Integer = 0 To 1
                        dpR = .Cells(ys, 0).Tag
                        dpR.UserNo = DMR.UserNo
                        dpR.UserLineNo = Mid(dpR.UserNo, 1, 19) & Format(ys * 2 + 1 + d, "000")
                        dpR.mtCode = IIf(d = 0, "1602", "1605")
                        dpR.Storage = IIf(d = 0, dpR.Storage, dpR.OpStorage)
                        DMR.ListDpR.Add(dpR)
                    Next
                End With

            Next

            ' The XML is built only when the send box is unchecked; if it fails, the list is kept,
            ' nothing is saved and the panel is re-enabled.
            If DMR.Send = "1" Then
                If MakeBogoXml(LogR.NimsKey, LogR.NimsEncKey, DMR, Me.Bounds, True) = False Then
                    pnlTop.Enabled = True
                    Exit Sub
                End If
            End If

            ' After saving, the form is cleared and the sequence refreshed for the next report.
            DrugMSave(DMR)

            Msg("저장이 완료되었습니다", MessageBoxButtons.OK, 1, "")

            Clear()
            UserSeqClear()
        End If

        pnlTop.Enabled = True
    End Sub

    Private Sub UserSeqClear()
        ' Takes characters 15-19 of the next user number; Val drops leading zeros, so "00012"
        ' shows as 12.
        txtUserSeq.Text = Val(Mid(Get_UserNo("SMM", LogR.Saup), 15, 5))
    End Sub

    Private Sub btnListAdd_Click(sender As Object, e As EventArgs) Handles btnListAdd.Click, btnReplace.Click
        Dim DpR As DrugProductRecord
        DpR = Nothing

        ' One handler serves both buttons: True adds a line, and False replaces one, which needs
        ' at least one existing row.
        Dim chk As Boolean = IIf(sender.Name = btnListAdd.Name, True, False)

        If chk = False Then

            If sprList.Sheets(0).RowCount = 0 Then Exit Sub
        End If

        StorageSeek(cmbOutStorage.Text, DpR.Storage, DpR.StorageName)
        StorageSeek(cmbOpStorage.Text, DpR.OpStorage, DpR.OpStorageName)

        ' An inbound storage is required, and it must differ from the outbound storage.
        If Trim(DpR.OpStorage) = "" Then
            Msg("입고 저장소를 확인해주세요.", MessageBoxButtons.OK, 1, "")

            Exit Sub
        End If

        If DpR.Storage = DpR.OpStorage Then
            Msg("출고저장소와 입고저장소가 동일할 수 없습니다..", MessageBoxButtons.OK, 1, "")

            Exit Sub
        End If

        DpR.Code = Trim(txtProductCode.Text)
        DpR.JejoNo = Trim(txtJejoNo.Text)
        DpR.ilNo = Trim(txtIlNo.Text)

        DpR.USu = Val(txtUSu.Text)
        DpR.PrdUDanwi = Trim(lblUDanwi.Text)
        DpR.NSu = Val(txtNSu.Text)
        DpR.PrdNDanwi = Trim(lblNDanwi.Text)

        DpR.Myung = Trim(txtProductMyung.Text)
        DpR.Barcode = Trim(txtBarcode.Text)
        DpR.PrdUSu = Val(txtPrdUSu.Text)
        DpR.PrdNSu = Val(txtPrdNSu.Text)
        ' The validity shown with dashes is stored as plain digits again.
        DpR.Validity = Replace(txtValidity.Text, "-", "")
        DpR.Special = Trim(txtSpecial.Text)

        ' The detail fields are cleared only when LineADD reports success, so a rejected line
        ' stays editable.
        If LineADD(chk, DpR) Then OutStorageInfoClear()
    End Sub
End Class
