Public Class frmLoading
    ' user32's SetParent is not to be had here: the child form becomes a control inside the parent.
    Public Function SetParent(ByVal child As IntPtr, ByVal parent As IntPtr) As Integer
        Dim Child_ As Form = Control.FromHandle(child)
        Child_.TopLevel = False
        Child_.Parent = Control.FromHandle(parent)
        Return 0
    End Function

    Friend Sub LoadForm(Title As String, lbl1 As String, txt1 As String, lbl2 As String, txt2 As String, ParentCtrl As Control)

        lblTitle.Text = Title
        lblLine1.Text = lbl1
        lblLine2.Text = lbl2

        txtLine1.Text = txt1
        txtLine2.Text = txt2

        cBar.IsRunning = True

        'Controls 로 불러와 졌을경우 트레이를 제대로 못 불러오는경우의 방지.
        SetParent(Me.Handle, ParentCtrl.Handle)

        ' After SetParent the location is in the parent's coordinates. A 800×600 parent centres
        ' this 324×116 popup at (238, 242).
        Me.Location = New System.Drawing.Point(ParentCtrl.Width / 2 - Me.Width / 2, ParentCtrl.Height / 2 - Me.Height / 2)

        Me.Show()

        ' This paints immediately, even if the UI thread stays busy afterward.
        Me.Refresh()

    End Sub

    Friend Sub DisplayValue(txt1 As String, txt2 As String)

        txtLine1.Text = txt1
        txtLine2.Text = txt2
        Me.Refresh()

    End Sub

    Private Sub frmUploadAndResult_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' This draws the only border, because the form has none.
        Using borderPen As New System.Drawing.Pen(System.Drawing.Brushes.DeepSkyBlue, 2)
            e.Graphics.DrawRectangle(borderPen, 1, 1, Me.Width - 2, Me.Height - 2)
        End Using
    End Sub


End Class
