' Validates drug product records for this reporting form, writes them into rows of the spread
' grid, and loads a selected row's record back into the entry controls for editing. LineADD passes
' each record through OmmissionCheck before writing it. The full record is kept in the Tag of
' column 0, so row clicks and deletions can restore it through BuyInfoSetting. Clear and BuyClear
' reset the entry controls and the grid, while smaller handlers filter numeric keys, recompute the
' quantity label, and reload the storage and settings lists. The shared BogoCode and LogR decide
' which checks run and which business location is queried.
Imports FarPoint.Win.Spread

Partial Public Class frmBuyBogo
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Returns True only when every check passes. The checks run in a fixed order and the first
    ''' failure ends evaluation. A BogoGubun of "Y" rejects with no message, while "-" asks whether
    ''' to add a product that has no serial number. Some failures move focus to the matching entry
    ''' control.
    ''' </summary>
    Private Function OmmissionCheck(ByRef dpR As DrugProductRecord) As Boolean
        If Trim(dpR.mtCode) = "" Then
            Msg("이동유형 누락", MessageBoxButtons.OK, 1, "")
            Return False
        ElseIf Trim(dpR.Code) = "" Then
            Msg("제품코드를 입력해주세요.", MessageBoxButtons.OK, 1, "")
            Return False
        ElseIf DrugLinkCheck(dpR.Code, dpR.yCode, 0) = False Then
            Msg("다음 제품은 전산코드가 매칭되지 않은 제품입니다." & vbCrLf &
                "약수가코드 매칭을 확인해주세요." & vbCrLf &
                "------" & vbCrLf &
                "제품코드: " & dpR.Code & vbCrLf &
                "제품명  : " & dpR.Myung, MessageBoxButtons.OK, 1, "")
            Return False
        ElseIf dpR.BogoGubun = "Y" Then
            Return False
        ElseIf dpR.BogoGubun = "-" AndAlso
               Msg($"제품코드: {dpR.Code}({dpR.Myung})는 일련번호가 없는 제품으로 보고완료여부를 확인할 수 없습니다." & vbNewLine & "추가 하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then
            Return False
        ElseIf Trim(dpR.Myung) = "" Then
            Msg("제품명을 확인해주세요.", MessageBoxButtons.OK, 1, "")
            Return False
        ElseIf Trim(dpR.JejoNo) = "" Then
            Msg("제조번호는 필수입력 사항입니다.", MessageBoxButtons.OK, 1, "")
            txtJejoNo.Focus()
            Return False
        ElseIf dpR.Special = "중점관리대상" AndAlso Trim(dpR.ilNo) = "" Then
            Msg("중점관리대상은 일련번호를 필수로 입력해야합니다.!!!", MessageBoxButtons.OK, 1, "")
            txtIlNo.Focus()
            Return False
        ElseIf dpR.USu = 0 And dpR.NSu = 0 Then
            Msg("최소유통단위수량 또는 낱개단위수량을 확인해주세요.", MessageBoxButtons.OK, 1, "")
            Return False
        ElseIf IsDate(Format(Val(dpR.Validity), "0000-00-00")) AndAlso
               Trim(dpR.Validity) < Format(VariableModule.Now, "yyyyMMdd") AndAlso
               (BogoCode <> "2" AndAlso Msg("유통기한이 현재일보다 이전입니다. 계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No) Then
            dtiVal.Focus()
            Return False
        ElseIf BogoCode = "0" AndAlso
               CheckBogoExists("PCM", LogR.Saup, dpR.Code, dpR.JejoNo, dpR.ilNo) AndAlso
               Msg("해당 제품은 보고가 되었던 동일 제품이 존재합니다. 진행하시겠습니까?" & vbCrLf &
                   "----------------------" & vbCrLf &
                   "제품코드: " & dpR.Code & vbCrLf &
                   "제조번호: " & dpR.JejoNo & vbCrLf &
                   "일련번호: " & dpR.ilNo, MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then
            Return False
        Else
            Return True
        End If

    End Function
    ''' <summary>
    ''' With AddLine True each valid record is appended as a new row. With False every valid record
    ''' is written to the active row, so later records overwrite earlier ones. Returns True if at
    ''' least one record passed OmmissionCheck.
    ''' </summary>
    Private Function LineADD(AddLine As Boolean, ilnoNotClear As Boolean, ParamArray dpRArr() As DrugProductRecord) As Boolean
        If dpRArr Is Nothing Then Return False

        Dim bSucess As Boolean = False
        Dim dicKey As Dictionary(Of String, String) = DicStorageSetting(LogR)
        For Each dpR In dpRArr
            If OmmissionCheck(dpR) = False Then Continue For
            ' A storage code missing from the dictionary built by DicStorageSetting falls back to
            ' "S0001", the same default Clear puts in the op storage list.
            If dicKey.Keys.Contains(dpR.Storage) = False Then
                dpR.Storage = "S0001"
            End If
            bSucess = True
            Dim r As Integer
            With sprList.Sheets(0)

                If AddLine Then
                    r = .RowCount
                    .RowCount += 1
                Else
                    r = .ActiveRowIndex
                End If

                ReplaceProductDanwi(dpR.Code, dpR.PrdUDanwi, dpR.PrdNDanwi, 0, 0)

                ' The record object goes into column 0's Tag so that sprList_CellClick and
                ' btnListDel_Click can read it back. Columns 6 and 7 join quantity and unit, e.g.
                ' USu 3 with unit "BOX" shows "3 BOX".
                .Cells(r, 0).Tag = dpR
                .Cells(r, 0).Value = dpR.Myung
                .Cells(r, 1).Value = dpR.Code
                .Cells(r, 2).Value = DicStorageText(dicKey, dpR.Storage)
                .Cells(r, 3).Value = dpR.JejoNo
                .Cells(r, 4).Value = dpR.ilNo
                .Cells(r, 5).Value = Format(Val(dpR.Validity), "0000-00-00")
                .Cells(r, 6).Value = $"{dpR.USu} {dpR.PrdUDanwi}"
                .Cells(r, 7).Value = $"{dpR.NSu} {dpR.PrdNDanwi}"
            End With
        Next
        Return bSucess
    End Function
    ''' <summary>
    ''' Always resets the entry controls and empties the grid. With OpInfoClear set, it also clears
    ''' the op drug number and company, and leaves only the default S0001 storage entry selected.
    ''' </summary>
    Private Sub Clear(Optional OpInfoClear As Boolean = False)
        If OpInfoClear Then
            cmbOpDrugNo.SelectedIndex = -1
            txtOpDrugCompany.Text = ""
            cmbOpStorage.Items.Clear()
            cmbOpStorage.Items.Add("기본저장소 / S0001")
            cmbOpStorage.SelectedIndex = 0
        End If

        BuyClear()
        txtBigo.Text = ""
        sprList.Sheets(0).RowCount = 0
    End Sub
    Private Sub BuyClear()
        txtJejoNo.Text = ""
        txtIlNo.Text = ""
        ' Date.MinValue serves as the empty date; BuyInfoSetting overwrites it only when the
        ' record holds a valid expiry.
        dtiVal.Value = Date.MinValue
        txtProductCode.Text = ""
        txtProductMyung.Text = ""
        txtSpecial.Text = ""
        txtBarcode.Text = ""
        txtUSu.Text = 0
        txtPrdUSu.Text = 0
        lblUDanwi.Text = ""
        lblPrdUDanwi.Text = ""
        txtNSu.Text = 0
        txtPrdNSu.Text = 0
        lblNDanwi.Text = ""
        lblPrdNDanwi.Text = ""
        btnReplace.Text = "수정"
        btnReplace.Enabled = False
        If cmbStorage.Items.Count > 0 Then cmbStorage.SelectedIndex = 0
    End Sub
    Private Sub UserSeqClear()
        ' Takes five characters starting at position 15 of Get_UserNo's result and converts them
        ' with Val, which drops leading zeros, so "00042" shows as 42.
        txtUserSeq.Text = Val(Mid(Get_UserNo("PCM", LogR.Saup), 15, 5))
    End Sub
    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        dtiYmd.Value = VariableModule.Now
        Clear(True)
        UserSeqClear()
    End Sub
    Private Sub cmbStorage_Enter(sender As Object, e As EventArgs) Handles cmbStorage.Enter
        ' The storage list is refilled from the open API each time the combo gains focus. Saving
        ' and restoring Text keeps the user's current choice across the reload.
        Dim TempText As String = cmbStorage.Text
        Comboset_StorageByOPENAPI(LogR.NimsKey, cmbStorage, LogR.DrugNo, False, False, "")
        cmbStorage.Text = TempText
    End Sub

    Private Sub sprList_KeyDown(sender As Object, e As KeyEventArgs) Handles sprList.KeyDown
        If e.KeyCode = Keys.Delete Then btnListDel.PerformClick()
    End Sub
    Private Sub btnListDel_Click(sender As Object, e As EventArgs) Handles btnListDel.Click
        With sprList.Sheets(0)
            If .RowCount = 0 Then Exit Sub
            ' After the active row is removed, whichever row is now active is loaded into the
            ' entry controls and labelled for editing. An empty grid resets the entry area
            ' instead.
            .RemoveRows(.ActiveRowIndex, 1)
            If .RowCount = 0 Then
                BuyClear()
                btnReplace.Text = "수정"
            Else
                Dim dpR As New DrugProductRecord
                ' A Tag that is not a DrugProductRecord leaves an empty record, which
                ' BuyInfoSetting ignores because its Code is blank.
                If TypeOf (.Cells(.ActiveRowIndex, 0).Tag) Is DrugProductRecord Then dpR = CType(.Cells(.ActiveRowIndex, 0).Tag, DrugProductRecord)
                BuyInfoSetting(dpR)
                btnReplace.Text = .ActiveRowIndex + 1 & "번째 줄 수정"
                btnReplace.Enabled = True
            End If
        End With
    End Sub
    Private Sub sprList_CellClick(sender As Object, e As CellClickEventArgs) Handles sprList.CellClick
        With sprList.Sheets(0)
            If .RowCount = 0 Then Exit Sub
            Dim dpR As New DrugProductRecord
            If TypeOf (.Cells(e.Row, 0).Tag) Is DrugProductRecord Then dpR = CType(.Cells(e.Row, 0).Tag, DrugProductRecord)
            BuyInfoSetting(dpR)
            ' The button shows a 1-based row number, so clicking row index 2 gives "3번째 줄 수정".
            btnReplace.Text = e.Row + 1 & "번째 줄 수정"
            btnReplace.Enabled = True
        End With
    End Sub
    Private Sub BuyInfoSetting(dpR As DrugProductRecord)
        With sprList.Sheets(0)
            ' A blank code exits before BuyClear, so the current entry values stay as they are.
            If Trim(dpR.Code) = "" Then Exit Sub
            BuyClear()
            txtProductCode.Text = dpR.Code
            txtProductMyung.Text = dpR.Myung
            lblUDanwi.Text = dpR.PrdUDanwi
            txtPrdUSu.Text = dpR.PrdUSu
            lblPrdUDanwi.Text = dpR.PrdUDanwi
            txtNSu.Text = dpR.NSu
            lblNDanwi.Text = dpR.PrdNDanwi
            txtPrdNSu.Text = dpR.PrdNSu
            lblPrdNDanwi.Text = dpR.PrdNDanwi
            txtBarcode.Text = dpR.Barcode
            txtSpecial.Text = dpR.Special

            txtJejoNo.Text = dpR.JejoNo
            txtIlNo.Text = dpR.ilNo
            txtUSu.Text = dpR.USu
            ' The expiry reaches the date control only when it forms a valid date. Otherwise
            ' dtiVal keeps the MinValue set by BuyClear.
            If IsDate(Format(Val(dpR.Validity), "0000-00-00")) Then
                dtiVal.Value = Format(Val(dpR.Validity), "0000-00-00")
            End If
        End With
    End Sub
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
    Private Sub txtUSu_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtUSu.KeyPress, txtNSu.KeyPress
        ' Allows digits, backspace (char 8), minus and decimal point. Any other key is marked
        ' handled and never reaches the box.
        If Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = Convert.ToChar(8) Or e.KeyChar = Convert.ToChar("-") Or e.KeyChar = Convert.ToChar(".")) Then
            e.Handled = True
        End If
    End Sub
    Private Sub btnBarcode_Click(sender As Object, e As EventArgs) Handles btnBarcode.Click
        Dim dpR As New DrugProductRecord
        Using NewF As New frmBarCode With {.LogR = LogR}
            NewF.ShowDialog()
            lblInfo.Focus()
            dpR = NewF.ScannedProduct
        End Using
        BuyInfoSetting(dpR)
    End Sub
    Private Sub chkSendNims_CheckedChanged(sender As Object, e As EventArgs) Handles chkSendNims.CheckedChanged
        If chkSendNims.Checked Then
            ' The warning appears only while FormLoadChk is True. The background turns pink
            ' whenever the box is checked and returns to the normal color when unchecked.
            If FormLoadChk Then Msg("이 항목을 체크할 경우 Nims홈페이지에 데이터를 전송하지않습니다." & vbNewLine & "홈페이지 데이터가 달라질 수 있습니다.", MessageBoxButtons.OK, 1, "")
            BackColor = Color.FromArgb(255, 200, 200)
        Else
            BackColor = Color.FromArgb(225, 235, 245)
        End If
    End Sub
    Private Sub txtUSu_TextChanged(sender As Object, e As EventArgs) Handles txtUSu.TextChanged, txtNSu.TextChanged
        ' The total is USu times the pieces per unit in txtPrdNSu, plus NSu. For example, 2 units
        ' of 10 plus 3 pieces shows "수량: 23". If either box is non-numeric, it shows 0.
        If IsNumeric(txtUSu.Text) And IsNumeric(txtNSu.Text) Then
            Dim uSu As Decimal = txtUSu.Text
            Dim nSu As Decimal = txtNSu.Text
            lblSu.Text = "수량: " & (uSu * Val(txtPrdNSu.Text) + nSu)
        Else
            lblSu.Text = "수량: 0"
        End If
    End Sub
    Private Sub txtUserSeq_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtUserSeq.KeyPress
        CheckNum(e)
    End Sub
    Private Sub btnSetting_Click(sender As Object, e As EventArgs) Handles btnSetting.Click
        Using NewF = New frmSetting With {.LogR = LogR}
            NewF.ShowDialog()
            ' SettingLoad runs after the dialog closes, so changes made there take effect on this
            ' form.
            SettingLoad()
        End Using
    End Sub
    Private Sub cmbOpDrugNo_TextChanged(sender As Object, e As EventArgs) Handles cmbOpDrugNo.TextChanged
        ' The product panel is enabled only while an op drug number is present.
        If Trim(cmbOpDrugNo.Text) = "" Then
            pnlPrd.Enabled = False
        Else
            pnlPrd.Enabled = True
        End If
    End Sub
End Class
