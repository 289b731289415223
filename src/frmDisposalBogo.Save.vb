' Collects a disposal report and saves it. Product rows sit in the first sheet of sprList, and
' each row's first cell Tag holds a DrugProductRecord. btnOK_Click builds a DrugManagementRecord
' from LogR and the header inputs, then checks the fields in a fixed order. It attaches every
' row's record while summing quantities per product name, optionally passes the record to
' MakeBogoXml, then calls DrugMSave. Clicking a row or deleting one loads that row's record into
' the product editor through PrdInfoSetting. The settings dialog reloads the disposal defaults
' through SettingLoad.
Partial Public Class frmDisposalBogo
    Inherits DevComponents.DotNetBar.OfficeForm

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click

        Dim dmR As New DrugManagementRecord
        Dim dpR As New DrugProductRecord
        Dim TotDic As New Dictionary(Of String, Decimal)

        If sprList.Sheets(0).RowCount = 0 Then
            Msg("추가된 목록이 없습니다.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        ' pnlTop stays disabled while saving, so every early exit below re-enables it. A
        ' successful linked save closes the form instead.
        pnlTop.Enabled = False

        dmR.ListDpR = New List(Of DrugProductRecord)
        dmR.Saup = LogR.Saup
        dmR.Key = LogR.NimsKey
        dmR.DrugNo = LogR.DrugNo
        dmR.BogoCompany = LogR.Company
        dmR.NimsID = LogR.NimsID
        dmR.Gubun = "AAR"


        ' UserNo must be set before the row loop, because each row copies it and derives its
        ' UserLineNo from it.
        dmR.UserNo = Check_UserNo(Trim(txtUserSeq.Text), dmR.Gubun, LogR.Saup)


        dmR.Ymd = Format(dtiYmd.Value, "yyyyMMdd")
        dmR.BogoCode = BogoCode
        dmR.BogoState = "0"
        dmR.RefUserNo = RefUserNo

        ' When BogoCode is "0" any remark is dropped. Otherwise single quotes become backticks,
        ' and the check further down rejects an empty remark.
        dmR.Bigo = IIf(BogoCode = "0", "", Replace(txtBigo.Text, "'", "`"))

        dmR.BogoName = Trim(txtBogoName.Text)
        dmR.Name = Trim(txtName.Text)

        ' With this fallback, the contact-name check below fails only when both the reporter name
        ' and the contact name are blank.
        If dmR.Name = "" Then dmR.Name = dmR.BogoName

        dmR.Tel = Trim(txtTel.Text)
        dmR.HpTel = Trim(txtMPhone.Text)

        dmR.RND = sprList.Sheets(0).RowCount
        ' Codes are the leading characters of the combo text: one for DsGubun, two for DsSayu and
        ' one for DsWay. An empty combo yields "", which the checks below catch.
        dmR.DsGubun = Microsoft.VisualBasic.Left(cmbDsGubun.Text, 1)
        dmR.DsSayu = Microsoft.VisualBasic.Left(cmbDsSayu.Text, 2)
        dmR.DsWay = Microsoft.VisualBasic.Left(cmbDsWay.Text, 1)
        dmR.DsPlace = Trim(txtDsPlace.Text)
        dmR.DsYmd = Format(dtiDsYmd.Value, "yyyyMMdd")
        dmR.DsOffice = Trim(txtOfficeCode.Text)

        dmR.InDate = Format(Now, "yyyyMMddHHmmss")

        dmR.Send = IIf(chkSendNims.Checked, "0", "1")

        dmR.FileCnt = 0

        ' RND is the row count and also bounds the row loop.
        If dmR.RND = 0 Then
            Msg("추가된 목록이 없습니다.", MessageBoxButtons.OK, 1, "")
            pnlTop.Enabled = True
            Exit Sub
        End If

        If Trim(dmR.BogoName) = "" Then
            Msg("보고자명을 확인해주세요.", MessageBoxButtons.OK, 1, "")
            txtBogoName.Focus()
            pnlTop.Enabled = True
            Exit Sub
        End If

        If Trim(dmR.Name) = "" Then
            Msg("담당자명을 확인해주세요.", MessageBoxButtons.OK, 1, "")
            txtName.Focus()
            pnlTop.Enabled = True
            Exit Sub
        End If

        If Trim(dmR.Tel) = "" Then
            Msg("담당자 전화번호를 확인해주세요.", MessageBoxButtons.OK, 1, "")
            txtTel.Focus()
            pnlTop.Enabled = True
            Exit Sub
        End If

        If Trim(dmR.HpTel) = "" Then
            Msg("담당자 휴대전화를 확인해주세요.", MessageBoxButtons.OK, 1, "")
            txtMPhone.Focus()
            pnlTop.Enabled = True
            Exit Sub
        End If


        If Trim(dmR.DsGubun) = "" Then
            Msg("폐기종류를 선택해주세요.", MessageBoxButtons.OK, 1, "")
            cmbDsGubun.Focus()
            pnlTop.Enabled = True
            Exit Sub
        End If

        If Trim(dmR.DsSayu) = "" Then
            Msg("폐기사유를 선택해주세요.", MessageBoxButtons.OK, 1, "")
            cmbDsGubun.Focus()
            pnlTop.Enabled = True
            Exit Sub
        End If

        If Trim(dmR.DsWay) = "" Then
            Msg("폐기방법을 선택해주세요.", MessageBoxButtons.OK, 1, "")
            cmbDsGubun.Focus()
            pnlTop.Enabled = True
            Exit Sub
        End If

        If Trim(dmR.DsPlace) = "" Then
            Msg("폐기장소를 입력해주세요.", MessageBoxButtons.OK, 1, "")
            cmbDsGubun.Focus()
            pnlTop.Enabled = True
            Exit Sub
        End If

        If Trim(dmR.DsOffice) = "" Then
            Msg("관할관청 코드를 입력해주세요.", MessageBoxButtons.OK, 1, "")
            cmbDsGubun.Focus()
            pnlTop.Enabled = True
            Exit Sub
        End If

        If Trim(dmR.BogoCode) <> "0" Then
            If Trim(dmR.Bigo) = "" Then
                Msg("취소 또는 변경보고시에는 사유를 입력해야합니다.", MessageBoxButtons.OK, 1, "")
                txtBigo.Focus()
                pnlTop.Enabled = True
                Exit Sub
            End If
        End If

        ' Each row's Tag record is updated in place with UserNo and UserLineNo before it is added
        ' to ListDpR.
        For ii As Integer = 0 To dmR.RND - 1
            dpR = sprList.Sheets(0).Cells(ii, 0).Tag

            dpR.UserNo = dmR.UserNo

            ' The line number is the first 19 characters of UserNo followed by the 1-based row
            ' index in three digits, so the second row (ii = 1) ends in "002".
            dpR.UserLineNo = Mid(dpR.UserNo, 1, 19) & Format(ii + 1, "000")

            Dim Key As String = dpR.Myung
            ' The total is count × per-count amount + loose amount, so 2 × 10 + 3 = 23. Rows with
            ' the same Myung are summed into one TotDic entry.
            Dim Val As Decimal = dpR.USu * dpR.PrdNSu + dpR.NSu

            If Not TotDic.Keys.Contains(Key) Then
                TotDic.Add(Key, Val)
            Else
                TotDic(Key) += Val
            End If

            dmR.ListDpR.Add(dpR)
        Next

        ' The XML step runs only when Send is "1". If it fails, the method returns before
        ' DrugMSave, so nothing is saved.
        If dmR.Send = "1" Then
            If Not MakeBogoXml(LogR.NimsKey, LogR.NimsEncKey, dmR, Me.Bounds, True) Then
                pnlTop.Enabled = True
                Exit Sub
            End If
        End If

        DrugMSave(dmR)

        Msg("저장이 완료되었습니다", MessageBoxButtons.OK, 1, "")

        Clear()

        ' In linked mode, one LinkedMessage line is built per product name and the form closes,
        ' skipping UserSeqClear.
        If Linked Then
            For ii As Integer = 0 To TotDic.Count - 1
                Dim CutMyung As String = TotDic.Keys(ii)
                Dim TMyung As String = ""

                Using fnt As New Font("굴림", 9)
                ' Characters are appended while the text measured in 9-point 굴림 stays within 400
                ' pixels. Each character that would overflow adds a "." instead, and the loop
                ' stops once the dots themselves pass 400.
                For jj As Integer = 0 To CutMyung.Length - 1
                    If TextRenderer.MeasureText(TMyung & CutMyung(jj), fnt).Width > 400 Then
                        TMyung += "."
                        If TextRenderer.MeasureText(TMyung, fnt).Width > 400 Then Exit For
                    Else
                        TMyung += CutMyung(jj)
                    End If
                Next
                End Using

                ' Lines are joined with vbLf, with no separator before the first line. Each ends
                ' with the summed quantity for that name.
                LinkedMessage += IIf(ii = 0, "", vbLf) & "[폐기," & dmR.UserNo & "] " & TMyung & ".. * 수량: " & TotDic(TotDic.Keys(ii))
            Next

            Me.Close()

            Exit Sub
        End If

        UserSeqClear()
        pnlTop.Enabled = True

    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        Clear()
        UserSeqClear()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub sprList_KeyDown(sender As Object, e As KeyEventArgs) Handles sprList.KeyDown
        If e.KeyCode = Keys.Delete Then

            ' The Delete key reuses the delete button's handler, so both paths behave the same.
            btnListDel.PerformClick()

        End If
    End Sub

    Private Sub btnListDel_Click(sender As Object, e As EventArgs) Handles btnListDel.Click

        With sprList.Sheets(0)
            If .RowCount = 0 Then Exit Sub
            ' The active row is removed. If rows remain, the row that becomes active is loaded
            ' into the editor and the replace button shows its 1-based number. If none remain, the
            ' editor is cleared and the label reset.
            .RemoveRows(.ActiveRowIndex, 1)
            If .RowCount = 0 Then
                PrdClear()
                btnReplace.Text = "수정"
                Exit Sub
            End If
            Dim dpR As New DrugProductRecord
            ' A Tag that is not a DrugProductRecord leaves an empty record, which PrdInfoSetting
            ' ignores because its Code is blank.
            If TypeOf .Cells(.ActiveRowIndex, 0).Tag Is DrugProductRecord Then
                dpR = CType(.Cells(.ActiveRowIndex, 0).Tag, DrugProductRecord)
            End If
            PrdInfoSetting(dpR)

            btnReplace.Text = CStr(.ActiveRowIndex + 1) & "번째 줄 수정"
        End With

    End Sub

    Private Sub PrdInfoSetting(dpR As DrugProductRecord)
        With sprList.Sheets(0)
            ' A blank Code leaves every editor field as it was.
            If Trim(dpR.Code) <> "" Then

                PrdClear()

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
                txtStorage.Text = TextSet_StorageByOPENAPI(LogR.NimsKey, LogR.DrugNo, dpR.Storage)
                txtIlNo.Text = dpR.ilNo
                txtUSu.Text = dpR.USu
                ' Validity is read as a number and formatted with dashes as yyyy-MM-dd. The date
                ' picker changes only when that text parses as a date.
                If IsDate(Format(Val(dpR.Validity), "0000-00-00")) Then dtiVal.Value = Format(Val(dpR.Validity), "0000-00-00")

            End If
        End With
    End Sub

    Private Sub btnSetting_Click(sender As Object, e As EventArgs) Handles btnSetting.Click

        ' The settings are reloaded after the dialog closes, whatever the dialog result.
        Using frm As New frmSetting With {.LogR = LogR}
            frm.ShowDialog()

            SettingLoad()

        End Using

    End Sub

    Private Sub SettingLoad()

        Dim V As New My.MySettings

        ' ds_gubun is 1-based while the combo index is 0-based. A stored 0 gives index -1, which
        ' clears the selection.
        cmbDsGubun.SelectedIndex = V.ds_gubun - 1
        txtDsPlace.Text = V.ds_place

        ' ds_office is stored as "code|name" and is applied only when it splits into exactly two
        ' parts.
        If Split(V.ds_office, "|").Length = 2 Then
            txtOfficeCode.Text = Split(V.ds_office, "|")(0)
            txtOffice.Text = Split(V.ds_office, "|")(1)
        End If

    End Sub

    Private Sub sprList_CellClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprList.CellClick
        With sprList.Sheets(0)
            If .RowCount = 0 Then Exit Sub

            Dim dpR As New DrugProductRecord
            If TypeOf .Cells(e.Row, 0).Tag Is DrugProductRecord Then
                dpR = CType(.Cells(e.Row, 0).Tag, DrugProductRecord)
            End If

            PrdInfoSetting(dpR)

            ' Row clicks also enable the replace button, which the delete path does not do.
            btnReplace.Text = CStr(e.Row + 1) & "번째 줄 수정"
            btnReplace.Enabled = True
        End With


    End Sub

    ''' <summary>
    ''' Both quantity boxes share this handler. The label uses the same formula as the save loop;
    ''' non-numeric input shows 0, and Val turns a non-numeric per-count amount into 0.
    ''' </summary>
    Private Sub txtUSu_TextChanged(sender As Object, e As EventArgs) Handles txtUSu.TextChanged, txtNSu.TextChanged
        If IsNumeric(txtUSu.Text) And IsNumeric(txtNSu.Text) Then
            Dim UDec As Decimal = txtUSu.Text '개수
            Dim NDec As Decimal = txtNSu.Text

            lblSu.Text = "수량: " & UDec * Val(txtPrdNSu.Text) + NDec
        Else
            lblSu.Text = "수량: 0"
        End If
    End Sub

    Private Sub btnDsAmount_Click(sender As Object, e As EventArgs) Handles btnDsAmount.Click

        clsDrugManagement.DsAmountForm(LogR)

    End Sub

End Class
