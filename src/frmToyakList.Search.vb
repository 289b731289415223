' Loads order lines for the chosen date range into the sprList grid and filters them. ListLoad
' builds a list of accepted ys codes and queries the jy and jr tables once per calendar month in
' the range. It merges those results into one DataTable and, for inpatient searches, fills a ward
' code per row. It then sorts the rows, writes each row that passes the ward and code filters into
' sheet 0, and keeps the built jyRecord in column 0's Tag. The Searching and SearchCancel flags
' link ListLoad to btnCancel_Click. ListLoad checks for a cancel between months and between rows,
' and every exit from the load goes through SearchEnd to restore the controls.
Imports DevComponents.DotNetBar
Imports FarPoint.Win
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType

Partial Public Class frmToyakList
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Takes no arguments and reads every filter from form controls. It leaves sheet 0 with one row
    ''' per shown order line, plus a total row when a code filter is set.
    ''' </summary>
    Private Sub ListLoad()
        ' With 완료 checked, the 완료 sheet is made active and ListLoad_Complete does the whole load
        ' in place of the code below.
        If optOK.Checked Then
            sprList.ActiveSheet = sprList.Sheets("완료")
            ListLoad_Complete()
            Return
        Else
            sprList.ActiveSheet = sprList.Sheets("미처리")
        End If

        ' 접수별 데이터 가져오기
        Dim ysList As New Generic.List(Of String)
        Dim RowCnt As Integer
        Dim Row As Integer
        Dim SpanCount As Integer
        Dim S As String

        ' Searching lets btnCancel_Click tell a running search from an idle one. SearchCancel is
        ' cleared here so a cancel left over from an earlier run does not stop this one.
        Searching = True
        SearchCancel = False
        ' Takes characters 15 to 19 of the returned user number and converts them with Val, so
        ' leading zeros are dropped: "00042" shows as 42.
        txtUserSeq.Text = Val(Mid(Get_UserNo("MCM", LogR.Saup), 15, 5))

        If optOK.Checked Then
            sprList.Sheets(0).Columns(0).Visible = False
            btnBatch.Enabled = False
        Else
            sprList.Sheets(0).Columns(0).Visible = True
            btnBatch.Enabled = True
        End If
        ' The grid is emptied first, and the row loop later relies on View.RowCount starting at 0.
        sprList.Sheets(0).RowCount = 0

        ' The search button stays disabled until SearchEnd enables it again, so a second ListLoad
        ' cannot start from it during this one.
        CtrlEabled(False, btnSearch)
        ' Collects the ys codes that the monthly query accepts through its jy_yscode IN list.
        ' ys_yakgu is compared as text, not as a number.
        S = " SELECT ys_code FROM ys "
        S += " WHERE ys_etc2 IN ('1', '2') "
        S += " AND ys_yakgu >= '3' "
        Dim dt = My_SELECT(Connection, S, WSREC.DBDir)
        If dt.Rows.Count > 0 Then
            For Each dr As DataRow In dt.Rows
                ysList.Add(Trim(dr.Item("ys_code") & ""))
            Next
        End If

        '코드 재사용을 위해서 조회 후 정렬과 그리기 부분만 수정해서 사용함
        ' 아래는 그리드에 나열하기 위한 코드
        Dim Weibgu As String = IIf(optWe.Checked, "2", "1")
        ' Only the first space-separated token of the chart box is used, so "00123 abc" filters on
        ' chart 00123.
        Dim Chart As String = Trim(Split(Trim(txtChart.Text), " ")(0))
        Dim Jinchal As String = Trim(cmbJinchal.SelectedValue)
        Dim Ward As String = Trim(cmbWard.SelectedValue)
        Dim YCode As String = Trim(txtYCode.Text)

        Dim dSymd As Date = StartDatePicker.Value
        Dim dEymd As Date = EndDatePicker.Value
        ' dLoopymd walks the range one month at a time. After the first pass only its year and
        ' month matter.
        Dim dLoopymd As Date = dSymd
        Dim dtWork As New DataTable

        Dim tSymd As String
        Dim tEymd As String
        Dim jyMonth As String

        SpanCount = 0

        BarVisible(True)

        Do

            If SearchCancel Then
                sprList.Sheets(0).RowCount = 0
                Msg("조회가 취소되었습니다.", MessageBoxButtons.OK, 1, "")
                GoTo SearchEnd
            End If
            ' 병동 및 입원일자 옵션에 따라 N개월의 데이터를 조회하도록 하는데 1일~말일에서 뽑지 않고 조회기간에서 조회하도록 수정
            jyMonth = Format(dLoopymd, "yyyyMM")
            ' Each month's day window is clipped to the range. For 2023-03-15 to 2023-05-10 the
            ' passes cover 20230315–20230331, 20230401–20230430 and 20230501–20230510.
            If Format(dLoopymd, "yyyyMM") <> Format(dSymd, "yyyyMM") Then
                tSymd = jyMonth & "01"
            Else
                tSymd = jyMonth & Format(dLoopymd, "dd")
            End If

            If Format(dLoopymd, "yyyyMM") <> Format(dEymd, "yyyyMM") Then
                tEymd = jyMonth & System.DateTime.DaysInMonth(dLoopymd.Year, dLoopymd.Month)
            Else
                tEymd = jyMonth & Format(dEymd, "dd")
            End If

            Dim DateList = New List(Of String)
            ' Both yyyyMMdd ends are in the same month, so counting up between them as integers
            ' gives every day: 20230315 to 20230331 gives 17 dates.
            For i As Integer = tSymd To tEymd
                DateList.Add(i)
            Next

            Bar.Text = Format(dLoopymd, "yyyy년 MM월 데이터 테이블에 쌓는 중...")
            ' DoEvents lets the progress text paint and lets a click on btnCancel set SearchCancel
            ' before the next month's check.
            Application.DoEvents()

            S = " SELECT jy_auto, jy_jrauto, jy_ymd, jy_chart, jy_yuhyung, jy_weibgu, jy_myung, jy_hcode, " & vbCrLf
            S += " jy_jinchal, jy_yscode, jy_ilto, jy_haesu, jy_chongto, jy_htoyak, jy_etc18, jy_etc19, jy_tewonyak, " & vbCrLf
            ' Decryptsql supplies the column expressions aliased wjjumin and wjetc22, which the
            ' row loop reads by those aliases. The bscode column reserves a slot that the
            ' inpatient pass fills later.
            S += " jr_suname, " & modCrypt.Decryptsql("wj_jumin", "wjjumin") & ", " & vbCrLf
            S += " ys_notbatch, wj_etc15," & String.Format("{0}, wj_enctype, '' bscode ", modCrypt.Decryptsql("wj_etc22", "wjetc22")) & vbCrLf
            ' The table names carry the month, so each pass reads only that month's jy and jr
            ' tables.
            S += " FROM " & WSREC.JinryoDir & LogR.Saup & ".jy" & jyMonth & vbCrLf
            S += " INNER JOIN " & WSREC.JinryoDir & LogR.Saup & ".jr" & jyMonth & vbCrLf
            S += " ON jy_jrauto = jr_auto " & vbCrLf
            S += " LEFT JOIN ys " & vbCrLf
            S += " ON jy_yscode = ys_code " & vbCrLf
            S += " LEFT JOIN wj " & vbCrLf
            S += " ON jy_chart = wj_chart " & vbCrLf
            S += " WHERE jy_saup = '" & Saup & "' " & vbCrLf
            S += " AND jy_ymd IN ('" & Join(DateList.ToArray, "','") & "') " & vbCrLf
            S += " AND jy_yscode IN ('" & Join(ysList.ToArray, "','") & "') " & vbCrLf
            S += " AND jy_weibgu = '" & Weibgu & "' " & vbCrLf
            S += " AND jy_wecode <> '' " & vbCrLf
            S += " AND jy_dpgubun < '01' " & vbCrLf
            S += " AND jy_gu <> '8' " & vbCrLf
            If Chart <> "" Then
                ' The chart and 진찰 values go through MySqlHelper.EscapeString before they are
                ' placed inside quotes.
                S += " AND jy_chart = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(Chart) & "' "
            End If

            If Jinchal <> "" Then
                S += " AND jy_jinchal = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(Jinchal) & "' "
            End If

            ' optNot keeps rows whose jy_etc18 is not '1', with null counted as '0'. Otherwise
            ' only rows with '1' are kept.
            If optNot.Checked Then
                S += " AND IFNULL(jy_etc18, '0') <> '1' "
            Else
                S += " AND IFNULL(jy_etc18, '0') = '1' "
            End If
            S += " AND jy_dc <> '1' "

            ' Grouping by jy_auto keeps one row per jy_auto even when the wj join matches more
            ' than one row for a chart.
            S += " GROUP BY jy_auto "
            S += " ORDER BY jy_ymd, jy_chart, jy_jrauto "

            ' A month without its monthly table adds nothing, and the loop moves on to the next month.
            ' Any other query error is shown and ends the search.
            Try
                ' The When filter runs TableCheck only after a query has failed, so months that
                ' succeed cost no table lookups.
                dt = My_SELECT(Connection, S, WSREC.DBDir)
                ' Merge appends each month's rows. On the first pass the empty dtWork takes its
                ' schema from the result because of MissingSchemaAction.Add.
                dtWork.Merge(dt, True, MissingSchemaAction.Add)
            Catch When Not (TableCheck(WSREC.JinryoDir & LogR.Saup, "jy" & jyMonth) AndAlso TableCheck(WSREC.JinryoDir & LogR.Saup, "jr" & jyMonth))
            Catch ex As Exception
                sprList.Sheets(0).RowCount = 0
                Msg(Format(dLoopymd, "yyyy년 MM월 데이터 조회 중 오류가 발생했습니다.") & vbCrLf & ex.Message, MessageBoxButtons.OK, 1, "")
                GoTo SearchEnd
            End Try

            ' 여기서 JY_YMD 로 데이트 리스트 만큼 돌려서 테이블이 생성되어있는지 확인 후 있으면 쿼리 실행후 머지, 없으면 패스
            dLoopymd = dLoopymd.AddMonths(1)
        Loop While Format(dLoopymd, "yyyyMM") <= Format(dEymd, "yyyyMM")

        ' When no month returned rows, nothing is drawn and control goes straight on to the
        ' row-count trim and the total check.
        If dtWork.Rows.Count > 0 Then
            ' 병동 조회는 병동 이력을 보는 것이기 때문에 좀더 확실한 조회를 위해서 bscode를 매번 조회하도록 수정
            If Weibgu = "1" Then
                ' 변동사항이 생기면 각각 한번씩만 복용 할 수 있도록 하기 위해서 접수순 데이터 먼저 불러오기 
                For i As Integer = 0 To dtWork.Rows.Count - 1
                    ' Only when Weibgu is "1" does each row get its ward code from BsCodeSeek by
                    ' chart and date. Otherwise bscode keeps the value the query selected, and the
                    ' nine-character check below leaves the ward cell blank.
                    Dim Chart2 = Trim(dtWork.Rows(i).Item("jy_chart") & "")
                    Dim Ymd = Trim(dtWork.Rows(i).Item("jy_ymd") & "")

                    Dim BsCode = BsCodeSeek(Weibgu, Chart2, Ymd)
                    ' 병동코드
                    dtWork.Rows(i).Item("bscode") = BsCode

                    Bar.Text = Format(dLoopymd, "병동데이터를 데이터 테이블에 쌓는 중...")
                    Bar.Refresh()
                Next
            End If

            Dim View As SheetView = sprList.Sheets(0)
            Dim nums As Integer = 0

            Dim orderByStr As String
            'Sort [정렬] 
            Dim pSort As Double
            Dim dr() As DataRow
            ' Val reads the leading number of the combo text: 1 sorts by chart, 2 by ward code,
            ' and any other value by date.
            pSort = Val(cmbSort.Text)
            If pSort = 1 Then
                orderByStr = "jy_chart, jy_ymd, jy_jrauto "
            ElseIf pSort = 2 Then
                orderByStr = "bscode, jy_ymd, jy_jrauto, jy_chart"
            Else
                orderByStr = "jy_ymd, jy_chart, jy_jrauto"
            End If

            ' An empty filter with a sort string returns all merged rows as one ordered array.
            ' This order replaces the ORDER BY of each monthly query.
            dr = dtWork.Select("", orderByStr)

            RowCnt = dr.Count
            Row = View.RowCount
            ' Space is reserved for every merged row, but Row only advances for rows that pass the
            ' ward and code filters. Shown rows are therefore packed at the top, and the unused
            ' tail is cut after the loop.
            View.RowCount = Row + RowCnt

            Dim BeforeDataKey As String = ""
            Dim SkCode As String = ""
            For i As Integer = 0 To RowCnt - 1

                If SearchCancel Then
                    sprList.Sheets(0).RowCount = 0
                    Msg("조회가 취소되었습니다.", MessageBoxButtons.OK, 1, "")
                    GoTo SearchEnd
                End If

                With dr(i)
                    Dim jyRec As New modStructure.jyRecord
                    Dim BsCode = Trim(.Item("bscode") & "")

                    ' The ward name is looked up for every row so the filter below can compare it
                    ' with cmbWard's selected value.
                    Dim WardName As String = StationSeek(BsCode)

                    jyRec.Ymd = Trim(.Item("jy_ymd") & "")
                    jyRec.Chart = Trim(.Item("jy_chart") & "")
                    jyRec.Weibgu = Trim(.Item("jy_weibgu") & "")


                    If Ward = "" OrElse Ward = WardName Then
                        jyRec.ysCode = Trim(.Item("jy_yscode") & "")

                        ' 사용연장 처리
                        jyRec.yCode = yCodeSeek(jyRec.ysCode, jyRec.Ymd, "")
                        If YCode = "" OrElse YCode = jyRec.yCode Then
                            jyRec.Saup = Me.Saup
                            jyRec.Auto = .Item("jy_auto")
                            jyRec.JrAuto = .Item("jy_jrauto")
                            jyRec.JrSuname = Trim(.Item("jr_suname") & "")
                            jyRec.Yuhyung = Trim(.Item("jy_yuhyung") & "")

                            jyRec.Jinchal = Trim(.Item("jy_jinchal") & "")
                            jyRec.Myung = Trim(.Item("jy_myung") & "")

                            jyRec.ilto = Math.Round(.Item("jy_ilto"), 4)
                            jyRec.Haesu = .Item("jy_haesu")
                            jyRec.Chongto = .Item("jy_chongto")

                            jyRec.hToyak = Math.Round(.Item("jy_htoyak"), 4)
                            jyRec.hCode = Trim(.Item("jy_hcode") & "")
                            jyRec.Etc18 = Trim(.Item("jy_etc18") & "")

                            jyRec.Etc19 = Trim(.Item("jy_etc19") & "")
                            jyRec.TewonYak = Trim(.Item("jy_tewonyak") & "")
                            jyRec.WjJumin = DecryptValue(Trim(.Item("wjjumin") & ""), "")
                            jyRec.ysNotBatch = Val(.Item("ys_notbatch") & "")

                            '총약값
                            jyRec.TotalAmount = Math.Round(jyRec.ilto * jyRec.Chongto, 4)

                            ' jyRec.Special is tested further down when Matching comes back true.
                            jyRec.Matching = MatchingCheck(jyRec.yCode, jyRec.Special)
                            ' 청보참조 통합 - 코드정리
                            jyRec.wjEtc15 = Trim(.Item("wj_etc15") & "")
                            jyRec.wjEtc22 = DecryptValue(Trim(.Item("wjetc22") & ""), Trim(.Item("wj_enctype") & ""))

                            DurListCheck(jyRec)

                            ' 안전투약관리 작업
                            Get_DoctorInfo(jyRec.Jinchal, jyRec.Ymd, jyRec.dlDocName, jyRec.dlMeonheo)

                            ' Records with the same Ymd, Saup, Chart, Yuhyung and Weibgu share one
                            ' Get_SkcodeStr lookup. The cache only holds the previous shown
                            ' record, so the saving depends on the sort keeping such rows next to
                            ' each other; sort 2 orders by ward code first.
                            Dim CurrentDataKey As String = jyRec.Ymd & jyRec.Saup & jyRec.Chart & jyRec.Yuhyung & jyRec.Weibgu

                            If BeforeDataKey <> CurrentDataKey Then
                                SkCode = ""

                                Get_SkcodeStr(jyRec.Ymd, jyRec.Saup, jyRec.Chart, jyRec.Yuhyung, jyRec.Weibgu, jyRec.dlSkCode)
                            Else
                                ' 같을 경우 이전에 조회한 데이터를 다시 사용 (조회하지 않고 조회된것 사용)
                                jyRec.dlSkCode = SkCode
                            End If

                            ' 계속 돌면서 이전 정보를 들고 있길 원하기 때문에 먼저 조회된 데이터 처리 후 변수에 값 대입
                            SkCode = jyRec.dlSkCode
                            BeforeDataKey = CurrentDataKey

                            ' Rows with no dlGyobu value get red text in columns 1 to 5, and rows
                            ' with no dlSkCode get a pink background there. A row can carry both
                            ' marks.
                            If jyRec.dlGyobu = "" Then
                                View.Cells(Row, 1, Row, 5).ForeColor = Color.Red
                            End If

                            If jyRec.dlSkCode = "" Then
                                View.Cells(Row, 1, Row, 5).BackColor = Color.FromArgb(255, 210, 255)
                            End If

                            ' The record is kept in column 0's Tag, and the total-row code below
                            ' reads it back from there.
                            View.Cells(Row, 0).Tag = jyRec
                            ' Val followed by the mask turns "20230315" into 2023-03-15.
                            View.Cells(Row, 1).Value = Format(Val(jyRec.Ymd), "0000-00-00")
                            View.Cells(Row, 2).Value = jyRec.Chart
                            View.Cells(Row, 3).Value = jyRec.JrSuname
                            View.Cells(Row, 4).Value = jyRec.Yuhyung
                            View.Cells(Row, 5).Value = jyRec.Jinchal

                            If jyRec.dlGyobu <> "" Then
                                ' For example, "1234567890123" shows as 12345678-90123.
                                View.Cells(Row, 6).Value = Format(Val(jyRec.dlGyobu), "00000000-00000")
                            End If

                            ' A nine-character ward code is shown split 3/4/2, so "123456789"
                            ' becomes 123/4567/89. Any other length leaves the cell empty.
                            If BsCode.Length = 9 Then
                                View.Cells(Row, 7).Value = Strings.Left(BsCode, 3) & "/" & Mid(BsCode, 4, 4) & "/" & Mid(BsCode, 8, 2)
                            End If

                            View.Cells(Row, 8).Value = jyRec.ysCode
                            If jyRec.hCode = "04" Then
                                View.Cells(Row, View.Columns("전산코드").Index).BackColor = Color.FromArgb(255, 255, 192)
                            End If
                            View.Cells(Row, 9).Value = jyRec.yCode
                            View.Cells(Row, 10).Value = jyRec.Myung

                            If jyRec.TewonYak = "1" Then
                                View.Cells(Row, 10).BackColor = Color.FromArgb(255, 192, 192)
                            End If

                            If jyRec.Matching Then
                                View.Cells(Row, 11).Value = "OK"
                                View.Cells(Row, 11).ForeColor = Color.Blue
                                ' 중점관리대상 표기 추가 및 중점관리약품 일괄투약에서 제외
                                If jyRec.Special = "중점관리대상" Then
                                    View.Cells(Row, 8).BackColor = Color.FromArgb(192, 192, 255)
                                    jyRec.ysNotBatch = "0"
                                End If

                            Else
                                View.Cells(Row, 11).Value = "NO"
                                View.Cells(Row, 11).ForeColor = Color.Red
                            End If

                            View.Cells(Row, 12).Value = RoundD(jyRec.hToyak, 4, False, "")
                            View.Cells(Row, 13).Value = RoundD(jyRec.ilto, 4, False, "")

                            View.Cells(Row, 14).Value = jyRec.Haesu
                            View.Cells(Row, 15).Value = jyRec.Chongto

                            ' SetRowHeader repeats the 식별번호 "X" check and runs when a prescription
                            ' group ends. It merges the group's rows in the check and 신규 columns
                            ' and puts the check box and the report button on the group's first row.
                            Dim SetRowHeader = Sub()
                                                   If jyRec.wjEtc15 <> "" AndAlso jyRec.wjEtc15 <> "01" AndAlso jyRec.wjEtc15 <> "1" AndAlso jyRec.wjEtc15 <> "0" AndAlso jyRec.wjEtc15 <> "04" AndAlso jyRec.wjEtc22 = "" Then
                                                       View.Cells(Row, View.Columns("식별번호").Index).Value = "X"
                                                   End If
                                                   ' FirstRow steps back over the rows counted into the
                                                   ' group. For a group on rows 4 to 6, SpanCount is 2
                                                   ' when row 6 closes it, so FirstRow is 4 and both
                                                   ' spans cover 3 rows.
                                                   Dim FirstRow As Integer = Row - SpanCount
                                                   ' A one-row group needs no span but still gets its
                                                   ' check box and report image.
                                                   If SpanCount > 0 Then
                                                       View.AddSpanCell(FirstRow, 0, SpanCount + 1, 1)
                                                       View.AddSpanCell(FirstRow, View.Columns("신규").Index, SpanCount + 1, 1)
                                                   End If
                                                   SpreadChkCell(View.Cells(FirstRow, 0), CheckTrueImg, CheckFalseImg)
                                                   SpreadImageCell(View.Cells(FirstRow, View.Columns("신규").Index), BogoOkImg)
                                               End Sub

                            ' 청보참조 통합 - 코드정리
                            If jyRec.wjEtc15 <> "" AndAlso jyRec.wjEtc15 <> "01" AndAlso jyRec.wjEtc15 <> "1" AndAlso jyRec.wjEtc15 <> "0" AndAlso jyRec.wjEtc15 <> "04" AndAlso jyRec.wjEtc22 = "" Then
                                View.Cells(Row, View.Columns("식별번호").Index).Value = "X"
                            End If

                            ' Grouping, check boxes and report images are built only when no code
                            ' filter is set. With a code filter, the sheet ends with a total row
                            ' instead.
                            If YCode = "" Then
                                If i = RowCnt - 1 Then
                                    '마지막 순번에서 마무리 처리해주기 
                                    SetRowHeader()
                                Else
                                    ' Consecutive rows in dr with the same date, jy_jrauto and
                                    ' jy_tewonyak form one group. A row whose next row differs, or
                                    ' the last row, closes its group.
                                    If jyRec.Ymd & jyRec.JrAuto & jyRec.TewonYak = dr(i + 1).Item("jy_ymd") & dr(i + 1).Item("jy_jrauto") & Trim(dr(i + 1).Item("jy_tewonyak") & "") Then
                                        SpanCount += 1
                                    Else
                                        SetRowHeader()
                                        SpanCount = 0
                                    End If
                                End If
                            End If

                            ' Row advances only for shown records, while i advances over every
                            ' merged row.
                            Row += 1
                        End If
                    End If
                End With

                nums += 1
                ' Progress counts every merged row, shown or not, so 50 of 200 gives 25%.
                Me.Bar.Value = Int(nums / RowCnt * 100)
                Me.Bar.Text = Format("데이터 조회 중...") & Bar.Value & "%"
            Next
        End If

        ' Drops the reserved rows that no record filled, keeping everything up to the last row
        ' that holds data.
        sprList.Sheets(0).RowCount = sprList.Sheets(0).GetLastNonEmptyRow(NonEmptyItemFlag.Data) + 1

        ' 약품별로 조회할 경우에는 총 투여량을 Summary하게 한다.
        If YCode <> "" And sprList.Sheets(0).RowCount > 0 Then
            With sprList.Sheets(0)
                Dim TotSum As Decimal = 0.0
                Dim jyRec As modStructure.jyRecord

                ' Sums ilto × Chongto over each row's tagged record. This is the same product as
                ' TotalAmount, but without its rounding.
                For Row = 0 To .RowCount - 1
                    jyRec = New modStructure.jyRecord
                    If TypeOf (.Cells(Row, 0).Tag) Is modStructure.jyRecord Then
                        jyRec = .Cells(Row, 0).Tag
                    End If
                    TotSum += jyRec.ilto * jyRec.Chongto
                Next

                .RowCount += 1
                Dim nRow As Integer = .RowCount - 1

                .AddSpanCell(nRow, 0, nRow, .ColumnCount - 1)
                .Cells(nRow, 0).Value = "총 투여량: " & TotSum
                .Cells(nRow, 0).HorizontalAlignment = CellHorizontalAlignment.Right
                .Cells(nRow, 0).BackColor = Color.Beige
            End With
        End If

' Reached both by normal fall-through and by every GoTo on cancel or query error. On all these
' paths the bar, the search button and the Searching flag are restored.
SearchEnd:
        BarVisible(False)
        CtrlEabled(True, btnSearch)
        Searching = False
    End Sub

    ''' <summary>
    ''' When no search is running, Cancel also resets the screen by emptying the grid and the code
    ''' and chart boxes.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        If Not Searching Then
            sprList.Sheets(0).RowCount = 0
            txtYCode.Text = ""
            txtChart.Text = ""
        End If

        ' The flag is set in both cases. When set while idle, it stays set until the next ListLoad
        ' clears it.
        SearchCancel = True
    End Sub
End Class
