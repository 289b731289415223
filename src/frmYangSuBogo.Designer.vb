<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmYangSuBogo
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
        Dim NamedStyle1 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnHeaderFlatOffice2016White")
        Dim NamedStyle2 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarFlatOffice2016White")
        Dim FilterBarCellType1 As FarPoint.Win.Spread.CellType.FilterBarCellType = New FarPoint.Win.Spread.CellType.FilterBarCellType()
        Dim NamedStyle3 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("FilterBarHeaderFlatOffice2016White")
        Dim NamedStyle4 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("ColumnFooterFlatOffice2016White")
        Dim NamedStyle5 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("RowHeaderFlatOffice2016White")
        Dim NamedStyle6 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerHeaderFlatOffice2016White")
        Dim FlatCornerHeaderRenderer1 As FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer = New FarPoint.Win.Spread.CellType.FlatCornerHeaderRenderer()
        Dim NamedStyle7 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("CornerFooterFlatOffice2016White")
        Dim FlatCornerFooterRenderer1 As FarPoint.Win.Spread.CellType.FlatCornerFooterRenderer = New FarPoint.Win.Spread.CellType.FlatCornerFooterRenderer()
        Dim NamedStyle8 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("DataAreaDefault")
        Dim GeneralCellType1 As FarPoint.Win.Spread.CellType.GeneralCellType = New FarPoint.Win.Spread.CellType.GeneralCellType()
        Dim SpreadSkin1 As FarPoint.Win.Spread.SpreadSkin = New FarPoint.Win.Spread.SpreadSkin()
        Dim FlatInterfaceRenderer1 As FarPoint.Win.Spread.FlatInterfaceRenderer = New FarPoint.Win.Spread.FlatInterfaceRenderer()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim StatusBarSkin1 As FarPoint.Win.Spread.StatusBarSkin = New FarPoint.Win.Spread.StatusBarSkin()
        Dim FlatScrollBarRenderer3 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmYangSuBogo))
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.btnAcceptinfo = New DevComponents.DotNetBar.ButtonX()
        Me.btnSearchCompany = New DevComponents.DotNetBar.ButtonX()
        Me.cmbYangdoGubun = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.txtOpDrugCompany = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.cmbOpDrugNo = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.cmbOpStorage = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.txtMPhone = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtBogoYmd = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtBogoName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.dtiYmd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.txtTel = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.txtBigo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtUserSeq = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.lblSu = New DevComponents.DotNetBar.LabelX()
        Me.chkSendNims = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.btnOK = New DevComponents.DotNetBar.ButtonX()
        Me.btnClear = New DevComponents.DotNetBar.ButtonX()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.lblBigo = New DevComponents.DotNetBar.LabelX()
        Me.btnReplace = New DevComponents.DotNetBar.ButtonX()
        Me.sprList = New FarPoint.Win.Spread.FpSpread()
        Me.sprList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.btnListDel = New DevComponents.DotNetBar.ButtonX()
        Me.btnListAdd = New DevComponents.DotNetBar.ButtonX()
        Me.pnlPrd = New DevComponents.DotNetBar.PanelEx()
        Me.txtPrdUSu = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtUSu = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtNSu = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtPrdNSu = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtSpecial = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.txtBarcode = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.btnSearchProduct = New DevComponents.DotNetBar.ButtonX()
        Me.lblBarcode = New DevComponents.DotNetBar.LabelX()
        Me.lblProductCode = New DevComponents.DotNetBar.LabelX()
        Me.btnBarcode = New DevComponents.DotNetBar.ButtonX()
        Me.lblPrdNDanwi = New DevComponents.DotNetBar.LabelX()
        Me.lblValidity = New DevComponents.DotNetBar.LabelX()
        Me.lblPrdUDanwi = New DevComponents.DotNetBar.LabelX()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.lblNDanwi = New DevComponents.DotNetBar.LabelX()
        Me.lblUSu = New DevComponents.DotNetBar.LabelX()
        Me.dtiVal = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.btnIlNo = New DevComponents.DotNetBar.ButtonX()
        Me.txtIlNo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.lblilno = New DevComponents.DotNetBar.LabelX()
        Me.lblUDanwi = New DevComponents.DotNetBar.LabelX()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.btnJejoNo = New DevComponents.DotNetBar.ButtonX()
        Me.txtProductCode = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtJejoNo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.cmbStorage = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.txtProductMyung = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.lblJejono = New DevComponents.DotNetBar.LabelX()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx1.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        CType(Me.dtiYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPrd.SuspendLayout()
        CType(Me.dtiVal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.btnAcceptinfo)
        Me.PanelEx1.Controls.Add(Me.btnSearchCompany)
        Me.PanelEx1.Controls.Add(Me.cmbYangdoGubun)
        Me.PanelEx1.Controls.Add(Me.txtOpDrugCompany)
        Me.PanelEx1.Controls.Add(Me.cmbOpDrugNo)
        Me.PanelEx1.Controls.Add(Me.cmbOpStorage)
        Me.PanelEx1.Controls.Add(Me.LabelX2)
        Me.PanelEx1.Controls.Add(Me.LabelX8)
        Me.PanelEx1.Controls.Add(Me.LabelX10)
        Me.PanelEx1.Controls.Add(Me.LabelX9)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Location = New System.Drawing.Point(218, 65)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(265, 188)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 241
        '
        'btnAcceptinfo
        '
        Me.btnAcceptinfo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnAcceptinfo.Location = New System.Drawing.Point(8, 124)
        Me.btnAcceptinfo.Name = "btnAcceptinfo"
        Me.btnAcceptinfo.Size = New System.Drawing.Size(248, 21)
        Me.btnAcceptinfo.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnAcceptinfo.TabIndex = 229
        Me.btnAcceptinfo.Text = "양수대상목록조회"
        '
        'btnSearchCompany
        '
        Me.btnSearchCompany.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSearchCompany.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnSearchCompany.Location = New System.Drawing.Point(216, 8)
        Me.btnSearchCompany.Name = "btnSearchCompany"
        Me.btnSearchCompany.Size = New System.Drawing.Size(40, 22)
        Me.btnSearchCompany.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSearchCompany.TabIndex = 203
        Me.btnSearchCompany.Text = "조회"
        '
        'cmbYangdoGubun
        '
        Me.cmbYangdoGubun.DisplayMember = "Text"
        Me.cmbYangdoGubun.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbYangdoGubun.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbYangdoGubun.DropDownWidth = 320
        Me.cmbYangdoGubun.FormattingEnabled = True
        Me.cmbYangdoGubun.ItemHeight = 16
        Me.cmbYangdoGubun.Location = New System.Drawing.Point(87, 94)
        Me.cmbYangdoGubun.Name = "cmbYangdoGubun"
        Me.cmbYangdoGubun.Size = New System.Drawing.Size(169, 22)
        Me.cmbYangdoGubun.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbYangdoGubun.TabIndex = 202
        '
        'txtOpDrugCompany
        '
        '
        '
        '
        Me.txtOpDrugCompany.Border.Class = "TextBoxBorder"
        Me.txtOpDrugCompany.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtOpDrugCompany.Location = New System.Drawing.Point(87, 37)
        Me.txtOpDrugCompany.Name = "txtOpDrugCompany"
        Me.txtOpDrugCompany.PreventEnterBeep = True
        Me.txtOpDrugCompany.Size = New System.Drawing.Size(169, 21)
        Me.txtOpDrugCompany.TabIndex = 201
        '
        'cmbOpDrugNo
        '
        Me.cmbOpDrugNo.DisplayMember = "Text"
        Me.cmbOpDrugNo.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbOpDrugNo.DropDownWidth = 160
        Me.cmbOpDrugNo.FormattingEnabled = True
        Me.cmbOpDrugNo.ItemHeight = 16
        Me.cmbOpDrugNo.Location = New System.Drawing.Point(87, 8)
        Me.cmbOpDrugNo.Name = "cmbOpDrugNo"
        Me.cmbOpDrugNo.Size = New System.Drawing.Size(124, 22)
        Me.cmbOpDrugNo.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbOpDrugNo.TabIndex = 0
        '
        'cmbOpStorage
        '
        Me.cmbOpStorage.DisplayMember = "Text"
        Me.cmbOpStorage.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbOpStorage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOpStorage.FormattingEnabled = True
        Me.cmbOpStorage.ItemHeight = 16
        Me.cmbOpStorage.Location = New System.Drawing.Point(87, 65)
        Me.cmbOpStorage.Name = "cmbOpStorage"
        Me.cmbOpStorage.Size = New System.Drawing.Size(169, 22)
        Me.cmbOpStorage.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbOpStorage.TabIndex = 2
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(3, 9)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(86, 21)
        Me.LabelX2.Symbol = Global.Microsoft.VisualBasic.ChrW(61658)
        Me.LabelX2.SymbolSize = 10.0!
        Me.LabelX2.TabIndex = 197
        Me.LabelX2.Text = "상대업체"
        '
        'LabelX8
        '
        Me.LabelX8.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Location = New System.Drawing.Point(4, 66)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(86, 21)
        Me.LabelX8.Symbol = Global.Microsoft.VisualBasic.ChrW(61658)
        Me.LabelX8.SymbolSize = 10.0!
        Me.LabelX8.TabIndex = 198
        Me.LabelX8.Text = "상대저장소"
        '
        'LabelX10
        '
        Me.LabelX10.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Location = New System.Drawing.Point(4, 96)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(86, 21)
        Me.LabelX10.Symbol = Global.Microsoft.VisualBasic.ChrW(61658)
        Me.LabelX10.SymbolSize = 10.0!
        Me.LabelX10.TabIndex = 200
        Me.LabelX10.Text = "양도구분"
        '
        'LabelX9
        '
        Me.LabelX9.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Location = New System.Drawing.Point(4, 38)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(86, 21)
        Me.LabelX9.Symbol = Global.Microsoft.VisualBasic.ChrW(61658)
        Me.LabelX9.SymbolSize = 10.0!
        Me.LabelX9.TabIndex = 199
        Me.LabelX9.Text = "상대업체명"
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx2.Controls.Add(Me.txtMPhone)
        Me.PanelEx2.Controls.Add(Me.txtBogoYmd)
        Me.PanelEx2.Controls.Add(Me.txtBogoName)
        Me.PanelEx2.Controls.Add(Me.dtiYmd)
        Me.PanelEx2.Controls.Add(Me.txtTel)
        Me.PanelEx2.Controls.Add(Me.txtName)
        Me.PanelEx2.Controls.Add(Me.LabelX7)
        Me.PanelEx2.Controls.Add(Me.LabelX19)
        Me.PanelEx2.Controls.Add(Me.LabelX3)
        Me.PanelEx2.Controls.Add(Me.LabelX4)
        Me.PanelEx2.Controls.Add(Me.LabelX5)
        Me.PanelEx2.Controls.Add(Me.LabelX6)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Location = New System.Drawing.Point(12, 65)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(200, 188)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 240
        '
        'txtMPhone
        '
        '
        '
        '
        Me.txtMPhone.Border.Class = "TextBoxBorder"
        Me.txtMPhone.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMPhone.Location = New System.Drawing.Point(76, 153)
        Me.txtMPhone.Name = "txtMPhone"
        Me.txtMPhone.PreventEnterBeep = True
        Me.txtMPhone.Size = New System.Drawing.Size(114, 21)
        Me.txtMPhone.TabIndex = 5
        '
        'txtBogoYmd
        '
        '
        '
        '
        Me.txtBogoYmd.Border.Class = "TextBoxBorder"
        Me.txtBogoYmd.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtBogoYmd.Enabled = False
        Me.txtBogoYmd.Location = New System.Drawing.Point(76, 8)
        Me.txtBogoYmd.Name = "txtBogoYmd"
        Me.txtBogoYmd.PreventEnterBeep = True
        Me.txtBogoYmd.Size = New System.Drawing.Size(114, 21)
        Me.txtBogoYmd.TabIndex = 0
        Me.txtBogoYmd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBogoName
        '
        Me.txtBogoName.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtBogoName.Border.Class = "TextBoxBorder"
        Me.txtBogoName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtBogoName.Location = New System.Drawing.Point(76, 66)
        Me.txtBogoName.Name = "txtBogoName"
        Me.txtBogoName.PreventEnterBeep = True
        Me.txtBogoName.Size = New System.Drawing.Size(114, 21)
        Me.txtBogoName.TabIndex = 2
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
        Me.dtiYmd.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Left
        '
        '
        '
        Me.dtiYmd.IsPopupCalendarOpen = False
        Me.dtiYmd.Location = New System.Drawing.Point(76, 37)
        '
        '
        '
        Me.dtiYmd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiYmd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtiYmd.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtiYmd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiYmd.MonthCalendar.DisplayMonth = New Date(2018, 2, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtiYmd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtiYmd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiYmd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtiYmd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiYmd.MonthCalendar.TodayButtonVisible = True
        Me.dtiYmd.Name = "dtiYmd"
        Me.dtiYmd.Size = New System.Drawing.Size(114, 21)
        Me.dtiYmd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtiYmd.TabIndex = 1
        '
        'txtTel
        '
        '
        '
        '
        Me.txtTel.Border.Class = "TextBoxBorder"
        Me.txtTel.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtTel.Location = New System.Drawing.Point(76, 124)
        Me.txtTel.Name = "txtTel"
        Me.txtTel.PreventEnterBeep = True
        Me.txtTel.Size = New System.Drawing.Size(114, 21)
        Me.txtTel.TabIndex = 4
        '
        'txtName
        '
        '
        '
        '
        Me.txtName.Border.Class = "TextBoxBorder"
        Me.txtName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtName.Location = New System.Drawing.Point(76, 95)
        Me.txtName.Name = "txtName"
        Me.txtName.PreventEnterBeep = True
        Me.txtName.Size = New System.Drawing.Size(114, 21)
        Me.txtName.TabIndex = 3
        '
        'LabelX7
        '
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Location = New System.Drawing.Point(3, 151)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(86, 29)
        Me.LabelX7.Symbol = Global.Microsoft.VisualBasic.ChrW(61658)
        Me.LabelX7.SymbolSize = 10.0!
        Me.LabelX7.TabIndex = 20
        Me.LabelX7.Text = "담당자" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "휴대전화"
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
        Me.LabelX19.Symbol = Global.Microsoft.VisualBasic.ChrW(61658)
        Me.LabelX19.SymbolSize = 10.0!
        Me.LabelX19.TabIndex = 23
        Me.LabelX19.Text = "보고일자"
        '
        'LabelX3
        '
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(3, 37)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(86, 21)
        Me.LabelX3.Symbol = Global.Microsoft.VisualBasic.ChrW(61658)
        Me.LabelX3.SymbolSize = 10.0!
        Me.LabelX3.TabIndex = 1
        Me.LabelX3.Text = "취급일자"
        '
        'LabelX4
        '
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(3, 95)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(72, 21)
        Me.LabelX4.Symbol = Global.Microsoft.VisualBasic.ChrW(61658)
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
        Me.LabelX5.Location = New System.Drawing.Point(3, 120)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(86, 31)
        Me.LabelX5.Symbol = Global.Microsoft.VisualBasic.ChrW(61658)
        Me.LabelX5.SymbolSize = 10.0!
        Me.LabelX5.TabIndex = 16
        Me.LabelX5.Text = "담당자" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "전화번호"
        '
        'LabelX6
        '
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Location = New System.Drawing.Point(3, 66)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(94, 21)
        Me.LabelX6.Symbol = Global.Microsoft.VisualBasic.ChrW(61658)
        Me.LabelX6.SymbolSize = 10.0!
        Me.LabelX6.TabIndex = 19
        Me.LabelX6.Text = "보고자명"
        '
        'txtBigo
        '
        Me.txtBigo.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtBigo.Border.Class = "TextBoxBorder"
        Me.txtBigo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtBigo.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtBigo.Location = New System.Drawing.Point(576, 284)
        Me.txtBigo.Name = "txtBigo"
        Me.txtBigo.PreventEnterBeep = True
        Me.txtBigo.Size = New System.Drawing.Size(223, 21)
        Me.txtBigo.TabIndex = 229
        Me.txtBigo.Visible = False
        '
        'txtUserSeq
        '
        '
        '
        '
        Me.txtUserSeq.Border.Class = "TextBoxBorder"
        Me.txtUserSeq.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtUserSeq.Location = New System.Drawing.Point(958, 38)
        Me.txtUserSeq.MaxLength = 5
        Me.txtUserSeq.Name = "txtUserSeq"
        Me.txtUserSeq.PreventEnterBeep = True
        Me.txtUserSeq.Size = New System.Drawing.Size(50, 21)
        Me.txtUserSeq.TabIndex = 236
        Me.txtUserSeq.TabStop = False
        Me.txtUserSeq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(865, 38)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(96, 21)
        Me.LabelX1.Symbol = Global.Microsoft.VisualBasic.ChrW(61658)
        Me.LabelX1.SymbolSize = 10.0!
        Me.LabelX1.TabIndex = 239
        Me.LabelX1.Text = "보고식별번호"
        '
        'lblSu
        '
        '
        '
        '
        Me.lblSu.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSu.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblSu.ForeColor = System.Drawing.Color.Brown
        Me.lblSu.Location = New System.Drawing.Point(907, 253)
        Me.lblSu.Name = "lblSu"
        Me.lblSu.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSu.Size = New System.Drawing.Size(101, 23)
        Me.lblSu.TabIndex = 238
        Me.lblSu.Text = "수량: 0"
        '
        'chkSendNims
        '
        '
        '
        '
        Me.chkSendNims.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkSendNims.Location = New System.Drawing.Point(759, 38)
        Me.chkSendNims.Name = "chkSendNims"
        Me.chkSendNims.Size = New System.Drawing.Size(91, 21)
        Me.chkSendNims.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkSendNims.TabIndex = 237
        Me.chkSendNims.TabStop = False
        Me.chkSendNims.Text = "Nims미전송"
        Me.chkSendNims.TextColor = System.Drawing.Color.Red
        '
        'pnlTop
        '
        Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlTop.Controls.Add(Me.btnOK)
        Me.pnlTop.Controls.Add(Me.btnClear)
        Me.pnlTop.Controls.Add(Me.btnExit)
        Me.pnlTop.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1016, 32)
        Me.pnlTop.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.pnlTop.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.pnlTop.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.pnlTop.Style.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 235
        Me.pnlTop.Text = "양수보고"
        '
        'btnOK
        '
        Me.btnOK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnOK.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnOK.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnOK.Location = New System.Drawing.Point(758, 0)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnOK.Symbol = Global.Microsoft.VisualBasic.ChrW(61508)
        Me.btnOK.SymbolColor = System.Drawing.Color.Green
        Me.btnOK.SymbolSize = 15.0!
        Me.btnOK.TabIndex = 83
        Me.btnOK.Text = "보고완료"
        Me.btnOK.TextColor = System.Drawing.Color.Green
        '
        'btnClear
        '
        Me.btnClear.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnClear.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnClear.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClear.Location = New System.Drawing.Point(846, 0)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(85, 32)
        Me.btnClear.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnClear.Symbol = Global.Microsoft.VisualBasic.ChrW(61462)
        Me.btnClear.SymbolSize = 15.0!
        Me.btnClear.TabIndex = 82
        Me.btnClear.Text = "초기화"
        '
        'btnExit
        '
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExit.Location = New System.Drawing.Point(931, 0)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 32)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnExit.Symbol = Global.Microsoft.VisualBasic.ChrW(61457)
        Me.btnExit.SymbolColor = System.Drawing.Color.Red
        Me.btnExit.SymbolSize = 15.0!
        Me.btnExit.TabIndex = 64
        Me.btnExit.Text = "종료(&X)"
        '
        'lblBigo
        '
        Me.lblBigo.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblBigo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblBigo.FontBold = True
        Me.lblBigo.Location = New System.Drawing.Point(481, 284)
        Me.lblBigo.Name = "lblBigo"
        Me.lblBigo.Size = New System.Drawing.Size(89, 21)
        Me.lblBigo.TabIndex = 234
        Me.lblBigo.Text = "변경사유(필수)"
        Me.lblBigo.Visible = False
        '
        'btnReplace
        '
        Me.btnReplace.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnReplace.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnReplace.Location = New System.Drawing.Point(805, 282)
        Me.btnReplace.Name = "btnReplace"
        Me.btnReplace.Size = New System.Drawing.Size(109, 23)
        Me.btnReplace.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnReplace.TabIndex = 230
        Me.btnReplace.Text = "수정"
        '
        'sprList
        '
        Me.sprList.AccessibleDescription = "sprList, Sheet1, Row 0, Column 0, "
        Me.sprList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprList.FocusRenderer = FlatFocusIndicatorRenderer1
        Me.sprList.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprList.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.sprList.HorizontalScrollBar.TabIndex = 245
        Me.sprList.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprList.Location = New System.Drawing.Point(23, 311)
        Me.sprList.Name = "sprList"
        NamedStyle1.BackColor = System.Drawing.Color.White
        NamedStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle1.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle1.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle1.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle1.VisualStyles = FarPoint.Win.VisualStyles.Off
        NamedStyle2.BackColor = System.Drawing.Color.White
        FilterBarCellType1.FormatString = ""
        NamedStyle2.CellType = FilterBarCellType1
        NamedStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle2.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle2.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle2.Renderer = FilterBarCellType1
        NamedStyle2.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle2.VisualStyles = FarPoint.Win.VisualStyles.Off
        NamedStyle3.BackColor = System.Drawing.Color.White
        NamedStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle3.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle3.NoteIndicatorColor = System.Drawing.Color.Red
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
        NamedStyle6.Renderer = FlatCornerHeaderRenderer1
        NamedStyle6.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NamedStyle6.VisualStyles = FarPoint.Win.VisualStyles.Off
        NamedStyle7.BackColor = System.Drawing.Color.White
        NamedStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        NamedStyle7.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle7.NoteIndicatorColor = System.Drawing.Color.Red
        NamedStyle7.Renderer = FlatCornerFooterRenderer1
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
        Me.sprList.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {NamedStyle1, NamedStyle2, NamedStyle3, NamedStyle4, NamedStyle5, NamedStyle6, NamedStyle7, NamedStyle8})
        Me.sprList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprList_Sheet1})
        Me.sprList.Size = New System.Drawing.Size(985, 253)
        SpreadSkin1.ColumnFooterDefaultStyle = NamedStyle4
        SpreadSkin1.ColumnHeaderDefaultStyle = NamedStyle1
        SpreadSkin1.CornerDefaultStyle = NamedStyle6
        SpreadSkin1.CornerFooterDefaultStyle = NamedStyle7
        SpreadSkin1.DefaultStyle = NamedStyle8
        SpreadSkin1.FilterBarDefaultStyle = NamedStyle2
        SpreadSkin1.FilterBarHeaderDefaultStyle = NamedStyle3
        SpreadSkin1.FocusRenderer = FlatFocusIndicatorRenderer1
        FlatInterfaceRenderer1.ArrowColorDisabled = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(87, Byte), Integer))
        FlatInterfaceRenderer1.ArrowColorEnabled = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatInterfaceRenderer1.SplitBarBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        SpreadSkin1.InterfaceRenderer = FlatInterfaceRenderer1
        SpreadSkin1.Name = "CustomSkin2"
        SpreadSkin1.RowHeaderDefaultStyle = NamedStyle5
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        SpreadSkin1.ScrollBarRenderer = FlatScrollBarRenderer2
        SpreadSkin1.SelectionRenderer = New FarPoint.Win.Spread.GradientSelectionRenderer(System.Drawing.Color.Transparent, System.Drawing.Color.Transparent, System.Drawing.Drawing2D.LinearGradientMode.Vertical, 30)
        StatusBarSkin1.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(70, Byte), Integer))
        StatusBarSkin1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        StatusBarSkin1.ForeColor = System.Drawing.Color.White
        StatusBarSkin1.Name = "Office2016White"
        StatusBarSkin1.ZoomButtonHoverColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(103, Byte), Integer))
        StatusBarSkin1.ZoomSliderColor = System.Drawing.Color.White
        StatusBarSkin1.ZoomSliderHoverColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(103, Byte), Integer))
        StatusBarSkin1.ZoomSliderTrackColor = System.Drawing.Color.White
        SpreadSkin1.StatusBarSkin = StatusBarSkin1
        Me.sprList.Skin = SpreadSkin1
        Me.sprList.TabIndex = 233
        Me.sprList.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprList.VerticalScrollBar.Renderer = FlatScrollBarRenderer3
        Me.sprList.VerticalScrollBar.TabIndex = 246
        '
        'sprList_Sheet1
        '
        Me.sprList_Sheet1.Reset()
        Me.sprList_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprList_Sheet1.ColumnCount = 8
        Me.sprList_Sheet1.RowCount = 1
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "제품명"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "제품코드"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "저장소"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "제조번호"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "일련번호"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "유효기한"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "최소유통단위" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "구입수량"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "낱개단위" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "구입수량"
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.ColumnHeader.Rows.Get(0).Height = 31.0!
        Me.sprList_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(0).Label = "제품명"
        Me.sprList_Sheet1.Columns.Get(0).Locked = True
        Me.sprList_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(0).Width = 250.0!
        Me.sprList_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(1).Label = "제품코드"
        Me.sprList_Sheet1.Columns.Get(1).Locked = True
        Me.sprList_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(1).Width = 103.0!
        Me.sprList_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(2).Label = "저장소"
        Me.sprList_Sheet1.Columns.Get(2).Locked = True
        Me.sprList_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(2).Width = 120.0!
        Me.sprList_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(3).Label = "제조번호"
        Me.sprList_Sheet1.Columns.Get(3).Locked = True
        Me.sprList_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(3).Width = 90.0!
        Me.sprList_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(4).Label = "일련번호"
        Me.sprList_Sheet1.Columns.Get(4).Locked = True
        Me.sprList_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(4).Width = 90.0!
        Me.sprList_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(5).Label = "유효기한"
        Me.sprList_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(5).Width = 75.0!
        Me.sprList_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(6).Label = "최소유통단위" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "구입수량"
        Me.sprList_Sheet1.Columns.Get(6).Locked = True
        Me.sprList_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(6).Width = 100.0!
        Me.sprList_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(7).Label = "낱개단위" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "구입수량"
        Me.sprList_Sheet1.Columns.Get(7).Locked = True
        Me.sprList_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(7).Width = 100.0!
        Me.sprList_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.FilterBar.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprList_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprList_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.FilterBarHeaderStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprList_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprList_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.RowMode
        Me.sprList_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprList_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.RowHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprList_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprList_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprList_Sheet1.SheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprList_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprList_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'btnListDel
        '
        Me.btnListDel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnListDel.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnListDel.Location = New System.Drawing.Point(967, 282)
        Me.btnListDel.Name = "btnListDel"
        Me.btnListDel.Size = New System.Drawing.Size(41, 23)
        Me.btnListDel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnListDel.TabIndex = 232
        Me.btnListDel.Text = "삭제"
        '
        'btnListAdd
        '
        Me.btnListAdd.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnListAdd.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnListAdd.Location = New System.Drawing.Point(920, 282)
        Me.btnListAdd.Name = "btnListAdd"
        Me.btnListAdd.Size = New System.Drawing.Size(41, 23)
        Me.btnListAdd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnListAdd.TabIndex = 231
        Me.btnListAdd.Text = "추가"
        '
        'pnlPrd
        '
        Me.pnlPrd.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlPrd.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlPrd.Controls.Add(Me.txtPrdUSu)
        Me.pnlPrd.Controls.Add(Me.txtUSu)
        Me.pnlPrd.Controls.Add(Me.txtNSu)
        Me.pnlPrd.Controls.Add(Me.txtPrdNSu)
        Me.pnlPrd.Controls.Add(Me.txtSpecial)
        Me.pnlPrd.Controls.Add(Me.LabelX12)
        Me.pnlPrd.Controls.Add(Me.txtBarcode)
        Me.pnlPrd.Controls.Add(Me.btnSearchProduct)
        Me.pnlPrd.Controls.Add(Me.lblBarcode)
        Me.pnlPrd.Controls.Add(Me.lblProductCode)
        Me.pnlPrd.Controls.Add(Me.btnBarcode)
        Me.pnlPrd.Controls.Add(Me.lblPrdNDanwi)
        Me.pnlPrd.Controls.Add(Me.lblValidity)
        Me.pnlPrd.Controls.Add(Me.lblPrdUDanwi)
        Me.pnlPrd.Controls.Add(Me.LabelX17)
        Me.pnlPrd.Controls.Add(Me.lblNDanwi)
        Me.pnlPrd.Controls.Add(Me.lblUSu)
        Me.pnlPrd.Controls.Add(Me.dtiVal)
        Me.pnlPrd.Controls.Add(Me.btnIlNo)
        Me.pnlPrd.Controls.Add(Me.txtIlNo)
        Me.pnlPrd.Controls.Add(Me.lblilno)
        Me.pnlPrd.Controls.Add(Me.lblUDanwi)
        Me.pnlPrd.Controls.Add(Me.LabelX23)
        Me.pnlPrd.Controls.Add(Me.btnJejoNo)
        Me.pnlPrd.Controls.Add(Me.txtProductCode)
        Me.pnlPrd.Controls.Add(Me.txtJejoNo)
        Me.pnlPrd.Controls.Add(Me.cmbStorage)
        Me.pnlPrd.Controls.Add(Me.txtProductMyung)
        Me.pnlPrd.Controls.Add(Me.lblJejono)
        Me.pnlPrd.Controls.Add(Me.LabelX21)
        Me.pnlPrd.Controls.Add(Me.LabelX22)
        Me.pnlPrd.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlPrd.Enabled = False
        Me.pnlPrd.Location = New System.Drawing.Point(489, 65)
        Me.pnlPrd.Name = "pnlPrd"
        Me.pnlPrd.Size = New System.Drawing.Size(519, 188)
        Me.pnlPrd.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlPrd.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.pnlPrd.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlPrd.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlPrd.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlPrd.Style.GradientAngle = 90
        Me.pnlPrd.TabIndex = 257
        '
        'txtPrdUSu
        '
        Me.txtPrdUSu.BackColor = System.Drawing.Color.LightGray
        '
        '
        '
        Me.txtPrdUSu.Border.Class = "TextBoxBorder"
        Me.txtPrdUSu.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPrdUSu.Location = New System.Drawing.Point(390, 66)
        Me.txtPrdUSu.Name = "txtPrdUSu"
        Me.txtPrdUSu.PreventEnterBeep = True
        Me.txtPrdUSu.ReadOnly = True
        Me.txtPrdUSu.Size = New System.Drawing.Size(56, 21)
        Me.txtPrdUSu.TabIndex = 47
        Me.txtPrdUSu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtUSu
        '
        '
        '
        '
        Me.txtUSu.Border.Class = "TextBoxBorder"
        Me.txtUSu.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtUSu.Location = New System.Drawing.Point(390, 124)
        Me.txtUSu.Name = "txtUSu"
        Me.txtUSu.PreventEnterBeep = True
        Me.txtUSu.Size = New System.Drawing.Size(56, 21)
        Me.txtUSu.TabIndex = 15
        Me.txtUSu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNSu
        '
        '
        '
        '
        Me.txtNSu.Border.Class = "TextBoxBorder"
        Me.txtNSu.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtNSu.Location = New System.Drawing.Point(390, 153)
        Me.txtNSu.Name = "txtNSu"
        Me.txtNSu.PreventEnterBeep = True
        Me.txtNSu.Size = New System.Drawing.Size(56, 21)
        Me.txtNSu.TabIndex = 16
        Me.txtNSu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPrdNSu
        '
        Me.txtPrdNSu.BackColor = System.Drawing.Color.LightGray
        '
        '
        '
        Me.txtPrdNSu.Border.Class = "TextBoxBorder"
        Me.txtPrdNSu.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPrdNSu.Location = New System.Drawing.Point(390, 95)
        Me.txtPrdNSu.Name = "txtPrdNSu"
        Me.txtPrdNSu.PreventEnterBeep = True
        Me.txtPrdNSu.ReadOnly = True
        Me.txtPrdNSu.Size = New System.Drawing.Size(56, 21)
        Me.txtPrdNSu.TabIndex = 57
        Me.txtPrdNSu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSpecial
        '
        Me.txtSpecial.BackColor = System.Drawing.Color.LightGray
        '
        '
        '
        Me.txtSpecial.Border.Class = "TextBoxBorder"
        Me.txtSpecial.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSpecial.Location = New System.Drawing.Point(390, 8)
        Me.txtSpecial.Name = "txtSpecial"
        Me.txtSpecial.PreventEnterBeep = True
        Me.txtSpecial.ReadOnly = True
        Me.txtSpecial.Size = New System.Drawing.Size(124, 21)
        Me.txtSpecial.TabIndex = 54
        '
        'LabelX12
        '
        Me.LabelX12.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Location = New System.Drawing.Point(270, 8)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(133, 21)
        Me.LabelX12.Symbol = Global.Microsoft.VisualBasic.ChrW(61658)
        Me.LabelX12.SymbolSize = 10.0!
        Me.LabelX12.TabIndex = 67
        Me.LabelX12.Text = "중점/일반 구분"
        '
        'txtBarcode
        '
        '
        '
        '
        Me.txtBarcode.Border.Class = "TextBoxBorder"
        Me.txtBarcode.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtBarcode.Location = New System.Drawing.Point(106, 8)
        Me.txtBarcode.Name = "txtBarcode"
        Me.txtBarcode.PreventEnterBeep = True
        Me.txtBarcode.Size = New System.Drawing.Size(114, 21)
        Me.txtBarcode.TabIndex = 5
        '
        'btnSearchProduct
        '
        Me.btnSearchProduct.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSearchProduct.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnSearchProduct.Location = New System.Drawing.Point(224, 37)
        Me.btnSearchProduct.Name = "btnSearchProduct"
        Me.btnSearchProduct.Size = New System.Drawing.Size(40, 21)
        Me.btnSearchProduct.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSearchProduct.TabIndex = 8
        Me.btnSearchProduct.Text = "조회"
        '
        'lblBarcode
        '
        Me.lblBarcode.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblBarcode.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblBarcode.Location = New System.Drawing.Point(6, 8)
        Me.lblBarcode.Name = "lblBarcode"
        Me.lblBarcode.Size = New System.Drawing.Size(103, 21)
        Me.lblBarcode.Symbol = Global.Microsoft.VisualBasic.ChrW(61658)
        Me.lblBarcode.SymbolSize = 10.0!
        Me.lblBarcode.TabIndex = 41
        Me.lblBarcode.Text = "Barcode/RFID"
        '
        'lblProductCode
        '
        Me.lblProductCode.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblProductCode.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblProductCode.Location = New System.Drawing.Point(6, 37)
        Me.lblProductCode.Name = "lblProductCode"
        Me.lblProductCode.Size = New System.Drawing.Size(86, 21)
        Me.lblProductCode.Symbol = Global.Microsoft.VisualBasic.ChrW(61658)
        Me.lblProductCode.SymbolSize = 10.0!
        Me.lblProductCode.TabIndex = 31
        Me.lblProductCode.Text = "제품코드"
        '
        'btnBarcode
        '
        Me.btnBarcode.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnBarcode.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.btnBarcode.Location = New System.Drawing.Point(224, 5)
        Me.btnBarcode.Name = "btnBarcode"
        Me.btnBarcode.Size = New System.Drawing.Size(40, 27)
        Me.btnBarcode.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnBarcode.Symbol = Global.Microsoft.VisualBasic.ChrW(61481)
        Me.btnBarcode.SymbolSize = 15.0!
        Me.btnBarcode.TabIndex = 6
        Me.btnBarcode.Tag = ""
        '
        'lblPrdNDanwi
        '
        Me.lblPrdNDanwi.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblPrdNDanwi.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblPrdNDanwi.Location = New System.Drawing.Point(452, 91)
        Me.lblPrdNDanwi.Name = "lblPrdNDanwi"
        Me.lblPrdNDanwi.Size = New System.Drawing.Size(74, 21)
        Me.lblPrdNDanwi.TabIndex = 61
        Me.lblPrdNDanwi.Text = "앰플"
        Me.lblPrdNDanwi.WordWrap = True
        '
        'lblValidity
        '
        Me.lblValidity.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblValidity.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblValidity.Location = New System.Drawing.Point(6, 153)
        Me.lblValidity.Name = "lblValidity"
        Me.lblValidity.Size = New System.Drawing.Size(97, 21)
        Me.lblValidity.Symbol = Global.Microsoft.VisualBasic.ChrW(61658)
        Me.lblValidity.SymbolSize = 10.0!
        Me.lblValidity.TabIndex = 43
        Me.lblValidity.Text = "유효기한"
        '
        'lblPrdUDanwi
        '
        Me.lblPrdUDanwi.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblPrdUDanwi.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblPrdUDanwi.Location = New System.Drawing.Point(452, 64)
        Me.lblPrdUDanwi.Name = "lblPrdUDanwi"
        Me.lblPrdUDanwi.Size = New System.Drawing.Size(74, 21)
        Me.lblPrdUDanwi.TabIndex = 60
        Me.lblPrdUDanwi.Text = "병"
        Me.lblPrdUDanwi.WordWrap = True
        '
        'LabelX17
        '
        Me.LabelX17.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Location = New System.Drawing.Point(270, 66)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(133, 21)
        Me.LabelX17.Symbol = Global.Microsoft.VisualBasic.ChrW(61658)
        Me.LabelX17.SymbolSize = 10.0!
        Me.LabelX17.TabIndex = 44
        Me.LabelX17.Text = "제품최소유통단위"
        '
        'lblNDanwi
        '
        Me.lblNDanwi.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblNDanwi.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNDanwi.Location = New System.Drawing.Point(452, 153)
        Me.lblNDanwi.Name = "lblNDanwi"
        Me.lblNDanwi.Size = New System.Drawing.Size(74, 21)
        Me.lblNDanwi.TabIndex = 59
        Me.lblNDanwi.Text = "앰플"
        Me.lblNDanwi.WordWrap = True
        '
        'lblUSu
        '
        Me.lblUSu.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblUSu.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblUSu.Location = New System.Drawing.Point(270, 122)
        Me.lblUSu.Name = "lblUSu"
        Me.lblUSu.Size = New System.Drawing.Size(133, 31)
        Me.lblUSu.Symbol = Global.Microsoft.VisualBasic.ChrW(61658)
        Me.lblUSu.SymbolSize = 10.0!
        Me.lblUSu.TabIndex = 45
        Me.lblUSu.Text = "최소유통단위" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "구입수량"
        Me.lblUSu.WordWrap = True
        '
        'dtiVal
        '
        '
        '
        '
        Me.dtiVal.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtiVal.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiVal.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtiVal.ButtonDropDown.Visible = True
        Me.dtiVal.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Left
        '
        '
        '
        Me.dtiVal.IsPopupCalendarOpen = False
        Me.dtiVal.Location = New System.Drawing.Point(106, 153)
        '
        '
        '
        Me.dtiVal.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiVal.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtiVal.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtiVal.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtiVal.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiVal.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtiVal.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtiVal.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.dtiVal.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtiVal.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiVal.MonthCalendar.DisplayMonth = New Date(2018, 2, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtiVal.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtiVal.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiVal.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtiVal.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiVal.MonthCalendar.TodayButtonVisible = True
        Me.dtiVal.Name = "dtiVal"
        Me.dtiVal.Size = New System.Drawing.Size(114, 21)
        Me.dtiVal.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtiVal.TabIndex = 14
        '
        'btnIlNo
        '
        Me.btnIlNo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnIlNo.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnIlNo.Location = New System.Drawing.Point(224, 96)
        Me.btnIlNo.Name = "btnIlNo"
        Me.btnIlNo.Size = New System.Drawing.Size(40, 21)
        Me.btnIlNo.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnIlNo.TabIndex = 12
        Me.btnIlNo.Text = "조회"
        '
        'txtIlNo
        '
        Me.txtIlNo.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtIlNo.Border.Class = "TextBoxBorder"
        Me.txtIlNo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtIlNo.Location = New System.Drawing.Point(106, 96)
        Me.txtIlNo.Name = "txtIlNo"
        Me.txtIlNo.PreventEnterBeep = True
        Me.txtIlNo.Size = New System.Drawing.Size(114, 21)
        Me.txtIlNo.TabIndex = 11
        '
        'lblilno
        '
        Me.lblilno.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblilno.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblilno.Location = New System.Drawing.Point(6, 96)
        Me.lblilno.Name = "lblilno"
        Me.lblilno.Size = New System.Drawing.Size(86, 21)
        Me.lblilno.Symbol = Global.Microsoft.VisualBasic.ChrW(61658)
        Me.lblilno.SymbolSize = 10.0!
        Me.lblilno.TabIndex = 38
        Me.lblilno.Text = "일련번호"
        '
        'lblUDanwi
        '
        Me.lblUDanwi.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblUDanwi.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblUDanwi.Location = New System.Drawing.Point(452, 124)
        Me.lblUDanwi.Name = "lblUDanwi"
        Me.lblUDanwi.Size = New System.Drawing.Size(74, 21)
        Me.lblUDanwi.TabIndex = 49
        Me.lblUDanwi.Text = "병"
        Me.lblUDanwi.WordWrap = True
        '
        'LabelX23
        '
        Me.LabelX23.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Location = New System.Drawing.Point(270, 153)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(133, 21)
        Me.LabelX23.Symbol = Global.Microsoft.VisualBasic.ChrW(61658)
        Me.LabelX23.SymbolSize = 10.0!
        Me.LabelX23.TabIndex = 53
        Me.LabelX23.Text = "낱개단위구입수량"
        '
        'btnJejoNo
        '
        Me.btnJejoNo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnJejoNo.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnJejoNo.Location = New System.Drawing.Point(224, 66)
        Me.btnJejoNo.Name = "btnJejoNo"
        Me.btnJejoNo.Size = New System.Drawing.Size(40, 21)
        Me.btnJejoNo.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnJejoNo.TabIndex = 10
        Me.btnJejoNo.Text = "조회"
        '
        'txtProductCode
        '
        Me.txtProductCode.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtProductCode.Border.Class = "TextBoxBorder"
        Me.txtProductCode.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtProductCode.Location = New System.Drawing.Point(106, 37)
        Me.txtProductCode.Name = "txtProductCode"
        Me.txtProductCode.PreventEnterBeep = True
        Me.txtProductCode.Size = New System.Drawing.Size(114, 21)
        Me.txtProductCode.TabIndex = 7
        '
        'txtJejoNo
        '
        Me.txtJejoNo.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtJejoNo.Border.Class = "TextBoxBorder"
        Me.txtJejoNo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtJejoNo.Location = New System.Drawing.Point(106, 66)
        Me.txtJejoNo.Name = "txtJejoNo"
        Me.txtJejoNo.PreventEnterBeep = True
        Me.txtJejoNo.Size = New System.Drawing.Size(114, 21)
        Me.txtJejoNo.TabIndex = 9
        '
        'cmbStorage
        '
        Me.cmbStorage.DisplayMember = "Text"
        Me.cmbStorage.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbStorage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStorage.FormattingEnabled = True
        Me.cmbStorage.ItemHeight = 16
        Me.cmbStorage.Location = New System.Drawing.Point(106, 124)
        Me.cmbStorage.Name = "cmbStorage"
        Me.cmbStorage.Size = New System.Drawing.Size(158, 22)
        Me.cmbStorage.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbStorage.TabIndex = 13
        '
        'txtProductMyung
        '
        Me.txtProductMyung.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtProductMyung.Border.Class = "TextBoxBorder"
        Me.txtProductMyung.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtProductMyung.Location = New System.Drawing.Point(270, 37)
        Me.txtProductMyung.Name = "txtProductMyung"
        Me.txtProductMyung.PreventEnterBeep = True
        Me.txtProductMyung.Size = New System.Drawing.Size(244, 21)
        Me.txtProductMyung.TabIndex = 34
        '
        'lblJejono
        '
        Me.lblJejono.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblJejono.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblJejono.Location = New System.Drawing.Point(6, 66)
        Me.lblJejono.Name = "lblJejono"
        Me.lblJejono.Size = New System.Drawing.Size(86, 21)
        Me.lblJejono.Symbol = Global.Microsoft.VisualBasic.ChrW(61658)
        Me.lblJejono.SymbolSize = 10.0!
        Me.lblJejono.TabIndex = 35
        Me.lblJejono.Text = "제조번호"
        '
        'LabelX21
        '
        Me.LabelX21.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.Location = New System.Drawing.Point(6, 124)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(117, 21)
        Me.LabelX21.Symbol = Global.Microsoft.VisualBasic.ChrW(61658)
        Me.LabelX21.SymbolSize = 10.0!
        Me.LabelX21.TabIndex = 51
        Me.LabelX21.Text = "저장소"
        '
        'LabelX22
        '
        Me.LabelX22.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.Location = New System.Drawing.Point(270, 95)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(133, 21)
        Me.LabelX22.Symbol = Global.Microsoft.VisualBasic.ChrW(61658)
        Me.LabelX22.SymbolSize = 10.0!
        Me.LabelX22.TabIndex = 52
        Me.LabelX22.Text = "제품 낱개단위"
        '
        'frmYangSuBogo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1016, 570)
        Me.Controls.Add(Me.pnlPrd)
        Me.Controls.Add(Me.PanelEx1)
        Me.Controls.Add(Me.PanelEx2)
        Me.Controls.Add(Me.txtBigo)
        Me.Controls.Add(Me.txtUserSeq)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.lblSu)
        Me.Controls.Add(Me.chkSendNims)
        Me.Controls.Add(Me.pnlTop)
        Me.Controls.Add(Me.lblBigo)
        Me.Controls.Add(Me.btnReplace)
        Me.Controls.Add(Me.sprList)
        Me.Controls.Add(Me.btnListDel)
        Me.Controls.Add(Me.btnListAdd)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmYangSuBogo"
        Me.Text = "양수보고"
        Me.PanelEx1.ResumeLayout(False)
        Me.PanelEx2.ResumeLayout(False)
        CType(Me.dtiYmd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPrd.ResumeLayout(False)
        CType(Me.dtiVal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnAcceptinfo As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnSearchCompany As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmbYangdoGubun As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents txtOpDrugCompany As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents cmbOpDrugNo As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents cmbOpStorage As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents txtMPhone As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtBogoYmd As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents dtiYmd As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents txtName As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtTel As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtBogoName As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtBigo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtUserSeq As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblSu As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkSendNims As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents pnlTop As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnOK As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnClear As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents lblBigo As DevComponents.DotNetBar.LabelX
    Friend WithEvents btnReplace As DevComponents.DotNetBar.ButtonX
    Friend WithEvents sprList As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprList_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents btnListDel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnListAdd As DevComponents.DotNetBar.ButtonX
    Friend WithEvents pnlPrd As DevComponents.DotNetBar.PanelEx
    Friend WithEvents txtPrdUSu As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtUSu As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtNSu As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtPrdNSu As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtSpecial As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtBarcode As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents btnSearchProduct As DevComponents.DotNetBar.ButtonX
    Friend WithEvents lblBarcode As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblProductCode As DevComponents.DotNetBar.LabelX
    Friend WithEvents btnBarcode As DevComponents.DotNetBar.ButtonX
    Friend WithEvents lblPrdNDanwi As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblValidity As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblPrdUDanwi As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblNDanwi As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblUSu As DevComponents.DotNetBar.LabelX
    Friend WithEvents dtiVal As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents btnIlNo As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtIlNo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents lblilno As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblUDanwi As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX23 As DevComponents.DotNetBar.LabelX
    Friend WithEvents btnJejoNo As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtProductCode As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtJejoNo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents cmbStorage As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents txtProductMyung As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents lblJejono As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX21 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
End Class
