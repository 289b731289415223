<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMatchingCompany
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
        Me.components = New System.ComponentModel.Container()
        Dim FarPoint_Win_Spread_FlatFocusIndicatorRenderer As FarPoint.Win.Spread.FlatFocusIndicatorRenderer = New FarPoint.Win.Spread.FlatFocusIndicatorRenderer()
        Dim FarPoint_Win_Spread_FlatScrollBarRenderer As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FarPoint_Win_Spread_FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMatchingCompany))
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.btnSearchCompany = New DevComponents.DotNetBar.ButtonX()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.sprCompany = New FarPoint.Win.Spread.FpSpread()
        Me.sprCompany_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.ContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.삭제 = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlTop.SuspendLayout()
        CType(Me.sprCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprCompany_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTop
        '
        Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnlTop.Controls.Add(Me.btnSearchCompany)
        Me.pnlTop.Controls.Add(Me.btnExit)
        Me.pnlTop.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(913, 32)
        '
        '
        '
        Me.pnlTop.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlTop.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.pnlTop.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 45
        '
        'btnSearchCompany
        '
        Me.btnSearchCompany.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSearchCompany.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnSearchCompany.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSearchCompany.Location = New System.Drawing.Point(743, 0)
        Me.btnSearchCompany.Name = "btnSearchCompany"
        Me.btnSearchCompany.Size = New System.Drawing.Size(85, 32)
        Me.btnSearchCompany.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnSearchCompany.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF002)
        Me.btnSearchCompany.SymbolSize = 15.0!
        Me.btnSearchCompany.TabIndex = 65
        Me.btnSearchCompany.Text = "업체조회"
        '
        'btnExit
        '
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExit.Location = New System.Drawing.Point(828, 0)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 32)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnExit.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF011)
        Me.btnExit.SymbolColor = System.Drawing.Color.Red
        Me.btnExit.SymbolSize = 15.0!
        Me.btnExit.TabIndex = 64
        Me.btnExit.Text = "종료(&X)"
        '
        'sprCompany
        '
        Me.sprCompany.AccessibleDescription = "sprCompany, Sheet1, Row 0, Column 0, "
        Me.sprCompany.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprCompany.FocusRenderer = FarPoint_Win_Spread_FlatFocusIndicatorRenderer
        Me.sprCompany.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprCompany.HorizontalScrollBar.Name = ""
        FarPoint_Win_Spread_FlatScrollBarRenderer.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprCompany.HorizontalScrollBar.Renderer = FarPoint_Win_Spread_FlatScrollBarRenderer
        Me.sprCompany.HorizontalScrollBar.TabIndex = 178
        Me.sprCompany.Location = New System.Drawing.Point(12, 61)
        Me.sprCompany.Name = "sprCompany"
        Me.sprCompany.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprCompany_Sheet1})
        Me.sprCompany.Size = New System.Drawing.Size(889, 267)
        Me.sprCompany.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprCompany.TabIndex = 46
        Me.sprCompany.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprCompany.VerticalScrollBar.Name = ""
        FarPoint_Win_Spread_FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprCompany.VerticalScrollBar.Renderer = FarPoint_Win_Spread_FlatScrollBarRenderer2
        Me.sprCompany.VerticalScrollBar.TabIndex = 179
        '
        'sprCompany_Sheet1
        '
        Me.sprCompany_Sheet1.Reset()
        Me.sprCompany_Sheet1.SheetName = "Sheet1"
        Me.sprCompany_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprCompany_Sheet1.ColumnCount = 8
        Me.sprCompany_Sheet1.RowCount = 1
        Me.sprCompany_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[Default]
        Me.sprCompany_Sheet1.ColumnFooter.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprCompany_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprCompany_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprCompany_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[Default]
        Me.sprCompany_Sheet1.ColumnFooterSheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprCompany_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprCompany_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprCompany_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "마약류취급자" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "식별번호"
        Me.sprCompany_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "업체명"
        Me.sprCompany_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "업종명"
        Me.sprCompany_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "대표자명"
        Me.sprCompany_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "담당자명"
        Me.sprCompany_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "연락처"
        Me.sprCompany_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "사업자번호"
        Me.sprCompany_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "요양기관번호"
        Me.sprCompany_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[Default]
        Me.sprCompany_Sheet1.ColumnHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprCompany_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprCompany_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprCompany_Sheet1.ColumnHeader.Rows.Get(0).Height = 31.0!
        Me.sprCompany_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCompany_Sheet1.Columns.Get(0).Label = "마약류취급자" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "식별번호"
        Me.sprCompany_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCompany_Sheet1.Columns.Get(0).Width = 105.0!
        Me.sprCompany_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprCompany_Sheet1.Columns.Get(1).Label = "업체명"
        Me.sprCompany_Sheet1.Columns.Get(1).Locked = True
        Me.sprCompany_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCompany_Sheet1.Columns.Get(1).Width = 140.0!
        Me.sprCompany_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprCompany_Sheet1.Columns.Get(2).Label = "업종명"
        Me.sprCompany_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCompany_Sheet1.Columns.Get(2).Width = 52.0!
        Me.sprCompany_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprCompany_Sheet1.Columns.Get(3).Label = "대표자명"
        Me.sprCompany_Sheet1.Columns.Get(3).Locked = True
        Me.sprCompany_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCompany_Sheet1.Columns.Get(3).Width = 77.0!
        Me.sprCompany_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprCompany_Sheet1.Columns.Get(4).Label = "담당자명"
        Me.sprCompany_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCompany_Sheet1.Columns.Get(4).Width = 77.0!
        Me.sprCompany_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprCompany_Sheet1.Columns.Get(5).Label = "연락처"
        Me.sprCompany_Sheet1.Columns.Get(5).Locked = True
        Me.sprCompany_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCompany_Sheet1.Columns.Get(5).Width = 122.0!
        Me.sprCompany_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCompany_Sheet1.Columns.Get(6).Label = "사업자번호"
        Me.sprCompany_Sheet1.Columns.Get(6).Locked = True
        Me.sprCompany_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCompany_Sheet1.Columns.Get(6).Width = 123.0!
        Me.sprCompany_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprCompany_Sheet1.Columns.Get(7).Label = "요양기관번호"
        Me.sprCompany_Sheet1.Columns.Get(7).Locked = True
        Me.sprCompany_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprCompany_Sheet1.Columns.Get(7).Width = 133.0!
        Me.sprCompany_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[Default]
        Me.sprCompany_Sheet1.FilterBar.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprCompany_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprCompany_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprCompany_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[Default]
        Me.sprCompany_Sheet1.FilterBarHeaderStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprCompany_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprCompany_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprCompany_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.ExtendedSelect
        Me.sprCompany_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprCompany_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[Default]
        Me.sprCompany_Sheet1.RowHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprCompany_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprCompany_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprCompany_Sheet1.SelectionPolicy = FarPoint.Win.Spread.Model.SelectionPolicy.MultiRange
        Me.sprCompany_Sheet1.SelectionUnit = FarPoint.Win.Spread.Model.SelectionUnit.Row
        Me.sprCompany_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.[Default]
        Me.sprCompany_Sheet1.SheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprCompany_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprCompany_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.[Default]
        Me.sprCompany_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'LabelX2
        '
        Me.LabelX2.AutoSize = True
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(6, 38)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(629, 18)
        Me.LabelX2.TabIndex = 148
        Me.LabelX2.Text = "  ▣ 자주 사용할 업체를 조회하여 등록해주세요. ( 목록에서 삭제를 하려면 우클릭 또는 Delete키를 사용하세요.)"
        '
        'ContextMenu
        '
        Me.ContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.삭제})
        Me.ContextMenu.Name = "ContextMenu"
        Me.ContextMenu.Size = New System.Drawing.Size(99, 26)
        '
        '삭제
        '
        Me.삭제.Name = "삭제"
        Me.삭제.Size = New System.Drawing.Size(98, 22)
        Me.삭제.Text = "삭제"
        '
        'frmMatchingCompany
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(913, 328)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.sprCompany)
        Me.Controls.Add(Me.pnlTop)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMatchingCompany"
        Me.Text = "자주 사용하는 업체등록"
        Me.pnlTop.ResumeLayout(False)
        CType(Me.sprCompany, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprCompany_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlTop As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents sprCompany As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprCompany_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents btnSearchCompany As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ContextMenu As ContextMenuStrip
    Friend WithEvents 삭제 As ToolStripMenuItem
End Class
