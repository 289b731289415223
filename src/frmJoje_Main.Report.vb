' Handles the report step of the dispensing form. Stock lots for the selected dispensing are
' ticked and given usage and discard amounts in sprJegoList. LineADD then moves the ticked lots
' into sprBogoList as DrugProductRecord rows. Bogo turns that list and the form fields into a
' DrugManagementRecord, optionally builds the report XML, and saves it. The handlers share form
' state (Selected_djlR, TotalUseAmount, TotalDCAmount, amountCtr); LineADD needs Selected_djlR to
' be set, and clears it and both totals when it succeeds.
Imports DevComponents.DotNetBar
Imports FarPoint.Win.Spread

Partial Public Class frmJoje_Main
    Inherits OfficeForm

    ''' <summary>
    ''' Ticking column 0 pre-fills the row's usage from what the other ticked rows still leave
    ''' uncovered, capped by the lot's stock. Unticking empties the row again.
    ''' </summary>
    Private Sub sprDataListSub_ButtonClicked(sender As Object, e As EditorNotifyEventArgs) Handles sprJegoList.ButtonClicked
        Dim sprd As FarPoint.Win.Spread.SheetView = sprJegoList.Sheets(0)
        If sprd.RowCount = 0 Then Exit Sub
        Select Case e.Column
            Case 0
                If sprd.Cells(e.Row, 0).Value = True Then
                    Dim OutSum, DsSum As Decimal
                    Dim sum, Jego As Decimal
                    ' The newly ticked row is already counted here, but its usage and discard are
                    ' normally 0 because unticking zeroes them. So sum is effectively what the
                    ' other ticked rows already cover.
                    sum = Get_inAmount(OutSum, DsSum)
                    Jego = Val(sprd.Cells(e.Row, sprd.Columns("재고량").Index).Value)
                    sprd.Cells(e.Row, sprd.Columns("사용량").Index, e.Row, sprd.Columns("사용후폐기량").Index).Locked = False
                    ' Example: TotalUseAmount 5, another ticked row using 2, this lot's stock 10.
                    ' Then 5 - 2 = 3 <= 10, so usage becomes 3 and the remainder 7. With stock 1
                    ' the else branch takes the whole lot: usage 1, remainder 0.
                    If TotalUseAmount - sum <= Jego Then
                        ' When usage is already fully covered, the usage cell keeps whatever value
                        ' it had, and only discard and remainder are reset.
                        If OutSum < TotalUseAmount Then
                            sprd.Cells(e.Row, sprd.Columns("사용량").Index).Value = RoundD(TotalUseAmount - OutSum)
                        End If
                        sprd.Cells(e.Row, sprd.Columns("사용후폐기량").Index).Value = 0
                        sprd.Cells(e.Row, sprd.Columns("잔여재고량").Index).Value = RoundD(Jego - (Val(sprd.Cells(e.Row, sprd.Columns("사용량").Index).Value) + Val(sprd.Cells(e.Row, sprd.Columns("사용후폐기량").Index).Value)))
                    Else
                        sprd.Cells(e.Row, sprd.Columns("사용량").Index).Value = RoundD(Jego)
                        sprd.Cells(e.Row, sprd.Columns("사용후폐기량").Index).Value = 0
                        sprd.Cells(e.Row, sprd.Columns("잔여재고량").Index).Value = 0
                    End If

                    sprd.Cells(e.Row, sprd.Columns("사용량").Index).BackColor = Color.FromArgb(255, 220, 255)
                    ' Columns 7 and 8 are addressed by index here and in the edit handler, while
                    ' the same cells are found by header name elsewhere. Reordering the sheet
                    ' affects both handlers.
                    sprd.Cells(e.Row, 7).ForeColor = Color.Blue
                    sprd.Cells(e.Row, sprd.Columns("사용후폐기량").Index).BackColor = Color.FromArgb(220, 220, 255)
                    sprd.Cells(e.Row, 8).ForeColor = Color.Red
                    sprd.Cells(e.Row, sprd.Columns("잔여재고량").Index).BackColor = Color.FromArgb(220, 220, 220)
                Else
                    ' Locking and zeroing the row keeps it from adding to later Get_inAmount
                    ' totals even if it is ticked again before being edited.
                    sprd.Cells(e.Row, sprd.Columns("사용량").Index, e.Row, sprd.Columns("사용후폐기량").Index).Locked = True
                    sprd.Cells(e.Row, sprd.Columns("사용량").Index, e.Row, sprd.Columns("사용후폐기량").Index).Value = 0
                    sprd.Cells(e.Row, sprd.Columns("잔여재고량").Index).Value = Nothing
                    sprd.Cells(e.Row, sprd.Columns("사용량").Index, e.Row, sprd.Columns("잔여재고량").Index).BackColor = Nothing
                    sprd.Cells(e.Row, sprd.Columns("사용량").Index, e.Row, sprd.Columns("잔여재고량").Index).ForeColor = Nothing
                End If
                sprd = Nothing
        End Select
    End Sub
    ''' <summary>
    ''' Adds usage and discard over every row whose column 0 is not False. It returns the combined
    ''' total and hands back each part through the ByRef arguments, which are reset to 0 first.
    ''' </summary>
    Private Function Get_inAmount(Optional ByRef OutSum As Decimal = 0, Optional ByRef DsSum As Decimal = 0) As Decimal
        OutSum = 0 : DsSum = 0
        Dim sprd As FarPoint.Win.Spread.SheetView = sprJegoList.Sheets(0)
        For i As Integer = 0 To sprd.RowCount - 1
            If sprd.Cells(i, 0).Value <> False Then
                OutSum = OutSum + Val(sprd.Cells(i, sprd.Columns("사용량").Index).Value)
                DsSum = DsSum + Val(sprd.Cells(i, sprd.Columns("사용후폐기량").Index).Value)
            End If
        Next
        sprd = Nothing
        Get_inAmount = OutSum + DsSum
    End Function
    ''' <summary>
    ''' Keeps the remainder of the edited row in step with typed usage and discard, and blocks
    ''' adding lines while that row uses more than its stock.
    ''' </summary>
    Private Sub sprYsListSub_EditChange(sender As Object, e As EditorNotifyEventArgs) Handles sprJegoList.EditChange
        Dim sprd As FarPoint.Win.Spread.SheetView = sprJegoList.Sheets(0)
        Dim Jego, UseD, DC As Decimal
        Jego = Val(sprd.Cells(e.Row, sprd.Columns("재고량").Index).Value)
        UseD = Val(sprd.Cells(e.Row, sprd.Columns("사용량").Index).Value)
        DC = Val(sprd.Cells(e.Row, sprd.Columns("사용후폐기량").Index).Value)
        Select Case e.Column
            ' The remainder is only recomputed for edits in columns 7 and 8; edits elsewhere leave
            ' it as it was.
            Case 7, 8
                sprd.Cells(e.Row, sprd.Columns("잔여재고량").Index).Value = Jego - (UseD + DC)
        End Select
        ' Only the edited row is tested, so the button state reflects the last edited row rather
        ' than all rows.
        If Jego < UseD + DC Then
            btnLineAdd.Enabled = False
        Else
            btnLineAdd.Enabled = True
        End If
        sprd = Nothing
    End Sub
    Private Sub btnLineAdd_Click(sender As Object, e As EventArgs) Handles btnLineAdd.Click
        ' The panel switches to the comparison view only when LineADD accepted the lines.
        If LineADD() = True Then PanelSet("비교")
    End Sub
    ''' <summary>
    ''' Checks the ticked stock rows against the computed totals, then appends one sprBogoList row
    ''' per ticked lot. Afterwards it empties the stock list, marks the dispensing row as reported
    ''' in column C, and resets the totals and Selected_djlR. Any No answer or failed check returns
    ''' False, leaving state untouched until the loop starts.
    ''' </summary>
    Private Function LineADD(Optional Batch As Boolean = False) As Boolean
        Dim Sum1, Sum2 As Decimal : Sum1 = 0 : Sum2 = 0
        Dim sum As Decimal
        sum = Get_inAmount(Sum1, Sum2)
        Dim sprd As FarPoint.Win.Spread.SheetView
        sprd = sprJojeList.Sheets(0)
        ' Column C of the dispensing list marks rows already moved to the report list; re-adding
        ' them needs confirmation.
        If sprd.Cells(Selected_djlR.SelectRow, sprd.Columns("C").Index).Value Then
            If Msg("이미 보고처리된 건입니다. 계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 2) = DialogResult.No Then Return False
        End If
        sprd = Nothing
        sprd = sprJegoList.Sheets(0)
        If sprd.RowCount = 0 Then
            Msg("제품의 재고가 존재하지 않습니다.") : Return False
        End If
        ' A zero or negative total means nothing usable is ticked.
        If sum <= 0 Then
            Msg("투약수량이 올바르지 않습니다.") : Return False
        End If
        ' Sum1 is the ticked usage and Sum2 the ticked discard from Get_inAmount. Shortfalls
        ' against the computed totals only warn, and the user may continue.
        If TotalUseAmount > Sum1 Then
            If Msg("사용량(" & Sum1 & ")이 계산된 사용량(" & TotalUseAmount & ")보다 작습니다. 계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 2) = DialogResult.No Then Return False
        End If
        If TotalDCAmount > Sum2 Then
            If Msg("`" & Selected_djlR.Myung & "`" & vbCrLf & vbCrLf & " 위 제품은 앰플주사로 등록되어있습니다." & vbCrLf &
                             "사용후 폐기량(" & Sum2 & ")이 계산된 사용후 폐기량(" & TotalDCAmount & ")보다 작습니다. 계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 2) = DialogResult.No Then Return False
        End If
        ' Exceeding the combined computed amount also only asks for confirmation.
        If TotalUseAmount + TotalDCAmount < sum Then
            If Msg("제품사용량이 초과하였습니다. 계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 1) = DialogResult.No Then Return False
        End If
        ' All ticked rows are checked for a nonzero usage before any row is appended, so a missing
        ' entry adds nothing.
        For i = 0 To sprd.RowCount - 1
            If sprd.Cells(i, 0).Value = False Then Continue For
            If Val(sprd.Cells(i, sprd.Columns("사용량").Index).Value) = 0 Then Msg((i + 1) & " 번째 줄 사용량을 입력해주세요.") : Return False
        Next
        Dim n As Integer
        n = sprBogoList.Sheets(0).RowCount
        For i = 0 To sprd.RowCount - 1
            If sprd.Cells(i, 0).Value = False Then Continue For
            ' The stock row's Tag supplies the lot record; without one, a blank record is filled
            ' from the grid.
            Dim Pr As New DrugProductRecord
            If TypeOf sprd.Cells(i, 0).Tag Is DrugProductRecord Then
                Pr = CType(sprd.Cells(i, 0).Tag, DrugProductRecord)
            End If
            ReplaceProductDanwi(Pr.Code, Pr.PrdUDanwi, Pr.PrdNDanwi, 0, 0)
            Pr.OutAmount = Val(sprd.Cells(i, sprd.Columns("사용량").Index).Value)
            Pr.DsAmount = Val(sprd.Cells(i, sprd.Columns("사용후폐기량").Index).Value)
            Pr.NSu = Pr.OutAmount + Pr.DsAmount
            ' A False from amountCtr.SetProductDictionary stops the loop and LineADD returns
            ' False.
            If Not amountCtr.SetProductDictionary(Pr, -9999999) Then Return False
            Pr.mtCode = "0702" '일단 일반제품만 보고하는 것으로
            ' hToyak is the single-dose amount, daily amount divided by times per day. For
            ' example, ilto 3 and Haesu 3 give 1.
            Pr.hToyak = Selected_djlR.ilto / Selected_djlR.Haesu : Pr.ilto = Selected_djlR.ilto
            Pr.haesu = Selected_djlR.Haesu
            Pr.Chongto = Selected_djlR.Chongto
            Dim ChongAmp, DsChon As Decimal
            ChongAmp = 0 : DsChon = 0
            ' Only the returned total is kept; ChongAmp and DsChon are filled and then ignored.
            Pr.TotalAct = Get_ampChkInamount(Selected_djlR.ysCode, Selected_djlR.ilto, Selected_djlR.Chongto, ChongAmp, DsChon)
            Pr.ysCode = Selected_djlR.ysCode
            Set_dpR_RoundD(Pr)
            With sprBogoList.Sheets(0)
                .RowCount += 1
                .Cells(n, 0).Tag = Pr
                .Cells(n, .Columns("제품명").Index).Value = Pr.Myung
                .Cells(n, .Columns("제품코드").Index).Value = Pr.Code
                .Cells(n, .Columns("저장소").Index).Value = Pr.Storage
                .Cells(n, .Columns("제조번호").Index).Value = Pr.JejoNo
                .Cells(n, .Columns("일련번호").Index).Value = Pr.ilNo
                .Cells(n, .Columns("1회투여량").Index).Value = RoundD(Pr.hToyak)
                .Cells(n, .Columns("일투").Index).Value = Pr.ilto
                .Cells(n, .Columns("D").Index).Value = Pr.haesu
                .Cells(n, .Columns("총투").Index).Value = Pr.Chongto
                .Cells(n, .Columns("총처방량").Index).Value = Pr.TotalAct
                .Cells(n, .Columns("사용량").Index).Value = Pr.OutAmount
                .Cells(n, .Columns("사용후폐기량").Index).Value = Pr.DsAmount
                .Cells(n, .Columns("투약수량").Index).Value = Pr.OutAmount + Pr.DsAmount
                ' Both Tag values hold the amount this line adds, alongside the displayed values.
                .Cells(n, .Columns("투약수량").Index).Tag = Pr.OutAmount + Pr.DsAmount
                Dim Jego As Decimal
                ' Pre-report stock is looked up per lot by business, code, manufacturing number,
                ' serial number and storage.
                Jego = Get_JegoSum(LogR.Saup, Pr.Code, Pr.JejoNo, Pr.ilNo, Pr.Storage)
                .Cells(n, .Columns("보고전재고량").Index).Value = Jego
                .Cells(n, .Columns("보고전재고량").Index).Tag = Pr.OutAmount + Pr.DsAmount
            End With
            n += 1
        Next
        ' The stock list is emptied so the same lots cannot be added twice for this dispensing.
        sprd.RowCount = 0 : sprd = Nothing
        sprd = sprJojeList.Sheets(0)
        sprd.Cells(Selected_djlR.SelectRow, sprd.Columns("C").Index).Value = True
        sprd = Nothing
        ' amountCtr moves to its next amount, and the totals and selection are cleared, so a new
        ' dispensing row must be selected before LineADD can run again.
        amountCtr.Set_NextBogoAmount() : TotalUseAmount = 0 : TotalDCAmount = 0 : Selected_djlR = Nothing
        Return True
    End Function
    ''' <summary>
    ''' True when some dispensing row has an empty DC cell and is not yet marked in column C.
    ''' </summary>
    Private Function DataListExists() As Boolean
        Dim sprd As FarPoint.Win.Spread.SheetView
        sprd = sprJojeList.Sheets(0)
        For i As Integer = 0 To sprd.RowCount - 1
            If Trim(sprd.Cells(i, sprd.Columns("DC").Index).Value) = "" AndAlso sprd.Cells(i, sprd.Columns("C").Index).Value = False Then
                DataListExists = True : Exit Function
            End If
        Next
        sprd = Nothing
        DataListExists = False
    End Function

    ''' <summary>
    ''' Builds and saves one report from sprBogoList. Interactive use shows messages and reloads the
    ''' form; with Batch True it stays silent, reports a missing disease code through ErrMsg, and
    ''' signals through AllExit that the whole run should stop.
    ''' </summary>
    Private Function Bogo(Optional Batch As Boolean = False, Optional ByRef ErrMsg As String = "", Optional ByRef AllExit As Boolean = False) As Boolean
        If Not TypeOf txtUserSeq.Tag Is modJoje.DrugJojeListRecord Then Return False
        Dim dR As modJoje.DrugJojeListRecord = CType(txtUserSeq.Tag, modJoje.DrugJojeListRecord)
        Dim myR As New modStructure.DrugManagementRecord

        Dim ed As EdModel
        Dim EdList As New List(Of EdModel)
        Dim EdCount As Integer = 0
        Dim EdYmd As String = ""
        myR.BogoCode = pBogoCode
        ' Any code other than "0" is a change report, which needs a reason; single quotes in it
        ' become backticks.
        If myR.BogoCode <> "0" Then
            myR.Bigo = InputBox("`변경보고` 사유를 입력해주세요.", "사유입력")
            myR.Bigo = Trim(Replace(myR.Bigo, "'", "`"))
            If myR.Bigo = "" Then
                Msg("보고 사유를 입력해야합니다.")
                Return False
            End If
        End If

        If sprBogoList.Sheets(0).RowCount = 0 Then
            If Batch = False Then Msg("보고할 제품을 등록해주세요.")
            Return False
        ElseIf myR.BogoCode = "0" AndAlso DataListExists() = True Then
            If Batch = False Then Msg("아직 등록되지 않은 제품이 존재합니다.")
            Return False
        End If
        myR.Saup = LogR.Saup
        myR.Key = LogR.NimsKey
        myR.Ymd = Replace(Me("조제일자"), "-", "")
        myR.DrugNo = LogR.DrugNo
        myR.Gubun = "PMM"

        myR.UserNo = Check_UserNo(Trim(txtUserSeq.Text), "PMM", LogR.Saup)
        ' The original report number is referenced only by change reports.
        myR.RefUserNo = IIf(myR.BogoCode = "0", "", dR.Userno)
        myR.BogoName = Me("보고자명")
        myR.BogoCompany = LogR.Company
        myR.Name = Me("담당자명")
        myR.Tel = Me("전화번호")
        myR.HpTel = Me("휴대전화")
        myR.RND = sprBogoList.Sheets(0).RowCount
        myR.ToyakGubun = "01"
        With sprInfo.Sheets(0)
            myR.ToyakYuhyung = .GetCellFromTag(Nothing, "조제투약환자식별번호유형").Value
            ' Types 02 to 08 use the entered identifier. Any other value is forced to type 01 with
            ' the value kept in sprInfo.Tag.
            Select Case myR.ToyakYuhyung
                Case "02", "03", "04", "05", "06", "07", "08"
                    myR.ToyakYuhyungValue = .GetCellFromTag(Nothing, "조제투약환자식별번호").Text
                Case Else
                    myR.ToyakYuhyung = "01" : myR.ToyakYuhyungValue = Trim(sprInfo.Tag)
            End Select
        End With
        myR.ToyakChart = dR.Chart
        myR.ToyakSuName = Me("환자명")
        myR.ToyakYoyangKiho = Me("요양기관기호")
        myR.ToyakHospital = Me("처방기관명")
        myR.ToyakJongbl = "1"
        myR.ToyakMeonheo = Me("면허번호")
        myR.ToyakDoctor = Me("처방의명")
        myR.ToyakGyobu = Me("처방전발급번호")
        myR.ToyakSkCode = Me("질병분류기호")
        ' A blank disease code fails in both modes; only the interactive mode shows a message.
        If myR.ToyakSkCode = "" Then
            If Batch = False Then
                Msg("상병이 존재하지 않습니다. 상병기호를 입력해주세요.")
            End If
            ErrMsg = "상병 누락"
            Return False
        End If
        myR.FileCnt = 0
        myR.NimsID = LogR.NimsID
        myR.InDate = Format(Now, "yyyyMMddHHmmss")
        ' Send is "0" when the box is checked and "1" otherwise. The overlap check and XML step
        ' below run only for "1".
        myR.Send = IIf(chkSendNims.Checked = True, "0", "1")
        myR.ListDpR = New List(Of DrugProductRecord)
        With sprBogoList.Sheets(0)
            For i As Integer = 0 To .RowCount - 1
                Dim Pr As New DrugProductRecord
                ' A row without a product record in its Tag aborts the whole report.
                If TypeOf .Cells(i, 0).Tag Is DrugProductRecord Then
                    Pr = CType(.Cells(i, 0).Tag, DrugProductRecord)
                Else
                    Return False
                End If


                ' Rows flagged by clsDrugManagement.EDchk are collected, with the date it returns
                ' in EdYmd, for the frmEdChk dialog shown after the loop.
                If clsDrugManagement.EDchk(Pr.Code, Pr.JejoNo, Pr.ilNo, EdYmd, myR.Ymd) Then
                    ed = New EdModel
                    ed.Chart = myR.ToyakChart : ed.SuName = myR.ToyakSuName
                    ed.Code = Pr.Code : ed.Jejo = Pr.JejoNo : ed.ilNo = Pr.ilNo
                    ed.Name = Pr.Myung : ed.EdYmd = EdYmd
                    EdList.Add(ed) : EdCount += 1
                End If
                ' Amounts and dosage are re-read from the grid cells, so edits made in the report
                ' list override the values stored by LineADD.
                Pr.OutAmount = CType(.Cells(i, .Columns("사용량").Index).Value, Decimal)
                Pr.DsAmount = CType(.Cells(i, .Columns("사용후폐기량").Index).Value, Decimal)
                Pr.NSu = Pr.OutAmount + Pr.DsAmount
                Pr.ilto = CType(.Cells(i, .Columns("일투").Index).Value, Decimal)
                Pr.haesu = CType(.Cells(i, .Columns("D").Index).Value, Integer)
                Pr.hToyak = Pr.ilto / Pr.haesu
                Pr.Chongto = CType(.Cells(i, .Columns("총투").Index).Value, Integer)
                Pr.TotalAct = CType(.Cells(i, .Columns("투약수량").Index).Value, Decimal)
                Pr.UserNo = myR.UserNo
                ' Line numbers are the first 19 characters of UserNo plus a three-digit index. The
                ' first row gets "001", the twelfth "012".
                Pr.UserLineNo = Mid(Pr.UserNo, 1, 19) & Format(i + 1, "000")
                Pr.JyR.Chart = dR.Chart
                Pr.JyR.Yuhyung = dR.Yuhyung
                Pr.JyR.Jinchal = dR.Jinchal
                Pr.JyR.Ymd = dR.Ymd : Pr.JyR.Weibgu = dR.Weibgu
                Set_dpR_RoundD(Pr)
                myR.ListDpR.Add(Pr)
            Next
        End With
        If EdList.Count > 0 Then
            Dim FRM As New frmEdChk
            FRM.EdList = EdList : FRM.Batch = False : FRM.ShowDialog()
            ' BogoCancel 1 cancels this report; 2 also sets AllExit so a caller can stop the
            ' remaining reports.
            If FRM.BogoCancel = 1 Or FRM.BogoCancel = 2 Then
                If FRM.BogoCancel = 2 Then AllExit = True
                Return False
            End If
        End If

        If myR.Send = "1" Then
            Dim OvL As String
            OvL = ToyakOverlap(LogR.NimsKey, myR.ToyakYoyangKiho, myR.ToyakGyobu, myR.Ymd)
            ' The possible duplicate warning applies only to new reports when ToyakOverlap answers
            ' "Y".
            If myR.BogoCode = "0" AndAlso OvL = "Y" Then
                If Msg("해당 보고건은 현재 Nims에 보고된 것으로 판단되어 중복보고의 가능성이 존재합니다." & vbCrLf &
               "그래도 계속 진행하시겠습니까?" & vbCrLf &
               "-----------------------------------------------------" & vbCrLf &
               " 요양기관기호: " & myR.ToyakYoyangKiho & vbCrLf &
               " 처방전발급번호: " & myR.ToyakGyobu & vbCrLf &
               "-----------------------------------------------------", MessageBoxButtons.YesNo, 2) = DialogResult.No Then Return False
            End If

            If MakeBogoXml(LogR.NimsKey, LogR.NimsEncKey, myR, Me.Bounds, True) = False Then
                Return False
            End If

        End If
        ' The record is saved, the dispensing list entry is updated with the new and referenced
        ' numbers, and the management check is updated, in that order.
        DrugMSave(myR)
        Update_DrugJojeList(myR.UserNo, myR.RefUserNo, dR.JojeYmd, dR.JojeNo, "")
        DrugManageCheck_Update(myR, 0)

        ' In batch mode the memo, message, list reload and clear are skipped, leaving that work to
        ' the caller.
        If Batch = False Then
            MemoSave(False)
            Msg("저장이 완료되었습니다")

            ListLoad(False)
            Clear()
        End If
        Return True

    End Function

    Private Sub btnBogo_Click(sender As Object, e As EventArgs) Handles btnBogo.Click
        ' AndAlso means the confirmation appears only when amountCtr reports a mismatch; the
        ' result of Bogo is not used here.
        If amountCtr.IsEqualBogoSu = False AndAlso Msg("재고 사용량 비교 결과가 다릅니다. 계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 2) = DialogResult.No Then Exit Sub
        Bogo()
    End Sub

End Class
