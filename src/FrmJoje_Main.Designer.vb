Partial Class frmJoje_Main
    Inherits DevComponents.DotNetBar.OfficeForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim enhancedScrollBarRenderer1 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer()
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.btnMatchingYs = New DevComponents.DotNetBar.ButtonX()
        Me.btnReportDtl = New DevComponents.DotNetBar.ButtonX()
        Me.btnBogo = New DevComponents.DotNetBar.ButtonX()
        Me.btnCancelBogo = New DevComponents.DotNetBar.ButtonX()
        Me.btnCancel = New DevComponents.DotNetBar.ButtonX()
        Me.btnStock = New DevComponents.DotNetBar.ButtonX()
        Me.btnStockIoInfo_ft = New DevComponents.DotNetBar.ButtonItem()
        Me.btnYangSu = New DevComponents.DotNetBar.ButtonX()
        Me.btnYangsuBogo = New DevComponents.DotNetBar.ButtonItem()
        Me.btnYangDo = New DevComponents.DotNetBar.ButtonX()
        Me.btnYangDoBogo = New DevComponents.DotNetBar.ButtonItem()
        Me.btnStorage = New DevComponents.DotNetBar.ButtonX()
        Me.btnStorageBogo = New DevComponents.DotNetBar.ButtonItem()
        Me.btnDis = New DevComponents.DotNetBar.ButtonX()
        Me.btnDsNewBogo = New DevComponents.DotNetBar.ButtonItem()
        Me.btnJoje = New DevComponents.DotNetBar.ButtonX()
        Me.btnBuy = New DevComponents.DotNetBar.ButtonX()
        Me.btnNewBogo = New DevComponents.DotNetBar.ButtonItem()
        Me.btnOriginal = New DevComponents.DotNetBar.ButtonItem()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnDaysDCList = New DevComponents.DotNetBar.ButtonX()
        Me.sprList = New FarPoint.Win.Spread.FpSpread()
        Me.sprList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.optNotImportant = New System.Windows.Forms.RadioButton()
        Me.optImportant = New System.Windows.Forms.RadioButton()
        Me.optAll = New System.Windows.Forms.RadioButton()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.btnListSearch = New DevComponents.DotNetBar.ButtonX()
        Me.dtpSymd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.dtpEymd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.tabList = New DevComponents.DotNetBar.SuperTabStrip()
        Me.txtUserSeq = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtGyobuSearch = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.stabiNot = New DevComponents.DotNetBar.SuperTabItem()
        Me.stabiOk = New DevComponents.DotNetBar.SuperTabItem()
        Me.LabelItem1 = New DevComponents.DotNetBar.LabelItem()
        Me.ControlContainerItem1 = New DevComponents.DotNetBar.ControlContainerItem()
        Me.ControlContainerItem2 = New DevComponents.DotNetBar.ControlContainerItem()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.sprDCList = New FarPoint.Win.Spread.FpSpread()
        Me.sprDCList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnClear = New DevComponents.DotNetBar.ButtonX()
        Me.sprJojeList = New FarPoint.Win.Spread.FpSpread()
        Me.sprJojeList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.Splitter3 = New System.Windows.Forms.Splitter()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.rtxtMemo = New DevComponents.DotNetBar.Controls.RichTextBoxEx()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnMemoDelete = New DevComponents.DotNetBar.ButtonX()
        Me.btnMemoSave = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.splitter = New System.Windows.Forms.Splitter()
        Me.pnlSub = New System.Windows.Forms.Panel()
        Me.btnCorrection = New DevComponents.DotNetBar.ButtonX()
        Me.pnlCompare = New System.Windows.Forms.Panel()
        Me.sprCompare = New FarPoint.Win.Spread.FpSpread()
        Me.sprCompare_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.pnlDC = New System.Windows.Forms.Panel()
        Me.sprDCJojeList = New FarPoint.Win.Spread.FpSpread()
        Me.sprDCJojeList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.btnAutoLineAdd = New DevComponents.DotNetBar.ButtonX()
        Me.btnLineAdd = New DevComponents.DotNetBar.ButtonX()
        Me.pnlJegoList = New System.Windows.Forms.Panel()
        Me.sprJegoList = New FarPoint.Win.Spread.FpSpread()
        Me.sprJegoList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.lblJego = New DevComponents.DotNetBar.LabelX()
        Me.sprInfo = New FarPoint.Win.Spread.FpSpread()
        Me.sprInfo_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.chkSendNims = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.btnDC = New DevComponents.DotNetBar.ButtonX()
        Me.btnCompare = New DevComponents.DotNetBar.ButtonX()
        Me.btnDaysCompare = New DevComponents.DotNetBar.ButtonItem()
        Me.btnBatchBogo = New DevComponents.DotNetBar.ButtonItem()
        Me.sprBogoList = New FarPoint.Win.Spread.FpSpread()
        Me.sprBogoList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.Splitter2 = New System.Windows.Forms.Splitter()
        Me.ctmsDC = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DC건완료처리 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DC건미처리 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ctmsJojelist = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.체크해제 = New System.Windows.Forms.ToolStripMenuItem()
        Me.sep폐기 = New System.Windows.Forms.ToolStripSeparator()
        Me.폐기보고하기 = New System.Windows.Forms.ToolStripMenuItem()
        Me.sepDC구분변경 = New System.Windows.Forms.ToolStripSeparator()
        Me.DC구분변경반납 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DC구분변경폐기 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ctmsList = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.선택건조제보고 = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnWjForeignNum = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlTop.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.dtpSymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpEymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabList.SuspendLayout()
        CType(Me.sprDCList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprDCList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.sprJojeList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprJojeList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.pnlSub.SuspendLayout()
        Me.pnlCompare.SuspendLayout()
        CType(Me.sprCompare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprCompare_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDC.SuspendLayout()
        CType(Me.sprDCJojeList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprDCJojeList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlJegoList.SuspendLayout()
        CType(Me.sprJegoList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprJegoList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprInfo_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.sprBogoList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprBogoList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ctmsDC.SuspendLayout()
        Me.ctmsJojelist.SuspendLayout()
        Me.ctmsList.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTop
        '
        Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlTop.Controls.Add(Me.btnMatchingYs)
        Me.pnlTop.Controls.Add(Me.btnReportDtl)
        Me.pnlTop.Controls.Add(Me.btnBogo)
        Me.pnlTop.Controls.Add(Me.btnCancelBogo)
        Me.pnlTop.Controls.Add(Me.btnCancel)
        Me.pnlTop.Controls.Add(Me.btnStock)
        Me.pnlTop.Controls.Add(Me.btnYangSu)
        Me.pnlTop.Controls.Add(Me.btnYangDo)
        Me.pnlTop.Controls.Add(Me.btnStorage)
        Me.pnlTop.Controls.Add(Me.btnDis)
        Me.pnlTop.Controls.Add(Me.btnJoje)
        Me.pnlTop.Controls.Add(Me.btnBuy)
        Me.pnlTop.Controls.Add(Me.btnExit)
        Me.pnlTop.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1264, 32)
        Me.pnlTop.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlTop.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.pnlTop.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlTop.Style.Font = New System.Drawing.Font("돋움", 14.25!, System.Drawing.FontStyle.Bold)
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 153
        '
        'btnMatchingYs
        '
        Me.btnMatchingYs.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnMatchingYs.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnMatchingYs.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnMatchingYs.Location = New System.Drawing.Point(758, 0)
        Me.btnMatchingYs.Name = "btnMatchingYs"
        Me.btnMatchingYs.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor()
        Me.btnMatchingYs.Size = New System.Drawing.Size(85, 32)
        Me.btnMatchingYs.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnMatchingYs.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61633) & ""
        Me.btnMatchingYs.SymbolColor = System.Drawing.Color.Blue
        Me.btnMatchingYs.SymbolSize = 15.0!
        Me.btnMatchingYs.TabIndex = 283
        Me.btnMatchingYs.TabStop = False
        Me.btnMatchingYs.Text = "제품코드매칭"
        Me.btnMatchingYs.TextColor = System.Drawing.Color.Blue
        '
        'btnReportDtl
        '
        Me.btnReportDtl.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnReportDtl.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnReportDtl.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnReportDtl.Location = New System.Drawing.Point(671, 0)
        Me.btnReportDtl.Name = "btnReportDtl"
        Me.btnReportDtl.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor()
        Me.btnReportDtl.Size = New System.Drawing.Size(87, 32)
        Me.btnReportDtl.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnReportDtl.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61874) & ""
        Me.btnReportDtl.SymbolColor = System.Drawing.Color.Blue
        Me.btnReportDtl.SymbolSize = 15.0!
        Me.btnReportDtl.TabIndex = 282
        Me.btnReportDtl.TabStop = False
        Me.btnReportDtl.Text = "보고상세" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "내역조회"
        Me.btnReportDtl.TextColor = System.Drawing.Color.Blue
        '
        'btnBogo
        '
        Me.btnBogo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnBogo.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnBogo.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnBogo.Location = New System.Drawing.Point(942, 0)
        Me.btnBogo.Name = "btnBogo"
        Me.btnBogo.Size = New System.Drawing.Size(90, 32)
        Me.btnBogo.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnBogo.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61452) & ""
        Me.btnBogo.SymbolColor = System.Drawing.Color.Blue
        Me.btnBogo.SymbolSize = 15.0!
        Me.btnBogo.TabIndex = 281
        Me.btnBogo.Text = "조제보고"
        '
        'btnCancelBogo
        '
        Me.btnCancelBogo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnCancelBogo.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnCancelBogo.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnCancelBogo.Location = New System.Drawing.Point(1032, 0)
        Me.btnCancelBogo.Name = "btnCancelBogo"
        Me.btnCancelBogo.Size = New System.Drawing.Size(90, 32)
        Me.btnCancelBogo.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnCancelBogo.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61453) & ""
        Me.btnCancelBogo.SymbolColor = System.Drawing.Color.Red
        Me.btnCancelBogo.SymbolSize = 15.0!
        Me.btnCancelBogo.TabIndex = 280
        Me.btnCancelBogo.Text = "취소보고"
        Me.btnCancelBogo.Visible = False
        '
        'btnCancel
        '
        Me.btnCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnCancel.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnCancel.Location = New System.Drawing.Point(1122, 0)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(67, 32)
        Me.btnCancel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnCancel.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61470) & ""
        Me.btnCancel.SymbolSize = 15.0!
        Me.btnCancel.TabIndex = 279
        Me.btnCancel.Text = "취소"
        '
        'btnStock
        '
        Me.btnStock.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnStock.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnStock.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnStock.Location = New System.Drawing.Point(589, 0)
        Me.btnStock.Name = "btnStock"
        Me.btnStock.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor()
        Me.btnStock.Size = New System.Drawing.Size(82, 32)
        Me.btnStock.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnStock.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnStockIoInfo_ft})
        Me.btnStock.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61874) & ""
        Me.btnStock.SymbolColor = System.Drawing.Color.Blue
        Me.btnStock.SymbolSize = 15.0!
        Me.btnStock.TabIndex = 99
        Me.btnStock.TabStop = False
        Me.btnStock.Text = "재고"
        Me.btnStock.TextColor = System.Drawing.Color.Blue
        '
        'btnStockIoInfo_ft
        '
        Me.btnStockIoInfo_ft.GlobalItem = False
        Me.btnStockIoInfo_ft.Name = "btnStockIoInfo_ft"
        Me.btnStockIoInfo_ft.Text = "재고수불내역"
        '
        'btnYangSu
        '
        Me.btnYangSu.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnYangSu.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnYangSu.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnYangSu.Location = New System.Drawing.Point(490, 0)
        Me.btnYangSu.Name = "btnYangSu"
        Me.btnYangSu.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor()
        Me.btnYangSu.Size = New System.Drawing.Size(99, 32)
        Me.btnYangSu.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnYangSu.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnYangsuBogo})
        Me.btnYangSu.Symbol = "59654"
        Me.btnYangSu.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.btnYangSu.SymbolSize = 15.0!
        Me.btnYangSu.TabIndex = 98
        Me.btnYangSu.TabStop = False
        Me.btnYangSu.Text = "양수보고" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "리스트"
        Me.btnYangSu.TextColor = System.Drawing.Color.Green
        '
        'btnYangsuBogo
        '
        Me.btnYangsuBogo.GlobalItem = False
        Me.btnYangsuBogo.Name = "btnYangsuBogo"
        Me.btnYangsuBogo.Text = "신규보고"
        '
        'btnYangDo
        '
        Me.btnYangDo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnYangDo.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnYangDo.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnYangDo.Location = New System.Drawing.Point(391, 0)
        Me.btnYangDo.Name = "btnYangDo"
        Me.btnYangDo.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor()
        Me.btnYangDo.Size = New System.Drawing.Size(99, 32)
        Me.btnYangDo.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnYangDo.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnYangDoBogo})
        Me.btnYangDo.Symbol = "59513"
        Me.btnYangDo.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.btnYangDo.SymbolSize = 15.0!
        Me.btnYangDo.TabIndex = 95
        Me.btnYangDo.TabStop = False
        Me.btnYangDo.Text = "양도보고" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "리스트"
        Me.btnYangDo.TextColor = System.Drawing.Color.Green
        '
        'btnYangDoBogo
        '
        Me.btnYangDoBogo.GlobalItem = False
        Me.btnYangDoBogo.Name = "btnYangDoBogo"
        Me.btnYangDoBogo.Text = "신규보고"
        '
        'btnStorage
        '
        Me.btnStorage.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnStorage.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnStorage.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnStorage.Location = New System.Drawing.Point(285, 0)
        Me.btnStorage.Name = "btnStorage"
        Me.btnStorage.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor()
        Me.btnStorage.Size = New System.Drawing.Size(106, 32)
        Me.btnStorage.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnStorage.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnStorageBogo})
        Me.btnStorage.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61473) & ""
        Me.btnStorage.SymbolSize = 13.0!
        Me.btnStorage.TabIndex = 92
        Me.btnStorage.TabStop = False
        Me.btnStorage.Text = "저장소이동" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "리스트"
        Me.btnStorage.TextColor = System.Drawing.Color.Green
        '
        'btnStorageBogo
        '
        Me.btnStorageBogo.GlobalItem = False
        Me.btnStorageBogo.Name = "btnStorageBogo"
        Me.btnStorageBogo.Text = "신규보고"
        '
        'btnDis
        '
        Me.btnDis.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnDis.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnDis.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnDis.Location = New System.Drawing.Point(190, 0)
        Me.btnDis.Name = "btnDis"
        Me.btnDis.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor()
        Me.btnDis.Size = New System.Drawing.Size(95, 32)
        Me.btnDis.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnDis.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnDsNewBogo})
        Me.btnDis.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61809) & ""
        Me.btnDis.SymbolSize = 13.0!
        Me.btnDis.TabIndex = 89
        Me.btnDis.TabStop = False
        Me.btnDis.Text = "폐기보고" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "리스트"
        Me.btnDis.TextColor = System.Drawing.Color.Green
        '
        'btnDsNewBogo
        '
        Me.btnDsNewBogo.GlobalItem = False
        Me.btnDsNewBogo.Name = "btnDsNewBogo"
        Me.btnDsNewBogo.Text = "신규보고"
        '
        'btnJoje
        '
        Me.btnJoje.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnJoje.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnJoje.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnJoje.Location = New System.Drawing.Point(95, 0)
        Me.btnJoje.Name = "btnJoje"
        Me.btnJoje.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor()
        Me.btnJoje.Size = New System.Drawing.Size(95, 32)
        Me.btnJoje.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnJoje.Symbol = "57391"
        Me.btnJoje.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.btnJoje.SymbolSize = 13.0!
        Me.btnJoje.TabIndex = 86
        Me.btnJoje.TabStop = False
        Me.btnJoje.Text = "조제보고" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "리스트"
        Me.btnJoje.TextColor = System.Drawing.Color.Green
        '
        'btnBuy
        '
        Me.btnBuy.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnBuy.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnBuy.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnBuy.Location = New System.Drawing.Point(0, 0)
        Me.btnBuy.Name = "btnBuy"
        Me.btnBuy.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor()
        Me.btnBuy.Size = New System.Drawing.Size(95, 32)
        Me.btnBuy.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnBuy.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnNewBogo, Me.btnOriginal})
        Me.btnBuy.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61562) & ""
        Me.btnBuy.SymbolSize = 15.0!
        Me.btnBuy.TabIndex = 82
        Me.btnBuy.TabStop = False
        Me.btnBuy.Text = "구입보고" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "리스트"
        Me.btnBuy.TextColor = System.Drawing.Color.Green
        '
        'btnNewBogo
        '
        Me.btnNewBogo.GlobalItem = False
        Me.btnNewBogo.Name = "btnNewBogo"
        Me.btnNewBogo.Text = "신규보고"
        '
        'btnOriginal
        '
        Me.btnOriginal.GlobalItem = False
        Me.btnOriginal.Name = "btnOriginal"
        Me.btnOriginal.Text = "기재고관리"
        '
        'btnExit
        '
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExit.Location = New System.Drawing.Point(1189, 0)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 32)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnExit.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61457) & ""
        Me.btnExit.SymbolColor = System.Drawing.Color.DarkRed
        Me.btnExit.SymbolSize = 15.0!
        Me.btnExit.TabIndex = 64
        Me.btnExit.Text = "종료(&X)"
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.Panel1)
        Me.PanelEx1.Controls.Add(Me.Splitter1)
        Me.PanelEx1.Controls.Add(Me.Panel5)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx1.Location = New System.Drawing.Point(0, 32)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(1264, 634)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 154
        Me.PanelEx1.Text = "PanelEx1"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnDaysDCList)
        Me.Panel1.Controls.Add(Me.sprList)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.tabList)
        Me.Panel1.Controls.Add(Me.LabelX14)
        Me.Panel1.Controls.Add(Me.sprDCList)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(503, 634)
        Me.Panel1.TabIndex = 287
        '
        'btnDaysDCList
        '
        Me.btnDaysDCList.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnDaysDCList.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDaysDCList.BackColor = System.Drawing.Color.Purple
        Me.btnDaysDCList.ColorTable = DevComponents.DotNetBar.eButtonColor.MagentaWithBackground
        Me.btnDaysDCList.Location = New System.Drawing.Point(348, 411)
        Me.btnDaysDCList.Name = "btnDaysDCList"
        Me.btnDaysDCList.Size = New System.Drawing.Size(152, 20)
        Me.btnDaysDCList.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnDaysDCList.TabIndex = 291
        Me.btnDaysDCList.Text = "일자별 DC 리스트"
        Me.btnDaysDCList.TextColor = System.Drawing.Color.White
        '
        'sprList
        '
        Me.sprList.AccessibleDescription = "sprList, Sheet1, Row 0, Column 0, "
        Me.sprList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprList.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList.HorizontalScrollBar.Name = ""
        Me.sprList.HorizontalScrollBar.Renderer = enhancedScrollBarRenderer1
        Me.sprList.Location = New System.Drawing.Point(0, 60)
        Me.sprList.Name = "sprList"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub
End Class
