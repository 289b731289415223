' Handles the buttons, grid events and context-menu items of the main dispensing form. Most report
' buttons pass LogR and a mode code of "0" or "99" to clsDrugManagement. The other handlers act on
' the selected dispensing record, which is kept in txtUserSeq.Tag or in the column-0 tag of a
' sprJojeList row. AutoLineAdd walks the dispensing rows, fills the stock grid through a simulated
' cell click, ticks stock rows until the needed amount is covered, and then calls LineADD.
' PanelSet decides which right-hand panel is visible. The memo routines keep one drugjojelist 'B'
' row per dispensing and retire old rows by setting djl_dc to '1'.
Partial Public Class frmJoje_Main
    Inherits DevComponents.DotNetBar.OfficeForm

    Private Sub btnCancelBogo_Click(sender As Object, e As EventArgs) Handles btnCancelBogo.Click
        ' Without a selected dispensing record the cancel does nothing. The tag is also
        ' type-checked before it is cast on the next lines.
        If txtUserSeq.Tag Is Nothing Then Return
        If Not TypeOf txtUserSeq.Tag Is modJoje.DrugJojeListRecord Then Return

        Dim JojeList As modJoje.DrugJojeListRecord = txtUserSeq.Tag
        Dim dmUserno As String

        ' The user number comes from the typed sequence text, not from the record. CancelBogo
        ' receives both numbers, and Update_DrugJojeList later uses both as well.
        dmUserno = modDrugManagement.Check_UserNo(Trim(txtUserSeq.Text), "PMM", LogR.Saup)
        ' frmJoje_Cancel asks the reason and whether to send to Nims; its 종료 button stops the
        ' report. Single quotes are swapped for backticks before the text is passed on.
        Dim dlgCancel As New frmJoje_Cancel
        dlgCancel.ShowDialog()
        ' If the dialog is closed through its cancel path, nothing is sent or changed.
        If dlgCancel.Cancel Then Return
        ' Concatenating with an empty string turns a Nothing reason into an empty string before
        ' Trim and Replace run.
        Dim Jeyu As String = Trim(Replace(dlgCancel.Bigo & "", "'", "`"))

        ' A ticked 'Nims미전송' box passes "0" and an unticked one passes "1".
        If modJoje.CancelBogo(LogR, dmUserno, JojeList.Userno, "PMM", Jeyu, Trim(sprInfo.Tag), dlgCancel.Send) = True Then
            ' These steps run only when CancelBogo reports success. MemoSave needs txtUserSeq.Tag
            ' to still hold the record, so it runs before ListLoad and Clear.
            modJoje.Update_DrugJojeList(dmUserno, JojeList.Userno, JojeList.JojeYmd, JojeList.JojeNo, "1")
            MemoSave()

            modCommon.Msg("취소되었습니다.")
            ListLoad()
            Clear()
        End If
    End Sub

