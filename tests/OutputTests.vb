' Printing and Excel export of a list: frmJoje_DaysDCList's print and Excel buttons on a
' filled list, through modDrugManagement.SpreadPrint (to the machine's PDF printer) and
' modComSpread.SaveExcel.
Imports System.Reflection
Imports DrugManagementVB
Imports MiniExcelLibs

<Collection("Program")>
Public Class OutputTests

    ' The DC list window holding Count rows named OUT0001 ..., the row at Hidden hidden.
    Private Function FilledList(Count As Integer, Hidden As Integer) As frmJoje_DaysDCList
        Return Ui.Run(Function()
                          Dim f As New frmJoje_DaysDCList
                          f.Show()
                          With f.sprJojeList.Sheets(0)
                              .RowCount = Count
                              For r As Integer = 0 To Count - 1
                                  .Cells(r, .Columns("약수가명칭").Index).Value = "OUT" & Format(r + 1, "0000")
                                  .Cells(r, .Columns("사용량").Index).Value = (r + 1) * 2
                              Next
                              .Rows(Hidden).Visible = False
                          End With
                          Return f
                      End Function)
    End Function

    ' Types the file name into the save dialog and presses its save button.
    Private Sub AnswerSave(Dialog As Form, Path As String)
        Dim Owner As Object = Dialog.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Dialog)
        Dim Field = Function(Name As String) GetType(FileDialog).GetField(Name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Owner)
        CType(Field("fileNameComboBox"), ComboBox).Text = Path
        CType(Field("openSaveButton"), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub ExcelSavesAWorkbookOfTheShownRowsUnderTheColumnLabels()
        Dim Path As String = IO.Path.Combine(IO.Path.GetTempPath(), "output-" & Guid.NewGuid().ToString("N") & ".xlsx")
        Dim f As frmJoje_DaysDCList = FilledList(3, 1)
        Ui.Expect("DialogForm", Sub(d) AnswerSave(d, Path))
        Ui.Run(Sub() f.btnExcel.PerformClick())
        Ui.Run(Sub() f.Close())

        Dim Rows = MiniExcel.Query(Path, excelType:=ExcelType.XLSX).Cast(Of IDictionary(Of String, Object)).ToList()
        Assert.Equal(3, Rows.Count)
        Assert.Equal({"약수가명칭", "사용량", "구분"}, {Rows(0)("E"), Rows(0)("I"), Rows(0)("L")})
        Assert.Equal({"OUT0001", "2"}, {Rows(1)("E"), Rows(1)("I")})
        Assert.Equal("OUT0003", Rows(2)("E"))
        IO.File.Delete(Path)
    End Sub

    <Fact>
    Public Sub PrintGivesLandscapePagesWithTheShownRows()
        Dim Folder As String = IO.Path.Combine(Environ("HOME"), "PDF")
        Dim Before As String() = If(IO.Directory.Exists(Folder), IO.Directory.GetFiles(Folder, "*.pdf"), {})
        Dim f As frmJoje_DaysDCList = FilledList(60, 1)
        Ui.ExpectMessage(DialogResult.Yes)
        Ui.Run(Sub() f.btnPrint.PerformClick())
        Ui.Run(Sub() f.Close())

        ' The PDF printer writes the job to ~/PDF a moment after it is sent; its pages as images.
        Dim Pages As String() = {}
        For i As Integer = 1 To 120
            Dim Made = If(IO.Directory.Exists(Folder), IO.Directory.GetFiles(Folder, "*.pdf").Except(Before).ToList(), New List(Of String))
            If Made.Count > 0 Then Pages = PageImages(Made(0))
            If Pages.Length > 0 Then Exit For
            Threading.Thread.Sleep(500)
        Next
        Assert.True(Pages.Length = 2, "pages printed: " & Pages.Length & " / " & String.Join(" / ", Ui.Shown))
        ' Each page: the column header's line and one line under each of its rows, 59 rows in all.
        Dim Lines As Integer = 0
        For Each Png As String In Pages
            Using b As New Drawing.Bitmap(Png)
                Assert.True(b.Width > b.Height)
                For y As Integer = 1 To b.Height - 1
                    If Ruled(b, y) AndAlso Not Ruled(b, y - 1) Then Lines += 1
                Next
            End Using
        Next
        Assert.Equal(59 + Pages.Length, Lines)
        For Each Png As String In Pages
            IO.File.Delete(Png)
        Next
    End Sub

    ' A line drawn across the page at y: dark at every point sampled over the middle of the page.
    Private Function Ruled(b As Drawing.Bitmap, y As Integer) As Boolean
        Return Enumerable.Range(0, 40).All(Function(i) b.GetPixel(CInt(b.Width * (0.1 + i * 0.02)), y).R < 245)
    End Function

    ' The pages of a finished PDF as PNG files; none while it can't be read.
    Private Function PageImages(File As String) As String()
        Dim Prefix As String = IO.Path.Combine(IO.Path.GetTempPath(), "output-" & Guid.NewGuid().ToString("N"))
        Dim p As Process = Process.Start(New ProcessStartInfo("pdftoppm", "-r 100 -png """ & File & """ " & Prefix) With {.UseShellExecute = False, .RedirectStandardError = True})
        p.StandardError.ReadToEnd()
        p.WaitForExit()
        Return If(p.ExitCode = 0, IO.Directory.GetFiles(IO.Path.GetTempPath(), IO.Path.GetFileName(Prefix) & "-*.png").OrderBy(Function(x) x).ToArray(), {})
    End Function
End Class
