''' <summary>
''' Keeps a short list of frequently used drug companies from the drugcompany table and shows it in
''' a spreadsheet grid. ListLoad fills the grid, and the first cell of each row carries the full
''' record in its Tag. Double-clicking a row copies that record into tdmR and closes the form.
''' Adding goes through a search dialog whose chosen record is written with REPLACE INTO. Removing
''' works from the Delete key or the context menu. Both actions rebuild the grid with ListLoad.
''' </summary>
Public Class frmMatchingCompany

    Friend LogR As LoginRecord
    ''' <summary>
    ''' Holds the record picked by double-click; Friend so code outside the form can read it after
    ''' closing.
    ''' </summary>
    Friend tdmR As DrugManagementRecord

    Public Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        Call SelectAllnCursor(Me)

        '첫번째 스프레드의 행수를 0으로 한다. (초기화)
        sprCompany.Sheets(0).RowCount = 0
    End Sub

    Private Sub frmMatchingCompany_Load(sender As Object, e As EventArgs) Handles Me.Load
        ListLoad()
    End Sub

    Private Function ListLoad() As Boolean
        '스프레드 목록을 모두 지운다. (초기화)
        sprCompany.Sheets(0).RowCount = 0

        ' Every column is fetched because the loop reads ten dc_ fields by name.
        Dim query As String = " SELECT * FROM drugcompany "
        Dim dt As DataTable = My_SELECT(Connection, query, WSREC.DBDir)

        ' An empty table leaves the grid at zero rows and returns False; the callers here ignore
        ' the result.
        If dt.Rows.Count = 0 Then
            dt = Nothing
            Return False
        End If

        With sprCompany.Sheets(0)
            .RowCount = dt.Rows.Count
            ' i starts at 0 and goes up once per DataRow, so DataRow n lands on grid row n.
            Dim i As Integer
            For Each row As DataRow In dt.Rows
                ' A fresh local record per row, shadowing the form's tdmR, so each row's Tag
                ' points to its own object.
                Dim tdmR As New DrugManagementRecord
                With tdmR
                    ' Appending "" turns a DBNull column into an empty string before Trim.
                    .OpDrugNo = Trim(row("dc_opdrugno") & "")
                    .OpDrugCompany = Trim(row("dc_opdrugcompany") & "")
                    .Induty = Trim(row("dc_induty") & "")
                    .HDNT_CD = Trim(row("dc_hdntcd") & "")
                    .HDNT_NM = Trim(row("dc_hdntnm") & "")
                    .BogoName = Trim(row("dc_bogoname") & "")
                    .Name = Trim(row("dc_name") & "")
                    .Tel = Trim(row("dc_tel") & "")
                    .SaupKiho = Trim(row("dc_saupkiho") & "")
                    .YoyangKiho = Trim(row("dc_yoyangkiho") & "")
                End With

                ' The Tag keeps HDNT_CD and HDNT_NM too, even though no visible column shows them.
                .Cells(i, 0).Tag = tdmR
                .Cells(i, 0).Value = tdmR.OpDrugNo
                .Cells(i, 1).Value = tdmR.OpDrugCompany
                .Cells(i, 2).Value = tdmR.Induty
                .Cells(i, 3).Value = tdmR.BogoName
                .Cells(i, 4).Value = tdmR.Name
                .Cells(i, 5).Value = tdmR.Tel
                .Cells(i, 6).Value = tdmR.SaupKiho
                .Cells(i, 7).Value = tdmR.YoyangKiho

                i += 1
            Next
        End With

        Return True
    End Function


    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
    Private Sub frmMatchingCompany_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub sprCompany_CellDoubleClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprCompany.CellDoubleClick
        With sprCompany.Sheets(0)

            If .RowCount = 0 Then Exit Sub

            ' Only a Tag that holds a record replaces tdmR; otherwise the earlier value stays.
            If TypeOf .Cells(.ActiveRowIndex, 0).Tag Is DrugManagementRecord Then
                tdmR = CType(.Cells(.ActiveRowIndex, 0).Tag, DrugManagementRecord)
            End If

            ' The form closes only when the chosen record has a non-blank OpDrugNo.
            If tdmR.OpDrugNo <> "" Then
                Me.Close()
            End If

        End With
    End Sub

    Private Sub btnSearchCompany_Click(sender As Object, e As EventArgs) Handles btnSearchCompany.Click
        Dim fsc As New frmSearchCompany() With {
            .LogR = LogR
        }
        Dim dmR As New DrugManagementRecord
        ' ShowDialog blocks until the search form closes; its dmR is read only afterwards.
        fsc.ShowDialog()
        dmR = fsc.dmR

        ' A blank OpDrugNo means the search ended without a choice, so nothing is written.
        If Trim(dmR.OpDrugNo) <> "" Then
            ' REPLACE INTO overwrites a row that clashes on a unique key instead of failing, so
            ' picking the same company twice does not raise an error.
            Dim query As String =
                " REPLACE INTO drugcompany (" & vbCrLf &
                " dc_opdrugno, dc_opdrugcompany, dc_induty, dc_hdntcd, dc_hdntnm, dc_bogoname, " & vbCrLf &
                " dc_name, dc_tel, dc_saupkiho, dc_yoyangkiho " & vbCrLf &
                ") VALUES (" & vbCrLf &
                " '" & SqlText(dmR.OpDrugNo) & "', '" & SqlText(dmR.OpDrugCompany) & "', '" & SqlText(dmR.Induty) & "', '" & SqlText(dmR.HDNT_CD) & "', '" & SqlText(dmR.HDNT_NM) & "', '" & SqlText(dmR.BogoName) & "', " & vbCrLf &
                " '" & SqlText(dmR.Name) & "', '" & SqlText(dmR.Tel) & "', '" & SqlText(dmR.SaupKiho) & "', '" & SqlText(dmR.YoyangKiho) & "' " & vbCrLf &
                ") "

            My_EXECUTE(Connection, query, WSREC.DBDir)
            ' Reloading rebuilds every row so the new or replaced company appears.
            ListLoad()
        End If


    End Sub

    Private Function SqlText(ByVal value As String) As String
        ' Doubles each backslash and single quote so the value stays inside its quoted SQL literal,
        ' e.g. O'Neil becomes O''Neil. Appending "" turns Nothing into an empty string.
        Return Replace(Replace(value & "", "\", "\\"), "'", "''")
    End Function

    Private Sub Delete()
        With sprCompany.Sheets(0)
            If .RowCount = 0 Then Exit Sub
            ' The record comes from the active row, which a right-click has already moved to the
            ' clicked cell.
            Dim dmR As DrugManagementRecord = CType(.Cells(.ActiveRowIndex, 0).Tag, DrugManagementRecord)
            ' Any answer other than No counts as confirmation.
            If Msg("마약류식별번호: `" & CType(dmR, DrugManagementRecord).OpDrugNo & "`를 자주사용하는 목록에서 삭제하시겠습니까?", MessageBoxButtons.YesNo, 1, "") <> DialogResult.No Then
                Dim query As String =
                    " DELETE FROM drugcompany " & vbCrLf &
                    " WHERE dc_opdrugno = '" & SqlText(CType(dmR, DrugManagementRecord).OpDrugNo) & "' "
                My_EXECUTE(Connection, query, WSREC.DBDir)
                Call ListLoad()
            End If
        End With
    End Sub

    Private Sub sprCompany_CellClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprCompany.CellClick
        ' Header clicks are ignored. The active cell moves before the menu opens so that its
        ' delete item acts on the clicked row.
        If e.Button = MouseButtons.Right And e.ColumnHeader = False Then
            sprCompany.Sheets(0).SetActiveCell(e.Row, e.Column)
            ContextMenu.Show(Cursor.Position)
        End If
    End Sub

    Private Sub sprCompany_KeyDown(sender As Object, e As KeyEventArgs) Handles sprCompany.KeyDown
        ' The Delete key removes the active row after confirmation.
        If e.KeyCode = Keys.Delete Then
            Call Delete()
        End If
    End Sub

    Private Sub 삭제_Click(sender As Object, e As EventArgs) Handles 삭제.Click
        Call Delete()
    End Sub

End Class