#Region "일투량입력후"
    ''' <summary>
    ''' Recomputes the derived columns of the edited row. For example, 사용량 3 and 사용후폐기량 1 give 투약수량
    ''' 4, and 일투 3 with D of 2 gives 1회투여량 RoundD(1.5).
    ''' </summary>
    Private Sub sprBogoList_EditChange(sender As Object, e As FarPoint.Win.Spread.EditorNotifyEventArgs) Handles sprBogoList.EditChange
        Dim BogoListSv As FarPoint.Win.Spread.SheetView = sprBogoList.Sheets(0)
        ' Column 0's tag holds the row's product record, which supplies the fallback 일투 and the
        ' ysCode.
        Dim BogoList As modStructure.DrugProductRecord = BogoListSv.Cells(e.Row, 0).Tag
        ' Cells are looked up by column name. An empty cell converts to 0, which matters for the
        ' 일투 check below.
        Dim UsAmount As Decimal = BogoListSv.Cells(e.Row, BogoListSv.Columns.Item("사용량").Index).Value
        Dim HupAmount As Decimal = BogoListSv.Cells(e.Row, BogoListSv.Columns.Item("사용후폐기량").Index).Value
        Dim Ilto As Decimal = BogoListSv.Cells(e.Row, BogoListSv.Columns.Item("일투").Index).Value
        Dim DChong As Integer = BogoListSv.Cells(e.Row, BogoListSv.Columns.Item("D").Index).Value
        Dim Chongto As Integer = BogoListSv.Cells(e.Row, BogoListSv.Columns.Item("총투").Index).Value

        Try
            ' A 일투 of 0 is refused and the cell is restored from the tag record. The Return also
            ' skips the compare refresh at the end of the handler.
            If Ilto = 0 Then
                modCommon.Msg("일투는 0보다 커야합니다.")
                BogoListSv.Cells(e.Row, BogoListSv.Columns.Item("일투").Index).Value = BogoList.ilto
                Return
            Else
                BogoListSv.Cells(e.Row, BogoListSv.Columns.Item("투약수량").Index).Value = UsAmount + HupAmount
                ' If D is 0, the Decimal division throws. The Catch then shows the message, and
                ' the refresh below still runs.
                BogoListSv.Cells(e.Row, BogoListSv.Columns.Item("1회투여량").Index).Value = modCommon.RoundD(Ilto / DChong)
                BogoListSv.Cells(e.Row, BogoListSv.Columns.Item("총처방량").Index).Value = modJoje.Get_ampChkInamount(BogoList.ysCode, Ilto, Chongto)
            End If
        Catch ex As Exception
            modCommon.Msg(ex.Message)
        End Try


        BogoListSv = Nothing
        ' After any edit except a refused 0, the amount control recomputes and the compare panel
        ' is shown.
        amountCtr.Set_NextBogoAmount()
        PanelSet("비교")
    End Sub
#End Region
    Private Sub sprBogoList_KeyDown(sender As Object, e As KeyEventArgs) Handles sprBogoList.KeyDown
        If e.KeyCode <> Keys.Delete Then Return

        ' The Delete key removes the active row through amountCtr, so that control's own list
        ' stays in step with the grid.
        amountCtr.RemoveBogoLine(sprBogoList.Sheets(0).ActiveRowIndex)

    End Sub

#Region "구입"
    Private Sub btnBuy_Click(sender As Object, e As EventArgs) Handles btnBuy.Click
        ' Each report type has a pair of buttons. The 신규 button of a pair passes "0", and the
        ' other passes "99".
        clsDrugManagement.BuyBogoLoad(LogR, "99")
    End Sub
#End Region
#Region "신규"
    Private Sub btnNewBogo_Click(sender As Object, e As EventArgs) Handles btnNewBogo.Click
        clsDrugManagement.BuyBogoLoad(LogR, "0")
    End Sub
#End Region
#Region "보고폐기"
    Private Sub btnOriginal_Click(sender As Object, e As EventArgs) Handles btnOriginal.Click
        clsDrugManagement.OrignalBogoLoad(LogR, "0")
    End Sub
#End Region
#Region "자가폐기"
    Private Sub btnDis_Click(sender As Object, e As EventArgs) Handles btnDis.Click
        clsDrugManagement.DisposalBogoLoad(LogR, "99")
    End Sub
#End Region
#Region "신규폐기"
    Private Sub btnDsNewBogo_Click(sender As Object, e As EventArgs) Handles btnDsNewBogo.Click
        clsDrugManagement.DisposalBogoLoad(LogR, "0")
    End Sub
#End Region
#Region "차입"
    Private Sub btnStorage_Click(sender As Object, e As EventArgs) Handles btnStorage.Click
        clsDrugManagement.StorageBogoLoad(LogR, "99")
    End Sub
#End Region
#Region "신규차입"
    Private Sub btnStorageBogo_Click(sender As Object, e As EventArgs) Handles btnStorageBogo.Click
        clsDrugManagement.StorageBogoLoad(LogR, "0")
    End Sub
#End Region
#Region "양도"
    Private Sub btnYangDo_Click(sender As Object, e As EventArgs) Handles btnYangDo.Click
        ' The boolean picks the side of the transfer: True in the 양도 regions and False in the 양수
        ' regions.
        clsDrugManagement.YangDoBogoLoad(LogR, True, "99")
    End Sub
#End Region
#Region "신규양도"
    Private Sub btnYangDoBogo_Click(sender As Object, e As EventArgs) Handles btnYangDoBogo.Click
        clsDrugManagement.YangDoBogoLoad(LogR, True, "0")
    End Sub
