' Stand-in for the FarPoint / GrapeCity Spread grid: printing settings (PrintInfo, smart print rules)
' and the grid's output - PrintSheet / SafePrint and SaveExcel. All output bodies live in this file.
Imports System.Drawing.Printing
Imports System.Text
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread.Model
Imports MiniExcelLibs

Namespace FarPoint.Win.Spread
    Public Enum PrintHeader : Show : Hide : Inherit : End Enum
    Public Enum PrintOrientation : Auto : Portrait : Landscape : End Enum
    Public Enum PrintType : All : CurrentPage : PageRange : CellRange : End Enum
    Public Enum Centering : None : Horizontal : Vertical : Both : End Enum
    Public Enum ResetOption : None : All : Current : End Enum

    Public Class PrintMargin
        Public Property Left As Integer
        Public Property Right As Integer
        Public Property Top As Integer
        Public Property Bottom As Integer
    End Class

    Public MustInherit Class SmartPrintRule
    End Class

    ''' <summary>Shrinks the print from startFactor down to endFactor in steps of interval until it fits.</summary>
    Public Class ScaleRule
        Inherits SmartPrintRule
        Public ReadOnly Property ResetOption As ResetOption
        Public ReadOnly Property StartFactor As Single
        Public ReadOnly Property EndFactor As Single
        Public ReadOnly Property Interval As Single
        Public Sub New(resetOption As ResetOption, startFactor As Single, endFactor As Single, interval As Single)
            Me.ResetOption = resetOption : Me.StartFactor = startFactor : Me.EndFactor = endFactor : Me.Interval = interval
        End Sub
    End Class

    Public Class SmartPrintRulesCollection
        Inherits List(Of SmartPrintRule)
    End Class

    ''' <summary>How a sheet prints.</summary>
    Public Class PrintInfo
        Public Property ShowRowHeader As PrintHeader
        Public Property ShowColumnHeader As PrintHeader
        Public Property Margin As New PrintMargin
        ''' <summary>Header text; "/c", "/l", "/r" align, "/n" breaks the line, "/p" is the page number, "/f..." picks a font.</summary>
        Public Property Header As String
        Public Property Orientation As PrintOrientation
        Public Property Centering As Centering
        Public Property PrintType As PrintType
        Public Property UseSmartPrint As Boolean
        Public Property SmartPrintRules As SmartPrintRulesCollection
        Public Property SmartPrintPagesWide As Integer = 1
        Public Property SmartPrintPagesTall As Integer = 1
    End Class

    Partial Public Class FpSpread
        ' Set while a sheet prints: cells are drawn without the selection's highlight.
        Private _printing As Boolean

        ''' <summary>Prints a sheet of the grid; a failure to print is reported, not thrown.</summary>
        Public Shared Sub SafePrint(spread As FpSpread, sheetIndex As Integer)
            Try
                spread.PrintSheet(sheetIndex)
            Catch ex As Exception
                MessageBox.Show(ex.Message, spread.FindForm()?.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        End Sub

        ''' <summary>
        ''' Prints the sheet on the default printer: on each page the header text, then the column
        ''' header (and row header, as PrintInfo asks) over the rows that fit, the shown columns and
        ''' rows drawn as the grid draws them, scaled as the smart print rule asks.
        ''' </summary>
        Public Sub PrintSheet(sheetIndex As Integer)
            EndEdit(True)
            Dim sheet = _sheets(sheetIndex)
            Dim info = sheet.PrintInfo
            Dim rows As New Axis, cols As New Axis With {.Limit = Integer.MaxValue}
            Dim hdrRows As New Axis With {.Limit = Integer.MaxValue}, rhCols As New Axis With {.Limit = Integer.MaxValue}
            For Each col In sheet.DataArea.ColsObj.List
                If col.Visible AndAlso col.Width > 0 Then cols.Add(col.Index, CInt(col.Width))
            Next
            For Each row In sheet.DataArea.RowsObj.List
                If row.Visible Then rows.Add(row.Index, CInt(row.Height))
            Next
            If info.ShowColumnHeader = PrintHeader.Show OrElse (info.ShowColumnHeader = PrintHeader.Inherit AndAlso sheet.ColumnHeader.Visible) Then
                For Each row In sheet.HeaderArea.RowsObj.List
                    If row.Visible Then hdrRows.Add(row.Index, CInt(row.Height))
                Next
            End If
            If info.ShowRowHeader = PrintHeader.Show OrElse (info.ShowRowHeader = PrintHeader.Inherit AndAlso sheet.RowHeader.Visible) Then
                For Each col In sheet.RowHeaderArea.ColsObj.List
                    If col.Visible Then rhCols.Add(col.Index, CInt(col.Width))
                Next
            End If
            cols.Origin = rhCols.Total : rows.Origin = hdrRows.Total
            Dim tableWidth = rhCols.Total + cols.Total
            Dim lines = HeaderLines(info.Header, Font)
            Dim zoom As Single = 0, pageNo = 0
            Using doc As New PrintDocument
                ' A landscape sheet is drawn turned a quarter on a portrait page: Mono, asked for a
                ' landscape page, also tells CUPS "landscape", which turns every page after the first.
                Dim landscape = info.Orientation = PrintOrientation.Landscape
                doc.DefaultPageSettings.Margins = New Margins(info.Margin.Left, info.Margin.Right, info.Margin.Top, info.Margin.Bottom)
                AddHandler doc.PrintPage,
                    Sub(s, e)
                        Dim g = e.Graphics
                        ' One world unit is one grid pixel, 3/4 point (paper and margins come in 1/100 inch):
                        ' drawn so, fonts come out at their size (Mono sizes a 9 point font 12 units here,
                        ' as on the screen). Mono hands every page the same Graphics: its transform starts afresh.
                        g.PageUnit = GraphicsUnit.Point
                        g.ResetTransform()
                        Dim ps = e.PageSettings, mg = e.PageSettings.Margins
                        Dim paper As New SizeF(ps.PaperSize.Width * 0.96F, ps.PaperSize.Height * 0.96F)
                        If landscape Then
                            g.TranslateTransform(0, ps.PaperSize.Height * 0.72F) : g.RotateTransform(-90)
                            paper = New SizeF(paper.Height, paper.Width)
                        End If
                        g.ScaleTransform(0.75F, 0.75F)
                        Dim page As New RectangleF(mg.Left * 0.96F, mg.Top * 0.96F, paper.Width - (mg.Left + mg.Right) * 0.96F, paper.Height - (mg.Top + mg.Bottom) * 0.96F)
                        pageNo += 1
                        Dim top = page.Top
                        For Each line In lines
                            top += DrawHeaderLine(g, line, page, top, pageNo)
                        Next
                        If zoom = 0 Then zoom = PrintZoom(info, tableWidth, rows.Total, hdrRows.Total, page.Width, page.Bottom - top)
                        Dim left = page.Left
                        If info.Centering = Centering.Horizontal OrElse info.Centering = Centering.Both Then left += Math.Max(0, page.Width - tableWidth * zoom) / 2
                        g.TranslateTransform(left, top) : g.ScaleTransform(zoom, zoom)
                        Dim n = If(rows.Idx.Count = 0, 0, rows.Fit(rows.Start, CInt((page.Bottom - top) / zoom) - hdrRows.Total))
                        Dim bodyHeight = rows.Sizes.Skip(rows.Start).Take(n).Sum()
                        rows.Limit = rows.Origin + bodyHeight
                        If hdrRows.Total > 0 Then PaintArea(g, sheet, sheet.HeaderArea, hdrRows, cols, New Rectangle(cols.Origin, 0, cols.Total, hdrRows.Total))
                        If rhCols.Total > 0 Then PaintArea(g, sheet, sheet.RowHeaderArea, rows, rhCols, New Rectangle(0, rows.Origin, rhCols.Total, bodyHeight))
                        If hdrRows.Total > 0 AndAlso rhCols.Total > 0 Then
                            Using br As New SolidBrush(HeaderBack(sheet.SheetCornerStyle))
                                g.FillRectangle(br, 0, 0, rhCols.Total, hdrRows.Total)
                            End Using
                            g.DrawRectangle(SystemPens.ControlDark, 0, 0, rhCols.Total - 1, hdrRows.Total - 1)
                        End If
                        PaintArea(g, sheet, sheet.DataArea, rows, cols, New Rectangle(cols.Origin, rows.Origin, cols.Total, bodyHeight))
                        rows.Start += n
                        e.HasMorePages = rows.Start < rows.Idx.Count
                    End Sub
                _printing = True
                Try
                    doc.Print()
                Finally
                    _printing = False
                End Try
            End Using
        End Sub

        ''' <summary>
        ''' The print's scale: 1 without smart printing; else the first factor of the scale rule, from
        ''' its start down to its end factor, at which the table fits one page wide and at most
        ''' SmartPrintPagesTall pages tall (the end factor when none does).
        ''' </summary>
        Private Shared Function PrintZoom(info As PrintInfo, width As Integer, height As Integer, headerHeight As Integer, pageWidth As Single, pageHeight As Single) As Single
            Dim rule = If(info.UseSmartPrint AndAlso info.SmartPrintRules IsNot Nothing, info.SmartPrintRules.OfType(Of ScaleRule)().FirstOrDefault(), Nothing)
            If rule Is Nothing Then Return 1
            Dim steps = CInt(Math.Floor((rule.StartFactor - rule.EndFactor) / rule.Interval + 0.001))
            For i = 0 To steps
                Dim f = rule.StartFactor - i * rule.Interval
                Dim pages = Math.Ceiling(height * f / Math.Max(1, pageHeight - headerHeight * f))
                If width * f <= pageWidth AndAlso pages <= info.SmartPrintPagesTall Then Return f
            Next
            Return rule.EndFactor
        End Function

        ' Stands in the header text for the page number (/p).
        Private Const PageMark As Char = ChrW(1)

        ''' <summary>One line of the header text: its left, centre and right parts as runs of text with their font.</summary>
        Private Class HeaderLine
            Public ReadOnly Parts As New Dictionary(Of StringAlignment, List(Of KeyValuePair(Of String, Font)))
            Public Font As Font
        End Class

        ''' <summary>
        ''' The header text's lines. Codes: /l, /c and /r start the left, centre and right part, /n a
        ''' new line, /p is the page number; /fn"name", /fz"size", /fb1, /fi1 and /fu1 set the font's
        ''' name, size, bold, italic and underline for the text after them (other /f codes are skipped).
        ''' </summary>
        Private Shared Function HeaderLines(header As String, baseFont As Font) As List(Of HeaderLine)
            Dim result As New List(Of HeaderLine)
            If String.IsNullOrEmpty(header) Then Return result
            Dim name = baseFont.FontFamily.Name, size = baseFont.SizeInPoints, style = FontStyle.Regular
            Dim font = baseFont
            Dim line As New HeaderLine With {.Font = font}
            Dim align = StringAlignment.Near
            Dim text As New StringBuilder
            Dim flush = Sub()
                            If text.Length = 0 Then Return
                            If Not line.Parts.ContainsKey(align) Then line.Parts(align) = New List(Of KeyValuePair(Of String, Font))
                            line.Parts(align).Add(New KeyValuePair(Of String, Font)(text.ToString(), font))
                            text.Clear()
                        End Sub
            Dim i = 0
            While i < header.Length
                Dim code = If(header(i) = "/"c AndAlso i + 1 < header.Length, Char.ToLower(header(i + 1)), ControlChars.NullChar)
                Select Case code
                    Case "l"c, "c"c, "r"c
                        flush()
                        align = If(code = "l"c, StringAlignment.Near, If(code = "c"c, StringAlignment.Center, StringAlignment.Far))
                        i += 2
                    Case "n"c
                        flush() : result.Add(line)
                        line = New HeaderLine With {.Font = font}
                        i += 2
                    Case "p"c
                        text.Append(PageMark) : i += 2
                    Case "f"c
                        flush()
                        Dim kind = If(i + 2 < header.Length, Char.ToLower(header(i + 2)), " "c)
                        Dim j = i + 3, arg As String
                        If j < header.Length AndAlso header(j) = """"c Then
                            Dim q = header.IndexOf(""""c, j + 1)
                            If q < 0 Then q = header.Length
                            arg = header.Substring(j + 1, q - j - 1) : i = q + 1
                        Else
                            i = j
                            While i < header.Length AndAlso Char.IsDigit(header(i)) : i += 1 : End While
                            arg = header.Substring(j, i - j)
                        End If
                        Dim flag = Function(f As FontStyle) If(Val(arg) <> 0, style Or f, style And Not f)
                        Select Case kind
                            Case "n"c : name = arg
                            Case "z"c : size = CSng(Val(arg))
                            Case "b"c : style = flag(FontStyle.Bold)
                            Case "i"c : style = flag(FontStyle.Italic)
                            Case "u"c : style = flag(FontStyle.Underline)
                        End Select
                        font = New Font(name, If(size > 0, size, baseFont.SizeInPoints), style, GraphicsUnit.Point)
                        If line.Parts.Count = 0 Then line.Font = font
                    Case Else
                        text.Append(header(i)) : i += 1
                End Select
            End While
            flush()
            If line.Parts.Count > 0 Then result.Add(line)
            Return result
        End Function

        ''' <summary>Draws one header line at top across the page; returns its height.</summary>
        Private Shared Function DrawHeaderLine(g As Graphics, line As HeaderLine, page As RectangleF, top As Single, pageNo As Integer) As Single
            Dim fmt = StringFormat.GenericTypographic
            Dim height = Function(f As Font) g.MeasureString("Ag", f, PointF.Empty, fmt).Height
            Dim runs = line.Parts.Values.SelectMany(Function(p) p).ToList()
            Dim h = If(runs.Count > 0, runs.Max(Function(r) height(r.Value)), height(line.Font))
            For Each part In line.Parts
                Dim texts = part.Value.Select(Function(r) r.Key.Replace(PageMark, CStr(pageNo))).ToList()
                Dim widths = texts.Select(Function(t, k) g.MeasureString(t, part.Value(k).Value, PointF.Empty, fmt).Width).ToList()
                Dim x = page.Left
                If part.Key = StringAlignment.Center Then x += (page.Width - widths.Sum()) / 2
                If part.Key = StringAlignment.Far Then x = page.Right - widths.Sum()
                For k = 0 To texts.Count - 1
                    g.DrawString(texts(k), part.Value(k).Value, Brushes.Black, x, top + h - height(part.Value(k).Value), fmt)
                    x += widths(k)
                Next
            Next
            Return h
        End Function

        ''' <summary>
        ''' Saves the active sheet as an Excel workbook (.xlsx, whatever the file's name ends with): the
        ''' texts of the shown rows and columns, under the column header rows' own texts and beside the
        ''' row header's own texts as includeHeaders asks.
        ''' </summary>
        Public Function SaveExcel(fileName As String, includeHeaders As IncludeHeaders) As Boolean
            EndEdit(True)
            Dim sheet = ActiveSheet
            If sheet Is Nothing Then Return False
            Dim cols = Enumerable.Range(0, sheet.ColumnCount).Where(Function(c) sheet.Columns(c).Visible).ToList()
            Dim rhCols = If(includeHeaders = IncludeHeaders.RowHeadersCustomOnly OrElse includeHeaders = IncludeHeaders.BothCustomOnly,
                            Enumerable.Range(0, sheet.RowHeaderArea.ColumnCount).Where(Function(c) sheet.RowHeader.Columns(c).Visible).ToList(), New List(Of Integer))
            Dim custom = Function(area As Area, r As Integer, c As Integer) If(area.Value(r, c) Is Nothing, "", BaseCellType.Resolve(Nothing).Format(area.Value(r, c)))
            Dim table As New List(Of Dictionary(Of String, Object))
            Dim addRow = Sub(texts As IEnumerable(Of String))
                             Dim d As New Dictionary(Of String, Object)
                             For Each t In texts
                                 d.Add(CStr(d.Count), t)
                             Next
                             table.Add(d)
                         End Sub
            If includeHeaders = IncludeHeaders.ColumnHeadersCustomOnly OrElse includeHeaders = IncludeHeaders.BothCustomOnly Then
                For r = 0 To sheet.HeaderArea.RowCount - 1
                    Dim rr = r
                    If sheet.ColumnHeader.Rows(r).Visible Then addRow(rhCols.Select(Function(c) "").Concat(cols.Select(Function(c) custom(sheet.HeaderArea, rr, c))))
                Next
            End If
            For r = 0 To sheet.RowCount - 1
                Dim rr = r
                If sheet.Rows(r).Visible Then addRow(rhCols.Select(Function(c) custom(sheet.RowHeaderArea, rr, c)).Concat(cols.Select(Function(c) sheet.GetText(rr, c))))
            Next
            MiniExcel.SaveAs(fileName, table, printHeader:=False, sheetName:=sheet.SheetName, excelType:=ExcelType.XLSX, overwriteFile:=True)
            Return True
        End Function
    End Class
End Namespace
