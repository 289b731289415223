Partial Class frmReportDtl
    Inherits DevComponents.DotNetBar.OfficeForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim ComplexBorder1 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), False, False)
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType6 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType7 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorder2 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), False, False)
        Dim TextCellType8 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType9 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType10 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType11 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType12 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType13 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReportDtl))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pnlSort = New System.Windows.Forms.Panel()
        Me.rb명칭순 = New System.Windows.Forms.RadioButton()
        Me.rb코드순 = New System.Windows.Forms.RadioButton()
        Me.txtChart = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtMyung = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.lblMyung = New DevComponents.DotNetBar.LabelX()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.optSearchGu2 = New System.Windows.Forms.RadioButton()
        Me.optSearchGu0 = New System.Windows.Forms.RadioButton()
        Me.optSearchGu1 = New System.Windows.Forms.RadioButton()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.dtpSymd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.optYmdGu1 = New System.Windows.Forms.RadioButton()
        Me.dtpEymd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.optCancel2 = New System.Windows.Forms.RadioButton()
        Me.optCancel1 = New System.Windows.Forms.RadioButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.optOk2 = New System.Windows.Forms.RadioButton()
        Me.optOk1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.btnSearch = New DevComponents.DotNetBar.ButtonX()
        Me.btnPrint = New DevComponents.DotNetBar.ButtonX()
        Me.btnExcel = New DevComponents.DotNetBar.ButtonX()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.sprCnt = New FarPoint.Win.Spread.FpSpread()
        Me.sprCnt_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.DetailSheet = New FarPoint.Win.Spread.FpSpread()
        Me.sprDtl_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.sprDtl_Sheet2 = New FarPoint.Win.Spread.SheetView()
        Me.chkNoBogo = New DevExpress.XtraEditors.CheckEdit()
        Me.Panel1.SuspendLayout()
        Me.pnlSort.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.dtpSymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpEymd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.pnlTop.SuspendLayout()
        CType(Me.sprCnt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprCnt_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailSheet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprDtl_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprDtl_Sheet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNoBogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.pnlSort)
        Me.Panel1.Controls.Add(Me.txtChart)
        Me.Panel1.Controls.Add(Me.txtMyung)
        Me.Panel1.Controls.Add(Me.lblMyung)
        Me.Panel1.Controls.Add(Me.Panel7)
        Me.Panel1.Controls.Add(Me.Panel6)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 33)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1102, 33)
        Me.Panel1.TabIndex = 167
        '
        'pnlSort
        '
        Me.pnlSort.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSort.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSort.Controls.Add(Me.rb명칭순)
        Me.pnlSort.Controls.Add(Me.rb코드순)
        Me.pnlSort.Location = New System.Drawing.Point(600, 3)
        Me.pnlSort.Name = "pnlSort"
        Me.pnlSort.Size = New System.Drawing.Size(132, 27)
        Me.pnlSort.TabIndex = 238
        '
        'rb명칭순
        '
        Me.rb명칭순.AutoSize = True
        Me.rb명칭순.Location = New System.Drawing.Point(68, 4)
        Me.rb명칭순.Name = "rb명칭순"
        Me.rb명칭순.Size = New System.Drawing.Size(59, 16)
        Me.rb명칭순.TabIndex = 1
        Me.rb명칭순.Text = "명칭순"
        Me.rb명칭순.UseVisualStyleBackColor = True
        '
        'rb코드순
        '
        Me.rb코드순.AutoSize = True
        Me.rb코드순.Checked = True
        Me.rb코드순.Location = New System.Drawing.Point(3, 4)
        Me.rb코드순.Name = "rb코드순"
        Me.rb코드순.Size = New System.Drawing.Size(59, 16)
        Me.rb코드순.TabIndex = 0
        Me.rb코드순.TabStop = True
        Me.rb코드순.Text = "코드순"
        Me.rb코드순.UseVisualStyleBackColor = True
        '
        'txtChart
        '
        Me.txtChart.Border.Class = "TextBoxBorder"
        Me.txtChart.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtChart.ButtonCustom.Text = "ALL"
        Me.txtChart.ButtonCustom.Visible = True
        Me.txtChart.ButtonCustom2.Symbol = ChrW(&HF002)
        Me.txtChart.ButtonCustom2.Visible = True
        Me.txtChart.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtChart.Location = New System.Drawing.Point(327, 6)
        Me.txtChart.Name = "txtChart"
        Me.txtChart.PreventEnterBeep = True
        Me.txtChart.Size = New System.Drawing.Size(177, 21)
        Me.txtChart.TabIndex = 237
        Me.txtChart.Visible = False
        Me.txtChart.WatermarkBehavior = DevComponents.DotNetBar.eWatermarkBehavior.HideNonEmpty
        Me.txtChart.WatermarkText = "전체 조회"
        '
        'txtMyung
        '
        Me.txtMyung.Border.Class = "TextBoxBorder"
        Me.txtMyung.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMyung.Location = New System.Drawing.Point(327, 6)
        Me.txtMyung.Name = "txtMyung"
        Me.txtMyung.PreventEnterBeep = True
        Me.txtMyung.Size = New System.Drawing.Size(238, 21)
        Me.txtMyung.TabIndex = 178
        '
        'lblMyung
        '
        Me.lblMyung.AutoSize = True
        Me.lblMyung.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblMyung.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblMyung.Location = New System.Drawing.Point(278, 8)
        Me.lblMyung.Name = "lblMyung"
        Me.lblMyung.Size = New System.Drawing.Size(54, 18)
        Me.lblMyung.Symbol = ChrW(&HF0DA)
        Me.lblMyung.SymbolSize = 10.0!
        Me.lblMyung.TabIndex = 236
        Me.lblMyung.Text = "명칭"
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.optSearchGu2)
        Me.Panel7.Controls.Add(Me.optSearchGu0)
        Me.Panel7.Controls.Add(Me.optSearchGu1)
        Me.Panel7.Location = New System.Drawing.Point(3, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(271, 27)
        Me.Panel7.TabIndex = 163
        '
        'optSearchGu2
        '
        Me.optSearchGu2.AutoSize = True
        Me.optSearchGu2.Location = New System.Drawing.Point(189, 4)
        Me.optSearchGu2.Name = "optSearchGu2"
        Me.optSearchGu2.Size = New System.Drawing.Size(71, 16)
        Me.optSearchGu2.TabIndex = 2
        Me.optSearchGu2.Text = "보고검증"
        Me.optSearchGu2.UseVisualStyleBackColor = True
        '
        'optSearchGu0
        '
        Me.optSearchGu0.AutoSize = True
        Me.optSearchGu0.Checked = True
        Me.optSearchGu0.Location = New System.Drawing.Point(3, 4)
        Me.optSearchGu0.Name = "optSearchGu0"
        Me.optSearchGu0.Size = New System.Drawing.Size(87, 16)
        Me.optSearchGu0.TabIndex = 0
        Me.optSearchGu0.TabStop = True
        Me.optSearchGu0.Text = "제품별 검색"
        Me.optSearchGu0.UseVisualStyleBackColor = True
        '
        'optSearchGu1
        '
        Me.optSearchGu1.AutoSize = True
        Me.optSearchGu1.Location = New System.Drawing.Point(96, 4)
        Me.optSearchGu1.Name = "optSearchGu1"
        Me.optSearchGu1.Size = New System.Drawing.Size(87, 16)
        Me.optSearchGu1.TabIndex = 1
        Me.optSearchGu1.Text = "보고별 검색"
        Me.optSearchGu1.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.dtpSymd)
        Me.Panel6.Controls.Add(Me.optYmdGu1)
        Me.Panel6.Controls.Add(Me.dtpEymd)
        Me.Panel6.Controls.Add(Me.LabelX1)
        Me.Panel6.Location = New System.Drawing.Point(736, 3)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(361, 27)
        Me.Panel6.TabIndex = 162
        '
        'dtpSymd
        '
        Me.dtpSymd.AllowEmptyState = False
        '
        '
        '
        Me.dtpSymd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtpSymd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpSymd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtpSymd.ButtonDropDown.Visible = True
        Me.dtpSymd.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Left
        Me.dtpSymd.IsPopupCalendarOpen = False
        Me.dtpSymd.Location = New System.Drawing.Point(128, 2)
        Me.dtpSymd.MinDate = New Date(2017, 5, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtpSymd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpSymd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtpSymd.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtpSymd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtpSymd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpSymd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtpSymd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtpSymd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtpSymd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtpSymd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpSymd.MonthCalendar.DisplayMonth = New Date(2018, 3, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtpSymd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtpSymd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpSymd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtpSymd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpSymd.MonthCalendar.TodayButtonVisible = True
        Me.dtpSymd.Name = "dtpSymd"
        Me.dtpSymd.Size = New System.Drawing.Size(113, 21)
        Me.dtpSymd.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.dtpSymd.TabIndex = 95
        Me.dtpSymd.Value = New Date(2018, 3, 27, 20, 4, 53, 278)
        '
        'optYmdGu1
        '
        Me.optYmdGu1.AutoSize = True
        Me.optYmdGu1.Checked = True
        Me.optYmdGu1.Location = New System.Drawing.Point(3, 4)
        Me.optYmdGu1.Name = "optYmdGu1"
        Me.optYmdGu1.Size = New System.Drawing.Size(71, 16)
        Me.optYmdGu1.TabIndex = 0
        Me.optYmdGu1.TabStop = True
        Me.optYmdGu1.Text = "보고일자"
        Me.optYmdGu1.UseVisualStyleBackColor = True
        '
        'dtpEymd
        '
        Me.dtpEymd.AllowEmptyState = False
        '
        '
        '
        Me.dtpEymd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtpEymd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpEymd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtpEymd.ButtonDropDown.Visible = True
        Me.dtpEymd.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Left
        Me.dtpEymd.IsPopupCalendarOpen = False
        Me.dtpEymd.Location = New System.Drawing.Point(244, 2)
        Me.dtpEymd.MinDate = New Date(2017, 5, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtpEymd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpEymd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtpEymd.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtpEymd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtpEymd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpEymd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtpEymd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtpEymd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtpEymd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtpEymd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpEymd.MonthCalendar.DisplayMonth = New Date(2018, 3, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtpEymd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtpEymd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpEymd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtpEymd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpEymd.MonthCalendar.TodayButtonVisible = True
        Me.dtpEymd.Name = "dtpEymd"
        Me.dtpEymd.Size = New System.Drawing.Size(113, 21)
        Me.dtpEymd.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.dtpEymd.TabIndex = 96
        Me.dtpEymd.Value = New Date(2018, 3, 27, 20, 4, 53, 307)
        '
        'LabelX1
        '
        Me.LabelX1.AutoSize = True
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(80, 4)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(54, 18)
        Me.LabelX1.Symbol = ChrW(&HF0DA)
        Me.LabelX1.SymbolSize = 10.0!
        Me.LabelX1.TabIndex = 97
        Me.LabelX1.Text = "기간"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.optCancel2)
        Me.Panel2.Controls.Add(Me.optCancel1)
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(160, 27)
        Me.Panel2.TabIndex = 98
        '
        'optCancel2
        '
        Me.optCancel2.AutoSize = True
        Me.optCancel2.Location = New System.Drawing.Point(108, 5)
        Me.optCancel2.Name = "optCancel2"
        Me.optCancel2.Size = New System.Drawing.Size(47, 16)
        Me.optCancel2.TabIndex = 1
        Me.optCancel2.Text = "포함"
        Me.optCancel2.UseVisualStyleBackColor = True
        '
        'optCancel1
        '
        Me.optCancel1.AutoSize = True
        Me.optCancel1.Checked = True
        Me.optCancel1.Location = New System.Drawing.Point(3, 5)
        Me.optCancel1.Name = "optCancel1"
        Me.optCancel1.Size = New System.Drawing.Size(99, 16)
        Me.optCancel1.TabIndex = 0
        Me.optCancel1.TabStop = True
        Me.optCancel1.Text = "취소보고 제외"
        Me.optCancel1.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Controls.Add(Me.RadioButton3)
        Me.Panel3.Controls.Add(Me.RadioButton4)
        Me.Panel3.Location = New System.Drawing.Point(169, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(160, 27)
        Me.Panel3.TabIndex = 99
        Me.Panel3.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.optOk2)
        Me.Panel4.Controls.Add(Me.optOk1)
        Me.Panel4.Location = New System.Drawing.Point(-1, -1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(160, 27)
        Me.Panel4.TabIndex = 100
        '
        'optOk2
        '
        Me.optOk2.AutoSize = True
        Me.optOk2.Location = New System.Drawing.Point(108, 5)
        Me.optOk2.Name = "optOk2"
        Me.optOk2.Size = New System.Drawing.Size(47, 16)
        Me.optOk2.TabIndex = 1
        Me.optOk2.Text = "전체"
        Me.optOk2.UseVisualStyleBackColor = True
        '
        'optOk1
        '
        Me.optOk1.AutoSize = True
        Me.optOk1.Checked = True
        Me.optOk1.Location = New System.Drawing.Point(3, 5)
        Me.optOk1.Name = "optOk1"
        Me.optOk1.Size = New System.Drawing.Size(99, 16)
        Me.optOk1.TabIndex = 0
        Me.optOk1.TabStop = True
        Me.optOk1.Text = "정상건만 조회"
        Me.optOk1.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(108, 5)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton3.TabIndex = 1
        Me.RadioButton3.Text = "전체"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Checked = True
        Me.RadioButton4.Location = New System.Drawing.Point(3, 5)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(99, 16)
        Me.RadioButton4.TabIndex = 0
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "정상건만 조회"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'pnlTop
        '
        Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnlTop.Controls.Add(Me.chkNoBogo)
        Me.pnlTop.Controls.Add(Me.btnSearch)
        Me.pnlTop.Controls.Add(Me.btnPrint)
        Me.pnlTop.Controls.Add(Me.btnExcel)
        Me.pnlTop.Controls.Add(Me.Panel2)
        Me.pnlTop.Controls.Add(Me.Panel3)
        Me.pnlTop.Controls.Add(Me.btnExit)
        Me.pnlTop.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1102, 33)
        Me.pnlTop.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlTop.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.pnlTop.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlTop.Style.Font = New System.Drawing.Font("돋움", 14.25!, System.Drawing.FontStyle.Bold)
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 166
        '
        'btnSearch
        '
        Me.btnSearch.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSearch.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSearch.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSearch.Location = New System.Drawing.Point(802, 0)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 33)
        Me.btnSearch.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnSearch.Symbol = ChrW(&HF002)
        Me.btnSearch.SymbolSize = 15.0!
        Me.btnSearch.TabIndex = 299
        Me.btnSearch.Text = "조회"
        '
        'btnPrint
        '
        Me.btnPrint.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnPrint.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnPrint.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnPrint.Location = New System.Drawing.Point(877, 0)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 33)
        Me.btnPrint.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnPrint.Symbol = ChrW(&HF016)
        Me.btnPrint.SymbolSize = 15.0!
        Me.btnPrint.TabIndex = 298
        Me.btnPrint.Text = "출력"
        '
        'btnExcel
        '
        Me.btnExcel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExcel.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnExcel.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExcel.Location = New System.Drawing.Point(952, 0)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Size = New System.Drawing.Size(75, 33)
        Me.btnExcel.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnExcel.Symbol = ChrW(&HF016)
        Me.btnExcel.SymbolSize = 15.0!
        Me.btnExcel.TabIndex = 278
        Me.btnExcel.Text = "엑셀"
        '
        'btnExit
        '
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExit.Location = New System.Drawing.Point(1027, 0)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 33)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnExit.Symbol = ChrW(&HF011)
        Me.btnExit.SymbolColor = System.Drawing.Color.DarkRed
        Me.btnExit.SymbolSize = 15.0!
        Me.btnExit.TabIndex = 64
        Me.btnExit.Text = "종료(&X)"
        '
        'sprCnt
        '
        Me.sprCnt.AccessibleDescription = "sprCnt, Sheet1, Row 0, Column 0, "
        Me.sprCnt.Dock = System.Windows.Forms.DockStyle.Bottom
        '
        '
        '
        Me.sprCnt.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprCnt.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprCnt.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.sprCnt.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprCnt.Location = New System.Drawing.Point(0, 627)
        Me.sprCnt.Name = "sprCnt"
        Me.sprCnt.PaintSelectionHeader = False
        Me.sprCnt.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprCnt_Sheet1})
        Me.sprCnt.Size = New System.Drawing.Size(1102, 234)
        Me.sprCnt.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprCnt.TabIndex = 172
        '
        '
        '
        Me.sprCnt.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprCnt.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprCnt.VerticalScrollBar.Renderer = FlatScrollBarRenderer2
        '
        'sprCnt_Sheet1
        '
        Me.sprCnt_Sheet1.Reset()
        Me.sprCnt_Sheet1.SheetName = "Sheet1"
        Me.sprCnt_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        Me.sprCnt_Sheet1.ColumnCount = 12
        Me.sprCnt_Sheet1.ColumnHeader.RowCount = 2
        Me.sprCnt_Sheet1.RowCount = 1
        Me.sprCnt_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprCnt_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprCnt_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprCnt_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprCnt_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprCnt_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprCnt_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprCnt_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprCnt_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprCnt_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprCnt_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprCnt_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprCnt_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprCnt_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprCnt_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprCnt_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprCnt_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(0, 0).BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(0, 0).RowSpan = 2
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "조회일자구분"
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(0, 1).BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(0, 1).RowSpan = 2
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "조회일자"
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(0, 2).BackColor = System.Drawing.SystemColors.Highlight
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(0, 2).ColumnSpan = 4
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(0, 2).Font = Nothing
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(0, 2).ForeColor = System.Drawing.Color.White
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "Nims 보고 건수"
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "신규 보고건수"
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "변경 보고건수"
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "취소 보고건수"
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(0, 6).BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(0, 6).ColumnSpan = 4
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "연계보고 보고 건수"
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(0, 10).BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(0, 10).RowSpan = 2
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(0, 10).Value = "점검결과"
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(0, 11).BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(0, 11).RowSpan = 2
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(0, 11).Value = "비고"
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(1, 1).Value = "조회일자"
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(1, 2).BackColor = System.Drawing.SystemColors.Highlight
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(1, 2).Font = Nothing
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(1, 2).ForeColor = System.Drawing.Color.White
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(1, 2).Value = "전체"
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(1, 3).BackColor = System.Drawing.SystemColors.Highlight
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(1, 3).Font = Nothing
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(1, 3).ForeColor = System.Drawing.Color.White
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(1, 3).Value = "신규"
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(1, 4).BackColor = System.Drawing.SystemColors.Highlight
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(1, 4).Font = Nothing
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(1, 4).ForeColor = System.Drawing.Color.White
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(1, 4).Value = "변경"
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(1, 5).BackColor = System.Drawing.SystemColors.Highlight
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(1, 5).Font = Nothing
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(1, 5).ForeColor = System.Drawing.Color.White
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(1, 5).Value = "취소"
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(1, 6).BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(1, 6).Value = "전체"
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(1, 7).BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(1, 7).Value = "신규"
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(1, 8).BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(1, 8).Value = "변경"
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(1, 9).BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(1, 9).Value = "취소"
        Me.sprCnt_Sheet1.ColumnHeader.Cells.Get(1, 10).Value = "점검결과"
        Me.sprCnt_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprCnt_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprCnt_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprCnt_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprCnt_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprCnt_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprCnt_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprCnt_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprCnt_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprCnt_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCnt_Sheet1.Columns.Get(0).Locked = True
        Me.sprCnt_Sheet1.Columns.Get(0).Tag = "조회일자구분"
        Me.sprCnt_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCnt_Sheet1.Columns.Get(0).Width = 86.0!
        Me.sprCnt_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCnt_Sheet1.Columns.Get(1).Label = "조회일자"
        Me.sprCnt_Sheet1.Columns.Get(1).Locked = True
        Me.sprCnt_Sheet1.Columns.Get(1).Tag = "조회일자"
        Me.sprCnt_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCnt_Sheet1.Columns.Get(1).Width = 110.0!
        Me.sprCnt_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCnt_Sheet1.Columns.Get(2).Label = "전체"
        Me.sprCnt_Sheet1.Columns.Get(2).Locked = True
        Me.sprCnt_Sheet1.Columns.Get(2).Tag = "Nims전체"
        Me.sprCnt_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCnt_Sheet1.Columns.Get(2).Width = 80.0!
        Me.sprCnt_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCnt_Sheet1.Columns.Get(3).Label = "신규"
        Me.sprCnt_Sheet1.Columns.Get(3).Locked = True
        Me.sprCnt_Sheet1.Columns.Get(3).Tag = "Nims신규"
        Me.sprCnt_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCnt_Sheet1.Columns.Get(3).Width = 80.0!
        Me.sprCnt_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCnt_Sheet1.Columns.Get(4).Label = "변경"
        Me.sprCnt_Sheet1.Columns.Get(4).Locked = True
        Me.sprCnt_Sheet1.Columns.Get(4).Tag = "Nims변경"
        Me.sprCnt_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCnt_Sheet1.Columns.Get(4).Width = 80.0!
        Me.sprCnt_Sheet1.Columns.Get(5).Border = ComplexBorder1
        Me.sprCnt_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCnt_Sheet1.Columns.Get(5).Label = "취소"
        Me.sprCnt_Sheet1.Columns.Get(5).Locked = True
        Me.sprCnt_Sheet1.Columns.Get(5).Tag = "Nims취소"
        Me.sprCnt_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCnt_Sheet1.Columns.Get(5).Width = 80.0!
        Me.sprCnt_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCnt_Sheet1.Columns.Get(6).Label = "전체"
        Me.sprCnt_Sheet1.Columns.Get(6).Locked = True
        Me.sprCnt_Sheet1.Columns.Get(6).Tag = "연계전체"
        Me.sprCnt_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCnt_Sheet1.Columns.Get(6).Width = 80.0!
        Me.sprCnt_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCnt_Sheet1.Columns.Get(7).Label = "신규"
        Me.sprCnt_Sheet1.Columns.Get(7).Locked = True
        Me.sprCnt_Sheet1.Columns.Get(7).Tag = "연계신규"
        Me.sprCnt_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCnt_Sheet1.Columns.Get(7).Width = 80.0!
        Me.sprCnt_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCnt_Sheet1.Columns.Get(8).Label = "변경"
        Me.sprCnt_Sheet1.Columns.Get(8).Locked = True
        Me.sprCnt_Sheet1.Columns.Get(8).Tag = "연계변경"
        Me.sprCnt_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCnt_Sheet1.Columns.Get(8).Width = 80.0!
        Me.sprCnt_Sheet1.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCnt_Sheet1.Columns.Get(9).Label = "취소"
        Me.sprCnt_Sheet1.Columns.Get(9).Locked = True
        Me.sprCnt_Sheet1.Columns.Get(9).Tag = "연계취소"
        Me.sprCnt_Sheet1.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCnt_Sheet1.Columns.Get(9).Width = 80.0!
        Me.sprCnt_Sheet1.Columns.Get(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCnt_Sheet1.Columns.Get(10).Label = "점검결과"
        Me.sprCnt_Sheet1.Columns.Get(10).Locked = True
        Me.sprCnt_Sheet1.Columns.Get(10).Tag = "점검결과"
        Me.sprCnt_Sheet1.Columns.Get(10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCnt_Sheet1.Columns.Get(11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCnt_Sheet1.Columns.Get(11).Locked = True
        Me.sprCnt_Sheet1.Columns.Get(11).Tag = "비고"
        Me.sprCnt_Sheet1.Columns.Get(11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCnt_Sheet1.Columns.Get(11).Width = 150.0!
        Me.sprCnt_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprCnt_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprCnt_Sheet1.DefaultStyle.Locked = False
        Me.sprCnt_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprCnt_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprCnt_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprCnt_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprCnt_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprCnt_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprCnt_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprCnt_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprCnt_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprCnt_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprCnt_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprCnt_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprCnt_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprCnt_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprCnt_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprCnt_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprCnt_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprCnt_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprCnt_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprCnt_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprCnt_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprCnt_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprCnt_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprCnt_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprCnt_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprCnt_Sheet1.Rows.Default.Height = 18.0!
        Me.sprCnt_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprCnt_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprCnt_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprCnt_Sheet1.SheetCornerStyle.Locked = False
        Me.sprCnt_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprCnt_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprCnt_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprCnt_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Splitter1.Location = New System.Drawing.Point(0, 625)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(1102, 2)
        Me.Splitter1.TabIndex = 173
        Me.Splitter1.TabStop = False
        '
        'DetailSheet
        '
        Me.DetailSheet.AccessibleDescription = "sprDtl, 보고검증, Row 0, Column 0"
        Me.DetailSheet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetailSheet.Location = New System.Drawing.Point(0, 66)
        Me.DetailSheet.Name = "sprDtl"
        Me.DetailSheet.PaintSelectionHeader = False
        Me.DetailSheet.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprDtl_Sheet1, Me.sprDtl_Sheet2})
        Me.DetailSheet.Size = New System.Drawing.Size(1102, 559)
        Me.DetailSheet.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.DetailSheet.TabIndex = 174
        Me.DetailSheet.TabStripPolicy = FarPoint.Win.Spread.TabStripPolicy.Always
        Me.DetailSheet.ActiveSheetIndex = 1
        '
        'sprDtl_Sheet1
        '
        Me.sprDtl_Sheet1.Reset()
        Me.sprDtl_Sheet1.SheetName = "검색"
        Me.sprDtl_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        Me.sprDtl_Sheet1.ColumnCount = 13
        Me.sprDtl_Sheet1.RowCount = 1
        Me.sprDtl_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprDtl_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDtl_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDtl_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDtl_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprDtl_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprDtl_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprDtl_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprDtl_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDtl_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDtl_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDtl_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDtl_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprDtl_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprDtl_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprDtl_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprDtl_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDtl_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = " "
        Me.sprDtl_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "조제일자"
        Me.sprDtl_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "제품명"
        Me.sprDtl_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "제품코드"
        Me.sprDtl_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "제조번호"
        Me.sprDtl_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "일련번호"
        Me.sprDtl_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "Nims" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "보고수량"
        Me.sprDtl_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "처방전발급번호"
        Me.sprDtl_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "입출고"
        Me.sprDtl_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "상태"
        Me.sprDtl_Sheet1.ColumnHeader.Cells.Get(0, 10).Value = "보고방식"
        Me.sprDtl_Sheet1.ColumnHeader.Cells.Get(0, 11).Value = "사용자보고식별번호"
        Me.sprDtl_Sheet1.ColumnHeader.Cells.Get(0, 12).Value = "참조사용자보고식별번호"
        Me.sprDtl_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDtl_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDtl_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDtl_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprDtl_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprDtl_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprDtl_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprDtl_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDtl_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDtl_Sheet1.ColumnHeader.Rows.Get(0).Height = 30.0!
        Me.sprDtl_Sheet1.Columns.Get(0).Label = " "
        Me.sprDtl_Sheet1.Columns.Get(0).Tag = " "
        Me.sprDtl_Sheet1.Columns.Get(0).Width = 20.0!
        Me.sprDtl_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDtl_Sheet1.Columns.Get(1).Label = "조제일자"
        Me.sprDtl_Sheet1.Columns.Get(1).Tag = "조제일자"
        Me.sprDtl_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDtl_Sheet1.Columns.Get(1).Width = 82.0!
        Me.sprDtl_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprDtl_Sheet1.Columns.Get(2).Label = "제품명"
        Me.sprDtl_Sheet1.Columns.Get(2).Tag = "제품명"
        Me.sprDtl_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDtl_Sheet1.Columns.Get(2).Width = 342.0!
        Me.sprDtl_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprDtl_Sheet1.Columns.Get(3).Label = "제품코드"
        Me.sprDtl_Sheet1.Columns.Get(3).Tag = "제품코드"
        Me.sprDtl_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDtl_Sheet1.Columns.Get(3).Width = 108.0!
        Me.sprDtl_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprDtl_Sheet1.Columns.Get(4).Label = "제조번호"
        Me.sprDtl_Sheet1.Columns.Get(4).Tag = "제조번호"
        Me.sprDtl_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDtl_Sheet1.Columns.Get(4).Width = 78.0!
        Me.sprDtl_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprDtl_Sheet1.Columns.Get(5).Label = "일련번호"
        Me.sprDtl_Sheet1.Columns.Get(5).Tag = "일련번호"
        Me.sprDtl_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDtl_Sheet1.Columns.Get(5).Width = 73.0!
        Me.sprDtl_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprDtl_Sheet1.Columns.Get(6).Label = "Nims" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "보고수량"
        Me.sprDtl_Sheet1.Columns.Get(6).Tag = "Nims보고수량"
        Me.sprDtl_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDtl_Sheet1.Columns.Get(6).Width = 62.0!
        Me.sprDtl_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDtl_Sheet1.Columns.Get(7).Label = "처방전발급번호"
        Me.sprDtl_Sheet1.Columns.Get(7).Tag = "처방전발급번호"
        Me.sprDtl_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDtl_Sheet1.Columns.Get(7).Width = 96.0!
        Me.sprDtl_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDtl_Sheet1.Columns.Get(8).Label = "입출고"
        Me.sprDtl_Sheet1.Columns.Get(8).Tag = "입출고"
        Me.sprDtl_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDtl_Sheet1.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDtl_Sheet1.Columns.Get(9).Label = "상태"
        Me.sprDtl_Sheet1.Columns.Get(9).Tag = "상태"
        Me.sprDtl_Sheet1.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDtl_Sheet1.Columns.Get(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDtl_Sheet1.Columns.Get(10).Label = "보고방식"
        Me.sprDtl_Sheet1.Columns.Get(10).Tag = "보고방식"
        Me.sprDtl_Sheet1.Columns.Get(10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDtl_Sheet1.Columns.Get(10).Width = 64.0!
        TextCellType1.ReadOnly = True
        Me.sprDtl_Sheet1.Columns.Get(11).CellType = TextCellType1
        Me.sprDtl_Sheet1.Columns.Get(11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDtl_Sheet1.Columns.Get(11).Label = "사용자보고식별번호"
        Me.sprDtl_Sheet1.Columns.Get(11).Tag = "사용자보고식별번호"
        Me.sprDtl_Sheet1.Columns.Get(11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDtl_Sheet1.Columns.Get(11).Width = 160.0!
        TextCellType2.ReadOnly = True
        Me.sprDtl_Sheet1.Columns.Get(12).CellType = TextCellType2
        Me.sprDtl_Sheet1.Columns.Get(12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDtl_Sheet1.Columns.Get(12).Label = "참조사용자보고식별번호"
        Me.sprDtl_Sheet1.Columns.Get(12).Tag = "참조사용자보고식별번호"
        Me.sprDtl_Sheet1.Columns.Get(12).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDtl_Sheet1.Columns.Get(12).Width = 160.0!
        Me.sprDtl_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDtl_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDtl_Sheet1.DefaultStyle.Locked = False
        Me.sprDtl_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprDtl_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDtl_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDtl_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprDtl_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprDtl_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprDtl_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprDtl_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDtl_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDtl_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDtl_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprDtl_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprDtl_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprDtl_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprDtl_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDtl_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.ExtendedSelect
        Me.sprDtl_Sheet1.Protect = True
        Me.sprDtl_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprDtl_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDtl_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDtl_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDtl_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprDtl_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprDtl_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprDtl_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprDtl_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDtl_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDtl_Sheet1.Rows.Default.Height = 18.0!
        Me.sprDtl_Sheet1.SelectionPolicy = FarPoint.Win.Spread.Model.SelectionPolicy.MultiRange
        Me.sprDtl_Sheet1.SelectionUnit = FarPoint.Win.Spread.Model.SelectionUnit.Row
        Me.sprDtl_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDtl_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDtl_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprDtl_Sheet1.SheetCornerStyle.Locked = False
        Me.sprDtl_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprDtl_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprDtl_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDtl_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        '
        'sprDtl_Sheet2
        '
        Me.sprDtl_Sheet2.Reset()
        Me.sprDtl_Sheet2.SheetName = "보고검증"
        Me.sprDtl_Sheet2.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        Me.sprDtl_Sheet2.ColumnCount = 12
        Me.sprDtl_Sheet2.ColumnHeader.RowCount = 2
        Me.sprDtl_Sheet2.RowCount = 1
        Me.sprDtl_Sheet2.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprDtl_Sheet2.Cells.Get(0, 11).Tag = ""
        Me.sprDtl_Sheet2.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDtl_Sheet2.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDtl_Sheet2.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDtl_Sheet2.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprDtl_Sheet2.ColumnFooter.DefaultStyle.Locked = False
        Me.sprDtl_Sheet2.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprDtl_Sheet2.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprDtl_Sheet2.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDtl_Sheet2.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDtl_Sheet2.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDtl_Sheet2.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDtl_Sheet2.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprDtl_Sheet2.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprDtl_Sheet2.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprDtl_Sheet2.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprDtl_Sheet2.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(0, 0).BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(0, 0).RowSpan = 2
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(0, 0).Value = "사용자보고식별번호"
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(0, 1).BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(0, 1).RowSpan = 2
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(0, 1).Value = "보고종류"
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(0, 2).BackColor = System.Drawing.SystemColors.Highlight
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(0, 2).ColumnSpan = 4
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(0, 2).Font = Nothing
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(0, 2).ForeColor = System.Drawing.Color.White
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(0, 2).Value = "Nims정보"
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(0, 5).Value = "Nims"
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(0, 6).BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(0, 6).ColumnSpan = 4
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(0, 6).Value = "연계보고정보"
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(0, 9).Value = "연계보고"
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(0, 10).BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(0, 10).RowSpan = 2
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(0, 10).Value = "비고"
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(0, 11).BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(0, 11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(0, 11).RowSpan = 2
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(0, 11).Value = "참조사용자식별번호"
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(0, 11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(1, 0).Value = "사용자보고식별번호"
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(1, 1).Value = "보고종류"
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(1, 2).BackColor = System.Drawing.SystemColors.Highlight
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(1, 2).Font = Nothing
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(1, 2).ForeColor = System.Drawing.Color.White
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(1, 2).Value = "보고일자"
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(1, 3).BackColor = System.Drawing.SystemColors.Highlight
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(1, 3).Font = Nothing
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(1, 3).ForeColor = System.Drawing.Color.White
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(1, 3).Value = "취급일자"
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(1, 4).BackColor = System.Drawing.SystemColors.Highlight
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(1, 4).Font = Nothing
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(1, 4).ForeColor = System.Drawing.Color.White
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(1, 4).Value = "처방전발급번호"
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(1, 5).BackColor = System.Drawing.SystemColors.Highlight
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(1, 5).Font = Nothing
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(1, 5).ForeColor = System.Drawing.Color.White
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(1, 5).Value = "보고"
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(1, 6).BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(1, 6).Value = "보고일자"
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(1, 7).BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(1, 7).Value = "취급일자"
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(1, 8).BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(1, 8).Value = "처방전발급번호"
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(1, 9).BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(1, 9).Value = "보고"
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(1, 10).Value = "비고"
        Me.sprDtl_Sheet2.ColumnHeader.Cells.Get(1, 11).Value = "참조사용자식별번호"
        Me.sprDtl_Sheet2.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDtl_Sheet2.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDtl_Sheet2.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDtl_Sheet2.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprDtl_Sheet2.ColumnHeader.DefaultStyle.Locked = False
        Me.sprDtl_Sheet2.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprDtl_Sheet2.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprDtl_Sheet2.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDtl_Sheet2.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDtl_Sheet2.ColumnHeader.Rows.Get(1).Height = 22.0!
        TextCellType3.ReadOnly = True
        Me.sprDtl_Sheet2.Columns.Get(0).CellType = TextCellType3
        Me.sprDtl_Sheet2.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDtl_Sheet2.Columns.Get(0).Label = "사용자보고식별번호"
        Me.sprDtl_Sheet2.Columns.Get(0).Locked = False
        Me.sprDtl_Sheet2.Columns.Get(0).Tag = "사용자보고식별번호"
        Me.sprDtl_Sheet2.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDtl_Sheet2.Columns.Get(0).Width = 180.0!
        Me.sprDtl_Sheet2.Columns.Get(1).CellType = TextCellType4
        Me.sprDtl_Sheet2.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDtl_Sheet2.Columns.Get(1).Label = "보고종류"
        Me.sprDtl_Sheet2.Columns.Get(1).Tag = "보고종류"
        Me.sprDtl_Sheet2.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDtl_Sheet2.Columns.Get(1).Width = 73.0!
        TextCellType5.ReadOnly = True
        Me.sprDtl_Sheet2.Columns.Get(2).CellType = TextCellType5
        Me.sprDtl_Sheet2.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDtl_Sheet2.Columns.Get(2).Label = "보고일자"
        Me.sprDtl_Sheet2.Columns.Get(2).Locked = False
        Me.sprDtl_Sheet2.Columns.Get(2).Tag = "Nims보고일자"
        Me.sprDtl_Sheet2.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDtl_Sheet2.Columns.Get(2).Width = 80.0!
        TextCellType6.ReadOnly = True
        Me.sprDtl_Sheet2.Columns.Get(3).CellType = TextCellType6
        Me.sprDtl_Sheet2.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDtl_Sheet2.Columns.Get(3).Label = "취급일자"
        Me.sprDtl_Sheet2.Columns.Get(3).Locked = False
        Me.sprDtl_Sheet2.Columns.Get(3).Tag = "Nims취급일자"
        Me.sprDtl_Sheet2.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDtl_Sheet2.Columns.Get(3).Width = 80.0!
        TextCellType7.ReadOnly = True
        Me.sprDtl_Sheet2.Columns.Get(4).CellType = TextCellType7
        Me.sprDtl_Sheet2.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDtl_Sheet2.Columns.Get(4).Label = "처방전발급번호"
        Me.sprDtl_Sheet2.Columns.Get(4).Locked = False
        Me.sprDtl_Sheet2.Columns.Get(4).Tag = "Nims처방전발급번호"
        Me.sprDtl_Sheet2.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDtl_Sheet2.Columns.Get(4).Width = 100.0!
        Me.sprDtl_Sheet2.Columns.Get(5).Border = ComplexBorder2
        TextCellType8.ReadOnly = True
        Me.sprDtl_Sheet2.Columns.Get(5).CellType = TextCellType8
        Me.sprDtl_Sheet2.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDtl_Sheet2.Columns.Get(5).Label = "보고"
        Me.sprDtl_Sheet2.Columns.Get(5).Locked = False
        Me.sprDtl_Sheet2.Columns.Get(5).Tag = "Nims보고"
        Me.sprDtl_Sheet2.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDtl_Sheet2.Columns.Get(5).Width = 30.0!
        TextCellType9.ReadOnly = True
        Me.sprDtl_Sheet2.Columns.Get(6).CellType = TextCellType9
        Me.sprDtl_Sheet2.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDtl_Sheet2.Columns.Get(6).Label = "보고일자"
        Me.sprDtl_Sheet2.Columns.Get(6).Locked = False
        Me.sprDtl_Sheet2.Columns.Get(6).Tag = "연계보고보고일자"
        Me.sprDtl_Sheet2.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDtl_Sheet2.Columns.Get(6).Width = 80.0!
        TextCellType10.ReadOnly = True
        Me.sprDtl_Sheet2.Columns.Get(7).CellType = TextCellType10
        Me.sprDtl_Sheet2.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDtl_Sheet2.Columns.Get(7).Label = "취급일자"
        Me.sprDtl_Sheet2.Columns.Get(7).Locked = False
        Me.sprDtl_Sheet2.Columns.Get(7).Tag = "연계보고취급일자"
        Me.sprDtl_Sheet2.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDtl_Sheet2.Columns.Get(7).Width = 80.0!
        TextCellType11.ReadOnly = True
        Me.sprDtl_Sheet2.Columns.Get(8).CellType = TextCellType11
        Me.sprDtl_Sheet2.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDtl_Sheet2.Columns.Get(8).Label = "처방전발급번호"
        Me.sprDtl_Sheet2.Columns.Get(8).Locked = False
        Me.sprDtl_Sheet2.Columns.Get(8).Tag = "연계보고처방전발급번호"
        Me.sprDtl_Sheet2.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDtl_Sheet2.Columns.Get(8).Width = 100.0!
        TextCellType12.ReadOnly = True
        Me.sprDtl_Sheet2.Columns.Get(9).CellType = TextCellType12
        Me.sprDtl_Sheet2.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDtl_Sheet2.Columns.Get(9).Label = "보고"
        Me.sprDtl_Sheet2.Columns.Get(9).Locked = False
        Me.sprDtl_Sheet2.Columns.Get(9).Tag = "연계보고보고"
        Me.sprDtl_Sheet2.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDtl_Sheet2.Columns.Get(9).Width = 30.0!
        TextCellType13.ReadOnly = True
        Me.sprDtl_Sheet2.Columns.Get(10).CellType = TextCellType13
        Me.sprDtl_Sheet2.Columns.Get(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDtl_Sheet2.Columns.Get(10).Label = "비고"
        Me.sprDtl_Sheet2.Columns.Get(10).Locked = False
        Me.sprDtl_Sheet2.Columns.Get(10).Tag = "비고"
        Me.sprDtl_Sheet2.Columns.Get(10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDtl_Sheet2.Columns.Get(10).Width = 130.0!
        Me.sprDtl_Sheet2.Columns.Get(11).Label = "참조사용자식별번호"
        Me.sprDtl_Sheet2.Columns.Get(11).Tag = "참조사용자식별번호"
        Me.sprDtl_Sheet2.Columns.Get(11).Width = 201.0!
        Me.sprDtl_Sheet2.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDtl_Sheet2.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDtl_Sheet2.DefaultStyle.Locked = False
        Me.sprDtl_Sheet2.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprDtl_Sheet2.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDtl_Sheet2.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDtl_Sheet2.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprDtl_Sheet2.FilterBar.DefaultStyle.Locked = False
        Me.sprDtl_Sheet2.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprDtl_Sheet2.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprDtl_Sheet2.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDtl_Sheet2.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDtl_Sheet2.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDtl_Sheet2.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprDtl_Sheet2.FilterBarHeaderStyle.Locked = False
        Me.sprDtl_Sheet2.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprDtl_Sheet2.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprDtl_Sheet2.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDtl_Sheet2.Protect = True
        Me.sprDtl_Sheet2.RowHeader.Columns.Default.Resizable = False
        Me.sprDtl_Sheet2.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDtl_Sheet2.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDtl_Sheet2.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDtl_Sheet2.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprDtl_Sheet2.RowHeader.DefaultStyle.Locked = False
        Me.sprDtl_Sheet2.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprDtl_Sheet2.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprDtl_Sheet2.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDtl_Sheet2.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDtl_Sheet2.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDtl_Sheet2.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDtl_Sheet2.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[General]
        Me.sprDtl_Sheet2.SheetCornerStyle.Locked = False
        Me.sprDtl_Sheet2.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprDtl_Sheet2.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprDtl_Sheet2.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDtl_Sheet2.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        '
        'chkNoBogo
        '
        Me.chkNoBogo.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkNoBogo.Location = New System.Drawing.Point(665, 0)
        Me.chkNoBogo.Name = "chkNoBogo"
        Me.chkNoBogo.Properties.Appearance.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNoBogo.Properties.Appearance.Options.UseFont = True
        Me.chkNoBogo.Properties.Caption = "Nims 미전송건 제외"
        Me.chkNoBogo.Size = New System.Drawing.Size(137, 33)
        Me.chkNoBogo.TabIndex = 300
        Me.chkNoBogo.Visible = False
        '
        'frmReportDtl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1102, 861)
        Me.Controls.Add(Me.DetailSheet)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.sprCnt)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pnlTop)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmReportDtl"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "보고내역 상세 확인"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlSort.ResumeLayout(False)
        Me.pnlSort.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.dtpSymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpEymd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.pnlTop.ResumeLayout(False)
        CType(Me.sprCnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprCnt_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailSheet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprDtl_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprDtl_Sheet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNoBogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