#End Region
#Region "양수"
    Private Sub btnYangSu_Click(sender As Object, e As EventArgs) Handles btnYangSu.Click
        clsDrugManagement.YangDoBogoLoad(LogR, False, "99")
    End Sub
#End Region
#Region "신규양수"
    Private Sub btnYangsuBogo_Click(sender As Object, e As EventArgs) Handles btnYangsuBogo.Click
        clsDrugManagement.YangDoBogoLoad(LogR, False, "0")
    End Sub
#End Region
#Region "재고조사"
    Private Sub btnStock_Click(sender As Object, e As EventArgs) Handles btnStock.Click

        ' An already open frmSearchStock is found by name, restored from minimized and brought
        ' forward, so only one instance exists. Otherwise a new one is built with LogR.
        Dim x As Form = Application.OpenForms("frmSearchStock")
        If x IsNot Nothing Then
            x.WindowState = FormWindowState.Normal '최소화 했을때
            x.Activate()
        Else
            Dim newForm As New frmSearchStock With {.LogR = LogR}
            newForm.FormShowEvent(False)
        End If


    End Sub
#End Region
#Region "일투량매칭"
    Private Sub btnMatchingYs_Click(sender As Object, e As EventArgs) Handles btnMatchingYs.Click
        clsDrugManagement.MatchingYsLoad(LogR)
    End Sub
