<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMatchingYs
    Inherits DevComponents.DotNetBar.OfficeForm

    'Form은 Dispose를 재정의하여 구성품 목록을 정리합니다.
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
        Dim ComplexBorder1 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.Blue), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.Blue), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.Blue), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), False, False)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMatchingYs))
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.txtyCode = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtYsCode = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtMyung = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.btnAutoMatching = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.sprProduct = New FarPoint.Win.Spread.FpSpread()
        Me.sprProduct_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.pnlTop.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        CType(Me.sprProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprProduct_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx2.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTop
        '
        Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnlTop.Controls.Add(Me.btnExit)
        Me.pnlTop.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1004, 32)
        '
        '
        '
        Me.pnlTop.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlTop.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.pnlTop.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 41
        '
        'btnExit
        '
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExit.Location = New System.Drawing.Point(919, 0)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 32)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnExit.Symbol = ChrW(&HF011)
        Me.btnExit.SymbolColor = System.Drawing.Color.Red
        Me.btnExit.SymbolSize = 15.0!
        Me.btnExit.TabIndex = 64
        Me.btnExit.Text = "종료(&X)"
        '
        'LabelX2
        '
        Me.LabelX2.AutoSize = True
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(6, 38)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(344, 18)
        Me.LabelX2.TabIndex = 147
        Me.LabelX2.Text = "  ▣ 하단 메뉴에서 등록버튼을 눌러 코드 매칭을 시켜주세요."
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx1.Controls.Add(Me.txtyCode)
        Me.PanelEx1.Controls.Add(Me.txtYsCode)
        Me.PanelEx1.Controls.Add(Me.txtMyung)
        Me.PanelEx1.Controls.Add(Me.LabelX3)
        Me.PanelEx1.Controls.Add(Me.btnAutoMatching)
        Me.PanelEx1.Controls.Add(Me.LabelX1)
        Me.PanelEx1.Controls.Add(Me.LabelX19)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Location = New System.Drawing.Point(20, 62)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(976, 35)
        '
        '
        '
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 154
        '
        'txtyCode
        '
        '
        '
        '
        Me.txtyCode.Border.Class = "TextBoxBorder"
        Me.txtyCode.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtyCode.Location = New System.Drawing.Point(673, 7)
        Me.txtyCode.Name = "txtyCode"
        Me.txtyCode.PreventEnterBeep = True
        Me.txtyCode.Size = New System.Drawing.Size(123, 21)
        Me.txtyCode.TabIndex = 2
        '
        'txtYsCode
        '
        '
        '
        '
        Me.txtYsCode.Border.Class = "TextBoxBorder"
        Me.txtYsCode.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtYsCode.Location = New System.Drawing.Point(474, 7)
        Me.txtYsCode.Name = "txtYsCode"
        Me.txtYsCode.PreventEnterBeep = True
        Me.txtYsCode.Size = New System.Drawing.Size(123, 21)
        Me.txtYsCode.TabIndex = 1
        '
        'txtMyung
        '
        '
        '
        '
        Me.txtMyung.Border.Class = "TextBoxBorder"
        Me.txtMyung.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMyung.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtMyung.Location = New System.Drawing.Point(72, 7)
        Me.txtMyung.Name = "txtMyung"
        Me.txtMyung.PreventEnterBeep = True
        Me.txtMyung.Size = New System.Drawing.Size(314, 21)
        Me.txtMyung.TabIndex = 0
        '
        'LabelX3
        '
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(3, 10)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(83, 16)
        Me.LabelX3.Symbol = ChrW(&HF0DA)
        Me.LabelX3.SymbolSize = 10.0!
        Me.LabelX3.TabIndex = 33
        Me.LabelX3.Text = "제품명칭"
        '
        'btnAutoMatching
        '
        Me.btnAutoMatching.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnAutoMatching.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.btnAutoMatching.Location = New System.Drawing.Point(884, 7)
        Me.btnAutoMatching.Name = "btnAutoMatching"
        Me.btnAutoMatching.Size = New System.Drawing.Size(88, 21)
        Me.btnAutoMatching.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnAutoMatching.TabIndex = 31
        Me.btnAutoMatching.Text = "자동매칭"
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(603, 9)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(83, 16)
        Me.LabelX1.Symbol = ChrW(&HF0DA)
        Me.LabelX1.SymbolSize = 10.0!
        Me.LabelX1.TabIndex = 29
        Me.LabelX1.Text = "전산코드"
        '
        'LabelX19
        '
        Me.LabelX19.BackColor = System.Drawing.Color.Transparent
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Location = New System.Drawing.Point(392, 9)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(83, 16)
        Me.LabelX19.Symbol = ChrW(&HF0DA)
        Me.LabelX19.SymbolSize = 10.0!
        Me.LabelX19.TabIndex = 27
        Me.LabelX19.Text = "약수가코드"
        '
        'sprProduct
        '
        Me.sprProduct.AccessibleDescription = "sprProduct, Sheet1, Row 0, Column 0, "
        Me.sprProduct.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprProduct.FocusRenderer = FlatFocusIndicatorRenderer1
        Me.sprProduct.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprProduct.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprProduct.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.sprProduct.HorizontalScrollBar.TabIndex = 283
        Me.sprProduct.Location = New System.Drawing.Point(20, 103)
        Me.sprProduct.Name = "sprProduct"
        Me.sprProduct.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprProduct_Sheet1})
        Me.sprProduct.Size = New System.Drawing.Size(976, 419)
        Me.sprProduct.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprProduct.TabIndex = 155
        Me.sprProduct.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprProduct.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprProduct.VerticalScrollBar.Renderer = FlatScrollBarRenderer2
        Me.sprProduct.VerticalScrollBar.TabIndex = 284
        '
        'sprProduct_Sheet1
        '
        Me.sprProduct_Sheet1.Reset()
        Me.sprProduct_Sheet1.SheetName = "Sheet1"
        Me.sprProduct_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        '
        'sprProduct_Sheet1.OperationModeSetBinding
        '
        Me.sprProduct_Sheet1.ColumnCount = 8
        Me.sprProduct_Sheet1.RowCount = 1
        Me.sprProduct_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprProduct_Sheet1.ColumnFooter.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprProduct_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprProduct_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprProduct_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprProduct_Sheet1.ColumnFooterSheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprProduct_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprProduct_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprProduct_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "약수가코드"
        Me.sprProduct_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "전산코드"
        Me.sprProduct_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "명칭"
        Me.sprProduct_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "매칭"
        Me.sprProduct_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "매칭" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "취소"
        Me.sprProduct_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "중점/일반"
        Me.sprProduct_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "마약류" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "구분"
        Me.sprProduct_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "일괄처리여부"
        Me.sprProduct_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprProduct_Sheet1.ColumnHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprProduct_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprProduct_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprProduct_Sheet1.ColumnHeader.Rows.Get(0).Height = 31.0!
        Me.sprProduct_Sheet1.Columns.Get(0).Label = "약수가코드"
        Me.sprProduct_Sheet1.Columns.Get(0).Locked = True
        Me.sprProduct_Sheet1.Columns.Get(0).Width = 75.0!
        Me.sprProduct_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprProduct_Sheet1.Columns.Get(1).Label = "전산코드"
        Me.sprProduct_Sheet1.Columns.Get(1).Locked = True
        Me.sprProduct_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprProduct_Sheet1.Columns.Get(1).Width = 80.0!
        Me.sprProduct_Sheet1.Columns.Get(2).Border = ComplexBorder1
        Me.sprProduct_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprProduct_Sheet1.Columns.Get(2).Label = "명칭"
        Me.sprProduct_Sheet1.Columns.Get(2).Locked = True
        Me.sprProduct_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprProduct_Sheet1.Columns.Get(2).Width = 393.0!
        Me.sprProduct_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprProduct_Sheet1.Columns.Get(3).Label = "매칭"
        Me.sprProduct_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprProduct_Sheet1.Columns.Get(3).Width = 35.0!
        Me.sprProduct_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprProduct_Sheet1.Columns.Get(4).Label = "매칭" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "취소"
        Me.sprProduct_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprProduct_Sheet1.Columns.Get(4).Width = 35.0!
        Me.sprProduct_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprProduct_Sheet1.Columns.Get(5).Label = "중점/일반"
        Me.sprProduct_Sheet1.Columns.Get(5).Locked = True
        Me.sprProduct_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprProduct_Sheet1.Columns.Get(5).Width = 90.0!
        Me.sprProduct_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprProduct_Sheet1.Columns.Get(6).Label = "마약류" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "구분"
        Me.sprProduct_Sheet1.Columns.Get(6).Locked = True
        Me.sprProduct_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprProduct_Sheet1.Columns.Get(7).Label = "일괄처리여부"
        Me.sprProduct_Sheet1.Columns.Get(7).Width = 150.0!
        Me.sprProduct_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprProduct_Sheet1.FilterBar.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprProduct_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprProduct_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprProduct_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprProduct_Sheet1.FilterBarHeaderStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprProduct_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprProduct_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprProduct_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.RowMode
        Me.sprProduct_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprProduct_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprProduct_Sheet1.RowHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprProduct_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprProduct_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprProduct_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprProduct_Sheet1.SheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprProduct_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprProduct_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprProduct_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx2.Controls.Add(Me.LabelX4)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Location = New System.Drawing.Point(20, 528)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(976, 35)
        '
        '
        '
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 165
        '
        'LabelX4
        '
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(13, 10)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(959, 16)
        Me.LabelX4.TabIndex = 28
        Me.LabelX4.Text = "※ 코드 및 명칭 글씨가 빨간색상으로 표시 될 경우, 약수가등록에 적용된 약품구분과 마약류통합관리시스템에 등록되어 있는 마약류구분이 일치하지 않음을 뜻합니다" &
    "."
        '
        'frmMatchingYs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1004, 571)
        Me.Controls.Add(Me.PanelEx2)
        Me.Controls.Add(Me.sprProduct)
        Me.Controls.Add(Me.PanelEx1)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.pnlTop)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMatchingYs"
        Me.Text = "약수가 매칭작업"
        Me.pnlTop.ResumeLayout(False)
        Me.PanelEx1.ResumeLayout(False)
        CType(Me.sprProduct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprProduct_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlTop As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents sprProduct As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprProduct_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents btnAutoMatching As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtMyung As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtYsCode As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtyCode As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
End Class
