<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSearchCompany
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
        Dim FlatFocusIndicatorRenderer1 As FarPoint.Win.Spread.FlatFocusIndicatorRenderer = New FarPoint.Win.Spread.FlatFocusIndicatorRenderer()
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSearchCompany))
        Me.dtiYmd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.txtCpName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtSaupNo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtYoyangNo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDrugNo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.sprCompany = New FarPoint.Win.Spread.FpSpread()
        Me.sprCompany_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.lblCount = New DevComponents.DotNetBar.LabelX()
        Me.optAll = New System.Windows.Forms.RadioButton()
        Me.optMy = New System.Windows.Forms.RadioButton()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.btnSearch = New DevComponents.DotNetBar.ButtonX()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        CType(Me.dtiYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprCompany_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx1.SuspendLayout()
        Me.pnlTop.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtiYmd
        '
        Me.dtiYmd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtiYmd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.dtiYmd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtiYmd.ButtonDropDown.Visible = True
        Me.dtiYmd.InputHorizontalAlignment = CType(1, DevComponents.Editors.eHorizontalAlignment)
        Me.dtiYmd.IsPopupCalendarOpen = False
        Me.dtiYmd.Location = New System.Drawing.Point(724, 33)
        '
        '
        '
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
        Me.dtiYmd.MonthCalendar.DisplayMonth = New Date(2018, 2, 1, 0, 0, 0, 0)
        Me.dtiYmd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtiYmd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiYmd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtiYmd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiYmd.MonthCalendar.TodayButtonVisible = True
        Me.dtiYmd.Name = "dtiYmd"
        Me.dtiYmd.Size = New System.Drawing.Size(163, 21)
        Me.dtiYmd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtiYmd.TabIndex = 5
        '
        'txtCpName
        '
        '
        '
        '
        Me.txtCpName.Border.Class = "TextBoxBorder"
        Me.txtCpName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtCpName.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtCpName.Location = New System.Drawing.Point(102, 6)
        Me.txtCpName.Name = "txtCpName"
        Me.txtCpName.PreventEnterBeep = True
        Me.txtCpName.Size = New System.Drawing.Size(149, 21)
        Me.txtCpName.TabIndex = 1
        '
        'txtSaupNo
        '
        '
        '
        '
        Me.txtSaupNo.Border.Class = "TextBoxBorder"
        Me.txtSaupNo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSaupNo.Location = New System.Drawing.Point(420, 33)
        Me.txtSaupNo.Name = "txtSaupNo"
        Me.txtSaupNo.PreventEnterBeep = True
        Me.txtSaupNo.Size = New System.Drawing.Size(149, 21)
        Me.txtSaupNo.TabIndex = 3
        '
        'txtYoyangNo
        '
        '
        '
        '
        Me.txtYoyangNo.Border.Class = "TextBoxBorder"
        Me.txtYoyangNo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtYoyangNo.Location = New System.Drawing.Point(420, 6)
        Me.txtYoyangNo.Name = "txtYoyangNo"
        Me.txtYoyangNo.PreventEnterBeep = True
        Me.txtYoyangNo.Size = New System.Drawing.Size(149, 21)
        Me.txtYoyangNo.TabIndex = 2
        '
        'txtDrugNo
        '
        '
        '
        '
        Me.txtDrugNo.Border.Class = "TextBoxBorder"
        Me.txtDrugNo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDrugNo.Location = New System.Drawing.Point(102, 33)
        Me.txtDrugNo.Name = "txtDrugNo"
        Me.txtDrugNo.PreventEnterBeep = True
        Me.txtDrugNo.Size = New System.Drawing.Size(149, 21)
        Me.txtDrugNo.TabIndex = 4
        '
        'sprCompany
        '
        Me.sprCompany.AccessibleDescription = "FpSpread1, Sheet1, Row 0, Column 0, "
        Me.sprCompany.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprCompany.FocusRenderer = FlatFocusIndicatorRenderer1
        Me.sprCompany.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprCompany.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprCompany.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.sprCompany.HorizontalScrollBar.TabIndex = 65
        Me.sprCompany.Location = New System.Drawing.Point(20, 151)
        Me.sprCompany.Name = "sprCompany"
        Me.sprCompany.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprCompany_Sheet1})
        Me.sprCompany.Size = New System.Drawing.Size(896, 452)
        Me.sprCompany.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprCompany.TabIndex = 6
        '
        '
        '
        Me.sprCompany.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprCompany.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprCompany.VerticalScrollBar.Renderer = FlatScrollBarRenderer2
        Me.sprCompany.VerticalScrollBar.TabIndex = 66
        '
        'sprCompany_Sheet1
        '
        Me.sprCompany_Sheet1.Reset()
        Me.sprCompany_Sheet1.SheetName = "Sheet1"
        ' Formulas and custom names must be loaded with R1C1 reference style
        Me.sprCompany_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprCompany_Sheet1.ColumnCount = 7
        '
        'Me.sprCompany_Sheet1.ColumnFooter
        '
        Me.sprCompany_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprCompany_Sheet1.ColumnFooter.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprCompany_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprCompany_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        '
        'Me.sprCompany_Sheet1.ColumnFooterSheetCornerStyle
        '
        Me.sprCompany_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprCompany_Sheet1.ColumnFooterSheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprCompany_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprCompany_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        '
        'Me.sprCompany_Sheet1.ColumnHeader
        '
        Me.sprCompany_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "업체명"
        Me.sprCompany_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "마약류취급자 식별번호"
        Me.sprCompany_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "마약류취급자구분"
        Me.sprCompany_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "대표자명"
        Me.sprCompany_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "연락처"
        Me.sprCompany_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "사업자번호"
        Me.sprCompany_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "요양기관번호"
        Me.sprCompany_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprCompany_Sheet1.ColumnHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprCompany_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprCompany_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprCompany_Sheet1.ColumnHeader.Rows.Get(0).Height = 31.0!
        '
        'Me.sprCompany_Sheet1.Columns
        '
        Me.sprCompany_Sheet1.Columns.Get(0).Label = "업체명"
        Me.sprCompany_Sheet1.Columns.Get(0).Locked = True
        Me.sprCompany_Sheet1.Columns.Get(0).Width = 160.0!
        Me.sprCompany_Sheet1.Columns.Get(1).Label = "마약류취급자 식별번호"
        Me.sprCompany_Sheet1.Columns.Get(1).Locked = True
        Me.sprCompany_Sheet1.Columns.Get(1).Width = 105.0!
        Me.sprCompany_Sheet1.Columns.Get(2).Label = "마약류취급자구분"
        Me.sprCompany_Sheet1.Columns.Get(2).Locked = True
        Me.sprCompany_Sheet1.Columns.Get(2).Width = 120.0!
        Me.sprCompany_Sheet1.Columns.Get(3).Label = "대표자명"
        Me.sprCompany_Sheet1.Columns.Get(3).Locked = True
        Me.sprCompany_Sheet1.Columns.Get(3).Width = 77.0!
        Me.sprCompany_Sheet1.Columns.Get(4).Label = "연락처"
        Me.sprCompany_Sheet1.Columns.Get(4).Locked = True
        Me.sprCompany_Sheet1.Columns.Get(4).Width = 122.0!
        Me.sprCompany_Sheet1.Columns.Get(5).Label = "사업자번호"
        Me.sprCompany_Sheet1.Columns.Get(5).Locked = True
        Me.sprCompany_Sheet1.Columns.Get(5).Width = 123.0!
        Me.sprCompany_Sheet1.Columns.Get(6).Label = "요양기관번호"
        Me.sprCompany_Sheet1.Columns.Get(6).Locked = True
        Me.sprCompany_Sheet1.Columns.Get(6).Width = 133.0!
        '
        'Me.sprCompany_Sheet1.FilterBar
        '
        Me.sprCompany_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprCompany_Sheet1.FilterBar.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprCompany_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprCompany_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        '
        'Me.sprCompany_Sheet1.FilterBarHeaderStyle
        '
        Me.sprCompany_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprCompany_Sheet1.FilterBarHeaderStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprCompany_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprCompany_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        '
        'Me.sprCompany_Sheet1.RowHeader
        '
        Me.sprCompany_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprCompany_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprCompany_Sheet1.RowHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprCompany_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprCompany_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        '
        'Me.sprCompany_Sheet1.SheetCornerStyle
        '
        Me.sprCompany_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprCompany_Sheet1.SheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprCompany_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprCompany_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        '
        'Me.sprCompany_Sheet1.SheetTabStyle
        '
        Me.sprCompany_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'LabelX2
        '
        Me.LabelX2.AutoSize = True
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(6, 38)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(382, 18)
        Me.LabelX2.TabIndex = 77
        Me.LabelX2.Text = "  ▣ 검색창 ( 하단 메뉴 중 1개 또는 그 이상 입력 후 검색해주세요.)"
        '
        'lblCount
        '
        Me.lblCount.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblCount.Location = New System.Drawing.Point(744, 128)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCount.Size = New System.Drawing.Size(172, 18)
        Me.lblCount.TabIndex = 78
        '
        'optAll
        '
        Me.optAll.AutoSize = True
        Me.optAll.Checked = True
        Me.optAll.Location = New System.Drawing.Point(756, 9)
        Me.optAll.Name = "optAll"
        Me.optAll.Size = New System.Drawing.Size(47, 16)
        Me.optAll.TabIndex = 24
        Me.optAll.TabStop = True
        Me.optAll.Text = "전체"
        Me.optAll.UseVisualStyleBackColor = True
        '
        'optMy
        '
        Me.optMy.AutoSize = True
        Me.optMy.Location = New System.Drawing.Point(815, 9)
        Me.optMy.Name = "optMy"
        Me.optMy.Size = New System.Drawing.Size(75, 16)
        Me.optMy.TabIndex = 25
        Me.optMy.Text = "내 거래처"
        Me.optMy.UseVisualStyleBackColor = True
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.dtiYmd)
        Me.PanelEx1.Controls.Add(Me.LabelX5)
        Me.PanelEx1.Controls.Add(Me.txtCpName)
        Me.PanelEx1.Controls.Add(Me.txtSaupNo)
        Me.PanelEx1.Controls.Add(Me.txtDrugNo)
        Me.PanelEx1.Controls.Add(Me.txtYoyangNo)
        Me.PanelEx1.Controls.Add(Me.LabelX6)
        Me.PanelEx1.Controls.Add(Me.LabelX4)
        Me.PanelEx1.Controls.Add(Me.LabelX3)
        Me.PanelEx1.Controls.Add(Me.LabelX19)
        Me.PanelEx1.Controls.Add(Me.optMy)
        Me.PanelEx1.Controls.Add(Me.optAll)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Location = New System.Drawing.Point(20, 62)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(896, 60)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 119
        '
        'LabelX5
        '
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(628, 33)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(98, 21)
        Me.LabelX5.Symbol = ChrW(&HF0DA)
        Me.LabelX5.SymbolSize = 10.0!
        Me.LabelX5.TabIndex = 127
        Me.LabelX5.Text = "기준일자이후"
        '
        'LabelX6
        '
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Location = New System.Drawing.Point(312, 33)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(106, 21)
        Me.LabelX6.Symbol = ChrW(&HF0DA)
        Me.LabelX6.SymbolSize = 10.0!
        Me.LabelX6.TabIndex = 126
        Me.LabelX6.Text = "사업자등록번호"
        '
        'LabelX4
        '
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(312, 6)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(106, 21)
        Me.LabelX4.Symbol = ChrW(&HF0DA)
        Me.LabelX4.SymbolSize = 10.0!
        Me.LabelX4.TabIndex = 125
        Me.LabelX4.Text = "요양기관번호"
        '
        'LabelX3
        '
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(3, 28)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(106, 30)
        Me.LabelX3.Symbol = ChrW(&HF0DA)
        Me.LabelX3.SymbolSize = 10.0!
        Me.LabelX3.TabIndex = 124
        Me.LabelX3.Text = "마약류취급자" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "식별번호"
        '
        'LabelX19
        '
        Me.LabelX19.BackColor = System.Drawing.Color.Transparent
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Location = New System.Drawing.Point(3, 6)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(106, 21)
        Me.LabelX19.Symbol = ChrW(&HF0DA)
        Me.LabelX19.SymbolSize = 10.0!
        Me.LabelX19.TabIndex = 26
        Me.LabelX19.Text = "업체명"
        '
        'pnlTop
        '
        Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlTop.Controls.Add(Me.btnSearch)
        Me.pnlTop.Controls.Add(Me.btnExit)
        Me.pnlTop.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(922, 32)
        Me.pnlTop.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlTop.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.pnlTop.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlTop.Style.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 123
        Me.pnlTop.Text = "업체검색"
        '
        'btnSearch
        '
        Me.btnSearch.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSearch.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSearch.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSearch.Location = New System.Drawing.Point(752, 0)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(85, 32)
        Me.btnSearch.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSearch.Symbol = ChrW(&HF002)
        Me.btnSearch.SymbolSize = 15.0!
        Me.btnSearch.TabIndex = 79
        Me.btnSearch.Text = "검색"
        '
        'btnExit
        '
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExit.Location = New System.Drawing.Point(837, 0)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 32)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnExit.Symbol = ChrW(&HF011)
        Me.btnExit.SymbolColor = System.Drawing.Color.Red
        Me.btnExit.SymbolSize = 15.0!
        Me.btnExit.TabIndex = 64
        Me.btnExit.Text = "종료(&X)"
        '
        'LabelX1
        '
        Me.LabelX1.AutoSize = True
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(6, 128)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(271, 18)
        Me.LabelX1.TabIndex = 124
        Me.LabelX1.Text = "  ▣ 목록을 더블클릭하면 업체명이 입력됩니다."
        '
        'frmSearchCompany
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(922, 610)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.pnlTop)
        Me.Controls.Add(Me.PanelEx1)
        Me.Controls.Add(Me.lblCount)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.sprCompany)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Font = New System.Drawing.Font("돋움", 9.0!)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSearchCompany"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "업체검색"
        CType(Me.dtiYmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprCompany, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprCompany_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx1.ResumeLayout(False)
        Me.PanelEx1.PerformLayout()
        Me.pnlTop.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtCpName As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtSaupNo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtYoyangNo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtDrugNo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents sprCompany As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprCompany_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents dtiYmd As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents lblCount As DevComponents.DotNetBar.LabelX
    Friend WithEvents optMy As RadioButton
    Friend WithEvents optAll As RadioButton
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents pnlTop As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnSearch As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
End Class
