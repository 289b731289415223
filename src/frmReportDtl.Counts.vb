' Builds a day-by-day check of report counts: ListLoad_ReportCnt pulls per-day totals from the
' Open API and per-record rows from the local drugmanagement table, then walks every date from
' StartDate to EndDate, writing both sets of counts side by side in sprCnt and marking mismatches
' or missing sides in red. GetApiRecords turns an API result table into a filtered, sorted record
' list, and SumDisplay appends a shaded subtotal row to DetailSheet, advancing the caller's row
' index.
Option Strict Off
Option Explicit On
Imports System.Data.SqlClient
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.Model
Imports DevExpress.Export

Partial Public Class frmReportDtl
    Inherits DevComponents.DotNetBar.OfficeForm
#Region "DB, 로그인, 프로그램, 보고서식번호 및 CN변수"

#End Region
#Region "양식관리2 보고건수 체크 함수"
    ''' <summary>
    ''' Returns False only when the API call yields Nothing; otherwise fills one grid row per
    ''' calendar day in the range and returns True.
    ''' </summary>
    Private Function ListLoad_ReportCnt(ByVal fg As String, ByVal fg2 As String, ByVal fg3 As String) As Boolean

        '-------------------------------------------------------------------------------------------------------
        'Open API 데이터 조회 ----- 2018-04-03________________1300.0.0.0___________________________________________
        '-------------------------------------------------------------------------------------------------------
        Me.sprCnt.Sheets(0).RowCount = 0
        ' The API table holds at most one row per day, keyed by column DE in yyyyMMdd form, which
        ' the loop below matches against.
        Dim apiDt As DataTable = modOpenAPI.Get_ReportCnt(Me.LogR.NimsKey, Me.CategoryCode, fg, fg2, fg3, Me.StartDate, Me.EndDate, False)
        If apiDt Is Nothing Then Return False

        Dim wdt As DataTable   '2018-07-03 , 1410.0.0.0
        Dim Sql As String
        ' fg3 = "1" compares on the report date column, any other value on the handling date
        ' column; the same choice labels the grid's date-type cell.
        Dim nDate As String = IIf(fg3 = "1", "dm_bogoymd", "dm_ymd")

        Sql = " SELECT dm_bogoymd, dm_ymd, dm_bogocode, dm_bogostate FROM drugmanagement "
        Sql = Sql & " WHERE dm_saup = '" & Me.LogR.Saup & "' "
        Sql = Sql & Me(fg, fg2, fg3)
        ' The local rows are read once here and then filtered per day in memory with
        ' DataTable.Select, so the loop issues no further queries.
        wdt = My_SELECT(Connection, Sql, WSREC.DBDir)

        ' StartDate such as "20170301" is formatted to "2017-03-01" and converted implicitly to a
        ' DateTime, which Option Strict Off permits.
        Dim fdt As DateTime = Format(Val(StartDate), "0000-00-00")
        Dim ldt As DateTime = Format(Val(EndDate), "0000-00-00")
        With Me.sprCnt.Sheets(0)
            ' Starting at -1 makes the first increment land on row 0; the sheet grows in blocks of
            ' 100 rows whenever r reaches RowCount.
            Dim r As Integer = -1
            Do While True
                r += 1
                If r >= .RowCount Then
                    .RowCount += 100
                End If

                '----------------------------------------------------------------
                '2017년03월01일~2017년08월31일
                '----------------------------------------------------------------
                .Cells(r, .Columns("조회일자구분").Index).Value = IIf(fg3 = "1", "보고일자", "취급일자")
                .Cells(r, .Columns("조회일자").Index).Value = Format(fdt, "yyyy년 MM월 dd일")

                '----------------------------------------------------------------
                '조회일자 total 보고건수
                '----------------------------------------------------------------
                Dim drA() As DataRow = apiDt.Select("DE = '" & Format(fdt, "yyyyMMdd") & "' ")

                ' Each array has two slots: index 0 holds the Open API figures shown in the Nims
                ' columns, index 1 the local counts shown in the 연계 columns.
                Dim apiC(1), nimsC(1), nimsM(1), nimsX(1) As Integer
                '신규, 보고(변경포함)입력/수정, 취소
                Dim nimsIs As Boolean = False
                Dim apiIs As Boolean = False
                Dim diff As Boolean = False
                ' nimsIs marks that the API reported something for this day; apiIs below marks
                ' that local rows exist for it.
                If drA.Count > 0 Then
                    nimsIs = True
                    ' Appending "" turns a DBNull field into an empty string, so Val yields 0
                    ' instead of failing.
                    apiC(0) = Val(drA(0)("RPT_COUNT_T") & "")
                    nimsC(0) = Val(drA(0)("RPT_COUNT_N") & "")
                    nimsM(0) = Val(drA(0)("RPT_COUNT_M") & "")
                    nimsX(0) = Val(drA(0)("RPT_COUNT_C") & "")
                    .Cells(r, .Columns("Nims전체").Index).Value = apiC(0)
                    .Cells(r, .Columns("Nims신규").Index).Value = nimsC(0)
                    .Cells(r, .Columns("Nims변경").Index).Value = nimsM(0)
                    .Cells(r, .Columns("Nims취소").Index).Value = nimsX(0)

                End If

                '----------------------------------------------------------------
                '2018-07-03 보고일자, 취급일자 추가 , 1410.0.0.0
                '----------------------------------------------------------------
                drA = wdt.Select(nDate & " = '" & Format(fdt, "yyyyMMdd") & "' ")
                ' Local counts split by dm_bogocode: '0' is counted as new, '2' as changed, '1' as
                ' cancelled, with the total being all rows for the day.
                If drA.Count > 0 Then
                    apiIs = True
                    apiC(1) = drA.Count
                    drA = wdt.Select(nDate & " = '" & Format(fdt, "yyyyMMdd") & "' AND dm_bogocode = '0' ")
                    nimsC(1) = drA.Count
                    drA = wdt.Select(nDate & " = '" & Format(fdt, "yyyyMMdd") & "' AND dm_bogocode = '2' ")
                    nimsM(1) = drA.Count
                    drA = wdt.Select(nDate & " = '" & Format(fdt, "yyyyMMdd") & "' AND dm_bogocode = '1' ")
                    nimsX(1) = drA.Count

                    '2018-05-16 수정포함 건수
                    If fg2 = "2" Then
                        ' With fg2 = "2", changed rows are added to both the total and the cancel
                        ' count; e.g. total 5, changed 2, cancelled 1 becomes total 7 and
                        ' cancelled 3.
                        apiC(1) += nimsM(1)
                        nimsX(1) += nimsM(1)
                    End If

                    .Cells(r, .Columns("연계전체").Index).Value = apiC(1)
                    .Cells(r, .Columns("연계신규").Index).Value = nimsC(1)
                    .Cells(r, .Columns("연계변경").Index).Value = nimsM(1)
                    .Cells(r, .Columns("연계취소").Index).Value = nimsX(1)
                End If

                '----------------------------------------------------------------
                '2018-07-03 건수 다른 경우 red 표시 및 주석 1410.0.0.0
                '----------------------------------------------------------------
                diff = False
                ' Figures are compared only when both sides have data for the day; each differing
                ' pair of cells is painted red.
                If nimsIs And apiIs Then
                    If apiC(0) <> apiC(1) Then
                        .Cells(r, .Columns("Nims전체").Index).ForeColor = Color.Red
                        .Cells(r, .Columns("연계전체").Index).ForeColor = Color.Red
                        diff = True
                    End If
                    If nimsC(0) <> nimsC(1) Then
                        .Cells(r, .Columns("Nims신규").Index).ForeColor = Color.Red
                        .Cells(r, .Columns("연계신규").Index).ForeColor = Color.Red
                        diff = True
                    End If
                    If nimsM(0) <> nimsM(1) Then
                        .Cells(r, .Columns("Nims변경").Index).ForeColor = Color.Red
                        .Cells(r, .Columns("연계변경").Index).ForeColor = Color.Red
                        diff = True
                    End If
                    If nimsX(0) <> nimsX(1) Then
                        .Cells(r, .Columns("Nims취소").Index).ForeColor = Color.Red
                        .Cells(r, .Columns("연계취소").Index).ForeColor = Color.Red
                        diff = True
                    End If
                End If
                ' Outcome: any difference gives X with a count-difference note, API-only gives X
                ' with a missing-linked note, local-only gives X with a missing-Nims note,
                ' matching gives O, and a day with neither stays blank.
                If diff Then
                    .Cells(r, .Columns("점검결과").Index).Value = "X"
                    .Cells(r, .Columns("비고").Index).Value = "보고건수 차이"
                ElseIf nimsIs And Not apiIs Then
                    .Cells(r, .Columns("점검결과").Index).Value = "X"
                    .Cells(r, .Columns("비고").Index).Value = "연계보고 누락"
                ElseIf Not nimsIs And apiIs Then
                    .Cells(r, .Columns("점검결과").Index).Value = "X"
                    .Cells(r, .Columns("비고").Index).Value = "Nims보고 누락"
                ElseIf nimsIs And apiIs Then
                    .Cells(r, .Columns("점검결과").Index).Value = "O"

                End If

                    .Cells(r, .Columns("점검결과").Index).Font = New Font(Me.sprCnt.Font, FontStyle.Bold)
                    ' Anything but "X", including a blank result, is drawn in blue.
                    .Cells(r, .Columns("점검결과").Index).ForeColor = IIf(Trim(.Cells(r, .Columns("점검결과").Index).Value) = "X", Color.Red, Color.Blue)

                    .Cells(r, .Columns("비고").Index).Font = New Font(Me.sprCnt.Font, FontStyle.Bold)
                    .Cells(r, .Columns("비고").Index).ForeColor = Color.Red

                    fdt = fdt.AddDays(1)
                    ' yyyyMMdd strings sort in date order, so plain string comparison ends the
                    ' loop after EndDate.
                    If Format(fdt, "yyyyMMdd") > Format(ldt, "yyyyMMdd") Then Exit Do

            Loop
            ' Drops the unused tail of the last 100-row block.
            .RowCount = .GetLastNonEmptyRow(NonEmptyItemFlag.Data) + 1
        End With

        Return True

    End Function
