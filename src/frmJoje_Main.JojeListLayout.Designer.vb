Partial Class frmJoje_Main
    Inherits DevComponents.DotNetBar.OfficeForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim FlatScrollBarRenderer11 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim NamedStyle5 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerFooterFlatOffice2016White")
        Dim GrowCornerRenderer2 As FarPoint.Win.Spread.CellType.FlatCornerFooterRenderer = New FarPoint.Win.Spread.CellType.FlatCornerFooterRenderer()
        Dim NamedStyle1 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderFlatOffice2016White")
        Dim FlatColumnHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim NamedStyle4 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarFlatOffice2016White")
        Dim FilterBarCellType1 As FarPoint.Win.Spread.CellType.FilterBarCellType = New FarPoint.Win.Spread.CellType.FilterBarCellType()
        Dim NamedStyle8 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarHeaderFlatOffice2016White")
        Dim FlatFilterBarHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim NamedStyle6 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnFooterFlatOffice2016White")
        Dim FlatColumnFooterRenderer1 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim NamedStyle2 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderFlatOffice2016White")
        Dim FlatRowHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim NamedStyle3 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerHeaderFlatOffice2016White")
        Dim FlatCornerHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer()
        Dim NamedStyle7 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim GeneralCellType1 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Dim CustomSkin2 As FarPoint.Win.Spread.SpreadSkin = New FarPoint.Win.Spread.SpreadSkin()
        Dim ColumnFooterDefaultStyle1 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnFooterFlatOffice2016White")
        Dim ColumnHeaderDefaultStyle1 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderFlatOffice2016White")
        Dim CornerDefaultStyle1 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerHeaderFlatOffice2016White")
        Dim DefaultStyle1 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim FilterBarDefaultStyle1 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarFlatOffice2016White")
        Dim FilterBarHeaderDefaultStyle1 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarHeaderFlatOffice2016White")
        Dim FlatFocusIndicatorRenderer1 As FarPoint.Win.Spread.FlatFocusIndicatorRenderer = New FarPoint.Win.Spread.FlatFocusIndicatorRenderer()
        Dim FlatInterfaceRenderer1 As FarPoint.Win.Spread.FlatInterfaceRenderer = New FarPoint.Win.Spread.FlatInterfaceRenderer()
        Dim RowHeaderDefaultStyle1 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderFlatOffice2016White")
        Dim FlatScrollBarRenderer22 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim StatusBarSkin1 As FarPoint.Win.Spread.StatusBarSkin = New FarPoint.Win.Spread.StatusBarSkin()
        Dim FlatScrollBarRenderer33 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim CheckBoxCellType2 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJoje_Main))
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorder1 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.Dotted, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.Dotted, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.Thin, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.Dotted, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.Dotted), False, False)
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType6 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType7 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType8 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType9 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType10 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType11 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Me.sprDCList_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDCList_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDCList_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprDCList_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprDCList_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderEnhanced"
        Me.sprDCList_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprDCList_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDCList_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDCList_Sheet1.SelectionPolicy = FarPoint.Win.Spread.Model.SelectionPolicy.MultiRange
        Me.sprDCList_Sheet1.SelectionUnit = FarPoint.Win.Spread.Model.SelectionUnit.Row
        Me.sprDCList_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDCList_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDCList_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprDCList_Sheet1.SheetCornerStyle.Locked = False
        Me.sprDCList_Sheet1.SheetCornerStyle.Parent = "CornerEnhanced"
        Me.sprDCList_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprDCList_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDCList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Splitter1.Location = New System.Drawing.Point(503, 0)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(2, 634)
        Me.Splitter1.TabIndex = 286
        Me.Splitter1.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.btnWjForeignNum)
        Me.Panel5.Controls.Add(Me.Panel3)
        Me.Panel5.Controls.Add(Me.Splitter3)
        Me.Panel5.Controls.Add(Me.PanelEx2)
        Me.Panel5.Controls.Add(Me.splitter)
        Me.Panel5.Controls.Add(Me.pnlSub)
        Me.Panel5.Controls.Add(Me.sprInfo)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Location = New System.Drawing.Point(505, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(759, 634)
        Me.Panel5.TabIndex = 285
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.btnClear)
        Me.Panel3.Controls.Add(Me.sprJojeList)
        Me.Panel3.Controls.Add(Me.LabelX3)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 220)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(759, 207)
        Me.Panel3.TabIndex = 299
        '
        'btnClear
        '
        Me.btnClear.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClear.BackColor = System.Drawing.Color.MidnightBlue
        Me.btnClear.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnClear.Location = New System.Drawing.Point(681, 2)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 20)
        Me.btnClear.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnClear.Symbol = ChrW(&HF1DA)
        Me.btnClear.SymbolSize = 13.0!
        Me.btnClear.TabIndex = 292
        Me.btnClear.Text = "초기화"
        Me.btnClear.TextColor = System.Drawing.Color.White
        '
        'sprJojeList
        '
        Me.sprJojeList.AccessibleDescription = "sprJojeList, Sheet1, Row 0, Column 0, "
        Me.sprJojeList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprJojeList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprJojeList.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprJojeList.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprJojeList.HorizontalScrollBar.Renderer = FlatScrollBarRenderer11
        Me.sprJojeList.Location = New System.Drawing.Point(0, 23)
        Me.sprJojeList.Name = "sprJojeList"
        NamedStyle5.BackColor = System.Drawing.Color.White
        NamedStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle5.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle5.Renderer = GrowCornerRenderer2
        NamedStyle5.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle1.BackColor = System.Drawing.Color.White
        NamedStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle1.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatColumnHeaderRenderer1.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnHeaderRenderer1.BackColor = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer1.BackColor2 = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer1.DarkColor = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer1.Font = Nothing
        FlatColumnHeaderRenderer1.ForeColor = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer1.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.[Default]
        FlatColumnHeaderRenderer1.LightColor = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer1.Name = "FlatColumnHeaderRenderer31"
        FlatColumnHeaderRenderer1.TextRotationAngle = 0.0R
        FlatColumnHeaderRenderer1.VerticalAlignment = FarPoint.Win.VerticalAlignment.[Default]
        NamedStyle1.Renderer = FlatColumnHeaderRenderer1
        NamedStyle1.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle4.BackColor = System.Drawing.Color.White
        FilterBarCellType1.FormatString = ""
        NamedStyle4.CellType = FilterBarCellType1
        NamedStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle4.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle4.Renderer = FilterBarCellType1
        NamedStyle4.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle8.BackColor = System.Drawing.Color.White
        NamedStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle8.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatFilterBarHeaderRenderer1.BackColor = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer1.BackColor2 = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer1.DarkColor = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer1.Font = Nothing
        FlatFilterBarHeaderRenderer1.ForeColor = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer1.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.[Default]
        FlatFilterBarHeaderRenderer1.LightColor = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer1.Name = "FlatFilterBarHeaderRenderer31"
        FlatFilterBarHeaderRenderer1.TextRotationAngle = 0.0R
        FlatFilterBarHeaderRenderer1.VerticalAlignment = FarPoint.Win.VerticalAlignment.[Default]
        NamedStyle8.Renderer = FlatFilterBarHeaderRenderer1
        NamedStyle8.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle6.BackColor = System.Drawing.Color.White
        NamedStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle6.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatColumnFooterRenderer1.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnFooterRenderer1.BackColor = System.Drawing.Color.Empty
        FlatColumnFooterRenderer1.BackColor2 = System.Drawing.Color.Empty
        FlatColumnFooterRenderer1.DarkColor = System.Drawing.Color.Empty
        FlatColumnFooterRenderer1.Font = Nothing
        FlatColumnFooterRenderer1.ForeColor = System.Drawing.Color.Empty
        FlatColumnFooterRenderer1.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.[Default]
        FlatColumnFooterRenderer1.LightColor = System.Drawing.Color.Empty
        FlatColumnFooterRenderer1.Name = "FlatColumnFooterRenderer31"
        FlatColumnFooterRenderer1.TextRotationAngle = 0.0R
        FlatColumnFooterRenderer1.VerticalAlignment = FarPoint.Win.VerticalAlignment.[Default]
        NamedStyle6.Renderer = FlatColumnFooterRenderer1
        NamedStyle6.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle2.BackColor = System.Drawing.Color.White
        NamedStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle2.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatRowHeaderRenderer1.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatRowHeaderRenderer1.BackColor = System.Drawing.Color.Empty
        FlatRowHeaderRenderer1.BackColor2 = System.Drawing.Color.Empty
        FlatRowHeaderRenderer1.DarkColor = System.Drawing.Color.Empty
        FlatRowHeaderRenderer1.Font = Nothing
        FlatRowHeaderRenderer1.ForeColor = System.Drawing.Color.Empty
        FlatRowHeaderRenderer1.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.[Default]
        FlatRowHeaderRenderer1.LightColor = System.Drawing.Color.Empty
        FlatRowHeaderRenderer1.Name = "FlatRowHeaderRenderer31"
        FlatRowHeaderRenderer1.TextRotationAngle = 0.0R
        FlatRowHeaderRenderer1.VerticalAlignment = FarPoint.Win.VerticalAlignment.[Default]
        NamedStyle2.Renderer = FlatRowHeaderRenderer1
        NamedStyle2.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle3.BackColor = System.Drawing.Color.White
        NamedStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle3.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle3.Renderer = FlatCornerHeaderRenderer1
        NamedStyle3.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle7.BackColor = System.Drawing.SystemColors.Window
        NamedStyle7.CellType = GeneralCellType1
        NamedStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        NamedStyle7.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle7.Renderer = GeneralCellType1
        NamedStyle7.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprJojeList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprJojeList_Sheet1})
        Me.sprJojeList.Size = New System.Drawing.Size(759, 184)
        ColumnFooterDefaultStyle1.BackColor = System.Drawing.Color.White
        ColumnFooterDefaultStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        ColumnFooterDefaultStyle1.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        ColumnFooterDefaultStyle1.Renderer = FlatColumnFooterRenderer1
        ColumnFooterDefaultStyle1.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        ColumnFooterDefaultStyle1.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        CustomSkin2.ColumnFooterDefaultStyle = ColumnFooterDefaultStyle1
        ColumnHeaderDefaultStyle1.BackColor = System.Drawing.Color.White
        ColumnHeaderDefaultStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        ColumnHeaderDefaultStyle1.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        ColumnHeaderDefaultStyle1.Renderer = FlatColumnHeaderRenderer1
        ColumnHeaderDefaultStyle1.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        ColumnHeaderDefaultStyle1.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        CustomSkin2.ColumnHeaderDefaultStyle = ColumnHeaderDefaultStyle1
        CornerDefaultStyle1.BackColor = System.Drawing.Color.White
        CornerDefaultStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        CornerDefaultStyle1.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        CornerDefaultStyle1.Renderer = FlatCornerHeaderRenderer1
        CornerDefaultStyle1.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        CornerDefaultStyle1.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        CustomSkin2.CornerDefaultStyle = CornerDefaultStyle1
        DefaultStyle1.BackColor = System.Drawing.SystemColors.Window
        DefaultStyle1.CellType = GeneralCellType1
        DefaultStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DefaultStyle1.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        DefaultStyle1.Renderer = GeneralCellType1
        DefaultStyle1.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        DefaultStyle1.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        CustomSkin2.DefaultStyle = DefaultStyle1
        FilterBarDefaultStyle1.BackColor = System.Drawing.Color.White
        FilterBarDefaultStyle1.CellType = FilterBarCellType1
        FilterBarDefaultStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        FilterBarDefaultStyle1.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FilterBarDefaultStyle1.Renderer = FilterBarCellType1
        FilterBarDefaultStyle1.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        FilterBarDefaultStyle1.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        CustomSkin2.FilterBarDefaultStyle = FilterBarDefaultStyle1
        FilterBarHeaderDefaultStyle1.BackColor = System.Drawing.Color.White
        FilterBarHeaderDefaultStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        FilterBarHeaderDefaultStyle1.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FilterBarHeaderDefaultStyle1.Renderer = FlatFilterBarHeaderRenderer1
        FilterBarHeaderDefaultStyle1.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        FilterBarHeaderDefaultStyle1.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        CustomSkin2.FilterBarHeaderDefaultStyle = FilterBarHeaderDefaultStyle1
        CustomSkin2.FocusRenderer = FlatFocusIndicatorRenderer1
        FlatInterfaceRenderer1.ArrowColorDisabled = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(87, Byte), Integer))
        FlatInterfaceRenderer1.ArrowColorEnabled = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatInterfaceRenderer1.SplitBarBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        CustomSkin2.InterfaceRenderer = FlatInterfaceRenderer1
        CustomSkin2.Name = "CustomSkin2"
        RowHeaderDefaultStyle1.BackColor = System.Drawing.Color.White
        RowHeaderDefaultStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        RowHeaderDefaultStyle1.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        RowHeaderDefaultStyle1.Renderer = FlatRowHeaderRenderer1
        RowHeaderDefaultStyle1.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        RowHeaderDefaultStyle1.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        CustomSkin2.RowHeaderDefaultStyle = RowHeaderDefaultStyle1
        FlatScrollBarRenderer22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        CustomSkin2.ScrollBarRenderer = FlatScrollBarRenderer22
        StatusBarSkin1.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(70, Byte), Integer))
        StatusBarSkin1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        StatusBarSkin1.ForeColor = System.Drawing.Color.White
        StatusBarSkin1.Name = "Office2016White"
        StatusBarSkin1.ZoomButtonHoverColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(103, Byte), Integer))
        StatusBarSkin1.ZoomSliderColor = System.Drawing.Color.White
        StatusBarSkin1.ZoomSliderHoverColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(103, Byte), Integer))
        StatusBarSkin1.ZoomSliderTrackColor = System.Drawing.Color.White
        CustomSkin2.StatusBarSkin = StatusBarSkin1
        Me.sprJojeList.Skin = CustomSkin2
        Me.sprJojeList.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {NamedStyle5, NamedStyle1, NamedStyle4, NamedStyle8, NamedStyle6, NamedStyle2, NamedStyle3, NamedStyle7})
        Me.sprJojeList.TabIndex = 291
        Me.sprJojeList.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprJojeList.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprJojeList.VerticalScrollBar.Renderer = FlatScrollBarRenderer33
        '
        'sprJojeList_Sheet1
        '
        Me.sprJojeList_Sheet1.Reset()
        Me.sprJojeList_Sheet1.SheetName = "Sheet1"
        'Formulas and custom names must be loaded with R1C1 reference style
        Me.sprJojeList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprJojeList_Sheet1.ColumnCount = 12
        Me.sprJojeList_Sheet1.RowCount = 1
        Me.sprJojeList_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprJojeList_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJojeList_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJojeList_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJojeList_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprJojeList_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprJojeList_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprJojeList_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprJojeList_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJojeList_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJojeList_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "C"
        Me.sprJojeList_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "DC"
        Me.sprJojeList_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "코드"
        Me.sprJojeList_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "전산코드"
        Me.sprJojeList_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "약수가명칭"
        Me.sprJojeList_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "일투"
        Me.sprJojeList_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "D"
        Me.sprJojeList_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "총"
        Me.sprJojeList_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "사용량"
        Me.sprJojeList_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "기간"
        Me.sprJojeList_Sheet1.ColumnHeader.Cells.Get(0, 10).Value = "일자리스트"
        Me.sprJojeList_Sheet1.ColumnHeader.Cells.Get(0, 11).Value = "구분"
        Me.sprJojeList_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJojeList_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJojeList_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJojeList_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprJojeList_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprJojeList_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprJojeList_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprJojeList_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJojeList_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        CheckBoxCellType2.Picture.False = CType(resources.GetObject("resource.False"), System.Drawing.Image)
        CheckBoxCellType2.Picture.FalseDisabled = CType(resources.GetObject("resource.FalseDisabled"), System.Drawing.Image)
        CheckBoxCellType2.Picture.FalsePressed = CType(resources.GetObject("resource.FalsePressed"), System.Drawing.Image)
        CheckBoxCellType2.Picture.Indeterminate = CType(resources.GetObject("resource.Indeterminate"), System.Drawing.Image)
        CheckBoxCellType2.Picture.IndeterminateDisabled = CType(resources.GetObject("resource.IndeterminateDisabled"), System.Drawing.Image)
        CheckBoxCellType2.Picture.IndeterminatePressed = CType(resources.GetObject("resource.IndeterminatePressed"), System.Drawing.Image)
        CheckBoxCellType2.Picture.True = CType(resources.GetObject("resource.True"), System.Drawing.Image)
        CheckBoxCellType2.Picture.TrueDisabled = CType(resources.GetObject("resource.TrueDisabled"), System.Drawing.Image)
        CheckBoxCellType2.Picture.TruePressed = CType(resources.GetObject("resource.TruePressed"), System.Drawing.Image)
        Me.sprJojeList_Sheet1.Columns.Get(0).CellType = CheckBoxCellType2
        Me.sprJojeList_Sheet1.Columns.Get(0).Label = "C"
        Me.sprJojeList_Sheet1.Columns.Get(0).Locked = True
        Me.sprJojeList_Sheet1.Columns.Get(0).Tag = "C"
        Me.sprJojeList_Sheet1.Columns.Get(0).Width = 18.0!
        TextCellType1.ReadOnly = True
        Me.sprJojeList_Sheet1.Columns.Get(1).CellType = TextCellType1
        Me.sprJojeList_Sheet1.Columns.Get(1).Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprJojeList_Sheet1.Columns.Get(1).ForeColor = System.Drawing.Color.Red
        Me.sprJojeList_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprJojeList_Sheet1.Columns.Get(1).Label = "DC"
        Me.sprJojeList_Sheet1.Columns.Get(1).Locked = False
        Me.sprJojeList_Sheet1.Columns.Get(1).Tag = "DC"
        Me.sprJojeList_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprJojeList_Sheet1.Columns.Get(1).Width = 35.0!
        TextCellType2.ReadOnly = True
        Me.sprJojeList_Sheet1.Columns.Get(2).CellType = TextCellType2
        Me.sprJojeList_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprJojeList_Sheet1.Columns.Get(2).Label = "코드"
        Me.sprJojeList_Sheet1.Columns.Get(2).Locked = False
        Me.sprJojeList_Sheet1.Columns.Get(2).Tag = "코드"
        Me.sprJojeList_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType3.ReadOnly = True
        Me.sprJojeList_Sheet1.Columns.Get(3).CellType = TextCellType3
        Me.sprJojeList_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprJojeList_Sheet1.Columns.Get(3).Label = "전산코드"
        Me.sprJojeList_Sheet1.Columns.Get(3).Locked = False
        Me.sprJojeList_Sheet1.Columns.Get(3).Tag = "전산코드"
        Me.sprJojeList_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprJojeList_Sheet1.Columns.Get(4).Border = ComplexBorder1
        TextCellType4.ReadOnly = True
        Me.sprJojeList_Sheet1.Columns.Get(4).CellType = TextCellType4
        Me.sprJojeList_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprJojeList_Sheet1.Columns.Get(4).Label = "약수가명칭"
        Me.sprJojeList_Sheet1.Columns.Get(4).Locked = False
        Me.sprJojeList_Sheet1.Columns.Get(4).Tag = "약수가명칭"
        Me.sprJojeList_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprJojeList_Sheet1.Columns.Get(4).Width = 245.0!
        TextCellType5.ReadOnly = True
        Me.sprJojeList_Sheet1.Columns.Get(5).CellType = TextCellType5
        Me.sprJojeList_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprJojeList_Sheet1.Columns.Get(5).Label = "일투"
        Me.sprJojeList_Sheet1.Columns.Get(5).Locked = False
        Me.sprJojeList_Sheet1.Columns.Get(5).Tag = "일투"
        Me.sprJojeList_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprJojeList_Sheet1.Columns.Get(5).Width = 40.0!
        TextCellType6.ReadOnly = True
        Me.sprJojeList_Sheet1.Columns.Get(6).CellType = TextCellType6
        Me.sprJojeList_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprJojeList_Sheet1.Columns.Get(6).Label = "D"
        Me.sprJojeList_Sheet1.Columns.Get(6).Locked = False
        Me.sprJojeList_Sheet1.Columns.Get(6).Tag = "D"
        Me.sprJojeList_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprJojeList_Sheet1.Columns.Get(6).Width = 20.0!
        TextCellType7.ReadOnly = True
        Me.sprJojeList_Sheet1.Columns.Get(7).CellType = TextCellType7
        Me.sprJojeList_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprJojeList_Sheet1.Columns.Get(7).Label = "총"
        Me.sprJojeList_Sheet1.Columns.Get(7).Locked = False
        Me.sprJojeList_Sheet1.Columns.Get(7).Tag = "총"
        Me.sprJojeList_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprJojeList_Sheet1.Columns.Get(7).Width = 25.0!
        Me.sprJojeList_Sheet1.Columns.Get(8).BackColor = System.Drawing.Color.Gainsboro
        Me.sprJojeList_Sheet1.Columns.Get(8).Border = ComplexBorder1
        TextCellType8.ReadOnly = True
        Me.sprJojeList_Sheet1.Columns.Get(8).CellType = TextCellType8
        Me.sprJojeList_Sheet1.Columns.Get(8).Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprJojeList_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprJojeList_Sheet1.Columns.Get(8).Label = "사용량"
        Me.sprJojeList_Sheet1.Columns.Get(8).Tag = "사용량"
        Me.sprJojeList_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprJojeList_Sheet1.Columns.Get(8).Width = 45.0!
        TextCellType9.ReadOnly = True
        Me.sprJojeList_Sheet1.Columns.Get(9).CellType = TextCellType9
        Me.sprJojeList_Sheet1.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprJojeList_Sheet1.Columns.Get(9).Label = "기간"
        Me.sprJojeList_Sheet1.Columns.Get(9).Tag = "기간"
        Me.sprJojeList_Sheet1.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprJojeList_Sheet1.Columns.Get(9).Width = 155.0!
        TextCellType10.ReadOnly = True
        Me.sprJojeList_Sheet1.Columns.Get(10).CellType = TextCellType10
        Me.sprJojeList_Sheet1.Columns.Get(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprJojeList_Sheet1.Columns.Get(10).Label = "일자리스트"
        Me.sprJojeList_Sheet1.Columns.Get(10).Tag = "일자리스트"
        Me.sprJojeList_Sheet1.Columns.Get(10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprJojeList_Sheet1.Columns.Get(10).Width = 281.0!
        TextCellType11.ReadOnly = True
        Me.sprJojeList_Sheet1.Columns.Get(11).CellType = TextCellType11
        Me.sprJojeList_Sheet1.Columns.Get(11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprJojeList_Sheet1.Columns.Get(11).Label = "구분"
        Me.sprJojeList_Sheet1.Columns.Get(11).Locked = False
        Me.sprJojeList_Sheet1.Columns.Get(11).Tag = "구분"
        Me.sprJojeList_Sheet1.Columns.Get(11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprJojeList_Sheet1.Columns.Get(11).Width = 45.0!
        Me.sprJojeList_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJojeList_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJojeList_Sheet1.DefaultStyle.Locked = False
        Me.sprJojeList_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprJojeList_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJojeList_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJojeList_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprJojeList_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprJojeList_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprJojeList_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprJojeList_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJojeList_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJojeList_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJojeList_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprJojeList_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprJojeList_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprJojeList_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprJojeList_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJojeList_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.RowMode
        Me.sprJojeList_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprJojeList_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJojeList_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJojeList_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJojeList_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprJojeList_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprJojeList_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprJojeList_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprJojeList_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJojeList_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJojeList_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprJojeList_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprJojeList_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprJojeList_Sheet1.SheetCornerStyle.Locked = False
        Me.sprJojeList_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprJojeList_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprJojeList_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprJojeList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'LabelX3
        '
        Me.LabelX3.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelX3.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelX3.Location = New System.Drawing.Point(0, 0)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(759, 23)
        Me.LabelX3.Symbol = ChrW(&HF06A)
        Me.LabelX3.SymbolSize = 14.0!
        Me.LabelX3.TabIndex = 289
        Me.LabelX3.Text = "약국 조제내역"
        '
        'Splitter3
        '
        Me.Splitter3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter3.Location = New System.Drawing.Point(0, 218)
        Me.Splitter3.Name = "Splitter3"
        Me.Splitter3.Size = New System.Drawing.Size(759, 2)
        Me.Splitter3.TabIndex = 298
        Me.Splitter3.TabStop = False
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx2.Controls.Add(Me.rtxtMemo)
        Me.PanelEx2.Controls.Add(Me.TableLayoutPanel1)
        Me.PanelEx2.Controls.Add(Me.LabelX2)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx2.Location = New System.Drawing.Point(0, 144)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(759, 74)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx2.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelEx2.Style.ForeColor.Color = System.Drawing.Color.Black
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 294
        Me.PanelEx2.Text = "PanelEx2"
        '
        'rtxtMemo
        '
        Me.rtxtMemo.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.rtxtMemo.BackgroundStyle.BorderBottomWidth = 1
        Me.rtxtMemo.BackgroundStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rtxtMemo.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.rtxtMemo.BackgroundStyle.BorderLeftWidth = 1
        Me.rtxtMemo.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.rtxtMemo.BackgroundStyle.BorderRightWidth = 1
        Me.rtxtMemo.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.rtxtMemo.BackgroundStyle.BorderTopWidth = 1
        Me.rtxtMemo.BackgroundStyle.Class = "RichTextBoxBorder"
        Me.rtxtMemo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.rtxtMemo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtxtMemo.Location = New System.Drawing.Point(23, 0)
        Me.rtxtMemo.Name = "rtxtMemo"
        Me.rtxtMemo.Rtf = "{\rtf1\ansi\ansicpg949\deff0\nouicompat\deflang1033\deflangfe1042{\fonttbl{\f0\fn" &
    "il\fcharset129 \'b1\'bc\'b8\'b2;}}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "{\*\generator Riched20 10.0.22621}\viewkind4\uc1 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "\pard\f0\fs18\la" &
    "ng1042\par" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.rtxtMemo.Size = New System.Drawing.Size(675, 74)
        Me.rtxtMemo.TabIndex = 304
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnMemoDelete, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnMemoSave, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(698, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(61, 74)
        Me.TableLayoutPanel1.TabIndex = 303
        '
        'btnMemoDelete
        '
        Me.btnMemoDelete.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnMemoDelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMemoDelete.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnMemoDelete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMemoDelete.Location = New System.Drawing.Point(2, 39)
        Me.btnMemoDelete.Margin = New System.Windows.Forms.Padding(2)
        Me.btnMemoDelete.Name = "btnMemoDelete"
        Me.btnMemoDelete.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor()
        Me.btnMemoDelete.Size = New System.Drawing.Size(57, 33)
        Me.btnMemoDelete.TabIndex = 302
        Me.btnMemoDelete.Text = "메모삭제"
        Me.btnMemoDelete.TextColor = System.Drawing.Color.White
        '
        'btnMemoSave
        '
        Me.btnMemoSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnMemoSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnMemoSave.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnMemoSave.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMemoSave.Location = New System.Drawing.Point(2, 2)
        Me.btnMemoSave.Margin = New System.Windows.Forms.Padding(2)
        Me.btnMemoSave.Name = "btnMemoSave"
        Me.btnMemoSave.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor()
        Me.btnMemoSave.Size = New System.Drawing.Size(57, 33)
        Me.btnMemoSave.TabIndex = 301
        Me.btnMemoSave.Text = "메모저장"
        Me.btnMemoSave.TextColor = System.Drawing.Color.White
        '
        'LabelX2
        '
        Me.LabelX2.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX2.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX2.BackgroundStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelX2.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX2.BackgroundStyle.BorderLeftWidth = 1
        Me.LabelX2.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX2.BackgroundStyle.BorderRightWidth = 1
        Me.LabelX2.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX2.BackgroundStyle.BorderTopWidth = 1
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelX2.Location = New System.Drawing.Point(0, 0)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(23, 74)
        Me.LabelX2.TabIndex = 294
        Me.LabelX2.Text = "메" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "모" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "장"
        Me.LabelX2.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'splitter
        '
        Me.splitter.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.splitter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.splitter.Location = New System.Drawing.Point(0, 427)
        Me.splitter.Name = "splitter"
        Me.splitter.Size = New System.Drawing.Size(759, 2)
        Me.splitter.TabIndex = 293
        Me.splitter.TabStop = False
        '
        'pnlSub
        '
        Me.pnlSub.Controls.Add(Me.btnCorrection)
        Me.pnlSub.Controls.Add(Me.pnlCompare)
        Me.pnlSub.Controls.Add(Me.pnlDC)
        Me.pnlSub.Controls.Add(Me.btnAutoLineAdd)
        Me.pnlSub.Controls.Add(Me.btnLineAdd)
        Me.pnlSub.Controls.Add(Me.pnlJegoList)
        Me.pnlSub.Controls.Add(Me.lblJego)
        Me.pnlSub.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlSub.Location = New System.Drawing.Point(0, 429)
        Me.pnlSub.Name = "pnlSub"
        Me.pnlSub.Size = New System.Drawing.Size(759, 205)
        Me.pnlSub.TabIndex = 288
        '
        'btnCorrection
        '
        Me.btnCorrection.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnCorrection.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCorrection.BackColor = System.Drawing.Color.SteelBlue
        Me.btnCorrection.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnCorrection.Location = New System.Drawing.Point(655, 1)
        Me.btnCorrection.Name = "btnCorrection"
        Me.btnCorrection.Size = New System.Drawing.Size(101, 20)
        Me.btnCorrection.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnCorrection.TabIndex = 295
        Me.btnCorrection.Text = "자동추가(재입력)"
        Me.btnCorrection.TextColor = System.Drawing.Color.White
        '
        'pnlCompare
        '
        Me.pnlCompare.Controls.Add(Me.sprCompare)
        Me.pnlCompare.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlCompare.Location = New System.Drawing.Point(451, 23)
        Me.pnlCompare.Name = "pnlCompare"
        Me.pnlCompare.Size = New System.Drawing.Size(201, 182)
        Me.pnlCompare.TabIndex = 288
        '
        'sprCompare
        '
        Me.sprCompare.AccessibleDescription = "sprCompare, Sheet1, Row 0, Column 0, "
        Me.sprCompare.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprCompare.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprCompare.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprCompare.HorizontalScrollBar.Name = ""
    End Sub

End Class
