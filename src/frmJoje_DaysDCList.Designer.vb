<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJoje_DaysDCList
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
        Dim NamedStyle1 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerFooterFlatOffice2016White")
        Dim FlatCornerFooterRenderer1 As FarPoint.Win.Spread.CellType.FlatCornerFooterRenderer = New FarPoint.Win.Spread.CellType.FlatCornerFooterRenderer()
        Dim NamedStyle2 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderFlatOffice2016White")
        Dim NamedStyle3 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarFlatOffice2016White")
        Dim FilterBarCellType1 As FarPoint.Win.Spread.CellType.FilterBarCellType = New FarPoint.Win.Spread.CellType.FilterBarCellType()
        Dim NamedStyle4 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarHeaderFlatOffice2016White")
        Dim NamedStyle5 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnFooterFlatOffice2016White")
        Dim NamedStyle6 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderFlatOffice2016White")
        Dim NamedStyle7 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerHeaderFlatOffice2016White")
        Dim FlatCornerHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer()
        Dim NamedStyle8 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim GeneralCellType1 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Dim SpreadSkin1 As FarPoint.Win.Spread.SpreadSkin = New FarPoint.Win.Spread.SpreadSkin()
        Dim NamedStyle9 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnFooterFlatOffice2016White")
        Dim FlatColumnFooterRenderer1 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim NamedStyle10 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderFlatOffice2016White")
        Dim FlatColumnHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim NamedStyle11 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerHeaderFlatOffice2016White")
        Dim FlatCornerHeaderRenderer2 As FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer()
        Dim NamedStyle12 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim GeneralCellType2 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Dim NamedStyle13 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarFlatOffice2016White")
        Dim FilterBarCellType2 As FarPoint.Win.Spread.CellType.FilterBarCellType = New FarPoint.Win.Spread.CellType.FilterBarCellType()
        Dim NamedStyle14 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarHeaderFlatOffice2016White")
        Dim FlatFilterBarHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim FlatInterfaceRenderer1 As FarPoint.Win.Spread.FlatInterfaceRenderer = New FarPoint.Win.Spread.FlatInterfaceRenderer()
        Dim NamedStyle15 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderFlatOffice2016White")
        Dim FlatRowHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim StatusBarSkin1 As FarPoint.Win.Spread.StatusBarSkin = New FarPoint.Win.Spread.StatusBarSkin()
        Dim FlatScrollBarRenderer3 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim checkBoxCellType1 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJoje_DaysDCList))
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorder1 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DoubleLine, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), False, False)
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType6 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType7 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType8 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType9 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType10 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType11 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.btnSearch = New DevComponents.DotNetBar.ButtonX()
        Me.btnPrint = New DevComponents.DotNetBar.ButtonX()
        Me.btnExcel = New DevComponents.DotNetBar.ButtonX()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.opt폐기 = New System.Windows.Forms.RadioButton()
        Me.opt반납 = New System.Windows.Forms.RadioButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.opt처리 = New System.Windows.Forms.RadioButton()
        Me.opt미처리 = New System.Windows.Forms.RadioButton()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.opt전체 = New System.Windows.Forms.RadioButton()
        Me.opt처리전체 = New System.Windows.Forms.RadioButton()
        Me.sprJojeList = New FarPoint.Win.Spread.FpSpread()
        Me.sprJojeList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.dtpSymd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.dtpEymd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.pnlTop.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.sprJojeList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprJojeList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpSymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpEymd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlTop
        '
        Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlTop.Controls.Add(Me.dtpSymd)
        Me.pnlTop.Controls.Add(Me.dtpEymd)
        Me.pnlTop.Controls.Add(Me.LabelX1)
        Me.pnlTop.Controls.Add(Me.Panel4)
        Me.pnlTop.Controls.Add(Me.btnSearch)
        Me.pnlTop.Controls.Add(Me.btnPrint)
        Me.pnlTop.Controls.Add(Me.btnExcel)
        Me.pnlTop.Controls.Add(Me.Panel2)
        Me.pnlTop.Controls.Add(Me.btnExit)
        Me.pnlTop.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1163, 33)
        Me.pnlTop.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlTop.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.pnlTop.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlTop.Style.Font = New System.Drawing.Font("돋움", 14.25!, System.Drawing.FontStyle.Bold)
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 170
        '
        'btnSearch
        '
        Me.btnSearch.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSearch.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnSearch.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSearch.Location = New System.Drawing.Point(863, 0)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 33)
        Me.btnSearch.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSearch.Symbol = ChrW(&HF002)
        Me.btnSearch.SymbolSize = 15.0!
        Me.btnSearch.TabIndex = 299
        Me.btnSearch.Text = "조회"
        '
        'btnPrint
        '
        Me.btnPrint.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnPrint.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnPrint.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnPrint.Location = New System.Drawing.Point(938, 0)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 33)
        Me.btnPrint.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnPrint.Symbol = ChrW(&HF016)
        Me.btnPrint.SymbolSize = 15.0!
        Me.btnPrint.TabIndex = 298
        Me.btnPrint.Text = "출력"
        '
        'btnExcel
        '
        Me.btnExcel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExcel.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnExcel.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExcel.Location = New System.Drawing.Point(1013, 0)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Size = New System.Drawing.Size(75, 33)
        Me.btnExcel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnExcel.Symbol = ChrW(&HF016)
        Me.btnExcel.SymbolSize = 15.0!
        Me.btnExcel.TabIndex = 278
        Me.btnExcel.Text = "엑셀"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.opt전체)
        Me.Panel2.Controls.Add(Me.opt폐기)
        Me.Panel2.Controls.Add(Me.opt반납)
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(160, 27)
        Me.Panel2.TabIndex = 98
        '
        'opt폐기
        '
        Me.opt폐기.AutoSize = True
        Me.opt폐기.Checked = True
        Me.opt폐기.Location = New System.Drawing.Point(56, 5)
        Me.opt폐기.Name = "opt폐기"
        Me.opt폐기.Size = New System.Drawing.Size(47, 16)
        Me.opt폐기.TabIndex = 1
        Me.opt폐기.TabStop = True
        Me.opt폐기.Text = "폐기"
        Me.opt폐기.UseVisualStyleBackColor = True
        '
        'opt반납
        '
        Me.opt반납.AutoSize = True
        Me.opt반납.Location = New System.Drawing.Point(3, 5)
        Me.opt반납.Name = "opt반납"
        Me.opt반납.Size = New System.Drawing.Size(47, 16)
        Me.opt반납.TabIndex = 0
        Me.opt반납.Text = "반납"
        Me.opt반납.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.opt처리전체)
        Me.Panel4.Controls.Add(Me.opt처리)
        Me.Panel4.Controls.Add(Me.opt미처리)
        Me.Panel4.Location = New System.Drawing.Point(169, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(175, 27)
        Me.Panel4.TabIndex = 100
        '
        'opt처리
        '
        Me.opt처리.AutoSize = True
        Me.opt처리.Location = New System.Drawing.Point(68, 5)
        Me.opt처리.Name = "opt처리"
        Me.opt처리.Size = New System.Drawing.Size(47, 16)
        Me.opt처리.TabIndex = 1
        Me.opt처리.Text = "처리"
        Me.opt처리.UseVisualStyleBackColor = True
        '
        'opt미처리
        '
        Me.opt미처리.AutoSize = True
        Me.opt미처리.Checked = True
        Me.opt미처리.Location = New System.Drawing.Point(3, 5)
        Me.opt미처리.Name = "opt미처리"
        Me.opt미처리.Size = New System.Drawing.Size(59, 16)
        Me.opt미처리.TabIndex = 0
        Me.opt미처리.TabStop = True
        Me.opt미처리.Text = "미처리"
        Me.opt미처리.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExit.Location = New System.Drawing.Point(1088, 0)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 33)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnExit.Symbol = ChrW(&HF011)
        Me.btnExit.SymbolColor = System.Drawing.Color.DarkRed
        Me.btnExit.SymbolSize = 15.0!
        Me.btnExit.TabIndex = 64
        Me.btnExit.Text = "종료(&X)"
        '
        'opt전체
        '
        Me.opt전체.AutoSize = True
        Me.opt전체.Location = New System.Drawing.Point(108, 5)
        Me.opt전체.Name = "opt전체"
        Me.opt전체.Size = New System.Drawing.Size(47, 16)
        Me.opt전체.TabIndex = 2
        Me.opt전체.Text = "전체"
        Me.opt전체.UseVisualStyleBackColor = True
        '
        'opt처리전체
        '
        Me.opt처리전체.AutoSize = True
        Me.opt처리전체.Location = New System.Drawing.Point(121, 5)
        Me.opt처리전체.Name = "opt처리전체"
        Me.opt처리전체.Size = New System.Drawing.Size(47, 16)
        Me.opt처리전체.TabIndex = 2
        Me.opt처리전체.Text = "전체"
        Me.opt처리전체.UseVisualStyleBackColor = True
        '
        'sprJojeList
        '
        Me.sprJojeList.AccessibleDescription = "sprJojeList, Sheet1, Row 0, Column 0, "
        Me.sprJojeList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprJojeList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprJojeList.FocusRenderer = FlatFocusIndicatorRenderer1
        Me.sprJojeList.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprJojeList.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprJojeList.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.sprJojeList.HorizontalScrollBar.TabIndex = 367
        Me.sprJojeList.Location = New System.Drawing.Point(0, 33)
        Me.sprJojeList.Name = "sprJojeList"
        NamedStyle1.BackColor = System.Drawing.Color.White
        NamedStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle1.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle1.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle1.Renderer = FlatCornerFooterRenderer1
        NamedStyle1.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle1.VisualStyles = FarPoint.Win.VisualStyles.Off
        NamedStyle2.BackColor = System.Drawing.Color.White
        NamedStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle2.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle2.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle2.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle2.VisualStyles = FarPoint.Win.VisualStyles.Off
        NamedStyle3.BackColor = System.Drawing.Color.White
        FilterBarCellType1.FormatString = ""
        NamedStyle3.CellType = FilterBarCellType1
        NamedStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle3.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle3.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle3.Renderer = FilterBarCellType1
        NamedStyle3.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle3.VisualStyles = FarPoint.Win.VisualStyles.Off
        NamedStyle4.BackColor = System.Drawing.Color.White
        NamedStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle4.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle4.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle4.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle4.VisualStyles = FarPoint.Win.VisualStyles.Off
        NamedStyle5.BackColor = System.Drawing.Color.White
        NamedStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle5.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle5.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle5.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle5.VisualStyles = FarPoint.Win.VisualStyles.Off
        NamedStyle6.BackColor = System.Drawing.Color.White
        NamedStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle6.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle6.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle6.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle6.VisualStyles = FarPoint.Win.VisualStyles.Off
        NamedStyle7.BackColor = System.Drawing.Color.White
        NamedStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle7.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle7.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle7.Renderer = FlatCornerHeaderRenderer1
        NamedStyle7.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle7.VisualStyles = FarPoint.Win.VisualStyles.Off
        NamedStyle8.BackColor = System.Drawing.SystemColors.Window
        NamedStyle8.CellType = GeneralCellType1
        NamedStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        NamedStyle8.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle8.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle8.Renderer = GeneralCellType1
        NamedStyle8.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        NamedStyle8.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprJojeList.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {NamedStyle1, NamedStyle2, NamedStyle3, NamedStyle4, NamedStyle5, NamedStyle6, NamedStyle7, NamedStyle8})
        Me.sprJojeList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprJojeList_Sheet1})
        Me.sprJojeList.Size = New System.Drawing.Size(1163, 579)
        NamedStyle9.BackColor = System.Drawing.Color.White
        NamedStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle9.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle9.NoteIndicatorColor = System.Drawing.Color.Red
        FlatColumnFooterRenderer1.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnFooterRenderer1.Name = ""
        FlatColumnFooterRenderer1.PictureZoomEffect = False
        FlatColumnFooterRenderer1.TextRotationAngle = 0R
        FlatColumnFooterRenderer1.ZoomFactor = 1.0!
        NamedStyle9.Renderer = FlatColumnFooterRenderer1
        NamedStyle9.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle9.VisualStyles = FarPoint.Win.VisualStyles.Off
        SpreadSkin1.ColumnFooterDefaultStyle = NamedStyle9
        NamedStyle10.BackColor = System.Drawing.Color.White
        NamedStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle10.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle10.NoteIndicatorColor = System.Drawing.Color.Red
        FlatColumnHeaderRenderer1.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnHeaderRenderer1.Name = ""
        FlatColumnHeaderRenderer1.PictureZoomEffect = False
        FlatColumnHeaderRenderer1.TextRotationAngle = 0R
        FlatColumnHeaderRenderer1.ZoomFactor = 1.0!
        NamedStyle10.Renderer = FlatColumnHeaderRenderer1
        NamedStyle10.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle10.VisualStyles = FarPoint.Win.VisualStyles.Off
        SpreadSkin1.ColumnHeaderDefaultStyle = NamedStyle10
        NamedStyle11.BackColor = System.Drawing.Color.White
        NamedStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle11.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle11.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle11.Renderer = FlatCornerHeaderRenderer2
        NamedStyle11.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle11.VisualStyles = FarPoint.Win.VisualStyles.Off
        SpreadSkin1.CornerDefaultStyle = NamedStyle11
        NamedStyle12.BackColor = System.Drawing.SystemColors.Window
        NamedStyle12.CellType = GeneralCellType2
        NamedStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        NamedStyle12.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle12.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle12.Renderer = GeneralCellType2
        NamedStyle12.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        NamedStyle12.VisualStyles = FarPoint.Win.VisualStyles.Off
        SpreadSkin1.DefaultStyle = NamedStyle12
        NamedStyle13.BackColor = System.Drawing.Color.White
        FilterBarCellType2.FormatString = ""
        NamedStyle13.CellType = FilterBarCellType2
        NamedStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle13.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle13.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle13.Renderer = FilterBarCellType2
        NamedStyle13.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle13.VisualStyles = FarPoint.Win.VisualStyles.Off
        SpreadSkin1.FilterBarDefaultStyle = NamedStyle13
        NamedStyle14.BackColor = System.Drawing.Color.White
        NamedStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle14.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle14.NoteIndicatorColor = System.Drawing.Color.Red
        FlatFilterBarHeaderRenderer1.Name = ""
        FlatFilterBarHeaderRenderer1.PictureZoomEffect = False
        FlatFilterBarHeaderRenderer1.TextRotationAngle = 0R
        FlatFilterBarHeaderRenderer1.ZoomFactor = 1.0!
        NamedStyle14.Renderer = FlatFilterBarHeaderRenderer1
        NamedStyle14.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle14.VisualStyles = FarPoint.Win.VisualStyles.Off
        SpreadSkin1.FilterBarHeaderDefaultStyle = NamedStyle14
        SpreadSkin1.FocusRenderer = FlatFocusIndicatorRenderer1
        FlatInterfaceRenderer1.ArrowColorDisabled = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(87, Byte), Integer))
        FlatInterfaceRenderer1.ArrowColorEnabled = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatInterfaceRenderer1.SplitBarBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        SpreadSkin1.InterfaceRenderer = FlatInterfaceRenderer1
        SpreadSkin1.Name = "CustomSkin2"
        NamedStyle15.BackColor = System.Drawing.Color.White
        NamedStyle15.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle15.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle15.NoteIndicatorColor = System.Drawing.Color.Red
        FlatRowHeaderRenderer1.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatRowHeaderRenderer1.Name = ""
        FlatRowHeaderRenderer1.PictureZoomEffect = False
        FlatRowHeaderRenderer1.TextRotationAngle = 0R
        FlatRowHeaderRenderer1.ZoomFactor = 1.0!
        NamedStyle15.Renderer = FlatRowHeaderRenderer1
        NamedStyle15.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle15.VisualStyles = FarPoint.Win.VisualStyles.Off
        SpreadSkin1.RowHeaderDefaultStyle = NamedStyle15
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
        Me.sprJojeList.Skin = SpreadSkin1
        Me.sprJojeList.TabIndex = 292
        Me.sprJojeList.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprJojeList.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprJojeList.VerticalScrollBar.Renderer = FlatScrollBarRenderer3
        Me.sprJojeList.VerticalScrollBar.TabIndex = 368
        '
        'sprJojeList_Sheet1
        '
        Me.sprJojeList_Sheet1.Reset()
        Me.sprJojeList_Sheet1.SheetName = "Sheet1"
        'Formulas and custom names must be loaded with R1C1 reference style
        Me.sprJojeList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprJojeList_Sheet1.ColumnCount = 12
        Me.sprJojeList_Sheet1.RowCount = 1
        Me.sprJojeList_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprJojeList_Sheet1.ColumnFooter.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprJojeList_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprJojeList_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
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
        Me.sprJojeList_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprJojeList_Sheet1.ColumnHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprJojeList_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprJojeList_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        checkBoxCellType1.Picture.[False] = CType(resources.GetObject("resource.False"), System.Drawing.Image)
        checkBoxCellType1.Picture.FalseDisabled = CType(resources.GetObject("resource.FalseDisabled"), System.Drawing.Image)
        checkBoxCellType1.Picture.FalsePressed = CType(resources.GetObject("resource.FalsePressed"), System.Drawing.Image)
        checkBoxCellType1.Picture.Indeterminate = CType(resources.GetObject("resource.Indeterminate"), System.Drawing.Image)
        checkBoxCellType1.Picture.IndeterminateDisabled = CType(resources.GetObject("resource.IndeterminateDisabled"), System.Drawing.Image)
        checkBoxCellType1.Picture.IndeterminatePressed = CType(resources.GetObject("resource.IndeterminatePressed"), System.Drawing.Image)
        checkBoxCellType1.Picture.[True] = CType(resources.GetObject("resource.True"), System.Drawing.Image)
        checkBoxCellType1.Picture.TrueDisabled = CType(resources.GetObject("resource.TrueDisabled"), System.Drawing.Image)
        checkBoxCellType1.Picture.TruePressed = CType(resources.GetObject("resource.TruePressed"), System.Drawing.Image)
        Me.sprJojeList_Sheet1.Columns.Get(0).CellType = checkBoxCellType1
        Me.sprJojeList_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprJojeList_Sheet1.Columns.Get(0).Label = "C"
        Me.sprJojeList_Sheet1.Columns.Get(0).Locked = True
        Me.sprJojeList_Sheet1.Columns.Get(0).Tag = "C"
        Me.sprJojeList_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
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
        TextCellType4.ReadOnly = True
        Me.sprJojeList_Sheet1.Columns.Get(4).CellType = TextCellType4
        Me.sprJojeList_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprJojeList_Sheet1.Columns.Get(4).Label = "약수가명칭"
        Me.sprJojeList_Sheet1.Columns.Get(4).Locked = False
        Me.sprJojeList_Sheet1.Columns.Get(4).Tag = "약수가명칭"
        Me.sprJojeList_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprJojeList_Sheet1.Columns.Get(4).Width = 245.0!
        Me.sprJojeList_Sheet1.Columns.Get(5).Border = ComplexBorder1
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
        Me.sprJojeList_Sheet1.Columns.Get(10).Width = 360.0!
        TextCellType11.ReadOnly = True
        Me.sprJojeList_Sheet1.Columns.Get(11).CellType = TextCellType11
        Me.sprJojeList_Sheet1.Columns.Get(11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprJojeList_Sheet1.Columns.Get(11).Label = "구분"
        Me.sprJojeList_Sheet1.Columns.Get(11).Locked = False
        Me.sprJojeList_Sheet1.Columns.Get(11).Tag = "구분"
        Me.sprJojeList_Sheet1.Columns.Get(11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprJojeList_Sheet1.Columns.Get(11).Width = 45.0!
        Me.sprJojeList_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprJojeList_Sheet1.FilterBar.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprJojeList_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprJojeList_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprJojeList_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprJojeList_Sheet1.FilterBarHeaderStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprJojeList_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprJojeList_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprJojeList_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.RowMode
        Me.sprJojeList_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprJojeList_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprJojeList_Sheet1.RowHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprJojeList_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprJojeList_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprJojeList_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprJojeList_Sheet1.SheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprJojeList_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprJojeList_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprJojeList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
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
        Me.dtpSymd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtpSymd.ButtonDropDown.Visible = True
        Me.dtpSymd.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.dtpSymd.IsPopupCalendarOpen = False
        Me.dtpSymd.Location = New System.Drawing.Point(628, 6)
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
        Me.dtpSymd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtpSymd.TabIndex = 301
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
        Me.dtpEymd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtpEymd.ButtonDropDown.Visible = True
        Me.dtpEymd.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.dtpEymd.IsPopupCalendarOpen = False
        Me.dtpEymd.Location = New System.Drawing.Point(744, 6)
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
        Me.dtpEymd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtpEymd.TabIndex = 302
        Me.dtpEymd.Value = New Date(2018, 3, 27, 20, 4, 53, 307)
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
        Me.LabelX1.Location = New System.Drawing.Point(551, 8)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(79, 18)
        Me.LabelX1.Symbol = ChrW(&HF0DA)
        Me.LabelX1.SymbolSize = 10.0!
        Me.LabelX1.TabIndex = 300
        Me.LabelX1.Text = "조제기간"
        '
        'frmJoje_DaysDCList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1163, 612)
        Me.Controls.Add(Me.sprJojeList)
        Me.Controls.Add(Me.pnlTop)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmJoje_DaysDCList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "일자별 DC리스트"
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.sprJojeList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprJojeList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpSymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpEymd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlTop As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Panel4 As Panel
    Friend WithEvents opt처리전체 As RadioButton
    Friend WithEvents opt처리 As RadioButton
    Friend WithEvents opt미처리 As RadioButton
    Friend WithEvents btnSearch As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnPrint As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnExcel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Panel2 As Panel
    Friend WithEvents opt전체 As RadioButton
    Friend WithEvents opt폐기 As RadioButton
    Friend WithEvents opt반납 As RadioButton
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents sprJojeList As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprJojeList_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents dtpSymd As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents dtpEymd As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
End Class
