' Keeps a dispensing record's reported product lines consistent with what was dispensed, and runs
' batch reporting over the rows selected in the main list. BatchBogo loads each selected record
' and calls AutoLineAdd and then Bogo for it, collecting one outcome per record. ClsJojeList
' rebuilds a record's lines from the database and adds the quantities stored against them in
' drugjojeout. AmountController reads sprJojeList and sprBogoList to fill sprCompare. Its dicPrd
' dictionary tracks how much of each product has been used, keyed by product, so that removing
' rows and recalculating stock stay in step.
Option Explicit On

Imports DrugManagementVB.modCrypt
Imports DrugManagementVB.modStructure

Imports FarPoint.Win.Spread.CellType
Imports DevComponents.DotNetBar
Imports FarPoint.Win.Spread
Imports DrugManagementVB.modGeneralDrugPatientList
Imports DrugManagementVB.modJoje
Imports MySql.Data.MySqlClient

Partial Public Class frmJoje_Main
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Reports every row of sprList that holds a DrugJojeListRecord and is selected in the active
    ''' column. Each outcome is stored under the record's date and number joined together. An empty
    ''' message counts as success. Each selected record needs a distinct date and number pair,
    ''' because Dictionary.Add throws on a repeated key.
    ''' </summary>
    Private Sub BatchBogo()
        Dim dicResult As New Dictionary(Of String, String)
        Dim isAborted As Boolean = False
        Using fLoad As New frmLoading
            fLoad.LoadForm("조제보고 중...", "조제일", "", "정보", "", Me)
            With sprList.Sheets(0)
                For Row As Integer = 0 To .RowCount - 1
                    If TypeOf .Cells(Row, 0).Tag Is DrugJojeListRecord Then
                        Dim djlR As DrugJojeListRecord = CType(.Cells(Row, 0).Tag, DrugJojeListRecord)
                        Dim Msg As String = ""
                        If .IsSelected(Row, CInt(.ActiveColumnIndex)) Then
                            fLoad.DisplayValue(Format(Val(djlR.JojeYmd), "0000-00-00"), djlR.Suname & "(" & djlR.Chart & ")")
                            ' The record has to be loaded into the form before AutoLineAdd and
                            ' Bogo run, because they work on the currently displayed record.
                            DataListLoad(djlR)
                            Refresh()

                            If djlR.SpecialExists Then
                                Msg = "중점 관리품목 포함 건"
                            Else
                                ' Lines are added only when stock allows; a False return is
                                ' reported as a stock shortage, and Bogo is never called for that
                                ' record.
                                If AutoLineAdd(True) Then
                                    If Not Bogo(True, Msg, isAborted) Then
                                        If Msg = "" Then Msg = "필수 보고사항 누락"
                                        ' An aborted report leaves the method at once, so no
                                        ' summary is shown and ListLoad and Clear are skipped; the
                                        ' Using block still disposes the loading form.
                                        If isAborted Then Exit Sub
                                    End If
                                Else
                                    Msg = "재고 수량 부족"
                                End If
                            End If
                            dicResult.Add(djlR.JojeYmd & djlR.JojeNo, Msg)
                        End If
                    End If
                Next
            End With
        End Using

        ' No selected rows with a record tag means nothing was attempted.
        If dicResult.Count = 0 Then
            Msg("보고건이 존재하지 않습니다.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        Dim ShowValue As String = ""
        For i As Integer = 0 To dicResult.Count - 1
            ' The header is written only when the first entry is reached, so it appears once,
            ' above all result lines.
            If i = 0 Then ShowValue = "◈  처방전발급번호 - 보고여부  ◈"
            Dim key As String = dicResult.Keys(i).ToString
            ' For example, key "2024010100012" with an empty message shows as "보고성공★", while a
            ' shortage shows "재고 수량 부족".
            Dim isSucess As String = IIf(dicResult(key) = "", "보고성공★", dicResult(key))
            ShowValue &= vbCrLf & Space(4) & key & " - " & isSucess
        Next
        Msg(ShowValue, MessageBoxButtons.OK, 1, "일괄보고 현황")
        ' The list is reloaded and the form cleared so the reported records show their new state.
        ListLoad(False)
        Clear()
    End Sub


    Private Sub 선택건조제보고_Click(sender As Object, e As EventArgs) Handles 선택건조제보고.Click
        Dim strMsg As String = "일괄보고는 사용자 편의상 기능을 제공하며 권장사항은 아닙니다." & vbCrLf & " 계속 진행하시겠습니까?"
        ' Batch reporting runs only after the user confirms the warning with Yes.
        If Msg(strMsg, MessageBoxButtons.YesNo, 2, "") = Windows.Forms.DialogResult.Yes Then
            BatchBogo()
        End If
    End Sub


    Private Sub chkSendNims_CheckedChanged(sender As Object, e As EventArgs) Handles chkSendNims.CheckedChanged
        If chkSendNims.Checked Then
            ' The warning is shown only when FormLoadChk is set, so setting the checkbox in code
            ' before that point changes the colour silently.
            If FormLoadChk Then
                Msg("이 항목을 체크할 경우 Nims홈페이지에 데이터를 전송하지않습니다." & vbCrLf & "홈페이지 데이터가 달라질 수 있습니다.", MessageBoxButtons.OK, 1, "")
            End If
            ' A reddish background marks that data will not be sent to the Nims site; unchecking
            ' it restores the normal blue tone.
            Me.BackColor = Color.FromArgb(255, 200, 200)
        Else
            Me.BackColor = Color.FromArgb(225, 235, 245)
        End If
    End Sub

    'JojeList체크 해제, 추가한 BogoList제거, 가능수량 재조정(재고, 폐기량, Nims전송정보)
    Private Sub btnCorrection_Click(sender As Object, e As EventArgs) Handles btnCorrection.Click
        Dim Msg = modCommon.Msg("◈ 자동추가(재입력) 기능은?" & vbCrLf &
"  - 보고 정보를 모두 정리 후 약국 조제내역을 다시 추가하는 기능입니다." & vbCrLf &
"  - 변경 보고가 필요한 경우 사용자의 편의를 위해 제공하는 기능이므로 해당 기능을 사용 시 보고 내용이 맞게 입력되었는지 반드시 확인 후 보고 부탁드립니다." & vbCrLf &
vbCrLf &
"계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 2, "")

        ' Any answer other than No proceeds: all check marks and report lines are cleared first,
        ' then lines are rebuilt from the dispensing history with AutoLineAdd(False).
        If Msg <> Windows.Forms.DialogResult.No Then
            amountCtr.JojeListCheckClear()
            AutoLineAdd(False)
        End If
    End Sub

    Private Sub btnWjForeignNum_Click(sender As Object, e As EventArgs) Handles btnWjForeignNum.Click
        ' The chart number comes from the record kept in txtUserSeq.Tag, so a record must be
        ' loaded before this button is used.
        Dim djlR As DrugJojeListRecord = CType(txtUserSeq.Tag, DrugJojeListRecord)
        Dim chart As String = djlR.Chart
        Dim jumin As String = ""
        ' The chart value is escaped, and the identifier column is decrypted in SQL under the
        ' alias wjjumin.
        Dim sqlWj As String = String.Format(" SELECT {0} FROM wj WHERE wj_chart = '{1}' ", Decryptsql("wj_jumin", "wjjumin"), MySqlHelper.EscapeString(chart & ""))
        Dim dtWj As DataTable = My_SELECT(Connection, sqlWj, WSREC.DBDir)
        If dtWj.Rows.Count <> 0 Then
            For Each drWj As DataRow In dtWj.Rows
                jumin = DecryptValue(Trim(dtWj.Rows(0)("wjjumin") & ""), "")
            Next
        End If
        ' With no matching wj row, the identifier cell is set to an empty string.
        sprInfo.Sheets(0).GetCellFromTag(Nothing, "조제투약환자식별번호").Value = jumin
    End Sub

    ''' <summary>
    ''' Holds all active lines of one prescription (same date and number, gubun 'A', djl_dc not
    ''' '1'). Each line's daily dose, number of doses and total are then increased by the matching
    ''' drugjojeout quantities. The constructor does both steps in that order, so the list is
    ''' complete once construction returns.
    ''' </summary>
    Friend Class ClsJojeList
        Private ReadOnly djlR As DrugJojeListRecord
        Friend ReadOnly djlList As List(Of DrugJojeListRecord)
        Public Sub New(djlR As DrugJojeListRecord)
            djlList = New List(Of DrugJojeListRecord)
            Me.djlR = djlR
            AddDjlList()
            SetDjlListFromOutage()
        End Sub

        Private Sub AddDjlList()
            Dim sqlList As String = vbCrLf &
"SELECT * FROM drugjojelist " & vbCrLf &
"WHERE djl_gubun = 'A' " & vbCrLf &
"AND djl_jojeymd = '" & MySqlHelper.EscapeString(djlR.JojeYmd & "") & "' " & vbCrLf &
"AND djl_jojeno = '" & MySqlHelper.EscapeString(djlR.JojeNo & "") & "' " & vbCrLf &
"AND djl_dc <> '1' "
            Dim dtList As DataTable = My_SELECT(Connection, sqlList, WSREC.DBDir)
            If dtList.Rows.Count > 0 Then
                For Each drList As DataRow In dtList.Rows
                    Dim DrugJojeListRecord As DrugJojeListRecord = djlReadFromDR(drList)
                    djlList.Add(DrugJojeListRecord)
                Next
            End If
            dtList.Dispose()
        End Sub

        Private Sub SetDjlListFromOutage()
            Dim djlAutoList As List(Of String) = GetDjlAutoList()
            If djlAutoList.Count > 0 Then
                Dim djoList As List(Of DrugJojeOutModel) = GetDjoList(djlAutoList)
                If djoList.Count > 0 Then
                    For Each djoR As DrugJojeOutModel In djoList
                        Dim ix As Integer = djlList.FindIndex(Function(x) x.auto = djoR.djlauto)
                        ' Out rows whose djlauto matches no loaded line are ignored.
                        If ix > -1 Then
                            Dim djlR = djlList(ix)
                            djlR.ilto += djoR.ilto
                            djlR.Haesu += djoR.haesu
                            djlR.Chongto += djoR.chongto
                            ' The updated copy is written back at the same index so the sums stay
                            ' in the list.
                            djlList(ix) = djlR
                        End If
                    Next
                End If
            End If
        End Sub


        ''' <summary>
        ''' The auto ids are joined unquoted into an IN list. The caller only calls this when the
        ''' list is non-empty, so an empty IN () is never built.
        ''' </summary>
        Private Function GetDjoList(djlAutoList As List(Of String)) As List(Of DrugJojeOutModel)
            Dim retList As New List(Of DrugJojeOutModel)
            Dim sqlOut As String = vbCrLf &
"SELECT * FROM drugjojeout" & vbCrLf &
"WHERE djo_djlauto IN (" & Join(djlAutoList.ToArray, ",") & ")"
            Dim dtOut As DataTable = My_SELECT(Connection, sqlOut, WSREC.DBDir)
            If dtOut.Rows.Count > 0 Then
                For Each drOut As DataRow In dtOut.Rows
                    retList.Add(New DrugJojeOutModel(drOut))
                Next
            End If
            dtOut.Dispose()
            Return retList
        End Function

        Private Function GetDjlAutoList() As List(Of String)
            Return djlList.Select(Function(x) x.auto.ToString).ToList
        End Function


    End Class

    Partial Public Class AmountController
        ''' <summary>
        ''' Rows removed from sprBogoList are collected here until Clear is called.
        ''' </summary>
        Friend ReadOnly dpList_removed As New List(Of DrugProductRecord) ' BogoList에서 제외된 dpList

        ''' <summary>
        ''' Per-product running usage, added to by SetProductDictionary and read by
        ''' GetUseAmountFromDictionary. Removed rows add negative amounts.
        ''' </summary>
        Friend dicPrd As New Dictionary(Of String, Decimal) 'key: GetDplKey  value: 수량
        Private ReadOnly parentForm As frmJoje_Main

        Public Sub New(parentForm As frmJoje_Main)
            Me.parentForm = parentForm
        End Sub

        ''' <summary>
        ''' The key joins code, manufacturing number, serial number and storage with "|". For
        ''' example, X1, L1, S1 and 01 give "X1|L1|S1|01", so the same product in a different
        ''' storage gets its own entry.
        ''' </summary>
        Private Function GetDplKey(dpR As DrugProductRecord) As String
            Return String.Format("{0}|{1}|{2}|{3}", dpR.Code, dpR.JejoNo, dpR.ilNo, dpR.Storage)
        End Function

        ''' <summary>
        ''' -9999999 is a sentinel meaning no amount was passed. In that case the record's own
        ''' OutAmount plus DsAmount is used. Any other value, including negative ones, is passed
        ''' through to ProductCount_Dictionary unchanged.
        ''' </summary>
        Friend Function SetProductDictionary(dpR As DrugProductRecord, Optional useAmount As Decimal = -9999999) As Boolean
            Dim dplKey = GetDplKey(dpR)
            If Trim(dplKey) = "" Then
                Return False
            End If
            If useAmount = -9999999 Then
                useAmount = dpR.OutAmount + dpR.DsAmount
            End If
            ProductCount_Dictionary(dicPrd, dplKey, useAmount)
            Return True
        End Function

        Friend Function GetUseAmountFromDictionary(dpR As DrugProductRecord) As Decimal
            Dim key = GetDplKey(dpR)
            Dim itemAmount As New Decimal
            ' A key with no entry leaves the result at zero.
            dicPrd.TryGetValue(key, itemAmount)
            Return itemAmount
        End Function

        Public Sub Clear()
            dpList_removed.Clear()        ' BogoList에서 제외된 dpList
            dicPrd.Clear()
        End Sub

        ''' <summary>
        ''' Rows marked DC "2" are left out. For the rest, useSu is taken from the grid's 사용량 cell
        ''' rather than from the stored record.
        ''' </summary>
        Private Function GetDjlList() As List(Of DrugJojeListRecord)
            Dim djlList As New List(Of DrugJojeListRecord)
            With parentForm.sprJojeList.Sheets(0)
                For Row As Integer = 0 To .RowCount - 1
                    Dim djlR As DrugJojeListRecord = CType(.Cells(Row, 0).Tag, DrugJojeListRecord)
                    If djlR.DC = "2" Then Continue For
                    djlR.useSu = .Cells(Row, .Columns("사용량").Index).Value
                    djlList.Add(djlR)
                Next
            End With
            Return djlList
        End Function

        ''' <summary>
        ''' useSu is taken from each row's 사용량 cell, so amounts edited on screen are counted.
        ''' </summary>
        Private Function GetDpList() As List(Of DrugProductRecord)
            Dim dpList As New List(Of DrugProductRecord)
            With parentForm.sprBogoList.Sheets(0)
                For Row As Integer = 0 To .RowCount - 1
                    Dim dpR As DrugProductRecord = CType(.Cells(Row, 0).Tag, DrugProductRecord)
                    dpR.useSu = .Cells(Row, .Columns("사용량").Index).Value
                    dpList.Add(dpR)
                Next
            End With
            Return dpList
        End Function

        Private Function GetYsCodeList_Djl(ByVal djlList As List(Of DrugJojeListRecord)) As List(Of String)
            Return djlList.Select(Function(s) s.ysCode).Distinct.ToList
        End Function
        Private Function GetYsCodeList_Dp(ByVal dpList As List(Of DrugProductRecord)) As List(Of String)
            Return dpList.Select(Function(s) s.ysCode).Distinct.ToList
        End Function

        Private Function GetSum_Djl(djlList As List(Of DrugJojeListRecord), ByVal ysCode As String) As Decimal
            Return djlList.FindAll(Function(x) x.ysCode = ysCode).Sum(Function(x) x.useSu)
        End Function
        Private Function GetSum_Dp(dpList As List(Of DrugProductRecord), ByVal ysCode As String) As Decimal
            Return dpList.FindAll(Function(x) x.ysCode = ysCode).Sum(Function(x) x.useSu)
        End Function

        ''' <summary>
        ''' Reads only the 일치여부 column, which SetCompare fills. It is only current after SetCompare
        ''' has run, and an empty comparison grid counts as equal.
        ''' </summary>
        Public ReadOnly Property IsEqualBogoSu As Boolean
            Get
                With parentForm.sprCompare.Sheets(0)
                    For Row As Integer = 0 To .RowCount - 1
                        If Trim(.Cells(Row, .Columns("일치여부").Index).Value) = "X" Then Return False
                    Next
                    Return True
                End With
            End Get
        End Property

        ''' <summary>
        ''' Builds one comparison row per ysCode found in either grid, without duplicates. Dispensed
        ''' and reported usage are summed per code. For example, dispensed 3 and 2 against reported
        ''' 4 give 5 versus 4, so the row shows a red "X".
        ''' </summary>
        Public Sub SetCompare()
            Dim djlList As List(Of DrugJojeListRecord) = GetDjlList()
            Dim dpList As List(Of DrugProductRecord) = GetDpList()

            Dim spr As FpSpread = parentForm.sprCompare
            Dim sh As SheetView = spr.Sheets(0)
            ' The grid is emptied first, so with no codes at all it stays empty.
            sh.RowCount = 0
            Dim Row As Integer = 0

            Dim ysCodeList As New List(Of String)
            ysCodeList.AddRange(GetYsCodeList_Djl(djlList))
            ysCodeList.AddRange(GetYsCodeList_Dp(dpList))
            ysCodeList = ysCodeList.Distinct.ToList()
            If ysCodeList.Count = 0 Then '조제내역 + 보고정보 없을 경우 추가 취소
                Exit Sub
            End If

            sh.RowCount = ysCodeList.Count
            Dim fontBold = New Font(spr.Font, FontStyle.Bold)
            For Each ysCode In ysCodeList
                sh.Cells(Row, sh.Columns("약수가명칭").Index).Value = djlList.Find(Function(x) x.ysCode = ysCode).Myung
                sh.Cells(Row, sh.Columns("제품명").Index).Value = dpList.Find(Function(x) x.ysCode = ysCode).Myung
                Dim djlSu As Decimal = GetSum_Djl(djlList, ysCode)
                Dim dpSu As Decimal = GetSum_Dp(dpList, ysCode)
                Dim isEqual = (djlSu = dpSu)
                Dim equalText = If(isEqual, "O", "X")
                sh.Cells(Row, sh.Columns("조제사용량").Index).Value = djlSu
                sh.Cells(Row, sh.Columns("보고사용량").Index).Value = dpSu
                sh.Cells(Row, sh.Columns("일치여부").Index).Value = equalText
                sh.Cells(Row, sh.Columns("일치여부").Index).ForeColor = If(isEqual, Color.Blue, Color.Red)
                sh.Cells(Row, sh.Columns("조제사용량").Index).Font = fontBold
                sh.Cells(Row, sh.Columns("보고사용량").Index).Font = fontBold
                sh.Cells(Row, sh.Columns("일치여부").Index).Font = fontBold
                Row += 1
            Next
        End Sub

        ''' <summary>
        ''' Unchecks every row not flagged as DC. It then removes row 0 as many times as sprBogoList
        ''' had rows at the start. Each removal shifts the next row to index 0, and mustCheck
        ''' bypasses the Chk check. The Do loop runs once even when the grid is empty;
        ''' RemoveBogoLine then returns False.
        ''' </summary>
        Public Sub JojeListCheckClear()
            With parentForm.sprJojeList.Sheets(0)
                For Row As Integer = 0 To .RowCount - 1
                    If Not IsDc(Trim(.Cells(Row, .Columns("DC").Index).Value)) Then
                        .Cells(Row, .Columns("C").Index).Value = False
                    End If
                Next
            End With
            Dim Cnt As Integer = parentForm.sprBogoList.Sheets(0).RowCount
            Do
                RemoveBogoLine(0, True)
                Cnt -= 1
            Loop While Cnt > 0
        End Sub


        'Spr BogoList에서 하나 삭제
        Public Function RemoveBogoLine(row As Integer, Optional mustCheck As Boolean = False) As Boolean
            With parentForm.sprBogoList.Sheets(0)
                If .RowCount = 0 Then Return False
                If Not TypeOf parentForm.txtUserSeq.Tag Is DrugJojeListRecord Then Return False
                Dim djlR As DrugJojeListRecord = CType(parentForm.txtUserSeq.Tag, DrugJojeListRecord)

                If djlR.Chk <> "1" AndAlso mustCheck = False Then Return False

                If TypeOf .Cells(row, 0).Tag IsNot DrugProductRecord Then Return False
                Dim dpR As DrugProductRecord = CType(.Cells(row, 0).Tag, DrugProductRecord)

                Dim useAmount As Decimal = .Cells(row, .Columns("사용량").Index).Value
                Dim removedAmount As Decimal = .Cells(row, .Columns("사용후폐기량").Index).Value
                Dim dsSuTag As Decimal = Val(.Cells(row, .Columns("투약수량").Index).Tag)
                Dim totalUseAmount = useAmount + removedAmount

                ' The usage is reversed before the row is deleted. If this step fails, nothing is
                ' removed.
                If Not SetProductDictionary(dpR, -(totalUseAmount)) Then Return False

                dpList_removed.Add(dpR)   'dpList에서 제거 전 BogoList에서 제외된 dpList에 추가
                .RemoveRows(row, 1)              'dpList에서 제거
                Set_NextBogoAmount()
                parentForm.PanelSet("비교")
                Return True
            End With

        End Function

        'Spr BogoList에 추가되는 이후 수량(BogoList에 추가 후 후재고 증가)
        Friend Sub Set_NextBogoAmount()
            Dim dicPrd2 As New Dictionary(Of String, Decimal)          '주석용 AddNext이후 누적된 후재고량
            Dim dicPrd4 As New Dictionary(Of String, Decimal)          '주석용 최초실재고량 - 행 AddNext까지 누적된 후재고량
            With parentForm.sprBogoList.Sheets(0)
                ' GetLastNonEmptyRow gives -1 for an empty sheet, so neither loop runs.
                For Row As Integer = 0 To .GetLastNonEmptyRow(NonEmptyItemFlag.Data)
                    Dim dpR As DrugProductRecord = CType(.Cells(Row, 0).Tag, DrugProductRecord)
                    Dim dsSu As Decimal = Val(.Cells(Row, .Columns("투약수량").Index).Tag)
                    Dim firstBogorej As Decimal = .Cells(Row, .Columns("보고전재고량").Index).Value
                    Dim firstBogorejTag As Decimal = Val(.Cells(Row, .Columns("보고전재고량").Index).Tag)
                    Dim useAmount As Decimal = .Cells(Row, .Columns("사용량").Index).Value
                    Dim removedAmount As Decimal = .Cells(Row, .Columns("사용후폐기량").Index).Value
                    ' For example, with Tag 0, use 3 and discard 1, the difference is 4 and the
                    ' Tag becomes 4. If use is later changed to 5, the difference is 6 - 4 = 2 and
                    ' the Tag becomes 6.
                    Dim nextBogoAmount As Decimal = useAmount + removedAmount - firstBogorejTag

                    .Cells(Row, .Columns("보고전재고량").Index).Tag = firstBogorejTag + nextBogoAmount '보고전재고량 TAG에 보고후재고량 추가
                    SetProductDictionary(dpR, nextBogoAmount)
                    Dim key = GetDplKey(dpR)
                    If Not dicPrd4.ContainsKey(key) Then ProductCount_Dictionary(dicPrd4, key, firstBogorej)
                Next

                For Row As Integer = 0 To .GetLastNonEmptyRow(NonEmptyItemFlag.Data)
                    Dim dpR As DrugProductRecord = CType(.Cells(Row, 0).Tag, DrugProductRecord)
                    Dim key = GetDplKey(dpR)
                    Dim BogoJeongsilJaego As Decimal = Val(.Cells(Row, .Columns("보고전재고량").Index).Value)  '약품 최초 실재고량
                    ' Rows sharing a product key share this total, so each of them shows stock
                    ' after all of that product's rows.
                    Dim byUsedJaego As Decimal = GetUseAmountFromDictionary(dpR)

                    Dim BogoHuJaego = BogoJeongsilJaego - byUsedJaego '보고후재고량
                    ' Blue means stock rose, which happens when negative amounts from removed rows
                    ' outweigh usage. Red means stock fell, and equal values keep the default
                    ' colour.
                    Select Case BogoHuJaego
                        Case Is > BogoJeongsilJaego
                            .Cells(Row, .Columns("보고후재고량").Index).ForeColor = Color.Blue
                        Case Is < BogoJeongsilJaego
                            .Cells(Row, .Columns("보고후재고량").Index).ForeColor = Color.Red
                        Case Else
                            .Cells(Row, .Columns("보고후재고량").Index).ForeColor = Nothing
                    End Select
                    .Cells(Row, .Columns("보고후재고량").Index).Value = BogoHuJaego
                Next
            End With
        End Sub

    End Class


End Class
