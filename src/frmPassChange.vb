''' <summary>
''' Runs a password-change dialog for one member, in a normal mode and in a reset mode chosen by
''' uInit. The caller fills uID, uPass and uInit before calling firstSetting, since that method and
''' the save handler read them. btnSave_Click checks the typed passwords in order, rejects reuse of
''' the stored previous password, then writes one UPDATE to the member table. uChange tells the
''' caller afterwards whether the save went through, so it only reads True after a successful save.
''' </summary>
Public Class frmPassChange
    ''' <summary>
    ''' Put into the UPDATE's WHERE clause and into both lookups, so it selects the single member
    ''' row the dialog changes.
    ''' </summary>
    Friend uID As String            '사용자 ID...
    ''' <summary>
    ''' Holds the stored value that passwordCompare checks against the SHA256 and MD5 results of
    ''' typed text, not plain text.
    ''' </summary>
    Friend uPass As String          '사용자 비밀번호
    '------------------------
    '정상적인 비밀번호 변경여부...
    'True = 정상, False = 취소
    '------------------------
    Friend uChange As Boolean
    ''' <summary>
    ''' True selects reset mode, which skips the old-password check and the strength rules and locks
    ''' the account on save.
    ''' </summary>
    Friend uInit As Boolean

    '------------------------
    '최초 화면 설정...
    '------------------------
    Friend Sub firstSetting()
        ' In reset mode the stored value is shown in the disabled old-password box, so pPass in
        ' btnSave_Click equals uPass.
        If uInit Then
            txtOldPassword.Text = uPass
            txtOldPassword.Enabled = False
            txtOldPassword.BackColor = Color.Gainsboro

            Me.Text = "비밀번호 초기화..."
        End If
    End Sub

    '-------------------------------------------------------------
    '종료
    '-------------------------------------------------------------
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        uChange = False
        Me.Close()
    End Sub

    '-------------------------------------------------------------
    '비밀번호 변경
    '-------------------------------------------------------------
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim pPass As String

        ' Every input is trimmed, so leading or trailing spaces never become part of a password.
        pPass = Trim(txtOldPassword.Text)
        If uInit Then
        Else
            If Trim(pPass) = "" Then
                Msg("이전 비밀번호를 입력하세요.!!", MessageBoxButtons.OK, 1, "")
                Exit Sub
            End If
            If passwordCompare(uPass, pPass) = False Then
                Msg("이전 비밀번호가 틀립니다. 다시 입력하세요.!!", MessageBoxButtons.OK, 1, "")
                Exit Sub
            End If
        End If

        Dim pNewPass As String
        pNewPass = Trim(txtNewPassword.Text)
        If Trim(pNewPass) = "" Then
            Msg("새로운 비밀번호를 입력하세요.!!", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If
        Dim p2PNewPass As String
        p2PNewPass = Trim(txtRePassword.Text)
        If Trim(p2PNewPass) = "" Then
            Msg("비밀번호 확인을 입력하세요.!!", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If
        If pNewPass <> p2PNewPass Then
            Msg("비밀번호와 비밀번호확인이 서로 다릅니다. 다시 입력하세요.!!", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If
        If uInit Then
            If passwordCompare(pPass, pNewPass) Then
                Msg("이전 비밀번호와 새로운 비밀번호가 서로 같습니다. 다시 입력하세요.!!", MessageBoxButtons.OK, 1, "")
                Exit Sub
            End If
        Else
            If UCase(pPass) = UCase(pNewPass) Then
                Msg("이전 비밀번호와 새로운 비밀번호가 서로 같습니다. 다시 입력하세요.!!", MessageBoxButtons.OK, 1, "")
                Exit Sub
            End If
        End If

        ' Strength rules apply only outside reset mode.
        If uInit = False AndAlso passwordValidate(pNewPass) = False Then
            MsgBox("입력하신 비밀번호가 보안에 취약합니다.!!" & vbCrLf &
                   "개인 정보보호법 제92조(안전조치)에 의거 안전한 비밀번호로 설정해 주시기 바랍니다.!!" & vbCrLf & vbCrLf &
                   " - 9자리 이하인 경우 영문자, 특수문자, 숫자 조합" & vbCrLf &
                   " - 10자리 이상이면 영문자, 특수문자, 숫자 중 2종류 조합" & vbCrLf &
                   " - 2개의 비밀번호를 교대로 사용 금지", vbCritical)
            txtNewPassword.Focus()
            Exit Sub
        End If

        Dim PrevPass As String
        ' An empty result, whether no row or no stored value, skips the reuse check.
        PrevPass = prevPasswardSeek(uID)
        If Trim(PrevPass) <> "" Then
            If passwordCompare(PrevPass, pNewPass) Then
                MsgBox("최근 사용한 비밀번호 입니다.!!" & vbCrLf &
                       "2가지 비밀번호를 교대로 사용 할 수 없습니다.!!" & vbCrLf & vbCrLf &
                       "다시 입력하세요.!!", vbInformation, "예 시 상 사 (주)")
                Exit Sub
            End If
        End If

        Dim SQLQuery As String
        SQLQuery = " UPDATE member SET "
        ' Reset mode sets user_lock to '2' and stamps user_lockdate unless the account is already
        ' locked with '1', and it leaves user_prevpass alone.
        If uInit Then
            If userLocked(uID) = False Then
                SQLQuery = SQLQuery + vbLf + " user_lock = '2', "
                SQLQuery = SQLQuery + vbLf + " user_lockdate = DATE_FORMAT(now(),'%Y%m%d%H%i%s'), "
            End If
        Else
            SQLQuery = SQLQuery + vbLf + " user_lock = '0', "
            SQLQuery = SQLQuery + vbLf + " user_lockdate = '', "
            ' user_prevpass is assigned before user_pass is overwritten, so under MySQL's
            ' left-to-right UPDATE assignment it receives the old stored value that
            ' prevPasswardSeek reads next time.
            SQLQuery = SQLQuery + vbLf + " user_prevpass = user_pass, "
        End If
        SQLQuery = SQLQuery + vbLf + " user_pass = '" + passwordEncryption("SHA256", pNewPass) + "', "
        SQLQuery = SQLQuery + vbLf + " user_pwdate = DATE_FORMAT(now(),'%Y%m%d%H%i%s') "
        SQLQuery = SQLQuery + vbLf + " WHERE user_id = '" + sqlText(uID) + "' "

        My_EXECUTE(Connection, SQLQuery, WSREC.DBDir)

        uChange = True
        Me.Close()
    End Sub

    '-------------------------------------------------------------
    '최근 사용한 비밀번호
    '-------------------------------------------------------------
    Private Function prevPasswardSeek(ByVal oUID As String) As String
        Dim loginTable As DataTable
        Dim SQLQuery As String

        SQLQuery = " SELECT * FROM member "
        SQLQuery = SQLQuery + " WHERE user_id = '" + sqlText(oUID) + "' "
        loginTable = My_SELECT(Connection, SQLQuery, "")

        If loginTable.Rows.Count = 0 Then
            prevPasswardSeek = ""
        Else
            ' Concatenating "" turns a database null into an empty string before trimming.
            prevPasswardSeek = Trim(loginTable.Rows(0)("user_prevpass") & "")
        End If

    End Function

    Private Function userLocked(ByVal userID As String) As Boolean
        Dim SQLQuery As String
        SQLQuery = " SELECT * FROM member "
        SQLQuery = SQLQuery + " WHERE user_id = '" + sqlText(userID) + "' "
        ' Only the value '1' counts as locked; the '2' set by a reset does not.
        SQLQuery = SQLQuery + " AND user_lock = '1' "

        Dim loginTable As DataTable
        loginTable = My_SELECT(Connection, SQLQuery, WSREC.DBDir)
        If loginTable.Rows.Count = 0 Then
            userLocked = False
        Else
            userLocked = True
        End If

    End Function

    Private Function passwordCompare(ByVal firstPass As String, ByVal secondPass As String) As Boolean
        passwordCompare = False

        ' Matching either hash kind lets a stored value of either format pass, and UCase makes the
        ' hex case irrelevant.
        If UCase(firstPass) = UCase(passwordEncryption("SHA256", secondPass)) Then
            passwordCompare = True
        ElseIf UCase(firstPass) = UCase(passwordEncryption("MD5", secondPass)) Then
            passwordCompare = True
        Else
        End If
    End Function

    Friend Function passwordValidate(ByRef uPass As String) As Boolean
        Dim i As Integer
        Dim asciiChar As Integer
        Dim UpperCase As Integer = 0
        Dim LowerCase As Integer = 0
        Dim Number As Integer = 0
        Dim SpecialCahr As Integer = 0
        Dim passKind As Integer

        ' Passwords under 8 characters fail before any character is examined.
        If Len(uPass) < 8 Then
            Return False
        End If

        For i = 1 To Len(uPass)
            asciiChar = Asc(Mid(uPass, i, 1))
            ' Both letter cases set UpperCase, so letters add at most one kind.
            If asciiChar >= 65 AndAlso asciiChar <= 90 OrElse asciiChar >= 97 AndAlso asciiChar <= 122 Then   '영문자
                UpperCase = 1
            ElseIf asciiChar >= 48 AndAlso asciiChar <= 57 Then   '숫자
                Number = 1
            ElseIf asciiChar >= 33 AndAlso asciiChar <= 47 OrElse
               asciiChar >= 58 AndAlso asciiChar <= 64 OrElse
               asciiChar >= 91 AndAlso asciiChar <= 96 OrElse
               asciiChar >= 123 AndAlso asciiChar <= 126 Then     '특수문자
                SpecialCahr = 1
            End If
        Next i

        If UpperCase = 1 And LowerCase = 1 Then  '대소문자는 하나로 봄
            LowerCase = 0
        End If

        passKind = UpperCase + LowerCase + Number + SpecialCahr

        ' Example: "abc12345" has letters and digits, kind 2, length 8, so it fails; "abc1234!"
        ' reaches kind 3 and passes; "abcdefghi1" has length 10 and kind 2, so it passes.
        If Len(uPass) < 10 Then
            If passKind >= 3 Then
                Return True
            End If

        Else
            If passKind >= 2 Then
                Return True
            End If
        End If

        Return False

    End Function

    Private Function sqlText(ByVal value As String) As String
        ' Backslashes are doubled before quotes, so O'Ne\l becomes O''Ne\\l for a single-quoted
        ' SQL literal.
        Return Replace(Replace(value, "\", "\\"), "'", "''")
    End Function

End Class