#End Region
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnAutoLineAdd_Click(sender As Object, e As EventArgs) Handles btnAutoLineAdd.Click
        AutoLineAdd()
    End Sub
    ''' <summary>
    ''' Exact match on three status strings, with no trimming here because the caller trims. Rows
    ''' that match are skipped by AutoLineAdd.
    ''' </summary>
    Private Shared Function IsDc(dcValue As String) As Boolean
        Select Case dcValue
            Case "DC", "반품", "폐기"
                IsDc = True
            Case Else
                IsDc = False
        End Select
    End Function

    ''' <summary>
    ''' 자동으로 재고에서 선택합니다.
    ''' </summary>
    Private Function AutoLineAdd(Optional ByVal Batch As Boolean = False) As Boolean
        Dim sv As FarPoint.Win.Spread.SheetView
        Dim i As Integer
        Dim ChkBox As Boolean, DcValue As String

        sv = sprJojeList.Sheets(0)
        ' The Do...Loop While body runs at least once, so an empty grid has to be caught before
        ' it.
        If sv.RowCount = 0 Then Return False

        Do '자동첨가인것은 넘어간다.
            ' A row is skipped if its C box is ticked or its DC value is one of the IsDc statuses.
            ' Unticking C through 체크해제 makes a row eligible again.
            ChkBox = sv.Cells(i, sv.Columns("C").Index).Value
            DcValue = Trim(sv.Cells(i, sv.Columns("DC").Index).Value)
            If ChkBox = True Or IsDc(DcValue) = True Then
                i += 1
            Else
                ' A left click on row i is simulated so that the click handler loads sprJegoList
                ' for that dispensing line.
                sprDataList_CellClick(sprJojeList,
                                      New FarPoint.Win.Spread.CellClickEventArgs(sprJojeList.GetRootWorkbook(), i, 0, 0, 0, MouseButtons.Left, False, False))

                Dim gsv As FarPoint.Win.Spread.SheetView = sprJegoList.Sheets(0)
                ' Empty stock stops the whole run. The message is shown only outside Batch mode,
                ' and both modes return False.
                If gsv.RowCount = 0 Then
                    If Batch = False Then
                        modCommon.Msg("재고가 부족해서 자동추가를 진행할 수 없습니다.")
                    End If
                    Return False
                End If

                Dim UseAmount As Decimal = 0

                ' Walks the stock rows in grid order. Each row with stock is ticked and passed to
                ' the button-clicked handler as if the user had ticked it. Rows with no stock are
                ' unticked.
                For j = 0 To gsv.RowCount - 1
                    If gsv.Cells(j, gsv.Columns.Item("재고량").Index).Value > 0 Then
                        gsv.Cells(j, 0).Value = True
                        sprDataListSub_ButtonClicked(sprJegoList,
                                                     New FarPoint.Win.Spread.EditorNotifyEventArgs(sprJojeList.GetRootWorkbook(), Nothing, j, 0))
                    Else
                        gsv.Cells(j, 0).Value = False
                    End If

                    Dim dumys As Decimal = 0
                    ' UseAmount is refilled by Get_inAmount after every row. The loop stops only
                    ' when it exactly equals TotalUseAmount: if 10 is needed and rows hold 4 and
                    ' 6, it stops after the second row.
                    Get_inAmount(UseAmount, dumys)

                    '사용량만큼 재고에 체크가 되면 끝냅니다.
                    If TotalUseAmount = UseAmount Then Exit For
                Next


                ' If every stock row has been tried and the total is still below the need, the run
                ' ends with False. For example, needing 10 while holding 8 fails here.
                If TotalUseAmount > UseAmount Then
                    If Batch = False Then
                        modCommon.Msg("재고가 부족해서 자동추가를 진행할 수 없습니다.")
                    End If
                    Return False
                End If


                ' In Batch mode a failed LineADD ends the run with False. Interactively the loop
                ' moves on to the next dispensing row.
                If LineADD(Batch) = False Then
                    If Batch = True Then Return False
                End If

                gsv = Nothing
                i += 1
            End If
        Loop While i < sv.RowCount

        sv = Nothing

        ' The compare panel is refreshed once, after all rows are processed.
        PanelSet("비교")

        Return True
    End Function
#Region "제조탭"
    Private Sub btnJoje_Click(sender As Object, e As EventArgs) Handles btnJoje.Click
        clsDrugManagement.JojeListLoad(LogR)
    End Sub
#End Region
    ''' <summary>
    ''' Every panel and both add buttons start out visible, and each mode then hides what it does
    ''' not use. An unknown Gubun leaves all three panels showing. Suspend and Resume batch the
    ''' layout changes into one pass.
    ''' </summary>
    Private Sub PanelSet(Gubun As String)
        Me.SuspendLayout()


        btnLineAdd.Visible = True
        btnAutoLineAdd.Visible = True

        pnlJegoList.Visible = True
        pnlDC.Visible = True
        pnlCompare.Visible = True
        Select Case Gubun
            Case "재고"
                lblJego.Text = "재고 현황"
                lblJego.BackColor = Color.FromArgb(191, 205, 219) ' 색상 변경

                ' 재고 mode leaves only the stock list panel visible.
                pnlDC.Visible = False
                pnlCompare.Visible = False
            Case "DC"
                ' The DC message is built before its panel is shown. Both add buttons are hidden
                ' in this mode.
                Make_DCInfo_Message()

                lblJego.Text = "DC 안내"
                lblJego.BackColor = Color.FromArgb(255, 192, 192) ' 색상 변경

                btnLineAdd.Visible = False
                btnAutoLineAdd.Visible = False

                pnlJegoList.Visible = False
                pnlCompare.Visible = False
            Case "비교"
                ' amountCtr recomputes the comparison first. Automatic adding stays available in
                ' this mode, but manual adding does not.
                amountCtr.SetCompare()

                lblJego.Text = "재고 사용랑 비교"
                lblJego.BackColor = Color.FromArgb(191, 205, 219) ' 색상 변경


                btnLineAdd.Visible = False

                pnlJegoList.Visible = False
                pnlDC.Visible = False
        End Select

        Me.ResumeLayout()
    End Sub
    Private Sub btnCompare_Click(sender As Object, e As EventArgs) Handles btnCompare.Click
        PanelSet("비교")
    End Sub

    Private Sub btnDC_Click(sender As Object, e As EventArgs) Handles btnDC.Click
        PanelSet("DC")
    End Sub
    Private Sub Reset()
        ' With no record selected, an empty record is passed so that DataListLoad still runs and
        ' clears the lists.
        Dim JojeList As New modJoje.DrugJojeListRecord
        If Me.txtUserSeq.Tag IsNot Nothing AndAlso TypeOf txtUserSeq.Tag Is modJoje.DrugJojeListRecord Then
            JojeList = txtUserSeq.Tag
        End If

        DataListLoad(JojeList)
    End Sub
    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        Reset()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Clear()
    End Sub

    Private Sub btnReportDtl_Click(sender As Object, e As EventArgs) Handles btnReportDtl.Click
        clsDrugManagement.ReportDtlLoad(LogR, "PMM")
    End Sub

    Private Sub btnDaysCompare_Click(sender As Object, e As EventArgs) Handles btnDaysCompare.Click
        Dim x As Form = Application.OpenForms("frmJoje_Compare")

        If x IsNot Nothing Then
            x.Activate()
        Else
            Dim newform As New frmJoje_Compare
            newform.Show()
        End If
    End Sub

    Private Sub btnStockIoInfo_ft_Click(sender As Object, e As EventArgs) Handles btnStockIoInfo_ft.Click
        Dim newform As New frmStockIoInfo_ft With {.LogR = LogR}
        newform.Show()
    End Sub

    Private Sub 체크풀기_Click(sender As Object, e As EventArgs) Handles 체크해제.Click
        Dim JoSv As FarPoint.Win.Spread.SheetView = sprJojeList.Sheets(0)
        Dim Ar As Integer = JoSv.ActiveRowIndex

        ' The C flag is cleared only on the active row, which lets AutoLineAdd process that row
        ' again.
        If JoSv.RowCount = 0 Then Return
        JoSv.Cells(Ar, JoSv.Columns("C").Index).Value = False

        JoSv = Nothing
    End Sub

