<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStockIoInfo_ft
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
        Dim FlatFocusIndicatorRenderer4 As FarPoint.Win.Spread.FlatFocusIndicatorRenderer = New FarPoint.Win.Spread.FlatFocusIndicatorRenderer()
        Dim FlatScrollBarRenderer10 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer11 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStockIoInfo_ft))
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.btnSearch = New DevComponents.DotNetBar.ButtonX()
        Me.btnPrint = New DevComponents.DotNetBar.ButtonX()
        Me.txtMyung = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.dtpSymd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.dtpEymd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.btnExcel = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.sprStock = New FarPoint.Win.Spread.FpSpread()
        Me.sprStock_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.pnlTop.SuspendLayout()
        CType(Me.dtpSymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpEymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprStock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprStock_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlTop
        '
        Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2016
        Me.pnlTop.Controls.Add(Me.btnSearch)
        Me.pnlTop.Controls.Add(Me.btnPrint)
        Me.pnlTop.Controls.Add(Me.txtMyung)
        Me.pnlTop.Controls.Add(Me.LabelX2)
        Me.pnlTop.Controls.Add(Me.dtpSymd)
        Me.pnlTop.Controls.Add(Me.dtpEymd)
        Me.pnlTop.Controls.Add(Me.btnExcel)
        Me.pnlTop.Controls.Add(Me.LabelX1)
        Me.pnlTop.Controls.Add(Me.btnExit)
        Me.pnlTop.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1185, 33)
        Me.pnlTop.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlTop.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.pnlTop.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlTop.Style.Font = New System.Drawing.Font("돋움", 14.25!, System.Drawing.FontStyle.Bold)
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 170
        '
        'btnSearch
        '
        Me.btnSearch.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSearch.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSearch.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSearch.Location = New System.Drawing.Point(885, 0)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 33)
        Me.btnSearch.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2016
        Me.btnSearch.Symbol = ChrW(&HF002)
        Me.btnSearch.SymbolSize = 15.0!
        Me.btnSearch.TabIndex = 300
        Me.btnSearch.Text = "조회"
        '
        'btnPrint
        '
        Me.btnPrint.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnPrint.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnPrint.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnPrint.Location = New System.Drawing.Point(960, 0)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 33)
        Me.btnPrint.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2016
        Me.btnPrint.Symbol = ChrW(&HF016)
        Me.btnPrint.SymbolSize = 15.0!
        Me.btnPrint.TabIndex = 299
        Me.btnPrint.Text = "출력"
        '
        'txtMyung
        '
        '
        '
        '
        Me.txtMyung.Border.Class = "TextBoxBorder"
        Me.txtMyung.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMyung.Location = New System.Drawing.Point(378, 6)
        Me.txtMyung.Name = "txtMyung"
        Me.txtMyung.PreventEnterBeep = True
        Me.txtMyung.Size = New System.Drawing.Size(264, 21)
        Me.txtMyung.TabIndex = 281
        '
        'LabelX2
        '
        Me.LabelX2.AutoSize = True
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(322, 8)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(67, 18)
        Me.LabelX2.Symbol = ChrW(&HF0DA)
        Me.LabelX2.SymbolSize = 10.0!
        Me.LabelX2.TabIndex = 280
        Me.LabelX2.Text = "제품명"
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
        Me.dtpSymd.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Far
        Me.dtpSymd.IsPopupCalendarOpen = False
        Me.dtpSymd.Location = New System.Drawing.Point(87, 6)
        Me.dtpSymd.MinDate = New Date(2017, 5, 1, 0, 0, 0, 0)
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
        Me.dtpSymd.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2016
        Me.dtpSymd.TabIndex = 95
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
        Me.dtpEymd.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Far
        Me.dtpEymd.IsPopupCalendarOpen = False
        Me.dtpEymd.Location = New System.Drawing.Point(203, 6)
        Me.dtpEymd.MinDate = New Date(2017, 5, 1, 0, 0, 0, 0)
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
        Me.dtpEymd.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2016
        Me.dtpEymd.TabIndex = 96
        Me.dtpEymd.Value = New Date(2018, 3, 27, 20, 4, 53, 307)
        '
        'btnExcel
        '
        Me.btnExcel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExcel.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnExcel.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExcel.Location = New System.Drawing.Point(1035, 0)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Size = New System.Drawing.Size(75, 33)
        Me.btnExcel.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2016
        Me.btnExcel.Symbol = ChrW(&HF016)
        Me.btnExcel.SymbolSize = 15.0!
        Me.btnExcel.TabIndex = 278
        Me.btnExcel.Text = "엑셀"
        '
        'LabelX1
        '
        Me.LabelX1.AutoSize = True
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(12, 8)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(79, 18)
        Me.LabelX1.Symbol = ChrW(&HF0DA)
        Me.LabelX1.SymbolSize = 10.0!
        Me.LabelX1.TabIndex = 97
        Me.LabelX1.Text = "취급일자"
        '
        'btnExit
        '
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExit.Location = New System.Drawing.Point(1110, 0)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 33)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2016
        Me.btnExit.Symbol = ChrW(&HF011)
        Me.btnExit.SymbolColor = System.Drawing.Color.DarkRed
        Me.btnExit.SymbolSize = 15.0!
        Me.btnExit.TabIndex = 64
        Me.btnExit.Text = "종료(&X)"
        '
        'sprStock
        '
        Me.sprStock.AccessibleDescription = "FpSpread1, Sheet1, Row 0, Column 0, "
        Me.sprStock.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprStock.FocusRenderer = FlatFocusIndicatorRenderer4
        Me.sprStock.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprStock.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprStock.HorizontalScrollBar.Renderer = FlatScrollBarRenderer10
        Me.sprStock.HorizontalScrollBar.TabIndex = 36
        Me.sprStock.Location = New System.Drawing.Point(0, 33)
        Me.sprStock.Name = "sprStock"
        Me.sprStock.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprStock_Sheet1})
        Me.sprStock.Size = New System.Drawing.Size(1185, 631)
        Me.sprStock.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprStock.TabIndex = 171
        Me.sprStock.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprStock.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprStock.VerticalScrollBar.Renderer = FlatScrollBarRenderer11
        Me.sprStock.VerticalScrollBar.TabIndex = 37
        '
        'sprStock_Sheet1
        '
        Me.sprStock_Sheet1.Reset()
        Me.sprStock_Sheet1.SheetName = "Sheet1"
        '
        'Formula Information
        '
        Me.sprStock_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        '
        'NamedStyles
        '
        Me.sprStock_Sheet1.ColumnCount = 13
        Me.sprStock_Sheet1.RowCount = 1
        Me.sprStock_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[Default]
        Me.sprStock_Sheet1.ColumnFooter.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprStock_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprStock_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprStock_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[Default]
        Me.sprStock_Sheet1.ColumnFooterSheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprStock_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprStock_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprStock_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "취급일자"
        Me.sprStock_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "보고구분"
        Me.sprStock_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "제품코드"
        Me.sprStock_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "제품명"
        Me.sprStock_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "제조번호"
        Me.sprStock_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "일련번호"
        Me.sprStock_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "저장소"
        Me.sprStock_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "입고수량"
        Me.sprStock_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "출고수량"
        Me.sprStock_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "보고유형"
        Me.sprStock_Sheet1.ColumnHeader.Cells.Get(0, 10).Value = "상태"
        Me.sprStock_Sheet1.ColumnHeader.Cells.Get(0, 11).Value = "상대업체명"
        Me.sprStock_Sheet1.ColumnHeader.Cells.Get(0, 12).Value = "보고일자"
        Me.sprStock_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[Default]
        Me.sprStock_Sheet1.ColumnHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprStock_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprStock_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        TextCellType1.ReadOnly = True
        Me.sprStock_Sheet1.Columns.Get(0).CellType = TextCellType1
        Me.sprStock_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprStock_Sheet1.Columns.Get(0).Label = "취급일자"
        Me.sprStock_Sheet1.Columns.Get(0).Tag = "취급일자"
        Me.sprStock_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprStock_Sheet1.Columns.Get(0).Width = 75.0!
        TextCellType2.ReadOnly = True
        Me.sprStock_Sheet1.Columns.Get(1).CellType = TextCellType2
        Me.sprStock_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprStock_Sheet1.Columns.Get(1).Label = "보고구분"
        Me.sprStock_Sheet1.Columns.Get(1).Tag = "보고구분"
        Me.sprStock_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprStock_Sheet1.Columns.Get(1).Width = 70.0!
        TextCellType3.ReadOnly = True
        Me.sprStock_Sheet1.Columns.Get(2).CellType = TextCellType3
        Me.sprStock_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprStock_Sheet1.Columns.Get(2).Label = "제품코드"
        Me.sprStock_Sheet1.Columns.Get(2).Tag = "제품코드"
        Me.sprStock_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprStock_Sheet1.Columns.Get(2).Width = 100.0!
        TextCellType4.ReadOnly = True
        Me.sprStock_Sheet1.Columns.Get(3).CellType = TextCellType4
        Me.sprStock_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprStock_Sheet1.Columns.Get(3).Label = "제품명"
        Me.sprStock_Sheet1.Columns.Get(3).Tag = "제품명"
        Me.sprStock_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprStock_Sheet1.Columns.Get(3).Width = 202.0!
        TextCellType5.ReadOnly = True
        Me.sprStock_Sheet1.Columns.Get(4).CellType = TextCellType5
        Me.sprStock_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprStock_Sheet1.Columns.Get(4).Label = "제조번호"
        Me.sprStock_Sheet1.Columns.Get(4).Tag = "제조번호"
        Me.sprStock_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprStock_Sheet1.Columns.Get(4).Width = 80.0!
        TextCellType6.ReadOnly = True
        Me.sprStock_Sheet1.Columns.Get(5).CellType = TextCellType6
        Me.sprStock_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprStock_Sheet1.Columns.Get(5).Label = "일련번호"
        Me.sprStock_Sheet1.Columns.Get(5).Tag = "일련번호"
        Me.sprStock_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprStock_Sheet1.Columns.Get(5).Width = 80.0!
        TextCellType7.ReadOnly = True
        Me.sprStock_Sheet1.Columns.Get(6).CellType = TextCellType7
        Me.sprStock_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprStock_Sheet1.Columns.Get(6).Label = "저장소"
        Me.sprStock_Sheet1.Columns.Get(6).Tag = "저장소"
        Me.sprStock_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprStock_Sheet1.Columns.Get(6).Width = 141.0!
        TextCellType8.ReadOnly = True
        Me.sprStock_Sheet1.Columns.Get(7).CellType = TextCellType8
        Me.sprStock_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprStock_Sheet1.Columns.Get(7).Label = "입고수량"
        Me.sprStock_Sheet1.Columns.Get(7).Tag = "입고수량"
        Me.sprStock_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType9.ReadOnly = True
        Me.sprStock_Sheet1.Columns.Get(8).CellType = TextCellType9
        Me.sprStock_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprStock_Sheet1.Columns.Get(8).Label = "출고수량"
        Me.sprStock_Sheet1.Columns.Get(8).Tag = "출고수량"
        Me.sprStock_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType10.ReadOnly = True
        Me.sprStock_Sheet1.Columns.Get(9).CellType = TextCellType10
        Me.sprStock_Sheet1.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprStock_Sheet1.Columns.Get(9).Label = "보고유형"
        Me.sprStock_Sheet1.Columns.Get(9).Tag = "보고유형"
        Me.sprStock_Sheet1.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType11.ReadOnly = True
        Me.sprStock_Sheet1.Columns.Get(10).CellType = TextCellType11
        Me.sprStock_Sheet1.Columns.Get(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprStock_Sheet1.Columns.Get(10).Label = "상태"
        Me.sprStock_Sheet1.Columns.Get(10).Tag = "상태"
        Me.sprStock_Sheet1.Columns.Get(10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        TextCellType12.ReadOnly = True
        Me.sprStock_Sheet1.Columns.Get(11).CellType = TextCellType12
        Me.sprStock_Sheet1.Columns.Get(11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprStock_Sheet1.Columns.Get(11).Label = "상대업체명"
        Me.sprStock_Sheet1.Columns.Get(11).Tag = "상대업체명"
        Me.sprStock_Sheet1.Columns.Get(11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprStock_Sheet1.Columns.Get(11).Width = 140.0!
        TextCellType13.ReadOnly = True
        Me.sprStock_Sheet1.Columns.Get(12).CellType = TextCellType13
        Me.sprStock_Sheet1.Columns.Get(12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprStock_Sheet1.Columns.Get(12).Label = "보고일자"
        Me.sprStock_Sheet1.Columns.Get(12).Tag = "보고일자"
        Me.sprStock_Sheet1.Columns.Get(12).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprStock_Sheet1.Columns.Get(12).Width = 69.0!
        Me.sprStock_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[Default]
        Me.sprStock_Sheet1.FilterBar.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprStock_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprStock_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprStock_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[Default]
        Me.sprStock_Sheet1.FilterBarHeaderStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprStock_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprStock_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprStock_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprStock_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[Default]
        Me.sprStock_Sheet1.RowHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprStock_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprStock_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprStock_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[Default]
        Me.sprStock_Sheet1.SheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprStock_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprStock_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprStock_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'frmStockIoInfo_ft
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1185, 664)
        Me.Controls.Add(Me.sprStock)
        Me.Controls.Add(Me.pnlTop)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmStockIoInfo_ft"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "수불이력"
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        CType(Me.dtpSymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpEymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprStock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprStock_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlTop As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnExcel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents sprStock As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprStock_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents dtpSymd As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents dtpEymd As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtMyung As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents btnPrint As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnSearch As DevComponents.DotNetBar.ButtonX
End Class