#End Region
#Region "컨트롤 이벤트"
    ''' <summary>
    ''' Each row is read into a record, its product name is looked up from its code, and the list is
    ''' then narrowed by the name box and ordered.
    ''' </summary>
    Private Function GetApiRecords(ByVal dt As DataTable, ByVal sort As SearchSort) As List(Of modStructure.OpenAPIRecord)
        Dim apiDatas As New List(Of modStructure.OpenAPIRecord)
        For Each row As DataRow In dt.Rows
            Dim apiD As New modStructure.OpenAPIRecord()
            Call OpenAPIRead(row, apiD, "reportdtl")
            apiD.Myung = Get_PrdMyung(apiD.Code)
            apiDatas.Add(apiD)
        Next
        Dim mfind As String = Trim(txtMyung.Text)
        ' An empty or blank name box keeps every record; otherwise only names containing the text,
        ' compared case-sensitively, remain.
        If mfind <> "" Then apiDatas = apiDatas.FindAll(Function(x) x.Myung.Contains(mfind))
        ' Both orders group by Subulkiho first; 명칭순 then sorts by name and date before code, the
        ' other order by code, Jejono and ilno before date.
        If sort = SearchSort.명칭순 Then
            apiDatas = apiDatas.OrderBy(Function(x) x.Subulkiho).ThenBy(Function(x) x.Myung).ThenBy(Function(x) x.dmYmd).ThenBy(Function(x) x.Code).ThenBy(Function(x) x.Jejono).ThenBy(Function(x) x.ilno).ToList()
        Else
            apiDatas = apiDatas.OrderBy(Function(x) x.Subulkiho).ThenBy(Function(x) x.Code).ThenBy(Function(x) x.Jejono).ThenBy(Function(x) x.ilno).ThenBy(Function(x) x.dmYmd).ToList()
        End If

        Return apiDatas
    End Function

    ''' <summary>
    ''' row is ByRef, so the caller's position moves to the new subtotal row and later rows follow
    ''' it.
    ''' </summary>
    Private Sub SumDisplay(ByRef row As Integer, ByVal sumValue As Decimal, ByVal sumText As String, Optional ByVal myung As String = Nothing)
        With Me.DetailSheet.Sheets(0)
            row += 1
            If row >= .RowCount Then .RowCount += 100
            ' A 명칭 subtotal gets a darker green than other subtotals, so the levels can be told
            ' apart.
            .Cells(row, 0, row, .ColumnCount - 1).BackColor = If(sumText = "명칭", Color.FromArgb(200, 255, 200), Color.FromArgb(230, 255, 230))
            .Cells(row, .Columns("제품명").Index).Value = myung
            .Cells(row, .Columns("제품코드").Index).Value = String.Format("{0}별 보고수량 합계: ", sumText)
            .Cells(row, .Columns("제품코드").Index).HorizontalAlignment = CellHorizontalAlignment.Right
            ' The label spans from 제품코드 up to the column just before Nims보고수량, where the sum is
            ' written.
            .AddSpanCell(row, .Columns("제품코드").Index, 1, .Columns("Nims보고수량").Index - .Columns("제품코드").Index)
            .Cells(row, .Columns("Nims보고수량").Index).Value = sumValue
            sumValue = 0
        End With

    End Sub
#End Region
End Class
