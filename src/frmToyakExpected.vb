''' <summary>
''' Lists the expected drug administrations for a date range, one sheet row per prescription line,
''' with a subtotal row after each patient and a grand total at the end. ListLoad reads the filters
''' from the form and rebuilds a scratch table named after this machine with Create_TempTable.
''' TempTableInsert then fills it month by month from either the monthly ch tables or the jy tables
''' of the site's own database. Before it returns, it calls TempOutageUpdate to net rows with
''' ch_outage 2 against their ch_outage 1 rows. ListLoad then reads the table back sorted by chart
''' and fills the grid. LogR and ListYsCode must be set before a search runs.
''' </summary>
Public Class frmToyakExpected
    ''' <summary>
    ''' Only Saup is read from this record. It filters every query and, on the non-Yakguk path,
    ''' selects the database that holds the jy tables.
    ''' </summary>
    Friend LogR As modStructure.LoginRecord
    ''' <summary>
    ''' Joined into a quoted IN list by ListLoad. It must not be Nothing, because ToArray is called
    ''' on it. An empty list produces IN (''), which matches only rows whose code is blank.
    ''' </summary>
    Friend ListYsCode As List(Of String)

    Sub New()

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        SelectAllnCursor(Me)

        With sprList.Sheets(0)
            ' Starts with an empty grid so nothing shows before the first search; ListLoad clears
            ' it again on each search.
            sprList.Sheets(0).RowCount = 0
        End With

        txtChartEvent_Set(txtChart)

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.

    End Sub

    Private Sub frmToyakExpected_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Disposes on close, so a new instance is needed to show the list again.
        Me.Dispose()
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Dim sDate As Date, eDate As Date

        sDate = dtpSymd.Value
        eDate = dtpEymd.Value

        ' Only the year, month and day of the picker values are used later, because every
        ' downstream use formats them as yyyyMM or yyyyMMdd; the time of day has no effect.
        ListLoad(sDate, eDate)
    End Sub
    ''' <summary>
    ''' One staged row for the scratch table, with fields in the same order as its columns. Chongto
    ''' and Haesu are strings that hold the result of Val, so "12.5" stays "12.5" and "abc" becomes
    ''' "0".
    ''' </summary>
    Private Structure chDrugRecord
        Dim Auto As Integer
        Dim gdAuto As Integer
        Dim Saup As String
        Dim Weibgu As String
        Dim Chart As String
        Dim Suname As String
        Dim Yuhyung As String
        Dim Jinchal As String
        Dim BsCode As String
        Dim Ymd As String
        Dim Gubun As String
        Dim YsCode As String
        Dim Chk As String
        Dim Myung As String
        Dim DC As String
        Dim Yongbup As String
        Dim ilto As String
        Dim Chongto As String
        Dim Haesu As String
        Dim OrderNumber As String
        Dim Outage As Integer
    End Structure
    ''' <summary>
    ''' Appending "" turns Nothing into an empty string before escaping, so the result can always
    ''' sit inside single quotes in a SQL literal.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        Return MySql.Data.MySqlClient.MySqlHelper.EscapeString(value & "")
    End Function
    ''' <summary>
    ''' Rebuilds the scratch table from nothing on every call. TblName is pasted into the SQL
    ''' unchanged, so the caller must supply any quoting; ListLoad passes a backtick-wrapped name.
    ''' </summary>
    Friend Shared Sub Create_TempTable(ByVal TblName As String)
        Dim query As String

        ' Dropping first means the IF NOT EXISTS below always creates the table fresh, so rows or
        ' columns from an earlier search never survive.
        query = " DROP TABLE IF EXISTS " & TblName
        My_EXECUTE(Connection, query, "test")

        query = " CREATE TABLE IF NOT EXISTS " & TblName & "("
        query = query & " ch_auto BIGINT(20) NOT NULL DEFAULT 0, "
        query = query & " ch_gdauto BIGINT(20) NOT NULL DEFAULT 0, "
        query = query & " ch_saup VARCHAR(2) NOT NULL DEFAULT '', "
        query = query & " ch_weibgu VARCHAR(1) NOT NULL DEFAULT '', "
        query = query & " ch_chart VARCHAR(8) NOT NULL DEFAULT '', "
        query = query & " ch_suname VARCHAR(100) NOT NULL DEFAULT '', "
        query = query & " ch_yuhyung VARCHAR(2) NOT NULL DEFAULT '', "
        query = query & " ch_jinchal VARCHAR(2) NOT NULL DEFAULT '', "
        query = query & " ch_bscode VARCHAR(9) NOT NULL DEFAULT '', "
        query = query & " ch_ymd VARCHAR(8) NOT NULL DEFAULT '', "
        query = query & " ch_gubun VARCHAR(2) NOT NULL DEFAULT '', "
        query = query & " ch_yscode VARCHAR(8) NOT NULL DEFAULT '', "
        query = query & " ch_chk VARCHAR(1) NOT NULL DEFAULT '', "
        query = query & " ch_myung VARCHAR(255) NOT NULL DEFAULT '', "
        query = query & " ch_dc VARCHAR(1) NOT NULL DEFAULT '', "
        query = query & " ch_yongbup VARCHAR(100) NOT NULL DEFAULT '', "
        query = query & " ch_ilto VARCHAR(8) NOT NULL DEFAULT '', "
        query = query & " ch_chongto VARCHAR(3) NOT NULL DEFAULT '', "
        query = query & " ch_haesu VARCHAR(1) NOT NULL DEFAULT '', "
        query = query & " ch_ordernumber VARCHAR(30) NOT NULL DEFAULT '', "
        ' 0 is the default; TempOutageUpdate acts only on rows holding 1 or 2.
        query = query & " ch_outage INT(1) NOT NULL DEFAULT 0, "
        query = query & " INDEX chidx1(ch_auto), "
        query = query & " INDEX chidx2(ch_gdauto), "
        query = query & " INDEX chidx3(ch_dc), "
        query = query & " INDEX chidx4(ch_chart), "
        query = query & " INDEX chidx5(ch_ymd) "
        query = query & " ) "
        ' When DBEtc is "4" the table uses the Aria engine with transactions off; otherwise the
        ' server's default engine applies.
        If WSREC.DBEtc = "4" Then
            query = query & " ENGINE=Aria, Row_Format=Page, Transactional=0 "
        End If
        My_EXECUTE(Connection, query, "test")
    End Sub
    ''' <summary>
    ''' Empty SearchChart, SelectedJinchal or SelectedStation means no filter on that value. Yakguk
    ''' picks the ch tables (True) or the jy tables (False) for the whole call.
    ''' </summary>
    Friend Shared Sub TempTableInsert(Yakguk As Boolean, TblName As String, ByVal sDt As Date, ByVal eDt As Date, ByVal Saup As String, ByVal ysCodes As String, Optional ByVal SearchChart As String = "", Optional ByVal SelectedJinchal As String = "", Optional ByVal SelectedStation As String = "")
        Dim sDate As String, eDate As String, tmpDt1 As Date
        Dim banIMSI As Boolean
        Dim query As String, TmpStr2 As String
        Dim tmpYmd As String

        Dim chR As chDrugRecord


        ' tmpDt1 keeps the day of sDt, and AddMonths may clamp it at short months. This does no
        ' harm, because the loop uses only its year and month.
        tmpDt1 = sDt

        ' Captures TblName and inserts one record per call. Chongto and Haesu go in unescaped
        ' because they only ever hold numeric strings produced by Val.
        Dim TempTableTOInsert = Sub(cchR As chDrugRecord)
                                    Dim sql As String
                                    sql = " INSERT INTO " & TblName
                                    sql = sql & " (ch_auto, ch_gdauto, ch_saup, ch_weibgu, ch_chart, ch_suname, ch_bscode, "
                                    sql = sql & " ch_yuhyung, ch_jinchal, ch_ymd, ch_gubun, ch_yscode, ch_chk, "
                                    sql = sql & " ch_myung, ch_dc, ch_yongbup, ch_ilto, ch_chongto, ch_haesu, ch_ordernumber, ch_outage "
                                    sql = sql & " ) VALUES ( "
                                    sql = sql & " " & cchR.Auto & ", " & cchR.gdAuto & ", '" & SqlText(cchR.Saup) & "', '" & SqlText(cchR.Weibgu) & "', '" & SqlText(cchR.Chart) & "', '" & SqlText(cchR.Suname) & "', '" & SqlText(cchR.BsCode) & "', "
                                    sql = sql & " '" & SqlText(cchR.Yuhyung) & "', '" & SqlText(cchR.Jinchal) & "', '" & SqlText(cchR.Ymd) & "', '" & SqlText(cchR.Gubun) & "', '" & SqlText(cchR.YsCode) & "', '" & SqlText(cchR.Chk) & "', "
                                    sql = sql & " '" & SqlText(cchR.Myung) & "', '" & SqlText(cchR.DC) & "', '" & SqlText(cchR.Yongbup) & "', '" & SqlText(cchR.ilto) & "', '" & cchR.Chongto & "', '" & cchR.Haesu & "', '" & SqlText(cchR.OrderNumber) & "', " & cchR.Outage
                                    sql = sql & " ) "
                                    My_EXECUTE(Connection, sql, "test")
                                End Sub

        ' Fixed-width yyyyMM strings compare correctly as text. With sDt on the 15th and eDt on
        ' the 10th two months later, there are three passes: the 15th to month end, a full month,
        ' then the 1st to the 10th. If sDt's month is after eDt's, the loop never runs.
        Do While Format(tmpDt1, "yyyyMM") <= Format(eDt, "yyyyMM")

            tmpYmd = Format(tmpDt1, "yyyyMM")

            ' Only the first month starts on the chosen day; every later month starts on its 1st.
            If tmpYmd = Format(sDt, "yyyyMM") Then
                sDate = Format(sDt, "yyyyMMdd")
            Else
                sDate = tmpYmd & "01"
            End If

            If tmpYmd = Format(eDt, "yyyyMM") Then
                eDate = Format(eDt, "yyyyMMdd")
            Else
                ' DaysInMonth is at least 28, so this always yields eight digits, for example the
                ' month prefix followed by "30".
                eDate = tmpYmd & DateTime.DaysInMonth(tmpDt1.Year, tmpDt1.Month)
            End If

            Try
                If Yakguk Then
                    ' A month with no table is skipped. The date must advance before Continue Do,
                    ' otherwise the loop would repeat the same month forever.
                    If TableCheck(WSREC.DBDir, "ch" & tmpYmd) = False Then
                        tmpDt1 = tmpDt1.AddMonths(1)
                        Continue Do
                    End If
                    FieldCheck(WSREC.DBDir, "ch" & tmpYmd, "ch_joje")
                    ' The result decides whether ch_outage is selected and read. When it is False,
                    ' rows must have ch_chk '1', and Outage is not assigned from the row.
                    banIMSI = FieldCheck(WSREC.DBDir, "ch" & tmpYmd, "ch_outage")

                    query = " SELECT wj_suname, ch_auto, ch_gdauto, ch_saup, ch_weibgu, ch_chart, "
                    query = query & " ch_yuhyung, ch_jinchal, ch_ymd, ch_gubun, ch_yscode, ch_chk, "
                    query = query & " ch_myung, ch_dc, ch_yongbup, ch_ilto, ch_chongto, ch_haesu, ch_ordernumber " & IIf(banIMSI, ", ch_outage ", "")
                    query = query & " FROM ch" & tmpYmd
                    query = query & " INNER JOIN wj "
                    query = query & " ON ch_chart = wj_chart "
                    query = query & " WHERE ch_saup = '" & Saup & "' "
                    ' Only gubun 01 and 02 rows are taken.
                    query = query & " AND ch_gubun IN ('01', '02') "
                    query = query & " AND ch_ymd >= '" & sDate & "' "
                    query = query & " AND ch_ymd <= '" & eDate & "' "
                    query = query & " AND ch_yscode IN ('" & ysCodes & "') "

                    ' With the outage column present, checked non-DC rows pass, plus DC rows
                    ' flagged by ch_outage 3 (DBEtc "4") or by ch_joje '1' (other setups).
                    If banIMSI Then
                        If WSREC.DBEtc = "4" Then
                            query = query & " AND ((ch_chk = '1' AND ch_dc <> '1') OR (ch_dc = '1' AND ch_outage = 3)) "
                        Else
                            query = query & " AND ((ch_chk = '1' AND ch_dc <> '1') OR (ch_dc = '1' AND ch_joje = '1')) "
                        End If
                    Else
                        query = query & " AND ch_chk = '1' " & vbCrLf
                    End If

                    If SearchChart <> "" Then
                        query = query & " AND ch_chart = '" & SqlText(SearchChart) & "' " & vbCrLf
                    End If

                    If SelectedJinchal <> "" Then
                        query = query & " AND ch_jinchal = '" & SqlText(SelectedJinchal) & "' " & vbCrLf
                    End If

                    query = query & " ORDER BY ch_ymd, ch_chart, ch_weibgu "

                    Dim smt1 As DataTable = My_SELECT(Connection, query, WSREC.DBDir)
                    If smt1.Rows.Count > 0 Then
                        For Each dRow As DataRow In smt1.Rows
                            chR.Auto = dRow("ch_auto")
                            chR.gdAuto = dRow("ch_gdauto")
                            chR.Saup = Trim(dRow("ch_saup") & "")
                            chR.Weibgu = Trim(dRow("ch_weibgu") & "")
                            chR.Chart = Trim(dRow("ch_chart") & "")
                            chR.Suname = Trim(dRow("wj_suname") & "")
                            chR.Yuhyung = Trim(dRow("ch_yuhyung") & "")
                            chR.Jinchal = Trim(dRow("ch_jinchal") & "")
                            chR.Ymd = Trim(dRow("ch_ymd") & "")
                            chR.Gubun = Trim(dRow("ch_gubun") & "")
                            chR.YsCode = Trim(dRow("ch_yscode") & "")
                            chR.Chk = Trim(dRow("ch_chk") & "")
                            chR.Myung = Trim(dRow("ch_myung") & "")
                            chR.DC = Trim(dRow("ch_dc") & "")
                            chR.Yongbup = Trim(dRow("ch_yongbup") & "")
                            chR.ilto = Trim(dRow("ch_ilto") & "")
                            ' Val turns a blank or non-numeric value into 0, stored here as the
                            ' string "0".
                            chR.Chongto = Val(dRow("ch_chongto") & "")
                            chR.Haesu = Val(dRow("ch_haesu") & "")
                            chR.OrderNumber = Trim(dRow("ch_ordernumber") & "")

                            If banIMSI Then
                                chR.Outage = dRow("ch_outage")
                            End If

                            ' The ward code is looked up from the patient and date, and its
                            ' station is used for the station filter. An empty SelectedStation
                            ' keeps every row.
                            chR.BsCode = BsCodeSeek(chR.Weibgu, chR.Chart, chR.Ymd)
                            TmpStr2 = StationSeek(chR.BsCode)

                            If SelectedStation = "" OrElse SelectedStation = TmpStr2 Then
                                TempTableTOInsert(chR)
                            End If
                        Next
                    End If
                Else
                    ' This path reads jy tables from the database named JinryoDir followed by the
                    ' site code, not from the main database.
                    If TableCheck(WSREC.JinryoDir & Saup, "jy" & tmpYmd) = False Then
                        tmpDt1 = tmpDt1.AddMonths(1)
                        Continue Do
                    End If

                    ' The jy query has no auto, gdauto or outage columns. These rows therefore get
                    ' Auto and gdAuto 0 and keep Outage 0 for the whole call, so TempOutageUpdate
                    ' never touches them.
                    query = " SELECT jy_saup, jy_weibgu, jy_chart, wj_suname, jy_yuhyung, jy_jinchal, jy_ymd, jy_yscode, jy_myung, jy_dc, jy_yongbup, jy_ilto, jy_chongto, jy_haesu, jy_ordernumber "
                    query = query & " FROM " & WSREC.JinryoDir & Saup & ".jy" & tmpYmd
                    query = query & " INNER JOIN wj "
                    query = query & " ON jy_chart = wj_chart "
                    query = query & " WHERE jy_saup = '" & Saup & "' "
                    query = query & " AND jy_ymd >= '" & sDate & "' "
                    query = query & " AND jy_ymd <= '" & eDate & "' "
                    query = query & " AND jy_yscode IN ('" & ysCodes & "') "
                    ' Rows with an empty wecode and rows with gu '8' are left out.
                    query = query & " AND jy_wecode <> '' "
                    query = query & " AND jy_gu <> '8' " & vbCrLf

                    If SearchChart <> "" Then
                        query = query & " AND jy_chart = '" & SqlText(SearchChart) & "' " & vbCrLf
                    End If

                    If SelectedJinchal <> "" Then
                        query = query & " AND jy_jinchal = '" & SqlText(SelectedJinchal) & "' " & vbCrLf
                    End If
                    query = query & " ORDER BY jy_ymd, jy_chart, jy_weibgu "

                    Dim smt1 As DataTable = My_SELECT(Connection, query, WSREC.DBDir)
                    If smt1.Rows.Count > 0 Then
                        For Each dRow As DataRow In smt1.Rows
                            chR.Auto = 0
                            chR.gdAuto = 0
                            chR.Saup = Trim(dRow("jy_saup") & "")
                            chR.Weibgu = Trim(dRow("jy_weibgu") & "")
                            chR.Chart = Trim(dRow("jy_chart") & "")
                            chR.Suname = Trim(dRow("wj_suname") & "")
                            chR.Yuhyung = Trim(dRow("jy_yuhyung") & "")
                            chR.Jinchal = Trim(dRow("jy_jinchal") & "")
                            chR.Ymd = Trim(dRow("jy_ymd") & "")
                            chR.Gubun = ""
                            chR.YsCode = Trim(dRow("jy_yscode") & "")
                            ' Every jy row counts as checked. Gubun stays empty because the source
                            ' has no such column.
                            chR.Chk = "1"
                            chR.Myung = Trim(dRow("jy_myung") & "")
                            chR.DC = Trim(dRow("jy_dc") & "")
                            chR.Yongbup = Trim(dRow("jy_yongbup") & "")
                            chR.ilto = Trim(dRow("jy_ilto") & "")
                            chR.Chongto = Val(dRow("jy_chongto") & "")
                            chR.Haesu = Val(dRow("jy_haesu") & "")
                            chR.OrderNumber = Trim(dRow("jy_ordernumber") & "")

                            chR.BsCode = BsCodeSeek(chR.Weibgu, chR.Chart, chR.Ymd)
                            TmpStr2 = StationSeek(chR.BsCode)

                            If SelectedStation = "" OrElse SelectedStation = TmpStr2 Then
                                TempTableTOInsert(chR)
                            End If

                        Next
                    End If
                End If

            Catch ex As Exception
                ' Each insert runs on its own, so rows of a failed month that were inserted before
                ' the error stay in the table.
                Msg(tmpYmd & " 자료를 읽지 못했습니다. 합계에 이 달이 빠질 수 있습니다." & vbCrLf & ex.Message, MessageBoxButtons.OK, 1, "")
            End Try
            ' This is also reached after a month fails, once the error has been shown. The
            ' remaining months are still read.
            tmpDt1 = tmpDt1.AddMonths(1)
        Loop

        ' Netting runs once, after every month has been loaded, so matching rows from different
        ' months can offset each other.
        TempOutageUpdate(TblName)

    End Sub
    ''' <summary>
    ''' Sums the ch_outage 2 rows per order number and gdauto and subtracts those sums from the
    ''' ch_outage 1 rows with the same pair. For example, a 1 row with ilto 3, haesu 3 and chongto 5
    ''' and a matching 2 row with 1, 1 and 2 leave 2, 2 and 3. If several 1 rows share a pair, each
    ''' one receives the full subtraction.
    ''' </summary>
    Friend Shared Sub TempOutageUpdate(ByVal TblName As String)
        Dim query As String, smt1 As DataTable, sumIlto As Double, orderNumber As String
        Dim sumChongto As Integer, sumHaesu As Integer, gdAuto As Integer

        query = " SELECT ch_ordernumber, SUM(ch_ilto), SUM(ch_haesu), SUM(ch_chongto), ch_gdauto FROM " & TblName
        query = query & " WHERE ch_outage = 2 "
        query = query & " GROUP BY ch_ordernumber, ch_gdauto "
        smt1 = My_SELECT(Connection, query, "test")
        If smt1.Rows.Count > 0 Then
            For Each dRow1 As DataRow In smt1.Rows
                orderNumber = Trim(dRow1(0) & "")
                sumHaesu = Val(dRow1(2) & "")
                sumChongto = Val(dRow1(3) & "")
                sumIlto = 0
                ' A NULL or non-numeric ilto sum subtracts 0 instead of failing.
                If IsNumeric(dRow1(1)) Then
                    sumIlto = CDec(dRow1(1))
                End If
                gdAuto = dRow1(4)

                query = " UPDATE " & TblName & " SET "
                query = query & " ch_ilto = ch_ilto - " & sumIlto & ", "
                query = query & " ch_haesu = ch_haesu - " & sumHaesu & ", "
                query = query & " ch_chongto = ch_chongto - " & sumChongto
                query = query & " WHERE ch_ordernumber = '" & SqlText(orderNumber) & "' "
                query = query & " AND ch_outage = 1 "
                query = query & " AND ch_gdauto = " & gdAuto
                My_EXECUTE(Connection, query, "test")
            Next
        End If
        smt1 = Nothing

        ' Deleting after the updates keeps the sums intact while they are used. A 2 row with no
        ' matching 1 row is simply removed.
        query = " DELETE FROM " & TblName
        query = query & " WHERE ch_outage = 2 "
        My_EXECUTE(Connection, query, "test")
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from the scratch table. SideRowCount is the next sheet row to write, and
    ''' it runs ahead of idx because a subtotal row is inserted after each patient.
    ''' </summary>
    Friend Sub ListLoad(ByVal sDt As Date, ByVal eDt As Date)
        Dim sumProceedings As Decimal
        Dim idx As Integer
        Dim sum1 As Decimal
        Dim TmpStr1 As String, query As String
        Dim sumAmount As Decimal
        Dim tmpYmd As String, smt1 As DataTable, dRow As DataRow
        Dim sumIn As Decimal
        Dim sumQty As Decimal

        Dim sumHap As Decimal
        Dim Haesu As Decimal
        Dim Sname As String, Chart As String, BsCode1 As String
        Dim YsCode As String, ProductInfo As String
        Dim tmpChart As String, tmpJinchal As String, tmpWard As String, ysCodes As String
        Dim SideRowCount As Integer, OnlyYakguk As Boolean
        Dim dc As String

        SideRowCount = 0

        ' Only the first word of the chart box is used as the chart number; empty text means no
        ' chart filter.
        tmpChart = Trim(Split(Trim(txtChart.Text), " ")(0))
        tmpJinchal = Trim(cmbJinchal.SelectedValue)
        tmpWard = Trim(cmbWard.SelectedValue)
        ' Joining "a" and "b" gives a','b, which TempTableInsert wraps as IN ('a','b').
        ysCodes = Join(ListYsCode.ToArray, "','")
        OnlyYakguk = optYakguk.Checked

        sprList.Sheets(0).RowCount = 0

        ' Naming the table after the machine keeps workstations apart, while each new search on
        ' the same machine replaces the previous table.
        Dim tblName As String = "`chdrug" & My.Computer.Name & "`"

        Create_TempTable(tblName)
        TempTableInsert(OnlyYakguk, tblName, sDt, eDt, LogR.Saup, ysCodes, tmpChart, tmpJinchal, tmpWard)

        ' Sorting by chart keeps each patient's rows together, which the subtotal check below
        ' relies on.
        query = " SELECT * FROM " & tblName
        query = query & " ORDER BY ch_chart, ch_weibgu, ch_ymd"

        smt1 = My_SELECT(Connection, query, "test")
        With sprList.Sheets(0)
            If smt1.Rows.Count > 0 Then
                SideRowCount = .GetLastNonEmptyRow(FarPoint.Win.Spread.NonEmptyItemFlag.Data) + 1
                For idx = 0 To smt1.Rows.Count - 1
                    dRow = smt1.Rows(idx)

                    tmpYmd = Trim(dRow("ch_ymd") & "")
                    Chart = Trim(dRow("ch_chart") & "")
                    TmpStr1 = Trim(dRow("ch_weibgu") & "")
                    BsCode1 = BsCodeSeek(TmpStr1, Chart, tmpYmd)

                    Sname = Trim(dRow("ch_suname") & "")
                    ProductInfo = Trim(dRow("ch_yuhyung") & "")
                    tmpJinchal = Trim(dRow("ch_jinchal") & "")
                    Haesu = Val(dRow("ch_haesu") & "")

                    ' A zero or missing count is treated as 1 to avoid dividing by zero.
                    If Haesu = 0 Then
                        Haesu = 1
                    End If

                    ' A non-numeric ilto defaults to 1. For example, ilto 6, haesu 3 and chongto 5
                    ' give a per-dose amount of 2 and a 투여량 of 30.
                    sum1 = 1
                    If IsNumeric(dRow("ch_ilto")) Then
                        sum1 = CDec(dRow("ch_ilto"))
                    End If

                    sumQty = sum1 / Haesu
                    sumAmount = Val(dRow("ch_chongto") & "")
                    sumProceedings = sum1 * sumAmount
                    YsCode = Trim(dRow("ch_yscode") & "")
                    dc = Trim(dRow("ch_dc") & "")

                    ' Rows are added in blocks of 100, and the excess is trimmed at the end.
                    If SideRowCount >= .RowCount Then
                        .RowCount += 100
                    End If

                    ' The eight-digit yyyyMMdd text is shown as yyyy-MM-dd.
                    .Cells(SideRowCount, .Columns("일자").Index).Value = Format(Val(tmpYmd), "0000-00-00")
                    .Cells(SideRowCount, .Columns("DC").Index).Value = IIf(dc = "1", "DC", "")
                    .Cells(SideRowCount, .Columns("약수가코드").Index).Value = YsCode
                    .Cells(SideRowCount, .Columns("차트번호").Index).Value = Chart
                    .Cells(SideRowCount, .Columns("수진자명").Index).Value = Sname
                    .Cells(SideRowCount, .Columns("유형").Index).Value = CodeMyungSeek("유형", ProductInfo, False, "", False)
                    .Cells(SideRowCount, .Columns("진료실").Index).Value = tmpJinchal
                    .Cells(SideRowCount, .Columns("외/입").Index).Value = IIf(TmpStr1 = "1", "입원", "외래")
                    ' Only a nine-digit ward code is shown, split 3/4/2; any other length leaves
                    ' the cell blank.
                    .Cells(SideRowCount, .Columns("병실").Index).Value = IIf(Len(BsCode1) = 9, Format(Val(BsCode1), "000/0000/00"), "")
                    .Cells(SideRowCount, .Columns("1회투여량").Index).Value = sumQty
                    .Cells(SideRowCount, .Columns("일투").Index).Value = sum1
                    .Cells(SideRowCount, .Columns("횟수").Index).Value = Haesu
                    .Cells(SideRowCount, .Columns("총투").Index).Value = sumAmount
                    .Cells(SideRowCount, .Columns("투여량").Index).Value = sumProceedings

                    ' DC rows are shown in red and excluded from both the patient subtotal and the
                    ' grand total.
                    If dc = "1" Then
                        .Cells(SideRowCount, 0, SideRowCount, .ColumnCount - 1).ForeColor = Color.Red
                    Else
                        sumIn += sumProceedings
                        sumHap += sumProceedings
                    End If

                    ' A patient ends at the last row, or where the next row's chart differs.
                    Dim tmpFlag As Boolean = False
                    If idx = smt1.Rows.Count - 1 Then
                        tmpFlag = True
                    ElseIf Chart <> Trim(smt1.Rows(idx + 1)("ch_chart") & "") Then
                        tmpFlag = True
                    End If

                    If tmpFlag Then
                        With sprList.Sheets(0)
                            SideRowCount = SideRowCount + 1
                            If SideRowCount >= .RowCount Then
                                .RowCount += 100
                            End If

                            .AddSpanCell(SideRowCount, 0, 1, .ColumnCount - 1)
                            .Cells(SideRowCount, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
                            .Cells(SideRowCount, 0).Value = "☞ 환자계" & " ============================================>"
                            .Cells(SideRowCount, 0, SideRowCount, .ColumnCount - 1).ForeColor = Color.Green
                            .Cells(SideRowCount, 0, SideRowCount, .ColumnCount - 1).BackColor = Color.FromArgb(225, 255, 225)
                            .Cells(SideRowCount, .Columns("투여량").Index).Value = sumHap
                            ' Resetting here starts the next patient's subtotal at zero. A patient
                            ' whose rows are all DC still gets a subtotal row showing 0.
                            sumHap = 0
                        End With
                    End If
                    SideRowCount = SideRowCount + 1
                Next
            End If

        End With

        With sprList.Sheets(0)
            ' The grand total row appears only when the non-DC total is positive.
            If sumIn > 0 Then
                .RowCount += 1
                .AddSpanCell(SideRowCount, 0, 1, .ColumnCount - 1)
                .Cells(SideRowCount, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
                .Cells(SideRowCount, 0).Value = "☞ 투여 예정 총계 (" & Format(sDt, "yyyy년 MM월 dd일") & " ~ " & Format(eDt, "yyyy년 MM월 dd일") & ")" & " ============================================>"
                .Cells(SideRowCount, 0, SideRowCount, .ColumnCount - 1).ForeColor = Color.Purple
                .Cells(SideRowCount, 0, SideRowCount, .ColumnCount - 1).BackColor = Color.FromArgb(225, 225, 255)
                .Cells(SideRowCount, .Columns("투여량").Index).Value = sumIn
                SideRowCount = SideRowCount + 1
            End If
            ' Trims the sheet back to the last row holding data, removing the unused padding rows.
            .RowCount = .GetLastNonEmptyRow(FarPoint.Win.Spread.NonEmptyItemFlag.Data) + 1
        End With
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        ' Closing raises FormClosed, which disposes the form.
        Me.Close()
    End Sub
End Class
