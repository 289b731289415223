' Drives a disposal report form that gathers disposal details, reporter contacts and product lines
' into a grid before submission. The constructor fills the category, method and reason combos and
' resets the form. The caller then chooses `NewBogoSetting` for a new report (`BogoCode` "0") or
' `ChangeBogoSetting` for a change report (`BogoCode` "2"). Product fields are filled by
' `ProductDataSetting`, checked by `OmmissionCheck` and written to `sprList` by `LineADD`, with
' the whole record kept in each row's first-cell `Tag`. `FormLoadChk` stays False until `Load`,
' which keeps setup code from raising the send-to-NIMS warning.
Imports DevComponents.DotNetBar

Partial Public Class frmDisposalBogo
    Inherits DevComponents.DotNetBar.OfficeForm

    Public Sub New()
        FormLoadChk = False
        Linked = False
        LinkedMessage = ""
        InitializeComponent()
        SelectAllnCursor(Me)
        dtiYmd.Value = Now
        txtBogoYmd.Text = Format(Now, "yyyy년 MM월 dd일")
        cmbDsGubun.Items.Clear()
        ' Category 3 is skipped, so the combo holds 1, 2 and 4 at indexes 0, 1 and 2;
        ' `ChangeBogoSetting` relies on this layout when it maps a stored category to an index.
        For i As Integer = 1 To 4
            If i = 3 Then Continue For
            cmbDsGubun.Items.Add(i & " " & DisposalText("종류", CStr(i)))
        Next
        cmbDsWay.Items.Clear()
        For i As Integer = 1 To 9
            cmbDsWay.Items.Add(i & " " & DisposalText("방법", CStr(i)))
        Next
        cmbDsSayu.Items.Clear()
        ' Reason 6 is left out, and codes are padded to two digits, as in "01 …", so stored reason
        ' codes must use the same padding to match an item's text.
        For i As Integer = 1 To 10
            If i = 6 Then Continue For
            cmbDsSayu.Items.Add(Format(i, "00") & " " & DisposalText("사유", CStr(i)))
        Next
        ' `Clear` already calls `SettingLoad`, so settings are loaded twice during construction.
        Clear()
        SettingLoad()
    End Sub

    Private Sub frmDisposalBogo_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub

    Private Sub frmDisposalBogo_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Any row still in the grid counts as unreported, and answering No cancels the close.
        If sprList.Sheets(0).RowCount > 0 Then
            If Msg("보고되지 않은 정보가 존재합니다. 종료하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub frmDisposalBogo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' `FormLoadChk` is set only after the form has loaded, so checkbox changes made during
        ' setup skip the warning in `chkSendNims_CheckedChanged`.
        UserSeqClear()
        FormLoadChk = True
    End Sub

    ''' <summary>
    ''' Every product argument is optional; with an empty `Code`, `ProductDataSetting` leaves the
    ''' product fields as they are and only the header and reporter fields are filled from `LogR`.
    ''' </summary>
    Friend Sub NewBogoSetting(Optional pnlTopText As String = "폐기보고 (신규보고)", Optional Code As String = "", Optional Myung As String = "", Optional Jejono As String = "", Optional ilno As String = "", Optional Storage As String = "", Optional Special As String = "", Optional PrdUSu As Decimal = 0, Optional PrdUdanwi As String = "", Optional PrdNSu As Decimal = 0, Optional PrdNdanwi As String = "", Optional Validity As String = "", Optional NSu As Decimal = 0, Optional USu As Decimal = 0)
        BogoCode = "0"
        pnlTop.Text = pnlTopText
        txtBogoName.Text = LogR.BogoName
        txtName.Text = LogR.Name
        txtTel.Text = LogR.Tel
        txtMPhone.Text = LogR.HpTel
        ProductDataSetting(Code, Myung, Jejono, ilno, Storage, Special, PrdUSu, PrdUdanwi, PrdNSu, PrdNdanwi, Validity, NSu, USu)
    End Sub

    Friend Sub ChangeBogoSetting(ByVal dmR As DrugManagementRecord)
        BogoCode = "2"
        ' Maps the stored category to a combo index, allowing for the missing item 3: "1" gives 0,
        ' "2" gives 1, "4" gives 3 - 1 = 2, and an empty or zero value gives -1, meaning no
        ' selection.
        cmbDsGubun.SelectedIndex = CInt(If(Val(dmR.DsGubun) >= 0, Val(dmR.DsGubun) - 1, -1)) + If(Val(dmR.DsGubun) >= 4, -1, 0)
        ' Rebuilds the "code name" item text so the combo can match an existing entry.
        cmbDsSayu.Text = dmR.DsSayu & " " & DisposalText("사유", CStr(Val(dmR.DsSayu)))
        ' A method of "5" selects index 4; an empty or zero value gives -1 and leaves nothing
        ' selected.
        cmbDsWay.SelectedIndex = CInt(If(Val(dmR.DsWay) < 0, -1, Val(dmR.DsWay) - 1))
        ' The stored date is an eight-digit yyyyMMdd number formatted to yyyy-MM-dd; if it is not
        ' a real date, the picker keeps its current value.
        If IsDate(Format(Val(dmR.DsYmd), "0000-00-00")) Then
            dtiDsYmd.Value = CDate(Format(Val(dmR.DsYmd), "0000-00-00"))
        End If
        txtDsPlace.Text = dmR.DsPlace
        txtOfficeCode.Text = dmR.DsOffice
        txtOffice.Text = ""
        If dmR.DsOffice <> "" Then
            ' Looks up the office name by code; when nothing is found, `txtOffice` stays blank
            ' while the code is still shown.
            Dim dt As DataTable = Get_OfficeInfo(LogR.NimsKey, "1", "", dmR.DsOffice, "")
            If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then txtOffice.Text = Trim(dt.Rows(0)("OF_NM") & "")
        End If
        ' A record with `Send` "0" is locked as not sent to NIMS; this also fires
        ' `CheckedChanged`, which recolours the form.
        If dmR.Send = "0" Then
            chkSendNims.Checked = True
            chkSendNims.Enabled = False
        End If
        lblBigo.Visible = True
        txtBigo.Visible = True
        pnlTop.Text = "폐기보고 (변경보고)"
        RefUserNo = dmR.UserNo
        txtName.Text = dmR.Name
        txtTel.Text = dmR.Tel
        txtMPhone.Text = dmR.HpTel
        txtBogoName.Text = dmR.BogoName
        If IsDate(Format(Val(dmR.Ymd), "0000-00-00")) Then dtiYmd.Value = CDate(Format(Val(dmR.Ymd), "0000-00-00"))
        ' All lines of the stored record are appended, and any line that fails `OmmissionCheck` is
        ' skipped after its message.
        LineADD(True, dmR.ListDpR.ToArray)
    End Sub

    Private Sub chkSendNims_CheckedChanged(sender As Object, e As EventArgs) Handles chkSendNims.CheckedChanged
        ' The pink background marks a report that will not be sent to NIMS; the warning appears
        ' only once the form has loaded.
        If chkSendNims.Checked = True Then
            If FormLoadChk = True Then
                Msg("이 항목을 체크할 경우 Nims홈페이지에 데이터를 전송하지않습니다." & vbCrLf & "홈페이지 데이터가 달라질 수 있습니다.", MessageBoxButtons.OK, 1, "")
            End If
            BackColor = Color.FromArgb(255, 200, 200)
        Else
            BackColor = Color.FromArgb(225, 235, 245)
        End If
    End Sub

    Private Sub btnSearchProduct_Click(sender As Object, e As EventArgs) Handles btnSearchProduct.Click
        Dim dpR As New DrugProductListRecord
        clsDrugManagement.StockLoad(LogR, dpR)
        ' An empty `Code` after `StockLoad` means no stock item was picked, so the form is left
        ' unchanged; quantities then take their default of 0.
        If dpR.Code <> "" Then
            ProductDataSetting(dpR.Code, dpR.Myung, dpR.JejoNO, dpR.ilNO, dpR.Storage, dpR.Special, dpR.PrdUSu, dpR.PrdUDanwi, dpR.PrdNSu, dpR.PrdNDanwi, dpR.Validity)
        End If
    End Sub

    Private Sub ProductDataSetting(ByVal Code As String, ByVal Myung As String, ByVal Jejono As String, ByVal ilno As String, ByVal Storage As String, ByVal Special As String, ByVal PrdUSu As Decimal, ByVal PrdUdanwi As String, ByVal PrdNSu As Decimal, ByVal PrdNdanwi As String, ByVal Validity As String, Optional ByVal NSu As Decimal = 0, Optional ByVal USu As Decimal = 0)
        ' An empty code makes this a no-op, which lets `NewBogoSetting` be called without a
        ' product.
        If Code <> "" Then
            txtProductCode.Text = Code
            txtProductMyung.Text = Myung
            txtJejoNo.Text = Jejono
            txtIlNo.Text = ilno
            txtStorage.Text = TextSet_StorageByOPENAPI(LogR.NimsKey, LogR.DrugNo, Storage)
            ' The displayed text, not the flag, is what `OmmissionCheck` later compares to decide
            ' whether a serial number is required.
            txtSpecial.Text = CStr(IIf(Special = "1", "중점관리대상", "일반관리대상"))
            txtPrdUSu.Text = CStr(PrdUSu)
            txtPrdNSu.Text = CStr(PrdNSu)
            txtNSu.Text = CStr(NSu)
            txtUSu.Text = CStr(USu)
            ' The package unit and the entry unit labels share one value, as do the two piece unit
            ' labels.
            lblPrdUDanwi.Text = PrdUdanwi
            lblUDanwi.Text = PrdUdanwi
            lblPrdNDanwi.Text = PrdNdanwi
            lblNDanwi.Text = PrdNdanwi
            Validity = Format(Val(Validity), "0000-00-00")
            If IsDate(Validity) Then dtiVal.Value = CDate(Validity)
        End If
    End Sub

    Private Sub btnOffice_Click(sender As Object, e As EventArgs) Handles btnOffice.Click
        Dim sf As New frmSearchOfficeinfo
        sf.LogR = LogR
        sf.ShowDialog()
        ' An empty code means the dialog was closed without a choice, so the current office is
        ' kept.
        If sf.toiR.Code <> "" Then
            txtOfficeCode.Text = sf.toiR.Code
            txtOffice.Text = sf.toiR.Name
        End If
        sf.Dispose()
        sf = Nothing
    End Sub

    Private Sub UserSeqClear()
        ' Takes 5 characters starting at position 15 of the generated number, and `Val` drops
        ' leading zeros, so "00042" is shown as "42".
        txtUserSeq.Text = CStr(Val(Mid(Get_UserNo("AAR", LogR.Saup), 15, 5)))
    End Sub

    Private Sub Clear()
        DsClear()
        PrdClear()
        SettingLoad()
        txtBigo.Text = ""
        ' Emptying the grid also stops the unsaved-data prompt in `FormClosing`.
        sprList.Sheets(0).RowCount = 0
    End Sub

    Private Sub DsClear()
        cmbDsGubun.SelectedIndex = -1
        cmbDsWay.SelectedIndex = -1
        cmbDsSayu.SelectedIndex = -1
        dtiDsYmd.Value = Now
        txtDsPlace.Text = ""
        txtOffice.Text = ""
        txtOfficeCode.Text = ""
    End Sub

    Private Sub PrdClear()
        txtJejoNo.Text = ""
        txtIlNo.Text = ""
        ' Resets the expiry picker to the default date value.
        dtiVal.Value = #12:00:00 AM#
        txtProductCode.Text = ""
        txtProductMyung.Text = ""
        txtSpecial.Text = ""
        txtBarcode.Text = ""
        txtUSu.Text = CStr(0)
        txtPrdUSu.Text = CStr(0)
        lblUDanwi.Text = ""
        lblPrdUDanwi.Text = ""
        txtNSu.Text = CStr(0)
        txtPrdNSu.Text = CStr(0)
        lblNDanwi.Text = ""
        lblPrdNDanwi.Text = ""
        btnReplace.Text = "수정"
        btnReplace.Enabled = False
    End Sub

    Private Sub btnListAdd_Click(sender As Object, e As EventArgs) Handles btnListAdd.Click, btnReplace.Click
        Dim dpR As New DrugProductRecord
        ' One handler serves both buttons, and the sender's name decides between appending a row
        ' and overwriting the active row.
        Dim AddLine As Boolean = CType(IIf(sender.Name = btnListAdd.Name, True, False), Boolean)
        ' A replace is attempted only when the grid has rows, because it writes into
        ' `ActiveRowIndex`.
        If AddLine = True OrElse sprList.Sheets(0).RowCount <> 0 Then
            StorageSeek(txtStorage.Text, dpR.Storage, dpR.StorageName)
            ' The `optOut` option gives "1102", which the grid shows as 차감; otherwise "1170" is
            ' shown as 미차감.
            dpR.mtCode = CStr(IIf(optOut.Checked, "1102", "1170"))
            dpR.Code = Trim(txtProductCode.Text)
            dpR.JejoNo = Trim(txtJejoNo.Text)
            dpR.ilNo = Trim(txtIlNo.Text)
            dpR.USu = CDec(Val(txtUSu.Text))
            dpR.PrdUDanwi = Trim(lblUDanwi.Text)
            dpR.NSu = CDec(Val(txtNSu.Text))
            dpR.PrdNDanwi = Trim(lblNDanwi.Text)
            dpR.Myung = Trim(txtProductMyung.Text)
            dpR.Barcode = Trim(txtBarcode.Text)
            dpR.PrdUSu = CDec(Val(txtPrdUSu.Text))
            dpR.PrdNSu = CDec(Val(txtPrdNSu.Text))
            dpR.Validity = Format(dtiVal.Value, "yyyyMMdd")
            dpR.Special = Trim(txtSpecial.Text)
            ' Inputs are cleared only when the line was accepted, so a rejected entry stays on
            ' screen for correction.
            If LineADD(AddLine, dpR) = True Then PrdClear()
        End If
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order, and the first failure shows its message and returns False, so
    ''' at most one message appears per record.
    ''' </summary>
    Private Function OmmissionCheck(ByRef dpR As DrugProductRecord) As Boolean
        If Trim(dpR.mtCode) = "" Then
            Msg("이동유형 누락", MessageBoxButtons.OK, 1, "")
            Return False
        End If
        If Trim(dpR.Code) = "" Then
            Msg("제품코드를 입력해주세요.", MessageBoxButtons.OK, 1, "")
            Return False
        End If
        If DrugLinkCheck(dpR.Code, dpR.yCode, 0) = False Then
            Msg("다음 제품은 전산코드가 매칭되지 않은 제품입니다." & vbCrLf &
                "약수가코드 매칭을 확인해주세요." & vbCrLf &
                "------" & vbCrLf &
                "제품코드: " & dpR.Code & vbCrLf &
                "제품명  : " & dpR.Myung, MessageBoxButtons.OK, 1, "")
            Return False
        End If
        If Trim(dpR.Myung) = "" Then
            Msg("제품명을 확인해주세요.", MessageBoxButtons.OK, 1, "")
            Return False
        End If
        If Trim(dpR.JejoNo) = "" Then
            Msg("제조번호는 필수입력 사항입니다.", MessageBoxButtons.OK, 1, "")
            txtJejoNo.Focus()
            Return False
        End If
        ' Compares against the display text set in `ProductDataSetting`.
        If CStr(dpR.Special) = "중점관리대상" AndAlso Trim(dpR.ilNo) = "" Then
            Msg("중점관리대상은 일련번호를 필수로 입력해야합니다.!!!", MessageBoxButtons.OK, 1, "")
            txtIlNo.Focus()
            Return False
        End If
        ' Rejected only when both quantities are zero; a nonzero package count or piece count
        ' alone is enough.
        If dpR.USu = 0 And dpR.NSu = 0 Then
            Msg("최소유통단위수량 또는 낱개단위수량을 확인해주세요.", MessageBoxButtons.OK, 1, "")
            Return False
        End If

        Return True
    End Function

    Private Function CheckBuyBogoExists(Saup As String, Code As String, Jejono As String, ilno As String, Optional Inout As Integer = 0) As Boolean
        ' Values are escaped with `MySqlHelper.EscapeString` before being joined into the query;
        ' rows whose `dp_dc` is '1' are excluded.
        Dim strSQL As String = " SELECT 1 FROM drugproduct " & vbCrLf &
                               " WHERE dp_saup = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(LogR.Saup) & "' " & vbCrLf &
                               " AND dp_code = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(Code) & "' " & vbCrLf &
                               " AND dp_jejono = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(Jejono) & "' " & vbCrLf &
                               " AND dp_ilno = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(ilno) & "' " & vbCrLf &
                               " AND dp_inout = '" & Inout & "' " & vbCrLf &
                               " AND dp_dc <> '1' "

        ' Returns True when at least one matching row exists.
        If My_SELECT(Connection, strSQL, WSREC.DBDir).Rows.Count = 0 Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Returns True if any record passed validation and was written; failing records are skipped,
    ''' so a partial batch still returns True.
    ''' </summary>
    Private Function LineADD(AddLine As Boolean, ByVal ParamArray dpRArr() As DrugProductRecord) As Boolean
        If dpRArr Is Nothing Then Return False
        Dim OK As Boolean = False
        ' Built once per call and reused to turn each storage code into its display text.
        Dim dicStorage As Dictionary(Of String, String) = DicStorageSetting(LogR)

        For Each dpR As DrugProductRecord In dpRArr
            If OmmissionCheck(dpR) = False Then Continue For
            OK = True

            Dim Row As Integer
            With sprList.Sheets(0)
                If AddLine Then
                    Row = .RowCount
                    .RowCount = Row + 1
                Else
                    Row = .ActiveRowIndex
                End If

                ' Runs before the cells are filled, so the unit text shown in columns 6 and 7
                ' comes from the record after this call.
                ReplaceProductDanwi(dpR.Code, dpR.PrdUDanwi, dpR.PrdNDanwi, 0, 0)

                ' The full record is kept in the row's first-cell `Tag` so other code can read it
                ' back from the grid.
                .Cells(Row, 0).Tag = dpR
                .Cells(Row, 0).Value = dpR.Myung
                .Cells(Row, 1).Value = dpR.Code
                .Cells(Row, 2).Value = DicStorageText(dicStorage, dpR.Storage)
                .Cells(Row, 3).Value = dpR.JejoNo
                .Cells(Row, 4).Value = dpR.ilNo
                .Cells(Row, 5).Value = Format(Val(dpR.Validity), "0000-00-00")
                .Cells(Row, 6).Value = CStr(dpR.USu) & " " & dpR.PrdUDanwi
                .Cells(Row, 7).Value = CStr(dpR.NSu) & " " & dpR.PrdNDanwi
                ' The stock-deduction column is found by its name rather than a fixed index.
                .Cells(Row, .Columns("재고차감여부").Index).Value = IIf(dpR.mtCode = "1102", "차감", "미차감")
            End With
        Next

        Return OK
    End Function

End Class
