Imports DrugManagementVB

' The report settings (frmSetting, kept in the user's settings file) and the password change
' (frmPassChange) of user pw15 from tests/data/stock.sql.
<Collection("Program")>
Public Class SettingTests

    ' Saved settings, with a licensing office found at NIMS, are read back by the next window as
    ' on the next start. (The barcode and purchase choices are saved as they are: other report
    ' windows of tests running at the same time read them.)
    <Fact>
    Public Sub SavedSettingsAreReadBack()
        ' A new MySettings reads the saved values. Old keeps the five this test can change so that
        ' Finally can restore them for the other tests.
        Dim Kept As New Global.DrugManagementVB.My.MySettings
        Dim Old As Object() = {Kept.AutoBarcode, Kept.UsePurchaseinfo, Kept.ds_gubun, Kept.ds_place, Kept.ds_office}
        Dim Before As Integer = Ui.Shown.Count
        Try
            ' The first search has an empty name and should raise the message asking for a search
            ' condition. The second searches by name, and the double-click on row 0 picks that
            ' office.
            Ui.Expect("frmSearchOfficeinfo", Sub(d)
                                                             Dim x As frmSearchOfficeinfo = d
                                                             x.btnSearch.PerformClick()
                                                             x.txtOfficeName.Text = "예시구"
                                                             x.btnSearch.PerformClick()
                                                             Grid.Click(x.sprOffice, 0, 0, True)
                                                         End Sub)
            Ui.Run(Sub()
                       ' Only this window gets a LoginRecord, which the NIMS office search goes
                       ' through.
                       Dim f As New frmSetting With {.LogR = ProgramFixture.Login()}
                       f.Show()
                       f.cmbDsGubun.SelectedIndex = 2
                       f.txtDsPlace.Text = "K15 소각장"
                       f.btnOffice.PerformClick()
                       f.btnSave.PerformClick()
                       f.Close()
                   End Sub)
            ' The second window is constructed but never shown, so the saved values must already
            ' be in its controls after construction.
            Dim Read As String = Ui.Run(Function()
                                            Dim f As New frmSetting
                                            ' The six values are joined with "|" so that one
                                            ' comparison checks them all.
                                            Dim s As String = String.Join("|", f.chkBarcodePopup.Checked, f.chkPurchaseinfo.Checked, f.cmbDsGubun.Text, f.txtDsPlace.Text, f.txtOfficeCode.Text, f.txtOffice.Text)
                                            f.Dispose()
                                            Return s
                                        End Function)
            ' The barcode and purchase boxes must still read their old saved values because the
            ' test never touches them. The office code and name come from the office picked in the
            ' search.
            Assert.Equal(String.Join("|", Old(0), Old(1), "2 공무원입회", "K15 소각장", "3660000", "예시구보건소"), Read)
            Assert.Contains(Ui.Shown.Skip(Before), Function(s) s.Contains("검색 조건을 입력 후 조회 해주세요"))
            Assert.Contains(Ui.Shown.Skip(Before), Function(s) s.Contains("저장 되었습니다"))
        Finally
            ' A separate instance writes the old values back and saves them, whether or not the
            ' asserts passed.
            Dim Back As New Global.DrugManagementVB.My.MySettings
            Back.AutoBarcode = Old(0) : Back.UsePurchaseinfo = Old(1) : Back.ds_gubun = Old(2) : Back.ds_place = Old(3) : Back.ds_office = Old(4)
            Back.Save()
        End Try
    End Sub

    ''' <summary>
    ''' Each call resets pw15 to the hash of Old15pass! with no previous password, so every case
    ''' starts from the same stored state.
    ''' </summary>
    Private Shared Function Change(OldPass As String, NewPass As String, RePass As String) As Boolean
        My_EXECUTE(Connection, "UPDATE member SET user_pass = UPPER(SHA2('Old15pass!', 256)), user_prevpass = '' WHERE user_id = 'pw15'")
        Dim User As New userRecord
        userReadFromID("pw15", User)
        ' A refused Save leaves the window open, and Cancel then closes it so the dialog returns.
        Ui.Expect("frmPassChange", Sub(d)
                                                   Dim x As frmPassChange = d
                                                   x.txtOldPassword.Text = OldPass
                                                   x.txtNewPassword.Text = NewPass
                                                   x.txtRePassword.Text = RePass
                                                   x.btnSave.PerformClick()
                                                   If Not x.IsDisposed Then x.btnCancel.PerformClick()
                                               End Sub)
        ' passwordChange gets the stored hash along with the ID, and it returns False when the
        ' change is refused or cancelled.
        Return Ui.Run(Function() passwordChange(User.ID, User.Pass))
    End Function

    ' A password older than six months is changed at login; the new one is stored so that the
    ' login check takes it and no longer the old one.
    <Fact>
    Public Sub PasswordChangedAtLoginIsTheOneTheLoginTakes()
        ' A password date far in the past makes the login demand a new password before going on.
        My_EXECUTE(Connection, "UPDATE member SET user_pass = UPPER(SHA2('Old15pass!', 256)), user_prevpass = '', user_pwdate = '20200101000000' WHERE user_id = 'pw15'")
        Dim Before As Integer = Ui.Shown.Count
        Ui.Expect("frmPassChange", Sub(d)
                                                   Dim x As frmPassChange = d
                                                   x.txtOldPassword.Text = "Old15pass!"
                                                   x.txtNewPassword.Text = "New15pass!x"
                                                   x.txtRePassword.Text = "New15pass!x"
                                                   x.btnSave.PerformClick()
                                               End Sub)
        ' The login uses the old password and answers the change window. LoginTrue stays False, so
        ' this login does not complete after the change.
        Dim LoggedIn As Boolean = Ui.Run(Function()
                                             Dim f As New FrmLogin
                                             f.Show()
                                             f.txtID.Text = "pw15"
                                             f.txtPass.Text = "Old15pass!"
                                             f.btnLogin.PerformClick()
                                             f.Close()
                                             Return f.LoginTrue
                                         End Function)
        Assert.False(LoggedIn)
        Assert.Contains(Ui.Shown.Skip(Before), Function(s) s.Contains("비밀번호가 변경되었습니다"))
        ' After the change, only the new password passes Passwd_Confirm.
        Assert.True(Passwd_Confirm("pw15", "New15pass!x"))
        Assert.False(Passwd_Confirm("pw15", "Old15pass!"))
        ' The old hash moves to user_prevpass in the same uppercase SHA-256 form that
        ' UPPER(SHA2(...)) wrote.
        Assert.Equal(UCase(GetSha256Hash("Old15pass!")), ProgramFixture.Scalar("SELECT user_prevpass FROM member WHERE user_id = 'pw15'"))
    End Sub

    ' A wrong old password, an empty new one or a confirmation that differs is refused with the
    ' window's message, and the stored password stays.
    <Fact>
    Public Sub PasswordChangeRefusesWrongOrMissingInput()
        ' Each case holds the old password, the new one, the confirmation and the expected
        ' message. The last case differs only in letter case, so the confirmation check must be
        ' case-sensitive.
        Dim Cases As String()() = {
            New String() {"Wrong15pass!", "New15pass!x", "New15pass!x", "이전 비밀번호가 틀립니다"},
            New String() {"Old15pass!", "", "", "새로운 비밀번호를 입력하세요"},
            New String() {"Old15pass!", "New15pass!x", "New15pass!y", "비밀번호와 비밀번호확인이 서로 다릅니다"},
            New String() {"Old15pass!", "New15pass!x", "NEW15PASS!X", "비밀번호와 비밀번호확인이 서로 다릅니다"}}
        For Each c As String() In Cases
            Dim Before As Integer = Ui.Shown.Count
            ' Every refused case must leave the stored password as it was.
            Assert.False(Change(c(0), c(1), c(2)))
            Assert.Contains(Ui.Shown.Skip(Before), Function(s) s.Contains(c(3)))
            Assert.True(Passwd_Confirm("pw15", "Old15pass!"))
        Next
    End Sub
End Class
