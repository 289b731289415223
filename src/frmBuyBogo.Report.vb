' Collects one purchase report: a counterpart company, storage and product lines held in the
' sprList grid, then builds a DrugManagementRecord for saving when OK is pressed. The constructor
' and Load handler reset state and fill the reporter's storage list, and then NewBogoSetting or
' ChangeBogoSetting sets BogoCode to "0" or "2" and fills the header fields. FormLoadChk gates the
' counterpart lookup in cmbOpDrugNo_SelectedIndexChanged, so text set by code does not trigger it.
' Search dialogs fill the product entry fields, btnListAdd and btnReplace send one line to
' LineADD, and btnOK_Click checks the header, numbers the lines and saves them.
Partial Public Class frmBuyBogo
    Inherits DevComponents.DotNetBar.OfficeForm

    Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        RefUserNo = ""
        ' FormLoadChk starts False so cmbOpDrugNo_SelectedIndexChanged exits early until the Load
        ' handler sets it True.
        FormLoadChk = False
        AutoBarCode = False

        InitializeComponent()
        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        SelectAllnCursor(Me)
        Clear(True)


        dtiYmd.Value = Now
        cmbStorage.Enabled = False
        ' txtBogoYmd only shows today's date; the report date saved in btnOK_Click comes from
        ' dtiYmd.
        txtBogoYmd.Text = Format(Now, "yyyy년 MM월 dd일")

        ' Reads the user settings that decide whether btnPurchase is shown and whether choosing a
        ' counterpart presses btnBarcode automatically.
        SettingLoad()
    End Sub
    Private Sub SettingLoad()

        Dim pR As New My.MySettings

        btnPurchase.Visible = pR.UsePurchaseinfo
        AutoBarCode = pR.AutoBarcode

    End Sub
    Private Sub frmBuyBogo_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Asks only when the grid still has rows; answering No cancels the close.
        If sprList.Sheets(0).RowCount > 0 Then
            If Msg("보고되지 않은 정보가 존재합니다. 종료하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then e.Cancel = True
        End If
    End Sub
    Private Sub frmDrugBuyNew_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
    Private Sub frmDrugBuy_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        UserSeqClear()

        ' Fills cmbStorage, which the constructor disabled, with storages for the reporter's own
        ' DrugNo before counterpart lookups are turned on.
        Comboset_StorageByOPENAPI(LogR.NimsKey, cmbStorage, LogR.DrugNo, True, False, "")

        FormLoadChk = True

    End Sub
    ''' <summary>
    ''' A new report has BogoCode "0", so btnOK_Click stores an empty Bigo and skips the reason
    ''' check.
    ''' </summary>
    Friend Sub NewBogoSetting(Optional pnlTopText As String = "구입보고 (신규보고)")

        BogoCode = "0"
        pnlTop.Text = pnlTopText
        txtBogoName.Text = LogR.BogoName
        txtName.Text = LogR.Name
        txtTel.Text = LogR.Tel
        txtMPhone.Text = LogR.HpTel

    End Sub
    Friend Sub ChangeBogoSetting(ByVal dmR As DrugManagementRecord)
        ' BogoCode "2" makes btnOK_Click require a non-empty txtBigo, and RefUserNo keeps the
        ' original UserNo so the save can refer back to it.
        BogoCode = "2"

        ' If the original was saved with Send "0", the checkbox is checked and locked, so the
        ' change report keeps that setting.
        If dmR.Send = "0" Then chkSendNims.Checked = True : chkSendNims.Enabled = False

        lblBigo.Visible = True
        txtBigo.Visible = True

        pnlTop.Text = "구입보고 (변경보고)"
        RefUserNo = dmR.UserNo

        txtName.Text = dmR.Name
        txtTel.Text = dmR.Tel
        txtMPhone.Text = dmR.HpTel
        txtBogoName.Text = dmR.BogoName
        cmbOpDrugNo.Text = dmR.OpDrugNo
        txtOpDrugCompany.Text = dmR.OpDrugCompany
        Comboset_StorageByOPENAPI(LogR.NimsKey, cmbOpStorage, dmR.OpDrugNo, False, False, "")

        ' Ymd is held as yyyyMMdd digits, and the "0000-00-00" mask turns those eight digits into
        ' yyyy-MM-dd; if the result is not a date, dtiYmd keeps its current value.
        If IsDate(Format(Val(dmR.Ymd), "0000-00-00")) Then dtiYmd.Value = Format(Val(dmR.Ymd), "0000-00-00")

        LineADD(True, True, dmR.ListDpR.ToArray)
    End Sub

    Private Sub cmbOpDrugNo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbOpDrugNo.SelectedIndexChanged
        ' Skipped during construction and while btnSearchCompany_Click sets the text itself.
        If FormLoadChk = False Then Exit Sub

        Dim tCmbText As String
        tCmbText = cmbOpDrugNo.Text

        If Trim(tCmbText) = "" Then Exit Sub

        Dim dt As DataTable
        ' A Nothing result means the number is unknown, and the selection is cleared; otherwise
        ' only the first row is read.
        dt = CType(Get_BsshInfo_st(LogR.NimsKey, "1", "", "", "", tCmbText, ""), DataTable)

        If dt Is Nothing = False Then
            Dim OAR As OpenAPIRecord

            OAR = New OpenAPIRecord
            OpenAPIRead(dt.Rows(0), OAR, "bsshinfo_st")

            txtOpDrugCompany.Text = OAR.OpDrugName

            ' A counterpart with the reporter's own number is rejected and the whole form is
            ' reset.
            If LogR.DrugNo = tCmbText Then
                Call Msg("보고자와 상대업체의 마약류취급자식별번호가 같습니다." & vbCrLf & vbCrLf & "(상대업체의 마약류취급자식별번호를 확인하여 변경하시거나," & vbCrLf & "상대업체를 변경해주세요!!)", MessageBoxButtons.OK, 1, "")

                Call Clear(True)
                Call UserSeqClear()

                Exit Sub
            End If
        Else
            Msg("해당 업체의 식별번호가 존재하지 않습니다. 다시 등록해주세요.", MessageBoxButtons.OK, 1, "")
            cmbOpDrugNo.SelectedIndex = -1
            Exit Sub
        End If

        ' The same follow-up steps are repeated in btnSearchCompany_Click, where this handler is
        ' kept from running.
        Call Clear(False)

        If AutoBarCode = True Then btnBarcode.PerformClick()

        Comboset_StorageByOPENAPI(LogR.NimsKey, cmbOpStorage, Trim(cmbOpDrugNo.Text), True, False, "")
    End Sub

    Private Sub btnSearchCompany_Click(sender As Object, e As EventArgs) Handles btnSearchCompany.Click
        Dim dmR As DrugManagementRecord
        dmR = New DrugManagementRecord

        ' MatchingCompanyLoad fills dmR, and an empty OpDrugNo means nothing was chosen.
        clsDrugManagement.MatchingCompanyLoad(LogR, dmR)

        OpDrugComboSet(cmbOpDrugNo, FormLoadChk)


        If Trim(dmR.OpDrugNo) <> "" Then
            ' FormLoadChk is lowered around the text change so the lookup handler stays out; this
            ' code then does its follow-up steps itself.
            FormLoadChk = False
            cmbOpDrugNo.Text = dmR.OpDrugNo
            txtOpDrugCompany.Text = dmR.OpDrugCompany
            FormLoadChk = True


            Clear(False)
            If AutoBarCode = True Then btnBarcode.PerformClick()

            Comboset_StorageByOPENAPI(LogR.NimsKey, cmbOpStorage, Trim(cmbOpDrugNo.Text), True, False, "")
        End If
    End Sub
    Private Sub cmbOpDrugNo_Enter(sender As Object, e As EventArgs) Handles cmbOpDrugNo.Enter
        ' The counterpart list is refilled each time the combo gets focus.
        OpDrugComboSet(cmbOpDrugNo, FormLoadChk)
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click

        Dim dmR As DrugManagementRecord
        dmR = New DrugManagementRecord

        Dim dpR As DrugProductRecord
        dpR = New DrugProductRecord

        If sprList.Sheets(0).RowCount = 0 Then
            Msg("추가된 목록이 없습니다.", MessageBoxButtons.OK, 1, "")

            Exit Sub
        End If

        ' The panel is locked during validation and saving, and every path reaches the re-enable
        ' at the end.
        pnlTop.Enabled = False

        dmR.ListDpR = New List(Of DrugProductRecord)

        dmR.Saup = LogR.Saup
        dmR.Key = LogR.NimsKey
        dmR.DrugNo = LogR.DrugNo
        dmR.NimsID = LogR.NimsID
        dmR.BogoCompany = LogR.Company

        dmR.Ymd = Format(dtiYmd.Value, "yyyyMMdd")
        dmR.Gubun = "PCM"

        ' The first 19 characters of this UserNo become the prefix of each line's UserLineNo.
        dmR.UserNo = Check_UserNo(Trim(txtUserSeq.Text), dmR.Gubun, LogR.Saup)
        dmR.BogoCode = BogoCode
        dmR.BogoState = "0"

        dmR.RefUserNo = RefUserNo
        ' Apostrophes in the reason are replaced with backquotes.
        dmR.Bigo = IIf(BogoCode = "0", "", Replace(txtBigo.Text, "'", "`"))

        dmR.BogoName = Trim(txtBogoName.Text)
        dmR.Name = Trim(txtName.Text)
        ' Name falls back to BogoName, so the Name check below fails only when both are empty.
        If dmR.Name = "" Then dmR.Name = dmR.BogoName

        dmR.Tel = Trim(txtTel.Text)
        dmR.HpTel = Trim(txtMPhone.Text)

        dmR.RND = sprList.Sheets(0).RowCount

        dmR.OpDrugNo = Trim(cmbOpDrugNo.Text)
        dmR.OpDrugCompany = Trim(txtOpDrugCompany.Text)

        dmR.InDate = Format(Now, "yyyyMMddHHmmss")
        dmR.Send = IIf(chkSendNims.Checked = True, "0", "1")

        StorageSeek(cmbOpStorage.Text, dmR.OpStorage, "")

        ' When the counterpart storage text matches nothing, "S0001" is stored.
        If dmR.OpStorage = "" Then dmR.OpStorage = "S0001"

        dmR.FileCnt = 0

        ' Only the first failing check is reported, and some checks move focus to the field at
        ' fault.
        If dmR.RND = 0 Then
            Msg("추가된 목록이 없습니다.", MessageBoxButtons.OK, 1, "")

        ElseIf Trim(dmR.BogoName) = "" Then
            Msg("보고자명을 확인해주세요.", MessageBoxButtons.OK, 1, "")

        ElseIf Trim(dmR.Name) = "" Then
            Msg("담당자명을 확인해주세요.", MessageBoxButtons.OK, 1, "")

        ElseIf Trim(dmR.Tel) = "" Then
            Msg("담당자 전화번호를 확인해주세요.", MessageBoxButtons.OK, 1, "")

        ElseIf Trim(dmR.HpTel) = "" Then
            Msg("담당자 휴대전화를 확인해주세요.", MessageBoxButtons.OK, 1, "")

        ElseIf Trim(dmR.OpDrugNo) = "" Then
            Msg("상대업체 코드를 확인해주세요.", MessageBoxButtons.OK, 1, "")
            cmbOpDrugNo.Focus()

        ElseIf Trim(dmR.OpDrugCompany) = "" Then
            Msg("상대업체 명칭을 확인해주세요.", MessageBoxButtons.OK, 1, "")
            txtOpDrugCompany.Focus()

        ElseIf Trim(dmR.BogoCode) <> "0" AndAlso Trim(dmR.Bigo) = "" Then
            Msg("취소 또는 변경보고시에는 사유를 입력해야합니다.", MessageBoxButtons.OK, 1, "")
            txtBigo.Focus()

        Else
            Dim i As Integer

            For i = 0 To dmR.RND - 1
                ' Rows without a Tag get a fresh record, so only UserNo and UserLineNo are set on
                ' them.
                dpR = If(sprList.Sheets(0).Cells(i, 0).Tag Is Nothing, New DrugProductRecord, CType(sprList.Sheets(0).Cells(i, 0).Tag, DrugProductRecord))

                dpR.UserNo = dmR.UserNo
                ' The line number is 1-based and padded to three digits: row index 0 gives "001"
                ' and row index 11 gives "012".
                dpR.UserLineNo = Mid(dpR.UserNo, 1, 19) & Format(i + 1, "000")

                dmR.ListDpR.Add(dpR)
            Next

            ' With Send "0" (box checked), OrElse skips MakeBogoXml and the record is saved
            ' directly; with Send "1" it is saved only if MakeBogoXml returns True, otherwise the
            ' grid and fields are kept.
            If dmR.Send <> "1" OrElse MakeBogoXml(LogR.NimsKey, LogR.NimsEncKey, dmR, Me.Bounds, True) Then
                DrugMSave(dmR)
                Msg("저장이 완료되었습니다", MessageBoxButtons.OK, 1, "")

                Call Clear(False)
                Call UserSeqClear()
            End If
        End If

        pnlTop.Enabled = True
    End Sub

    Private Sub btnSearchProduct_Click(sender As Object, e As EventArgs) Handles btnSearchProduct.Click
        Dim dpR As DrugProductRecord
        dpR = New DrugProductRecord

        ' dpR is filled only when SearchYs returns True; quantities are reset to 0 and each unit
        ' is copied to both label pairs.
        If SearchYs(0, dpR) = True Then

            BuyClear()

            txtProductCode.Text = dpR.Code
            txtProductMyung.Text = dpR.Myung
            txtSpecial.Text = dpR.Special

            txtPrdUSu.Text = dpR.PrdUSu
            txtPrdNSu.Text = dpR.PrdNSu
            txtNSu.Text = 0
            txtUSu.Text = 0

            lblPrdUDanwi.Text = dpR.PrdUDanwi
            lblUDanwi.Text = dpR.PrdUDanwi
            lblPrdNDanwi.Text = dpR.PrdNDanwi
            lblNDanwi.Text = dpR.PrdNDanwi

        End If

    End Sub

    Private Sub btnPurchase_Click(sender As Object, e As EventArgs) Handles btnPurchase.Click

        Dim tfrmSearchPurchase As New frmSearchPurchase
        Dim tdmR As DrugManagementRecord
        tdmR = New DrugManagementRecord


        ' The dialog needs LogR and PurchaseSetting before it is shown, and it returns its choice
        ' in tdmR; ListDpR still Nothing means nothing was picked.
        tfrmSearchPurchase.LogR = LogR
        tfrmSearchPurchase.PurchaseSetting()


        tfrmSearchPurchase.ShowDialog()

        tdmR = tfrmSearchPurchase.tdmR

        If tdmR.ListDpR Is Nothing = False Then
            cmbOpDrugNo.Text = tdmR.OpDrugNo
            txtOpDrugCompany.Text = tdmR.OpDrugCompany

            Comboset_StorageByOPENAPI(LogR.NimsKey, cmbOpStorage, tdmR.OpDrugNo, False, False, "")

            cmbOpStorage.Text = tdmR.OpStorageName & " / " & tdmR.OpStorage

            ' The grid is emptied first, so the chosen purchase lines replace any lines already
            ' there.
            sprList.Sheets(0).RowCount = 0
            LineADD(True, False, tdmR.ListDpR.ToArray)
        End If
    End Sub

    Private Sub btnSearchNo_Click(sender As Object, e As EventArgs) Handles btnJejoNo.Click, btnIlNo.Click
        If Trim(txtProductCode.Text) = "" Then
            Msg("제품코드를 먼저 입력해 주세요.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        Dim dlg As New frmSearchSeqinfo

        ' Both number buttons share this handler, and btnIlNo preselects optIlno in the dialog.
        If sender.Name = btnIlNo.Name Then dlg.optIlno.Checked = True

        dlg.LogR = LogR

        dlg.txtCode.Text = txtProductCode.Text
        dlg.txtName.Text = txtProductMyung.Text
        dlg.ShowDialog()

        If Trim(dlg.dpR.Code) <> "" Then
            txtJejoNo.Text = dlg.dpR.JejoNo
            txtIlNo.Text = dlg.dpR.ilNo

            ' Validity is reshaped with the same digit mask used for Ymd and applied only when it
            ' parses as a date.
            dlg.dpR.Validity = Format(Val(dlg.dpR.Validity), "0000-00-00")

            If IsDate(dlg.dpR.Validity) Then
                dtiVal.Value = dlg.dpR.Validity
            End If

            dlg = Nothing
        End If
    End Sub

    Private Sub btnListAdd_Click(sender As Object, e As EventArgs) Handles btnListAdd.Click, btnReplace.Click
        Dim dpR As DrugProductRecord
        dpR = New DrugProductRecord


        Dim tReplaceChk As Boolean

        ' tReplaceChk is True for btnListAdd and False for btnReplace; replacing needs at least
        ' one row in the grid.
        tReplaceChk = IIf(sender.Name = btnListAdd.Name, True, False)

        '---------------------------------------------------------------------------------------------------------
        If tReplaceChk = False Then
            If sprList.Sheets(0).RowCount = 0 Then Exit Sub
        End If
        '---------------------------------------------------------------------------------------------------------

        StorageSeek(cmbStorage.Text, dpR.Storage, dpR.StorageName)

        dpR.mtCode = "0201"
        dpR.Code = Trim(txtProductCode.Text)
        dpR.JejoNo = Trim(txtJejoNo.Text)
        dpR.ilNo = Trim(txtIlNo.Text)


        dpR.USu = Val(txtUSu.Text)
        dpR.PrdUDanwi = Trim(lblUDanwi.Text)
        dpR.NSu = Val(txtNSu.Text)
        dpR.PrdNDanwi = Trim(lblNDanwi.Text)

        dpR.Myung = Trim(txtProductMyung.Text)
        dpR.Barcode = Trim(txtBarcode.Text)
        dpR.PrdUSu = Val(txtPrdUSu.Text)
        dpR.PrdNSu = Val(txtPrdNSu.Text)


        ' Validity must be a date only when the box is unchecked; otherwise dtiVal.Value is
        ' formatted as it stands.
        If chkSendNims.Checked = False Then
            If IsDate(dtiVal.Text) = False Then
                Call Msg("유효기한은 필수입력사항입니다.", MessageBoxButtons.OK, 1, "")
                Exit Sub
            End If
        End If

        dpR.Validity = Format(dtiVal.Value, "yyyyMMdd")

        dpR.Special = Trim(txtSpecial.Text)


        ' Inputs are cleared only when LineADD returns True, so a rejected line keeps what was
        ' typed.
        If LineADD(tReplaceChk, False, New DrugProductRecord() {dpR}) = True Then BuyClear()

    End Sub
End Class
