Partial Class frmSearchStock
    Inherits DevComponents.DotNetBar.OfficeForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim CustomSkin1 As FarPoint.Win.Spread.SpreadSkin = New FarPoint.Win.Spread.SpreadSkin()
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim NamedStyle1 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderFlatOffice2016White")
        Dim FlatColumnHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim NamedStyle2 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarFlatOffice2016White")
        Dim FilterBarCellType1 As FarPoint.Win.Spread.CellType.FilterBarCellType = New FarPoint.Win.Spread.CellType.FilterBarCellType()
        Dim NamedStyle3 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarHeaderFlatOffice2016White")
        Dim FlatFilterBarHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim NamedStyle4 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnFooterFlatOffice2016White")
        Dim FlatColumnFooterRenderer1 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim NamedStyle5 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderFlatOffice2016White")
        Dim FlatRowHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim NamedStyle6 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerHeaderFlatOffice2016White")
        Dim FlatCornerHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer()
        Dim NamedStyle7 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim GeneralCellType1 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Dim NamedStyle8 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnFooterFlatOffice2016White")
        Dim NamedStyle9 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderFlatOffice2016White")
        Dim NamedStyle10 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerHeaderFlatOffice2016White")
        Dim NamedStyle11 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim NamedStyle12 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarFlatOffice2016White")
        Dim NamedStyle13 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarHeaderFlatOffice2016White")
        Dim FlatFocusIndicatorRenderer1 As FarPoint.Win.Spread.FlatFocusIndicatorRenderer = New FarPoint.Win.Spread.FlatFocusIndicatorRenderer(2, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.White)
        Dim FlatInterfaceRenderer1 As FarPoint.Win.Spread.FlatInterfaceRenderer = New FarPoint.Win.Spread.FlatInterfaceRenderer()
        Dim NamedStyle14 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderFlatOffice2016White")
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim StatusBarSkin1 As FarPoint.Win.Spread.StatusBarSkin = New FarPoint.Win.Spread.StatusBarSkin()
        Dim FlatScrollBarRenderer3 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorder1 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(0, FarPoint.Win.ComplexBorderSideStyle)), False, False)
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim FlatScrollBarRenderer4 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim NamedStyle15 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderFlatOffice2016White")
        Dim FlatColumnHeaderRenderer2 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim NamedStyle16 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarFlatOffice2016White")
        Dim FilterBarCellType2 As FarPoint.Win.Spread.CellType.FilterBarCellType = New FarPoint.Win.Spread.CellType.FilterBarCellType()
        Dim NamedStyle17 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarHeaderFlatOffice2016White")
        Dim FlatFilterBarHeaderRenderer2 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim NamedStyle18 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnFooterFlatOffice2016White")
        Dim FlatColumnFooterRenderer2 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim NamedStyle19 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderFlatOffice2016White")
        Dim FlatRowHeaderRenderer2 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim NamedStyle20 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerHeaderFlatOffice2016White")
        Dim FlatCornerHeaderRenderer2 As FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer()
        Dim NamedStyle21 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim GeneralCellType2 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Dim FlatScrollBarRenderer5 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim TextCellType6 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType7 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType8 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSearchStock))
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.pnlStorage = New System.Windows.Forms.Panel()
        Me.cmbStorage = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.btnSearch = New DevComponents.DotNetBar.ButtonX()
        Me.btnCancel = New DevComponents.DotNetBar.ButtonX()
        Me.btnPrint = New DevComponents.DotNetBar.ButtonX()
        Me.btnPrint_landScape = New DevComponents.DotNetBar.ButtonX()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.dtiEymd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.dtiSymd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.txtProductCode = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.pnlTop2 = New DevComponents.DotNetBar.PanelEx()
        Me.chkAllStock = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.txtMyung = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.txtilNO = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.txtJejono = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.ctms = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.재고변경 = New System.Windows.Forms.ToolStripMenuItem()
        Me.투약예정 = New System.Windows.Forms.ToolStripMenuItem()
        Me.sTab = New DevComponents.DotNetBar.SuperTabControl()
        Me.SuperTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.pnlWonneYmd = New System.Windows.Forms.Panel()
        Me.pnlNimsYmd = New System.Windows.Forms.Panel()
        Me.chkPastYmd = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.dtiYmd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.sprList = New FarPoint.Win.Spread.FpSpread()
        Me.sprList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.Bar = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.stabiJego = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel2 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.sprListToBe = New FarPoint.Win.Spread.FpSpread()
        Me.sprListToBe_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.lblGubun = New DevComponents.DotNetBar.LabelX()
        Me.lblGigan = New DevComponents.DotNetBar.LabelX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.chkShowAll = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.cmbWard = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.txtMyung1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.txtYcode1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.sTabiLater = New DevComponents.DotNetBar.SuperTabItem()
        Me.pnlTop.SuspendLayout()
        Me.pnlStorage.SuspendLayout()
        CType(Me.dtiEymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtiSymd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop2.SuspendLayout()
        Me.ctms.SuspendLayout()
        CType(Me.sTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sTab.SuspendLayout()
        Me.SuperTabControlPanel1.SuspendLayout()
        Me.pnlWonneYmd.SuspendLayout()
        Me.pnlNimsYmd.SuspendLayout()
        CType(Me.dtiYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuperTabControlPanel2.SuspendLayout()
        CType(Me.sprListToBe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprListToBe_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        Me.SuspendLayout()
        'pnlTop
        Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnlTop.Controls.Add(Me.pnlStorage)
        Me.pnlTop.Controls.Add(Me.btnSearch)
        Me.pnlTop.Controls.Add(Me.btnCancel)
        Me.pnlTop.Controls.Add(Me.btnPrint)
        Me.pnlTop.Controls.Add(Me.btnPrint_landScape)
        Me.pnlTop.Controls.Add(Me.btnExit)
        Me.pnlTop.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1141, 32)
        Me.pnlTop.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlTop.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.pnlTop.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 58
        'pnlStorage
        Me.pnlStorage.Controls.Add(Me.cmbStorage)
        Me.pnlStorage.Controls.Add(Me.LabelX6)
        Me.pnlStorage.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlStorage.Location = New System.Drawing.Point(0, 0)
        Me.pnlStorage.Name = "pnlStorage"
        Me.pnlStorage.Size = New System.Drawing.Size(268, 32)
        Me.pnlStorage.TabIndex = 248
        'cmbStorage
        Me.cmbStorage.DisplayMember = "Text"
        Me.cmbStorage.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbStorage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStorage.FormattingEnabled = True
        Me.cmbStorage.ItemHeight = 16
        Me.cmbStorage.Location = New System.Drawing.Point(67, 5)
        Me.cmbStorage.Name = "cmbStorage"
        Me.cmbStorage.Size = New System.Drawing.Size(195, 22)
        Me.cmbStorage.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.cmbStorage.TabIndex = 125
        'LabelX6
        Me.LabelX6.AutoSize = True
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.LabelX6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX6.Location = New System.Drawing.Point(4, 7)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(70, 19)
        Me.LabelX6.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX6.SymbolSize = 10.0!
        Me.LabelX6.TabIndex = 124
        Me.LabelX6.Text = "저장소"
        'btnSearch
        Me.btnSearch.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSearch.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSearch.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSearch.Location = New System.Drawing.Point(798, 0)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 32)
        Me.btnSearch.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnSearch.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF002)
        Me.btnSearch.SymbolSize = 15.0!
        Me.btnSearch.TabIndex = 247
        Me.btnSearch.Text = "조회"
        'btnCancel
        Me.btnCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnCancel.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnCancel.Location = New System.Drawing.Point(873, 0)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 32)
        Me.btnCancel.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnCancel.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF01E)
        Me.btnCancel.SymbolSize = 15.0!
        Me.btnCancel.TabIndex = 246
        Me.btnCancel.Text = "취소"
        'btnPrint
        Me.btnPrint.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnPrint.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnPrint.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnPrint.Location = New System.Drawing.Point(948, 0)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 32)
        Me.btnPrint.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnPrint.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF016)
        Me.btnPrint.SymbolSize = 15.0!
        Me.btnPrint.TabIndex = 126
        Me.btnPrint.Text = "세로" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "출력"
        Me.btnPrint.TextColor = System.Drawing.Color.Green
        'btnPrint_landScape
        Me.btnPrint_landScape.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnPrint_landScape.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnPrint_landScape.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnPrint_landScape.Location = New System.Drawing.Point(1023, 0)
        Me.btnPrint_landScape.Name = "btnPrint_landScape"
        Me.btnPrint_landScape.Size = New System.Drawing.Size(43, 32)
        Me.btnPrint_landScape.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnPrint_landScape.SymbolSize = 15.0!
        Me.btnPrint_landScape.TabIndex = 249
        Me.btnPrint_landScape.Text = "가로" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "출력"
        Me.btnPrint_landScape.TextColor = System.Drawing.Color.Green
        'btnExit
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExit.Location = New System.Drawing.Point(1066, 0)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 32)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnExit.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF011)
        Me.btnExit.SymbolColor = System.Drawing.Color.Red
        Me.btnExit.SymbolSize = 15.0!
        Me.btnExit.TabIndex = 64
        Me.btnExit.Text = "종료(&X)"
        'dtiEymd
        Me.dtiEymd.AllowEmptyState = False
        Me.dtiEymd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtiEymd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiEymd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtiEymd.ButtonDropDown.Visible = True
        Me.dtiEymd.IsPopupCalendarOpen = False
        Me.dtiEymd.Location = New System.Drawing.Point(202, 6)
        Me.dtiEymd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiEymd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtiEymd.MonthCalendar.ClearButtonVisible = True
        Me.dtiEymd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtiEymd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiEymd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtiEymd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtiEymd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtiEymd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtiEymd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiEymd.MonthCalendar.DisplayMonth = New Date(2018, 9, 1, 0, 0, 0, 0)
        Me.dtiEymd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtiEymd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiEymd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtiEymd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiEymd.MonthCalendar.TodayButtonVisible = True
        Me.dtiEymd.Name = "dtiEymd"
        Me.dtiEymd.Size = New System.Drawing.Size(120, 21)
        Me.dtiEymd.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.dtiEymd.TabIndex = 245
        'dtiSymd
        Me.dtiSymd.AllowEmptyState = False
        Me.dtiSymd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtiSymd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiSymd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtiSymd.ButtonDropDown.Visible = True
        Me.dtiSymd.IsPopupCalendarOpen = False
        Me.dtiSymd.Location = New System.Drawing.Point(76, 6)
        Me.dtiSymd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiSymd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtiSymd.MonthCalendar.ClearButtonVisible = True
        Me.dtiSymd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtiSymd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiSymd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtiSymd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtiSymd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtiSymd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtiSymd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiSymd.MonthCalendar.DisplayMonth = New Date(2018, 9, 1, 0, 0, 0, 0)
        Me.dtiSymd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtiSymd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiSymd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtiSymd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiSymd.MonthCalendar.TodayButtonVisible = True
        Me.dtiSymd.Name = "dtiSymd"
        Me.dtiSymd.Size = New System.Drawing.Size(120, 21)
        Me.dtiSymd.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.dtiSymd.TabIndex = 243
        'LabelX14
        Me.LabelX14.AutoSize = True
        Me.LabelX14.BackColor = System.Drawing.Color.Transparent
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.LabelX14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX14.Location = New System.Drawing.Point(3, 8)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(83, 19)
        Me.LabelX14.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX14.SymbolSize = 10.0!
        Me.LabelX14.TabIndex = 244
        Me.LabelX14.Text = "조회기간"
        'txtProductCode
        Me.txtProductCode.BackColor = System.Drawing.Color.White
        Me.txtProductCode.Border.Class = "TextBoxBorder"
        Me.txtProductCode.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtProductCode.Location = New System.Drawing.Point(308, 7)
        Me.txtProductCode.Name = "txtProductCode"
        Me.txtProductCode.PreventEnterBeep = True
        Me.txtProductCode.Size = New System.Drawing.Size(97, 21)
        Me.txtProductCode.TabIndex = 2
        'LabelX7
        Me.LabelX7.AutoSize = True
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.LabelX7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX7.Location = New System.Drawing.Point(235, 9)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(83, 19)
        Me.LabelX7.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX7.SymbolSize = 10.0!
        Me.LabelX7.TabIndex = 86
        Me.LabelX7.Text = "제품코드"
        'pnlTop2
        Me.pnlTop2.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnlTop2.Controls.Add(Me.chkAllStock)
        Me.pnlTop2.Controls.Add(Me.txtMyung)
        Me.pnlTop2.Controls.Add(Me.LabelX5)
        Me.pnlTop2.Controls.Add(Me.txtilNO)
        Me.pnlTop2.Controls.Add(Me.LabelX3)
        Me.pnlTop2.Controls.Add(Me.txtJejono)
        Me.pnlTop2.Controls.Add(Me.LabelX1)
        Me.pnlTop2.Controls.Add(Me.txtProductCode)
        Me.pnlTop2.Controls.Add(Me.LabelX7)
        Me.pnlTop2.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlTop2.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop2.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop2.Name = "pnlTop2"
        Me.pnlTop2.Size = New System.Drawing.Size(1141, 35)
        Me.pnlTop2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlTop2.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.pnlTop2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlTop2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.pnlTop2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlTop2.Style.GradientAngle = 90
        Me.pnlTop2.TabIndex = 154
        'chkAllStock
        Me.chkAllStock.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAllStock.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkAllStock.Location = New System.Drawing.Point(1036, 5)
        Me.chkAllStock.Name = "chkAllStock"
        Me.chkAllStock.Size = New System.Drawing.Size(102, 23)
        Me.chkAllStock.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.chkAllStock.TabIndex = 125
        Me.chkAllStock.Text = "모든 재고보기"
        'txtMyung
        Me.txtMyung.BackColor = System.Drawing.Color.White
        Me.txtMyung.Border.Class = "TextBoxBorder"
        Me.txtMyung.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMyung.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtMyung.Location = New System.Drawing.Point(83, 7)
        Me.txtMyung.Name = "txtMyung"
        Me.txtMyung.PreventEnterBeep = True
        Me.txtMyung.Size = New System.Drawing.Size(146, 21)
        Me.txtMyung.TabIndex = 3
        'LabelX5
        Me.LabelX5.AutoSize = True
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.LabelX5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX5.Location = New System.Drawing.Point(8, 9)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(83, 19)
        Me.LabelX5.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX5.SymbolSize = 10.0!
        Me.LabelX5.TabIndex = 124
        Me.LabelX5.Text = "제품명칭"
        'txtilNO
        Me.txtilNO.BackColor = System.Drawing.Color.White
        Me.txtilNO.Border.Class = "TextBoxBorder"
        Me.txtilNO.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtilNO.Location = New System.Drawing.Point(660, 7)
        Me.txtilNO.Name = "txtilNO"
        Me.txtilNO.PreventEnterBeep = True
        Me.txtilNO.Size = New System.Drawing.Size(97, 21)
        Me.txtilNO.TabIndex = 5
        'LabelX3
        Me.LabelX3.AutoSize = True
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.LabelX3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX3.Location = New System.Drawing.Point(587, 9)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(83, 19)
        Me.LabelX3.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX3.SymbolSize = 10.0!
        Me.LabelX3.TabIndex = 122
        Me.LabelX3.Text = "일련번호"
        'txtJejono
        Me.txtJejono.BackColor = System.Drawing.Color.White
        Me.txtJejono.Border.Class = "TextBoxBorder"
        Me.txtJejono.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtJejono.Location = New System.Drawing.Point(484, 7)
        Me.txtJejono.Name = "txtJejono"
        Me.txtJejono.PreventEnterBeep = True
        Me.txtJejono.Size = New System.Drawing.Size(97, 21)
        Me.txtJejono.TabIndex = 4
        'LabelX1
        Me.LabelX1.AutoSize = True
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.LabelX1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX1.Location = New System.Drawing.Point(411, 9)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(83, 19)
        Me.LabelX1.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX1.SymbolSize = 10.0!
        Me.LabelX1.TabIndex = 120
        Me.LabelX1.Text = "제조번호"
        'ctms
        Me.ctms.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.재고변경, Me.투약예정})
        Me.ctms.Name = "ctms"
        Me.ctms.Size = New System.Drawing.Size(315, 48)
        '재고변경
        Me.재고변경.Name = "재고변경"
        Me.재고변경.Size = New System.Drawing.Size(314, 22)
        Me.재고변경.Text = "재고변경 (melnono 재고가 맞지않을 경우)"
        '투약예정
        Me.투약예정.Name = "투약예정"
        Me.투약예정.Size = New System.Drawing.Size(314, 22)
        Me.투약예정.Text = "투약예정 재고량 조회"
        'sTab
        Me.sTab.ControlBox.CloseBox.Name = ""
        Me.sTab.ControlBox.MenuBox.Name = ""
        Me.sTab.ControlBox.Name = ""
        Me.sTab.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.sTab.ControlBox.MenuBox, Me.sTab.ControlBox.CloseBox})
        Me.sTab.ControlBox.Visible = False
        Me.sTab.Controls.Add(Me.SuperTabControlPanel1)
        Me.sTab.Controls.Add(Me.SuperTabControlPanel2)
        Me.sTab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sTab.Location = New System.Drawing.Point(0, 32)
        Me.sTab.Name = "sTab"
        Me.sTab.ReorderTabsEnabled = False
        Me.sTab.SelectedTabFont = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.sTab.SelectedTabIndex = 1
        Me.sTab.Size = New System.Drawing.Size(1141, 642)
        Me.sTab.TabFont = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sTab.TabIndex = 162
        Me.sTab.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.stabiJego, Me.sTabiLater})
        Me.sTab.TabStyle = DevComponents.DotNetBar.eSuperTabStyle.Office2010BackstageBlue
        Me.sTab.Text = "SuperTabControl1"
        'SuperTabControlPanel1
        Me.SuperTabControlPanel1.Controls.Add(Me.pnlWonneYmd)
        Me.SuperTabControlPanel1.Controls.Add(Me.pnlNimsYmd)
        Me.SuperTabControlPanel1.Controls.Add(Me.sprList)
        Me.SuperTabControlPanel1.Controls.Add(Me.Bar)
        Me.SuperTabControlPanel1.Controls.Add(Me.GroupBox1)
        Me.SuperTabControlPanel1.Controls.Add(Me.pnlTop2)
        Me.SuperTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel1.Location = New System.Drawing.Point(0, 26)
        Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
        Me.SuperTabControlPanel1.Size = New System.Drawing.Size(1141, 616)
        Me.SuperTabControlPanel1.TabIndex = 1
        Me.SuperTabControlPanel1.TabItem = Me.stabiJego
        'pnlWonneYmd
        Me.pnlWonneYmd.Controls.Add(Me.dtiSymd)
        Me.pnlWonneYmd.Controls.Add(Me.LabelX14)
        Me.pnlWonneYmd.Controls.Add(Me.dtiEymd)
        Me.pnlWonneYmd.Location = New System.Drawing.Point(500, 61)
        Me.pnlWonneYmd.Name = "pnlWonneYmd"
        Me.pnlWonneYmd.Size = New System.Drawing.Size(331, 32)
        Me.pnlWonneYmd.TabIndex = 248
        'pnlNimsYmd
        Me.pnlNimsYmd.Controls.Add(Me.chkPastYmd)
        Me.pnlNimsYmd.Controls.Add(Me.dtiYmd)
        Me.pnlNimsYmd.Controls.Add(Me.LabelX16)
        Me.pnlNimsYmd.Location = New System.Drawing.Point(139, 112)
        Me.pnlNimsYmd.Name = "pnlNimsYmd"
        Me.pnlNimsYmd.Size = New System.Drawing.Size(458, 32)
        Me.pnlNimsYmd.TabIndex = 249
        'chkPastYmd
        Me.chkPastYmd.AutoSize = True
        Me.chkPastYmd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkPastYmd.Location = New System.Drawing.Point(308, 8)
        Me.chkPastYmd.Name = "chkPastYmd"
        Me.chkPastYmd.Size = New System.Drawing.Size(113, 18)
        Me.chkPastYmd.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.chkPastYmd.TabIndex = 247
        Me.chkPastYmd.Text = "이전기준일검색"
        'dtiYmd
        Me.dtiYmd.AllowEmptyState = False
        Me.dtiYmd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtiYmd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiYmd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtiYmd.ButtonDropDown.Visible = True
        Me.dtiYmd.CustomFormat = "yyyy-MM-dd HH:mm:ss"
        Me.dtiYmd.Format = DevComponents.Editors.eDateTimePickerFormat.Long
        Me.dtiYmd.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Right
        Me.dtiYmd.IsPopupCalendarOpen = False
        Me.dtiYmd.Location = New System.Drawing.Point(80, 6)
        Me.dtiYmd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiYmd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtiYmd.MonthCalendar.ClearButtonVisible = True
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiYmd.MonthCalendar.DisplayMonth = New Date(2018, 9, 1, 0, 0, 0, 0)
        Me.dtiYmd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtiYmd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiYmd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtiYmd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiYmd.MonthCalendar.TodayButtonVisible = True
        Me.dtiYmd.Name = "dtiYmd"
        Me.dtiYmd.Size = New System.Drawing.Size(222, 21)
        Me.dtiYmd.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.dtiYmd.TabIndex = 245
        'LabelX16
        Me.LabelX16.AutoSize = True
        Me.LabelX16.BackColor = System.Drawing.Color.Transparent
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.LabelX16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX16.Location = New System.Drawing.Point(3, 7)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(83, 19)
        Me.LabelX16.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX16.SymbolSize = 10.0!
        Me.LabelX16.TabIndex = 246
        Me.LabelX16.Text = "기준일자"
        'sprList
        Me.sprList.AccessibleDescription = "sprList, Sheet1, Row 0, Column 0, "
        Me.sprList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprList.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprList.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.sprList.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprList.Location = New System.Drawing.Point(0, 35)
        Me.sprList.Name = "sprList"
        NamedStyle1.BackColor = System.Drawing.Color.White
        NamedStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle1.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatColumnHeaderRenderer1.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnHeaderRenderer1.BackColor = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer1.BackColor2 = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer1.DarkColor = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer1.Font = Nothing
        FlatColumnHeaderRenderer1.ForeColor = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer1.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        FlatColumnHeaderRenderer1.LightColor = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer1.Name = "FlatColumnHeaderRenderer27"
        FlatColumnHeaderRenderer1.TextRotationAngle = 0R
        FlatColumnHeaderRenderer1.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle1.Renderer = FlatColumnHeaderRenderer1
        NamedStyle1.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle2.BackColor = System.Drawing.Color.White
        FilterBarCellType1.FormatString = ""
        NamedStyle2.CellType = FilterBarCellType1
        NamedStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle2.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle2.Renderer = FilterBarCellType1
        NamedStyle2.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle3.BackColor = System.Drawing.Color.White
        NamedStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle3.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatFilterBarHeaderRenderer1.BackColor = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer1.BackColor2 = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer1.DarkColor = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer1.Font = Nothing
        FlatFilterBarHeaderRenderer1.ForeColor = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer1.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        FlatFilterBarHeaderRenderer1.LightColor = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer1.Name = "FlatFilterBarHeaderRenderer27"
        FlatFilterBarHeaderRenderer1.TextRotationAngle = 0R
        FlatFilterBarHeaderRenderer1.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle3.Renderer = FlatFilterBarHeaderRenderer1
        NamedStyle3.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle4.BackColor = System.Drawing.Color.White
        NamedStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle4.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatColumnFooterRenderer1.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnFooterRenderer1.BackColor = System.Drawing.Color.Empty
        FlatColumnFooterRenderer1.BackColor2 = System.Drawing.Color.Empty
        FlatColumnFooterRenderer1.DarkColor = System.Drawing.Color.Empty
        FlatColumnFooterRenderer1.Font = Nothing
        FlatColumnFooterRenderer1.ForeColor = System.Drawing.Color.Empty
        FlatColumnFooterRenderer1.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        FlatColumnFooterRenderer1.LightColor = System.Drawing.Color.Empty
        FlatColumnFooterRenderer1.Name = "FlatColumnFooterRenderer27"
        FlatColumnFooterRenderer1.TextRotationAngle = 0R
        FlatColumnFooterRenderer1.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle4.Renderer = FlatColumnFooterRenderer1
        NamedStyle4.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle5.BackColor = System.Drawing.Color.White
        NamedStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle5.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatRowHeaderRenderer1.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatRowHeaderRenderer1.BackColor = System.Drawing.Color.Empty
        FlatRowHeaderRenderer1.BackColor2 = System.Drawing.Color.Empty
        FlatRowHeaderRenderer1.DarkColor = System.Drawing.Color.Empty
        FlatRowHeaderRenderer1.Font = Nothing
        FlatRowHeaderRenderer1.ForeColor = System.Drawing.Color.Empty
        FlatRowHeaderRenderer1.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        FlatRowHeaderRenderer1.LightColor = System.Drawing.Color.Empty
        FlatRowHeaderRenderer1.Name = "FlatRowHeaderRenderer27"
        FlatRowHeaderRenderer1.TextRotationAngle = 0R
        FlatRowHeaderRenderer1.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle5.Renderer = FlatRowHeaderRenderer1
        NamedStyle5.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle6.BackColor = System.Drawing.Color.White
        NamedStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle6.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle6.Renderer = FlatCornerHeaderRenderer1
        NamedStyle6.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle7.BackColor = System.Drawing.SystemColors.Window
        NamedStyle7.CellType = GeneralCellType1
        NamedStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        NamedStyle7.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle7.Renderer = GeneralCellType1
        NamedStyle7.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprList_Sheet1})
        Me.sprList.Size = New System.Drawing.Size(1141, 486)
        NamedStyle8.BackColor = System.Drawing.Color.White
        NamedStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle8.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle8.Renderer = FlatColumnFooterRenderer1
        NamedStyle8.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle8.VisualStyles = FarPoint.Win.VisualStyles.Auto
        CustomSkin1.ColumnFooterDefaultStyle = NamedStyle8
        NamedStyle9.BackColor = System.Drawing.Color.White
        NamedStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle9.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle9.Renderer = FlatColumnHeaderRenderer1
        NamedStyle9.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle9.VisualStyles = FarPoint.Win.VisualStyles.Auto
        CustomSkin1.ColumnHeaderDefaultStyle = NamedStyle9
        NamedStyle10.BackColor = System.Drawing.Color.White
        NamedStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle10.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle10.Renderer = FlatCornerHeaderRenderer1
        NamedStyle10.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle10.VisualStyles = FarPoint.Win.VisualStyles.Auto
        CustomSkin1.CornerDefaultStyle = NamedStyle10
        NamedStyle11.BackColor = System.Drawing.SystemColors.Window
        NamedStyle11.CellType = GeneralCellType1
        NamedStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        NamedStyle11.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle11.Renderer = GeneralCellType1
        NamedStyle11.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        NamedStyle11.VisualStyles = FarPoint.Win.VisualStyles.Auto
        CustomSkin1.DefaultStyle = NamedStyle11
        NamedStyle12.BackColor = System.Drawing.Color.White
        NamedStyle12.CellType = FilterBarCellType1
        NamedStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle12.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle12.Renderer = FilterBarCellType1
        NamedStyle12.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle12.VisualStyles = FarPoint.Win.VisualStyles.Auto
        CustomSkin1.FilterBarDefaultStyle = NamedStyle12
        NamedStyle13.BackColor = System.Drawing.Color.White
        NamedStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle13.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle13.Renderer = FlatFilterBarHeaderRenderer1
        NamedStyle13.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle13.VisualStyles = FarPoint.Win.VisualStyles.Auto
        CustomSkin1.FilterBarHeaderDefaultStyle = NamedStyle13
        FlatFocusIndicatorRenderer1.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        CustomSkin1.FocusRenderer = FlatFocusIndicatorRenderer1
        FlatInterfaceRenderer1.ArrowColorDisabled = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(87, Byte), Integer))
        FlatInterfaceRenderer1.ArrowColorEnabled = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatInterfaceRenderer1.SplitBarBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        CustomSkin1.InterfaceRenderer = FlatInterfaceRenderer1
        CustomSkin1.Name = "CustomSkin2"
        NamedStyle14.BackColor = System.Drawing.Color.White
        NamedStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle14.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle14.Renderer = FlatRowHeaderRenderer1
        NamedStyle14.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle14.VisualStyles = FarPoint.Win.VisualStyles.Auto
        CustomSkin1.RowHeaderDefaultStyle = NamedStyle14
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        CustomSkin1.ScrollBarRenderer = FlatScrollBarRenderer2
        CustomSkin1.SelectionRenderer = New FarPoint.Win.Spread.FlatSelectionRenderer()
        StatusBarSkin1.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(70, Byte), Integer))
        StatusBarSkin1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        StatusBarSkin1.ForeColor = System.Drawing.Color.White
        StatusBarSkin1.Name = "Office2016White"
        StatusBarSkin1.ZoomButtonHoverColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(103, Byte), Integer))
        StatusBarSkin1.ZoomSliderColor = System.Drawing.Color.White
        StatusBarSkin1.ZoomSliderHoverColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(103, Byte), Integer))
        StatusBarSkin1.ZoomSliderTrackColor = System.Drawing.Color.White
        CustomSkin1.StatusBarSkin = StatusBarSkin1
        Me.sprList.Skin = CustomSkin1
        Me.sprList.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {NamedStyle1, NamedStyle2, NamedStyle3, NamedStyle4, NamedStyle5, NamedStyle6, NamedStyle7})
        Me.sprList.TabIndex = 166
        Me.sprList.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprList.VerticalScrollBar.Renderer = FlatScrollBarRenderer3
        'sprList_Sheet1
        Me.sprList_Sheet1.Reset()
        Me.sprList_Sheet1.SheetName = "Sheet1"
        Me.sprList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprList_Sheet1.ColumnCount = 14
        Me.sprList_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprList_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "입고일자"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "전산코드"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "제품코드"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "명칭"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "제조번호"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "일련번호"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "저장소"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "중점"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "유통기한"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "Nims" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "재고량"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 10).Value = "재고량"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 11).Value = "Nims" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "재고총량"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 12).Value = "투약" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "예정량"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 13).Value = "원내" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "재고량"
        Me.sprList_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_Sheet1.ColumnHeader.Rows.Get(0).Height = 30.0!
        Me.sprList_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(0).Label = "입고일자"
        Me.sprList_Sheet1.Columns.Get(0).Tag = "입고일자"
        Me.sprList_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(0).Width = 70.0!
        Me.sprList_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(1).Label = "전산코드"
        Me.sprList_Sheet1.Columns.Get(1).Tag = "전산코드"
        Me.sprList_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(1).Width = 75.0!
        Me.sprList_Sheet1.Columns.Get(2).Label = "제품코드"
        Me.sprList_Sheet1.Columns.Get(2).Locked = True
        Me.sprList_Sheet1.Columns.Get(2).Tag = "제품코드"
        Me.sprList_Sheet1.Columns.Get(2).Width = 85.0!
        Me.sprList_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(3).Label = "명칭"
        Me.sprList_Sheet1.Columns.Get(3).Locked = True
        Me.sprList_Sheet1.Columns.Get(3).Tag = "명칭"
        Me.sprList_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(3).Width = 215.0!
        Me.sprList_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(4).Label = "제조번호"
        Me.sprList_Sheet1.Columns.Get(4).Locked = True
        Me.sprList_Sheet1.Columns.Get(4).Tag = "제조번호"
        Me.sprList_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(4).Width = 75.0!
        Me.sprList_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(5).Label = "일련번호"
        Me.sprList_Sheet1.Columns.Get(5).Locked = True
        Me.sprList_Sheet1.Columns.Get(5).Tag = "일련번호"
        Me.sprList_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(5).Width = 75.0!
        Me.sprList_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(6).Label = "저장소"
        Me.sprList_Sheet1.Columns.Get(6).Locked = True
        Me.sprList_Sheet1.Columns.Get(6).Tag = "저장소"
        Me.sprList_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(6).Width = 100.0!
        Me.sprList_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(7).Label = "중점"
        Me.sprList_Sheet1.Columns.Get(7).Locked = True
        Me.sprList_Sheet1.Columns.Get(7).Tag = "중점"
        Me.sprList_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(7).Width = 80.0!
        Me.sprList_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(8).Label = "유통기한"
        Me.sprList_Sheet1.Columns.Get(8).Locked = True
        Me.sprList_Sheet1.Columns.Get(8).Tag = "유통기한"
        Me.sprList_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(8).Width = 70.0!
        Me.sprList_Sheet1.Columns.Get(9).CellType = TextCellType1
        Me.sprList_Sheet1.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Columns.Get(9).Label = "Nims" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "재고량"
        Me.sprList_Sheet1.Columns.Get(9).Locked = True
        Me.sprList_Sheet1.Columns.Get(9).Tag = "Nims재고량"
        Me.sprList_Sheet1.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(10).Border = ComplexBorder1
        Me.sprList_Sheet1.Columns.Get(10).CellType = TextCellType2
        Me.sprList_Sheet1.Columns.Get(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Columns.Get(10).Label = "재고량"
        Me.sprList_Sheet1.Columns.Get(10).Locked = True
        Me.sprList_Sheet1.Columns.Get(10).Tag = "재고량"
        Me.sprList_Sheet1.Columns.Get(10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(11).BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.sprList_Sheet1.Columns.Get(11).CellType = TextCellType3
        Me.sprList_Sheet1.Columns.Get(11).Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Columns.Get(11).ForeColor = System.Drawing.Color.Blue
        Me.sprList_Sheet1.Columns.Get(11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Columns.Get(11).Label = "Nims" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "재고총량"
        Me.sprList_Sheet1.Columns.Get(11).Locked = True
        Me.sprList_Sheet1.Columns.Get(11).Tag = "Nims재고총량"
        Me.sprList_Sheet1.Columns.Get(11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(11).Width = 0.0!
        Me.sprList_Sheet1.Columns.Get(12).BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.sprList_Sheet1.Columns.Get(12).CellType = TextCellType4
        Me.sprList_Sheet1.Columns.Get(12).Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Columns.Get(12).ForeColor = System.Drawing.Color.Blue
        Me.sprList_Sheet1.Columns.Get(12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Columns.Get(12).Label = "투약" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "예정량"
        Me.sprList_Sheet1.Columns.Get(12).Locked = True
        Me.sprList_Sheet1.Columns.Get(12).Tag = "투약예정량"
        Me.sprList_Sheet1.Columns.Get(12).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(13).BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.sprList_Sheet1.Columns.Get(13).CellType = TextCellType5
        Me.sprList_Sheet1.Columns.Get(13).Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprList_Sheet1.Columns.Get(13).ForeColor = System.Drawing.Color.Blue
        Me.sprList_Sheet1.Columns.Get(13).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Columns.Get(13).Label = "원내" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "재고량"
        Me.sprList_Sheet1.Columns.Get(13).Locked = True
        Me.sprList_Sheet1.Columns.Get(13).Tag = "원내재고량"
        Me.sprList_Sheet1.Columns.Get(13).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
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
        Me.sprList_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprList_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprList_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.ExtendedSelect
        Me.sprList_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprList_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprList_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprList_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_Sheet1.SelectionPolicy = FarPoint.Win.Spread.Model.SelectionPolicy.MultiRange
        Me.sprList_Sheet1.SelectionUnit = FarPoint.Win.Spread.Model.SelectionUnit.Row
        Me.sprList_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.SheetCornerStyle.Locked = False
        Me.sprList_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprList_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        'Bar
        Me.Bar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Bar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Bar.Location = New System.Drawing.Point(0, 521)
        Me.Bar.Name = "Bar"
        Me.Bar.Size = New System.Drawing.Size(1141, 23)
        Me.Bar.TabIndex = 165
        Me.Bar.TextVisible = True
        'GroupBox1
        Me.GroupBox1.Controls.Add(Me.LabelX17)
        Me.GroupBox1.Controls.Add(Me.LabelX15)
        Me.GroupBox1.Controls.Add(Me.LabelX2)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox1.Location = New System.Drawing.Point(0, 544)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1141, 72)
        Me.GroupBox1.TabIndex = 160
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "안내"
        'LabelX17
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Location = New System.Drawing.Point(15, 51)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(1114, 18)
        Me.LabelX17.TabIndex = 2
        Me.LabelX17.Text = "※ 이전기준일검색 기능은 프로그램내의 데이터를 기반으로 해당 시점 당시의 재고량을 파악할 수 있는 기능입니다."
        'LabelX15
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.ForeColor = System.Drawing.Color.Red
        Me.LabelX15.Location = New System.Drawing.Point(15, 34)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(1114, 18)
        Me.LabelX15.TabIndex = 1
        Me.LabelX15.Text = "※ Nims재고량 및 재고량은 현재 기준으로 보여지며, 투약 예정량은 내일부터 조제된" &
    " 제품의 수량을 계산하여 보여줍니다."
        'LabelX2
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(15, 17)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(1114, 18)
        Me.LabelX2.TabIndex = 0
        Me.LabelX2.Text = "※ Nims측에 등록된 제품의 재고량을 보여주는 화면입니다. 제품을 더블클릭하면 보" &
    "고된 내역을, 제품계를 더블클릭하면 투약예정량을 볼 수 있습니다."
        'stabiJego
        Me.stabiJego.AttachedControl = Me.SuperTabControlPanel1
        Me.stabiJego.GlobalItem = False
        Me.stabiJego.Name = "stabiJego"
        Me.stabiJego.Text = "Nims재고 확인"
        'SuperTabControlPanel2
        Me.SuperTabControlPanel2.Controls.Add(Me.sprListToBe)
        Me.SuperTabControlPanel2.Controls.Add(Me.GroupBox2)
        Me.SuperTabControlPanel2.Controls.Add(Me.PanelEx2)
        Me.SuperTabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel2.Location = New System.Drawing.Point(0, 26)
        Me.SuperTabControlPanel2.Name = "SuperTabControlPanel2"
        Me.SuperTabControlPanel2.Size = New System.Drawing.Size(1141, 616)
        Me.SuperTabControlPanel2.TabIndex = 0
        Me.SuperTabControlPanel2.TabItem = Me.sTabiLater
        'sprListToBe
        Me.sprListToBe.AccessibleDescription = "sprListToBe, Sheet1, Row 0, Column 0, "
        Me.sprListToBe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprListToBe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprListToBe.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprListToBe.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprListToBe.HorizontalScrollBar.Renderer = FlatScrollBarRenderer4
        Me.sprListToBe.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprListToBe.Location = New System.Drawing.Point(0, 35)
        Me.sprListToBe.Name = "sprListToBe"
        NamedStyle15.BackColor = System.Drawing.Color.White
        NamedStyle15.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle15.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatColumnHeaderRenderer2.BackColor = System.Drawing.SystemColors.Control
        FlatColumnHeaderRenderer2.BackColor2 = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer2.DarkColor = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer2.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnHeaderRenderer2.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnHeaderRenderer2.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        FlatColumnHeaderRenderer2.LightColor = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer2.Name = "FlatColumnHeaderRenderer28"
        FlatColumnHeaderRenderer2.TextRotationAngle = 0R
        FlatColumnHeaderRenderer2.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle15.Renderer = FlatColumnHeaderRenderer2
        NamedStyle15.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle16.BackColor = System.Drawing.Color.White
        FilterBarCellType2.FormatString = ""
        NamedStyle16.CellType = FilterBarCellType2
        NamedStyle16.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle16.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle16.Renderer = FilterBarCellType2
        NamedStyle16.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle17.BackColor = System.Drawing.Color.White
        NamedStyle17.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle17.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatFilterBarHeaderRenderer2.BackColor = System.Drawing.SystemColors.Control
        FlatFilterBarHeaderRenderer2.BackColor2 = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer2.DarkColor = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer2.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatFilterBarHeaderRenderer2.ForeColor = System.Drawing.SystemColors.ControlText
        FlatFilterBarHeaderRenderer2.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        FlatFilterBarHeaderRenderer2.LightColor = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer2.Name = "FlatFilterBarHeaderRenderer28"
        FlatFilterBarHeaderRenderer2.TextRotationAngle = 0R
        FlatFilterBarHeaderRenderer2.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle17.Renderer = FlatFilterBarHeaderRenderer2
        NamedStyle17.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle18.BackColor = System.Drawing.Color.White
        NamedStyle18.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle18.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatColumnFooterRenderer2.BackColor = System.Drawing.SystemColors.Control
        FlatColumnFooterRenderer2.BackColor2 = System.Drawing.Color.Empty
        FlatColumnFooterRenderer2.DarkColor = System.Drawing.Color.Empty
        FlatColumnFooterRenderer2.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnFooterRenderer2.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnFooterRenderer2.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        FlatColumnFooterRenderer2.LightColor = System.Drawing.Color.Empty
        FlatColumnFooterRenderer2.Name = "FlatColumnFooterRenderer28"
        FlatColumnFooterRenderer2.TextRotationAngle = 0R
        FlatColumnFooterRenderer2.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle18.Renderer = FlatColumnFooterRenderer2
        NamedStyle18.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle19.BackColor = System.Drawing.Color.White
        NamedStyle19.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle19.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatRowHeaderRenderer2.BackColor = System.Drawing.SystemColors.Control
        FlatRowHeaderRenderer2.BackColor2 = System.Drawing.Color.Empty
        FlatRowHeaderRenderer2.DarkColor = System.Drawing.Color.Empty
        FlatRowHeaderRenderer2.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatRowHeaderRenderer2.ForeColor = System.Drawing.SystemColors.ControlText
        FlatRowHeaderRenderer2.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        FlatRowHeaderRenderer2.LightColor = System.Drawing.Color.Empty
        FlatRowHeaderRenderer2.Name = "FlatRowHeaderRenderer28"
        FlatRowHeaderRenderer2.TextRotationAngle = 0R
        FlatRowHeaderRenderer2.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle19.Renderer = FlatRowHeaderRenderer2
        NamedStyle19.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle20.BackColor = System.Drawing.Color.White
        NamedStyle20.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle20.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle20.Renderer = FlatCornerHeaderRenderer2
        NamedStyle20.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle21.BackColor = System.Drawing.SystemColors.Window
        NamedStyle21.CellType = GeneralCellType2
        NamedStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        NamedStyle21.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle21.Renderer = GeneralCellType2
        NamedStyle21.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprListToBe.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprListToBe_Sheet1})
        Me.sprListToBe.Size = New System.Drawing.Size(1141, 480)
        Me.sprListToBe.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprListToBe.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {NamedStyle15, NamedStyle16, NamedStyle17, NamedStyle18, NamedStyle19, NamedStyle20, NamedStyle21})
        Me.sprListToBe.TabIndex = 169
        Me.sprListToBe.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprListToBe.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprListToBe.VerticalScrollBar.Renderer = FlatScrollBarRenderer5
        'sprListToBe_Sheet1
        Me.sprListToBe_Sheet1.Reset()
        Me.sprListToBe_Sheet1.SheetName = "Sheet1"
        Me.sprListToBe_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprListToBe_Sheet1.ColumnCount = 7
        Me.sprListToBe_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprListToBe_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprListToBe_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprListToBe_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprListToBe_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprListToBe_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprListToBe_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprListToBe_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprListToBe_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprListToBe_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprListToBe_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprListToBe_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprListToBe_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprListToBe_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprListToBe_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprListToBe_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprListToBe_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprListToBe_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "전산코드"
        Me.sprListToBe_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "명칭"
        Me.sprListToBe_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "약품구분"
        Me.sprListToBe_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "중점/일반"
        Me.sprListToBe_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "투여예정" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "총량"
        Me.sprListToBe_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "현재고" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "총량"
        Me.sprListToBe_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "차"
        Me.sprListToBe_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprListToBe_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprListToBe_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprListToBe_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprListToBe_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprListToBe_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprListToBe_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprListToBe_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprListToBe_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprListToBe_Sheet1.ColumnHeader.Rows.Get(0).Height = 30.0!
        Me.sprListToBe_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprListToBe_Sheet1.Columns.Get(0).Label = "전산코드"
        Me.sprListToBe_Sheet1.Columns.Get(0).Locked = True
        Me.sprListToBe_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprListToBe_Sheet1.Columns.Get(0).Width = 85.0!
        Me.sprListToBe_Sheet1.Columns.Get(1).Label = "명칭"
        Me.sprListToBe_Sheet1.Columns.Get(1).Locked = True
        Me.sprListToBe_Sheet1.Columns.Get(1).Width = 620.0!
        Me.sprListToBe_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprListToBe_Sheet1.Columns.Get(2).Label = "약품구분"
        Me.sprListToBe_Sheet1.Columns.Get(2).Locked = True
        Me.sprListToBe_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprListToBe_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprListToBe_Sheet1.Columns.Get(3).Label = "중점/일반"
        Me.sprListToBe_Sheet1.Columns.Get(3).Locked = True
        Me.sprListToBe_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprListToBe_Sheet1.Columns.Get(3).Width = 90.0!
        Me.sprListToBe_Sheet1.Columns.Get(4).BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.sprListToBe_Sheet1.Columns.Get(4).CellType = TextCellType6
        Me.sprListToBe_Sheet1.Columns.Get(4).Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprListToBe_Sheet1.Columns.Get(4).ForeColor = System.Drawing.Color.Blue
        Me.sprListToBe_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprListToBe_Sheet1.Columns.Get(4).Label = "투여예정" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "총량"
        Me.sprListToBe_Sheet1.Columns.Get(4).Locked = True
        Me.sprListToBe_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprListToBe_Sheet1.Columns.Get(4).Width = 75.0!
        Me.sprListToBe_Sheet1.Columns.Get(5).CellType = TextCellType7
        Me.sprListToBe_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprListToBe_Sheet1.Columns.Get(5).Label = "현재고" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "총량"
        Me.sprListToBe_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprListToBe_Sheet1.Columns.Get(5).Width = 75.0!
        Me.sprListToBe_Sheet1.Columns.Get(6).BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprListToBe_Sheet1.Columns.Get(6).CellType = TextCellType8
        Me.sprListToBe_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprListToBe_Sheet1.Columns.Get(6).Label = "차"
        Me.sprListToBe_Sheet1.Columns.Get(6).Locked = True
        Me.sprListToBe_Sheet1.Columns.Get(6).Tag = "차"
        Me.sprListToBe_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprListToBe_Sheet1.Columns.Get(6).Width = 75.0!
        Me.sprListToBe_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprListToBe_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprListToBe_Sheet1.DefaultStyle.Locked = False
        Me.sprListToBe_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprListToBe_Sheet1.DisplayZero = False
        Me.sprListToBe_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprListToBe_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprListToBe_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprListToBe_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprListToBe_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprListToBe_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprListToBe_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprListToBe_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprListToBe_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprListToBe_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprListToBe_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprListToBe_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprListToBe_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprListToBe_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprListToBe_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.ExtendedSelect
        Me.sprListToBe_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprListToBe_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprListToBe_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprListToBe_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprListToBe_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprListToBe_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprListToBe_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprListToBe_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprListToBe_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprListToBe_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprListToBe_Sheet1.SelectionPolicy = FarPoint.Win.Spread.Model.SelectionPolicy.MultiRange
        Me.sprListToBe_Sheet1.SelectionUnit = FarPoint.Win.Spread.Model.SelectionUnit.Row
        Me.sprListToBe_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprListToBe_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprListToBe_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprListToBe_Sheet1.SheetCornerStyle.Locked = False
        Me.sprListToBe_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprListToBe_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprListToBe_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprListToBe_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        'GroupBox2
        Me.GroupBox2.Controls.Add(Me.LabelX13)
        Me.GroupBox2.Controls.Add(Me.lblGubun)
        Me.GroupBox2.Controls.Add(Me.lblGigan)
        Me.GroupBox2.Controls.Add(Me.LabelX11)
        Me.GroupBox2.Controls.Add(Me.LabelX9)
        Me.GroupBox2.Controls.Add(Me.LabelX8)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox2.Location = New System.Drawing.Point(0, 515)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1141, 101)
        Me.GroupBox2.TabIndex = 168
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "안내"
        'LabelX13
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.ForeColor = System.Drawing.Color.Red
        Me.LabelX13.Location = New System.Drawing.Point(15, 78)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(664, 18)
        Me.LabelX13.TabIndex = 5
        Me.LabelX13.Text = "투여예정총량은 오더변경 및 처리여부에 따라 변경될 수 있음을 참고하시길 바랍니다" &
    "."
        'lblGubun
        Me.lblGubun.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblGubun.ForeColor = System.Drawing.Color.Green
        Me.lblGubun.Location = New System.Drawing.Point(664, 38)
        Me.lblGubun.Name = "lblGubun"
        Me.lblGubun.Size = New System.Drawing.Size(305, 18)
        Me.lblGubun.TabIndex = 4
        Me.lblGubun.Text = "◎ 조회구분: "
        'lblGigan
        Me.lblGigan.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblGigan.ForeColor = System.Drawing.Color.Green
        Me.lblGigan.Location = New System.Drawing.Point(664, 17)
        Me.lblGigan.Name = "lblGigan"
        Me.lblGigan.Size = New System.Drawing.Size(305, 18)
        Me.lblGigan.TabIndex = 3
        Me.lblGigan.Text = "◎ 조회기간: "
        'LabelX11
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Location = New System.Drawing.Point(15, 59)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(664, 18)
        Me.LabelX11.TabIndex = 2
        Me.LabelX11.Text = "해당 건을 더블클릭하여 세부적인 내용을 확인할 수 있습니다."
        'LabelX9
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Location = New System.Drawing.Point(15, 38)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(664, 18)
        Me.LabelX9.TabIndex = 1
        Me.LabelX9.Text = "약국데이터: 약국의 조제가 완료처리된 제품만 조회합니다.  / 진료데이터: 진료실" &
    "에서 처방된 내역을 조회합니다."
        'LabelX8
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Location = New System.Drawing.Point(15, 17)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(664, 18)
        Me.LabelX8.TabIndex = 0
        Me.LabelX8.Text = "투약 예정인 제품의 투여예정량을 보여주는 화면입니다. 검색 조회 날짜는 다음날 " &
    "부터 3달간의 데이터를 조회합니다."
        'PanelEx2
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx2.Controls.Add(Me.chkShowAll)
        Me.PanelEx2.Controls.Add(Me.cmbWard)
        Me.PanelEx2.Controls.Add(Me.LabelX12)
        Me.PanelEx2.Controls.Add(Me.txtMyung1)
        Me.PanelEx2.Controls.Add(Me.LabelX4)
        Me.PanelEx2.Controls.Add(Me.txtYcode1)
        Me.PanelEx2.Controls.Add(Me.LabelX10)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx2.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(1141, 35)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 160
        'chkShowAll
        Me.chkShowAll.AutoSize = True
        Me.chkShowAll.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkShowAll.Location = New System.Drawing.Point(1024, 8)
        Me.chkShowAll.Name = "chkShowAll"
        Me.chkShowAll.Size = New System.Drawing.Size(105, 18)
        Me.chkShowAll.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.chkShowAll.TabIndex = 243
        Me.chkShowAll.Text = "전체 재고보기"
        'cmbWard
        Me.cmbWard.DisplayMember = "Text"
        Me.cmbWard.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbWard.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWard.FormattingEnabled = True
        Me.cmbWard.ItemHeight = 16
        Me.cmbWard.Location = New System.Drawing.Point(855, 6)
        Me.cmbWard.Name = "cmbWard"
        Me.cmbWard.Size = New System.Drawing.Size(105, 22)
        Me.cmbWard.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.cmbWard.TabIndex = 241
        'LabelX12
        Me.LabelX12.AutoSize = True
        Me.LabelX12.BackColor = System.Drawing.Color.Transparent
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.LabelX12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX12.Location = New System.Drawing.Point(807, 8)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(57, 19)
        Me.LabelX12.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX12.SymbolSize = 10.0!
        Me.LabelX12.TabIndex = 242
        Me.LabelX12.Text = "병동"
        'txtMyung1
        Me.txtMyung1.BackColor = System.Drawing.Color.White
        Me.txtMyung1.Border.Class = "TextBoxBorder"
        Me.txtMyung1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMyung1.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtMyung1.Location = New System.Drawing.Point(83, 7)
        Me.txtMyung1.Name = "txtMyung1"
        Me.txtMyung1.PreventEnterBeep = True
        Me.txtMyung1.Size = New System.Drawing.Size(319, 21)
        Me.txtMyung1.TabIndex = 3
        'LabelX4
        Me.LabelX4.AutoSize = True
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.LabelX4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX4.Location = New System.Drawing.Point(8, 9)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(83, 19)
        Me.LabelX4.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX4.SymbolSize = 10.0!
        Me.LabelX4.TabIndex = 124
        Me.LabelX4.Text = "제품명칭"
        'txtYcode1
        Me.txtYcode1.BackColor = System.Drawing.Color.White
        Me.txtYcode1.Border.Class = "TextBoxBorder"
        Me.txtYcode1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtYcode1.Location = New System.Drawing.Point(481, 7)
        Me.txtYcode1.Name = "txtYcode1"
        Me.txtYcode1.PreventEnterBeep = True
        Me.txtYcode1.Size = New System.Drawing.Size(97, 21)
        Me.txtYcode1.TabIndex = 2
        'LabelX10
        Me.LabelX10.AutoSize = True
        Me.LabelX10.BackColor = System.Drawing.Color.Transparent
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.LabelX10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX10.Location = New System.Drawing.Point(408, 9)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(83, 19)
        Me.LabelX10.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX10.SymbolSize = 10.0!
        Me.LabelX10.TabIndex = 86
        Me.LabelX10.Text = "전산코드"
        'sTabiLater
        Me.sTabiLater.AttachedControl = Me.SuperTabControlPanel2
        Me.sTabiLater.GlobalItem = False
        Me.sTabiLater.Name = "sTabiLater"
        Me.sTabiLater.Text = "원내재고 확인"
        'frmSearchStock
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1141, 674)
        Me.Controls.Add(Me.sTab)
        Me.Controls.Add(Me.pnlTop)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSearchStock"
        Me.Text = "재고확인"
        Me.pnlTop.ResumeLayout(False)
        Me.pnlStorage.ResumeLayout(False)
        Me.pnlStorage.PerformLayout()
        CType(Me.dtiEymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtiSymd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop2.ResumeLayout(False)
        Me.pnlTop2.PerformLayout()
        Me.ctms.ResumeLayout(False)
        CType(Me.sTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sTab.ResumeLayout(False)
        Me.SuperTabControlPanel1.ResumeLayout(False)
        Me.pnlWonneYmd.ResumeLayout(False)
        Me.pnlWonneYmd.PerformLayout()
        Me.pnlNimsYmd.ResumeLayout(False)
        Me.pnlNimsYmd.PerformLayout()
        CType(Me.dtiYmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.SuperTabControlPanel2.ResumeLayout(False)
        CType(Me.sprListToBe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprListToBe_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.PanelEx2.ResumeLayout(False)
        Me.PanelEx2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
