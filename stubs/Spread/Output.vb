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
        ''' <summary>Header text; "/c", "/l", "/r" align, "/n" breaks the line, "/f..." picks a font.</summary>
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
        ''' <summary>Prints a sheet of the grid; a failure to print is reported, not thrown.</summary>
        Public Shared Sub SafePrint(spread As FpSpread, sheetIndex As Integer)
            Try
                spread.PrintSheet(sheetIndex)
            Catch ex As Exception
                MessageBox.Show(ex.Message, spread.FindForm()?.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        End Sub

        ''' <summary>
        ''' Prints the sheet's shown columns and rows (with the column header when asked) under the
        ''' header text, scaled to the page width, as many pages as the rows need.
        ''' </summary>
        Public Sub PrintSheet(sheetIndex As Integer)
            EndEdit(True)
            Dim sheet = _sheets(sheetIndex)
            Dim info = sheet.PrintInfo
            Dim cols = Enumerable.Range(0, sheet.ColumnCount).Where(Function(c) sheet.Columns(c).Visible AndAlso sheet.Columns(c).Width > 0).ToList()
            Dim rows = Enumerable.Range(0, sheet.RowCount).Where(Function(r) sheet.Rows(r).Visible).ToList()
            Dim nextRow = 0
            Using doc As New PrintDocument
                doc.DefaultPageSettings.Landscape = info.Orientation = PrintOrientation.Landscape
                doc.DefaultPageSettings.Margins = New Margins(info.Margin.Left, info.Margin.Right, info.Margin.Top, info.Margin.Bottom)
                AddHandler doc.PrintPage,
                    Sub(s, e)
                        Dim g = e.Graphics, area = e.MarginBounds
                        Dim y As Single = area.Top
                        For Each line In HeaderLines(info.Header)
                            Dim f As New StringFormat With {.Alignment = line.Item1}
                            g.DrawString(line.Item2, Font, Brushes.Black, New RectangleF(area.Left, y, area.Width, Font.Height), f)
                            y += Font.Height
                        Next
                        Dim total = cols.Sum(Function(c) sheet.Columns(c).Width)
                        Dim scale = If(total > area.Width, CSng(area.Width / total), 1.0F)
                        Dim x0 As Single = area.Left
                        If info.Centering = Centering.Horizontal OrElse info.Centering = Centering.Both Then x0 += (area.Width - total * scale) / 2
                        Dim drawRow = Sub(texts As Func(Of Integer, String), h As Single)
                                          Dim x = x0
                                          For Each c In cols
                                              Dim w = sheet.Columns(c).Width * scale
                                              Dim cell As New RectangleF(x, y, w, h)
                                              g.DrawRectangle(Pens.Gray, x, y, w, h)
                                              Using sf As New StringFormat With {.LineAlignment = StringAlignment.Center, .FormatFlags = StringFormatFlags.NoWrap}
                                                  Using f As New Font(Font.FontFamily, Font.Size * scale)
                                                      g.DrawString(texts(c), f, Brushes.Black, cell, sf)
                                                  End Using
                                              End Using
                                              x += w
                                          Next
                                          y += h
                                      End Sub
                        If info.ShowColumnHeader <> PrintHeader.Hide Then
                            drawRow(Function(c) If(sheet.Columns(c).Label, ""), sheet.ColumnHeader.Rows.Default.Height * scale)
                        End If
                        While nextRow < rows.Count
                            Dim r = rows(nextRow)
                            Dim h = sheet.Rows(r).Height * scale
                            If y + h > area.Bottom AndAlso y > area.Top Then Exit While
                            drawRow(Function(c) sheet.GetText(r, c), h)
                            nextRow += 1
                        End While
                        e.HasMorePages = nextRow < rows.Count
                    End Sub
                doc.Print()
            End Using
        End Sub

        ''' <summary>The header text's lines with their alignment, the control codes taken out.</summary>
        Private Shared Function HeaderLines(header As String) As List(Of Tuple(Of StringAlignment, String))
            Dim result As New List(Of Tuple(Of StringAlignment, String))
            If String.IsNullOrEmpty(header) Then Return result
            For Each part In header.Split(New String() {"/n"}, StringSplitOptions.None)
                Dim align = StringAlignment.Near
                Dim text As New StringBuilder
                Dim i = 0
                While i < part.Length
                    If part(i) = "/"c AndAlso i + 1 < part.Length Then
                        Select Case Char.ToLower(part(i + 1))
                            Case "c"c : align = StringAlignment.Center : i += 2 : Continue While
                            Case "l"c : align = StringAlignment.Near : i += 2 : Continue While
                            Case "r"c : align = StringAlignment.Far : i += 2 : Continue While
                            Case "f"c
                                ' "/fn"name"" style font codes: skip to the closing quote.
                                Dim q1 = part.IndexOf(""""c, i), q2 = If(q1 >= 0, part.IndexOf(""""c, q1 + 1), -1)
                                i = If(q2 >= 0, q2 + 1, i + 2) : Continue While
                        End Select
                    End If
                    text.Append(part(i)) : i += 1
                End While
                result.Add(Tuple.Create(align, text.ToString().Trim()))
            Next
            Return result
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
