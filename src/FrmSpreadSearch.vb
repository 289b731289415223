' A pop-up search form that finds a row by the text in one column of one sheet of a FarPoint
' spreadsheet control. The caller must set Spread, SheetIdx and Column before showing it. Enter or
' the search button runs SpreadSeek, which selects the matching row, scrolls it to the top and
' focuses the grid. The form closes on Escape, the exit button or losing activation, and a
' one-shot timer then gives focus back to the grid.
Option Explicit On
Imports System.Text.RegularExpressions

Public Class FrmSpreadSearch
    Friend Spread As FarPoint.Win.Spread.FpSpread
    Friend SheetIdx As Integer
    Friend Column As Integer
    Private Sub FrmSpreadSearch_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        Me.Close()
    End Sub


    Private Sub FrmSpreadSearch_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Focus is returned from a timer tick rather than directly, so it runs after the close has
        ' finished.
        Dim t As New Timer
        AddHandler t.Tick, AddressOf FocusTimer_Tick
        t.Start()
    End Sub

    Private Sub FrmSpreadSearch_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
            Spread.Focus()
        End If
    End Sub

    Private Sub Form1_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        Using borderPen As New Pen(Brushes.DeepSkyBlue, 2)
            e.Graphics.DrawRectangle(borderPen, 1, 1, Me.Width - 2, Me.Height - 2)
        End Using
    End Sub

    Private Sub txtSearch_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSearch.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call SpreadSeek(txtSearch.Text, True, False)
        End If
    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Call SpreadSeek(txtSearch.Text, True, False)
    End Sub

    Private Sub SpreadSeek(seekCode As String, Optional NotSort As Boolean = False, Optional NotFocus As Boolean = False)
        Dim r As Integer
        Dim s As String
        Dim result As Boolean
        ' The search text is used as a regular expression; an invalid pattern throws, which is
        ' caught and counted as no match.
        Dim IsMatch = Function(Value As String) As Boolean
                          Try
                              If Regex.IsMatch(Value, seekCode, RegexOptions.IgnoreCase) Then
                                  Return True
                              Else
                                  Return False
                              End If
                          Catch ex As Exception
                              Return False
                          End Try
                      End Function

        With Spread.Sheets(SheetIdx)
            result = False
            ' Searches downward from the row after the active one, then wraps from row 0 up to the
            ' active row. For example, active row 5 with last data row 9 checks 6 to 9, then 0 to
            ' 5.
            If NotSort Then
                For r = .ActiveRowIndex + 1 To .GetLastNonEmptyRow(FarPoint.Win.Spread.NonEmptyItemFlag.Data)
                    s = .Cells(r, Column).Value & ""
                    result = IsMatch(s)
                    If result Then Exit For
                Next r

                If Not result Then
                    For r = 0 To .ActiveRowIndex
                        s = .Cells(r, Column).Value & ""
                        result = IsMatch(s)
                        If result Then Exit For
                    Next r
                End If
            Else
                ' Sorts ascending by the column, then takes the first row whose text starts with
                ' the search text, compared literally and ignoring case.
                .SortRows(Column, True, False)
                For r = 0 To .GetLastNonEmptyRow(FarPoint.Win.Spread.NonEmptyItemFlag.Data)
                    s = .Cells(r, Column).Value & ""
                    If InStr(1, s, seekCode, CompareMethod.Text) = 1 Then
                        result = True
                        Exit For
                    End If
                Next r
            End If
        End With

        ' After Exit For, r still holds the matching row.
        If result Then
            With Spread
                .Sheets(SheetIdx).SetActiveCell(r, Column)
                .Sheets(SheetIdx).AddSelection(r, 0, 1, .Sheets(SheetIdx).ColumnCount)
                .SetViewportTopRow(0, r)
                If Not NotFocus Then .Focus()
            End With
        End If
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub FocusTimer_Tick(sender As Object, e As EventArgs)
        Spread.Focus()
        ' Stopping the timer makes the focus call happen only once.
        CType(sender, Timer).Stop()
        CType(sender, Timer).Enabled = False
        sender = Nothing
    End Sub
End Class
