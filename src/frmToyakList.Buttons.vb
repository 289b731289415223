' Handles the report list grid and the toolbar buttons of the narcotics report management form.
' Clicking an image cell opens a report dialog. On the "미처리" sheet it gathers the jyRecord tags of
' the clicked row group for a new report. On the "완료" sheet it reads the user number stored in the
' date cell's Tag for change or cancel dialogs. Each modal dialog receives the shared LogR, and
' ListLoad runs after it closes, while the Searching flag blocks reporting until loading ends.
' Most buttons hand LogR and a "99" or "0" code to clsDrugManagement loaders, and printing hides
' action columns only around SpreadPrint.
Partial Public Class frmToyakList
    Inherits DevComponents.DotNetBar.OfficeForm

    '다시 변경(미처리인 경우)
    Private Sub sprList_CellClick(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprList.CellClick
        With sprList.ActiveSheet
            ' Clicks on an empty sheet or with any button other than the left one are ignored.
            If .RowCount = 0 Or e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub

            '활성셀 설정
            .SetActiveCell(e.Row, e.Column)

            ' Only image cells act as report buttons; clicking any other cell just makes it
            ' active.
            If TypeOf .Cells(e.Row, e.Column).CellType Is FarPoint.Win.Spread.CellType.ImageCellType Then
                ' While Searching is set the list may still be filling, so reporting is refused
                ' until the search has finished.
                If Searching Then
                    Msg("데이터 검색중입니다. 모두 검색이 완료된 후 보고를 진행해주세요.", MessageBoxButtons.OK, 1, "")
                    Exit Sub
                End If
                '투약보고
                Dim tmpSheetName As String
                tmpSheetName = sprList.ActiveSheet.SheetName
                ' The sheet name picks the action: new reports on "미처리", change or cancel on "완료",
                ' and nothing on any other sheet.
                Select Case tmpSheetName
                    Case "미처리"
                        '신규 보고
                        If TypeOf .Cells(e.Row, e.Column).CellType Is FarPoint.Win.Spread.CellType.ImageCellType AndAlso _
                            e.Column = .Columns("신규").Index Then
                            Dim span As FarPoint.Win.Spread.Model.CellRange
                            Dim FirstNo, LastNo As Integer
                            ' Rows merged in column 0 form one report. A span starting at row 4
                            ' with RowCount 3 gives FirstNo 4 and LastNo 6, while an unmerged row
                            ' gives FirstNo = LastNo = e.Row.
                            span = .GetSpanCell(e.Row, 0)
                            If span Is Nothing Then
                                FirstNo = e.Row
                                LastNo = e.Row
                            Else
                                FirstNo = span.Row
                                LastNo = span.Row + span.RowCount - 1
                            End If
                            Dim jylist As New List(Of jyRecord)
                            For i As Integer = FirstNo To LastNo
                                ' Only rows whose first cell Tag is a jyRecord are collected, so
                                ' other rows inside the span are skipped.
                                If TypeOf .Cells(i, 0).Tag Is jyRecord Then jylist.Add(.Cells(i, 0).Tag)
                            Next
                            ' With no records there is nothing to report, so no dialog opens and
                            ' the list is not reloaded.
                            If jylist.Count = 0 Then Exit Sub

                            ' The dialog is modal and disposed by Using when it closes. It gets
                            ' LogR, the collected records, and the hospital name and code typed in
                            ' this form.
                            Using dlg As New frmToyakBogo
                                dlg.LogR = LogR
                                Call dlg.FirstSetting(jylist, txtHospital.Text, txtYoyangkiho.Text)
                                dlg.ShowDialog()
                            End Using

                            ' The grid is reloaded after the dialog closes so it reflects whatever
                            ' the dialog submitted.
                            Call ListLoad()
                        End If
                    Case "완료"
                        ' A completed row is actionable only when its "일자" cell Tag holds a
                        ' String, the user number both dialogs need.
                        If TypeOf .Cells(e.Row, e.Column).CellType Is FarPoint.Win.Spread.CellType.ImageCellType AndAlso _
                            TypeOf .Cells(e.Row, .Columns("일자").Index).Tag Is String Then
                            Dim UserNO As String     '사용자관리번호
                            UserNO = .Cells(e.Row, .Columns("일자").Index).Tag
                            ' The clicked column picks the change or cancel dialog, and other
                            ' image columns on this sheet do nothing.
                            Select Case e.Column
                                Case .Columns("변경").Index
                                    Using dlg As New frmToyakChangeBogo
                                        dlg.LogR = LogR
                                        dlg.UserNO = UserNO
                                        dlg.ShowDialog()
                                    End Using

                                    ' Reloads the grid after the change dialog closes, as the
                                    ' cancel branch does below.
                                    Call ListLoad()
                                Case .Columns("취소").Index
                                    Using dlg As New frmToyakCancel
                                        dlg.LogR = LogR
                                        dlg.UserNO = UserNO
                                        dlg.ShowDialog()
                                    End Using
                                    Call ListLoad()
                            End Select
                        End If
                    Case Else
                End Select
            End If
        End With
    End Sub

    '구매보고(구매한경우)
    Private Sub btnBuy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuy.Click
        ' Each paired button calls the same loader and differs only in the code passed: "99" from
        ' the plain buttons and "0" from the new-report buttons.
        clsDrugManagement.BuyBogoLoad(LogR, "99", Nothing)
    End Sub

    '신규보고(구매이외 경우)
    Private Sub btnNewBogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewBogo.Click
        clsDrugManagement.BuyBogoLoad(LogR, "0", Nothing)
    End Sub

    '조제투약(원외)
    Private Sub btnOriginal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOriginal.Click
        clsDrugManagement.OrignalBogoLoad(LogR, "0", Nothing)
    End Sub

    Private Sub btnToyak_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnToyak.Click
        clsDrugManagement.ToyakListLoad(LogR)
    End Sub

    '폐기
    Private Sub btnDis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDis.Click
        clsDrugManagement.DisposalBogoLoad(LogR, "99", Nothing)
    End Sub

    '폐기보고(신규)
    Private Sub btnDsNewBogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDsNewBogo.Click
        clsDrugManagement.DisposalBogoLoad(LogR, "0", Nothing)
    End Sub

    '제조 및 수입저장
    Private Sub btnStorage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStorage.Click
        clsDrugManagement.StorageBogoLoad(LogR, "99", Nothing)
    End Sub

    '제조 및 수입저장(신규)
    Private Sub btnStorageBogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStorageBogo.Click
        clsDrugManagement.StorageBogoLoad(LogR, "0", Nothing)
    End Sub

    '양도자 교부보고
    Private Sub btnYangDo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYangDo.Click
        ' True is passed for the transferor handover report; the transferee receipt buttons below
        ' pass False to the same loader.
        clsDrugManagement.YangDoBogoLoad(LogR, True, "99", Nothing)
    End Sub

    '양도자 교부 보고(신규)
    Private Sub btnYangDoBogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYangDoBogo.Click
        clsDrugManagement.YangDoBogoLoad(LogR, True, "0", Nothing)
    End Sub

    '양수자 수령보고
    Private Sub btnYangSu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYangSu.Click
        clsDrugManagement.YangDoBogoLoad(LogR, False, "99", Nothing)
    End Sub

    '양수자 수령보고(신규)
    Private Sub btnYangsuBogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYangsuBogo.Click
        clsDrugManagement.YangDoBogoLoad(LogR, False, "0", Nothing)
    End Sub

    '명세서 출력
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim tpl As String
        Dim headerfoot As String
        Dim strDate As String           '출력일자

        ' Today's date is formatted here for the left part of the printed footer.
        strDate = Format(Date.Now, "yyyy-MM-dd")
        Dim pagestyle As String = "/fn""돋움""/fz""20""/fb0/fi0/fu0/fk0/fs1"
        Dim hdstyle As String = "/fn""돋움""/fz""10""/fb0/fi0/fu0/fk0/fs2"
        ' Spread print codes set the layout: /c centres the title in 20pt, /l and /r align the
        ' footer's two sides, /p inserts the page number, and /n breaks the line.
        tpl = "/c" & pagestyle & "마약류통합관리시스템(투약보고관리)출력/n /n "
        headerfoot = "/l" & hdstyle & "출력일자 : " & strDate & "/r#Page : /p/n "
        With sprList.ActiveSheet
            Select Case sprList.ActiveSheet.SheetName
                ' Action and internal identifier columns are hidden only for the print call and
                ' shown again right after, so the on-screen grid keeps them.
                Case sprList_Sheet1.SheetName
                    '재고현황
                    .Columns("C").Visible = False
                    .Columns("신규").Visible = False
                    ' The same title and footer strings serve both sheets; only the hidden columns
                    ' differ between them.
                    SpreadPrint(sprList, sprList.ActiveSheetIndex, tpl, headerfoot, True, FarPoint.Win.Spread.PrintHeader.Show, FarPoint.Win.Spread.PrintHeader.Show)
                    .Columns("C").Visible = True
                    .Columns("신규").Visible = True
                Case sprList_Sheet2.SheetName
                    '마약류취급내역
                    .Columns("변경").Visible = False
                    .Columns("취소").Visible = False
                    .Columns("사용자보고식별번호").Visible = False
                    .Columns("사용자보고라인식별번호").Visible = False
                    SpreadPrint(sprList, sprList.ActiveSheetIndex, tpl, headerfoot, True, FarPoint.Win.Spread.PrintHeader.Show, FarPoint.Win.Spread.PrintHeader.Show)
                    .Columns("변경").Visible = True
                    .Columns("취소").Visible = True
                    .Columns("사용자보고식별번호").Visible = True
                    .Columns("사용자보고라인식별번호").Visible = True
                ' Any other sheet prints nothing.
                Case Else
            End Select
        End With
    End Sub

    Private Sub txtYCode_ButtonCustomClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtYCode.ButtonCustomClick
        Dim YsRecord As New DrugProductRecord

        ' Only when SearchYs returns True is the chosen product's yCode copied into the text box;
        ' otherwise its text stays as it was.
        If SearchYs(0, YsRecord) = True Then
            txtYCode.Text = YsRecord.yCode
        End If
    End Sub

    Private Sub btnExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcel.Click
        ' Exports the whole grid to Excel under the given title.
        Call SaveExcel("투약보고관리 엑셀저장", sprList, True)
    End Sub

    '보고현황조회
    Private Sub btnReportDtl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReportDtl.Click
        ' "MCM" is handed to the report status loader together with the shared LogR.
        clsDrugManagement.ReportDtlLoad(LogR, "MCM")
    End Sub

    Private Sub btnStockIoInfo_ft_Click(sender As Object, e As EventArgs) Handles btnStockIoInfo_ft.Click
        ' Unlike the report dialogs, this window is shown modelessly, is not disposed by Using,
        ' and is not followed by ListLoad.
        Dim newDlg As New frmStockIoInfo_ft
        newDlg.LogR = LogR
        newDlg.Show()
    End Sub

    Private Sub btnHomePage_Click(sender As Object, e As EventArgs) Handles btnHomePage.Click
        Dim proc As Integer
        Process.Start("http://www.nims.or.kr") ' the default browser; Explorer is Windows's own
    End Sub
End Class
