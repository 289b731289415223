Imports System.Security.Cryptography

Module modLogin
    ''' <summary>
    ''' Returns True when the ID may log in and False otherwise, with errMessage holding the text
    ''' for the caller to show. uIndex reports how far the checks got: 0 means the ID lookup failed,
    ''' 1 means the ID is valid, 2 means the password was just changed, and 3 means a suggested
    ''' change was declined but login still goes ahead.
    ''' </summary>
    Friend Function User_Confirm(User As String, ByRef tuserR As userRecord, ByRef errMessage As String, Optional ByRef uIndex As Short = 0) As Boolean
        Dim yyyymmdd As String
        Dim dateErr As Boolean
        Dim endDate As String
        Dim pwChangeCheck As Boolean
        Dim ShortPass As Boolean

        ' Today is built as yyyyMMdd text so it can be compared as a string with the stored
        ' suspension day. Eight-digit strings of the same length sort in the same order as the
        ' days they hold.
        yyyymmdd = Date.Now.ToString("yyyyMMdd")

        uIndex = 0
        ' A lookup or permission failure is shown right away and returns with uIndex still 0.
        If userReadFromID(User, tuserR, errMessage) = False Then
            Msg(errMessage, MessageBoxButtons.OK, 1, "")
            User_Confirm = False
            Exit Function
        End If

        '사용중지 날자 확인
        If Trim(tuserR.Jungji & "") <> "" Then
            ' The >= comparison means the suspension already applies on the stored day itself.
            If Trim(yyyymmdd) >= Trim(tuserR.Jungji) Then
                MsgBox(sFormat(tuserR.Jungji, "0000년 00월 00일") & "에 사용중지된 사용자입니다.!!")
                User_Confirm = False
                Exit Function
            End If
        End If

        ' uIndex is set to 1 only after the ID and suspension checks pass, so the caller can tell
        ' an ID failure from a later one.
        uIndex = 1 'ID에 이상없슴
        pwChangeCheck = False

        '로그오프(사용정지) 상태확인
        Select Case Trim(tuserR.Lock)
            ' Lock values 3, 2 and 1 all block login unless the user agrees to register a new
            ' password. The temporary password from the administrator is entered as the old one in
            ' that dialog.
            Case "3"
                '사용자 Lock 3 for New
                Select Case MsgBox("일시적(신규등록)으로 접근제한된 사용자입니다.!!" & vbCrLf & vbCrLf & " 비밀번호를 새로 등록하시겠습니까?" & vbCrLf & "  (관리자가 부여한 임시 비밀번호를 이전 비밀번호에 입력)", MsgBoxStyle.YesNo)
                    Case MsgBoxResult.No
                        User_Confirm = False
                        errMessage = "비밀번호를 새로 등록하셔야 로그인 할 수 있습니다.!!"
                        Exit Function
                    Case Else
                        '비밀번호 변경 절차로 진행
                        pwChangeCheck = True
                End Select
            Case "2"
                '사용자 Lock 2 for 관리자가 패스워드 초기화
                Select Case MsgBox("일시적(비밀번호 초기화)으로 접근제한된 사용자입니다.!!" & vbCrLf & vbCrLf & " 비밀번호를 새로 등록하시겠습니까?" & vbCrLf & "  (관리자가 부여한 임시 비밀번호를 이전 비밀번호에 입력)", MsgBoxStyle.YesNo)
                    Case MsgBoxResult.No
                        User_Confirm = False
                        errMessage = "비밀번호를 새로 등록하셔야 로그인 할 수 있습니다.!!"
                        Exit Function
                    Case Else
                        '비밀번호 변경 절차로 진행
                        pwChangeCheck = True
                End Select
            ' This prompt goes through the Msg helper, not MsgBox, and only a Yes answer
            ' continues. Any other answer returns False and leaves errMessage as it was.
            Case "1"
                'Lock 1 for 비밀번호 5회 실페
                Select Case Msg("일시적(비밀번호 5회 실패)으로 접근제한된 사용자입니다.!!" & vbCrLf & vbCrLf & " 비밀번호를 새로 등록하시겠습니까?" & vbCrLf & "  (관리자가 부여한 임시 비밀번호를 이전 비밀번호에 입력)", MessageBoxButtons.YesNo, 1, "")
                    Case MsgBoxResult.Yes
                        '비밀번호 변경 절차로 진행
                        pwChangeCheck = True
                    Case Else
                        User_Confirm = False
                        Exit Function
                End Select
            ' Any other Lock value, including empty, is treated as a normal account and only its
            ' password age is checked.
            Case Else
                '정상 계정
                ShortPass = False
                ' The first eight characters of pwDate are read as a number and laid out as
                ' 0000-00-00. If that is not a valid date, the age check is skipped and login
                ' continues.
                If IsDate(Format(Val(Mid(tuserR.pwDate, 1, 8)), "0000-00-00")) = True Then
                    dateErr = False
                    ' endDate is the last allowed day, six months after the last change, kept as
                    ' yyyy-MM-dd text.
                    endDate = Format(CDate(Format(Val(Mid(tuserR.pwDate, 1, 8)), "0000-00-00")).AddMonths(6), "yyyy-MM-dd") '비밀번호 변경 마지막날
                    ' This text comparison relies on the current culture's short date having the
                    ' same yyyy-MM-dd layout as endDate.
                    If Trim(endDate) > Today.ToShortDateString Then
                        Dim dateDiffV As Integer
                        '비밀번호 변경경과일 <= 180 (6개월 이내)
                        dateDiffV = DateDiff("d", Today, endDate)
                        If dateErr Then
                            If MsgBox("동일한 비밀번호를 6개월 이상 사용하고 계십니다.!!" & vbCrLf & "개인정보를 안전하게 보호하기 위해 비밀번호를 변경해 주시기 바랍니다." & vbCrLf & "2019년 7월이후에 비밀번호를 변경하지 않으면 로그인할 수 없습니다." & vbCrLf & vbCrLf + "비밀번호를 변경하시겠습니까?", MsgBoxStyle.YesNo) = vbYes Then
                                pwChangeCheck = True
                            End If
                        Else
                            ' The reminder appears only when 1 to 7 days remain. For example, 5
                            ' days left shows the prompt, while 10 days left shows nothing.
                            ' Answering Yes requests a change.
                            If dateDiffV > 0 And dateDiffV <= 7 Then
                                If MsgBox("동일한 비밀번호를 6개월 가까이 사용하고 계십니다.!!" & vbCrLf & "개인정보를 안전하게 보호하기 위해 비밀번호를 변경해 주시기 바랍니다." & vbCrLf & "6개월이 지난후 비밀번호를 변경하지 않으면 로그인할 수 없습니다." & vbCrLf & vbCrLf + "비밀번호를 변경하시겠습니까?", MsgBoxStyle.YesNo) = vbYes Then
                                    pwChangeCheck = True
                                End If
                            End If
                        End If
                    Else
                        ' The password has expired. A change is forced, and ShortPass records that
                        ' declining it must block login.
                        Msg("동일한 비밀번호를 6개월 이상 사용하고 계십니다.!!" & vbCrLf & "개인정보를 안전하게 보호하기 위해 비밀번호를 변경해 주시기 바랍니다.", MessageBoxButtons.OK, 1, "")
                        pwChangeCheck = True
                        ShortPass = True
                    End If
                End If
        End Select

        ' If the change dialog reports success, login still fails with uIndex 2, so the user must
        ' type the new password again.
        If pwChangeCheck Then
            If passwordChange(tuserR.ID, tuserR.Pass) Then
                uIndex = 2
                User_Confirm = False
                errMessage = "비밀번호가 변경되었습니다" + vbCrLf + vbCrLf + "비밀번호를 다시 입력 해 주세요.!!"
                Exit Function
            End If
            '비밀번호 변경사항이 아님.
            If Trim(tuserR.Lock) = "1" Or Trim(tuserR.Lock) = "2" Or Trim(tuserR.Lock) = "3" Then
                errMessage = "비밀번호를 새로 등록하셔야 로그인 할 수 있습니다.!!"
                User_Confirm = False
                Exit Function
            Else
                If ShortPass Then
                    User_Confirm = False
                    Exit Function
                End If
                uIndex = 3
            End If
        End If

        Return True
    End Function
    ''' <summary>
    ''' Shows the password-change form modally and returns its uChange flag. It returns False
    ''' without showing anything when FormActing reports the form is already active.
    ''' </summary>
    Friend Function passwordChange(uID As String, uPass As String) As Boolean
        Dim tfrmPassChange As New frmPassChange()

        If FormActing("frmPassChange", True) Then
            ' The instance created above is never shown in this case, so it is released here.
            tfrmPassChange.Dispose()
            Return False
        End If
        tfrmPassChange.uID = uID
        tfrmPassChange.uPass = uPass
        ' uChange starts False, so closing the dialog without saving counts as no change.
        tfrmPassChange.uChange = False
        tfrmPassChange.uInit = False
        With tfrmPassChange
            .firstSetting()
            .ShowDialog()
            passwordChange = .uChange
            .Dispose()
        End With
    End Function

    ''' <summary>
    ''' Formats a stored value for display with a numeric or date pattern. The result type is Object
    ''' because none is declared. A value that reads as zero is formatted only if the result stays
    ''' numeric. For example, "abc" gives Val 0, and formatting it with the year-month-day pattern
    ''' yields non-numeric text, so the result is "".
    ''' </summary>
    Public Function sFormat(Str As String, Style As String)
        If Val(Str) = 0 Then
            sFormat = If(IsNumeric(Format(Val(Str), Style)) = True, Format(Val(Str), Style), "")
        Else
            ' Text without a dot that parses as a date goes through CDate. Other values are
            ' formatted as numbers.
            If InStr(Str, ".") = 0 AndAlso IsDate(Str) Then
                sFormat = Format(CDate(Str), Style)
            Else
                sFormat = Format(Val(Str), Style)
            End If
        End If
    End Function

    ''' <summary>
    ''' Loads one member row by user_id into tuserR, then checks permission. It returns False with
    ''' errMessage set when there is no row or the account has no access.
    ''' </summary>
    Friend Function userReadFromID(userID As String, ByRef tuserR As userRecord, Optional ByRef errMessage As String = "") As Boolean
        Dim SQL As String
        Dim Dset As DataTable
        SQL = " SELECT * FROM member "
        ' The ID is escaped by SqlText before it is placed inside the quoted SQL literal.
        SQL += " WHERE user_id = '" & SqlText(userID) + "' "
        Dset = My_SELECT(Connection, SQL, WSREC.DBDir)

        If Dset.Rows.Count = 0 Then
            errMessage = "미등록 사용자입니다.!! ( New클릭 계정으로 로그인 해주세요. )"
            Return False
        End If

        With Dset.Rows(0)
            ' Appending "" turns DBNull columns into empty strings before Trim. Only the first row
            ' is read.
            tuserR.ID = Trim(Dset.Rows(0).Item("user_id") & "")                                       '사용자 ID
            tuserR.Pass = Trim(Dset.Rows(0).Item("user_pass") & "")                                   '비밀번호
            tuserR.Bu = Trim(Dset.Rows(0).Item("user_bu") & "")                                  '소속/부서
            tuserR.Jinchal = Trim(Dset.Rows(0).Item("user_jinchal") & "")                            '직/진찰-등급
            tuserR.Name = Trim(Dset.Rows(0).Item("user_name") & "")                     '사용자명
            tuserR.Jungji = Trim(Dset.Rows(0).Item("user_jungji") & "")                 '사용중지날짜
            tuserR.Part = Trim(Dset.Rows(0).Item("user_part") & "")                   '계정구분(사용자권한)
            ' The signature image itself is not loaded here; only its path below is.
            tuserR.Sign = ""                                                       '결재서명(사진)
            tuserR.signPath = Trim(Dset.Rows(0).Item("user_signpath") & "")           '서명이미지 경로&파일명
            tuserR.Etc1 = Trim(Dset.Rows(0).Item("user_etc1") & "")                    '사용자 이메일
            tuserR.Etc2 = Trim(Dset.Rows(0).Item("user_etc2") & "")                 '사용자 연락처(모바일번호)
            tuserR.inDate = Trim(Dset.Rows(0).Item("user_indate") & "")               '계정생성 날짜
            tuserR.pwDate = Trim(Dset.Rows(0).Item("user_pwdate") & "")       '비밀번호 변경마지막 날짜
            tuserR.Etc3 = Trim(Dset.Rows(0).Item("user_etc3") & "")                               'Not Empty
            tuserR.Etc4 = Trim(Dset.Rows(0).Item("user_etc4") & "")                               'Not Empty
            tuserR.Etc5 = Trim(Dset.Rows(0).Item("user_etc5") & "")                               'Not Empty
            tuserR.certID = Trim(Dset.Rows(0).Item("user_certid") & "")                         '공인인증ID
            tuserR.certPass = Trim(Dset.Rows(0).Item("user_certpass") & "")                   '공인인증비밀번호
            tuserR.certDN = Trim(Dset.Rows(0).Item("user_certdn") & "")                      '공인인증DN=교육청 인증서 DN
            tuserR.certSSN = Trim(Dset.Rows(0).Item("user_certssn") & "")           '공인인증서SSN=사업자번호 6~9
            tuserR.certStatus = Trim(Dset.Rows(0).Item("user_certstatus") & "")           '공인인증서 인증상태
            tuserR.certSymd = Trim(Dset.Rows(0).Item("user_certsymd") & "")                '공인인증서 Start Date.
            tuserR.certEymd = Trim(Dset.Rows(0).Item("user_certeymd") & "")             '공인인증서 End Date.
            tuserR.certNumber = Trim(Dset.Rows(0).Item("user_certnumber") & "")                     '공인인증번호℡
            tuserR.certDate = Trim(Dset.Rows(0).Item("user_certdate") & "")                         '인증체크날짜
            tuserR.Lock = Trim(Dset.Rows(0).Item("user_lock") & "")                                  '로그인락(Empy=정상계정(사용허용)1~5회비밀번호실패)
            tuserR.lockDate = Trim(Dset.Rows(0).Item("user_lockdate") & "")                          '로그인실패시 날짜
        End With

        ' Part "9" passes regardless of department. Other accounts pass only when Bu is "01", "06"
        ' or "11".
        If tuserR.Part = "9" Then
            Return True
        Else
            Select Case tuserR.Bu
                Case "01", "06", "11"
                    Return True
                Case Else
                    errMessage = "마약류통합관리시스템을 사용할 수 있는 권한이 없습니다."
                    Return False
            End Select
        End If
    End Function

    ''' <summary>
    ''' Tries the stored password forms in order: SHA-256, then MD5, then plain text. Plain text is
    ''' tried only when the typed value is not itself hash-shaped, so typing a stored hash string
    ''' cannot match a plain-text row.
    ''' </summary>
    Friend Function Passwd_Confirm(User As String, Passwd As String) As Boolean

        If userPasswordCheck("SHA256", User, Passwd) Then Return True
        If userPasswordCheck("MD5", User, Passwd) Then Return True      '이전버전 MD5
        If Not isHashText(Passwd) AndAlso userPasswordCheck("", User, Passwd) Then Return True        '마지막버전 설치 최초사용 패스워드

        Return False
    End Function

    ''' <summary>
    ''' Succeeds when any member row has this ID and a user_pass equal to the transformed password.
    ''' The stored value is never read back.
    ''' </summary>
    Private Function userPasswordCheck(encType As String, User As String, Passwd As String) As Boolean
        Dim SQL As String
        Dim Dset As DataTable

        SQL = " SELECT user_pass FROM member "
        SQL += " WHERE user_ID = '" + SqlText(User) + "' "
        SQL += " AND user_pass = '" + SqlText(passwordEncryption(encType, Passwd)) + "' "

        Dset = My_SELECT(Connection, SQL, WSREC.DBDir)

        If Dset.Rows.Count = 0 Then Return False
        Return True
    End Function

    Private Function SqlText(value As String) As String
        ' Backslashes are doubled and single quotes are doubled. For example, O'Neil becomes
        ' O''Neil and a\b becomes a\\b.
        Return Replace(Replace(value, "\", "\\"), "'", "''")
    End Function

    Private Function isHashText(value As String) As Boolean
        If value Is Nothing Then Return False
        ' 32 and 64 are the lengths of MD5 and SHA-256 hex strings. Uri.IsHexDigit accepts either
        ' letter case, and Nothing yields False.
        Return (value.Length = 32 OrElse value.Length = 64) AndAlso Array.TrueForAll(value.ToCharArray(), AddressOf Uri.IsHexDigit)
    End Function

    Friend Function passwordEncryption(encType As String, srcPass As String) As String

        ' UCase makes the type name case-insensitive. An empty or unknown type returns the
        ' password unchanged.
        Select Case UCase(encType)
            Case "MD5"
                passwordEncryption = encryptFromMD5(srcPass)
            Case "SHA256"
                passwordEncryption = encryptFromSha256(srcPass)
            Case Else
                passwordEncryption = srcPass '이전버전 패스워드 (미암호화)
        End Select

    End Function
    Function encryptFromMD5(ByRef srcString As String, Optional ByRef tappPath As String = "") As String
        encryptFromMD5 = GetMd5Hash(srcString)
    End Function

    Function encryptFromSha256(ByRef srcString As String) As String
        encryptFromSha256 = GetSha256Hash(srcString)
    End Function
    ''' <summary>
    ''' Produces uppercase hex with two characters per byte, so 16 MD5 bytes become 32 characters.
    ''' The bytes come from Encoding.Default, so a stored hash matches only text encoded the same
    ''' way.
    ''' </summary>
    Public Function GetMd5Hash(input As String) As String
        ' Create a new instance of the MD5 object.
        Dim md5Hasher As MD5 = MD5.Create()

        ' Convert the input string to a byte array and compute the hash.
        Dim data As Byte() = md5Hasher.ComputeHash(System.Text.Encoding.Default.GetBytes(input))

        ' Create a new Stringbuilder to collect the bytes and create a string.
        Dim sBuilder As New System.Text.StringBuilder()

        ' Loop through each byte of the hashed data and format each one
        ' as a hexadecimal string.
        Array.ForEach(data, Function(x) sBuilder.Append(x.ToString("X2")))

        ' Return the hexadecimal string.
        Return sBuilder.ToString()
    End Function
    ''' <summary>
    ''' Has the same layout as GetMd5Hash, but 32 SHA-256 bytes become 64 uppercase hex characters.
    ''' The return type is Object because none is declared.
    ''' </summary>
    Public Function GetSha256Hash(input As String)
        Dim sha256Hasher As SHA256 = SHA256.Create()
        Dim data As Byte() = sha256Hasher.ComputeHash(System.Text.Encoding.Default.GetBytes(input))
        Dim sBuilder As New System.Text.StringBuilder()

        ' The value returned by Append is discarded; only the builder's side effect matters.
        Array.ForEach(data, Function(x) sBuilder.Append(x.ToString("X2")))

        Return sBuilder.ToString()
    End Function
End Module
