Partial Class frmToyakBogo
    Inherits DevComponents.DotNetBar.OfficeForm

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기에서는 수정하지 마십시오.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer3 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer4 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer5 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim NamedStyle1 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderFlatOffice2016White")
        Dim FlatColumnHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatColumnHeaderRenderer()
        Dim NamedStyle2 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarFlatOffice2016White")
        Dim FilterBarCellType1 As FarPoint.Win.Spread.CellType.FilterBarCellType = New FarPoint.Win.Spread.CellType.FilterBarCellType()
        Dim NamedStyle3 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarHeaderFlatOffice2016White")
        Dim FlatFilterBarHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatFilterBarHeaderRenderer()
        Dim NamedStyle4 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnFooterFlatOffice2016White")
        Dim FlatColumnFooterRenderer1 As FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer = New FarPoint.Win.Spread.CellType.FlatColumnFooterRenderer()
        Dim NamedStyle5 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderFlatOffice2016White")
        Dim FlatRowHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatRowHeaderRenderer()
        Dim NamedStyle6 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerHeaderFlatOffice2016White")
        Dim FlatCornerHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer()
        Dim NamedStyle7 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim GeneralCellType6 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Dim CustomSkin2 As FarPoint.Win.Spread.SpreadSkin = New FarPoint.Win.Spread.SpreadSkin()
        Dim ColumnFooterFlatOffice2016White1_3 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnFooterFlatOffice2016White")
        Dim ColumnHeaderFlatOffice2016White1 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderFlatOffice2016White")
        Dim CornerHeaderFlatOffice2016White1 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerHeaderFlatOffice2016White")
        Dim DataAreaDefault1 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim FilterBarFlatOffice2016White1 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarFlatOffice2016White")
        Dim FilterBarHeaderFlatOffice2016White1 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarHeaderFlatOffice2016White")
        Dim FlatFocusIndicatorRenderer2 As FarPoint.Win.Spread.FlatFocusIndicatorRenderer = New FarPoint.Win.Spread.FlatFocusIndicatorRenderer(2, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.White)
        Dim FlatInterfaceRenderer1 As FarPoint.Win.Spread.FlatInterfaceRenderer = New FarPoint.Win.Spread.FlatInterfaceRenderer()
        Dim RowHeaderFlatOffice2016White1 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderFlatOffice2016White")
        Dim FlatScrollBarRenderer6 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim StatusBarSkin2 As FarPoint.Win.Spread.StatusBarSkin = New FarPoint.Win.Spread.StatusBarSkin()
        Dim FlatScrollBarRenderer7 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim NumberCellType9 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType10 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType11 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType12 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmToyakBogo))
        Me.txtUserSeq = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.txtSex = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtYoyangkiho = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtGyobu = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtHospital = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtJongbl = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDoctor = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX30 = New DevComponents.DotNetBar.LabelX()
        Me.txtSkCode = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX29 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX()
        Me.txtMeonheo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtBirth = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX27 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX26 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX()
        Me.txtSuname = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.btnOK = New DevComponents.DotNetBar.ButtonX()
        Me.btnClear = New DevComponents.DotNetBar.ButtonX()
        Me.txtSubulBigo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.sprList = New FarPoint.Win.Spread.FpSpread()
        Me.sprList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.txtBogoYmd = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.dtiYmd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.txtName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtTel = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtBogoName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtMPhone = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.sprYsList = New FarPoint.Win.Spread.FpSpread()
        Me.sprYsList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.lblInfo = New DevComponents.DotNetBar.LabelX()
        Me.chkSendNims = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.sprYsListSub = New FarPoint.Win.Spread.FpSpread()
        Me.sprYsListSub_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.btnLineAdd = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.optJumin = New System.Windows.Forms.RadioButton()
        Me.optWeJumin = New System.Windows.Forms.RadioButton()
        Me.optAirno = New System.Windows.Forms.RadioButton()
        Me.optSocialno = New System.Windows.Forms.RadioButton()
        Me.optEtc = New System.Windows.Forms.RadioButton()
        Me.txtToyakUserno = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.optMoomyungnam = New System.Windows.Forms.RadioButton()
        Me.optMoomyungnyeo = New System.Windows.Forms.RadioButton()
        Me.optBokji = New System.Windows.Forms.RadioButton()
        Me.PanelEx1.SuspendLayout()
        Me.pnlTop.SuspendLayout()
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx2.SuspendLayout()
        CType(Me.dtiYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprYsList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprYsList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprYsListSub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprYsListSub_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtUserSeq
        '
        Me.txtUserSeq.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.txtUserSeq.Border.Class = "TextBoxBorder"
        Me.txtUserSeq.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtUserSeq.Location = New System.Drawing.Point(973, 38)
        Me.txtUserSeq.MaxLength = 5
        Me.txtUserSeq.Name = "txtUserSeq"
        Me.txtUserSeq.PreventEnterBeep = True
        Me.txtUserSeq.Size = New System.Drawing.Size(50, 21)
        Me.txtUserSeq.TabIndex = 166
        Me.txtUserSeq.TabStop = False
        Me.txtUserSeq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx1.Controls.Add(Me.txtSex)
        Me.PanelEx1.Controls.Add(Me.txtYoyangkiho)
        Me.PanelEx1.Controls.Add(Me.txtGyobu)
        Me.PanelEx1.Controls.Add(Me.txtHospital)
        Me.PanelEx1.Controls.Add(Me.txtJongbl)
        Me.PanelEx1.Controls.Add(Me.txtDoctor)
        Me.PanelEx1.Controls.Add(Me.LabelX12)
        Me.PanelEx1.Controls.Add(Me.LabelX30)
        Me.PanelEx1.Controls.Add(Me.txtSkCode)
        Me.PanelEx1.Controls.Add(Me.LabelX29)
        Me.PanelEx1.Controls.Add(Me.LabelX28)
        Me.PanelEx1.Controls.Add(Me.txtMeonheo)
        Me.PanelEx1.Controls.Add(Me.txtBirth)
        Me.PanelEx1.Controls.Add(Me.LabelX27)
        Me.PanelEx1.Controls.Add(Me.LabelX26)
        Me.PanelEx1.Controls.Add(Me.LabelX24)
        Me.PanelEx1.Controls.Add(Me.txtSuname)
        Me.PanelEx1.Controls.Add(Me.LabelX9)
        Me.PanelEx1.Controls.Add(Me.LabelX10)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Location = New System.Drawing.Point(4, 243)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(279, 227)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 1
        '
        'txtSex
        '
        Me.txtSex.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtSex.Border.Class = "TextBoxBorder"
        Me.txtSex.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSex.Enabled = False
        Me.txtSex.Location = New System.Drawing.Point(222, 32)
        Me.txtSex.Name = "txtSex"
        Me.txtSex.PreventEnterBeep = True
        Me.txtSex.Size = New System.Drawing.Size(45, 21)
        Me.txtSex.TabIndex = 46
        Me.txtSex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYoyangkiho
        '
        Me.txtYoyangkiho.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtYoyangkiho.Border.Class = "TextBoxBorder"
        Me.txtYoyangkiho.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtYoyangkiho.Location = New System.Drawing.Point(118, 200)
        Me.txtYoyangkiho.Name = "txtYoyangkiho"
        Me.txtYoyangkiho.PreventEnterBeep = True
        Me.txtYoyangkiho.Size = New System.Drawing.Size(149, 21)
        Me.txtYoyangkiho.TabIndex = 9
        '
        'txtGyobu
        '
        '
        '
        '
        Me.txtGyobu.Border.Class = "TextBoxBorder"
        Me.txtGyobu.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtGyobu.Location = New System.Drawing.Point(118, 176)
        Me.txtGyobu.Name = "txtGyobu"
        Me.txtGyobu.PreventEnterBeep = True
        Me.txtGyobu.Size = New System.Drawing.Size(149, 21)
        Me.txtGyobu.TabIndex = 8
        '
        'txtHospital
        '
        '
        '
        '
        Me.txtHospital.Border.Class = "TextBoxBorder"
        Me.txtHospital.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtHospital.Location = New System.Drawing.Point(118, 152)
        Me.txtHospital.Name = "txtHospital"
        Me.txtHospital.PreventEnterBeep = True
        Me.txtHospital.Size = New System.Drawing.Size(149, 21)
        Me.txtHospital.TabIndex = 7
        '
        'txtJongbl
        '
        Me.txtJongbl.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtJongbl.Border.Class = "TextBoxBorder"
        Me.txtJongbl.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtJongbl.Location = New System.Drawing.Point(118, 104)
        Me.txtJongbl.Name = "txtJongbl"
        Me.txtJongbl.PreventEnterBeep = True
        Me.txtJongbl.Size = New System.Drawing.Size(149, 21)
        Me.txtJongbl.TabIndex = 5
        '
        'txtDoctor
        '
        Me.txtDoctor.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtDoctor.Border.Class = "TextBoxBorder"
        Me.txtDoctor.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDoctor.Location = New System.Drawing.Point(118, 80)
        Me.txtDoctor.Name = "txtDoctor"
        Me.txtDoctor.PreventEnterBeep = True
        Me.txtDoctor.Size = New System.Drawing.Size(149, 21)
        Me.txtDoctor.TabIndex = 4
        '
        'LabelX12
        '
        Me.LabelX12.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Location = New System.Drawing.Point(3, 104)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(107, 21)
        Me.LabelX12.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61658)
        Me.LabelX12.SymbolSize = 10.0!
        Me.LabelX12.TabIndex = 45
        Me.LabelX12.Text = "면허종별"
        '
        'LabelX30
        '
        Me.LabelX30.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX30.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX30.Location = New System.Drawing.Point(2, 200)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(107, 21)
        Me.LabelX30.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61658)
        Me.LabelX30.SymbolSize = 10.0!
        Me.LabelX30.TabIndex = 42
        Me.LabelX30.Text = "요양기관기호"
        '
        'txtSkCode
        '
        '
        '
        '
        Me.txtSkCode.Border.Class = "TextBoxBorder"
        Me.txtSkCode.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSkCode.Location = New System.Drawing.Point(118, 56)
        Me.txtSkCode.Name = "txtSkCode"
        Me.txtSkCode.PreventEnterBeep = True
        Me.txtSkCode.Size = New System.Drawing.Size(149, 21)
        Me.txtSkCode.TabIndex = 3
        '
        'LabelX29
        '
        Me.LabelX29.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX29.Location = New System.Drawing.Point(3, 56)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(105, 21)
        Me.LabelX29.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61658)
        Me.LabelX29.SymbolSize = 10.0!
        Me.LabelX29.TabIndex = 40
        Me.LabelX29.Text = "질병분류기호"
        '
        'LabelX28
        '
        Me.LabelX28.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX28.Location = New System.Drawing.Point(2, 176)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(105, 21)
        Me.LabelX28.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61658)
        Me.LabelX28.SymbolSize = 10.0!
        Me.LabelX28.TabIndex = 38
        Me.LabelX28.Text = "처방전발급번호"
        '
        'txtMeonheo
        '
        Me.txtMeonheo.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtMeonheo.Border.Class = "TextBoxBorder"
        Me.txtMeonheo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMeonheo.Location = New System.Drawing.Point(118, 128)
        Me.txtMeonheo.Name = "txtMeonheo"
        Me.txtMeonheo.PreventEnterBeep = True
        Me.txtMeonheo.Size = New System.Drawing.Size(149, 21)
        Me.txtMeonheo.TabIndex = 6
        '
        'txtBirth
        '
        Me.txtBirth.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtBirth.Border.Class = "TextBoxBorder"
        Me.txtBirth.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtBirth.Enabled = False
        Me.txtBirth.Location = New System.Drawing.Point(118, 32)
        Me.txtBirth.Name = "txtBirth"
        Me.txtBirth.PreventEnterBeep = True
        Me.txtBirth.Size = New System.Drawing.Size(98, 21)
        Me.txtBirth.TabIndex = 2
        Me.txtBirth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelX27
        '
        Me.LabelX27.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX27.Location = New System.Drawing.Point(3, 32)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(109, 21)
        Me.LabelX27.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61658)
        Me.LabelX27.SymbolSize = 10.0!
        Me.LabelX27.TabIndex = 34
        Me.LabelX27.Text = "생년월일/성별"
        '
        'LabelX26
        '
        Me.LabelX26.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX26.Location = New System.Drawing.Point(3, 128)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(107, 21)
        Me.LabelX26.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61658)
        Me.LabelX26.SymbolSize = 10.0!
        Me.LabelX26.TabIndex = 32
        Me.LabelX26.Text = "면허번호"
        '
        'LabelX24
        '
        Me.LabelX24.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX24.Location = New System.Drawing.Point(3, 80)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(107, 21)
        Me.LabelX24.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61658)
        Me.LabelX24.SymbolSize = 10.0!
        Me.LabelX24.TabIndex = 31
        Me.LabelX24.Text = "처방의명"
        '
        'txtSuname
        '
        Me.txtSuname.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtSuname.Border.Class = "TextBoxBorder"
        Me.txtSuname.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSuname.Location = New System.Drawing.Point(118, 8)
        Me.txtSuname.Name = "txtSuname"
        Me.txtSuname.PreventEnterBeep = True
        Me.txtSuname.Size = New System.Drawing.Size(149, 21)
        Me.txtSuname.TabIndex = 1
        '
        'LabelX9
        '
        Me.LabelX9.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Location = New System.Drawing.Point(3, 8)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(86, 21)
        Me.LabelX9.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61658)
        Me.LabelX9.SymbolSize = 10.0!
        Me.LabelX9.TabIndex = 24
        Me.LabelX9.Text = "환자명"
        '
        'LabelX10
        '
        Me.LabelX10.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Location = New System.Drawing.Point(2, 152)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(105, 21)
        Me.LabelX10.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61658)
        Me.LabelX10.SymbolSize = 10.0!
        Me.LabelX10.TabIndex = 28
        Me.LabelX10.Text = "처방기관명"
        '
        'pnlTop
        '
        Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.pnlTop.Controls.Add(Me.btnOK)
        Me.pnlTop.Controls.Add(Me.btnClear)
        Me.pnlTop.Controls.Add(Me.txtSubulBigo)
        Me.pnlTop.Controls.Add(Me.LabelX11)
        Me.pnlTop.Controls.Add(Me.btnExit)
        Me.pnlTop.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1028, 32)
        Me.pnlTop.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlTop.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.pnlTop.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlTop.Style.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 159
        Me.pnlTop.Text = "투약보고"
        '
        'btnOK
        '
        Me.btnOK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnOK.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnOK.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnOK.Location = New System.Drawing.Point(770, 0)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnOK.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61508)
        Me.btnOK.SymbolColor = System.Drawing.Color.Green
        Me.btnOK.SymbolSize = 15.0!
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "보고완료"
        Me.btnOK.TextColor = System.Drawing.Color.Green
        '
        'btnClear
        '
        Me.btnClear.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnClear.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnClear.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClear.Location = New System.Drawing.Point(858, 0)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(85, 32)
        Me.btnClear.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnClear.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61462)
        Me.btnClear.SymbolSize = 15.0!
        Me.btnClear.TabIndex = 2
        Me.btnClear.Text = "초기화"
        '
        'txtSubulBigo
        '
        '
        '
        '
        Me.txtSubulBigo.Border.Class = "TextBoxBorder"
        Me.txtSubulBigo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSubulBigo.Location = New System.Drawing.Point(628, 6)
        Me.txtSubulBigo.Name = "txtSubulBigo"
        Me.txtSubulBigo.PreventEnterBeep = True
        Me.txtSubulBigo.Size = New System.Drawing.Size(132, 21)
        Me.txtSubulBigo.TabIndex = 254
        '
        'LabelX11
        '
        Me.LabelX11.AutoSize = True
        Me.LabelX11.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Location = New System.Drawing.Point(566, 7)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(56, 18)
        Me.LabelX11.SymbolSize = 10.0!
        Me.LabelX11.TabIndex = 255
        Me.LabelX11.Text = "수불비고"
        '
        'btnExit
        '
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExit.Location = New System.Drawing.Point(943, 0)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 32)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnExit.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61457)
        Me.btnExit.SymbolColor = System.Drawing.Color.Red
        Me.btnExit.SymbolSize = 15.0!
        Me.btnExit.TabIndex = 3
        Me.btnExit.Text = "종료(&X)"
        '
        'sprList
        '
        Me.sprList.AccessibleDescription = "sprList, Sheet1, Row 0, Column 0, "
        Me.sprList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sprList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        '
        '
        Me.sprList.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprList.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.sprList.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprList.Location = New System.Drawing.Point(4, 476)
        Me.sprList.Name = "sprList"
        Me.sprList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprList_Sheet1})
        Me.sprList.Size = New System.Drawing.Size(1019, 201)
        Me.sprList.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprList.TabIndex = 5
        '
        '
        '
        Me.sprList.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprList.VerticalScrollBar.Renderer = FlatScrollBarRenderer2
        '
        'sprList_Sheet1
        '
        Me.sprList_Sheet1.Reset()
        Me.sprList_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprList_Sheet1.ColumnCount = 11
        Me.sprList_Sheet1.RowCount = 1
        Me.sprList_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprList_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "제품명"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "제품코드"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "저장소"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "제조번호"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "일련번호"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "투약" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "수량"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "1회" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "투여량"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "1일투여" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "횟수"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "총투여" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "일수"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "총" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "처방량"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 10).Value = "사용후" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "폐기량"
        Me.sprList_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.ColumnHeader.Rows.Get(0).Height = 31.0!
        Me.sprList_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(0).Label = "제품명"
        Me.sprList_Sheet1.Columns.Get(0).Locked = True
        Me.sprList_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(0).Width = 220.0!
        Me.sprList_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(1).Label = "제품코드"
        Me.sprList_Sheet1.Columns.Get(1).Locked = True
        Me.sprList_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(1).Width = 100.0!
        Me.sprList_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(2).Label = "저장소"
        Me.sprList_Sheet1.Columns.Get(2).Locked = True
        Me.sprList_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(2).Width = 100.0!
        Me.sprList_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(3).Label = "제조번호"
        Me.sprList_Sheet1.Columns.Get(3).Locked = True
        Me.sprList_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(3).Width = 100.0!
        Me.sprList_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(4).Label = "일련번호"
        Me.sprList_Sheet1.Columns.Get(4).Locked = True
        Me.sprList_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(4).Width = 100.0!
        Me.sprList_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Columns.Get(5).Label = "투약" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "수량"
        Me.sprList_Sheet1.Columns.Get(5).Locked = True
        Me.sprList_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(5).Width = 39.0!
        Me.sprList_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Columns.Get(6).Label = "1회" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "투여량"
        Me.sprList_Sheet1.Columns.Get(6).Locked = True
        Me.sprList_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(6).Width = 55.0!
        Me.sprList_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Columns.Get(7).Label = "1일투여" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "횟수"
        Me.sprList_Sheet1.Columns.Get(7).Locked = True
        Me.sprList_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(7).Width = 50.0!
        Me.sprList_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Columns.Get(8).Label = "총투여" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "일수"
        Me.sprList_Sheet1.Columns.Get(8).Locked = True
        Me.sprList_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(8).Width = 44.0!
        Me.sprList_Sheet1.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Columns.Get(9).Label = "총" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "처방량"
        Me.sprList_Sheet1.Columns.Get(9).Locked = True
        Me.sprList_Sheet1.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprList_Sheet1.Columns.Get(10).Label = "사용후" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "폐기량"
        Me.sprList_Sheet1.Columns.Get(10).Locked = True
        Me.sprList_Sheet1.Columns.Get(10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(10).Width = 50.0!
        Me.sprList_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.DefaultStyle.Locked = False
        Me.sprList_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprList_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprList_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprList_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprList_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprList_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.RowMode
        Me.sprList_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprList_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprList_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprList_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.SheetCornerStyle.Locked = False
        Me.sprList_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprList_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx2.Controls.Add(Me.txtBogoYmd)
        Me.PanelEx2.Controls.Add(Me.LabelX19)
        Me.PanelEx2.Controls.Add(Me.dtiYmd)
        Me.PanelEx2.Controls.Add(Me.txtName)
        Me.PanelEx2.Controls.Add(Me.txtTel)
        Me.PanelEx2.Controls.Add(Me.txtBogoName)
        Me.PanelEx2.Controls.Add(Me.txtMPhone)
        Me.PanelEx2.Controls.Add(Me.LabelX3)
        Me.PanelEx2.Controls.Add(Me.LabelX4)
        Me.PanelEx2.Controls.Add(Me.LabelX5)
        Me.PanelEx2.Controls.Add(Me.LabelX6)
        Me.PanelEx2.Controls.Add(Me.LabelX7)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Location = New System.Drawing.Point(4, 66)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(280, 171)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 0
        '
        'txtBogoYmd
        '
        '
        '
        '
        Me.txtBogoYmd.Border.Class = "TextBoxBorder"
        Me.txtBogoYmd.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtBogoYmd.Enabled = False
        Me.txtBogoYmd.Location = New System.Drawing.Point(119, 8)
        Me.txtBogoYmd.Name = "txtBogoYmd"
        Me.txtBogoYmd.PreventEnterBeep = True
        Me.txtBogoYmd.Size = New System.Drawing.Size(149, 21)
        Me.txtBogoYmd.TabIndex = 1
        Me.txtBogoYmd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelX19
        '
        Me.LabelX19.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Location = New System.Drawing.Point(3, 8)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(86, 21)
        Me.LabelX19.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61658)
        Me.LabelX19.SymbolSize = 10.0!
        Me.LabelX19.TabIndex = 23
        Me.LabelX19.Text = "보고일자"
        '
        'dtiYmd
        '
        '
        '
        '
        Me.dtiYmd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtiYmd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiYmd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtiYmd.ButtonDropDown.Visible = True
        Me.dtiYmd.Enabled = False
        Me.dtiYmd.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.dtiYmd.IsPopupCalendarOpen = False
        Me.dtiYmd.Location = New System.Drawing.Point(119, 35)
        '
        '
        '
        Me.dtiYmd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiYmd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtiYmd.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiYmd.MonthCalendar.DisplayMonth = New Date(2018, 2, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtiYmd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtiYmd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiYmd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtiYmd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiYmd.MonthCalendar.TodayButtonVisible = True
        Me.dtiYmd.Name = "dtiYmd"
        Me.dtiYmd.Size = New System.Drawing.Size(149, 21)
        Me.dtiYmd.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.dtiYmd.TabIndex = 2
        '
        'txtName
        '
        '
        '
        '
        Me.txtName.Border.Class = "TextBoxBorder"
        Me.txtName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtName.Location = New System.Drawing.Point(119, 62)
        Me.txtName.MaxLength = 30
        Me.txtName.Name = "txtName"
        Me.txtName.PreventEnterBeep = True
        Me.txtName.Size = New System.Drawing.Size(149, 21)
        Me.txtName.TabIndex = 3
        '
        'txtTel
        '
        '
        '
        '
        Me.txtTel.Border.Class = "TextBoxBorder"
        Me.txtTel.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtTel.Location = New System.Drawing.Point(119, 89)
        Me.txtTel.Name = "txtTel"
        Me.txtTel.PreventEnterBeep = True
        Me.txtTel.Size = New System.Drawing.Size(149, 21)
        Me.txtTel.TabIndex = 4
        '
        'txtBogoName
        '
        Me.txtBogoName.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtBogoName.Border.Class = "TextBoxBorder"
        Me.txtBogoName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtBogoName.Location = New System.Drawing.Point(119, 116)
        Me.txtBogoName.MaxLength = 30
        Me.txtBogoName.Name = "txtBogoName"
        Me.txtBogoName.PreventEnterBeep = True
        Me.txtBogoName.Size = New System.Drawing.Size(149, 21)
        Me.txtBogoName.TabIndex = 5
        '
        'txtMPhone
        '
        '
        '
        '
        Me.txtMPhone.Border.Class = "TextBoxBorder"
        Me.txtMPhone.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMPhone.Location = New System.Drawing.Point(119, 143)
        Me.txtMPhone.Name = "txtMPhone"
        Me.txtMPhone.PreventEnterBeep = True
        Me.txtMPhone.Size = New System.Drawing.Size(149, 21)
        Me.txtMPhone.TabIndex = 6
        '
        'LabelX3
        '
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(3, 35)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(125, 21)
        Me.LabelX3.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61658)
        Me.LabelX3.SymbolSize = 10.0!
        Me.LabelX3.TabIndex = 1
        Me.LabelX3.Text = "취급일자(진료일)"
        '
        'LabelX4
        '
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(3, 62)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(107, 21)
        Me.LabelX4.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61658)
        Me.LabelX4.SymbolSize = 10.0!
        Me.LabelX4.TabIndex = 15
        Me.LabelX4.Text = "담당자명"
        '
        'LabelX5
        '
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(3, 89)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(107, 21)
        Me.LabelX5.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61658)
        Me.LabelX5.SymbolSize = 10.0!
        Me.LabelX5.TabIndex = 16
        Me.LabelX5.Text = "담당자전화번호"
        '
        'LabelX6
        '
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Location = New System.Drawing.Point(3, 116)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(117, 21)
        Me.LabelX6.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61658)
        Me.LabelX6.SymbolSize = 10.0!
        Me.LabelX6.TabIndex = 19
        Me.LabelX6.Text = "보고자명"
        '
        'LabelX7
        '
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Location = New System.Drawing.Point(3, 143)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(117, 21)
        Me.LabelX7.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61658)
        Me.LabelX7.SymbolSize = 10.0!
        Me.LabelX7.TabIndex = 20
        Me.LabelX7.Text = "담당자휴대폰번호"
        '
        'sprYsList
        '
        Me.sprYsList.AccessibleDescription = "sprYsList, Sheet1, Row 0, Column 0, "
        Me.sprYsList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sprYsList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        '
        '
        Me.sprYsList.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprYsList.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprYsList.HorizontalScrollBar.Renderer = FlatScrollBarRenderer3
        Me.sprYsList.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprYsList.Location = New System.Drawing.Point(287, 90)
        Me.sprYsList.Name = "sprYsList"
        Me.sprYsList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprYsList_Sheet1})
        Me.sprYsList.Size = New System.Drawing.Size(736, 147)
        Me.sprYsList.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprYsList.TabIndex = 2
        '
        '
        '
        Me.sprYsList.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprYsList.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprYsList.VerticalScrollBar.Renderer = FlatScrollBarRenderer4
        '
        'sprYsList_Sheet1
        '
        Me.sprYsList_Sheet1.Reset()
        Me.sprYsList_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprYsList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprYsList_Sheet1.ColumnCount = 7
        Me.sprYsList_Sheet1.RowCount = 1
        Me.sprYsList_Sheet1.RowHeader.ColumnCount = 0
        Me.sprYsList_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprYsList_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprYsList_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprYsList_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprYsList_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprYsList_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprYsList_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprYsList_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprYsList_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprYsList_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprYsList_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprYsList_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprYsList_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprYsList_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprYsList_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprYsList_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprYsList_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprYsList_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "약수가코드"
        Me.sprYsList_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "전산코드"
        Me.sprYsList_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "제품명칭"
        Me.sprYsList_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "1회" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "투여량"
        Me.sprYsList_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "일투"
        Me.sprYsList_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "D"
        Me.sprYsList_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "총투"
        Me.sprYsList_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprYsList_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprYsList_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprYsList_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprYsList_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprYsList_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprYsList_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprYsList_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprYsList_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprYsList_Sheet1.ColumnHeader.Rows.Get(0).Height = 30.0!
        Me.sprYsList_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprYsList_Sheet1.Columns.Get(0).Label = "약수가코드"
        Me.sprYsList_Sheet1.Columns.Get(0).Locked = True
        Me.sprYsList_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprYsList_Sheet1.Columns.Get(0).Width = 75.0!
        Me.sprYsList_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprYsList_Sheet1.Columns.Get(1).Label = "전산코드"
        Me.sprYsList_Sheet1.Columns.Get(1).Locked = True
        Me.sprYsList_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprYsList_Sheet1.Columns.Get(1).Width = 85.0!
        Me.sprYsList_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprYsList_Sheet1.Columns.Get(2).Label = "제품명칭"
        Me.sprYsList_Sheet1.Columns.Get(2).Locked = True
        Me.sprYsList_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprYsList_Sheet1.Columns.Get(2).Width = 410.0!
        Me.sprYsList_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprYsList_Sheet1.Columns.Get(3).Label = "1회" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "투여량"
        Me.sprYsList_Sheet1.Columns.Get(3).Locked = True
        Me.sprYsList_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprYsList_Sheet1.Columns.Get(3).Width = 45.0!
        Me.sprYsList_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprYsList_Sheet1.Columns.Get(4).Label = "일투"
        Me.sprYsList_Sheet1.Columns.Get(4).Locked = True
        Me.sprYsList_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprYsList_Sheet1.Columns.Get(4).Width = 45.0!
        Me.sprYsList_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprYsList_Sheet1.Columns.Get(5).Label = "D"
        Me.sprYsList_Sheet1.Columns.Get(5).Locked = True
        Me.sprYsList_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprYsList_Sheet1.Columns.Get(5).Width = 25.0!
        Me.sprYsList_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprYsList_Sheet1.Columns.Get(6).Label = "총투"
        Me.sprYsList_Sheet1.Columns.Get(6).Locked = True
        Me.sprYsList_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprYsList_Sheet1.Columns.Get(6).Width = 25.0!
        Me.sprYsList_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprYsList_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprYsList_Sheet1.DefaultStyle.Locked = False
        Me.sprYsList_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprYsList_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprYsList_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprYsList_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprYsList_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprYsList_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprYsList_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprYsList_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprYsList_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprYsList_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprYsList_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprYsList_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprYsList_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprYsList_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprYsList_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprYsList_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.RowMode
        Me.sprYsList_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprYsList_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprYsList_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprYsList_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprYsList_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprYsList_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprYsList_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprYsList_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprYsList_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprYsList_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprYsList_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprYsList_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprYsList_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprYsList_Sheet1.SheetCornerStyle.Locked = False
        Me.sprYsList_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprYsList_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprYsList_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprYsList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'lblInfo
        '
        Me.lblInfo.AutoSize = True
        '
        '
        '
        Me.lblInfo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblInfo.Location = New System.Drawing.Point(303, 448)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(377, 18)
        Me.lblInfo.TabIndex = 187
        Me.lblInfo.Text = "  ▣ 제품을 선택후 사용할 제품을 선택하여 추가 후 보고해 주세요."
        '
        'chkSendNims
        '
        Me.chkSendNims.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.chkSendNims.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkSendNims.Location = New System.Drawing.Point(783, 39)
        Me.chkSendNims.Name = "chkSendNims"
        Me.chkSendNims.Size = New System.Drawing.Size(90, 21)
        Me.chkSendNims.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.chkSendNims.TabIndex = 197
        Me.chkSendNims.TabStop = False
        Me.chkSendNims.Text = "Nims미전송"
        Me.chkSendNims.TextColor = System.Drawing.Color.Red
        '
        'sprYsListSub
        '
        Me.sprYsListSub.AccessibleDescription = "sprYsListSub, Sheet1, Row 0, Column 0, "
        Me.sprYsListSub.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sprYsListSub.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprYsListSub.EditModePermanent = True
        Me.sprYsListSub.EditModeReplace = True
        '
        '
        '
        Me.sprYsListSub.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprYsListSub.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprYsListSub.HorizontalScrollBar.Renderer = FlatScrollBarRenderer5
        Me.sprYsListSub.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprYsListSub.Location = New System.Drawing.Point(287, 267)
        Me.sprYsListSub.Name = "sprYsListSub"
        NamedStyle1.BackColor = System.Drawing.Color.White
        NamedStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle1.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatColumnHeaderRenderer1.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnHeaderRenderer1.BackColor = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer1.BackColor2 = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer1.DarkColor = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer1.Font = Nothing
        FlatColumnHeaderRenderer1.ForeColor = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer1.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        FlatColumnHeaderRenderer1.LightColor = System.Drawing.Color.Empty
        FlatColumnHeaderRenderer1.Name = "FlatColumnHeaderRenderer9"
        FlatColumnHeaderRenderer1.TextRotationAngle = 0.0R
        FlatColumnHeaderRenderer1.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle1.Renderer = FlatColumnHeaderRenderer1
        NamedStyle1.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle2.BackColor = System.Drawing.Color.White
        FilterBarCellType1.FormatString = ""
        NamedStyle2.CellType = FilterBarCellType1
        NamedStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle2.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle2.Renderer = FilterBarCellType1
        NamedStyle2.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle3.BackColor = System.Drawing.Color.White
        NamedStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle3.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatFilterBarHeaderRenderer1.BackColor = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer1.BackColor2 = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer1.DarkColor = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer1.Font = Nothing
        FlatFilterBarHeaderRenderer1.ForeColor = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer1.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        FlatFilterBarHeaderRenderer1.LightColor = System.Drawing.Color.Empty
        FlatFilterBarHeaderRenderer1.Name = "FlatFilterBarHeaderRenderer9"
        FlatFilterBarHeaderRenderer1.TextRotationAngle = 0.0R
        FlatFilterBarHeaderRenderer1.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle3.Renderer = FlatFilterBarHeaderRenderer1
        NamedStyle3.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle4.BackColor = System.Drawing.Color.White
        NamedStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle4.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatColumnFooterRenderer1.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatColumnFooterRenderer1.BackColor = System.Drawing.Color.Empty
        FlatColumnFooterRenderer1.BackColor2 = System.Drawing.Color.Empty
        FlatColumnFooterRenderer1.DarkColor = System.Drawing.Color.Empty
        FlatColumnFooterRenderer1.Font = Nothing
        FlatColumnFooterRenderer1.ForeColor = System.Drawing.Color.Empty
        FlatColumnFooterRenderer1.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        FlatColumnFooterRenderer1.LightColor = System.Drawing.Color.Empty
        FlatColumnFooterRenderer1.Name = "FlatColumnFooterRenderer9"
        FlatColumnFooterRenderer1.TextRotationAngle = 0.0R
        FlatColumnFooterRenderer1.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle4.Renderer = FlatColumnFooterRenderer1
        NamedStyle4.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle5.BackColor = System.Drawing.Color.White
        NamedStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle5.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FlatRowHeaderRenderer1.ActiveFontStyle = System.Drawing.FontStyle.Regular
        FlatRowHeaderRenderer1.BackColor = System.Drawing.Color.Empty
        FlatRowHeaderRenderer1.BackColor2 = System.Drawing.Color.Empty
        FlatRowHeaderRenderer1.DarkColor = System.Drawing.Color.Empty
        FlatRowHeaderRenderer1.Font = Nothing
        FlatRowHeaderRenderer1.ForeColor = System.Drawing.Color.Empty
        FlatRowHeaderRenderer1.HorizontalAlignment = FarPoint.Win.HorizontalAlignment.Left
        FlatRowHeaderRenderer1.LightColor = System.Drawing.Color.Empty
        FlatRowHeaderRenderer1.Name = "FlatRowHeaderRenderer9"
        FlatRowHeaderRenderer1.TextRotationAngle = 0.0R
        FlatRowHeaderRenderer1.VerticalAlignment = FarPoint.Win.VerticalAlignment.Top
        NamedStyle5.Renderer = FlatRowHeaderRenderer1
        NamedStyle5.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle6.BackColor = System.Drawing.Color.White
        NamedStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle6.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle6.Renderer = FlatCornerHeaderRenderer1
        NamedStyle6.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle7.BackColor = System.Drawing.SystemColors.Window
        NamedStyle7.CellType = GeneralCellType6
        NamedStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        NamedStyle7.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle7.Renderer = GeneralCellType6
        NamedStyle7.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprYsListSub.RetainSelectionBlock = False
        Me.sprYsListSub.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprYsListSub_Sheet1})
        Me.sprYsListSub.Size = New System.Drawing.Size(736, 175)
        ColumnFooterFlatOffice2016White1_3.BackColor = System.Drawing.Color.White
        ColumnFooterFlatOffice2016White1_3.ForeColor = System.Drawing.SystemColors.ControlText
        ColumnFooterFlatOffice2016White1_3.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        ColumnFooterFlatOffice2016White1_3.Renderer = FlatColumnFooterRenderer1
        ColumnFooterFlatOffice2016White1_3.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        ColumnFooterFlatOffice2016White1_3.VisualStyles = FarPoint.Win.VisualStyles.Off
        CustomSkin2.ColumnFooterDefaultStyle = ColumnFooterFlatOffice2016White1_3
        ColumnHeaderFlatOffice2016White1.BackColor = System.Drawing.Color.White
        ColumnHeaderFlatOffice2016White1.ForeColor = System.Drawing.SystemColors.ControlText
        ColumnHeaderFlatOffice2016White1.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        ColumnHeaderFlatOffice2016White1.Renderer = FlatColumnHeaderRenderer1
        ColumnHeaderFlatOffice2016White1.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        ColumnHeaderFlatOffice2016White1.VisualStyles = FarPoint.Win.VisualStyles.Off
        CustomSkin2.ColumnHeaderDefaultStyle = ColumnHeaderFlatOffice2016White1
        CornerHeaderFlatOffice2016White1.BackColor = System.Drawing.Color.White
        CornerHeaderFlatOffice2016White1.ForeColor = System.Drawing.SystemColors.ControlText
        CornerHeaderFlatOffice2016White1.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        CornerHeaderFlatOffice2016White1.Renderer = FlatCornerHeaderRenderer1
        CornerHeaderFlatOffice2016White1.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        CornerHeaderFlatOffice2016White1.VisualStyles = FarPoint.Win.VisualStyles.Off
        CustomSkin2.CornerDefaultStyle = CornerHeaderFlatOffice2016White1
        DataAreaDefault1.BackColor = System.Drawing.SystemColors.Window
        DataAreaDefault1.CellType = GeneralCellType6
        DataAreaDefault1.ForeColor = System.Drawing.SystemColors.WindowText
        DataAreaDefault1.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        DataAreaDefault1.Renderer = GeneralCellType6
        DataAreaDefault1.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        DataAreaDefault1.VisualStyles = FarPoint.Win.VisualStyles.Off
        CustomSkin2.DefaultStyle = DataAreaDefault1
        FilterBarFlatOffice2016White1.BackColor = System.Drawing.Color.White
        FilterBarFlatOffice2016White1.CellType = FilterBarCellType1
        FilterBarFlatOffice2016White1.ForeColor = System.Drawing.SystemColors.ControlText
        FilterBarFlatOffice2016White1.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FilterBarFlatOffice2016White1.Renderer = FilterBarCellType1
        FilterBarFlatOffice2016White1.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        FilterBarFlatOffice2016White1.VisualStyles = FarPoint.Win.VisualStyles.Off
        CustomSkin2.FilterBarDefaultStyle = FilterBarFlatOffice2016White1
        FilterBarHeaderFlatOffice2016White1.BackColor = System.Drawing.Color.White
        FilterBarHeaderFlatOffice2016White1.ForeColor = System.Drawing.SystemColors.ControlText
        FilterBarHeaderFlatOffice2016White1.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FilterBarHeaderFlatOffice2016White1.Renderer = FlatFilterBarHeaderRenderer1
        FilterBarHeaderFlatOffice2016White1.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        FilterBarHeaderFlatOffice2016White1.VisualStyles = FarPoint.Win.VisualStyles.Off
        CustomSkin2.FilterBarHeaderDefaultStyle = FilterBarHeaderFlatOffice2016White1
        FlatFocusIndicatorRenderer2.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        CustomSkin2.FocusRenderer = FlatFocusIndicatorRenderer2
        FlatInterfaceRenderer1.ArrowColorDisabled = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(87, Byte), Integer))
        FlatInterfaceRenderer1.ArrowColorEnabled = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatInterfaceRenderer1.SplitBarBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        CustomSkin2.InterfaceRenderer = FlatInterfaceRenderer1
        CustomSkin2.Name = "CustomSkin2"
        RowHeaderFlatOffice2016White1.BackColor = System.Drawing.Color.White
        RowHeaderFlatOffice2016White1.ForeColor = System.Drawing.SystemColors.ControlText
        RowHeaderFlatOffice2016White1.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        RowHeaderFlatOffice2016White1.Renderer = FlatRowHeaderRenderer1
        RowHeaderFlatOffice2016White1.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        RowHeaderFlatOffice2016White1.VisualStyles = FarPoint.Win.VisualStyles.Off
        CustomSkin2.RowHeaderDefaultStyle = RowHeaderFlatOffice2016White1
        FlatScrollBarRenderer6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        CustomSkin2.ScrollBarRenderer = FlatScrollBarRenderer6
        CustomSkin2.SelectionRenderer = New FarPoint.Win.Spread.FlatSelectionRenderer()
        StatusBarSkin2.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(70, Byte), Integer))
        StatusBarSkin2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        StatusBarSkin2.ForeColor = System.Drawing.Color.White
        StatusBarSkin2.Name = "Office2016White"
        StatusBarSkin2.ZoomButtonHoverColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(103, Byte), Integer))
        StatusBarSkin2.ZoomSliderColor = System.Drawing.Color.White
        StatusBarSkin2.ZoomSliderHoverColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(103, Byte), Integer))
        StatusBarSkin2.ZoomSliderTrackColor = System.Drawing.Color.White
        CustomSkin2.StatusBarSkin = StatusBarSkin2
        Me.sprYsListSub.Skin = CustomSkin2
        Me.sprYsListSub.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {NamedStyle1, NamedStyle2, NamedStyle3, NamedStyle4, NamedStyle5, NamedStyle6, NamedStyle7})
        Me.sprYsListSub.TabIndex = 3
        '
        '
        '
        Me.sprYsListSub.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprYsListSub.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprYsListSub.VerticalScrollBar.Renderer = FlatScrollBarRenderer7
        '
        'sprYsListSub_Sheet1
        '
        Me.sprYsListSub_Sheet1.Reset()
        Me.sprYsListSub_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprYsListSub_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprYsListSub_Sheet1.ColumnCount = 11
        Me.sprYsListSub_Sheet1.RowCount = 1
        Me.sprYsListSub_Sheet1.RowHeader.ColumnCount = 0
        Me.sprYsListSub_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprYsListSub_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprYsListSub_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprYsListSub_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprYsListSub_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprYsListSub_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprYsListSub_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprYsListSub_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprYsListSub_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprYsListSub_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprYsListSub_Sheet1.ColumnHeader.Cells.Get(0, 0).Font = Nothing
        Me.sprYsListSub_Sheet1.ColumnHeader.Cells.Get(0, 0).ForeColor = System.Drawing.Color.Black
        Me.sprYsListSub_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "C"
        Me.sprYsListSub_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "유효기간"
        Me.sprYsListSub_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "저장소"
        Me.sprYsListSub_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "제품코드"
        Me.sprYsListSub_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "제조번호"
        Me.sprYsListSub_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "일련번호"
        Me.sprYsListSub_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "제품명"
        Me.sprYsListSub_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "재고량"
        Me.sprYsListSub_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "사용량"
        Me.sprYsListSub_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "폐기량"
        Me.sprYsListSub_Sheet1.ColumnHeader.Cells.Get(0, 10).Value = "잔여" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "재고량"
        Me.sprYsListSub_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprYsListSub_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprYsListSub_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprYsListSub_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprYsListSub_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprYsListSub_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprYsListSub_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprYsListSub_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprYsListSub_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprYsListSub_Sheet1.ColumnHeader.Rows.Get(0).Height = 30.0!
        Me.sprYsListSub_Sheet1.Columns.Get(0).BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.sprYsListSub_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprYsListSub_Sheet1.Columns.Get(0).Label = "C"
        Me.sprYsListSub_Sheet1.Columns.Get(0).Tag = "C"
        Me.sprYsListSub_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprYsListSub_Sheet1.Columns.Get(0).Width = 20.0!
        Me.sprYsListSub_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprYsListSub_Sheet1.Columns.Get(1).Label = "유효기간"
        Me.sprYsListSub_Sheet1.Columns.Get(1).Locked = True
        Me.sprYsListSub_Sheet1.Columns.Get(1).Tag = "유효기간"
        Me.sprYsListSub_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprYsListSub_Sheet1.Columns.Get(1).Width = 65.0!
        Me.sprYsListSub_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprYsListSub_Sheet1.Columns.Get(2).Label = "저장소"
        Me.sprYsListSub_Sheet1.Columns.Get(2).Locked = True
        Me.sprYsListSub_Sheet1.Columns.Get(2).Tag = "저장소"
        Me.sprYsListSub_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprYsListSub_Sheet1.Columns.Get(2).Width = 75.0!
        Me.sprYsListSub_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprYsListSub_Sheet1.Columns.Get(3).Label = "제품코드"
        Me.sprYsListSub_Sheet1.Columns.Get(3).Locked = True
        Me.sprYsListSub_Sheet1.Columns.Get(3).Tag = "제품코드"
        Me.sprYsListSub_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprYsListSub_Sheet1.Columns.Get(3).Width = 90.0!
        Me.sprYsListSub_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprYsListSub_Sheet1.Columns.Get(4).Label = "제조번호"
        Me.sprYsListSub_Sheet1.Columns.Get(4).Locked = True
        Me.sprYsListSub_Sheet1.Columns.Get(4).Tag = "제조번호"
        Me.sprYsListSub_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprYsListSub_Sheet1.Columns.Get(4).Width = 80.0!
        Me.sprYsListSub_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprYsListSub_Sheet1.Columns.Get(5).Label = "일련번호"
        Me.sprYsListSub_Sheet1.Columns.Get(5).Locked = True
        Me.sprYsListSub_Sheet1.Columns.Get(5).Tag = "일련번호"
        Me.sprYsListSub_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprYsListSub_Sheet1.Columns.Get(5).Width = 90.0!
        Me.sprYsListSub_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprYsListSub_Sheet1.Columns.Get(6).Label = "제품명"
        Me.sprYsListSub_Sheet1.Columns.Get(6).Locked = True
        Me.sprYsListSub_Sheet1.Columns.Get(6).Tag = "제품명"
        Me.sprYsListSub_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprYsListSub_Sheet1.Columns.Get(6).Width = 100.0!
        NumberCellType9.DecimalPlaces = 4
        NumberCellType9.FixedPoint = False
        NumberCellType9.MaximumValue = 1000.0R
        NumberCellType9.MinimumValue = 0.0R
        Me.sprYsListSub_Sheet1.Columns.Get(7).CellType = NumberCellType9
        Me.sprYsListSub_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprYsListSub_Sheet1.Columns.Get(7).Label = "재고량"
        Me.sprYsListSub_Sheet1.Columns.Get(7).Locked = True
        Me.sprYsListSub_Sheet1.Columns.Get(7).Tag = "재고량"
        Me.sprYsListSub_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprYsListSub_Sheet1.Columns.Get(7).Width = 47.0!
        NumberCellType10.DecimalPlaces = 4
        NumberCellType10.FixedPoint = False
        NumberCellType10.MaximumValue = 1000.0R
        NumberCellType10.MinimumValue = 0.0R
        Me.sprYsListSub_Sheet1.Columns.Get(8).CellType = NumberCellType10
        Me.sprYsListSub_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprYsListSub_Sheet1.Columns.Get(8).Label = "사용량"
        Me.sprYsListSub_Sheet1.Columns.Get(8).Locked = True
        Me.sprYsListSub_Sheet1.Columns.Get(8).Tag = "사용량"
        Me.sprYsListSub_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprYsListSub_Sheet1.Columns.Get(8).Width = 50.0!
        NumberCellType11.DecimalPlaces = 6
        NumberCellType11.FixedPoint = False
        NumberCellType11.MaximumValue = 1000.0R
        NumberCellType11.MinimumValue = 0.0R
        Me.sprYsListSub_Sheet1.Columns.Get(9).CellType = NumberCellType11
        Me.sprYsListSub_Sheet1.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprYsListSub_Sheet1.Columns.Get(9).Label = "폐기량"
        Me.sprYsListSub_Sheet1.Columns.Get(9).Locked = True
        Me.sprYsListSub_Sheet1.Columns.Get(9).Tag = "폐기량"
        Me.sprYsListSub_Sheet1.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprYsListSub_Sheet1.Columns.Get(9).Width = 50.0!
        NumberCellType12.DecimalPlaces = 2
        NumberCellType12.MaximumValue = 1000.0R
        NumberCellType12.MinimumValue = -1000.0R
        Me.sprYsListSub_Sheet1.Columns.Get(10).CellType = NumberCellType12
        Me.sprYsListSub_Sheet1.Columns.Get(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprYsListSub_Sheet1.Columns.Get(10).Label = "잔여" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "재고량"
        Me.sprYsListSub_Sheet1.Columns.Get(10).Locked = True
        Me.sprYsListSub_Sheet1.Columns.Get(10).Tag = "잔여재고량"
        Me.sprYsListSub_Sheet1.Columns.Get(10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprYsListSub_Sheet1.Columns.Get(10).Width = 50.0!
        Me.sprYsListSub_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprYsListSub_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprYsListSub_Sheet1.DefaultStyle.Locked = False
        Me.sprYsListSub_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprYsListSub_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprYsListSub_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprYsListSub_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprYsListSub_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprYsListSub_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprYsListSub_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprYsListSub_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprYsListSub_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprYsListSub_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprYsListSub_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprYsListSub_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprYsListSub_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprYsListSub_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprYsListSub_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprYsListSub_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprYsListSub_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprYsListSub_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprYsListSub_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprYsListSub_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprYsListSub_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprYsListSub_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprYsListSub_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprYsListSub_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprYsListSub_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprYsListSub_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprYsListSub_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprYsListSub_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprYsListSub_Sheet1.SheetCornerStyle.Locked = False
        Me.sprYsListSub_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprYsListSub_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprYsListSub_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprYsListSub_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'btnLineAdd
        '
        Me.btnLineAdd.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnLineAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLineAdd.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.btnLineAdd.Location = New System.Drawing.Point(948, 447)
        Me.btnLineAdd.Name = "btnLineAdd"
        Me.btnLineAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnLineAdd.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnLineAdd.TabIndex = 4
        Me.btnLineAdd.Text = "추가"
        '
        'LabelX1
        '
        Me.LabelX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(879, 39)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(96, 21)
        Me.LabelX1.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61658)
        Me.LabelX1.SymbolSize = 10.0!
        Me.LabelX1.TabIndex = 227
        Me.LabelX1.Text = "보고식별번호"
        '
        'LabelX2
        '
        Me.LabelX2.AutoSize = True
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(286, 243)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(72, 18)
        Me.LabelX2.TabIndex = 237
        Me.LabelX2.Text = "▣ 제품재고"
        '
        'LabelX8
        '
        Me.LabelX8.AutoSize = True
        '
        '
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Location = New System.Drawing.Point(286, 66)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(72, 18)
        Me.LabelX8.TabIndex = 238
        Me.LabelX8.Text = "▣ 진료내역"
        '
        'optJumin
        '
        Me.optJumin.AutoSize = True
        Me.optJumin.Checked = True
        Me.optJumin.Location = New System.Drawing.Point(4, 35)
        Me.optJumin.Name = "optJumin"
        Me.optJumin.Size = New System.Drawing.Size(71, 28)
        Me.optJumin.TabIndex = 248
        Me.optJumin.TabStop = True
        Me.optJumin.Text = "주민" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "등록번호"
        Me.optJumin.UseVisualStyleBackColor = True
        '
        'optWeJumin
        '
        Me.optWeJumin.AutoSize = True
        Me.optWeJumin.Location = New System.Drawing.Point(76, 35)
        Me.optWeJumin.Name = "optWeJumin"
        Me.optWeJumin.Size = New System.Drawing.Size(71, 28)
        Me.optWeJumin.TabIndex = 249
        Me.optWeJumin.Text = "외국인" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "등록번호"
        Me.optWeJumin.UseVisualStyleBackColor = True
        '
        'optAirno
        '
        Me.optAirno.AutoSize = True
        Me.optAirno.Location = New System.Drawing.Point(148, 35)
        Me.optAirno.Name = "optAirno"
        Me.optAirno.Size = New System.Drawing.Size(47, 28)
        Me.optAirno.TabIndex = 250
        Me.optAirno.Text = "여권" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "번호"
        Me.optAirno.UseVisualStyleBackColor = True
        '
        'optSocialno
        '
        Me.optSocialno.AutoSize = True
        Me.optSocialno.Location = New System.Drawing.Point(198, 35)
        Me.optSocialno.Name = "optSocialno"
        Me.optSocialno.Size = New System.Drawing.Size(71, 28)
        Me.optSocialno.TabIndex = 251
        Me.optSocialno.Text = "주한미군" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "식별번호"
        Me.optSocialno.UseVisualStyleBackColor = True
        '
        'optEtc
        '
        Me.optEtc.AutoSize = True
        Me.optEtc.Location = New System.Drawing.Point(270, 41)
        Me.optEtc.Name = "optEtc"
        Me.optEtc.Size = New System.Drawing.Size(47, 16)
        Me.optEtc.TabIndex = 252
        Me.optEtc.Text = "기타"
        Me.optEtc.UseVisualStyleBackColor = True
        '
        'txtToyakUserno
        '
        '
        '
        '
        Me.txtToyakUserno.Border.Class = "TextBoxBorder"
        Me.txtToyakUserno.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtToyakUserno.Location = New System.Drawing.Point(559, 38)
        Me.txtToyakUserno.Name = "txtToyakUserno"
        Me.txtToyakUserno.PreventEnterBeep = True
        Me.txtToyakUserno.Size = New System.Drawing.Size(120, 21)
        Me.txtToyakUserno.TabIndex = 253
        Me.txtToyakUserno.Visible = False
        '
        'optMoomyungnam
        '
        Me.optMoomyungnam.AutoSize = True
        Me.optMoomyungnam.Location = New System.Drawing.Point(318, 41)
        Me.optMoomyungnam.Name = "optMoomyungnam"
        Me.optMoomyungnam.Size = New System.Drawing.Size(59, 16)
        Me.optMoomyungnam.TabIndex = 265
        Me.optMoomyungnam.Text = "무명남"
        Me.optMoomyungnam.UseVisualStyleBackColor = True
        '
        'optMoomyungnyeo
        '
        Me.optMoomyungnyeo.AutoSize = True
        Me.optMoomyungnyeo.Location = New System.Drawing.Point(378, 41)
        Me.optMoomyungnyeo.Name = "optMoomyungnyeo"
        Me.optMoomyungnyeo.Size = New System.Drawing.Size(59, 16)
        Me.optMoomyungnyeo.TabIndex = 266
        Me.optMoomyungnyeo.Text = "무명녀"
        Me.optMoomyungnyeo.UseVisualStyleBackColor = True
        '
        'optBokji
        '
        Me.optBokji.AutoSize = True
        Me.optBokji.Location = New System.Drawing.Point(438, 35)
        Me.optBokji.Name = "optBokji"
        Me.optBokji.Size = New System.Drawing.Size(115, 28)
        Me.optBokji.TabIndex = 267
        Me.optBokji.Text = "복지.보호시설 등" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "입소번호"
        Me.optBokji.UseVisualStyleBackColor = True
        '
        'frmToyakBogo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1028, 685)
        Me.Controls.Add(Me.PanelEx2)
        Me.Controls.Add(Me.txtToyakUserno)
        Me.Controls.Add(Me.optBokji)
        Me.Controls.Add(Me.optMoomyungnyeo)
        Me.Controls.Add(Me.optMoomyungnam)
        Me.Controls.Add(Me.optEtc)
        Me.Controls.Add(Me.optSocialno)
        Me.Controls.Add(Me.optAirno)
        Me.Controls.Add(Me.optWeJumin)
        Me.Controls.Add(Me.optJumin)
        Me.Controls.Add(Me.LabelX8)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.txtUserSeq)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.btnLineAdd)
        Me.Controls.Add(Me.sprYsListSub)
        Me.Controls.Add(Me.chkSendNims)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.sprYsList)
        Me.Controls.Add(Me.PanelEx1)
        Me.Controls.Add(Me.pnlTop)
        Me.Controls.Add(Me.sprList)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmToyakBogo"
        Me.Text = "투약보고"
        Me.PanelEx1.ResumeLayout(False)
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx2.ResumeLayout(False)
        CType(Me.dtiYmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprYsList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprYsList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprYsListSub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprYsListSub_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
