Partial Class frmDisposalBogo
    Inherits DevComponents.DotNetBar.OfficeForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim flatcolumnfooterrenderer17 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim flatcolumnheaderrenderer17 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim flatfilterbarheaderrenderer1 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim flatrowheaderrenderer17 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim flatcolumnheaderrenderer18 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim flatfilterbarheaderrenderer2 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim flatcolumnfooterrenderer18 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim flatrowheaderrenderer18 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim flatcolumnheaderrenderer19 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim flatfilterbarheaderrenderer3 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim flatcolumnfooterrenderer19 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim flatrowheaderrenderer19 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim flatcolumnfooterrenderer20 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim flatcolumnheaderrenderer20 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim flatfilterbarheaderrenderer4 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim flatrowheaderrenderer20 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim flatfocusindicatorrenderer9 As FarPoint.Win.Spread.FlatFocusIndicatorRenderer = New FarPoint.Win.Spread.FlatFocusIndicatorRenderer()
        Dim FlatScrollBarRenderer7 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim namedstyle9 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerFooterFlatOffice2016White")
        Dim flatcornerfooterrenderer9 As FarPoint.Win.Spread.CellType.FlatCornerFooterRenderer = New FarPoint.Win.Spread.CellType.FlatCornerFooterRenderer()
        Dim namedstyle10 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderFlatOffice2016White")
        Dim namedstyle11 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarFlatOffice2016White")
        Dim filterbarcelltype1 As FarPoint.Win.Spread.CellType.FilterBarCellType = New FarPoint.Win.Spread.CellType.FilterBarCellType()
        Dim namedstyle12 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarHeaderFlatOffice2016White")
        Dim namedstyle13 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnFooterFlatOffice2016White")
        Dim namedstyle14 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderFlatOffice2016White")
        Dim namedstyle15 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerHeaderFlatOffice2016White")
        Dim flatcornerheaderrenderer9 As FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer()
        Dim namedstyle16 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim generalcelltype2 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Dim spreadskin3 As FarPoint.Win.Spread.SpreadSkin = New FarPoint.Win.Spread.SpreadSkin()
        Dim flatinterfacerenderer9 As FarPoint.Win.Spread.FlatInterfaceRenderer = New FarPoint.Win.Spread.FlatInterfaceRenderer()
        Dim flatscrollbarrenderer9 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim statusbarskin3 As FarPoint.Win.Spread.StatusBarSkin = New FarPoint.Win.Spread.StatusBarSkin()
        Dim flatscrollbarrenderer10 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDisposalBogo))
        Me.txtUserSeq = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.chkSendNims = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.btnOK = New DevComponents.DotNetBar.ButtonX()
        Me.btnClear = New DevComponents.DotNetBar.ButtonX()
        Me.btnSetting = New DevComponents.DotNetBar.ButtonX()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.txtMPhone = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.txtBogoYmd = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.dtiYmd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.txtName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtTel = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtBogoName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx()
        Me.txtStorage = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.btnSearchProduct = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.txtBarcode = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.lblUSu = New DevComponents.DotNetBar.LabelX()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.dtiVal = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.txtIlNo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtProductCode = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtJejoNo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtSpecial = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.txtPrdUSu = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtUSu = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.lblProductCode = New DevComponents.DotNetBar.LabelX()
        Me.lblPrdNDanwi = New DevComponents.DotNetBar.LabelX()
        Me.lblValidity = New DevComponents.DotNetBar.LabelX()
        Me.lblPrdUDanwi = New DevComponents.DotNetBar.LabelX()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.lblNDanwi = New DevComponents.DotNetBar.LabelX()
        Me.txtNSu = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtPrdNSu = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.lblilno = New DevComponents.DotNetBar.LabelX()
        Me.lblUDanwi = New DevComponents.DotNetBar.LabelX()
        Me.txtProductMyung = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.lblJejono = New DevComponents.DotNetBar.LabelX()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.txtOfficeCode = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.btnOffice = New DevComponents.DotNetBar.ButtonX()
        Me.txtOffice = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.dtiDsYmd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.cmbDsGubun = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.txtDsPlace = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.cmbDsWay = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.cmbDsSayu = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.lblSu = New DevComponents.DotNetBar.LabelX()
        Me.lblInfo = New DevComponents.DotNetBar.LabelX()
        Me.txtBigo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.lblBigo = New DevComponents.DotNetBar.LabelX()
        Me.btnReplace = New DevComponents.DotNetBar.ButtonX()
        Me.btnListDel = New DevComponents.DotNetBar.ButtonX()
        Me.btnListAdd = New DevComponents.DotNetBar.ButtonX()
        Me.sprList = New FarPoint.Win.Spread.FpSpread()
        Me.sprList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.btnDsAmount = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.optOut = New System.Windows.Forms.RadioButton()
        Me.optNotOut = New System.Windows.Forms.RadioButton()
        Me.PanelEx4 = New DevComponents.DotNetBar.PanelEx()
        Me.pnlTop.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        CType(Me.dtiYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx3.SuspendLayout()
        CType(Me.dtiVal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx1.SuspendLayout()
        CType(Me.dtiDsYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx4.SuspendLayout()
        Me.SuspendLayout()
        '
        'flatcolumnfooterrenderer17
        '
        flatcolumnfooterrenderer17.ActiveFontStyle = System.Drawing.FontStyle.Regular
        flatcolumnfooterrenderer17.Name = "FlatColumnFooterRenderer1"
        flatcolumnfooterrenderer17.PictureZoomEffect = False
        flatcolumnfooterrenderer17.TextRotationAngle = 0R
        flatcolumnfooterrenderer17.ZoomFactor = 1.0!
        '
        'flatcolumnheaderrenderer17
        '
        flatcolumnheaderrenderer17.ActiveFontStyle = System.Drawing.FontStyle.Regular
        flatcolumnheaderrenderer17.Name = "FlatColumnHeaderRenderer1"
        flatcolumnheaderrenderer17.PictureZoomEffect = False
        flatcolumnheaderrenderer17.TextRotationAngle = 0R
        flatcolumnheaderrenderer17.ZoomFactor = 1.0!
        '
        'flatfilterbarheaderrenderer1
        '
        flatfilterbarheaderrenderer1.Name = "FlatFilterBarHeaderRenderer1"
        flatfilterbarheaderrenderer1.PictureZoomEffect = False
        flatfilterbarheaderrenderer1.TextRotationAngle = 0R
        flatfilterbarheaderrenderer1.ZoomFactor = 1.0!
        '
        'flatrowheaderrenderer17
        '
        flatrowheaderrenderer17.ActiveFontStyle = System.Drawing.FontStyle.Regular
        flatrowheaderrenderer17.Name = "FlatRowHeaderRenderer1"
        flatrowheaderrenderer17.PictureZoomEffect = False
        flatrowheaderrenderer17.TextRotationAngle = 0R
        flatrowheaderrenderer17.ZoomFactor = 1.0!
        '
        'flatcolumnheaderrenderer18
        '
        flatcolumnheaderrenderer18.ActiveFontStyle = System.Drawing.FontStyle.Regular
        flatcolumnheaderrenderer18.Name = "FlatColumnHeaderRenderer2"
        flatcolumnheaderrenderer18.PictureZoomEffect = False
        flatcolumnheaderrenderer18.TextRotationAngle = 0R
        flatcolumnheaderrenderer18.ZoomFactor = 1.0!
        '
        'flatfilterbarheaderrenderer2
        '
        flatfilterbarheaderrenderer2.Name = "FlatFilterBarHeaderRenderer2"
        flatfilterbarheaderrenderer2.PictureZoomEffect = False
        flatfilterbarheaderrenderer2.TextRotationAngle = 0R
        flatfilterbarheaderrenderer2.ZoomFactor = 1.0!
        '
        'flatcolumnfooterrenderer18
        '
        flatcolumnfooterrenderer18.ActiveFontStyle = System.Drawing.FontStyle.Regular
        flatcolumnfooterrenderer18.Name = "FlatColumnFooterRenderer2"
        flatcolumnfooterrenderer18.PictureZoomEffect = False
        flatcolumnfooterrenderer18.TextRotationAngle = 0R
        flatcolumnfooterrenderer18.ZoomFactor = 1.0!
        '
        'flatrowheaderrenderer18
        '
        flatrowheaderrenderer18.ActiveFontStyle = System.Drawing.FontStyle.Regular
        flatrowheaderrenderer18.Name = "FlatRowHeaderRenderer2"
        flatrowheaderrenderer18.PictureZoomEffect = False
        flatrowheaderrenderer18.TextRotationAngle = 0R
        flatrowheaderrenderer18.ZoomFactor = 1.0!
        '
        'flatcolumnheaderrenderer19
        '
        flatcolumnheaderrenderer19.BackColor = System.Drawing.SystemColors.Control
        flatcolumnheaderrenderer19.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        flatcolumnheaderrenderer19.ForeColor = System.Drawing.SystemColors.ControlText
        flatcolumnheaderrenderer19.Name = "FlatColumnHeaderRenderer3"
        flatcolumnheaderrenderer19.PictureZoomEffect = False
        flatcolumnheaderrenderer19.RightToLeft = System.Windows.Forms.RightToLeft.No
        flatcolumnheaderrenderer19.TextRotationAngle = 0R
        flatcolumnheaderrenderer19.ZoomFactor = 1.0!
        '
        'flatfilterbarheaderrenderer3
        '
        flatfilterbarheaderrenderer3.BackColor = System.Drawing.SystemColors.Control
        flatfilterbarheaderrenderer3.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        flatfilterbarheaderrenderer3.ForeColor = System.Drawing.SystemColors.ControlText
        flatfilterbarheaderrenderer3.Name = "FlatFilterBarHeaderRenderer3"
        flatfilterbarheaderrenderer3.PictureZoomEffect = False
        flatfilterbarheaderrenderer3.RightToLeft = System.Windows.Forms.RightToLeft.No
        flatfilterbarheaderrenderer3.TextRotationAngle = 0R
        flatfilterbarheaderrenderer3.ZoomFactor = 1.0!
        '
        'flatcolumnfooterrenderer19
        '
        flatcolumnfooterrenderer19.BackColor = System.Drawing.SystemColors.Control
        flatcolumnfooterrenderer19.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        flatcolumnfooterrenderer19.ForeColor = System.Drawing.SystemColors.ControlText
        flatcolumnfooterrenderer19.Name = "FlatColumnFooterRenderer3"
        flatcolumnfooterrenderer19.PictureZoomEffect = False
        flatcolumnfooterrenderer19.RightToLeft = System.Windows.Forms.RightToLeft.No
        flatcolumnfooterrenderer19.TextRotationAngle = 0R
        flatcolumnfooterrenderer19.ZoomFactor = 1.0!
        '
        'flatrowheaderrenderer19
        '
        flatrowheaderrenderer19.BackColor = System.Drawing.SystemColors.Control
        flatrowheaderrenderer19.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        flatrowheaderrenderer19.ForeColor = System.Drawing.SystemColors.ControlText
        flatrowheaderrenderer19.Name = "FlatRowHeaderRenderer3"
        flatrowheaderrenderer19.PictureZoomEffect = False
        flatrowheaderrenderer19.RightToLeft = System.Windows.Forms.RightToLeft.No
        flatrowheaderrenderer19.TextRotationAngle = 0R
        flatrowheaderrenderer19.ZoomFactor = 1.0!
        '
        'flatcolumnfooterrenderer20
        '
        flatcolumnfooterrenderer20.ActiveFontStyle = System.Drawing.FontStyle.Regular
        flatcolumnfooterrenderer20.Name = "FlatColumnFooterRenderer4"
        flatcolumnfooterrenderer20.PictureZoomEffect = False
        flatcolumnfooterrenderer20.TextRotationAngle = 0R
        flatcolumnfooterrenderer20.ZoomFactor = 1.0!
        '
        'flatcolumnheaderrenderer20
        '
        flatcolumnheaderrenderer20.ActiveFontStyle = System.Drawing.FontStyle.Regular
        flatcolumnheaderrenderer20.Name = "FlatColumnHeaderRenderer4"
        flatcolumnheaderrenderer20.PictureZoomEffect = False
        flatcolumnheaderrenderer20.TextRotationAngle = 0R
        flatcolumnheaderrenderer20.ZoomFactor = 1.0!
        '
        'flatfilterbarheaderrenderer4
        '
        flatfilterbarheaderrenderer4.Name = "FlatFilterBarHeaderRenderer4"
        flatfilterbarheaderrenderer4.PictureZoomEffect = False
        flatfilterbarheaderrenderer4.TextRotationAngle = 0R
        flatfilterbarheaderrenderer4.ZoomFactor = 1.0!
        '
        'flatrowheaderrenderer20
        '
        flatrowheaderrenderer20.ActiveFontStyle = System.Drawing.FontStyle.Regular
        flatrowheaderrenderer20.Name = "FlatRowHeaderRenderer4"
        flatrowheaderrenderer20.PictureZoomEffect = False
        flatrowheaderrenderer20.TextRotationAngle = 0R
        flatrowheaderrenderer20.ZoomFactor = 1.0!
        '
        'txtUserSeq
        '
        '
        '
        '
        Me.txtUserSeq.Border.Class = "TextBoxBorder"
        Me.txtUserSeq.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtUserSeq.Location = New System.Drawing.Point(958, 38)
        Me.txtUserSeq.MaxLength = 5
        Me.txtUserSeq.Name = "txtUserSeq"
        Me.txtUserSeq.PreventEnterBeep = True
        Me.txtUserSeq.Size = New System.Drawing.Size(50, 21)
        Me.txtUserSeq.TabIndex = 182
        Me.txtUserSeq.TabStop = False
        Me.txtUserSeq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(865, 38)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(96, 21)
        Me.LabelX1.Symbol = ChrW(&HF0DA)
        Me.LabelX1.SymbolSize = 10.0!
        Me.LabelX1.TabIndex = 184
        Me.LabelX1.Text = "보고식별번호"
        '
        'chkSendNims
        '
        '
        '
        '
        Me.chkSendNims.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkSendNims.Location = New System.Drawing.Point(759, 38)
        Me.chkSendNims.Name = "chkSendNims"
        Me.chkSendNims.Size = New System.Drawing.Size(91, 21)
        Me.chkSendNims.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkSendNims.TabIndex = 183
        Me.chkSendNims.TabStop = False
        Me.chkSendNims.Text = "Nims미전송"
        Me.chkSendNims.TextColor = System.Drawing.Color.Red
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
        Me.pnlTop.Size = New System.Drawing.Size(1017, 32)
        Me.pnlTop.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlTop.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.pnlTop.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlTop.Style.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 6
        Me.pnlTop.Text = "폐기보고"
        '
        'btnOK
        '
        Me.btnOK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnOK.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.btnOK.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnOK.Location = New System.Drawing.Point(689, 0)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnOK.Symbol = ChrW(&HF044)
        Me.btnOK.SymbolColor = System.Drawing.Color.Green
        Me.btnOK.SymbolSize = 15.0!
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "보고완료"
        Me.btnOK.TextColor = System.Drawing.Color.Green
        '
        'btnClear
        '
        Me.btnClear.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnClear.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.btnClear.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClear.Location = New System.Drawing.Point(777, 0)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(85, 32)
        Me.btnClear.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnClear.Symbol = ChrW(&HF016)
        Me.btnClear.SymbolSize = 15.0!
        Me.btnClear.TabIndex = 1
        Me.btnClear.Text = "초기화"
        '
        'btnSetting
        '
        Me.btnSetting.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSetting.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.btnSetting.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSetting.Location = New System.Drawing.Point(862, 0)
        Me.btnSetting.Name = "btnSetting"
        Me.btnSetting.Size = New System.Drawing.Size(70, 32)
        Me.btnSetting.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSetting.Symbol = ChrW(&HF013)
        Me.btnSetting.SymbolSize = 15.0!
        Me.btnSetting.TabIndex = 2
        Me.btnSetting.Text = "설정"
        '
        'btnExit
        '
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExit.Location = New System.Drawing.Point(932, 0)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 32)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnExit.Symbol = ChrW(&HF011)
        Me.btnExit.SymbolColor = System.Drawing.Color.Red
        Me.btnExit.SymbolSize = 15.0!
        Me.btnExit.TabIndex = 3
        Me.btnExit.Text = "종료(&X)"
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx2.Controls.Add(Me.txtMPhone)
        Me.PanelEx2.Controls.Add(Me.LabelX7)
        Me.PanelEx2.Controls.Add(Me.txtBogoYmd)
        Me.PanelEx2.Controls.Add(Me.LabelX19)
        Me.PanelEx2.Controls.Add(Me.dtiYmd)
        Me.PanelEx2.Controls.Add(Me.txtName)
        Me.PanelEx2.Controls.Add(Me.txtTel)
        Me.PanelEx2.Controls.Add(Me.txtBogoName)
        Me.PanelEx2.Controls.Add(Me.LabelX3)
        Me.PanelEx2.Controls.Add(Me.LabelX4)
        Me.PanelEx2.Controls.Add(Me.LabelX5)
        Me.PanelEx2.Controls.Add(Me.LabelX6)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Location = New System.Drawing.Point(12, 65)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(222, 188)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 188
        '
        'txtMPhone
        '
        '
        '
        '
        Me.txtMPhone.Border.Class = "TextBoxBorder"
        Me.txtMPhone.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMPhone.Location = New System.Drawing.Point(77, 153)
        Me.txtMPhone.Name = "txtMPhone"
        Me.txtMPhone.PreventEnterBeep = True
        Me.txtMPhone.Size = New System.Drawing.Size(133, 21)
        Me.txtMPhone.TabIndex = 5
        '
        'LabelX7
        '
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Location = New System.Drawing.Point(3, 151)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(117, 29)
        Me.LabelX7.Symbol = ChrW(&HF0DA)
        Me.LabelX7.SymbolSize = 10.0!
        Me.LabelX7.TabIndex = 20
        Me.LabelX7.Text = "담당자" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "휴대전화"
        '
        'txtBogoYmd
        '
        '
        '
        '
        Me.txtBogoYmd.Border.Class = "TextBoxBorder"
        Me.txtBogoYmd.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtBogoYmd.Enabled = False
        Me.txtBogoYmd.Location = New System.Drawing.Point(77, 8)
        Me.txtBogoYmd.Name = "txtBogoYmd"
        Me.txtBogoYmd.PreventEnterBeep = True
        Me.txtBogoYmd.Size = New System.Drawing.Size(133, 21)
        Me.txtBogoYmd.TabIndex = 0
        Me.txtBogoYmd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.LabelX19.Symbol = ChrW(&HF0DA)
        Me.LabelX19.SymbolSize = 10.0!
        Me.LabelX19.TabIndex = 23
        Me.LabelX19.Text = "보고일자"
        '
        'dtiYmd
        '
        '
        '
        '
        Me.dtiYmd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtiYmd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiYmd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtiYmd.ButtonDropDown.Visible = True
        Me.dtiYmd.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Right
        Me.dtiYmd.IsPopupCalendarOpen = False
        Me.dtiYmd.Location = New System.Drawing.Point(77, 37)
        '
        '
        '
        Me.dtiYmd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiYmd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtiYmd.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiYmd.MonthCalendar.DisplayMonth = New Date(2018, 2, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtiYmd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtiYmd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiYmd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtiYmd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiYmd.MonthCalendar.TodayButtonVisible = True
        Me.dtiYmd.Name = "dtiYmd"
        Me.dtiYmd.Size = New System.Drawing.Size(133, 21)
        Me.dtiYmd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtiYmd.TabIndex = 1
        '
        'txtName
        '
        '
        '
        '
        Me.txtName.Border.Class = "TextBoxBorder"
        Me.txtName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtName.Location = New System.Drawing.Point(77, 95)
        Me.txtName.Name = "txtName"
        Me.txtName.PreventEnterBeep = True
        Me.txtName.Size = New System.Drawing.Size(133, 21)
        Me.txtName.TabIndex = 3
        '
        'txtTel
        '
        '
        '
        '
        Me.txtTel.Border.Class = "TextBoxBorder"
        Me.txtTel.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtTel.Location = New System.Drawing.Point(77, 124)
        Me.txtTel.Name = "txtTel"
        Me.txtTel.PreventEnterBeep = True
        Me.txtTel.Size = New System.Drawing.Size(133, 21)
        Me.txtTel.TabIndex = 4
        '
        'txtBogoName
        '
        Me.txtBogoName.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtBogoName.Border.Class = "TextBoxBorder"
        Me.txtBogoName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtBogoName.Location = New System.Drawing.Point(77, 66)
        Me.txtBogoName.Name = "txtBogoName"
        Me.txtBogoName.PreventEnterBeep = True
        Me.txtBogoName.Size = New System.Drawing.Size(133, 21)
        Me.txtBogoName.TabIndex = 2
        '
        'LabelX3
        '
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(3, 37)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(86, 21)
        Me.LabelX3.Symbol = ChrW(&HF0DA)
        Me.LabelX3.SymbolSize = 10.0!
        Me.LabelX3.TabIndex = 1
        Me.LabelX3.Text = "취급일자"
        '
        'LabelX4
        '
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(3, 95)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(72, 21)
        Me.LabelX4.Symbol = ChrW(&HF0DA)
        Me.LabelX4.SymbolSize = 10.0!
        Me.LabelX4.TabIndex = 15
        Me.LabelX4.Text = "담당자명"
        '
        'LabelX5
        '
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(3, 120)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(86, 31)
        Me.LabelX5.Symbol = ChrW(&HF0DA)
        Me.LabelX5.SymbolSize = 10.0!
        Me.LabelX5.TabIndex = 16
        Me.LabelX5.Text = "담당자" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "전화번호"
        '
        'LabelX6
        '
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Location = New System.Drawing.Point(3, 66)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(94, 21)
        Me.LabelX6.Symbol = ChrW(&HF0DA)
        Me.LabelX6.SymbolSize = 10.0!
        Me.LabelX6.TabIndex = 19
        Me.LabelX6.Text = "보고자명"
        '
        'PanelEx3
        '
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx3.Controls.Add(Me.txtStorage)
        Me.PanelEx3.Controls.Add(Me.btnSearchProduct)
        Me.PanelEx3.Controls.Add(Me.LabelX14)
        Me.PanelEx3.Controls.Add(Me.txtBarcode)
        Me.PanelEx3.Controls.Add(Me.lblUSu)
        Me.PanelEx3.Controls.Add(Me.LabelX23)
        Me.PanelEx3.Controls.Add(Me.dtiVal)
        Me.PanelEx3.Controls.Add(Me.txtIlNo)
        Me.PanelEx3.Controls.Add(Me.txtProductCode)
        Me.PanelEx3.Controls.Add(Me.txtJejoNo)
        Me.PanelEx3.Controls.Add(Me.txtSpecial)
        Me.PanelEx3.Controls.Add(Me.LabelX12)
        Me.PanelEx3.Controls.Add(Me.txtPrdUSu)
        Me.PanelEx3.Controls.Add(Me.txtUSu)
        Me.PanelEx3.Controls.Add(Me.lblProductCode)
        Me.PanelEx3.Controls.Add(Me.lblPrdNDanwi)
        Me.PanelEx3.Controls.Add(Me.lblValidity)
        Me.PanelEx3.Controls.Add(Me.lblPrdUDanwi)
        Me.PanelEx3.Controls.Add(Me.LabelX17)
        Me.PanelEx3.Controls.Add(Me.lblNDanwi)
        Me.PanelEx3.Controls.Add(Me.txtNSu)
        Me.PanelEx3.Controls.Add(Me.txtPrdNSu)
        Me.PanelEx3.Controls.Add(Me.lblilno)
        Me.PanelEx3.Controls.Add(Me.lblUDanwi)
        Me.PanelEx3.Controls.Add(Me.txtProductMyung)
        Me.PanelEx3.Controls.Add(Me.lblJejono)
        Me.PanelEx3.Controls.Add(Me.LabelX21)
        Me.PanelEx3.Controls.Add(Me.LabelX22)
        Me.PanelEx3.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx3.Location = New System.Drawing.Point(530, 65)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Size = New System.Drawing.Size(478, 188)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.PanelEx3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.TabIndex = 1
        '
        'txtStorage
        '
        Me.txtStorage.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        '
        '
        '
        Me.txtStorage.Border.Class = "TextBoxBorder"
        Me.txtStorage.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtStorage.Location = New System.Drawing.Point(77, 96)
        Me.txtStorage.Name = "txtStorage"
        Me.txtStorage.PreventEnterBeep = True
        Me.txtStorage.ReadOnly = True
        Me.txtStorage.Size = New System.Drawing.Size(121, 21)
        Me.txtStorage.TabIndex = 69
        '
        'btnSearchProduct
        '
        Me.btnSearchProduct.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSearchProduct.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnSearchProduct.Location = New System.Drawing.Point(204, 7)
        Me.btnSearchProduct.Name = "btnSearchProduct"
        Me.btnSearchProduct.Size = New System.Drawing.Size(40, 21)
        Me.btnSearchProduct.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSearchProduct.TabIndex = 1
        Me.btnSearchProduct.Text = "조회"
        '
        'LabelX14
        '
        Me.LabelX14.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Location = New System.Drawing.Point(204, 37)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(133, 21)
        Me.LabelX14.Symbol = ChrW(&HF0DA)
        Me.LabelX14.SymbolSize = 10.0!
        Me.LabelX14.TabIndex = 68
        Me.LabelX14.Text = "중점/일반 구분"
        '
        'txtBarcode
        '
        Me.txtBarcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        '
        '
        '
        Me.txtBarcode.Border.Class = "TextBoxBorder"
        Me.txtBarcode.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtBarcode.Location = New System.Drawing.Point(77, 154)
        Me.txtBarcode.Name = "txtBarcode"
        Me.txtBarcode.PreventEnterBeep = True
        Me.txtBarcode.ReadOnly = True
        Me.txtBarcode.Size = New System.Drawing.Size(121, 21)
        Me.txtBarcode.TabIndex = 6
        '
        'lblUSu
        '
        Me.lblUSu.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblUSu.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblUSu.Location = New System.Drawing.Point(204, 124)
        Me.lblUSu.Name = "lblUSu"
        Me.lblUSu.Size = New System.Drawing.Size(146, 21)
        Me.lblUSu.Symbol = ChrW(&HF0DA)
        Me.lblUSu.SymbolSize = 10.0!
        Me.lblUSu.TabIndex = 45
        Me.lblUSu.Text = "최소유통단위수량"
        Me.lblUSu.WordWrap = True
        '
        'LabelX23
        '
        Me.LabelX23.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Location = New System.Drawing.Point(204, 153)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(117, 21)
        Me.LabelX23.Symbol = ChrW(&HF0DA)
        Me.LabelX23.SymbolSize = 10.0!
        Me.LabelX23.TabIndex = 53
        Me.LabelX23.Text = "낱개단위수량"
        '
        'dtiVal
        '
        '
        '
        '
        Me.dtiVal.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dtiVal.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtiVal.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiVal.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtiVal.ButtonDropDown.Visible = True
        Me.dtiVal.Enabled = False
        Me.dtiVal.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Right
        Me.dtiVal.IsPopupCalendarOpen = False
        Me.dtiVal.Location = New System.Drawing.Point(77, 126)
        '
        '
        '
        Me.dtiVal.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiVal.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtiVal.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtiVal.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtiVal.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiVal.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtiVal.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtiVal.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtiVal.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtiVal.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiVal.MonthCalendar.DisplayMonth = New Date(2018, 2, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtiVal.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtiVal.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiVal.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtiVal.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiVal.MonthCalendar.TodayButtonVisible = True
        Me.dtiVal.Name = "dtiVal"
        Me.dtiVal.Size = New System.Drawing.Size(121, 21)
        Me.dtiVal.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtiVal.TabIndex = 5
        '
        'txtIlNo
        '
        Me.txtIlNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        '
        '
        '
        Me.txtIlNo.Border.Class = "TextBoxBorder"
        Me.txtIlNo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtIlNo.Location = New System.Drawing.Point(77, 68)
        Me.txtIlNo.Name = "txtIlNo"
        Me.txtIlNo.PreventEnterBeep = True
        Me.txtIlNo.ReadOnly = True
        Me.txtIlNo.Size = New System.Drawing.Size(121, 21)
        Me.txtIlNo.TabIndex = 3
        '
        'txtProductCode
        '
        Me.txtProductCode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        '
        '
        '
        Me.txtProductCode.Border.Class = "TextBoxBorder"
        Me.txtProductCode.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtProductCode.Location = New System.Drawing.Point(77, 7)
        Me.txtProductCode.Name = "txtProductCode"
        Me.txtProductCode.PreventEnterBeep = True
        Me.txtProductCode.ReadOnly = True
        Me.txtProductCode.Size = New System.Drawing.Size(121, 21)
        Me.txtProductCode.TabIndex = 0
        '
        'txtJejoNo
        '
        Me.txtJejoNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        '
        '
        '
        Me.txtJejoNo.Border.Class = "TextBoxBorder"
        Me.txtJejoNo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtJejoNo.Location = New System.Drawing.Point(77, 39)
        Me.txtJejoNo.Name = "txtJejoNo"
        Me.txtJejoNo.PreventEnterBeep = True
        Me.txtJejoNo.ReadOnly = True
        Me.txtJejoNo.Size = New System.Drawing.Size(121, 21)
        Me.txtJejoNo.TabIndex = 2
        '
        'txtSpecial
        '
        Me.txtSpecial.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        '
        '
        '
        Me.txtSpecial.Border.Class = "TextBoxBorder"
        Me.txtSpecial.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSpecial.Location = New System.Drawing.Point(351, 37)
        Me.txtSpecial.Name = "txtSpecial"
        Me.txtSpecial.PreventEnterBeep = True
        Me.txtSpecial.ReadOnly = True
        Me.txtSpecial.Size = New System.Drawing.Size(118, 21)
        Me.txtSpecial.TabIndex = 54
        '
        'LabelX12
        '
        Me.LabelX12.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Location = New System.Drawing.Point(3, 154)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(70, 21)
        Me.LabelX12.Symbol = ChrW(&HF0DA)
        Me.LabelX12.SymbolSize = 10.0!
        Me.LabelX12.TabIndex = 67
        Me.LabelX12.Text = "Barcode"
        '
        'txtPrdUSu
        '
        Me.txtPrdUSu.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        '
        '
        '
        Me.txtPrdUSu.Border.Class = "TextBoxBorder"
        Me.txtPrdUSu.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPrdUSu.Location = New System.Drawing.Point(351, 66)
        Me.txtPrdUSu.Name = "txtPrdUSu"
        Me.txtPrdUSu.PreventEnterBeep = True
        Me.txtPrdUSu.ReadOnly = True
        Me.txtPrdUSu.Size = New System.Drawing.Size(45, 21)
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
        Me.txtUSu.Location = New System.Drawing.Point(351, 124)
        Me.txtUSu.Name = "txtUSu"
        Me.txtUSu.PreventEnterBeep = True
        Me.txtUSu.Size = New System.Drawing.Size(45, 21)
        Me.txtUSu.TabIndex = 7
        Me.txtUSu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblProductCode
        '
        Me.lblProductCode.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblProductCode.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblProductCode.Location = New System.Drawing.Point(3, 7)
        Me.lblProductCode.Name = "lblProductCode"
        Me.lblProductCode.Size = New System.Drawing.Size(94, 21)
        Me.lblProductCode.Symbol = ChrW(&HF0DA)
        Me.lblProductCode.SymbolSize = 10.0!
        Me.lblProductCode.TabIndex = 31
        Me.lblProductCode.Text = "제품찾기"
        '
        'lblPrdNDanwi
        '
        Me.lblPrdNDanwi.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblPrdNDanwi.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblPrdNDanwi.Location = New System.Drawing.Point(402, 96)
        Me.lblPrdNDanwi.Name = "lblPrdNDanwi"
        Me.lblPrdNDanwi.Size = New System.Drawing.Size(71, 21)
        Me.lblPrdNDanwi.TabIndex = 61
        Me.lblPrdNDanwi.Text = "앰플"
        Me.lblPrdNDanwi.WordWrap = True
        '
        'lblValidity
        '
        Me.lblValidity.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblValidity.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblValidity.Location = New System.Drawing.Point(3, 126)
        Me.lblValidity.Name = "lblValidity"
        Me.lblValidity.Size = New System.Drawing.Size(103, 21)
        Me.lblValidity.Symbol = ChrW(&HF0DA)
        Me.lblValidity.SymbolSize = 10.0!
        Me.lblValidity.TabIndex = 43
        Me.lblValidity.Text = "유효기한"
        '
        'lblPrdUDanwi
        '
        Me.lblPrdUDanwi.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblPrdUDanwi.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblPrdUDanwi.Location = New System.Drawing.Point(402, 66)
        Me.lblPrdUDanwi.Name = "lblPrdUDanwi"
        Me.lblPrdUDanwi.Size = New System.Drawing.Size(71, 21)
        Me.lblPrdUDanwi.TabIndex = 60
        Me.lblPrdUDanwi.Text = "병"
        Me.lblPrdUDanwi.WordWrap = True
        '
        'LabelX17
        '
        Me.LabelX17.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Location = New System.Drawing.Point(204, 66)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(133, 21)
        Me.LabelX17.Symbol = ChrW(&HF0DA)
        Me.LabelX17.SymbolSize = 10.0!
        Me.LabelX17.TabIndex = 44
        Me.LabelX17.Text = "제품최소유통단위"
        '
        'lblNDanwi
        '
        Me.lblNDanwi.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblNDanwi.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNDanwi.Location = New System.Drawing.Point(402, 151)
        Me.lblNDanwi.Name = "lblNDanwi"
        Me.lblNDanwi.Size = New System.Drawing.Size(71, 21)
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
        Me.txtNSu.Location = New System.Drawing.Point(351, 153)
        Me.txtNSu.Name = "txtNSu"
        Me.txtNSu.PreventEnterBeep = True
        Me.txtNSu.Size = New System.Drawing.Size(45, 21)
        Me.txtNSu.TabIndex = 8
        Me.txtNSu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPrdNSu
        '
        Me.txtPrdNSu.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        '
        '
        '
        Me.txtPrdNSu.Border.Class = "TextBoxBorder"
        Me.txtPrdNSu.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPrdNSu.Location = New System.Drawing.Point(351, 95)
        Me.txtPrdNSu.Name = "txtPrdNSu"
        Me.txtPrdNSu.PreventEnterBeep = True
        Me.txtPrdNSu.ReadOnly = True
        Me.txtPrdNSu.Size = New System.Drawing.Size(45, 21)
        Me.txtPrdNSu.TabIndex = 57
        Me.txtPrdNSu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblilno
        '
        Me.lblilno.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblilno.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblilno.Location = New System.Drawing.Point(3, 68)
        Me.lblilno.Name = "lblilno"
        Me.lblilno.Size = New System.Drawing.Size(103, 21)
        Me.lblilno.Symbol = ChrW(&HF0DA)
        Me.lblilno.SymbolSize = 10.0!
        Me.lblilno.TabIndex = 38
        Me.lblilno.Text = "일련번호"
        '
        'lblUDanwi
        '
        Me.lblUDanwi.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblUDanwi.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblUDanwi.Location = New System.Drawing.Point(402, 122)
        Me.lblUDanwi.Name = "lblUDanwi"
        Me.lblUDanwi.Size = New System.Drawing.Size(71, 21)
        Me.lblUDanwi.TabIndex = 49
        Me.lblUDanwi.Text = "병"
        Me.lblUDanwi.WordWrap = True
        '
        'txtProductMyung
        '
        Me.txtProductMyung.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        '
        '
        '
        Me.txtProductMyung.Border.Class = "TextBoxBorder"
        Me.txtProductMyung.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtProductMyung.Location = New System.Drawing.Point(250, 7)
        Me.txtProductMyung.Name = "txtProductMyung"
        Me.txtProductMyung.PreventEnterBeep = True
        Me.txtProductMyung.ReadOnly = True
        Me.txtProductMyung.Size = New System.Drawing.Size(219, 21)
        Me.txtProductMyung.TabIndex = 34
        '
        'lblJejono
        '
        Me.lblJejono.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblJejono.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJejono.Location = New System.Drawing.Point(3, 39)
        Me.lblJejono.Name = "lblJejono"
        Me.lblJejono.Size = New System.Drawing.Size(103, 21)
        Me.lblJejono.Symbol = ChrW(&HF0DA)
        Me.lblJejono.SymbolSize = 10.0!
        Me.lblJejono.TabIndex = 35
        Me.lblJejono.Text = "제조번호"
        '
        'LabelX21
        '
        Me.LabelX21.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.Location = New System.Drawing.Point(3, 98)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(103, 21)
        Me.LabelX21.Symbol = ChrW(&HF0DA)
        Me.LabelX21.SymbolSize = 10.0!
        Me.LabelX21.TabIndex = 51
        Me.LabelX21.Text = "저장소"
        '
        'LabelX22
        '
        Me.LabelX22.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.Location = New System.Drawing.Point(204, 95)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(117, 21)
        Me.LabelX22.Symbol = ChrW(&HF0DA)
        Me.LabelX22.SymbolSize = 10.0!
        Me.LabelX22.TabIndex = 52
        Me.LabelX22.Text = "제품 낱개단위"
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.txtOfficeCode)
        Me.PanelEx1.Controls.Add(Me.btnOffice)
        Me.PanelEx1.Controls.Add(Me.txtOffice)
        Me.PanelEx1.Controls.Add(Me.LabelX13)
        Me.PanelEx1.Controls.Add(Me.dtiDsYmd)
        Me.PanelEx1.Controls.Add(Me.cmbDsGubun)
        Me.PanelEx1.Controls.Add(Me.txtDsPlace)
        Me.PanelEx1.Controls.Add(Me.cmbDsWay)
        Me.PanelEx1.Controls.Add(Me.cmbDsSayu)
        Me.PanelEx1.Controls.Add(Me.LabelX2)
        Me.PanelEx1.Controls.Add(Me.LabelX11)
        Me.PanelEx1.Controls.Add(Me.LabelX8)
        Me.PanelEx1.Controls.Add(Me.LabelX10)
        Me.PanelEx1.Controls.Add(Me.LabelX9)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Location = New System.Drawing.Point(240, 65)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(284, 188)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 0
        '
        'txtOfficeCode
        '
        '
        '
        '
        Me.txtOfficeCode.Border.Class = "TextBoxBorder"
        Me.txtOfficeCode.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtOfficeCode.Location = New System.Drawing.Point(218, 153)
        Me.txtOfficeCode.Name = "txtOfficeCode"
        Me.txtOfficeCode.PreventEnterBeep = True
        Me.txtOfficeCode.Size = New System.Drawing.Size(56, 21)
        Me.txtOfficeCode.TabIndex = 7
        '
        'btnOffice
        '
        Me.btnOffice.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnOffice.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnOffice.Location = New System.Drawing.Point(186, 153)
        Me.btnOffice.Name = "btnOffice"
        Me.btnOffice.Size = New System.Drawing.Size(24, 21)
        Me.btnOffice.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnOffice.Symbol = ChrW(&HF002)
        Me.btnOffice.SymbolSize = 12.0!
        Me.btnOffice.TabIndex = 5
        '
        'txtOffice
        '
        '
        '
        '
        Me.txtOffice.Border.Class = "TextBoxBorder"
        Me.txtOffice.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtOffice.Location = New System.Drawing.Point(77, 153)
        Me.txtOffice.Name = "txtOffice"
        Me.txtOffice.PreventEnterBeep = True
        Me.txtOffice.Size = New System.Drawing.Size(103, 21)
        Me.txtOffice.TabIndex = 6
        '
        'LabelX13
        '
        Me.LabelX13.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Location = New System.Drawing.Point(4, 153)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(86, 21)
        Me.LabelX13.Symbol = ChrW(&HF0DA)
        Me.LabelX13.SymbolSize = 10.0!
        Me.LabelX13.TabIndex = 203
        Me.LabelX13.Text = "관할관청"
        '
        'dtiDsYmd
        '
        '
        '
        '
        Me.dtiDsYmd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtiDsYmd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiDsYmd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtiDsYmd.ButtonDropDown.Visible = True
        Me.dtiDsYmd.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Right
        Me.dtiDsYmd.IsPopupCalendarOpen = False
        Me.dtiDsYmd.Location = New System.Drawing.Point(77, 96)
        '
        '
        '
        Me.dtiDsYmd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiDsYmd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtiDsYmd.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtiDsYmd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtiDsYmd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiDsYmd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtiDsYmd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtiDsYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtiDsYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtiDsYmd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiDsYmd.MonthCalendar.DisplayMonth = New Date(2018, 2, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtiDsYmd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtiDsYmd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiDsYmd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtiDsYmd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiDsYmd.MonthCalendar.TodayButtonVisible = True
        Me.dtiDsYmd.Name = "dtiDsYmd"
        Me.dtiDsYmd.Size = New System.Drawing.Size(133, 21)
        Me.dtiDsYmd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtiDsYmd.TabIndex = 3
        '
        'cmbDsGubun
        '
        Me.cmbDsGubun.DisplayMember = "Text"
        Me.cmbDsGubun.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbDsGubun.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDsGubun.DropDownWidth = 160
        Me.cmbDsGubun.FormattingEnabled = True
        Me.cmbDsGubun.ItemHeight = 16
        Me.cmbDsGubun.Location = New System.Drawing.Point(77, 8)
        Me.cmbDsGubun.Name = "cmbDsGubun"
        Me.cmbDsGubun.Size = New System.Drawing.Size(197, 22)
        Me.cmbDsGubun.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbDsGubun.TabIndex = 0
        '
        'txtDsPlace
        '
        '
        '
        '
        Me.txtDsPlace.Border.Class = "TextBoxBorder"
        Me.txtDsPlace.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDsPlace.Location = New System.Drawing.Point(77, 124)
        Me.txtDsPlace.Name = "txtDsPlace"
        Me.txtDsPlace.PreventEnterBeep = True
        Me.txtDsPlace.Size = New System.Drawing.Size(197, 21)
        Me.txtDsPlace.TabIndex = 4
        '
        'cmbDsWay
        '
        Me.cmbDsWay.DisplayMember = "Text"
        Me.cmbDsWay.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbDsWay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDsWay.DropDownWidth = 350
        Me.cmbDsWay.FormattingEnabled = True
        Me.cmbDsWay.ItemHeight = 16
        Me.cmbDsWay.Location = New System.Drawing.Point(77, 66)
        Me.cmbDsWay.Name = "cmbDsWay"
        Me.cmbDsWay.Size = New System.Drawing.Size(197, 22)
        Me.cmbDsWay.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbDsWay.TabIndex = 2
        '
        'cmbDsSayu
        '
        Me.cmbDsSayu.DisplayMember = "Text"
        Me.cmbDsSayu.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbDsSayu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDsSayu.DropDownWidth = 550
        Me.cmbDsSayu.FormattingEnabled = True
        Me.cmbDsSayu.ItemHeight = 16
        Me.cmbDsSayu.Location = New System.Drawing.Point(78, 37)
        Me.cmbDsSayu.Name = "cmbDsSayu"
        Me.cmbDsSayu.Size = New System.Drawing.Size(197, 22)
        Me.cmbDsSayu.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbDsSayu.TabIndex = 1
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(3, 9)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(86, 21)
        Me.LabelX2.Symbol = ChrW(&HF0DA)
        Me.LabelX2.SymbolSize = 10.0!
        Me.LabelX2.TabIndex = 197
        Me.LabelX2.Text = "폐기종류"
        '
        'LabelX11
        '
        Me.LabelX11.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Location = New System.Drawing.Point(4, 96)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(86, 21)
        Me.LabelX11.Symbol = ChrW(&HF0DA)
        Me.LabelX11.SymbolSize = 10.0!
        Me.LabelX11.TabIndex = 201
        Me.LabelX11.Text = "폐기일자"
        '
        'LabelX8
        '
        Me.LabelX8.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Location = New System.Drawing.Point(4, 67)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(86, 21)
        Me.LabelX8.Symbol = ChrW(&HF0DA)
        Me.LabelX8.SymbolSize = 10.0!
        Me.LabelX8.TabIndex = 198
        Me.LabelX8.Text = "폐기방법"
        '
        'LabelX10
        '
        Me.LabelX10.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Location = New System.Drawing.Point(4, 125)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(86, 21)
        Me.LabelX10.Symbol = ChrW(&HF0DA)
        Me.LabelX10.SymbolSize = 10.0!
        Me.LabelX10.TabIndex = 200
        Me.LabelX10.Text = "폐기장소"
        '
        'LabelX9
        '
        Me.LabelX9.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Location = New System.Drawing.Point(4, 38)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(86, 21)
        Me.LabelX9.Symbol = ChrW(&HF0DA)
        Me.LabelX9.SymbolSize = 10.0!
        Me.LabelX9.TabIndex = 199
        Me.LabelX9.Text = "폐기사유"
        '
        'lblSu
        '
        '
        '
        '
        Me.lblSu.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSu.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblSu.ForeColor = System.Drawing.Color.Brown
        Me.lblSu.Location = New System.Drawing.Point(904, 254)
        Me.lblSu.Name = "lblSu"
        Me.lblSu.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSu.Size = New System.Drawing.Size(101, 23)
        Me.lblSu.TabIndex = 197
        Me.lblSu.Text = "수량: 0"
        '
        'lblInfo
        '
        '
        '
        '
        Me.lblInfo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblInfo.Location = New System.Drawing.Point(12, 41)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(627, 17)
        Me.lblInfo.TabIndex = 198
        Me.lblInfo.Text = "※ 취급일자 : 폐기공문 시행일, 폐기일자 : 공문에 명시된 폐기일자 (폐기일자 명시가 안되어 있을경우 시행" & _
    "일) "
        Me.lblInfo.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.lblInfo.WordWrap = True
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
        Me.txtBigo.Location = New System.Drawing.Point(576, 285)
        Me.txtBigo.Name = "txtBigo"
        Me.txtBigo.PreventEnterBeep = True
        Me.txtBigo.Size = New System.Drawing.Size(223, 21)
        Me.txtBigo.TabIndex = 199
        Me.txtBigo.Visible = False
        '
        'lblBigo
        '
        Me.lblBigo.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblBigo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblBigo.FontBold = True
        Me.lblBigo.Location = New System.Drawing.Point(481, 285)
        Me.lblBigo.Name = "lblBigo"
        Me.lblBigo.Size = New System.Drawing.Size(89, 21)
        Me.lblBigo.TabIndex = 204
        Me.lblBigo.Text = "변경사유(필수)"
        Me.lblBigo.Visible = False
        '
        'btnReplace
        '
        Me.btnReplace.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnReplace.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnReplace.Location = New System.Drawing.Point(805, 283)
        Me.btnReplace.Name = "btnReplace"
        Me.btnReplace.Size = New System.Drawing.Size(109, 23)
        Me.btnReplace.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnReplace.TabIndex = 11
        Me.btnReplace.Text = "수정"
        '
        'btnListDel
        '
        Me.btnListDel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnListDel.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnListDel.Location = New System.Drawing.Point(967, 283)
        Me.btnListDel.Name = "btnListDel"
        Me.btnListDel.Size = New System.Drawing.Size(41, 23)
        Me.btnListDel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnListDel.TabIndex = 13
        Me.btnListDel.Text = "삭제"
        '
        'btnListAdd
        '
        Me.btnListAdd.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnListAdd.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnListAdd.Location = New System.Drawing.Point(920, 283)
        Me.btnListAdd.Name = "btnListAdd"
        Me.btnListAdd.Size = New System.Drawing.Size(41, 23)
        Me.btnListAdd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnListAdd.TabIndex = 12
        Me.btnListAdd.Text = "추가"
        '
        'sprList
        '
        Me.sprList.AccessibleDescription = "sprList, Sheet1, Row 0, Column 0, "
        Me.sprList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprList.FocusRenderer = flatfocusindicatorrenderer9
        Me.sprList.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprList.HorizontalScrollBar.Renderer = FlatScrollBarRenderer7
        Me.sprList.HorizontalScrollBar.TabIndex = 232
        Me.sprList.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprList.Location = New System.Drawing.Point(12, 312)
        Me.sprList.Name = "sprList"
        namedstyle9.BackColor = System.Drawing.Color.White
        namedstyle9.ForeColor = System.Drawing.SystemColors.ControlText
        namedstyle9.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        namedstyle9.NoteIndicatorColor = System.Drawing.Color.Red
        namedstyle9.Renderer = flatcornerfooterrenderer9
        namedstyle9.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        namedstyle9.VisualStyles = FarPoint.Win.VisualStyles.Auto
        namedstyle10.BackColor = System.Drawing.Color.White
        namedstyle10.ForeColor = System.Drawing.SystemColors.ControlText
        namedstyle10.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        namedstyle10.NoteIndicatorColor = System.Drawing.Color.Red
        namedstyle10.Renderer = flatcolumnheaderrenderer20
        namedstyle10.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        namedstyle10.VisualStyles = FarPoint.Win.VisualStyles.Auto
        namedstyle11.BackColor = System.Drawing.Color.White
        filterbarcelltype1.FormatString = ""
        namedstyle11.CellType = filterbarcelltype1
        namedstyle11.ForeColor = System.Drawing.SystemColors.ControlText
        namedstyle11.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        namedstyle11.NoteIndicatorColor = System.Drawing.Color.Red
        namedstyle11.Renderer = filterbarcelltype1
        namedstyle11.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        namedstyle11.VisualStyles = FarPoint.Win.VisualStyles.Auto
        namedstyle12.BackColor = System.Drawing.Color.White
        namedstyle12.ForeColor = System.Drawing.SystemColors.ControlText
        namedstyle12.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        namedstyle12.NoteIndicatorColor = System.Drawing.Color.Red
        namedstyle12.Renderer = flatfilterbarheaderrenderer4
        namedstyle12.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        namedstyle12.VisualStyles = FarPoint.Win.VisualStyles.Auto
        namedstyle13.BackColor = System.Drawing.Color.White
        namedstyle13.ForeColor = System.Drawing.SystemColors.ControlText
        namedstyle13.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        namedstyle13.NoteIndicatorColor = System.Drawing.Color.Red
        namedstyle13.Renderer = flatcolumnfooterrenderer20
        namedstyle13.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        namedstyle13.VisualStyles = FarPoint.Win.VisualStyles.Auto
        namedstyle14.BackColor = System.Drawing.Color.White
        namedstyle14.ForeColor = System.Drawing.SystemColors.ControlText
        namedstyle14.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        namedstyle14.NoteIndicatorColor = System.Drawing.Color.Red
        namedstyle14.Renderer = flatrowheaderrenderer20
        namedstyle14.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        namedstyle14.VisualStyles = FarPoint.Win.VisualStyles.Auto
        namedstyle15.BackColor = System.Drawing.Color.White
        namedstyle15.ForeColor = System.Drawing.SystemColors.ControlText
        namedstyle15.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        namedstyle15.NoteIndicatorColor = System.Drawing.Color.Red
        namedstyle15.Renderer = flatcornerheaderrenderer9
        namedstyle15.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        namedstyle15.VisualStyles = FarPoint.Win.VisualStyles.Auto
        namedstyle16.BackColor = System.Drawing.SystemColors.Window
        namedstyle16.CellType = generalcelltype2
        namedstyle16.ForeColor = System.Drawing.SystemColors.WindowText
        namedstyle16.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        namedstyle16.NoteIndicatorColor = System.Drawing.Color.Red
        namedstyle16.Renderer = generalcelltype2
        namedstyle16.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        namedstyle16.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {namedstyle9, namedstyle10, namedstyle11, namedstyle12, namedstyle13, namedstyle14, namedstyle15, namedstyle16})
        Me.sprList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprList_Sheet1})
        Me.sprList.Size = New System.Drawing.Size(996, 226)
        spreadskin3.ColumnFooterDefaultStyle = namedstyle13
        spreadskin3.ColumnHeaderDefaultStyle = namedstyle10
        spreadskin3.CornerDefaultStyle = namedstyle15
        spreadskin3.DefaultStyle = namedstyle16
        spreadskin3.FilterBarDefaultStyle = namedstyle11
        spreadskin3.FilterBarHeaderDefaultStyle = namedstyle12
        spreadskin3.FocusRenderer = flatfocusindicatorrenderer9
        flatinterfacerenderer9.ArrowColorDisabled = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(87, Byte), Integer))
        flatinterfacerenderer9.ArrowColorEnabled = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        flatinterfacerenderer9.SplitBarBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        spreadskin3.InterfaceRenderer = flatinterfacerenderer9
        spreadskin3.Name = "CustomSkin2"
        spreadskin3.RowHeaderDefaultStyle = namedstyle14
        flatscrollbarrenderer9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        spreadskin3.ScrollBarRenderer = flatscrollbarrenderer9
        spreadskin3.SelectionRenderer = New FarPoint.Win.Spread.GradientSelectionRenderer(System.Drawing.Color.Transparent, System.Drawing.Color.Transparent, System.Drawing.Drawing2D.LinearGradientMode.Vertical, 30)
        statusbarskin3.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(70, Byte), Integer))
        statusbarskin3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        statusbarskin3.ForeColor = System.Drawing.Color.White
        statusbarskin3.Name = "Office2016White"
        statusbarskin3.ZoomButtonHoverColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(103, Byte), Integer))
        statusbarskin3.ZoomSliderColor = System.Drawing.Color.White
        statusbarskin3.ZoomSliderHoverColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(103, Byte), Integer))
        statusbarskin3.ZoomSliderTrackColor = System.Drawing.Color.White
        spreadskin3.StatusBarSkin = statusbarskin3
        Me.sprList.Skin = spreadskin3
        Me.sprList.TabIndex = 211
        Me.sprList.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList.VerticalScrollBar.Name = ""
        flatscrollbarrenderer10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprList.VerticalScrollBar.Renderer = flatscrollbarrenderer10
        Me.sprList.VerticalScrollBar.TabIndex = 233
        '
        'sprList_Sheet1
        '
        Me.sprList_Sheet1.Reset()
        Me.sprList_Sheet1.SheetName = "Sheet1"
        'Formulas and custom names must be loaded with R1C1 reference style
        Me.sprList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprList_Sheet1.ColumnCount = 9
        Me.sprList_Sheet1.RowCount = 1
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "제품명"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "제품코드"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "저장소"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "제조번호"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "일련번호"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "유효기한"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "최소유통단위" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "구입수량"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "낱개단위" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "구입수량"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "재고차감여부"
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Rows.Get(0).Height = 31.0!
        Me.sprList_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(0).Label = "제품명"
        Me.sprList_Sheet1.Columns.Get(0).Locked = True
        Me.sprList_Sheet1.Columns.Get(0).Tag = "제품명"
        Me.sprList_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(0).Width = 250.0!
        Me.sprList_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(1).Label = "제품코드"
        Me.sprList_Sheet1.Columns.Get(1).Locked = True
        Me.sprList_Sheet1.Columns.Get(1).Tag = "제품코드"
        Me.sprList_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(1).Width = 100.0!
        Me.sprList_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(2).Label = "저장소"
        Me.sprList_Sheet1.Columns.Get(2).Locked = True
        Me.sprList_Sheet1.Columns.Get(2).Tag = "저장소"
        Me.sprList_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(2).Width = 120.0!
        Me.sprList_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(3).Label = "제조번호"
        Me.sprList_Sheet1.Columns.Get(3).Locked = True
        Me.sprList_Sheet1.Columns.Get(3).Tag = "제조번호"
        Me.sprList_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(3).Width = 90.0!
        Me.sprList_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(4).Label = "일련번호"
        Me.sprList_Sheet1.Columns.Get(4).Locked = True
        Me.sprList_Sheet1.Columns.Get(4).Tag = "일련번호"
        Me.sprList_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(4).Width = 90.0!
        Me.sprList_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(5).Label = "유효기한"
        Me.sprList_Sheet1.Columns.Get(5).Tag = "유효기한"
        Me.sprList_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(5).Width = 75.0!
        Me.sprList_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(6).Label = "최소유통단위" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "구입수량"
        Me.sprList_Sheet1.Columns.Get(6).Locked = True
        Me.sprList_Sheet1.Columns.Get(6).Tag = "최소유통단위구입수량"
        Me.sprList_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(6).Width = 100.0!
        Me.sprList_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(7).Label = "낱개단위" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "구입수량"
        Me.sprList_Sheet1.Columns.Get(7).Locked = True
        Me.sprList_Sheet1.Columns.Get(7).Tag = "낱개단위구입수량"
        Me.sprList_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(7).Width = 100.0!
        Me.sprList_Sheet1.Columns.Get(8).Label = "재고차감여부"
        Me.sprList_Sheet1.Columns.Get(8).Tag = "재고차감여부"
        Me.sprList_Sheet1.Columns.Get(8).Width = 0.0!
        Me.sprList_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.FilterBar.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprList_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprList_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.FilterBarHeaderStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprList_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprList_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.RowMode
        Me.sprList_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprList_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.RowHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprList_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprList_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.SheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprList_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprList_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'btnDsAmount
        '
        Me.btnDsAmount.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnDsAmount.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnDsAmount.Location = New System.Drawing.Point(12, 283)
        Me.btnDsAmount.Name = "btnDsAmount"
        Me.btnDsAmount.Size = New System.Drawing.Size(150, 23)
        Me.btnDsAmount.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnDsAmount.TabIndex = 224
        Me.btnDsAmount.Text = "사용후폐기량정보조회"
        '
        'LabelX15
        '
        Me.LabelX15.AutoSize = True
        Me.LabelX15.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Location = New System.Drawing.Point(4, 3)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(104, 18)
        Me.LabelX15.Symbol = ChrW(&HF0DA)
        Me.LabelX15.SymbolSize = 10.0!
        Me.LabelX15.TabIndex = 237
        Me.LabelX15.Text = "재고차감구분"
        '
        'optOut
        '
        Me.optOut.AutoSize = True
        Me.optOut.Checked = True
        Me.optOut.Location = New System.Drawing.Point(106, 3)
        Me.optOut.Name = "optOut"
        Me.optOut.Size = New System.Drawing.Size(47, 16)
        Me.optOut.TabIndex = 238
        Me.optOut.TabStop = True
        Me.optOut.Text = "차감"
        Me.optOut.UseVisualStyleBackColor = True
        '
        'optNotOut
        '
        Me.optNotOut.AutoSize = True
        Me.optNotOut.Location = New System.Drawing.Point(159, 3)
        Me.optNotOut.Name = "optNotOut"
        Me.optNotOut.Size = New System.Drawing.Size(71, 16)
        Me.optNotOut.TabIndex = 239
        Me.optNotOut.Text = "차감안함"
        Me.optNotOut.UseVisualStyleBackColor = True
        '
        'PanelEx4
        '
        Me.PanelEx4.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx4.Controls.Add(Me.optOut)
        Me.PanelEx4.Controls.Add(Me.LabelX15)
        Me.PanelEx4.Controls.Add(Me.optNotOut)
        Me.PanelEx4.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx4.Location = New System.Drawing.Point(530, 259)
        Me.PanelEx4.Name = "PanelEx4"
        Me.PanelEx4.Size = New System.Drawing.Size(237, 23)
        Me.PanelEx4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx4.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.PanelEx4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx4.Style.GradientAngle = 90
        Me.PanelEx4.TabIndex = 243
        Me.PanelEx4.Visible = False
        '
        'frmDisposalBogo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1017, 546)
        Me.Controls.Add(Me.PanelEx4)
        Me.Controls.Add(Me.btnDsAmount)
        Me.Controls.Add(Me.sprList)
        Me.Controls.Add(Me.PanelEx1)
        Me.Controls.Add(Me.PanelEx3)
        Me.Controls.Add(Me.txtBigo)
        Me.Controls.Add(Me.lblBigo)
        Me.Controls.Add(Me.btnReplace)
        Me.Controls.Add(Me.btnListDel)
        Me.Controls.Add(Me.btnListAdd)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.lblSu)
        Me.Controls.Add(Me.PanelEx2)
        Me.Controls.Add(Me.txtUserSeq)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.chkSendNims)
        Me.Controls.Add(Me.pnlTop)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmDisposalBogo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "마약류통합관리시스템(폐기보고)"
        Me.pnlTop.ResumeLayout(False)
        Me.PanelEx2.ResumeLayout(False)
        CType(Me.dtiYmd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx3.ResumeLayout(False)
        CType(Me.dtiVal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx1.ResumeLayout(False)
        CType(Me.dtiDsYmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx4.ResumeLayout(False)
        Me.PanelEx4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
