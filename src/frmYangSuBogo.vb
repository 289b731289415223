''' <summary>
''' 양수보고
''' </summary>
Public Class frmYangSuBogo
    Inherits DevComponents.DotNetBar.OfficeForm
    ''' <summary>
    ''' Login record supplying the NIMS key, the business code, the reporter's handler number and
    ''' the default contact details; Load reads it, so it must be set before the form is shown.
    ''' </summary>
    Friend LogR As LoginRecord
    ''' <summary>
    ''' Report kind, set to "0" by NewBogoSetting and "2" by ChangeBogoSetting; it decides whether
    ''' remarks are kept and whether the duplicate prompt in OmmissionCheck runs.
    ''' </summary>
    Friend BogoCode As String
    ''' <summary>
    ''' Number of the report being changed, stored as the saved record's RefUserNo; stays blank for
    ''' new reports.
    ''' </summary>
    Friend RefUserNo As String = ""

    ''' <summary>
    ''' False until Load finishes, so setup code can change the counterpart combo and the send
    ''' checkbox without clearing rows, querying the counterpart or showing the send warning.
    ''' </summary>
    Private FormLoadChk As Boolean = False
    Public Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent()를 호출한 다음 초기화 코드를 추가하세요.
        SelectAllnCursor(Me)
        ' With FormLoadChk still False, this reset of the counterpart fields does not trigger the
        ' counterpart lookup handler.
        Clear(True)
        dtiYmd.Value = Now
        txtBogoYmd.Text = Format(Now, "yyyy년 MM월 dd일")
        cmbYangdoGubun.Items.Clear()
        For i As Integer = 1 To 7
            ' Items read "01 …" to "07 …", so the first two characters are the transfer code that
            ' btnOK_Click later takes with Left(…, 2).
            cmbYangdoGubun.Items.Add(Format(i, "00") & " " & YangDoText(i))
        Next
        ' Code 99 is added after the 01–07 loop, so the list holds eight entries.
        cmbYangdoGubun.Items.Add("99 " & YangDoText("99"))
    End Sub

    Private Sub frmYangSuBogo_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Rows still in the grid are treated as unreported, because a successful save clears the
        ' grid; answering No cancels the close.
        If sprList.Sheets(0).RowCount > 0 Then
            If Msg("보고되지 않은 정보가 존재합니다. 종료하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub frmDrugBuy_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fills the product-line storage combo with the reporter's own storages.
        Comboset_StorageByOPENAPI(LogR.NimsKey, cmbStorage, LogR.DrugNo, True, False, "")
        ' The sequence box is filled last, before FormLoadChk enables the change handlers.
        UserSeqClear()
        FormLoadChk = True
    End Sub
    ''' <summary>
    ''' 사용자일련번호 변경
    ''' </summary>
    Private Sub UserSeqClear()
        ' Takes five characters starting at position 15 of the next report number and converts
        ' them with Val, so "00012" shows as 12.
        txtUserSeq.Text = Val(Mid(Get_UserNo("TNI", LogR.Saup), 15, 5))
    End Sub

    Friend Sub NewBogoSetting()
        ' Code "0" makes btnOK_Click store blank remarks and makes OmmissionCheck ask about
        ' products already reported.
        BogoCode = "0"
        pnlTop.Text = "양수보고 (신규보고)"
        Me.Text = "양수보고 (신규보고)"

        txtBogoName.Text = LogR.BogoName
        txtName.Text = LogR.Name
        txtTel.Text = LogR.Tel
        txtMPhone.Text = LogR.HpTel
    End Sub

    Friend Sub ChangeBogoSetting(ByVal dmR As DrugManagementRecord)
        BogoCode = "2"
        pnlTop.Text = "양수보고 (변경보고)"
        Me.Text = "양수보고 (변경보고)"
        ' A record saved without sending keeps the checkbox checked and locked, so the change
        ' report is also not sent.
        If dmR.Send = "0" Then
            chkSendNims.Checked = True
            chkSendNims.Enabled = False
        End If
        lblBigo.Visible = True
        txtBigo.Visible = True
        ' The edited record's number is kept so the change report can point back to it.
        RefUserNo = dmR.UserNo

        txtName.Text = dmR.Name
        txtTel.Text = dmR.Tel
        txtMPhone.Text = dmR.HpTel
        txtBogoName.Text = dmR.BogoName

        cmbOpDrugNo.Text = dmR.OpDrugNo
        txtOpDrugCompany.Text = dmR.OpDrugCompany
        Comboset_StorageByOPENAPI(LogR.NimsKey, cmbOpStorage, dmR.OpDrugNo, False, False, "")
        ' Ymd is yyyyMMdd digits; Format turns them into yyyy-MM-dd, and the picker is set only if
        ' that string is a valid date.
        If IsDate(Format(Val(dmR.Ymd), "0000-00-00")) Then
            dtiYmd.Value = Format(Val(dmR.Ymd), "0000-00-00")
        End If
        ' Builds the same "code text" string as the combo items, so an existing transfer code
        ' selects its matching entry.
        cmbYangdoGubun.Text = dmR.Transfer & " " & YangDoText(dmR.Transfer)
        ' Reloads the old product lines; each is validated again, and with BogoCode already "2"
        ' the duplicate prompt is skipped.
        LineADD(True, dmR.ListDpR.ToArray)
    End Sub

    Private Sub cmbOpDrugNo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbOpDrugNo.SelectedIndexChanged
        ' Ignored until Load has finished, so setup assignments do not wipe the grid.
        If FormLoadChk Then
            ' Changing the counterpart empties the product rows but keeps the counterpart fields.
            Clear(False)
            Dim OpDrugNo As String
            ' The handler number is the text before " (", so "X123 (Company)" gives "X123".
            OpDrugNo = Split(cmbOpDrugNo.Text, " (")(0)
            Dim dt As DataTable = Get_BsshInfo_st(LogR.NimsKey, "1", "", "", "", OpDrugNo, "")

            If Not dt Is Nothing Then
                Dim OpR As New OpenAPIRecord
                ' Only the first returned row is used to fill the counterpart name.
                OpenAPIRead(dt.Rows(0), OpR, "bsshinfo_st")
                txtOpDrugCompany.Text = OpR.OpDrugName
                ' A counterpart with the reporter's own handler number is rejected and the whole
                ' form is reset.
                If LogR.DrugNo = OpDrugNo Then
                    Msg("보고자와 상대업체의 마약류취급자식별번호가 같습니다." & vbCrLf & vbCrLf & "(상대업체의 마약류취급자식별번호를 확인하여 변경하시거나," & vbCrLf & "상대업체를 변경해주세요!!)", MessageBoxButtons.OK, 1, "")
                    Clear(True)
                    UserSeqClear()
                    Exit Sub
                End If
            Else
                Msg("해당 업체의 식별번호가 존재하지 않습니다. 다시 등록해주세요.", MessageBoxButtons.OK, 1, "")
                ' Clearing the selection leaves the counterpart empty, so cmbOpDrugNo_TextChanged
                ' disables the product panel.
                cmbOpDrugNo.SelectedIndex = -1
                Exit Sub
            End If
            ' Loads the storages of the chosen counterpart into the counterpart storage combo.
            Comboset_StorageByOPENAPI(LogR.NimsKey, cmbOpStorage, Trim(OpDrugNo), True, False, "")
        End If

    End Sub

    Private Sub btnSearchCompany_Click(sender As Object, e As EventArgs) Handles btnSearchCompany.Click
        Dim dmR As New DrugManagementRecord
        ' MatchingCompanyLoad fills dmR; a blank OpDrugNo afterwards means no company was chosen
        ' and the form is left unchanged.
        clsDrugManagement.MatchingCompanyLoad(LogR, dmR)
        ' The counterpart list is refreshed before the chosen number is written into it.
        OpDrugComboSet(cmbOpDrugNo, FormLoadChk)
        If Trim(dmR.OpDrugNo) <> "" Then
            Clear(False)
            cmbOpDrugNo.Text = dmR.OpDrugNo
            txtOpDrugCompany.Text = dmR.OpDrugCompany
        End If
    End Sub

    Private Sub cmbOpDrugNo_Enter(sender As Object, e As EventArgs) Handles cmbOpDrugNo.Enter
        ' Refreshes the counterpart list each time the combo gets focus.
        OpDrugComboSet(cmbOpDrugNo, FormLoadChk)
    End Sub

    Private Sub frmDrugBuyNew_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Dim dmR As New DrugManagementRecord
        Dim dpR As New DrugProductRecord
        If sprList.Sheets(0).RowCount = 0 Then
            Msg("추가된 목록이 없습니다.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If
        ' The top panel stays disabled while validating and saving, and every path reaches the
        ' re-enable at the end.
        pnlTop.Enabled = False


        dmR.ListDpR = New List(Of DrugProductRecord)
        dmR.Saup = LogR.Saup
        dmR.Key = LogR.NimsKey
        dmR.DrugNo = LogR.DrugNo
        dmR.NimsID = LogR.NimsID
        dmR.BogoCompany = LogR.Company

        dmR.Ymd = Format(dtiYmd.Value, "yyyyMMdd")

        dmR.Gubun = "TNI"
        ' The report number is derived from the typed sequence, the "TNI" type and the business
        ' code; product line numbers are built from it below.
        dmR.UserNo = Check_UserNo(Trim(txtUserSeq.Text), dmR.Gubun, LogR.Saup)
        dmR.BogoCode = BogoCode
        dmR.BogoState = "0"
        dmR.RefUserNo = RefUserNo
        ' Remarks are dropped for new reports, and apostrophes become backticks before saving.
        dmR.Bigo = IIf(BogoCode = "0", "", Replace(txtBigo.Text, "'", "`"))
        dmR.BogoName = Trim(txtBogoName.Text)
        dmR.Name = Trim(txtName.Text)
        ' Without a separate contact name, the reporter name is used.
        If dmR.Name = "" Then dmR.Name = dmR.BogoName
        dmR.Tel = Trim(txtTel.Text)
        dmR.HpTel = Trim(txtMPhone.Text)
        ' RND is the row count, and the product loop below reads that many grid rows.
        dmR.RND = sprList.Sheets(0).RowCount

        dmR.OpDrugNo = Trim(cmbOpDrugNo.Text)
        dmR.OpDrugCompany = Trim(txtOpDrugCompany.Text)

        StorageSeek(cmbOpStorage.Text, dmR.OpStorage, "")
        ' With no matching counterpart storage, the default "S0001" from Clear is used.
        If dmR.OpStorage = "" Then dmR.OpStorage = "S0001"

        ' Takes the two-digit code from the selected item, e.g. "03 …" gives "03"; with nothing
        ' selected this is blank and caught by the check below.
        dmR.Transfer = Strings.Left(cmbYangdoGubun.Text, 2)

        dmR.InDate = Format(Now, "yyyyMMddHHmmss")
        dmR.Send = IIf(chkSendNims.Checked, "0", "1")
        dmR.FileCnt = 0

        ' Checks run in order and only the first failure is reported; nothing is saved unless all
        ' pass.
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

            For i As Integer = 0 To dmR.RND - 1
                ' Each row's Tag holds the product record that LineADD stored; an empty Tag gives
                ' a blank record.
                Dim dp As Object = sprList.Sheets(0).Cells(i, 0).Tag
                Dim tdpR As DrugProductRecord
                If dp Is Nothing Then
                    Dim idpR As New DrugProductRecord
                    tdpR = idpR
                Else
                    tdpR = dp
                End If

                dpR = tdpR
                dpR.UserNo = dmR.UserNo
                ' Line number = first 19 characters of the report number plus a three-digit row
                ' count, so row index 0 ends in "001".
                dpR.UserLineNo = Mid(dpR.UserNo, 1, 19) & Format(i + 1, "000")


                dmR.ListDpR.Add(dpR)
            Next

            ' Send is "0" when the do-not-send box is checked, and then the record is saved
            ' locally without MakeBogoXml; otherwise it is saved only if MakeBogoXml returns True.
            If dmR.Send <> "1" OrElse MakeBogoXml(LogR.NimsKey, LogR.NimsEncKey, dmR, Me.Bounds, True) Then
                DrugMSave(dmR)
                Msg("저장이 완료되었습니다", MessageBoxButtons.OK, 1, "")
                ' Clearing the grid after saving also stops the unreported-data prompt on close.
                Clear(True)
                UserSeqClear()
            End If

        End If
        pnlTop.Enabled = True

    End Sub

    Private Sub btnSearchProduct_Click(sender As Object, e As EventArgs) Handles btnSearchProduct.Click
        Dim dpR As New DrugProductRecord
        ' SearchYs returns False when no product is picked, and the editor is then left unchanged.
        If SearchYs(0, dpR) Then
            PrdClear()
            txtProductCode.Text = dpR.Code
            txtProductMyung.Text = dpR.Myung
            txtSpecial.Text = dpR.Special
            txtPrdUSu.Text = dpR.PrdUSu
            txtPrdNSu.Text = dpR.PrdNSu
            ' Quantities start at zero for a newly picked product.
            txtNSu.Text = 0
            txtUSu.Text = 0

            lblPrdUDanwi.Text = dpR.PrdUDanwi
            lblUDanwi.Text = dpR.PrdUDanwi
            lblPrdNDanwi.Text = dpR.PrdNDanwi
            lblNDanwi.Text = dpR.PrdNDanwi
        End If
    End Sub
    ''' <summary>
    ''' 추가/수정 클릭
    ''' </summary>
    Private Sub btnListAdd_Click(sender As Object, e As EventArgs) Handles btnListAdd.Click, btnReplace.Click


        ' Both buttons share this handler; the sender's name selects append (add button) or
        ' overwrite of the active row (replace button).
        Dim AddLine As Boolean = IIf(sender.Name = btnListAdd.Name, True, False)
        ' Replacing needs at least one row in the grid; adding always proceeds.
        If AddLine OrElse sprList.Sheets(0).RowCount <> 0 Then
            Dim dpR As New DrugProductRecord
            StorageSeek(cmbStorage.Text, dpR.Storage, dpR.StorageName)
            ' Movement type is fixed at "0401" for every line built here.
            dpR.mtCode = "0401"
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

            ' The editor is cleared only when the line passed validation and was written.
            If LineADD(AddLine, dpR) Then
                PrdClear()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order; the first failure shows a message (and focuses the field where
    ''' one is set) and returns False.
    ''' </summary>
    Private Function OmmissionCheck(ByRef dpR As DrugProductRecord) As Boolean
        If Trim(dpR.mtCode) = "" Then
            Msg("이동유형 누락", MessageBoxButtons.OK, 1, "")
            Return False
        ElseIf Trim(dpR.Code) = "" Then
            Msg("제품코드를 입력해주세요.", MessageBoxButtons.OK, 1, "")
            Return False
        ElseIf DrugLinkCheck(dpR.Code, dpR.yCode, 0) = False Then
            Msg("다음 제품은 전산코드가 매칭되지 않은 제품입니다." & vbCrLf & "약수가코드 매칭을 확인해주세요." & vbCrLf & "------" & vbCrLf &
                "제품코드: " & dpR.Code & vbCrLf & "제품명  : " & dpR.Myung, MessageBoxButtons.OK, 1, "")
            Return False
        ElseIf dpR.BogoGubun = "-" AndAlso
            Msg("제품코드: " & dpR.Code & "(" & dpR.Myung & ")는 일련번호가 없는 제품으로 보고완료여부를 확인할 수 없습니다." & vbCrLf &
            "추가 하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then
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
        ElseIf BogoCode = "0" AndAlso
            CheckBogoExists("TNI", LogR.Saup, dpR.Code, dpR.JejoNo, dpR.ilNo) AndAlso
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
    ''' 목록에 추가한다.
    ''' </summary>
    ''' <param name="AddLine">True일 경우 추가, False일 경우 선택 행 업데이트</param>
    ''' <param name="dpRArr">DrugProductRecord 구조체 배열</param>
    ''' <remarks>새로운 행을 추가하거나 선택 행에 값을 대입한다.</remarks>
    Private Function LineADD(ByVal AddLine As Boolean, ByVal ParamArray dpRArr() As DrugProductRecord) As Boolean
        ' ParamArray lets callers pass one record or a whole array; a Nothing array adds nothing
        ' and returns False.
        If dpRArr Is Nothing Then Return False

        Dim AddChk As Boolean = False
        ' Storage names for the grid are looked up from this dictionary once, outside the loop.
        Dim StorageDic As Dictionary(Of String, String) = DicStorageSetting(LogR)

        For Each dpR In dpRArr
            ' Each record is validated on its own; failing records are skipped while the rest are
            ' still written.
            If OmmissionCheck(dpR) Then

                AddChk = True
                Dim iLine As Integer
                With sprList.Sheets(0)
                    If AddLine Then
                        ' Appending writes to the new last row; replacing overwrites the active
                        ' row.
                        iLine = .RowCount
                        .RowCount += 1
                    Else
                        iLine = .ActiveRowIndex
                    End If
                    ' "1" and "중점관리대상" both become "중점관리대상"; any other value becomes "일반관리대상".
                    dpR.Special = IIf(dpR.Special = "1" OrElse dpR.Special = "중점관리대상", "중점관리대상", "일반관리대상")
                    ReplaceProductDanwi(dpR.Code, dpR.PrdUDanwi, dpR.PrdNDanwi, dpR.PrdUSu, dpR.PrdNSu)

                    ' The full record is kept in the Tag so btnOK_Click, CellClick and row
                    ' deletion can read it back.
                    .Cells(iLine, 0).Tag = dpR

                    .Cells(iLine, 0).Value = dpR.Myung
                    .Cells(iLine, 1).Value = dpR.Code
                    .Cells(iLine, 2).Value = DicStorageText(StorageDic, dpR.Storage)
                    .Cells(iLine, 3).Value = dpR.JejoNo
                    .Cells(iLine, 4).Value = dpR.ilNo
                    ' yyyyMMdd digits are shown as yyyy-MM-dd.
                    .Cells(iLine, 5).Value = Format(Val(dpR.Validity), "0000-00-00")
                    ' Shown as quantity plus unit, e.g. 2 with unit "BOX" shows "2 BOX".
                    .Cells(iLine, 6).Value = dpR.USu & " " & dpR.PrdUDanwi
                    .Cells(iLine, 7).Value = dpR.NSu & " " & dpR.PrdNDanwi

                End With

            End If
        Next

        ' True when at least one record passed validation and was written.
        Return AddChk
    End Function

    Private Sub Clear(Optional ByVal OpClear As Boolean = False)
        ' With OpClear the counterpart, its storage list (reset to the single default "S0001"
        ' entry) and the transfer type are reset as well.
        If OpClear = True Then
            cmbOpDrugNo.Text = ""
            txtOpDrugCompany.Text = ""
            cmbOpStorage.Items.Clear()
            cmbOpStorage.Items.Add("기본저장소 / S0001")
            cmbOpStorage.SelectedIndex = 0
            cmbYangdoGubun.SelectedIndex = -1
        End If
        PrdClear()
        txtBigo.Text = ""

        ' Emptying the grid also means closing the form no longer asks about unreported data.
        sprList.Sheets(0).RowCount = 0
    End Sub

    Private Sub PrdClear()
        txtJejoNo.Text = ""
        txtIlNo.Text = ""
        dtiVal.Value = Nothing
        ' Selects the first storage only if the list has any.
        If cmbStorage.Items.Count > 0 Then cmbStorage.SelectedIndex = 0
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
        ' Replace stays disabled until a grid row is clicked.
        btnReplace.Enabled = False

    End Sub


    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        dtiYmd.Value = Now
        Clear(True)
        UserSeqClear()
    End Sub

    Private Sub sprList_KeyDown(sender As Object, e As KeyEventArgs) Handles sprList.KeyDown
        ' The Delete key removes the active row through the delete button's handler.
        If e.KeyCode = Keys.Delete Then btnListDel.PerformClick()
    End Sub

    Private Sub btnListDel_Click(sender As Object, e As EventArgs) Handles btnListDel.Click
        With sprList.Sheets(0)
            If .RowCount = 0 Then Exit Sub

            ' Removes the active row, after which another row becomes active.
            .RemoveRows(.ActiveRowIndex, 1)

            If .RowCount = 0 Then
                PrdClear()
                btnReplace.Text = "수정"
            Else
                Dim dpR As New DrugProductRecord
                ' The newly active row's record is shown in the editor; without a record in its
                ' Tag, a blank one is passed and the editor is not changed.
                If TypeOf .Cells(.ActiveRowIndex, 0).Tag Is DrugProductRecord Then
                    dpR = .Cells(.ActiveRowIndex, 0).Tag
                End If
                BuyInfoSetting(dpR)
                ' The label shows a one-based row number, so row index 2 reads "3번째 줄 수정".
                btnReplace.Text = .ActiveRowIndex + 1 & "번째 줄 수정"
            End If
        End With
    End Sub

    Private Sub sprList_CellClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprList.CellClick
        With sprList.Sheets(0)
            If .RowCount = 0 Then Exit Sub
            Dim dpR As New DrugProductRecord
            ' A row whose Tag holds no product record loads a blank record, which BuyInfoSetting
            ' ignores.
            If TypeOf .Cells(e.Row, 0).Tag Is DrugProductRecord Then dpR = .Cells(e.Row, 0).Tag
            BuyInfoSetting(dpR)

            btnReplace.Text = e.Row + 1 & "번째 줄 수정"
            ' Enabling Replace here is what allows overwriting the clicked row.
            btnReplace.Enabled = True
        End With
    End Sub

    Private Sub BuyInfoSetting(ByVal dpR As DrugProductRecord)
        With sprList.Sheets(0)
            ' A blank product code leaves the editor untouched, which covers cancelled scans and
            ' empty rows.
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
                ' The storage combo text is looked up from the storage code through OPENAPI.
                cmbStorage.Text = TextSet_StorageByOPENAPI(LogR.NimsKey, LogR.DrugNo, dpR.Storage)
                txtIlNo.Text = dpR.ilNo
                txtUSu.Text = dpR.USu

                ' The expiry picker is set only when the stored digits form a valid date.
                If IsDate(Format(Val(dpR.Validity), "0000-00-00")) Then
                    dtiVal.Value = Format(Val(dpR.Validity), "0000-00-00")
                End If
            End If
        End With
    End Sub


    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub txtUSu_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtUSu.KeyPress, txtNSu.KeyPress

        ' Only digits, backspace, minus and the decimal point can be typed into the two quantity
        ' boxes.
        If Char.IsDigit(e.KeyChar) = False And e.KeyChar <> Convert.ToChar(Keys.Back) And e.KeyChar <> Convert.ToChar("-") And e.KeyChar <> Convert.ToChar(".") Then
            e.Handled = True
        End If
    End Sub

    Private Sub chkSendNims_CheckedChanged(sender As Object, e As EventArgs) Handles chkSendNims.CheckedChanged
        If chkSendNims.Checked Then
            ' The warning is skipped until the form has loaded.
            If FormLoadChk Then Msg("이 항목을 체크할 경우 Nims홈페이지에 데이터를 전송하지않습니다." & vbCrLf &
                                "홈페이지 데이터가 달라질 수 있습니다.", MessageBoxButtons.OK, 1, "")
            ' A red tint marks that this report will not be sent; unchecking restores the normal
            ' color.
            Me.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))

        Else

            Me.BackColor = Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(245, Byte), Integer))
        End If
    End Sub

    Private Sub txtUSu_TextChanged(sender As Object, e As EventArgs) Handles txtUSu.TextChanged, txtNSu.TextChanged
        If IsNumeric(txtUSu.Text) And IsNumeric(txtNSu.Text) Then
            ' Both boxes were checked as numeric before converting.
            Dim uru As Decimal = CDec(txtUSu.Text)
            Dim nsu As Decimal = CDec(txtNSu.Text)
            ' Total = units × pieces per unit + loose pieces, e.g. 2 units of 10 plus 3 pieces
            ' shows 23.
            lblSu.Text = "수량: " & uru * Val(txtPrdNSu.Text) + nsu
        Else
            lblSu.Text = "수량: 0"
        End If
    End Sub

    Private Sub txtUserSeq_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtUserSeq.KeyPress
        ' CheckNum applies its key filter to the sequence box.
        Call CheckNum(e)
    End Sub


    Private Sub btnAcceptinfo_Click(sender As Object, e As EventArgs) Handles btnAcceptinfo.Click
        Dim fsp As New frmSearchPurchase
        Dim dmR As New DrugManagementRecord
        fsp.LogR = LogR
        fsp.AcceptSetting()
        fsp.ShowDialog()
        ' A record whose ListDpR is Nothing means nothing was picked in the dialog.
        dmR = fsp.tdmR
        If Not dmR.ListDpR Is Nothing Then
            cmbOpDrugNo.Text = dmR.OpDrugNo
            txtOpDrugCompany.Text = dmR.OpDrugCompany
            Comboset_StorageByOPENAPI(LogR.NimsKey, cmbOpStorage, dmR.OpDrugNo, False, False, "")
            cmbOpStorage.Text = dmR.OpStorageName & " / " & dmR.OpStorage
            ' The grid is emptied first, so the fetched products replace rather than join the
            ' current lines; each is still validated by LineADD.
            sprList.Sheets(0).RowCount = 0

            LineADD(True, dmR.ListDpR.ToArray)
        End If

    End Sub

    Private Sub btnBarcode_Click(sender As Object, e As EventArgs) Handles btnBarcode.Click
        Dim dpR As New DrugProductRecord
        ' The scanner dialog is disposed when the Using block ends, after its scanned product has
        ' been read.
        Using fbc As New frmBarCode With {.LogR = LogR}
            fbc.ShowDialog()
            lblBarcode.Focus()
            dpR = fbc.ScannedProduct
        End Using


        ' A scan that produced no product code leaves the editor unchanged.
        BuyInfoSetting(dpR)
    End Sub

    Private Sub cmbOpDrugNo_TextChanged(sender As Object, e As EventArgs) Handles cmbOpDrugNo.TextChanged
        If Trim(cmbOpDrugNo.Text) = "" Then
            ' Product entry is possible only while a counterpart is set.
            pnlPrd.Enabled = False
        Else
            pnlPrd.Enabled = True
        End If
    End Sub

    '제조번호/일련번호 조회: 구입보고와 같이 NIMS의 일련번호 정보에서 선택
    Private Sub btnSearchNo_Click(sender As Object, e As EventArgs) Handles btnJejoNo.Click, btnIlNo.Click
        ' The lot and serial lookup needs a product code to search by.
        If Trim(txtProductCode.Text) = "" Then
            Msg("제품코드를 먼저 입력해 주세요.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        Dim dlg As New frmSearchSeqinfo
        ' The serial-number button preselects the serial option; the lot-number button keeps the
        ' dialog's default.
        If sender.Name = btnIlNo.Name Then dlg.optIlno.Checked = True
        dlg.LogR = LogR
        dlg.txtCode.Text = txtProductCode.Text
        dlg.txtName.Text = txtProductMyung.Text
        dlg.ShowDialog()

        ' A blank Code means nothing was picked, and the lot fields keep their values.
        If Trim(dlg.dpR.Code) <> "" Then
            txtJejoNo.Text = dlg.dpR.JejoNo
            txtIlNo.Text = dlg.dpR.ilNo
            ' Expiry is updated only when the chosen record holds a valid date.
            If IsDate(Format(Val(dlg.dpR.Validity), "0000-00-00")) Then dtiVal.Value = Format(Val(dlg.dpR.Validity), "0000-00-00")
        End If
    End Sub
End Class
