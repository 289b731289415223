''' <summary>
''' Asks which expiry date a product lot has when its manufacturing and serial number are stored
''' with more than one. The caller sets the product and the dates (yyyyMMdd) and reads the chosen
''' date back after ShowDialog; the first date stays chosen if the user picks none.
''' </summary>
Public Class frmValidityChoice

    Friend Pname As String
    Friend Code As String
    Friend Ilno As String
    Friend VList As List(Of String)
    Friend ChoiceValidity As String = ""

    Private Sub frmValidityChoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblProduct.Text = Pname & vbCrLf & "제품코드 : " & Code & vbCrLf & "일련번호 : " & Ilno

        lstValidity.Items.Clear()
        For Each Validity As String In VList
            lstValidity.Items.Add(Format(Val(Validity), "0000-00-00"))
        Next
        If lstValidity.Items.Count > 0 Then
            lstValidity.SelectedIndex = 0
            ChoiceValidity = VList(0)
        End If
    End Sub

    Private Sub lstValidity_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstValidity.SelectedIndexChanged
        If lstValidity.SelectedIndex >= 0 Then ChoiceValidity = VList(lstValidity.SelectedIndex)
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click, lstValidity.DoubleClick
        Me.Close()
    End Sub

End Class
