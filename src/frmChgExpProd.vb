' Lets the user pick one stock lot among the products tied to yCode in one storage, and hands the
' pick back through public fields. The caller sets yCode, Storage and LogR before the form loads.
' Load then runs ListLoad, which queries summed inbound amounts per lot, drops non-positive ones,
' sorts them, subtracts amounts held in DicPrd, and fills sprList with one checkbox row per lot.
' Checking a row by click unchecks the others. btnChoice copies the checked row's JejoNo, ilNo and
' Validity into the fields, while btnExit blanks them; both close the form.
Imports DrugManagementVB.modDrugManagement
Imports DrugManagementVB.modCommon
Imports DevExpress.XtraEditors.Controls
Public Class frmChgExpProd
    ''' <summary>
    ''' JejoNo, ilNo and Validity are the result the caller reads after the form closes. Validity
    ''' holds digits only, because btnChoice strips the dashes.
    ''' </summary>
    Public JejoNo As String
    Public ilNo As String
    Public Validity As String
    ''' <summary>
    ''' Storage, LogR and yCode must be set before Load, because ListLoad filters on Storage and
    ''' LogR.Saup and looks up codes for yCode.
    ''' </summary>
    Friend Storage As String
    Friend LogR As LoginRecord
    Friend yCode As String
    ''' <summary>
    ''' Amounts keyed by Code &amp; JejoNo &amp; ilNo &amp; Storage with no separator. ListLoad
    ''' subtracts the matching amount from a lot's stock before showing it.
    ''' </summary>
    Private DicPrd As Dictionary(Of String, Decimal)
    Private Sub ListLoad(yCode As String)
        Dim jyR As New jyRecord
        Dim strYcode As String = yCode
        Dim intRow As Integer, I As Integer
        Dim strSQLQuery As String
        Dim strCodes As String
        Dim dtTable As DataTable
        Dim LST As New List(Of DrugProductRecord)
        Dim FinalLST As New List(Of DrugProductRecord)
        Dim DicSettingRE1 As Dictionary(Of String, String)

        Dim sMyName As String = ""
        ' Get_PrdCodes supplies the text placed inside the IN (...) list below.
        strCodes = Get_PrdCodes(strYcode, sMyName)

        strSQLQuery = "  SELECT dpl_auto, dpl_ycode, dpl_code, dpl_storage, dpl_jejono, dpl_ilno, dpl_yscode, " & vbCrLf
        strSQLQuery &= " dpl_myung, dpl_special, dpl_prdusu, dpl_prdudanwi, dpl_prdnsu, dpl_prdndanwi, dpl_validity, " & vbCrLf
        strSQLQuery &= " SUM(ROUND(dpl_inamount, 4)) suminamount, dm_ymd, dm_indate FROM drugproductlist, drugmanagement " & vbCrLf
        strSQLQuery &= " WHERE dpl_userno = dm_userno " & vbCrLf
        strSQLQuery &= " AND dpl_saup = '" & SqlText(LogR.Saup) & "' " & vbCrLf
        strSQLQuery &= " AND dpl_code IN (" & strCodes & ") " & vbCrLf
        strSQLQuery &= " AND dpl_storage = '" & SqlText(Me.Storage) & "'" & vbCrLf
        strSQLQuery &= " AND dpl_dc <> '1' " & vbCrLf
        ' BINARY in the grouping compares byte-wise, so lot numbers that differ only in letter
        ' case stay separate groups.
        strSQLQuery &= " GROUP BY dpl_storage, dpl_code, BINARY(dpl_jejono), BINARY(dpl_ilno) " & vbCrLf
        strSQLQuery &= " ORDER BY dpl_validity, dpl_storage, dpl_code, BINARY(dpl_jejono), BINARY(dpl_ilno) "

        dtTable = My_SELECT(Connection, strSQLQuery, WSREC.DBDir)
        DicSettingRE1 = DicStorageSetting(LogR)

        ' With no rows at all, the whole block is skipped and the sheet keeps whatever rows it
        ' already had.
        If dtTable.Rows.Count <> 0 Then
            Dim DRows As DataRow() = dtTable.Select("suminamount > 0")
            Dim SortedRows As DataRow() = New DataRow() {}
            If DRows.Length > 0 Then
                ' CopyToDataTable throws on an empty row set, which is why it only runs when at
                ' least one positive row exists.
                SortedRows = (New DataView(DRows.CopyToDataTable()) With {.Sort = "dpl_validity ASC"}).ToTable().Select()
            End If
            For Each DRow As DataRow In SortedRows
                Dim DRec As New DrugProductRecord
                ' Appending "" turns a DBNull into an empty string, and Val of that gives 0.
                DRec.SumInamount = Val(DRow("suminamount") & "")
                DRec.dmIndate = Trim(DRow("dm_indate") & "")
                DRec.Code = Trim(DRow("dpl_code") & "")
                DRec.Storage = Trim(DRow("dpl_storage") & "")
                DRec.JejoNo = Trim(DRow("dpl_jejono") & "")
                DRec.ilNo = Trim(DRow("dpl_ilno") & "")
                DRec.yCode = Trim(DRow("dpl_ycode") & "")
                DRec.Myung = Trim(DRow("dpl_myung") & "")
                DRec.Special = Trim(DRow("dpl_special") & "")
                DRec.PrdUSu = Val(DRow("dpl_prdusu") & "")
                DRec.PrdUDanwi = Trim(DRow("dpl_prdudanwi") & "")
                DRec.PrdNSu = Val(DRow("dpl_prdnsu") & "")
                DRec.PrdNDanwi = Trim(DRow("dpl_prdndanwi") & "")
                DRec.Validity = Trim(DRow("dpl_validity") & "")
                DRec.dmYmd = Trim(DRow("dm_ymd") & "")
                ' Every record gets the same jyRecord instance created at the top of the method.
                DRec.JyR = jyR
                LST.Add(DRec)
            Next
            ' The nested groupings act as one sort: validity, then storage, then dmYmd, then
            ' dmIndate, each ascending as strings, and within equal keys by SumInamount ascending.
            ' For example, two lots that match on all four keys with amounts 3 and 1 come out as 1
            ' and then 3.
            For Each grp1 In LST.GroupBy(Function(t) t.Validity).OrderBy(Function(t) t.Key)
                For Each grp2 In grp1.GroupBy(Function(t) t.Storage).OrderBy(Function(t) t.Key)
                    For Each grp3 In grp2.GroupBy(Function(t) t.dmYmd).OrderBy(Function(t) t.Key)
                        For Each grp4 In grp3.GroupBy(Function(t) t.dmIndate).OrderBy(Function(t) t.Key)
                            For Each grp5 In grp4.OrderBy(Function(t) t.SumInamount)
                                FinalLST.Add(grp5)
                            Next
                        Next
                    Next
                Next
            Next
            LST.Clear()
            LST = Nothing

            With Me.sprList.Sheets(0)
                .RowCount = 0
                .RowCount = dtTable.Rows.Count

                For I = 0 To FinalLST.Count - 1
                    Dim DRec As DrugProductRecord = FinalLST(I)

                    Dim strKeys As String = (DRec.Code & DRec.JejoNo & DRec.ilNo & DRec.Storage)
                    If strKeys <> "" Then
                        Dim DSumInAmount As Decimal = 0
                        If DicPrd.TryGetValue(strKeys, DSumInAmount) Then
                            DRec.SumInamount -= DSumInAmount
                            ' A lot whose remaining amount is zero or below is skipped and intRow
                            ' does not advance, so the next lot fills the same row.
                            If DRec.SumInamount <= 0 Then Continue For
                        End If
                    End If

                    ' The full record rides in the first cell's Tag, so row data survives header
                    ' sorting by SpreadSort.
                    .Cells(intRow, 0).Tag = DRec
                    Dim chk As New FarPoint.Win.Spread.CellType.CheckBoxCellType
                    .Cells(intRow, .Columns("C").Index).CellType = chk
                    .Cells(intRow, .Columns("저장소").Index).Value = DicStorageText(DicSettingRE1, DRec.Storage)
                    ' One extra query per displayed row.
                    .Cells(intRow, .Columns("입고일자").Index).Value = getDmYmd(DRec.Code, DRec.JejoNo, DRec.ilNo, DRec.Storage, DRec.Validity)
                    .Cells(intRow, .Columns("제품코드").Index).Value = DRec.Code
                    .Cells(intRow, .Columns("제조번호").Index).Value = DRec.JejoNo
                    .Cells(intRow, .Columns("일련번호").Index).Value = DRec.ilNo
                    .Cells(intRow, .Columns("제품명").Index).Value = DRec.Myung
                    .Cells(intRow, .Columns("재고량").Index).Value = DRec.SumInamount
                    .Cells(intRow, .Columns("사용량").Index).Value = 0
                    .Cells(intRow, .Columns("폐기량").Index).Value = 0
                    ' Val then Format turns an eight-digit validity such as 12345678 into
                    ' 1234-56-78.
                    .Cells(intRow, .Columns("유효기간").Index).Value = Format(Val(DRec.Validity), "0000-00-00")
                    .Rows(intRow).Font = New Font("gulim", 9, FontStyle.Regular)
                    .Rows(intRow).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                    intRow += 1
                Next

                .RowCount = .GetLastNonEmptyRow(FarPoint.Win.Spread.NonEmptyItemFlag.Data) + 1
            End With
        End If


    End Sub

    ''' <summary>
    ''' Returns "" for Nothing; otherwise MySqlHelper.EscapeString escapes quote and backslash
    ''' characters so the value can sit inside a single-quoted SQL literal.
    ''' </summary>
    Private Function SqlText(sValue As String) As String
        If sValue Is Nothing Then Return ""
        Return MySql.Data.MySqlClient.MySqlHelper.EscapeString(sValue)
    End Function

    ''' <summary>
    ''' Returns the dm_ymd of the first matching lot record as dashed text, or "" when no row
    ''' matches. The HAVING BINARY clauses make the lot-number match case-sensitive, on top of the
    ''' WHERE equality, which follows the column collation.
    ''' </summary>
    Private Function getDmYmd(Code As String, Jejono As String, Ilno As String, Storage As String, Validity As String) As String
        Dim dtTable As DataTable
        Dim strSQLQuery As String
        Dim sReval As String = ""

        strSQLQuery = " SELECT dm_ymd, dp_jejono, dp_ilno FROM drugproduct "
        strSQLQuery &= " INNER JOIN drugmanagement "
        strSQLQuery &= " ON dp_userno = dm_userno "
        strSQLQuery &= " WHERE dp_saup = '" & SqlText(LogR.Saup) & "' "
        strSQLQuery &= " AND dp_dc = '0' "
        strSQLQuery &= " AND dp_code = '" & SqlText(Code) & "' "
        strSQLQuery &= " AND dp_jejono = '" & SqlText(Jejono) & "' "
        strSQLQuery &= " AND dp_ilno = '" & SqlText(Ilno) & "' "
        strSQLQuery &= " AND dp_storage = '" & SqlText(Storage) & "' "
        strSQLQuery &= " AND dp_mtcode IN ('0201', '0401', '1605')"
        strSQLQuery &= " HAVING BINARY(dp_jejono) = '" & SqlText(Jejono) & "' "
        strSQLQuery &= " AND BINARY(dp_ilno) = '" & SqlText(Ilno) & "' "

        dtTable = My_SELECT(Connection, strSQLQuery, WSREC.DBDir)
        If dtTable.Rows.Count > 0 Then
            sReval = Trim((dtTable.Rows(0)("dm_ymd") & ""))
        End If
        dtTable = Nothing
        Return IIf(sReval = "", "", Format(Val(sReval), "0000-00-00"))
    End Function

    Private Sub frmChgExpProd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call ListLoad(yCode)
    End Sub

    ''' <summary>
    ''' Walks the control tree recursively. On every FpSpread it sets the normal and column-resize
    ''' cursors to an arrow and maps Ctrl+C to copy the selection as text.
    ''' </summary>
    Public Function SpreadSetCursor(MyForm As Control) As String
        Try
            For Each item1 As Control In MyForm.Controls
                If TypeOf (item1) Is FarPoint.Win.Spread.FpSpread Then
                    Dim sp As FarPoint.Win.Spread.FpSpread = item1

                    sp.SetCursor(FarPoint.Win.Spread.CursorType.Normal, Cursors.Arrow)
                    sp.SetCursor(FarPoint.Win.Spread.CursorType.ColumnResize, Cursors.Arrow)

                    sp.GetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused).Put(
                    New FarPoint.Win.Spread.Keystroke(Keys.C, Keys.Control),
                    FarPoint.Win.Spread.SpreadActions.ClipboardCopyAsString)
                End If
                If item1.HasChildren Then
                    SpreadSetCursor(item1)
                End If
            Next
        Catch ex As Exception
            SpreadSetCursor = ex.Message
        Finally
            SpreadSetCursor = Space(1)
        End Try
    End Function

    Public Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        Call InitializeComponent()
        Call SpreadSetCursor(Me)

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        DicPrd = New Dictionary(Of String, Decimal)

        ' This handler is attached in addition to sprList_CellClick, which is wired through
        ' Handles, so both run on each click.
        AddHandler sprList.CellClick,
                Sub(s, e)
                    Call SpreadSort(Me.sprList, e, True)
                End Sub

    End Sub

    Private Sub sprList_CellClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprList.CellClick

        With Me.sprList.Sheets(0)
            ' Header clicks are left to SpreadSort. An unset check cell compares equal to False,
            ' so untouched rows count as unchecked.
            If e.ColumnHeader = False Then
                ' Checking a row clears every other row, keeping the choice single. Clicking a row
                ' that is already checked changes nothing here.
                If .Cells(e.Row, .Columns("C").Index).Value = False Then
                    .Cells(e.Row, .Columns("C").Index).Value = True
                    For I As Integer = 0 To .RowCount - 1
                        If I <> e.Row Then
                            .Cells(I, .Columns("C").Index).Value = False
                        End If
                    Next
                End If
            End If
        End With

    End Sub

    Private Sub btnChoice_Click(sender As Object, e As EventArgs) Handles btnChoice.Click
        Dim I As Integer
        With Me.sprList.Sheets(0)
            For I = 0 To .RowCount - 1
                ' The first checked row from the top wins.
                If .Cells(I, .Columns("C").Index).Value = True Then
                    Me.JejoNo = .Cells(I, .Columns("제조번호").Index).Value
                    Me.ilNo = .Cells(I, .Columns("일련번호").Index).Value
                    Me.Validity = Replace(.Cells(I, .Columns("유효기간").Index).Value, "-", "")
                    Exit For
                End If
            Next

            ' The fields are not reset before the loop, so when no row is checked they keep what
            ' they held before. Only when all three are empty does the user get a prompt. Yes
            ' closes the form; No leaves it open.
            If Me.JejoNo = "" And Me.ilNo = "" And Me.Validity = "" Then
                If Msg("선택된 제품이 없습니다. 종료하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.Yes Then Me.Close()
            Else
                Me.Close()
            End If
        End With

    End Sub

    ''' <summary>
    ''' Unchecks every row but leaves the form open and the result fields untouched.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Dim I As Integer
        With Me.sprList.Sheets(0)
            For I = 0 To .RowCount - 1
                .Cells(I, .Columns("C").Index).Value = False
            Next
        End With

    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        ' Blanking the fields tells the caller that nothing was chosen.
        Me.JejoNo = "" : Me.ilNo = "" : Me.Validity = ""
        Me.Close()
    End Sub
End Class
