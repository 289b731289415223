' Lists the drug product lines recorded under one user number in the sprList2 grid and opens a
' stock search form for a line when it is double-clicked. SebuDisplay fills the grid and stores
' each row's DrugProductRecord in the Tag of column 0, and the double-click handler reads the
' record back from that Tag.
Imports System.Data.OleDb
Imports DevComponents.Editors.DateTimeAdv
Imports FarPoint.Win.Spread
Imports MySql.Data.MySqlClient
Imports DevComponents.DotNetBar
Imports System.Data.SqlClient

Partial Public Class DrugProductForm
    Inherits OfficeForm

    Private Sub SebuDisplay(ByVal dmR As modStructure.DrugManagementRecord)
        Dim sql As String = ""

        ' The grid is cleared before querying so that an empty result, which exits early, leaves
        ' no rows from the previous user number.
        sprList2.Sheets(0).RowCount = 0

        ' Backslashes and single quotes are doubled because both values are pasted into the SQL
        ' as string literals.
        sql = " SELECT dp_code, dp_myung, dp_storage, dp_jejono, dp_ilno, dp_nsu, 
 dp_htoyak, dp_haesu, dp_chongto, dp_totalact, dp_dsamount, dpl_yscode 
 FROM drugproduct 
 INNER JOIN drugproductlist 
 ON dp_userno = dpl_userno 
 AND dp_userlineno = dpl_userlineno 
 WHERE dp_saup = '" & SqlText(LogR.Saup) & "' 
 AND dp_userno = '" & SqlText(dmR.UserNo) & "' 
 ORDER BY dp_userlineno "
        Dim DataTable13 As DataTable = My_SELECT(Connection, sql, WSREC.DBDir)
        If DataTable13.Rows.Count = 0 Then
            Exit Sub
        End If

        ' The row count is set once up front, so counter i lines up with the query's row order,
        ' sorted by dp_userlineno.
        sprList2.Sheets(0).RowCount = DataTable13.Rows.Count

        Dim i As Integer = 0
        For Each Row As DataRow In DataTable13.Rows
            Dim dpR As modStructure.DrugProductRecord = New modStructure.DrugProductRecord
            dpReadFromDT(Row, dpR)
            With sprList2.Sheets(0)
                .Cells(i, 0).Tag = dpR
                .Cells(i, 0).Value = Trim(Row("dpl_yscode") & "")
                .Cells(i, 1).Value = dpR.Code
                ' A DC value of "1" writes "DC" in column 2 and turns the whole row red; other
                ' rows leave column 2 untouched.
                If dpR.DC = "1" Then
                    .Cells(i, 2).Value = "DC"
                    .Cells(i, 0, i, .ColumnCount - 1).ForeColor = Color.Red
                End If
                .Cells(i, 3).Value = dpR.Myung
                .Cells(i, 4).Value = dpR.Storage
                .Cells(i, 5).Value = dpR.JejoNo
                .Cells(i, 6).Value = dpR.ilNo
                .Cells(i, 7).Value = dpR.NSu
                .Cells(i, 8).Value = dpR.hToyak
                .Cells(i, 9).Value = dpR.haesu
                .Cells(i, 10).Value = dpR.Chongto
                .Cells(i, 11).Value = dpR.TotalAct
                .Cells(i, 12).Value = dpR.DsAmount

                ' The Special flag tints only the first cell, not the whole row.
                If dpR.Special = "1" Then
                    .Cells(i, 0).BackColor = Color.FromArgb(192, 192, 255)
                End If

            End With
            i += 1
        Next


    End Sub

    Private Sub sprList2_CellDoubleClick(sender As Object, e As CellClickEventArgs) Handles sprList2.CellDoubleClick
        Dim dpR As modStructure.DrugProductRecord
        dpR = New modStructure.DrugProductRecord

        With sprList2.Sheets(0)
            If .RowCount = 0 Then Exit Sub
            ' The TypeOf check keeps the cast from failing when the Tag holds no record; dpR then
            ' stays a freshly built record.
            If TypeOf .Cells(.ActiveRowIndex, 0).Tag Is modStructure.DrugProductRecord Then
                dpR = .Cells(.ActiveRowIndex, 0).Tag
            End If
            ' A blank code stops the handler before the search form is created.
            If Trim(dpR.Code) = "" Then Exit Sub
        End With

        Dim f = New frmSearchStock
        f.LogR = LogR
        f.FormShowEvent(True, dpR.Storage, dpR.Code, dpR.JejoNo, dpR.ilNo, "")

    End Sub

End Class
