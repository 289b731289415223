' Turns a batch of prescription lines into stock-out lines for a shortened dispensing report and
' saves that report, with helpers for DUR and doctor lookups. MakeDrugProductRecord first checks
' that each line's accumulated need fits both the NIMS stock and the local drugproductlist stock
' in the given storage. It then splits each line over stock lots in priority order and passes the
' lines to ToyakBogo. ToyakBogo builds one management header from the login data and the first
' line, then inserts, builds the report XML and saves it. The Dictionary is reused across both
' passes: first keyed by product code list, then by lot.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports MySql.Data.MySqlClient

Partial Public Class frmToyakList
    Inherits DevComponents.DotNetBar.OfficeForm

    'Login정보


    '사용자 관리번호를 확정하고 dlv의 건으로 dpl에 분배 -> 단축투약
    Private Function MakeDrugProductRecord(ListJyR As List(Of modStructure.jyRecord), Storage As String) As Boolean

        ' One management number is fetched for the whole batch, so every output line shares it as
        ' UserNo.
        Dim drugmanagementno As String = modDrugManagement.Check_UserNo(Trim(txtUserSeq.Text), "MCM", LogR.Saup)
        Dim sql As String
        Dim DataTable As DataTable
        ' In the first loop this totals the amount needed per product code list. After it is
        ' cleared, it totals the amount already taken per lot.
        Dim Dictionary As New Dictionary(Of String, Decimal)

        '계획 재고량 확인
        For i As Integer = 0 To ListJyR.Count - 1
            Dim JyR = ListJyR(i)
            Dim Code As String = JyR.ysCode
            Dim Ymd As String = JyR.Ymd
            Dim yCode As String = modDrugManagement.yCodeSeek(Code, Ymd, "")
            Dim PrdCodes As String = modDrugManagement.Get_PrdCodes(yCode, "")

            ' Lines that map to the same product codes add to one total, so each stock check below
            ' compares stock against all of the batch's need so far, not just this line's.
            If modDrugManagement.ProductCount_Dictionary(Dictionary, PrdCodes, JyR.TotalAmount) = False Then
                Return False
            End If

            ' Any failed check returns False before a single output line is built, so a batch is
            ' all-or-nothing.
            If modDrugManagement.GetNimsJegoByYcode(LogR.NimsKey, JyR.yCode) < Dictionary(PrdCodes) Then
                Return False
            End If

            ' Only lines whose dpl_dc is not '1' count, so a lot's stock is the rounded sum of its
            ' remaining entries in this storage.
            sql = String.Format(" SELECT SUM(ROUND(dpl_inamount, 4)) suminamount FROM drugproductlist 
               WHERE dpl_saup = '{0}'
               AND dpl_code IN ({1}) 
               AND dpl_dc <> '1' 
               AND dpl_storage = '{2}' ", SqlText(LogR.Saup), PrdCodes, SqlText(Storage))

            DataTable = modCommon.My_SELECT(Connection, sql, WSREC.DBDir)

            If DataTable.Rows.Count > 0 Then
                Dim dr As DataRow = DataTable.Rows(0)

                ' A NULL sum becomes 0 through Val, which fails the check whenever the need is
                ' positive.
                If CDec(Val(dr("suminamount") & "")) >= Dictionary(PrdCodes) Then
                Else
                    DataTable.Dispose()
                    Return False
                End If
            Else
                DataTable.Dispose()
                Return False
            End If

            DataTable.Dispose()
        Next

        ' The totals are cleared so the same dictionary can record, per lot, how much has already
        ' been assigned.
        Dictionary.Clear()

        ' This counter is not reset per line, so line numbers keep counting across the whole
        ' batch.
        Dim jNo As Integer = 0 '사용자관리번호 라인변호

        Dim ListDpR As New List(Of modStructure.DrugProductRecord)

        For i As Integer = 0 To ListJyR.Count - 1

            Dim JyR = ListJyR(i)
            Dim Code As String = JyR.ysCode
            Dim Ymd As String = JyR.Ymd
            Dim yCode As String = modDrugManagement.yCodeSeek(Code, Ymd, "")
            Dim ycode1 As String = yCode
            Dim PrdCodes As String = modDrugManagement.Get_PrdCodes(ycode1, "")
            Dim Sum As Decimal = 0

            sql = " SELECT
                dpl.*,
                dm.dm_ymd
               FROM
               ( 
                SELECT 
                    dpl_userno,
                    dpl_storage,
                    dpl_userlineno,
                    dpl_code,
                    dpl_jejono,
                    dpl_ilno,
                    dpl_myung,
                    dpl_barcode,
                    dpl_prdnsu,
                    dpl_prdusu,
                    dpl_validity, "


            ' field() returns 1 when a lot matches the line's own ycode, lot number, record number
            ' and validity, and 0 otherwise. The query below orders by this value descending,
            ' which puts the matching lot first.
            If ListJyR(i).ilNo <> "" Then
                sql = sql + String.Format(" field( concat(dpl_ycode, ',', dpl_jejono, ',', dpl_ilno, ',', dpl_validity), '{0},{1},{2},{3}') t, ",
                                              SqlText(yCode), SqlText(ListJyR(i).JejoNo), SqlText(ListJyR(i).ilNo), SqlText(ListJyR(i).Validity))
            ElseIf ListJyR(i).ilNo = "" And ListJyR(i).JejoNo <> "" Then
                sql = sql + String.Format(" field( concat(dpl_ycode, ',', dpl_jejono, ',', dpl_validity), '{0},{1},{2}') t, ",
                                              SqlText(yCode), SqlText(ListJyR(i).JejoNo), SqlText(ListJyR(i).Validity))
            End If

            sql = sql + String.Format("    SUM(ROUND(dpl_inamount, 4)) AS suminamount
                   FROM drugproductlist 
                   WHERE dpl_saup = '{0}'
                   AND dpl_code IN ({1}) 
                   AND dpl_dc <> '1'
                   AND dpl_storage = '{2}'
                   GROUP BY dpl_code, BINARY(dpl_jejono), BINARY(dpl_ilno)
                   having suminamount > 0) AS dpl
               INNER JOIN
                   drugmanagement AS dm ON dpl.dpl_userno = dm.dm_userno", SqlText(LogR.Saup), PrdCodes, SqlText(Storage))

            ' The remaining lots come in management date order, then by management number and line
            ' number, so older stock is used first.
            If ListJyR(i).ilNo <> "" Or ListJyR(i).JejoNo <> "" Then
                sql = sql + " ORDER BY t desc, dm_ymd, dm_userno, dpl_userlineno "
            Else
                sql = sql + " ORDER BY dm_ymd, dm_userno, dpl_userlineno"
            End If


            DataTable = modCommon.My_SELECT(Connection, sql, WSREC.DBDir)

            ' With no lots, Sum stays 0 and the check after the loop returns False.
            If DataTable.Rows.Count = 0 Then
                DataTable = Nothing
            Else

                For Each dr As DataRow In DataTable.Rows
                    Dim DpR As New modStructure.DrugProductRecord
                    With DpR
                        '사용자관리번호
                        '사용자관리번호 앞에19자리를 추출해서 순번을 추가한다
                        .UserNo = drugmanagementno
                        ' The first 19 characters of the management number are joined to the
                        ' three-digit counter. The first line gets the suffix 000 because the
                        ' counter is only raised further down.
                        .UserLineNo = Mid(.UserNo, 1, 19) & Format(jNo, "000")

                        .Storage = Trim(dr("dpl_storage") & "")

                        .mtCode = "0802"

                        'NIMS 품목코드
                        .Code = Trim(dr("dpl_code") & "")
                        '작업지시에서 연계되지 않은 투약은 품목별 동일코드의
                        '제조번호, 이력번호, 제조일자, 사용기한별로 비닉스 품목 재고수량이
                        'dl의 청구량과 같거나 작은 경우 순차적으로 연계되도록 한다.
                        'dl건의 qty가 0이 될 때까지 dpl에 추가한다.
                        '재고량이 처방량과 같거나 크면 재고만큼 처방에서 빼버리고
                        'dr은 한줄로 끝난다.
                        '재고량이 부족해서 dr이 여러줄이면 dl qty가 0이 될 때까지 dpl에 추가한다.


                        .JejoNo = Trim(dr("dpl_jejono") & "")
                        .ilNo = Trim(dr("dpl_ilno") & "")
                        .Myung = Trim(dr("dpl_myung") & "")
                        .Barcode = Trim(dr("dpl_barcode") & "")
                        .PrdNSu = Val(dr("dpl_prdnsu") & "")
                        .PrdUSu = Val(dr("dpl_prdusu") & "")

                        .Validity = Trim(dr("dpl_validity") & "")

                        .hToyak = JyR.hToyak
                        .ilto = JyR.ilto
                        .haesu = JyR.Haesu
                        .Chongto = JyR.Chongto

                        ' TotalAct is per-dose amount times total days, for example 2 × 5 = 10.
                        .TotalAct = JyR.ilto * JyR.Chongto

                        .ysCode = JyR.ysCode    '2020-06-07
                        .yCode = yCode          '2020-06-07

                        Dim PrdAmount As Decimal = Val(dr("suminamount") & "")

                        If PrdAmount > 0 Then
                            If modDrugManagement.GetNimsJegoByYcode(LogR.NimsKey, JyR.yCode) > 0 Then
                                jNo += 1
                                ' minus is the amount still needed. Example: a need of 10 over lot
                                ' A holding 6 and lot B holding 8. From A, Avail 6 gives OutAmount
                                ' 6 and Sum 6. From B, minus 4 gives OutAmount 4 and Sum 10. The
                                ' next lot sees minus 0 and the loop stops.
                                Dim minus As Decimal = JyR.TotalAmount - Sum

                                If minus = 0 Then Exit For

                                If minus < 0 Then Return False


                                ' The lot key joins code, lot number, record number and storage
                                ' with no separator.
                                Dim key As String = .Code + .JejoNo + .ilNo + .Storage
                                Dim Avail As Decimal = PrdAmount
                                If Dictionary.ContainsKey(key) Then Avail -= Dictionary(key)
                                If Avail <= 0 Then Continue For

                                ' Takes from a lot no more than the lot still holds after earlier
                                ' lines and no more than is still needed.
                                .OutAmount = IIf(Avail >= minus, minus, Avail)
                                .DsAmount = 0
                                .NSu = .OutAmount + .DsAmount

                                If modDrugManagement.ProductCount_Dictionary(Dictionary, key, .NSu) = False Then
                                    Return False
                                End If

                                ' The dictionary total for a lot keeps growing across
                                ' prescriptions. If earlier lines already took part of this lot,
                                ' only the rest of it is used, and the next lot in order covers
                                ' what is still needed.
                                If PrdAmount >= Dictionary(key) Then
                                    Sum += .NSu
                                    .JyR = JyR

                                    '단위변환
                                    modDrugManagement.ReplaceProductDanwi(.Code, .PrdUDanwi, .PrdNDanwi, 0, 0)

                                    modDrugManagement.Set_dpR_RoundD(DpR)

                                    ListDpR.Add(DpR)
                                End If

                            End If
                        End If

                    End With


                Next

            End If

            ' If every lot was used and the need is still not covered, the whole batch is
            ' rejected.
            If Sum < JyR.TotalAmount Then Return False

        Next


        ' An empty result is treated as a failure, so nothing is saved.
        If ListDpR.Count = 0 Then
            Return False
        Else
            '단축투약 저장
            Return ToyakBogo(ListDpR, drugmanagementno)
        End If


    End Function

    ''' <summary>
    ''' Every header field that depends on the prescription comes from the first line only, so all
    ''' lines are expected to belong to one prescription.
    ''' </summary>
    Private Function ToyakBogo(ListDpr As List(Of modStructure.DrugProductRecord), UserNo As String) As Boolean
        Dim DmR As New modStructure.DrugManagementRecord

        With DmR
            .Saup = LogR.Saup
            .Key = LogR.NimsKey

            .Ymd = ListDpr.Item(0).JyR.Ymd
            .DrugNo = LogR.DrugNo
            .Gubun = "MCM"

            .UserNo = UserNo
            .RefUserNo = ""

            .BogoCode = "0" '대표가 하므로 무조건 0
            .Bigo = ""

            .BogoName = LogR.BogoName '보고자 저장
            .BogoCompany = LogR.Company    '소속기관

            .Name = LogR.Name '관리자(대표) 이름
            .Tel = LogR.Tel
            .HpTel = LogR.HpTel

            ' RND is the count of output lines, so one prescription line split over two lots
            ' counts twice.
            .RND = ListDpr.Count '품목수

            .ToyakGubun = "01"

            .ToyakYuhyungValue = ListDpr.Item(0).JyR.WjJumin
            ' The report type value defaults to WjJumin. wjEtc15 = "1" maps to "04". Listed codes
            ' are passed through with wjEtc22 as the value. For "04", wjEtc22 is used when it is
            ' set.
            If ListDpr.Item(0).JyR.wjEtc15 = "1" Then
                .ToyakYuhyung = "04"
            Else
                Select Case ListDpr.Item(0).JyR.wjEtc15
                    Case "02", "03", "05", "06", "07", "08"
                        .ToyakYuhyung = ListDpr.Item(0).JyR.wjEtc15
                        .ToyakYuhyungValue = ListDpr.Item(0).JyR.wjEtc22
                    Case "04" '보건기관
                        .ToyakYuhyung = ListDpr.Item(0).JyR.wjEtc15
                        If ListDpr.Item(0).JyR.wjEtc22 <> "" Then
                            .ToyakYuhyungValue = ListDpr.Item(0).JyR.wjEtc22
                        Else
                            .ToyakYuhyungValue = ListDpr.Item(0).JyR.WjJumin
                        End If
                    Case Else
                        ' Any other wjEtc15 falls back to the seventh character of WjJumin: "5" to
                        ' "8" give "02", anything else gives "01".
                        Select Case Mid(ListDpr.Item(0).JyR.WjJumin, 7, 1)
                            Case "5", "6", "7", "8"
                                .ToyakYuhyung = "02"
                            Case Else
                                .ToyakYuhyung = "01"
                        End Select
                End Select
            End If
            .ToyakChart = ListDpr.Item(0).JyR.Chart

            .ToyakSuName = ListDpr.Item(0).JyR.JrSuname

            .ToyakYoyangKiho = Trim(txtYoyangkiho.Text)

            .ToyakHospital = Trim(txtHospital.Text)

            .ToyakJongbl = "1"

            .ToyakMeonheo = ListDpr.Item(0).JyR.dlMeonheo
            .ToyakDoctor = ListDpr.Item(0).JyR.dlDocName
            .ToyakGyobu = ListDpr.Item(0).JyR.dlGyobu
            .ToyakSkCode = ListDpr.Item(0).JyR.dlSkCode

            .FileCnt = 0

            .NimsID = LogR.NimsID

            .InDate = Format(Now, "yyyyMMddHHmmss")

            .Send = "1"

            .ListDpR = ListDpr

            Dim ListAutoStr As New List(Of String)

            ' One Auto is collected per output line, so a prescription split over several lots
            ' appears several times in the list.
            For ki As Integer = 0 To ListDpr.Count - 1
                ListAutoStr.Add(ListDpr.Item(ki).JyR.Auto)
            Next

            Dim jyAuto As String = Join(ListAutoStr.ToArray, ",")

            ' A False here returns before any insert is made.
            If frmToyakBogo.ToyakSafeSave(LogR.Saup, .Ymd, jyAuto) = False Then Return False

            ' The steps run in order: insert, XML, save, check update. A False from MakeBogoXml
            ' returns after the insert has already run, and nothing here undoes it.
            modDrugManagement.Insert_DrugManagement(DmR, 1, .ListDpR.Item(0).JyR.Chart, .ListDpR.Item(0).JyR.Weibgu, .ListDpR.Item(0).JyR.Yuhyung, .ListDpR.Item(0).JyR.Jinchal)
            '~ 보고XML
            If modXML.MakeBogoXml(LogR.NimsKey, LogR.NimsEncKey, DmR, Me.Bounds, True) = False Then
                Return False
            End If
            modDrugManagement.DrugMSave(DmR)
            modXML.DrugManageCheck_Update(DmR, 0)
        End With

        Return True

    End Function

    ''' <summary>
    ''' JyR is passed ByRef so the caller sees the dlGyobu it sets. When no durlist row matches,
    ''' dlGyobu keeps its old value.
    ''' </summary>
    Private Sub DurListCheck(ByRef JyR As modStructure.jyRecord)

        Dim sql As String = " SELECT dl_ymd, dl_gyobu, dl_skcode FROM durlist " & vbCrLf &
            " WHERE dl_saup = '" & SqlText(JyR.Saup) & "' " & vbCrLf &
            " AND dl_chart = '" & SqlText(JyR.Chart) & "' " & vbCrLf &
            " AND dl_weibgu = '" & SqlText(JyR.Weibgu) & "' " & vbCrLf &
            " AND dl_ymd = '" & SqlText(JyR.Ymd) & "' " & vbCrLf &
            " AND dl_yuhyung = '" & SqlText(JyR.Yuhyung) & "' " & vbCrLf &
            " AND dl_tewonday = '" & IIf(JyR.TewonYak = "1", "1", "0") & "' " & vbCrLf
        sql += " AND dl_dc <> '1' " & vbCrLf

        sql += " AND dl_inout = '1' " & vbCrLf


        ' The doctor code filter is added only when setup 10 is "M" or setup 28 is "Y".
        If WKSREC(Val(JyR.Saup)).kSetup10 = "M" Or WKSREC(Val(JyR.Saup)).kSetup28 = "Y" Then
            sql += " AND dl_jinchal = '" & SqlText(JyR.Jinchal) & "' " & vbCrLf
        End If
        sql += " ORDER BY dl_auto DESC "
        '10: 처방의
        '28 : 진료과별 의사코드 사용체크

        Dim dt As DataTable = modCommon.My_SELECT(Connection, sql, WSREC.DBDir)

        If dt.Rows.Count > 0 Then

            Dim dr As DataRow = dt.Rows(0)

            ' The newest matching row (highest dl_auto) is used. dl_gyobu is zero-padded to five
            ' digits after dl_ymd, so 37 becomes "00037".
            JyR.dlGyobu = Trim(dr("dl_ymd") & "") & Format(Val(dr("dl_gyobu") & ""), "00000")

        End If

        dt.Dispose()
        dt = Nothing

    End Sub

    ''' <summary>
    ''' The name and licence are set from the first row found. When no doctor matches, both ByRef
    ''' arguments keep their values.
    ''' </summary>
    Private Sub Get_DoctorInfo(Jinchal As String, Ymd As String, ByRef DocName As String, ByRef DocMeonheo As String)

        Dim sql As String = " SELECT doctor_name, doctor_meonheo FROM doctor"
        ' A doctor qualifies when doctor_ymd is on or before Ymd and doctor_jungji is empty or on
        ' or after Ymd. These are string comparisons, so they order correctly only for values of
        ' the same fixed width.
        sql += " WHERE ((doctor_jungji = '' AND doctor_ymd <= '" & SqlText(Ymd) & "' ) "
        sql += " OR (doctor_jungji <> '' AND doctor_ymd <= '" & SqlText(Ymd) & "' AND doctor_jungji >= '" & SqlText(Ymd) & "' ))"

        sql += " AND doctor_kwamok < '80' "

        sql += " AND doctor_code = '" & SqlText(Jinchal) & "' "

        ' With a single doctor_code, the newest doctor_ymd comes first and supplies the row that
        ' is used.
        sql += " ORDER BY doctor_code, doctor_ymd DESC "

        Dim dt As DataTable = modCommon.My_SELECT(Connection, sql, WSREC.DBDir)

        If dt.Rows.Count > 0 Then
            DocName = dt.Rows.Item(0).Item("doctor_name")
            DocMeonheo = dt.Rows.Item(0).Item("doctor_meonheo")
        End If

        dt.Dispose()
        dt = Nothing
    End Sub

    ''' <summary>
    ''' Nothing is turned into an empty string before escaping. The result is meant to sit inside
    ''' single quotes in the SQL text.
    ''' </summary>
    Private Shared Function SqlText(value As String) As String
        Return MySqlHelper.EscapeString(If(value, ""))
    End Function

    ''' <summary>
    ''' The bar is reset and repainted at once so the change shows even while the UI thread stays
    ''' busy.
    ''' </summary>
    Private Sub BarVisible(bool As Boolean)
        Bar.Value = 0
        Bar.Text = "조회 준비중 입니다."
        Bar.Visible = bool
        Bar.Refresh()
    End Sub

End Class
