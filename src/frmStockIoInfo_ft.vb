' Shows a per-product stock receipt and issue history for a chosen date range in a spreadsheet
' grid, with subtotal rows per storage location after each product's detail rows. The search
' button or Enter in the product-name box runs ListLoad, which fetches records through
' Get_StockIoInfo_ft using the login record's NimsKey, filters and sorts them, and writes detail
' and total rows. The range formatted there is stored in Symd and Eymd, so the print header reuses
' the last searched range. Printing and Excel export both work on the grid as ListLoad last filled
' it.
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.Model
Imports FarPoint.Win.Spread.CellType

Public Class frmStockIoInfo_ft
    Inherits DevComponents.DotNetBar.OfficeForm

    '인증키값을 받는다
    Friend LogR As LoginRecord
    ''' <summary>
    ''' Start and end of the last searched range as yyyyMMdd strings; written only by ListLoad and
    ''' read by btnPrint_Click.
    ''' </summary>
    Private Symd As String
    Private Eymd As String

    Public Sub New()
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        Call SelectAllnCursor(Me)

        dtpSymd.Value = Now
        dtpEymd.Value = Now

        ' The bold blue and bold red styles are set per column, so they apply to both detail rows
        ' and total rows.
        With sprStock.Sheets(0)
            .RowCount = 0
            .Columns("입고수량").Font = New Font(sprStock.Font, FontStyle.Bold)
            .Columns("입고수량").ForeColor = Color.Blue

            .Columns("출고수량").Font = New Font(sprStock.Font, FontStyle.Bold)
            .Columns("출고수량").ForeColor = Color.Red
        End With

    End Sub

#Region "조회버튼 클릭"
    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Call ListLoad()
    End Sub
#End Region

#Region "조회 함수"
    Private Sub ListLoad()

        Dim vDT As DataTable = Nothing
        Dim vRows() As DataRow
        Dim vDrugName As String

        sprStock.Sheets(0).RowCount = 0

        Symd = Format(dtpSymd.Value, "yyyyMMdd")
        Eymd = Format(dtpEymd.Value, "yyyyMMdd")
        vDrugName = Trim(txtMyung.Text)

        ' If the fetch returns Nothing, the grid stays empty because RowCount was already reset
        ' above.
        vDT = Get_StockIoInfo_ft(LogR.NimsKey, "1", Symd, Eymd, "", "")
        If vDT Is Nothing Then Exit Sub

        ' Sorting by product name first, then date, brings one product's rows together, which the
        ' per-product total logic depends on.
        vRows = vDT.Select("RPT_TY_NM <> '취소' AND STATUS = '정상' ", "PRDUCT_NM, HDR_DE ")

        With sprStock.Sheets(0)

            Dim rowIndex As Integer = -1
            Dim lastProductName As String = ""
            ' Holds the current product's running sums per "storage / storage name" key, as
            ' (received, issued).
            Dim totals As New Dictionary(Of String, Tuple(Of Decimal, Decimal))

            '제품별 저장소 합계 표시
            Dim writeGroupTotals = Sub()
                                       ' Writes one green bold total row per storage key, in
                                       ' dictionary order, labelled with lastProductName, then
                                       ' clears the sums for the next product.
                                       If totals.Count > 0 Then
                                           For Each key As String In totals.Keys
                                               rowIndex += 1
                                               If rowIndex >= .RowCount Then
                                                   .RowCount += 100
                                               End If
                                               .Cells(rowIndex, 0, rowIndex, .ColumnCount - 1).BackColor = Color.FromArgb(225, 255, 225)
                                               .Cells(rowIndex, 0, rowIndex, .ColumnCount - 1).Font = New Font(sprStock.Font, FontStyle.Bold)
                                               .Cells(rowIndex, .Columns("취급일자").Index).Value = "합계"
                                               ' The span width is the difference of column
                                               ' indices; for example, with 취급일자 at 0 and 제품명 at 2,
                                               ' "합계" covers two columns.
                                               .AddSpanCell(rowIndex, .Columns("취급일자").Index, 1, .Columns("제품명").Index - .Columns("취급일자").Index)
                                               .AddSpanCell(rowIndex, .Columns("제품명").Index, 1, .Columns("저장소").Index - .Columns("제품명").Index)
                                               .Cells(rowIndex, .Columns("제품명").Index).Value = lastProductName
                                               .Cells(rowIndex, .Columns("저장소").Index).Value = key
                                               .Cells(rowIndex, .Columns("입고수량").Index).Value = totals(key).Item1
                                               .Cells(rowIndex, .Columns("출고수량").Index).Value = totals(key).Item2
                                           Next
                                       End If
                                       totals.Clear()
                                   End Sub

            For Each ilR As DataRow In vRows

                Dim tR As OpenAPIRecord = Nothing

                Call OpenAPIRead(ilR, tR, "stockioinfo_ft")

                ' An empty name keeps every row; otherwise a case-insensitive substring match is
                ' applied after the fetch.
                If vDrugName = "" OrElse InStr(tR.Myung, vDrugName, CompareMethod.Text) > 0 Then

                    ' Storage moves carry their quantities in the storage-specific fields, so
                    ' those replace the normal amounts.
                    If tR.BogoGubun = "저장소이동" Then
                        tR.inAmount = tR.StorageInamount
                        tR.OutAmount = tR.StorageOutAmount
                    End If

                    ' Issued quantities are shown and summed as positive values.
                    tR.OutAmount = Math.Abs(tR.OutAmount)

                    ' A change of product flushes the previous product's totals before this row is
                    ' counted, so total rows follow that product's details.
                    If lastProductName <> "" AndAlso lastProductName <> tR.Myung Then
                        writeGroupTotals()
                    End If

                    Dim key As String = tR.Storage + " / " + tR.StorageName

                    ' Repeated keys accumulate; for example, two rows at one storage receiving 5
                    ' and 3 give (8, 0).
                    If totals.Keys.Contains(key) Then
                        totals(key) = Tuple.Create(totals(key).Item1 + tR.inAmount, totals(key).Item2 + tR.OutAmount)
                    Else
                        totals.Add(key, Tuple.Create(tR.inAmount, tR.OutAmount))
                    End If

                    lastProductName = tR.Myung

                    rowIndex += 1

                    ' Rows grow in blocks of 100 and the spare rows are trimmed after the loop.
                    If rowIndex >= .RowCount Then
                        .RowCount += 100
                    End If

                    ' Val turns the eight-digit date into a number, and the mask inserts hyphens
                    ' after the fourth and sixth digits.
                    .Cells(rowIndex, .Columns("취급일자").Index).Value = Format(Val(tR.dmYmd), "0000-00-00")                '취급일자
                    .Cells(rowIndex, .Columns("보고구분").Index).Value = tR.BogoGubun                                   '보고구분
                    .Cells(rowIndex, .Columns("제품명").Index).Value = tR.Myung                                    '제품명
                    .Cells(rowIndex, .Columns("제품코드").Index).Value = tR.Code                                    '제품코드
                    .Cells(rowIndex, .Columns("제조번호").Index).Value = tR.Jejono                                   '제조번호
                    .Cells(rowIndex, .Columns("일련번호").Index).Value = tR.ilno                                    '일련번호
                    .Cells(rowIndex, .Columns("저장소").Index).Value = tR.Storage + " / " + tR.StorageName    '저장소
                    ' Zero quantities are shown blank on detail rows, while total rows always show
                    ' their numbers.
                    .Cells(rowIndex, .Columns("입고수량").Index).Value = IIf(tR.inAmount = 0, "", tR.inAmount)                  '입고수량
                    .Cells(rowIndex, .Columns("출고수량").Index).Value = IIf(tR.OutAmount = 0, "", tR.OutAmount)                 '출고수량
                    .Cells(rowIndex, .Columns("보고유형").Index).Value = tR.BogoYuhyung                              '보고유형
                    .Cells(rowIndex, .Columns("상태").Index).Value = tR.Status                                    '상태
                    .Cells(rowIndex, .Columns("상대업체명").Index).Value = tR.OpDrugName                              '상대업체명
                    .Cells(rowIndex, .Columns("보고일자").Index).Value = tR.BogoYmd                                  '보고일자

                End If
            Next

            ' Flushes the last product's totals; with no matching rows the dictionary is empty and
            ' nothing is written.
            writeGroupTotals()

            ' Cuts off the unused rows left from block growth.
            .RowCount = .GetLastNonEmptyRow(NonEmptyItemFlag.Data) + 1

        End With


    End Sub
