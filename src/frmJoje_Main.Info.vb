' Fills the dispensing form's info sheet, a DC summary sheet and a stock-lot sheet from MySQL data
' for one dispensing record. InfoSetting decides the record's reported status from its
' drugmanagement rows, fills the fields from the saved report or from chart, doctor and
' institution lookups, then lays patient data from wj over them. Make_DCInfo_Message reads the DC
' column of sprJojeList and totals flagged rows per yCode. The CellClick handler keeps the clicked
' record in Selected_djlR and lists matching stock lots net of amounts tracked by amountCtr. On a
' right click it opens ctmsJojelist with items chosen by the row's DC value.
Imports FarPoint.Win
Imports FarPoint.Win.Spread
Imports MySql.Data.MySqlClient

Imports DrugManagementVB.modCrypt
Imports DrugManagementVB.modDrugManagement
Imports DrugManagementVB.modStructure
Imports DrugManagementVB.modJoje
Imports DrugManagementVB.modCommon
Imports DrugManagementVB.modJojeCancel
Imports DrugManagementVB.modJojePass

Partial Public Class frmJoje_Main
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Appending "" turns a Nothing value into an empty string before escaping, so every caller
    ''' gets a string it can quote inside a SQL literal.
    ''' </summary>
    Private Shared Function EscapeSqlValue(value As String) As String
        Return MySqlHelper.EscapeString(value & "")
    End Function

    ''' <summary>
    ''' ByRef lets the Chk flag set below ("1" when a report is found, "0" otherwise) reach the
    ''' caller. The same updated record is also stored in txtUserSeq.Tag at the end.
    ''' </summary>
    Private Sub InfoSetting(ByRef djlR As DrugJojeListRecord)
        Dim SQL As String = " SELECT *, " & DecSql("dm_toyakyuhyungvalue", "toyakyuhyungvalue") & " FROM drugmanagement "
        SQL = SQL & " WHERE dm_userno = '" & EscapeSqlValue(djlR.Userno) & "' "
        Dim dt As DataTable = My_SELECT(Connection, SQL, WSREC.DBDir)

        ' Rows with dm_bogocode '1' drive the status choice below. The query loads every
        ' drugmanagement row for the user number, so one record can match several rows.
        Dim rows() As DataRow = dt.Select("dm_bogocode = '1' ")
        Dim bogo1 As Boolean = IIf(rows.Length > 0, True, False)


        ' Reported means at least one row and no row coded '1'. Example: two rows, one coded '1',
        ' gives rows.Length = 1, so the else branch runs and the status is shown in red.
        If dt.Rows.Count > 0 AndAlso rows.Length = 0 Then
            '보고 정보로..
            Dim dmR As DrugManagementRecord
            dmR = Nothing
            ' Only the first row is read, so with several matching rows the others are ignored.
            dmReadFromDT(dt.Rows(0), dmR)

            Call BogoChange("변경")
            Me("보고구분2", Color.Blue) = "보고된 상태입니다."
            djlR.Chk = "1"

            ' Val plus the custom format splits an eight-digit value 4-2-2 with hyphens, for
            ' example 12345678 becomes "1234-56-78".
            Me("조제일자", Nothing) = Format(Val(dmR.Ymd), "0000-00-00")
            Me("질병분류기호", Nothing) = dmR.ToyakSkCode
            Me("요양기관기호", Nothing) = dmR.ToyakYoyangKiho
            Me("처방의명", Nothing) = dmR.ToyakDoctor
            Me("면허종별", Nothing) = dmR.Toyakjongbl
            Me("면허번호", Nothing) = dmR.ToyakMeonheo
            Me("처방기관명", Nothing) = dmR.Toyakhospital
            Me("처방전발급번호", Nothing) = dmR.ToyakGyobu

            ' The identifier-type cell is written straight through the sheet because that cell
            ' holds a code value rather than display text.
            Dim cCell As Cell = Me.sprInfo.Sheets(0).GetCellFromTag(Nothing, "조제투약환자식별번호유형")
            cCell.Value = dmR.ToyakYuhyung
            Me("조제투약환자식별번호", Nothing) = dmR.ToyakYuhyungValue
        Else
            ' This branch covers both "no drugmanagement rows" and "a row coded '1' exists"; only
            ' the status text and colour differ between them.
            Call BogoChange("조제")

            If bogo1 Then
                Me("보고구분2", Color.Red) = "취소보고된 상태입니다."
            Else
                Me("보고구분2", Color.Blue) = "보고되지 않았습니다."
            End If

            djlR.Chk = "0"
            '조제일자 , 질병분류기호 , 처방의 , 면허종별 , 면허번호 , 처방기관명 , 요양기관기호 , 처방전발급번호
            Me("조제일자", Nothing) = Format(Val(djlR.JojeYmd), "0000-00-00")

            Dim SkCode As String = ""

            ' SkCode is filled by the call and starts empty, so the field is cleared when nothing
            ' is found.
            Call Get_SkcodeStr(djlR.Ymd, djlR.Saup, djlR.Chart, djlR.Yuhyung, djlR.Weibgu, SkCode)
            Me("질병분류기호", Nothing) = SkCode

            Dim Doctor As String = ""
            Dim DoctorJong As String = ""
            Dim DoctorMunho As String = ""
            Dim DoctorEtc As String = ""

            Call JinchalSeek(djlR.Jinchal, djlR.Ymd, Doctor, DoctorJong, DoctorMunho, DoctorEtc)
            Me("처방의명", Nothing) = Doctor
            Me("면허종별", Nothing) = DoctorJong
            Me("면허번호", Nothing) = DoctorMunho

            Dim HospitalNo As String = ""
            Dim HospitalNm As String = ""
            Call SaupDataSeek(djlR.Saup, HospitalNo, HospitalNm)

            Me("처방기관명", Nothing) = HospitalNm
            Me("요양기관기호", Nothing) = HospitalNo
            ' The issuance number is built by joining the dispensing date and dispensing number as
            ' strings, with no separator.
            Me("처방전발급번호", Nothing) = djlR.JojeYmd & djlR.JojeNo
        End If

        dt = Nothing

        ' The two Decryptsql expressions are aliased wjjumin and wjetc22, and those aliases are
        ' the names read back below.
        SQL = " SELECT wj_birthday, wj_sex, " & Decryptsql("wj_jumin", "wjjumin") & ", wj_etc15," & String.Format("{0}, wj_enctype FROM wj ", Decryptsql("wj_etc22", "wjetc22"))
        SQL = SQL & " WHERE wj_chart = '" & EscapeSqlValue(djlR.Chart) & "' "
        dt = My_SELECT(Connection, SQL, WSREC.DBDir)

        ' When the chart has a wj row, the identifier type and value set earlier (including those
        ' from a saved report) are replaced by the patient-level values.
        If dt.Rows.Count > 0 Then
            Dim Birth As String = Trim(dt.Rows(0).Item("wj_birthday") & "")
            Dim Sex As String = Trim(dt.Rows(0).Item("wj_sex") & "")

            Me("환자명", Nothing) = djlR.Suname
            Me("생년월일", Nothing) = Format(Val(Birth), "0000-00-00")
            ' "F" in either case maps to the first label; every other value, empty included, maps
            ' to the second.
            Me("성별", Nothing) = IIf(UCase(Sex) = "F", "여자", "남자")

            ' The decrypted value of wj_jumin is kept in sprInfo.Tag rather than shown in a cell.
            Me.sprInfo.Tag = DecryptValue(Trim(dt.Rows(0).Item("wjjumin") & ""), "")

            Dim string1 As String = dt.Rows(0).Item("wj_etc15") & ""
            ' wj_enctype is passed with the value, so the decryption follows the type stored on
            ' the patient row.
            Dim string2 As String = DecryptValue(Trim(dt.Rows(0).Item("wjetc22") & ""), Trim(dt.Rows(0).Item("wj_enctype") & ""))

            ' Codes "02" to "08" are copied to the type cell and keep the decrypted identifier.
            ' Any other non-empty code, or an empty one, gives type "01" and a cleared identifier.
            If string1 <> "" Then
                Me("조제투약환자식별번호", Nothing) = string2

                Select Case string1
                    Case "02"
                        Me.sprInfo.Sheets(0).GetCellFromTag(Nothing, "조제투약환자식별번호유형").Value = "02"
                    Case "03"
                        Me.sprInfo.Sheets(0).GetCellFromTag(Nothing, "조제투약환자식별번호유형").Value = "03"
                    Case "04"
                        Me.sprInfo.Sheets(0).GetCellFromTag(Nothing, "조제투약환자식별번호유형").Value = "04"
                    Case "05"
                        Me.sprInfo.Sheets(0).GetCellFromTag(Nothing, "조제투약환자식별번호유형").Value = "05"
                    Case "06"
                        Me.sprInfo.Sheets(0).GetCellFromTag(Nothing, "조제투약환자식별번호유형").Value = "06"
                    Case "07"
                        Me.sprInfo.Sheets(0).GetCellFromTag(Nothing, "조제투약환자식별번호유형").Value = "07"
                    Case "08"
                        Me.sprInfo.Sheets(0).GetCellFromTag(Nothing, "조제투약환자식별번호유형").Value = "08"
                    Case Else
                        Me.sprInfo.Sheets(0).GetCellFromTag(Nothing, "조제투약환자식별번호유형").Value = "01"
                        Me("조제투약환자식별번호", Nothing) = Nothing
                End Select
            Else
                Me.sprInfo.Sheets(0).GetCellFromTag(Nothing, "조제투약환자식별번호유형").Value = "01"
                Me("조제투약환자식별번호", Nothing) = Nothing
            End If
        End If

        ' The memo is looked up by the same date and number pair that makes up the issuance
        ' number.
        Call MemoLoad(djlR.JojeYmd, djlR.JojeNo)

        dt = Nothing

        Me.txtUserSeq.Tag = djlR
    End Sub

    Private Sub Make_DCInfo_Message()

        ' The helper appends one row after the last row holding data. An amount of -1 leaves the
        ' quantity cell blank, which is how message-only lines are written.
        Dim sub_Add_Message As Action(Of String, Decimal) =
            Sub(ysMyung As String, inamount As Decimal)

                With Me.sprDCJojeList.Sheets(0)
                    Dim rowidx As Integer = .GetLastNonEmptyRow(NonEmptyItemFlag.Data) + 1
                    .RowCount = rowidx + 1

                    .Cells(rowidx, .Columns("약수가명칭").Index).Value = ysMyung
                    .Cells(rowidx, .Columns("DC수량").Index).Value = IIf(inamount = -1, "", inamount)
                End With
            End Sub

        ' Clearing the sheet first makes GetLastNonEmptyRow return -1, so the first message lands
        ' in row 0.
        Me.sprDCJojeList.Sheets(0).RowCount = 0

        With Me.sprJojeList.Sheets(0)
            Dim DCchk_ext As Boolean = False
            ' nonDCchk_ext starts True and turns False at the first row with an empty DC cell;
            ' together with DCchk_ext it detects "every row flagged". With no rows neither
            ' condition holds and no message is written.
            Dim nonDCchk_ext As Boolean = True
            Dim List As New List(Of DrugJojeListRecord)
            For ii As Integer = 0 To .RowCount - 1
                Dim keytag As String = Trim(.Cells(ii, .Columns("DC").Index).Value)

                If keytag = "" Then nonDCchk_ext = False

                'DC설정된 것들 중 전산반납처리되지 않은건만 표기
                If keytag <> "" AndAlso .Cells(ii, .Columns("C").Index).Value = False Then
                    List.Add(.Cells(ii, 0).Tag)
                End If

                If keytag = "" Then
                    'DC설정이 된 것 이외의 것을 누락하지 않기 위해 체크
                Else
                    DCchk_ext = True
                End If
            Next
            ' When every row is flagged, the two advisory lines are written and the per-code
            ' totals below are skipped.
            If DCchk_ext = True Then
                If nonDCchk_ext = True Then
                    With Me.sprDCJojeList.Sheets(0)
                        Call sub_Add_Message("조제내역 전체가 DC된 것으로 판단됩니다.", -1)
                        Call sub_Add_Message("취소보고를 진행 후 폐기할 제품이 있으면 폐기보고를 진행하는 것을 권장합니다.", -1)
                        Exit Sub
                    End With
                End If
            End If

            If List.Count > 0 Then
                ' Sorting by yCode puts equal codes next to each other, so one pass can total each
                ' group.
                List.Sort(Function(x, y) x.yCode.CompareTo(y.yCode))

                Dim CodeTotal As Decimal = Nothing
                ' Each record adds ilto * Chongto, and a line is written when the next code
                ' differs or the list ends. Example: codes A, A, B with products 2, 3, 1 give A =
                ' 5 and B = 1. Each line uses the Myung of the group's last record.
                For ii As Integer = 0 To List.Count - 1
                    Dim jyR As DrugJojeListRecord = List(ii)
                    Dim strCode As String = jyR.yCode

                    If ii = List.Count - 1 Then
                        CodeTotal = CodeTotal + (jyR.ilto * jyR.Chongto)
                        Call sub_Add_Message(jyR.Myung, CodeTotal)
                    Else
                        CodeTotal = CodeTotal + (jyR.ilto * jyR.Chongto)

                        If strCode <> List(ii + 1).yCode Then
                            Call sub_Add_Message(jyR.Myung, CodeTotal)
                            ' Assigning Nothing to a Decimal resets it to 0 for the next group.
                            CodeTotal = Nothing
                        End If
                    End If
                Next
            End If
        End With
    End Sub

    Private Sub sprDataList_CellClick(sender As Object, e As CellClickEventArgs) Handles sprJojeList.CellClick

        ' The stock sheet is cleared on every click, so it is left empty when the panel is not
        ' rebuilt.
        Me.sprJegoList.Sheets(0).RowCount = 0

        Dim gCode As String

        With Me.sprJojeList.Sheets(0)
            ' Selected_djlR is updated only when the sheet has rows.
            If .RowCount = 0 Then Exit Sub
            Dim djlR As DrugJojeListRecord = .Cells(e.Row, 0).Tag

            Me.Selected_djlR = djlR
            Me.Selected_djlR.SelectRow = e.Row

            gCode = Trim(.Cells(e.Row, .Columns("전산코드").Index).Value)
            Dim Jangam As Decimal = .Cells(e.Row, .Columns("일투").Index).Value
            Dim Chongto As Decimal = .Cells(e.Row, .Columns("총").Index).Value


            Call Get_ampChkInamount(djlR.ysCode, Jangam, Chongto, TotalUseAmount, TotalDCAmount)
        End With

        ' The stock panel is rebuilt only when the record's DC value is not "2".
        If Selected_djlR.DC <> "2" Then
            Call PanelSet("재고")

            Dim partJx As String = ""
            Dim prdCodes As String() = GetPrdCodes(gCode, partJx)

            ' The query sums each lot's amounts rounded to four places, grouped by storage, code,
            ' lot and serial. BINARY makes grouping and ordering compare bytes, so lots differing
            ' only in letter case stay apart. Rows with dpl_dc '1' are left out. A Nothing code
            ' array becomes IN (''), which only matches an empty code.
            Dim SQL As String = "SELECT dpl_auto, dpl_ycode, dpl_code, dpl_storage, dpl_jejono, dpl_ilno, dpl_yscode, 
                                    dpl_myung, dpl_special, dpl_prdusu, dpl_prdudanwi, dpl_prdnsu, dpl_prdndanwi, dpl_validity,
                                    SUM(ROUND(dpl_inamount, 4)) suminamount, dm_ymd, dm_indate FROM drugproductlist, drugmanagement 
                                    WHERE dpl_userno = dm_userno 
                                    AND dpl_saup = '" & EscapeSqlValue(LogR.Saup) & "' 
                                    AND dpl_code IN ('" & Join(Array.ConvertAll(Of String, String)(If(prdCodes, New String() {}), AddressOf EscapeSqlValue), "','") & "') 
                                    AND dpl_dc <> '1' 
                                    GROUP BY dpl_storage, dpl_code, BINARY(dpl_jejono), BINARY(dpl_ilno) 
                                    ORDER BY dpl_storage, dpl_code, BINARY(dpl_jejono), BINARY(dpl_ilno) "

            Dim drugListTable As DataTable = My_SELECT(Connection, SQL, WSREC.DBDir)

            ' Returning here also skips the right-click menu handling at the end of the handler.
            If drugListTable.Rows.Count = 0 Then
                drugListTable = Nothing

                Exit Sub
            End If

            With Me.sprJegoList.Sheets(0)
                ' The sheet is sized for every row here and resized to the final list before it is
                ' filled. The trim at the end removes any empty rows.
                .RowCount = drugListTable.Rows.Count

                Dim drlist As New List(Of DrugProductRecord)

                ' Only lots whose summed amount is above zero become records.
                Dim rows() As DataRow = drugListTable.Select("suminamount > 0")

                For ii As Integer = 0 To rows.Length - 1
                    Dim row = rows(ii)

                    Dim dpR As DrugProductRecord = Nothing

                    dpR.SumInamount = Val(row.Item("suminamount") & "")
                    dpR.dmIndate = Trim(row.Item("dm_indate") & "")
                    dpR.Code = Trim(row.Item("dpl_code") & "")
                    dpR.Storage = Trim(row.Item("dpl_storage") & "")
                    dpR.JejoNo = Trim(row.Item("dpl_jejono") & "")
                    dpR.ilNo = Trim(row.Item("dpl_ilno") & "")
                    dpR.yCode = Trim(row.Item("dpl_ycode") & "")
                    dpR.Myung = Trim(row.Item("dpl_myung") & "")
                    dpR.Special = Trim(row.Item("dpl_special") & "")
                    dpR.PrdUSu = Val(row.Item("dpl_prdusu") & "")
                    dpR.PrdUDanwi = Trim(row.Item("dpl_prdudanwi") & "")
                    dpR.PrdNSu = Val(row.Item("dpl_prdnsu") & "")
                    dpR.PrdNDanwi = Trim(row.Item("dpl_prdndanwi") & "")
                    dpR.Validity = Trim(row.Item("dpl_validity") & "")
                    dpR.dmYmd = Trim(row.Item("dm_ymd") & "")

                    ' Each lot carries the selected dispensing keys, so later steps can link a lot
                    ' to this record.
                    dpR.JyR.Chart = Selected_djlR.Chart
                    dpR.JyR.Yuhyung = Selected_djlR.Yuhyung
                    dpR.JyR.Jinchal = Selected_djlR.Jinchal
                    dpR.JyR.Ymd = Selected_djlR.Ymd
                    dpR.JyR.Weibgu = Selected_djlR.Weibgu

                    drlist.Add(dpR)
                Next

                Dim newdrlist As New List(Of DrugProductRecord)

                ' Lots listed in amountCtr.dpList_removed for these codes are matched on code, lot
                ' number, serial and storage. Matches get sortIndex 1; unmatched ones are appended
                ' with sortIndex 1, so they show even when the query no longer returns them.
                Dim removedList As List(Of DrugProductRecord) = Me.amountCtr.dpList_removed.FindAll(Function(x) prdCodes.Contains(x.Code))
                If removedList.Count > 0 Then
                    For Each item In removedList
                        Dim inx As Integer = drlist.FindIndex(Function(x) x.Code.Equals(item.Code, StringComparison.CurrentCulture) AndAlso
                                                              x.JejoNo.Equals(item.JejoNo, StringComparison.CurrentCulture) AndAlso
                                                              x.ilNo.Equals(item.ilNo, StringComparison.CurrentCulture) AndAlso
                                                              x.Storage.Equals(item.Storage, StringComparison.CurrentCulture))

                        If inx >= 0 Then
                            ' The record is taken out, changed and stored back at the same index,
                            ' so the list holds the new sortIndex.
                            Dim item_2 = drlist(inx)
                            item_2.sortIndex = 1
                            drlist(inx) = item_2
                        Else
                            item.sortIndex = 1
                            drlist.Add(item)
                        End If
                    Next
                End If

                newdrlist.AddRange(drlist)
                ' Ordering: sortIndex 1 first, then storage, dm_ymd, dm_indate, and finally the
                ' smaller summed amount.
                newdrlist = drlist.OrderByDescending(Function(s) s.sortIndex).ThenBy(Function(s) s.Storage).ThenBy(Function(s) s.dmYmd).ThenBy(Function(s) s.dmIndate).ThenBy(Function(s) s.SumInamount).ToList

                drlist.Clear()
                drlist = Nothing

                .RowCount = newdrlist.Count

                For ii As Integer = 0 To newdrlist.Count - 1
                    Dim dpR As DrugProductRecord = newdrlist(ii)

                    ' Records whose four key fields are all empty skip the usage lookup.
                    If dpR.Code + dpR.JejoNo + dpR.ilNo + dpR.Storage <> "" Then
                        ' The displayed stock is the summed amount minus the usage amountCtr holds
                        ' for this lot. Example: 10 with usage 3 shows 7 in red; a negative usage
                        ' raises the value and shows it in blue.
                        Dim Useamount As Decimal = Me.amountCtr.GetUseAmountFromDictionary(dpR)

                        If Useamount <> 0 Then
                            Dim org_samount As Decimal = dpR.SumInamount
                            dpR.SumInamount -= Useamount

                            Dim new_samount As Decimal = dpR.SumInamount
                            If new_samount > org_samount Then
                                .Cells(ii, .Columns("재고량").Index).ForeColor = Color.Blue
                            ElseIf new_samount < org_samount Then
                                .Cells(ii, .Columns("재고량").Index).ForeColor = Color.Red
                            End If
                        End If
                    End If

                    ' The record is kept in the first cell's Tag, and that cell then gets the
                    ' check images.
                    .Cells(ii, 0).Tag = dpR

                    Call SpreadChkCell(.Cells(ii, 0), TrueImg, FalseImg)

                    .Cells(ii, .Columns("저장소").Index).Value = DicStorageText(DicStorage, dpR.Storage)
                    .Cells(ii, .Columns("제품코드").Index).Value = dpR.Code
                    .Cells(ii, .Columns("제조번호").Index).Value = dpR.JejoNo
                    .Cells(ii, .Columns("일련번호").Index).Value = dpR.ilNo
                    .Cells(ii, .Columns("제품명").Index).Value = dpR.Myung

                    .Cells(ii, .Columns("재고량").Index).Value = dpR.SumInamount
                    ' Use and discard-after-use quantities always start at 0 for each listed lot.
                    .Cells(ii, .Columns("사용량").Index).Value = 0
                    .Cells(ii, .Columns("사용후폐기량").Index).Value = 0
                Next

                .RowCount = .GetLastNonEmptyRow(NonEmptyItemFlag.Data) + 1
            End With

            drugListTable = Nothing
        End If

        Dim membercol As Boolean = e.ColumnHeader
        Dim ibtn As Windows.Forms.MouseButtons = e.Button

        ' Only a right click on a data cell, not a column header, activates that cell and opens
        ' the context menu at the cursor.
        If membercol = False And ibtn = MouseButtons.Right Then
            With Me.sprJojeList.Sheets(0)
                .SetActiveCell(e.Row, e.Column)

                Dim dcType As String = Trim(.Cells(e.Row, .Columns("DC").Index).Value)

                ' Every optional item is hidden first, so nothing shown for an earlier row stays
                ' visible.
                Me.sep폐기.Visible = False
                Me.폐기보고하기.Visible = False

                Me.sepDC구분변경.Visible = False

                Me.DC구분변경반납.Visible = False
                Me.DC구분변경폐기.Visible = False

                ' An empty DC value leaves every optional item hidden. "폐기" shows DC구분변경반납
                ' together with the 폐기 report items; any other value shows DC구분변경폐기.
                If dcType <> "" Then
                    Me.sepDC구분변경.Visible = True

                    Select Case dcType
                        Case "폐기"
                            Me.DC구분변경반납.Visible = True
                        Case Else
                            Me.DC구분변경폐기.Visible = True
                    End Select

                    If dcType = "폐기" Then
                        Me.sep폐기.Visible = True
                        Me.폐기보고하기.Visible = True
                    End If
                End If

                Me.ctmsJojelist.Show(Cursor.Position)
            End With
        End If
    End Sub

End Class
