<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmToyakChangeBogo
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
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorder1 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.Solid, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.Solid, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.Dotted, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.Solid, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.Solid), False, False)
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NumberCellType1 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType2 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType3 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType4 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType5 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim DateTimeCellType1 As FarPoint.Win.Spread.CellType.DateTimeCellType = New FarPoint.Win.Spread.CellType.DateTimeCellType()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmToyakChangeBogo))
        Dim FlatScrollBarRenderer3 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer4 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType6 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType7 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorder2 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.Solid, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.Solid, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.Dotted, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.Solid, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.Solid), False, False)
        Dim TextCellType8 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NumberCellType6 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType7 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType8 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType9 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType10 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType11 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim DateTimeCellType2 As FarPoint.Win.Spread.CellType.DateTimeCellType = New FarPoint.Win.Spread.CellType.DateTimeCellType()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.chkSendNims = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.txtUserSeq = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.txtBigo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.btnChangeBogo = New DevComponents.DotNetBar.ButtonX()
        Me.btnCancelBogo = New DevComponents.DotNetBar.ButtonX()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.txtUserNo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.txtYmd = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.txtSuname = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtChart = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.sprUpdate = New FarPoint.Win.Spread.FpSpread()
        Me.sprUpdate_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.txtToyakYuValue = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.cmbToyakYuhyung = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.cmbDoctor = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.btnGetSkcodes = New DevComponents.DotNetBar.ButtonX()
        Me.txtSkCode = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.sprList = New FarPoint.Win.Spread.FpSpread()
        Me.sprList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.txtToyakYuValue_base = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.cmbToyakYuhyung_base = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.txtMeonheo_Base = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDoctor_Base = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtSkCode_Base = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.sprUpdate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprUpdate_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.chkSendNims)
        Me.Panel1.Controls.Add(Me.txtUserSeq)
        Me.Panel1.Controls.Add(Me.LabelX5)
        Me.Panel1.Controls.Add(Me.txtBigo)
        Me.Panel1.Controls.Add(Me.LabelX3)
        Me.Panel1.Controls.Add(Me.btnChangeBogo)
        Me.Panel1.Controls.Add(Me.btnCancelBogo)
        Me.Panel1.Controls.Add(Me.btnExit)
        Me.Panel1.Controls.Add(Me.txtUserNo)
        Me.Panel1.Controls.Add(Me.LabelX2)
        Me.Panel1.Controls.Add(Me.txtYmd)
        Me.Panel1.Controls.Add(Me.LabelX4)
        Me.Panel1.Controls.Add(Me.txtSuname)
        Me.Panel1.Controls.Add(Me.txtChart)
        Me.Panel1.Controls.Add(Me.LabelX1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1128, 56)
        Me.Panel1.TabIndex = 277
        '
        'chkSendNims
        '
        Me.chkSendNims.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkSendNims.Location = New System.Drawing.Point(616, 5)
        Me.chkSendNims.Name = "chkSendNims"
        Me.chkSendNims.Size = New System.Drawing.Size(90, 21)
        Me.chkSendNims.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.chkSendNims.TabIndex = 231
        Me.chkSendNims.TabStop = False
        Me.chkSendNims.Text = "Nims미전송"
        Me.chkSendNims.TextColor = System.Drawing.Color.Red
        '
        'txtUserSeq
        '
        '
        '
        '
        Me.txtUserSeq.Border.Class = "TextBoxBorder"
        Me.txtUserSeq.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtUserSeq.Location = New System.Drawing.Point(552, 5)
        Me.txtUserSeq.MaxLength = 5
        Me.txtUserSeq.Name = "txtUserSeq"
        Me.txtUserSeq.PreventEnterBeep = True
        Me.txtUserSeq.Size = New System.Drawing.Size(44, 21)
        Me.txtUserSeq.TabIndex = 229
        Me.txtUserSeq.TabStop = False
        Me.txtUserSeq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelX5
        '
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(460, 5)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(96, 21)
        Me.LabelX5.Symbol = ChrW(&HF0DA)
        Me.LabelX5.SymbolSize = 10.0!
        Me.LabelX5.TabIndex = 230
        Me.LabelX5.Text = "보고식별번호"
        '
        'txtBigo
        '
        '
        '
        '
        Me.txtBigo.Border.Class = "TextBoxBorder"
        Me.txtBigo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtBigo.Location = New System.Drawing.Point(244, 29)
        Me.txtBigo.Name = "txtBigo"
        Me.txtBigo.PreventEnterBeep = True
        Me.txtBigo.Size = New System.Drawing.Size(462, 21)
        Me.txtBigo.TabIndex = 200
        '
        'LabelX3
        '
        Me.LabelX3.AutoSize = True
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.LabelX3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX3.Location = New System.Drawing.Point(173, 31)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(83, 19)
        Me.LabelX3.Symbol = ChrW(&HF0DA)
        Me.LabelX3.SymbolSize = 10.0!
        Me.LabelX3.TabIndex = 199
        Me.LabelX3.Text = "변경사유"
        '
        'btnChangeBogo
        '
        Me.btnChangeBogo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnChangeBogo.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnChangeBogo.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnChangeBogo.Location = New System.Drawing.Point(825, 0)
        Me.btnChangeBogo.Name = "btnChangeBogo"
        Me.btnChangeBogo.Size = New System.Drawing.Size(108, 54)
        Me.btnChangeBogo.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnChangeBogo.Symbol = ChrW(&HF044)
        Me.btnChangeBogo.SymbolColor = System.Drawing.Color.Green
        Me.btnChangeBogo.SymbolSize = 15.0!
        Me.btnChangeBogo.TabIndex = 198
        Me.btnChangeBogo.Text = "변경보고(&C)"
        Me.btnChangeBogo.TextColor = System.Drawing.Color.Green
        '
        'btnCancelBogo
        '
        Me.btnCancelBogo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnCancelBogo.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnCancelBogo.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnCancelBogo.Location = New System.Drawing.Point(933, 0)
        Me.btnCancelBogo.Name = "btnCancelBogo"
        Me.btnCancelBogo.Size = New System.Drawing.Size(108, 54)
        Me.btnCancelBogo.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnCancelBogo.Symbol = ChrW(&HF01E)
        Me.btnCancelBogo.SymbolColor = System.Drawing.Color.Green
        Me.btnCancelBogo.SymbolSize = 15.0!
        Me.btnCancelBogo.TabIndex = 197
        Me.btnCancelBogo.Text = "초기화(&R)"
        Me.btnCancelBogo.TextColor = System.Drawing.Color.Green
        '
        'btnExit
        '
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExit.Location = New System.Drawing.Point(1041, 0)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 54)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnExit.Symbol = ChrW(&HF011)
        Me.btnExit.SymbolColor = System.Drawing.Color.Red
        Me.btnExit.SymbolSize = 15.0!
        Me.btnExit.TabIndex = 196
        Me.btnExit.Text = "종료(&X)"
        '
        'txtUserNo
        '
        '
        '
        '
        Me.txtUserNo.Border.Class = "TextBoxBorder"
        Me.txtUserNo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtUserNo.Location = New System.Drawing.Point(78, 29)
        Me.txtUserNo.Name = "txtUserNo"
        Me.txtUserNo.PreventEnterBeep = True
        Me.txtUserNo.ReadOnly = True
        Me.txtUserNo.Size = New System.Drawing.Size(91, 21)
        Me.txtUserNo.TabIndex = 195
        '
        'LabelX2
        '
        Me.LabelX2.AutoSize = True
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.LabelX2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX2.Location = New System.Drawing.Point(3, 31)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(83, 19)
        Me.LabelX2.Symbol = ChrW(&HF0DA)
        Me.LabelX2.SymbolSize = 10.0!
        Me.LabelX2.TabIndex = 194
        Me.LabelX2.Text = "식별번호"
        '
        'txtYmd
        '
        '
        '
        '
        Me.txtYmd.Border.Class = "TextBoxBorder"
        Me.txtYmd.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtYmd.Location = New System.Drawing.Point(78, 5)
        Me.txtYmd.Name = "txtYmd"
        Me.txtYmd.PreventEnterBeep = True
        Me.txtYmd.ReadOnly = True
        Me.txtYmd.Size = New System.Drawing.Size(91, 21)
        Me.txtYmd.TabIndex = 187
        '
        'LabelX4
        '
        Me.LabelX4.AutoSize = True
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.LabelX4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX4.Location = New System.Drawing.Point(3, 6)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(83, 19)
        Me.LabelX4.Symbol = ChrW(&HF0DA)
        Me.LabelX4.SymbolSize = 10.0!
        Me.LabelX4.TabIndex = 185
        Me.LabelX4.Text = "진료일자"
        '
        'txtSuname
        '
        '
        '
        '
        Me.txtSuname.Border.Class = "TextBoxBorder"
        Me.txtSuname.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSuname.Location = New System.Drawing.Point(338, 5)
        Me.txtSuname.Name = "txtSuname"
        Me.txtSuname.PreventEnterBeep = True
        Me.txtSuname.ReadOnly = True
        Me.txtSuname.Size = New System.Drawing.Size(91, 21)
        Me.txtSuname.TabIndex = 189
        '
        'txtChart
        '
        '
        '
        '
        Me.txtChart.Border.Class = "TextBoxBorder"
        Me.txtChart.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtChart.Location = New System.Drawing.Point(244, 5)
        Me.txtChart.Name = "txtChart"
        Me.txtChart.PreventEnterBeep = True
        Me.txtChart.ReadOnly = True
        Me.txtChart.Size = New System.Drawing.Size(91, 21)
        Me.txtChart.TabIndex = 188
        '
        'LabelX1
        '
        Me.LabelX1.AutoSize = True
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.LabelX1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelX1.Location = New System.Drawing.Point(173, 7)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(83, 19)
        Me.LabelX1.Symbol = ChrW(&HF0DA)
        Me.LabelX1.SymbolSize = 10.0!
        Me.LabelX1.TabIndex = 186
        Me.LabelX1.Text = "차트번호"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.LabelX11)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 456)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1128, 28)
        Me.Panel3.TabIndex = 280
        '
        'LabelX11
        '
        '
        '
        '
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX11.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelX11.Location = New System.Drawing.Point(0, 0)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(1128, 28)
        Me.LabelX11.Symbol = "※"
        Me.LabelX11.SymbolSize = 15.0!
        Me.LabelX11.TabIndex = 1
        Me.LabelX11.Text = "제조번호 및 일련번호를 수정할 경우 대소문자 구분을 정확히 입력하세요."
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.sprUpdate)
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Controls.Add(Me.LabelX6)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 256)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1128, 200)
        Me.Panel2.TabIndex = 281
        '
        'sprUpdate
        '
        Me.sprUpdate.AccessibleDescription = "sprUpdate, Sheet1, Row 0, Column 0, "
        Me.sprUpdate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprUpdate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprUpdate.EditModeReplace = True
        Me.sprUpdate.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprUpdate.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprUpdate.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.sprUpdate.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprUpdate.Location = New System.Drawing.Point(0, 51)
        Me.sprUpdate.Name = "sprUpdate"
        Me.sprUpdate.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprUpdate_Sheet1})
        Me.sprUpdate.Size = New System.Drawing.Size(1128, 149)
        Me.sprUpdate.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprUpdate.TabIndex = 281
        Me.sprUpdate.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprUpdate.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprUpdate.VerticalScrollBar.Renderer = FlatScrollBarRenderer2
        '
        'sprUpdate_Sheet1
        '
        Me.sprUpdate_Sheet1.Reset()
        Me.sprUpdate_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprUpdate_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprUpdate_Sheet1.ColumnCount = 14
        Me.sprUpdate_Sheet1.RowCount = 1
        Me.sprUpdate_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprUpdate_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUpdate_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUpdate_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprUpdate_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprUpdate_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprUpdate_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUpdate_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUpdate_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUpdate_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprUpdate_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprUpdate_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprUpdate_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUpdate_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "제품명"
        Me.sprUpdate_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "저장소"
        Me.sprUpdate_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "제품코드"
        Me.sprUpdate_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "제조번호"
        Me.sprUpdate_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "일련번호"
        Me.sprUpdate_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "1회" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "투여량"
        Me.sprUpdate_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "일투"
        Me.sprUpdate_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "D"
        Me.sprUpdate_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "총투"
        Me.sprUpdate_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "총처방량"
        Me.sprUpdate_Sheet1.ColumnHeader.Cells.Get(0, 10).Value = "사용량"
        Me.sprUpdate_Sheet1.ColumnHeader.Cells.Get(0, 11).Value = "사용후" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "폐기량"
        Me.sprUpdate_Sheet1.ColumnHeader.Cells.Get(0, 12).Value = "투약수량"
        Me.sprUpdate_Sheet1.ColumnHeader.Cells.Get(0, 13).Value = "유효기간"
        Me.sprUpdate_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUpdate_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUpdate_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprUpdate_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprUpdate_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprUpdate_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUpdate_Sheet1.ColumnHeader.Rows.Get(0).Height = 31.0!
        Me.sprUpdate_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprUpdate_Sheet1.Columns.Get(0).Label = "제품명"
        Me.sprUpdate_Sheet1.Columns.Get(0).Locked = True
        Me.sprUpdate_Sheet1.Columns.Get(0).Tag = "제품명"
        Me.sprUpdate_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUpdate_Sheet1.Columns.Get(0).Width = 200.0!
        Me.sprUpdate_Sheet1.Columns.Get(1).CellType = TextCellType1
        Me.sprUpdate_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprUpdate_Sheet1.Columns.Get(1).Label = "저장소"
        Me.sprUpdate_Sheet1.Columns.Get(1).Locked = True
        Me.sprUpdate_Sheet1.Columns.Get(1).Tag = "저장소"
        Me.sprUpdate_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUpdate_Sheet1.Columns.Get(1).Width = 100.0!
        Me.sprUpdate_Sheet1.Columns.Get(2).CellType = TextCellType2
        Me.sprUpdate_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprUpdate_Sheet1.Columns.Get(2).Label = "제품코드"
        Me.sprUpdate_Sheet1.Columns.Get(2).Locked = True
        Me.sprUpdate_Sheet1.Columns.Get(2).Tag = "제품코드"
        Me.sprUpdate_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUpdate_Sheet1.Columns.Get(2).Width = 90.0!
        Me.sprUpdate_Sheet1.Columns.Get(3).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sprUpdate_Sheet1.Columns.Get(3).CellType = TextCellType3
        Me.sprUpdate_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprUpdate_Sheet1.Columns.Get(3).Label = "제조번호"
        Me.sprUpdate_Sheet1.Columns.Get(3).Locked = False
        Me.sprUpdate_Sheet1.Columns.Get(3).Tag = "제조번호"
        Me.sprUpdate_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUpdate_Sheet1.Columns.Get(3).Width = 90.0!
        Me.sprUpdate_Sheet1.Columns.Get(4).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sprUpdate_Sheet1.Columns.Get(4).Border = ComplexBorder1
        Me.sprUpdate_Sheet1.Columns.Get(4).CellType = TextCellType4
        Me.sprUpdate_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprUpdate_Sheet1.Columns.Get(4).Label = "일련번호"
        Me.sprUpdate_Sheet1.Columns.Get(4).Locked = False
        Me.sprUpdate_Sheet1.Columns.Get(4).Tag = "일련번호"
        Me.sprUpdate_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUpdate_Sheet1.Columns.Get(4).Width = 90.0!
        Me.sprUpdate_Sheet1.Columns.Get(5).BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.sprUpdate_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprUpdate_Sheet1.Columns.Get(5).Label = "1회" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "투여량"
        Me.sprUpdate_Sheet1.Columns.Get(5).Locked = True
        Me.sprUpdate_Sheet1.Columns.Get(5).Tag = "1회투여량"
        Me.sprUpdate_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUpdate_Sheet1.Columns.Get(5).Width = 55.0!
        Me.sprUpdate_Sheet1.Columns.Get(6).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        NumberCellType1.DecimalPlaces = 4
        NumberCellType1.MaximumValue = 99.0R
        NumberCellType1.MinimumValue = 0.0R
        Me.sprUpdate_Sheet1.Columns.Get(6).CellType = NumberCellType1
        Me.sprUpdate_Sheet1.Columns.Get(6).Label = "일투"
        Me.sprUpdate_Sheet1.Columns.Get(6).Locked = False
        Me.sprUpdate_Sheet1.Columns.Get(6).Tag = "일투"
        Me.sprUpdate_Sheet1.Columns.Get(7).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        NumberCellType2.DecimalPlaces = 0
        NumberCellType2.MaximumValue = 99.0R
        NumberCellType2.MinimumValue = 1.0R
        Me.sprUpdate_Sheet1.Columns.Get(7).CellType = NumberCellType2
        Me.sprUpdate_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprUpdate_Sheet1.Columns.Get(7).Label = "D"
        Me.sprUpdate_Sheet1.Columns.Get(7).Locked = False
        Me.sprUpdate_Sheet1.Columns.Get(7).Tag = "D"
        Me.sprUpdate_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUpdate_Sheet1.Columns.Get(7).Width = 50.0!
        Me.sprUpdate_Sheet1.Columns.Get(8).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        NumberCellType3.DecimalPlaces = 0
        NumberCellType3.MaximumValue = 99.0R
        NumberCellType3.MinimumValue = 1.0R
        Me.sprUpdate_Sheet1.Columns.Get(8).CellType = NumberCellType3
        Me.sprUpdate_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprUpdate_Sheet1.Columns.Get(8).Label = "총투"
        Me.sprUpdate_Sheet1.Columns.Get(8).Locked = False
        Me.sprUpdate_Sheet1.Columns.Get(8).Tag = "총투"
        Me.sprUpdate_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUpdate_Sheet1.Columns.Get(8).Width = 44.0!
        Me.sprUpdate_Sheet1.Columns.Get(9).BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.sprUpdate_Sheet1.Columns.Get(9).Border = ComplexBorder1
        Me.sprUpdate_Sheet1.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprUpdate_Sheet1.Columns.Get(9).Label = "총처방량"
        Me.sprUpdate_Sheet1.Columns.Get(9).Locked = True
        Me.sprUpdate_Sheet1.Columns.Get(9).Tag = "총처방량"
        Me.sprUpdate_Sheet1.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUpdate_Sheet1.Columns.Get(10).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        NumberCellType4.DecimalPlaces = 2
        NumberCellType4.MaximumValue = 99.0R
        NumberCellType4.MinimumValue = 0.0R
        Me.sprUpdate_Sheet1.Columns.Get(10).CellType = NumberCellType4
        Me.sprUpdate_Sheet1.Columns.Get(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprUpdate_Sheet1.Columns.Get(10).Label = "사용량"
        Me.sprUpdate_Sheet1.Columns.Get(10).Locked = False
        Me.sprUpdate_Sheet1.Columns.Get(10).Tag = "사용량"
        Me.sprUpdate_Sheet1.Columns.Get(10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUpdate_Sheet1.Columns.Get(10).Width = 50.0!
        Me.sprUpdate_Sheet1.Columns.Get(11).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        NumberCellType5.DecimalPlaces = 2
        NumberCellType5.MaximumValue = 99.0R
        NumberCellType5.MinimumValue = 0.0R
        Me.sprUpdate_Sheet1.Columns.Get(11).CellType = NumberCellType5
        Me.sprUpdate_Sheet1.Columns.Get(11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprUpdate_Sheet1.Columns.Get(11).Label = "사용후" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "폐기량"
        Me.sprUpdate_Sheet1.Columns.Get(11).Locked = False
        Me.sprUpdate_Sheet1.Columns.Get(11).Tag = "사용후폐기량"
        Me.sprUpdate_Sheet1.Columns.Get(11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUpdate_Sheet1.Columns.Get(11).Width = 50.0!
        Me.sprUpdate_Sheet1.Columns.Get(12).BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.sprUpdate_Sheet1.Columns.Get(12).Border = ComplexBorder1
        Me.sprUpdate_Sheet1.Columns.Get(12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprUpdate_Sheet1.Columns.Get(12).Label = "투약수량"
        Me.sprUpdate_Sheet1.Columns.Get(12).Tag = "투약수량"
        Me.sprUpdate_Sheet1.Columns.Get(12).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUpdate_Sheet1.Columns.Get(13).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DateTimeCellType1.Calendar = New System.Globalization.GregorianCalendar(System.Globalization.GregorianCalendarTypes.Localized)
        DateTimeCellType1.CalendarSurroundingDaysColor = System.Drawing.SystemColors.GrayText
        DateTimeCellType1.DateTimeFormat = FarPoint.Win.Spread.CellType.DateTimeFormat.UserDefined
        DateTimeCellType1.MaximumTime = System.TimeSpan.Parse("23:59:59.9999999")
        DateTimeCellType1.TimeDefault = New Date(2024, 2, 22, 12, 2, 31, 0)
        DateTimeCellType1.UserDefinedFormat = "yyyy-MM-dd"
        Me.sprUpdate_Sheet1.Columns.Get(13).CellType = DateTimeCellType1
        Me.sprUpdate_Sheet1.Columns.Get(13).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprUpdate_Sheet1.Columns.Get(13).Label = "유효기간"
        Me.sprUpdate_Sheet1.Columns.Get(13).Tag = "유효기간"
        Me.sprUpdate_Sheet1.Columns.Get(13).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprUpdate_Sheet1.Columns.Get(13).Width = 75.0!
        Me.sprUpdate_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUpdate_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUpdate_Sheet1.DefaultStyle.Locked = False
        Me.sprUpdate_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprUpdate_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUpdate_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUpdate_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprUpdate_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprUpdate_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprUpdate_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUpdate_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUpdate_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUpdate_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprUpdate_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprUpdate_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprUpdate_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUpdate_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprUpdate_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUpdate_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUpdate_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprUpdate_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprUpdate_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprUpdate_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUpdate_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprUpdate_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprUpdate_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprUpdate_Sheet1.SheetCornerStyle.Locked = False
        Me.sprUpdate_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprUpdate_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprUpdate_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.txtToyakYuValue)
        Me.Panel5.Controls.Add(Me.cmbToyakYuhyung)
        Me.Panel5.Controls.Add(Me.LabelX13)
        Me.Panel5.Controls.Add(Me.cmbDoctor)
        Me.Panel5.Controls.Add(Me.btnGetSkcodes)
        Me.Panel5.Controls.Add(Me.txtSkCode)
        Me.Panel5.Controls.Add(Me.LabelX8)
        Me.Panel5.Controls.Add(Me.LabelX10)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 23)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1128, 28)
        Me.Panel5.TabIndex = 280
        '
        'txtToyakYuValue
        '
        '
        '
        '
        Me.txtToyakYuValue.Border.Class = "TextBoxBorder"
        Me.txtToyakYuValue.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtToyakYuValue.Location = New System.Drawing.Point(755, 4)
        Me.txtToyakYuValue.Name = "txtToyakYuValue"
        Me.txtToyakYuValue.PreventEnterBeep = True
        Me.txtToyakYuValue.Size = New System.Drawing.Size(100, 21)
        Me.txtToyakYuValue.TabIndex = 288
        '
        'cmbToyakYuhyung
        '
        Me.cmbToyakYuhyung.DisplayMember = "Text"
        Me.cmbToyakYuhyung.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbToyakYuhyung.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbToyakYuhyung.FormattingEnabled = True
        Me.cmbToyakYuhyung.ItemHeight = 16
        Me.cmbToyakYuhyung.Location = New System.Drawing.Point(666, 4)
        Me.cmbToyakYuhyung.Name = "cmbToyakYuhyung"
        Me.cmbToyakYuhyung.Size = New System.Drawing.Size(87, 22)
        Me.cmbToyakYuhyung.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.cmbToyakYuhyung.TabIndex = 287
        '
        'LabelX13
        '
        '
        '
        '
        Me.LabelX13.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX13.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX13.BackgroundStyle.BorderColor = System.Drawing.Color.Gray
        Me.LabelX13.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX13.BackgroundStyle.BorderLeftWidth = 1
        Me.LabelX13.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX13.BackgroundStyle.BorderRightWidth = 1
        Me.LabelX13.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX13.BackgroundStyle.BorderTopWidth = 1
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Location = New System.Drawing.Point(630, 4)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(33, 21)
        Me.LabelX13.TabIndex = 286
        Me.LabelX13.Text = "식별"
        Me.LabelX13.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'cmbDoctor
        '
        Me.cmbDoctor.DisplayMember = "Text"
        Me.cmbDoctor.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbDoctor.FormattingEnabled = True
        Me.cmbDoctor.ItemHeight = 15
        Me.cmbDoctor.Location = New System.Drawing.Point(454, 4)
        Me.cmbDoctor.Name = "cmbDoctor"
        Me.cmbDoctor.Size = New System.Drawing.Size(170, 21)
        Me.cmbDoctor.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.cmbDoctor.TabIndex = 202
        '
        'btnGetSkcodes
        '
        Me.btnGetSkcodes.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnGetSkcodes.ColorTable = DevComponents.DotNetBar.eButtonColor.MagentaWithBackground
        Me.btnGetSkcodes.Location = New System.Drawing.Point(260, 4)
        Me.btnGetSkcodes.Name = "btnGetSkcodes"
        Me.btnGetSkcodes.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor()
        Me.btnGetSkcodes.Size = New System.Drawing.Size(75, 21)
        Me.btnGetSkcodes.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnGetSkcodes.TabIndex = 201
        Me.btnGetSkcodes.Text = "가져오기"
        '
        'txtSkCode
        '
        '
        '
        '
        Me.txtSkCode.Border.Class = "TextBoxBorder"
        Me.txtSkCode.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSkCode.Location = New System.Drawing.Point(78, 4)
        Me.txtSkCode.Name = "txtSkCode"
        Me.txtSkCode.PreventEnterBeep = True
        Me.txtSkCode.Size = New System.Drawing.Size(178, 21)
        Me.txtSkCode.TabIndex = 200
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
        Me.LabelX8.Location = New System.Drawing.Point(341, 4)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(107, 21)
        Me.LabelX8.TabIndex = 197
        Me.LabelX8.Text = "처방의/면허번호"
        Me.LabelX8.TextAlignment = System.Drawing.StringAlignment.Center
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
        Me.LabelX10.Location = New System.Drawing.Point(3, 4)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(71, 21)
        Me.LabelX10.TabIndex = 33
        Me.LabelX10.Text = "상병"
        Me.LabelX10.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX6
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelX6.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX6.ForeColor = System.Drawing.Color.Green
        Me.LabelX6.Location = New System.Drawing.Point(0, 0)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(1128, 23)
        Me.LabelX6.Symbol = ChrW(&HF02B)
        Me.LabelX6.SymbolSize = 15.0!
        Me.LabelX6.TabIndex = 0
        Me.LabelX6.Text = "수정내역"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.sprList)
        Me.Panel4.Controls.Add(Me.Panel6)
        Me.Panel4.Controls.Add(Me.LabelX7)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 56)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1128, 200)
        Me.Panel4.TabIndex = 283
        '
        'sprList
        '
        Me.sprList.AccessibleDescription = "sprList, Sheet1, Row 0, Column 0, "
        Me.sprList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprList.EditModeReplace = True
        Me.sprList.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer3.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        FlatScrollBarRenderer3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatScrollBarRenderer3.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.sprList.HorizontalScrollBar.Renderer = FlatScrollBarRenderer3
        Me.sprList.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprList.Location = New System.Drawing.Point(0, 51)
        Me.sprList.Name = "sprList"
        Me.sprList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprList_Sheet1})
        Me.sprList.Size = New System.Drawing.Size(1128, 149)
        Me.sprList.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016Colorful
        Me.sprList.TabIndex = 280
        Me.sprList.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer4.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        FlatScrollBarRenderer4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatScrollBarRenderer4.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.sprList.VerticalScrollBar.Renderer = FlatScrollBarRenderer4
        '
        'sprList_Sheet1
        '
        Me.sprList_Sheet1.Reset()
        Me.sprList_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprList_Sheet1.ColumnCount = 14
        Me.sprList_Sheet1.RowCount = 1
        Me.sprList_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016Colorful"
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016Colorful"
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "제품명"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "저장소"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "제품코드"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "제조번호"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "일련번호"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "1회" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "투여량"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "일투"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "D"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "총투"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "총처방량"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 10).Value = "사용량"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 11).Value = "사용후" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "폐기량"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 12).Value = "투약수량"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 13).Value = "유효기간"
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016Colorful"
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Rows.Get(0).Height = 31.0!
        Me.sprList_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(0).Label = "제품명"
        Me.sprList_Sheet1.Columns.Get(0).Locked = True
        Me.sprList_Sheet1.Columns.Get(0).Tag = "제품명"
        Me.sprList_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(0).Width = 200.0!
        Me.sprList_Sheet1.Columns.Get(1).CellType = TextCellType5
        Me.sprList_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(1).Label = "저장소"
        Me.sprList_Sheet1.Columns.Get(1).Locked = True
        Me.sprList_Sheet1.Columns.Get(1).Tag = "저장소"
        Me.sprList_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(1).Width = 100.0!
        Me.sprList_Sheet1.Columns.Get(2).CellType = TextCellType6
        Me.sprList_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(2).Label = "제품코드"
        Me.sprList_Sheet1.Columns.Get(2).Tag = "제품코드"
        Me.sprList_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(2).Width = 90.0!
        Me.sprList_Sheet1.Columns.Get(3).CellType = TextCellType7
        Me.sprList_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(3).Label = "제조번호"
        Me.sprList_Sheet1.Columns.Get(3).Locked = True
        Me.sprList_Sheet1.Columns.Get(3).Tag = "제조번호"
        Me.sprList_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(3).Width = 90.0!
        Me.sprList_Sheet1.Columns.Get(4).Border = ComplexBorder2
        Me.sprList_Sheet1.Columns.Get(4).CellType = TextCellType8
        Me.sprList_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(4).Label = "일련번호"
        Me.sprList_Sheet1.Columns.Get(4).Locked = True
        Me.sprList_Sheet1.Columns.Get(4).Tag = "일련번호"
        Me.sprList_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(4).Width = 90.0!
        Me.sprList_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Columns.Get(5).Label = "1회" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "투여량"
        Me.sprList_Sheet1.Columns.Get(5).Locked = True
        Me.sprList_Sheet1.Columns.Get(5).Tag = "1회투여량"
        Me.sprList_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(5).Width = 55.0!
        NumberCellType6.DecimalPlaces = 4
        NumberCellType6.MaximumValue = 99.0R
        NumberCellType6.MinimumValue = 0.0R
        Me.sprList_Sheet1.Columns.Get(6).CellType = NumberCellType6
        Me.sprList_Sheet1.Columns.Get(6).Label = "일투"
        Me.sprList_Sheet1.Columns.Get(6).Locked = False
        Me.sprList_Sheet1.Columns.Get(6).Tag = "일투"
        NumberCellType7.DecimalPlaces = 0
        NumberCellType7.MaximumValue = 99.0R
        NumberCellType7.MinimumValue = 1.0R
        Me.sprList_Sheet1.Columns.Get(7).CellType = NumberCellType7
        Me.sprList_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Columns.Get(7).Label = "D"
        Me.sprList_Sheet1.Columns.Get(7).Locked = False
        Me.sprList_Sheet1.Columns.Get(7).Tag = "D"
        Me.sprList_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(7).Width = 50.0!
        NumberCellType8.DecimalPlaces = 0
        NumberCellType8.MaximumValue = 99.0R
        NumberCellType8.MinimumValue = 1.0R
        Me.sprList_Sheet1.Columns.Get(8).CellType = NumberCellType8
        Me.sprList_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Columns.Get(8).Label = "총투"
        Me.sprList_Sheet1.Columns.Get(8).Locked = False
        Me.sprList_Sheet1.Columns.Get(8).Tag = "총투"
        Me.sprList_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(8).Width = 44.0!
        Me.sprList_Sheet1.Columns.Get(9).Border = ComplexBorder2
        Me.sprList_Sheet1.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Columns.Get(9).Label = "총처방량"
        Me.sprList_Sheet1.Columns.Get(9).Locked = True
        Me.sprList_Sheet1.Columns.Get(9).Tag = "총처방량"
        Me.sprList_Sheet1.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NumberCellType9.DecimalPlaces = 2
        NumberCellType9.MaximumValue = 99.0R
        NumberCellType9.MinimumValue = 0.0R
        Me.sprList_Sheet1.Columns.Get(10).CellType = NumberCellType9
        Me.sprList_Sheet1.Columns.Get(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Columns.Get(10).Label = "사용량"
        Me.sprList_Sheet1.Columns.Get(10).Locked = False
        Me.sprList_Sheet1.Columns.Get(10).Tag = "사용량"
        Me.sprList_Sheet1.Columns.Get(10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(10).Width = 50.0!
        NumberCellType10.DecimalPlaces = 2
        NumberCellType10.MaximumValue = 99.0R
        NumberCellType10.MinimumValue = 0.0R
        Me.sprList_Sheet1.Columns.Get(11).CellType = NumberCellType10
        Me.sprList_Sheet1.Columns.Get(11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Columns.Get(11).Label = "사용후" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "폐기량"
        Me.sprList_Sheet1.Columns.Get(11).Locked = False
        Me.sprList_Sheet1.Columns.Get(11).Tag = "사용후폐기량"
        Me.sprList_Sheet1.Columns.Get(11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(11).Width = 50.0!
        Me.sprList_Sheet1.Columns.Get(12).Border = ComplexBorder2
        Me.sprList_Sheet1.Columns.Get(12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Columns.Get(12).Label = "투약수량"
        Me.sprList_Sheet1.Columns.Get(12).Tag = "투약수량"
        Me.sprList_Sheet1.Columns.Get(12).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        DateTimeCellType2.Calendar = New System.Globalization.GregorianCalendar(System.Globalization.GregorianCalendarTypes.Localized)
        DateTimeCellType2.CalendarSurroundingDaysColor = System.Drawing.SystemColors.GrayText
        DateTimeCellType2.DateTimeFormat = FarPoint.Win.Spread.CellType.DateTimeFormat.UserDefined
        DateTimeCellType2.MaximumTime = System.TimeSpan.Parse("23:59:59.9999999")
        DateTimeCellType2.TimeDefault = New Date(2024, 2, 22, 12, 2, 31, 0)
        DateTimeCellType2.UserDefinedFormat = "yyyy-MM-dd"
        Me.sprList_Sheet1.Columns.Get(13).CellType = DateTimeCellType2
        Me.sprList_Sheet1.Columns.Get(13).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(13).Label = "유효기간"
        Me.sprList_Sheet1.Columns.Get(13).Tag = "유효기간"
        Me.sprList_Sheet1.Columns.Get(13).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(13).Width = 75.0!
        Me.sprList_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.DefaultStyle.Locked = False
        Me.sprList_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprList_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprList_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016Colorful"
        Me.sprList_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprList_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016Colorful"
        Me.sprList_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprList_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprList_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016Colorful"
        Me.sprList_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.SheetCornerStyle.Locked = False
        Me.sprList_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016Colorful"
        Me.sprList_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.txtToyakYuValue_base)
        Me.Panel6.Controls.Add(Me.cmbToyakYuhyung_base)
        Me.Panel6.Controls.Add(Me.LabelX12)
        Me.Panel6.Controls.Add(Me.txtMeonheo_Base)
        Me.Panel6.Controls.Add(Me.txtDoctor_Base)
        Me.Panel6.Controls.Add(Me.txtSkCode_Base)
        Me.Panel6.Controls.Add(Me.LabelX9)
        Me.Panel6.Controls.Add(Me.LabelX21)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 23)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1128, 28)
        Me.Panel6.TabIndex = 1
        '
        'txtToyakYuValue_base
        '
        '
        '
        '
        Me.txtToyakYuValue_base.Border.Class = "TextBoxBorder"
        Me.txtToyakYuValue_base.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtToyakYuValue_base.Location = New System.Drawing.Point(755, 4)
        Me.txtToyakYuValue_base.Name = "txtToyakYuValue_base"
        Me.txtToyakYuValue_base.PreventEnterBeep = True
        Me.txtToyakYuValue_base.ReadOnly = True
        Me.txtToyakYuValue_base.Size = New System.Drawing.Size(100, 21)
        Me.txtToyakYuValue_base.TabIndex = 286
        '
        'cmbToyakYuhyung_base
        '
        Me.cmbToyakYuhyung_base.DisplayMember = "Text"
        Me.cmbToyakYuhyung_base.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbToyakYuhyung_base.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbToyakYuhyung_base.Enabled = False
        Me.cmbToyakYuhyung_base.FormattingEnabled = True
        Me.cmbToyakYuhyung_base.ItemHeight = 16
        Me.cmbToyakYuhyung_base.Location = New System.Drawing.Point(666, 4)
        Me.cmbToyakYuhyung_base.Name = "cmbToyakYuhyung_base"
        Me.cmbToyakYuhyung_base.Size = New System.Drawing.Size(87, 22)
        Me.cmbToyakYuhyung_base.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.cmbToyakYuhyung_base.TabIndex = 285
        '
        'LabelX12
        '
        '
        '
        '
        Me.LabelX12.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX12.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX12.BackgroundStyle.BorderColor = System.Drawing.Color.Gray
        Me.LabelX12.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX12.BackgroundStyle.BorderLeftWidth = 1
        Me.LabelX12.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX12.BackgroundStyle.BorderRightWidth = 1
        Me.LabelX12.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX12.BackgroundStyle.BorderTopWidth = 1
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Location = New System.Drawing.Point(630, 4)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(33, 21)
        Me.LabelX12.TabIndex = 284
        Me.LabelX12.Text = "식별"
        Me.LabelX12.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'txtMeonheo_Base
        '
        '
        '
        '
        Me.txtMeonheo_Base.Border.Class = "TextBoxBorder"
        Me.txtMeonheo_Base.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMeonheo_Base.Location = New System.Drawing.Point(561, 4)
        Me.txtMeonheo_Base.Name = "txtMeonheo_Base"
        Me.txtMeonheo_Base.PreventEnterBeep = True
        Me.txtMeonheo_Base.ReadOnly = True
        Me.txtMeonheo_Base.Size = New System.Drawing.Size(63, 21)
        Me.txtMeonheo_Base.TabIndex = 283
        '
        'txtDoctor_Base
        '
        '
        '
        '
        Me.txtDoctor_Base.Border.Class = "TextBoxBorder"
        Me.txtDoctor_Base.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDoctor_Base.Location = New System.Drawing.Point(454, 4)
        Me.txtDoctor_Base.Name = "txtDoctor_Base"
        Me.txtDoctor_Base.PreventEnterBeep = True
        Me.txtDoctor_Base.ReadOnly = True
        Me.txtDoctor_Base.Size = New System.Drawing.Size(104, 21)
        Me.txtDoctor_Base.TabIndex = 282
        '
        'txtSkCode_Base
        '
        '
        '
        '
        Me.txtSkCode_Base.Border.Class = "TextBoxBorder"
        Me.txtSkCode_Base.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSkCode_Base.Location = New System.Drawing.Point(78, 4)
        Me.txtSkCode_Base.Name = "txtSkCode_Base"
        Me.txtSkCode_Base.PreventEnterBeep = True
        Me.txtSkCode_Base.ReadOnly = True
        Me.txtSkCode_Base.Size = New System.Drawing.Size(257, 21)
        Me.txtSkCode_Base.TabIndex = 281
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
        Me.LabelX9.Location = New System.Drawing.Point(341, 4)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(107, 21)
        Me.LabelX9.TabIndex = 197
        Me.LabelX9.Text = "처방의/면허번호"
        Me.LabelX9.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX21
        '
        '
        '
        '
        Me.LabelX21.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX21.BackgroundStyle.BorderBottomWidth = 1
        Me.LabelX21.BackgroundStyle.BorderColor = System.Drawing.Color.Gray
        Me.LabelX21.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX21.BackgroundStyle.BorderLeftWidth = 1
        Me.LabelX21.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX21.BackgroundStyle.BorderRightWidth = 1
        Me.LabelX21.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX21.BackgroundStyle.BorderTopWidth = 1
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.Location = New System.Drawing.Point(3, 4)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(71, 21)
        Me.LabelX21.TabIndex = 33
        Me.LabelX21.Text = "상병"
        Me.LabelX21.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX7
        '
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelX7.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.LabelX7.Location = New System.Drawing.Point(0, 0)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(1128, 23)
        Me.LabelX7.Symbol = ChrW(&HF0EA)
        Me.LabelX7.SymbolSize = 15.0!
        Me.LabelX7.TabIndex = 0
        Me.LabelX7.Text = "기존내역"
        '
        'frmToyakChangeBogo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1128, 484)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmToyakChangeBogo"
        Me.Text = "투약보고(변경보고)"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.sprUpdate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprUpdate_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents txtUserNo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtYmd As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtSuname As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtChart As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtBigo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents btnChangeBogo As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnCancelBogo As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtUserSeq As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkSendNims As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents sprUpdate As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprUpdate_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents Panel5 As Panel
    Friend WithEvents cmbDoctor As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents btnGetSkcodes As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtSkCode As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel4 As Panel
    Friend WithEvents sprList As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprList_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents Panel6 As Panel
    Friend WithEvents txtMeonheo_Base As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtDoctor_Base As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtSkCode_Base As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX21 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmbToyakYuhyung As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmbToyakYuhyung_base As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtToyakYuValue As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtToyakYuValue_base As DevComponents.DotNetBar.Controls.TextBoxX
End Class
