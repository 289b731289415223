<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBuy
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
        Dim renderer1 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim renderer2 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim renderer3 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim renderer4 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim renderer5 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim renderer6 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim renderer7 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim renderer8 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim renderer9 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim renderer10 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim renderer11 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim renderer12 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim renderer13 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim renderer14 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim renderer15 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim renderer16 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim renderer17 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim renderer18 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim renderer19 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim renderer20 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim flatFocusIndicatorRenderer1 As FarPoint.Win.Spread.FlatFocusIndicatorRenderer = New FarPoint.Win.Spread.FlatFocusIndicatorRenderer(1, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.White)
        Dim flatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim namedStyle1 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerFooterFlatOffice2016White")
        Dim flatCornerFooterRenderer1 As FarPoint.Win.Spread.CellType.FlatCornerFooterRenderer = New FarPoint.Win.Spread.CellType.FlatCornerFooterRenderer()
        Dim namedStyle2 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderFlatOffice2016White")
        Dim namedStyle3 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarFlatOffice2016White")
        Dim filterBarCellType1 As FarPoint.Win.Spread.CellType.FilterBarCellType = New FarPoint.Win.Spread.CellType.FilterBarCellType()
        Dim namedStyle4 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarHeaderFlatOffice2016White")
        Dim namedStyle5 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnFooterFlatOffice2016White")
        Dim namedStyle6 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderFlatOffice2016White")
        Dim namedStyle7 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerHeaderFlatOffice2016White")
        Dim flatCornerHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer()
        Dim namedStyle8 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim generalCellType1 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Dim spreadSkin1 As FarPoint.Win.Spread.SpreadSkin = New FarPoint.Win.Spread.SpreadSkin()
        Dim flatInterfaceRenderer1 As FarPoint.Win.Spread.FlatInterfaceRenderer = New FarPoint.Win.Spread.FlatInterfaceRenderer()
        Dim flatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim statusBarSkin1 As FarPoint.Win.Spread.StatusBarSkin = New FarPoint.Win.Spread.StatusBarSkin()
        Dim flatScrollBarRenderer3 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim flatFocusIndicatorRenderer2 As FarPoint.Win.Spread.FlatFocusIndicatorRenderer = New FarPoint.Win.Spread.FlatFocusIndicatorRenderer(1, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.White)
        Dim flatScrollBarRenderer4 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim namedStyle9 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderFlatOffice2016White")
        Dim flatColumnHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim namedStyle10 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarFlatOffice2016White")
        Dim filterBarCellType2 As FarPoint.Win.Spread.CellType.FilterBarCellType = New FarPoint.Win.Spread.CellType.FilterBarCellType()
        Dim namedStyle11 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarHeaderFlatOffice2016White")
        Dim flatFilterBarHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim namedStyle12 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnFooterFlatOffice2016White")
        Dim flatColumnFooterRenderer1 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim namedStyle13 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderFlatOffice2016White")
        Dim flatRowHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim namedStyle14 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerHeaderFlatOffice2016White")
        Dim flatCornerHeaderRenderer2 As FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer()
        Dim namedStyle15 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim generalCellType2 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Dim spreadSkin2 As FarPoint.Win.Spread.SpreadSkin = New FarPoint.Win.Spread.SpreadSkin()
        Dim namedStyle19 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnFooterFlatOffice2016White")
        Dim flatColumnFooterRenderer2 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim namedStyle20 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderFlatOffice2016White")
        Dim flatColumnHeaderRenderer2 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim namedStyle21 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerHeaderFlatOffice2016White")
        Dim flatCornerHeaderRenderer3 As FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer()
        Dim namedStyle22 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim generalCellType3 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Dim namedStyle23 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarFlatOffice2016White")
        Dim filterBarCellType4 As FarPoint.Win.Spread.CellType.FilterBarCellType = New FarPoint.Win.Spread.CellType.FilterBarCellType()
        Dim namedStyle24 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarHeaderFlatOffice2016White")
        Dim flatFilterBarHeaderRenderer3 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim flatInterfaceRenderer3 As FarPoint.Win.Spread.FlatInterfaceRenderer = New FarPoint.Win.Spread.FlatInterfaceRenderer()
        Dim namedStyle25 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderFlatOffice2016White")
        Dim flatRowHeaderRenderer3 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim flatScrollBarRenderer7 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim statusBarSkin3 As FarPoint.Win.Spread.StatusBarSkin = New FarPoint.Win.Spread.StatusBarSkin()
        Dim flatScrollBarRenderer8 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBuy))
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.btnOriginal = New DevComponents.DotNetBar.ButtonX()
        Me.btnNewBogo = New DevComponents.DotNetBar.ButtonX()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.optBogoYmd = New System.Windows.Forms.RadioButton()
        Me.StartDatePicker = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.EndDatePicker = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.optYmd = New System.Windows.Forms.RadioButton()
        Me.txtBogoCompany = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.sprList = New FarPoint.Win.Spread.FpSpread()
        Me.sprList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.txtName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.txtOpCompany = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.cmbBogoYuhyung = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.btnSearch = New DevComponents.DotNetBar.ButtonX()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtMyung = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtJejoNO = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.SerialNoTextBox = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.txtCode = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.cmbBogoState = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.sprList2 = New FarPoint.Win.Spread.FpSpread()
        Me.sprList2_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.pnlTop.SuspendLayout()
        CType(Me.StartDatePicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndDatePicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.sprList2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprList2_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'renderer1
        '
        renderer1.ActiveFontStyle = System.Drawing.FontStyle.Regular
        renderer1.Name = "FlatColumnFooterRenderer2"
        renderer1.PictureZoomEffect = False
        renderer1.TextRotationAngle = 0.0R
        renderer1.ZoomFactor = 1.0!
        '
        'renderer2
        '
        renderer2.ActiveFontStyle = System.Drawing.FontStyle.Regular
        renderer2.Name = "FlatColumnHeaderRenderer2"
        renderer2.PictureZoomEffect = False
        renderer2.TextRotationAngle = 0.0R
        renderer2.ZoomFactor = 1.0!
        '
        'renderer3
        '
        renderer3.Name = "FlatFilterBarHeaderRenderer2"
        renderer3.PictureZoomEffect = False
        renderer3.TextRotationAngle = 0.0R
        renderer3.ZoomFactor = 1.0!
        '
        'renderer4
        '
        renderer4.ActiveFontStyle = System.Drawing.FontStyle.Regular
        renderer4.Name = "FlatRowHeaderRenderer2"
        renderer4.PictureZoomEffect = False
        renderer4.TextRotationAngle = 0.0R
        renderer4.ZoomFactor = 1.0!
        '
        'renderer5
        '
        renderer5.BackColor = System.Drawing.SystemColors.Control
        renderer5.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        renderer5.ForeColor = System.Drawing.SystemColors.ControlText
        renderer5.Name = "FlatColumnHeaderRenderer1"
        renderer5.PictureZoomEffect = False
        renderer5.RightToLeft = System.Windows.Forms.RightToLeft.No
        renderer5.TextRotationAngle = 0.0R
        renderer5.ZoomFactor = 1.0!
        '
        'renderer6
        '
        renderer6.BackColor = System.Drawing.SystemColors.Control
        renderer6.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        renderer6.ForeColor = System.Drawing.SystemColors.ControlText
        renderer6.Name = "FlatFilterBarHeaderRenderer1"
        renderer6.PictureZoomEffect = False
        renderer6.RightToLeft = System.Windows.Forms.RightToLeft.No
        renderer6.TextRotationAngle = 0.0R
        renderer6.ZoomFactor = 1.0!
        '
        'renderer7
        '
        renderer7.BackColor = System.Drawing.SystemColors.Control
        renderer7.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        renderer7.ForeColor = System.Drawing.SystemColors.ControlText
        renderer7.Name = "FlatColumnFooterRenderer1"
        renderer7.PictureZoomEffect = False
        renderer7.RightToLeft = System.Windows.Forms.RightToLeft.No
        renderer7.TextRotationAngle = 0.0R
        renderer7.ZoomFactor = 1.0!
        '
        'renderer8
        '
        renderer8.BackColor = System.Drawing.SystemColors.Control
        renderer8.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        renderer8.ForeColor = System.Drawing.SystemColors.ControlText
        renderer8.Name = "FlatRowHeaderRenderer1"
        renderer8.PictureZoomEffect = False
        renderer8.RightToLeft = System.Windows.Forms.RightToLeft.No
        renderer8.TextRotationAngle = 0.0R
        renderer8.ZoomFactor = 1.0!
        '
        'renderer9
        '
        renderer9.ActiveFontStyle = System.Drawing.FontStyle.Regular
        renderer9.Name = "FlatColumnFooterRenderer3"
        renderer9.PictureZoomEffect = False
        renderer9.TextRotationAngle = 0.0R
        renderer9.ZoomFactor = 1.0!
        '
        'renderer10
        '
        renderer10.ActiveFontStyle = System.Drawing.FontStyle.Regular
        renderer10.Name = "FlatColumnHeaderRenderer3"
        renderer10.PictureZoomEffect = False
        renderer10.TextRotationAngle = 0.0R
        renderer10.ZoomFactor = 1.0!
        '
        'renderer11
        '
        renderer11.Name = "FlatFilterBarHeaderRenderer3"
        renderer11.PictureZoomEffect = False
        renderer11.TextRotationAngle = 0.0R
        renderer11.ZoomFactor = 1.0!
        '
        'renderer12
        '
        renderer12.ActiveFontStyle = System.Drawing.FontStyle.Regular
        renderer12.Name = "FlatRowHeaderRenderer3"
        renderer12.PictureZoomEffect = False
        renderer12.TextRotationAngle = 0.0R
        renderer12.ZoomFactor = 1.0!
        '
        'renderer13
        '
        renderer13.BackColor = System.Drawing.SystemColors.Control
        renderer13.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        renderer13.ForeColor = System.Drawing.SystemColors.ControlText
        renderer13.Name = "FlatColumnHeaderRenderer4"
        renderer13.PictureZoomEffect = False
        renderer13.RightToLeft = System.Windows.Forms.RightToLeft.No
        renderer13.TextRotationAngle = 0.0R
        renderer13.ZoomFactor = 1.0!
        '
        'renderer14
        '
        renderer14.BackColor = System.Drawing.SystemColors.Control
        renderer14.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        renderer14.ForeColor = System.Drawing.SystemColors.ControlText
        renderer14.Name = "FlatFilterBarHeaderRenderer4"
        renderer14.PictureZoomEffect = False
        renderer14.RightToLeft = System.Windows.Forms.RightToLeft.No
        renderer14.TextRotationAngle = 0.0R
        renderer14.ZoomFactor = 1.0!
        '
        'renderer15
        '
        renderer15.BackColor = System.Drawing.SystemColors.Control
        renderer15.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        renderer15.ForeColor = System.Drawing.SystemColors.ControlText
        renderer15.Name = "FlatColumnFooterRenderer4"
        renderer15.PictureZoomEffect = False
        renderer15.RightToLeft = System.Windows.Forms.RightToLeft.No
        renderer15.TextRotationAngle = 0.0R
        renderer15.ZoomFactor = 1.0!
        '
        'renderer16
        '
        renderer16.BackColor = System.Drawing.SystemColors.Control
        renderer16.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        renderer16.ForeColor = System.Drawing.SystemColors.ControlText
        renderer16.Name = "FlatRowHeaderRenderer4"
        renderer16.PictureZoomEffect = False
        renderer16.RightToLeft = System.Windows.Forms.RightToLeft.No
        renderer16.TextRotationAngle = 0.0R
        renderer16.ZoomFactor = 1.0!
        '
        'renderer17
        '
        renderer17.ActiveFontStyle = System.Drawing.FontStyle.Regular
        renderer17.Name = "FlatColumnFooterRenderer5"
        renderer17.PictureZoomEffect = False
        renderer17.TextRotationAngle = 0.0R
        renderer17.ZoomFactor = 1.0!
        '
        'renderer18
        '
        renderer18.ActiveFontStyle = System.Drawing.FontStyle.Regular
        renderer18.Name = "FlatColumnHeaderRenderer5"
        renderer18.PictureZoomEffect = False
        renderer18.TextRotationAngle = 0.0R
        renderer18.ZoomFactor = 1.0!
        '
        'renderer19
        '
        renderer19.Name = "FlatFilterBarHeaderRenderer5"
        renderer19.PictureZoomEffect = False
        renderer19.TextRotationAngle = 0.0R
        renderer19.ZoomFactor = 1.0!
        '
        'renderer20
        '
        renderer20.ActiveFontStyle = System.Drawing.FontStyle.Regular
        renderer20.Name = "FlatRowHeaderRenderer5"
        renderer20.PictureZoomEffect = False
        renderer20.TextRotationAngle = 0.0R
        renderer20.ZoomFactor = 1.0!
        '
        'pnlTop
        '
        Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlTop.Controls.Add(Me.btnOriginal)
        Me.pnlTop.Controls.Add(Me.btnNewBogo)
        Me.pnlTop.Controls.Add(Me.btnExit)
        Me.pnlTop.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1008, 32)
        Me.pnlTop.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlTop.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.pnlTop.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 37
        '
        'btnOriginal
        '
        Me.btnOriginal.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnOriginal.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnOriginal.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnOriginal.Location = New System.Drawing.Point(737, 0)
        Me.btnOriginal.Name = "btnOriginal"
        Me.btnOriginal.Size = New System.Drawing.Size(98, 32)
        Me.btnOriginal.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnOriginal.Symbol = ChrW(&HF044)
        Me.btnOriginal.SymbolColor = System.Drawing.Color.Blue
        Me.btnOriginal.SymbolSize = 15.0!
        Me.btnOriginal.TabIndex = 80
        Me.btnOriginal.Text = "기재고관리"
        Me.btnOriginal.TextColor = System.Drawing.Color.Blue
        '
        'btnNewBogo
        '
        Me.btnNewBogo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnNewBogo.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnNewBogo.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnNewBogo.Location = New System.Drawing.Point(835, 0)
        Me.btnNewBogo.Name = "btnNewBogo"
        Me.btnNewBogo.Size = New System.Drawing.Size(88, 32)
        Me.btnNewBogo.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnNewBogo.Symbol = ChrW(&HF044)
        Me.btnNewBogo.SymbolColor = System.Drawing.Color.Green
        Me.btnNewBogo.SymbolSize = 15.0!
        Me.btnNewBogo.TabIndex = 79
        Me.btnNewBogo.Text = "신규보고"
        Me.btnNewBogo.TextColor = System.Drawing.Color.Green
        '
        'btnExit
        '
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExit.Location = New System.Drawing.Point(923, 0)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 32)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnExit.Symbol = ChrW(&HF011)
        Me.btnExit.SymbolColor = System.Drawing.Color.Red
        Me.btnExit.SymbolSize = 15.0!
        Me.btnExit.TabIndex = 64
        Me.btnExit.Text = "종료(&X)"
        '
        'optBogoYmd
        '
        Me.optBogoYmd.AutoSize = True
        Me.optBogoYmd.Checked = True
        Me.optBogoYmd.Location = New System.Drawing.Point(764, 10)
        Me.optBogoYmd.Name = "optBogoYmd"
        Me.optBogoYmd.Size = New System.Drawing.Size(71, 16)
        Me.optBogoYmd.TabIndex = 97
        Me.optBogoYmd.TabStop = True
        Me.optBogoYmd.Text = "보고일자"
        Me.optBogoYmd.UseVisualStyleBackColor = True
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
        Me.StartDatePicker.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.StartDatePicker.IsPopupCalendarOpen = False
        Me.StartDatePicker.Location = New System.Drawing.Point(764, 33)
        '
        '
        '
        '
        '
        '
        Me.StartDatePicker.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.StartDatePicker.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.StartDatePicker.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.StartDatePicker.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBackground2
        Me.StartDatePicker.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.StartDatePicker.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBackground
        Me.StartDatePicker.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.[Solid]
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
        Me.StartDatePicker.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.StartDatePicker.TabIndex = 90
        Me.StartDatePicker.Value = New Date(2018, 3, 27, 20, 4, 53, 278)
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
        Me.EndDatePicker.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.EndDatePicker.IsPopupCalendarOpen = False
        Me.EndDatePicker.Location = New System.Drawing.Point(883, 33)
        '
        '
        '
        '
        '
        '
        Me.EndDatePicker.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EndDatePicker.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.EndDatePicker.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.EndDatePicker.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBackground2
        Me.EndDatePicker.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.EndDatePicker.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBackground
        Me.EndDatePicker.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.[Solid]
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
        Me.EndDatePicker.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.EndDatePicker.TabIndex = 91
        Me.EndDatePicker.Value = New Date(2018, 3, 27, 20, 4, 53, 307)
        '
        'optYmd
        '
        Me.optYmd.AutoSize = True
        Me.optYmd.Location = New System.Drawing.Point(841, 10)
        Me.optYmd.Name = "optYmd"
        Me.optYmd.Size = New System.Drawing.Size(71, 16)
        Me.optYmd.TabIndex = 98
        Me.optYmd.Text = "취급일자"
        Me.optYmd.UseVisualStyleBackColor = True
        '
        'txtBogoCompany
        '
        '
        '
        '
        Me.txtBogoCompany.Border.Class = "TextBoxBorder"
        Me.txtBogoCompany.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtBogoCompany.Location = New System.Drawing.Point(98, 6)
        Me.txtBogoCompany.Name = "txtBogoCompany"
        Me.txtBogoCompany.PreventEnterBeep = True
        Me.txtBogoCompany.ReadOnly = True
        Me.txtBogoCompany.Size = New System.Drawing.Size(129, 21)
        Me.txtBogoCompany.TabIndex = 79
        '
        'LabelX2
        '
        Me.LabelX2.AutoSize = True
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.LabelX2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX2.Location = New System.Drawing.Point(12, 8)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(97, 19)
        Me.LabelX2.Symbol = ChrW(&HF0DA)
        Me.LabelX2.SymbolSize = 10.0!
        Me.LabelX2.TabIndex = 77
        Me.LabelX2.Text = "보고업체명"
        '
        'sprList
        '
        Me.sprList.AccessibleDescription = "sprList, Sheet1, Row 0, Column 0, "
        Me.sprList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprList.Dock = System.Windows.Forms.DockStyle.Top
        flatFocusIndicatorRenderer1.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        flatFocusIndicatorRenderer1.Thickness = 1
        Me.sprList.FocusRenderer = flatFocusIndicatorRenderer1
        Me.sprList.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList.HorizontalScrollBar.Name = ""
        flatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprList.HorizontalScrollBar.Renderer = flatScrollBarRenderer1
        Me.sprList.HorizontalScrollBar.TabIndex = 278
        Me.sprList.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprList.Location = New System.Drawing.Point(0, 121)
        Me.sprList.Name = "sprList"
        namedStyle1.BackColor = System.Drawing.Color.White
        namedStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        namedStyle1.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        namedStyle1.NoteIndicatorColor = System.Drawing.Color.Red
        namedStyle1.Renderer = flatCornerFooterRenderer1
        namedStyle1.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        namedStyle1.VisualStyles = FarPoint.Win.VisualStyles.Off
        namedStyle2.BackColor = System.Drawing.Color.White
        namedStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        namedStyle2.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        namedStyle2.NoteIndicatorColor = System.Drawing.Color.Red
        namedStyle2.Renderer = renderer18
        namedStyle2.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        namedStyle2.VisualStyles = FarPoint.Win.VisualStyles.Off
        namedStyle3.BackColor = System.Drawing.Color.White
        filterBarCellType1.FormatString = ""
        namedStyle3.CellType = filterBarCellType1
        namedStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        namedStyle3.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        namedStyle3.NoteIndicatorColor = System.Drawing.Color.Red
        namedStyle3.Renderer = filterBarCellType1
        namedStyle3.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        namedStyle3.VisualStyles = FarPoint.Win.VisualStyles.Off
        namedStyle4.BackColor = System.Drawing.Color.White
        namedStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        namedStyle4.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        namedStyle4.NoteIndicatorColor = System.Drawing.Color.Red
        namedStyle4.Renderer = renderer19
        namedStyle4.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        namedStyle4.VisualStyles = FarPoint.Win.VisualStyles.Off
        namedStyle5.BackColor = System.Drawing.Color.White
        namedStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        namedStyle5.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        namedStyle5.NoteIndicatorColor = System.Drawing.Color.Red
        namedStyle5.Renderer = renderer17
        namedStyle5.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        namedStyle5.VisualStyles = FarPoint.Win.VisualStyles.Off
        namedStyle6.BackColor = System.Drawing.Color.White
        namedStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        namedStyle6.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        namedStyle6.NoteIndicatorColor = System.Drawing.Color.Red
        namedStyle6.Renderer = renderer20
        namedStyle6.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        namedStyle6.VisualStyles = FarPoint.Win.VisualStyles.Off
        namedStyle7.BackColor = System.Drawing.Color.White
        namedStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        namedStyle7.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        namedStyle7.NoteIndicatorColor = System.Drawing.Color.Red
        namedStyle7.Renderer = flatCornerHeaderRenderer1
        namedStyle7.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        namedStyle7.VisualStyles = FarPoint.Win.VisualStyles.Off
        namedStyle8.BackColor = System.Drawing.SystemColors.Window
        namedStyle8.CellType = generalCellType1
        namedStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        namedStyle8.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        namedStyle8.NoteIndicatorColor = System.Drawing.Color.Red
        namedStyle8.Renderer = generalCellType1
        namedStyle8.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        namedStyle8.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {namedStyle1, namedStyle2, namedStyle3, namedStyle4, namedStyle5, namedStyle6, namedStyle7, namedStyle8})
        Me.sprList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprList_Sheet1})
        Me.sprList.Size = New System.Drawing.Size(1008, 275)
        spreadSkin1.ColumnFooterDefaultStyle = namedStyle5
        spreadSkin1.ColumnHeaderDefaultStyle = namedStyle2
        spreadSkin1.CornerDefaultStyle = namedStyle7
        spreadSkin1.DefaultStyle = namedStyle8
        spreadSkin1.FilterBarDefaultStyle = namedStyle3
        spreadSkin1.FilterBarHeaderDefaultStyle = namedStyle4
        spreadSkin1.FocusRenderer = flatFocusIndicatorRenderer1
        flatInterfaceRenderer1.ArrowColorDisabled = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(87, Byte), Integer))
        flatInterfaceRenderer1.ArrowColorEnabled = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        flatInterfaceRenderer1.SplitBarBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        spreadSkin1.InterfaceRenderer = flatInterfaceRenderer1
        spreadSkin1.Name = "CustomSkin2"
        spreadSkin1.RowHeaderDefaultStyle = namedStyle6
        flatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        spreadSkin1.ScrollBarRenderer = flatScrollBarRenderer2
        statusBarSkin1.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(70, Byte), Integer))
        statusBarSkin1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        statusBarSkin1.ForeColor = System.Drawing.Color.White
        statusBarSkin1.Name = "Office2016White"
        statusBarSkin1.ZoomButtonHoverColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(103, Byte), Integer))
        statusBarSkin1.ZoomSliderColor = System.Drawing.Color.White
        statusBarSkin1.ZoomSliderHoverColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(103, Byte), Integer))
        statusBarSkin1.ZoomSliderTrackColor = System.Drawing.Color.White
        spreadSkin1.StatusBarSkin = statusBarSkin1
        Me.sprList.Skin = spreadSkin1
        Me.sprList.TabIndex = 69
        Me.sprList.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList.VerticalScrollBar.Name = ""
        flatScrollBarRenderer3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprList.VerticalScrollBar.Renderer = flatScrollBarRenderer3
        Me.sprList.VerticalScrollBar.TabIndex = 279
        '
        'sprList_Sheet1
        '
        Me.sprList_Sheet1.Reset()
        Me.sprList_Sheet1.SheetName = "Sheet1"
        Me.sprList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprList_Sheet1.ColumnCount = 14
        Me.sprList_Sheet1.RowCount = 1
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "보고일시"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "취급일자"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "상대업체명"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "상대업체식별번호"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "담당자명"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "보고" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "라인"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "보고유형"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "보고" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "구분"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "기재고" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "구분"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "Nims" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "전송"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 10).Value = " "
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 11).Value = " "
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 12).Value = "사용자보고식별번호"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 13).Value = "참조사용자" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "보고식별번호"
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Rows.Get(0).Height = 30.0!
        Me.sprList_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(0).Label = "보고일시"
        Me.sprList_Sheet1.Columns.Get(0).Locked = True
        Me.sprList_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(0).Width = 132.0!
        Me.sprList_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(1).Label = "취급일자"
        Me.sprList_Sheet1.Columns.Get(1).Locked = True
        Me.sprList_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(1).Width = 75.0!
        Me.sprList_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(2).Label = "상대업체명"
        Me.sprList_Sheet1.Columns.Get(2).Locked = True
        Me.sprList_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(2).Width = 238.0!
        Me.sprList_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(3).Label = "상대업체식별번호"
        Me.sprList_Sheet1.Columns.Get(3).Locked = True
        Me.sprList_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(3).Width = 105.0!
        Me.sprList_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(4).Label = "담당자명"
        Me.sprList_Sheet1.Columns.Get(4).Locked = True
        Me.sprList_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(4).Width = 93.0!
        Me.sprList_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(5).Label = "보고" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "라인"
        Me.sprList_Sheet1.Columns.Get(5).Locked = True
        Me.sprList_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(5).Width = 38.0!
        Me.sprList_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(6).Label = "보고유형"
        Me.sprList_Sheet1.Columns.Get(6).Locked = True
        Me.sprList_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(6).Width = 55.0!
        Me.sprList_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(7).Label = "보고" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "구분"
        Me.sprList_Sheet1.Columns.Get(7).Locked = True
        Me.sprList_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(7).Width = 35.0!
        Me.sprList_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(8).Label = "기재고" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "구분"
        Me.sprList_Sheet1.Columns.Get(8).Locked = True
        Me.sprList_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(8).Width = 43.0!
        Me.sprList_Sheet1.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(9).Label = "Nims" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "전송"
        Me.sprList_Sheet1.Columns.Get(9).Locked = True
        Me.sprList_Sheet1.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(9).Width = 43.0!
        Me.sprList_Sheet1.Columns.Get(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(10).Label = " "
        Me.sprList_Sheet1.Columns.Get(10).Locked = True
        Me.sprList_Sheet1.Columns.Get(10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(10).Width = 48.0!
        Me.sprList_Sheet1.Columns.Get(11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(11).Label = " "
        Me.sprList_Sheet1.Columns.Get(11).Locked = True
        Me.sprList_Sheet1.Columns.Get(11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(11).Width = 48.0!
        Me.sprList_Sheet1.Columns.Get(12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(12).Label = "사용자보고식별번호"
        Me.sprList_Sheet1.Columns.Get(12).Locked = True
        Me.sprList_Sheet1.Columns.Get(12).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(12).Width = 160.0!
        Me.sprList_Sheet1.Columns.Get(13).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(13).Label = "참조사용자" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "보고식별번호"
        Me.sprList_Sheet1.Columns.Get(13).Locked = True
        Me.sprList_Sheet1.Columns.Get(13).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(13).Width = 160.0!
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
        'LabelX3
        '
        Me.LabelX3.AutoSize = True
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.LabelX3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX3.Location = New System.Drawing.Point(480, 36)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(83, 19)
        Me.LabelX3.Symbol = ChrW(&HF0DA)
        Me.LabelX3.SymbolSize = 10.0!
        Me.LabelX3.TabIndex = 78
        Me.LabelX3.Text = "담당자명"
        '
        'txtName
        '
        '
        '
        '
        Me.txtName.Border.Class = "TextBoxBorder"
        Me.txtName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtName.Location = New System.Drawing.Point(566, 34)
        Me.txtName.Name = "txtName"
        Me.txtName.PreventEnterBeep = True
        Me.txtName.Size = New System.Drawing.Size(129, 21)
        Me.txtName.TabIndex = 80
        '
        'LabelX5
        '
        Me.LabelX5.AutoSize = True
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.LabelX5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX5.Location = New System.Drawing.Point(480, 64)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(97, 19)
        Me.LabelX5.Symbol = ChrW(&HF0DA)
        Me.LabelX5.SymbolSize = 10.0!
        Me.LabelX5.TabIndex = 81
        Me.LabelX5.Text = "상대업체명"
        '
        'txtOpCompany
        '
        '
        '
        '
        Me.txtOpCompany.Border.Class = "TextBoxBorder"
        Me.txtOpCompany.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtOpCompany.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtOpCompany.Location = New System.Drawing.Point(566, 62)
        Me.txtOpCompany.Name = "txtOpCompany"
        Me.txtOpCompany.PreventEnterBeep = True
        Me.txtOpCompany.Size = New System.Drawing.Size(129, 21)
        Me.txtOpCompany.TabIndex = 82
        '
        'LabelX7
        '
        Me.LabelX7.AutoSize = True
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.LabelX7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX7.Location = New System.Drawing.Point(12, 36)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(83, 19)
        Me.LabelX7.Symbol = ChrW(&HF0DA)
        Me.LabelX7.SymbolSize = 10.0!
        Me.LabelX7.TabIndex = 85
        Me.LabelX7.Text = "보고유형"
        '
        'cmbBogoYuhyung
        '
        Me.cmbBogoYuhyung.DisplayMember = "Text"
        Me.cmbBogoYuhyung.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbBogoYuhyung.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBogoYuhyung.FormattingEnabled = True
        Me.cmbBogoYuhyung.ItemHeight = 16
        Me.cmbBogoYuhyung.Location = New System.Drawing.Point(98, 33)
        Me.cmbBogoYuhyung.Name = "cmbBogoYuhyung"
        Me.cmbBogoYuhyung.Size = New System.Drawing.Size(129, 22)
        Me.cmbBogoYuhyung.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbBogoYuhyung.TabIndex = 86
        '
        'btnSearch
        '
        Me.btnSearch.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSearch.Location = New System.Drawing.Point(930, 7)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(66, 21)
        Me.btnSearch.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSearch.Symbol = ChrW(&HF002)
        Me.btnSearch.SymbolSize = 10.0!
        Me.btnSearch.TabIndex = 92
        Me.btnSearch.Text = "조회"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtMyung)
        Me.Panel1.Controls.Add(Me.txtJejoNO)
        Me.Panel1.Controls.Add(Me.LabelX9)
        Me.Panel1.Controls.Add(Me.SerialNoTextBox)
        Me.Panel1.Controls.Add(Me.optBogoYmd)
        Me.Panel1.Controls.Add(Me.StartDatePicker)
        Me.Panel1.Controls.Add(Me.LabelX8)
        Me.Panel1.Controls.Add(Me.EndDatePicker)
        Me.Panel1.Controls.Add(Me.txtCode)
        Me.Panel1.Controls.Add(Me.optYmd)
        Me.Panel1.Controls.Add(Me.txtBogoCompany)
        Me.Panel1.Controls.Add(Me.LabelX6)
        Me.Panel1.Controls.Add(Me.LabelX2)
        Me.Panel1.Controls.Add(Me.cmbBogoState)
        Me.Panel1.Controls.Add(Me.LabelX4)
        Me.Panel1.Controls.Add(Me.btnSearch)
        Me.Panel1.Controls.Add(Me.cmbBogoYuhyung)
        Me.Panel1.Controls.Add(Me.LabelX7)
        Me.Panel1.Controls.Add(Me.txtOpCompany)
        Me.Panel1.Controls.Add(Me.LabelX5)
        Me.Panel1.Controls.Add(Me.txtName)
        Me.Panel1.Controls.Add(Me.LabelX3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1008, 89)
        Me.Panel1.TabIndex = 38
        '
        'txtMyung
        '
        '
        '
        '
        Me.txtMyung.Border.Class = "TextBoxBorder"
        Me.txtMyung.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMyung.Location = New System.Drawing.Point(468, 6)
        Me.txtMyung.Name = "txtMyung"
        Me.txtMyung.PreventEnterBeep = True
        Me.txtMyung.ReadOnly = True
        Me.txtMyung.Size = New System.Drawing.Size(227, 21)
        Me.txtMyung.TabIndex = 112
        '
        'txtJejoNO
        '
        '
        '
        '
        Me.txtJejoNO.Border.Class = "TextBoxBorder"
        Me.txtJejoNO.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtJejoNO.Location = New System.Drawing.Point(333, 34)
        Me.txtJejoNO.Name = "txtJejoNO"
        Me.txtJejoNO.PreventEnterBeep = True
        Me.txtJejoNO.Size = New System.Drawing.Size(129, 21)
        Me.txtJejoNO.TabIndex = 111
        '
        'LabelX9
        '
        Me.LabelX9.AutoSize = True
        Me.LabelX9.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.LabelX9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX9.Location = New System.Drawing.Point(244, 64)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(83, 19)
        Me.LabelX9.Symbol = ChrW(&HF0DA)
        Me.LabelX9.SymbolSize = 10.0!
        Me.LabelX9.TabIndex = 110
        Me.LabelX9.Text = "일련번호"
        '
        'SerialNoTextBox
        '
        '
        '
        '
        Me.SerialNoTextBox.Border.Class = "TextBoxBorder"
        Me.SerialNoTextBox.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SerialNoTextBox.Location = New System.Drawing.Point(333, 62)
        Me.SerialNoTextBox.Name = "SerialNoTextBox"
        Me.SerialNoTextBox.PreventEnterBeep = True
        Me.SerialNoTextBox.Size = New System.Drawing.Size(129, 21)
        Me.SerialNoTextBox.TabIndex = 109
        '
        'LabelX8
        '
        Me.LabelX8.AutoSize = True
        Me.LabelX8.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.LabelX8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX8.Location = New System.Drawing.Point(244, 36)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(83, 19)
        Me.LabelX8.Symbol = ChrW(&HF0DA)
        Me.LabelX8.SymbolSize = 10.0!
        Me.LabelX8.TabIndex = 108
        Me.LabelX8.Text = "제조번호"
        '
        'txtCode
        '
        '
        '
        '
        Me.txtCode.Border.Class = "TextBoxBorder"
        Me.txtCode.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtCode.ButtonCustom.Symbol = ChrW(&HF002)
        Me.txtCode.ButtonCustom.SymbolColor = System.Drawing.Color.Blue
        Me.txtCode.ButtonCustom.Visible = True
        Me.txtCode.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtCode.Location = New System.Drawing.Point(333, 6)
        Me.txtCode.Name = "txtCode"
        Me.txtCode.PreventEnterBeep = True
        Me.txtCode.Size = New System.Drawing.Size(129, 21)
        Me.txtCode.TabIndex = 100
        '
        'LabelX6
        '
        Me.LabelX6.AutoSize = True
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.LabelX6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX6.Location = New System.Drawing.Point(244, 9)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(83, 19)
        Me.LabelX6.Symbol = ChrW(&HF0DA)
        Me.LabelX6.SymbolSize = 10.0!
        Me.LabelX6.TabIndex = 99
        Me.LabelX6.Text = "제품코드"
        '
        'cmbBogoState
        '
        Me.cmbBogoState.DisplayMember = "Text"
        Me.cmbBogoState.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbBogoState.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBogoState.FormattingEnabled = True
        Me.cmbBogoState.ItemHeight = 16
        Me.cmbBogoState.Location = New System.Drawing.Point(98, 61)
        Me.cmbBogoState.Name = "cmbBogoState"
        Me.cmbBogoState.Size = New System.Drawing.Size(129, 22)
        Me.cmbBogoState.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbBogoState.TabIndex = 96
        '
        'LabelX4
        '
        Me.LabelX4.AutoSize = True
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.LabelX4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX4.Location = New System.Drawing.Point(12, 64)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(83, 19)
        Me.LabelX4.Symbol = ChrW(&HF0DA)
        Me.LabelX4.SymbolSize = 10.0!
        Me.LabelX4.TabIndex = 95
        Me.LabelX4.Text = "보고상태"
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelX1.Location = New System.Drawing.Point(0, 396)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(1008, 23)
        Me.LabelX1.TabIndex = 70
        Me.LabelX1.Text = "   ▣ 세부항목"
        '
        'sprList2
        '
        Me.sprList2.AccessibleDescription = "sprList2, Sheet1, Row 0, Column 0, "
        Me.sprList2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprList2.Dock = System.Windows.Forms.DockStyle.Fill
        flatFocusIndicatorRenderer2.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        flatFocusIndicatorRenderer2.Thickness = 1
        Me.sprList2.FocusRenderer = flatFocusIndicatorRenderer2
        Me.sprList2.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList2.HorizontalScrollBar.Name = ""
        flatScrollBarRenderer4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprList2.HorizontalScrollBar.Renderer = flatScrollBarRenderer4
        Me.sprList2.HorizontalScrollBar.TabIndex = 243
        Me.sprList2.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprList2.Location = New System.Drawing.Point(0, 419)
        Me.sprList2.Name = "sprList2"
        namedStyle9.BackColor = System.Drawing.Color.White
        namedStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        namedStyle9.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        namedStyle9.NoteIndicatorColor = System.Drawing.Color.Red
        flatColumnHeaderRenderer1.BackColor = System.Drawing.SystemColors.Control
        flatColumnHeaderRenderer1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        flatColumnHeaderRenderer1.ForeColor = System.Drawing.SystemColors.ControlText
        flatColumnHeaderRenderer1.Name = ""
        flatColumnHeaderRenderer1.PictureZoomEffect = False
        flatColumnHeaderRenderer1.RightToLeft = System.Windows.Forms.RightToLeft.No
        flatColumnHeaderRenderer1.TextRotationAngle = 0.0R
        flatColumnHeaderRenderer1.ZoomFactor = 1.0!
        namedStyle9.Renderer = flatColumnHeaderRenderer1
        namedStyle9.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        namedStyle9.VisualStyles = FarPoint.Win.VisualStyles.Off
        namedStyle10.BackColor = System.Drawing.Color.White
        filterBarCellType2.FormatString = ""
        namedStyle10.CellType = filterBarCellType2
        namedStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        namedStyle10.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        namedStyle10.NoteIndicatorColor = System.Drawing.Color.Red
        namedStyle10.Renderer = filterBarCellType2
        namedStyle10.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        namedStyle10.VisualStyles = FarPoint.Win.VisualStyles.Off
        namedStyle11.BackColor = System.Drawing.Color.White
        namedStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        namedStyle11.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        namedStyle11.NoteIndicatorColor = System.Drawing.Color.Red
        flatFilterBarHeaderRenderer1.BackColor = System.Drawing.SystemColors.Control
        flatFilterBarHeaderRenderer1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        flatFilterBarHeaderRenderer1.ForeColor = System.Drawing.SystemColors.ControlText
        flatFilterBarHeaderRenderer1.Name = ""
        flatFilterBarHeaderRenderer1.PictureZoomEffect = False
        flatFilterBarHeaderRenderer1.RightToLeft = System.Windows.Forms.RightToLeft.No
        flatFilterBarHeaderRenderer1.TextRotationAngle = 0.0R
        flatFilterBarHeaderRenderer1.ZoomFactor = 1.0!
        namedStyle11.Renderer = flatFilterBarHeaderRenderer1
        namedStyle11.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        namedStyle11.VisualStyles = FarPoint.Win.VisualStyles.Off
        namedStyle12.BackColor = System.Drawing.Color.White
        namedStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        namedStyle12.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        namedStyle12.NoteIndicatorColor = System.Drawing.Color.Red
        flatColumnFooterRenderer1.BackColor = System.Drawing.SystemColors.Control
        flatColumnFooterRenderer1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        flatColumnFooterRenderer1.ForeColor = System.Drawing.SystemColors.ControlText
        flatColumnFooterRenderer1.Name = ""
        flatColumnFooterRenderer1.PictureZoomEffect = False
        flatColumnFooterRenderer1.RightToLeft = System.Windows.Forms.RightToLeft.No
        flatColumnFooterRenderer1.TextRotationAngle = 0.0R
        flatColumnFooterRenderer1.ZoomFactor = 1.0!
        namedStyle12.Renderer = flatColumnFooterRenderer1
        namedStyle12.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        namedStyle12.VisualStyles = FarPoint.Win.VisualStyles.Off
        namedStyle13.BackColor = System.Drawing.Color.White
        namedStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        namedStyle13.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        namedStyle13.NoteIndicatorColor = System.Drawing.Color.Red
        flatRowHeaderRenderer1.BackColor = System.Drawing.SystemColors.Control
        flatRowHeaderRenderer1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        flatRowHeaderRenderer1.ForeColor = System.Drawing.SystemColors.ControlText
        flatRowHeaderRenderer1.Name = ""
        flatRowHeaderRenderer1.PictureZoomEffect = False
        flatRowHeaderRenderer1.RightToLeft = System.Windows.Forms.RightToLeft.No
        flatRowHeaderRenderer1.TextRotationAngle = 0.0R
        flatRowHeaderRenderer1.ZoomFactor = 1.0!
        namedStyle13.Renderer = flatRowHeaderRenderer1
        namedStyle13.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        namedStyle13.VisualStyles = FarPoint.Win.VisualStyles.Off
        namedStyle14.BackColor = System.Drawing.Color.White
        namedStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        namedStyle14.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        namedStyle14.NoteIndicatorColor = System.Drawing.Color.Red
        namedStyle14.Renderer = flatCornerHeaderRenderer2
        namedStyle14.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        namedStyle14.VisualStyles = FarPoint.Win.VisualStyles.Off
        namedStyle15.BackColor = System.Drawing.SystemColors.Window
        namedStyle15.CellType = generalCellType2
        namedStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        namedStyle15.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        namedStyle15.NoteIndicatorColor = System.Drawing.Color.Red
        namedStyle15.Renderer = generalCellType2
        namedStyle15.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        namedStyle15.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList2.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {namedStyle9, namedStyle10, namedStyle11, namedStyle12, namedStyle13, namedStyle14, namedStyle15})
        Me.sprList2.RetainSelectionBlock = False
        Me.sprList2.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprList2_Sheet1})
        Me.sprList2.Size = New System.Drawing.Size(1008, 142)
        namedStyle19.BackColor = System.Drawing.Color.White
        namedStyle19.ForeColor = System.Drawing.SystemColors.ControlText
        namedStyle19.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        namedStyle19.NoteIndicatorColor = System.Drawing.Color.Red
        flatColumnFooterRenderer2.ActiveFontStyle = System.Drawing.FontStyle.Regular
        flatColumnFooterRenderer2.Name = ""
        flatColumnFooterRenderer2.PictureZoomEffect = False
        flatColumnFooterRenderer2.TextRotationAngle = 0.0R
        flatColumnFooterRenderer2.ZoomFactor = 1.0!
        namedStyle19.Renderer = flatColumnFooterRenderer2
        namedStyle19.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        namedStyle19.VisualStyles = FarPoint.Win.VisualStyles.Off
        spreadSkin2.ColumnFooterDefaultStyle = namedStyle19
        namedStyle20.BackColor = System.Drawing.Color.White
        namedStyle20.ForeColor = System.Drawing.SystemColors.ControlText
        namedStyle20.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        namedStyle20.NoteIndicatorColor = System.Drawing.Color.Red
        flatColumnHeaderRenderer2.ActiveFontStyle = System.Drawing.FontStyle.Regular
        flatColumnHeaderRenderer2.Name = ""
        flatColumnHeaderRenderer2.PictureZoomEffect = False
        flatColumnHeaderRenderer2.TextRotationAngle = 0.0R
        flatColumnHeaderRenderer2.ZoomFactor = 1.0!
        namedStyle20.Renderer = flatColumnHeaderRenderer2
        namedStyle20.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        namedStyle20.VisualStyles = FarPoint.Win.VisualStyles.Off
        spreadSkin2.ColumnHeaderDefaultStyle = namedStyle20
        namedStyle21.BackColor = System.Drawing.Color.White
        namedStyle21.ForeColor = System.Drawing.SystemColors.ControlText
        namedStyle21.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        namedStyle21.NoteIndicatorColor = System.Drawing.Color.Red
        namedStyle21.Renderer = flatCornerHeaderRenderer3
        namedStyle21.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        namedStyle21.VisualStyles = FarPoint.Win.VisualStyles.Off
        spreadSkin2.CornerDefaultStyle = namedStyle21
        namedStyle22.BackColor = System.Drawing.SystemColors.Window
        namedStyle22.CellType = generalCellType3
        namedStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        namedStyle22.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        namedStyle22.NoteIndicatorColor = System.Drawing.Color.Red
        namedStyle22.Renderer = generalCellType3
        namedStyle22.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        namedStyle22.VisualStyles = FarPoint.Win.VisualStyles.Off
        spreadSkin2.DefaultStyle = namedStyle22
        namedStyle23.BackColor = System.Drawing.Color.White
        filterBarCellType4.FormatString = ""
        namedStyle23.CellType = filterBarCellType4
        namedStyle23.ForeColor = System.Drawing.SystemColors.ControlText
        namedStyle23.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        namedStyle23.NoteIndicatorColor = System.Drawing.Color.Red
        namedStyle23.Renderer = filterBarCellType4
        namedStyle23.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        namedStyle23.VisualStyles = FarPoint.Win.VisualStyles.Off
        spreadSkin2.FilterBarDefaultStyle = namedStyle23
        namedStyle24.BackColor = System.Drawing.Color.White
        namedStyle24.ForeColor = System.Drawing.SystemColors.ControlText
        namedStyle24.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        namedStyle24.NoteIndicatorColor = System.Drawing.Color.Red
        flatFilterBarHeaderRenderer3.Name = ""
        flatFilterBarHeaderRenderer3.PictureZoomEffect = False
        flatFilterBarHeaderRenderer3.TextRotationAngle = 0.0R
        flatFilterBarHeaderRenderer3.ZoomFactor = 1.0!
        namedStyle24.Renderer = flatFilterBarHeaderRenderer3
        namedStyle24.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        namedStyle24.VisualStyles = FarPoint.Win.VisualStyles.Off
        spreadSkin2.FilterBarHeaderDefaultStyle = namedStyle24
        spreadSkin2.FocusRenderer = flatFocusIndicatorRenderer2
        flatInterfaceRenderer3.ArrowColorDisabled = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(87, Byte), Integer))
        flatInterfaceRenderer3.ArrowColorEnabled = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        flatInterfaceRenderer3.SplitBarBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        spreadSkin2.InterfaceRenderer = flatInterfaceRenderer3
        spreadSkin2.Name = "CustomSkin2"
        namedStyle25.BackColor = System.Drawing.Color.White
        namedStyle25.ForeColor = System.Drawing.SystemColors.ControlText
        namedStyle25.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        namedStyle25.NoteIndicatorColor = System.Drawing.Color.Red
        flatRowHeaderRenderer3.ActiveFontStyle = System.Drawing.FontStyle.Regular
        flatRowHeaderRenderer3.Name = ""
        flatRowHeaderRenderer3.PictureZoomEffect = False
        flatRowHeaderRenderer3.TextRotationAngle = 0.0R
        flatRowHeaderRenderer3.ZoomFactor = 1.0!
        namedStyle25.Renderer = flatRowHeaderRenderer3
        namedStyle25.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        namedStyle25.VisualStyles = FarPoint.Win.VisualStyles.Off
        spreadSkin2.RowHeaderDefaultStyle = namedStyle25
        flatScrollBarRenderer7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        spreadSkin2.ScrollBarRenderer = flatScrollBarRenderer7
        statusBarSkin3.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(70, Byte), Integer))
        statusBarSkin3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        statusBarSkin3.ForeColor = System.Drawing.Color.White
        statusBarSkin3.Name = "Office2016White"
        statusBarSkin3.ZoomButtonHoverColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(103, Byte), Integer))
        statusBarSkin3.ZoomSliderColor = System.Drawing.Color.White
        statusBarSkin3.ZoomSliderHoverColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(103, Byte), Integer))
        statusBarSkin3.ZoomSliderTrackColor = System.Drawing.Color.White
        spreadSkin2.StatusBarSkin = statusBarSkin3
        Me.sprList2.Skin = spreadSkin2
        Me.sprList2.TabIndex = 71
        Me.sprList2.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList2.VerticalScrollBar.Name = ""
        flatScrollBarRenderer8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprList2.VerticalScrollBar.Renderer = flatScrollBarRenderer8
        Me.sprList2.VerticalScrollBar.TabIndex = 244
        '
        'sprList2_Sheet1
        '
        Me.sprList2_Sheet1.Reset()
        Me.sprList2_Sheet1.SheetName = "Sheet1"
        Me.sprList2_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprList2_Sheet1.ColumnCount = 9
        Me.sprList2_Sheet1.RowCount = 1
        Me.sprList2_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList2_Sheet1.ColumnFooter.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprList2_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprList2_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList2_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "제품코드"
        Me.sprList2_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "DC"
        Me.sprList2_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "제품명"
        Me.sprList2_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "저장소"
        Me.sprList2_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "제조번호"
        Me.sprList2_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "일련번호"
        Me.sprList2_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "최소유통단위" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "구입수량"
        Me.sprList2_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "낱개단위" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "구입수량"
        Me.sprList2_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "중점/일반"
        Me.sprList2_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList2_Sheet1.ColumnHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprList2_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprList2_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList2_Sheet1.ColumnHeader.Rows.Get(0).Height = 30.0!
        Me.sprList2_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(0).Label = "제품코드"
        Me.sprList2_Sheet1.Columns.Get(0).Locked = True
        Me.sprList2_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(0).Width = 90.0!
        Me.sprList2_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(1).Label = "DC"
        Me.sprList2_Sheet1.Columns.Get(1).Locked = True
        Me.sprList2_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(1).Width = 27.0!
        Me.sprList2_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList2_Sheet1.Columns.Get(2).Label = "제품명"
        Me.sprList2_Sheet1.Columns.Get(2).Locked = True
        Me.sprList2_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(2).Width = 261.0!
        Me.sprList2_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(3).Label = "저장소"
        Me.sprList2_Sheet1.Columns.Get(3).Locked = True
        Me.sprList2_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(3).Width = 105.0!
        Me.sprList2_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(4).Label = "제조번호"
        Me.sprList2_Sheet1.Columns.Get(4).Locked = True
        Me.sprList2_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(4).Width = 100.0!
        Me.sprList2_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(5).Label = "일련번호"
        Me.sprList2_Sheet1.Columns.Get(5).Locked = True
        Me.sprList2_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(5).Width = 100.0!
        Me.sprList2_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList2_Sheet1.Columns.Get(6).Label = "최소유통단위" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "구입수량"
        Me.sprList2_Sheet1.Columns.Get(6).Locked = True
        Me.sprList2_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(6).Width = 85.0!
        Me.sprList2_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList2_Sheet1.Columns.Get(7).Label = "낱개단위" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "구입수량"
        Me.sprList2_Sheet1.Columns.Get(7).Locked = True
        Me.sprList2_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(7).Width = 85.0!
        Me.sprList2_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(8).Label = "중점/일반"
        Me.sprList2_Sheet1.Columns.Get(8).Locked = True
        Me.sprList2_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(8).Width = 100.0!
        Me.sprList2_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList2_Sheet1.FilterBar.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprList2_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprList2_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList2_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList2_Sheet1.FilterBarHeaderStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprList2_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprList2_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList2_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.RowMode
        Me.sprList2_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprList2_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList2_Sheet1.RowHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprList2_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprList2_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList2_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList2_Sheet1.SheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprList2_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprList2_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList2_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'frmBuy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1008, 561)
        Me.Controls.Add(Me.sprList2)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.sprList)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pnlTop)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmBuy"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "구입보고목록"
        Me.pnlTop.ResumeLayout(False)
        CType(Me.StartDatePicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndDatePicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.sprList2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprList2_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlTop As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnNewBogo As DevComponents.DotNetBar.ButtonX
	Friend WithEvents sprList As FarPoint.Win.Spread.FpSpread
	Friend WithEvents sprList_Sheet1 As FarPoint.Win.Spread.SheetView
	Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
	Friend WithEvents txtName As DevComponents.DotNetBar.Controls.TextBoxX
	Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
	Friend WithEvents txtOpCompany As DevComponents.DotNetBar.Controls.TextBoxX
	Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmbBogoYuhyung As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents StartDatePicker As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents EndDatePicker As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents btnSearch As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents sprList2 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprList2_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents cmbBogoState As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtBogoCompany As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents optYmd As System.Windows.Forms.RadioButton
    Friend WithEvents optBogoYmd As System.Windows.Forms.RadioButton
    Friend WithEvents txtCode As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents btnOriginal As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtJejoNO As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SerialNoTextBox As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtMyung As DevComponents.DotNetBar.Controls.TextBoxX
End Class