#Region "DC폐기보고하기"
    Private Sub 폐기보고하기_Click(sender As Object, e As EventArgs) Handles 폐기보고하기.Click
        Dim JoSv As FarPoint.Win.Spread.SheetView = sprJojeList.Sheets(0)
        Dim Ar As Integer = JoSv.ActiveRowIndex

        If JoSv.RowCount = 0 Then Return
        If JoSv.Cells(Ar, 0).Tag Is Nothing Then Return
        If TypeOf JoSv.Cells(Ar, 0).Tag Is modJoje.DrugJojeListRecord = False Then Return

        Dim JojeList As modJoje.DrugJojeListRecord = JoSv.Cells(Ar, 0).Tag
        ' Only rows whose DC value is "2" can be reported for disposal.
        If JojeList.DC <> "2" Then Return

        Dim Sql As String
        Dim dmUsernos As New List(Of String)
        Sql = " SELECT dm_userno FROM drugmanagement "
        ' The report users are found by matching dm_toyakgyobu to the dispensing date and number
        ' joined together. This is the same 8+5 character number that GyobuLoad splits apart.
        Sql &= " WHERE dm_toyakgyobu = '" & modDrugManagement.SqlStr(JojeList.JojeYmd & JojeList.JojeNo) & "' "
        Dim dtDm As DataTable = modCommon.My_SELECT(modCommon.Connection, Sql, WSREC.DBDir)

        If dtDm.Rows.Count > 0 Then
            For Each dr As DataRow In dtDm.Rows
                Dim dmUserno As String = Trim(dr("dm_userno") & "")

                ' Each user number is escaped here, before it goes into the IN list below.
                dmUsernos.Add(modDrugManagement.SqlStr(dmUserno))
            Next
        End If

        dtDm = Nothing
        Dim PrdCodes As String = modDrugManagement.Get_PrdCodes(JojeList.yCode)

        Sql = " SELECT dp_code, dp_jejono, dp_ilno, dp_storage, dp_myung, dp_special, dp_prdusu, dp_prdnsu, dp_prdudanwi, dp_prdndanwi, dp_validity FROM drugproduct"
        Sql &= " WHERE dp_userno IN ('" & Join(dmUsernos.ToArray, "', '") & "') "
        Sql &= " AND dp_code IN (" & PrdCodes & ") "
        ' BINARY grouping makes lot and serial numbers that differ only in letter case count as
        ' separate products.
        Sql &= " GROUP BY dp_code, BINARY(dp_jejono), BINARY(dp_ilno), dp_storage "

        Dim dt As DataTable = modCommon.My_SELECT(modCommon.Connection, Sql, WSREC.DBDir)
        Dim PrdList As New List(Of modStructure.DrugProductRecord)
        Dim PrdR As New modStructure.DrugProductRecord
        If dt.Rows.Count > 0 Then
            For Each dr As DataRow In dt.Rows
                PrdR = New modStructure.DrugProductRecord

                modDrugManagement.dpReadFromDT(dr, PrdR)
                PrdList.Add(PrdR)
            Next
        End If
        dt = Nothing

        ' The default disposal amount is 일투 times 총투, for example 2 × 5 = 10.
        Dim UseAmount As Decimal = JojeList.ilto * JojeList.Chongto

        PrdR = New modStructure.DrugProductRecord
        ' With no product found, an empty record goes to the disposal form. With one product, it
        ' is used as is. With several, each code, lot, serial and storage combination is listed,
        ' the amount is set to 0, and the first product is prefilled so the user picks the right
        ' one.
        Select Case PrdList.Count
            Case 0
            Case 1
                PrdR = PrdList(0)
            Case Is > 1
                Dim valCodes As String = ""

                For Each prd As modStructure.DrugProductRecord In PrdList
                    valCodes &= vbNewLine & "    ☞  " & prd.Code & " / " & prd.JejoNo & " / " & prd.ilNo & " / " & prd.Storage
                Next

                modCommon.Msg("`" & PrdList(0).Myung & "`" & vbNewLine & " 위 제품의 보고내역에 제품코드, 제조번호, 일련번호, 저장소가 다른코드가 " & PrdList.Count & "종류가 발견되었습니다." & vbNewLine & " 정확히 폐기할 제품을 선택하고 보고하세요." & vbNewLine & vbNewLine & "제품코드 / 제조번호 / 일련번호 / 저장소 순" & valCodes)
                UseAmount = 0
                PrdR = PrdList(0)
        End Select
        ' The returned link code is empty when nothing is reported.
        Dim LinkJojeCode As String = clsDrugManagement.DisposalBogoLoad_Link(LogR,
                                         PrdR.Code, PrdR.Myung, PrdR.JejoNo, PrdR.ilNo, PrdR.Storage,
                                         PrdR.Special, PrdR.PrdUSu, PrdR.PrdUDanwi, PrdR.PrdNSu, PrdR.PrdNDanwi, PrdR.Validity,
                                         UseAmount)

        '//메모에도 그내용을 첨부해줍니다.
        If LinkJojeCode <> "" Then
            Dim MemoText As String = RTrim(rtxtMemo.Text)
            ' An empty memo becomes the link code alone. Otherwise the code is appended on a new
            ' line, and the result is saved at once.
            MemoText = IIf(Trim(MemoText) = "", LinkJojeCode, MemoText & vbLf & LinkJojeCode)
            rtxtMemo.Text = MemoText
            MemoSave()
        End If
        dt = Nothing

        JoSv = Nothing
    End Sub
