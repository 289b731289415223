Partial Class frmToyakList
  Inherits DevComponents.DotNetBar.OfficeForm

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
    Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
    Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
    Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
    Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
    Dim TextCellType6 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
    Dim TextCellType7 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
    Dim TextCellType8 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
    Dim TextCellType9 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
    Dim TextCellType10 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
    Dim TextCellType11 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
    Dim TextCellType12 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
    Dim TextCellType13 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
    Dim TextCellType14 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
    Dim TextCellType15 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
    Dim TextCellType16 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
    Dim TextCellType17 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
    Dim TextCellType18 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
    Dim TextCellType19 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
    Dim TextCellType20 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmToyakList))
    Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
    Me.btnBatch = New DevComponents.DotNetBar.ButtonX()
    Me.btnSearch = New DevComponents.DotNetBar.ButtonX()
    Me.btnCancel = New DevComponents.DotNetBar.ButtonX()
    Me.btnPrint = New DevComponents.DotNetBar.ButtonX()
    Me.btnExcel = New DevComponents.DotNetBar.ButtonX()
    Me.btnMatchingYs = New DevComponents.DotNetBar.ButtonX()
    Me.btnStock = New DevComponents.DotNetBar.ButtonX()
    Me.btnReportDtl = New DevComponents.DotNetBar.ButtonItem()
    Me.btnStockIoInfo_ft = New DevComponents.DotNetBar.ButtonItem()
    Me.btnYangSu = New DevComponents.DotNetBar.ButtonX()
    Me.btnYangsuBogo = New DevComponents.DotNetBar.ButtonItem()
    Me.btnYangDo = New DevComponents.DotNetBar.ButtonX()
    Me.btnYangDoBogo = New DevComponents.DotNetBar.ButtonItem()
    Me.btnStorage = New DevComponents.DotNetBar.ButtonX()
    Me.btnStorageBogo = New DevComponents.DotNetBar.ButtonItem()
    Me.btnDis = New DevComponents.DotNetBar.ButtonX()
    Me.btnDsNewBogo = New DevComponents.DotNetBar.ButtonItem()
    Me.btnToyak = New DevComponents.DotNetBar.ButtonX()
    Me.btnBuy = New DevComponents.DotNetBar.ButtonX()
    Me.btnNewBogo = New DevComponents.DotNetBar.ButtonItem()
    Me.btnOriginal = New DevComponents.DotNetBar.ButtonItem()
    Me.btnExit = New DevComponents.DotNetBar.ButtonX()
    Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
    Me.btnHomePage = New DevComponents.DotNetBar.ButtonX()
    Me.cmbSort = New DevComponents.DotNetBar.Controls.ComboBoxEx()
    Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
    Me.txtYCode = New DevComponents.DotNetBar.Controls.TextBoxX()
    Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
    Me.txtChart = New DevComponents.DotNetBar.Controls.TextBoxX()
    Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
    Me.cmbWard = New DevComponents.DotNetBar.Controls.ComboBoxEx()
    Me.cmbJinchal = New DevComponents.DotNetBar.Controls.ComboBoxEx()
    Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
    Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
    Me.txtUserSeq = New DevComponents.DotNetBar.Controls.TextBoxX()
    Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
    Me.GroupBox3 = New System.Windows.Forms.GroupBox()
    Me.optNot = New System.Windows.Forms.RadioButton()
    Me.optOK = New System.Windows.Forms.RadioButton()
    Me.GroupBox1 = New System.Windows.Forms.GroupBox()
    Me.optWe = New System.Windows.Forms.RadioButton()
    Me.optIb = New System.Windows.Forms.RadioButton()
    Me.txtYoyangkiho = New DevComponents.DotNetBar.Controls.TextBoxX()
    Me.txtHospital = New DevComponents.DotNetBar.Controls.TextBoxX()
    Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
    Me.cmbSaup = New DevComponents.DotNetBar.Controls.ComboBoxEx()
    Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
    Me.EndDatePicker = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
    Me.StartDatePicker = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
    Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
    Me.GroupBox2 = New System.Windows.Forms.GroupBox()
    Me.TextBoxX4 = New DevComponents.DotNetBar.Controls.TextBoxX()
    Me.TextBoxX3 = New DevComponents.DotNetBar.Controls.TextBoxX()
    Me.TextBoxX2 = New DevComponents.DotNetBar.Controls.TextBoxX()
    Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
    Me.Bar = New DevComponents.DotNetBar.Controls.ProgressBarX()
    Me.sprList = New FarPoint.Win.Spread.FpSpread()
    Me.sprList_Sheet1 = New FarPoint.Win.Spread.SheetView()
    Me.sprList_Sheet2 = New FarPoint.Win.Spread.SheetView()
    Me.pnlTop.SuspendLayout()
    Me.PanelEx1.SuspendLayout()
    Me.GroupBox3.SuspendLayout()
    Me.GroupBox1.SuspendLayout()
    CType(Me.EndDatePicker, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.StartDatePicker, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBox2.SuspendLayout()
    CType(Me.sprList, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.sprList_Sheet2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'pnlTop
    '
    Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
    Me.pnlTop.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.pnlTop.Controls.Add(Me.btnBatch)
    Me.pnlTop.Controls.Add(Me.btnSearch)
    Me.pnlTop.Controls.Add(Me.btnCancel)
    Me.pnlTop.Controls.Add(Me.btnPrint)
    Me.pnlTop.Controls.Add(Me.btnExcel)
    Me.pnlTop.Controls.Add(Me.btnMatchingYs)
    Me.pnlTop.Controls.Add(Me.btnStock)
    Me.pnlTop.Controls.Add(Me.btnYangSu)
    Me.pnlTop.Controls.Add(Me.btnYangDo)
    Me.pnlTop.Controls.Add(Me.btnStorage)
    Me.pnlTop.Controls.Add(Me.btnDis)
    Me.pnlTop.Controls.Add(Me.btnToyak)
    Me.pnlTop.Controls.Add(Me.btnBuy)
    Me.pnlTop.Controls.Add(Me.btnExit)
    Me.pnlTop.DisabledBackColor = System.Drawing.Color.Empty
    Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
    Me.pnlTop.Location = New System.Drawing.Point(0, 0)
    Me.pnlTop.Name = "pnlTop"
    Me.pnlTop.Size = New System.Drawing.Size(1250, 32)
    Me.pnlTop.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
    Me.pnlTop.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
    Me.pnlTop.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
    Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
    Me.pnlTop.Style.Font = New System.Drawing.Font("돋움", 14.25!, System.Drawing.FontStyle.Bold)
    Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
    Me.pnlTop.Style.GradientAngle = 90
    Me.pnlTop.TabIndex = 149
    '
    'btnBatch
    '
    Me.btnBatch.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.btnBatch.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
    Me.btnBatch.Dock = System.Windows.Forms.DockStyle.Right
    Me.btnBatch.Location = New System.Drawing.Point(810, 0)
    Me.btnBatch.Name = "btnBatch"
    Me.btnBatch.Size = New System.Drawing.Size(85, 32)
    Me.btnBatch.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.btnBatch.Symbol = ChrW(&HF016)
    Me.btnBatch.SymbolSize = 15.0!
    Me.btnBatch.TabIndex = 219
    Me.btnBatch.Text = "일괄보고"
    Me.btnBatch.TextColor = System.Drawing.Color.Green
    '
    'btnSearch
    '
    Me.btnSearch.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.btnSearch.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
    Me.btnSearch.Dock = System.Windows.Forms.DockStyle.Right
    Me.btnSearch.Location = New System.Drawing.Point(895, 0)
    Me.btnSearch.Name = "btnSearch"
    Me.btnSearch.Size = New System.Drawing.Size(70, 32)
    Me.btnSearch.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.btnSearch.Symbol = ChrW(&HF002)
    Me.btnSearch.SymbolSize = 15.0!
    Me.btnSearch.TabIndex = 218
    Me.btnSearch.Text = "검색"
    '
    'btnCancel
    '
    Me.btnCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.btnCancel.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
    Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Right
    Me.btnCancel.Location = New System.Drawing.Point(965, 0)
    Me.btnCancel.Name = "btnCancel"
    Me.btnCancel.Size = New System.Drawing.Size(70, 32)
    Me.btnCancel.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.btnCancel.Symbol = ChrW(&HF01E)
    Me.btnCancel.SymbolSize = 15.0!
    Me.btnCancel.TabIndex = 217
    Me.btnCancel.Text = "취소"
    '
    'btnPrint
    '
    Me.btnPrint.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.btnPrint.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
    Me.btnPrint.Dock = System.Windows.Forms.DockStyle.Right
    Me.btnPrint.Location = New System.Drawing.Point(1035, 0)
    Me.btnPrint.Name = "btnPrint"
    Me.btnPrint.Size = New System.Drawing.Size(70, 32)
    Me.btnPrint.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.btnPrint.Symbol = ChrW(&HF016)
    Me.btnPrint.SymbolSize = 15.0!
    Me.btnPrint.TabIndex = 216
    Me.btnPrint.Text = "출력"
    '
    'btnExcel
    '
    Me.btnExcel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.btnExcel.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
    Me.btnExcel.Dock = System.Windows.Forms.DockStyle.Right
    Me.btnExcel.Location = New System.Drawing.Point(1105, 0)
    Me.btnExcel.Name = "btnExcel"
    Me.btnExcel.Size = New System.Drawing.Size(70, 32)
    Me.btnExcel.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.btnExcel.Symbol = ChrW(&HF016)
    Me.btnExcel.SymbolSize = 15.0!
    Me.btnExcel.TabIndex = 215
    Me.btnExcel.Text = "엑셀"
    '
    'btnMatchingYs
    '
    Me.btnMatchingYs.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.btnMatchingYs.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
    Me.btnMatchingYs.Dock = System.Windows.Forms.DockStyle.Left
    Me.btnMatchingYs.Location = New System.Drawing.Point(664, 0)
    Me.btnMatchingYs.Name = "btnMatchingYs"
    Me.btnMatchingYs.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor()
    Me.btnMatchingYs.Size = New System.Drawing.Size(85, 32)
    Me.btnMatchingYs.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.btnMatchingYs.Symbol = ChrW(&HF0C1)
    Me.btnMatchingYs.SymbolColor = System.Drawing.Color.Blue
    Me.btnMatchingYs.SymbolSize = 15.0!
    Me.btnMatchingYs.TabIndex = 100
    Me.btnMatchingYs.TabStop = False
    Me.btnMatchingYs.Text = "제품코드매칭"
    Me.btnMatchingYs.TextColor = System.Drawing.Color.Blue
    '
    'btnStock
    '
    Me.btnStock.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.btnStock.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
    Me.btnStock.Dock = System.Windows.Forms.DockStyle.Left
    Me.btnStock.Location = New System.Drawing.Point(589, 0)
    Me.btnStock.Name = "btnStock"
    Me.btnStock.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor()
    Me.btnStock.Size = New System.Drawing.Size(75, 32)
    Me.btnStock.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.btnStock.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnReportDtl, Me.btnStockIoInfo_ft})
    Me.btnStock.Symbol = ChrW(&HF1B2)
    Me.btnStock.SymbolColor = System.Drawing.Color.Blue
    Me.btnStock.SymbolSize = 15.0!
    Me.btnStock.TabIndex = 99
    Me.btnStock.TabStop = False
    Me.btnStock.Text = "재고"
    Me.btnStock.TextColor = System.Drawing.Color.Blue
    '
    'btnReportDtl
    '
    Me.btnReportDtl.GlobalItem = False
    Me.btnReportDtl.Name = "btnReportDtl"
    Me.btnReportDtl.Text = "보고상세내역조회"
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
    Me.btnYangSu.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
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
    Me.btnYangDo.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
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
    Me.btnStorage.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.btnStorage.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnStorageBogo})
    Me.btnStorage.Symbol = ChrW(&HF021)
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
    Me.btnDis.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.btnDis.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnDsNewBogo})
    Me.btnDis.Symbol = ChrW(&HF171)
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
    'btnToyak
    '
    Me.btnToyak.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.btnToyak.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
    Me.btnToyak.Dock = System.Windows.Forms.DockStyle.Left
    Me.btnToyak.Location = New System.Drawing.Point(95, 0)
    Me.btnToyak.Name = "btnToyak"
    Me.btnToyak.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor()
    Me.btnToyak.Size = New System.Drawing.Size(95, 32)
    Me.btnToyak.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.btnToyak.Symbol = "57391"
    Me.btnToyak.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
    Me.btnToyak.SymbolSize = 13.0!
    Me.btnToyak.TabIndex = 86
    Me.btnToyak.TabStop = False
    Me.btnToyak.Text = "투약보고" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "리스트"
    Me.btnToyak.TextColor = System.Drawing.Color.Green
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
    Me.btnBuy.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.btnBuy.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnNewBogo, Me.btnOriginal})
    Me.btnBuy.Symbol = ChrW(&HF07A)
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
    Me.btnExit.Location = New System.Drawing.Point(1175, 0)
    Me.btnExit.Name = "btnExit"
    Me.btnExit.Size = New System.Drawing.Size(75, 32)
    Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.btnExit.Symbol = ChrW(&HF011)
    Me.btnExit.SymbolColor = System.Drawing.Color.Red
    Me.btnExit.SymbolSize = 15.0!
    Me.btnExit.TabIndex = 64
    Me.btnExit.Text = "종료(&X)"
    '
    'PanelEx1
    '
    Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
    Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.PanelEx1.Controls.Add(Me.btnHomePage)
    Me.PanelEx1.Controls.Add(Me.cmbSort)
    Me.PanelEx1.Controls.Add(Me.LabelX12)
    Me.PanelEx1.Controls.Add(Me.txtYCode)
    Me.PanelEx1.Controls.Add(Me.LabelX10)
    Me.PanelEx1.Controls.Add(Me.txtChart)
    Me.PanelEx1.Controls.Add(Me.LabelX9)
    Me.PanelEx1.Controls.Add(Me.cmbWard)
    Me.PanelEx1.Controls.Add(Me.cmbJinchal)
    Me.PanelEx1.Controls.Add(Me.LabelX7)
    Me.PanelEx1.Controls.Add(Me.LabelX5)
    Me.PanelEx1.Controls.Add(Me.txtUserSeq)
    Me.PanelEx1.Controls.Add(Me.LabelX2)
    Me.PanelEx1.Controls.Add(Me.GroupBox3)
    Me.PanelEx1.Controls.Add(Me.GroupBox1)
    Me.PanelEx1.Controls.Add(Me.txtYoyangkiho)
    Me.PanelEx1.Controls.Add(Me.txtHospital)
    Me.PanelEx1.Controls.Add(Me.LabelX3)
    Me.PanelEx1.Controls.Add(Me.cmbSaup)
    Me.PanelEx1.Controls.Add(Me.LabelX8)
    Me.PanelEx1.Controls.Add(Me.EndDatePicker)
    Me.PanelEx1.Controls.Add(Me.StartDatePicker)
    Me.PanelEx1.Controls.Add(Me.LabelX1)
    Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
    Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Top
    Me.PanelEx1.Location = New System.Drawing.Point(0, 32)
    Me.PanelEx1.Name = "PanelEx1"
    Me.PanelEx1.Size = New System.Drawing.Size(1250, 63)
    Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
    Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.Transparent
    Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
    Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
    Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
    Me.PanelEx1.Style.GradientAngle = 90
    Me.PanelEx1.TabIndex = 154
    '
    'btnHomePage
    '
    Me.btnHomePage.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.btnHomePage.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
    Me.btnHomePage.Location = New System.Drawing.Point(858, 10)
    Me.btnHomePage.Name = "btnHomePage"
    Me.btnHomePage.Size = New System.Drawing.Size(27, 20)
    Me.btnHomePage.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.btnHomePage.Symbol = ChrW(&HF015)
    Me.btnHomePage.SymbolColor = System.Drawing.Color.Green
    Me.btnHomePage.SymbolSize = 15.0!
    Me.btnHomePage.TabIndex = 241
    Me.btnHomePage.TextColor = System.Drawing.Color.Green
    '
    'cmbSort
    '
    Me.cmbSort.DisplayMember = "Text"
    Me.cmbSort.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
    Me.cmbSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbSort.FormattingEnabled = True
    Me.cmbSort.ItemHeight = 16
    Me.cmbSort.Location = New System.Drawing.Point(673, 9)
    Me.cmbSort.Name = "cmbSort"
    Me.cmbSort.Size = New System.Drawing.Size(177, 22)
    Me.cmbSort.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.cmbSort.TabIndex = 240
    '
    'LabelX12
    '
    Me.LabelX12.AutoSize = True
    Me.LabelX12.BackColor = System.Drawing.Color.Transparent
    Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.LabelX12.Location = New System.Drawing.Point(624, 11)
    Me.LabelX12.Name = "LabelX12"
    Me.LabelX12.Size = New System.Drawing.Size(54, 18)
    Me.LabelX12.Symbol = ChrW(&HF0DA)
    Me.LabelX12.SymbolSize = 10.0!
    Me.LabelX12.TabIndex = 239
    Me.LabelX12.Text = "정렬"
    '
    'txtYCode
    '
    Me.txtYCode.BackColor = System.Drawing.SystemColors.Info
    '
    '
    '
    Me.txtYCode.Border.Class = "TextBoxBorder"
    Me.txtYCode.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.txtYCode.ButtonCustom.Symbol = ChrW(&HF002)
    Me.txtYCode.ButtonCustom.Visible = True
    Me.txtYCode.ImeMode = System.Windows.Forms.ImeMode.Hangul
    Me.txtYCode.Location = New System.Drawing.Point(513, 9)
    Me.txtYCode.Name = "txtYCode"
    Me.txtYCode.PreventEnterBeep = True
    Me.txtYCode.Size = New System.Drawing.Size(105, 21)
    Me.txtYCode.TabIndex = 237
    Me.txtYCode.WatermarkBehavior = DevComponents.DotNetBar.eWatermarkBehavior.HideNonFocused
    '
    'LabelX10
    '
    Me.LabelX10.AutoSize = True
    Me.LabelX10.BackColor = System.Drawing.Color.Transparent
    Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.LabelX10.Location = New System.Drawing.Point(466, 11)
    Me.LabelX10.Name = "LabelX10"
    Me.LabelX10.Size = New System.Drawing.Size(54, 18)
    Me.LabelX10.Symbol = ChrW(&HF0DA)
    Me.LabelX10.SymbolSize = 10.0!
    Me.LabelX10.TabIndex = 238
    Me.LabelX10.Text = "전산"
    '
    'txtChart
    '
    '
    '
    '
    Me.txtChart.Border.Class = "TextBoxBorder"
    Me.txtChart.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.txtChart.ButtonCustom.Text = "ALL"
    Me.txtChart.ButtonCustom.Visible = True
    Me.txtChart.ButtonCustom2.Symbol = ChrW(&HF002)
    Me.txtChart.ButtonCustom2.Visible = True
    Me.txtChart.ImeMode = System.Windows.Forms.ImeMode.Hangul
    Me.txtChart.Location = New System.Drawing.Point(673, 36)
    Me.txtChart.Name = "txtChart"
    Me.txtChart.PreventEnterBeep = True
    Me.txtChart.Size = New System.Drawing.Size(177, 21)
    Me.txtChart.TabIndex = 235
    Me.txtChart.WatermarkBehavior = DevComponents.DotNetBar.eWatermarkBehavior.HideNonFocused
    Me.txtChart.WatermarkText = "전체 조회"
    '
    'LabelX9
    '
    Me.LabelX9.AutoSize = True
    Me.LabelX9.BackColor = System.Drawing.Color.Transparent
    Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.LabelX9.Location = New System.Drawing.Point(624, 39)
    Me.LabelX9.Name = "LabelX9"
    Me.LabelX9.Size = New System.Drawing.Size(54, 18)
    Me.LabelX9.Symbol = ChrW(&HF0DA)
    Me.LabelX9.SymbolSize = 10.0!
    Me.LabelX9.TabIndex = 234
    Me.LabelX9.Text = "차트"
    '
    'cmbWard
    '
    Me.cmbWard.DisplayMember = "Text"
    Me.cmbWard.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
    Me.cmbWard.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbWard.FormattingEnabled = True
    Me.cmbWard.ItemHeight = 16
    Me.cmbWard.Location = New System.Drawing.Point(513, 37)
    Me.cmbWard.Name = "cmbWard"
    Me.cmbWard.Size = New System.Drawing.Size(105, 22)
    Me.cmbWard.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.cmbWard.TabIndex = 233
    '
    'cmbJinchal
    '
    Me.cmbJinchal.DisplayMember = "Text"
    Me.cmbJinchal.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
    Me.cmbJinchal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbJinchal.FormattingEnabled = True
    Me.cmbJinchal.ItemHeight = 16
    Me.cmbJinchal.Location = New System.Drawing.Point(355, 37)
    Me.cmbJinchal.Name = "cmbJinchal"
    Me.cmbJinchal.Size = New System.Drawing.Size(105, 22)
    Me.cmbJinchal.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.cmbJinchal.TabIndex = 232
    '
    'LabelX7
    '
    Me.LabelX7.AutoSize = True
    Me.LabelX7.BackColor = System.Drawing.Color.Transparent
    Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.LabelX7.Location = New System.Drawing.Point(466, 39)
    Me.LabelX7.Name = "LabelX7"
    Me.LabelX7.Size = New System.Drawing.Size(54, 18)
    Me.LabelX7.Symbol = ChrW(&HF0DA)
    Me.LabelX7.SymbolSize = 10.0!
    Me.LabelX7.TabIndex = 231
    Me.LabelX7.Text = "병동"
    '
    'LabelX5
    '
    Me.LabelX5.AutoSize = True
    Me.LabelX5.BackColor = System.Drawing.Color.Transparent
    Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.LabelX5.Location = New System.Drawing.Point(299, 39)
    Me.LabelX5.Name = "LabelX5"
    Me.LabelX5.Size = New System.Drawing.Size(67, 18)
    Me.LabelX5.Symbol = ChrW(&HF0DA)
    Me.LabelX5.SymbolSize = 10.0!
    Me.LabelX5.TabIndex = 230
    Me.LabelX5.Text = "진료실"
    '
    'txtUserSeq
    '
    Me.txtUserSeq.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    '
    '
    '
    Me.txtUserSeq.Border.Class = "TextBoxBorder"
    Me.txtUserSeq.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.txtUserSeq.Location = New System.Drawing.Point(1194, 39)
    Me.txtUserSeq.MaxLength = 5
    Me.txtUserSeq.Name = "txtUserSeq"
    Me.txtUserSeq.PreventEnterBeep = True
    Me.txtUserSeq.Size = New System.Drawing.Size(50, 21)
    Me.txtUserSeq.TabIndex = 167
    Me.txtUserSeq.TabStop = False
    Me.txtUserSeq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'LabelX2
    '
    Me.LabelX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.LabelX2.BackColor = System.Drawing.Color.Transparent
    Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.LabelX2.Location = New System.Drawing.Point(1102, 39)
    Me.LabelX2.Name = "LabelX2"
    Me.LabelX2.Size = New System.Drawing.Size(96, 21)
    Me.LabelX2.Symbol = ChrW(&HF0DA)
    Me.LabelX2.SymbolSize = 10.0!
    Me.LabelX2.TabIndex = 229
    Me.LabelX2.Text = "보고식별번호"
    '
    'GroupBox3
    '
    Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.GroupBox3.Controls.Add(Me.optNot)
    Me.GroupBox3.Controls.Add(Me.optOK)
    Me.GroupBox3.Location = New System.Drawing.Point(1102, 3)
    Me.GroupBox3.Name = "GroupBox3"
    Me.GroupBox3.Size = New System.Drawing.Size(142, 35)
    Me.GroupBox3.TabIndex = 166
    Me.GroupBox3.TabStop = False
    Me.GroupBox3.Text = "보고구분"
    '
    'optNot
    '
    Me.optNot.AutoSize = True
    Me.optNot.Checked = True
    Me.optNot.Location = New System.Drawing.Point(20, 15)
    Me.optNot.Name = "optNot"
    Me.optNot.Size = New System.Drawing.Size(59, 16)
    Me.optNot.TabIndex = 163
    Me.optNot.TabStop = True
    Me.optNot.Text = "미처리"
    Me.optNot.UseVisualStyleBackColor = True
    '
    'optOK
    '
    Me.optOK.AutoSize = True
    Me.optOK.Location = New System.Drawing.Point(85, 15)
    Me.optOK.Name = "optOK"
    Me.optOK.Size = New System.Drawing.Size(47, 16)
    Me.optOK.TabIndex = 162
    Me.optOK.Text = "처리"
    Me.optOK.UseVisualStyleBackColor = True
    '
    'GroupBox1
    '
    Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.GroupBox1.Controls.Add(Me.optWe)
    Me.GroupBox1.Controls.Add(Me.optIb)
    Me.GroupBox1.Location = New System.Drawing.Point(966, 3)
    Me.GroupBox1.Name = "GroupBox1"
    Me.GroupBox1.Size = New System.Drawing.Size(130, 35)
    Me.GroupBox1.TabIndex = 164
    Me.GroupBox1.TabStop = False
    Me.GroupBox1.Text = "입원구분"
    '
    'optWe
    '
    Me.optWe.AutoSize = True
    Me.optWe.Location = New System.Drawing.Point(76, 15)
    Me.optWe.Name = "optWe"
    Me.optWe.Size = New System.Drawing.Size(47, 16)
    Me.optWe.TabIndex = 97
    Me.optWe.Text = "외래"
    Me.optWe.UseVisualStyleBackColor = True
    '
    'optIb
    '
    Me.optIb.AutoSize = True
    Me.optIb.Checked = True
    Me.optIb.Location = New System.Drawing.Point(23, 15)
    Me.optIb.Name = "optIb"
    Me.optIb.Size = New System.Drawing.Size(47, 16)
    Me.optIb.TabIndex = 98
    Me.optIb.TabStop = True
    Me.optIb.Text = "입원"
    Me.optIb.UseVisualStyleBackColor = True
    '
    'txtYoyangkiho
    '
    '
    '
    '
    Me.txtYoyangkiho.Border.Class = "TextBoxBorder"
    Me.txtYoyangkiho.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.txtYoyangkiho.Location = New System.Drawing.Point(380, 10)
    Me.txtYoyangkiho.Name = "txtYoyangkiho"
    Me.txtYoyangkiho.PreventEnterBeep = True
    Me.txtYoyangkiho.ReadOnly = True
    Me.txtYoyangkiho.Size = New System.Drawing.Size(80, 21)
    Me.txtYoyangkiho.TabIndex = 100
    '
    'txtHospital
    '
    '
    '
    '
    Me.txtHospital.Border.Class = "TextBoxBorder"
    Me.txtHospital.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.txtHospital.Location = New System.Drawing.Point(258, 10)
    Me.txtHospital.Name = "txtHospital"
    Me.txtHospital.PreventEnterBeep = True
    Me.txtHospital.ReadOnly = True
    Me.txtHospital.Size = New System.Drawing.Size(120, 21)
    Me.txtHospital.TabIndex = 99
    '
    'LabelX3
    '
    Me.LabelX3.AutoSize = True
    Me.LabelX3.BackColor = System.Drawing.Color.Transparent
    Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.LabelX3.Font = New System.Drawing.Font("돋움", 9.75!)
    Me.LabelX3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.LabelX3.Location = New System.Drawing.Point(199, 11)
    Me.LabelX3.Name = "LabelX3"
    Me.LabelX3.Size = New System.Drawing.Size(70, 19)
    Me.LabelX3.Symbol = ChrW(&HF0DA)
    Me.LabelX3.SymbolSize = 10.0!
    Me.LabelX3.TabIndex = 101
    Me.LabelX3.Text = "병원명"
    '
    'cmbSaup
    '
    Me.cmbSaup.DisplayMember = "Text"
    Me.cmbSaup.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
    Me.cmbSaup.FormattingEnabled = True
    Me.cmbSaup.ItemHeight = 16
    Me.cmbSaup.Location = New System.Drawing.Point(64, 9)
    Me.cmbSaup.Name = "cmbSaup"
    Me.cmbSaup.Size = New System.Drawing.Size(129, 22)
    Me.cmbSaup.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.cmbSaup.TabIndex = 96
    '
    'LabelX8
    '
    Me.LabelX8.AutoSize = True
    Me.LabelX8.BackColor = System.Drawing.Color.Transparent
    Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.LabelX8.Font = New System.Drawing.Font("돋움", 9.75!)
    Me.LabelX8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.LabelX8.Location = New System.Drawing.Point(3, 11)
    Me.LabelX8.Name = "LabelX8"
    Me.LabelX8.Size = New System.Drawing.Size(70, 19)
    Me.LabelX8.Symbol = ChrW(&HF0DA)
    Me.LabelX8.SymbolSize = 10.0!
    Me.LabelX8.TabIndex = 95
    Me.LabelX8.Text = "사업자"
    '
    'EndDatePicker
    '
    Me.EndDatePicker.AllowEmptyState = False
    '
    '
    '
    Me.EndDatePicker.BackgroundStyle.Class = "DateTimeInputBackground"
    Me.EndDatePicker.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.EndDatePicker.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
    Me.EndDatePicker.ButtonDropDown.Visible = True
    Me.EndDatePicker.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Far
    Me.EndDatePicker.IsPopupCalendarOpen = False
    Me.EndDatePicker.Location = New System.Drawing.Point(180, 38)
    Me.EndDatePicker.MinDate = New Date(2017, 5, 1, 0, 0, 0, 0)
    '
    '
    '
    Me.EndDatePicker.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.EndDatePicker.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
    Me.EndDatePicker.MonthCalendar.ClearButtonVisible = True
    '
    '
    '
    Me.EndDatePicker.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
    Me.EndDatePicker.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
    Me.EndDatePicker.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
    Me.EndDatePicker.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
    Me.EndDatePicker.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
    Me.EndDatePicker.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
    Me.EndDatePicker.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.EndDatePicker.MonthCalendar.DisplayMonth = New Date(2018, 3, 1, 0, 0, 0, 0)
    '
    '
    '
    Me.EndDatePicker.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
    Me.EndDatePicker.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
    Me.EndDatePicker.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
    Me.EndDatePicker.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.EndDatePicker.MonthCalendar.TodayButtonVisible = True
    Me.EndDatePicker.Name = "EndDatePicker"
    Me.EndDatePicker.Size = New System.Drawing.Size(113, 21)
    Me.EndDatePicker.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.EndDatePicker.TabIndex = 93
    Me.EndDatePicker.Value = New Date(2018, 3, 27, 20, 4, 53, 307)
    '
    'StartDatePicker
    '
    Me.StartDatePicker.AllowEmptyState = False
    '
    '
    '
    Me.StartDatePicker.BackgroundStyle.Class = "DateTimeInputBackground"
    Me.StartDatePicker.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.StartDatePicker.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
    Me.StartDatePicker.ButtonDropDown.Visible = True
    Me.StartDatePicker.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Far
    Me.StartDatePicker.IsPopupCalendarOpen = False
    Me.StartDatePicker.Location = New System.Drawing.Point(64, 38)
    Me.StartDatePicker.MinDate = New Date(2017, 5, 1, 0, 0, 0, 0)
    '
    '
    '
    Me.StartDatePicker.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.StartDatePicker.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
    Me.StartDatePicker.MonthCalendar.ClearButtonVisible = True
    '
    '
    '
    Me.StartDatePicker.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
    Me.StartDatePicker.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
    Me.StartDatePicker.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
    Me.StartDatePicker.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
    Me.StartDatePicker.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
    Me.StartDatePicker.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
    Me.StartDatePicker.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.StartDatePicker.MonthCalendar.DisplayMonth = New Date(2018, 3, 1, 0, 0, 0, 0)
    '
    '
    '
    Me.StartDatePicker.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
    Me.StartDatePicker.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
    Me.StartDatePicker.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
    Me.StartDatePicker.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.StartDatePicker.MonthCalendar.TodayButtonVisible = True
    Me.StartDatePicker.Name = "StartDatePicker"
    Me.StartDatePicker.Size = New System.Drawing.Size(113, 21)
    Me.StartDatePicker.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
    Me.StartDatePicker.TabIndex = 92
    Me.StartDatePicker.Value = New Date(2018, 3, 27, 20, 4, 53, 278)
    '
    'LabelX1
    '
    Me.LabelX1.AutoSize = True
    Me.LabelX1.BackColor = System.Drawing.Color.Transparent
    Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.LabelX1.Location = New System.Drawing.Point(3, 39)
    Me.LabelX1.Name = "LabelX1"
    Me.LabelX1.Size = New System.Drawing.Size(54, 18)
    Me.LabelX1.Symbol = ChrW(&HF0DA)
    Me.LabelX1.SymbolSize = 10.0!
    Me.LabelX1.TabIndex = 94
    Me.LabelX1.Text = "기간"
    '
    'GroupBox2
    '
    Me.GroupBox2.Controls.Add(Me.TextBoxX4)
    Me.GroupBox2.Controls.Add(Me.TextBoxX3)
    Me.GroupBox2.Controls.Add(Me.TextBoxX2)
    Me.GroupBox2.Controls.Add(Me.TextBoxX1)
    Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.GroupBox2.Location = New System.Drawing.Point(0, 685)
    Me.GroupBox2.Name = "GroupBox2"
    Me.GroupBox2.Size = New System.Drawing.Size(1250, 44)
    Me.GroupBox2.TabIndex = 185
    Me.GroupBox2.TabStop = False
    Me.GroupBox2.Text = "안내"
    '
    'TextBoxX4
    '
    Me.TextBoxX4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
    '
    '
    '
    Me.TextBoxX4.Border.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
    Me.TextBoxX4.Border.BorderBottomWidth = 1
    Me.TextBoxX4.Border.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarCaptionBackground
    Me.TextBoxX4.Border.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
    Me.TextBoxX4.Border.BorderLeftWidth = 1
    Me.TextBoxX4.Border.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
    Me.TextBoxX4.Border.BorderRightWidth = 1
    Me.TextBoxX4.Border.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
    Me.TextBoxX4.Border.BorderTopWidth = 1
    Me.TextBoxX4.Border.Class = "TextBoxBorder"
    Me.TextBoxX4.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.TextBoxX4.Location = New System.Drawing.Point(1028, 19)
    Me.TextBoxX4.Name = "TextBoxX4"
    Me.TextBoxX4.PreventEnterBeep = True
    Me.TextBoxX4.ReadOnly = True
    Me.TextBoxX4.Size = New System.Drawing.Size(43, 21)
    Me.TextBoxX4.TabIndex = 7
    Me.TextBoxX4.Text = "퇴원약"
    '
    'TextBoxX3
    '
    Me.TextBoxX3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    '
    '
    '
    Me.TextBoxX3.Border.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
    Me.TextBoxX3.Border.BorderBottomWidth = 1
    Me.TextBoxX3.Border.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarCaptionBackground
    Me.TextBoxX3.Border.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
    Me.TextBoxX3.Border.BorderLeftWidth = 1
    Me.TextBoxX3.Border.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
    Me.TextBoxX3.Border.BorderRightWidth = 1
    Me.TextBoxX3.Border.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
    Me.TextBoxX3.Border.BorderTopWidth = 1
    Me.TextBoxX3.Border.Class = "TextBoxBorder"
    Me.TextBoxX3.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.TextBoxX3.Location = New System.Drawing.Point(943, 19)
    Me.TextBoxX3.Name = "TextBoxX3"
    Me.TextBoxX3.PreventEnterBeep = True
    Me.TextBoxX3.ReadOnly = True
    Me.TextBoxX3.Size = New System.Drawing.Size(82, 21)
    Me.TextBoxX3.TabIndex = 6
    Me.TextBoxX3.Text = "상병기호누락"
    '
    'TextBoxX2
    '
    Me.TextBoxX2.BackColor = System.Drawing.Color.White
    '
    '
    '
    Me.TextBoxX2.Border.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
    Me.TextBoxX2.Border.BorderBottomWidth = 1
    Me.TextBoxX2.Border.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarCaptionBackground
    Me.TextBoxX2.Border.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
    Me.TextBoxX2.Border.BorderLeftWidth = 1
    Me.TextBoxX2.Border.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
    Me.TextBoxX2.Border.BorderRightWidth = 1
    Me.TextBoxX2.Border.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
    Me.TextBoxX2.Border.BorderTopWidth = 1
    Me.TextBoxX2.Border.Class = "TextBoxBorder"
    Me.TextBoxX2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.TextBoxX2.Location = New System.Drawing.Point(582, 19)
    Me.TextBoxX2.Name = "TextBoxX2"
    Me.TextBoxX2.PreventEnterBeep = True
    Me.TextBoxX2.ReadOnly = True
    Me.TextBoxX2.Size = New System.Drawing.Size(358, 21)
    Me.TextBoxX2.TabIndex = 5
    Me.TextBoxX2.Text = "일반관리대상 : 처방전 별 조제한 달의 다음달 10일까지 투약보고"
    '
    'TextBoxX1
    '
    Me.TextBoxX1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
    '
    '
    '
    Me.TextBoxX1.Border.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
    Me.TextBoxX1.Border.BorderBottomWidth = 1
    Me.TextBoxX1.Border.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarCaptionBackground
    Me.TextBoxX1.Border.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
    Me.TextBoxX1.Border.BorderLeftWidth = 1
    Me.TextBoxX1.Border.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
    Me.TextBoxX1.Border.BorderRightWidth = 1
    Me.TextBoxX1.Border.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
    Me.TextBoxX1.Border.BorderTopWidth = 1
    Me.TextBoxX1.Border.Class = "TextBoxBorder"
    Me.TextBoxX1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.TextBoxX1.Location = New System.Drawing.Point(6, 19)
    Me.TextBoxX1.Name = "TextBoxX1"
    Me.TextBoxX1.PreventEnterBeep = True
    Me.TextBoxX1.ReadOnly = True
    Me.TextBoxX1.Size = New System.Drawing.Size(570, 21)
    Me.TextBoxX1.TabIndex = 4
    Me.TextBoxX1.Text = "중점관리대상 : 처방전 별 조제일로부터 7일 이내 투약보고 ★ 투약 당일, 토, 일요일, 법적공휴일 제외 ★"
    '
    'Bar
    '
    '
    '
    '
    Me.Bar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.Bar.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.Bar.Location = New System.Drawing.Point(0, 662)
    Me.Bar.Name = "Bar"
    Me.Bar.Size = New System.Drawing.Size(1250, 23)
    Me.Bar.TabIndex = 193
    Me.Bar.TextVisible = True
    Me.Bar.Visible = False
    '
    'sprList
    '
    Me.sprList.AccessibleDescription = "sprList, 미처리, Row 0, Column 0"
    Me.sprList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.sprList.Dock = System.Windows.Forms.DockStyle.Fill
    Me.sprList.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
    Me.sprList.Location = New System.Drawing.Point(0, 95)
    Me.sprList.Name = "sprList"
    Me.sprList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprList_Sheet1, Me.sprList_Sheet2})
    Me.sprList.Size = New System.Drawing.Size(1250, 567)
    Me.sprList.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
    Me.sprList.TabIndex = 194
    '
    'sprList_Sheet1
    '
    Me.sprList_Sheet1.Reset()
    Me.sprList_Sheet1.SheetName = "미처리"
    '  Formulas and custom names must be loaded with R1C1 reference style
    Me.sprList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
    Me.sprList_Sheet1.ColumnCount = 18
    Me.sprList_Sheet1.RowCount = 1
    Me.sprList_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
    Me.sprList_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
    Me.sprList_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
    Me.sprList_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
    Me.sprList_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
    Me.sprList_Sheet1.ColumnFooter.DefaultStyle.Locked = False
    Me.sprList_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
    Me.sprList_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
    Me.sprList_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
    Me.sprList_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
    Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
    Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
    Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
    Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
    Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
    Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
    Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
    Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "C"
    Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "일자"
    Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "차트번호"
    Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "수진자명"
    Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "유형"
    Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "진료실"
    Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "처방전발급번호"
    Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "병동"
    Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "약수가코드"
    Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "전산코드"
    Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 10).Value = "명칭"
    Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 11).Value = "매칭"
    Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 12).Value = "일회" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "투약량"
    Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 13).Value = "일투"
    Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 14).Value = "D"
    Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 15).Value = "총투"
    Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 16).Value = " "
    Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 17).Value = "식별번호여부"
    Me.sprList_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
    Me.sprList_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
    Me.sprList_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
    Me.sprList_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
    Me.sprList_Sheet1.ColumnHeader.DefaultStyle.Locked = False
    Me.sprList_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
    Me.sprList_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
    Me.sprList_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
    Me.sprList_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
    Me.sprList_Sheet1.ColumnHeader.Rows.Get(0).Height = 30.0!
    Me.sprList_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
    Me.sprList_Sheet1.Columns.Get(0).Label = "C"
    Me.sprList_Sheet1.Columns.Get(0).Locked = False
    Me.sprList_Sheet1.Columns.Get(0).Tag = "C"
    Me.sprList_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
    Me.sprList_Sheet1.Columns.Get(0).Width = 20.0!
    Me.sprList_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
    Me.sprList_Sheet1.Columns.Get(1).Label = "일자"
    Me.sprList_Sheet1.Columns.Get(1).Locked = True
    Me.sprList_Sheet1.Columns.Get(1).Tag = "일자"
    Me.sprList_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
    Me.sprList_Sheet1.Columns.Get(1).Width = 75.0!
    Me.sprList_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
    Me.sprList_Sheet1.Columns.Get(2).Label = "차트번호"
    Me.sprList_Sheet1.Columns.Get(2).Locked = True
    Me.sprList_Sheet1.Columns.Get(2).Tag = "차트번호"
    Me.sprList_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
    Me.sprList_Sheet1.Columns.Get(2).Width = 65.0!
    Me.sprList_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
    Me.sprList_Sheet1.Columns.Get(3).Label = "수진자명"
    Me.sprList_Sheet1.Columns.Get(3).Locked = True
    Me.sprList_Sheet1.Columns.Get(3).Tag = "수진자명"
    Me.sprList_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
    Me.sprList_Sheet1.Columns.Get(3).Width = 70.0!
    Me.sprList_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
    Me.sprList_Sheet1.Columns.Get(4).Label = "유형"
    Me.sprList_Sheet1.Columns.Get(4).Locked = True
    Me.sprList_Sheet1.Columns.Get(4).Tag = "유형"
    Me.sprList_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
    Me.sprList_Sheet1.Columns.Get(4).Width = 30.0!
    Me.sprList_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
    Me.sprList_Sheet1.Columns.Get(5).Label = "진료실"
    Me.sprList_Sheet1.Columns.Get(5).Locked = True
    Me.sprList_Sheet1.Columns.Get(5).Tag = "진료실"
    Me.sprList_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
    Me.sprList_Sheet1.Columns.Get(5).Width = 45.0!
    Me.sprList_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
    Me.sprList_Sheet1.Columns.Get(6).Label = "처방전발급번호"
    Me.sprList_Sheet1.Columns.Get(6).Locked = True
    Me.sprList_Sheet1.Columns.Get(6).Tag = "처방전발급번호"
    Me.sprList_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
    Me.sprList_Sheet1.Columns.Get(6).Width = 100.0!
    Me.sprList_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
    Me.sprList_Sheet1.Columns.Get(7).Label = "병동"
    Me.sprList_Sheet1.Columns.Get(7).Locked = True
    Me.sprList_Sheet1.Columns.Get(7).Tag = "병동"
    Me.sprList_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
    Me.sprList_Sheet1.Columns.Get(7).Width = 80.0!
    Me.sprList_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
    Me.sprList_Sheet1.Columns.Get(8).Label = "약수가코드"
    Me.sprList_Sheet1.Columns.Get(8).Locked = True
    Me.sprList_Sheet1.Columns.Get(8).Tag = "약수가코드"
    Me.sprList_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
    Me.sprList_Sheet1.Columns.Get(8).Width = 75.0!
    Me.sprList_Sheet1.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
    Me.sprList_Sheet1.Columns.Get(9).Label = "전산코드"
    Me.sprList_Sheet1.Columns.Get(9).Locked = True
    Me.sprList_Sheet1.Columns.Get(9).Tag = "전산코드"
    Me.sprList_Sheet1.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
    Me.sprList_Sheet1.Columns.Get(9).Width = 75.0!
    Me.sprList_Sheet1.Columns.Get(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
    Me.sprList_Sheet1.Columns.Get(10).Label = "명칭"
    Me.sprList_Sheet1.Columns.Get(10).Locked = True
    Me.sprList_Sheet1.Columns.Get(10).Tag = "명칭"
    Me.sprList_Sheet1.Columns.Get(10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
    Me.sprList_Sheet1.Columns.Get(10).Width = 320.0!
    Me.sprList_Sheet1.Columns.Get(11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
    Me.sprList_Sheet1.Columns.Get(11).Label = "매칭"
    Me.sprList_Sheet1.Columns.Get(11).Locked = True
    Me.sprList_Sheet1.Columns.Get(11).Tag = "매칭"
    Me.sprList_Sheet1.Columns.Get(11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
    Me.sprList_Sheet1.Columns.Get(11).Width = 40.0!
    Me.sprList_Sheet1.Columns.Get(12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
    Me.sprList_Sheet1.Columns.Get(12).Label = "일회" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "투약량"
    Me.sprList_Sheet1.Columns.Get(12).Locked = True
    Me.sprList_Sheet1.Columns.Get(12).Tag = "일회투약량"
    Me.sprList_Sheet1.Columns.Get(12).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
    Me.sprList_Sheet1.Columns.Get(12).Width = 50.0!
    Me.sprList_Sheet1.Columns.Get(13).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
    Me.sprList_Sheet1.Columns.Get(13).Label = "일투"
    Me.sprList_Sheet1.Columns.Get(13).Locked = True
    Me.sprList_Sheet1.Columns.Get(13).Tag = "일투"
    Me.sprList_Sheet1.Columns.Get(13).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
    Me.sprList_Sheet1.Columns.Get(13).Width = 50.0!
    Me.sprList_Sheet1.Columns.Get(14).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
    Me.sprList_Sheet1.Columns.Get(14).Label = "D"
    Me.sprList_Sheet1.Columns.Get(14).Locked = True
    Me.sprList_Sheet1.Columns.Get(14).Tag = "D"
    Me.sprList_Sheet1.Columns.Get(14).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
    Me.sprList_Sheet1.Columns.Get(14).Width = 25.0!
    Me.sprList_Sheet1.Columns.Get(15).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
    Me.sprList_Sheet1.Columns.Get(15).Label = "총투"
    Me.sprList_Sheet1.Columns.Get(15).Locked = True
    Me.sprList_Sheet1.Columns.Get(15).Tag = "총투"
    Me.sprList_Sheet1.Columns.Get(15).Width = 25.0!
    Me.sprList_Sheet1.Columns.Get(16).Label = " "
    Me.sprList_Sheet1.Columns.Get(16).Locked = True
    Me.sprList_Sheet1.Columns.Get(16).Tag = "신규"
    Me.sprList_Sheet1.Columns.Get(16).Width = 50.0!
    Me.sprList_Sheet1.Columns.Get(17).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
    Me.sprList_Sheet1.Columns.Get(17).Label = "식별번호여부"
    Me.sprList_Sheet1.Columns.Get(17).Tag = "식별번호"
    Me.sprList_Sheet1.Columns.Get(17).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
    Me.sprList_Sheet1.Columns.Get(17).Width = 57.0!
    Me.sprList_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
    Me.sprList_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
    Me.sprList_Sheet1.DefaultStyle.Locked = False
    Me.sprList_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
    Me.sprList_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
    Me.sprList_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
    Me.sprList_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
    Me.sprList_Sheet1.FilterBar.DefaultStyle.Locked = False
    Me.sprList_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
    Me.sprList_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
    Me.sprList_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
    Me.sprList_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
    Me.sprList_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
    Me.sprList_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
    Me.sprList_Sheet1.FilterBarHeaderStyle.Locked = False
    Me.sprList_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
    Me.sprList_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
    Me.sprList_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
    Me.sprList_Sheet1.HorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Flat, System.Drawing.Color.LightGray, System.Drawing.SystemColors.ControlLightLight, System.Drawing.SystemColors.ControlDark, 0)
    Me.sprList_Sheet1.Protect = True
    Me.sprList_Sheet1.RowHeader.Columns.Default.Resizable = False
    Me.sprList_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
    Me.sprList_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
    Me.sprList_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
    Me.sprList_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
    Me.sprList_Sheet1.RowHeader.DefaultStyle.Locked = False
    Me.sprList_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
    Me.sprList_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
    Me.sprList_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
    Me.sprList_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
    Me.sprList_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
    Me.sprList_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
    Me.sprList_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
    Me.sprList_Sheet1.SheetCornerStyle.Locked = False
    Me.sprList_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
    Me.sprList_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
    Me.sprList_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
    Me.sprList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
    '
    'sprList_Sheet2
    '
    Me.sprList_Sheet2.Reset()
    Me.sprList_Sheet2.SheetName = "완료"
    '  Formulas and custom names must be loaded with R1C1 reference style
    Me.sprList_Sheet2.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
    Me.sprList_Sheet2.ColumnCount = 22
    Me.sprList_Sheet2.RowCount = 1
    Me.sprList_Sheet2.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
    Me.sprList_Sheet2.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
    Me.sprList_Sheet2.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
    Me.sprList_Sheet2.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
    Me.sprList_Sheet2.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
    Me.sprList_Sheet2.ColumnFooter.DefaultStyle.Locked = False
    Me.sprList_Sheet2.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
    Me.sprList_Sheet2.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
    Me.sprList_Sheet2.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
    Me.sprList_Sheet2.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
    Me.sprList_Sheet2.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
    Me.sprList_Sheet2.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
    Me.sprList_Sheet2.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
    Me.sprList_Sheet2.ColumnFooterSheetCornerStyle.Locked = False
    Me.sprList_Sheet2.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
    Me.sprList_Sheet2.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
    Me.sprList_Sheet2.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
    Me.sprList_Sheet2.ColumnHeader.Cells.Get(0, 0).Value = "일자"
    Me.sprList_Sheet2.ColumnHeader.Cells.Get(0, 1).Value = "차트번호"
    Me.sprList_Sheet2.ColumnHeader.Cells.Get(0, 2).Value = "수진자명"
    Me.sprList_Sheet2.ColumnHeader.Cells.Get(0, 3).Value = "진료실"
    Me.sprList_Sheet2.ColumnHeader.Cells.Get(0, 4).Value = "처방전발급번호"
    Me.sprList_Sheet2.ColumnHeader.Cells.Get(0, 5).Value = "제품코드"
    Me.sprList_Sheet2.ColumnHeader.Cells.Get(0, 6).Value = "제조번호"
    Me.sprList_Sheet2.ColumnHeader.Cells.Get(0, 7).Value = "일련번호"
    Me.sprList_Sheet2.ColumnHeader.Cells.Get(0, 8).Value = "명칭"
    Me.sprList_Sheet2.ColumnHeader.Cells.Get(0, 9).Value = "일회" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "투약량"
    Me.sprList_Sheet2.ColumnHeader.Cells.Get(0, 10).Value = "일투"
    Me.sprList_Sheet2.ColumnHeader.Cells.Get(0, 11).Value = "D"
    Me.sprList_Sheet2.ColumnHeader.Cells.Get(0, 12).Value = "총투"
    Me.sprList_Sheet2.ColumnHeader.Cells.Get(0, 13).Value = "사용량"
    Me.sprList_Sheet2.ColumnHeader.Cells.Get(0, 14).Value = "사용후" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "폐기량"
    Me.sprList_Sheet2.ColumnHeader.Cells.Get(0, 15).Value = "투약" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "수량"
    Me.sprList_Sheet2.ColumnHeader.Cells.Get(0, 16).Value = " "
    Me.sprList_Sheet2.ColumnHeader.Cells.Get(0, 17).Value = " "
    Me.sprList_Sheet2.ColumnHeader.Cells.Get(0, 18).Value = "상병"
    Me.sprList_Sheet2.ColumnHeader.Cells.Get(0, 19).Value = "병동"
    Me.sprList_Sheet2.ColumnHeader.Cells.Get(0, 20).Value = "사용자보고식별번호"
    Me.sprList_Sheet2.ColumnHeader.Cells.Get(0, 21).Value = "사용자보고라인식별번호"
    Me.sprList_Sheet2.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
    Me.sprList_Sheet2.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
    Me.sprList_Sheet2.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
    Me.sprList_Sheet2.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
    Me.sprList_Sheet2.ColumnHeader.DefaultStyle.Locked = False
    Me.sprList_Sheet2.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
    Me.sprList_Sheet2.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
    Me.sprList_Sheet2.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
    Me.sprList_Sheet2.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
    Me.sprList_Sheet2.ColumnHeader.Rows.Get(0).Height = 29.0!
    TextCellType1.ReadOnly = True
    Me.sprList_Sheet2.Columns.Get(0).CellType = TextCellType1
    Me.sprList_Sheet2.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
    Me.sprList_Sheet2.Columns.Get(0).Label = "일자"
    Me.sprList_Sheet2.Columns.Get(0).Tag = "일자"
    Me.sprList_Sheet2.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
    Me.sprList_Sheet2.Columns.Get(0).Width = 75.0!
    TextCellType2.ReadOnly = True
    Me.sprList_Sheet2.Columns.Get(1).CellType = TextCellType2
    Me.sprList_Sheet2.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
    Me.sprList_Sheet2.Columns.Get(1).Label = "차트번호"
    Me.sprList_Sheet2.Columns.Get(1).Tag = "차트번호"
    Me.sprList_Sheet2.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
    Me.sprList_Sheet2.Columns.Get(1).Width = 65.0!
    TextCellType3.ReadOnly = True
    Me.sprList_Sheet2.Columns.Get(2).CellType = TextCellType3
    Me.sprList_Sheet2.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
    Me.sprList_Sheet2.Columns.Get(2).Label = "수진자명"
    Me.sprList_Sheet2.Columns.Get(2).Tag = "수진자명"
    Me.sprList_Sheet2.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
    Me.sprList_Sheet2.Columns.Get(2).Width = 65.0!
    TextCellType4.ReadOnly = True
    Me.sprList_Sheet2.Columns.Get(3).CellType = TextCellType4
    Me.sprList_Sheet2.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
    Me.sprList_Sheet2.Columns.Get(3).Label = "진료실"
    Me.sprList_Sheet2.Columns.Get(3).Tag = "진료실"
    Me.sprList_Sheet2.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
    Me.sprList_Sheet2.Columns.Get(3).Width = 45.0!
    TextCellType5.ReadOnly = True
    Me.sprList_Sheet2.Columns.Get(4).CellType = TextCellType5
    Me.sprList_Sheet2.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
    Me.sprList_Sheet2.Columns.Get(4).Label = "처방전발급번호"
    Me.sprList_Sheet2.Columns.Get(4).Tag = "처방전발급번호"
    Me.sprList_Sheet2.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
    Me.sprList_Sheet2.Columns.Get(4).Width = 100.0!
    TextCellType6.ReadOnly = True
    Me.sprList_Sheet2.Columns.Get(5).CellType = TextCellType6
    Me.sprList_Sheet2.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
    Me.sprList_Sheet2.Columns.Get(5).Label = "제품코드"
    Me.sprList_Sheet2.Columns.Get(5).Tag = "제품코드"
    Me.sprList_Sheet2.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
    Me.sprList_Sheet2.Columns.Get(5).Width = 90.0!
    TextCellType7.ReadOnly = True
    Me.sprList_Sheet2.Columns.Get(6).CellType = TextCellType7
    Me.sprList_Sheet2.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
    Me.sprList_Sheet2.Columns.Get(6).Label = "제조번호"
    Me.sprList_Sheet2.Columns.Get(6).Tag = "제조번호"
    Me.sprList_Sheet2.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
    TextCellType8.ReadOnly = True
    Me.sprList_Sheet2.Columns.Get(7).CellType = TextCellType8
    Me.sprList_Sheet2.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
    Me.sprList_Sheet2.Columns.Get(7).Label = "일련번호"
    Me.sprList_Sheet2.Columns.Get(7).Tag = "일련번호"
    Me.sprList_Sheet2.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
    TextCellType9.ReadOnly = True
    Me.sprList_Sheet2.Columns.Get(8).CellType = TextCellType9
    Me.sprList_Sheet2.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
    Me.sprList_Sheet2.Columns.Get(8).Label = "명칭"
    Me.sprList_Sheet2.Columns.Get(8).Tag = "명칭"
    Me.sprList_Sheet2.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
    Me.sprList_Sheet2.Columns.Get(8).Width = 258.0!
    TextCellType10.ReadOnly = True
    Me.sprList_Sheet2.Columns.Get(9).CellType = TextCellType10
    Me.sprList_Sheet2.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
    Me.sprList_Sheet2.Columns.Get(9).Label = "일회" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "투약량"
    Me.sprList_Sheet2.Columns.Get(9).Tag = "일회투약량"
    Me.sprList_Sheet2.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
    Me.sprList_Sheet2.Columns.Get(9).Width = 45.0!
    TextCellType11.ReadOnly = True
    Me.sprList_Sheet2.Columns.Get(10).CellType = TextCellType11
    Me.sprList_Sheet2.Columns.Get(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
    Me.sprList_Sheet2.Columns.Get(10).Label = "일투"
    Me.sprList_Sheet2.Columns.Get(10).Tag = "일투"
    Me.sprList_Sheet2.Columns.Get(10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
    Me.sprList_Sheet2.Columns.Get(10).Width = 45.0!
    TextCellType12.ReadOnly = True
    Me.sprList_Sheet2.Columns.Get(11).CellType = TextCellType12
    Me.sprList_Sheet2.Columns.Get(11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
    Me.sprList_Sheet2.Columns.Get(11).Label = "D"
    Me.sprList_Sheet2.Columns.Get(11).Tag = "D"
    Me.sprList_Sheet2.Columns.Get(11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
    Me.sprList_Sheet2.Columns.Get(11).Width = 25.0!
    TextCellType13.ReadOnly = True
    Me.sprList_Sheet2.Columns.Get(12).CellType = TextCellType13
    Me.sprList_Sheet2.Columns.Get(12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
    Me.sprList_Sheet2.Columns.Get(12).Label = "총투"
    Me.sprList_Sheet2.Columns.Get(12).Tag = "총투"
    Me.sprList_Sheet2.Columns.Get(12).Width = 25.0!
    Me.sprList_Sheet2.Columns.Get(13).BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(255, Byte), Integer))
    TextCellType14.ReadOnly = True
    Me.sprList_Sheet2.Columns.Get(13).CellType = TextCellType14
    Me.sprList_Sheet2.Columns.Get(13).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
    Me.sprList_Sheet2.Columns.Get(13).Label = "사용량"
    Me.sprList_Sheet2.Columns.Get(13).Tag = "사용량"
    Me.sprList_Sheet2.Columns.Get(13).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
    Me.sprList_Sheet2.Columns.Get(13).Width = 45.0!
    Me.sprList_Sheet2.Columns.Get(14).BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(255, Byte), Integer))
    TextCellType15.ReadOnly = True
    Me.sprList_Sheet2.Columns.Get(14).CellType = TextCellType15
    Me.sprList_Sheet2.Columns.Get(14).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
    Me.sprList_Sheet2.Columns.Get(14).Label = "사용후" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "폐기량"
    Me.sprList_Sheet2.Columns.Get(14).Tag = "사용후폐기량"
    Me.sprList_Sheet2.Columns.Get(14).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
    Me.sprList_Sheet2.Columns.Get(14).Width = 45.0!
    Me.sprList_Sheet2.Columns.Get(15).BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(255, Byte), Integer))
    TextCellType16.ReadOnly = True
    Me.sprList_Sheet2.Columns.Get(15).CellType = TextCellType16
    Me.sprList_Sheet2.Columns.Get(15).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
    Me.sprList_Sheet2.Columns.Get(15).Label = "투약" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "수량"
    Me.sprList_Sheet2.Columns.Get(15).Tag = "투약수량"
    Me.sprList_Sheet2.Columns.Get(15).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
    Me.sprList_Sheet2.Columns.Get(15).Width = 45.0!
    Me.sprList_Sheet2.Columns.Get(16).Label = " "
    Me.sprList_Sheet2.Columns.Get(16).Tag = "변경"
    Me.sprList_Sheet2.Columns.Get(16).Width = 50.0!
    Me.sprList_Sheet2.Columns.Get(17).Label = " "
    Me.sprList_Sheet2.Columns.Get(17).Tag = "취소"
    Me.sprList_Sheet2.Columns.Get(17).Width = 50.0!
    TextCellType17.ReadOnly = True
    Me.sprList_Sheet2.Columns.Get(18).CellType = TextCellType17
    Me.sprList_Sheet2.Columns.Get(18).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
    Me.sprList_Sheet2.Columns.Get(18).Label = "상병"
    Me.sprList_Sheet2.Columns.Get(18).Tag = "상병"
    Me.sprList_Sheet2.Columns.Get(18).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
    TextCellType18.ReadOnly = True
    Me.sprList_Sheet2.Columns.Get(19).CellType = TextCellType18
    Me.sprList_Sheet2.Columns.Get(19).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
    Me.sprList_Sheet2.Columns.Get(19).Label = "병동"
    Me.sprList_Sheet2.Columns.Get(19).Tag = "병동"
    Me.sprList_Sheet2.Columns.Get(19).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
    Me.sprList_Sheet2.Columns.Get(19).Width = 80.0!
    TextCellType19.ReadOnly = True
    Me.sprList_Sheet2.Columns.Get(20).CellType = TextCellType19
    Me.sprList_Sheet2.Columns.Get(20).Label = "사용자보고식별번호"
    Me.sprList_Sheet2.Columns.Get(20).Tag = "사용자보고식별번호"
    Me.sprList_Sheet2.Columns.Get(20).Width = 140.0!
    TextCellType20.ReadOnly = True
    Me.sprList_Sheet2.Columns.Get(21).CellType = TextCellType20
    Me.sprList_Sheet2.Columns.Get(21).Label = "사용자보고라인식별번호"
    Me.sprList_Sheet2.Columns.Get(21).Tag = "사용자보고라인식별번호"
    Me.sprList_Sheet2.Columns.Get(21).Width = 140.0!
    Me.sprList_Sheet2.DefaultStyle.BackColor = System.Drawing.Color.Empty
    Me.sprList_Sheet2.DefaultStyle.ForeColor = System.Drawing.Color.Empty
    Me.sprList_Sheet2.DefaultStyle.Locked = False
    Me.sprList_Sheet2.DefaultStyle.Parent = "DataAreaDefault"
    Me.sprList_Sheet2.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
    Me.sprList_Sheet2.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
    Me.sprList_Sheet2.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
    Me.sprList_Sheet2.FilterBar.DefaultStyle.Locked = False
    Me.sprList_Sheet2.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
    Me.sprList_Sheet2.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
    Me.sprList_Sheet2.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
    Me.sprList_Sheet2.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
    Me.sprList_Sheet2.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
    Me.sprList_Sheet2.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
    Me.sprList_Sheet2.FilterBarHeaderStyle.Locked = False
    Me.sprList_Sheet2.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
    Me.sprList_Sheet2.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
    Me.sprList_Sheet2.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
    Me.sprList_Sheet2.HorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None)
    Me.sprList_Sheet2.Protect = True
    Me.sprList_Sheet2.RowHeader.Columns.Default.Resizable = False
    Me.sprList_Sheet2.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
    Me.sprList_Sheet2.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
    Me.sprList_Sheet2.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
    Me.sprList_Sheet2.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
    Me.sprList_Sheet2.RowHeader.DefaultStyle.Locked = False
    Me.sprList_Sheet2.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
    Me.sprList_Sheet2.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
    Me.sprList_Sheet2.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
    Me.sprList_Sheet2.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
    Me.sprList_Sheet2.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
    Me.sprList_Sheet2.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
    Me.sprList_Sheet2.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
    Me.sprList_Sheet2.SheetCornerStyle.Locked = False
    Me.sprList_Sheet2.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
    Me.sprList_Sheet2.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
    Me.sprList_Sheet2.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
    Me.sprList_Sheet2.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
    '
    'frmToyakList
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(245, Byte), Integer))
    Me.ClientSize = New System.Drawing.Size(1250, 729)
    Me.Controls.Add(Me.sprList)
    Me.Controls.Add(Me.Bar)
    Me.Controls.Add(Me.GroupBox2)
    Me.Controls.Add(Me.PanelEx1)
    Me.Controls.Add(Me.pnlTop)
    Me.DoubleBuffered = True
    Me.EnableGlass = False
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "frmToyakList"
    Me.Text = "마약류통합관리시스템 투약보고관리"
    Me.pnlTop.ResumeLayout(False)
    Me.PanelEx1.ResumeLayout(False)
    Me.PanelEx1.PerformLayout()
    Me.GroupBox3.ResumeLayout(False)
    Me.GroupBox3.PerformLayout()
    Me.GroupBox1.ResumeLayout(False)
    Me.GroupBox1.PerformLayout()
    CType(Me.EndDatePicker, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.StartDatePicker, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBox2.ResumeLayout(False)
    CType(Me.sprList, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.sprList_Sheet2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub

End Class
