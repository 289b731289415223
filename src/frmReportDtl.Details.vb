' Builds the report-detail form's grids from a report-detail DataTable fetched by Get_Reportdtl,
' in one of three modes picked by radio buttons. The first mode is a product list with per-code
' and per-name subtotals. The second groups records under one header row per user report ID, with
' an optional chart filter. The third is a verification sheet that matches IDs from the fetched
' table against local drugmanagement rows. ListLoad_ReportDtl drives every mode and uses the
' helpers here to query drugmanagement, look up product names and write detail rows. A shared Row
' counter, passed ByRef, grows the sheet in blocks of 100, and the unused tail is trimmed at the
' end.
Imports DevComponents.DotNetBar

Partial Public Class frmReportDtl
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Doubles backslashes and then single quotes, so a value of O'K\1 becomes O''K\\1 before it is
    ''' put inside a quoted SQL literal.
    ''' </summary>
    Private Function EscapeSqlText(ByVal value As String) As String
        Return Replace(Replace(value, "\", "\\"), "'", "''")
    End Function

    '220907
    Private Function ListLoad_ReportDtl(ByVal fg As String, ByVal fg2 As String, ByVal fg3 As String) As Boolean
        ' Empties both sheets first, so rows left from an earlier search or another mode never mix
        ' with the new result.
        DetailSheet.Sheets("검색").RowCount = 0
        DetailSheet.Sheets("보고검증").RowCount = 0

        Dim dtAPI As DataTable
        dtAPI = Get_Reportdtl(LogR.NimsKey, CategoryCode, fg, fg2, fg3, StartDate, EndDate)
        ' A Nothing result ends the load with False and leaves the cleared sheets empty.
        If dtAPI Is Nothing Then Return False

        Dim shtAPI As FarPoint.Win.Spread.SheetView = DetailSheet.Sheets(0)
        ' Starts at -1 because every writer increments Row before writing, so the first row
        ' written is row 0.
        Dim Row As Integer = -1
        If dtAPI.Rows.Count > 0 Then
            Select Case True
                Case optSearchGu0.Checked
                    Dim sortBy As SearchSort = GetSearchSort()
                    Dim records As List(Of OpenAPIRecord) = GetApiRecords(dtAPI, sortBy)

                    Dim apiRecordIndex As Integer
                    For apiRecordIndex = 0 To records.Count - 1
                        Dim _targetRecord = records(apiRecordIndex)

                        ' Shows the date only on the first record or when it differs from the
                        ' previous record. For dates 20220901, 20220901, 20220902 the middle row's
                        ' date cell stays blank.
                        ReportDtlDisplay(Row, _targetRecord,,, apiRecordIndex = 0 OrElse records(apiRecordIndex - 1).dmYmd <> _targetRecord.dmYmd)

                        ' Acts only at the end of a run of equal codes. FindAll sums Nsu over
                        ' every record with that code in the whole list, not just the current run.
                        If apiRecordIndex = records.Count - 1 OrElse Not _targetRecord.IsSameCode(records(apiRecordIndex + 1)) Then
                            If sortBy = SearchSort.코드순 Then
                                Dim foundObjs = records.FindAll(Function(x) _targetRecord.IsSameCode(x))
                                Dim total = foundObjs.Sum(Function(x) x.Nsu)
                                SumDisplay(Row, total, "제품", Nothing)
                            End If

                            ' Nested, so a name subtotal comes after the last product subtotal for
                            ' that name. For records (X,N), (X,N), (Y,N), (Z,M), the second gets
                            ' no sum, the third gets subtotal Y and then name subtotal N covering
                            ' the first three, and the fourth gets Z then M.
                            If apiRecordIndex = records.Count - 1 OrElse Not _targetRecord.IsSameMyung(records(apiRecordIndex + 1)) Then
                                Dim rowsForMyung = records.FindAll(Function(x) _targetRecord.IsSameMyung(x))
                                Dim total = rowsForMyung.Sum(Function(x) x.Nsu)
                                SumDisplay(Row, total, "명칭", _targetRecord.Myung)
                            End If
                        End If
                    Next

                Case optSearchGu1.Checked
                    ' Filter value: the first 8 characters, zero-padded when numeric, so 123
                    ' becomes 00000123. Any non-numeric entry becomes empty, which turns the chart
                    ' filter off.
                    Dim Chart As String = Microsoft.VisualBasic.Left(txtChart.Text, 8)

                    If IsNumeric(Chart) Then
                        Chart = Format(Val(Chart), "00000000")
                    Else
                        Chart = ""
                    End If

                    ' Sorting by user report ID keeps each ID's records together, which the
                    ' header-on-change logic below depends on.
                    Dim rows As DataRow() = dtAPI.Select("", "USR_RPT_ID_NO ")

                    Dim no_bf As String = ""
                    Dim usno As String = ""

                    Dim ChartRead As Boolean = False

                    For Each r As DataRow In rows

                        '사용자보고식별번호 정보 추출
                        Dim api As OpenAPIRecord = Nothing
                        OpenAPIRead(r, api, "reportdtl")
                        api.Myung = Get_PrdMyung(api.Code)

                        ' A new ID starts a group. Clearing no_bf makes the group's first record
                        ' always show its date.
                        If usno <> api.Userno Then
                            usno = api.Userno
                            no_bf = ""

                            '20230331 - Start
                            'ID번호 확인 로직 추가

                            Dim c_Chart As String = ""
                            Dim c_Suname As String = ""

                            ' When a chart filter is set and the local chart differs, ChartRead
                            ' goes False. Later records with the same ID skip this block, so the
                            ' whole group is left out.
                            Dim bl = Select_ChartSuname(fg, fg2, fg3, api.Userno, c_Chart, c_Suname)
                            If Chart <> "" AndAlso Chart <> c_Chart Then
                                ChartRead = False
                                Continue For
                            End If

                            Row = Row + 1
                            ' Grows the sheet 100 rows at a time instead of per row; the extra
                            ' blank rows are trimmed after the loop.
                            If Row >= shtAPI.RowCount Then shtAPI.RowCount += 100

                            ' The header spans every column so the ID and patient text can use the
                            ' full width.
                            shtAPI.AddSpanCell(Row, 0, 1, shtAPI.ColumnCount)

                            ' Shows name(chart) when a local drugmanagement row exists; otherwise
                            ' a not-found message, which is painted red below.
                            Dim Sname As String = IIf(bl, c_Suname & "(" & c_Chart & ")", "연계보고 데이터가 존재하지 않습니다.")
                            shtAPI.Cells(Row, shtAPI.Columns(" ").Index).Value = api.Userno & "   ☞ " & Sname

                            shtAPI.Cells(Row, shtAPI.Columns(" ").Index).Font = New Font(DetailSheet.Font, FontStyle.Bold)
                            shtAPI.Cells(Row, shtAPI.Columns(" ").Index).BackColor = Color.FromArgb(235, 210, 200)
                            If Not bl Then
                                shtAPI.Cells(Row, shtAPI.Columns(" ").Index).ForeColor = Color.Red
                            End If

                            ChartRead = True
                        End If

                        If ChartRead Then
                            ' Within a group, the date is shown only when it differs from the
                            ' previous record's date.
                            Dim Overlap = IIf(no_bf = api.dmYmd, False, True) '221019
                            ReportDtlDisplay(Row, api,,, Overlap) '220909

                            '20230330 - End

                        End If

                        ' Remembers this record's date for the next comparison. It is not reached
                        ' when the group is skipped by Continue For.
                        no_bf = api.dmYmd
                    Next

                Case optSearchGu2.Checked '220825
                    Dim usrNoList As New List(Of String)
                    Dim BogoCycleList As New List(Of String)
                    Dim DataList As New List(Of ReportData)

                    '통합보고 NIMS 사용자보고식별번호 추출
                    For Each r As DataRow In dtAPI.Rows
                        ' Collects each distinct user report ID from the fetched table, trimmed,
                        ' with DBNull turned into an empty string.
                        Dim CheckData = Trim(r("USR_RPT_ID_NO") & "")
                        If Not usrNoList.Contains(CheckData) Then usrNoList.Add(CheckData)
                    Next

                    ' Adds local IDs for this business and filter that are not already listed. The
                    ' list holds fetched IDs first, then local-only IDs, with no duplicates.
                    Dim Query As String = " SELECT dm_userno, dm_bogoymd, dm_ymd, dm_toyakgyobu, dm_send, dm_bogocode, dm_refuserno FROM drugmanagement "
                    Query &= " WHERE dm_saup = '" & EscapeSqlText(LogR.Saup) & "' "
                    Query &= Me(fg, fg2, fg3) '//220922

                    Dim dtDM As DataTable = My_SELECT(Connection, Query, WSREC.DBDir)
                    If dtDM.Rows.Count > 0 Then
                        For Each r2 As DataRow In dtDM.Rows
                            Dim CheckUserNo = Trim(r2("dm_userno") & "")
                            If Not usrNoList.Contains(CheckUserNo) Then usrNoList.Add(CheckUserNo)
                        Next
                    End If

                    Dim shtCheck As FarPoint.Win.Spread.SheetView = DetailSheet.Sheets("보고검증")
                    ' Presizes one row per ID. Rows for unsent IDs are left blank here and removed
                    ' later.
                    shtCheck.RowCount = usrNoList.Count

                    Dim NoBogoLists As New List(Of Integer)

                    For i = 0 To usrNoList.Count - 1
                        ' With chkNoBogo on, an ID is dropped when chkDmSend is False, meaning a
                        ' drugmanagement row referencing it has dm_send 0.
                        If chkNoBogo.Checked AndAlso Not chkDmSend(usrNoList(i)) Then
                            NoBogoLists.Add(i)
                        Else
                            '사용자보고식별번호
                            shtCheck.Cells(i, shtCheck.Columns("사용자보고식별번호").Index).Value = usrNoList(i)
                            '참조사용자식별번호
                            shtCheck.Cells(i, shtCheck.Columns("참조사용자식별번호").Index).Value = SearchRefUserNo(usrNoList(i))

                            '보고종류
                            Dim BogoCycle As String = ""

                            ' Maps the first three characters of the ID to a report type; any
                            ' other prefix is treated as a web report.
                            Select Case Microsoft.VisualBasic.Left(usrNoList(i), 3)
                                Case "PMM"
                                    BogoCycle = "조제"
                                Case "SLM"
                                    BogoCycle = "판매"
                                Case "PCM"
                                    BogoCycle = "구입"
                                Case "TNT"
                                    BogoCycle = "양도"
                                Case "TNI"
                                    BogoCycle = "양수"
                                Case "MCM"
                                    BogoCycle = "투약"
                                Case "AAR"
                                    BogoCycle = "폐기"
                                Case "SMM"
                                    BogoCycle = "저장소이동"
                                Case Else
                                    BogoCycle = "웹보고"
                            End Select
                            shtCheck.Cells(i, shtCheck.Columns("보고종류").Index).Value = BogoCycle

                            ' The first matching fetched row fills the NIMS columns; when there is
                            ' none, the row is marked X with a missing-report note.
                            Dim selectDt = dtAPI.Select("USR_RPT_ID_NO = '" & usrNoList(i) & "' ")
                            If selectDt.Count > 0 Then
                                Dim api As New OpenAPIRecord
                                OpenAPIRead(selectDt(0), api, "reportdtl")
                                'Nims보고일자
                                shtCheck.Cells(i, shtCheck.Columns("Nims보고일자").Index).Value = Format(Val(api.BogoYmd), "0000-00-00")
                                'Nims취급일자
                                shtCheck.Cells(i, shtCheck.Columns("Nims취급일자").Index).Value = Format(Val(api.dmYmd), "0000-00-00")
                                'Nims처방전발급번호
                                shtCheck.Cells(i, shtCheck.Columns("Nims처방전발급번호").Index).Value = api.Gyobu
                                'Nims보고
                                shtCheck.Cells(i, shtCheck.Columns("Nims보고").Index).Value = "O"
                                shtCheck.Cells(i, shtCheck.Columns("Nims보고").Index).ForeColor = Color.Black
                            Else
                                shtCheck.Cells(i, shtCheck.Columns("Nims보고").Index).Value = "X"


                                shtCheck.Cells(i, shtCheck.Columns("Nims보고").Index).Font = New Font(DetailSheet.Font, FontStyle.Bold)
                                shtCheck.Cells(i, shtCheck.Columns("Nims보고").Index).ForeColor = Color.Red
                                shtCheck.Cells(i, shtCheck.Columns("비고").Index).Value = "Nims보고 누락"
                            End If

                            '연계보고
                            Dim selectDtDT = dtDM.Select("dm_userno = '" & usrNoList(i) & "' ")
                            ' The first local row with this ID fills the linked-report columns. It
                            ' can also drop the row when the referenced ID is unsent.
                            If selectDtDT.Count > 0 Then
                                Dim dm As New DrugManagementRecord
                                dmReadFromDT(selectDtDT(0), dm)

                                If chkNoBogo.Checked AndAlso dm.RefUserNo <> "" AndAlso Not chkDmSend(dm.RefUserNo) Then
                                    ' Reached only in the Else branch, so each index is added to
                                    ' NoBogoLists at most once and the list stays in ascending
                                    ' order.
                                    NoBogoLists.Add(i)
                                End If

                                ' Bogo code 1 adds a cancel suffix and 2 adds a change suffix to
                                ' the report type; other codes leave it as is.
                                If dm.BogoCode = "1" Then
                                    shtCheck.Cells(i, shtCheck.Columns("보고종류").Index).Value = BogoCycle & "취소"
                                ElseIf dm.BogoCode = "2" Then
                                    shtCheck.Cells(i, shtCheck.Columns("보고종류").Index).Value = BogoCycle & "변경"
                                End If
                                '연계보고일자
                                shtCheck.Cells(i, shtCheck.Columns("연계보고보고일자").Index).Value = Format(Val(dm.BogoYmd), "0000-00-00")
                                '연계취급일자
                                shtCheck.Cells(i, shtCheck.Columns("연계보고취급일자").Index).Value = Format(Val(dm.Ymd), "0000-00-00")
                                '연계처방전발급번호
                                shtCheck.Cells(i, shtCheck.Columns("연계보고처방전발급번호").Index).Value = dm.ToyakGyobu
                                '연계보고
                                shtCheck.Cells(i, shtCheck.Columns("연계보고보고").Index).Value = "O"
                                shtCheck.Cells(i, shtCheck.Columns("연계보고보고").Index).ForeColor = Color.Black
                            Else
                                ' When both reports are missing, this note replaces the NIMS note,
                                ' because 비고 holds only one value.
                                shtCheck.Cells(i, shtCheck.Columns("연계보고보고").Index).Value = "X"


                                shtCheck.Cells(i, shtCheck.Columns("연계보고보고").Index).Font = New Font(DetailSheet.Font, FontStyle.Bold)
                                shtCheck.Cells(i, shtCheck.Columns("연계보고보고").Index).ForeColor = Color.Red

                                '비고
                                shtCheck.Cells(i, shtCheck.Columns("비고").Index).Value = "연계보고 누락"
                            End If

                            '비고 빨간색 문자 만들기
                            shtCheck.Cells(i, shtCheck.Columns("비고").Index).Font = New Font(DetailSheet.Font, FontStyle.Bold)
                            ' The note cell is styled bold red on every kept row, even when it has
                            ' no text.
                            shtCheck.Cells(i, shtCheck.Columns("비고").Index).ForeColor = Color.Red
                        End If
                    Next

                    If NoBogoLists.Count > 0 Then
                        ' Removes rows from the highest index down so earlier removals do not
                        ' shift later targets. Removing 2 before 5 would move row 5 to 4.
                        For i = NoBogoLists.Count - 1 To 0 Step -1
                            shtCheck.Rows(NoBogoLists(i)).Remove()
                        Next
                    End If

                    ' Copies each remaining verification row into a ReportData item so
                    ' SortAndDisplayData can redisplay the set.
                    For i = 0 To shtCheck.RowCount - 1
                        Dim sId As New ReportData

                        sId.사용자보고식별번호 = shtCheck.Cells(i, shtCheck.Columns("사용자보고식별번호").Index).Value
                        sId.보고종류 = shtCheck.Cells(i, shtCheck.Columns("보고종류").Index).Value
                        sId.Nims보고일자 = shtCheck.Cells(i, shtCheck.Columns("Nims보고일자").Index).Value
                        sId.Nims취급일자 = shtCheck.Cells(i, shtCheck.Columns("Nims취급일자").Index).Value
                        sId.Nims처방전발급번호 = shtCheck.Cells(i, shtCheck.Columns("Nims처방전발급번호").Index).Value
                        sId.Nims보고 = shtCheck.Cells(i, shtCheck.Columns("Nims보고").Index).Value
                        sId.연계보고일자 = shtCheck.Cells(i, shtCheck.Columns("연계보고보고일자").Index).Value
                        sId.연계취급일자 = shtCheck.Cells(i, shtCheck.Columns("연계보고취급일자").Index).Value
                        sId.연계처방전발급번호 = shtCheck.Cells(i, shtCheck.Columns("연계보고처방전발급번호").Index).Value
                        sId.연계보고 = shtCheck.Cells(i, shtCheck.Columns("연계보고보고").Index).Value
                        sId.비고 = shtCheck.Cells(i, shtCheck.Columns("비고").Index).Value
                        sId.참조사용자식별번호 = shtCheck.Cells(i, shtCheck.Columns("참조사용자식별번호").Index).Value

                        DataList.Add(sId)

                    Next


                    Dim sp As New SpreadHelper
                    SpreadHelper.SortAndDisplayData(DetailSheet, DataList)

                    shtCheck = Nothing

            End Select
        End If

        ' Cuts the sheet back to its last row with data, dropping the blank rows added in blocks
        ' of 100.
        shtAPI.RowCount = shtAPI.GetLastNonEmptyRow(FarPoint.Win.Spread.NonEmptyItemFlag.Data) + 1

        shtAPI = Nothing

        Return True
    End Function
    ''' <summary>
    ''' Checks only the first drugmanagement row that references the ID. It returns False only when
    ''' that row's dm_send is 0, and True when no row exists.
    ''' </summary>
    Private Function chkDmSend(ByVal UserNo As String) As Boolean
        Dim Query As String = String.Format(" Select dm_send FROM drugmanagement where dm_refuserno = '{0}' ", EscapeSqlText(UserNo))
        Dim DT As DataTable = My_SELECT(Connection, Query, WSREC.DBDir)

        If DT.Rows.Count > 0 Then
            If Trim(DT.Rows(0)("dm_send") & "") = "0" Then Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Returns the trimmed dm_refuserno of the first local row for this ID, or an empty string when
    ''' none exists.
    ''' </summary>
    Private Function SearchRefUserNo(ByVal UserNo As String) As String
        Dim Query As String = String.Format(" SELECT dm_refuserno FROM drugmanagement WHERE dm_userno = '{0}' ", EscapeSqlText(UserNo))
        Dim DT As DataTable = My_SELECT(Connection, Query, WSREC.DBDir)

        If DT.Rows.Count > 0 Then
            Return Trim(DT.Rows(0)("dm_refuserno") & "")
        End If

        Return ""
    End Function

    ''' <summary>
    ''' Name order when the name radio button is checked; code order otherwise.
    ''' </summary>
    Private Function GetSearchSort() As SearchSort
        If rb명칭순.Checked Then Return SearchSort.명칭순 Else Return SearchSort.코드순
    End Function

    ''' <summary>
    ''' Writes one record on the next row and moves the caller's Row forward. Overlab controls
    ''' whether the date cell is filled.
    ''' </summary>
    Private Sub ReportDtlDisplay(ByRef Row As Integer, apiR As OpenAPIRecord, Optional Chart As String = "", Optional Suname As String = "", Optional Overlab As Boolean = True)
        Dim shtAPI As FarPoint.Win.Spread.SheetView = DetailSheet.Sheets(0)

        Row = Row + 1
        If Row >= shtAPI.RowCount Then shtAPI.RowCount += 100

        If Overlab Then
            shtAPI.Cells(Row, shtAPI.Columns("조제일자").Index).Value = Format(Val(apiR.dmYmd), "0000-00-00")
        End If
        shtAPI.Cells(Row, shtAPI.Columns("제품명").Index).Value = apiR.Myung  '제품명
        shtAPI.Cells(Row, shtAPI.Columns("제품코드").Index).Value = apiR.Code  '제품코드
        shtAPI.Cells(Row, shtAPI.Columns("제조번호").Index).Value = apiR.Jejono  '제조번호
        shtAPI.Cells(Row, shtAPI.Columns("일련번호").Index).Value = apiR.ilno  '일련번호
        shtAPI.Cells(Row, shtAPI.Columns("Nims보고수량").Index).Value = apiR.Nsu  'Nims보고수량
        shtAPI.Cells(Row, shtAPI.Columns("처방전발급번호").Index).Value = apiR.Gyobu  '처방전발급번호
        ' A movement code of 1 shows as incoming and any other value as outgoing.
        shtAPI.Cells(Row, shtAPI.Columns("입출고").Index).Value = IIf(apiR.Subulkiho = "1", "입고", "출고")  '입출고

        ' Status 0, 1 and 2 map to normal, cancelled and changed; any other value leaves the cell
        ' blank.
        Select Case apiR.Status
            Case "0"
                shtAPI.Cells(Row, shtAPI.Columns("상태").Index).Value = "정상"  '상태
            Case "1"
                shtAPI.Cells(Row, shtAPI.Columns("상태").Index).Value = "취소"  '상태
            Case "2"
                shtAPI.Cells(Row, shtAPI.Columns("상태").Index).Value = "변경"  '상태
        End Select

        shtAPI.Cells(Row, shtAPI.Columns("보고방식").Index).Value = apiR.BogoSystem  '보고방식
        shtAPI.Cells(Row, shtAPI.Columns("사용자보고식별번호").Index).Value = apiR.Userno  '사용자보고식별번호
        shtAPI.Cells(Row, shtAPI.Columns("참조사용자보고식별번호").Index).Value = apiR.RefUserno  '참조사용자보고식별번호

        shtAPI = Nothing
    End Sub

    ''' <summary>
    ''' Creates the cache on first use. Misses are stored as empty strings, so a code with no
    ''' product row is not looked up again.
    ''' </summary>
    Private Function Get_PrdMyung(ByVal Code As String) As String
        Dim RValue As String = ""
        If ProductNameCache Is Nothing Then
            ProductNameCache = New Dictionary(Of String, String)
        Else
            If ProductNameCache.Keys.Contains(Code) Then Return ProductNameCache(Code)
        End If

        Dim dt As DataTable

        ' Asks the product-info service for this code and takes the trimmed PRDUCT_NM of the first
        ' row.
        dt = Get_Productinfo_kd(LogR.NimsKey, "1", "", "", Code, "")
        If dt.Rows.Count > 0 Then
            RValue = Trim(dt.Rows(0)("PRDUCT_NM") & "")
        End If
        dt = Nothing

        ProductNameCache.Add(Code, RValue)

        Return RValue
    End Function
    ''' <summary>
    ''' Reads a product name from the local drugproductcode table, returning an empty string when
    ''' there is no match.
    ''' </summary>
    Private Function Get_PrdName(ByVal prdCode As String) As String
        Dim RValue As String = ""

        Dim Query As String = " SELECT dpc_name FROM drugproductcode "
        Query = Query & " WHERE dpc_code = '" & EscapeSqlText(prdCode) & "' "
        Dim dt As DataTable = My_SELECT(Connection, Query, WSREC.DBDir)
        If dt.Rows.Count > 0 Then
            RValue = Trim(dt.Rows(0)("dpc_name") & "")
        End If
        dt = Nothing

        Return RValue
    End Function

    ''' <summary>
    ''' Clears both outputs first, so a False result always leaves Chart and Suname empty. GROUP BY
    ''' collapses the rows to one per user report ID.
    ''' </summary>
    Private Function Select_ChartSuname(fg As String, fg2 As String, fg3 As String, ByVal Userno As String, ByRef Chart As String, ByRef Suname As String) As Boolean
        Suname = ""
        Chart = ""

        Dim Query As String = " SELECT dm_toyaksuname, dm_toyakuserno FROM drugmanagement "
        Query = Query & " WHERE dm_saup = '" & EscapeSqlText(LogR.Saup) & "' "
        Query = Query & " AND dm_userno = '" & EscapeSqlText(Userno) & "' "
        Query = Query & Me(fg, fg2, fg3) '//220922
        Query = Query & " GROUP BY dm_userno "
        Dim dt As DataTable = My_SELECT(Connection, Query, WSREC.DBDir)

        If dt.Rows.Count > 0 Then
            With dt.Rows(0)
                Suname = Trim(.Item("dm_toyaksuname") & "")
                Chart = Trim(.Item("dm_toyakuserno") & "")
            End With
        Else
            Return False
        End If

        dt = Nothing
        Return True
    End Function

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnExcel_Click(sender As Object, e As EventArgs) Handles btnExcel.Click
        ' Names the export after the date range. Start 20220901 and end 20220930 give
        ' 보고상세내역(2022-09-01~2022-09-30).
        SaveExcel("보고상세내역" & Format(Val(StartDate), "(0000-00-00~") & Format(Val(EndDate), "0000-00-00)"), DetailSheet, True)
    End Sub

    ''' <summary>
    ''' Shared by all three buttons. It runs only after the form has loaded and only for the focused
    ''' sender, so a click reloads once even though both the checked and the unchecked button raise
    ''' the event.
    ''' </summary>
    Private Sub optSearchGu0_CheckedChanged(sender As Object, e As EventArgs) Handles optSearchGu0.CheckedChanged, optSearchGu1.CheckedChanged, optSearchGu2.CheckedChanged
        If FormLoadChk Then
            If CType(sender, RadioButton).Focused = False Then Exit Sub

            ' Hides every mode-specific control first; each case then shows only its own controls
            ' and switches the active sheet.
            txtChart.Visible = False
            txtMyung.Visible = False
            lblMyung.Visible = False
            pnlSort.Visible = False
            Select Case True
                Case optSearchGu2.Checked
                    DetailSheet.ActiveSheet = DetailSheet.Sheets("보고검증")
                    chkNoBogo.Visible = True

                Case optSearchGu1.Checked
                    txtChart.Visible = True
                    lblMyung.Visible = True
                    lblMyung.Text = "차트"
                    DetailSheet.ActiveSheet = DetailSheet.Sheets("검색")
                    chkNoBogo.Visible = False
                Case Else
                    pnlSort.Visible = True
                    txtMyung.Visible = True
                    lblMyung.Visible = True
                    lblMyung.Text = "명칭"
                    DetailSheet.ActiveSheet = DetailSheet.Sheets("검색")
                    chkNoBogo.Visible = False
            End Select

            Me.Refresh()
            ListLoad()
        End If
    End Sub

    Private Sub txtMyung_KeyDown(sender As Object, e As KeyEventArgs) Handles txtMyung.KeyDown
        If e.KeyCode = Keys.Enter Then ListLoad()
    End Sub

    Private Sub txtMyung_Enter(sender As Object, e As EventArgs) Handles txtMyung.Enter
        ' Switches the input method to Hangul when the name box gets focus, so names can be typed
        ' without toggling.
        txtMyung.ImeMode = ImeMode.Hangul
    End Sub

End Class
