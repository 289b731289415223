Partial Class frmJoje_Main
    Inherits DevComponents.DotNetBar.OfficeForm

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim NamedStyle58 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderEnhanced")
        Dim EnhancedColumnHeaderRenderer11 As FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer()
        Dim NamedStyle59 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarEnhanced")
        Dim FilterBarCellType12 As FarPoint.Win.Spread.CellType.FilterBarCellType = New FarPoint.Win.Spread.CellType.FilterBarCellType()
        Dim NamedStyle60 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnFooterEnhanced")
        Dim EnhancedColumnHeaderRenderer12 As FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer()
        Dim NamedStyle61 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderEnhanced")
        Dim EnhancedRowHeaderRenderer7 As FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer()
        Dim NamedStyle62 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerEnhanced")
        Dim EnhancedCornerRenderer8 As FarPoint.Win.Spread.CellType.EnhancedCornerRenderer = New FarPoint.Win.Spread.CellType.EnhancedCornerRenderer()
        Dim NamedStyle63 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim GeneralCellType20 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Dim SpreadSkin10 As FarPoint.Win.Spread.SpreadSkin = New FarPoint.Win.Spread.SpreadSkin()
        Dim NamedStyle64 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnFooterEnhanced")
        Dim NamedStyle65 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderEnhanced")
        Dim NamedStyle66 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerEnhanced")
        Dim NamedStyle67 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim NamedStyle68 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarEnhanced")
        Dim EnhancedInterfaceRenderer4 As FarPoint.Win.Spread.EnhancedInterfaceRenderer = New FarPoint.Win.Spread.EnhancedInterfaceRenderer()
        Dim EnhancedScrollBarRenderer1 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer()
        Dim StatusBarSkin5 As FarPoint.Win.Spread.StatusBarSkin = New FarPoint.Win.Spread.StatusBarSkin()
        Dim TextCellType20 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim EnhancedScrollBarRenderer2 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer()
        Dim NamedStyle69 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderEnhanced")
        Dim NamedStyle70 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarEnhanced")
        Dim NamedStyle71 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnFooterEnhanced")
        Dim NamedStyle72 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerEnhanced")
        Dim NamedStyle73 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim SpreadSkin11 As FarPoint.Win.Spread.SpreadSkin = New FarPoint.Win.Spread.SpreadSkin()
        Dim EnhancedInterfaceRenderer5 As FarPoint.Win.Spread.EnhancedInterfaceRenderer = New FarPoint.Win.Spread.EnhancedInterfaceRenderer()
        Dim EnhancedScrollBarRenderer3 As FarPoint.Win.Spread.EnhancedScrollBarRenderer = New FarPoint.Win.Spread.EnhancedScrollBarRenderer()
        Dim StatusBarSkin6 As FarPoint.Win.Spread.StatusBarSkin = New FarPoint.Win.Spread.StatusBarSkin()
        Dim TextCellType21 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        NamedStyle58.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(233, Byte), Integer))
        NamedStyle58.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle58.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        EnhancedColumnHeaderRenderer11.BackColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer11.BackColor2 = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer11.DarkColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer11.Font = Nothing
        EnhancedColumnHeaderRenderer11.ForeColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer11.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.General
        EnhancedColumnHeaderRenderer11.LightColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer11.Name = "EnhancedColumnHeaderRenderer11"
        EnhancedColumnHeaderRenderer11.TextRotationAngle = 0R
        EnhancedColumnHeaderRenderer11.VerticalAlignment = FarPoint.Win.VerticalAlignment.General
        NamedStyle58.Renderer = EnhancedColumnHeaderRenderer11
        NamedStyle58.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle59.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(233, Byte), Integer))
        FilterBarCellType12.FormatString = ""
        NamedStyle59.CellType = FilterBarCellType12
        NamedStyle59.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle59.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle59.Renderer = FilterBarCellType12
        NamedStyle59.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle60.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(233, Byte), Integer))
        NamedStyle60.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle60.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        EnhancedColumnHeaderRenderer12.BackColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer12.BackColor2 = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer12.DarkColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer12.Font = Nothing
        EnhancedColumnHeaderRenderer12.ForeColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer12.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.General
        EnhancedColumnHeaderRenderer12.LightColor = System.Drawing.Color.Empty
        EnhancedColumnHeaderRenderer12.Name = "EnhancedColumnHeaderRenderer10"
        EnhancedColumnHeaderRenderer12.TextRotationAngle = 0R
        EnhancedColumnHeaderRenderer12.VerticalAlignment = FarPoint.Win.VerticalAlignment.General
        NamedStyle60.Renderer = EnhancedColumnHeaderRenderer12
        NamedStyle60.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle61.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(247, Byte), Integer))
        NamedStyle61.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle61.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        EnhancedRowHeaderRenderer7.BackColor = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer7.BackColor2 = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer7.DarkColor = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer7.Font = Nothing
        EnhancedRowHeaderRenderer7.ForeColor = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer7.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.General
        EnhancedRowHeaderRenderer7.LightColor = System.Drawing.Color.Empty
        EnhancedRowHeaderRenderer7.Name = "EnhancedRowHeaderRenderer7"
        EnhancedRowHeaderRenderer7.TextRotationAngle = 0R
        EnhancedRowHeaderRenderer7.VerticalAlignment = FarPoint.Win.VerticalAlignment.General
        NamedStyle61.Renderer = EnhancedRowHeaderRenderer7
        NamedStyle61.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle62.BackColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(233, Byte), Integer))
        NamedStyle62.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle62.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle62.Renderer = EnhancedCornerRenderer8
        NamedStyle62.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle63.BackColor = System.Drawing.SystemColors.Window
        NamedStyle63.CellType = GeneralCellType20
        NamedStyle63.ForeColor = System.Drawing.SystemColors.WindowText
        NamedStyle63.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle63.Renderer = GeneralCellType20
        NamedStyle63.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprList_Sheet1})
        Me.sprList.Size = New System.Drawing.Size(503, 369)
        NamedStyle64.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(233, Byte), Integer))
        NamedStyle64.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle64.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle64.Renderer = EnhancedColumnHeaderRenderer12
        NamedStyle64.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle64.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        SpreadSkin10.ColumnFooterDefaultStyle = NamedStyle64
        NamedStyle65.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(233, Byte), Integer))
        NamedStyle65.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle65.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle65.Renderer = EnhancedColumnHeaderRenderer11
        NamedStyle65.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle65.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        SpreadSkin10.ColumnHeaderDefaultStyle = NamedStyle65
        NamedStyle66.BackColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(233, Byte), Integer))
        NamedStyle66.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle66.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle66.Renderer = EnhancedCornerRenderer8
        NamedStyle66.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle66.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        SpreadSkin10.CornerDefaultStyle = NamedStyle66
        NamedStyle67.BackColor = System.Drawing.SystemColors.Window
        NamedStyle67.CellType = GeneralCellType20
        NamedStyle67.ForeColor = System.Drawing.SystemColors.WindowText
        NamedStyle67.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle67.Renderer = GeneralCellType20
        NamedStyle67.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        NamedStyle67.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        SpreadSkin10.DefaultStyle = NamedStyle67
        NamedStyle68.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(233, Byte), Integer))
        NamedStyle68.CellType = FilterBarCellType12
        NamedStyle68.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle68.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle68.Renderer = FilterBarCellType12
        NamedStyle68.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle68.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        SpreadSkin10.FilterBarDefaultStyle = NamedStyle68
        SpreadSkin10.FilterBarHeaderDefaultStyle = NamedStyle61
        EnhancedInterfaceRenderer4.ScrollBoxBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(221, Byte), Integer))
        EnhancedInterfaceRenderer4.SheetTabLowerActiveColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(244, Byte), Integer))
        EnhancedInterfaceRenderer4.SheetTabLowerNormalColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(249, Byte), Integer))
        EnhancedInterfaceRenderer4.SheetTabUpperActiveColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        EnhancedInterfaceRenderer4.SheetTabUpperNormalColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(249, Byte), Integer))
        EnhancedInterfaceRenderer4.TabStripBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(221, Byte), Integer))
        SpreadSkin10.InterfaceRenderer = EnhancedInterfaceRenderer4
        SpreadSkin10.Name = "CustomSkin2"
        SpreadSkin10.RowHeaderDefaultStyle = NamedStyle61
        SpreadSkin10.ScrollBarRenderer = EnhancedScrollBarRenderer1
        SpreadSkin10.SelectionRenderer = New FarPoint.Win.Spread.DefaultSelectionRenderer()
        StatusBarSkin5.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(247, Byte), Integer))
        StatusBarSkin5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        StatusBarSkin5.ForeColor = System.Drawing.Color.Black
        StatusBarSkin5.Name = "Office2007"
        StatusBarSkin5.ZoomButtonHoverColor = System.Drawing.Color.Gray
        StatusBarSkin5.ZoomSliderColor = System.Drawing.Color.Black
        StatusBarSkin5.ZoomSliderHoverColor = System.Drawing.Color.Gray
        StatusBarSkin5.ZoomSliderTrackColor = System.Drawing.Color.Black
        SpreadSkin10.StatusBarSkin = StatusBarSkin5
        Me.sprList.Skin = SpreadSkin10
        Me.sprList.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {NamedStyle58, NamedStyle59, NamedStyle60, NamedStyle61, NamedStyle62, NamedStyle63})
        Me.sprList.TabIndex = 287
        Me.sprList_Sheet1.Reset()
        Me.sprList_Sheet1.SheetName = "Sheet1"
        Me.sprList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprList_Sheet1.ColumnCount = 8
        Me.sprList_Sheet1.RowCount = 1
        Me.sprList_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprList_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterEnhanced"
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprList_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "조제일자"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "차트번호"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "수진자명"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "유형"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "진료실"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "처방전발급번호"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "외/입"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "메모"
        Me.sprList_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderEnhanced"
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprList_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprList_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(0).Label = "조제일자"
        Me.sprList_Sheet1.Columns.Get(0).Locked = True
        Me.sprList_Sheet1.Columns.Get(0).Tag = "조제일자"
        Me.sprList_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(0).Width = 70.0!
        Me.sprList_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(1).Label = "차트번호"
        Me.sprList_Sheet1.Columns.Get(1).Locked = True
        Me.sprList_Sheet1.Columns.Get(1).Tag = "차트번호"
        Me.sprList_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(2).Label = "수진자명"
        Me.sprList_Sheet1.Columns.Get(2).Locked = True
        Me.sprList_Sheet1.Columns.Get(2).Tag = "수진자명"
        Me.sprList_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(3).Label = "유형"
        Me.sprList_Sheet1.Columns.Get(3).Locked = True
        Me.sprList_Sheet1.Columns.Get(3).Tag = "유형"
        Me.sprList_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(3).Width = 40.0!
        Me.sprList_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(4).Label = "진료실"
        Me.sprList_Sheet1.Columns.Get(4).Locked = True
        Me.sprList_Sheet1.Columns.Get(4).Tag = "진료실"
        Me.sprList_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(5).Label = "처방전발급번호"
        Me.sprList_Sheet1.Columns.Get(5).Locked = True
        Me.sprList_Sheet1.Columns.Get(5).Tag = "처방전발급번호"
        Me.sprList_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(5).Width = 99.0!
        Me.sprList_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(6).Label = "외/입"
        Me.sprList_Sheet1.Columns.Get(6).Locked = True
        Me.sprList_Sheet1.Columns.Get(6).Tag = "외/입"
        Me.sprList_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType20.Multiline = True
        TextCellType20.ReadOnly = True
        Me.sprList_Sheet1.Columns.Get(7).CellType = TextCellType20
        Me.sprList_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(7).Label = "메모"
        Me.sprList_Sheet1.Columns.Get(7).Locked = False
        Me.sprList_Sheet1.Columns.Get(7).Tag = "메모"
        Me.sprList_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprList_Sheet1.Columns.Get(7).Width = 455.0!
        Me.sprList_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.DefaultStyle.Locked = False
        Me.sprList_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprList_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprList_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarEnhanced"
        Me.sprList_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprList_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprList_Sheet1.FilterBarHeaderStyle.Parent = "RowHeaderEnhanced"
        Me.sprList_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprList_Sheet1.GrayAreaBackColor = System.Drawing.Color.White
        Me.sprList_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.ExtendedSelect
        Me.sprList_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprList_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprList_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprList_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderEnhanced"
        Me.sprList_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprList_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprList_Sheet1.SelectionPolicy = FarPoint.Win.Spread.Model.SelectionPolicy.MultiRange
        Me.sprList_Sheet1.SelectionUnit = FarPoint.Win.Spread.Model.SelectionUnit.Row
        Me.sprList_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.SheetCornerStyle.Locked = False
        Me.sprList_Sheet1.SheetCornerStyle.Parent = "CornerEnhanced"
        Me.sprList_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.optNotImportant)
        Me.Panel4.Controls.Add(Me.optImportant)
        Me.Panel4.Controls.Add(Me.optAll)
        Me.Panel4.Controls.Add(Me.LabelX1)
        Me.Panel4.Controls.Add(Me.btnListSearch)
        Me.Panel4.Controls.Add(Me.dtpSymd)
        Me.Panel4.Controls.Add(Me.dtpEymd)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 28)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(503, 32)
        Me.Panel4.TabIndex = 286
        '
        'optNotImportant
        '
        Me.optNotImportant.AutoSize = True
        Me.optNotImportant.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optNotImportant.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.optNotImportant.Location = New System.Drawing.Point(439, 2)
        Me.optNotImportant.Name = "optNotImportant"
        Me.optNotImportant.Size = New System.Drawing.Size(33, 28)
        Me.optNotImportant.TabIndex = 164
        Me.optNotImportant.Text = "일반"
        Me.optNotImportant.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.optNotImportant.UseVisualStyleBackColor = True
        '
        'optImportant
        '
        Me.optImportant.AutoSize = True
        Me.optImportant.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optImportant.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.optImportant.Location = New System.Drawing.Point(408, 2)
        Me.optImportant.Name = "optImportant"
        Me.optImportant.Size = New System.Drawing.Size(33, 28)
        Me.optImportant.TabIndex = 163
        Me.optImportant.Text = "중점"
        Me.optImportant.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.optImportant.UseVisualStyleBackColor = True
        '
        'optAll
        '
        Me.optAll.AutoSize = True
        Me.optAll.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optAll.Checked = True
        Me.optAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.optAll.Location = New System.Drawing.Point(377, 2)
        Me.optAll.Name = "optAll"
        Me.optAll.Size = New System.Drawing.Size(33, 28)
        Me.optAll.TabIndex = 162
        Me.optAll.TabStop = True
        Me.optAll.Text = "전체"
        Me.optAll.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.optAll.UseVisualStyleBackColor = True
        '
        'LabelX1
        '
        Me.LabelX1.AutoSize = True
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(12, 6)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(56, 18)
        Me.LabelX1.TabIndex = 158
        Me.LabelX1.Text = "조제일자"
        '
        'btnListSearch
        '
        Me.btnListSearch.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnListSearch.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnListSearch.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnListSearch.Location = New System.Drawing.Point(309, 5)
        Me.btnListSearch.Name = "btnListSearch"
        Me.btnListSearch.Size = New System.Drawing.Size(62, 21)
        Me.btnListSearch.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnListSearch.TabIndex = 161
        Me.btnListSearch.Text = "조회"
        Me.btnListSearch.TextColor = System.Drawing.Color.White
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
        Me.dtpSymd.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.dtpSymd.IsPopupCalendarOpen = False
        Me.dtpSymd.Location = New System.Drawing.Point(72, 5)
        '
        '
        '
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
        Me.dtpSymd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtpSymd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpSymd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtpSymd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtpSymd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.dtpSymd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtpSymd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpSymd.MonthCalendar.DisplayMonth = New Date(2018, 3, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtpSymd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtpSymd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpSymd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtpSymd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpSymd.MonthCalendar.TodayButtonVisible = True
        Me.dtpSymd.Name = "dtpSymd"
        Me.dtpSymd.Size = New System.Drawing.Size(113, 21)
        Me.dtpSymd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtpSymd.TabIndex = 159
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
        Me.dtpEymd.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.dtpEymd.IsPopupCalendarOpen = False
        Me.dtpEymd.Location = New System.Drawing.Point(190, 5)
        '
        '
        '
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
        Me.dtpEymd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtpEymd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpEymd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtpEymd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtpEymd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.dtpEymd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtpEymd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpEymd.MonthCalendar.DisplayMonth = New Date(2018, 3, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtpEymd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtpEymd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpEymd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtpEymd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpEymd.MonthCalendar.TodayButtonVisible = True
        Me.dtpEymd.Name = "dtpEymd"
        Me.dtpEymd.Size = New System.Drawing.Size(113, 21)
        Me.dtpEymd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtpEymd.TabIndex = 160
        Me.dtpEymd.Value = New Date(2018, 3, 27, 20, 4, 53, 307)
        '
        'tabList
        '
        Me.tabList.AutoSelectAttachedControl = False
        '
        '
        '
        Me.tabList.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tabList.ContainerControlProcessDialogKey = True
        Me.tabList.ControlBox.CloseBox.Name = ""
        '
        '
        '
        Me.tabList.ControlBox.MenuBox.Name = ""
        Me.tabList.ControlBox.Name = ""
        Me.tabList.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.tabList.ControlBox.MenuBox, Me.tabList.ControlBox.CloseBox})
        Me.tabList.ControlBox.Visible = False
        Me.tabList.Controls.Add(Me.txtUserSeq)
        Me.tabList.Controls.Add(Me.txtGyobuSearch)
        Me.tabList.Dock = System.Windows.Forms.DockStyle.Top
        Me.tabList.Location = New System.Drawing.Point(0, 0)
        Me.tabList.Name = "tabList"
        Me.tabList.ReorderTabsEnabled = True
        Me.tabList.SelectedTabFont = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.tabList.SelectedTabIndex = 0
        Me.tabList.Size = New System.Drawing.Size(503, 28)
        Me.tabList.TabCloseButtonHot = Nothing
        Me.tabList.TabFont = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.tabList.TabIndex = 285
        Me.tabList.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.stabiNot, Me.stabiOk, Me.LabelItem1, Me.ControlContainerItem1, Me.ControlContainerItem2})
        '
        'txtUserSeq
        '
        '
        '
        '
        Me.txtUserSeq.Border.Class = "TextBoxBorder"
        Me.txtUserSeq.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtUserSeq.Location = New System.Drawing.Point(312, 3)
        Me.txtUserSeq.MaxLength = 5
        Me.txtUserSeq.Name = "txtUserSeq"
        Me.txtUserSeq.PreventEnterBeep = True
        Me.txtUserSeq.Size = New System.Drawing.Size(50, 21)
        Me.txtUserSeq.TabIndex = 228
        Me.txtUserSeq.TabStop = False
        Me.txtUserSeq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtGyobuSearch
        '
        '
        '
        '
        Me.txtGyobuSearch.Border.Class = "TextBoxBorder"
        Me.txtGyobuSearch.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtGyobuSearch.Location = New System.Drawing.Point(369, 3)
        Me.txtGyobuSearch.MaxLength = 13
        Me.txtGyobuSearch.Name = "txtGyobuSearch"
        Me.txtGyobuSearch.PreventEnterBeep = True
        Me.txtGyobuSearch.Size = New System.Drawing.Size(130, 21)
        Me.txtGyobuSearch.TabIndex = 292
        Me.txtGyobuSearch.TabStop = False
        Me.txtGyobuSearch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtGyobuSearch.WatermarkText = "처방전발급번호검색"
        '
        'stabiNot
        '
        Me.stabiNot.GlobalItem = False
        Me.stabiNot.Name = "stabiNot"
        Me.stabiNot.Text = "미처리"
        '
        'stabiOk
        '
        Me.stabiOk.GlobalItem = False
        Me.stabiOk.Name = "stabiOk"
        Me.stabiOk.Text = "처리완료"
        '
        'LabelItem1
        '
        Me.LabelItem1.BeginGroup = True
        Me.LabelItem1.Name = "LabelItem1"
        Me.LabelItem1.Text = "보고식별번호"
        '
        'ControlContainerItem1
        '
        Me.ControlContainerItem1.AllowItemResize = False
        Me.ControlContainerItem1.Control = Me.txtUserSeq
        Me.ControlContainerItem1.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
        Me.ControlContainerItem1.Name = "ControlContainerItem1"
        '
        'ControlContainerItem2
        '
        Me.ControlContainerItem2.AllowItemResize = False
        Me.ControlContainerItem2.Control = Me.txtGyobuSearch
        Me.ControlContainerItem2.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
        Me.ControlContainerItem2.Name = "ControlContainerItem2"
        '
        'LabelX14
        '
        '
        '
        '
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelX14.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX14.ForeColor = System.Drawing.Color.Red
        Me.LabelX14.Location = New System.Drawing.Point(0, 429)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(503, 23)
        Me.LabelX14.SymbolSize = 14.0!
        Me.LabelX14.TabIndex = 283
        Me.LabelX14.Text = "DC/변경 List"
        '
        'sprDCList
        '
        Me.sprDCList.AccessibleDescription = "sprList, Sheet1, Row 0, Column 0, "
        Me.sprDCList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprDCList.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.sprDCList.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprDCList.HorizontalScrollBar.Name = ""
        Me.sprDCList.HorizontalScrollBar.Renderer = EnhancedScrollBarRenderer2
        Me.sprDCList.Location = New System.Drawing.Point(0, 452)
        Me.sprDCList.Name = "sprDCList"
        NamedStyle69.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(233, Byte), Integer))
        NamedStyle69.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle69.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle69.Renderer = EnhancedColumnHeaderRenderer11
        NamedStyle69.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle70.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(233, Byte), Integer))
        NamedStyle70.CellType = FilterBarCellType12
        NamedStyle70.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle70.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle70.Renderer = FilterBarCellType12
        NamedStyle70.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle71.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(233, Byte), Integer))
        NamedStyle71.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle71.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle71.Renderer = EnhancedColumnHeaderRenderer12
        NamedStyle71.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle72.BackColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(233, Byte), Integer))
        NamedStyle72.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle72.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle72.Renderer = EnhancedCornerRenderer8
        NamedStyle72.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle73.BackColor = System.Drawing.SystemColors.Window
        NamedStyle73.CellType = GeneralCellType20
        NamedStyle73.ForeColor = System.Drawing.SystemColors.WindowText
        NamedStyle73.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle73.Renderer = GeneralCellType20
        NamedStyle73.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprDCList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprDCList_Sheet1})
        Me.sprDCList.Size = New System.Drawing.Size(503, 182)
        SpreadSkin11.ColumnFooterDefaultStyle = NamedStyle64
        SpreadSkin11.ColumnHeaderDefaultStyle = NamedStyle65
        SpreadSkin11.CornerDefaultStyle = NamedStyle66
        SpreadSkin11.DefaultStyle = NamedStyle67
        SpreadSkin11.FilterBarDefaultStyle = NamedStyle68
        SpreadSkin11.FilterBarHeaderDefaultStyle = NamedStyle61
        EnhancedInterfaceRenderer5.ScrollBoxBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(221, Byte), Integer))
        EnhancedInterfaceRenderer5.SheetTabLowerActiveColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(244, Byte), Integer))
        EnhancedInterfaceRenderer5.SheetTabLowerNormalColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(249, Byte), Integer))
        EnhancedInterfaceRenderer5.SheetTabUpperActiveColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        EnhancedInterfaceRenderer5.SheetTabUpperNormalColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(249, Byte), Integer))
        EnhancedInterfaceRenderer5.TabStripBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(221, Byte), Integer))
        SpreadSkin11.InterfaceRenderer = EnhancedInterfaceRenderer5
        SpreadSkin11.Name = "CustomSkin2"
        SpreadSkin11.RowHeaderDefaultStyle = NamedStyle61
        SpreadSkin11.ScrollBarRenderer = EnhancedScrollBarRenderer3
        SpreadSkin11.SelectionRenderer = New FarPoint.Win.Spread.DefaultSelectionRenderer()
        StatusBarSkin6.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(247, Byte), Integer))
        StatusBarSkin6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        StatusBarSkin6.ForeColor = System.Drawing.Color.Black
        StatusBarSkin6.Name = "Office2007"
        StatusBarSkin6.ZoomButtonHoverColor = System.Drawing.Color.Gray
        StatusBarSkin6.ZoomSliderColor = System.Drawing.Color.Black
        StatusBarSkin6.ZoomSliderHoverColor = System.Drawing.Color.Gray
        StatusBarSkin6.ZoomSliderTrackColor = System.Drawing.Color.Black
        SpreadSkin11.StatusBarSkin = StatusBarSkin6
        Me.sprDCList.Skin = SpreadSkin11
        Me.sprDCList.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {NamedStyle69, NamedStyle70, NamedStyle71, NamedStyle61, NamedStyle72, NamedStyle73})
        Me.sprDCList.TabIndex = 167
        Me.sprDCList_Sheet1.Reset()
        Me.sprDCList_Sheet1.SheetName = "Sheet1"
        Me.sprDCList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprDCList_Sheet1.ColumnCount = 8
        Me.sprDCList_Sheet1.RowCount = 1
        Me.sprDCList_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprDCList_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDCList_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDCList_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDCList_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprDCList_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprDCList_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterEnhanced"
        Me.sprDCList_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprDCList_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDCList_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDCList_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "조제일자"
        Me.sprDCList_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "차트번호"
        Me.sprDCList_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "수진자명"
        Me.sprDCList_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "유형"
        Me.sprDCList_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "진료실"
        Me.sprDCList_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "처방전발급번호"
        Me.sprDCList_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "외/입"
        Me.sprDCList_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "메모"
        Me.sprDCList_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDCList_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDCList_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDCList_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprDCList_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprDCList_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderEnhanced"
        Me.sprDCList_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprDCList_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDCList_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDCList_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDCList_Sheet1.Columns.Get(0).Label = "조제일자"
        Me.sprDCList_Sheet1.Columns.Get(0).Locked = True
        Me.sprDCList_Sheet1.Columns.Get(0).Tag = "조제일자"
        Me.sprDCList_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDCList_Sheet1.Columns.Get(0).Width = 70.0!
        Me.sprDCList_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDCList_Sheet1.Columns.Get(1).Label = "차트번호"
        Me.sprDCList_Sheet1.Columns.Get(1).Locked = True
        Me.sprDCList_Sheet1.Columns.Get(1).Tag = "차트번호"
        Me.sprDCList_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDCList_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprDCList_Sheet1.Columns.Get(2).Label = "수진자명"
        Me.sprDCList_Sheet1.Columns.Get(2).Locked = True
        Me.sprDCList_Sheet1.Columns.Get(2).Tag = "수진자명"
        Me.sprDCList_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDCList_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDCList_Sheet1.Columns.Get(3).Label = "유형"
        Me.sprDCList_Sheet1.Columns.Get(3).Locked = True
        Me.sprDCList_Sheet1.Columns.Get(3).Tag = "유형"
        Me.sprDCList_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDCList_Sheet1.Columns.Get(3).Width = 40.0!
        Me.sprDCList_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprDCList_Sheet1.Columns.Get(4).Label = "진료실"
        Me.sprDCList_Sheet1.Columns.Get(4).Locked = True
        Me.sprDCList_Sheet1.Columns.Get(4).Tag = "진료실"
        Me.sprDCList_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDCList_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDCList_Sheet1.Columns.Get(5).Label = "처방전발급번호"
        Me.sprDCList_Sheet1.Columns.Get(5).Locked = True
        Me.sprDCList_Sheet1.Columns.Get(5).Tag = "처방전발급번호"
        Me.sprDCList_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDCList_Sheet1.Columns.Get(5).Width = 99.0!
        Me.sprDCList_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDCList_Sheet1.Columns.Get(6).Label = "외/입"
        Me.sprDCList_Sheet1.Columns.Get(6).Locked = True
        Me.sprDCList_Sheet1.Columns.Get(6).Tag = "외/입"
        Me.sprDCList_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType21.Multiline = True
        TextCellType21.ReadOnly = True
        Me.sprDCList_Sheet1.Columns.Get(7).CellType = TextCellType21
        Me.sprDCList_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprDCList_Sheet1.Columns.Get(7).Label = "메모"
        Me.sprDCList_Sheet1.Columns.Get(7).Locked = False
        Me.sprDCList_Sheet1.Columns.Get(7).Tag = "메모"
        Me.sprDCList_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprDCList_Sheet1.Columns.Get(7).Width = 455.0!
        Me.sprDCList_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDCList_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDCList_Sheet1.DefaultStyle.Locked = False
        Me.sprDCList_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprDCList_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDCList_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDCList_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprDCList_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprDCList_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarEnhanced"
        Me.sprDCList_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprDCList_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDCList_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDCList_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDCList_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprDCList_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprDCList_Sheet1.FilterBarHeaderStyle.Parent = "RowHeaderEnhanced"
        Me.sprDCList_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprDCList_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprDCList_Sheet1.GrayAreaBackColor = System.Drawing.Color.White
        Me.sprDCList_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.ExtendedSelect
        Me.sprDCList_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprDCList_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]

    End Sub

End Class
