<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJoje_Compare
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
        Dim FlatColumnHeaderRenderer24 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim FlatFilterBarHeaderRenderer24 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatColumnFooterRenderer24 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim FlatRowHeaderRenderer24 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim EnhancedColumnHeaderRenderer10 As FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer()
        Dim EnhancedColumnHeaderRenderer11 As FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer()
        Dim EnhancedRowHeaderRenderer7 As FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer()
        Dim FlatColumnFooterRenderer25 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim FlatColumnHeaderRenderer25 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim FlatFilterBarHeaderRenderer25 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatRowHeaderRenderer25 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim EnhancedColumnHeaderRenderer3 As FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer()
        Dim EnhancedColumnHeaderRenderer4 As FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer()
        Dim EnhancedRowHeaderRenderer2 As FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer()
        Dim FlatColumnHeaderRenderer3 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim FlatFilterBarHeaderRenderer3 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatColumnFooterRenderer3 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim FlatRowHeaderRenderer3 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim FlatColumnFooterRenderer4 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim FlatColumnHeaderRenderer4 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim FlatFilterBarHeaderRenderer4 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatRowHeaderRenderer4 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim EnhancedColumnHeaderRenderer1 As FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer()
        Dim EnhancedColumnHeaderRenderer2 As FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer()
        Dim EnhancedRowHeaderRenderer1 As FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer()
        Dim FlatColumnHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim FlatFilterBarHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatColumnFooterRenderer1 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim FlatRowHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim FlatColumnFooterRenderer2 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim FlatColumnHeaderRenderer2 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim FlatFilterBarHeaderRenderer2 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatRowHeaderRenderer2 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim EnhancedColumnHeaderRenderer5 As FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer()
        Dim EnhancedColumnHeaderRenderer6 As FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer()
        Dim EnhancedRowHeaderRenderer3 As FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer()
        Dim FlatColumnHeaderRenderer5 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim FlatFilterBarHeaderRenderer5 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatColumnFooterRenderer5 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim FlatRowHeaderRenderer5 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim FlatColumnFooterRenderer6 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim FlatColumnHeaderRenderer6 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim FlatFilterBarHeaderRenderer6 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatRowHeaderRenderer6 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim FlatFocusIndicatorRenderer1 As FarPoint.Win.Spread.FlatFocusIndicatorRenderer = New FarPoint.Win.Spread.FlatFocusIndicatorRenderer()
        Dim Flatscrollbarrenderer8 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim NamedStyle1 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerHeaderFlatOffice2016White")
        Dim FlatCornerHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer()
        Dim NamedStyle2 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderEnhanced")
        Dim NamedStyle3 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarEnhanced")
        Dim FilterBarCellType1 As FarPoint.Win.Spread.CellType.FilterBarCellType = New FarPoint.Win.Spread.CellType.FilterBarCellType()
        Dim NamedStyle4 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnFooterEnhanced")
        Dim NamedStyle5 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderEnhanced")
        Dim NamedStyle6 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerEnhanced")
        Dim EnhancedCornerRenderer1 As FarPoint.Win.Spread.CellType.EnhancedCornerRenderer = New FarPoint.Win.Spread.CellType.EnhancedCornerRenderer()
        Dim NamedStyle7 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerFooterFlatOffice2016White")
        Dim FlatCornerFooterRenderer1 As FarPoint.Win.Spread.CellType.FlatCornerFooterRenderer = New FarPoint.Win.Spread.CellType.FlatCornerFooterRenderer()
        Dim NamedStyle8 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderFlatOffice2016White")
        Dim NamedStyle9 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarFlatOffice2016White")
        Dim FilterBarCellType2 As FarPoint.Win.Spread.CellType.FilterBarCellType = New FarPoint.Win.Spread.CellType.FilterBarCellType()
        Dim NamedStyle10 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarHeaderFlatOffice2016White")
        Dim NamedStyle11 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnFooterFlatOffice2016White")
        Dim NamedStyle12 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderFlatOffice2016White")
        Dim NamedStyle13 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Style1")
        Dim FlatCornerHeaderRenderer2 As FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer()
        Dim NamedStyle14 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim GeneralCellType1 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Dim SpreadSkin1 As FarPoint.Win.Spread.SpreadSkin = New FarPoint.Win.Spread.SpreadSkin()
        Dim FlatInterfaceRenderer1 As FarPoint.Win.Spread.FlatInterfaceRenderer = New FarPoint.Win.Spread.FlatInterfaceRenderer()
        Dim Flatscrollbarrenderer12 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim StatusBarSkin1 As FarPoint.Win.Spread.StatusBarSkin = New FarPoint.Win.Spread.StatusBarSkin()
        Dim Flatscrollbarrenderer13 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType6 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorder1 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DoubleLine, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), False, False)
        Dim TextCellType7 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType8 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType9 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType10 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJoje_Compare))
        Me.dtpSymd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.dtpEymd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.btnSearch = New DevComponents.DotNetBar.ButtonX()
        Me.btnPrint = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.btnExcel = New DevComponents.DotNetBar.ButtonX()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.sprCompare = New FarPoint.Win.Spread.FpSpread()
        Me.sprCompare_Sheet1 = New FarPoint.Win.Spread.SheetView()
        CType(Me.dtpSymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpEymd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        CType(Me.sprCompare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprCompare_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FlatColumnHeaderRenderer24
        '
        FlatColumnHeaderRenderer24.BackColor = System.Drawing.SystemColors.Control
        FlatColumnHeaderRenderer24.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnHeaderRenderer24.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnHeaderRenderer24.Name = "FlatColumnHeaderRenderer24"
        FlatColumnHeaderRenderer24.PictureZoomEffect = False
        FlatColumnHeaderRenderer24.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnHeaderRenderer24.TextRotationAngle = 0.0R
        FlatColumnHeaderRenderer24.ZoomFactor = 1.0!
        '
        'FlatFilterBarHeaderRenderer24
        '
        FlatFilterBarHeaderRenderer24.BackColor = System.Drawing.SystemColors.Control
        FlatFilterBarHeaderRenderer24.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatFilterBarHeaderRenderer24.ForeColor = System.Drawing.SystemColors.ControlText
        FlatFilterBarHeaderRenderer24.Name = "FlatFilterBarHeaderRenderer24"
        FlatFilterBarHeaderRenderer24.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer24.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatFilterBarHeaderRenderer24.TextRotationAngle = 0.0R
        FlatFilterBarHeaderRenderer24.ZoomFactor = 1.0!
        '
        'FlatColumnFooterRenderer24
        '
        FlatColumnFooterRenderer24.BackColor = System.Drawing.SystemColors.Control
        FlatColumnFooterRenderer24.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnFooterRenderer24.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnFooterRenderer24.Name = "FlatColumnFooterRenderer24"
        FlatColumnFooterRenderer24.PictureZoomEffect = False
        FlatColumnFooterRenderer24.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnFooterRenderer24.TextRotationAngle = 0.0R
        FlatColumnFooterRenderer24.ZoomFactor = 1.0!
        '
        'FlatRowHeaderRenderer24
        '
        FlatRowHeaderRenderer24.BackColor = System.Drawing.SystemColors.Control
        FlatRowHeaderRenderer24.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatRowHeaderRenderer24.ForeColor = System.Drawing.SystemColors.ControlText
        FlatRowHeaderRenderer24.Name = "FlatRowHeaderRenderer24"
        FlatRowHeaderRenderer24.PictureZoomEffect = False
        FlatRowHeaderRenderer24.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatRowHeaderRenderer24.TextRotationAngle = 0.0R
        FlatRowHeaderRenderer24.ZoomFactor = 1.0!
        '
        'EnhancedColumnHeaderRenderer10
        '
        EnhancedColumnHeaderRenderer10.BackColor = System.Drawing.SystemColors.Control
        EnhancedColumnHeaderRenderer10.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        EnhancedColumnHeaderRenderer10.ForeColor = System.Drawing.SystemColors.ControlText
        EnhancedColumnHeaderRenderer10.Name = "EnhancedColumnHeaderRenderer10"
        EnhancedColumnHeaderRenderer10.PictureZoomEffect = False
        EnhancedColumnHeaderRenderer10.RightToLeft = System.Windows.Forms.RightToLeft.No
        EnhancedColumnHeaderRenderer10.TextRotationAngle = 0.0R
        EnhancedColumnHeaderRenderer10.ZoomFactor = 1.0!
        '
        'EnhancedColumnHeaderRenderer11
        '
        EnhancedColumnHeaderRenderer11.BackColor = System.Drawing.SystemColors.Control
        EnhancedColumnHeaderRenderer11.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        EnhancedColumnHeaderRenderer11.ForeColor = System.Drawing.SystemColors.ControlText
        EnhancedColumnHeaderRenderer11.Name = "EnhancedColumnHeaderRenderer11"
        EnhancedColumnHeaderRenderer11.PictureZoomEffect = False
        EnhancedColumnHeaderRenderer11.RightToLeft = System.Windows.Forms.RightToLeft.No
        EnhancedColumnHeaderRenderer11.TextRotationAngle = 0.0R
        EnhancedColumnHeaderRenderer11.ZoomFactor = 1.0!
        '
        'EnhancedRowHeaderRenderer7
        '
        EnhancedRowHeaderRenderer7.BackColor = System.Drawing.SystemColors.Control
        EnhancedRowHeaderRenderer7.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        EnhancedRowHeaderRenderer7.ForeColor = System.Drawing.SystemColors.ControlText
        EnhancedRowHeaderRenderer7.Name = "EnhancedRowHeaderRenderer7"
        EnhancedRowHeaderRenderer7.PictureZoomEffect = False
        EnhancedRowHeaderRenderer7.RightToLeft = System.Windows.Forms.RightToLeft.No
        EnhancedRowHeaderRenderer7.TextRotationAngle = 0.0R
        EnhancedRowHeaderRenderer7.ZoomFactor = 1.0!
        '
        'FlatColumnFooterRenderer25
        '
        FlatColumnFooterRenderer25.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnFooterRenderer25.Name = "FlatColumnFooterRenderer25"
        FlatColumnFooterRenderer25.PictureZoomEffect = False
        FlatColumnFooterRenderer25.TextRotationAngle = 0.0R
        FlatColumnFooterRenderer25.ZoomFactor = 1.0!
        '
        'FlatColumnHeaderRenderer25
        '
        FlatColumnHeaderRenderer25.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnHeaderRenderer25.Name = "FlatColumnHeaderRenderer25"
        FlatColumnHeaderRenderer25.PictureZoomEffect = False
        FlatColumnHeaderRenderer25.TextRotationAngle = 0.0R
        FlatColumnHeaderRenderer25.ZoomFactor = 1.0!
        '
        'FlatFilterBarHeaderRenderer25
        '
        FlatFilterBarHeaderRenderer25.Name = "FlatFilterBarHeaderRenderer25"
        FlatFilterBarHeaderRenderer25.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer25.TextRotationAngle = 0.0R
        FlatFilterBarHeaderRenderer25.ZoomFactor = 1.0!
        '
        'FlatRowHeaderRenderer25
        '
        FlatRowHeaderRenderer25.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatRowHeaderRenderer25.Name = "FlatRowHeaderRenderer25"
        FlatRowHeaderRenderer25.PictureZoomEffect = False
        FlatRowHeaderRenderer25.TextRotationAngle = 0.0R
        FlatRowHeaderRenderer25.ZoomFactor = 1.0!
        '
        'EnhancedColumnHeaderRenderer3
        '
        EnhancedColumnHeaderRenderer3.BackColor = System.Drawing.SystemColors.Control
        EnhancedColumnHeaderRenderer3.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        EnhancedColumnHeaderRenderer3.ForeColor = System.Drawing.SystemColors.ControlText
        EnhancedColumnHeaderRenderer3.Name = "EnhancedColumnHeaderRenderer3"
        EnhancedColumnHeaderRenderer3.PictureZoomEffect = False
        EnhancedColumnHeaderRenderer3.RightToLeft = System.Windows.Forms.RightToLeft.No
        EnhancedColumnHeaderRenderer3.TextRotationAngle = 0.0R
        EnhancedColumnHeaderRenderer3.ZoomFactor = 1.0!
        '
        'EnhancedColumnHeaderRenderer4
        '
        EnhancedColumnHeaderRenderer4.BackColor = System.Drawing.SystemColors.Control
        EnhancedColumnHeaderRenderer4.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        EnhancedColumnHeaderRenderer4.ForeColor = System.Drawing.SystemColors.ControlText
        EnhancedColumnHeaderRenderer4.Name = "EnhancedColumnHeaderRenderer4"
        EnhancedColumnHeaderRenderer4.PictureZoomEffect = False
        EnhancedColumnHeaderRenderer4.RightToLeft = System.Windows.Forms.RightToLeft.No
        EnhancedColumnHeaderRenderer4.TextRotationAngle = 0.0R
        EnhancedColumnHeaderRenderer4.ZoomFactor = 1.0!
        '
        'EnhancedRowHeaderRenderer2
        '
        EnhancedRowHeaderRenderer2.BackColor = System.Drawing.SystemColors.Control
        EnhancedRowHeaderRenderer2.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        EnhancedRowHeaderRenderer2.ForeColor = System.Drawing.SystemColors.ControlText
        EnhancedRowHeaderRenderer2.Name = "EnhancedRowHeaderRenderer2"
        EnhancedRowHeaderRenderer2.PictureZoomEffect = False
        EnhancedRowHeaderRenderer2.RightToLeft = System.Windows.Forms.RightToLeft.No
        EnhancedRowHeaderRenderer2.TextRotationAngle = 0.0R
        EnhancedRowHeaderRenderer2.ZoomFactor = 1.0!
        '
        'FlatColumnHeaderRenderer3
        '
        FlatColumnHeaderRenderer3.BackColor = System.Drawing.SystemColors.Control
        FlatColumnHeaderRenderer3.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnHeaderRenderer3.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnHeaderRenderer3.Name = "FlatColumnHeaderRenderer3"
        FlatColumnHeaderRenderer3.PictureZoomEffect = False
        FlatColumnHeaderRenderer3.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnHeaderRenderer3.TextRotationAngle = 0.0R
        FlatColumnHeaderRenderer3.ZoomFactor = 1.0!
        '
        'FlatFilterBarHeaderRenderer3
        '
        FlatFilterBarHeaderRenderer3.BackColor = System.Drawing.SystemColors.Control
        FlatFilterBarHeaderRenderer3.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatFilterBarHeaderRenderer3.ForeColor = System.Drawing.SystemColors.ControlText
        FlatFilterBarHeaderRenderer3.Name = "FlatFilterBarHeaderRenderer3"
        FlatFilterBarHeaderRenderer3.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer3.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatFilterBarHeaderRenderer3.TextRotationAngle = 0.0R
        FlatFilterBarHeaderRenderer3.ZoomFactor = 1.0!
        '
        'FlatColumnFooterRenderer3
        '
        FlatColumnFooterRenderer3.BackColor = System.Drawing.SystemColors.Control
        FlatColumnFooterRenderer3.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnFooterRenderer3.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnFooterRenderer3.Name = "FlatColumnFooterRenderer3"
        FlatColumnFooterRenderer3.PictureZoomEffect = False
        FlatColumnFooterRenderer3.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnFooterRenderer3.TextRotationAngle = 0.0R
        FlatColumnFooterRenderer3.ZoomFactor = 1.0!
        '
        'FlatRowHeaderRenderer3
        '
        FlatRowHeaderRenderer3.BackColor = System.Drawing.SystemColors.Control
        FlatRowHeaderRenderer3.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatRowHeaderRenderer3.ForeColor = System.Drawing.SystemColors.ControlText
        FlatRowHeaderRenderer3.Name = "FlatRowHeaderRenderer3"
        FlatRowHeaderRenderer3.PictureZoomEffect = False
        FlatRowHeaderRenderer3.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatRowHeaderRenderer3.TextRotationAngle = 0.0R
        FlatRowHeaderRenderer3.ZoomFactor = 1.0!
        '
        'FlatColumnFooterRenderer4
        '
        FlatColumnFooterRenderer4.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnFooterRenderer4.Name = "FlatColumnFooterRenderer4"
        FlatColumnFooterRenderer4.PictureZoomEffect = False
        FlatColumnFooterRenderer4.TextRotationAngle = 0.0R
        FlatColumnFooterRenderer4.ZoomFactor = 1.0!
        '
        'FlatColumnHeaderRenderer4
        '
        FlatColumnHeaderRenderer4.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnHeaderRenderer4.Name = "FlatColumnHeaderRenderer4"
        FlatColumnHeaderRenderer4.PictureZoomEffect = False
        FlatColumnHeaderRenderer4.TextRotationAngle = 0.0R
        FlatColumnHeaderRenderer4.ZoomFactor = 1.0!
        '
        'FlatFilterBarHeaderRenderer4
        '
        FlatFilterBarHeaderRenderer4.Name = "FlatFilterBarHeaderRenderer4"
        FlatFilterBarHeaderRenderer4.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer4.TextRotationAngle = 0.0R
        FlatFilterBarHeaderRenderer4.ZoomFactor = 1.0!
        '
        'FlatRowHeaderRenderer4
        '
        FlatRowHeaderRenderer4.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatRowHeaderRenderer4.Name = "FlatRowHeaderRenderer4"
        FlatRowHeaderRenderer4.PictureZoomEffect = False
        FlatRowHeaderRenderer4.TextRotationAngle = 0.0R
        FlatRowHeaderRenderer4.ZoomFactor = 1.0!
        '
        'EnhancedColumnHeaderRenderer1
        '
        EnhancedColumnHeaderRenderer1.BackColor = System.Drawing.SystemColors.Control
        EnhancedColumnHeaderRenderer1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        EnhancedColumnHeaderRenderer1.ForeColor = System.Drawing.SystemColors.ControlText
        EnhancedColumnHeaderRenderer1.Name = "EnhancedColumnHeaderRenderer1"
        EnhancedColumnHeaderRenderer1.PictureZoomEffect = False
        EnhancedColumnHeaderRenderer1.RightToLeft = System.Windows.Forms.RightToLeft.No
        EnhancedColumnHeaderRenderer1.TextRotationAngle = 0.0R
        EnhancedColumnHeaderRenderer1.ZoomFactor = 1.0!
        '
        'EnhancedColumnHeaderRenderer2
        '
        EnhancedColumnHeaderRenderer2.BackColor = System.Drawing.SystemColors.Control
        EnhancedColumnHeaderRenderer2.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        EnhancedColumnHeaderRenderer2.ForeColor = System.Drawing.SystemColors.ControlText
        EnhancedColumnHeaderRenderer2.Name = "EnhancedColumnHeaderRenderer2"
        EnhancedColumnHeaderRenderer2.PictureZoomEffect = False
        EnhancedColumnHeaderRenderer2.RightToLeft = System.Windows.Forms.RightToLeft.No
        EnhancedColumnHeaderRenderer2.TextRotationAngle = 0.0R
        EnhancedColumnHeaderRenderer2.ZoomFactor = 1.0!
        '
        'EnhancedRowHeaderRenderer1
        '
        EnhancedRowHeaderRenderer1.BackColor = System.Drawing.SystemColors.Control
        EnhancedRowHeaderRenderer1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        EnhancedRowHeaderRenderer1.ForeColor = System.Drawing.SystemColors.ControlText
        EnhancedRowHeaderRenderer1.Name = "EnhancedRowHeaderRenderer1"
        EnhancedRowHeaderRenderer1.PictureZoomEffect = False
        EnhancedRowHeaderRenderer1.RightToLeft = System.Windows.Forms.RightToLeft.No
        EnhancedRowHeaderRenderer1.TextRotationAngle = 0.0R
        EnhancedRowHeaderRenderer1.ZoomFactor = 1.0!
        '
        'FlatColumnHeaderRenderer1
        '
        FlatColumnHeaderRenderer1.BackColor = System.Drawing.SystemColors.Control
        FlatColumnHeaderRenderer1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnHeaderRenderer1.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnHeaderRenderer1.Name = "FlatColumnHeaderRenderer1"
        FlatColumnHeaderRenderer1.PictureZoomEffect = False
        FlatColumnHeaderRenderer1.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnHeaderRenderer1.TextRotationAngle = 0.0R
        FlatColumnHeaderRenderer1.ZoomFactor = 1.0!
        '
        'FlatFilterBarHeaderRenderer1
        '
        FlatFilterBarHeaderRenderer1.BackColor = System.Drawing.SystemColors.Control
        FlatFilterBarHeaderRenderer1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatFilterBarHeaderRenderer1.ForeColor = System.Drawing.SystemColors.ControlText
        FlatFilterBarHeaderRenderer1.Name = "FlatFilterBarHeaderRenderer1"
        FlatFilterBarHeaderRenderer1.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer1.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatFilterBarHeaderRenderer1.TextRotationAngle = 0.0R
        FlatFilterBarHeaderRenderer1.ZoomFactor = 1.0!
        '
        'FlatColumnFooterRenderer1
        '
        FlatColumnFooterRenderer1.BackColor = System.Drawing.SystemColors.Control
        FlatColumnFooterRenderer1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnFooterRenderer1.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnFooterRenderer1.Name = "FlatColumnFooterRenderer1"
        FlatColumnFooterRenderer1.PictureZoomEffect = False
        FlatColumnFooterRenderer1.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnFooterRenderer1.TextRotationAngle = 0.0R
        FlatColumnFooterRenderer1.ZoomFactor = 1.0!
        '
        'FlatRowHeaderRenderer1
        '
        FlatRowHeaderRenderer1.BackColor = System.Drawing.SystemColors.Control
        FlatRowHeaderRenderer1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatRowHeaderRenderer1.ForeColor = System.Drawing.SystemColors.ControlText
        FlatRowHeaderRenderer1.Name = "FlatRowHeaderRenderer1"
        FlatRowHeaderRenderer1.PictureZoomEffect = False
        FlatRowHeaderRenderer1.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatRowHeaderRenderer1.TextRotationAngle = 0.0R
        FlatRowHeaderRenderer1.ZoomFactor = 1.0!
        '
        'FlatColumnFooterRenderer2
        '
        FlatColumnFooterRenderer2.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnFooterRenderer2.Name = "FlatColumnFooterRenderer2"
        FlatColumnFooterRenderer2.PictureZoomEffect = False
        FlatColumnFooterRenderer2.TextRotationAngle = 0.0R
        FlatColumnFooterRenderer2.ZoomFactor = 1.0!
        '
        'FlatColumnHeaderRenderer2
        '
        FlatColumnHeaderRenderer2.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnHeaderRenderer2.Name = "FlatColumnHeaderRenderer2"
        FlatColumnHeaderRenderer2.PictureZoomEffect = False
        FlatColumnHeaderRenderer2.TextRotationAngle = 0.0R
        FlatColumnHeaderRenderer2.ZoomFactor = 1.0!
        '
        'FlatFilterBarHeaderRenderer2
        '
        FlatFilterBarHeaderRenderer2.Name = "FlatFilterBarHeaderRenderer2"
        FlatFilterBarHeaderRenderer2.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer2.TextRotationAngle = 0.0R
        FlatFilterBarHeaderRenderer2.ZoomFactor = 1.0!
        '
        'FlatRowHeaderRenderer2
        '
        FlatRowHeaderRenderer2.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatRowHeaderRenderer2.Name = "FlatRowHeaderRenderer2"
        FlatRowHeaderRenderer2.PictureZoomEffect = False
        FlatRowHeaderRenderer2.TextRotationAngle = 0.0R
        FlatRowHeaderRenderer2.ZoomFactor = 1.0!
        '
        'EnhancedColumnHeaderRenderer5
        '
        EnhancedColumnHeaderRenderer5.BackColor = System.Drawing.SystemColors.Control
        EnhancedColumnHeaderRenderer5.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        EnhancedColumnHeaderRenderer5.ForeColor = System.Drawing.SystemColors.ControlText
        EnhancedColumnHeaderRenderer5.Name = "EnhancedColumnHeaderRenderer5"
        EnhancedColumnHeaderRenderer5.PictureZoomEffect = False
        EnhancedColumnHeaderRenderer5.RightToLeft = System.Windows.Forms.RightToLeft.No
        EnhancedColumnHeaderRenderer5.TextRotationAngle = 0.0R
        EnhancedColumnHeaderRenderer5.ZoomFactor = 1.0!
        '
        'EnhancedColumnHeaderRenderer6
        '
        EnhancedColumnHeaderRenderer6.BackColor = System.Drawing.SystemColors.Control
        EnhancedColumnHeaderRenderer6.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        EnhancedColumnHeaderRenderer6.ForeColor = System.Drawing.SystemColors.ControlText
        EnhancedColumnHeaderRenderer6.Name = "EnhancedColumnHeaderRenderer6"
        EnhancedColumnHeaderRenderer6.PictureZoomEffect = False
        EnhancedColumnHeaderRenderer6.RightToLeft = System.Windows.Forms.RightToLeft.No
        EnhancedColumnHeaderRenderer6.TextRotationAngle = 0.0R
        EnhancedColumnHeaderRenderer6.ZoomFactor = 1.0!
        '
        'EnhancedRowHeaderRenderer3
        '
        EnhancedRowHeaderRenderer3.BackColor = System.Drawing.SystemColors.Control
        EnhancedRowHeaderRenderer3.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        EnhancedRowHeaderRenderer3.ForeColor = System.Drawing.SystemColors.ControlText
        EnhancedRowHeaderRenderer3.Name = "EnhancedRowHeaderRenderer3"
        EnhancedRowHeaderRenderer3.PictureZoomEffect = False
        EnhancedRowHeaderRenderer3.RightToLeft = System.Windows.Forms.RightToLeft.No
        EnhancedRowHeaderRenderer3.TextRotationAngle = 0.0R
        EnhancedRowHeaderRenderer3.ZoomFactor = 1.0!
        '
        'FlatColumnHeaderRenderer5
        '
        FlatColumnHeaderRenderer5.BackColor = System.Drawing.SystemColors.Control
        FlatColumnHeaderRenderer5.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnHeaderRenderer5.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnHeaderRenderer5.Name = "FlatColumnHeaderRenderer5"
        FlatColumnHeaderRenderer5.PictureZoomEffect = False
        FlatColumnHeaderRenderer5.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnHeaderRenderer5.TextRotationAngle = 0.0R
        FlatColumnHeaderRenderer5.ZoomFactor = 1.0!
        '
        'FlatFilterBarHeaderRenderer5
        '
        FlatFilterBarHeaderRenderer5.BackColor = System.Drawing.SystemColors.Control
        FlatFilterBarHeaderRenderer5.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatFilterBarHeaderRenderer5.ForeColor = System.Drawing.SystemColors.ControlText
        FlatFilterBarHeaderRenderer5.Name = "FlatFilterBarHeaderRenderer5"
        FlatFilterBarHeaderRenderer5.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer5.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatFilterBarHeaderRenderer5.TextRotationAngle = 0.0R
        FlatFilterBarHeaderRenderer5.ZoomFactor = 1.0!
        '
        'FlatColumnFooterRenderer5
        '
        FlatColumnFooterRenderer5.BackColor = System.Drawing.SystemColors.Control
        FlatColumnFooterRenderer5.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnFooterRenderer5.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnFooterRenderer5.Name = "FlatColumnFooterRenderer5"
        FlatColumnFooterRenderer5.PictureZoomEffect = False
        FlatColumnFooterRenderer5.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnFooterRenderer5.TextRotationAngle = 0.0R
        FlatColumnFooterRenderer5.ZoomFactor = 1.0!
        '
        'FlatRowHeaderRenderer5
        '
        FlatRowHeaderRenderer5.BackColor = System.Drawing.SystemColors.Control
        FlatRowHeaderRenderer5.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatRowHeaderRenderer5.ForeColor = System.Drawing.SystemColors.ControlText
        FlatRowHeaderRenderer5.Name = "FlatRowHeaderRenderer5"
        FlatRowHeaderRenderer5.PictureZoomEffect = False
        FlatRowHeaderRenderer5.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatRowHeaderRenderer5.TextRotationAngle = 0.0R
        FlatRowHeaderRenderer5.ZoomFactor = 1.0!
        '
        'FlatColumnFooterRenderer6
        '
        FlatColumnFooterRenderer6.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnFooterRenderer6.Name = "FlatColumnFooterRenderer6"
        FlatColumnFooterRenderer6.PictureZoomEffect = False
        FlatColumnFooterRenderer6.TextRotationAngle = 0.0R
        FlatColumnFooterRenderer6.ZoomFactor = 1.0!
        '
        'FlatColumnHeaderRenderer6
        '
        FlatColumnHeaderRenderer6.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnHeaderRenderer6.Name = "FlatColumnHeaderRenderer6"
        FlatColumnHeaderRenderer6.PictureZoomEffect = False
        FlatColumnHeaderRenderer6.TextRotationAngle = 0.0R
        FlatColumnHeaderRenderer6.ZoomFactor = 1.0!
        '
        'FlatFilterBarHeaderRenderer6
        '
        FlatFilterBarHeaderRenderer6.Name = "FlatFilterBarHeaderRenderer6"
        FlatFilterBarHeaderRenderer6.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer6.TextRotationAngle = 0.0R
        FlatFilterBarHeaderRenderer6.ZoomFactor = 1.0!
        '
        'FlatRowHeaderRenderer6
        '
        FlatRowHeaderRenderer6.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatRowHeaderRenderer6.Name = "FlatRowHeaderRenderer6"
        FlatRowHeaderRenderer6.PictureZoomEffect = False
        FlatRowHeaderRenderer6.TextRotationAngle = 0.0R
        FlatRowHeaderRenderer6.ZoomFactor = 1.0!
        '
        'dtpSymd
        '
        Me.dtpSymd.AllowEmptyState = False
        Me.dtpSymd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.dtpSymd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtpSymd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.dtpSymd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtpSymd.ButtonDropDown.Visible = True
        Me.dtpSymd.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.dtpSymd.IsPopupCalendarOpen = False
        Me.dtpSymd.Location = New System.Drawing.Point(695, 6)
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
        Me.dtpSymd.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2016
        Me.dtpSymd.TabIndex = 295
        Me.dtpSymd.Value = New Date(2018, 3, 27, 20, 4, 53, 278)
        '
        'dtpEymd
        '
        Me.dtpEymd.AllowEmptyState = False
        Me.dtpEymd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.dtpEymd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtpEymd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.dtpEymd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtpEymd.ButtonDropDown.Visible = True
        Me.dtpEymd.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.dtpEymd.IsPopupCalendarOpen = False
        Me.dtpEymd.Location = New System.Drawing.Point(811, 6)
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
        Me.dtpEymd.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2016
        Me.dtpEymd.TabIndex = 296
        Me.dtpEymd.Value = New Date(2018, 3, 27, 20, 4, 53, 307)
        '
        'pnlTop
        '
        Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2016
        Me.pnlTop.Controls.Add(Me.btnSearch)
        Me.pnlTop.Controls.Add(Me.btnPrint)
        Me.pnlTop.Controls.Add(Me.dtpSymd)
        Me.pnlTop.Controls.Add(Me.dtpEymd)
        Me.pnlTop.Controls.Add(Me.LabelX1)
        Me.pnlTop.Controls.Add(Me.btnExcel)
        Me.pnlTop.Controls.Add(Me.btnExit)
        Me.pnlTop.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1230, 33)
        Me.pnlTop.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlTop.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.pnlTop.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlTop.Style.Font = New System.Drawing.Font("돋움", 14.25!, System.Drawing.FontStyle.Bold)
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 300
        '
        'btnSearch
        '
        Me.btnSearch.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSearch.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSearch.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSearch.Location = New System.Drawing.Point(930, 0)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 33)
        Me.btnSearch.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2016
        Me.btnSearch.Symbol = Global.Microsoft.VisualBasic.ChrW(61442)
        Me.btnSearch.SymbolSize = 15.0!
        Me.btnSearch.TabIndex = 298
        Me.btnSearch.Text = "조회"
        '
        'btnPrint
        '
        Me.btnPrint.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnPrint.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnPrint.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnPrint.Location = New System.Drawing.Point(1005, 0)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 33)
        Me.btnPrint.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2016
        Me.btnPrint.Symbol = Global.Microsoft.VisualBasic.ChrW(61462)
        Me.btnPrint.SymbolSize = 15.0!
        Me.btnPrint.TabIndex = 297
        Me.btnPrint.Text = "출력"
        '
        'LabelX1
        '
        Me.LabelX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX1.AutoSize = True
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(618, 8)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(79, 18)
        Me.LabelX1.Symbol = Global.Microsoft.VisualBasic.ChrW(61658)
        Me.LabelX1.SymbolSize = 10.0!
        Me.LabelX1.TabIndex = 280
        Me.LabelX1.Text = "조제기간"
        '
        'btnExcel
        '
        Me.btnExcel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExcel.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnExcel.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExcel.Location = New System.Drawing.Point(1080, 0)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Size = New System.Drawing.Size(75, 33)
        Me.btnExcel.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2016
        Me.btnExcel.Symbol = Global.Microsoft.VisualBasic.ChrW(61462)
        Me.btnExcel.SymbolSize = 15.0!
        Me.btnExcel.TabIndex = 278
        Me.btnExcel.Text = "엑셀"
        '
        'btnExit
        '
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExit.Location = New System.Drawing.Point(1155, 0)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 33)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2016
        Me.btnExit.Symbol = Global.Microsoft.VisualBasic.ChrW(61457)
        Me.btnExit.SymbolColor = System.Drawing.Color.DarkRed
        Me.btnExit.SymbolSize = 15.0!
        Me.btnExit.TabIndex = 64
        Me.btnExit.Text = "종료(&X)"
        '
        'sprCompare
        '
        Me.sprCompare.AccessibleDescription = "sprCompare, Sheet1, Row 0, Column 0, "
        Me.sprCompare.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprCompare.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprCompare.FocusRenderer = FlatFocusIndicatorRenderer1
        Me.sprCompare.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprCompare.HorizontalScrollBar.Name = ""
        Flatscrollbarrenderer8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprCompare.HorizontalScrollBar.Renderer = Flatscrollbarrenderer8
        Me.sprCompare.HorizontalScrollBar.TabIndex = 381
        Me.sprCompare.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        Me.sprCompare.Location = New System.Drawing.Point(0, 33)
        Me.sprCompare.Name = "sprCompare"
        NamedStyle1.BackColor = System.Drawing.Color.White
        NamedStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle1.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle1.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle1.Renderer = FlatCornerHeaderRenderer1
        NamedStyle1.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle1.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(233, Byte), Integer))
        NamedStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle2.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle2.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle2.Renderer = EnhancedColumnHeaderRenderer5
        NamedStyle2.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle2.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(233, Byte), Integer))
        FilterBarCellType1.FormatString = ""
        NamedStyle3.CellType = FilterBarCellType1
        NamedStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle3.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle3.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle3.Renderer = FilterBarCellType1
        NamedStyle3.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle3.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(233, Byte), Integer))
        NamedStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle4.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle4.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle4.Renderer = EnhancedColumnHeaderRenderer6
        NamedStyle4.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle4.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(247, Byte), Integer))
        NamedStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle5.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle5.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle5.Renderer = EnhancedRowHeaderRenderer3
        NamedStyle5.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle5.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(233, Byte), Integer))
        NamedStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle6.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle6.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle6.Renderer = EnhancedCornerRenderer1
        NamedStyle6.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle6.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle7.BackColor = System.Drawing.Color.White
        NamedStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle7.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle7.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle7.Renderer = FlatCornerFooterRenderer1
        NamedStyle7.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle7.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle8.BackColor = System.Drawing.Color.White
        NamedStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle8.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle8.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle8.Renderer = FlatColumnHeaderRenderer6
        NamedStyle8.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle8.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle9.BackColor = System.Drawing.Color.White
        FilterBarCellType2.FormatString = ""
        NamedStyle9.CellType = FilterBarCellType2
        NamedStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle9.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle9.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle9.Renderer = FilterBarCellType2
        NamedStyle9.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle9.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle10.BackColor = System.Drawing.Color.White
        NamedStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle10.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle10.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle10.Renderer = FlatFilterBarHeaderRenderer6
        NamedStyle10.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle10.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle11.BackColor = System.Drawing.Color.White
        NamedStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle11.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle11.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle11.Renderer = FlatColumnFooterRenderer6
        NamedStyle11.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle11.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle12.BackColor = System.Drawing.Color.White
        NamedStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle12.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle12.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle12.Renderer = FlatRowHeaderRenderer6
        NamedStyle12.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle12.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(242, Byte), Integer))
        NamedStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle13.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle13.Locked = False
        NamedStyle13.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle13.NoteStyle = FarPoint.Win.Spread.NoteStyle.StickyNote
        NamedStyle13.Renderer = FlatCornerHeaderRenderer2
        NamedStyle13.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle13.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle14.BackColor = System.Drawing.SystemColors.Window
        NamedStyle14.CellType = GeneralCellType1
        NamedStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        NamedStyle14.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle14.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle14.Renderer = GeneralCellType1
        NamedStyle14.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        NamedStyle14.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprCompare.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {NamedStyle1, NamedStyle2, NamedStyle3, NamedStyle4, NamedStyle5, NamedStyle6, NamedStyle7, NamedStyle8, NamedStyle9, NamedStyle10, NamedStyle11, NamedStyle12, NamedStyle13, NamedStyle14})
        Me.sprCompare.PaintSelectionHeader = False
        Me.sprCompare.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprCompare_Sheet1})
        Me.sprCompare.Size = New System.Drawing.Size(1230, 614)
        SpreadSkin1.ColumnFooterDefaultStyle = NamedStyle11
        SpreadSkin1.ColumnHeaderDefaultStyle = NamedStyle8
        SpreadSkin1.CornerDefaultStyle = NamedStyle13
        SpreadSkin1.DefaultStyle = NamedStyle14
        SpreadSkin1.FilterBarDefaultStyle = NamedStyle9
        SpreadSkin1.FilterBarHeaderDefaultStyle = NamedStyle10
        SpreadSkin1.FocusRenderer = FlatFocusIndicatorRenderer1
        FlatInterfaceRenderer1.ArrowColorDisabled = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(87, Byte), Integer))
        FlatInterfaceRenderer1.ArrowColorEnabled = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatInterfaceRenderer1.SplitBarBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        SpreadSkin1.InterfaceRenderer = FlatInterfaceRenderer1
        SpreadSkin1.Name = "CustomSkin2"
        SpreadSkin1.RowHeaderDefaultStyle = NamedStyle12
        Flatscrollbarrenderer12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        SpreadSkin1.ScrollBarRenderer = Flatscrollbarrenderer12
        SpreadSkin1.SelectionRenderer = New FarPoint.Win.Spread.FlatSelectionRenderer()
        StatusBarSkin1.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(70, Byte), Integer))
        StatusBarSkin1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        StatusBarSkin1.ForeColor = System.Drawing.Color.White
        StatusBarSkin1.Name = "Office2016White"
        StatusBarSkin1.ZoomButtonHoverColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(103, Byte), Integer))
        StatusBarSkin1.ZoomSliderColor = System.Drawing.Color.White
        StatusBarSkin1.ZoomSliderHoverColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(103, Byte), Integer))
        StatusBarSkin1.ZoomSliderTrackColor = System.Drawing.Color.White
        SpreadSkin1.StatusBarSkin = StatusBarSkin1
        Me.sprCompare.Skin = SpreadSkin1
        Me.sprCompare.TabIndex = 301
        Me.sprCompare.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprCompare.VerticalScrollBar.Name = ""
        Flatscrollbarrenderer13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprCompare.VerticalScrollBar.Renderer = Flatscrollbarrenderer13
        Me.sprCompare.VerticalScrollBar.TabIndex = 382
        '
        'sprCompare_Sheet1
        '
        Me.sprCompare_Sheet1.Reset()
        Me.sprCompare_Sheet1.SheetName = "Sheet1"
        Me.sprCompare_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprCompare_Sheet1.ColumnCount = 10
        Me.sprCompare_Sheet1.ColumnHeader.RowCount = 2
        Me.sprCompare_Sheet1.RowCount = 1
        Me.sprCompare_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprCompare_Sheet1.ColumnFooter.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprCompare_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprCompare_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(0, 0).BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(0, 0).RowSpan = 2
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "사용자보고식별번호"
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(0, 1).BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(0, 1).RowSpan = 2
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "처방전발급번호"
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(0, 2).BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(0, 2).RowSpan = 2
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "조제일자"
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(0, 3).BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(0, 3).RowSpan = 2
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "차트번호"
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(0, 4).BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(0, 4).RowSpan = 2
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "수진자명"
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(0, 5).BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(0, 5).ColumnSpan = 2
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(0, 5).Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(0, 5).ForeColor = System.Drawing.Color.Black
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "조제 정보"
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(0, 7).BackColor = System.Drawing.SystemColors.Highlight
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(0, 7).ColumnSpan = 2
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(0, 7).Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(0, 7).ForeColor = System.Drawing.Color.White
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "보고 정보"
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(0, 9).BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(0, 9).RowSpan = 2
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "일치" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "여부"
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(1, 5).BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(1, 5).ForeColor = System.Drawing.Color.Black
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(1, 5).Value = "약수가명칭"
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(1, 6).BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(1, 6).ForeColor = System.Drawing.Color.Black
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(1, 6).Value = "사용량"
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(1, 7).BackColor = System.Drawing.SystemColors.Highlight
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(1, 7).ForeColor = System.Drawing.Color.White
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(1, 7).Value = "제품명"
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(1, 8).BackColor = System.Drawing.SystemColors.Highlight
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(1, 8).ForeColor = System.Drawing.Color.White
        Me.sprCompare_Sheet1.ColumnHeader.Cells.Get(1, 8).Value = "사용량"
        Me.sprCompare_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprCompare_Sheet1.ColumnHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprCompare_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprCompare_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        TextCellType1.ReadOnly = True
        Me.sprCompare_Sheet1.Columns.Get(0).CellType = TextCellType1
        Me.sprCompare_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCompare_Sheet1.Columns.Get(0).Tag = "사용자보고식별번호"
        Me.sprCompare_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCompare_Sheet1.Columns.Get(0).Width = 170.0!
        TextCellType2.ReadOnly = True
        Me.sprCompare_Sheet1.Columns.Get(1).CellType = TextCellType2
        Me.sprCompare_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCompare_Sheet1.Columns.Get(1).Tag = "처방전발급번호"
        Me.sprCompare_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCompare_Sheet1.Columns.Get(1).Width = 100.0!
        TextCellType3.ReadOnly = True
        Me.sprCompare_Sheet1.Columns.Get(2).CellType = TextCellType3
        Me.sprCompare_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCompare_Sheet1.Columns.Get(2).Tag = "조제일자"
        Me.sprCompare_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCompare_Sheet1.Columns.Get(2).Width = 75.0!
        TextCellType4.ReadOnly = True
        Me.sprCompare_Sheet1.Columns.Get(3).CellType = TextCellType4
        Me.sprCompare_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCompare_Sheet1.Columns.Get(3).Tag = "차트번호"
        Me.sprCompare_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCompare_Sheet1.Columns.Get(3).Width = 64.0!
        TextCellType5.ReadOnly = True
        Me.sprCompare_Sheet1.Columns.Get(4).CellType = TextCellType5
        Me.sprCompare_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprCompare_Sheet1.Columns.Get(4).Tag = "수진자명"
        Me.sprCompare_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCompare_Sheet1.Columns.Get(4).Width = 64.0!
        TextCellType6.ReadOnly = True
        Me.sprCompare_Sheet1.Columns.Get(5).CellType = TextCellType6
        Me.sprCompare_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprCompare_Sheet1.Columns.Get(5).Label = "약수가명칭"
        Me.sprCompare_Sheet1.Columns.Get(5).Locked = False
        Me.sprCompare_Sheet1.Columns.Get(5).Tag = "약수가명칭"
        Me.sprCompare_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCompare_Sheet1.Columns.Get(5).Width = 280.0!
        Me.sprCompare_Sheet1.Columns.Get(6).Border = ComplexBorder1
        TextCellType7.ReadOnly = True
        Me.sprCompare_Sheet1.Columns.Get(6).CellType = TextCellType7
        Me.sprCompare_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprCompare_Sheet1.Columns.Get(6).Label = "사용량"
        Me.sprCompare_Sheet1.Columns.Get(6).Locked = False
        Me.sprCompare_Sheet1.Columns.Get(6).Tag = "조제사용량"
        Me.sprCompare_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCompare_Sheet1.Columns.Get(6).Width = 55.0!
        TextCellType8.ReadOnly = True
        Me.sprCompare_Sheet1.Columns.Get(7).CellType = TextCellType8
        Me.sprCompare_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprCompare_Sheet1.Columns.Get(7).Label = "제품명"
        Me.sprCompare_Sheet1.Columns.Get(7).Locked = False
        Me.sprCompare_Sheet1.Columns.Get(7).Tag = "제품명"
        Me.sprCompare_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCompare_Sheet1.Columns.Get(7).Width = 280.0!
        TextCellType9.ReadOnly = True
        Me.sprCompare_Sheet1.Columns.Get(8).CellType = TextCellType9
        Me.sprCompare_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprCompare_Sheet1.Columns.Get(8).Label = "사용량"
        Me.sprCompare_Sheet1.Columns.Get(8).Locked = False
        Me.sprCompare_Sheet1.Columns.Get(8).Tag = "보고사용량"
        Me.sprCompare_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCompare_Sheet1.Columns.Get(8).Width = 55.0!
        TextCellType10.ReadOnly = True
        Me.sprCompare_Sheet1.Columns.Get(9).CellType = TextCellType10
        Me.sprCompare_Sheet1.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCompare_Sheet1.Columns.Get(9).Locked = False
        Me.sprCompare_Sheet1.Columns.Get(9).Tag = "일치여부"
        Me.sprCompare_Sheet1.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCompare_Sheet1.Columns.Get(9).Width = 32.0!
        Me.sprCompare_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprCompare_Sheet1.FilterBar.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprCompare_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprCompare_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprCompare_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprCompare_Sheet1.FilterBarHeaderStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprCompare_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprCompare_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprCompare_Sheet1.GrayAreaBackColor = System.Drawing.Color.White
        Me.sprCompare_Sheet1.HorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None)
        Me.sprCompare_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.ExtendedSelect
        Me.sprCompare_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprCompare_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprCompare_Sheet1.RowHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprCompare_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprCompare_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprCompare_Sheet1.SelectionPolicy = FarPoint.Win.Spread.Model.SelectionPolicy.MultiRange
        Me.sprCompare_Sheet1.SelectionUnit = FarPoint.Win.Spread.Model.SelectionUnit.Row
        Me.sprCompare_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprCompare_Sheet1.SheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprCompare_Sheet1.SheetCornerStyle.Parent = "Style1"
        Me.sprCompare_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprCompare_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'frmJoje_Compare
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1230, 647)
        Me.Controls.Add(Me.sprCompare)
        Me.Controls.Add(Me.pnlTop)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmJoje_Compare"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "일자별 보고사용량 비교"
        CType(Me.dtpSymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpEymd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        CType(Me.sprCompare, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprCompare_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtpSymd As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents dtpEymd As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents pnlTop As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnExcel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents sprCompare As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprCompare_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents btnSearch As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnPrint As DevComponents.DotNetBar.ButtonX
End Class
