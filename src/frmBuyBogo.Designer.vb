Partial Class frmBuyBogo
    Inherits DevComponents.DotNetBar.OfficeForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim NamedStyle8 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderFlatOffice2016White")
        Dim FlatColumnHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim NamedStyle9 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarFlatOffice2016White")
        Dim FilterBarCellType1 As FarPoint.Win.Spread.CellType.FilterBarCellType = New FarPoint.Win.Spread.CellType.FilterBarCellType()
        Dim NamedStyle10 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarHeaderFlatOffice2016White")
        Dim FlatFilterBarHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim NamedStyle11 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnFooterFlatOffice2016White")
        Dim FlatColumnFooterRenderer1 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim NamedStyle12 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderFlatOffice2016White")
        Dim FlatRowHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim NamedStyle13 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerHeaderFlatOffice2016White")
        Dim FlatCornerHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer()
        Dim NamedStyle14 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerFooterFlatOffice2016White")
        Dim FlatCornerFooterRenderer1 As FarPoint.Win.Spread.CellType.FlatCornerFooterRenderer = New FarPoint.Win.Spread.CellType.FlatCornerFooterRenderer()
        Dim NamedStyle15 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim GeneralCellType1 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Dim SpreadSkin1 As FarPoint.Win.Spread.SpreadSkin = New FarPoint.Win.Spread.SpreadSkin()
        Dim NamedStyle16 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnFooterFlatOffice2016White")
        Dim NamedStyle17 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderFlatOffice2016White")
        Dim NamedStyle18 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerHeaderFlatOffice2016White")
        Dim NamedStyle19 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerFooterFlatOffice2016White")
        Dim NamedStyle20 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim NamedStyle21 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarFlatOffice2016White")
        Dim NamedStyle22 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarHeaderFlatOffice2016White")
        Dim FlatFocusIndicatorRenderer1 As FarPoint.Win.Spread.FlatFocusIndicatorRenderer = New FarPoint.Win.Spread.FlatFocusIndicatorRenderer()
        Dim FlatInterfaceRenderer1 As FarPoint.Win.Spread.FlatInterfaceRenderer = New FarPoint.Win.Spread.FlatInterfaceRenderer()
        Dim NamedStyle23 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderFlatOffice2016White")
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim StatusBarSkin1 As FarPoint.Win.Spread.StatusBarSkin = New FarPoint.Win.Spread.StatusBarSkin()
        Dim FlatScrollBarRenderer3 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBuyBogo))
        Me.btnPurchase = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.dtiYmd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.txtName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtTel = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.txtMPhone = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtBogoName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.btnSearchCompany = New DevComponents.DotNetBar.ButtonX()
        Me.txtOpDrugCompany = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.lblOpStorage = New DevComponents.DotNetBar.LabelX()
        Me.cmbOpStorage = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.lblProductCode = New DevComponents.DotNetBar.LabelX()
        Me.txtProductCode = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.btnSearchProduct = New DevComponents.DotNetBar.ButtonX()
        Me.txtProductMyung = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.lblJejono = New DevComponents.DotNetBar.LabelX()
        Me.txtJejoNo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.btnJejoNo = New DevComponents.DotNetBar.ButtonX()
        Me.btnIlNo = New DevComponents.DotNetBar.ButtonX()
        Me.txtIlNo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.lblilno = New DevComponents.DotNetBar.LabelX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.txtBarcode = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.lblValidity = New DevComponents.DotNetBar.LabelX()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.lblUSu = New DevComponents.DotNetBar.LabelX()
        Me.dtiVal = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.txtPrdUSu = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtUSu = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.lblUDanwi = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.txtBogoYmd = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.lblPrdNDanwi = New DevComponents.DotNetBar.LabelX()
        Me.lblPrdUDanwi = New DevComponents.DotNetBar.LabelX()
        Me.btnBarcode = New DevComponents.DotNetBar.ButtonX()
        Me.lblNDanwi = New DevComponents.DotNetBar.LabelX()
        Me.txtNSu = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtPrdNSu = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.cmbStorage = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.txtSpecial = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.lblInfo = New DevComponents.DotNetBar.LabelX()
        Me.btnListAdd = New DevComponents.DotNetBar.ButtonX()
        Me.btnListDel = New DevComponents.DotNetBar.ButtonX()
        Me.sprList = New FarPoint.Win.Spread.FpSpread()
        Me.sprList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.btnReplace = New DevComponents.DotNetBar.ButtonX()
        Me.lblBigo = New DevComponents.DotNetBar.LabelX()
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.btnOK = New DevComponents.DotNetBar.ButtonX()
        Me.btnClear = New DevComponents.DotNetBar.ButtonX()
        Me.btnSetting = New DevComponents.DotNetBar.ButtonX()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.pnlOp = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.cmbOpDrugNo = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.pnlPrd = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.txtUserSeq = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.chkSendNims = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.txtBigo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.lblSu = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        CType(Me.dtiYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtiVal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx2.SuspendLayout()
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        Me.pnlOp.SuspendLayout()
        Me.pnlPrd.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnPurchase
        '
        Me.btnPurchase.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnPurchase.Location = New System.Drawing.Point(682, 278)
        Me.btnPurchase.Name = "btnPurchase"
        Me.btnPurchase.Size = New System.Drawing.Size(106, 23)
        Me.btnPurchase.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnPurchase.TabIndex = 11
        Me.btnPurchase.Text = "구입대상목록조회"
        '
        'LabelX3
        '
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(3, 35)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(86, 21)
        Me.LabelX3.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX3.SymbolSize = 10.0!
        Me.LabelX3.TabIndex = 1
        Me.LabelX3.Text = "취급일자"
        '
        'dtiYmd
        '
        '
        '
        '
        Me.dtiYmd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtiYmd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.dtiYmd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtiYmd.ButtonDropDown.Visible = True
        Me.dtiYmd.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Left
        Me.dtiYmd.IsPopupCalendarOpen = False
        Me.dtiYmd.Location = New System.Drawing.Point(83, 35)
        '
        '
        '
        Me.dtiYmd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiYmd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtiYmd.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiYmd.MonthCalendar.DisplayMonth = New Date(2018, 2, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtiYmd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtiYmd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiYmd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtiYmd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiYmd.MonthCalendar.TodayButtonVisible = True
        Me.dtiYmd.Name = "dtiYmd"
        Me.dtiYmd.Size = New System.Drawing.Size(127, 21)
        Me.dtiYmd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtiYmd.TabIndex = 14
        '
        'LabelX4
        '
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(3, 89)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(107, 21)
        Me.LabelX4.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX4.SymbolSize = 10.0!
        Me.LabelX4.TabIndex = 15
        Me.LabelX4.Text = "담당자명"
        '
        'txtName
        '
        '
        '
        '
        Me.txtName.Border.Class = "TextBoxBorder"
        Me.txtName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtName.Location = New System.Drawing.Point(83, 89)
        Me.txtName.Name = "txtName"
        Me.txtName.PreventEnterBeep = True
        Me.txtName.Size = New System.Drawing.Size(127, 21)
        Me.txtName.TabIndex = 17
        '
        'txtTel
        '
        '
        '
        '
        Me.txtTel.Border.Class = "TextBoxBorder"
        Me.txtTel.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtTel.Location = New System.Drawing.Point(83, 116)
        Me.txtTel.Name = "txtTel"
        Me.txtTel.PreventEnterBeep = True
        Me.txtTel.Size = New System.Drawing.Size(127, 21)
        Me.txtTel.TabIndex = 18
        '
        'LabelX6
        '
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Location = New System.Drawing.Point(3, 62)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(94, 21)
        Me.LabelX6.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX6.SymbolSize = 10.0!
        Me.LabelX6.TabIndex = 19
        Me.LabelX6.Text = "보고자명"
        '
        'txtMPhone
        '
        '
        '
        '
        Me.txtMPhone.Border.Class = "TextBoxBorder"
        Me.txtMPhone.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMPhone.Location = New System.Drawing.Point(83, 143)
        Me.txtMPhone.Name = "txtMPhone"
        Me.txtMPhone.PreventEnterBeep = True
        Me.txtMPhone.Size = New System.Drawing.Size(127, 21)
        Me.txtMPhone.TabIndex = 22
        '
        'txtBogoName
        '
        Me.txtBogoName.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtBogoName.Border.Class = "TextBoxBorder"
        Me.txtBogoName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtBogoName.Location = New System.Drawing.Point(83, 62)
        Me.txtBogoName.Name = "txtBogoName"
        Me.txtBogoName.PreventEnterBeep = True
        Me.txtBogoName.Size = New System.Drawing.Size(127, 21)
        Me.txtBogoName.TabIndex = 21
        '
        'LabelX9
        '
        Me.LabelX9.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Location = New System.Drawing.Point(3, 8)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(86, 21)
        Me.LabelX9.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX9.SymbolSize = 10.0!
        Me.LabelX9.TabIndex = 24
        Me.LabelX9.Text = "상대업체"
        '
        'btnSearchCompany
        '
        Me.btnSearchCompany.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSearchCompany.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSearchCompany.Location = New System.Drawing.Point(135, 32)
        Me.btnSearchCompany.Name = "btnSearchCompany"
        Me.btnSearchCompany.Size = New System.Drawing.Size(31, 22)
        Me.btnSearchCompany.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSearchCompany.TabIndex = 1
        Me.btnSearchCompany.Text = "조회"
        '
        'txtOpDrugCompany
        '
        Me.txtOpDrugCompany.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtOpDrugCompany.Border.Class = "TextBoxBorder"
        Me.txtOpDrugCompany.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtOpDrugCompany.Location = New System.Drawing.Point(8, 88)
        Me.txtOpDrugCompany.Name = "txtOpDrugCompany"
        Me.txtOpDrugCompany.PreventEnterBeep = True
        Me.txtOpDrugCompany.Size = New System.Drawing.Size(158, 21)
        Me.txtOpDrugCompany.TabIndex = 3
        Me.txtOpDrugCompany.WatermarkBehavior = DevComponents.DotNetBar.eWatermarkBehavior.HideNonEmpty
        Me.txtOpDrugCompany.WatermarkColor = System.Drawing.SystemColors.Highlight
        '
        'lblOpStorage
        '
        Me.lblOpStorage.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblOpStorage.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblOpStorage.Location = New System.Drawing.Point(3, 116)
        Me.lblOpStorage.Name = "lblOpStorage"
        Me.lblOpStorage.Size = New System.Drawing.Size(105, 21)
        Me.lblOpStorage.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.lblOpStorage.SymbolSize = 10.0!
        Me.lblOpStorage.TabIndex = 28
        Me.lblOpStorage.Text = "상대업체저장소"
        '
        'cmbOpStorage
        '
        Me.cmbOpStorage.DisplayMember = "Text"
        Me.cmbOpStorage.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbOpStorage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOpStorage.FormattingEnabled = True
        Me.cmbOpStorage.ItemHeight = 16
        Me.cmbOpStorage.Location = New System.Drawing.Point(8, 142)
        Me.cmbOpStorage.Name = "cmbOpStorage"
        Me.cmbOpStorage.Size = New System.Drawing.Size(158, 22)
        Me.cmbOpStorage.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbOpStorage.TabIndex = 4
        '
        'lblProductCode
        '
        Me.lblProductCode.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblProductCode.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblProductCode.Location = New System.Drawing.Point(6, 35)
        Me.lblProductCode.Name = "lblProductCode"
        Me.lblProductCode.Size = New System.Drawing.Size(86, 21)
        Me.lblProductCode.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.lblProductCode.SymbolSize = 10.0!
        Me.lblProductCode.TabIndex = 31
        Me.lblProductCode.Text = "제품코드"
        '
        'txtProductCode
        '
        Me.txtProductCode.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtProductCode.Border.Class = "TextBoxBorder"
        Me.txtProductCode.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtProductCode.Location = New System.Drawing.Point(106, 35)
        Me.txtProductCode.Name = "txtProductCode"
        Me.txtProductCode.PreventEnterBeep = True
        Me.txtProductCode.Size = New System.Drawing.Size(130, 21)
        Me.txtProductCode.TabIndex = 7
        '
        'btnSearchProduct
        '
        Me.btnSearchProduct.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSearchProduct.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSearchProduct.Location = New System.Drawing.Point(242, 35)
        Me.btnSearchProduct.Name = "btnSearchProduct"
        Me.btnSearchProduct.Size = New System.Drawing.Size(40, 21)
        Me.btnSearchProduct.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSearchProduct.TabIndex = 8
        Me.btnSearchProduct.Text = "조회"
        '
        'txtProductMyung
        '
        Me.txtProductMyung.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtProductMyung.Border.Class = "TextBoxBorder"
        Me.txtProductMyung.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtProductMyung.Location = New System.Drawing.Point(288, 35)
        Me.txtProductMyung.Name = "txtProductMyung"
        Me.txtProductMyung.PreventEnterBeep = True
        Me.txtProductMyung.Size = New System.Drawing.Size(283, 21)
        Me.txtProductMyung.TabIndex = 34
        '
        'lblJejono
        '
        Me.lblJejono.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblJejono.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJejono.Location = New System.Drawing.Point(6, 62)
        Me.lblJejono.Name = "lblJejono"
        Me.lblJejono.Size = New System.Drawing.Size(86, 21)
        Me.lblJejono.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.lblJejono.SymbolSize = 10.0!
        Me.lblJejono.TabIndex = 35
        Me.lblJejono.Text = "제조번호"
        '
        'txtJejoNo
        '
        Me.txtJejoNo.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtJejoNo.Border.Class = "TextBoxBorder"
        Me.txtJejoNo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtJejoNo.Location = New System.Drawing.Point(106, 62)
        Me.txtJejoNo.Name = "txtJejoNo"
        Me.txtJejoNo.PreventEnterBeep = True
        Me.txtJejoNo.Size = New System.Drawing.Size(130, 21)
        Me.txtJejoNo.TabIndex = 9
        '
        'btnJejoNo
        '
        Me.btnJejoNo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnJejoNo.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnJejoNo.Location = New System.Drawing.Point(242, 62)
        Me.btnJejoNo.Name = "btnJejoNo"
        Me.btnJejoNo.Size = New System.Drawing.Size(40, 21)
        Me.btnJejoNo.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnJejoNo.TabIndex = 10
        Me.btnJejoNo.Text = "조회"
        '
        'btnIlNo
        '
        Me.btnIlNo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnIlNo.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnIlNo.Location = New System.Drawing.Point(242, 89)
        Me.btnIlNo.Name = "btnIlNo"
        Me.btnIlNo.Size = New System.Drawing.Size(40, 21)
        Me.btnIlNo.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnIlNo.TabIndex = 12
        Me.btnIlNo.Text = "조회"
        '
        'txtIlNo
        '
        Me.txtIlNo.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtIlNo.Border.Class = "TextBoxBorder"
        Me.txtIlNo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtIlNo.Location = New System.Drawing.Point(106, 89)
        Me.txtIlNo.Name = "txtIlNo"
        Me.txtIlNo.PreventEnterBeep = True
        Me.txtIlNo.Size = New System.Drawing.Size(130, 21)
        Me.txtIlNo.TabIndex = 11
        '
        'lblilno
        '
        Me.lblilno.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblilno.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblilno.Location = New System.Drawing.Point(6, 89)
        Me.lblilno.Name = "lblilno"
        Me.lblilno.Size = New System.Drawing.Size(86, 21)
        Me.lblilno.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.lblilno.SymbolSize = 10.0!
        Me.lblilno.TabIndex = 38
        Me.lblilno.Text = "일련번호"
        '
        'LabelX15
        '
        Me.LabelX15.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Location = New System.Drawing.Point(6, 8)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(103, 21)
        Me.LabelX15.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX15.SymbolSize = 10.0!
        Me.LabelX15.TabIndex = 41
        Me.LabelX15.Text = "Barcode/RFID"
        '
        'txtBarcode
        '
        '
        '
        '
        Me.txtBarcode.Border.Class = "TextBoxBorder"
        Me.txtBarcode.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtBarcode.Location = New System.Drawing.Point(106, 8)
        Me.txtBarcode.Name = "txtBarcode"
        Me.txtBarcode.PreventEnterBeep = True
        Me.txtBarcode.Size = New System.Drawing.Size(130, 21)
        Me.txtBarcode.TabIndex = 5
        '
        'lblValidity
        '
        Me.lblValidity.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblValidity.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblValidity.Location = New System.Drawing.Point(6, 144)
        Me.lblValidity.Name = "lblValidity"
        Me.lblValidity.Size = New System.Drawing.Size(97, 21)
        Me.lblValidity.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.lblValidity.SymbolSize = 10.0!
        Me.lblValidity.TabIndex = 43
        Me.lblValidity.Text = "유효기한"
        '
        'LabelX17
        '
        Me.LabelX17.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Location = New System.Drawing.Point(288, 62)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(133, 21)
        Me.LabelX17.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX17.SymbolSize = 10.0!
        Me.LabelX17.TabIndex = 44
        Me.LabelX17.Text = "제품최소유통단위"
        '
        'lblUSu
        '
        Me.lblUSu.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblUSu.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblUSu.Location = New System.Drawing.Point(288, 116)
        Me.lblUSu.Name = "lblUSu"
        Me.lblUSu.Size = New System.Drawing.Size(146, 21)
        Me.lblUSu.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.lblUSu.SymbolSize = 10.0!
        Me.lblUSu.TabIndex = 45
        Me.lblUSu.Text = "최소유통단위 구입수량"
        Me.lblUSu.WordWrap = True
        '
        'dtiVal
        '
        '
        '
        '
        Me.dtiVal.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtiVal.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.dtiVal.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtiVal.ButtonDropDown.Visible = True
        Me.dtiVal.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Left
        Me.dtiVal.IsPopupCalendarOpen = False
        Me.dtiVal.Location = New System.Drawing.Point(106, 144)
        Me.dtiVal.MinDate = New Date(2018, 5, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtiVal.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiVal.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtiVal.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtiVal.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtiVal.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiVal.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtiVal.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtiVal.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.dtiVal.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtiVal.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiVal.MonthCalendar.DisplayMonth = New Date(2018, 2, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtiVal.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtiVal.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiVal.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtiVal.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiVal.MonthCalendar.TodayButtonVisible = True
        Me.dtiVal.Name = "dtiVal"
        Me.dtiVal.Size = New System.Drawing.Size(130, 21)
        Me.dtiVal.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtiVal.TabIndex = 14
        '
        'txtPrdUSu
        '
        Me.txtPrdUSu.BackColor = System.Drawing.Color.LightGray
        '
        '
        '
        Me.txtPrdUSu.Border.Class = "TextBoxBorder"
        Me.txtPrdUSu.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPrdUSu.Location = New System.Drawing.Point(435, 62)
        Me.txtPrdUSu.Name = "txtPrdUSu"
        Me.txtPrdUSu.PreventEnterBeep = True
        Me.txtPrdUSu.ReadOnly = True
        Me.txtPrdUSu.Size = New System.Drawing.Size(56, 21)
        Me.txtPrdUSu.TabIndex = 47
        Me.txtPrdUSu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtUSu
        '
        '
        '
        '
        Me.txtUSu.Border.Class = "TextBoxBorder"
        Me.txtUSu.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtUSu.Location = New System.Drawing.Point(435, 116)
        Me.txtUSu.Name = "txtUSu"
        Me.txtUSu.PreventEnterBeep = True
        Me.txtUSu.Size = New System.Drawing.Size(56, 21)
        Me.txtUSu.TabIndex = 15
        Me.txtUSu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblUDanwi
        '
        Me.lblUDanwi.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblUDanwi.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblUDanwi.Location = New System.Drawing.Point(497, 116)
        Me.lblUDanwi.Name = "lblUDanwi"
        Me.lblUDanwi.Size = New System.Drawing.Size(74, 21)
        Me.lblUDanwi.TabIndex = 49
        Me.lblUDanwi.Text = "병"
        Me.lblUDanwi.WordWrap = True
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx2.Controls.Add(Me.txtBogoYmd)
        Me.PanelEx2.Controls.Add(Me.dtiYmd)
        Me.PanelEx2.Controls.Add(Me.txtName)
        Me.PanelEx2.Controls.Add(Me.txtTel)
        Me.PanelEx2.Controls.Add(Me.txtBogoName)
        Me.PanelEx2.Controls.Add(Me.txtMPhone)
        Me.PanelEx2.Controls.Add(Me.LabelX14)
        Me.PanelEx2.Controls.Add(Me.LabelX2)
        Me.PanelEx2.Controls.Add(Me.LabelX19)
        Me.PanelEx2.Controls.Add(Me.LabelX3)
        Me.PanelEx2.Controls.Add(Me.LabelX4)
        Me.PanelEx2.Controls.Add(Me.LabelX6)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Location = New System.Drawing.Point(12, 65)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(222, 172)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 50
        '
        'txtBogoYmd
        '
        '
        '
        '
        Me.txtBogoYmd.Border.Class = "TextBoxBorder"
        Me.txtBogoYmd.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtBogoYmd.Enabled = False
        Me.txtBogoYmd.Location = New System.Drawing.Point(83, 8)
        Me.txtBogoYmd.Name = "txtBogoYmd"
        Me.txtBogoYmd.PreventEnterBeep = True
        Me.txtBogoYmd.Size = New System.Drawing.Size(127, 21)
        Me.txtBogoYmd.TabIndex = 24
        Me.txtBogoYmd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelX14
        '
        Me.LabelX14.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Location = New System.Drawing.Point(3, 110)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(86, 31)
        Me.LabelX14.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX14.SymbolSize = 10.0!
        Me.LabelX14.TabIndex = 16
        Me.LabelX14.Text = "담당자" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "전화번호"
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(3, 141)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(86, 29)
        Me.LabelX2.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX2.SymbolSize = 10.0!
        Me.LabelX2.TabIndex = 20
        Me.LabelX2.Text = "담당자" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "휴대전화"
        '
        'LabelX19
        '
        Me.LabelX19.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Location = New System.Drawing.Point(3, 8)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(86, 21)
        Me.LabelX19.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX19.SymbolSize = 10.0!
        Me.LabelX19.TabIndex = 23
        Me.LabelX19.Text = "보고일자"
        '
        'lblPrdNDanwi
        '
        Me.lblPrdNDanwi.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblPrdNDanwi.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblPrdNDanwi.Location = New System.Drawing.Point(497, 89)
        Me.lblPrdNDanwi.Name = "lblPrdNDanwi"
        Me.lblPrdNDanwi.Size = New System.Drawing.Size(74, 21)
        Me.lblPrdNDanwi.TabIndex = 61
        Me.lblPrdNDanwi.Text = "앰플"
        Me.lblPrdNDanwi.WordWrap = True
        '
        'lblPrdUDanwi
        '
        Me.lblPrdUDanwi.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblPrdUDanwi.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblPrdUDanwi.Location = New System.Drawing.Point(497, 62)
        Me.lblPrdUDanwi.Name = "lblPrdUDanwi"
        Me.lblPrdUDanwi.Size = New System.Drawing.Size(74, 21)
        Me.lblPrdUDanwi.TabIndex = 60
        Me.lblPrdUDanwi.Text = "병"
        Me.lblPrdUDanwi.WordWrap = True
        '
        'btnBarcode
        '
        Me.btnBarcode.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnBarcode.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.btnBarcode.Location = New System.Drawing.Point(242, 5)
        Me.btnBarcode.Name = "btnBarcode"
        Me.btnBarcode.Size = New System.Drawing.Size(40, 27)
        Me.btnBarcode.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnBarcode.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF029)
        Me.btnBarcode.SymbolSize = 15.0!
        Me.btnBarcode.TabIndex = 6
        Me.btnBarcode.Tag = ""
        '
        'lblNDanwi
        '
        Me.lblNDanwi.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblNDanwi.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNDanwi.Location = New System.Drawing.Point(497, 144)
        Me.lblNDanwi.Name = "lblNDanwi"
        Me.lblNDanwi.Size = New System.Drawing.Size(74, 21)
        Me.lblNDanwi.TabIndex = 59
        Me.lblNDanwi.Text = "앰플"
        Me.lblNDanwi.WordWrap = True
        '
        'txtNSu
        '
        '
        '
        '
        Me.txtNSu.Border.Class = "TextBoxBorder"
        Me.txtNSu.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtNSu.Location = New System.Drawing.Point(435, 144)
        Me.txtNSu.Name = "txtNSu"
        Me.txtNSu.PreventEnterBeep = True
        Me.txtNSu.ReadOnly = True
        Me.txtNSu.Size = New System.Drawing.Size(56, 21)
        Me.txtNSu.TabIndex = 16
        Me.txtNSu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPrdNSu
        '
        Me.txtPrdNSu.BackColor = System.Drawing.Color.LightGray
        '
        '
        '
        Me.txtPrdNSu.Border.Class = "TextBoxBorder"
        Me.txtPrdNSu.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPrdNSu.Location = New System.Drawing.Point(435, 88)
        Me.txtPrdNSu.Name = "txtPrdNSu"
        Me.txtPrdNSu.PreventEnterBeep = True
        Me.txtPrdNSu.ReadOnly = True
        Me.txtPrdNSu.Size = New System.Drawing.Size(56, 21)
        Me.txtPrdNSu.TabIndex = 57
        Me.txtPrdNSu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbStorage
        '
        Me.cmbStorage.DisplayMember = "Text"
        Me.cmbStorage.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbStorage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStorage.FormattingEnabled = True
        Me.cmbStorage.ItemHeight = 16
        Me.cmbStorage.Location = New System.Drawing.Point(106, 116)
        Me.cmbStorage.Name = "cmbStorage"
        Me.cmbStorage.Size = New System.Drawing.Size(176, 22)
        Me.cmbStorage.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbStorage.TabIndex = 13
        '
        'txtSpecial
        '
        Me.txtSpecial.BackColor = System.Drawing.Color.LightGray
        '
        '
        '
        Me.txtSpecial.Border.Class = "TextBoxBorder"
        Me.txtSpecial.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSpecial.Location = New System.Drawing.Point(435, 8)
        Me.txtSpecial.Name = "txtSpecial"
        Me.txtSpecial.PreventEnterBeep = True
        Me.txtSpecial.ReadOnly = True
        Me.txtSpecial.Size = New System.Drawing.Size(136, 21)
        Me.txtSpecial.TabIndex = 54
        '
        'LabelX23
        '
        Me.LabelX23.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Location = New System.Drawing.Point(288, 144)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(117, 21)
        Me.LabelX23.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX23.SymbolSize = 10.0!
        Me.LabelX23.TabIndex = 53
        Me.LabelX23.Text = "낱개단위구입수량"
        '
        'LabelX22
        '
        Me.LabelX22.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.Location = New System.Drawing.Point(288, 88)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(117, 21)
        Me.LabelX22.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX22.SymbolSize = 10.0!
        Me.LabelX22.TabIndex = 52
        Me.LabelX22.Text = "제품 낱개단위"
        '
        'LabelX21
        '
        Me.LabelX21.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.Location = New System.Drawing.Point(6, 116)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(117, 21)
        Me.LabelX21.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX21.SymbolSize = 10.0!
        Me.LabelX21.TabIndex = 51
        Me.LabelX21.Text = "저장소"
        '
        'lblInfo
        '
        '
        '
        '
        Me.lblInfo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblInfo.Location = New System.Drawing.Point(12, 243)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(509, 58)
        Me.lblInfo.TabIndex = 62
        Me.lblInfo.Text = "※ 유통단위수량은 개봉하지않은 박스/병/통 등의 수량입니다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 예) 유통단위+낱" & _
    "개단위 : 1박스 + 5정 = 최소유통단위수량: " & Global.Microsoft.VisualBasic.ChrW(32) & "1 , 낱개단위수량: 5 를 입력" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 예) 유통단위 없" & _
    "는 경우:  10정 = 최소유통단위수량: 0, 낱개단위 수량: 10 을 입력" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 예) 낱개단위 없는 경우: 2박스 = 최소유통단위수량: 2, 낱개단위 수량: 0 을" & _
    " 입력"
        Me.lblInfo.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.lblInfo.WordWrap = True
        '
        'btnListAdd
        '
        Me.btnListAdd.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnListAdd.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnListAdd.Location = New System.Drawing.Point(909, 278)
        Me.btnListAdd.Name = "btnListAdd"
        Me.btnListAdd.Size = New System.Drawing.Size(41, 23)
        Me.btnListAdd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnListAdd.TabIndex = 13
        Me.btnListAdd.Text = "추가"
        '
        'btnListDel
        '
        Me.btnListDel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnListDel.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnListDel.Location = New System.Drawing.Point(956, 278)
        Me.btnListDel.Name = "btnListDel"
        Me.btnListDel.Size = New System.Drawing.Size(41, 23)
        Me.btnListDel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnListDel.TabIndex = 14
        Me.btnListDel.Text = "삭제"
        '
        'sprList
        '
        Me.sprList.AccessibleDescription = "sprList, Sheet1, Row 0, Column 0, "
        Me.sprList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'sprList.HorizontalScrollBar
        '
        Me.sprList.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprList.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.sprList.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprList.Location = New System.Drawing.Point(12, 307)
        Me.sprList.Name = "sprList"
        NamedStyle8.BackColor = System.Drawing.Color.White
        NamedStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle8.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatColumnHeaderRenderer1.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnHeaderRenderer1.BackColor = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer1.BackColor2 = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer1.DarkColor = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer1.Font = Nothing
        FlatColumnHeaderRenderer1.ForeColor = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer1.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        FlatColumnHeaderRenderer1.LightColor = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer1.Name = "FlatColumnHeaderRenderer1"
        FlatColumnHeaderRenderer1.TextRotationAngle = 0R
        FlatColumnHeaderRenderer1.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle8.Renderer = FlatColumnHeaderRenderer1
        NamedStyle8.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle9.BackColor = System.Drawing.Color.White
        FilterBarCellType1.FormatString = ""
        NamedStyle9.CellType = FilterBarCellType1
        NamedStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle9.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle9.Renderer = FilterBarCellType1
        NamedStyle9.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle10.BackColor = System.Drawing.Color.White
        NamedStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle10.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatFilterBarHeaderRenderer1.BackColor = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer1.BackColor2 = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer1.DarkColor = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer1.Font = Nothing
        FlatFilterBarHeaderRenderer1.ForeColor = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer1.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        FlatFilterBarHeaderRenderer1.LightColor = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer1.Name = "FlatFilterBarHeaderRenderer1"
        FlatFilterBarHeaderRenderer1.TextRotationAngle = 0R
        FlatFilterBarHeaderRenderer1.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle10.Renderer = FlatFilterBarHeaderRenderer1
        NamedStyle10.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle11.BackColor = System.Drawing.Color.White
        NamedStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle11.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatColumnFooterRenderer1.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnFooterRenderer1.BackColor = System.Drawing.Color.Empty
        FlatColumnFooterRenderer1.BackColor2 = System.Drawing.Color.Empty
        FlatColumnFooterRenderer1.DarkColor = System.Drawing.Color.Empty
        FlatColumnFooterRenderer1.Font = Nothing
        FlatColumnFooterRenderer1.ForeColor = System.Drawing.Color.Empty
        FlatColumnFooterRenderer1.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        FlatColumnFooterRenderer1.LightColor = System.Drawing.Color.Empty
        FlatColumnFooterRenderer1.Name = "FlatColumnFooterRenderer1"
        FlatColumnFooterRenderer1.TextRotationAngle = 0R
        FlatColumnFooterRenderer1.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle11.Renderer = FlatColumnFooterRenderer1
        NamedStyle11.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle12.BackColor = System.Drawing.Color.White
        NamedStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle12.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatRowHeaderRenderer1.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatRowHeaderRenderer1.BackColor = System.Drawing.Color.Empty
        FlatRowHeaderRenderer1.BackColor2 = System.Drawing.Color.Empty
        FlatRowHeaderRenderer1.DarkColor = System.Drawing.Color.Empty
        FlatRowHeaderRenderer1.Font = Nothing
        FlatRowHeaderRenderer1.ForeColor = System.Drawing.Color.Empty
        FlatRowHeaderRenderer1.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        FlatRowHeaderRenderer1.LightColor = System.Drawing.Color.Empty
        FlatRowHeaderRenderer1.Name = "FlatRowHeaderRenderer1"
        FlatRowHeaderRenderer1.TextRotationAngle = 0R
        FlatRowHeaderRenderer1.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle12.Renderer = FlatRowHeaderRenderer1
        NamedStyle12.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle13.BackColor = System.Drawing.Color.White
        NamedStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle13.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle13.Renderer = FlatCornerHeaderRenderer1
        NamedStyle13.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle14.BackColor = System.Drawing.Color.White
        NamedStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle14.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle14.Renderer = FlatCornerFooterRenderer1
        NamedStyle14.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle15.BackColor = System.Drawing.SystemColors.Window
        NamedStyle15.CellType = GeneralCellType1
        NamedStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        NamedStyle15.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle15.Renderer = GeneralCellType1
        NamedStyle15.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprList_Sheet1})
        Me.sprList.Size = New System.Drawing.Size(985, 258)
        NamedStyle16.BackColor = System.Drawing.Color.White
        NamedStyle16.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle16.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle16.Renderer = FlatColumnFooterRenderer1
        NamedStyle16.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle16.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin1.ColumnFooterDefaultStyle = NamedStyle16
        NamedStyle17.BackColor = System.Drawing.Color.White
        NamedStyle17.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle17.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle17.Renderer = FlatColumnHeaderRenderer1
        NamedStyle17.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle17.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin1.ColumnHeaderDefaultStyle = NamedStyle17
        NamedStyle18.BackColor = System.Drawing.Color.White
        NamedStyle18.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle18.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle18.Renderer = FlatCornerHeaderRenderer1
        NamedStyle18.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle18.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin1.CornerDefaultStyle = NamedStyle18
        NamedStyle19.BackColor = System.Drawing.Color.White
        NamedStyle19.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle19.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle19.Renderer = FlatCornerFooterRenderer1
        NamedStyle19.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle19.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin1.CornerFooterDefaultStyle = NamedStyle19
        NamedStyle20.BackColor = System.Drawing.SystemColors.Window
        NamedStyle20.CellType = GeneralCellType1
        NamedStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        NamedStyle20.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle20.Renderer = GeneralCellType1
        NamedStyle20.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        NamedStyle20.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin1.DefaultStyle = NamedStyle20
        NamedStyle21.BackColor = System.Drawing.Color.White
        NamedStyle21.CellType = FilterBarCellType1
        NamedStyle21.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle21.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle21.Renderer = FilterBarCellType1
        NamedStyle21.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle21.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin1.FilterBarDefaultStyle = NamedStyle21
        NamedStyle22.BackColor = System.Drawing.Color.White
        NamedStyle22.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle22.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle22.Renderer = FlatFilterBarHeaderRenderer1
        NamedStyle22.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle22.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin1.FilterBarHeaderDefaultStyle = NamedStyle22
        SpreadSkin1.FocusRenderer = FlatFocusIndicatorRenderer1
        FlatInterfaceRenderer1.ArrowColorDisabled = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(87, Byte), Integer))
        FlatInterfaceRenderer1.ArrowColorEnabled = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatInterfaceRenderer1.SplitBarBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        SpreadSkin1.InterfaceRenderer = FlatInterfaceRenderer1
        SpreadSkin1.Name = "CustomSkin2"
        NamedStyle23.BackColor = System.Drawing.Color.White
        NamedStyle23.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle23.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle23.Renderer = FlatRowHeaderRenderer1
        NamedStyle23.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle23.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin1.RowHeaderDefaultStyle = NamedStyle23
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        SpreadSkin1.ScrollBarRenderer = FlatScrollBarRenderer2
        SpreadSkin1.SelectionRenderer = New FarPoint.Win.Spread.GradientSelectionRenderer(System.Drawing.Color.Transparent, System.Drawing.Color.Transparent, System.Drawing.Drawing2D.LinearGradientMode.Vertical, 30)
        StatusBarSkin1.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(70, Byte), Integer))
        StatusBarSkin1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        StatusBarSkin1.ForeColor = System.Drawing.Color.White
        StatusBarSkin1.Name = "Office2016White"
        StatusBarSkin1.ZoomButtonHoverColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(103, Byte), Integer))
        StatusBarSkin1.ZoomSliderColor = System.Drawing.Color.White
        StatusBarSkin1.ZoomSliderHoverColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(103, Byte), Integer))
        StatusBarSkin1.ZoomSliderTrackColor = System.Drawing.Color.White
        SpreadSkin1.StatusBarSkin = StatusBarSkin1
        Me.sprList.Skin = SpreadSkin1
        Me.sprList.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {NamedStyle8, NamedStyle9, NamedStyle10, NamedStyle11, NamedStyle12, NamedStyle13, NamedStyle14, NamedStyle15})
        Me.sprList.TabIndex = 68
        '
        'sprList.VerticalScrollBar
        '
        Me.sprList.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprList.VerticalScrollBar.Renderer = FlatScrollBarRenderer3
        '
        'sprList_Sheet1
        '
        Me.sprList_Sheet1.Reset()
        Me.sprList_Sheet1.SheetName = "Sheet1"
        'Formulas and custom names must be loaded with R1C1 reference style
        Me.sprList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprList_Sheet1.ColumnCount = 8
        Me.sprList_Sheet1.RowCount = 1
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
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "제품명"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "제품코드"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "저장소"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "제조번호"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "일련번호"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "유효기한"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "최소유통단위" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "구입수량"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "낱개단위" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "구입수량"
        Me.sprList_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_Sheet1.ColumnHeader.Rows.Get(0).Height = 31.0!
        Me.sprList_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(0).Label = "제품명"
        Me.sprList_Sheet1.Columns.Get(0).Locked = True
        Me.sprList_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(0).Width = 250.0!
        Me.sprList_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(1).Label = "제품코드"
        Me.sprList_Sheet1.Columns.Get(1).Locked = True
        Me.sprList_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(1).Width = 103.0!
        Me.sprList_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(2).Label = "저장소"
        Me.sprList_Sheet1.Columns.Get(2).Locked = True
        Me.sprList_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(2).Width = 120.0!
        Me.sprList_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(3).Label = "제조번호"
        Me.sprList_Sheet1.Columns.Get(3).Locked = True
        Me.sprList_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(3).Width = 90.0!
        Me.sprList_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(4).Label = "일련번호"
        Me.sprList_Sheet1.Columns.Get(4).Locked = True
        Me.sprList_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(4).Width = 90.0!
        Me.sprList_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(5).Label = "유효기한"
        Me.sprList_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(5).Width = 75.0!
        Me.sprList_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(6).Label = "최소유통단위" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "구입수량"
        Me.sprList_Sheet1.Columns.Get(6).Locked = True
        Me.sprList_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(6).Width = 100.0!
        Me.sprList_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(7).Label = "낱개단위" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "구입수량"
        Me.sprList_Sheet1.Columns.Get(7).Locked = True
        Me.sprList_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(7).Width = 100.0!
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
        Me.sprList_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.RowMode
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
        Me.sprList_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.SheetCornerStyle.Locked = False
        Me.sprList_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprList_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'btnReplace
        '
        Me.btnReplace.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnReplace.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnReplace.Location = New System.Drawing.Point(794, 278)
        Me.btnReplace.Name = "btnReplace"
        Me.btnReplace.Size = New System.Drawing.Size(109, 23)
        Me.btnReplace.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnReplace.TabIndex = 12
        Me.btnReplace.Text = "수정"
        '
        'lblBigo
        '
        Me.lblBigo.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblBigo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblBigo.FontBold = True
        Me.lblBigo.Location = New System.Drawing.Point(585, 251)
        Me.lblBigo.Name = "lblBigo"
        Me.lblBigo.Size = New System.Drawing.Size(89, 21)
        Me.lblBigo.TabIndex = 95
        Me.lblBigo.Text = "변경사유(필수)"
        Me.lblBigo.Visible = False
        '
        'pnlTop
        '
        Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlTop.Controls.Add(Me.btnOK)
        Me.pnlTop.Controls.Add(Me.btnClear)
        Me.pnlTop.Controls.Add(Me.btnSetting)
        Me.pnlTop.Controls.Add(Me.btnExit)
        Me.pnlTop.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1008, 32)
        '
        '
        '
        Me.pnlTop.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.pnlTop.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.pnlTop.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.pnlTop.Style.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 111
        Me.pnlTop.Text = "구입보고"
        '
        'btnOK
        '
        Me.btnOK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnOK.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.btnOK.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnOK.Location = New System.Drawing.Point(680, 0)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnOK.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF044)
        Me.btnOK.SymbolColor = System.Drawing.Color.Green
        Me.btnOK.SymbolSize = 15.0!
        Me.btnOK.TabIndex = 83
        Me.btnOK.Text = "보고완료"
        Me.btnOK.TextColor = System.Drawing.Color.Green
        '
        'btnClear
        '
        Me.btnClear.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnClear.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.btnClear.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClear.Location = New System.Drawing.Point(768, 0)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(85, 32)
        Me.btnClear.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnClear.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF016)
        Me.btnClear.SymbolSize = 15.0!
        Me.btnClear.TabIndex = 82
        Me.btnClear.Text = "초기화"
        '
        'btnSetting
        '
        Me.btnSetting.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSetting.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.btnSetting.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSetting.Location = New System.Drawing.Point(853, 0)
        Me.btnSetting.Name = "btnSetting"
        Me.btnSetting.Size = New System.Drawing.Size(70, 32)
        Me.btnSetting.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSetting.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF013)
        Me.btnSetting.SymbolSize = 15.0!
        Me.btnSetting.TabIndex = 81
        Me.btnSetting.Text = "설정"
        '
        'btnExit
        '
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExit.Location = New System.Drawing.Point(923, 0)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 32)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnExit.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF011)
        Me.btnExit.SymbolColor = System.Drawing.Color.Red
        Me.btnExit.SymbolSize = 15.0!
        Me.btnExit.TabIndex = 64
        Me.btnExit.Text = "종료(&X)"
        '
        'pnlOp
        '
        Me.pnlOp.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlOp.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlOp.Controls.Add(Me.LabelX10)
        Me.pnlOp.Controls.Add(Me.cmbOpDrugNo)
        Me.pnlOp.Controls.Add(Me.cmbOpStorage)
        Me.pnlOp.Controls.Add(Me.LabelX9)
        Me.pnlOp.Controls.Add(Me.lblOpStorage)
        Me.pnlOp.Controls.Add(Me.btnSearchCompany)
        Me.pnlOp.Controls.Add(Me.txtOpDrugCompany)
        Me.pnlOp.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlOp.Location = New System.Drawing.Point(240, 65)
        Me.pnlOp.Name = "pnlOp"
        Me.pnlOp.Size = New System.Drawing.Size(172, 172)
        Me.pnlOp.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlOp.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.pnlOp.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlOp.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlOp.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlOp.Style.GradientAngle = 90
        Me.pnlOp.TabIndex = 0
        '
        'LabelX10
        '
        Me.LabelX10.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Location = New System.Drawing.Point(3, 62)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(86, 21)
        Me.LabelX10.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX10.SymbolSize = 10.0!
        Me.LabelX10.TabIndex = 137
        Me.LabelX10.Text = "상대업체명"
        '
        'cmbOpDrugNo
        '
        Me.cmbOpDrugNo.DisplayMember = "Text"
        Me.cmbOpDrugNo.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbOpDrugNo.FormattingEnabled = True
        Me.cmbOpDrugNo.ItemHeight = 16
        Me.cmbOpDrugNo.Location = New System.Drawing.Point(8, 32)
        Me.cmbOpDrugNo.Name = "cmbOpDrugNo"
        Me.cmbOpDrugNo.Size = New System.Drawing.Size(121, 22)
        Me.cmbOpDrugNo.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbOpDrugNo.TabIndex = 2
        '
        'pnlPrd
        '
        Me.pnlPrd.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlPrd.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlPrd.Controls.Add(Me.LabelX12)
        Me.pnlPrd.Controls.Add(Me.txtBarcode)
        Me.pnlPrd.Controls.Add(Me.txtPrdUSu)
        Me.pnlPrd.Controls.Add(Me.txtUSu)
        Me.pnlPrd.Controls.Add(Me.btnSearchProduct)
        Me.pnlPrd.Controls.Add(Me.LabelX15)
        Me.pnlPrd.Controls.Add(Me.lblProductCode)
        Me.pnlPrd.Controls.Add(Me.btnBarcode)
        Me.pnlPrd.Controls.Add(Me.lblPrdNDanwi)
        Me.pnlPrd.Controls.Add(Me.lblValidity)
        Me.pnlPrd.Controls.Add(Me.lblPrdUDanwi)
        Me.pnlPrd.Controls.Add(Me.LabelX17)
        Me.pnlPrd.Controls.Add(Me.lblNDanwi)
        Me.pnlPrd.Controls.Add(Me.lblUSu)
        Me.pnlPrd.Controls.Add(Me.txtNSu)
        Me.pnlPrd.Controls.Add(Me.dtiVal)
        Me.pnlPrd.Controls.Add(Me.btnIlNo)
        Me.pnlPrd.Controls.Add(Me.txtPrdNSu)
        Me.pnlPrd.Controls.Add(Me.txtIlNo)
        Me.pnlPrd.Controls.Add(Me.lblilno)
        Me.pnlPrd.Controls.Add(Me.lblUDanwi)
        Me.pnlPrd.Controls.Add(Me.LabelX23)
        Me.pnlPrd.Controls.Add(Me.btnJejoNo)
        Me.pnlPrd.Controls.Add(Me.txtProductCode)
        Me.pnlPrd.Controls.Add(Me.txtJejoNo)
        Me.pnlPrd.Controls.Add(Me.cmbStorage)
        Me.pnlPrd.Controls.Add(Me.txtSpecial)
        Me.pnlPrd.Controls.Add(Me.txtProductMyung)
        Me.pnlPrd.Controls.Add(Me.lblJejono)
        Me.pnlPrd.Controls.Add(Me.LabelX21)
        Me.pnlPrd.Controls.Add(Me.LabelX22)
        Me.pnlPrd.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlPrd.Enabled = False
        Me.pnlPrd.Location = New System.Drawing.Point(418, 65)
        Me.pnlPrd.Name = "pnlPrd"
        Me.pnlPrd.Size = New System.Drawing.Size(579, 172)
        Me.pnlPrd.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlPrd.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.pnlPrd.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlPrd.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlPrd.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlPrd.Style.GradientAngle = 90
        Me.pnlPrd.TabIndex = 1
        '
        'LabelX12
        '
        Me.LabelX12.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Location = New System.Drawing.Point(288, 8)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(133, 21)
        Me.LabelX12.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX12.SymbolSize = 10.0!
        Me.LabelX12.TabIndex = 67
        Me.LabelX12.Text = "중점/일반 구분"
        '
        'txtUserSeq
        '
        '
        '
        '
        Me.txtUserSeq.Border.Class = "TextBoxBorder"
        Me.txtUserSeq.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtUserSeq.Location = New System.Drawing.Point(946, 38)
        Me.txtUserSeq.MaxLength = 5
        Me.txtUserSeq.Name = "txtUserSeq"
        Me.txtUserSeq.PreventEnterBeep = True
        Me.txtUserSeq.Size = New System.Drawing.Size(50, 21)
        Me.txtUserSeq.TabIndex = 136
        Me.txtUserSeq.TabStop = False
        Me.txtUserSeq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkSendNims
        '
        '
        '
        '
        Me.chkSendNims.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkSendNims.Location = New System.Drawing.Point(747, 38)
        Me.chkSendNims.Name = "chkSendNims"
        Me.chkSendNims.Size = New System.Drawing.Size(91, 21)
        Me.chkSendNims.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkSendNims.TabIndex = 150
        Me.chkSendNims.TabStop = False
        Me.chkSendNims.Text = "Nims미전송"
        Me.chkSendNims.TextColor = System.Drawing.Color.Red
        '
        'txtBigo
        '
        Me.txtBigo.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtBigo.Border.Class = "TextBoxBorder"
        Me.txtBigo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtBigo.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtBigo.Location = New System.Drawing.Point(680, 251)
        Me.txtBigo.Name = "txtBigo"
        Me.txtBigo.PreventEnterBeep = True
        Me.txtBigo.Size = New System.Drawing.Size(223, 21)
        Me.txtBigo.TabIndex = 0
        Me.txtBigo.Visible = False
        '
        'lblSu
        '
        '
        '
        '
        Me.lblSu.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSu.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblSu.ForeColor = System.Drawing.Color.Brown
        Me.lblSu.Location = New System.Drawing.Point(896, 239)
        Me.lblSu.Name = "lblSu"
        Me.lblSu.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSu.Size = New System.Drawing.Size(101, 23)
        Me.lblSu.TabIndex = 164
        Me.lblSu.Text = "수량: 0"
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(853, 38)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(96, 21)
        Me.LabelX1.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0DA)
        Me.LabelX1.SymbolSize = 10.0!
        Me.LabelX1.TabIndex = 177
        Me.LabelX1.Text = "보고식별번호"
        '
        'frmBuyBogo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1008, 575)
        Me.Controls.Add(Me.txtBigo)
        Me.Controls.Add(Me.txtUserSeq)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.lblSu)
        Me.Controls.Add(Me.chkSendNims)
        Me.Controls.Add(Me.pnlPrd)
        Me.Controls.Add(Me.pnlOp)
        Me.Controls.Add(Me.pnlTop)
        Me.Controls.Add(Me.lblBigo)
        Me.Controls.Add(Me.btnReplace)
        Me.Controls.Add(Me.btnPurchase)
        Me.Controls.Add(Me.sprList)
        Me.Controls.Add(Me.btnListDel)
        Me.Controls.Add(Me.btnListAdd)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.PanelEx2)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Font = New System.Drawing.Font("돋움", 9.0!)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(2500, 1500)
        Me.Name = "frmBuyBogo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "마약류통합관리시스템(구입보고)"
        CType(Me.dtiYmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtiVal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx2.ResumeLayout(False)
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        Me.pnlOp.ResumeLayout(False)
        Me.pnlPrd.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
