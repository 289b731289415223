''' <summary>
''' The handlers modCommon.TxtSelectALL joins to a text box. Entering a box, or the first click
''' into it, selects its whole text; later clicks in the same box place the caret as usual, until
''' the box is left.
''' </summary>
Public Class clsSelectALLEvent

    '마지막으로 클릭해서 전체선택된 텍스트박스
    Private Shared Clicked As Object

    Public Shared Sub SelectAll_MouseUp(sender As Object, e As MouseEventArgs)
        If Clicked Is sender Then Exit Sub
        Clicked = sender
        SelectAllText(sender)
    End Sub

    Public Shared Sub SelectAll_Enter(sender As Object, e As EventArgs)
        SelectAllText(sender)
    End Sub

    Public Shared Sub SelectAll_Leave(sender As Object, e As EventArgs)
        If Clicked Is sender Then Clicked = Nothing
    End Sub

    Private Shared Sub SelectAllText(sender As Object)
        ' A drag that already selected part of the text keeps that selection.
        If TypeOf sender Is TextBoxBase AndAlso CType(sender, TextBoxBase).SelectionLength = 0 Then
            CType(sender, TextBoxBase).SelectAll()
        End If
    End Sub

End Class
