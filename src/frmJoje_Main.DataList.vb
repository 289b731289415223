' Loads one dispensing record into the detail panels. DataListLoad clears the form, fills the info
' fields, and groups the record's drug lines into the dispensing grid. When the record's Chk is
' "1", it also fills the report grid from a database query. The list click and arrow-key handlers
' read the record from the column-0 tag of the active row and pass it to DataListLoad. The DC
' context menu updates the discontinued lines of the stored prescription and then reloads the
' list.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports DevExpress.XtraEditors
Imports MySql.Data.MySqlClient

Partial Public Class frmJoje_Main
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Builds one grid row per group of identical drug lines and keeps the group's representative
    ''' record in the row tag.
    ''' </summary>
    Private Sub DataListLoad(ByVal djlR As DrugJojeListRecord)
        ' Clear empties every grid first, so the RowCount values set below always start from zero
        ' rows.
        Clear()
        InfoSetting(djlR)

        Dim djlList = New ClsJojeList(djlR).djlList
        ' Lines that share all eight key values collapse into one row. Chongto is a key, yet it is
        ' summed below: two lines with Chongto 3 and equal keys give one row with Chongto 6.
        ' Groups follow first appearance in the DC, Chk, ysCode order.
        Dim qry = From s In djlList
                  Order By s.DC, s.Chk, s.ysCode
                  Group By s.Chk, s.ysCode, s.ilto, s.Haesu, s.Chongto, s.DC, s.DCChk, s.DCGubun
                  Into Group

        With sprJojeList.Sheets(0)
            ' Count runs the query once, and the For Each loop runs it again.
            .RowCount = qry.Count
            Dim idx As Integer = 0
            Dim nowamount As Integer
            For Each item In qry
                Dim qry2 = item.Group.ToList
                ' The first line of each group stands for the whole group. Its AutoList, yCode and
                ' Chongto fields are overwritten here, so the record object itself changes.
                Dim ty = qry2(0)
                nowamount = qry2.Sum(Function(x) x.Chongto)
                Dim ymds = qry2.Select(Function(x) x.Ymd).ToList
                Dim autos = qry2.Select(Function(x) x.auto.ToString).ToList
                ' AutoList holds every grouped line's auto value joined by commas, for example
                ' "12,15".
                ty.AutoList = Join(autos.ToArray, ",")

                Dim prdCodes As String = ""
                ' prdCodes starts empty, so the 구분 cell stays blank and the highlight check fails
                ' unless Get_PrdCodes changes it.
                ty.yCode = yCodeSeek(ty.ysCode, ty.JojeYmd, "")
                Get_PrdCodes(ty.yCode, prdCodes)
                ty.Chongto = nowamount

                ' The other handlers and later steps read the record back from this tag.
                .Cells(idx, 0).Tag = ty

                ' For DC "2" the check reflects DCChk and the whole row turns red. For DC "3" it
                ' reflects Chk and only the DC cell turns green.
                If ty.DC = "2" OrElse ty.DC = "3" Then
                    .Cells(idx, .Columns("C").Index).Value = (ty.DC = "2" AndAlso ty.DCChk = "1") OrElse (ty.DC = "3" AndAlso ty.Chk = "1")
                    .Cells(idx, .Columns("DC").Index).Value = ty.DCGubun

                    If ty.DC = "2" Then .Cells(idx, 0, idx, .ColumnCount - 1).ForeColor = Color.Red Else .Cells(idx, .Columns("DC").Index).ForeColor = Color.Green
                Else
                    .Cells(idx, .Columns("C").Index).Value = ty.Chk = "1"
                End If
                .Cells(idx, .Columns("코드").Index).Value = ty.ysCode
                .Cells(idx, .Columns("전산코드").Index).Value = ty.yCode
                .Cells(idx, .Columns("약수가명칭").Index).Value = ty.Myung
                .Cells(idx, .Columns("일투").Index).Value = ty.ilto
                .Cells(idx, .Columns("D").Index).Value = ty.Haesu
                .Cells(idx, .Columns("총").Index).Value = ty.Chongto
                ' Usage is ilto times the summed Chongto, rounded to 2 places: 0.5 × 6 gives 3.
                .Cells(idx, .Columns("사용량").Index).Value = RoundD(ty.ilto * ty.Chongto, 2, False, "")
                .Cells(idx, .Columns("구분").Index).Value = Strings.Left(prdCodes, 2)

                If ymds.Count > 0 Then
                    ' Min and Max compare the strings as text, and Val with Format then inserts
                    ' dashes into the eight-digit values.
                    .Cells(idx, .Columns("기간").Index).Value = Format(Val(ymds.Min), "0000-00-00") & "~" & Format(Val(ymds.Max), "0000-00-00")
                    .Cells(idx, .Columns("일자리스트").Index).Value = Join(ymds.ToArray, ",")
                End If
                If prdCodes = "중점관리대상" Then .Cells(idx, .Columns("코드").Index).BackColor = Color.FromArgb(192, 192, 255)

                idx += 1
            Next

        End With

        ' The report list is loaded only for records whose Chk is "1".
        If djlR.Chk = "1" Then
            '--------------------------------------------------
            ' 보고목록
            '--------------------------------------------------
            Dim SQLSTR As String
            SQLSTR = " SELECT drugproduct.*, dpl_yscode, dpl_ycode FROM drugproduct "
            SQLSTR &= " INNER JOIN drugproductlist "
            SQLSTR &= " ON dp_userno = dpl_userno AND dp_userlineno = dpl_userlineno "
            ' The user number is escaped before it is inlined. Lines with dp_dc '1' are excluded,
            ' and the GROUP BY keeps one row per user line.
            SQLSTR &= " WHERE dp_userno = '" & MySqlHelper.EscapeString(djlR.Userno & "") & "' "
            SQLSTR &= " AND dp_dc <> '1' "
            SQLSTR &= " GROUP BY dp_userno, dp_userlineno "
            Dim DT = My_SELECT(Connection, SQLSTR, WSREC.DBDir)

            If DT.Rows.Count > 0 Then
                With sprBogoList.Sheets(0)
                    .RowCount = DT.Rows.Count
                    Dim idx As Integer = 0

                    For Each DR As DataRow In DT.Rows
                        Dim Dr2 As New DrugProductRecord
                        dpReadFromDT(DR, Dr2)
                        ' The code fields come from the joined list table, not from drugproduct.
                        Dr2.ysCode = Trim(DR("dpl_yscode") & "")
                        Dr2.yCode = Trim(DR("dpl_ycode") & "")
                        .Cells(idx, 0).Tag = Dr2
                        .Cells(idx, .Columns("제품명").Index).Value = Dr2.Myung
                        .Cells(idx, .Columns("제품코드").Index).Value = Dr2.Code
                        .Cells(idx, .Columns("저장소").Index).Value = Dr2.Storage
                        .Cells(idx, .Columns("제조번호").Index).Value = Dr2.JejoNo
                        .Cells(idx, .Columns("일련번호").Index).Value = Dr2.ilNo
                        ' The single dose is the daily dose divided by the count, to 4 places:
                        ' ilto 3 with haesu 3 gives 1.
                        .Cells(idx, .Columns("1회투여량").Index).Value = RoundD(Dr2.ilto / Dr2.haesu, 4, False, "")
                        .Cells(idx, .Columns("일투").Index).Value = Dr2.ilto
                        .Cells(idx, .Columns("D").Index).Value = Dr2.haesu
                        .Cells(idx, .Columns("총투").Index).Value = Dr2.Chongto
                        .Cells(idx, .Columns("총처방량").Index).Value = Dr2.TotalAct
                        .Cells(idx, .Columns("사용량").Index).Value = Dr2.OutAmount
                        .Cells(idx, .Columns("사용후폐기량").Index).Value = Dr2.DsAmount
                        .Cells(idx, .Columns("투약수량").Index).Value = Dr2.NSu
                        ' The tag keeps the loaded NSu next to the editable displayed value.
                        .Cells(idx, .Columns("투약수량").Index).Tag = Dr2.NSu

                        ' The stock before the report is summed per business unit, product, lot,
                        ' serial and storage.
                        Dim JegoAmount = Get_JegoSum(LogR.Saup, Dr2.Code, Dr2.JejoNo, Dr2.ilNo, Dr2.Storage)
                        .Cells(idx, .Columns("보고전재고량").Index).Value = JegoAmount
                        .Cells(idx, .Columns("보고전재고량").Index).Tag = Dr2.NSu

                        idx += 1
                    Next
                End With
                ' The next report amount is set only when at least one report row was loaded.
                amountCtr.Set_NextBogoAmount()
            End If
        End If

        PanelSet("비교")
    End Sub

    ''' <summary>
    ''' Shared by both lists. A header click only sorts, and a row click loads or opens a menu.
    ''' </summary>
    Private Sub sprList_CellClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprList.CellClick, sprDCList.CellClick
        Dim DR As DrugJojeListRecord

        With CType(sender, FarPoint.Win.Spread.FpSpread).Sheets(0)
            If .RowCount = 0 Then Exit Sub

            If e.ColumnHeader Then
                SpreadSort(sender, e, True)
                ' A right-click on a header also sorts that column ascending and opens a search
                ' for it. Neither header branch loads a record.
                If e.Button = MouseButtons.Right Then
                    .SortRows(e.Column, True, False)
                    SprSearchShow(CType(sender, FarPoint.Win.Spread.FpSpread), CType(sender, FarPoint.Win.Spread.FpSpread).ActiveSheetIndex, e.Column, .ColumnHeader.Cells(0, e.Column).Text)
                    Exit Sub
                End If
                Exit Sub
            End If
            ' Rows without a record tag, or with a blank Chart, are ignored.
            If Not TypeOf .Cells(e.Row, 0).Tag Is DrugJojeListRecord Then Exit Sub
            DR = CType(.Cells(e.Row, 0).Tag, DrugJojeListRecord)
            If Trim(DR.Chart) = "" Then Exit Sub

            Select Case e.Button
                Case MouseButtons.Left
                    DataListLoad(DR)
                Case MouseButtons.Right
                    SetActiveCell_RClick(sender, e)
                    If Not IsBlockedSpread(sender, 0) Then .AddSelection(e.Row, 0, 1, .ColumnCount)
                    ' The main list's menu appears only while the "미처리" tab is selected.
                    If sender.Name = sprList.Name AndAlso tabList.SelectedTab.Text = "미처리" Then ctmsList.Show(Cursor.Position)
                    ' The DC list's menu marks the DC lines of the clicked prescription done or not done.
                    If sender.Name = sprDCList.Name Then ctmsDC.Tag = DR : ctmsDC.Show(Cursor.Position)
            End Select
        End With
    End Sub

    Private Sub sprList_KeyDown(sender As Object, e As KeyEventArgs) Handles sprList.KeyDown
        Dim DR As DrugJojeListRecord

        With CType(sender, FarPoint.Win.Spread.FpSpread).Sheets(0)
            ' The key handler uses the active row's tag and applies the same guards as the click
            ' handler.
            If .RowCount = 0 OrElse Not TypeOf .Cells(.ActiveRowIndex, 0).Tag Is DrugJojeListRecord Then Exit Sub
            DR = CType(.Cells(.ActiveRowIndex, 0).Tag, DrugJojeListRecord)
            If Trim(DR.Chart) = "" Then Exit Sub
        End With

        Select Case e.KeyCode
            Case Keys.Up, Keys.Down
                DataListLoad(DR)
        End Select
    End Sub

    ''' <summary>
    ''' One handler serves both menu items. YN is "1" for completion and "0" for not processed.
    ''' </summary>
    Private Sub DC건완료처리_Click(sender As Object, e As EventArgs) Handles DC건완료처리.Click, DC건미처리.Click
        Dim DR As DrugJojeListRecord = ctmsDC.Tag
        Dim SQLSTR As String, YN As String = IIf(sender.Name = DC건완료처리.Name, "1", "0")
        If Msg(DR.Suname & "님의 DC건을 " & IIf(YN = "1", "완료", "미") & "처리 하겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then Exit Sub

        '------------------------------------
        ' drugjojelist 변경
        '------------------------------------
        SQLSTR = " UPDATE drugjojelist SET "
        ' Both flags get the same value. Only gubun 'A' lines with DC '2' for this dispensing date
        ' and number change.
        SQLSTR &= " djl_chk = '" & YN & "', "
        SQLSTR &= " djl_dcchk = '" & YN & "' "
        SQLSTR &= " WHERE djl_gubun = 'A' "
        SQLSTR &= " AND djl_jojeymd = '" & MySqlHelper.EscapeString(DR.JojeYmd & "") & "' "
        SQLSTR &= " AND djl_jojeno = '" & MySqlHelper.EscapeString(DR.JojeNo & "") & "' "
        SQLSTR &= " AND djl_dc = '2' "
        My_EXECUTE(Connection, SQLSTR, WSREC.DBDir)

        ' The list is reloaded so it shows the new flags.
        ListLoad(True)
    End Sub

    Private Sub DrugInfoSetting()
        ' The reporter contact fields are filled from the logged-in record.
        Me("담당자명", Nothing) = LogR.Name
        Me("전화번호", Nothing) = LogR.Tel
        Me("휴대전화", Nothing) = LogR.HpTel
        Me("보고자명", Nothing) = LogR.BogoName
    End Sub

    Private Sub Clear()
        amountCtr.Clear()
        ' The sequence shown is characters 15 to 19 of the new user number. Val drops leading
        ' zeros, so "00012" shows as 12.
        txtUserSeq.Text = Val(Mid(Get_UserNo("PMM", LogR.Saup), 15, 5))
        txtUserSeq.Tag = Nothing
        txtGyobuSearch.Text = ""

        Me("조제일자", Nothing) = Format(Now, "yyyy-MM-dd")
        Me("환자명", Nothing) = ""
        Me("생년월일", Nothing) = ""
        Me("성별", Nothing) = ""
        Me("질병분류기호", Nothing) = ""
        Me("요양기관기호", Nothing) = ""
        Me("처방의명", Nothing) = ""
        Me("면허종별", Nothing) = ""
        Me("면허번호", Nothing) = ""
        Me("처방기관명", Nothing) = ""
        Me("처방전발급번호", Nothing) = ""
        Me("보고구분2", Nothing) = ""
        ' The identifier type is reset to "01" through a tag lookup rather than the indexer.
        sprInfo.Sheets(0).GetCellFromTag(Nothing, "조제투약환자식별번호유형").Value = "01"
        Me("조제투약환자식별번호", Nothing) = ""

        ' Both Text and Rtf are cleared, so no formatting remains.
        rtxtMemo.Text = Nothing
        rtxtMemo.Rtf = Nothing

        sprJojeList.Sheets(0).RowCount = 0
        sprJegoList.Sheets(0).RowCount = 0
        sprBogoList.Sheets(0).RowCount = 0
        ' The NIMS option is unchecked and hidden, and the foreign-number button is hidden, until
        ' a load shows them again.
        chkSendNims.Checked = False
        chkSendNims.Visible = False
        btnWjForeignNum.Visible = False

        PanelSet("비교")
    End Sub

End Class
