Imports System.Reflection
Imports FarPoint.Win.Spread

' Test helper: the events of the program's grids and controls as the mouse and the keyboard raise
' them, and the rows of a grid.
Friend Module Grid
    ' Raises the object's event (a grid's, a text box button's) through its backing field, as the object itself does.
    Friend Sub Raise(Target As Object, EventName As String, Args As EventArgs)
        Dim Handler = CType(Target.GetType().GetField(EventName & "Event", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Target), [Delegate])
        Handler?.DynamicInvoke(Target, Args)
    End Sub

    ' Raises the control's event through its On... method (OnEnter, OnKeyDown), as the control itself does.
    Friend Sub RaiseOn(Ctl As Control, OnMethod As String, Args As EventArgs)
        GetType(Control).GetMethod(OnMethod, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Ctl, {Args})
    End Sub

    ' Raises the control's KeyDown as a key press does.
    Friend Sub Key(Ctl As Control, K As Keys)
        RaiseOn(Ctl, "OnKeyDown", New KeyEventArgs(K))
    End Sub

    ' Makes the cell active and raises the grid's CellClick (or CellDoubleClick) as a click of the mouse button on it does.
    Friend Sub Click(Spr As FpSpread, Row As Integer, Col As Integer, Optional Twice As Boolean = False, Optional Button As MouseButtons = MouseButtons.Left)
        Spr.ActiveSheet.SetActiveCell(Row, Col)
        Raise(Spr, If(Twice, "CellDoubleClick", "CellClick"), New CellClickEventArgs(Spr, Row, Col, 0, 0, Button, False, False))
    End Sub

    ' The first row whose cell in the column (by index, or by tag or label) shows the text; -1 when none does.
    Friend Function RowOf(Sheet As SheetView, Col As Object, Text As String) As Integer
        Dim c As Integer = If(TypeOf Col Is String, Sheet.Columns(CStr(Col)).Index, CInt(Col))
        For r As Integer = 0 To Sheet.RowCount - 1
            If CStr(Sheet.Cells(r, c).Value) = Text Then Return r
        Next
        Return -1
    End Function

    Friend Function RowOf(Spr As FpSpread, Col As Object, Text As String) As Integer
        Return RowOf(Spr.Sheets(0), Col, Text)
    End Function
End Module
