' Shows one stored drug-management record for the current business unit and files a cancellation
' report against it. Load looks the record up by UserNO, fills the read-only fields, keeps it in
' tdmR and sets FormLoadChk. The cancel button needs that flag, a confirmation and a reason, then
' saves a new record that points back to the original. The checkbox sets Send, and the form colour
' shows which way it is set.
Imports DevComponents.DotNetBar

Public Class frmBuyCancel
    Friend LogR As LoginRecord = New LoginRecord
    Friend UserNO As String
    Dim FormLoadChk As Boolean = False
    Dim tdmR As DrugManagementRecord
    Public Sub New()
        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()


        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        Call SelectAllnCursor(Me)
    End Sub


    Private Sub frmDrugBuyCancel_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub


    Private Sub frmDrugBuyCancel_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Dim SQL As String
        Dim DT As DataTable
        Dim dmR As New DrugManagementRecord
        If Trim(UserNO) <> "" Then
            ' Mid takes five characters from position 15 of the generated number, and Val drops
            ' leading zeros, so "00012" shows as 12.
            txtUserSeq.Text = Val(Mid(Get_UserNo("PCM", LogR.Saup), 15, 5))
            SQL = "SELECT * FROM drugmanagement " & vbCrLf & _
           " WHERE dm_saup = '" & SqlStr(LogR.Saup) & "' " & vbCrLf & _
           " AND dm_userno = '" & SqlStr(UserNO) & "' "
            DT = My_SELECT(Connection, SQL, WSREC.DBDir)
            If DT.Rows.Count = 0 Then
                DT = Nothing
                Msg("데이터가 존재하지 않습니다.", MessageBoxButtons.OK, 1, "")
                Exit Sub
            End If
            dmReadFromDT(DT.Rows(0), dmR)
            ' InDate holds 14 digits; the format splits them into groups of 4, 2, 2, 2, 2 and 2
            ' digits with separators.
            txtOutDate.Text = Format(Val(dmR.InDate), "0000-00-00 00:00:00")
            txtYmd.Text = Format(Val(dmR.Ymd), "0000-00-00")
            txtName.Text = dmR.Name
            txtDamdangUserNo.Text = dmR.UserNo
            txtOpCompany.Text = dmR.OpDrugCompany
            txtOpDrugNo.Text = dmR.OpDrugNo
            ' Checking the box here fires CheckedChanged while FormLoadChk is still False, so only
            ' the colour changes and no warning appears.
            If dmR.Send = "0" Then
                chkSendNims.Checked = True
            End If
            tdmR = dmR
            FormLoadChk = True
        End If
    End Sub

    Private Sub frmDrugBuyCancel_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        txtBigo.Focus()
    End Sub


    Private Sub btnCancelBogo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancelBogo.Click
        Dim dmR As DrugManagementRecord
        ' The flag stays False when UserNO is blank or no row matched.
        If Not FormLoadChk Then
            Msg("데이터가 존재하지 않습니다.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If
        If Msg("취소하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = Windows.Forms.DialogResult.No Then Exit Sub
        dmR = tdmR
        ' Single quotes become backticks before the reason is stored.
        dmR.Bigo = Replace(txtBigo.Text, "'", "`")
        If Trim(dmR.Bigo) = "" Then
            Msg("취소사유를 입력해주세요.", MessageBoxButtons.OK, 1, "")
            txtBigo.Focus()
            Exit Sub
        End If
        ' The new record keeps the original number in RefUserNo and gets a fresh number built from
        ' txtUserSeq.
        dmR.RefUserNo = dmR.UserNo
        dmR.UserNo = Check_UserNo(Trim(txtUserSeq.Text), "PCM", LogR.Saup)
        dmR.BogoCode = "1"
        dmR.InDate = Format(Now, "yyyyMMddHHmmss")
        dmR.Send = IIf(chkSendNims.Checked, "0", "1")
        ' Report XML is built only when the box is unchecked; if building fails, nothing is saved
        ' and the form stays open.
        If dmR.Send = "1" Then
            If Not MakeBogoXml(LogR.NimsKey, LogR.NimsEncKey, dmR, Me.Bounds, True) Then Exit Sub
        End If
        Call DrugMSave(dmR)
        Msg("취소되었습니다.", MessageBoxButtons.OK, 1, "")
        Me.Close()
    End Sub

    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub chkSendNims_CheckedChanged(sender As Object, e As EventArgs) Handles chkSendNims.CheckedChanged
        If chkSendNims.Checked Then
            If FormLoadChk Then
                Msg("이 항목을 체크할 경우 Nims홈페이지에 데이터를 전송하지않습니다." & vbCrLf & "홈페이지 데이터가 달라질 수 있습니다.", MessageBoxButtons.OK, 1, "")
            End If
            BackColor = Color.FromArgb(255, 200, 200)
        Else
            BackColor = Color.FromArgb(225, 235, 245)
        End If
    End Sub
End Class
