' Prints the detail sheet and fills a report-verification sheet from report records.
' btnPrint_Click builds FarPoint print header and footer strings, using the checked search option
' for the title and the date fields for the footer, then hands them to
' modDrugManagement.SpreadPrint. SpreadHelper.SortAndDisplayData sorts a list of ReportData and
' writes one row per record into the sheet named "보고검증", marking some cells in bold red.
Imports DevComponents.DotNetBar
Imports FarPoint.Win.Spread

Partial Public Class frmReportDtl
    Inherits OfficeForm

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        ' These are FarPoint print codes that set the font name and size. The title uses size 20
        ' and the footer uses size 10.
        Dim GrpText4 As String = "/fn""돋움""/fz""20""/fb0/fi0/fu0/fk0/fs1"
        Dim ColHead4 As String = "/fn""돋움""/fz""10""/fb0/fi0/fu0/fk0/fs2"

        Dim Header As String = ""
        Dim strHeader As String
        Dim strFooter As String
        ' Select Case True takes the first checked option. If none is checked, Header stays empty
        ' and only the blank lines are printed.
        Select Case True
            Case optSearchGu0.Checked : Header = "제품별 검색 리스트"
            Case optSearchGu1.Checked : Header = "보고별 검색 리스트"
            Case optSearchGu2.Checked : Header = "보고검증 리스트"
        End Select

        ' In this string, /c centres the title and each /n starts a new line.
        strHeader = "/c" & GrpText4 & Header & "/n /n "
        ' /l aligns the date range to the left, and /r with /p puts the page number on the right.
        ' A DateKind of "1" picks the first label and any other value picks the second. Val then
        ' Format turns an eight-digit value such as 12345678 into 1234-56-78.
        strFooter = "/l" & ColHead4 & IIf(DateKind = "1", "보고일자", "취급일자") & " : " & Format(Val(StartDate), "0000-00-00") & "~" & Format(Val(EndDate), "0000-00-00") & "/r" & "#Page : " & "/p" & "/n "
        modDrugManagement.SpreadPrint(DetailSheet, DetailSheet.ActiveSheetIndex, strHeader, strFooter, False, PrintHeader.Show, PrintHeader.Show)
    End Sub


    Public Class SpreadHelper

        Public Shared Sub SortAndDisplayData(sprList As FpSpread, dataList As List(Of ReportData))
            ' 리스트를 필요한 순서대로 정렬
            Dim sortedList = dataList.OrderBy(Function(x) x.사용자보고식별번호) _
                                     .ThenBy(Function(x)
                                                 ' Records with the same report id are ordered by
                                                 ' rank. An empty reference ranks 0, a reference
                                                 ' equal to the record's own id ranks 1, and any
                                                 ' other reference ranks 2. For id A with references
                                                 ' "", "A" and "B", the rows come out in that order.
                                                 If String.IsNullOrEmpty(x.참조사용자식별번호) Then
                                                     Return 0
                                                 ElseIf x.참조사용자식별번호 = x.사용자보고식별번호 Then
                                                     Return 1
                                                 Else
                                                     Return 2
                                                 End If
                                             End Function) _
                                     .ToList()

            ' 스프레드시트 초기화
            sprList.Sheets("보고검증").Rows.Count = 0
            ' Rows are cleared first and one row is added per record, so r always equals i.
            Dim r As Integer = 0

            Dim sheetView = sprList.Sheets("보고검증")
            For i As Integer = 0 To sortedList.Count - 1
                Dim reportData = sortedList(i)

                With sheetView
                    ' The row must be added before row r is written, or the cell indexes would
                    ' point past the last row.
                    .RowCount += 1

                    ' 데이터 입력
                    .Cells(r, 0).Value = reportData.사용자보고식별번호
                    .Cells(r, 1).Value = reportData.보고종류
                    .Cells(r, 2).Value = reportData.Nims보고일자
                    .Cells(r, 3).Value = reportData.Nims취급일자
                    .Cells(r, 4).Value = reportData.Nims처방전발급번호

                    ' Nims보고 처리
                    .Cells(r, 5).Value = reportData.Nims보고
                    ' Only an exact "X" gets bold red. Each style builds a new font from
                    ' sprList.Font.
                    If reportData.Nims보고 = "X" Then
                        .Cells(r, sheetView.Columns("Nims보고").Index).Font = New System.Drawing.Font(sprList.Font, FontStyle.Bold)
                        .Cells(r, sheetView.Columns("Nims보고").Index).ForeColor = Color.Red
                    Else
                        .Cells(r, sheetView.Columns("Nims보고").Index).Font = New System.Drawing.Font(sprList.Font, FontStyle.Regular)
                        .Cells(r, sheetView.Columns("Nims보고").Index).ForeColor = Color.Black
                    End If

                    ' 연계보고보고 처리
                    .Cells(r, 6).Value = reportData.연계보고일자
                    ' The style of the 연계보고보고 column depends on 비고, not on the cell's own value.
                    ' In VB, Nothing compares equal to "", so a null remark also gets the regular
                    ' style.
                    If reportData.비고 = "" Then
                        .Cells(r, sheetView.Columns("연계보고보고").Index).Font = New System.Drawing.Font(sprList.Font, FontStyle.Regular)
                        .Cells(r, sheetView.Columns("연계보고보고").Index).ForeColor = Color.Black
                    Else
                        .Cells(r, sheetView.Columns("연계보고보고").Index).Font = New System.Drawing.Font(sprList.Font, FontStyle.Bold)
                        .Cells(r, sheetView.Columns("연계보고보고").Index).ForeColor = Color.Red
                    End If

                    ' 나머지 데이터 입력
                    .Cells(r, 7).Value = reportData.연계취급일자
                    .Cells(r, 8).Value = reportData.연계처방전발급번호
                    .Cells(r, 9).Value = reportData.연계보고
                    .Cells(r, 10).Value = reportData.비고
                    ' The remark cell is bold red on every row, even when the remark is empty.
                    .Cells(r, sheetView.Columns("비고").Index).Font = New System.Drawing.Font(sprList.Font, FontStyle.Bold)
                    .Cells(r, sheetView.Columns("비고").Index).ForeColor = Color.Red
                    .Cells(r, 11).Value = reportData.참조사용자식별번호
                End With

                r += 1
            Next
            sheetView = Nothing
        End Sub

    End Class

    ''' <summary>
    ''' Holds one sheet row. Its twelve string properties fill columns 0 to 11 in the order
    ''' SortAndDisplayData writes them.
    ''' </summary>
    Public Class ReportData
        Public Property 사용자보고식별번호 As String
        Public Property 보고종류 As String
        Public Property Nims보고일자 As String
        Public Property Nims취급일자 As String
        Public Property Nims처방전발급번호 As String
        Public Property Nims보고 As String
        Public Property 연계보고일자 As String
        Public Property 연계취급일자 As String
        Public Property 연계처방전발급번호 As String
        Public Property 연계보고 As String
        Public Property 비고 As String
        Public Property 참조사용자식별번호 As String
    End Class

    Public Enum SearchSort As Integer
        코드순 = 0
        명칭순 = 1
    End Enum

End Class
