Imports DrugManagementVB

''' <summary>
''' The Program collection groups these tests with the other test classes that use it, so they run
''' one at a time against the same login state and message log.
''' </summary>
<Collection("Program")>
Public Class LoginTests

    ''' <summary>
    ''' Builds a new login form on the UI thread, fills in the ID and password, and clicks Login. It
    ''' returns the form so a test can read LoginTrue and LogR. The ID defaults to the seeded
    ''' "admin" user.
    ''' </summary>
    Private Function TryLogin(Pass As String, Optional ID As String = "admin") As FrmLogin
        Return Ui.Run(Function()
                          Dim f As New FrmLogin
                          f.Show()
                          f.txtID.Text = ID
                          f.txtPass.Text = Pass
                          f.btnLogin.PerformClick()
                          Return f
                      End Function)
    End Function

    <Fact>
    Public Sub LoginWithTheSeededUserFillsTheUserAndTheBusiness()
        ' dmUsrR is cleared first so that the ID check below proves this login set it, not an
        ' earlier test.
        dmUsrR = Nothing
        Dim f As FrmLogin = TryLogin("admin1234")
        Assert.True(f.LoginTrue)
        Assert.Equal("admin", dmUsrR.ID)
        Assert.Equal("F01A8E9CBB0B40E699F8973F15030CE6", f.LogR.NimsKey)
    End Sub

    <Fact>
    Public Sub AWrongPasswordIsRefused()
        ' Only the messages shown after this count go to Skip(Before), so a refusal shown by an
        ' earlier test cannot satisfy the assertion.
        Dim Before As Integer = Ui.Shown.Count
        Dim f As FrmLogin = TryLogin("wrong")
        Assert.False(f.LoginTrue)
        Assert.Contains(Ui.Shown.Skip(Before), Function(s) s.Contains("비밀번호가 틀립니다"))
        Ui.Run(Sub() f.Close())
    End Sub

    ' A user without a stop date is not taken for a stopped one.
    <Fact>
    Public Sub AUserWithoutAStopDateLogsIn()
        Dim f As FrmLogin = TryLogin("Login00pass!", "nostop")
        ' The messages shown so far are the failure text, so a refused login reports why.
        Assert.True(f.LoginTrue, String.Join(" / ", Ui.Shown))
        Ui.Run(Sub() f.Close())
    End Sub
End Class
