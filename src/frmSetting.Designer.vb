<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetting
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSetting))
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.txtPwd = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.btnSave = New DevComponents.DotNetBar.ButtonX()
        Me.btnCancel = New DevComponents.DotNetBar.ButtonX()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.sTab = New DevComponents.DotNetBar.SuperTabControl()
        Me.pnlAdmin = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.btnTewon = New DevComponents.DotNetBar.ButtonX()
        Me.chkPurchaseinfo = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.sTabi1 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.txtDsPlace = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtOfficeCode = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.btnOffice = New DevComponents.DotNetBar.ButtonX()
        Me.txtOffice = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.cmbDsGubun = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.chkBarcodePopup = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.sTabi0 = New DevComponents.DotNetBar.SuperTabItem()
        Me.pnlTop.SuspendLayout()
        CType(Me.sTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sTab.SuspendLayout()
        Me.pnlAdmin.SuspendLayout()
        Me.SuperTabControlPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTop
        '
        Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnlTop.Controls.Add(Me.txtPwd)
        Me.pnlTop.Controls.Add(Me.btnSave)
        Me.pnlTop.Controls.Add(Me.btnCancel)
        Me.pnlTop.Controls.Add(Me.btnExit)
        Me.pnlTop.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(402, 32)
        '
        '
        '
        Me.pnlTop.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlTop.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.pnlTop.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 89
        '
        'txtPwd
        '
        '
        '
        '
        Me.txtPwd.Border.Class = "TextBoxBorder"
        Me.txtPwd.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPwd.Location = New System.Drawing.Point(17, 5)
        Me.txtPwd.Name = "txtPwd"
        Me.txtPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPwd.PreventEnterBeep = True
        Me.txtPwd.Size = New System.Drawing.Size(74, 21)
        Me.txtPwd.TabIndex = 81
        Me.txtPwd.Visible = False
        Me.txtPwd.WatermarkText = "Password"
        '
        'btnSave
        '
        Me.btnSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSave.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSave.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSave.Location = New System.Drawing.Point(147, 0)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(85, 32)
        Me.btnSave.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnSave.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0C7)
        Me.btnSave.SymbolSize = 15.0!
        Me.btnSave.TabIndex = 80
        Me.btnSave.Text = "저장"
        '
        'btnCancel
        '
        Me.btnCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnCancel.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnCancel.Location = New System.Drawing.Point(232, 0)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(85, 32)
        Me.btnCancel.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnCancel.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF01E)
        Me.btnCancel.SymbolSize = 15.0!
        Me.btnCancel.TabIndex = 79
        Me.btnCancel.Text = "취소"
        '
        'btnExit
        '
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExit.Location = New System.Drawing.Point(317, 0)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 32)
        Me.btnExit.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnExit.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF011)
        Me.btnExit.SymbolColor = System.Drawing.Color.Red
        Me.btnExit.SymbolSize = 15.0!
        Me.btnExit.TabIndex = 64
        Me.btnExit.Text = "종료(&X)"
        '
        'sTab
        '
        '
        '
        '
        Me.sTab.ControlBox.CloseBox.Name = ""
        '
        '
        '
        Me.sTab.ControlBox.MenuBox.Name = ""
        Me.sTab.ControlBox.MenuBox.Visible = False
        Me.sTab.ControlBox.Name = ""
        Me.sTab.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.sTab.ControlBox.MenuBox, Me.sTab.ControlBox.CloseBox})
        Me.sTab.Controls.Add(Me.pnlAdmin)
        Me.sTab.Controls.Add(Me.SuperTabControlPanel1)
        Me.sTab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sTab.Location = New System.Drawing.Point(0, 32)
        Me.sTab.Name = "sTab"
        Me.sTab.ReorderTabsEnabled = False
        Me.sTab.SelectedTabFont = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.sTab.SelectedTabIndex = 1
        Me.sTab.Size = New System.Drawing.Size(402, 337)
        Me.sTab.TabFont = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sTab.TabIndex = 90
        Me.sTab.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.sTabi0, Me.sTabi1})
        Me.sTab.Text = "SuperTabControl1"
        '
        'pnlAdmin
        '
        Me.pnlAdmin.Controls.Add(Me.btnTewon)
        Me.pnlAdmin.Controls.Add(Me.chkPurchaseinfo)
        Me.pnlAdmin.Controls.Add(Me.LabelX1)
        Me.pnlAdmin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlAdmin.Enabled = False
        Me.pnlAdmin.Location = New System.Drawing.Point(0, 28)
        Me.pnlAdmin.Name = "pnlAdmin"
        Me.pnlAdmin.Size = New System.Drawing.Size(402, 309)
        Me.pnlAdmin.TabIndex = 0
        Me.pnlAdmin.TabItem = Me.sTabi1
        '
        'btnTewon
        '
        Me.btnTewon.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnTewon.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnTewon.Location = New System.Drawing.Point(109, 274)
        Me.btnTewon.Name = "btnTewon"
        Me.btnTewon.Size = New System.Drawing.Size(281, 23)
        Me.btnTewon.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnTewon.TabIndex = 213
        Me.btnTewon.Text = "5월 15일 이전 퇴원약 보고 여부 확인"
        '
        'chkPurchaseinfo
        '
        '
        '
        '
        Me.chkPurchaseinfo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkPurchaseinfo.Location = New System.Drawing.Point(17, 28)
        Me.chkPurchaseinfo.Name = "chkPurchaseinfo"
        Me.chkPurchaseinfo.Size = New System.Drawing.Size(183, 23)
        Me.chkPurchaseinfo.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chkPurchaseinfo.TabIndex = 132
        Me.chkPurchaseinfo.Text = "구입대상목록조회 기능 사용"
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.LabelX1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX1.Location = New System.Drawing.Point(10, 3)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(380, 19)
        Me.LabelX1.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF006)
        Me.LabelX1.SymbolSize = 10.0!
        Me.LabelX1.TabIndex = 131
        Me.LabelX1.Text = "구입보고 설정"
        '
        'sTabi1
        '
        Me.sTabi1.AttachedControl = Me.pnlAdmin
        Me.sTabi1.GlobalItem = False
        Me.sTabi1.Name = "sTabi1"
        Me.sTabi1.Text = "관리자설정"
        '
        'SuperTabControlPanel1
        '
        Me.SuperTabControlPanel1.Controls.Add(Me.txtDsPlace)
        Me.SuperTabControlPanel1.Controls.Add(Me.txtOfficeCode)
        Me.SuperTabControlPanel1.Controls.Add(Me.btnOffice)
        Me.SuperTabControlPanel1.Controls.Add(Me.txtOffice)
        Me.SuperTabControlPanel1.Controls.Add(Me.LabelX13)
        Me.SuperTabControlPanel1.Controls.Add(Me.LabelX4)
        Me.SuperTabControlPanel1.Controls.Add(Me.cmbDsGubun)
        Me.SuperTabControlPanel1.Controls.Add(Me.LabelX3)
        Me.SuperTabControlPanel1.Controls.Add(Me.LabelX2)
        Me.SuperTabControlPanel1.Controls.Add(Me.chkBarcodePopup)
        Me.SuperTabControlPanel1.Controls.Add(Me.LabelX12)
        Me.SuperTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel1.Location = New System.Drawing.Point(0, 28)
        Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
        Me.SuperTabControlPanel1.Size = New System.Drawing.Size(402, 309)
        Me.SuperTabControlPanel1.TabIndex = 1
        Me.SuperTabControlPanel1.TabItem = Me.sTabi0
        '
        'txtDsPlace
        '
        '
        '
        '
        Me.txtDsPlace.Border.Class = "TextBoxBorder"
        Me.txtDsPlace.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDsPlace.Location = New System.Drawing.Point(91, 109)
        Me.txtDsPlace.Name = "txtDsPlace"
        Me.txtDsPlace.PreventEnterBeep = True
        Me.txtDsPlace.Size = New System.Drawing.Size(183, 21)
        Me.txtDsPlace.TabIndex = 211
        '
        'txtOfficeCode
        '
        '
        '
        '
        Me.txtOfficeCode.Border.Class = "TextBoxBorder"
        Me.txtOfficeCode.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtOfficeCode.Location = New System.Drawing.Point(216, 136)
        Me.txtOfficeCode.Name = "txtOfficeCode"
        Me.txtOfficeCode.PreventEnterBeep = True
        Me.txtOfficeCode.Size = New System.Drawing.Size(58, 21)
        Me.txtOfficeCode.TabIndex = 210
        '
        'btnOffice
        '
        Me.btnOffice.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnOffice.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnOffice.Location = New System.Drawing.Point(186, 136)
        Me.btnOffice.Name = "btnOffice"
        Me.btnOffice.Size = New System.Drawing.Size(24, 21)
        Me.btnOffice.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnOffice.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF002)
        Me.btnOffice.SymbolSize = 12.0!
        Me.btnOffice.TabIndex = 209
        '
        'txtOffice
        '
        '
        '
        '
        Me.txtOffice.Border.Class = "TextBoxBorder"
        Me.txtOffice.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtOffice.Location = New System.Drawing.Point(91, 136)
        Me.txtOffice.Name = "txtOffice"
        Me.txtOffice.PreventEnterBeep = True
        Me.txtOffice.Size = New System.Drawing.Size(89, 21)
        Me.txtOffice.TabIndex = 208
        '
        'LabelX13
        '
        Me.LabelX13.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Location = New System.Drawing.Point(17, 136)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(86, 21)
        Me.LabelX13.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX13.SymbolSize = 10.0!
        Me.LabelX13.TabIndex = 207
        Me.LabelX13.Text = "관할관청"
        '
        'LabelX4
        '
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(17, 109)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(86, 21)
        Me.LabelX4.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX4.SymbolSize = 10.0!
        Me.LabelX4.TabIndex = 200
        Me.LabelX4.Text = "폐기장소"
        '
        'cmbDsGubun
        '
        Me.cmbDsGubun.DisplayMember = "Text"
        Me.cmbDsGubun.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbDsGubun.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDsGubun.DropDownWidth = 160
        Me.cmbDsGubun.FormattingEnabled = True
        Me.cmbDsGubun.ItemHeight = 16
        Me.cmbDsGubun.Location = New System.Drawing.Point(91, 81)
        Me.cmbDsGubun.Name = "cmbDsGubun"
        Me.cmbDsGubun.Size = New System.Drawing.Size(183, 22)
        Me.cmbDsGubun.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.cmbDsGubun.TabIndex = 198
        '
        'LabelX3
        '
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(17, 82)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(86, 21)
        Me.LabelX3.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX3.SymbolSize = 10.0!
        Me.LabelX3.TabIndex = 199
        Me.LabelX3.Text = "폐기종류"
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.LabelX2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX2.Location = New System.Drawing.Point(10, 57)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(380, 19)
        Me.LabelX2.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF006)
        Me.LabelX2.SymbolSize = 10.0!
        Me.LabelX2.TabIndex = 132
        Me.LabelX2.Text = "폐기보고 설정"
        '
        'chkBarcodePopup
        '
        '
        '
        '
        Me.chkBarcodePopup.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkBarcodePopup.Location = New System.Drawing.Point(17, 28)
        Me.chkBarcodePopup.Name = "chkBarcodePopup"
        Me.chkBarcodePopup.Size = New System.Drawing.Size(269, 23)
        Me.chkBarcodePopup.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chkBarcodePopup.TabIndex = 131
        Me.chkBarcodePopup.Text = "상대업체 선택시 바코드 자동 팝업 기능 사용"
        '
        'LabelX12
        '
        Me.LabelX12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.LabelX12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX12.Location = New System.Drawing.Point(10, 3)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(380, 19)
        Me.LabelX12.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF006)
        Me.LabelX12.SymbolSize = 10.0!
        Me.LabelX12.TabIndex = 130
        Me.LabelX12.Text = "구입보고 설정"
        '
        'sTabi0
        '
        Me.sTabi0.AttachedControl = Me.SuperTabControlPanel1
        Me.sTabi0.GlobalItem = False
        Me.sTabi0.Name = "sTabi0"
        Me.sTabi0.Text = "사용자설정"
        '
        'frmSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(402, 369)
        Me.Controls.Add(Me.sTab)
        Me.Controls.Add(Me.pnlTop)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSetting"
        Me.Text = "마약류통합관리시스템 설정"
        Me.pnlTop.ResumeLayout(False)
        CType(Me.sTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sTab.ResumeLayout(False)
        Me.pnlAdmin.ResumeLayout(False)
        Me.SuperTabControlPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlTop As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnSave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnCancel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents sTab As DevComponents.DotNetBar.SuperTabControl
    Friend WithEvents SuperTabControlPanel1 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents sTabi0 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents pnlAdmin As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents sTabi1 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents chkBarcodePopup As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkPurchaseinfo As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtPwd As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmbDsGubun As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtOfficeCode As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents btnOffice As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtOffice As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtDsPlace As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents btnTewon As DevComponents.DotNetBar.ButtonX
End Class