#End Region
#Region "DC구분변경반납 // DC구분변경폐기"
    ''' <summary>
    ''' DC -> 반납 또는 폐기로 변환
    ''' </summary>
    Private Sub DC구분변경반납_Click(sender As Object, e As EventArgs) Handles DC구분변경반납.Click, DC구분변경폐기.Click
        ' Both menu items share this handler. sender.Name decides whether 반납 or 폐기 is written.
        Dim JoSv As FarPoint.Win.Spread.SheetView = sprJojeList.Sheets(0)
        Dim Ar As Integer = JoSv.ActiveRowIndex

        If JoSv.RowCount = 0 Then Return
        If JoSv.Cells(Ar, 0).Tag Is Nothing Then Return
        If TypeOf JoSv.Cells(Ar, 0).Tag Is modJoje.DrugJojeListRecord = False Then Return

        Dim JojeList As modJoje.DrugJojeListRecord = JoSv.Cells(Ar, 0).Tag
        ' AutoList holds comma-separated djl_auto values, and each is trimmed, escaped and quoted.
        ' For example, "12, 15" becomes IN ('12', '15').
        Dim Nos() As String = Split(JojeList.AutoList, ",")
        For n As Integer = 0 To Nos.Length - 1
            Nos(n) = "'" & modDrugManagement.SqlStr(Trim(Nos(n))) & "'"
        Next

        Dim bank As String = "반납"
        If sender.Name = Me.DC구분변경폐기.Name Then
            bank = "폐기"
        End If

        Dim Sql As String = " UPDATE drugjojelist SET "
        Sql &= " djl_dcgubun = '" & bank & "' "
        Sql &= " WHERE djl_auto IN (" & Join(Nos, ", ") & ") "
        modCommon.My_EXECUTE(modCommon.Connection, Sql, WSREC.DBDir)

        modCommon.Msg("변경되었습니다.")
        ' Reloads the current record so the new DC status shows in the grids.
        Reset()

        JoSv = Nothing
    End Sub
#End Region
    Private Sub btnMemoSave_Click(sender As Object, e As EventArgs) Handles btnMemoSave.Click
        If MemoSave() = True Then
            modCommon.Msg("메모가 저장되었습니다.")
        End If
    End Sub
    Private Sub btnMemoDelete_Click(sender As Object, e As EventArgs) Handles btnMemoDelete.Click
        If MemoSave(True) = True Then
            modCommon.Msg("메모가 삭제되었습니다.")

            ' The box is cleared only after a successful delete, so it keeps its text when no
            ' record is selected.
            rtxtMemo.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Returns False only when no dispensing record is selected. Every existing memo row for this
    ''' dispensing is first marked djl_dc '1' with the user and a yyyyMMddHHmmss stamp. A delete
    ''' stops there.
    ''' </summary>
    Private Function MemoSave(Optional ByVal Delete As Boolean = False) As Boolean
        If Me.txtUserSeq.Tag Is Nothing Then Return False
        If Not TypeOf Me.txtUserSeq.Tag Is modJoje.DrugJojeListRecord Then Return False

        Dim JojeList As modJoje.DrugJojeListRecord = txtUserSeq.Tag
        Dim Sql As String = " UPDATE drugjojelist SET "
        Sql &= " djl_dc = '1', "
        Sql &= " djl_dcuser = '" & modDrugManagement.SqlStr(modDrugManagement.dmUsrR.ID) & "', "
        Sql &= " djl_dcdate = DATE_FORMAT(Now(), '%Y%m%d%H%i%s') "
        Sql &= " WHERE djl_gubun = 'B' AND djl_jojeymd = '" & modDrugManagement.SqlStr(JojeList.JojeYmd) & "' "
        Sql &= " AND djl_jojeno = '" & modDrugManagement.SqlStr(JojeList.JojeNo) & "' "
        Sql &= " AND djl_dc <> '1' "

        modCommon.My_EXECUTE(modCommon.Connection, Sql, WSREC.DBDir)

        If Not Delete Then
            Dim Memo As String = Trim(rtxtMemo.Text)
            ' An empty memo returns True after the old rows have been retired, so saving an empty
            ' memo has the same effect as deleting.
            If Memo = "" Then Return True

            ' REPLACE INTO writes the trimmed, escaped memo for this dispensing as a 'B' row.
            Sql = " REPLACE INTO drugjojelist(djl_gubun, djl_jojeymd, djl_jojeno, djl_memo) VALUES ('B', '" & modDrugManagement.SqlStr(JojeList.JojeYmd) & "', '" & modDrugManagement.SqlStr(JojeList.JojeNo) & "', '" & modDrugManagement.SqlStr(Memo) & "') "
            modCommon.My_EXECUTE(modCommon.Connection, Sql, WSREC.DBDir)
        End If

        Return True
    End Function

    Private Sub MemoLoad(Jojeymd As String, Jojeno As String)
        ' The box is cleared first, so a dispensing with no active memo row shows an empty memo.
        rtxtMemo.Text = ""

        Dim Sql As String = " SELECT djl_memo FROM drugjojelist "
        Sql &= " WHERE djl_gubun = 'B' "
        Sql &= " AND djl_jojeymd = '" & modDrugManagement.SqlStr(Jojeymd) & "' "
        Sql &= " AND djl_jojeno = '" & modDrugManagement.SqlStr(Jojeno) & "' "
        Sql &= " AND djl_dc <> '1' "

        Dim dt As DataTable = modCommon.My_SELECT(modCommon.Connection, Sql, WSREC.DBDir)

        ' Only the first matching row is read. Rows marked djl_dc '1' by MemoSave are excluded by
        ' the query.
        If dt.Rows.Count > 0 Then
            Dim Memo As String = Trim(dt.Rows(0)("djl_memo") & "")

            rtxtMemo.Text = Memo
        End If
        dt = Nothing
    End Sub

    ''' <summary>
    ''' 처방전 고유번호 입력으로 조회후 검색
    ''' </summary>
    ''' <param name="Gyobu">처방전 고유번호이다.</param>
    Friend Sub GyobuLoad(Gyobu As String)
        ' Only a 13-character number is accepted: eight yyyyMMdd digits followed by a
        ' five-character number.
        If Gyobu.Length <> 13 Then Return

        Dim vJojeymd As String = Strings.Left(Gyobu, 8)
        ' The eight digits are formatted as yyyy-MM-dd and must form a valid date. Otherwise the
        ' lookup stops without any message.
        If IsDate(Format(Val(vJojeymd), "0000-00-00")) = False Then Return

        Dim vJojeno As String = Mid(Gyobu, 9, 5)

        Dim Sql As String = " SELECT djl_chk FROM drugjojelist "
        Sql &= " WHERE djl_gubun = 'A' "
        Sql &= " AND djl_jojeymd = '" & modDrugManagement.SqlStr(vJojeymd) & "' "
        Sql &= " AND djl_jojeno = '" & modDrugManagement.SqlStr(vJojeno) & "' "
        Sql &= " AND djl_dc <> '1' "
        Sql &= " GROUP BY djl_chk "
        Dim dt As DataTable = modCommon.My_SELECT(modCommon.Connection, Sql, WSREC.DBDir)

        If dt.Rows.Count = 0 Then
            modCommon.Msg("해당 처방전발급번호의 데이터가 검색되지 않았습니다.")
            Return
        End If

        ' If any unretired 'A' row has djl_chk "1", the 처방전 opens on the stabiOk tab; otherwise it
        ' opens on stabiNot.
        Dim vChk As String = "0"
        For Each d As DataRow In dt.Rows
            If Trim(d("djl_chk") & "") = "1" Then
                vChk = "1"
                Exit For
            End If
        Next
        dt = Nothing

        FormLoadChk = False ' ListLoad를 위한 폼 체크
        Me.optAll.Checked = True
        ' Both date pickers are set to the 처방전 day, so ListLoad lists only that day across all
        ' rows.
        Me.dtpSymd.Value = Format(Val(vJojeymd), "0000-00-00")
        Me.dtpEymd.Value = Format(Val(vJojeymd), "0000-00-00")

        Me.tabList.SelectedTab = IIf(vChk = "1", Me.stabiOk, Me.stabiNot)

        Me.ListLoad(False)

        Dim sv As FarPoint.Win.Spread.SheetView = sprList.Sheets(0)
        ' Scans the reloaded list for the exact number, selects the first row that matches and
        ' loads its record. If no row matches, nothing is selected.
        For i As Integer = 0 To sv.RowCount - 1
            Dim ys As String = Trim(sv.Cells(i, sv.Columns.Item("처방전발급번호").Index).Value)

            If Gyobu = ys Then
                sv.SetActiveCell(i, 0)
                sv.AddSelection(i, 0, 1, sv.RowCount)

                Dim JojeList As modJoje.DrugJojeListRecord = sv.Cells(i, 0).Tag
                DataListLoad(JojeList)
                Exit For
            End If
        Next

        sv = Nothing
        Me.Activate()
        FormLoadChk = True
    End Sub

    Private Sub txtGyobuSearch_KeyDown(sender As Object, e As KeyEventArgs) Handles txtGyobuSearch.KeyDown
        ' The search runs only on Enter, and surrounding spaces are trimmed first.
        If e.KeyCode <> Keys.Enter Then Return

        Dim Gyobu As String = Trim(txtGyobuSearch.Text)

        GyobuLoad(Gyobu)
    End Sub

    Private Sub btnDaysDCList_Click(sender As Object, e As EventArgs) Handles btnDaysDCList.Click
        ' A new window is opened on each click; unlike frmJoje_Compare, it is not looked up among
        ' the open forms.
        Dim newForm As New frmJoje_DaysDCList

        newForm.Show()
    End Sub

    Private Sub btnBatchBogo_Click(sender As Object, e As EventArgs) Handles btnBatchBogo.Click
        Dim newForm As New frmJoje_BatchBogo

        newForm.Show()
    End Sub
End Class
