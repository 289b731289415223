Partial Class DrugProductForm
    Inherits DevComponents.DotNetBar.OfficeForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim BaseHeaderFlatStyleRenderer1 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim FlatColumnHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim FlatFilterBarHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatRowHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim FlatColumnHeaderRenderer2 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim FlatFilterBarHeaderRenderer2 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatColumnFooterRenderer1 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim FlatRowHeaderRenderer2 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim BaseHeaderFlatStyleRenderer2 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim FlatColumnHeaderRenderer3 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim FlatFilterBarHeaderRenderer3 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatRowHeaderRenderer3 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim BaseHeaderFlatStyleRenderer3 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim FlatColumnHeaderRenderer4 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim FlatFilterBarHeaderRenderer4 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatRowHeaderRenderer4 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim FlatColumnHeaderRenderer5 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim FlatFilterBarHeaderRenderer5 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatColumnFooterRenderer2 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim FlatRowHeaderRenderer5 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim BaseHeaderFlatStyleRenderer4 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim FlatColumnHeaderRenderer6 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim FlatFilterBarHeaderRenderer6 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatRowHeaderRenderer6 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim FlatColumnHeaderRenderer7 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim FlatFilterBarHeaderRenderer7 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatColumnFooterRenderer3 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim FlatRowHeaderRenderer7 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim BaseHeaderFlatStyleRenderer5 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim FlatColumnHeaderRenderer8 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim FlatFilterBarHeaderRenderer8 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatRowHeaderRenderer8 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim FlatColumnHeaderRenderer9 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim FlatFilterBarHeaderRenderer9 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatColumnFooterRenderer4 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim FlatRowHeaderRenderer9 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim BaseHeaderFlatStyleRenderer6 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim FlatColumnHeaderRenderer10 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim FlatFilterBarHeaderRenderer10 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatRowHeaderRenderer10 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim FlatColumnHeaderRenderer11 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim FlatFilterBarHeaderRenderer11 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatColumnFooterRenderer5 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim FlatRowHeaderRenderer11 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim BaseHeaderFlatStyleRenderer7 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim FlatColumnHeaderRenderer12 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim FlatFilterBarHeaderRenderer12 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatRowHeaderRenderer12 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim FlatColumnHeaderRenderer13 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim FlatFilterBarHeaderRenderer13 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatColumnFooterRenderer6 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim FlatRowHeaderRenderer13 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim BaseHeaderFlatStyleRenderer8 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim FlatColumnHeaderRenderer14 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim FlatFilterBarHeaderRenderer14 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatRowHeaderRenderer14 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim FlatColumnHeaderRenderer15 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim FlatFilterBarHeaderRenderer15 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatColumnFooterRenderer7 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim FlatRowHeaderRenderer15 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim BaseHeaderFlatStyleRenderer9 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim FlatColumnHeaderRenderer16 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim FlatFilterBarHeaderRenderer16 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatRowHeaderRenderer16 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim FlatColumnHeaderRenderer17 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim FlatFilterBarHeaderRenderer17 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatColumnFooterRenderer8 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim FlatRowHeaderRenderer17 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim BaseHeaderFlatStyleRenderer10 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim FlatColumnHeaderRenderer18 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim FlatFilterBarHeaderRenderer18 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatRowHeaderRenderer18 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim FlatColumnHeaderRenderer19 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim FlatFilterBarHeaderRenderer19 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatColumnFooterRenderer9 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim FlatRowHeaderRenderer19 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim BaseHeaderFlatStyleRenderer11 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim FlatColumnHeaderRenderer20 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim FlatFilterBarHeaderRenderer20 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatRowHeaderRenderer20 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim FlatFocusIndicatorRenderer1 As FarPoint.Win.Spread.FlatFocusIndicatorRenderer = New FarPoint.Win.Spread.FlatFocusIndicatorRenderer(1, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.White)
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim NamedStyle1 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderFlatOffice2016White")
        Dim NamedStyle2 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarFlatOffice2016White")
        Dim FilterBarCellType1 As FarPoint.Win.Spread.CellType.FilterBarCellType = New FarPoint.Win.Spread.CellType.FilterBarCellType()
        Dim NamedStyle3 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarHeaderFlatOffice2016White")
        Dim NamedStyle4 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnFooterFlatOffice2016White")
        Dim NamedStyle5 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderFlatOffice2016White")
        Dim NamedStyle6 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerHeaderFlatOffice2016White")
        Dim FlatCornerHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer()
        Dim NamedStyle7 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim GeneralCellType1 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Dim SpreadSkin1 As FarPoint.Win.Spread.SpreadSkin = New FarPoint.Win.Spread.SpreadSkin()
        Dim FlatInterfaceRenderer1 As FarPoint.Win.Spread.FlatInterfaceRenderer = New FarPoint.Win.Spread.FlatInterfaceRenderer()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim StatusBarSkin1 As FarPoint.Win.Spread.StatusBarSkin = New FarPoint.Win.Spread.StatusBarSkin()
        Dim FlatScrollBarRenderer3 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatFocusIndicatorRenderer2 As FarPoint.Win.Spread.FlatFocusIndicatorRenderer = New FarPoint.Win.Spread.FlatFocusIndicatorRenderer(1, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.White)
        Dim FlatScrollBarRenderer4 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim NamedStyle8 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerFooterFlatOffice2016White")
        Dim FlatCornerFooterRenderer1 As FarPoint.Win.Spread.CellType.FlatCornerFooterRenderer = New FarPoint.Win.Spread.CellType.FlatCornerFooterRenderer()
        Dim NamedStyle9 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderFlatOffice2016White")
        Dim FlatColumnHeaderRenderer21 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim NamedStyle10 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarFlatOffice2016White")
        Dim FilterBarCellType2 As FarPoint.Win.Spread.CellType.FilterBarCellType = New FarPoint.Win.Spread.CellType.FilterBarCellType()
        Dim NamedStyle11 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarHeaderFlatOffice2016White")
        Dim FlatFilterBarHeaderRenderer21 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim NamedStyle12 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnFooterFlatOffice2016White")
        Dim FlatColumnFooterRenderer10 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim NamedStyle13 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderFlatOffice2016White")
        Dim FlatRowHeaderRenderer21 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim NamedStyle14 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerHeaderFlatOffice2016White")
        Dim FlatCornerHeaderRenderer2 As FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer()
        Dim NamedStyle15 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim GeneralCellType2 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Dim SpreadSkin2 As FarPoint.Win.Spread.SpreadSkin = New FarPoint.Win.Spread.SpreadSkin()
        Dim NamedStyle16 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnFooterFlatOffice2016White")
        Dim FlatColumnFooterRenderer11 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim NamedStyle17 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderFlatOffice2016White")
        Dim FlatColumnHeaderRenderer22 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim NamedStyle18 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerHeaderFlatOffice2016White")
        Dim FlatCornerHeaderRenderer3 As FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer()
        Dim NamedStyle19 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim GeneralCellType3 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Dim NamedStyle20 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarFlatOffice2016White")
        Dim FilterBarCellType3 As FarPoint.Win.Spread.CellType.FilterBarCellType = New FarPoint.Win.Spread.CellType.FilterBarCellType()
        Dim NamedStyle21 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarHeaderFlatOffice2016White")
        Dim FlatFilterBarHeaderRenderer22 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatInterfaceRenderer2 As FarPoint.Win.Spread.FlatInterfaceRenderer = New FarPoint.Win.Spread.FlatInterfaceRenderer()
        Dim NamedStyle22 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderFlatOffice2016White")
        Dim FlatRowHeaderRenderer22 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim FlatScrollBarRenderer5 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim StatusBarSkin2 As FarPoint.Win.Spread.StatusBarSkin = New FarPoint.Win.Spread.StatusBarSkin()
        Dim FlatScrollBarRenderer6 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DrugProductForm))
        Me.sprList2 = New FarPoint.Win.Spread.FpSpread()
        Me.sprList2_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.sprList = New FarPoint.Win.Spread.FpSpread()
        Me.sprList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtUserNo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.txtSuname = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtMyung = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtJejoNO = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtilno = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.optBogoYmd = New System.Windows.Forms.RadioButton()
        Me.dtpSymd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.dtpEymd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.txtCode = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.optYmd = New System.Windows.Forms.RadioButton()
        Me.txtBogoCompany = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.cmbBogoState = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.btnSearch = New DevComponents.DotNetBar.ButtonX()
        Me.cmbBogoYuhyung = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.txtName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        CType(Me.sprList2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprList2_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.dtpSymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpEymd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        Me.SuspendLayout()
        '
        'BaseHeaderFlatStyleRenderer1
        '
        BaseHeaderFlatStyleRenderer1.ActiveFontStyle = System.Drawing.FontStyle.Regular
        BaseHeaderFlatStyleRenderer1.Name = "FlatColumnFooterRenderer2"
        BaseHeaderFlatStyleRenderer1.PictureZoomEffect = False
        BaseHeaderFlatStyleRenderer1.TextRotationAngle = 0R
        BaseHeaderFlatStyleRenderer1.ZoomFactor = 1.0!
        '
        'FlatColumnHeaderRenderer1
        '
        FlatColumnHeaderRenderer1.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnHeaderRenderer1.Name = "FlatColumnHeaderRenderer2"
        FlatColumnHeaderRenderer1.PictureZoomEffect = False
        FlatColumnHeaderRenderer1.TextRotationAngle = 0R
        FlatColumnHeaderRenderer1.ZoomFactor = 1.0!
        '
        'FlatFilterBarHeaderRenderer1
        '
        FlatFilterBarHeaderRenderer1.Name = "FlatFilterBarHeaderRenderer2"
        FlatFilterBarHeaderRenderer1.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer1.TextRotationAngle = 0R
        FlatFilterBarHeaderRenderer1.ZoomFactor = 1.0!
        '
        'FlatRowHeaderRenderer1
        '
        FlatRowHeaderRenderer1.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatRowHeaderRenderer1.Name = "FlatRowHeaderRenderer2"
        FlatRowHeaderRenderer1.PictureZoomEffect = False
        FlatRowHeaderRenderer1.TextRotationAngle = 0R
        FlatRowHeaderRenderer1.ZoomFactor = 1.0!
        '
        'FlatColumnHeaderRenderer2
        '
        FlatColumnHeaderRenderer2.BackColor = System.Drawing.SystemColors.Control
        FlatColumnHeaderRenderer2.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnHeaderRenderer2.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnHeaderRenderer2.Name = "FlatColumnHeaderRenderer1"
        FlatColumnHeaderRenderer2.PictureZoomEffect = False
        FlatColumnHeaderRenderer2.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnHeaderRenderer2.TextRotationAngle = 0R
        FlatColumnHeaderRenderer2.ZoomFactor = 1.0!
        '
        'FlatFilterBarHeaderRenderer2
        '
        FlatFilterBarHeaderRenderer2.BackColor = System.Drawing.SystemColors.Control
        FlatFilterBarHeaderRenderer2.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatFilterBarHeaderRenderer2.ForeColor = System.Drawing.SystemColors.ControlText
        FlatFilterBarHeaderRenderer2.Name = "FlatFilterBarHeaderRenderer1"
        FlatFilterBarHeaderRenderer2.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer2.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatFilterBarHeaderRenderer2.TextRotationAngle = 0R
        FlatFilterBarHeaderRenderer2.ZoomFactor = 1.0!
        '
        'FlatColumnFooterRenderer1
        '
        FlatColumnFooterRenderer1.BackColor = System.Drawing.SystemColors.Control
        FlatColumnFooterRenderer1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnFooterRenderer1.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnFooterRenderer1.Name = "FlatColumnFooterRenderer1"
        FlatColumnFooterRenderer1.PictureZoomEffect = False
        FlatColumnFooterRenderer1.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnFooterRenderer1.TextRotationAngle = 0R
        FlatColumnFooterRenderer1.ZoomFactor = 1.0!
        '
        'FlatRowHeaderRenderer2
        '
        FlatRowHeaderRenderer2.BackColor = System.Drawing.SystemColors.Control
        FlatRowHeaderRenderer2.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatRowHeaderRenderer2.ForeColor = System.Drawing.SystemColors.ControlText
        FlatRowHeaderRenderer2.Name = "FlatRowHeaderRenderer1"
        FlatRowHeaderRenderer2.PictureZoomEffect = False
        FlatRowHeaderRenderer2.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatRowHeaderRenderer2.TextRotationAngle = 0R
        FlatRowHeaderRenderer2.ZoomFactor = 1.0!
        '
        'BaseHeaderFlatStyleRenderer2
        '
        BaseHeaderFlatStyleRenderer2.ActiveFontStyle = System.Drawing.FontStyle.Regular
        BaseHeaderFlatStyleRenderer2.Name = "FlatColumnFooterRenderer3"
        BaseHeaderFlatStyleRenderer2.PictureZoomEffect = False
        BaseHeaderFlatStyleRenderer2.TextRotationAngle = 0R
        BaseHeaderFlatStyleRenderer2.ZoomFactor = 1.0!
        '
        'FlatColumnHeaderRenderer3
        '
        FlatColumnHeaderRenderer3.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnHeaderRenderer3.Name = "FlatColumnHeaderRenderer3"
        FlatColumnHeaderRenderer3.PictureZoomEffect = False
        FlatColumnHeaderRenderer3.TextRotationAngle = 0R
        FlatColumnHeaderRenderer3.ZoomFactor = 1.0!
        '
        'FlatFilterBarHeaderRenderer3
        '
        FlatFilterBarHeaderRenderer3.Name = "FlatFilterBarHeaderRenderer3"
        FlatFilterBarHeaderRenderer3.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer3.TextRotationAngle = 0R
        FlatFilterBarHeaderRenderer3.ZoomFactor = 1.0!
        '
        'FlatRowHeaderRenderer3
        '
        FlatRowHeaderRenderer3.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatRowHeaderRenderer3.Name = "FlatRowHeaderRenderer3"
        FlatRowHeaderRenderer3.PictureZoomEffect = False
        FlatRowHeaderRenderer3.TextRotationAngle = 0R
        FlatRowHeaderRenderer3.ZoomFactor = 1.0!
        '
        'BaseHeaderFlatStyleRenderer3
        '
        BaseHeaderFlatStyleRenderer3.ActiveFontStyle = System.Drawing.FontStyle.Regular
        BaseHeaderFlatStyleRenderer3.Name = "FlatColumnFooterRenderer4"
        BaseHeaderFlatStyleRenderer3.PictureZoomEffect = False
        BaseHeaderFlatStyleRenderer3.TextRotationAngle = 0R
        BaseHeaderFlatStyleRenderer3.ZoomFactor = 1.0!
        '
        'FlatColumnHeaderRenderer4
        '
        FlatColumnHeaderRenderer4.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnHeaderRenderer4.Name = "FlatColumnHeaderRenderer4"
        FlatColumnHeaderRenderer4.PictureZoomEffect = False
        FlatColumnHeaderRenderer4.TextRotationAngle = 0R
        FlatColumnHeaderRenderer4.ZoomFactor = 1.0!
        '
        'FlatFilterBarHeaderRenderer4
        '
        FlatFilterBarHeaderRenderer4.Name = "FlatFilterBarHeaderRenderer4"
        FlatFilterBarHeaderRenderer4.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer4.TextRotationAngle = 0R
        FlatFilterBarHeaderRenderer4.ZoomFactor = 1.0!
        '
        'FlatRowHeaderRenderer4
        '
        FlatRowHeaderRenderer4.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatRowHeaderRenderer4.Name = "FlatRowHeaderRenderer4"
        FlatRowHeaderRenderer4.PictureZoomEffect = False
        FlatRowHeaderRenderer4.TextRotationAngle = 0R
        FlatRowHeaderRenderer4.ZoomFactor = 1.0!
        '
        'FlatColumnHeaderRenderer5
        '
        FlatColumnHeaderRenderer5.BackColor = System.Drawing.SystemColors.Control
        FlatColumnHeaderRenderer5.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnHeaderRenderer5.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnHeaderRenderer5.Name = "FlatColumnHeaderRenderer5"
        FlatColumnHeaderRenderer5.PictureZoomEffect = False
        FlatColumnHeaderRenderer5.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnHeaderRenderer5.TextRotationAngle = 0R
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
        FlatFilterBarHeaderRenderer5.TextRotationAngle = 0R
        FlatFilterBarHeaderRenderer5.ZoomFactor = 1.0!
        '
        'FlatColumnFooterRenderer2
        '
        FlatColumnFooterRenderer2.BackColor = System.Drawing.SystemColors.Control
        FlatColumnFooterRenderer2.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnFooterRenderer2.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnFooterRenderer2.Name = "FlatColumnFooterRenderer5"
        FlatColumnFooterRenderer2.PictureZoomEffect = False
        FlatColumnFooterRenderer2.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnFooterRenderer2.TextRotationAngle = 0R
        FlatColumnFooterRenderer2.ZoomFactor = 1.0!
        '
        'FlatRowHeaderRenderer5
        '
        FlatRowHeaderRenderer5.BackColor = System.Drawing.SystemColors.Control
        FlatRowHeaderRenderer5.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatRowHeaderRenderer5.ForeColor = System.Drawing.SystemColors.ControlText
        FlatRowHeaderRenderer5.Name = "FlatRowHeaderRenderer5"
        FlatRowHeaderRenderer5.PictureZoomEffect = False
        FlatRowHeaderRenderer5.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatRowHeaderRenderer5.TextRotationAngle = 0R
        FlatRowHeaderRenderer5.ZoomFactor = 1.0!
        '
        'BaseHeaderFlatStyleRenderer4
        '
        BaseHeaderFlatStyleRenderer4.ActiveFontStyle = System.Drawing.FontStyle.Regular
        BaseHeaderFlatStyleRenderer4.Name = "FlatColumnFooterRenderer6"
        BaseHeaderFlatStyleRenderer4.PictureZoomEffect = False
        BaseHeaderFlatStyleRenderer4.TextRotationAngle = 0R
        BaseHeaderFlatStyleRenderer4.ZoomFactor = 1.0!
        '
        'FlatColumnHeaderRenderer6
        '
        FlatColumnHeaderRenderer6.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnHeaderRenderer6.Name = "FlatColumnHeaderRenderer6"
        FlatColumnHeaderRenderer6.PictureZoomEffect = False
        FlatColumnHeaderRenderer6.TextRotationAngle = 0R
        FlatColumnHeaderRenderer6.ZoomFactor = 1.0!
        '
        'FlatFilterBarHeaderRenderer6
        '
        FlatFilterBarHeaderRenderer6.Name = "FlatFilterBarHeaderRenderer6"
        FlatFilterBarHeaderRenderer6.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer6.TextRotationAngle = 0R
        FlatFilterBarHeaderRenderer6.ZoomFactor = 1.0!
        '
        'FlatRowHeaderRenderer6
        '
        FlatRowHeaderRenderer6.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatRowHeaderRenderer6.Name = "FlatRowHeaderRenderer6"
        FlatRowHeaderRenderer6.PictureZoomEffect = False
        FlatRowHeaderRenderer6.TextRotationAngle = 0R
        FlatRowHeaderRenderer6.ZoomFactor = 1.0!
        '
        'FlatColumnHeaderRenderer7
        '
        FlatColumnHeaderRenderer7.BackColor = System.Drawing.SystemColors.Control
        FlatColumnHeaderRenderer7.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnHeaderRenderer7.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnHeaderRenderer7.Name = "FlatColumnHeaderRenderer7"
        FlatColumnHeaderRenderer7.PictureZoomEffect = False
        FlatColumnHeaderRenderer7.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnHeaderRenderer7.TextRotationAngle = 0R
        FlatColumnHeaderRenderer7.ZoomFactor = 1.0!
        '
        'FlatFilterBarHeaderRenderer7
        '
        FlatFilterBarHeaderRenderer7.BackColor = System.Drawing.SystemColors.Control
        FlatFilterBarHeaderRenderer7.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatFilterBarHeaderRenderer7.ForeColor = System.Drawing.SystemColors.ControlText
        FlatFilterBarHeaderRenderer7.Name = "FlatFilterBarHeaderRenderer7"
        FlatFilterBarHeaderRenderer7.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer7.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatFilterBarHeaderRenderer7.TextRotationAngle = 0R
        FlatFilterBarHeaderRenderer7.ZoomFactor = 1.0!
        '
        'FlatColumnFooterRenderer3
        '
        FlatColumnFooterRenderer3.BackColor = System.Drawing.SystemColors.Control
        FlatColumnFooterRenderer3.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnFooterRenderer3.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnFooterRenderer3.Name = "FlatColumnFooterRenderer7"
        FlatColumnFooterRenderer3.PictureZoomEffect = False
        FlatColumnFooterRenderer3.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnFooterRenderer3.TextRotationAngle = 0R
        FlatColumnFooterRenderer3.ZoomFactor = 1.0!
        '
        'FlatRowHeaderRenderer7
        '
        FlatRowHeaderRenderer7.BackColor = System.Drawing.SystemColors.Control
        FlatRowHeaderRenderer7.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatRowHeaderRenderer7.ForeColor = System.Drawing.SystemColors.ControlText
        FlatRowHeaderRenderer7.Name = "FlatRowHeaderRenderer7"
        FlatRowHeaderRenderer7.PictureZoomEffect = False
        FlatRowHeaderRenderer7.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatRowHeaderRenderer7.TextRotationAngle = 0R
        FlatRowHeaderRenderer7.ZoomFactor = 1.0!
        '
        'BaseHeaderFlatStyleRenderer5
        '
        BaseHeaderFlatStyleRenderer5.ActiveFontStyle = System.Drawing.FontStyle.Regular
        BaseHeaderFlatStyleRenderer5.Name = "FlatColumnFooterRenderer8"
        BaseHeaderFlatStyleRenderer5.PictureZoomEffect = False
        BaseHeaderFlatStyleRenderer5.TextRotationAngle = 0R
        BaseHeaderFlatStyleRenderer5.ZoomFactor = 1.0!
        '
        'FlatColumnHeaderRenderer8
        '
        FlatColumnHeaderRenderer8.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnHeaderRenderer8.Name = "FlatColumnHeaderRenderer8"
        FlatColumnHeaderRenderer8.PictureZoomEffect = False
        FlatColumnHeaderRenderer8.TextRotationAngle = 0R
        FlatColumnHeaderRenderer8.ZoomFactor = 1.0!
        '
        'FlatFilterBarHeaderRenderer8
        '
        FlatFilterBarHeaderRenderer8.Name = "FlatFilterBarHeaderRenderer8"
        FlatFilterBarHeaderRenderer8.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer8.TextRotationAngle = 0R
        FlatFilterBarHeaderRenderer8.ZoomFactor = 1.0!
        '
        'FlatRowHeaderRenderer8
        '
        FlatRowHeaderRenderer8.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatRowHeaderRenderer8.Name = "FlatRowHeaderRenderer8"
        FlatRowHeaderRenderer8.PictureZoomEffect = False
        FlatRowHeaderRenderer8.TextRotationAngle = 0R
        FlatRowHeaderRenderer8.ZoomFactor = 1.0!
        '
        'FlatColumnHeaderRenderer9
        '
        FlatColumnHeaderRenderer9.BackColor = System.Drawing.SystemColors.Control
        FlatColumnHeaderRenderer9.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnHeaderRenderer9.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnHeaderRenderer9.Name = "FlatColumnHeaderRenderer9"
        FlatColumnHeaderRenderer9.PictureZoomEffect = False
        FlatColumnHeaderRenderer9.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnHeaderRenderer9.TextRotationAngle = 0R
        FlatColumnHeaderRenderer9.ZoomFactor = 1.0!
        '
        'FlatFilterBarHeaderRenderer9
        '
        FlatFilterBarHeaderRenderer9.BackColor = System.Drawing.SystemColors.Control
        FlatFilterBarHeaderRenderer9.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatFilterBarHeaderRenderer9.ForeColor = System.Drawing.SystemColors.ControlText
        FlatFilterBarHeaderRenderer9.Name = "FlatFilterBarHeaderRenderer9"
        FlatFilterBarHeaderRenderer9.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer9.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatFilterBarHeaderRenderer9.TextRotationAngle = 0R
        FlatFilterBarHeaderRenderer9.ZoomFactor = 1.0!
        '
        'FlatColumnFooterRenderer4
        '
        FlatColumnFooterRenderer4.BackColor = System.Drawing.SystemColors.Control
        FlatColumnFooterRenderer4.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnFooterRenderer4.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnFooterRenderer4.Name = "FlatColumnFooterRenderer9"
        FlatColumnFooterRenderer4.PictureZoomEffect = False
        FlatColumnFooterRenderer4.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnFooterRenderer4.TextRotationAngle = 0R
        FlatColumnFooterRenderer4.ZoomFactor = 1.0!
        '
        'FlatRowHeaderRenderer9
        '
        FlatRowHeaderRenderer9.BackColor = System.Drawing.SystemColors.Control
        FlatRowHeaderRenderer9.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatRowHeaderRenderer9.ForeColor = System.Drawing.SystemColors.ControlText
        FlatRowHeaderRenderer9.Name = "FlatRowHeaderRenderer9"
        FlatRowHeaderRenderer9.PictureZoomEffect = False
        FlatRowHeaderRenderer9.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatRowHeaderRenderer9.TextRotationAngle = 0R
        FlatRowHeaderRenderer9.ZoomFactor = 1.0!
        '
        'BaseHeaderFlatStyleRenderer6
        '
        BaseHeaderFlatStyleRenderer6.ActiveFontStyle = System.Drawing.FontStyle.Regular
        BaseHeaderFlatStyleRenderer6.Name = "FlatColumnFooterRenderer10"
        BaseHeaderFlatStyleRenderer6.PictureZoomEffect = False
        BaseHeaderFlatStyleRenderer6.TextRotationAngle = 0R
        BaseHeaderFlatStyleRenderer6.ZoomFactor = 1.0!
        '
        'FlatColumnHeaderRenderer10
        '
        FlatColumnHeaderRenderer10.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnHeaderRenderer10.Name = "FlatColumnHeaderRenderer10"
        FlatColumnHeaderRenderer10.PictureZoomEffect = False
        FlatColumnHeaderRenderer10.TextRotationAngle = 0R
        FlatColumnHeaderRenderer10.ZoomFactor = 1.0!
        '
        'FlatFilterBarHeaderRenderer10
        '
        FlatFilterBarHeaderRenderer10.Name = "FlatFilterBarHeaderRenderer10"
        FlatFilterBarHeaderRenderer10.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer10.TextRotationAngle = 0R
        FlatFilterBarHeaderRenderer10.ZoomFactor = 1.0!
        '
        'FlatRowHeaderRenderer10
        '
        FlatRowHeaderRenderer10.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatRowHeaderRenderer10.Name = "FlatRowHeaderRenderer10"
        FlatRowHeaderRenderer10.PictureZoomEffect = False
        FlatRowHeaderRenderer10.TextRotationAngle = 0R
        FlatRowHeaderRenderer10.ZoomFactor = 1.0!
        '
        'FlatColumnHeaderRenderer11
        '
        FlatColumnHeaderRenderer11.BackColor = System.Drawing.SystemColors.Control
        FlatColumnHeaderRenderer11.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnHeaderRenderer11.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnHeaderRenderer11.Name = "FlatColumnHeaderRenderer11"
        FlatColumnHeaderRenderer11.PictureZoomEffect = False
        FlatColumnHeaderRenderer11.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnHeaderRenderer11.TextRotationAngle = 0R
        FlatColumnHeaderRenderer11.ZoomFactor = 1.0!
        '
        'FlatFilterBarHeaderRenderer11
        '
        FlatFilterBarHeaderRenderer11.BackColor = System.Drawing.SystemColors.Control
        FlatFilterBarHeaderRenderer11.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatFilterBarHeaderRenderer11.ForeColor = System.Drawing.SystemColors.ControlText
        FlatFilterBarHeaderRenderer11.Name = "FlatFilterBarHeaderRenderer11"
        FlatFilterBarHeaderRenderer11.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer11.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatFilterBarHeaderRenderer11.TextRotationAngle = 0R
        FlatFilterBarHeaderRenderer11.ZoomFactor = 1.0!
        '
        'FlatColumnFooterRenderer5
        '
        FlatColumnFooterRenderer5.BackColor = System.Drawing.SystemColors.Control
        FlatColumnFooterRenderer5.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnFooterRenderer5.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnFooterRenderer5.Name = "FlatColumnFooterRenderer11"
        FlatColumnFooterRenderer5.PictureZoomEffect = False
        FlatColumnFooterRenderer5.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnFooterRenderer5.TextRotationAngle = 0R
        FlatColumnFooterRenderer5.ZoomFactor = 1.0!
        '
        'FlatRowHeaderRenderer11
        '
        FlatRowHeaderRenderer11.BackColor = System.Drawing.SystemColors.Control
        FlatRowHeaderRenderer11.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatRowHeaderRenderer11.ForeColor = System.Drawing.SystemColors.ControlText
        FlatRowHeaderRenderer11.Name = "FlatRowHeaderRenderer11"
        FlatRowHeaderRenderer11.PictureZoomEffect = False
        FlatRowHeaderRenderer11.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatRowHeaderRenderer11.TextRotationAngle = 0R
        FlatRowHeaderRenderer11.ZoomFactor = 1.0!
        '
        'BaseHeaderFlatStyleRenderer7
        '
        BaseHeaderFlatStyleRenderer7.ActiveFontStyle = System.Drawing.FontStyle.Regular
        BaseHeaderFlatStyleRenderer7.Name = "FlatColumnFooterRenderer12"
        BaseHeaderFlatStyleRenderer7.PictureZoomEffect = False
        BaseHeaderFlatStyleRenderer7.TextRotationAngle = 0R
        BaseHeaderFlatStyleRenderer7.ZoomFactor = 1.0!
        '
        'FlatColumnHeaderRenderer12
        '
        FlatColumnHeaderRenderer12.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnHeaderRenderer12.Name = "FlatColumnHeaderRenderer12"
        FlatColumnHeaderRenderer12.PictureZoomEffect = False
        FlatColumnHeaderRenderer12.TextRotationAngle = 0R
        FlatColumnHeaderRenderer12.ZoomFactor = 1.0!
        '
        'FlatFilterBarHeaderRenderer12
        '
        FlatFilterBarHeaderRenderer12.Name = "FlatFilterBarHeaderRenderer12"
        FlatFilterBarHeaderRenderer12.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer12.TextRotationAngle = 0R
        FlatFilterBarHeaderRenderer12.ZoomFactor = 1.0!
        '
        'FlatRowHeaderRenderer12
        '
        FlatRowHeaderRenderer12.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatRowHeaderRenderer12.Name = "FlatRowHeaderRenderer12"
        FlatRowHeaderRenderer12.PictureZoomEffect = False
        FlatRowHeaderRenderer12.TextRotationAngle = 0R
        FlatRowHeaderRenderer12.ZoomFactor = 1.0!
        '
        'FlatColumnHeaderRenderer13
        '
        FlatColumnHeaderRenderer13.BackColor = System.Drawing.SystemColors.Control
        FlatColumnHeaderRenderer13.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnHeaderRenderer13.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnHeaderRenderer13.Name = "FlatColumnHeaderRenderer13"
        FlatColumnHeaderRenderer13.PictureZoomEffect = False
        FlatColumnHeaderRenderer13.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnHeaderRenderer13.TextRotationAngle = 0R
        FlatColumnHeaderRenderer13.ZoomFactor = 1.0!
        '
        'FlatFilterBarHeaderRenderer13
        '
        FlatFilterBarHeaderRenderer13.BackColor = System.Drawing.SystemColors.Control
        FlatFilterBarHeaderRenderer13.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatFilterBarHeaderRenderer13.ForeColor = System.Drawing.SystemColors.ControlText
        FlatFilterBarHeaderRenderer13.Name = "FlatFilterBarHeaderRenderer13"
        FlatFilterBarHeaderRenderer13.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer13.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatFilterBarHeaderRenderer13.TextRotationAngle = 0R
        FlatFilterBarHeaderRenderer13.ZoomFactor = 1.0!
        '
        'FlatColumnFooterRenderer6
        '
        FlatColumnFooterRenderer6.BackColor = System.Drawing.SystemColors.Control
        FlatColumnFooterRenderer6.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnFooterRenderer6.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnFooterRenderer6.Name = "FlatColumnFooterRenderer13"
        FlatColumnFooterRenderer6.PictureZoomEffect = False
        FlatColumnFooterRenderer6.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnFooterRenderer6.TextRotationAngle = 0R
        FlatColumnFooterRenderer6.ZoomFactor = 1.0!
        '
        'FlatRowHeaderRenderer13
        '
        FlatRowHeaderRenderer13.BackColor = System.Drawing.SystemColors.Control
        FlatRowHeaderRenderer13.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatRowHeaderRenderer13.ForeColor = System.Drawing.SystemColors.ControlText
        FlatRowHeaderRenderer13.Name = "FlatRowHeaderRenderer13"
        FlatRowHeaderRenderer13.PictureZoomEffect = False
        FlatRowHeaderRenderer13.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatRowHeaderRenderer13.TextRotationAngle = 0R
        FlatRowHeaderRenderer13.ZoomFactor = 1.0!
        '
        'BaseHeaderFlatStyleRenderer8
        '
        BaseHeaderFlatStyleRenderer8.ActiveFontStyle = System.Drawing.FontStyle.Regular
        BaseHeaderFlatStyleRenderer8.Name = "FlatColumnFooterRenderer14"
        BaseHeaderFlatStyleRenderer8.PictureZoomEffect = False
        BaseHeaderFlatStyleRenderer8.TextRotationAngle = 0R
        BaseHeaderFlatStyleRenderer8.ZoomFactor = 1.0!
        '
        'FlatColumnHeaderRenderer14
        '
        FlatColumnHeaderRenderer14.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnHeaderRenderer14.Name = "FlatColumnHeaderRenderer14"
        FlatColumnHeaderRenderer14.PictureZoomEffect = False
        FlatColumnHeaderRenderer14.TextRotationAngle = 0R
        FlatColumnHeaderRenderer14.ZoomFactor = 1.0!
        '
        'FlatFilterBarHeaderRenderer14
        '
        FlatFilterBarHeaderRenderer14.Name = "FlatFilterBarHeaderRenderer14"
        FlatFilterBarHeaderRenderer14.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer14.TextRotationAngle = 0R
        FlatFilterBarHeaderRenderer14.ZoomFactor = 1.0!
        '
        'FlatRowHeaderRenderer14
        '
        FlatRowHeaderRenderer14.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatRowHeaderRenderer14.Name = "FlatRowHeaderRenderer14"
        FlatRowHeaderRenderer14.PictureZoomEffect = False
        FlatRowHeaderRenderer14.TextRotationAngle = 0R
        FlatRowHeaderRenderer14.ZoomFactor = 1.0!
        '
        'FlatColumnHeaderRenderer15
        '
        FlatColumnHeaderRenderer15.BackColor = System.Drawing.SystemColors.Control
        FlatColumnHeaderRenderer15.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnHeaderRenderer15.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnHeaderRenderer15.Name = "FlatColumnHeaderRenderer15"
        FlatColumnHeaderRenderer15.PictureZoomEffect = False
        FlatColumnHeaderRenderer15.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnHeaderRenderer15.TextRotationAngle = 0R
        FlatColumnHeaderRenderer15.ZoomFactor = 1.0!
        '
        'FlatFilterBarHeaderRenderer15
        '
        FlatFilterBarHeaderRenderer15.BackColor = System.Drawing.SystemColors.Control
        FlatFilterBarHeaderRenderer15.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatFilterBarHeaderRenderer15.ForeColor = System.Drawing.SystemColors.ControlText
        FlatFilterBarHeaderRenderer15.Name = "FlatFilterBarHeaderRenderer15"
        FlatFilterBarHeaderRenderer15.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer15.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatFilterBarHeaderRenderer15.TextRotationAngle = 0R
        FlatFilterBarHeaderRenderer15.ZoomFactor = 1.0!
        '
        'FlatColumnFooterRenderer7
        '
        FlatColumnFooterRenderer7.BackColor = System.Drawing.SystemColors.Control
        FlatColumnFooterRenderer7.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnFooterRenderer7.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnFooterRenderer7.Name = "FlatColumnFooterRenderer15"
        FlatColumnFooterRenderer7.PictureZoomEffect = False
        FlatColumnFooterRenderer7.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnFooterRenderer7.TextRotationAngle = 0R
        FlatColumnFooterRenderer7.ZoomFactor = 1.0!
        '
        'FlatRowHeaderRenderer15
        '
        FlatRowHeaderRenderer15.BackColor = System.Drawing.SystemColors.Control
        FlatRowHeaderRenderer15.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatRowHeaderRenderer15.ForeColor = System.Drawing.SystemColors.ControlText
        FlatRowHeaderRenderer15.Name = "FlatRowHeaderRenderer15"
        FlatRowHeaderRenderer15.PictureZoomEffect = False
        FlatRowHeaderRenderer15.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatRowHeaderRenderer15.TextRotationAngle = 0R
        FlatRowHeaderRenderer15.ZoomFactor = 1.0!
        '
        'BaseHeaderFlatStyleRenderer9
        '
        BaseHeaderFlatStyleRenderer9.ActiveFontStyle = System.Drawing.FontStyle.Regular
        BaseHeaderFlatStyleRenderer9.Name = "FlatColumnFooterRenderer16"
        BaseHeaderFlatStyleRenderer9.PictureZoomEffect = False
        BaseHeaderFlatStyleRenderer9.TextRotationAngle = 0R
        BaseHeaderFlatStyleRenderer9.ZoomFactor = 1.0!
        '
        'FlatColumnHeaderRenderer16
        '
        FlatColumnHeaderRenderer16.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnHeaderRenderer16.Name = "FlatColumnHeaderRenderer16"
        FlatColumnHeaderRenderer16.PictureZoomEffect = False
        FlatColumnHeaderRenderer16.TextRotationAngle = 0R
        FlatColumnHeaderRenderer16.ZoomFactor = 1.0!
        '
        'FlatFilterBarHeaderRenderer16
        '
        FlatFilterBarHeaderRenderer16.Name = "FlatFilterBarHeaderRenderer16"
        FlatFilterBarHeaderRenderer16.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer16.TextRotationAngle = 0R
        FlatFilterBarHeaderRenderer16.ZoomFactor = 1.0!
        '
        'FlatRowHeaderRenderer16
        '
        FlatRowHeaderRenderer16.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatRowHeaderRenderer16.Name = "FlatRowHeaderRenderer16"
        FlatRowHeaderRenderer16.PictureZoomEffect = False
        FlatRowHeaderRenderer16.TextRotationAngle = 0R
        FlatRowHeaderRenderer16.ZoomFactor = 1.0!
        '
        'FlatColumnHeaderRenderer17
        '
        FlatColumnHeaderRenderer17.BackColor = System.Drawing.SystemColors.Control
        FlatColumnHeaderRenderer17.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnHeaderRenderer17.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnHeaderRenderer17.Name = "FlatColumnHeaderRenderer17"
        FlatColumnHeaderRenderer17.PictureZoomEffect = False
        FlatColumnHeaderRenderer17.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnHeaderRenderer17.TextRotationAngle = 0R
        FlatColumnHeaderRenderer17.ZoomFactor = 1.0!
        '
        'FlatFilterBarHeaderRenderer17
        '
        FlatFilterBarHeaderRenderer17.BackColor = System.Drawing.SystemColors.Control
        FlatFilterBarHeaderRenderer17.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatFilterBarHeaderRenderer17.ForeColor = System.Drawing.SystemColors.ControlText
        FlatFilterBarHeaderRenderer17.Name = "FlatFilterBarHeaderRenderer17"
        FlatFilterBarHeaderRenderer17.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer17.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatFilterBarHeaderRenderer17.TextRotationAngle = 0R
        FlatFilterBarHeaderRenderer17.ZoomFactor = 1.0!
        '
        'FlatColumnFooterRenderer8
        '
        FlatColumnFooterRenderer8.BackColor = System.Drawing.SystemColors.Control
        FlatColumnFooterRenderer8.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnFooterRenderer8.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnFooterRenderer8.Name = "FlatColumnFooterRenderer17"
        FlatColumnFooterRenderer8.PictureZoomEffect = False
        FlatColumnFooterRenderer8.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnFooterRenderer8.TextRotationAngle = 0R
        FlatColumnFooterRenderer8.ZoomFactor = 1.0!
        '
        'FlatRowHeaderRenderer17
        '
        FlatRowHeaderRenderer17.BackColor = System.Drawing.SystemColors.Control
        FlatRowHeaderRenderer17.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatRowHeaderRenderer17.ForeColor = System.Drawing.SystemColors.ControlText
        FlatRowHeaderRenderer17.Name = "FlatRowHeaderRenderer17"
        FlatRowHeaderRenderer17.PictureZoomEffect = False
        FlatRowHeaderRenderer17.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatRowHeaderRenderer17.TextRotationAngle = 0R
        FlatRowHeaderRenderer17.ZoomFactor = 1.0!
        '
        'BaseHeaderFlatStyleRenderer10
        '
        BaseHeaderFlatStyleRenderer10.ActiveFontStyle = System.Drawing.FontStyle.Regular
        BaseHeaderFlatStyleRenderer10.Name = "FlatColumnFooterRenderer18"
        BaseHeaderFlatStyleRenderer10.PictureZoomEffect = False
        BaseHeaderFlatStyleRenderer10.TextRotationAngle = 0R
        BaseHeaderFlatStyleRenderer10.ZoomFactor = 1.0!
        '
        'FlatColumnHeaderRenderer18
        '
        FlatColumnHeaderRenderer18.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnHeaderRenderer18.Name = "FlatColumnHeaderRenderer18"
        FlatColumnHeaderRenderer18.PictureZoomEffect = False
        FlatColumnHeaderRenderer18.TextRotationAngle = 0R
        FlatColumnHeaderRenderer18.ZoomFactor = 1.0!
        '
        'FlatFilterBarHeaderRenderer18
        '
        FlatFilterBarHeaderRenderer18.Name = "FlatFilterBarHeaderRenderer18"
        FlatFilterBarHeaderRenderer18.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer18.TextRotationAngle = 0R
        FlatFilterBarHeaderRenderer18.ZoomFactor = 1.0!
        '
        'FlatRowHeaderRenderer18
        '
        FlatRowHeaderRenderer18.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatRowHeaderRenderer18.Name = "FlatRowHeaderRenderer18"
        FlatRowHeaderRenderer18.PictureZoomEffect = False
        FlatRowHeaderRenderer18.TextRotationAngle = 0R
        FlatRowHeaderRenderer18.ZoomFactor = 1.0!
        '
        'FlatColumnHeaderRenderer19
        '
        FlatColumnHeaderRenderer19.BackColor = System.Drawing.SystemColors.Control
        FlatColumnHeaderRenderer19.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnHeaderRenderer19.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnHeaderRenderer19.Name = "FlatColumnHeaderRenderer19"
        FlatColumnHeaderRenderer19.PictureZoomEffect = False
        FlatColumnHeaderRenderer19.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnHeaderRenderer19.TextRotationAngle = 0R
        FlatColumnHeaderRenderer19.ZoomFactor = 1.0!
        '
        'FlatFilterBarHeaderRenderer19
        '
        FlatFilterBarHeaderRenderer19.BackColor = System.Drawing.SystemColors.Control
        FlatFilterBarHeaderRenderer19.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatFilterBarHeaderRenderer19.ForeColor = System.Drawing.SystemColors.ControlText
        FlatFilterBarHeaderRenderer19.Name = "FlatFilterBarHeaderRenderer19"
        FlatFilterBarHeaderRenderer19.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer19.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatFilterBarHeaderRenderer19.TextRotationAngle = 0R
        FlatFilterBarHeaderRenderer19.ZoomFactor = 1.0!
        '
        'FlatColumnFooterRenderer9
        '
        FlatColumnFooterRenderer9.BackColor = System.Drawing.SystemColors.Control
        FlatColumnFooterRenderer9.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnFooterRenderer9.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnFooterRenderer9.Name = "FlatColumnFooterRenderer19"
        FlatColumnFooterRenderer9.PictureZoomEffect = False
        FlatColumnFooterRenderer9.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnFooterRenderer9.TextRotationAngle = 0R
        FlatColumnFooterRenderer9.ZoomFactor = 1.0!
        '
        'FlatRowHeaderRenderer19
        '
        FlatRowHeaderRenderer19.BackColor = System.Drawing.SystemColors.Control
        FlatRowHeaderRenderer19.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatRowHeaderRenderer19.ForeColor = System.Drawing.SystemColors.ControlText
        FlatRowHeaderRenderer19.Name = "FlatRowHeaderRenderer19"
        FlatRowHeaderRenderer19.PictureZoomEffect = False
        FlatRowHeaderRenderer19.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatRowHeaderRenderer19.TextRotationAngle = 0R
        FlatRowHeaderRenderer19.ZoomFactor = 1.0!
        '
        'BaseHeaderFlatStyleRenderer11
        '
        BaseHeaderFlatStyleRenderer11.ActiveFontStyle = System.Drawing.FontStyle.Regular
        BaseHeaderFlatStyleRenderer11.Name = "FlatColumnFooterRenderer20"
        BaseHeaderFlatStyleRenderer11.PictureZoomEffect = False
        BaseHeaderFlatStyleRenderer11.TextRotationAngle = 0R
        BaseHeaderFlatStyleRenderer11.ZoomFactor = 1.0!
        '
        'FlatColumnHeaderRenderer20
        '
        FlatColumnHeaderRenderer20.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnHeaderRenderer20.Name = "FlatColumnHeaderRenderer20"
        FlatColumnHeaderRenderer20.PictureZoomEffect = False
        FlatColumnHeaderRenderer20.TextRotationAngle = 0R
        FlatColumnHeaderRenderer20.ZoomFactor = 1.0!
        '
        'FlatFilterBarHeaderRenderer20
        '
        FlatFilterBarHeaderRenderer20.Name = "FlatFilterBarHeaderRenderer20"
        FlatFilterBarHeaderRenderer20.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer20.TextRotationAngle = 0R
        FlatFilterBarHeaderRenderer20.ZoomFactor = 1.0!
        '
        'FlatRowHeaderRenderer20
        '
        FlatRowHeaderRenderer20.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatRowHeaderRenderer20.Name = "FlatRowHeaderRenderer20"
        FlatRowHeaderRenderer20.PictureZoomEffect = False
        FlatRowHeaderRenderer20.TextRotationAngle = 0R
        FlatRowHeaderRenderer20.ZoomFactor = 1.0!
        '
        'sprList2
        '
        Me.sprList2.AccessibleDescription = "sprList2, Sheet1, Row 0, Column 0, "
        Me.sprList2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprList2.Dock = System.Windows.Forms.DockStyle.Top
        FlatFocusIndicatorRenderer1.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatFocusIndicatorRenderer1.Thickness = 1
        Me.sprList2.FocusRenderer = FlatFocusIndicatorRenderer1
        Me.sprList2.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList2.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprList2.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.sprList2.HorizontalScrollBar.TabIndex = 297
        Me.sprList2.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprList2.Location = New System.Drawing.Point(0, 409)
        Me.sprList2.Name = "sprList2"
        NamedStyle1.BackColor = System.Drawing.Color.White
        NamedStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle1.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle1.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle1.Renderer = FlatColumnHeaderRenderer12
        NamedStyle1.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle1.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle2.BackColor = System.Drawing.Color.White
        FilterBarCellType1.FormatString = ""
        NamedStyle2.CellType = FilterBarCellType1
        NamedStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle2.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle2.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle2.Renderer = FilterBarCellType1
        NamedStyle2.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle2.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle3.BackColor = System.Drawing.Color.White
        NamedStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle3.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle3.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle3.Renderer = FlatFilterBarHeaderRenderer12
        NamedStyle3.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle3.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle4.BackColor = System.Drawing.Color.White
        NamedStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle4.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle4.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle4.Renderer = BaseHeaderFlatStyleRenderer7
        NamedStyle4.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle4.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle5.BackColor = System.Drawing.Color.White
        NamedStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle5.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle5.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle5.Renderer = FlatRowHeaderRenderer12
        NamedStyle5.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle5.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle6.BackColor = System.Drawing.Color.White
        NamedStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle6.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle6.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle6.Renderer = FlatCornerHeaderRenderer1
        NamedStyle6.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle6.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle7.BackColor = System.Drawing.SystemColors.Window
        NamedStyle7.CellType = GeneralCellType1
        NamedStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        NamedStyle7.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle7.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle7.Renderer = GeneralCellType1
        NamedStyle7.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        NamedStyle7.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList2.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {NamedStyle1, NamedStyle2, NamedStyle3, NamedStyle4, NamedStyle5, NamedStyle6, NamedStyle7})
        Me.sprList2.RetainSelectionBlock = False
        Me.sprList2.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprList2_Sheet1})
        Me.sprList2.Size = New System.Drawing.Size(1008, 181)
        SpreadSkin1.ColumnFooterDefaultStyle = NamedStyle4
        SpreadSkin1.ColumnHeaderDefaultStyle = NamedStyle1
        SpreadSkin1.CornerDefaultStyle = NamedStyle6
        SpreadSkin1.DefaultStyle = NamedStyle7
        SpreadSkin1.FilterBarDefaultStyle = NamedStyle2
        SpreadSkin1.FilterBarHeaderDefaultStyle = NamedStyle3
        SpreadSkin1.FocusRenderer = FlatFocusIndicatorRenderer1
        FlatInterfaceRenderer1.ArrowColorDisabled = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(87, Byte), Integer))
        FlatInterfaceRenderer1.ArrowColorEnabled = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatInterfaceRenderer1.SplitBarBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        SpreadSkin1.InterfaceRenderer = FlatInterfaceRenderer1
        SpreadSkin1.Name = "CustomSkin2"
        SpreadSkin1.RowHeaderDefaultStyle = NamedStyle5
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        SpreadSkin1.ScrollBarRenderer = FlatScrollBarRenderer2
        StatusBarSkin1.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(70, Byte), Integer))
        StatusBarSkin1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        StatusBarSkin1.ForeColor = System.Drawing.Color.White
        StatusBarSkin1.Name = "Office2016White"
        StatusBarSkin1.ZoomButtonHoverColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(103, Byte), Integer))
        StatusBarSkin1.ZoomSliderColor = System.Drawing.Color.White
        StatusBarSkin1.ZoomSliderHoverColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(103, Byte), Integer))
        StatusBarSkin1.ZoomSliderTrackColor = System.Drawing.Color.White
        SpreadSkin1.StatusBarSkin = StatusBarSkin1
        Me.sprList2.Skin = SpreadSkin1
        Me.sprList2.TabIndex = 79
        Me.sprList2.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList2.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprList2.VerticalScrollBar.Renderer = FlatScrollBarRenderer3
        Me.sprList2.VerticalScrollBar.TabIndex = 298
        '
        'sprList2_Sheet1
        '
        Me.sprList2_Sheet1.Reset()
        Me.sprList2_Sheet1.SheetName = "Sheet1"
        'Formulas and custom names must be loaded with R1C1 reference style
        Me.sprList2_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprList2_Sheet1.ColumnCount = 13
        Me.sprList2_Sheet1.RowCount = 1
        Me.sprList2_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList2_Sheet1.ColumnFooter.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprList2_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprList2_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList2_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "약수가코드"
        Me.sprList2_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "제품코드"
        Me.sprList2_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "DC"
        Me.sprList2_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "제품명"
        Me.sprList2_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "저장소"
        Me.sprList2_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "제조번호"
        Me.sprList2_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "일련번호"
        Me.sprList2_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "투약" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "수량"
        Me.sprList2_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "1회" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "투여량"
        Me.sprList2_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "D"
        Me.sprList2_Sheet1.ColumnHeader.Cells.Get(0, 10).Value = "총투"
        Me.sprList2_Sheet1.ColumnHeader.Cells.Get(0, 11).Value = "총처방량"
        Me.sprList2_Sheet1.ColumnHeader.Cells.Get(0, 12).Value = "폐기량"
        Me.sprList2_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList2_Sheet1.ColumnHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprList2_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprList2_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList2_Sheet1.ColumnHeader.Rows.Get(0).Height = 30.0!
        Me.sprList2_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList2_Sheet1.Columns.Get(0).Label = "약수가코드"
        Me.sprList2_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(0).Width = 75.0!
        Me.sprList2_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(1).Label = "제품코드"
        Me.sprList2_Sheet1.Columns.Get(1).Locked = True
        Me.sprList2_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(1).Width = 90.0!
        Me.sprList2_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(2).Label = "DC"
        Me.sprList2_Sheet1.Columns.Get(2).Locked = True
        Me.sprList2_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(2).Width = 27.0!
        Me.sprList2_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList2_Sheet1.Columns.Get(3).Label = "제품명"
        Me.sprList2_Sheet1.Columns.Get(3).Locked = True
        Me.sprList2_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(3).Width = 235.0!
        Me.sprList2_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(4).Label = "저장소"
        Me.sprList2_Sheet1.Columns.Get(4).Locked = True
        Me.sprList2_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(4).Width = 90.0!
        Me.sprList2_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(5).Label = "제조번호"
        Me.sprList2_Sheet1.Columns.Get(5).Locked = True
        Me.sprList2_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(5).Width = 90.0!
        Me.sprList2_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(6).Label = "일련번호"
        Me.sprList2_Sheet1.Columns.Get(6).Locked = True
        Me.sprList2_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(6).Width = 90.0!
        Me.sprList2_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList2_Sheet1.Columns.Get(7).Label = "투약" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "수량"
        Me.sprList2_Sheet1.Columns.Get(7).Locked = True
        Me.sprList2_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(7).Width = 50.0!
        Me.sprList2_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList2_Sheet1.Columns.Get(8).Label = "1회" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "투여량"
        Me.sprList2_Sheet1.Columns.Get(8).Locked = True
        Me.sprList2_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(8).Width = 50.0!
        Me.sprList2_Sheet1.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList2_Sheet1.Columns.Get(9).Label = "D"
        Me.sprList2_Sheet1.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList2_Sheet1.Columns.Get(9).Width = 25.0!
        Me.sprList2_Sheet1.Columns.Get(10).Label = "총투"
        Me.sprList2_Sheet1.Columns.Get(10).Width = 25.0!
        Me.sprList2_Sheet1.Columns.Get(12).Label = "폐기량"
        Me.sprList2_Sheet1.Columns.Get(12).Width = 45.0!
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
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelX1.Location = New System.Drawing.Point(0, 386)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(1008, 23)
        Me.LabelX1.TabIndex = 78
        Me.LabelX1.Text = "   ▣ 투약내용"
        '
        'sprList
        '
        Me.sprList.AccessibleDescription = "sprList, Sheet1, Row 0, Column 0, "
        Me.sprList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprList.Dock = System.Windows.Forms.DockStyle.Top
        FlatFocusIndicatorRenderer2.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatFocusIndicatorRenderer2.Thickness = 1
        Me.sprList.FocusRenderer = FlatFocusIndicatorRenderer2
        Me.sprList.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprList.HorizontalScrollBar.Renderer = FlatScrollBarRenderer4
        Me.sprList.HorizontalScrollBar.TabIndex = 342
        Me.sprList.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprList.Location = New System.Drawing.Point(0, 111)
        Me.sprList.Name = "sprList"
        NamedStyle8.BackColor = System.Drawing.Color.White
        NamedStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle8.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle8.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle8.Renderer = FlatCornerFooterRenderer1
        NamedStyle8.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle8.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle9.BackColor = System.Drawing.Color.White
        NamedStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle9.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle9.NoteIndicatorColor = System.Drawing.Color.Red
        FlatColumnHeaderRenderer21.BackColor = System.Drawing.SystemColors.Control
        FlatColumnHeaderRenderer21.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnHeaderRenderer21.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnHeaderRenderer21.Name = ""
        FlatColumnHeaderRenderer21.PictureZoomEffect = False
        FlatColumnHeaderRenderer21.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnHeaderRenderer21.TextRotationAngle = 0R
        FlatColumnHeaderRenderer21.ZoomFactor = 1.0!
        NamedStyle9.Renderer = FlatColumnHeaderRenderer21
        NamedStyle9.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle9.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle10.BackColor = System.Drawing.Color.White
        FilterBarCellType2.FormatString = ""
        NamedStyle10.CellType = FilterBarCellType2
        NamedStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle10.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle10.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle10.Renderer = FilterBarCellType2
        NamedStyle10.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle10.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle11.BackColor = System.Drawing.Color.White
        NamedStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle11.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle11.NoteIndicatorColor = System.Drawing.Color.Red
        FlatFilterBarHeaderRenderer21.BackColor = System.Drawing.SystemColors.Control
        FlatFilterBarHeaderRenderer21.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatFilterBarHeaderRenderer21.ForeColor = System.Drawing.SystemColors.ControlText
        FlatFilterBarHeaderRenderer21.Name = ""
        FlatFilterBarHeaderRenderer21.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer21.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatFilterBarHeaderRenderer21.TextRotationAngle = 0R
        FlatFilterBarHeaderRenderer21.ZoomFactor = 1.0!
        NamedStyle11.Renderer = FlatFilterBarHeaderRenderer21
        NamedStyle11.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle11.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle12.BackColor = System.Drawing.Color.White
        NamedStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle12.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle12.NoteIndicatorColor = System.Drawing.Color.Red
        FlatColumnFooterRenderer10.BackColor = System.Drawing.SystemColors.Control
        FlatColumnFooterRenderer10.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatColumnFooterRenderer10.ForeColor = System.Drawing.SystemColors.ControlText
        FlatColumnFooterRenderer10.Name = ""
        FlatColumnFooterRenderer10.PictureZoomEffect = False
        FlatColumnFooterRenderer10.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatColumnFooterRenderer10.TextRotationAngle = 0R
        FlatColumnFooterRenderer10.ZoomFactor = 1.0!
        NamedStyle12.Renderer = FlatColumnFooterRenderer10
        NamedStyle12.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle12.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle13.BackColor = System.Drawing.Color.White
        NamedStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle13.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle13.NoteIndicatorColor = System.Drawing.Color.Red
        FlatRowHeaderRenderer21.BackColor = System.Drawing.SystemColors.Control
        FlatRowHeaderRenderer21.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        FlatRowHeaderRenderer21.ForeColor = System.Drawing.SystemColors.ControlText
        FlatRowHeaderRenderer21.Name = ""
        FlatRowHeaderRenderer21.PictureZoomEffect = False
        FlatRowHeaderRenderer21.RightToLeft = System.Windows.Forms.RightToLeft.No
        FlatRowHeaderRenderer21.TextRotationAngle = 0R
        FlatRowHeaderRenderer21.ZoomFactor = 1.0!
        NamedStyle13.Renderer = FlatRowHeaderRenderer21
        NamedStyle13.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle13.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle14.BackColor = System.Drawing.Color.White
        NamedStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle14.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle14.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle14.Renderer = FlatCornerHeaderRenderer2
        NamedStyle14.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle14.VisualStyles = FarPoint.Win.VisualStyles.Auto
        NamedStyle15.BackColor = System.Drawing.SystemColors.Window
        NamedStyle15.CellType = GeneralCellType2
        NamedStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        NamedStyle15.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle15.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle15.Renderer = GeneralCellType2
        NamedStyle15.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        NamedStyle15.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprList.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {NamedStyle8, NamedStyle9, NamedStyle10, NamedStyle11, NamedStyle12, NamedStyle13, NamedStyle14, NamedStyle15})
        Me.sprList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprList_Sheet1})
        Me.sprList.Size = New System.Drawing.Size(1008, 275)
        NamedStyle16.BackColor = System.Drawing.Color.White
        NamedStyle16.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle16.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle16.NoteIndicatorColor = System.Drawing.Color.Red
        FlatColumnFooterRenderer11.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnFooterRenderer11.Name = ""
        FlatColumnFooterRenderer11.PictureZoomEffect = False
        FlatColumnFooterRenderer11.TextRotationAngle = 0R
        FlatColumnFooterRenderer11.ZoomFactor = 1.0!
        NamedStyle16.Renderer = FlatColumnFooterRenderer11
        NamedStyle16.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle16.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin2.ColumnFooterDefaultStyle = NamedStyle16
        NamedStyle17.BackColor = System.Drawing.Color.White
        NamedStyle17.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle17.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle17.NoteIndicatorColor = System.Drawing.Color.Red
        FlatColumnHeaderRenderer22.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnHeaderRenderer22.Name = ""
        FlatColumnHeaderRenderer22.PictureZoomEffect = False
        FlatColumnHeaderRenderer22.TextRotationAngle = 0R
        FlatColumnHeaderRenderer22.ZoomFactor = 1.0!
        NamedStyle17.Renderer = FlatColumnHeaderRenderer22
        NamedStyle17.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle17.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin2.ColumnHeaderDefaultStyle = NamedStyle17
        NamedStyle18.BackColor = System.Drawing.Color.White
        NamedStyle18.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle18.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle18.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle18.Renderer = FlatCornerHeaderRenderer3
        NamedStyle18.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle18.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin2.CornerDefaultStyle = NamedStyle18
        NamedStyle19.BackColor = System.Drawing.SystemColors.Window
        NamedStyle19.CellType = GeneralCellType3
        NamedStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        NamedStyle19.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle19.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle19.Renderer = GeneralCellType3
        NamedStyle19.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        NamedStyle19.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin2.DefaultStyle = NamedStyle19
        NamedStyle20.BackColor = System.Drawing.Color.White
        FilterBarCellType3.FormatString = ""
        NamedStyle20.CellType = FilterBarCellType3
        NamedStyle20.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle20.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle20.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle20.Renderer = FilterBarCellType3
        NamedStyle20.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle20.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin2.FilterBarDefaultStyle = NamedStyle20
        NamedStyle21.BackColor = System.Drawing.Color.White
        NamedStyle21.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle21.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle21.NoteIndicatorColor = System.Drawing.Color.Red
        FlatFilterBarHeaderRenderer22.Name = ""
        FlatFilterBarHeaderRenderer22.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer22.TextRotationAngle = 0R
        FlatFilterBarHeaderRenderer22.ZoomFactor = 1.0!
        NamedStyle21.Renderer = FlatFilterBarHeaderRenderer22
        NamedStyle21.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle21.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin2.FilterBarHeaderDefaultStyle = NamedStyle21
        SpreadSkin2.FocusRenderer = FlatFocusIndicatorRenderer2
        FlatInterfaceRenderer2.ArrowColorDisabled = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(87, Byte), Integer))
        FlatInterfaceRenderer2.ArrowColorEnabled = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatInterfaceRenderer2.SplitBarBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        SpreadSkin2.InterfaceRenderer = FlatInterfaceRenderer2
        SpreadSkin2.Name = "CustomSkin2"
        NamedStyle22.BackColor = System.Drawing.Color.White
        NamedStyle22.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle22.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle22.NoteIndicatorColor = System.Drawing.Color.Red
        FlatRowHeaderRenderer22.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatRowHeaderRenderer22.Name = ""
        FlatRowHeaderRenderer22.PictureZoomEffect = False
        FlatRowHeaderRenderer22.TextRotationAngle = 0R
        FlatRowHeaderRenderer22.ZoomFactor = 1.0!
        NamedStyle22.Renderer = FlatRowHeaderRenderer22
        NamedStyle22.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle22.VisualStyles = FarPoint.Win.VisualStyles.Auto
        SpreadSkin2.RowHeaderDefaultStyle = NamedStyle22
        FlatScrollBarRenderer5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        SpreadSkin2.ScrollBarRenderer = FlatScrollBarRenderer5
        StatusBarSkin2.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(70, Byte), Integer))
        StatusBarSkin2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        StatusBarSkin2.ForeColor = System.Drawing.Color.White
        StatusBarSkin2.Name = "Office2016White"
        StatusBarSkin2.ZoomButtonHoverColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(103, Byte), Integer))
        StatusBarSkin2.ZoomSliderColor = System.Drawing.Color.White
        StatusBarSkin2.ZoomSliderHoverColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(103, Byte), Integer))
        StatusBarSkin2.ZoomSliderTrackColor = System.Drawing.Color.White
        SpreadSkin2.StatusBarSkin = StatusBarSkin2
        Me.sprList.Skin = SpreadSkin2
        Me.sprList.TabIndex = 77
        Me.sprList.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprList.VerticalScrollBar.Renderer = FlatScrollBarRenderer6
        Me.sprList.VerticalScrollBar.TabIndex = 343
        '
        'sprList_Sheet1
        '
        Me.sprList_Sheet1.Reset()
        Me.sprList_Sheet1.SheetName = "Sheet1"
        'Formulas and custom names must be loaded with R1C1 reference style
        Me.sprList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprList_Sheet1.ColumnCount = 18
        Me.sprList_Sheet1.RowCount = 1
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "보고일시"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "취급일자"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "차트번호"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "수진자명"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "유형"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "진료실"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "처방의명"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "처방전" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "발급번호"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "상병기호"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "담당자명"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 10).Value = "보고유형"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 11).Value = "보고" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "구분"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 12).Value = "Nims" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "전송"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 13).Value = " "
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 14).Value = " "
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 15).Value = "사용자보고식별번호"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 16).Value = "참조사용자" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "보고식별번호"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 17).Value = "수불비고"
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Rows.Get(0).Height = 30.0!
        TextCellType1.ReadOnly = True
        Me.sprList_Sheet1.Columns.Get(0).CellType = TextCellType1
        Me.sprList_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(0).Label = "보고일시"
        Me.sprList_Sheet1.Columns.Get(0).Locked = False
        Me.sprList_Sheet1.Columns.Get(0).Tag = "보고일시"
        Me.sprList_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(0).Width = 120.0!
        TextCellType2.ReadOnly = True
        Me.sprList_Sheet1.Columns.Get(1).CellType = TextCellType2
        Me.sprList_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(1).Label = "취급일자"
        Me.sprList_Sheet1.Columns.Get(1).Locked = False
        Me.sprList_Sheet1.Columns.Get(1).Tag = "취급일자"
        Me.sprList_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(1).Width = 75.0!
        TextCellType3.ReadOnly = True
        Me.sprList_Sheet1.Columns.Get(2).CellType = TextCellType3
        Me.sprList_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(2).Label = "차트번호"
        Me.sprList_Sheet1.Columns.Get(2).Locked = False
        Me.sprList_Sheet1.Columns.Get(2).Tag = "차트번호"
        Me.sprList_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(2).Width = 70.0!
        TextCellType4.ReadOnly = True
        Me.sprList_Sheet1.Columns.Get(3).CellType = TextCellType4
        Me.sprList_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(3).Label = "수진자명"
        Me.sprList_Sheet1.Columns.Get(3).Locked = False
        Me.sprList_Sheet1.Columns.Get(3).Tag = "수진자명"
        Me.sprList_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(3).Width = 70.0!
        TextCellType5.ReadOnly = True
        Me.sprList_Sheet1.Columns.Get(4).CellType = TextCellType5
        Me.sprList_Sheet1.Columns.Get(4).Label = "유형"
        Me.sprList_Sheet1.Columns.Get(4).Locked = False
        Me.sprList_Sheet1.Columns.Get(4).Tag = "유형"
        Me.sprList_Sheet1.Columns.Get(4).Width = 45.0!
        TextCellType6.ReadOnly = True
        Me.sprList_Sheet1.Columns.Get(5).CellType = TextCellType6
        Me.sprList_Sheet1.Columns.Get(5).Label = "진료실"
        Me.sprList_Sheet1.Columns.Get(5).Locked = False
        Me.sprList_Sheet1.Columns.Get(5).Tag = "진료실"
        Me.sprList_Sheet1.Columns.Get(5).Width = 45.0!
        TextCellType7.ReadOnly = True
        Me.sprList_Sheet1.Columns.Get(6).CellType = TextCellType7
        Me.sprList_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(6).Label = "처방의명"
        Me.sprList_Sheet1.Columns.Get(6).Locked = False
        Me.sprList_Sheet1.Columns.Get(6).Tag = "처방의명"
        Me.sprList_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(6).Width = 70.0!
        TextCellType8.ReadOnly = True
        Me.sprList_Sheet1.Columns.Get(7).CellType = TextCellType8
        Me.sprList_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(7).Label = "처방전" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "발급번호"
        Me.sprList_Sheet1.Columns.Get(7).Locked = False
        Me.sprList_Sheet1.Columns.Get(7).Tag = "처방전발급번호"
        Me.sprList_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(7).Width = 89.0!
        TextCellType9.ReadOnly = True
        Me.sprList_Sheet1.Columns.Get(8).CellType = TextCellType9
        Me.sprList_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(8).Label = "상병기호"
        Me.sprList_Sheet1.Columns.Get(8).Locked = False
        Me.sprList_Sheet1.Columns.Get(8).Tag = "상병기호"
        Me.sprList_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType10.ReadOnly = True
        Me.sprList_Sheet1.Columns.Get(9).CellType = TextCellType10
        Me.sprList_Sheet1.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(9).Label = "담당자명"
        Me.sprList_Sheet1.Columns.Get(9).Locked = False
        Me.sprList_Sheet1.Columns.Get(9).Tag = "담당자명"
        Me.sprList_Sheet1.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(9).Width = 70.0!
        TextCellType11.ReadOnly = True
        Me.sprList_Sheet1.Columns.Get(10).CellType = TextCellType11
        Me.sprList_Sheet1.Columns.Get(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(10).Label = "보고유형"
        Me.sprList_Sheet1.Columns.Get(10).Locked = False
        Me.sprList_Sheet1.Columns.Get(10).Tag = "보고유형"
        Me.sprList_Sheet1.Columns.Get(10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType12.ReadOnly = True
        Me.sprList_Sheet1.Columns.Get(11).CellType = TextCellType12
        Me.sprList_Sheet1.Columns.Get(11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(11).Label = "보고" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "구분"
        Me.sprList_Sheet1.Columns.Get(11).Locked = False
        Me.sprList_Sheet1.Columns.Get(11).Tag = "보고구분"
        Me.sprList_Sheet1.Columns.Get(11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(11).Width = 40.0!
        TextCellType13.ReadOnly = True
        Me.sprList_Sheet1.Columns.Get(12).CellType = TextCellType13
        Me.sprList_Sheet1.Columns.Get(12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(12).Label = "Nims" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "전송"
        Me.sprList_Sheet1.Columns.Get(12).Locked = False
        Me.sprList_Sheet1.Columns.Get(12).Tag = "Nims전송"
        Me.sprList_Sheet1.Columns.Get(12).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(12).Width = 43.0!
        Me.sprList_Sheet1.Columns.Get(13).Label = " "
        Me.sprList_Sheet1.Columns.Get(13).Tag = "변경"
        Me.sprList_Sheet1.Columns.Get(13).Width = 48.0!
        Me.sprList_Sheet1.Columns.Get(14).Label = " "
        Me.sprList_Sheet1.Columns.Get(14).Locked = True
        Me.sprList_Sheet1.Columns.Get(14).Tag = "취소"
        Me.sprList_Sheet1.Columns.Get(14).Width = 48.0!
        TextCellType14.ReadOnly = True
        Me.sprList_Sheet1.Columns.Get(15).CellType = TextCellType14
        Me.sprList_Sheet1.Columns.Get(15).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(15).Label = "사용자보고식별번호"
        Me.sprList_Sheet1.Columns.Get(15).Locked = False
        Me.sprList_Sheet1.Columns.Get(15).Tag = "사용자보고식별번호"
        Me.sprList_Sheet1.Columns.Get(15).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(15).Width = 160.0!
        TextCellType15.ReadOnly = True
        Me.sprList_Sheet1.Columns.Get(16).CellType = TextCellType15
        Me.sprList_Sheet1.Columns.Get(16).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(16).Label = "참조사용자" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "보고식별번호"
        Me.sprList_Sheet1.Columns.Get(16).Locked = False
        Me.sprList_Sheet1.Columns.Get(16).Tag = "참조사용자보고식별번호"
        Me.sprList_Sheet1.Columns.Get(16).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(16).Width = 160.0!
        Me.sprList_Sheet1.Columns.Get(17).CellType = TextCellType16
        Me.sprList_Sheet1.Columns.Get(17).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(17).Label = "수불비고"
        Me.sprList_Sheet1.Columns.Get(17).Locked = True
        Me.sprList_Sheet1.Columns.Get(17).Tag = "수불비고"
        Me.sprList_Sheet1.Columns.Get(17).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(17).Width = 100.0!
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
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtUserNo)
        Me.Panel1.Controls.Add(Me.LabelX11)
        Me.Panel1.Controls.Add(Me.LabelX9)
        Me.Panel1.Controls.Add(Me.LabelX8)
        Me.Panel1.Controls.Add(Me.LabelX6)
        Me.Panel1.Controls.Add(Me.LabelX4)
        Me.Panel1.Controls.Add(Me.LabelX7)
        Me.Panel1.Controls.Add(Me.LabelX2)
        Me.Panel1.Controls.Add(Me.LabelX10)
        Me.Panel1.Controls.Add(Me.txtSuname)
        Me.Panel1.Controls.Add(Me.txtMyung)
        Me.Panel1.Controls.Add(Me.txtJejoNO)
        Me.Panel1.Controls.Add(Me.txtilno)
        Me.Panel1.Controls.Add(Me.optBogoYmd)
        Me.Panel1.Controls.Add(Me.dtpSymd)
        Me.Panel1.Controls.Add(Me.dtpEymd)
        Me.Panel1.Controls.Add(Me.txtCode)
        Me.Panel1.Controls.Add(Me.optYmd)
        Me.Panel1.Controls.Add(Me.txtBogoCompany)
        Me.Panel1.Controls.Add(Me.cmbBogoState)
        Me.Panel1.Controls.Add(Me.btnSearch)
        Me.Panel1.Controls.Add(Me.cmbBogoYuhyung)
        Me.Panel1.Controls.Add(Me.txtName)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1008, 79)
        Me.Panel1.TabIndex = 76
        '
        'txtUserNo
        '
        '
        '
        '
        Me.txtUserNo.Border.Class = "TextBoxBorder"
        Me.txtUserNo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtUserNo.Location = New System.Drawing.Point(541, 53)
        Me.txtUserNo.Name = "txtUserNo"
        Me.txtUserNo.PreventEnterBeep = True
        Me.txtUserNo.Size = New System.Drawing.Size(201, 21)
        Me.txtUserNo.TabIndex = 147
        '
        'LabelX11
        '
        '
        '
        '
        Me.LabelX11.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX11.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX11.BackgroundStyle.BorderColor = System.Drawing.Color.Gray
        Me.LabelX11.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX11.BackgroundStyle.BorderLeftWidth = 1
        Me.LabelX11.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX11.BackgroundStyle.BorderRightWidth = 1
        Me.LabelX11.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX11.BackgroundStyle.BorderTopWidth = 1
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Location = New System.Drawing.Point(422, 53)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(117, 21)
        Me.LabelX11.TabIndex = 146
        Me.LabelX11.Text = "보고식별번호"
        Me.LabelX11.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX9
        '
        '
        '
        '
        Me.LabelX9.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX9.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX9.BackgroundStyle.BorderColor = System.Drawing.Color.Gray
        Me.LabelX9.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX9.BackgroundStyle.BorderLeftWidth = 1
        Me.LabelX9.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX9.BackgroundStyle.BorderRightWidth = 1
        Me.LabelX9.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX9.BackgroundStyle.BorderTopWidth = 1
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Location = New System.Drawing.Point(422, 29)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(117, 21)
        Me.LabelX9.TabIndex = 145
        Me.LabelX9.Text = "수진자명/담당자명"
        Me.LabelX9.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX8
        '
        '
        '
        '
        Me.LabelX8.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX8.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX8.BackgroundStyle.BorderColor = System.Drawing.Color.Gray
        Me.LabelX8.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX8.BackgroundStyle.BorderLeftWidth = 1
        Me.LabelX8.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX8.BackgroundStyle.BorderRightWidth = 1
        Me.LabelX8.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX8.BackgroundStyle.BorderTopWidth = 1
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Location = New System.Drawing.Point(218, 53)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(71, 21)
        Me.LabelX8.TabIndex = 144
        Me.LabelX8.Text = "일련번호"
        Me.LabelX8.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX6
        '
        '
        '
        '
        Me.LabelX6.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX6.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX6.BackgroundStyle.BorderColor = System.Drawing.Color.Gray
        Me.LabelX6.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX6.BackgroundStyle.BorderLeftWidth = 1
        Me.LabelX6.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX6.BackgroundStyle.BorderRightWidth = 1
        Me.LabelX6.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX6.BackgroundStyle.BorderTopWidth = 1
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Location = New System.Drawing.Point(218, 29)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(71, 21)
        Me.LabelX6.TabIndex = 143
        Me.LabelX6.Text = "제조번호"
        Me.LabelX6.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX4
        '
        '
        '
        '
        Me.LabelX4.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX4.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX4.BackgroundStyle.BorderColor = System.Drawing.Color.Gray
        Me.LabelX4.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX4.BackgroundStyle.BorderLeftWidth = 1
        Me.LabelX4.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX4.BackgroundStyle.BorderRightWidth = 1
        Me.LabelX4.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX4.BackgroundStyle.BorderTopWidth = 1
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(218, 5)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(71, 21)
        Me.LabelX4.TabIndex = 142
        Me.LabelX4.Text = "제품코드"
        Me.LabelX4.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX7
        '
        '
        '
        '
        Me.LabelX7.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX7.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX7.BackgroundStyle.BorderColor = System.Drawing.Color.Gray
        Me.LabelX7.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX7.BackgroundStyle.BorderLeftWidth = 1
        Me.LabelX7.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX7.BackgroundStyle.BorderRightWidth = 1
        Me.LabelX7.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX7.BackgroundStyle.BorderTopWidth = 1
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Location = New System.Drawing.Point(10, 53)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(71, 21)
        Me.LabelX7.TabIndex = 141
        Me.LabelX7.Text = "보고상태"
        Me.LabelX7.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX2
        '
        '
        '
        '
        Me.LabelX2.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX2.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX2.BackgroundStyle.BorderColor = System.Drawing.Color.Gray
        Me.LabelX2.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX2.BackgroundStyle.BorderLeftWidth = 1
        Me.LabelX2.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX2.BackgroundStyle.BorderRightWidth = 1
        Me.LabelX2.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX2.BackgroundStyle.BorderTopWidth = 1
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(10, 29)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(71, 21)
        Me.LabelX2.TabIndex = 140
        Me.LabelX2.Text = "보고유형"
        Me.LabelX2.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX10
        '
        '
        '
        '
        Me.LabelX10.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX10.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX10.BackgroundStyle.BorderColor = System.Drawing.Color.Gray
        Me.LabelX10.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX10.BackgroundStyle.BorderLeftWidth = 1
        Me.LabelX10.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX10.BackgroundStyle.BorderRightWidth = 1
        Me.LabelX10.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX10.BackgroundStyle.BorderTopWidth = 1
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Location = New System.Drawing.Point(10, 5)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(71, 21)
        Me.LabelX10.TabIndex = 139
        Me.LabelX10.Text = "보고업체명"
        Me.LabelX10.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'txtSuname
        '
        '
        '
        '
        Me.txtSuname.Border.Class = "TextBoxBorder"
        Me.txtSuname.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSuname.Location = New System.Drawing.Point(541, 29)
        Me.txtSuname.Name = "txtSuname"
        Me.txtSuname.PreventEnterBeep = True
        Me.txtSuname.Size = New System.Drawing.Size(100, 21)
        Me.txtSuname.TabIndex = 138
        '
        'txtMyung
        '
        '
        '
        '
        Me.txtMyung.Border.Class = "TextBoxBorder"
        Me.txtMyung.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMyung.Location = New System.Drawing.Point(422, 5)
        Me.txtMyung.Name = "txtMyung"
        Me.txtMyung.PreventEnterBeep = True
        Me.txtMyung.ReadOnly = True
        Me.txtMyung.Size = New System.Drawing.Size(320, 21)
        Me.txtMyung.TabIndex = 136
        '
        'txtJejoNO
        '
        '
        '
        '
        Me.txtJejoNO.Border.Class = "TextBoxBorder"
        Me.txtJejoNO.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtJejoNO.Location = New System.Drawing.Point(291, 29)
        Me.txtJejoNO.Name = "txtJejoNO"
        Me.txtJejoNO.PreventEnterBeep = True
        Me.txtJejoNO.Size = New System.Drawing.Size(129, 21)
        Me.txtJejoNO.TabIndex = 135
        '
        'txtilno
        '
        '
        '
        '
        Me.txtilno.Border.Class = "TextBoxBorder"
        Me.txtilno.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtilno.Location = New System.Drawing.Point(291, 53)
        Me.txtilno.Name = "txtilno"
        Me.txtilno.PreventEnterBeep = True
        Me.txtilno.Size = New System.Drawing.Size(129, 21)
        Me.txtilno.TabIndex = 133
        '
        'optBogoYmd
        '
        Me.optBogoYmd.AutoSize = True
        Me.optBogoYmd.Checked = True
        Me.optBogoYmd.Location = New System.Drawing.Point(764, 13)
        Me.optBogoYmd.Name = "optBogoYmd"
        Me.optBogoYmd.Size = New System.Drawing.Size(71, 16)
        Me.optBogoYmd.TabIndex = 128
        Me.optBogoYmd.TabStop = True
        Me.optBogoYmd.Text = "보고일자"
        Me.optBogoYmd.UseVisualStyleBackColor = True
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
        Me.dtpSymd.Location = New System.Drawing.Point(764, 41)
        '
        '
        '
        '
        '
        '
        Me.dtpSymd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpSymd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtpSymd.MonthCalendar.ClearButtonVisible = True
        Me.dtpSymd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtpSymd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpSymd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtpSymd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtpSymd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtpSymd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtpSymd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpSymd.MonthCalendar.DisplayMonth = New Date(2018, 3, 1, 0, 0, 0, 0)
        Me.dtpSymd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtpSymd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpSymd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtpSymd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpSymd.MonthCalendar.TodayButtonVisible = True
        Me.dtpSymd.Name = "dtpSymd"
        Me.dtpSymd.Size = New System.Drawing.Size(113, 21)
        Me.dtpSymd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtpSymd.TabIndex = 121
        Me.dtpSymd.Value = New Date(2018, 3, 27, 20, 4, 53, 278)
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
        Me.dtpEymd.Location = New System.Drawing.Point(883, 41)
        '
        '
        '
        '
        '
        '
        Me.dtpEymd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpEymd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtpEymd.MonthCalendar.ClearButtonVisible = True
        Me.dtpEymd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtpEymd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpEymd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtpEymd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtpEymd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtpEymd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtpEymd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpEymd.MonthCalendar.DisplayMonth = New Date(2018, 3, 1, 0, 0, 0, 0)
        Me.dtpEymd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtpEymd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpEymd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtpEymd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpEymd.MonthCalendar.TodayButtonVisible = True
        Me.dtpEymd.Name = "dtpEymd"
        Me.dtpEymd.Size = New System.Drawing.Size(113, 21)
        Me.dtpEymd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtpEymd.TabIndex = 122
        Me.dtpEymd.Value = New Date(2018, 3, 27, 20, 4, 53, 307)
        '
        'txtCode
        '
        '
        '
        '
        Me.txtCode.Border.Class = "TextBoxBorder"
        Me.txtCode.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.txtCode.ButtonCustom.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF002).ToString()
        Me.txtCode.ButtonCustom.SymbolColor = System.Drawing.Color.Blue
        Me.txtCode.ButtonCustom.Visible = True
        Me.txtCode.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtCode.Location = New System.Drawing.Point(291, 5)
        Me.txtCode.Name = "txtCode"
        Me.txtCode.PreventEnterBeep = True
        Me.txtCode.Size = New System.Drawing.Size(129, 21)
        Me.txtCode.TabIndex = 131
        '
        'optYmd
        '
        Me.optYmd.AutoSize = True
        Me.optYmd.Location = New System.Drawing.Point(841, 13)
        Me.optYmd.Name = "optYmd"
        Me.optYmd.Size = New System.Drawing.Size(71, 16)
        Me.optYmd.TabIndex = 129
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
        Me.txtBogoCompany.Location = New System.Drawing.Point(83, 5)
        Me.txtBogoCompany.Name = "txtBogoCompany"
        Me.txtBogoCompany.PreventEnterBeep = True
        Me.txtBogoCompany.ReadOnly = True
        Me.txtBogoCompany.Size = New System.Drawing.Size(129, 21)
        Me.txtBogoCompany.TabIndex = 115
        '
        'cmbBogoState
        '
        Me.cmbBogoState.DisplayMember = "Text"
        Me.cmbBogoState.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbBogoState.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBogoState.FormattingEnabled = True
        Me.cmbBogoState.ItemHeight = 16
        Me.cmbBogoState.Location = New System.Drawing.Point(83, 52)
        Me.cmbBogoState.Name = "cmbBogoState"
        Me.cmbBogoState.Size = New System.Drawing.Size(129, 22)
        Me.cmbBogoState.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbBogoState.TabIndex = 127
        '
        'btnSearch
        '
        Me.btnSearch.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSearch.Location = New System.Drawing.Point(930, 7)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor()
        Me.btnSearch.Size = New System.Drawing.Size(66, 26)
        Me.btnSearch.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSearch.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF002).ToString()
        Me.btnSearch.SymbolSize = 10.0!
        Me.btnSearch.TabIndex = 123
        Me.btnSearch.Text = "조회"
        '
        'cmbBogoYuhyung
        '
        Me.cmbBogoYuhyung.DisplayMember = "Text"
        Me.cmbBogoYuhyung.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbBogoYuhyung.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBogoYuhyung.FormattingEnabled = True
        Me.cmbBogoYuhyung.ItemHeight = 16
        Me.cmbBogoYuhyung.Location = New System.Drawing.Point(83, 28)
        Me.cmbBogoYuhyung.Name = "cmbBogoYuhyung"
        Me.cmbBogoYuhyung.Size = New System.Drawing.Size(129, 22)
        Me.cmbBogoYuhyung.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbBogoYuhyung.TabIndex = 120
        '
        'txtName
        '
        '
        '
        '
        Me.txtName.Border.Class = "TextBoxBorder"
        Me.txtName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtName.Location = New System.Drawing.Point(642, 29)
        Me.txtName.Name = "txtName"
        Me.txtName.PreventEnterBeep = True
        Me.txtName.Size = New System.Drawing.Size(100, 21)
        Me.txtName.TabIndex = 116
        '
        'pnlTop
        '
        Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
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
        Me.pnlTop.TabIndex = 75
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
        Me.btnExit.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF011).ToString()
        Me.btnExit.SymbolColor = System.Drawing.Color.Red
        Me.btnExit.SymbolSize = 15.0!
        Me.btnExit.TabIndex = 64
        Me.btnExit.Text = "종료(&X)"
        '
        'DrugProductForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1008, 615)
        Me.Controls.Add(Me.sprList2)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.sprList)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pnlTop)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "DrugProductForm"
        Me.Text = "투약보고목록"
        CType(Me.sprList2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprList2_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dtpSymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpEymd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
