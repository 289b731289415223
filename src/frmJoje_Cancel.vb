''' <summary>
''' A dialog whose caller reads its public fields after it closes: the confirm button stores Send
''' and Bigo, the exit button only sets Cancel, and checking the box warns the user and tints both
''' panels red.
''' </summary>
Public Class frmJoje_Cancel

    ''' <summary>
    ''' Stays "1" unless the confirm button runs with the box checked.
    ''' </summary>
    Public Send As String = "1"
    Public Bigo As String
    Public Cancel As Boolean = False
    Private Sub btnCancelBogo_Click(sender As Object, e As EventArgs) Handles btnCancelBogo.Click
        ' A checked box gives "0", an unchecked box gives "1".
        Send = If(chkSendNims.Checked = True, "0", "1")
        Bigo = txtBigo.Text


        Me.Close()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        ' Send and Bigo keep their prior values on this path.
        Cancel = True
        Me.Close()
    End Sub


    Private Sub chkSendNims_CheckedChanged(sender As Object, e As EventArgs) Handles chkSendNims.CheckedChanged
        ' The warning appears each time the box becomes checked. Unchecking restores the default
        ' colours.
        If chkSendNims.Checked = True Then
            Msg("이 항목을 체크할 경우 Nims홈페이지에 데이터를 전송하지않습니다." & vbCrLf & "홈페이지 데이터가 달라질 수 있습니다.", MessageBoxButtons.OK, 1, "")

            pnlTop.BackColor = Color.FromArgb(255, 200, 200)
            pnlMain.BackColor = Color.FromArgb(255, 200, 200)
        Else

            pnlTop.BackColor = Color.FromArgb(255, 255, 255)
            pnlMain.BackColor = Color.FromArgb(243, 243, 243)
        End If
    End Sub
End Class
