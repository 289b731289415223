<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLoading
    Inherits System.Windows.Forms.Form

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
        Me.lblLine1 = New DevComponents.DotNetBar.LabelX()
        Me.lblLine2 = New DevComponents.DotNetBar.LabelX()
        Me.txtLine1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtLine2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.lblTitle = New DevComponents.DotNetBar.LabelX()
        Me.cBar = New DevComponents.DotNetBar.Controls.CircularProgress()
        Me.SuspendLayout()
        '
        'lblLine1
        '
        Me.lblLine1.BackColor = System.Drawing.Color.Transparent
        Me.lblLine1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblLine1.Location = New System.Drawing.Point(12, 54)
        Me.lblLine1.Name = "lblLine1"
        Me.lblLine1.Size = New System.Drawing.Size(61, 21)
        Me.lblLine1.SymbolSize = 10.0!
        Me.lblLine1.TabIndex = 116
        Me.lblLine1.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'lblLine2
        '
        Me.lblLine2.BackColor = System.Drawing.Color.Transparent
        Me.lblLine2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblLine2.Location = New System.Drawing.Point(12, 81)
        Me.lblLine2.Name = "lblLine2"
        Me.lblLine2.Size = New System.Drawing.Size(61, 21)
        Me.lblLine2.SymbolSize = 10.0!
        Me.lblLine2.TabIndex = 118
        Me.lblLine2.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtLine1
        '
        Me.txtLine1.BackColor = System.Drawing.Color.White
        Me.txtLine1.Border.Class = "TextBoxBorder"
        Me.txtLine1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtLine1.Location = New System.Drawing.Point(73, 54)
        Me.txtLine1.Name = "txtLine1"
        Me.txtLine1.PreventEnterBeep = True
        Me.txtLine1.ReadOnly = True
        Me.txtLine1.Size = New System.Drawing.Size(239, 21)
        Me.txtLine1.TabIndex = 120
        Me.txtLine1.TabStop = False
        '
        'txtLine2
        '
        Me.txtLine2.BackColor = System.Drawing.Color.White
        Me.txtLine2.Border.Class = "TextBoxBorder"
        Me.txtLine2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtLine2.Location = New System.Drawing.Point(73, 81)
        Me.txtLine2.Name = "txtLine2"
        Me.txtLine2.PreventEnterBeep = True
        Me.txtLine2.ReadOnly = True
        Me.txtLine2.Size = New System.Drawing.Size(239, 21)
        Me.txtLine2.TabIndex = 121
        Me.txtLine2.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblTitle.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(12, 12)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(300, 36)
        Me.lblTitle.TabIndex = 122
        Me.lblTitle.Text = "타이틀"
        Me.lblTitle.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'cBar
        '
        Me.cBar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.cBar.Location = New System.Drawing.Point(272, 12)
        Me.cBar.Name = "cBar"
        Me.cBar.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cBar.Size = New System.Drawing.Size(40, 36)
        Me.cBar.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeXP
        Me.cBar.TabIndex = 123
        Me.cBar.TabStop = False
        '
        'frmLoading
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(324, 116)
        Me.Controls.Add(Me.cBar)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.txtLine2)
        Me.Controls.Add(Me.txtLine1)
        Me.Controls.Add(Me.lblLine2)
        Me.Controls.Add(Me.lblLine1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmLoading"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblLine1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblLine2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtLine1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtLine2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents lblTitle As DevComponents.DotNetBar.LabelX
    Friend WithEvents cBar As DevComponents.DotNetBar.Controls.CircularProgress
End Class
