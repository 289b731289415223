' Implements a record-lookup form that queries the sw table, fills the sprWj grid with up to 500
' rows at a time and hands the chosen row back through RECODE. A caller runs firstSetting to build
' the search-key combo, pick the key and load the first result set; after that, Enter in txtSeek
' reruns the search through listLoad and injukList. SearchIdx is the shared state: the combo, the
' classification of typed text, right-clicks on column headers and the query builder all read or
' write it. Double-clicking a row or pressing Enter in the grid runs SprEvent, which fills RECODE
' and closes the form, while cmdExit closes it with RECODE empty.
Imports FarPoint.Win.Spread.Model
Imports FarPoint.Win.Spread

Public Class frmInjukSearch
    ''' <summary>
    ''' Result read by the caller after the form closes: chart, insurance type and name joined with
    ''' no separator, or "" when the user exits without choosing.
    ''' </summary>
    Public RECODE As String
    Private firstTrue As Boolean
    ''' <summary>
    ''' When True, the first Activated event moves focus from txtSeek to grid cell (0,0), and the
    ''' flag is then cleared.
    ''' </summary>
    Private firstLoad As Boolean
    ''' <summary>
    ''' Becomes True only at the end of a firstSetting call that found rows.
    ''' </summary>
    Private FormLoadChk As Boolean = False
    ''' <summary>
    ''' Search key code: -1 for "통합검색", 0 to 7 for the keys listed in ComboSet, in the same order.
    ''' cmbChoice item index is always SearchIdx + 1.
    ''' </summary>
    Private SearchIdx As Integer

    ''' <summary>
    ''' Holds one row as trimmed strings before it is written to the grid's 14 columns.
    ''' </summary>
    Private Structure injukRecord
        Public Chart As String
        Public Suname As String
        Public Yuhyung As String
        Public Piboname As String
        Public Jumin As String
        Public Birthday As String
        Public Sex As String
        Public Age As String
        Public Tel As String
        Public Fymd As String
        Public Lymd As String
        Public Jongbl As String
        Public Jinchal As String
        Public XrayNO As String
        Public Juso As String
    End Structure

    Public Sub New()
        InitializeComponent()

        Call SelectAllnCursor(Me)
    End Sub
    ''' <summary>
    ''' Returns False when the initial search finds no rows, and in that case FormLoadChk stays
    ''' False. Gubun may be a long or short key label (see comboIndexSeek), and sCode is the initial
    ''' search text.
    ''' </summary>
    Public Function firstSetting(ByVal Gubun As String, ByVal sCode As String, Optional ByVal subCode As String = "") As Boolean
        firstTrue = True

        Call ComboSet()

        Call comboIndexSeek(Gubun)

        Call choiceComboSetting(sCode, True)

        ' Calls injukList directly rather than through listLoad, so a chart-number sCode is not
        ' padded to 8 digits here.
        If Not injukList(sCode, subCode) Then
            Return False
        End If

        firstLoad = False

        If Trim(sCode) = "" Then
        Else
            txtSeek.Text = sCode
            firstLoad = True
        End If

        firstTrue = False

        FormLoadChk = True
        Return True
    End Function
    ''' <summary>
    ''' Item order matters: the item at index i corresponds to SearchIdx i - 1, and the numbered
    ''' notes give that SearchIdx.
    ''' </summary>
    Private Sub ComboSet()
        With cmbChoice.Items
            .Clear()
            .Add("통합검색")
            .Add("차트번호")    '0
            .Add("수진자명")    '1
            .Add("보험유형")    '2
            .Add("피보험자성명")    '3
            .Add("생년월일")    '4
            .Add("전화번호")    '5
            .Add("최초내원일")  '6
            .Add("최종내원일")  '7
        End With

    End Sub
    ''' <summary>
    ''' Maps both combo item texts and short labels to SearchIdx. Any unknown text falls back to 0,
    ''' the chart-number search.
    ''' </summary>
    Private Sub comboIndexSeek(ByVal Gubun As String)
        Select Case Trim(Gubun)
            Case "통합", "통합검색"
                SearchIdx = -1
            Case "차트", "차트번호"
                SearchIdx = 0
            Case "수진자명"
                SearchIdx = 1
            Case "보험유형", "유형"
                SearchIdx = 2
            Case "피보명", "피보험자성명"
                SearchIdx = 3
            Case "생년월일"
                SearchIdx = 4
            Case "전화번호"
                SearchIdx = 5
            Case "최초내원일"
                SearchIdx = 6
            Case "최종내원일"
                SearchIdx = 7
            Case Else
                SearchIdx = 0
        End Select
    End Sub
    Private Sub choiceComboSetting(Optional ByVal sCode As String = "", Optional ByVal focusOn As Boolean = False)
        If focusOn = True Then
            ' Setting SelectedIndex raises SelectedIndexChanged, which maps the item text back to
            ' the same SearchIdx.
            cmbChoice.SelectedIndex = SearchIdx + 1
            txtSeek.Focus()
        End If

        txtSeek.Text = sCode
    End Sub
    ''' <summary>
    ''' Builds a query for the current SearchIdx, runs it and writes the rows into sprWj. With
    ''' nextSeek False the grid is cleared first. With nextSeek True rows are appended after the
    ''' last filled row, so repeated calls page through results 500 at a time.
    ''' </summary>
    Private Function injukList(ByVal sCode As String, Optional ByVal subCode As String = "", _
                                Optional ByVal nextSeek As Boolean = False) As Boolean

        Dim dttable As DataTable = Nothing
        Dim iQry As String
        Dim nRecord As injukRecord
        Dim nCount As Long
        Dim sChart As String = ""

        With sprWj.ActiveSheet
            If nextSeek = True Then
                If .GetLastNonEmptyRow(NonEmptyItemFlag.Data) > -1 Then
                    ' In paging mode the chart number of the last filled row becomes the lower
                    ' bound for keys that page by chart.
                    sChart = Trim(.Cells(.GetLastNonEmptyRow(NonEmptyItemFlag.Data), 0).Value)
                End If
            Else
                .RowCount = 0

            End If
        End With

        ' Doubles backslashes and single quotes so that typed text cannot end the string literals
        ' built into the query.
        sCode = Replace(Replace(sCode, "\", "\\"), "'", "''")
        sChart = Replace(Replace(sChart, "\", "\\"), "'", "''")

        iQry = " SELECT wj_chart, bh_yuhyung, wj_suname, bh_piboname, wj_tel, wj_fymd, wj_lymd, bh_jongbl, wj_jinchal, wj_etc2, wj_etc1, wj_enctype, wj_birthday, wj_sex FROM sw "
        ' The constant condition lets every key filter below begin with AND.
        iQry += " WHERE 1=1 "

        ' SearchIdx -1 ("통합검색" with no reclassification) falls into Case Else and searches by
        ' chart number.
        Select Case SearchIdx
            Case 1  '수진자명
                If Trim(sCode) <> "" Then
                    If nextSeek = True Then
                        iQry += " AND wj_suname > '" & sCode & "' "
                    Else
                        iQry += " AND wj_chart <> '' "
                        ' A prefix match: typing "Kim" gives LIKE 'Kim%'. Only rows with a
                        ' non-empty chart number are listed.
                        iQry += " AND wj_suname LIKE '" & sCode & "%' "
                    End If
                End If
                iQry += " ORDER BY wj_suname ASC, wj_birthday ASC "
                iQry += " LIMIT 500 "
            Case 2  '보험유형
                If Trim(sCode) <> "" Then
                    iQry += " AND bh_yuhyung = '" & sCode & "' "
                End If

                If nextSeek = True Then
                    ' Insurance-type paging continues from the last row's chart number instead of
                    ' from the typed value.
                    iQry += " AND wj_chart > '" & sChart & "' "
                Else
                    iQry += " AND wj_chart <> '' "
                End If
                iQry += " ORDER BY bh_yuhyung, wj_suname ASC, wj_birthday ASC, wj_chart ASC "
                iQry += " LIMIT 500 "
            Case 3  '피보험자성명
                If Trim(sCode) <> "" Then
                    If nextSeek = True Then
                        iQry += " AND bh_piboname > '" & sCode & "' "
                    Else
                        iQry += " AND wj_chart <> '' "
                        iQry += " AND bh_piboname LIKE '" & sCode & "%' "
                    End If
                End If
                iQry += " ORDER BY bh_piboname ASC, wj_birthday ASC "
                iQry += " LIMIT 500 "
            Case 4  '생년월일
                If Trim(sCode) <> "" Then
                    If nextSeek = True Then
                        ' Hyphens are stripped so that a grid value such as "1234-56-78" compares
                        ' as "12345678".
                        iQry += " AND wj_birthday > '" & Replace(sCode, "-", "") & "' "
                    Else
                        iQry += " AND wj_chart <> '' "
                        ' INSTR matches the digits anywhere in wj_birthday, so a partial value
                        ' such as four digits finds every birthday that contains them.
                        iQry += " AND INSTR(wj_birthday, '" & Replace(sCode, "-", "") & "') > 0 "
                    End If
                End If
                iQry += " ORDER BY wj_birthday ASC, wj_suname ASC "
                iQry += " LIMIT 500 "
            Case 5  '전화번호
                If Trim(sCode) <> "" Then
                    ' The phone search uses the same containment test whether or not nextSeek is
                    ' set.
                    iQry += " AND INSTR(wj_tel, '" & sCode & "') > 0 "
                End If
                iQry += " ORDER BY wj_tel ASC, wj_suname ASC, wj_birthday ASC "
                iQry += " LIMIT 500 "
            Case 6  '최초내원일
                If Trim(sCode) <> "" Then
                    If nextSeek = True Then
                        iQry += " AND wj_fymd > '" & sCode & "' "
                        iQry += " AND wj_chart > '" & sChart & "' "
                    Else
                        iQry += " AND wj_chart <> '' "
                        ' Lists rows whose first-visit value is at or after the typed value,
                        ' compared as strings.
                        iQry += " AND wj_fymd >= '" & sCode & "' "
                    End If
                End If
                iQry += " ORDER BY wj_fymd ASC, wj_suname ASC, wj_birthday ASC "
                iQry += " LIMIT 500 "
            Case 7  '최종내원일
                If Trim(sCode) <> "" Then
                    If nextSeek = True Then
                        iQry += " AND wj_lymd > '" & sCode & "' "
                        iQry += " AND wj_chart > '" & sChart & "' "
                    Else
                        iQry += " AND wj_chart <> '' "
                        iQry += " AND wj_lymd >= '" & sCode & "' "
                    End If
                End If
                iQry += " ORDER BY wj_lymd DESC, wj_suname ASC, wj_birthday ASC, wj_chart ASC "
                iQry += " LIMIT 500 "
            Case Else   '차트번호
                If Trim(sCode) <> "" Then
                    If nextSeek = True Then
                        iQry += " AND wj_chart > '" & sCode & "' "
                    Else
                        ' The first chart search starts at the typed chart itself (>=). Paging
                        ' uses a strict > so the last row shown is not repeated.
                        iQry += " AND wj_chart >= '" & sCode & "' "
                    End If
                End If
                iQry += " ORDER BY wj_chart ASC "
                iQry += " LIMIT 500 "

        End Select

        dttable = My_SELECT(Connection, iQry, WSREC.DBDir)

        ' An empty result returns False. The message appears only for a fresh search, so paging
        ' past the end stays silent.
        If dttable.Rows.Count = 0 Then
            If nextSeek = False Then
                Call Msg("자료가 없습니다.!!", MessageBoxButtons.OK, 1, "")
            End If
            Return False
        End If

        With sprWj.ActiveSheet
            ' Starts writing just below the last filled row, which is row 0 after a fresh search
            ' because the grid was cleared.
            nCount = .GetLastNonEmptyRow(NonEmptyItemFlag.Data) + 1

            .RowCount = dttable.Rows.Count + nCount

            For Each row As DataRow In dttable.Rows
                nRecord = ijReadFromDR(row)

                .Cells(nCount, 0).Value = nRecord.Chart
                .Cells(nCount, 1).Value = nRecord.Yuhyung
                .Cells(nCount, 2).Value = nRecord.Suname
                .Cells(nCount, 3).Value = nRecord.Piboname
                ' Val then Format turns "12345678" into "1234-56-78". An empty value becomes
                ' "0000-00-00".
                .Cells(nCount, 4).Value = Format(Val(nRecord.Birthday), "0000-00-00")
                .Cells(nCount, 5).Value = nRecord.Sex
                .Cells(nCount, 6).Value = nRecord.Age
                .Cells(nCount, 7).Value = nRecord.Tel
                .Cells(nCount, 8).Value = Format(Val(nRecord.Fymd), "0000-00-00")
                .Cells(nCount, 9).Value = Format(Val(nRecord.Lymd), "0000-00-00")
                .Cells(nCount, 10).Value = nRecord.Jongbl
                .Cells(nCount, 11).Value = nRecord.Jinchal
                .Cells(nCount, 12).Value = nRecord.XrayNO
                .Cells(nCount, 13).Value = nRecord.Juso

                nCount += 1
            Next
        End With

        Return True

    End Function
    ''' <summary>
    ''' Concatenating "" turns DBNull into an empty string before Trim, so a null column never
    ''' raises an error here.
    ''' </summary>
    Private Function ijReadFromDR(dR As DataRow) As injukRecord
        With ijReadFromDR
            .Chart = Trim(dR.Item("wj_chart") & "")
            .Suname = Trim(dR.Item("wj_suname") & "")
            .Yuhyung = Trim(dR.Item("bh_yuhyung") & "")
            .Piboname = Trim(dR.Item("bh_piboname") & "")
            .Birthday = Trim(dR.Item("wj_birthday") & "")
            .Sex = Trim(dR.Item("wj_sex") & "")
            If Trim(.Birthday) <> "" Then
                ' Only the first three characters of AgeCalculate's result are kept, and Val reads
                ' just their leading number. Age stays empty when there is no birthday.
                .Age = Val(Strings.Left(AgeCalculate(Format(Now, "yyyyMMdd"), .Birthday), 3))
            End If
            .Tel = Trim(dR.Item("wj_tel") & "")
            .Fymd = Trim(dR.Item("wj_fymd") & "")
            .Lymd = Trim(dR.Item("wj_lymd") & "")
            .Jongbl = Trim(dR.Item("bh_jongbl") & "")
            .Jinchal = Trim(dR.Item("wj_jinchal") & "")
            .XrayNO = Trim(dR.Item("wj_etc2") & "")
            .Juso = Trim(dR.Item("wj_etc1") & "")
        End With
    End Function
    Private Sub cmbChoice_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbChoice.SelectedIndexChanged
        ' The chosen item sets the search key; "통합검색" leaves it to the typed text.
        comboIndexSeek(cmbChoice.Text)
    End Sub
    ''' <summary>
    ''' Takes the search text from txtSeek, or in paging mode from the last grid row, and locks the
    ''' controls while injukList runs. Returns injukList's result.
    ''' </summary>
    Private Function listLoad(Optional ByVal subCode As String = "", Optional ByVal nextSeek As Boolean = False) As Boolean
        Dim nCol As Integer
        Dim sCode As String = Trim(txtSeek.Text)

        If SearchIdx = 0 Then
            ' Only for SearchIdx exactly 0: "123" becomes "00000123", and non-numeric text becomes
            ' "00000000".
            sCode = Format(Val(sCode), "00000000")
        End If

        If nextSeek = True Then
            ' Maps each key to the grid column holding its value, the reverse of the header
            ' mapping in sprWj_CellClick.
            Select Case SearchIdx
                Case 1  '수진자명
                    nCol = 2
                Case 2  '보험유형
                    nCol = 1
                Case 3
                    nCol = 3
                Case 4  '생년월일
                    nCol = 4
                Case 5
                    nCol = 7
                Case 6
                    nCol = 8
                Case 7
                    nCol = 9
                Case Else   '차트번호
                    nCol = 0
            End Select

            With sprWj.ActiveSheet
                ' Removes the hyphens that the grid's date formatting added, so the value matches
                ' the stored digit form.
                sCode = Replace(.Cells(.GetLastNonEmptyRow(NonEmptyItemFlag.Data), nCol).Value, "-", "")
            End With
        End If

        ' Disabling the inputs during the query stops a second Enter or a click from starting an
        ' overlapping load.
        cmbChoice.Enabled = False
        txtSeek.Enabled = False
        sprWj.Enabled = False

        listLoad = injukList(sCode, subCode, nextSeek)

        sprWj.Enabled = True
        cmbChoice.Enabled = True
        txtSeek.Enabled = True

        ' Cleared after each search, which also raises TextChanged with empty text, and that
        ' reclassifies nothing.
        txtSeek.Text = ""

    End Function
    Private Sub cmdExit_Click(sender As Object, e As EventArgs) Handles cmdExit.Click
        ' An empty RECODE is how the caller can tell that no row was chosen.
        RECODE = ""
        Me.Close()
    End Sub
    Private Sub frm인적사항조회New_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If firstLoad = True Then
            With sprWj
                .ActiveSheet.SetActiveCell(0, 0)
                .Focus()
                firstLoad = False
            End With
        End If
    End Sub
    Private Sub frm인적사항조회New_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
    Private Sub frm인적사항조회New_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        txtSeek.Focus()
    End Sub
    Private Sub txtSeek_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSeek.KeyDown
        Dim KeyCode As Keys = e.KeyCode

        Select Case KeyCode
            Case Keys.Enter
                ' After the search, focus moves to grid cell (0,0) so Enter or arrow keys can pick
                ' a row at once.
                listLoad()
                spreadFocus()
                Exit Sub

        End Select
    End Sub
    Private Sub txtSeek_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSeek.KeyPress
        ' Combo indexes 1, 3, 5, 6, 7 and 8 are chart number, insurance type, birthday, phone and
        ' the two visit keys. For these keys each keystroke goes to CheckNum, and name searches
        ' are left unfiltered.
        Select Case cmbChoice.SelectedIndex
            Case 1, 3, 5, 6, 7, 8
                Call CheckNum(e)
                Exit Sub
        End Select
    End Sub
    Private Sub spreadFocus(Optional ByVal Row As Integer = 0, Optional ByVal Col As Integer = 0)
        With sprWj
            .ActiveSheet.SetActiveCell(Row, Col)
            .Focus()
        End With
    End Sub
    Private Sub sprWj_CellClick(sender As Object, e As CellClickEventArgs) Handles sprWj.CellClick
        Dim eventEnd As Boolean = True

        ' Sorting runs on every click, before the right-click header check.
        SprSort(sender, e)

        ' A right-click on a searchable column header switches the search key to that column and
        ' clears the search text. Columns 5, 6 and 10 to 13 have no key and are ignored.
        If e.Button = MouseButtons.Right And e.ColumnHeader Then

            Select Case e.Column
                Case 0
                    SearchIdx = 0
                Case 1
                    SearchIdx = 2
                Case 2
                    SearchIdx = 1
                Case 3
                    SearchIdx = 3
                Case 4
                    SearchIdx = 4
                Case 7
                    SearchIdx = 5
                Case 8
                    SearchIdx = 6
                Case 9
                    SearchIdx = 7
                Case Else
                    eventEnd = False
            End Select

            If eventEnd = True Then
                choiceComboSetting("", True)

                txtSeek.Focus()
            End If

        End If

    End Sub
    ''' <summary>
    ''' Does nothing when the grid is empty or the active row has no chart number. Otherwise it
    ''' returns the row through RECODE.
    ''' </summary>
    Private Sub SprEvent()
        Dim nRecord As injukRecord
        With sprWj.ActiveSheet
            If .RowCount = 0 Then
                Exit Sub
            End If

            nRecord.Chart = Trim(.Cells(.ActiveRowIndex, 0).Value)

            If nRecord.Chart = "" Then
                Exit Sub
            End If

            nRecord.Yuhyung = Trim(.Cells(.ActiveRowIndex, 1).Value)
            nRecord.Suname = Trim(.Cells(.ActiveRowIndex, 2).Value)
        End With

        ' For example, chart "00000123", type "01" and a name give "0000012301" followed by the
        ' name.
        RECODE = nRecord.Chart & nRecord.Yuhyung & nRecord.Suname
        Me.Close()
    End Sub
    Private Sub sprWj_CellDoubleClick(sender As Object, e As CellClickEventArgs) Handles sprWj.CellDoubleClick
        ' Double-clicks on header cells are ignored, so they cannot pick a row.
        If e.ColumnHeader = False Then
            SprEvent()
        End If
    End Sub
    Private Sub sprWj_KeyDown1(sender As Object, e As KeyEventArgs) Handles sprWj.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                SprEvent()
        End Select
    End Sub
    Private Sub sprWj_TopChange(sender As Object, e As TopChangeEventArgs) Handles sprWj.TopChange
        Exit Sub
    End Sub
    Private Sub txtSeek_TextChanged(sender As Object, e As EventArgs) Handles txtSeek.TextChanged
        Dim txtChange As String

        ' Runs only while "통합검색" is selected. It guesses the key from the typed text's shape,
        ' shows it in lblSearchGubun and sets SearchIdx through comboIndexSeek, and the combo
        ' itself stays on "통합검색".
        If (cmbChoice.SelectedIndex = 0) And (cmbChoice.Text = "통합검색") Then
            txtChange = txtSeek.Text

            If txtChange <> "" Then
                If IsNumeric(txtChange) Then
                    ' Examples: "01" is read as insurance type, "123" as a chart number, and 9 or
                    ' more digits such as "01012345678" as a phone number.
                    If Strings.Len(txtChange) = 2 And Strings.Mid(txtChange, 1, 1) = "0" Then

                        lblSearchGubun.Text = "보험유형"

                    ElseIf (Strings.Len(txtChange) = 8 AndAlso IsDate(Format(Val(txtChange), "0000-00-00"))) Or IsDate(txtChange) Then
                        lblSearchGubun.Text = "생년월일"

                    ElseIf Strings.Len(txtChange) > 8 Then
                        lblSearchGubun.Text = "전화번호"
                    Else
                        lblSearchGubun.Text = "차트번호"
                    End If
                Else
                    ' Text with a hyphen is a birthday when it is a 10-character valid date, and a
                    ' phone number otherwise. Any other text is treated as a name.
                    If InStr(txtChange, "-") > 0 Then
                        If Strings.Len(txtChange) = 10 AndAlso IsDate(txtChange) Then
                            lblSearchGubun.Text = "생년월일"
                        Else
                            lblSearchGubun.Text = "전화번호"
                        End If
                    Else
                        lblSearchGubun.Text = "수진자명"
                    End If

                End If

                comboIndexSeek(lblSearchGubun.Text)
            End If

        End If
    End Sub
End Class
