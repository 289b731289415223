Imports DevComponents.DotNetBar

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSearchSeqinfo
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim FlatFocusIndicatorRenderer2 As FarPoint.Win.Spread.FlatFocusIndicatorRenderer = New FarPoint.Win.Spread.FlatFocusIndicatorRenderer()
        Dim FlatScrollBarRenderer3 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer4 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmSearchSeqinfo))
        optNo = New RadioButton()
        dtiYmd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        optIlno = New RadioButton()
        sprSeq = New FarPoint.Win.Spread.FpSpread()
        sprSeq_Sheet1 = New FarPoint.Win.Spread.SheetView()
        lblCount = New DevComponents.DotNetBar.LabelX()
        txtNo = New DevComponents.DotNetBar.Controls.TextBoxX()
        optRFID = New RadioButton()
        txtName = New DevComponents.DotNetBar.Controls.TextBoxX()
        txtCode = New DevComponents.DotNetBar.Controls.TextBoxX()
        pnlTop = New DevComponents.DotNetBar.PanelEx()
        btnSearch = New DevComponents.DotNetBar.ButtonX()
        btnExit = New DevComponents.DotNetBar.ButtonX()
        LabelX2 = New DevComponents.DotNetBar.LabelX()
        PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        LabelX6 = New DevComponents.DotNetBar.LabelX()
        LabelX19 = New DevComponents.DotNetBar.LabelX()
        LabelX1 = New DevComponents.DotNetBar.LabelX()
        LabelX3 = New DevComponents.DotNetBar.LabelX()
        LabelX4 = New DevComponents.DotNetBar.LabelX()
        CType(dtiYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(sprSeq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(sprSeq_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        pnlTop.SuspendLayout()
        PanelEx1.SuspendLayout()
        SuspendLayout()
        ' 
        ' optNo
        ' 
        optNo.AutoSize = True
        optNo.Checked = True
        optNo.Location = New Point(8, 9)
        optNo.Name = "optNo"
        optNo.Size = New Size(71, 16)
        optNo.TabIndex = 1
        optNo.TabStop = True
        optNo.Text = "제조번호"
        optNo.UseVisualStyleBackColor = True
        ' 
        ' dtiYmd
        ' 
        dtiYmd.BackgroundStyle.Class = "DateTimeInputBackground"
        dtiYmd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        dtiYmd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDownArrow
        dtiYmd.ButtonDropDown.Visible = True
        dtiYmd.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        dtiYmd.IsPopupCalendarOpen = False
        dtiYmd.Location = New Point(808, 6)
        ' 
        ' 
        ' 
        dtiYmd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        dtiYmd.MonthCalendar.CalendarDimensions = New Size(1, 1)
        dtiYmd.MonthCalendar.ClearButtonVisible = True
        ' 
        ' 
        ' 
        dtiYmd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        dtiYmd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        dtiYmd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        dtiYmd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        dtiYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        dtiYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        dtiYmd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        dtiYmd.MonthCalendar.DisplayMonth = New Date(2018, 2, 1, 0, 0, 0, 0)
        ' 
        ' 
        ' 
        dtiYmd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        dtiYmd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        dtiYmd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        dtiYmd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        dtiYmd.MonthCalendar.TodayButtonVisible = True
        dtiYmd.Name = "dtiYmd"
        dtiYmd.Size = New Size(163, 21)
        dtiYmd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        dtiYmd.TabIndex = 4
        ' 
        ' optIlno
        ' 
        optIlno.AutoSize = True
        optIlno.Location = New Point(95, 9)
        optIlno.Name = "optIlno"
        optIlno.Size = New Size(71, 16)
        optIlno.TabIndex = 2
        optIlno.Text = "일련번호"
        optIlno.UseVisualStyleBackColor = True
        ' 
        ' sprSeq
        ' 
        sprSeq.AccessibleDescription = "sprSeq, Sheet1, Row 0, Column 0, "
        ' 
        ' 
        ' 
        sprSeq.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        sprSeq.FocusRenderer = FlatFocusIndicatorRenderer2
        sprSeq.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        sprSeq.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer3.BackColor = Color.FromArgb(CByte(255), CByte(255), CByte(255))
        sprSeq.HorizontalScrollBar.Renderer = FlatScrollBarRenderer3
        sprSeq.HorizontalScrollBar.TabIndex = 125
        sprSeq.Location = New Point(20, 155)
        sprSeq.Name = "sprSeq"
        sprSeq.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {sprSeq_Sheet1})
        sprSeq.Size = New Size(976, 471)
        sprSeq.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        sprSeq.TabIndex = 105
        ' 
        ' 
        ' 
        sprSeq.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        sprSeq.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer4.BackColor = Color.FromArgb(CByte(255), CByte(255), CByte(255))
        sprSeq.VerticalScrollBar.Renderer = FlatScrollBarRenderer4
        sprSeq.VerticalScrollBar.TabIndex = 126
        ' 
        ' sprSeq_Sheet1
        ' 
        sprSeq_Sheet1.Reset()
        sprSeq_Sheet1.SheetName = "Sheet1"
        ' Formulas and custom names must be loaded with R1C1 reference style
        sprSeq_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        sprSeq_Sheet1.ColumnCount = 5
        sprSeq_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        sprSeq_Sheet1.ColumnFooter.DefaultStyle.NoteIndicatorColor = Color.Red
        sprSeq_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        sprSeq_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        sprSeq_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        sprSeq_Sheet1.ColumnFooterSheetCornerStyle.NoteIndicatorColor = Color.Red
        sprSeq_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        sprSeq_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        sprSeq_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "제조번호"
        sprSeq_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "일련번호"
        sprSeq_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "유효기간"
        sprSeq_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "제품코드"
        sprSeq_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "제품명"
        sprSeq_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        sprSeq_Sheet1.ColumnHeader.DefaultStyle.NoteIndicatorColor = Color.Red
        sprSeq_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        sprSeq_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        sprSeq_Sheet1.ColumnHeader.Rows.Get(0).Height = 31F
        sprSeq_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        sprSeq_Sheet1.Columns.Get(0).Label = "제조번호"
        sprSeq_Sheet1.Columns.Get(0).Locked = True
        sprSeq_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        sprSeq_Sheet1.Columns.Get(0).Width = 100F
        sprSeq_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        sprSeq_Sheet1.Columns.Get(1).Label = "일련번호"
        sprSeq_Sheet1.Columns.Get(1).Locked = True
        sprSeq_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        sprSeq_Sheet1.Columns.Get(1).Width = 100F
        sprSeq_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        sprSeq_Sheet1.Columns.Get(2).Label = "유효기간"
        sprSeq_Sheet1.Columns.Get(2).Locked = True
        sprSeq_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        sprSeq_Sheet1.Columns.Get(2).Width = 100F
        sprSeq_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        sprSeq_Sheet1.Columns.Get(3).Label = "제품코드"
        sprSeq_Sheet1.Columns.Get(3).Locked = True
        sprSeq_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        sprSeq_Sheet1.Columns.Get(3).Width = 100F
        sprSeq_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        sprSeq_Sheet1.Columns.Get(4).Label = "제품명"
        sprSeq_Sheet1.Columns.Get(4).Locked = True
        sprSeq_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        sprSeq_Sheet1.Columns.Get(4).Width = 520F
        sprSeq_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        sprSeq_Sheet1.FilterBar.DefaultStyle.NoteIndicatorColor = Color.Red
        sprSeq_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        sprSeq_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        sprSeq_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        sprSeq_Sheet1.FilterBarHeaderStyle.NoteIndicatorColor = Color.Red
        sprSeq_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        sprSeq_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        sprSeq_Sheet1.RowHeader.Columns.Default.Resizable = False
        sprSeq_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        sprSeq_Sheet1.RowHeader.DefaultStyle.NoteIndicatorColor = Color.Red
        sprSeq_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        sprSeq_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        sprSeq_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        sprSeq_Sheet1.SheetCornerStyle.NoteIndicatorColor = Color.Red
        sprSeq_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        sprSeq_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        sprSeq_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        ' 
        ' lblCount
        ' 
        lblCount.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        lblCount.Location = New Point(824, 130)
        lblCount.Name = "lblCount"
        lblCount.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        lblCount.Size = New Size(172, 21)
        lblCount.TabIndex = 109
        ' 
        ' txtNo
        ' 
        txtNo.Border.Class = "TextBoxBorder"
        txtNo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        txtNo.Location = New Point(452, 6)
        txtNo.Name = "txtNo"
        txtNo.PreventEnterBeep = True
        txtNo.Size = New Size(215, 21)
        txtNo.TabIndex = 0
        ' 
        ' optRFID
        ' 
        optRFID.AutoSize = True
        optRFID.Location = New Point(182, 9)
        optRFID.Name = "optRFID"
        optRFID.Size = New Size(149, 16)
        optRFID.TabIndex = 3
        optRFID.Text = "일련번호(바코드/RFID)"
        optRFID.UseVisualStyleBackColor = True
        ' 
        ' txtName
        ' 
        txtName.BackColor = Color.White
        txtName.Border.Class = "TextBoxBorder"
        txtName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        txtName.Location = New Point(297, 62)
        txtName.Name = "txtName"
        txtName.PreventEnterBeep = True
        txtName.ReadOnly = True
        txtName.Size = New Size(390, 21)
        txtName.TabIndex = 112
        ' 
        ' txtCode
        ' 
        txtCode.BackColor = Color.White
        txtCode.Border.Class = "TextBoxBorder"
        txtCode.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        txtCode.Location = New Point(86, 62)
        txtCode.Name = "txtCode"
        txtCode.PreventEnterBeep = True
        txtCode.ReadOnly = True
        txtCode.Size = New Size(145, 21)
        txtCode.TabIndex = 111
        ' 
        ' pnlTop
        ' 
        pnlTop.CanvasColor = SystemColors.Control
        pnlTop.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        pnlTop.Controls.Add(btnSearch)
        pnlTop.Controls.Add(btnExit)
        pnlTop.DisabledBackColor = Color.Empty
        pnlTop.Dock = DockStyle.Top
        pnlTop.Location = New Point(0, 0)
        pnlTop.Name = "pnlTop"
        pnlTop.Size = New Size(1008, 32)
        pnlTop.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        pnlTop.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        pnlTop.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        pnlTop.Style.Font = New Font("돋움", 14.25F, FontStyle.Bold)
        pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        pnlTop.Style.GradientAngle = 90
        pnlTop.TabIndex = 145
        pnlTop.Text = "제조일련번호 목록 조회"
        ' 
        ' btnSearch
        ' 
        btnSearch.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        btnSearch.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        btnSearch.Dock = DockStyle.Right
        btnSearch.Location = New Point(838, 0)
        btnSearch.Name = "btnSearch"
        btnSearch.Size = New Size(85, 32)
        btnSearch.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        btnSearch.Symbol = ChrW(&HF002)
        btnSearch.SymbolSize = 15F
        btnSearch.TabIndex = 79
        btnSearch.Text = "검색"
        ' 
        ' btnExit
        ' 
        btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        btnExit.Dock = DockStyle.Right
        btnExit.Location = New Point(923, 0)
        btnExit.Name = "btnExit"
        btnExit.Size = New Size(85, 32)
        btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        btnExit.Symbol = ChrW(&HF011)
        btnExit.SymbolColor = Color.Red
        btnExit.SymbolSize = 15F
        btnExit.TabIndex = 64
        btnExit.Text = "종료(&X)"
        ' 
        ' LabelX2
        ' 
        LabelX2.AutoSize = True
        ' 
        ' 
        ' 
        LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX2.Location = New Point(6, 38)
        LabelX2.Name = "LabelX2"
        LabelX2.Size = New Size(382, 18)
        LabelX2.TabIndex = 146
        LabelX2.Text = "  ▣ 검색창 ( 하단 메뉴 중 1개 또는 그 이상 입력 후 검색해주세요.)"
        ' 
        ' PanelEx1
        ' 
        PanelEx1.CanvasColor = SystemColors.Control
        PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        PanelEx1.Controls.Add(LabelX6)
        PanelEx1.Controls.Add(dtiYmd)
        PanelEx1.Controls.Add(txtNo)
        PanelEx1.Controls.Add(LabelX19)
        PanelEx1.Controls.Add(optNo)
        PanelEx1.Controls.Add(optIlno)
        PanelEx1.Controls.Add(optRFID)
        PanelEx1.DisabledBackColor = Color.Empty
        PanelEx1.Location = New Point(20, 90)
        PanelEx1.Name = "PanelEx1"
        PanelEx1.Size = New Size(976, 35)
        PanelEx1.Style.Alignment = StringAlignment.Center
        PanelEx1.Style.BackColor1.Color = Color.Transparent
        PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        PanelEx1.Style.GradientAngle = 90
        PanelEx1.TabIndex = 150
        ' 
        ' LabelX6
        ' 
        LabelX6.BackColor = Color.Transparent
        ' 
        ' 
        ' 
        LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX6.Location = New Point(712, 8)
        LabelX6.Name = "LabelX6"
        LabelX6.Size = New Size(95, 16)
        LabelX6.Symbol = ChrW(&HF0DA)
        LabelX6.SymbolSize = 10F
        LabelX6.TabIndex = 28
        LabelX6.Text = "기준일자이후"
        ' 
        ' LabelX19
        ' 
        LabelX19.BackColor = Color.Transparent
        ' 
        ' 
        ' 
        LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX19.Location = New Point(382, 9)
        LabelX19.Name = "LabelX19"
        LabelX19.Size = New Size(83, 16)
        LabelX19.Symbol = ChrW(&HF0DA)
        LabelX19.SymbolSize = 10F
        LabelX19.TabIndex = 27
        LabelX19.Text = "검색번호"
        ' 
        ' LabelX1
        ' 
        LabelX1.BackColor = Color.Transparent
        ' 
        ' 
        ' 
        LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX1.Location = New Point(20, 61)
        LabelX1.Name = "LabelX1"
        LabelX1.Size = New Size(83, 22)
        LabelX1.Symbol = ChrW(&HF0DA)
        LabelX1.SymbolSize = 10F
        LabelX1.TabIndex = 151
        LabelX1.Text = "제품코드"
        ' 
        ' LabelX3
        ' 
        LabelX3.BackColor = Color.Transparent
        ' 
        ' 
        ' 
        LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX3.Location = New Point(237, 62)
        LabelX3.Name = "LabelX3"
        LabelX3.Size = New Size(83, 22)
        LabelX3.Symbol = ChrW(&HF0DA)
        LabelX3.SymbolSize = 10F
        LabelX3.TabIndex = 152
        LabelX3.Text = "제품명"
        ' 
        ' LabelX4
        ' 
        LabelX4.AutoSize = True
        ' 
        ' 
        ' 
        LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        LabelX4.Location = New Point(6, 131)
        LabelX4.Name = "LabelX4"
        LabelX4.Size = New Size(258, 18)
        LabelX4.TabIndex = 153
        LabelX4.Text = "  ▣ 목록을 더블클릭하면 제품이 입력됩니다."
        ' 
        ' frmSearchSeqinfo
        ' 
        AutoScaleDimensions = New SizeF(7F, 12F)
        AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        BackColor = Color.FromArgb(CByte(225), CByte(235), CByte(245))
        ClientSize = New Size(1008, 632)
        Controls.Add(LabelX4)
        Controls.Add(txtName)
        Controls.Add(LabelX3)
        Controls.Add(txtCode)
        Controls.Add(LabelX1)
        Controls.Add(PanelEx1)
        Controls.Add(LabelX2)
        Controls.Add(pnlTop)
        Controls.Add(sprSeq)
        Controls.Add(lblCount)
        DoubleBuffered = True
        EnableGlass = False
        Font = New Font("돋움", 9F)
        Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Name = "frmSearchSeqinfo"
        StartPosition = FormStartPosition.CenterParent
        Text = "제조일련번호 목록 조회"
        CType(dtiYmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(sprSeq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(sprSeq_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        pnlTop.ResumeLayout(False)
        PanelEx1.ResumeLayout(False)
        PanelEx1.PerformLayout()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents optNo As RadioButton
    Friend WithEvents dtiYmd As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents optIlno As RadioButton
    Friend WithEvents sprSeq As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprSeq_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents lblCount As DevComponents.DotNetBar.LabelX
    Friend WithEvents optRFID As RadioButton
    Friend WithEvents txtNo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtName As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtCode As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents pnlTop As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnSearch As ButtonX
    Friend WithEvents btnExit As ButtonX
    Friend WithEvents LabelX2 As LabelX
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
End Class
