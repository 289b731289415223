<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmValidityChoice
    Inherits DevComponents.DotNetBar.OfficeForm

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblProduct = New DevComponents.DotNetBar.LabelX()
        Me.lstValidity = New System.Windows.Forms.ListBox()
        Me.btnOK = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'lblProduct
        '
        Me.lblProduct.Font = New System.Drawing.Font("돋움", 9.0!)
        Me.lblProduct.Location = New System.Drawing.Point(12, 9)
        Me.lblProduct.Name = "lblProduct"
        Me.lblProduct.Size = New System.Drawing.Size(260, 48)
        Me.lblProduct.TabIndex = 0
        '
        'lstValidity
        '
        Me.lstValidity.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.lstValidity.ItemHeight = 13
        Me.lstValidity.Location = New System.Drawing.Point(12, 60)
        Me.lstValidity.Name = "lstValidity"
        Me.lstValidity.Size = New System.Drawing.Size(260, 108)
        Me.lstValidity.TabIndex = 1
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(197, 176)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 30)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "선택"
        '
        'frmValidityChoice
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 216)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lstValidity)
        Me.Controls.Add(Me.lblProduct)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmValidityChoice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "유효기간 선택"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblProduct As DevComponents.DotNetBar.LabelX
    Friend WithEvents lstValidity As System.Windows.Forms.ListBox
    Friend WithEvents btnOK As DevComponents.DotNetBar.ButtonX
End Class
