''' <summary>
''' Provides shared WinForms helpers and the database access layer for the rest of the program.
''' DBCONLOAD opens an ODBC or MySQL connection chosen by a type code. My_SELECT and My_EXECUTE
''' later branch on WSREC.DBEtc, so that code must match the kind of connection object passed in,
''' and both switch the connection's current database as needed. Get_SkcodeStr, ItRead, TableExists
''' and ComboSet_Doctor all query through the module-level Connection field and escape their text
''' arguments with SqlText. The remaining members are independent utilities for INI reading, message
''' pumping, rounding, string cleanup, code-to-label lookup, age and table-name derivation, and text
''' box behaviour.
''' </summary>
Module modCommon

    ''' <summary>
    ''' Late-bound so it can hold either an OdbcConnection or a MySqlConnection; the query helpers
    ''' below use it directly, and nothing here assigns it except when a caller passes it ByRef to
    ''' DBCONLOAD.
    ''' </summary>
    Friend Connection As Object

    ' kernel32's GetPrivateProfileString is not to be had here: the first matching key of the section, else the
    ' default with its trailing blanks dropped, cut to nSize - 1 characters.
    Friend Function GetPrivateProfileString(ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As System.Text.StringBuilder, ByVal nSize As Int32, ByVal lpFileName As String) As Int32
        ' The default only wins when no section/key pair matches; section and key names compare
        ' case-insensitively, and the key is the trimmed text before the first equals sign.
        Dim Value As String = RTrim(lpDefault), Section As String = ""
        If IO.File.Exists(lpFileName) Then
            For Each Line As String In IO.File.ReadAllLines(lpFileName)
                Line = Trim(Line)
                ' A bracketed line switches the current section, so keys are matched only under
                ' the most recent header; lines before any header belong to the empty-named
                ' section.
                If Line.StartsWith("[") AndAlso Line.EndsWith("]") Then
                    Section = Trim(Mid(Line, 2, Len(Line) - 2))
                ElseIf StrComp(Section, lpAppName, CompareMethod.Text) = 0 AndAlso InStr(Line, "=") > 1 AndAlso StrComp(Trim(Left(Line, InStr(Line, "=") - 1)), lpKeyName, CompareMethod.Text) = 0 Then
                    ' Exit For keeps the first match; later duplicates of the same key in the
                    ' section are ignored.
                    Value = Trim(Mid(Line, InStr(Line, "=") + 1)) : Exit For
                End If
            Next
        End If
        ' With nSize 80 at most 79 characters come back, one fewer than the buffer size.
        If Len(Value) > nSize - 1 Then Value = Left(Value, nSize - 1)
        ' The caller's builder is emptied first so the result replaces rather than appends to
        ' earlier contents; the return value is the copied length.
        lpReturnedString.Length = 0 : lpReturnedString.Append(Value)
        Return Len(Value)
    End Function

    ' user32's GetInputState is not to be had here: input counts as waiting while a mouse button or modifier key is down.
    Friend Function GetInputState() As Int32
        Return IIf(Control.MouseButtons <> MouseButtons.None OrElse Control.ModifierKeys <> Keys.None, 1, 0)
    End Function

    Friend Function SuClientReadToString(ByVal KeyName As String, ByVal iniPath As String) As String

        Dim buff As New System.Text.StringBuilder(80)
        ' Reads from the fixed section "0002"; the single-blank default is right-trimmed away by
        ' GetPrivateProfileString, so a missing key yields an empty string, and buff.Capacity (80)
        ' caps the value at 79 characters.
        GetPrivateProfileString("0002", KeyName, " ", buff, buff.Capacity, iniPath)

        ' GetStr drops NUL characters and turns apostrophes into backticks, so the returned value
        ' never contains a single quote.
        SuClientReadToString = RTrim(GetStr(buff.ToString))

    End Function

    ''EndLoopCount는 ["DoEvents()"를 실행할 시점]
    ''으로 값이 높을수록 Looping 속도가 빨라진다.
    Private Count As Int32
    Public Sub DoEvents(ByVal EndLoopCount As Int32)

        ' Pending input is pumped at once without advancing Count, so the UI answers mouse and
        ' modifier input regardless of EndLoopCount.
        If GetInputState() <> 0 Then System.Windows.Forms.Application.DoEvents() : Exit Sub

        ' Example: with EndLoopCount 100 and no input waiting, Application.DoEvents runs on every
        ' 100th call; a value of 1 or less pumps on every call.
        Count = Count + 1
        ' Count is shared by every caller and resets once it reaches EndLoopCount, so it carries
        ' over from one loop to the next.
        If Count >= EndLoopCount Then System.Windows.Forms.Application.DoEvents() : Count = 0

    End Sub

    ''Form 활성화 및 활성화 유무 확인
    ''<param name="FormName">폼명</param>
    ''<param name="Acting">폼이 열려있는 경우 활성화 유무</param>
    Public Function FormActing(ByVal FormName As String, Optional ByVal Acting As Boolean = True) As Boolean

        Dim frm As System.Windows.Forms.Form

        ' OpenForms.Item(String) looks the form up by its Name property, so FormName must match
        ' the name, not the caption; Nothing means no such form is open.
        frm = System.Windows.Forms.Application.OpenForms.Item(FormName)

        If (frm Is Nothing) Then

            FormActing = False

        Else

            ' Setting Normal restores a minimized form and also un-maximizes a maximized one
            ' before it is brought to the front.
            If Acting = True Then frm.WindowState = Windows.Forms.FormWindowState.Normal : frm.Activate()

            FormActing = True

        End If

    End Function

    ''' <summary>
    ''' Scales by 10 ^ nDigits, applies Int, which floors toward negative infinity, and scales back;
    ''' nSign True moves the cut to the left of the decimal point instead. The arguments are ByRef
    ''' but never assigned, so callers' variables are untouched.
    ''' </summary>
    Public Function RoundD(ByRef nValue As Decimal, Optional ByRef nDigits As Short = 0, Optional ByRef nSign As Boolean = False, Optional ByRef nRnd As String = "") As Decimal

        Dim ResultValue As Decimal

        ' nRnd is trimmed, so " + " counts as "+"; any value other than "+", "-" or blank returns
        ' nValue unchanged.
        If Trim(nRnd) = "+" Then     ''+N자리 올림

            If nSign = True Then

                ' Example: 1220 with nDigits 2 becomes Int(12.2 + 0.9) * 100 = 1300.
                ResultValue = Int(nValue / (10 ^ nDigits) + 0.9) * (10 ^ nDigits)

            Else

                ' Example: 1.234 with nDigits 2 becomes Int(123.4 + 0.9) / 100 = 1.24.
                ResultValue = Int((nValue * (10 ^ nDigits)) + 0.9) / (10 ^ nDigits)

            End If

        ElseIf Trim(nRnd) = "-" Then ''-N자리 내림

            If nSign = True Then

                ' Example: 1299 with nDigits 2 becomes Int(12.99) * 100 = 1200.
                ResultValue = Int(nValue / (10 ^ nDigits)) * (10 ^ nDigits)

            Else

                ' Example: 1.239 with nDigits 2 becomes Int(123.9) / 100 = 1.23.
                ResultValue = Int(nValue * (10 ^ nDigits)) / (10 ^ nDigits)

            End If

        ElseIf Trim(nRnd) = "" Then  ''N자리 반올림

            If nSign = True Then

                ' Example: 1250 with nDigits 2 becomes Int(12.5 + 0.5) * 100 = 1300, while 1249
                ' gives 1200.
                ResultValue = Int(nValue / (10 ^ nDigits) + 0.5) * (10 ^ nDigits)

            Else

                ' Example: with nDigits 2, 1.236 becomes Int(124.1) / 100 = 1.24 and 1.234 becomes
                ' Int(123.9) / 100 = 1.23.
                ResultValue = Int(nValue * (10 ^ nDigits) + 0.5) / (10 ^ nDigits)

            End If

        Else

            ResultValue = nValue

        End If

        RoundD = ResultValue

    End Function

    ''<param name="Myung">초기 문자열</param>
    ''<param name="StrSize">문자열 길이</param>
    ''문자열중 널문자만 지워낸다 (주의사항 초기문자와 크기가 일치하지 않으면 정상작동 하지 않는다)
    Public Function GetStr(ByVal Myung As String, Optional ByVal StrSize As Int32 = 0) As String

        Dim n As Int32
        Dim Msg As String = ""
        Dim Ch As String

        ' A StrSize of 0 means the whole string, so an empty Myung runs no iterations and yields
        ' an empty result.
        If StrSize = 0 Then StrSize = Len(Myung)
        If Myung = "" Then GetStr = ""

        For n = 1 To StrSize
            Ch = Mid(Myung, n, 1)
            ' Each NUL character is dropped, shortening the result, and each apostrophe becomes a
            ' backtick; every other character is copied as is.
            If Asc(Ch) = 0 Then
                Ch = ""
            ElseIf Ch = "'" Then
                Ch = "`"
            End If
            Msg = Msg & Ch
        Next

        GetStr = Msg

    End Function

    ''' <summary>
    ''' Replaces and opens the connection held by the caller's variable: DBEtc "3" builds an ODBC
    ''' connection through the MySQL ODBC driver, "4" a MySqlConnection; any other code leaves the
    ''' variable as it was. The Connection parameter shadows the module field, so the field changes
    ''' only if it is what the caller passes.
    ''' </summary>
    Public Sub DBCONLOAD(ByVal DBEtc As String, ByRef Connection As Object, ByVal Server As String, ByVal Port As String, ByVal UID As String, ByVal PWD As String)

        Dim tmp As String
        Select Case Trim(DBEtc)
            Case "3" ''//ODBC연결
                Connection = New System.Data.Odbc.OdbcConnection
                tmp = "DRIVER={MySQL ODBC 3.51 Driver};"
                tmp = tmp & "SERVER=" & Server & ";"
                tmp = tmp & "PORT=" & Port & ";"
                tmp = tmp & "UID=" & UID & ";"
                tmp = tmp & "PWD=" & PWD & ";"
                tmp = tmp & "OPTION=16427"
                ' No database is named in either string, so My_SELECT and My_EXECUTE select one
                ' with ChangeDatabase before each command.
                Connection.ConnectionString = tmp
                ' Open is called at once, so an unreachable server or bad login raises here rather
                ' than at the first query.
                Connection.Open()
            Case "4"
                Connection = New MySql.Data.MySqlClient.MySqlConnection
                tmp = "SERVER=" & Server & ";"
                tmp = tmp & "PORT=" & Port & ";"
                tmp = tmp & "UID=" & UID & ";"
                tmp = tmp & "PWD=" & PWD & ";"
                ' ALLOW USER VARIABLES lets statements sent through My_SELECT and My_EXECUTE use
                ' @name session variables instead of having them treated as command parameters.
                tmp = tmp & "ALLOW USER VARIABLES=TRUE;"

                Connection.ConnectionString = tmp
                Connection.Open()

        End Select

    End Sub

    Public Function Msg(Text As String, Optional ByVal MsgBtn As System.Windows.Forms.MessageBoxButtons = MessageBoxButtons.OK, Optional ByVal Default_Selected_BtnIndex As Integer = 1, Optional ByVal MsgCaption As String = "") As System.Windows.Forms.DialogResult

        Dim MsgIC As System.Windows.Forms.MessageBoxIcon
        Dim BtnIndex As Windows.Forms.MessageBoxDefaultButton

        If IsDBNull(Text) = True Then Text = ""

        ' Question icon for button sets that offer a choice and Information for plain OK; other
        ' sets such as RetryCancel keep the enum's default, None.
        Select Case MsgBtn
            Case MessageBoxButtons.YesNo, MessageBoxButtons.OKCancel, MessageBoxButtons.YesNoCancel
                MsgIC = MessageBoxIcon.Question
            Case MessageBoxButtons.OK
                MsgIC = MessageBoxIcon.Information
            Case MessageBoxButtons.OK
                MsgIC = MessageBoxIcon.None
        End Select

        ' Default_Selected_BtnIndex is 1-based; 2 and 3 map to the second and third buttons and
        ' anything else, including out-of-range values, falls back to the first.
        Select Case Default_Selected_BtnIndex
            Case 2
                BtnIndex = Windows.Forms.MessageBoxDefaultButton.Button2
            Case 3
                BtnIndex = MessageBoxDefaultButton.Button3
            Case Else
                BtnIndex = MessageBoxDefaultButton.Button1
        End Select

        ' An empty caption is replaced by a fixed default caption.
        If MsgCaption = "" Then MsgCaption = "새 솔 정 보 (주)"

        ' The result is whatever MessageBoxEx.Show returns, so callers compare it with
        ' DialogResult values to learn which button was pressed.
        Msg = DevComponents.DotNetBar.MessageBoxEx.Show(Text, MsgCaption, MsgBtn, MsgIC, BtnIndex)

    End Function

    ''' <summary>
    ''' Runs a query on tCon and returns the rows as a new DataTable. The provider branch follows
    ''' WSREC.DBEtc, compared here without trimming, so tCon must be the matching OdbcConnection or
    ''' MySqlConnection; an unknown code returns an empty table without touching the database.
    ''' </summary>
    Public Function My_SELECT(tCon As Object, ByVal SQuery As String, Optional ByVal DBNm As String = "") As DataTable

        Dim OdbcAdapt As System.Data.Odbc.OdbcDataAdapter
        Dim OdbcComd As System.Data.Odbc.OdbcCommand

        Dim SqlAdapt As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim SqlCmd As MySql.Data.MySqlClient.MySqlCommand

        Dim Dt As New DataTable

        Select Case WSREC.DBEtc

            Case "3"
                OdbcAdapt = New System.Data.Odbc.OdbcDataAdapter
                ' CommandTimeout is in seconds, so 3000 allows fifty minutes per query.
                OdbcComd = New System.Data.Odbc.OdbcCommand With {.CommandTimeout = 3000}
                ''DB변경≥
                If Trim(DBNm) = "" Then DBNm = WSREC.DBDir
                OdbcComd.Connection = tCon
                ' ChangeDatabase alters the connection itself, so the switch persists for later
                ' callers of the same connection; the case-insensitive check skips it when already
                ' there, and it needs tCon to be open.
                If UCase(tCon.Database) <> UCase(DBNm) Then tCon.ChangeDatabase(DBNm)

                OdbcComd.CommandText = SQuery
                OdbcAdapt.SelectCommand = OdbcComd
                ' Fill adds the result columns and rows to Dt; a query returning no rows leaves an
                ' empty table rather than Nothing.
                OdbcAdapt.Fill(Dt)

            Case "4"
                SqlAdapt = New MySql.Data.MySqlClient.MySqlDataAdapter
                SqlCmd = New MySql.Data.MySqlClient.MySqlCommand With {.CommandTimeout = 3000}

                ''DB변경≥
                If Trim(DBNm) = "" Then DBNm = WSREC.DBDir
                SqlCmd.Connection = tCon
                If UCase(tCon.Database) <> UCase(DBNm) Then tCon.ChangeDatabase(DBNm)

                SqlCmd.CommandText = SQuery
                SqlAdapt.SelectCommand = SqlCmd
                SqlAdapt.Fill(Dt)

        End Select

        Return Dt

    End Function

    ''' <summary>
    ''' Runs a statement that returns no rows, with the same provider selection, default database
    ''' and database switch as My_SELECT; DBEtc is trimmed here, and the affected-row count from
    ''' ExecuteNonQuery is discarded.
    ''' </summary>
    Public Sub My_EXECUTE(tCon As Object, ByVal SQuery As String, Optional ByVal DBNm As String = "")

        Dim OdbcComd As System.Data.Odbc.OdbcCommand
        Dim SqlCmd As MySql.Data.MySqlClient.MySqlCommand

        Select Case Trim(WSREC.DBEtc)

            Case "3"
                OdbcComd = New System.Data.Odbc.OdbcCommand With {.CommandTimeout = 3000}
                If Trim(DBNm) = "" Then DBNm = WSREC.DBDir
                OdbcComd.Connection = tCon
                If UCase(tCon.Database) <> UCase(DBNm) Then tCon.ChangeDatabase(DBNm)

                OdbcComd.CommandText = SQuery
                OdbcComd.ExecuteNonQuery()

            Case "4"
                SqlCmd = New MySql.Data.MySqlClient.MySqlCommand With {.CommandTimeout = 3000}
                If Trim(DBNm) = "" Then DBNm = WSREC.DBDir
                SqlCmd.Connection = tCon
                If UCase(tCon.Database) <> UCase(DBNm) Then tCon.ChangeDatabase(DBNm)

                SqlCmd.CommandText = SQuery
                SqlCmd.ExecuteNonQuery()
        End Select

    End Sub

    ''SQL 문자열 값의 따옴표 및 역슬래시를 이스케이프한다.
    Private Function SqlText(ByVal Value As String) As String

        ' Backslashes are doubled because MySQL treats them as escapes inside quoted literals,
        ' then apostrophes are doubled: it's\x becomes it''s\\x. The result must be placed between
        ' single quotes to act as a literal.
        Return Replace(Replace(Value, "\", "\\"), "'", "''")

    End Function

    ''' <summary>
    ''' Attaches the shared select-all handlers from clsSelectALLEvent according to each object's
    ''' type; objects of any other type are skipped without error. AddHandler does not check for an
    ''' existing subscription, so calling this twice on the same box makes each handler run twice.
    ''' </summary>
    Public Sub TxtSelectALL(ParamArray TxtObj() As Object)

        For Each txt As Object In TxtObj

            If TypeOf (txt) Is System.Windows.Forms.TextBox Then

                With CType(txt, System.Windows.Forms.TextBox)

                    AddHandler .MouseUp, AddressOf clsSelectALLEvent.SelectAll_MouseUp
                    AddHandler .Enter, AddressOf clsSelectALLEvent.SelectAll_Enter
                    AddHandler .Leave, AddressOf clsSelectALLEvent.SelectAll_Leave

                End With

            ElseIf TypeOf (txt) Is DevComponents.DotNetBar.Controls.TextBoxX Then

                ' TextBoxX gets no Enter handler here, only MouseUp and Leave.
                With CType(txt, DevComponents.DotNetBar.Controls.TextBoxX)

                    AddHandler .MouseUp, AddressOf clsSelectALLEvent.SelectAll_MouseUp
                    AddHandler .Leave, AddressOf clsSelectALLEvent.SelectAll_Leave

                End With

            ElseIf TypeOf (txt) Is DevComponents.DotNetBar.TextBoxItem Then

                ' For TextBoxItem the GotFocus and LostFocus events are wired to the Enter and
                ' Leave handlers.
                With CType(txt, DevComponents.DotNetBar.TextBoxItem)

                    AddHandler .MouseUp, AddressOf clsSelectALLEvent.SelectAll_MouseUp
                    AddHandler .GotFocus, AddressOf clsSelectALLEvent.SelectAll_Enter
                    AddHandler .LostFocus, AddressOf clsSelectALLEvent.SelectAll_Leave

                End With

            End If

        Next

    End Sub

    ''문자열중 숫자및 삭제키외에는 문자입력을 하지 않는다.
    Public Sub CheckNum(ByRef e As System.Windows.Forms.KeyPressEventArgs)

        ' Setting Handled suppresses the character, so only digits and Backspace reach the box;
        ' Char.IsDigit also accepts non-ASCII decimal digits. Only typed keys pass through
        ' KeyPress, so pasted text is not filtered here.
        If (Not Char.IsDigit(e.KeyChar) And Not e.KeyChar = Convert.ToChar(Keys.Back)) Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Parses pairs of hex digits into bytes, the leftmost pair becoming element 0.
    ''' </summary>
    Public Function Hex_To_Bytes(ByVal hex As String) As Byte()

        Dim StrCount As Integer = hex.Length

        ' Arrsize ends up as the upper bound, not the count: "0A1B" has 4 characters, so Arrsize
        ' becomes 1 and the bytes 0x0A and 0x1B result.
        Dim Arrsize As Integer = StrCount \ 2

        If StrCount Mod 2 = 0 Then
            Arrsize -= 1
        Else
            ' An odd-length string gets a leading zero so it splits into whole pairs: "ABC"
            ' becomes "0ABC" and yields 0x0A and 0xBC, with StrCount \ 2 = 1 already the right
            ' upper bound.
            hex = "0" & hex
        End If

        ' An empty input gives Arrsize -1, an empty array and no loop iterations.
        Dim b(Arrsize) As Byte

        For index As Integer = 0 To Arrsize
            ' Convert.ToByte with base 16 accepts either letter case and throws FormatException on
            ' a pair that is not hex.
            b(index) = Convert.ToByte(hex.Substring(index * 2, 2), 16)
        Next

        Hex_To_Bytes = b

    End Function

    Public Function ImgLoad(ByVal ImageByteArray() As Byte) As Image

        'BMP이미지를 Byte배열로 변환하여 DB에 저장한 것을 가져온다.
        Dim img As Image = Nothing

        Try
            ' An empty array returns Nothing; a Nothing array or bytes that are not a readable
            ' image raise inside the Try, which shows the exception text in a MsgBox and also
            ' returns Nothing, so callers must check the result.
            If ImageByteArray.Length > 0 Then
                Dim ms As New System.IO.MemoryStream(ImageByteArray, True)
                ms.Write(ImageByteArray, 0, ImageByteArray.Length)
                img = New Bitmap(ms)

                ms.Close()

            End If

        Catch ex As Exception : MsgBox(ex.ToString)
        End Try

        ImgLoad = img

    End Function

    ''코드및명칭 조합문자열구하기
    ''<param name="Code">코드</param>
    ''<param name="Gubun">구분</param>
    ''<param name="CodeNum">코드>명칭 (CodeNum=True이면 "코드 명칭" 이 리턴됨)</param>
    ''<param name="CodeFormat">코드포맷</param>
    ''<param name="SpaceYN">명칭사이 공백넣기</param>
    Public Function CodeMyungSeek(ByVal Gubun As String, ByVal Code As String, Optional ByVal CodeNum As Boolean = False, Optional ByVal CodeFormat As String = "", Optional ByVal spaceYN As Boolean = False) As String

        ' Tmp stays empty when Gubun or Code has no entry, so an unknown pair yields "", or the
        ' code and a blank when CodeNum is set.
        Dim Tmp As String = ""

        ' Gubun is compared exactly, while most tables match Code through Val(Trim(Code)), so
        ' "01", " 1" and "1" all select entry 1 and non-numeric text selects 0.
        Select Case Gubun
            Case "관계"
                ' spaceYN only changes the labels of the first three categories, padding short
                ' labels with inner blanks; the other categories ignore it.
                If spaceYN = True Then

                    Select Case Val(Trim(Code))
                        Case 1 : Tmp = "본   인"
                        Case 2 : Tmp = "배우자"
                        Case 3 : Tmp = "자   녀"
                        Case 4 : Tmp = "부   모"
                        Case 5 : Tmp = "기   타"
                    End Select

                Else

                    Select Case Val(Trim(Code))
                        Case 1 : Tmp = "본인"
                        Case 2 : Tmp = "배우자"
                        Case 3 : Tmp = "자녀"
                        Case 4 : Tmp = "부모"
                        Case 5 : Tmp = "기타"
                    End Select

                End If

            Case "유형"
                If spaceYN = True Then

                    Select Case Val(Trim(Code))
                        Case 1, 4 : Tmp = "보   험"
                        Case 5 : Tmp = "의   급"
                        Case 6 : Tmp = "일   반"
                        Case 7 : Tmp = "자   보"
                        Case 8 : Tmp = "산   재"
                        Case 9 : Tmp = "보험100%"
                    End Select

                Else

                    Select Case Val(Trim(Code))
                        Case 1, 4 : Tmp = "보험"
                        Case 5 : Tmp = "의급"
                        Case 6 : Tmp = "일반"
                        Case 7 : Tmp = "자보"
                        Case 8 : Tmp = "산재"
                        Case 9 : Tmp = "보험100%"
                    End Select

                End If

            Case "종별"
                If spaceYN = True Then

                    Select Case Val(Trim(Code))
                        Case 1 : Tmp = "1  종"
                        Case 2 : Tmp = "2  종"
                        Case 4 : Tmp = "행 려"
                        Case 7 : Tmp = "2종장애"
                        Case 9 : Tmp = "외국인/노숙자"
                    End Select

                Else

                    Select Case Val(Trim(Code))
                        Case 1 : Tmp = "1종"
                        Case 2 : Tmp = "2종"
                        Case 4 : Tmp = "행려"
                        Case 7 : Tmp = "2종장애"
                        Case 9 : Tmp = "외국인/노숙자"
                    End Select

                End If

            Case "협진"
                ' This table alone has a Case Else: any code whose Val is not 0 to 5 gets a fixed
                ' general label, while non-numeric text evaluates to 0 and gives an empty label.
                Select Case Val(Trim(Code))
                    Case 0 : Tmp = ""
                    Case 1 : Tmp = "타유형협진"
                    Case 2 : Tmp = "정신과협진"
                    Case 3 : Tmp = "타상병협진"
                    Case 4 : Tmp = "양한방협진"
                    Case 5 : Tmp = "보훈일반질환"
                    Case Else : Tmp = "일반협진"
                End Select

            Case "퇴원구분" ''퇴원
                Select Case Val(Trim(Code))
                    Case 0 : Tmp = "계속"
                    Case 1 : Tmp = "분리"
                    Case 2 : Tmp = "퇴원"
                End Select

            Case "공상"
                ' This table compares the trimmed text itself, because its codes include letters.
                Select Case Trim(Code)
                    Case "1" : Tmp = "공 상 진 료"
                    Case "4" : Tmp = "보훈(수급권자)"
                    Case "7" : Tmp = "보훈(무자격자)"
                    Case "8" : Tmp = "6.25,예비역"
                    Case "9" : Tmp = "군인공무원"
                    Case "C" : Tmp = "차상위본인부담경감대상자"
                    Case "E" : Tmp = "차상위2종(만성질환,18세미만)"
                    Case "F" : Tmp = "차상위2종장애인(만성질환,18세미만)"
                    Case "H" : Tmp = "희귀난치성질환 지원대상자"
                    Case "G" : Tmp = "긴급복지의료 지원대상자"
                End Select

            Case "보훈"
                Select Case Val(Trim(Code))
                    Case 10 : Tmp = "보훈수급권자"
                    Case 11 : Tmp = "일반질환(보훈수급권자)"
                    Case 20 : Tmp = "보훈무자격자"
                    Case 21 : Tmp = "일반질환(보훈무자격자)"
                    Case 30 : Tmp = "보훈감면환자"
                End Select

            Case "보훈감면"
                Select Case Val(Trim(Code))
                    Case 5 : Tmp = "보훈일반질환"
                    Case 6 : Tmp = "보훈감면X"
                End Select

            Case "수납구분"
                Select Case Val(Trim(Code))
                    Case 1 : Tmp = "외래"
                    Case 2 : Tmp = "퇴원"
                    Case 3 : Tmp = "중간"
                    Case 4 : Tmp = "보증금"
                    Case 5 : Tmp = "환불"
                    Case 6 : Tmp = "미수"
                End Select

            Case "마감구분"
                Select Case Val(Trim(Code))
                    Case 1 : Tmp = "심야2"
                    Case 2 : Tmp = "정상"
                    Case 3 : Tmp = "심야1"
                End Select

            Case "점검구분"
                Select Case Val(Trim(Code))
                    Case 0 : Tmp = "미점검"
                    Case 1 : Tmp = "점검오류발생"
                    Case 2 : Tmp = "점검자료없음"
                    Case 3 : Tmp = "점검자료있음"
                End Select


            Case "AckGubun"
                Select Case Val(Trim(Code))
                    Case 1 : Tmp = "20%특례"
                    Case 2 : Tmp = "정율"
                    Case 3 : Tmp = "정액"
                    Case 4 : Tmp = "노인"
                    Case 5 : Tmp = "10%특례"
                End Select

        End Select

        If CodeNum = True Then
            If CodeFormat <> "" Then
                ' With CodeFormat the code is reformatted numerically: Code "2" with format "00"
                ' gives "02 " followed by the label; without it, Code is prefixed as given,
                ' untrimmed.
                Tmp = Format(Val(Code), CodeFormat) & Space(1) & Tmp
            Else
                Tmp = Code & Space(1) & Tmp
            End If
        End If

        Return Tmp

    End Function

    ''나이계산하기
    ''<param name="Ymd">기준일자</param>
    ''<param name="BirthDay">생년월일</param>
    Public Function AgeCalculate(ByVal Ymd As String, ByVal BirthDay As String) As String

        ' Returns years and months between two yyyyMMdd dates as a three-digit year count, a blank
        ' and a month count; a birthday that is not eight numeric characters gives "000 00", and
        ' Ymd is not checked.
        If IsNumeric(BirthDay) = False Or Len(BirthDay) <> 8 Then Return "000 00"

        Dim Ymd_Y As String = Mid(Ymd, 1, 4)
        Dim Ymd_MD As String = Mid(Ymd, 5, 4)
        Dim BirthDay_Y As String = Mid(BirthDay, 1, 4)
        Dim BirthDay_MD As String = Mid(BirthDay, 5, 4)
        Dim AgeY As String = CLng(Ymd_Y) - CLng(BirthDay_Y)
        Dim AgeMD As String = Mid(Ymd_MD, 1, 2) - Mid(BirthDay_MD, 1, 2)
        ' The MMdd strings compare correctly as text because both are four zero-padded digits; a
        ' later birthday in the year means it has not come yet, so a year is borrowed into the
        ' months.
        If BirthDay_MD > Ymd_MD Then
            AgeY = AgeY - 1
            ' Example: Ymd 20240315 and birth 19900710 first give AgeY 34 and AgeMD -4, then 33
            ' and 12 - (7 - 3) = 8, returned as "033 8".
            AgeMD = 12 - (Mid(BirthDay_MD, 1, 2) - Mid(Ymd_MD, 1, 2))
        End If

        ' Only the year is zero-padded; the month count is appended as is, so it may have one or
        ' two digits.
        AgeCalculate = Format(Val(AgeY), "000") & " " & AgeMD

    End Function

    ''스프레드 검색화면 띄우기
    ''<param name="Spread">타스프레드</param>
    ''<param name="SheetIndex">타스프레드 INDEX</param>
    ''<param name="Column">스프레드 검색할 열번호</param>
    ''<param name="SearchTitle">검색폼에서 보여줄 제목</param>
    Public Sub SprSearchShow(ByVal Spread As FarPoint.Win.Spread.FpSpread, ByVal SheetIndex As Integer, ByVal Column As Integer, ByVal SearchTitle As String)

        ' Each call makes a new search form that is handed the caller's spread, sheet index and
        ' column.
        Dim frm As New FrmSpreadSearch

        frm.Spread = Spread
        frm.SheetIdx = SheetIndex
        frm.Column = Column
        frm.lblSearchTitle.Text = SearchTitle & " 검색"

        frm.TopMost = True
        frm.Location = Cursor.Position
        ' Show is modeless, so this returns at once while the topmost form stays open at the mouse
        ' position.
        frm.Show()

    End Sub

    ''차트(등록번호)로 이력테이블명 구하기
    ''<param name="Chart">차트(등록번호)</param>
    ''<param name="tHanbang">한방 이력테이블 여부</param>
    Friend Function HistoryTableNameSeek(ByVal Chart As String, Optional ByVal tHanbang As Boolean = False) As String

        Dim TableNm As String, tmpChart As String

        ' Numeric charts are grouped in blocks of 1000 named after the next multiple above: 12345
        ' gives 12 + 1 = 13, so 13000 and "00013000"; exactly 1000 gives 2000.
        If IsNumeric(Chart) Then

            ''//격리번호
            tmpChart = ((Val(Chart) \ 1000) + 1) * 1000
            tmpChart = Format(Val(tmpChart), "00000000")

        Else

            ' Non-numeric chart values are used verbatim in the table name.
            tmpChart = Chart

        End If

        TableNm = "d" & tmpChart

        ' With tHanbang the prefix "hd" replaces "d", so 12345 maps to "hd00013000".
        If tHanbang = True Then TableNm = "hd" & tmpChart

        HistoryTableNameSeek = TableNm

    End Function

    ''' <summary>
    ''' Collects up to 50 js_skcode values for one chart and type over a date range, reading one
    ''' monthly table per month, and returns them joined by "/" through the ByRef SkCodeStr. Weibgu
    ''' "1" takes its range from ItRead; any other value covers the calendar month of Ymd.
    ''' </summary>
    Friend Sub Get_SkcodeStr(ByVal Ymd As String, ByVal Saup As String, ByVal Chart As String, ByVal Yuhyung As String, ByVal Weibgu As String, ByRef SkCodeStr As String)

        Dim Firstymd As String = ""
        Dim EndYmd As String = ""
        Dim Ibymd As String = ""
        Dim StartYmd As String = ""
        Dim EndYmd2 As String = ""

        Dim SkCodeList As New List(Of String)
        Dim Ttb As System.Data.DataTable
        Dim tmpDBnm As String

        If Trim(Weibgu) = "1" Then

            Call ItRead(Chart, Ymd, Ibymd, StartYmd, EndYmd2, Yuhyung)

            ' WSREC.Setup42 "Y" starts the range at ch_startymd, otherwise at it_ibymd; either
            ' falls back to Ymd when ItRead found nothing and left the strings empty.
            If WSREC.Setup42 = "Y" Then

                Firstymd = IIf(StartYmd = "", Ymd, StartYmd)

            Else

                Firstymd = IIf(Ibymd = "", Ymd, Ibymd) ''//내원일이 있을경우 내원일로..

            End If

            EndYmd = IIf(EndYmd2 = "", Ymd, EndYmd2)

        Else

            Firstymd = Left(Ymd, 6) & "01"
            ' Day 31 is written for every month and corrected just below.
            EndYmd = Left(Ymd, 6) & "31"

        End If

        ' A day past the month's end is clamped to its last day: "20240231" becomes "20240229";
        ' the length stays eight because a last day always has two digits.
        Firstymd = IIf(Mid(Firstymd, 7, 2) > DateTime.DaysInMonth(Mid(Firstymd, 1, 4), Mid(Firstymd, 5, 2)), Mid(Firstymd, 1, 6) & CStr(DateTime.DaysInMonth(Mid(Firstymd, 1, 4), Mid(Firstymd, 5, 2))), Firstymd)
        EndYmd = IIf(Mid(EndYmd, 7, 2) > DateTime.DaysInMonth(Mid(EndYmd, 1, 4), Mid(EndYmd, 5, 2)), Mid(EndYmd, 1, 6) & CStr(DateTime.DaysInMonth(Mid(EndYmd, 1, 4), Mid(EndYmd, 5, 2))), EndYmd)
        ' Val and the "0000-00-00" format turn yyyyMMdd into yyyy-MM-dd text, which the implicit
        ' string-to-date conversion then parses.
        Dim dtestartYmd As DateTime = Format(Val(Firstymd), "0000-00-00")
        Dim dteEndymd As DateTime = Format(Val(EndYmd), "0000-00-00")

        Dim tmpYmd As DateTime = dtestartYmd
        Dim JsYm As String, FirstDD As String, EndDD As String
        Dim Tb_JS As String

        tmpDBnm = "jinryo" & Saup
        ' Months are compared as yyyyMM text, so the loop covers each calendar month from start to
        ' end inclusive; AddMonths below may shift the day, Jan 31 becoming Feb 29, without
        ' affecting this.
        While Format(tmpYmd, "yyyyMM") <= Format(dteEndymd, "yyyyMM")

            JsYm = "js" & Format(tmpYmd, "yyyyMM")

            ' Only the first and last months are cut to the given days; months in between use 01
            ' to 31, and js_dd must be two-digit text for these string comparisons to order
            ' correctly.
            FirstDD = IIf(Format(tmpYmd, "yyyyMM") = Format(dtestartYmd, "yyyyMM"), Format(dtestartYmd, "dd"), "01")
            EndDD = IIf(Format(tmpYmd, "yyyyMM") = Format(dteEndymd, "yyyyMM"), Format(dteEndymd, "dd"), "31")

            ' The cap of 50 is checked before each month's query and for each row, so codes from
            ' earlier months take precedence and duplicates are kept.
            If SkCodeList.Count = 50 Then Exit While

            ' A failing query is ignored only when TableExists reports the month's table missing,
            ' so months without a table are skipped while errors on an existing table are
            ' rethrown.
            Try

                Tb_JS = " SELECT js_skcode FROM " & JsYm
                Tb_JS = Tb_JS & " WHERE js_jrauto >= 0 "
                Tb_JS = Tb_JS & " AND js_saup = '" & SqlText(Saup) & "' "
                Tb_JS = Tb_JS & " AND js_weibgu = '" & SqlText(Weibgu) & "' "
                Tb_JS = Tb_JS & " AND js_chart = '" & SqlText(Chart) & "' "
                Tb_JS = Tb_JS & " AND js_yuhyung = '" & SqlText(Yuhyung) & "' "
                Tb_JS = Tb_JS & " AND js_dd >= '" & FirstDD & "' "
                Tb_JS = Tb_JS & " AND js_dd <= '" & EndDD & "' "
                Tb_JS = Tb_JS & " ORDER BY js_symd, js_dup "
                ' Each month lives in its own table, js plus yyyyMM, inside database jinryo plus
                ' Saup, which My_SELECT switches the shared connection to.
                Ttb = My_SELECT(Connection, Tb_JS, tmpDBnm)
                If Ttb.Rows.Count > 0 Then

                    For Each DRow As DataRow In Ttb.Rows
                        If SkCodeList.Count = 50 Then Exit For
                        SkCodeList.Add(UCase(Trim(DRow("js_skcode") & "")))
                    Next

                End If
                Ttb.Dispose() : Ttb = Nothing

            Catch ex As Exception
                '//테이블명 틀렸을때 무시
                If TableExists(tmpDBnm, JsYm) Then Throw
            End Try

            tmpYmd = tmpYmd.AddMonths(1)

        End While

        ' Codes were upper-cased and trimmed on the way in; an empty list gives an empty string.
        SkCodeStr = Join(SkCodeList.ToArray(), "/")

    End Sub

    ''' <summary>
    ''' Finds the admission record for Chart and Yuhyung that covers Ymd and returns its it_ibymd,
    ''' ch_startymd and ch_endymd through the ByRef arguments; with no match or a null first column,
    ''' the arguments keep the caller's values.
    ''' </summary>
    Private Sub ItRead(ByVal Chart As String, ByVal Ymd As String, ByRef Ibymd As String, ByRef StartYmd As String, ByRef EndYmd As String, ByVal Yuhyung As String)

        Dim Query1 As String, Ttb As DataTable

        Query1 = " SELECT it_ibymd, ch_startymd, ch_endymd FROM it "
        Query1 = Query1 & " INNER JOIN ich "
        Query1 = Query1 & " ON it_chart = ch_chart AND it_ibymd = ch_ibymd "
        Query1 = Query1 & " WHERE ch_chart = '" & SqlText(Chart) & "' "
        Query1 = Query1 & "  AND ch_ibymd <= '" & SqlText(Ymd) & "' "
        Query1 = Query1 & String.Format(" AND ch_yuhyung = '{0}'", SqlText(Yuhyung))
        ' A row qualifies when ch_gubun is '0' and it started by Ymd, its end date unchecked, or
        ' when Ymd lies between its start and end dates; all dates compare as yyyyMMdd text.
        Query1 = Query1 & "  AND ((ch_gubun = '0' AND ch_startymd <= '" & SqlText(Ymd) & "' ) OR (ch_startymd <= '" & SqlText(Ymd) & "' AND ch_endymd >= '" & SqlText(Ymd) & "' )) "
        Query1 = Query1 & "  AND ch_jabo <= '1' "
        ' Newest start first, and only row 0 is read, so the most recent qualifying record wins.
        Query1 = Query1 & " ORDER BY ch_startymd DESC "
        Ttb = My_SELECT(Connection, Query1, WSREC.DBDir)

        If Ttb.Rows.Count > 0 Then

            If IsDBNull(Ttb.Rows(0)(0)) = False Then

                Ibymd = Trim(Ttb.Rows(0)("it_ibymd") & "")
                StartYmd = Trim(Ttb.Rows(0)("ch_startymd") & "")
                EndYmd = Trim(Ttb.Rows(0)("ch_endymd") & "")

            End If

        End If
        Ttb = Nothing

    End Sub

    Private Function TableExists(ByVal DBname As String, ByVal TblName As String) As Boolean

        Dim Query1 As String
        Dim retVal As Boolean = False
        Dim Ttb As DataTable

        ' SHOW TABLES LIKE treats _ and % in the name as wildcards; the js plus yyyyMM names
        ' passed by Get_SkcodeStr contain neither. Running it through My_SELECT also switches the
        ' shared connection to DBname.
        Query1 = " SHOW TABLES LIKE '" & SqlText(TblName) & "' "
        Ttb = My_SELECT(Connection, Query1, DBname)
        If Ttb.Rows.Count > 0 Then retVal = True
        Ttb.Dispose()

        TableExists = retVal

    End Function

    ''콤보의 아이템을 구하고 아이템을 구분은 공백/로 구분한다. ex) 코드 / 명칭 형태
    ''만약 콤보에 아이템이 없으면 전체추가가 False 일때 None 을로드 하고, 전체추가가 True일경우 전체를 로드한다
    ''전체추가문자열은 자동으로 넣어오며 (00 전체) 이고 전체추가문자열을 제외하고 리턴한다.
    Public Sub ComboSet_Doctor(Cmb As DevComponents.DotNetBar.Controls.ComboBoxEx, Ymd As String, Optional AddAll As Boolean = False)

        Dim OldText As String, Query1 As String, tb As DataTable
        Dim OldCode As String, Code As String, Myung As String, Meonheo As String

        OldText = Trim(Cmb.Text)
        ' A blank Ymd means today, formatted as yyyyMMdd to match the stored dates.
        If Ymd = "" Then Ymd = Format(Now, "yyyyMMdd")
        Cmb.Items.Clear()
        If AddAll = True Then Cmb.Items.Add("00 전체")

        ' Selects doctors valid on Ymd: an empty doctor_jungji means no end date, otherwise Ymd
        ' must fall between doctor_ymd and doctor_jungji; doctor_kwamok below '80' is compared as
        ' text.
        Query1 = " SELECT doctor_code, doctor_myung, doctor_meonheo FROM doctor"
        Query1 = Query1 & " WHERE ((doctor_jungji = '' AND doctor_ymd <= '" & SqlText(Ymd) & "' ) "
        Query1 = Query1 & " OR (doctor_jungji <> '' AND doctor_ymd <= '" & SqlText(Ymd) & "' AND doctor_jungji >= '" & SqlText(Ymd) & "' ))"
        Query1 = Query1 & " AND doctor_kwamok < '80' "
        Query1 = Query1 & " ORDER BY doctor_code, doctor_ymd DESC "
        tb = My_SELECT(Connection, Query1, WSREC.DBDir)

        If tb.Rows.Count > 0 Then

            OldCode = ""
            For Each DRow As DataRow In tb.Rows

                Code = Trim(DRow("doctor_code") & "")
                Myung = Trim(DRow("doctor_myung") & "")
                Meonheo = Trim(DRow("doctor_meonheo") & "")
                ' Rows are sorted by code with the newest doctor_ymd first, so only the first row
                ' of each code is added and older rows for the same code are skipped.
                If OldCode <> Code Then Cmb.Items.Add(Myung & " / " & Meonheo)
                OldCode = Code

            Next

        End If
        tb.Dispose() : tb = Nothing

        ' The text the box had before clearing is written back after reloading; when it was blank,
        ' nothing is restored.
        If OldText <> "" Then Cmb.Text = OldText

    End Sub

End Module
