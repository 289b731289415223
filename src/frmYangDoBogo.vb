' Builds a transfer report of drug products sent to a counterpart business, then saves it. The
' user picks a counterpart identification number, which loads its name and storage list. Products
' are then loaded from stock into an entry panel and added to, or replaced in, a FarPoint spread
' whose first-column Tag holds each row's DrugProductRecord. btnOK_Click gathers the header fields
' and those tags into a DrugManagementRecord, validates them, optionally passes them through
' MakeBogoXml, then calls DrugMSave and resets the form. FormLoadChk stays False until Load runs,
' so the SelectedIndexChanged and CheckedChanged handlers skip their side effects before then.
Imports FarPoint.Win

Public Class frmYangDoBogo

    ''' <summary>
    ''' Supplies the business context (Saup, NimsKey, DrugNo and contact defaults). It must be
    ''' assigned before the form loads, because Load reads LogR.Saup through UserSeqClear.
    ''' </summary>
    Friend LogR As LoginRecord
    ''' <summary>
    ''' Set to "0" by NewBogoSetting and "2" by ChangeBogoSetting, then copied into dmR.BogoCode.
    ''' Any value other than "0" keeps txtBigo as dmR.Bigo and makes that reason mandatory.
    ''' </summary>
    Friend BogoCode As String
    ''' <summary>
    ''' Stays empty for new reports. ChangeBogoSetting sets it to the UserNo of the record being
    ''' changed, and it is passed through unchanged as dmR.RefUserNo.
    ''' </summary>
    Friend RefUserNo As String = ""
    Dim FormLoadChk As Boolean = False

    Sub New()

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        Call SelectAllnCursor(Me)
        ' Passing True also resets the counterpart fields, leaving cmbOpStorage with only the
        ' default "S0001" entry.
        Call Clear(True)

        dtiYmd.Value = Now
        txtBogoYmd.Text = Format(Now, "yyyy년 MM월 dd일")

        cmbYangdoGubun.Items.Clear()
        ' Each item is a two-digit code, a space, then the text; for example, i = 3 gives "03 " &
        ' YangDoText(3). btnOK_Click takes the code back with Strings.Left(…, 2), and
        ' ChangeBogoSetting rebuilds the same text to select an item.
        For i As Integer = 1 To 7
            cmbYangdoGubun.Items.Add(Format(i, "00") & " " & YangDoText(i))
        Next
        cmbYangdoGubun.Items.Add("99" & " " & YangDoText("99"))

    End Sub
    Private Sub frmYangDoBogo_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Rows still in the list count as unreported, because a successful save clears the sheet.
        If sprList.Sheets(0).RowCount > 0 Then
            If Msg("보고되지 않은 정보가 존재합니다. 종료하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub frmDrugBuy_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        UserSeqClear()
        FormLoadChk = True
    End Sub
    Private Sub UserSeqClear()
        ' Takes five characters starting at position 15 of the number from Get_UserNo, and Val
        ' drops leading zeros, so "00042" there shows as 42. btnOK_Click hands this value to
        ' Check_UserNo.
        txtUserSeq.Text = Val(Mid(Get_UserNo("TNT", LogR.Saup), 15, 5))
    End Sub
    ''' <summary>
    ''' Configures the form for a new report and prefills the contact fields from LogR.
    ''' </summary>
    Friend Sub NewBogoSetting()
        BogoCode = "0"
        pnlTop.Text = "양도보고 (신규보고)"
        Me.Text = "양도보고 (신규보고)"
        txtBogoName.Text = LogR.BogoName
        txtName.Text = LogR.Name
        txtTel.Text = LogR.Tel
        txtMPhone.Text = LogR.HpTel
    End Sub
    ''' <summary>
    ''' Loads an existing record for a change report. Send "0" matches a checked chkSendNims in
    ''' btnOK_Click, so that state is restored and locked. Checking the box here also turns the
    ''' background pink.
    ''' </summary>
    Friend Sub ChangeBogoSetting(dmR As DrugManagementRecord)
        BogoCode = "2"
        pnlTop.Text = "양도보고 (변경보고)"
        Me.Text = "양도보고 (변경보고)"

        If dmR.Send = "0" Then
            chkSendNims.Checked = True : chkSendNims.Enabled = False
        End If

        lblBigo.Visible = True : txtBigo.Visible = True
        RefUserNo = dmR.UserNo
        txtName.Text = dmR.Name
        txtTel.Text = dmR.Tel
        txtMPhone.Text = dmR.HpTel
        txtBogoName.Text = dmR.BogoName

        cmbOpDrugNo.Text = dmR.OpDrugNo
        txtOpDrugCompany.Text = dmR.OpDrugCompany
        Comboset_StorageByOPENAPI(LogR.NimsKey, cmbOpStorage, dmR.OpDrugNo, False, False, "")

        ' Ymd is kept as yyyyMMdd digits; formatting with "0000-00-00" inserts dashes so IsDate
        ' can test it. An invalid value leaves dtiYmd as it was.
        If IsDate(Format(Val(dmR.Ymd), "0000-00-00")) Then
            dtiYmd.Value = Format(Val(dmR.Ymd), "0000-00-00")
        End If
        cmbYangdoGubun.Text = dmR.Transfer & " " & YangDoText(dmR.Transfer)

        ' AddLine True appends every product, but each one still passes through OmmissionCheck, so
        ' failing products are left out after their message.
        Call LineADD(True, dmR.ListDpR.ToArray)
    End Sub
    Private Sub cmbOpDrugNo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbOpDrugNo.SelectedIndexChanged
        If FormLoadChk Then
            Clear()
            ' Combo text may carry a name after " (", so only the part before it is used; "X
            ' (Name)" gives "X".
            Dim OpDrugNo As String = Split(cmbOpDrugNo.Text, " (")(0)

            ' Only the first row of the returned table is read.
            Dim dt As DataTable = Get_BsshInfo_st(LogR.NimsKey, "1", "", "", "", OpDrugNo, "")

            If dt IsNot Nothing Then
                Dim optR As New OpenAPIRecord
                OpenAPIRead(dt.Rows(0), optR, "bsshinfo_st")
                txtOpDrugCompany.Text = optR.OpDrugName

                ' The counterpart must differ from the reporter, so a match wipes the counterpart,
                ' product list and sequence number.
                If LogR.DrugNo = OpDrugNo Then
                    Msg("보고자와 상대업체의 마약류취급자식별번호가 같습니다." & vbCrLf & vbCrLf &
                        "(상대업체의 마약류취급자식별번호를 확인하여 변경하시거나," & vbCrLf &
                        "상대업체를 변경해주세요!!)", MessageBoxButtons.OK, 1, "")
                    Call Clear(True)
                    Call UserSeqClear()
                    Exit Sub
                End If
            Else
                Msg("해당 업체의 식별번호가 존재하지 않습니다. 다시 등록해주세요.", MessageBoxButtons.OK, 1, "")
                cmbOpDrugNo.SelectedIndex = -1
                Exit Sub
            End If
            ' Clear() at the top of this handler has already emptied the product list. Changing
            ' the counterpart therefore always discards rows added earlier.
            Comboset_StorageByOPENAPI(LogR.NimsKey, cmbOpStorage, Trim(OpDrugNo), True, False, "")
        End If

    End Sub
    Private Sub btnSearchCompany_Click(sender As Object, e As EventArgs) Handles btnSearchCompany.Click
        Dim dmR As New DrugManagementRecord
        ' MatchingCompanyLoad fills dmR; a blank OpDrugNo afterwards leaves the form untouched.
        Call clsDrugManagement.MatchingCompanyLoad(LogR, dmR)

        ' The combo is refreshed before its text is assigned below.
        OpDrugComboSet(cmbOpDrugNo, FormLoadChk)

        If Trim(dmR.OpDrugNo) <> "" Then
            Call Clear()

            cmbOpDrugNo.Text = dmR.OpDrugNo
            txtOpDrugCompany.Text = dmR.OpDrugCompany
        End If
    End Sub
    Private Sub cmbOpDrugNo_Enter(sender As Object, e As EventArgs) Handles cmbOpDrugNo.Enter
        OpDrugComboSet(cmbOpDrugNo, FormLoadChk)
    End Sub
    Private Sub frmDrugBuyNew_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Call Me.Dispose()
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click

        Dim dmR As New DrugManagementRecord
        Dim dpR As New DrugProductRecord

        If sprList.Sheets(0).RowCount = 0 Then
            Msg("추가된 목록이 없습니다.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        ' Disabled during the save and re-enabled at the end of the method on every path,
        ' including failed validation.
        pnlTop.Enabled = False

        dmR.ListDpR = New List(Of DrugProductRecord)

        dmR.Saup = LogR.Saup
        dmR.Key = LogR.NimsKey
        dmR.DrugNo = LogR.DrugNo
        dmR.NimsID = LogR.NimsID
        dmR.BogoCompany = LogR.Company
        dmR.Ymd = Format(dtiYmd.Value, "yyyyMMdd")
        dmR.Gubun = "TNT"
        dmR.UserNo = Check_UserNo(Trim(txtUserSeq.Text), dmR.Gubun, LogR.Saup)

        dmR.BogoCode = BogoCode
        dmR.BogoState = "0"

        dmR.RefUserNo = RefUserNo
        ' New reports never carry a reason. Apostrophes are stored as backticks.
        dmR.Bigo = IIf(BogoCode = "0", "", Replace(txtBigo.Text, "'", "`"))

        dmR.BogoName = Trim(txtBogoName.Text)
        dmR.Name = Trim(txtName.Text)
        ' Falls back to the reporter name, so the contact-name check below fails only when both
        ' are blank.
        If dmR.Name = "" Then dmR.Name = dmR.BogoName
        dmR.Tel = Trim(txtTel.Text)
        dmR.HpTel = Trim(txtMPhone.Text)

        dmR.RND = sprList.Sheets(0).RowCount

        dmR.OpDrugNo = Trim(cmbOpDrugNo.Text)
        dmR.OpDrugCompany = Trim(txtOpDrugCompany.Text)
        Call StorageSeek(cmbOpStorage.Text, dmR.OpStorage, "")
        ' If StorageSeek yields nothing, the default storage "S0001" is used.
        If dmR.OpStorage = "" Then dmR.OpStorage = "S0001"

        ' With no selection, this is empty and the validation below asks for a transfer type.
        dmR.Transfer = Strings.Left(cmbYangdoGubun.Text, 2)

        dmR.InDate = Format(Now, "yyyyMMddHHmmss")
        dmR.Send = IIf(chkSendNims.Checked = True, "0", "1")
        dmR.FileCnt = 0


        ' Only the first failing check shows a message, and the form keeps everything for
        ' correction.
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
        ElseIf Trim(dmR.Transfer) = "" Then
            Msg("양도구분을 선택해주세요.", MessageBoxButtons.OK, 1, "")
            cmbYangdoGubun.Focus()
        Else
            ' Rows are rebuilt from their Tag records, not from the displayed cells. UserLineNo is
            ' the first 19 characters of UserNo plus a three-digit row number, so the third row
            ' ends in "003".
            For i As Integer = 0 To dmR.RND - 1
                Dim ctTag As Object = sprList.Sheets(0).Cells(i, 0).Tag
                dpR = If(ctTag Is Nothing, New DrugProductRecord, CType(ctTag, DrugProductRecord))

                dpR.UserNo = dmR.UserNo
                dpR.UserLineNo = Mid(dpR.UserNo, 1, 19) & Format(i + 1, "000")
                dmR.ListDpR.Add(dpR)
            Next

            ' When Send is "1", MakeBogoXml must return True before DrugMSave runs; otherwise the
            ' list stays for a retry. When Send is "0", the record is saved directly.
            If dmR.Send <> "1" OrElse MakeBogoXml(LogR.NimsKey, LogR.NimsEncKey, dmR, Me.Bounds, True) Then

                Call DrugMSave(dmR)

                Msg("저장이 완료되었습니다", MessageBoxButtons.OK, 1, "")

                ' Clearing after the save also keeps FormClosing from warning about unreported
                ' rows.
                Call Clear(True)
                Call UserSeqClear()
            End If
        End If

        pnlTop.Enabled = True
    End Sub
    Private Sub btnSearchProduct_Click(sender As Object, e As EventArgs) Handles btnSearchProduct.Click
        Dim dplR As New DrugProductListRecord
        Call clsDrugManagement.StockLoad(LogR, dplR)

        ' An empty Code means StockLoad produced no product, so the entry fields are left as they
        ' were.
        If dplR.Code <> "" Then
            txtProductCode.Text = dplR.Code
            txtProductMyung.Text = dplR.Myung
            txtJejoNo.Text = dplR.JejoNO
            txtIlNo.Text = dplR.ilNO
            txtStorage.Text = TextSet_StorageByOPENAPI(LogR.NimsKey, LogR.DrugNo, dplR.Storage)
            ' The flag becomes display text here. OmmissionCheck compares against that text to
            ' require a serial number.
            txtSpecial.Text = IIf(dplR.Special = "1", "중점관리대상", "일반관리대상")
            txtPrdUSu.Text = dplR.PrdUSu
            txtPrdNSu.Text = dplR.PrdNSu

            txtNSu.Text = 0 : txtUSu.Text = 0

            lblPrdUDanwi.Text = dplR.PrdUDanwi : lblUDanwi.Text = dplR.PrdUDanwi
            lblPrdNDanwi.Text = dplR.PrdNDanwi : lblNDanwi.Text = dplR.PrdNDanwi

            Dim Validity As String = Format(Val(dplR.Validity), "0000-00-00")
            If IsDate(Validity) Then : dtiVal.Value = CDate(Validity) : End If

            txtUSu.Focus()
        End If

    End Sub
    ''' <summary>
    ''' Shared by Add and Replace, told apart by sender.Name. Replace does nothing on an empty list
    ''' and otherwise overwrites the active row.
    ''' </summary>
    Private Sub btnListAdd_Click(sender As Object, e As EventArgs) Handles btnListAdd.Click, btnReplace.Click
        Dim dpR As New DrugProductRecord
        Dim AddLine As Boolean = IIf(sender.Name = btnListAdd.Name, True, False)

        If AddLine OrElse sprList.Sheets(0).RowCount <> 0 Then
            Call StorageSeek(txtStorage.Text, dpR.Storage, dpR.StorageName)
            dpR.mtCode = "0302" ' 양도코드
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
            dpR.Validity = Format(dtiVal.Value, "yyyyMMdd")
            dpR.Special = Trim(txtSpecial.Text)
            ' The entry panel is cleared only if the row was actually written.
            If LineADD(AddLine, dpR) Then
                Call PrdClear()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns True only when every condition passes; the first failing one decides. BogoGubun "Y"
    ''' rejects without a message, and "-" asks the user to confirm. DrugLinkCheck runs before the
    ''' name, lot and quantity checks.
    ''' </summary>
    Private Function OmmissionCheck(ByRef dpR As DrugProductRecord) As Boolean
        OmmissionCheck = False

        If Trim(dpR.mtCode) = "" Then
            Msg("이동유형 누락", MessageBoxButtons.OK, 1, "")
            OmmissionCheck = False
        ElseIf Trim(dpR.Code) = "" Then
            Msg("제품코드를 입력해주세요.", MessageBoxButtons.OK, 1, "")
            OmmissionCheck = False
        ElseIf DrugLinkCheck(dpR.Code, dpR.yCode, 0) = False Then
            Msg("다음 제품은 전산코드가 매칭되지 않은 제품입니다." & vbCrLf &
                "약수가코드 매칭을 확인해주세요." & vbCrLf &
                "------" & vbCrLf &
                "제품코드: " & dpR.Code & vbCrLf &
                "제품명  : " & dpR.Myung, MessageBoxButtons.OK, 1, "")
            OmmissionCheck = False
        ElseIf dpR.BogoGubun = "Y" Then
            OmmissionCheck = False
        ElseIf dpR.BogoGubun = "-" AndAlso
               Msg("제품코드: " & dpR.Code & "(" & dpR.Myung & ")는 일련번호가 없는 제품으로 보고완료여부를 확인할 수 없습니다." & vbCrLf &
                   "추가 하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then

            OmmissionCheck = False
        ElseIf Trim(dpR.Myung) = "" Then
            Msg("제품명을 확인해주세요.", MessageBoxButtons.OK, 1, "")
            OmmissionCheck = False
        ElseIf Trim(dpR.JejoNo) = "" Then
            Msg("제조번호는 필수입력 사항입니다.", MessageBoxButtons.OK, 1, "")
            txtJejoNo.Focus()
            OmmissionCheck = False
        ElseIf dpR.Special = "중점관리대상" AndAlso Trim(dpR.ilNo) = "" Then
            Msg("중점관리대상은 일련번호를 필수로 입력해야합니다.!!!", MessageBoxButtons.OK, 1, "")
            txtIlNo.Focus()
            OmmissionCheck = False
        ElseIf dpR.USu = 0 And dpR.NSu = 0 Then
            Msg("최소유통단위수량 또는 낱개단위수량을 확인해주세요.", MessageBoxButtons.OK, 1, "")
            OmmissionCheck = False
        Else
            OmmissionCheck = True
        End If
    End Function
    ''' <summary>
    ''' ParamArray accepts one record or an array, and the result is True if at least one record was
    ''' written. With AddLine False, every record overwrites the same active row, so only one should
    ''' be passed then.
    ''' </summary>
    Private Function LineADD(AddLine As Boolean, ParamArray dpRArr() As DrugProductRecord) As Boolean
        LineADD = False
        If dpRArr Is Nothing Then Exit Function

        Dim Check As Boolean = False
        Dim diStorage = DicStorageSetting(LogR)

        For Each dpR As DrugProductRecord In dpRArr
            If OmmissionCheck(dpR) Then
                Check = True

                With sprList.Sheets(0)
                    ' When appending, the row is written at the old count; with 2 rows it goes to
                    ' index 2 and RowCount becomes 3.
                    Dim rCnt As Integer = If(AddLine, .RowCount, .ActiveRowIndex) : If AddLine Then .RowCount += 1

                    ' Accepts both the raw "1" flag from loaded records and the display text, and
                    ' stores the text form back into the record.
                    dpR.Special = IIf(dpR.Special = "1" OrElse dpR.Special = "중점관리대상", "중점관리대상", "일반관리대상")

                    Call ReplaceProductDanwi(dpR.Code, dpR.PrdUDanwi, dpR.PrdNDanwi, 0, 0)

                    ' The Tag is the source of truth for saving and for reloading a row into the
                    ' entry panel. Columns 0 to 7 are display only.
                    .Cells(rCnt, 0).Tag = dpR
                    .Cells(rCnt, 0).Value = dpR.Myung
                    .Cells(rCnt, 1).Value = dpR.Code
                    .Cells(rCnt, 2).Value = DicStorageText(diStorage, dpR.Storage)
                    .Cells(rCnt, 3).Value = dpR.JejoNo
                    .Cells(rCnt, 4).Value = dpR.ilNo
                    .Cells(rCnt, 5).Value = Format(Val(dpR.Validity), "0000-00-00")
                    .Cells(rCnt, 6).Value = dpR.USu & " " & dpR.PrdUDanwi
                    .Cells(rCnt, 7).Value = dpR.NSu & " " & dpR.PrdNDanwi
                End With
            End If
        Next


        LineADD = Check
    End Function

    ''' <summary>
    ''' Without OpClear, the counterpart and transfer type stay but the product list is emptied.
    ''' </summary>
    Private Sub Clear(Optional OpClear As Boolean = False)
        If OpClear Then
            cmbOpDrugNo.Text = ""
            txtOpDrugCompany.Text = ""
            cmbOpStorage.Items.Clear()
            cmbOpStorage.Items.Add("기본저장소 / S0001")
            cmbOpStorage.SelectedIndex = 0

            cmbYangdoGubun.SelectedIndex = -1
        End If

        Call PrdClear()

        txtBigo.Text = ""
        sprList.Sheets(0).RowCount = 0
    End Sub
    Private Sub PrdClear()
        txtJejoNo.Text = ""
        txtIlNo.Text = ""
        dtiVal.Value = Nothing
        txtStorage.Clear()
        txtProductCode.Text = ""
        txtProductMyung.Text = ""
        txtSpecial.Text = ""
        txtBarcode.Text = ""
        txtUSu.Text = 0 : txtPrdUSu.Text = 0
        lblUDanwi.Text = ""
        lblPrdUDanwi.Text = ""
        txtNSu.Text = 0 : txtPrdNSu.Text = 0
        lblNDanwi.Text = ""
        lblPrdNDanwi.Text = ""

        ' Replace stays disabled until a row is clicked.
        btnReplace.Text = "수정"
        btnReplace.Enabled = False
    End Sub
    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        dtiYmd.Value = Now
        Call Clear(True)
        Call UserSeqClear()
    End Sub

    Private Sub sprList_KeyDown(sender As Object, e As KeyEventArgs) Handles sprList.KeyDown
        If e.KeyCode = Keys.Delete Then btnListDel.PerformClick()
    End Sub
    Private Sub btnListDel_Click(sender As Object, e As EventArgs) Handles btnListDel.Click
        With sprList.Sheets(0)
            If .RowCount <> 0 Then
                ' After removal, the row that is now active is loaded into the entry panel so it
                ' can be edited.
                .RemoveRows(.ActiveRowIndex, 1)

                If .RowCount = 0 Then
                    Call PrdClear()
                    btnReplace.Text = "수정"
                Else
                    Dim dpR As New DrugProductRecord
                    ' Cells without a record Tag give an empty record, which BuyInfoSetting
                    ' ignores.
                    If TypeOf .Cells(.ActiveRowIndex, 0).Tag Is DrugProductRecord Then dpR = CType(.Cells(.ActiveRowIndex, 0).Tag, DrugProductRecord)
                    Call BuyInfoSetting(dpR)
                    btnReplace.Text = (.ActiveRowIndex + 1) & "번째 줄 수정"
                End If
            End If
        End With
    End Sub
    Private Sub sprList_CellClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprList.CellClick
        With sprList.Sheets(0)
            If .RowCount <> 0 Then
                Dim dpR As New DrugProductRecord
                If TypeOf .Cells(e.Row, 0).Tag Is DrugProductRecord Then dpR = CType(.Cells(e.Row, 0).Tag, DrugProductRecord)
                Call BuyInfoSetting(dpR)
                ' The caption uses a 1-based row number, so e.Row 0 shows "1번째 줄 수정".
                btnReplace.Text = (e.Row + 1) & "번째 줄 수정"
                btnReplace.Enabled = True
            End If
        End With
    End Sub
    Private Sub BuyInfoSetting(dpR As DrugProductRecord)
        Dim sheet As Spread.SheetView = sprList.Sheets(0)

        ' A record with a blank Code leaves the entry fields unchanged.
        If Trim(dpR.Code) <> "" Then
            Call PrdClear()
            txtProductCode.Text = dpR.Code
            txtProductMyung.Text = dpR.Myung
            lblUDanwi.Text = dpR.PrdUDanwi : txtPrdUSu.Text = dpR.PrdUSu : lblPrdUDanwi.Text = dpR.PrdUDanwi
            txtNSu.Text = dpR.NSu : lblNDanwi.Text = dpR.PrdNDanwi : txtPrdNSu.Text = dpR.PrdNSu : lblPrdNDanwi.Text = dpR.PrdNDanwi
            txtBarcode.Text = dpR.Barcode
            txtSpecial.Text = dpR.Special
            txtJejoNo.Text = dpR.JejoNo
            txtStorage.Text = TextSet_StorageByOPENAPI(LogR.NimsKey, LogR.DrugNo, dpR.Storage)
            txtIlNo.Text = dpR.ilNo
            txtUSu.Text = dpR.USu
            Dim Validity As String = Format(Val(dpR.Validity), "0000-00-00")
            If IsDate(Validity) Then : dtiVal.Value = CDate(Validity) : End If
        End If
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Call Me.Close()
    End Sub

    Private Sub txtUSu_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNSu.KeyPress, txtUSu.KeyPress
        ' Only digits, Backspace, minus and dot are let through; every other typed key is
        ' discarded.
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Convert.ToChar(Keys.Back) Or
            e.KeyChar = Convert.ToChar("-") Or e.KeyChar = Convert.ToChar(".") Then
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub chkSendNims_CheckedChanged(sender As Object, e As EventArgs) Handles chkSendNims.CheckedChanged
        If chkSendNims.Checked = True Then
            If FormLoadChk Then
                Call Msg("이 항목을 체크할 경우 Nims홈페이지에 데이터를 전송하지않습니다." & vbCrLf &
                         "홈페이지 데이터가 달라질 수 있습니다.", MessageBoxButtons.OK, 1, "")
            End If
            ' A pink background flags that the report will not be sent; the default colour comes
            ' back when the box is unchecked.
            Me.BackColor = Color.FromArgb(255, 200, 200)
        Else
            Me.BackColor = Color.FromArgb(225, 235, 245)
        End If
    End Sub

    Private Sub txtUSu_TextChanged(sender As Object, e As EventArgs) Handles txtUSu.TextChanged, txtNSu.TextChanged
        If IsNumeric(txtUSu.Text) And IsNumeric(txtNSu.Text) Then
            Dim USu As Decimal = CDec(txtUSu.Text)
            Dim NSu As Decimal = CDec(txtNSu.Text)
            ' Total single units = USu × units per package + NSu. For example, 2 packages of 10
            ' plus 3 singles gives 23; non-numeric input shows 0.
            lblSu.Text = "수량: " & CDbl(USu) * Val(txtPrdNSu.Text) + CDbl(NSu)
        Else
            lblSu.Text = "수량: 0"
        End If
    End Sub

    Private Sub txtUserSeq_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtUserSeq.KeyPress
        CheckNum(e)
    End Sub

    Private Sub cmbOpDrugNo_TextChanged(sender As Object, e As EventArgs) Handles cmbOpDrugNo.TextChanged
        ' Product entry is enabled only while a counterpart number is present.
        If Trim(cmbOpDrugNo.Text) = "" Then
            pnlPrd.Enabled = False
        Else
            pnlPrd.Enabled = True
        End If
    End Sub
End Class
