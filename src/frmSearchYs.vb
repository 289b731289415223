''' <summary>
''' Lets the user pick a drug product from a grid of drugproductcode rows and hands the pick back
''' through tdpR. On load, ListLoad queries the table, filtered by OriginalIndex, and fills the
''' sheet. Each row's DrugProductRecord is stored in the Tag of that row's column-0 cell. Pressing
''' Enter in one of the three search boxes seeks the matching column. Double-clicking a data row
''' copies that Tag into tdpR and closes the form. OriginalIndex is read only inside ListLoad, so it
''' must be set before Load fires.
''' </summary>
Public Class frmSearchYs
    ''' <summary>
    ''' A value of 0 lists only rows whose unit is not the representative-code marker, and 1 lists
    ''' only those that are. Any other value adds no WHERE clause.
    ''' </summary>
    Friend OriginalIndex As Integer = New Integer

    ''' <summary>
    ''' Stays Nothing unless a data row is double-clicked.
    ''' </summary>
    Friend tdpR As DrugProductRecord

    Public Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        SelectAllnCursor(Me)
        ' Starts the grid empty so no designer rows show before ListLoad runs.
        sprProduct.Sheets(0).RowCount = 0

    End Sub

    Private Sub frmSearchYs_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        '--- 폼 메모리 제거
        Call Me.Dispose()

    End Sub

    Private Sub frmSearchYs_Load(sender As Object, e As EventArgs) Handles Me.Load

        Call ListLoad()

    End Sub

    Private Sub frmSearchYs_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        txtName.Focus()

    End Sub

    '--- 리스트를 보여준다.
    Private Sub ListLoad(Optional dpR As DrugProductRecord = Nothing)

        ' The optional dpR argument is replaced by a new record for every row, so a value passed
        ' in is never used.
        Dim R0 As DataRow
        Dim i, Row As Integer, SQL As String
        Dim mColor As Color = Color.White

        sprProduct.Sheets(0).RowCount = 0

        SQL = " SELECT * FROM drugproductcode "

        '--- 조건 설정
        Select Case OriginalIndex
            Case 0
                SQL &= " WHERE dpc_prdudanwi <> '대표코드' "
            Case 1
                SQL &= " WHERE dpc_prdudanwi = '대표코드' "
        End Select

        SQL &= " " & vbCrLf
        ' Grouping gives one row per dpc_code, and ordering by dpc_ycode keeps equal yCodes
        ' adjacent, which the row banding below depends on.
        SQL &= "GROUP BY dpc_code" & vbCrLf
        SQL &= "ORDER BY dpc_ycode "
        Dim r1 As DataTable = My_SELECT(Connection, SQL, WSREC.DBDir)
        ' With no rows the sheet stays empty, because RowCount was already reset to 0.
        If r1.Rows.Count = 0 Then
            r1 = Nothing
            Exit Sub
        End If

        With sprProduct.Sheets(0)

            Row = r1.Rows.Count
            .RowCount = Row

            '--- 리스트 표시
            For i = 0 To Row - 1
                R0 = r1.Rows(i)

                dpR = New DrugProductRecord
                dpR.yCode = Trim(R0("dpc_ycode") & "")
                dpR.Code = Trim(R0("dpc_code") & "")
                dpR.Myung = Trim(R0("dpc_name") & "")
                dpR.Special = Trim(R0("dpc_special") & "")
                dpR.DrugGubun = Trim(R0("dpc_druggubun") & "")
                dpR.PrdNSu = Val(R0("dpc_prdnsu") & "")
                dpR.PrdNDanwi = Trim(R0("dpc_prdndanwi") & "")
                dpR.PrdUSu = Val(R0("dpc_prdusu") & "")
                dpR.PrdUDanwi = Trim(R0("dpc_prdudanwi") & "")
                dpR.RegYmd = Trim(R0("dpc_rgsymd") & "")
                dpR.UpdYmd = Trim(R0("dpc_updymd") & "")

                .Cells(i, 0, i, .ColumnCount - 1).BackColor = mColor
                .Cells(i, 0).Tag = dpR
                .Cells(i, 0).Value = dpR.yCode  '--- 전산코드
                .Cells(i, 1).Value = dpR.Code  '--- 제품코드
                .Cells(i, 2).Value = dpR.Myung  '--- 제품명
                .Cells(i, 3).Value = dpR.Special  '--- 중점/일반
                .Cells(i, 4).Value = dpR.DrugGubun  '--- 마약류 구분
                .Cells(i, 5).Value = dpR.PrdUSu & " " & dpR.PrdUDanwi  '--- 제품유통단위수량
                .Cells(i, 6).Value = dpR.PrdNSu & " " & dpR.PrdNDanwi  '--- 제품낱개단위수량
                ' Val makes the stored text numeric so the digit mask can insert dashes after the
                ' fourth and sixth digits. An empty value becomes 0000-00-00.
                .Cells(i, 7).Value = Format(Val(dpR.RegYmd), "0000-00-00")  '--- 등록일
                .Cells(i, 8).Value = Format(Val(dpR.UpdYmd), "0000-00-00")  '--- 변경일

                If dpR.Special = "중점관리대상" Then .Cells(i, 3).BackColor = Color.FromArgb(255, 192, 255)

                ' The band color flips only when the next row's yCode differs, so rows sharing a
                ' yCode share a color. The last row has no successor to compare with.
                If i < Row - 1 Then
                    If dpR.yCode <> Trim(r1.Rows(i + 1).Item("dpc_ycode") & "") Then
                        mColor = IIf(mColor = Color.White, Color.FromArgb(225, 230, 235), Color.White)
                    End If
                End If

            Next i

        End With

    End Sub

    Private Sub sprProduct_CellDoubleClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprProduct.CellDoubleClick

        ' Resetting first means a click on an empty sheet or a header leaves an empty record, not
        ' an earlier pick.
        tdpR = New DrugProductRecord

        With sprProduct.Sheets(0)
            If .RowCount = 0 Then Exit Sub
            If e.ColumnHeader Then Exit Sub

            tdpR = .Cells(e.Row, 0).Tag

            '--- 폼 닫기
            Me.Close()

        End With

    End Sub

    Private Sub txtName_KeyDown(sender As Object, e As KeyEventArgs) Handles txtName.KeyDown
        Dim dpR As New DrugProductRecord
        dpR.Myung = Trim(txtName.Text)
    End Sub

    Private Sub txtYsCode_KeyDown(sender As Object, e As KeyEventArgs) Handles txtYsCode.KeyDown, txtName.KeyDown, txtCode.KeyDown

        ' Key code 13 is Enter.
        If e.KeyCode = 13 Then

            Dim MyTextBox As DevComponents.DotNetBar.Controls.TextBoxX
            MyTextBox = sender

            Dim MyCol As Integer
            Select Case MyTextBox.Name
                Case txtYsCode.Name
                    MyCol = 0

                Case txtCode.Name
                    MyCol = 1

                Case txtName.Name
                    MyCol = 2

            End Select

            ' The column searched follows the box that raised the event: yCode, product code or
            ' name.
            SpreadSeek(sprProduct, MyCol, Trim(MyTextBox.Text), True, True)

        End If

    End Sub

    ''' <summary>
    ''' Closing here leaves tdpR unset, since no row was chosen.
    ''' </summary>
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click

        '--- 폼 닫기
        Me.Close()

    End Sub

End Class
