Partial Class frmStorageBogo
    Inherits DevComponents.DotNetBar.OfficeForm

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim FlatColumnFooterRenderer1 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim FlatColumnHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim FlatFilterBarHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatRowHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim FlatColumnHeaderRenderer2 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim FlatFilterBarHeaderRenderer2 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatColumnFooterRenderer2 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim FlatRowHeaderRenderer2 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim FlatColumnFooterRenderer3 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim FlatColumnHeaderRenderer3 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim FlatFilterBarHeaderRenderer3 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatRowHeaderRenderer3 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim FlatColumnHeaderRenderer4 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim FlatFilterBarHeaderRenderer4 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatColumnFooterRenderer4 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim FlatRowHeaderRenderer4 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim FlatColumnFooterRenderer5 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim FlatColumnHeaderRenderer5 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim FlatFilterBarHeaderRenderer5 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatRowHeaderRenderer5 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim FlatFocusIndicatorRenderer1 As FarPoint.Win.Spread.FlatFocusIndicatorRenderer = New FarPoint.Win.Spread.FlatFocusIndicatorRenderer()
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatFocusIndicatorRenderer2 As FarPoint.Win.Spread.FlatFocusIndicatorRenderer = New FarPoint.Win.Spread.FlatFocusIndicatorRenderer()
        Dim FlatScrollBarRenderer3 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim NamedStyle1 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerFooterFlatOffice2016White")
        Dim FlatCornerFooterRenderer1 As FarPoint.Win.Spread.CellType.FlatCornerFooterRenderer = New FarPoint.Win.Spread.CellType.FlatCornerFooterRenderer()
        Dim NamedStyle2 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderFlatOffice2016White")
        Dim FlatColumnHeaderRenderer6 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim NamedStyle3 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarFlatOffice2016White")
        Dim FilterBarCellType1 As FarPoint.Win.Spread.CellType.FilterBarCellType = New FarPoint.Win.Spread.CellType.FilterBarCellType()
        Dim NamedStyle4 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarHeaderFlatOffice2016White")
        Dim FlatFilterBarHeaderRenderer6 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim NamedStyle5 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnFooterFlatOffice2016White")
        Dim FlatColumnFooterRenderer6 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim NamedStyle6 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderFlatOffice2016White")
        Dim FlatRowHeaderRenderer6 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim NamedStyle7 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerHeaderFlatOffice2016White")
        Dim FlatCornerHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer()
        Dim NamedStyle8 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim GeneralCellType6 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Dim SpreadSkin1 As FarPoint.Win.Spread.SpreadSkin = New FarPoint.Win.Spread.SpreadSkin()
        Dim NamedStyle9 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnFooterFlatOffice2016White")
        Dim FlatColumnFooterRenderer7 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim NamedStyle10 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderFlatOffice2016White")
        Dim FlatColumnHeaderRenderer7 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim NamedStyle11 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerHeaderFlatOffice2016White")
        Dim FlatCornerHeaderRenderer2 As FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer()
        Dim NamedStyle12 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim GeneralCellType7 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Dim NamedStyle13 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarFlatOffice2016White")
        Dim FilterBarCellType2 As FarPoint.Win.Spread.CellType.FilterBarCellType = New FarPoint.Win.Spread.CellType.FilterBarCellType()
        Dim NamedStyle14 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarHeaderFlatOffice2016White")
        Dim FlatFilterBarHeaderRenderer7 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatInterfaceRenderer1 As FarPoint.Win.Spread.FlatInterfaceRenderer = New FarPoint.Win.Spread.FlatInterfaceRenderer()
        Dim NamedStyle15 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderFlatOffice2016White")
        Dim FlatRowHeaderRenderer7 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim FlatScrollBarRenderer4 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim StatusBarSkin1 As FarPoint.Win.Spread.StatusBarSkin = New FarPoint.Win.Spread.StatusBarSkin()
        Dim FlatScrollBarRenderer5 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStorageBogo))
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.btnOK = New DevComponents.DotNetBar.ButtonX()
        Me.btnClear = New DevComponents.DotNetBar.ButtonX()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.txtUserSeq = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.chkSendNims = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.txtMPhone = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.txtBogoYmd = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.DateInput = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.txtName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtTel = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtBogoName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.cmbOutStorage = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.sprStorage = New FarPoint.Win.Spread.FpSpread()
        Me.sprStorage_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.cmbOpStorage = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.sprList = New FarPoint.Win.Spread.FpSpread()
        Me.sprList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.ProductPanel = New DevComponents.DotNetBar.PanelEx()
        Me.OutQuantityLabel = New DevComponents.DotNetBar.LabelX()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.txtValidity = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtUSu = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtSpecial = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.lblUDanwi = New DevComponents.DotNetBar.LabelX()
        Me.txtProductMyung = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.lblNDanwi = New DevComponents.DotNetBar.LabelX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.txtNSu = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtIlNo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtJejoNo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtProductCode = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.txtBarcode = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtPrdUSu = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.lblProductCode = New DevComponents.DotNetBar.LabelX()
        Me.lblPrdNDanwi = New DevComponents.DotNetBar.LabelX()
        Me.lblValidity = New DevComponents.DotNetBar.LabelX()
        Me.lblPrdUDanwi = New DevComponents.DotNetBar.LabelX()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.txtPrdNSu = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.lblilno = New DevComponents.DotNetBar.LabelX()
        Me.lblJejono = New DevComponents.DotNetBar.LabelX()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX29 = New DevComponents.DotNetBar.LabelX()
        Me.txtMyung = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.CountLabel = New DevComponents.DotNetBar.LabelX()
        Me.btnReplace = New DevComponents.DotNetBar.ButtonX()
        Me.btnListDel = New DevComponents.DotNetBar.ButtonX()
        Me.btnListAdd = New DevComponents.DotNetBar.ButtonX()
        Me.txtBigo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.lblBigo = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.pnlTop.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        CType(Me.DateInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprStorage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprStorage_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProductPanel.SuspendLayout()
        Me.PanelEx3.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        Me.SuspendLayout()
        FlatColumnFooterRenderer1.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnFooterRenderer1.Name = "FlatColumnFooterRenderer1"
        FlatColumnFooterRenderer1.PictureZoomEffect = False
        FlatColumnFooterRenderer1.TextRotationAngle = 0.0R
        FlatColumnFooterRenderer1.ZoomFactor = 1.0!
        FlatColumnHeaderRenderer1.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnHeaderRenderer1.Name = "FlatColumnHeaderRenderer1"
        FlatColumnHeaderRenderer1.PictureZoomEffect = False
        FlatColumnHeaderRenderer1.TextRotationAngle = 0.0R
        FlatColumnHeaderRenderer1.ZoomFactor = 1.0!
        FlatFilterBarHeaderRenderer1.Name = "FlatFilterBarHeaderRenderer1"
        FlatFilterBarHeaderRenderer1.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer1.TextRotationAngle = 0.0R
        FlatFilterBarHeaderRenderer1.ZoomFactor = 1.0!
        FlatRowHeaderRenderer1.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatRowHeaderRenderer1.Name = "FlatRowHeaderRenderer1"
        FlatRowHeaderRenderer1.PictureZoomEffect = False
        FlatRowHeaderRenderer1.TextRotationAngle = 0.0R
        FlatRowHeaderRenderer1.ZoomFactor = 1.0!
        FlatColumnHeaderRenderer2.BackColor = System.Drawing.SystemColors.Control
        FlatColumnHeaderRenderer2.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnHeaderRenderer2.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnHeaderRenderer2.Name = "FlatColumnHeaderRenderer2"
        FlatColumnHeaderRenderer2.PictureZoomEffect = False
        FlatColumnHeaderRenderer2.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnHeaderRenderer2.TextRotationAngle = 0.0R
        FlatColumnHeaderRenderer2.ZoomFactor = 1.0!
        FlatFilterBarHeaderRenderer2.BackColor = System.Drawing.SystemColors.Control
        FlatFilterBarHeaderRenderer2.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatFilterBarHeaderRenderer2.ForeColor = System.Drawing.SystemColors.ControlText
        FlatFilterBarHeaderRenderer2.Name = "FlatFilterBarHeaderRenderer2"
        FlatFilterBarHeaderRenderer2.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer2.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatFilterBarHeaderRenderer2.TextRotationAngle = 0.0R
        FlatFilterBarHeaderRenderer2.ZoomFactor = 1.0!
        FlatColumnFooterRenderer2.BackColor = System.Drawing.SystemColors.Control
        FlatColumnFooterRenderer2.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnFooterRenderer2.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnFooterRenderer2.Name = "FlatColumnFooterRenderer2"
        FlatColumnFooterRenderer2.PictureZoomEffect = False
        FlatColumnFooterRenderer2.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnFooterRenderer2.TextRotationAngle = 0.0R
        FlatColumnFooterRenderer2.ZoomFactor = 1.0!
        FlatRowHeaderRenderer2.BackColor = System.Drawing.SystemColors.Control
        FlatRowHeaderRenderer2.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatRowHeaderRenderer2.ForeColor = System.Drawing.SystemColors.ControlText
        FlatRowHeaderRenderer2.Name = "FlatRowHeaderRenderer2"
        FlatRowHeaderRenderer2.PictureZoomEffect = False
        FlatRowHeaderRenderer2.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatRowHeaderRenderer2.TextRotationAngle = 0.0R
        FlatRowHeaderRenderer2.ZoomFactor = 1.0!
        FlatColumnFooterRenderer3.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnFooterRenderer3.Name = "FlatColumnFooterRenderer3"
        FlatColumnFooterRenderer3.PictureZoomEffect = False
        FlatColumnFooterRenderer3.TextRotationAngle = 0.0R
        FlatColumnFooterRenderer3.ZoomFactor = 1.0!
        FlatColumnHeaderRenderer3.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnHeaderRenderer3.Name = "FlatColumnHeaderRenderer3"
        FlatColumnHeaderRenderer3.PictureZoomEffect = False
        FlatColumnHeaderRenderer3.TextRotationAngle = 0.0R
        FlatColumnHeaderRenderer3.ZoomFactor = 1.0!
        FlatFilterBarHeaderRenderer3.Name = "FlatFilterBarHeaderRenderer3"
        FlatFilterBarHeaderRenderer3.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer3.TextRotationAngle = 0.0R
        FlatFilterBarHeaderRenderer3.ZoomFactor = 1.0!
        FlatRowHeaderRenderer3.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatRowHeaderRenderer3.Name = "FlatRowHeaderRenderer3"
        FlatRowHeaderRenderer3.PictureZoomEffect = False
        FlatRowHeaderRenderer3.TextRotationAngle = 0.0R
        FlatRowHeaderRenderer3.ZoomFactor = 1.0!
        FlatColumnHeaderRenderer4.BackColor = System.Drawing.SystemColors.Control
        FlatColumnHeaderRenderer4.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnHeaderRenderer4.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnHeaderRenderer4.Name = "FlatColumnHeaderRenderer4"
        FlatColumnHeaderRenderer4.PictureZoomEffect = False
        FlatColumnHeaderRenderer4.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnHeaderRenderer4.TextRotationAngle = 0.0R
        FlatColumnHeaderRenderer4.ZoomFactor = 1.0!
        FlatFilterBarHeaderRenderer4.BackColor = System.Drawing.SystemColors.Control
        FlatFilterBarHeaderRenderer4.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatFilterBarHeaderRenderer4.ForeColor = System.Drawing.SystemColors.ControlText
        FlatFilterBarHeaderRenderer4.Name = "FlatFilterBarHeaderRenderer4"
        FlatFilterBarHeaderRenderer4.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer4.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatFilterBarHeaderRenderer4.TextRotationAngle = 0.0R
        FlatFilterBarHeaderRenderer4.ZoomFactor = 1.0!
        FlatColumnFooterRenderer4.BackColor = System.Drawing.SystemColors.Control
        FlatColumnFooterRenderer4.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnFooterRenderer4.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnFooterRenderer4.Name = "FlatColumnFooterRenderer4"
        FlatColumnFooterRenderer4.PictureZoomEffect = False
        FlatColumnFooterRenderer4.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnFooterRenderer4.TextRotationAngle = 0.0R
        FlatColumnFooterRenderer4.ZoomFactor = 1.0!
        FlatRowHeaderRenderer4.BackColor = System.Drawing.SystemColors.Control
        FlatRowHeaderRenderer4.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatRowHeaderRenderer4.ForeColor = System.Drawing.SystemColors.ControlText
        FlatRowHeaderRenderer4.Name = "FlatRowHeaderRenderer4"
        FlatRowHeaderRenderer4.PictureZoomEffect = False
        FlatRowHeaderRenderer4.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatRowHeaderRenderer4.TextRotationAngle = 0.0R
        FlatRowHeaderRenderer4.ZoomFactor = 1.0!
        FlatColumnFooterRenderer5.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnFooterRenderer5.Name = "FlatColumnFooterRenderer5"
        FlatColumnFooterRenderer5.PictureZoomEffect = False
        FlatColumnFooterRenderer5.TextRotationAngle = 0.0R
        FlatColumnFooterRenderer5.ZoomFactor = 1.0!
        FlatColumnHeaderRenderer5.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnHeaderRenderer5.Name = "FlatColumnHeaderRenderer5"
        FlatColumnHeaderRenderer5.PictureZoomEffect = False
        FlatColumnHeaderRenderer5.TextRotationAngle = 0.0R
        FlatColumnHeaderRenderer5.ZoomFactor = 1.0!
        FlatFilterBarHeaderRenderer5.Name = "FlatFilterBarHeaderRenderer5"
        FlatFilterBarHeaderRenderer5.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer5.TextRotationAngle = 0.0R
        FlatFilterBarHeaderRenderer5.ZoomFactor = 1.0!
        FlatRowHeaderRenderer5.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatRowHeaderRenderer5.Name = "FlatRowHeaderRenderer5"
        FlatRowHeaderRenderer5.PictureZoomEffect = False
        FlatRowHeaderRenderer5.TextRotationAngle = 0.0R
        FlatRowHeaderRenderer5.ZoomFactor = 1.0!
        'pnlTop
        Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlTop.Controls.Add(Me.btnOK)
        Me.pnlTop.Controls.Add(Me.btnClear)
        Me.pnlTop.Controls.Add(Me.btnExit)
        Me.pnlTop.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1011, 32)
        Me.pnlTop.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlTop.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.pnlTop.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlTop.Style.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 115
        Me.pnlTop.Text = "저장소이동"
        'btnOK
        Me.btnOK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnOK.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnOK.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnOK.Location = New System.Drawing.Point(753, 0)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnOK.Symbol = ChrW(&HF044)
        Me.btnOK.SymbolColor = System.Drawing.Color.Green
        Me.btnOK.SymbolSize = 15.0!
        Me.btnOK.TabIndex = 83
        Me.btnOK.Text = "보고완료"
        Me.btnOK.TextColor = System.Drawing.Color.Green
        'btnClear
        Me.btnClear.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnClear.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnClear.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClear.Location = New System.Drawing.Point(841, 0)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(85, 32)
        Me.btnClear.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnClear.Symbol = ChrW(&HF016)
        Me.btnClear.SymbolSize = 15.0!
        Me.btnClear.TabIndex = 82
        Me.btnClear.Text = "초기화"
        'btnExit
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExit.Location = New System.Drawing.Point(926, 0)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 32)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnExit.Symbol = ChrW(&HF011)
        Me.btnExit.SymbolColor = System.Drawing.Color.Red
        Me.btnExit.SymbolSize = 15.0!
        Me.btnExit.TabIndex = 64
        Me.btnExit.Text = "종료(&X)"
        'txtUserSeq
        Me.txtUserSeq.Border.Class = "TextBoxBorder"
        Me.txtUserSeq.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtUserSeq.Location = New System.Drawing.Point(952, 38)
        Me.txtUserSeq.MaxLength = 5
        Me.txtUserSeq.Name = "txtUserSeq"
        Me.txtUserSeq.PreventEnterBeep = True
        Me.txtUserSeq.Size = New System.Drawing.Size(50, 21)
        Me.txtUserSeq.TabIndex = 178
        Me.txtUserSeq.TabStop = False
        Me.txtUserSeq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'LabelX1
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(859, 38)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(96, 21)
        Me.LabelX1.Symbol = ChrW(&HF0DA)
        Me.LabelX1.SymbolSize = 10.0!
        Me.LabelX1.TabIndex = 180
        Me.LabelX1.Text = "보고식별번호"
        'chkSendNims
        Me.chkSendNims.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkSendNims.Location = New System.Drawing.Point(753, 38)
        Me.chkSendNims.Name = "chkSendNims"
        Me.chkSendNims.Size = New System.Drawing.Size(91, 21)
        Me.chkSendNims.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkSendNims.TabIndex = 179
        Me.chkSendNims.TabStop = False
        Me.chkSendNims.Text = "Nims미전송"
        Me.chkSendNims.TextColor = System.Drawing.Color.Red
        'PanelEx2
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx2.Controls.Add(Me.txtMPhone)
        Me.PanelEx2.Controls.Add(Me.LabelX7)
        Me.PanelEx2.Controls.Add(Me.txtBogoYmd)
        Me.PanelEx2.Controls.Add(Me.LabelX19)
        Me.PanelEx2.Controls.Add(Me.DateInput)
        Me.PanelEx2.Controls.Add(Me.txtName)
        Me.PanelEx2.Controls.Add(Me.txtTel)
        Me.PanelEx2.Controls.Add(Me.txtBogoName)
        Me.PanelEx2.Controls.Add(Me.LabelX3)
        Me.PanelEx2.Controls.Add(Me.LabelX4)
        Me.PanelEx2.Controls.Add(Me.LabelX5)
        Me.PanelEx2.Controls.Add(Me.LabelX6)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Location = New System.Drawing.Point(12, 113)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(222, 212)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 192
        'txtMPhone
        Me.txtMPhone.Border.Class = "TextBoxBorder"
        Me.txtMPhone.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMPhone.Location = New System.Drawing.Point(90, 153)
        Me.txtMPhone.Name = "txtMPhone"
        Me.txtMPhone.PreventEnterBeep = True
        Me.txtMPhone.Size = New System.Drawing.Size(126, 21)
        Me.txtMPhone.TabIndex = 5
        'LabelX7
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Location = New System.Drawing.Point(3, 151)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(117, 29)
        Me.LabelX7.Symbol = ChrW(&HF0DA)
        Me.LabelX7.SymbolSize = 10.0!
        Me.LabelX7.TabIndex = 20
        Me.LabelX7.Text = "담당자" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "휴대전화"
        'txtBogoYmd
        Me.txtBogoYmd.Border.Class = "TextBoxBorder"
        Me.txtBogoYmd.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtBogoYmd.Enabled = False
        Me.txtBogoYmd.Location = New System.Drawing.Point(90, 8)
        Me.txtBogoYmd.Name = "txtBogoYmd"
        Me.txtBogoYmd.PreventEnterBeep = True
        Me.txtBogoYmd.Size = New System.Drawing.Size(126, 21)
        Me.txtBogoYmd.TabIndex = 0
        Me.txtBogoYmd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LabelX19
        Me.LabelX19.BackColor = System.Drawing.Color.Transparent
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Location = New System.Drawing.Point(3, 8)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(86, 21)
        Me.LabelX19.Symbol = ChrW(&HF0DA)
        Me.LabelX19.SymbolSize = 10.0!
        Me.LabelX19.TabIndex = 23
        Me.LabelX19.Text = "보고일자"
        'DateInput
        Me.DateInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DateInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateInput.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.DateInput.ButtonDropDown.Visible = True
        Me.DateInput.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.DateInput.IsPopupCalendarOpen = False
        Me.DateInput.Location = New System.Drawing.Point(90, 37)
        Me.DateInput.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateInput.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.DateInput.MonthCalendar.ClearButtonVisible = True
        Me.DateInput.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.DateInput.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.DateInput.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.DateInput.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.DateInput.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.DateInput.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.DateInput.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateInput.MonthCalendar.DisplayMonth = New Date(2018, 2, 1, 0, 0, 0, 0)
        Me.DateInput.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.DateInput.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.DateInput.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.DateInput.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateInput.MonthCalendar.TodayButtonVisible = True
        Me.DateInput.Name = "DateInput"
        Me.DateInput.Size = New System.Drawing.Size(126, 21)
        Me.DateInput.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DateInput.TabIndex = 1
        'txtName
        Me.txtName.Border.Class = "TextBoxBorder"
        Me.txtName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtName.Location = New System.Drawing.Point(90, 95)
        Me.txtName.Name = "txtName"
        Me.txtName.PreventEnterBeep = True
        Me.txtName.Size = New System.Drawing.Size(126, 21)
        Me.txtName.TabIndex = 3
        'txtTel
        Me.txtTel.Border.Class = "TextBoxBorder"
        Me.txtTel.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtTel.Location = New System.Drawing.Point(90, 124)
        Me.txtTel.Name = "txtTel"
        Me.txtTel.PreventEnterBeep = True
        Me.txtTel.Size = New System.Drawing.Size(126, 21)
        Me.txtTel.TabIndex = 4
        'txtBogoName
        Me.txtBogoName.BackColor = System.Drawing.Color.White
        Me.txtBogoName.Border.Class = "TextBoxBorder"
        Me.txtBogoName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtBogoName.Location = New System.Drawing.Point(90, 66)
        Me.txtBogoName.Name = "txtBogoName"
        Me.txtBogoName.PreventEnterBeep = True
        Me.txtBogoName.Size = New System.Drawing.Size(126, 21)
        Me.txtBogoName.TabIndex = 2
        'LabelX3
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(3, 37)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(86, 21)
        Me.LabelX3.Symbol = ChrW(&HF0DA)
        Me.LabelX3.SymbolSize = 10.0!
        Me.LabelX3.TabIndex = 1
        Me.LabelX3.Text = "취급일자"
        'LabelX4
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(3, 95)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(72, 21)
        Me.LabelX4.Symbol = ChrW(&HF0DA)
        Me.LabelX4.SymbolSize = 10.0!
        Me.LabelX4.TabIndex = 15
        Me.LabelX4.Text = "담당자명"
        'LabelX5
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(3, 120)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(86, 31)
        Me.LabelX5.Symbol = ChrW(&HF0DA)
        Me.LabelX5.SymbolSize = 10.0!
        Me.LabelX5.TabIndex = 16
        Me.LabelX5.Text = "담당자" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "전화번호"
        'LabelX6
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Location = New System.Drawing.Point(3, 66)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(94, 21)
        Me.LabelX6.Symbol = ChrW(&HF0DA)
        Me.LabelX6.SymbolSize = 10.0!
        Me.LabelX6.TabIndex = 19
        Me.LabelX6.Text = "보고자명"
        'cmbOutStorage
        Me.cmbOutStorage.DisplayMember = "Text"
        Me.cmbOutStorage.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbOutStorage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOutStorage.DropDownWidth = 160
        Me.cmbOutStorage.FormattingEnabled = True
        Me.cmbOutStorage.ItemHeight = 16
        Me.cmbOutStorage.Location = New System.Drawing.Point(95, 7)
        Me.cmbOutStorage.Name = "cmbOutStorage"
        Me.cmbOutStorage.Size = New System.Drawing.Size(133, 22)
        Me.cmbOutStorage.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbOutStorage.TabIndex = 24
        'sprStorage
        Me.sprStorage.AccessibleDescription = "sprStorage, Sheet1, Row 0, Column 0, "
        Me.sprStorage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprStorage.FocusRenderer = FlatFocusIndicatorRenderer1
        Me.sprStorage.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprStorage.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprStorage.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.sprStorage.HorizontalScrollBar.TabIndex = 260
        Me.sprStorage.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprStorage.Location = New System.Drawing.Point(0, 37)
        Me.sprStorage.Name = "sprStorage"
        Me.sprStorage.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprStorage_Sheet1})
        Me.sprStorage.Size = New System.Drawing.Size(761, 218)
        Me.sprStorage.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprStorage.TabIndex = 69
        Me.sprStorage.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprStorage.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprStorage.VerticalScrollBar.Renderer = FlatScrollBarRenderer2
        Me.sprStorage.VerticalScrollBar.TabIndex = 261
        'sprStorage_Sheet1
        Me.sprStorage_Sheet1.Reset()
        Me.sprStorage_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprStorage_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprStorage_Sheet1.ColumnCount = 8
        Me.sprStorage_Sheet1.RowCount = 1
        Me.sprStorage_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprStorage_Sheet1.ColumnFooter.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprStorage_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprStorage_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprStorage_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprStorage_Sheet1.ColumnFooterSheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprStorage_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprStorage_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprStorage_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "전산코드"
        Me.sprStorage_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "제품명"
        Me.sprStorage_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "제품코드"
        Me.sprStorage_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "제조번호"
        Me.sprStorage_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "일련번호"
        Me.sprStorage_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "저장소"
        Me.sprStorage_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "현재고"
        Me.sprStorage_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "유효기한"
        Me.sprStorage_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprStorage_Sheet1.ColumnHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprStorage_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprStorage_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprStorage_Sheet1.ColumnHeader.Rows.Get(0).Height = 18.0!
        Me.sprStorage_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprStorage_Sheet1.Columns.Get(0).Label = "전산코드"
        Me.sprStorage_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprStorage_Sheet1.Columns.Get(0).Width = 75.0!
        Me.sprStorage_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprStorage_Sheet1.Columns.Get(1).Label = "제품명"
        Me.sprStorage_Sheet1.Columns.Get(1).Locked = True
        Me.sprStorage_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprStorage_Sheet1.Columns.Get(1).Width = 220.0!
        Me.sprStorage_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprStorage_Sheet1.Columns.Get(2).Label = "제품코드"
        Me.sprStorage_Sheet1.Columns.Get(2).Locked = True
        Me.sprStorage_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprStorage_Sheet1.Columns.Get(2).Width = 100.0!
        Me.sprStorage_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprStorage_Sheet1.Columns.Get(3).Label = "제조번호"
        Me.sprStorage_Sheet1.Columns.Get(3).Locked = True
        Me.sprStorage_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprStorage_Sheet1.Columns.Get(3).Width = 90.0!
        Me.sprStorage_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprStorage_Sheet1.Columns.Get(4).Label = "일련번호"
        Me.sprStorage_Sheet1.Columns.Get(4).Locked = True
        Me.sprStorage_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprStorage_Sheet1.Columns.Get(4).Width = 90.0!
        Me.sprStorage_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprStorage_Sheet1.Columns.Get(5).Label = "저장소"
        Me.sprStorage_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprStorage_Sheet1.Columns.Get(5).Width = 75.0!
        Me.sprStorage_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprStorage_Sheet1.Columns.Get(6).Label = "현재고"
        Me.sprStorage_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprStorage_Sheet1.Columns.Get(6).Width = 56.0!
        Me.sprStorage_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprStorage_Sheet1.Columns.Get(7).Label = "유효기한"
        Me.sprStorage_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprStorage_Sheet1.Columns.Get(7).Width = 70.0!
        Me.sprStorage_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprStorage_Sheet1.FilterBar.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprStorage_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprStorage_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprStorage_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprStorage_Sheet1.FilterBarHeaderStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprStorage_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprStorage_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprStorage_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.RowMode
        Me.sprStorage_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprStorage_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprStorage_Sheet1.RowHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprStorage_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprStorage_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprStorage_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprStorage_Sheet1.SheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprStorage_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprStorage_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprStorage_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        'LabelX2
        Me.LabelX2.AutoSize = True
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(12, 477)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(138, 18)
        Me.LabelX2.TabIndex = 198
        Me.LabelX2.Text = "▣ 저장소이동정보 목록"
        'cmbOpStorage
        Me.cmbOpStorage.DisplayMember = "Text"
        Me.cmbOpStorage.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbOpStorage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOpStorage.DropDownWidth = 160
        Me.cmbOpStorage.FormattingEnabled = True
        Me.cmbOpStorage.ItemHeight = 16
        Me.cmbOpStorage.Location = New System.Drawing.Point(90, 7)
        Me.cmbOpStorage.Name = "cmbOpStorage"
        Me.cmbOpStorage.Size = New System.Drawing.Size(126, 22)
        Me.cmbOpStorage.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbOpStorage.TabIndex = 206
        Me.cmbOpStorage.WatermarkText = "저장소 선택하기"
        'sprList
        Me.sprList.AccessibleDescription = "sprList, Sheet1, Row 0, Column 0, "
        Me.sprList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprList.FocusRenderer = FlatFocusIndicatorRenderer2
        Me.sprList.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprList.HorizontalScrollBar.Renderer = FlatScrollBarRenderer3
        Me.sprList.HorizontalScrollBar.TabIndex = 284
        Me.sprList.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprList.Location = New System.Drawing.Point(12, 501)
        Me.sprList.Name = "sprList"
        NamedStyle1.BackColor = System.Drawing.Color.White
        NamedStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle1.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle1.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle1.Renderer = FlatCornerFooterRenderer1
        NamedStyle1.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle1.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle2.BackColor = System.Drawing.Color.White
        NamedStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle2.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle2.NoteIndicatorColor = System.Drawing.Color.Red
        FlatColumnHeaderRenderer6.BackColor = System.Drawing.SystemColors.Control
        FlatColumnHeaderRenderer6.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnHeaderRenderer6.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnHeaderRenderer6.Name = ""
        FlatColumnHeaderRenderer6.PictureZoomEffect = False
        FlatColumnHeaderRenderer6.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnHeaderRenderer6.TextRotationAngle = 0.0R
        FlatColumnHeaderRenderer6.ZoomFactor = 1.0!
        NamedStyle2.Renderer = FlatColumnHeaderRenderer6
        NamedStyle2.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle2.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle3.BackColor = System.Drawing.Color.White
        FilterBarCellType1.FormatString = ""
        NamedStyle3.CellType = FilterBarCellType1
        NamedStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle3.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle3.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle3.Renderer = FilterBarCellType1
        NamedStyle3.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle3.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle4.BackColor = System.Drawing.Color.White
        NamedStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle4.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle4.NoteIndicatorColor = System.Drawing.Color.Red
        FlatFilterBarHeaderRenderer6.BackColor = System.Drawing.SystemColors.Control
        FlatFilterBarHeaderRenderer6.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatFilterBarHeaderRenderer6.ForeColor = System.Drawing.SystemColors.ControlText
        FlatFilterBarHeaderRenderer6.Name = ""
        FlatFilterBarHeaderRenderer6.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer6.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatFilterBarHeaderRenderer6.TextRotationAngle = 0.0R
        FlatFilterBarHeaderRenderer6.ZoomFactor = 1.0!
        NamedStyle4.Renderer = FlatFilterBarHeaderRenderer6
        NamedStyle4.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle4.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle5.BackColor = System.Drawing.Color.White
        NamedStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle5.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle5.NoteIndicatorColor = System.Drawing.Color.Red
        FlatColumnFooterRenderer6.BackColor = System.Drawing.SystemColors.Control
        FlatColumnFooterRenderer6.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnFooterRenderer6.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnFooterRenderer6.Name = ""
        FlatColumnFooterRenderer6.PictureZoomEffect = False
        FlatColumnFooterRenderer6.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnFooterRenderer6.TextRotationAngle = 0.0R
        FlatColumnFooterRenderer6.ZoomFactor = 1.0!
        NamedStyle5.Renderer = FlatColumnFooterRenderer6
        NamedStyle5.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle5.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle6.BackColor = System.Drawing.Color.White
        NamedStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle6.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle6.NoteIndicatorColor = System.Drawing.Color.Red
        FlatRowHeaderRenderer6.BackColor = System.Drawing.SystemColors.Control
        FlatRowHeaderRenderer6.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatRowHeaderRenderer6.ForeColor = System.Drawing.SystemColors.ControlText
        FlatRowHeaderRenderer6.Name = ""
        FlatRowHeaderRenderer6.PictureZoomEffect = False
        FlatRowHeaderRenderer6.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatRowHeaderRenderer6.TextRotationAngle = 0.0R
        FlatRowHeaderRenderer6.ZoomFactor = 1.0!
        NamedStyle6.Renderer = FlatRowHeaderRenderer6
        NamedStyle6.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle6.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle7.BackColor = System.Drawing.Color.White
        NamedStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle7.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle7.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle7.Renderer = FlatCornerHeaderRenderer1
        NamedStyle7.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle7.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle8.BackColor = System.Drawing.SystemColors.Window
        NamedStyle8.CellType = GeneralCellType6
        NamedStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        NamedStyle8.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle8.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle8.Renderer = GeneralCellType6
        NamedStyle8.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        NamedStyle8.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {NamedStyle1, NamedStyle2, NamedStyle3, NamedStyle4, NamedStyle5, NamedStyle6, NamedStyle7, NamedStyle8})
        Me.sprList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprList_Sheet1})
        Me.sprList.Size = New System.Drawing.Size(990, 142)
        NamedStyle9.BackColor = System.Drawing.Color.White
        NamedStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle9.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle9.NoteIndicatorColor = System.Drawing.Color.Red
        FlatColumnFooterRenderer7.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnFooterRenderer7.Name = ""
        FlatColumnFooterRenderer7.PictureZoomEffect = False
        FlatColumnFooterRenderer7.TextRotationAngle = 0.0R
        FlatColumnFooterRenderer7.ZoomFactor = 1.0!
        NamedStyle9.Renderer = FlatColumnFooterRenderer7
        NamedStyle9.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle9.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin1.ColumnFooterDefaultStyle = NamedStyle9
        NamedStyle10.BackColor = System.Drawing.Color.White
        NamedStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle10.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle10.NoteIndicatorColor = System.Drawing.Color.Red
        FlatColumnHeaderRenderer7.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnHeaderRenderer7.Name = ""
        FlatColumnHeaderRenderer7.PictureZoomEffect = False
        FlatColumnHeaderRenderer7.TextRotationAngle = 0.0R
        FlatColumnHeaderRenderer7.ZoomFactor = 1.0!
        NamedStyle10.Renderer = FlatColumnHeaderRenderer7
        NamedStyle10.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle10.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin1.ColumnHeaderDefaultStyle = NamedStyle10
        NamedStyle11.BackColor = System.Drawing.Color.White
        NamedStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle11.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle11.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle11.Renderer = FlatCornerHeaderRenderer2
        NamedStyle11.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle11.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin1.CornerDefaultStyle = NamedStyle11
        NamedStyle12.BackColor = System.Drawing.SystemColors.Window
        NamedStyle12.CellType = GeneralCellType7
        NamedStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        NamedStyle12.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle12.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle12.Renderer = GeneralCellType7
        NamedStyle12.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        NamedStyle12.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin1.DefaultStyle = NamedStyle12
        NamedStyle13.BackColor = System.Drawing.Color.White
        FilterBarCellType2.FormatString = ""
        NamedStyle13.CellType = FilterBarCellType2
        NamedStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle13.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle13.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle13.Renderer = FilterBarCellType2
        NamedStyle13.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle13.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin1.FilterBarDefaultStyle = NamedStyle13
        NamedStyle14.BackColor = System.Drawing.Color.White
        NamedStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle14.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle14.NoteIndicatorColor = System.Drawing.Color.Red
        FlatFilterBarHeaderRenderer7.Name = ""
        FlatFilterBarHeaderRenderer7.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer7.TextRotationAngle = 0.0R
        FlatFilterBarHeaderRenderer7.ZoomFactor = 1.0!
        NamedStyle14.Renderer = FlatFilterBarHeaderRenderer7
        NamedStyle14.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle14.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin1.FilterBarHeaderDefaultStyle = NamedStyle14
        SpreadSkin1.FocusRenderer = FlatFocusIndicatorRenderer2
        FlatInterfaceRenderer1.ArrowColorDisabled = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(87, Byte), Integer))
        FlatInterfaceRenderer1.ArrowColorEnabled = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatInterfaceRenderer1.SplitBarBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        SpreadSkin1.InterfaceRenderer = FlatInterfaceRenderer1
        SpreadSkin1.Name = "CustomSkin2"
        NamedStyle15.BackColor = System.Drawing.Color.White
        NamedStyle15.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle15.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle15.NoteIndicatorColor = System.Drawing.Color.Red
        FlatRowHeaderRenderer7.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatRowHeaderRenderer7.Name = ""
        FlatRowHeaderRenderer7.PictureZoomEffect = False
        FlatRowHeaderRenderer7.TextRotationAngle = 0.0R
        FlatRowHeaderRenderer7.ZoomFactor = 1.0!
        NamedStyle15.Renderer = FlatRowHeaderRenderer7
        NamedStyle15.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle15.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin1.RowHeaderDefaultStyle = NamedStyle15
        FlatScrollBarRenderer4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        SpreadSkin1.ScrollBarRenderer = FlatScrollBarRenderer4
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
        Me.sprList.TabIndex = 207
        Me.sprList.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprList.VerticalScrollBar.Renderer = FlatScrollBarRenderer5
        Me.sprList.VerticalScrollBar.TabIndex = 285
        'sprList_Sheet1
        Me.sprList_Sheet1.Reset()
        Me.sprList_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprList_Sheet1.ColumnCount = 8
        Me.sprList_Sheet1.RowCount = 1
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "제품명"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "제품코드"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "출고저장소"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "입고저장소"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "제조번호"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "일련번호"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "최소유통" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "단위수량"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "낱개" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "단위수량"
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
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
        Me.sprList_Sheet1.Columns.Get(1).Width = 100.0!
        Me.sprList_Sheet1.Columns.Get(2).BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.sprList_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(2).Label = "출고저장소"
        Me.sprList_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(2).Width = 117.0!
        Me.sprList_Sheet1.Columns.Get(3).BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.sprList_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(3).Label = "입고저장소"
        Me.sprList_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(3).Width = 117.0!
        Me.sprList_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(4).Label = "제조번호"
        Me.sprList_Sheet1.Columns.Get(4).Locked = True
        Me.sprList_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(4).Width = 90.0!
        Me.sprList_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(5).Label = "일련번호"
        Me.sprList_Sheet1.Columns.Get(5).Locked = True
        Me.sprList_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(5).Width = 90.0!
        Me.sprList_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(6).Label = "최소유통" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "단위수량"
        Me.sprList_Sheet1.Columns.Get(6).Locked = True
        Me.sprList_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(6).Width = 85.0!
        Me.sprList_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(7).Label = "낱개" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "단위수량"
        Me.sprList_Sheet1.Columns.Get(7).Locked = True
        Me.sprList_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(7).Width = 85.0!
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
        'LabelX8
        Me.LabelX8.BackColor = System.Drawing.Color.Transparent
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Location = New System.Drawing.Point(3, 10)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(86, 21)
        Me.LabelX8.Symbol = ChrW(&HF0DA)
        Me.LabelX8.SymbolSize = 10.0!
        Me.LabelX8.TabIndex = 214
        Me.LabelX8.Text = "출고저장소"
        'ProductPanel
        Me.ProductPanel.CanvasColor = System.Drawing.SystemColors.Control
        Me.ProductPanel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ProductPanel.Controls.Add(Me.OutQuantityLabel)
        Me.ProductPanel.Controls.Add(Me.LabelX23)
        Me.ProductPanel.Controls.Add(Me.txtValidity)
        Me.ProductPanel.Controls.Add(Me.txtUSu)
        Me.ProductPanel.Controls.Add(Me.txtSpecial)
        Me.ProductPanel.Controls.Add(Me.lblUDanwi)
        Me.ProductPanel.Controls.Add(Me.txtProductMyung)
        Me.ProductPanel.Controls.Add(Me.lblNDanwi)
        Me.ProductPanel.Controls.Add(Me.LabelX11)
        Me.ProductPanel.Controls.Add(Me.txtNSu)
        Me.ProductPanel.Controls.Add(Me.txtIlNo)
        Me.ProductPanel.Controls.Add(Me.txtJejoNo)
        Me.ProductPanel.Controls.Add(Me.txtProductCode)
        Me.ProductPanel.Controls.Add(Me.LabelX12)
        Me.ProductPanel.Controls.Add(Me.txtBarcode)
        Me.ProductPanel.Controls.Add(Me.txtPrdUSu)
        Me.ProductPanel.Controls.Add(Me.LabelX15)
        Me.ProductPanel.Controls.Add(Me.lblProductCode)
        Me.ProductPanel.Controls.Add(Me.lblPrdNDanwi)
        Me.ProductPanel.Controls.Add(Me.lblValidity)
        Me.ProductPanel.Controls.Add(Me.lblPrdUDanwi)
        Me.ProductPanel.Controls.Add(Me.LabelX17)
        Me.ProductPanel.Controls.Add(Me.txtPrdNSu)
        Me.ProductPanel.Controls.Add(Me.lblilno)
        Me.ProductPanel.Controls.Add(Me.lblJejono)
        Me.ProductPanel.Controls.Add(Me.LabelX22)
        Me.ProductPanel.DisabledBackColor = System.Drawing.Color.Empty
        Me.ProductPanel.Location = New System.Drawing.Point(12, 355)
        Me.ProductPanel.Name = "ProductPanel"
        Me.ProductPanel.Size = New System.Drawing.Size(990, 94)
        Me.ProductPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ProductPanel.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.ProductPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ProductPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ProductPanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ProductPanel.Style.GradientAngle = 90
        Me.ProductPanel.TabIndex = 219
        'OutQuantityLabel
        Me.OutQuantityLabel.BackColor = System.Drawing.Color.Transparent
        Me.OutQuantityLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OutQuantityLabel.Location = New System.Drawing.Point(693, 37)
        Me.OutQuantityLabel.Name = "OutQuantityLabel"
        Me.OutQuantityLabel.Size = New System.Drawing.Size(146, 21)
        Me.OutQuantityLabel.Symbol = ChrW(&HF0DA)
        Me.OutQuantityLabel.SymbolSize = 10.0!
        Me.OutQuantityLabel.TabIndex = 45
        Me.OutQuantityLabel.Text = "최소유통단위 구입수량"
        Me.OutQuantityLabel.WordWrap = True
        'LabelX23
        Me.LabelX23.BackColor = System.Drawing.Color.Transparent
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Location = New System.Drawing.Point(693, 65)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(117, 21)
        Me.LabelX23.Symbol = ChrW(&HF0DA)
        Me.LabelX23.SymbolSize = 10.0!
        Me.LabelX23.TabIndex = 53
        Me.LabelX23.Text = "낱개단위구입수량"
        'txtValidity
        Me.txtValidity.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtValidity.Border.Class = "TextBoxBorder"
        Me.txtValidity.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtValidity.Location = New System.Drawing.Point(289, 62)
        Me.txtValidity.Name = "txtValidity"
        Me.txtValidity.PreventEnterBeep = True
        Me.txtValidity.ReadOnly = True
        Me.txtValidity.Size = New System.Drawing.Size(136, 21)
        Me.txtValidity.TabIndex = 69
        'txtUSu
        Me.txtUSu.Border.Class = "TextBoxBorder"
        Me.txtUSu.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtUSu.Location = New System.Drawing.Point(840, 37)
        Me.txtUSu.Name = "txtUSu"
        Me.txtUSu.PreventEnterBeep = True
        Me.txtUSu.Size = New System.Drawing.Size(56, 21)
        Me.txtUSu.TabIndex = 15
        Me.txtUSu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'txtSpecial
        Me.txtSpecial.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSpecial.Border.Class = "TextBoxBorder"
        Me.txtSpecial.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSpecial.Location = New System.Drawing.Point(289, 35)
        Me.txtSpecial.Name = "txtSpecial"
        Me.txtSpecial.PreventEnterBeep = True
        Me.txtSpecial.ReadOnly = True
        Me.txtSpecial.Size = New System.Drawing.Size(136, 21)
        Me.txtSpecial.TabIndex = 54
        'lblUDanwi
        Me.lblUDanwi.BackColor = System.Drawing.Color.Transparent
        Me.lblUDanwi.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblUDanwi.Location = New System.Drawing.Point(902, 37)
        Me.lblUDanwi.Name = "lblUDanwi"
        Me.lblUDanwi.Size = New System.Drawing.Size(74, 21)
        Me.lblUDanwi.TabIndex = 49
        Me.lblUDanwi.Text = "병"
        Me.lblUDanwi.WordWrap = True
        'txtProductMyung
        Me.txtProductMyung.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtProductMyung.Border.Class = "TextBoxBorder"
        Me.txtProductMyung.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtProductMyung.Location = New System.Drawing.Point(289, 8)
        Me.txtProductMyung.Name = "txtProductMyung"
        Me.txtProductMyung.PreventEnterBeep = True
        Me.txtProductMyung.ReadOnly = True
        Me.txtProductMyung.Size = New System.Drawing.Size(395, 21)
        Me.txtProductMyung.TabIndex = 34
        'lblNDanwi
        Me.lblNDanwi.BackColor = System.Drawing.Color.Transparent
        Me.lblNDanwi.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNDanwi.Location = New System.Drawing.Point(902, 65)
        Me.lblNDanwi.Name = "lblNDanwi"
        Me.lblNDanwi.Size = New System.Drawing.Size(74, 21)
        Me.lblNDanwi.TabIndex = 59
        Me.lblNDanwi.Text = "앰플"
        Me.lblNDanwi.WordWrap = True
        'LabelX11
        Me.LabelX11.BackColor = System.Drawing.Color.Transparent
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Location = New System.Drawing.Point(216, 8)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(86, 21)
        Me.LabelX11.Symbol = ChrW(&HF0DA)
        Me.LabelX11.SymbolSize = 10.0!
        Me.LabelX11.TabIndex = 68
        Me.LabelX11.Text = "제품명칭"
        'txtNSu
        Me.txtNSu.Border.Class = "TextBoxBorder"
        Me.txtNSu.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtNSu.Location = New System.Drawing.Point(840, 65)
        Me.txtNSu.Name = "txtNSu"
        Me.txtNSu.PreventEnterBeep = True
        Me.txtNSu.Size = New System.Drawing.Size(56, 21)
        Me.txtNSu.TabIndex = 16
        Me.txtNSu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'txtIlNo
        Me.txtIlNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtIlNo.Border.Class = "TextBoxBorder"
        Me.txtIlNo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtIlNo.Location = New System.Drawing.Point(77, 62)
        Me.txtIlNo.Name = "txtIlNo"
        Me.txtIlNo.PreventEnterBeep = True
        Me.txtIlNo.ReadOnly = True
        Me.txtIlNo.Size = New System.Drawing.Size(133, 21)
        Me.txtIlNo.TabIndex = 11
        'txtJejoNo
        Me.txtJejoNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtJejoNo.Border.Class = "TextBoxBorder"
        Me.txtJejoNo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtJejoNo.Location = New System.Drawing.Point(77, 35)
        Me.txtJejoNo.Name = "txtJejoNo"
        Me.txtJejoNo.PreventEnterBeep = True
        Me.txtJejoNo.ReadOnly = True
        Me.txtJejoNo.Size = New System.Drawing.Size(133, 21)
        Me.txtJejoNo.TabIndex = 9
        'txtProductCode
        Me.txtProductCode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtProductCode.Border.Class = "TextBoxBorder"
        Me.txtProductCode.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtProductCode.Location = New System.Drawing.Point(77, 8)
        Me.txtProductCode.Name = "txtProductCode"
        Me.txtProductCode.PreventEnterBeep = True
        Me.txtProductCode.ReadOnly = True
        Me.txtProductCode.Size = New System.Drawing.Size(133, 21)
        Me.txtProductCode.TabIndex = 7
        'LabelX12
        Me.LabelX12.BackColor = System.Drawing.Color.Transparent
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Location = New System.Drawing.Point(216, 31)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(86, 33)
        Me.LabelX12.Symbol = ChrW(&HF0DA)
        Me.LabelX12.SymbolSize = 10.0!
        Me.LabelX12.TabIndex = 67
        Me.LabelX12.Text = "중점/일반" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "구분"
        'txtBarcode
        Me.txtBarcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtBarcode.Border.Class = "TextBoxBorder"
        Me.txtBarcode.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtBarcode.Location = New System.Drawing.Point(840, 8)
        Me.txtBarcode.Name = "txtBarcode"
        Me.txtBarcode.PreventEnterBeep = True
        Me.txtBarcode.ReadOnly = True
        Me.txtBarcode.Size = New System.Drawing.Size(133, 21)
        Me.txtBarcode.TabIndex = 5
        'txtPrdUSu
        Me.txtPrdUSu.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPrdUSu.Border.Class = "TextBoxBorder"
        Me.txtPrdUSu.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPrdUSu.Location = New System.Drawing.Point(548, 35)
        Me.txtPrdUSu.Name = "txtPrdUSu"
        Me.txtPrdUSu.PreventEnterBeep = True
        Me.txtPrdUSu.ReadOnly = True
        Me.txtPrdUSu.Size = New System.Drawing.Size(56, 21)
        Me.txtPrdUSu.TabIndex = 47
        Me.txtPrdUSu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'LabelX15
        Me.LabelX15.BackColor = System.Drawing.Color.Transparent
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Location = New System.Drawing.Point(693, 3)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(117, 30)
        Me.LabelX15.Symbol = ChrW(&HF0DA)
        Me.LabelX15.SymbolSize = 10.0!
        Me.LabelX15.TabIndex = 41
        Me.LabelX15.Text = "Barcode/RFID"
        'lblProductCode
        Me.lblProductCode.BackColor = System.Drawing.Color.Transparent
        Me.lblProductCode.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblProductCode.Location = New System.Drawing.Point(3, 8)
        Me.lblProductCode.Name = "lblProductCode"
        Me.lblProductCode.Size = New System.Drawing.Size(86, 21)
        Me.lblProductCode.Symbol = ChrW(&HF0DA)
        Me.lblProductCode.SymbolSize = 10.0!
        Me.lblProductCode.TabIndex = 31
        Me.lblProductCode.Text = "제품코드"
        'lblPrdNDanwi
        Me.lblPrdNDanwi.BackColor = System.Drawing.Color.Transparent
        Me.lblPrdNDanwi.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblPrdNDanwi.Location = New System.Drawing.Point(610, 62)
        Me.lblPrdNDanwi.Name = "lblPrdNDanwi"
        Me.lblPrdNDanwi.Size = New System.Drawing.Size(74, 21)
        Me.lblPrdNDanwi.TabIndex = 61
        Me.lblPrdNDanwi.Text = "앰플"
        Me.lblPrdNDanwi.WordWrap = True
        'lblValidity
        Me.lblValidity.BackColor = System.Drawing.Color.Transparent
        Me.lblValidity.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblValidity.Location = New System.Drawing.Point(216, 62)
        Me.lblValidity.Name = "lblValidity"
        Me.lblValidity.Size = New System.Drawing.Size(97, 21)
        Me.lblValidity.Symbol = ChrW(&HF0DA)
        Me.lblValidity.SymbolSize = 10.0!
        Me.lblValidity.TabIndex = 43
        Me.lblValidity.Text = "유효기한"
        'lblPrdUDanwi
        Me.lblPrdUDanwi.BackColor = System.Drawing.Color.Transparent
        Me.lblPrdUDanwi.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblPrdUDanwi.Location = New System.Drawing.Point(610, 35)
        Me.lblPrdUDanwi.Name = "lblPrdUDanwi"
        Me.lblPrdUDanwi.Size = New System.Drawing.Size(74, 21)
        Me.lblPrdUDanwi.TabIndex = 60
        Me.lblPrdUDanwi.Text = "병"
        Me.lblPrdUDanwi.WordWrap = True
        'LabelX17
        Me.LabelX17.BackColor = System.Drawing.Color.Transparent
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Location = New System.Drawing.Point(431, 35)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(133, 21)
        Me.LabelX17.Symbol = ChrW(&HF0DA)
        Me.LabelX17.SymbolSize = 10.0!
        Me.LabelX17.TabIndex = 44
        Me.LabelX17.Text = "제품최소유통단위"
        'txtPrdNSu
        Me.txtPrdNSu.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPrdNSu.Border.Class = "TextBoxBorder"
        Me.txtPrdNSu.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPrdNSu.Location = New System.Drawing.Point(548, 61)
        Me.txtPrdNSu.Name = "txtPrdNSu"
        Me.txtPrdNSu.PreventEnterBeep = True
        Me.txtPrdNSu.ReadOnly = True
        Me.txtPrdNSu.Size = New System.Drawing.Size(56, 21)
        Me.txtPrdNSu.TabIndex = 57
        Me.txtPrdNSu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'lblilno
        Me.lblilno.BackColor = System.Drawing.Color.Transparent
        Me.lblilno.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblilno.Location = New System.Drawing.Point(3, 62)
        Me.lblilno.Name = "lblilno"
        Me.lblilno.Size = New System.Drawing.Size(86, 21)
        Me.lblilno.Symbol = ChrW(&HF0DA)
        Me.lblilno.SymbolSize = 10.0!
        Me.lblilno.TabIndex = 38
        Me.lblilno.Text = "일련번호"
        'lblJejono
        Me.lblJejono.BackColor = System.Drawing.Color.Transparent
        Me.lblJejono.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJejono.Location = New System.Drawing.Point(3, 35)
        Me.lblJejono.Name = "lblJejono"
        Me.lblJejono.Size = New System.Drawing.Size(86, 21)
        Me.lblJejono.Symbol = ChrW(&HF0DA)
        Me.lblJejono.SymbolSize = 10.0!
        Me.lblJejono.TabIndex = 35
        Me.lblJejono.Text = "제조번호"
        'LabelX22
        Me.LabelX22.BackColor = System.Drawing.Color.Transparent
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.Location = New System.Drawing.Point(431, 61)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(117, 21)
        Me.LabelX22.Symbol = ChrW(&HF0DA)
        Me.LabelX22.SymbolSize = 10.0!
        Me.LabelX22.TabIndex = 52
        Me.LabelX22.Text = "제품 낱개단위"
        'LabelX10
        Me.LabelX10.AutoSize = True
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Location = New System.Drawing.Point(12, 331)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(167, 18)
        Me.LabelX10.TabIndex = 229
        Me.LabelX10.Text = "▣ 출고저장소 선택 제품정보"
        'LabelX16
        Me.LabelX16.AutoSize = True
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Location = New System.Drawing.Point(240, 46)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(114, 18)
        Me.LabelX16.TabIndex = 235
        Me.LabelX16.Text = "▣ 출고저장소 선택"
        'PanelEx3
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx3.Controls.Add(Me.txtMyung)
        Me.PanelEx3.Controls.Add(Me.LabelX20)
        Me.PanelEx3.Controls.Add(Me.cmbOutStorage)
        Me.PanelEx3.Controls.Add(Me.LabelX8)
        Me.PanelEx3.Controls.Add(Me.sprStorage)
        Me.PanelEx3.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx3.Location = New System.Drawing.Point(240, 70)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Size = New System.Drawing.Size(761, 255)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.PanelEx3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.TabIndex = 239
        'LabelX29
        Me.LabelX29.BackColor = System.Drawing.Color.Transparent
        Me.LabelX29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX29.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX29.ForeColor = System.Drawing.Color.Black
        Me.LabelX29.Location = New System.Drawing.Point(6, 7)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(86, 21)
        Me.LabelX29.Symbol = ChrW(&HF0DA)
        Me.LabelX29.SymbolSize = 10.0!
        Me.LabelX29.TabIndex = 215
        Me.LabelX29.Text = "입고저장소"
        'txtMyung
        Me.txtMyung.Border.Class = "TextBoxBorder"
        Me.txtMyung.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMyung.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtMyung.Location = New System.Drawing.Point(320, 8)
        Me.txtMyung.Name = "txtMyung"
        Me.txtMyung.PreventEnterBeep = True
        Me.txtMyung.Size = New System.Drawing.Size(427, 21)
        Me.txtMyung.TabIndex = 217
        'LabelX20
        Me.LabelX20.BackColor = System.Drawing.Color.Transparent
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Location = New System.Drawing.Point(238, 8)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(86, 21)
        Me.LabelX20.Symbol = ChrW(&HF0DA)
        Me.LabelX20.SymbolSize = 10.0!
        Me.LabelX20.TabIndex = 216
        Me.LabelX20.Text = "제품명검색"
        'LabelX18
        Me.LabelX18.AutoSize = True
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Location = New System.Drawing.Point(12, 47)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(138, 18)
        Me.LabelX18.TabIndex = 240
        Me.LabelX18.Text = "▣ 저장소이동 공통정보"
        'CountLabel
        Me.CountLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CountLabel.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CountLabel.ForeColor = System.Drawing.Color.Brown
        Me.CountLabel.Location = New System.Drawing.Point(901, 449)
        Me.CountLabel.Name = "CountLabel"
        Me.CountLabel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CountLabel.Size = New System.Drawing.Size(101, 23)
        Me.CountLabel.TabIndex = 256
        Me.CountLabel.Text = "수량: 0"
        'btnReplace
        Me.btnReplace.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnReplace.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnReplace.Location = New System.Drawing.Point(799, 472)
        Me.btnReplace.Name = "btnReplace"
        Me.btnReplace.Size = New System.Drawing.Size(109, 23)
        Me.btnReplace.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnReplace.TabIndex = 272
        Me.btnReplace.Text = "수정"
        'btnListDel
        Me.btnListDel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnListDel.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnListDel.Location = New System.Drawing.Point(961, 472)
        Me.btnListDel.Name = "btnListDel"
        Me.btnListDel.Size = New System.Drawing.Size(41, 23)
        Me.btnListDel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnListDel.TabIndex = 274
        Me.btnListDel.Text = "삭제"
        'btnListAdd
        Me.btnListAdd.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnListAdd.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnListAdd.Location = New System.Drawing.Point(914, 472)
        Me.btnListAdd.Name = "btnListAdd"
        Me.btnListAdd.Size = New System.Drawing.Size(41, 23)
        Me.btnListAdd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnListAdd.TabIndex = 273
        Me.btnListAdd.Text = "추가"
        'txtBigo
        Me.txtBigo.BackColor = System.Drawing.Color.White
        Me.txtBigo.Border.Class = "TextBoxBorder"
        Me.txtBigo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtBigo.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtBigo.Location = New System.Drawing.Point(570, 474)
        Me.txtBigo.Name = "txtBigo"
        Me.txtBigo.PreventEnterBeep = True
        Me.txtBigo.Size = New System.Drawing.Size(223, 21)
        Me.txtBigo.TabIndex = 290
        Me.txtBigo.Visible = False
        'lblBigo
        Me.lblBigo.BackColor = System.Drawing.Color.Transparent
        Me.lblBigo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblBigo.FontBold = True
        Me.lblBigo.Location = New System.Drawing.Point(475, 474)
        Me.lblBigo.Name = "lblBigo"
        Me.lblBigo.Size = New System.Drawing.Size(89, 21)
        Me.lblBigo.TabIndex = 291
        Me.lblBigo.Text = "변경사유(필수)"
        Me.lblBigo.Visible = False
        'PanelEx1
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.cmbOpStorage)
        Me.PanelEx1.Controls.Add(Me.LabelX29)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Location = New System.Drawing.Point(12, 70)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(222, 37)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 307
        'frmStorageBogo
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1011, 651)
        Me.Controls.Add(Me.LabelX16)
        Me.Controls.Add(Me.txtBigo)
        Me.Controls.Add(Me.PanelEx1)
        Me.Controls.Add(Me.lblBigo)
        Me.Controls.Add(Me.btnReplace)
        Me.Controls.Add(Me.btnListDel)
        Me.Controls.Add(Me.btnListAdd)
        Me.Controls.Add(Me.CountLabel)
        Me.Controls.Add(Me.LabelX18)
        Me.Controls.Add(Me.PanelEx3)
        Me.Controls.Add(Me.LabelX10)
        Me.Controls.Add(Me.ProductPanel)
        Me.Controls.Add(Me.PanelEx2)
        Me.Controls.Add(Me.sprList)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.txtUserSeq)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.chkSendNims)
        Me.Controls.Add(Me.pnlTop)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmStorageBogo"
        Me.Text = "저장소이동처리(신규보고)"
        Me.pnlTop.ResumeLayout(False)
        Me.PanelEx2.ResumeLayout(False)
        CType(Me.DateInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprStorage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprStorage_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProductPanel.ResumeLayout(False)
        Me.PanelEx3.ResumeLayout(False)
        Me.PanelEx1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
