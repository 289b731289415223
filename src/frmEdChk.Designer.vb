<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEdChk
    Inherits System.Windows.Forms.Form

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
        components = New ComponentModel.Container()
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEdChk))
        pnlTop = New DevExpress.XtraEditors.PanelControl()
        lblSuName = New DevExpress.XtraEditors.LabelControl()
        LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        lblChart = New DevExpress.XtraEditors.LabelControl()
        LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        btnExit = New DevExpress.XtraEditors.SimpleButton()
        LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        btnBogo = New DevExpress.XtraEditors.SimpleButton()
        btnCancel = New DevExpress.XtraEditors.SimpleButton()
        LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        pnlSpr = New DevExpress.XtraEditors.PanelControl()
        sprED = New FarPoint.Win.Spread.FpSpread()
        sprED_Sheet1 = New FarPoint.Win.Spread.SheetView()
        CType(pnlTop, ComponentModel.ISupportInitialize).BeginInit()
        pnlTop.SuspendLayout()
        CType(pnlSpr, ComponentModel.ISupportInitialize).BeginInit()
        pnlSpr.SuspendLayout()
        CType(sprED, ComponentModel.ISupportInitialize).BeginInit()
        CType(sprED_Sheet1, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' pnlTop
        ' 
        pnlTop.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        pnlTop.Controls.Add(lblSuName)
        pnlTop.Controls.Add(LabelControl6)
        pnlTop.Controls.Add(lblChart)
        pnlTop.Controls.Add(LabelControl3)
        pnlTop.Controls.Add(btnExit)
        pnlTop.Controls.Add(LabelControl2)
        pnlTop.Controls.Add(btnBogo)
        pnlTop.Controls.Add(btnCancel)
        pnlTop.Controls.Add(LabelControl1)
        pnlTop.Dock = DockStyle.Top
        pnlTop.Location = New Point(0, 0)
        pnlTop.Name = "pnlTop"
        pnlTop.Size = New Size(781, 70)
        pnlTop.TabIndex = 0
        ' 
        ' lblSuName
        ' 
        lblSuName.Appearance.Font = New Font("굴림", 9F, FontStyle.Bold)
        lblSuName.Appearance.ForeColor = Color.Blue
        lblSuName.Appearance.Options.UseFont = True
        lblSuName.Appearance.Options.UseForeColor = True
        lblSuName.Location = New Point(218, 44)
        lblSuName.Name = "lblSuName"
        lblSuName.Size = New Size(26, 12)
        lblSuName.TabIndex = 8
        lblSuName.Text = "이름"
        ' 
        ' LabelControl6
        ' 
        LabelControl6.Appearance.Font = New Font("굴림", 9F)
        LabelControl6.Appearance.ForeColor = Color.Black
        LabelControl6.Appearance.Options.UseFont = True
        LabelControl6.Appearance.Options.UseForeColor = True
        LabelControl6.Location = New Point(151, 44)
        LabelControl6.Name = "LabelControl6"
        LabelControl6.Size = New Size(60, 12)
        LabelControl6.TabIndex = 7
        LabelControl6.Text = "수진자명 : "
        ' 
        ' lblChart
        ' 
        lblChart.Appearance.Font = New Font("굴림", 9F, FontStyle.Bold)
        lblChart.Appearance.ForeColor = Color.Blue
        lblChart.Appearance.Options.UseFont = True
        lblChart.Appearance.Options.UseForeColor = True
        lblChart.Location = New Point(76, 44)
        lblChart.Name = "lblChart"
        lblChart.Size = New Size(56, 12)
        lblChart.TabIndex = 6
        lblChart.Text = "00000000"
        ' 
        ' LabelControl3
        ' 
        LabelControl3.Appearance.Font = New Font("굴림", 9F)
        LabelControl3.Appearance.ForeColor = Color.Black
        LabelControl3.Appearance.Options.UseFont = True
        LabelControl3.Appearance.Options.UseForeColor = True
        LabelControl3.Location = New Point(12, 44)
        LabelControl3.Name = "LabelControl3"
        LabelControl3.Size = New Size(60, 12)
        LabelControl3.TabIndex = 5
        LabelControl3.Text = "차트번호 : "
        ' 
        ' btnExit
        ' 
        btnExit.Appearance.BackColor = Color.Red
        btnExit.Appearance.Font = New Font("굴림", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(129))
        btnExit.Appearance.ForeColor = Color.Black
        btnExit.Appearance.Options.UseBackColor = True
        btnExit.Appearance.Options.UseFont = True
        btnExit.Appearance.Options.UseForeColor = True
        btnExit.Location = New Point(717, 10)
        btnExit.Name = "btnExit"
        btnExit.Size = New Size(60, 54)
        btnExit.TabIndex = 4
        btnExit.Text = "보고중지"
        ' 
        ' LabelControl2
        ' 
        LabelControl2.Appearance.Font = New Font("굴림", 9F, FontStyle.Bold)
        LabelControl2.Appearance.ForeColor = Color.Black
        LabelControl2.Appearance.Options.UseFont = True
        LabelControl2.Appearance.Options.UseForeColor = True
        LabelControl2.Location = New Point(256, 16)
        LabelControl2.Name = "LabelControl2"
        LabelControl2.Size = New Size(330, 12)
        LabelControl2.TabIndex = 3
        LabelControl2.Text = "- 유통기한이 지난 약품이 있습니다. 보고하시겠습니까?"
        ' 
        ' btnBogo
        ' 
        btnBogo.Appearance.BackColor = Color.FromArgb(CByte(0), CByte(192), CByte(192))
        btnBogo.Appearance.Font = New Font("굴림", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(129))
        btnBogo.Appearance.ForeColor = Color.Black
        btnBogo.Appearance.Options.UseBackColor = True
        btnBogo.Appearance.Options.UseFont = True
        btnBogo.Appearance.Options.UseForeColor = True
        btnBogo.Location = New Point(591, 10)
        btnBogo.Name = "btnBogo"
        btnBogo.Size = New Size(60, 54)
        btnBogo.TabIndex = 2
        btnBogo.Text = "보고"
        ' 
        ' btnCancel
        ' 
        btnCancel.Appearance.BackColor = Color.FromArgb(CByte(255), CByte(128), CByte(128))
        btnCancel.Appearance.Font = New Font("굴림", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(129))
        btnCancel.Appearance.ForeColor = Color.Black
        btnCancel.Appearance.Options.UseBackColor = True
        btnCancel.Appearance.Options.UseFont = True
        btnCancel.Appearance.Options.UseForeColor = True
        btnCancel.Location = New Point(654, 10)
        btnCancel.Name = "btnCancel"
        btnCancel.Size = New Size(60, 54)
        btnCancel.TabIndex = 1
        btnCancel.Text = "보고취소"
        ' 
        ' LabelControl1
        ' 
        LabelControl1.Appearance.Font = New Font("굴림", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(129))
        LabelControl1.Appearance.ForeColor = Color.Red
        LabelControl1.Appearance.Options.UseFont = True
        LabelControl1.Appearance.Options.UseForeColor = True
        LabelControl1.Location = New Point(5, 12)
        LabelControl1.Name = "LabelControl1"
        LabelControl1.Size = New Size(245, 16)
        LabelControl1.TabIndex = 0
        LabelControl1.Text = "※ 유통기한이 지난 약품 리스트"
        ' 
        ' pnlSpr
        ' 
        pnlSpr.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        pnlSpr.Controls.Add(sprED)
        pnlSpr.Dock = DockStyle.Fill
        pnlSpr.Location = New Point(0, 70)
        pnlSpr.Name = "pnlSpr"
        pnlSpr.Size = New Size(781, 380)
        pnlSpr.TabIndex = 1
        ' 
        ' sprED
        ' 
        sprED.AccessibleDescription = "Book1, Sheet1"
        sprED.Dock = DockStyle.Fill
        sprED.Font = New Font("맑은 고딕", 9F)
        sprED.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        sprED.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.ArrowColor = Color.FromArgb(CByte(121), CByte(121), CByte(121))
        FlatScrollBarRenderer1.BackColor = Color.FromArgb(CByte(255), CByte(255), CByte(255))
        FlatScrollBarRenderer1.BorderActiveColor = Color.FromArgb(CByte(171), CByte(171), CByte(171))
        FlatScrollBarRenderer1.TrackBarBackColor = Color.FromArgb(CByte(219), CByte(219), CByte(219))
        sprED.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        sprED.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        sprED.Location = New Point(0, 0)
        sprED.Name = "sprED"
        sprED.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {sprED_Sheet1})
        sprED.Size = New Size(781, 380)
        sprED.TabIndex = 0
        sprED.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        sprED.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer2.ArrowColor = Color.FromArgb(CByte(121), CByte(121), CByte(121))
        FlatScrollBarRenderer2.BackColor = Color.FromArgb(CByte(255), CByte(255), CByte(255))
        FlatScrollBarRenderer2.BorderActiveColor = Color.FromArgb(CByte(171), CByte(171), CByte(171))
        FlatScrollBarRenderer2.TrackBarBackColor = Color.FromArgb(CByte(219), CByte(219), CByte(219))
        sprED.VerticalScrollBar.Renderer = FlatScrollBarRenderer2
        ' 
        ' sprED_Sheet1
        ' 
        sprED_Sheet1.Reset()
        sprED_Sheet1.SheetName = "Sheet1"
        ' Formulas and custom names must be loaded with R1C1 reference style
        sprED_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        sprED_Sheet1.ColumnCount = 6
        sprED_Sheet1.RowCount = 0
        sprED_Sheet1.ActiveColumnIndex = -1
        sprED_Sheet1.ActiveRowIndex = -1
        sprED_Sheet1.ColumnFooter.Columns.Default.Width = 72F
        sprED_Sheet1.ColumnFooter.DefaultStyle.BackColor = Color.Empty
        sprED_Sheet1.ColumnFooter.DefaultStyle.ForeColor = Color.Empty
        sprED_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        sprED_Sheet1.ColumnFooter.Rows.Get(0).Font = New Font("맑은 고딕", 9F)
        sprED_Sheet1.ColumnFooter.Rows.Get(0).ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(0))
        sprED_Sheet1.ColumnFooter.Rows.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        sprED_Sheet1.ColumnFooter.Rows.Get(0).Locked = False
        sprED_Sheet1.ColumnFooter.Rows.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        sprED_Sheet1.ColumnFooterSheetCornerStyle.BackColor = Color.Empty
        sprED_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = Color.Empty
        sprED_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 0).Font = New Font("맑은 고딕", 9F)
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 0).ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(0))
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 0).Locked = False
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "처방전번호"
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 1).Font = New Font("맑은 고딕", 9F)
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 1).ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(0))
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 1).Locked = False
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "제품코드"
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 2).Font = New Font("맑은 고딕", 9F)
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 2).ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(0))
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 2).Locked = False
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "제조번호"
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 3).Font = New Font("맑은 고딕", 9F)
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 3).ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(0))
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 3).Locked = False
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "일련번호"
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 4).Font = New Font("맑은 고딕", 9F)
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 4).ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(0))
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 4).Locked = False
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "제품명"
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 5).Font = New Font("맑은 고딕", 9F)
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 5).ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(0))
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 5).Locked = False
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "유통기한"
        sprED_Sheet1.ColumnHeader.Cells.Get(0, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        sprED_Sheet1.ColumnHeader.DefaultStyle.BackColor = Color.Empty
        sprED_Sheet1.ColumnHeader.DefaultStyle.ForeColor = Color.Empty
        sprED_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        sprED_Sheet1.ColumnHeader.Rows.Get(0).Font = New Font("맑은 고딕", 9F)
        sprED_Sheet1.ColumnHeader.Rows.Get(0).ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(0))
        sprED_Sheet1.ColumnHeader.Rows.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        sprED_Sheet1.ColumnHeader.Rows.Get(0).Locked = False
        sprED_Sheet1.ColumnHeader.Rows.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        sprED_Sheet1.Columns.Default.Width = 72F
        sprED_Sheet1.Columns.Get(0).Font = New Font("맑은 고딕", 9F)
        sprED_Sheet1.Columns.Get(0).ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(0))
        sprED_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        sprED_Sheet1.Columns.Get(0).Label = "처방전번호"
        sprED_Sheet1.Columns.Get(0).Locked = False
        sprED_Sheet1.Columns.Get(0).Tag = "처방전번호"
        sprED_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        sprED_Sheet1.Columns.Get(0).Width = 104F
        sprED_Sheet1.Columns.Get(1).Font = New Font("맑은 고딕", 9F)
        sprED_Sheet1.Columns.Get(1).ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(0))
        sprED_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        sprED_Sheet1.Columns.Get(1).Label = "제품코드"
        sprED_Sheet1.Columns.Get(1).Locked = False
        sprED_Sheet1.Columns.Get(1).Tag = "제품코드"
        sprED_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        sprED_Sheet1.Columns.Get(1).Width = 104F
        sprED_Sheet1.Columns.Get(2).Font = New Font("맑은 고딕", 9F)
        sprED_Sheet1.Columns.Get(2).ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(0))
        sprED_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        sprED_Sheet1.Columns.Get(2).Label = "제조번호"
        sprED_Sheet1.Columns.Get(2).Locked = False
        sprED_Sheet1.Columns.Get(2).Tag = "제조번호"
        sprED_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        sprED_Sheet1.Columns.Get(2).Width = 87F
        sprED_Sheet1.Columns.Get(3).Font = New Font("맑은 고딕", 9F)
        sprED_Sheet1.Columns.Get(3).ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(0))
        sprED_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        sprED_Sheet1.Columns.Get(3).Label = "일련번호"
        sprED_Sheet1.Columns.Get(3).Locked = False
        sprED_Sheet1.Columns.Get(3).Tag = "일련번호"
        sprED_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        sprED_Sheet1.Columns.Get(3).Width = 87F
        sprED_Sheet1.Columns.Get(4).Font = New Font("맑은 고딕", 9F)
        sprED_Sheet1.Columns.Get(4).ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(0))
        sprED_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        sprED_Sheet1.Columns.Get(4).Label = "제품명"
        sprED_Sheet1.Columns.Get(4).Locked = False
        sprED_Sheet1.Columns.Get(4).Tag = "제품명"
        sprED_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        sprED_Sheet1.Columns.Get(4).Width = 256F
        sprED_Sheet1.Columns.Get(5).Font = New Font("맑은 고딕", 9F)
        sprED_Sheet1.Columns.Get(5).ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(0))
        sprED_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        sprED_Sheet1.Columns.Get(5).Label = "유통기한"
        sprED_Sheet1.Columns.Get(5).Locked = False
        sprED_Sheet1.Columns.Get(5).Tag = "유통기한"
        sprED_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        sprED_Sheet1.Columns.Get(5).Width = 86F
        sprED_Sheet1.DefaultStyle.BackColor = Color.Empty
        sprED_Sheet1.DefaultStyle.ForeColor = Color.Empty
        sprED_Sheet1.DefaultStyle.Locked = False
        sprED_Sheet1.FilterBar.DefaultStyle.BackColor = Color.Empty
        sprED_Sheet1.FilterBar.DefaultStyle.ForeColor = Color.Empty
        sprED_Sheet1.FilterBar.DefaultStyle.Locked = False
        sprED_Sheet1.FilterBarHeaderStyle.BackColor = Color.Empty
        sprED_Sheet1.FilterBarHeaderStyle.ForeColor = Color.Empty
        sprED_Sheet1.FilterBarHeaderStyle.Locked = False
        sprED_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.ExtendedSelect
        sprED_Sheet1.Protect = True
        sprED_Sheet1.RowHeader.Columns.Default.Resizable = False
        sprED_Sheet1.RowHeader.DefaultStyle.BackColor = Color.Empty
        sprED_Sheet1.RowHeader.DefaultStyle.ForeColor = Color.Empty
        sprED_Sheet1.RowHeader.DefaultStyle.Locked = False
        sprED_Sheet1.Rows.Default.Height = 21F
        sprED_Sheet1.SelectionPolicy = FarPoint.Win.Spread.Model.SelectionPolicy.MultiRange
        sprED_Sheet1.SelectionUnit = FarPoint.Win.Spread.Model.SelectionUnit.Row
        sprED_Sheet1.SheetCornerStyle.BackColor = Color.Empty
        sprED_Sheet1.SheetCornerStyle.ForeColor = Color.Empty
        sprED_Sheet1.SheetCornerStyle.Locked = False
        sprED_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        sprED_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        ' 
        ' frmEdChk
        ' 
        AutoScaleDimensions = New SizeF(7F, 12F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(781, 450)
        Controls.Add(pnlSpr)
        Controls.Add(pnlTop)
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        Name = "frmEdChk"
        StartPosition = FormStartPosition.CenterScreen
        Text = "약품유통기한확인"
        CType(pnlTop, ComponentModel.ISupportInitialize).EndInit()
        pnlTop.ResumeLayout(False)
        pnlTop.PerformLayout()
        CType(pnlSpr, ComponentModel.ISupportInitialize).EndInit()
        pnlSpr.ResumeLayout(False)
        CType(sprED, ComponentModel.ISupportInitialize).EndInit()
        CType(sprED_Sheet1, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub

    Friend WithEvents pnlTop As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlSpr As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sprED As FarPoint.Win.Spread.FpSpread
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnBogo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents sprED_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents lblSuName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblChart As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnExit As DevExpress.XtraEditors.SimpleButton
End Class
