' Shows grouped drug stock for the logged-in site and lets the user pick one row. On load, the
' storage combo is filled. The search button, the Enter key in the name box and the all-stock
' checkbox each build a filter from the trimmed name and call ListLoad. ListLoad adds the chosen
' storage, queries and fills the grid. Double-clicking a row stores its record in tdplR and closes
' the form, so the caller reads tdplR afterwards.
Imports DevExpress.XtraEditors
Public Class frmStock

    ''' <summary>
    ''' Must be set before the form loads, because Load and ListLoad read its fields.
    ''' </summary>
    Friend LogR As LoginRecord
    Friend tdplR As DrugProductListRecord
    Public Sub New()

        ' 디자이너에 필요한 호출입니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        Call SelectAllnCursor(Me)

    End Sub

    Private Sub frmStock_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Comboset_StorageByOPENAPI(LogR.NimsKey, cmbStorage, LogR.DrugNo, True, True, "")
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Dim dplR As New DrugProductListRecord

        dplR.Myung = Trim(txtProductName.Text)

        Call ListLoad(dplR)
    End Sub

    ''' <summary>
    ''' Nothing becomes an empty string; any other value is escaped before being placed inside
    ''' quotes.
    ''' </summary>
    Private Function SqlValue(Value As String) As String
        If Value Is Nothing Then Return ""
        Return MySql.Data.MySqlClient.MySqlHelper.EscapeString(Value)
    End Function

    Friend Sub ListLoad(dplR As DrugProductListRecord)
        Dim Cmd As String
        Dim DT As DataTable
        Dim RowI As Integer
        Dim DicS As Dictionary(Of String, String) = DicStorageSetting(LogR)

        ' Callers only set Myung, so the storage filter comes from the combo text through
        ' StorageSeek.
        Call StorageSeek(cmbStorage.Text, dplR.Storage, "")

        ' The grid is cleared first, so an empty result leaves no stale rows.
        sprStock.Sheets(0).RowCount = 0

        Cmd = " SELECT dpl_ycode, dpl_myung, dpl_code, dpl_jejono, dpl_ilno, dpl_storage, 
 dpl_prdusu, dpl_prdnsu, dpl_special, dpl_validity, SUM(ROUND(dpl_inamount, 4)) suminamount FROM drugproductlist 
 WHERE dpl_saup = '" & SqlValue(LogR.Saup) & "' 
 AND dpl_dc <> '1' "
        If dplR.Myung <> "" Then
            ' INSTR greater than zero means a substring match anywhere in the name.
            Cmd = Cmd & " AND INSTR(dpl_myung, '" & SqlValue(dplR.Myung) & "') > 0 " & vbCrLf
        End If
        If dplR.Storage <> "" Then
            Cmd = Cmd & " AND dpl_storage = '" & SqlValue(dplR.Storage) & "' "
        End If
        ' BINARY makes lot and serial numbers compare byte for byte, so values differing only in
        ' case form separate rows.
        Cmd = Cmd & " GROUP BY dpl_storage, dpl_code, BINARY(dpl_jejono), BINARY(dpl_ilno) "
        If chkAllJego.Checked = False Then
            ' When unchecked, groups whose amounts net to zero or less are hidden, for example +10
            ' and -10.
            Cmd = Cmd & " HAVING suminamount > 0 "
        End If
        Cmd = Cmd & " ORDER BY dpl_storage, dpl_code, BINARY(dpl_jejono), BINARY(dpl_ilno) "

        DT = My_SELECT(Connection, Cmd, WSREC.DBDir)

        If DT.Rows.Count = 0 Then
            DT = Nothing
            Exit Sub
        End If

        With sprStock.Sheets(0)
            .RowCount = DT.Rows.Count

            For Each DR As DataRow In DT.Rows
                dplR = New DrugProductListRecord
                Call dplReadFromDT(DR, dplR)

                ' The whole record is kept on the first cell so a double-click can return it.
                .Cells(RowI, 0).Tag = dplR

                .Cells(RowI, 0).Value = dplR.yCode
                .Cells(RowI, 1).Value = dplR.Myung
                .Cells(RowI, 2).Value = dplR.Code
                .Cells(RowI, 3).Value = dplR.JejoNO
                .Cells(RowI, 4).Value = dplR.ilNO
                .Cells(RowI, 5).Value = DicStorageText(DicS, dplR.Storage)
                ' A digit string such as 12345678 is shown as 1234-56-78.
                .Cells(RowI, 6).Value = Format(Val(dplR.Validity), "0000-00-00")
                ' Appending "" turns a DBNull into an empty string, which Val reads as 0.
                .Cells(RowI, 7).Value = Val(DR("suminamount") & "")

                RowI = RowI + 1
            Next
        End With

        DT = Nothing
    End Sub

    Private Sub txtProductName_KeyDown(sender As Object, e As KeyEventArgs) Handles txtProductName.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim dplR As New DrugProductListRecord

            dplR.Myung = Trim(txtProductName.Text)

            Call ListLoad(dplR)
        End If
    End Sub

    Private Sub sprStock_CellDoubleClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprStock.CellDoubleClick
        With sprStock.Sheets(0)
            If .RowCount = 0 Or e.ColumnHeader = True Then Exit Sub

            Dim dplR As New DrugProductListRecord
            If TypeOf .Cells(e.Row, 0).Tag Is DrugProductListRecord Then
                dplR = .Cells(e.Row, 0).Tag
            End If
            ' A row without a record tag gives an empty Code and is ignored.
            If dplR.Code = "" Then Exit Sub

            Call ReplaceProductDanwi(dplR.Code, dplR.PrdUDanwi, dplR.PrdNDanwi, 0, 0)

            ' Set before Close, so it is available once the form has closed.
            tdplR = dplR

            Me.Close()
        End With
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub frmStock_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The form is disposed on close, so a new instance is needed to show it again.
        Me.Dispose()
    End Sub

    Private Sub chkAllJego_CheckedChanged(sender As Object, e As EventArgs) Handles chkAllJego.CheckedChanged
        Dim dplR As New DrugProductListRecord

        dplR.Myung = Trim(txtProductName.Text)

        Call ListLoad(dplR)
    End Sub
End Class
