' Lets the user view and edit a handful of local program settings, and runs a per-business
' database check for earlier discharge-medicine reports. The constructor fills the combo box and
' calls LoadSetting, which copies the stored settings into the controls. Save writes the controls
' back, then reloads them. Cancel reloads without saving. FormLoadChk stays False until Load runs,
' so tab events raised during construction are ignored.
Imports VB = Microsoft.VisualBasic
Imports DevComponents.DotNetBar
Imports MySql.Data.MySqlClient

Public Class frmSetting
    ''' <summary>
    ''' Becomes True only in Load, which gates sTab_SelectedTabChanged.
    ''' </summary>
    Private FormLoadChk As Boolean = False
    Friend LogR As modStructure.LoginRecord

    Public Sub New()
        MyBase.New()

        '이 호출은 디자이너에 필요합니다.
        Call InitializeComponent()

        SelectAllnCursor(Me)

        Call cmbDsGubun.Items.Clear()
        Call cmbDsGubun.Items.Add("0 기본값 지정안함")
        ' Each item starts with its own index digit, so the save code's first-character parse
        ' matches SelectedIndex: item "2 …" stores 2, and reloading selects index 2.
        For icnt As Integer = 1 To 3
            Call cmbDsGubun.Items.Add(icnt & " " & DisposalText("종류", CStr(icnt)))
        Next

        ' Runs before FormLoadChk is True, so the tab handler exits without touching txtPwd.
        sTab.SelectedTabIndex = 0

        Call LoadSetting()
    End Sub

    Private Sub frmSetting_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        MyBase.Dispose()
    End Sub

    Private Sub frmSetting_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FormLoadChk = True
    End Sub

    ''' <summary>
    ''' Reads a fresh settings instance each time, so calling it after Save or Cancel discards any
    ''' unsaved edits in the controls.
    ''' </summary>
    Private Sub LoadSetting()
        Dim mainSetting As New My.MySettings

        chkBarcodePopup.Checked = mainSetting.AutoBarcode
        cmbDsGubun.SelectedIndex = mainSetting.ds_gubun
        txtDsPlace.Text = mainSetting.ds_place
        ' ds_office holds "code|name". Any other part count leaves both boxes unchanged; a name
        ' that contains "|" gives three parts and is not loaded.
        If Split(mainSetting.ds_office, "|").Length = 2 Then
            txtOfficeCode.Text = Split(mainSetting.ds_office, "|")(0)
            txtOffice.Text = Split(mainSetting.ds_office, "|")(1)
        End If

        chkPurchaseinfo.Checked = mainSetting.UsePurchaseinfo
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim mainSetting As New My.MySettings

        mainSetting.AutoBarcode = chkBarcodePopup.Checked
        ' Only the first character is parsed, so this works for single-digit values 0 to 3.
        mainSetting.ds_gubun = CInt(Val(VB.Left(cmbDsGubun.Text, 1)))
        mainSetting.ds_place = Trim(txtDsPlace.Text)
        ' Both parts are saved even when blank, giving "|", which splits into two empty parts on
        ' reload.
        mainSetting.ds_office = Trim(txtOfficeCode.Text) & "|" & Trim(txtOffice.Text)
        mainSetting.UsePurchaseinfo = chkPurchaseinfo.Checked

        mainSetting.Save()

        Msg("저장 되었습니다.", MessageBoxButtons.OK, 1, "")

        Call LoadSetting()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Call LoadSetting()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub sTab_SelectedTabChanged(sender As Object, e As SuperTabStripSelectedTabChangedEventArgs) Handles sTab.SelectedTabChanged
        If FormLoadChk = False Then Exit Sub
        If e.NewValue.Text = "관리자설정" Then
            txtPwd.Visible = True
            txtPwd.Focus()
        Else
            txtPwd.Visible = False
        End If
    End Sub

    Private Sub txtPwd_KeyDown(sender As Object, e As KeyEventArgs) Handles txtPwd.KeyDown
        If e.KeyCode <> Keys.Enter Then Exit Sub

        ' Only Enter with matching text enables the panel, and nothing here disables it again.
        If txtPwd.Text = "ADMIN_PASSWORD" Then
            pnlAdmin.Enabled = True
        End If
    End Sub

    Private Sub btnOffice_Click(sender As Object, e As EventArgs) Handles btnOffice.Click
        Dim sh As New frmSearchOfficeinfo
        sh.LogR = LogR
        sh.ShowDialog()
        ' An empty Code is treated as no selection, so the current office fields are kept.
        If sh.toiR.Code <> "" Then
            txtOfficeCode.Text = sh.toiR.Code
            txtOffice.Text = sh.toiR.Name
        End If
        sh.Dispose()
        sh = Nothing
    End Sub

    Private Sub btnTewon_Click(sender As Object, e As EventArgs) Handles btnTewon.Click
        Dim arrSaup As String() = {"01", "02"}
        For Each Saup As String In arrSaup
            ' Each business code is checked separately and gets its own message.
            If TewonyakBogoCheck(Saup) Then
                Msg("(" & Saup & "사업자) 5월 15일 이전에 퇴원약을 투약보고한 이력이 존재합니다.", MessageBoxButtons.OK, 1, "")
            End If
        Next
    End Sub

    Private Function TewonyakBogoCheck(ByVal Saup As String) As Boolean
        TewonyakBogoCheck = False
        Dim rsT As DataTable = Nothing
        Dim sSql As String =
            " SELECT 1 FROM " & WSREC.DBDir & ".drugproductlist " & vbCrLf &
            " INNER JOIN jy201805 " & vbCrLf &
            " ON dpl_jyauto = jy_auto " & vbCrLf &
            " WHERE LEFT(dpl_indate, 8) < '20180515' " & vbCrLf &
            " AND dpl_inout = '1' " & vbCrLf &
            " AND dpl_dc <> '1' " & vbCrLf &
            " AND jy_tewonyak = '1' "
        Try
            ' The database is chosen by appending the business code to JinryoDir.
            rsT = My_SELECT(Connection, sSql, WSREC.JinryoDir & Saup)
        Catch ex As Exception
            ' A query failure returns False, the same result as finding no rows.
            TewonyakBogoCheck = False
            Exit Function
        End Try
        If rsT.Rows.Count > 0 Then
            TewonyakBogoCheck = True
        End If
    End Function
End Class