#End Region

#Region "종료버튼 클릭"
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
#End Region

#Region "제품명 입력포커스"
    ''' <summary>
    ''' Switches input to Hangul so Korean product names can be typed directly.
    ''' </summary>
    Private Sub txtMyung_Enter(sender As Object, e As EventArgs) Handles txtMyung.Enter
        txtMyung.ImeMode = ImeMode.Hangul
    End Sub

    Private Sub txtMyung_KeyDown(sender As Object, e As KeyEventArgs) Handles txtMyung.KeyDown
        ' Enter runs the same search as the search button.
        If e.KeyCode = Keys.Enter Then
            Call ListLoad()
        End If
    End Sub
#End Region

#Region "출력버튼"
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click

        Dim xHead1 As String
        Dim xHead2 As String
        Dim pHead1 As String
        Dim pHead2 As String

        ' Print font codes: the first for the large title, the second for the smaller range and
        ' page line.
        xHead1 = "/fn""돋움""/fz""20""/fb0/fi0/fu0/fk0/fs1"
        xHead2 = "/fn""돋움""/fz""10""/fb0/fi0/fu0/fk0/fs2"

        '인쇄할때 상단 제목 및 기타 표시문구

        pHead1 = "/c" & xHead1 & "제품별 수불이력" & "/n /n "
        ' Uses the stored range of the last search, not the current picker values; /r places the
        ' page number on the right.
        pHead2 = "/l" & xHead2 & "취급일자 : " & Format(Val(Symd), "0000-00-00") & "~" & Format(Val(Eymd), "0000-00-00") & "/r#Page : /p" & "/n "

        '스프레드 출력한다
        Call SpreadPrint(sprStock, 0, pHead1, pHead2, True, PrintHeader.Hide, PrintHeader.Hide)

    End Sub
#End Region

#Region "엑셀로 전환"
    Private Sub btnExcel_Click(sender As Object, e As EventArgs) Handles btnExcel.Click
        ' Exports the grid exactly as currently filled, total rows included.
        Call SaveExcel("수불이력", sprStock, True)
    End Sub
#End Region

End Class
