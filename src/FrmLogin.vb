''' <summary>
''' 로그인: Sub Main shows this before either main window. A user from the member table signs in
''' with ID and password for one business of drugmanagementbase; on success dmUsrR holds the user,
''' LogR the business's NIMS data and LoginTrue is set. The last ID is kept in the Save_ID setting.
''' </summary>
Public Class FrmLogin

    Friend LoginTrue As Boolean = False
    Friend LogR As New modStructure.LoginRecord

    Public Sub New()
        InitializeComponent()
        SelectAllnCursor(Me)

        SaupComboSetFromBase(cmbSaup)
        txtID.Text = My.Settings.Save_ID
    End Sub

    Private Sub FrmLogin_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If Trim(txtID.Text) = "" Then txtID.Focus() Else txtPass.Focus()
    End Sub

    Private Sub txtID_KeyDown(sender As Object, e As KeyEventArgs) Handles txtID.KeyDown
        If e.KeyCode = Keys.Enter Then txtPass.Focus()
    End Sub

    Private Sub txtPass_KeyDown(sender As Object, e As KeyEventArgs) Handles txtPass.KeyDown
        If e.KeyCode = Keys.Enter Then btnLogin.PerformClick()
    End Sub

    Private Sub btnLogin_Click(sender As Object, e As EventArgs) Handles btnLogin.Click
        Dim UserID As String = Trim(txtID.Text)
        Dim tuserR As New modStructure.userRecord
        Dim errMessage As String = ""
        Dim uIndex As Short = 0

        If UserID = "" Then
            Msg("사용자 ID를 입력하세요.!!", MessageBoxButtons.OK, 1, "")
            txtID.Focus()
            Exit Sub
        End If

        ' An unknown ID or a stopped user is told inside User_Confirm (uIndex 0). Past the ID check
        ' it only hands its message back, e.g. after a locked user changed the password.
        If User_Confirm(UserID, tuserR, errMessage, uIndex) = False Then
            If uIndex > 0 AndAlso errMessage <> "" Then Msg(errMessage, MessageBoxButtons.OK, 1, "")
            txtPass.Text = ""
            If uIndex = 0 Then txtID.Focus() Else txtPass.Focus()
            Exit Sub
        End If

        If Passwd_Confirm(UserID, txtPass.Text) = False Then
            Msg("비밀번호가 틀립니다. 다시 입력하세요.!!", MessageBoxButtons.OK, 1, "")
            txtPass.Text = ""
            txtPass.Focus()
            Exit Sub
        End If

        ' Set_LoginData tells why the business's NIMS data cannot be used.
        If Set_LoginData(Trim(Split(Trim(cmbSaup.Text) & " ", " ")(0)), LogR) = False Then Exit Sub

        dmUsrR = tuserR
        My.Settings.Save_ID = UserID
        My.Settings.Save()

        LoginTrue = True
        Me.Close()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        LoginTrue = False
        Me.Close()
    End Sub

End Class
