Partial Class frmJoje_Main
    Inherits DevComponents.DotNetBar.OfficeForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJoje_Main))
        Dim COMPLEXBORDER3 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.DashDotDotDash, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), False, False)
        Dim NumberCellType1 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType2 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType3 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType4 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType5 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType6 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim NumberCellType7 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Me.sprBogoList_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        CType(Me.sprBogoList_Sheet1.ColumnFooter.Columns.Default, FarPoint.Win.Spread.Column).VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        CType(Me.sprBogoList_Sheet1.ColumnFooter.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).BackColor = System.Drawing.Color.Empty
        CType(Me.sprBogoList_Sheet1.ColumnFooter.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).ForeColor = System.Drawing.Color.Empty
        Me.sprBogoList_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        CType(Me.sprBogoList_Sheet1.ColumnFooter.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).Locked = False
        Me.sprBogoList_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprBogoList_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprBogoList_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        CType(Me.sprBogoList_Sheet1.ColumnFooter.Rows.Default, FarPoint.Win.Spread.Row).VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        CType(Me.sprBogoList_Sheet1.ColumnFooterSheetCornerStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).BackColor = System.Drawing.Color.Empty
        CType(Me.sprBogoList_Sheet1.ColumnFooterSheetCornerStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).ForeColor = System.Drawing.Color.Empty
        Me.sprBogoList_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        CType(Me.sprBogoList_Sheet1.ColumnFooterSheetCornerStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).Locked = False
        Me.sprBogoList_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprBogoList_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprBogoList_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprBogoList_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "제품명"
        Me.sprBogoList_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "제품코드"
        Me.sprBogoList_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "저장소"
        Me.sprBogoList_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "제조번호"
        Me.sprBogoList_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "일련번호"
        Me.sprBogoList_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "1회" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "투여량"
        Me.sprBogoList_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "일투"
        Me.sprBogoList_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "D"
        Me.sprBogoList_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "총투"
        Me.sprBogoList_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "총처방량"
        Me.sprBogoList_Sheet1.ColumnHeader.Cells.Get(0, 10).Value = "사용량"
        Me.sprBogoList_Sheet1.ColumnHeader.Cells.Get(0, 11).Value = "사용후" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "폐기량"
        Me.sprBogoList_Sheet1.ColumnHeader.Cells.Get(0, 12).Value = "투약수량"
        Me.sprBogoList_Sheet1.ColumnHeader.Cells.Get(0, 13).Value = "보고전" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "재고량"
        Me.sprBogoList_Sheet1.ColumnHeader.Cells.Get(0, 14).Value = "보고후" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "재고량"
        CType(Me.sprBogoList_Sheet1.ColumnHeader.Columns.Default, FarPoint.Win.Spread.Column).VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        CType(Me.sprBogoList_Sheet1.ColumnHeader.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).BackColor = System.Drawing.Color.Empty
        CType(Me.sprBogoList_Sheet1.ColumnHeader.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).ForeColor = System.Drawing.Color.Empty
        Me.sprBogoList_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        CType(Me.sprBogoList_Sheet1.ColumnHeader.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).Locked = False
        Me.sprBogoList_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprBogoList_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprBogoList_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        CType(Me.sprBogoList_Sheet1.ColumnHeader.Rows.Default, FarPoint.Win.Spread.Row).VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprBogoList_Sheet1.ColumnHeader.Rows.Get(0).Height = 31.0!
        Me.sprBogoList_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprBogoList_Sheet1.Columns.Get(0).Label = "제품명"
        Me.sprBogoList_Sheet1.Columns.Get(0).Locked = True
        Me.sprBogoList_Sheet1.Columns.Get(0).Tag = "제품명"
        Me.sprBogoList_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprBogoList_Sheet1.Columns.Get(0).Width = 260.0!
        Me.sprBogoList_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprBogoList_Sheet1.Columns.Get(1).Label = "제품코드"
        Me.sprBogoList_Sheet1.Columns.Get(1).Locked = True
        Me.sprBogoList_Sheet1.Columns.Get(1).Tag = "제품코드"
        Me.sprBogoList_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprBogoList_Sheet1.Columns.Get(1).Width = 100.0!
        Me.sprBogoList_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprBogoList_Sheet1.Columns.Get(2).Label = "저장소"
        Me.sprBogoList_Sheet1.Columns.Get(2).Locked = True
        Me.sprBogoList_Sheet1.Columns.Get(2).Tag = "저장소"
        Me.sprBogoList_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprBogoList_Sheet1.Columns.Get(2).Width = 100.0!
        Me.sprBogoList_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprBogoList_Sheet1.Columns.Get(3).Label = "제조번호"
        Me.sprBogoList_Sheet1.Columns.Get(3).Locked = True
        Me.sprBogoList_Sheet1.Columns.Get(3).Tag = "제조번호"
        Me.sprBogoList_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprBogoList_Sheet1.Columns.Get(3).Width = 100.0!
        Me.sprBogoList_Sheet1.Columns.Get(4).Border = COMPLEXBORDER3
        Me.sprBogoList_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprBogoList_Sheet1.Columns.Get(4).Label = "일련번호"
        Me.sprBogoList_Sheet1.Columns.Get(4).Locked = True
        Me.sprBogoList_Sheet1.Columns.Get(4).Tag = "일련번호"
        Me.sprBogoList_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprBogoList_Sheet1.Columns.Get(4).Width = 100.0!
        Me.sprBogoList_Sheet1.Columns.Get(5).BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.sprBogoList_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprBogoList_Sheet1.Columns.Get(5).Label = "1회" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "투여량"
        Me.sprBogoList_Sheet1.Columns.Get(5).Locked = True
        Me.sprBogoList_Sheet1.Columns.Get(5).Tag = "1회투여량"
        Me.sprBogoList_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprBogoList_Sheet1.Columns.Get(5).Width = 55.0!
        Me.sprBogoList_Sheet1.Columns.Get(6).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        NumberCellType1.DecimalPlaces = 4
        NumberCellType1.MaximumValue = 99.0R
        NumberCellType1.MinimumValue = 0.0R
        Me.sprBogoList_Sheet1.Columns.Get(6).CellType = NumberCellType1
        Me.sprBogoList_Sheet1.Columns.Get(6).Label = "일투"
        Me.sprBogoList_Sheet1.Columns.Get(6).Locked = False
        Me.sprBogoList_Sheet1.Columns.Get(6).Tag = "일투"
        Me.sprBogoList_Sheet1.Columns.Get(7).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        NumberCellType2.DecimalPlaces = 0
        NumberCellType2.MaximumValue = 99.0R
        NumberCellType2.MinimumValue = 1.0R
        Me.sprBogoList_Sheet1.Columns.Get(7).CellType = NumberCellType2
        Me.sprBogoList_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprBogoList_Sheet1.Columns.Get(7).Label = "D"
        Me.sprBogoList_Sheet1.Columns.Get(7).Locked = False
        Me.sprBogoList_Sheet1.Columns.Get(7).Tag = "D"
        Me.sprBogoList_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprBogoList_Sheet1.Columns.Get(7).Width = 50.0!
        Me.sprBogoList_Sheet1.Columns.Get(8).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        NumberCellType3.DecimalPlaces = 0
        NumberCellType3.MaximumValue = 99.0R
        NumberCellType3.MinimumValue = 1.0R
        Me.sprBogoList_Sheet1.Columns.Get(8).CellType = NumberCellType3
        Me.sprBogoList_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprBogoList_Sheet1.Columns.Get(8).Label = "총투"
        Me.sprBogoList_Sheet1.Columns.Get(8).Locked = False
        Me.sprBogoList_Sheet1.Columns.Get(8).Tag = "총투"
        Me.sprBogoList_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprBogoList_Sheet1.Columns.Get(8).Width = 44.0!
        Me.sprBogoList_Sheet1.Columns.Get(9).BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.sprBogoList_Sheet1.Columns.Get(9).Border = COMPLEXBORDER3
        Me.sprBogoList_Sheet1.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprBogoList_Sheet1.Columns.Get(9).Label = "총처방량"
        Me.sprBogoList_Sheet1.Columns.Get(9).Locked = True
        Me.sprBogoList_Sheet1.Columns.Get(9).Tag = "총처방량"
        Me.sprBogoList_Sheet1.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprBogoList_Sheet1.Columns.Get(10).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        NumberCellType4.DecimalPlaces = 2
        NumberCellType4.MaximumValue = 99.0R
        NumberCellType4.MinimumValue = 0.0R
        Me.sprBogoList_Sheet1.Columns.Get(10).CellType = NumberCellType4
        Me.sprBogoList_Sheet1.Columns.Get(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprBogoList_Sheet1.Columns.Get(10).Label = "사용량"
        Me.sprBogoList_Sheet1.Columns.Get(10).Locked = False
        Me.sprBogoList_Sheet1.Columns.Get(10).Tag = "사용량"
        Me.sprBogoList_Sheet1.Columns.Get(10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprBogoList_Sheet1.Columns.Get(10).Width = 50.0!
        Me.sprBogoList_Sheet1.Columns.Get(11).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        NumberCellType5.DecimalPlaces = 2
        NumberCellType5.MaximumValue = 99.0R
        NumberCellType5.MinimumValue = 0.0R
        Me.sprBogoList_Sheet1.Columns.Get(11).CellType = NumberCellType5
        Me.sprBogoList_Sheet1.Columns.Get(11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprBogoList_Sheet1.Columns.Get(11).Label = "사용후" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "폐기량"
        Me.sprBogoList_Sheet1.Columns.Get(11).Locked = False
        Me.sprBogoList_Sheet1.Columns.Get(11).Tag = "사용후폐기량"
        Me.sprBogoList_Sheet1.Columns.Get(11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprBogoList_Sheet1.Columns.Get(11).Width = 50.0!
        Me.sprBogoList_Sheet1.Columns.Get(12).BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.sprBogoList_Sheet1.Columns.Get(12).Border = COMPLEXBORDER3
        Me.sprBogoList_Sheet1.Columns.Get(12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprBogoList_Sheet1.Columns.Get(12).Label = "투약수량"
        Me.sprBogoList_Sheet1.Columns.Get(12).Tag = "투약수량"
        Me.sprBogoList_Sheet1.Columns.Get(12).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        NumberCellType6.DecimalPlaces = 2
        NumberCellType6.ReadOnly = True
        Me.sprBogoList_Sheet1.Columns.Get(13).CellType = NumberCellType6
        Me.sprBogoList_Sheet1.Columns.Get(13).Label = "보고전" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "재고량"
        Me.sprBogoList_Sheet1.Columns.Get(13).Tag = "보고전재고량"
        NumberCellType7.DecimalPlaces = 2
        NumberCellType7.ReadOnly = True
        Me.sprBogoList_Sheet1.Columns.Get(14).CellType = NumberCellType7
        Me.sprBogoList_Sheet1.Columns.Get(14).Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprBogoList_Sheet1.Columns.Get(14).Label = "보고후" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "재고량"
        Me.sprBogoList_Sheet1.Columns.Get(14).Tag = "보고후재고량"
        CType(Me.sprBogoList_Sheet1.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).BackColor = System.Drawing.Color.Empty
        CType(Me.sprBogoList_Sheet1.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).ForeColor = System.Drawing.Color.Empty
        CType(Me.sprBogoList_Sheet1.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).Locked = False
        Me.sprBogoList_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        CType(Me.sprBogoList_Sheet1.FilterBar.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).BackColor = System.Drawing.Color.Empty
        CType(Me.sprBogoList_Sheet1.FilterBar.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).ForeColor = System.Drawing.Color.Empty
        Me.sprBogoList_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        CType(Me.sprBogoList_Sheet1.FilterBar.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).Locked = False
        Me.sprBogoList_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprBogoList_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprBogoList_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        CType(Me.sprBogoList_Sheet1.FilterBarHeaderStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).BackColor = System.Drawing.Color.Empty
        CType(Me.sprBogoList_Sheet1.FilterBarHeaderStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).ForeColor = System.Drawing.Color.Empty
        Me.sprBogoList_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        CType(Me.sprBogoList_Sheet1.FilterBarHeaderStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).Locked = False
        Me.sprBogoList_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprBogoList_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprBogoList_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        CType(Me.sprBogoList_Sheet1.RowHeader.Columns.Default, FarPoint.Win.Spread.Column).Resizable = False
        CType(Me.sprBogoList_Sheet1.RowHeader.Columns.Default, FarPoint.Win.Spread.Column).VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        CType(Me.sprBogoList_Sheet1.RowHeader.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).BackColor = System.Drawing.Color.Empty
        CType(Me.sprBogoList_Sheet1.RowHeader.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).ForeColor = System.Drawing.Color.Empty
        Me.sprBogoList_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        CType(Me.sprBogoList_Sheet1.RowHeader.DefaultStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).Locked = False
        Me.sprBogoList_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprBogoList_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprBogoList_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        CType(Me.sprBogoList_Sheet1.RowHeader.Rows.Default, FarPoint.Win.Spread.Row).VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        CType(Me.sprBogoList_Sheet1.SheetCornerStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).BackColor = System.Drawing.Color.Empty
        CType(Me.sprBogoList_Sheet1.SheetCornerStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).ForeColor = System.Drawing.Color.Empty
        Me.sprBogoList_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        CType(Me.sprBogoList_Sheet1.SheetCornerStyle, GrapeCity.Spreadsheet.Win.BaseStyleInfo).Locked = False
        Me.sprBogoList_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprBogoList_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprBogoList_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprBogoList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'LabelX8
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelX8.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelX8.Location = New System.Drawing.Point(0, 2)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(1264, 23)
        Me.LabelX8.Symbol = Global.Microsoft.VisualBasic.ChrW(61546)
        Me.LabelX8.SymbolSize = 14.0!
        Me.LabelX8.TabIndex = 274
        Me.LabelX8.Text = "보고 정보  (`투약수량`은 보고시 재고에서 빠져나가는 수량입니다.)"
        '
        'Splitter2
        '
        Me.Splitter2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Splitter2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter2.Location = New System.Drawing.Point(0, 0)
        Me.Splitter2.Name = "Splitter2"
        Me.Splitter2.Size = New System.Drawing.Size(1264, 2)
        Me.Splitter2.TabIndex = 0
        Me.Splitter2.TabStop = False
        '
        'ctmsDC
        '
        Me.ctmsDC.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DC건완료처리, Me.DC건미처리})
        Me.ctmsDC.Name = "ctmsDC"
        Me.ctmsDC.Size = New System.Drawing.Size(156, 48)
        '
        'DC건완료처리
        '
        Me.DC건완료처리.Name = "DC건완료처리"
        Me.DC건완료처리.Size = New System.Drawing.Size(155, 22)
        Me.DC건완료처리.Text = "DC건 완료처리"
        '
        'DC건미처리
        '
        Me.DC건미처리.Name = "DC건미처리"
        Me.DC건미처리.Size = New System.Drawing.Size(155, 22)
        Me.DC건미처리.Text = "DC건 미처리"
        '
        'ctmsJojelist
        '
        Me.ctmsJojelist.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.체크해제, Me.sep폐기, Me.폐기보고하기, Me.sepDC구분변경, Me.DC구분변경반납, Me.DC구분변경폐기})
        Me.ctmsJojelist.Name = "ctmsJojelist"
        Me.ctmsJojelist.Size = New System.Drawing.Size(179, 104)
        '
        '체크해제
        '
        Me.체크해제.Name = "체크해제"
        Me.체크해제.Size = New System.Drawing.Size(178, 22)
        Me.체크해제.Text = "체크해제"
        '
        'sep폐기
        '
        Me.sep폐기.Name = "sep폐기"
        Me.sep폐기.Size = New System.Drawing.Size(175, 6)
        '
        '폐기보고하기
        '
        Me.폐기보고하기.Name = "폐기보고하기"
        Me.폐기보고하기.Size = New System.Drawing.Size(178, 22)
        Me.폐기보고하기.Text = "폐기보고하기"
        '
        'sepDC구분변경
        '
        Me.sepDC구분변경.Name = "sepDC구분변경"
        Me.sepDC구분변경.Size = New System.Drawing.Size(175, 6)
        '
        'DC구분변경반납
        '
        Me.DC구분변경반납.Name = "DC구분변경반납"
        Me.DC구분변경반납.Size = New System.Drawing.Size(178, 22)
        Me.DC구분변경반납.Text = "DC구분 변경→반납"
        '
        'DC구분변경폐기
        '
        Me.DC구분변경폐기.Name = "DC구분변경폐기"
        Me.DC구분변경폐기.Size = New System.Drawing.Size(178, 22)
        Me.DC구분변경폐기.Text = "DC구분 변경→폐기"
        '
        'ctmsList
        '
        Me.ctmsList.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.선택건조제보고})
        Me.ctmsList.Name = "ctmsList"
        Me.ctmsList.Size = New System.Drawing.Size(163, 26)
        Me.ctmsList.Text = "선택건 조제보고"
        '
        '선택건조제보고
        '
        Me.선택건조제보고.Name = "선택건조제보고"
        Me.선택건조제보고.Size = New System.Drawing.Size(162, 22)
        Me.선택건조제보고.Text = "선택건 조제보고"
        '
        'btnWjForeignNum
        '
        Me.btnWjForeignNum.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnWjForeignNum.Appearance.Options.UseFont = True
        Me.btnWjForeignNum.Location = New System.Drawing.Point(657, 124)
        Me.btnWjForeignNum.Name = "btnWjForeignNum"
        Me.btnWjForeignNum.Size = New System.Drawing.Size(101, 19)
        Me.btnWjForeignNum.TabIndex = 303
        Me.btnWjForeignNum.Text = "접수시 등록번호"
        Me.btnWjForeignNum.Visible = False
        '
        'frmJoje_Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1264, 881)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.PanelEx1)
        Me.Controls.Add(Me.pnlTop)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmJoje_Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "조제보고"
        Me.pnlTop.ResumeLayout(False)
        Me.PanelEx1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.dtpSymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpEymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabList.ResumeLayout(False)
        CType(Me.sprDCList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprDCList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.sprJojeList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprJojeList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.pnlSub.ResumeLayout(False)
        Me.pnlCompare.ResumeLayout(False)
        CType(Me.sprCompare, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprCompare_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDC.ResumeLayout(False)
        CType(Me.sprDCJojeList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprDCJojeList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlJegoList.ResumeLayout(False)
        CType(Me.sprJegoList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprJegoList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprInfo_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        CType(Me.sprBogoList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprBogoList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ctmsDC.ResumeLayout(False)
        Me.ctmsJojelist.ResumeLayout(False)
        Me.ctmsList.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
