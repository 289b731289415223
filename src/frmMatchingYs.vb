' Lists the drug codes from the ys table that are marked '1' or '2' and not yet past their stop
' date, and shows how each is matched to product rows in drugproductcode. ListLoad fills the grid:
' it resolves each ys_code through GetProductCodeInfo and colours rows by special-management type
' and by drug class. The OK/NO button fetches product rows through Get_Productinfo_kd and rewrites
' the stored match, and Del removes it. The batch button repeats the lookup for every row. Each
' action that changes data calls ListLoad again, so the grid always reflects the tables.
Imports System.IO
Imports System.Text.RegularExpressions

Public Class frmMatchingYs
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Its NimsKey is passed to every Get_Productinfo_kd lookup.
    ''' </summary>
    Friend LogR As LoginRecord
    Friend tdpR As DrugProductRecord
    ''' <summary>
    ''' Stays False until ListLoad has run in Load, so ComboCloseUp writes nothing to ys before
    ''' then.
    ''' </summary>
    Dim FormLoadChk As Boolean = False

    Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()
        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.

        SelectAllnCursor(Me) '텍스트박스 클릭시 cursor 전체선택
        ' Column 7 holds the batch mode. The first character of each item ("0" or "1") is the
        ' value stored in ys_notbatch.
        Dim combo As FarPoint.Win.Spread.CellType.ComboBoxCellType = New FarPoint.Win.Spread.CellType.ComboBoxCellType
        combo.Items = New String() {"0 수동(사용자선택)", "1 자동(재고잔량남김)"}
        combo.ListWidth = 130
        sprProduct.Sheets(0).Columns(7).CellType = combo
        ' Starts with an empty grid; ListLoad sets the real row count.
        sprProduct.Sheets(0).RowCount = 0
    End Sub

    Private Sub frmMatchingYs_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Sets the flag only after the list is built, so grid events raised while loading are ignored.
    ''' </summary>
    Private Sub frmMatchingYs_Load(sender As Object, e As EventArgs) Handles Me.Load
        ListLoad()
        FormLoadChk = True
    End Sub

    Private Sub frmMatchingYs_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        txtMyung.Focus()
    End Sub

    Private Function SqlText(ByVal value As String) As String
        ' Null becomes "" before escaping, so callers may pass unset fields.
        Return MySql.Data.MySqlClient.MySqlHelper.EscapeString(If(value, ""))
    End Function

    ''' <summary>
    ''' Fills dpR.yCode from yCodeSeek, then reads the drugproductcode row for it. If no row exists,
    ''' Myung stays empty, and ListLoad shows the row as unmatched with the jkMyung text instead.
    ''' </summary>
    Private Sub GetProductCodeInfo(ysCode As String, ByRef dpR As DrugProductRecord, ByRef jkMyung As String)

        Dim Stmt As String = ""

        dpR.yCode = yCodeSeek(ysCode, "", jkMyung)
        Stmt = " SELECT dpc_ycode, dpc_name, dpc_special, dpc_druggubun FROM drugproductcode " & vbCrLf &
               " WHERE dpc_ycode = '" & SqlText(dpR.yCode) & "' "
        Dim dt As DataTable = My_SELECT(Connection, Stmt, WSREC.DBDir)
        ' Only the first row is read; if several rows share the code, the rest are ignored here.
        If dt.Rows.Count > 0 Then
            With dt.Rows(0)
                dpR.yCode = Trim(.Item("dpc_ycode") & "")
                dpR.Myung = Trim(.Item("dpc_name") & "") '명칭
                dpR.Special = Trim(.Item("dpc_special") & "") '중점관리유형
                dpR.DrugGubun = Trim(.Item("dpc_druggubun") & "") '약품구분
            End With
        End If
        dt = Nothing

    End Sub

    ''' <summary>
    ''' Rebuilds the grid from scratch: column 0 is ys_code, 1 is the resolved code, 2 is the name,
    ''' 3 and 4 are buttons, 5 is the special type, 6 is the drug class and 7 is the batch mode.
    ''' </summary>
    Private Sub ListLoad()
        sprProduct.Sheets(0).RowCount = 0

        Dim Stmt As String = " SELECT ys_code, ys_etc2, ys_notbatch FROM ys " & vbCrLf &
                             " WHERE ys_etc2 IN ('1', '2') " & vbCrLf &
                             " AND (ys_jungji = '' OR ys_jungji > '" & Format(Now, "yyyyMMdd") & "') " & vbCrLf &
                             " GROUP BY ys_code "
        Dim Dt As DataTable = My_SELECT(Connection, Stmt, WSREC.DBDir)
        With sprProduct.Sheets(0)
            .RowCount = Dt.Rows.Count
            Dim Ix As Integer
            For Each Dr As DataRow In Dt.Rows
                Dim dpr As New DrugProductRecord
                Dim ysCode As String = Trim(Dr.Item("ys_code") & "")
                Dim ysEtc2 As String = Trim(Dr.Item("ys_etc2") & "")
                Dim jkMyung As String = ""
                GetProductCodeInfo(ysCode, dpr, jkMyung)
                ' A code that resolves to nothing is skipped and Ix is not advanced, so the next
                ' code reuses that grid row and no gaps are left.
                If dpr.yCode = "" Then Continue For
                .Cells(Ix, 0).Value = ysCode
                .Cells(Ix, 1).Value = dpr.yCode '코드-전산
                If Trim(dpr.Myung) = "" Then '명칭
                    .Cells(Ix, 2).Value = jkMyung
                    SpreadButtonStyle(.Cells(Ix, 3), "NO", Color.Red) '매칭 버튼 뿌려주기
                    ' Unmatched rows get no Tag and no Del button, and their batch mode cannot be
                    ' edited.
                    .Cells(Ix, 7).Locked = True
                Else
                    .Cells(Ix, 2).Value = dpr.Myung
                    .Cells(Ix, 0).Tag = dpr
                    SpreadButtonStyle(.Cells(Ix, 3), "OK", Color.Blue) '매칭 버튼 뿌려주기
                    SpreadButtonStyle(.Cells(Ix, 4), "Del", Color.Red) '삭제버튼 뿌려주기
                    ' Special-management items are forced to manual mode and locked, whatever
                    ' ys_notbatch says.
                    If dpr.Special = "중점관리대상" Then
                        .Cells(Ix, 5).BackColor = Color.FromArgb(255, 192, 255)
                        .Cells(Ix, 7).Value = "0 수동(사용자선택)"
                        .Cells(Ix, 7).Locked = True
                    ElseIf Val(Dr.Item("ys_notbatch") & "") = 1 Then
                        .Cells(Ix, 7).Value = "1 자동(재고잔량남김)"
                        .Cells(Ix, 7).ForeColor = Color.DeepPink
                    Else
                        .Cells(Ix, 7).Value = "0 수동(사용자선택)"
                    End If

                    .Cells(Ix, 5).Value = dpr.Special     '일반/중점
                    .Cells(Ix, 6).Value = dpr.DrugGubun   '마약류구분

                    Select Case dpr.DrugGubun
                        Case "향정"
                            .Cells(Ix, 6).BackColor = Color.FromArgb(192, 255, 255)
                            ' A 향정 product is expected under ys_etc2 '1' and a 마약 product under
                            ' '2'. A mismatch turns columns 0 to 4 red.
                            If ysEtc2 <> "1" Then
                                .Cells(Ix, 0, Ix, 4).ForeColor = Color.Red
                            End If
                        Case "마약"
                            .Cells(Ix, 6).BackColor = Color.FromArgb(192, 192, 255)
                            If ysEtc2 <> "2" Then
                                .Cells(Ix, 0, Ix, 4).ForeColor = Color.Red
                            End If
                    End Select
                End If
                Ix += 1
            Next
            ' Drops the trailing rows left empty by skipped codes. For example, 10 codes with 2
            ' skipped leave rows 8 and 9 blank, so RowCount becomes 8.
            .RowCount = .GetLastNonEmptyRow(FarPoint.Win.Spread.NonEmptyItemFlag.Data) + 1
        End With
    End Sub

    ''' <summary>
    ''' Column 3 matches or rematches a row and column 4 deletes its match. Either way the list is
    ''' reloaded at the end.
    ''' </summary>
    Private Sub sprProduct_ButtonClicked(sender As Object, e As FarPoint.Win.Spread.EditorNotifyEventArgs) Handles sprProduct.ButtonClicked
        Dim YsCode As String = Trim(sprProduct.Sheets(0).Cells(e.Row, 0).Value)
        If YsCode = "" Then Exit Sub
        Dim yCode As String = Trim(sprProduct.Sheets(0).Cells(e.Row, 1).Value)
        If yCode = "" Then Exit Sub

        Dim Col As Integer = e.Column
        Select Case Col
            Case 3
                ' Looks up by the resolved code (mode "3"). On a hit, every stored row for that
                ' code is deleted first, so the new result set replaces the old one rather than
                ' being merged with it.
                Dim Dt As DataTable = Get_Productinfo_kd(LogR.NimsKey, "3", "", "", yCode, "")
                If Dt IsNot Nothing AndAlso Dt.Rows.Count > 0 Then
                    Call DeleteProductCode(yCode)
                    For Each Dr As DataRow In Dt.Rows
                        Dim apiR As New OpenAPIRecord
                        OpenAPIRead(Dr, apiR, "productinfo_kd")
                        Insert_DrugProductCode(YsCode, yCode, apiR)
                    Next
                    Msg("매칭이 완료되었습니다.", MessageBoxButtons.OK, 1, "")
                Else '없는 경우
                    ' When the code lookup finds nothing, the user may type a 13-digit product
                    ' code instead; an empty or cancelled entry just ends the action.
                    Dim InputCode As String = InputBox("전산코드에 매칭되는 제품이 존재하지 않습니다." & vbCrLf & vbCrLf _
                                                       & "제품코드가 있다면, 제품코드를 입력하세요" & vbCrLf & vbCrLf _
                                                       & "[제품코드 13자리 입력]", "제품코드 입력", "", -1, -1)
                    If InputCode = "" Then Exit Select
                    If Regex.IsMatch(InputCode, "^\d{13}$") = False Then
                        Msg("숫자 13자리만 입력해야 합니다.", MessageBoxButtons.OK, 1, "")
                        Exit Select
                    End If

                    ' Mode "1" looks up by product code. Existing rows with that dpc_code are
                    ' cleared, and each result is stored under this row's code.
                    Dim openInfo = Get_Productinfo_kd(LogR.NimsKey, "1", "", "", InputCode, "")
                    If openInfo IsNot Nothing AndAlso openInfo.rows.count > 0 Then
                        Call DeleteProductJPcode(InputCode)
                        For Each Dr As DataRow In openInfo.Rows
                            Dim apiR As New OpenAPIRecord
                            OpenAPIRead(Dr, apiR, "productinfo_kd")
                            Insert_DrugProductCode(YsCode, yCode, apiR)
                        Next
                    Else
                        Msg("제품코드와 매칭되는 제품이 존재하지 않습니다.", MessageBoxButtons.OK, 1, "")
                    End If
                End If
            Case 4 '매칭취소
                ' Removes all product rows for the code; ListLoad then shows the row as NO.
                Call DeleteProductCode(yCode)
                Msg("삭제 되었습니다.", MessageBoxButtons.OK, 1, "")
        End Select

        Call ListLoad()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs the same code lookup as the OK button for every grid row. Rows with no result keep
    ''' their current match.
    ''' </summary>
    Private Sub btnAutoMatching_Click(sender As Object, e As EventArgs) Handles btnAutoMatching.Click
        If Msg("전산코드 일괄매칭을 진행 하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then Exit Sub

        With sprProduct.Sheets(0)
            If .RowCount = 0 Then Exit Sub
            Using ldf As New frmLoading
                ldf.LoadForm("제품코드 매칭 작업", "전산코드", "", "제품코드", "OPEN API 조회 중...", sprProduct)
                ' Lets the loading form paint before the blocking lookups start.
                Application.DoEvents() '화면이 업데이트 되길 기다린다.
                For Ix As Integer = 0 To .RowCount - 1
                    Dim yCode As String = Trim(.Cells(Ix, 1).Value)
                    Dim ysCode As String = Trim(.Cells(Ix, 0).Value)
                    Dim Dt As DataTable = Get_Productinfo_kd(LogR.NimsKey, "3", "", "", yCode, "")
                    If Not Dt Is Nothing AndAlso Dt.Rows.Count > 0 Then
                        Call DeleteProductCode(yCode)
                        For Each Dr As DataRow In Dt.Rows
                            Dim apiR As New OpenAPIRecord
                            OpenAPIRead(Dr, apiR, "productinfo_kd")
                            ' Shows progress per product as code and product code.
                            ldf.DisplayValue(yCode, apiR.Code)
                            Insert_DrugProductCode(ysCode, yCode, apiR)
                        Next
                    End If
                Next
            End Using
            Msg("매칭작업이 완료되었습니다. 제품들이 정상적으로 매칭이 되었는지 다시한번 확인해주세요.", MessageBoxButtons.OK, 1, "")
            ListLoad()
        End With

    End Sub

    ''' <summary>
    ''' Deletes by resolved code, which may remove several product rows at once.
    ''' </summary>
    Private Sub DeleteProductCode(ByVal yCode As String)
        Dim Stmt As String = " DELETE FROM drugproductcode " & vbCrLf &
                             " WHERE dpc_ycode = '" & SqlText(yCode) & "' "
        My_EXECUTE(Connection, Stmt, WSREC.DBDir)

    End Sub
    ' 제품코드로 매칭
    Private Sub DeleteProductJPcode(ByVal Code As String)
        Dim Stmt As String = String.Format(" DELETE FROM drugproductcode WHERE dpc_code = '{0}' ", SqlText(Code))
        My_EXECUTE(Connection, Stmt, WSREC.DBDir)

    End Sub

    ''' <summary>
    ''' Stores one product row, then sets ys_special on the ys_code. When several rows are inserted
    ''' in a loop, the last one decides ys_special.
    ''' </summary>
    Private Function Insert_DrugProductCode(ByVal YsCode As String, ByVal yCode As String, ByVal apiR As OpenAPIRecord) As Boolean
        Dim Stmt As String = ""
        ' With MySQL REPLACE, a row that collides on a unique key is replaced instead of raising
        ' an error. PrdNSu and PrdUSu are inserted unquoted as numbers.
        Stmt = " REPLACE INTO drugproductcode (" & vbCrLf &
               " dpc_ycode, dpc_code, dpc_name, dpc_druggubun, dpc_special, " & vbCrLf &
               " dpc_prdnsu, dpc_prdndanwi, dpc_prdusu, dpc_prdudanwi, dpc_rgsymd, dpc_updymd " & vbCrLf &
               " ) VALUES (" & vbCrLf &
               " '" & SqlText(yCode) & "', '" & SqlText(apiR.Code) & "', '" & SqlText(apiR.Myung) & "', '" & SqlText(apiR.DrugGubun) & "', '" & SqlText(apiR.Special) & "', " & vbCrLf &
               "  " & apiR.PrdNSu & ", '" & SqlText(apiR.PrdNDanwi) & "', " & apiR.PrdUSu & ", '" & SqlText(apiR.PrdUDanwi) & "', '" & SqlText(apiR.RegYmd) & "', '" & SqlText(apiR.UpdYmd) & "' " & vbCrLf &
               " )"
        My_EXECUTE(Connection, Stmt, WSREC.DBDir)

        Stmt = " UPDATE ys SET ys_special = '" & IIf(apiR.Special = "중점관리대상", "1", "0") & "' " & vbCrLf & _
               " WHERE ys_code = '" & SqlText(YsCode) & "' "
        My_EXECUTE(Connection, Stmt, WSREC.DBDir)

        Return True

    End Function

    ''' <summary>
    ''' Enter in one of the three search boxes searches the matching grid column: ys_code, resolved
    ''' code or name.
    ''' </summary>
    Private Sub txtYsCode_KeyDown(sender As Object, e As KeyEventArgs) Handles txtyCode.KeyDown, txtYsCode.KeyDown, txtMyung.KeyDown
        If e.KeyCode <> Keys.Enter Then Exit Sub
        Dim tBox As DevComponents.DotNetBar.Controls.TextBoxX = CType(sender, DevComponents.DotNetBar.Controls.TextBoxX)
        Dim Col As Integer
        Select Case tBox.Name
            Case txtYsCode.Name : Col = 0
            Case txtyCode.Name : Col = 1
            Case txtMyung.Name : Col = 2
        End Select

        SpreadSeek(sprProduct, Col, Trim(tBox.Text), True, True)
    End Sub

    ''' <summary>
    ''' Saves the chosen batch mode straight to ys_notbatch and recolours the cell.
    ''' </summary>
    Private Sub sprProduct_ComboCloseUp(sender As Object, e As FarPoint.Win.Spread.EditorNotifyEventArgs) Handles sprProduct.ComboCloseUp
        If FormLoadChk = False Then Exit Sub
        With sprProduct.Sheets(0)
            If .RowCount = 0 Then Exit Sub
            If e.Column <> 7 Then Exit Sub
            Dim YsCode As String = Trim(.Cells(e.Row, 0).Value)
            ' Takes the first character of the item text; "1 자동(재고잔량남김)" gives "1".
            Dim ComboSel As String = Microsoft.VisualBasic.Left(Trim(.Cells(e.Row, 7).Value), 1)
            ''약수가
            Dim stmt As String = " UPDATE ys SET " & vbCrLf &
                                 " ys_notbatch = '" & SqlText(ComboSel) & "' " & vbCrLf &
                                 " WHERE ys_code = '" & SqlText(YsCode) & "' "
            My_EXECUTE(Connection, stmt, WSREC.DBDir)
            If ComboSel = "1" Then
                .Cells(e.Row, 7).ForeColor = Color.DeepPink
            Else
                .Cells(e.Row, 7).ForeColor = Color.Black
            End If
        End With
    End Sub

    ''' <summary>
    ''' Double-clicking a row starts cspMain.exe from the program folder with the ys_code. Nothing
    ''' happens if the executable is missing.
    ''' </summary>
    Private Sub sprProduct_CellDoubleClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprProduct.CellDoubleClick
        With sprProduct.Sheets(0)
            If .RowCount = 0 Then Exit Sub
            Dim ysCode As String = Trim(.Cells(e.Row, 0).Value)

            '약수가 바로연결/입고거래탭 자동포커스
            Dim appPath As String = Application.StartupPath & "\cspMain.exe"
            If File.Exists(appPath) Then
                Dim proc As New Process With {
                    .StartInfo = New ProcessStartInfo With {
                        .FileName = appPath,
                        .Arguments = String.Format("약수가등록 {0} {1}", LSet(ysCode, 8), dmUsrR.ID)
                    }
                }
                proc.Start()
            End If
        End With
    End Sub
End Class
