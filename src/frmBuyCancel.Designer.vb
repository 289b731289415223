<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBuyCancel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBuyCancel))
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.btnCancelBogo = New DevComponents.DotNetBar.ButtonX()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.txtName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtOpCompany = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtOpDrugNo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.txtBigo = New DevComponents.DotNetBar.Controls.RichTextBoxEx()
        Me.txtUserSeq = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.chkSendNims = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.txtDamdangUserNo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.txtYmd = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.txtOutDate = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.pnlTop.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTop
        '
        Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlTop.Controls.Add(Me.btnCancelBogo)
        Me.pnlTop.Controls.Add(Me.btnExit)
        Me.pnlTop.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(573, 32)
        Me.pnlTop.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlTop.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.pnlTop.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 41
        '
        'btnCancelBogo
        '
        Me.btnCancelBogo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnCancelBogo.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnCancelBogo.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnCancelBogo.Location = New System.Drawing.Point(380, 0)
        Me.btnCancelBogo.Name = "btnCancelBogo"
        Me.btnCancelBogo.Size = New System.Drawing.Size(108, 32)
        Me.btnCancelBogo.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnCancelBogo.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF044)
        Me.btnCancelBogo.SymbolColor = System.Drawing.Color.Green
        Me.btnCancelBogo.SymbolSize = 15.0!
        Me.btnCancelBogo.TabIndex = 79
        Me.btnCancelBogo.Text = "취소보고(&C)"
        Me.btnCancelBogo.TextColor = System.Drawing.Color.Green
        '
        'btnExit
        '
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExit.Location = New System.Drawing.Point(488, 0)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 32)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnExit.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF011)
        Me.btnExit.SymbolColor = System.Drawing.Color.Red
        Me.btnExit.SymbolSize = 15.0!
        Me.btnExit.TabIndex = 64
        Me.btnExit.Text = "종료(&X)"
        '
        'LabelX3
        '
        Me.LabelX3.AutoSize = True
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.LabelX3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX3.Location = New System.Drawing.Point(12, 67)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(83, 19)
        Me.LabelX3.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX3.SymbolSize = 10.0!
        Me.LabelX3.TabIndex = 79
        Me.LabelX3.Text = "담당자명"
        '
        'LabelX1
        '
        Me.LabelX1.AutoSize = True
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.LabelX1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX1.Location = New System.Drawing.Point(12, 94)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(97, 19)
        Me.LabelX1.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX1.SymbolSize = 10.0!
        Me.LabelX1.TabIndex = 80
        Me.LabelX1.Text = "상대업체명"
        '
        'LabelX4
        '
        Me.LabelX4.AutoSize = True
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.LabelX4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX4.Location = New System.Drawing.Point(282, 94)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(110, 19)
        Me.LabelX4.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX4.SymbolSize = 10.0!
        Me.LabelX4.TabIndex = 81
        Me.LabelX4.Text = "상대식별번호"
        '
        'LabelX5
        '
        Me.LabelX5.AutoSize = True
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.LabelX5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX5.Location = New System.Drawing.Point(281, 67)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(124, 19)
        Me.LabelX5.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX5.SymbolSize = 10.0!
        Me.LabelX5.TabIndex = 82
        Me.LabelX5.Text = "담당자식별번호"
        '
        'txtName
        '
        Me.txtName.Border.Class = "TextBoxBorder"
        Me.txtName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtName.Location = New System.Drawing.Point(106, 65)
        Me.txtName.Name = "txtName"
        Me.txtName.PreventEnterBeep = True
        Me.txtName.ReadOnly = True
        Me.txtName.Size = New System.Drawing.Size(168, 21)
        Me.txtName.TabIndex = 83
        '
        'txtOpCompany
        '
        Me.txtOpCompany.Border.Class = "TextBoxBorder"
        Me.txtOpCompany.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtOpCompany.Location = New System.Drawing.Point(106, 92)
        Me.txtOpCompany.Name = "txtOpCompany"
        Me.txtOpCompany.PreventEnterBeep = True
        Me.txtOpCompany.ReadOnly = True
        Me.txtOpCompany.Size = New System.Drawing.Size(168, 21)
        Me.txtOpCompany.TabIndex = 85
        '
        'txtOpDrugNo
        '
        Me.txtOpDrugNo.Border.Class = "TextBoxBorder"
        Me.txtOpDrugNo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtOpDrugNo.Location = New System.Drawing.Point(398, 92)
        Me.txtOpDrugNo.Name = "txtOpDrugNo"
        Me.txtOpDrugNo.PreventEnterBeep = True
        Me.txtOpDrugNo.ReadOnly = True
        Me.txtOpDrugNo.Size = New System.Drawing.Size(168, 21)
        Me.txtOpDrugNo.TabIndex = 86
        '
        'LabelX2
        '
        Me.LabelX2.AutoSize = True
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.LabelX2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX2.Location = New System.Drawing.Point(12, 121)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(83, 19)
        Me.LabelX2.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF02C)
        Me.LabelX2.SymbolSize = 10.0!
        Me.LabelX2.TabIndex = 87
        Me.LabelX2.Text = "취소사유"
        '
        'txtBigo
        '
        Me.txtBigo.BackgroundStyle.Class = "RichTextBoxBorder"
        Me.txtBigo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtBigo.Location = New System.Drawing.Point(22, 146)
        Me.txtBigo.Name = "txtBigo"
        Me.txtBigo.Rtf = "{\rtf1\ansi\ansicpg949\deff0\deflang1033\deflangfe1042{\fonttbl{\f0\fnil\fcharset1" &
    "29 \'b1\'bc\'b8\'b2;}}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "\viewkind4\uc1\pard\lan" &
    "g1042\f0\fs18\par" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.txtBigo.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.txtBigo.Size = New System.Drawing.Size(544, 97)
        Me.txtBigo.TabIndex = 88
        '
        'txtUserSeq
        '
        Me.txtUserSeq.Border.Class = "TextBoxBorder"
        Me.txtUserSeq.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtUserSeq.Location = New System.Drawing.Point(516, 119)
        Me.txtUserSeq.MaxLength = 5
        Me.txtUserSeq.Name = "txtUserSeq"
        Me.txtUserSeq.PreventEnterBeep = True
        Me.txtUserSeq.Size = New System.Drawing.Size(50, 21)
        Me.txtUserSeq.TabIndex = 138
        Me.txtUserSeq.TabStop = False
        Me.txtUserSeq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkSendNims
        '
        Me.chkSendNims.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkSendNims.Location = New System.Drawing.Point(318, 119)
        Me.chkSendNims.Name = "chkSendNims"
        Me.chkSendNims.Size = New System.Drawing.Size(98, 21)
        Me.chkSendNims.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkSendNims.TabIndex = 151
        Me.chkSendNims.TabStop = False
        Me.chkSendNims.Text = "Nims미전송"
        Me.chkSendNims.TextColor = System.Drawing.Color.Red
        '
        'txtDamdangUserNo
        '
        Me.txtDamdangUserNo.Border.Class = "TextBoxBorder"
        Me.txtDamdangUserNo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDamdangUserNo.Location = New System.Drawing.Point(398, 65)
        Me.txtDamdangUserNo.Name = "txtDamdangUserNo"
        Me.txtDamdangUserNo.PreventEnterBeep = True
        Me.txtDamdangUserNo.ReadOnly = True
        Me.txtDamdangUserNo.Size = New System.Drawing.Size(168, 21)
        Me.txtDamdangUserNo.TabIndex = 152
        '
        'LabelX6
        '
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Location = New System.Drawing.Point(422, 119)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(96, 21)
        Me.LabelX6.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX6.SymbolSize = 10.0!
        Me.LabelX6.TabIndex = 178
        Me.LabelX6.Text = "보고식별번호"
        '
        'txtYmd
        '
        Me.txtYmd.Border.Class = "TextBoxBorder"
        Me.txtYmd.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtYmd.Location = New System.Drawing.Point(398, 38)
        Me.txtYmd.Name = "txtYmd"
        Me.txtYmd.PreventEnterBeep = True
        Me.txtYmd.ReadOnly = True
        Me.txtYmd.Size = New System.Drawing.Size(168, 21)
        Me.txtYmd.TabIndex = 235
        '
        'LabelX9
        '
        Me.LabelX9.AutoSize = True
        Me.LabelX9.BackColor = System.Drawing.Color.Transparent
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.LabelX9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX9.Location = New System.Drawing.Point(290, 40)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(83, 19)
        Me.LabelX9.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX9.SymbolSize = 10.0!
        Me.LabelX9.TabIndex = 234
        Me.LabelX9.Text = "취급일자"
        '
        'txtOutDate
        '
        Me.txtOutDate.Border.Class = "TextBoxBorder"
        Me.txtOutDate.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtOutDate.Location = New System.Drawing.Point(106, 38)
        Me.txtOutDate.Name = "txtOutDate"
        Me.txtOutDate.PreventEnterBeep = True
        Me.txtOutDate.ReadOnly = True
        Me.txtOutDate.Size = New System.Drawing.Size(168, 21)
        Me.txtOutDate.TabIndex = 233
        '
        'LabelX8
        '
        Me.LabelX8.AutoSize = True
        Me.LabelX8.BackColor = System.Drawing.Color.Transparent
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.LabelX8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX8.Location = New System.Drawing.Point(12, 40)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(83, 19)
        Me.LabelX8.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX8.SymbolSize = 10.0!
        Me.LabelX8.TabIndex = 232
        Me.LabelX8.Text = "보고일시"
        '
        'frmBuyCancel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(573, 251)
        Me.Controls.Add(Me.txtYmd)
        Me.Controls.Add(Me.LabelX9)
        Me.Controls.Add(Me.txtOutDate)
        Me.Controls.Add(Me.LabelX8)
        Me.Controls.Add(Me.txtUserSeq)
        Me.Controls.Add(Me.LabelX6)
        Me.Controls.Add(Me.txtDamdangUserNo)
        Me.Controls.Add(Me.chkSendNims)
        Me.Controls.Add(Me.txtBigo)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.txtOpDrugNo)
        Me.Controls.Add(Me.txtOpCompany)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.LabelX5)
        Me.Controls.Add(Me.LabelX4)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.pnlTop)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmBuyCancel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "구입보고 (취소보고)"
        Me.pnlTop.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlTop As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnCancelBogo As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtName As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtOpCompany As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtOpDrugNo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtBigo As DevComponents.DotNetBar.Controls.RichTextBoxEx
    Friend WithEvents txtUserSeq As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents chkSendNims As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents txtDamdangUserNo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtYmd As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtOutDate As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
End Class
