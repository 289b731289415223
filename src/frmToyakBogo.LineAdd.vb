' Validates the usage entered for the product lots in sprYsListSub, appends each checked lot to
' sprList as a record, then removes the handled row from sprYsList and resets TotalAmount and
' SelectedRow. The form-level fields TotalAmount, SelectedRow and DicPrd carry state between this
' handler and the rest of the form. A second handler, shared by several option buttons, shows or
' hides txtToyakUserno depending on whether optJumin is checked.
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread
Imports MySql.Data.MySqlClient
Imports DevComponents
Imports DevComponents.DotNetBar

Partial Public Class frmToyakBogo
    Inherits DevComponents.DotNetBar.OfficeForm


    Private Sub btnLineAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLineAdd.Click

        Dim HavingAmount As Decimal = 0
        Dim InAmount As Decimal = 0
        ' Get_inAmount receives both totals, and HavingAmount is then compared with TotalAmount
        ' below.
        Get_inAmount(HavingAmount, InAmount)

        Dim SprListCurRow As Integer
        ' New rows go after the existing ones. For example, if sprList already has 3 rows and two
        ' lots are checked, they land in rows 3 and 4.
        SprListCurRow = sprList.Sheets(0).RowCount

        With sprYsListSub.Sheets(0)
            If .RowCount = 0 Then
                Msg("제품의 재고가 존재하지 않습니다.", MessageBoxButtons.OK, 1, "")
                GoTo ext
            End If

            ' A TotalAmount above HavingAmount stops the add. A lower TotalAmount only asks for
            ' confirmation, and equal amounts go straight through.
            If TotalAmount > HavingAmount Then
                Msg("투약량을 확인해주세요.", MessageBoxButtons.OK, 1, "")
                GoTo ext
            End If

            If TotalAmount < HavingAmount Then

                If (Msg("제품사용량이 초과하였습니다. 계속 진행하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No) Then
                    GoTo ext
                End If
            End If

            '2018-04-06 사용량
            For i As Integer = 0 To .RowCount - 1
                ' Column 0 is the check column. Comparing with False also skips a cell with no
                ' value, because VB treats Nothing as False here.
                If .Cells(i, 0).Value <> False Then
                    If Val(.Cells(i, .Columns("사용량").Index).Value) = 0 Then
                        Msg(i + 1 & " 번째 줄 사용량을 입력해주세요.", MessageBoxButtons.OK, 1, "")
                        GoTo ext
                    End If
                End If
            Next

            ' Every checked row must pass the usage check above before any row is copied.
            For i As Integer = 0 To .RowCount - 1
                If .Cells(i, 0).Value <> False Then
                    Dim PrdRec As New DrugProductRecord
                    ' If the tag holds no DrugProductRecord, a blank record is used.
                    If TypeOf .Cells(i, 0).Tag Is DrugProductRecord Then
                        PrdRec = (CType(.Cells(i, 0).Tag, DrugProductRecord))
                    End If

                    Call ReplaceProductDanwi(PrdRec.Code, PrdRec.PrdUDanwi, PrdRec.PrdNDanwi, 0, 0)

                    PrdRec.OutAmount = Val(.Cells(i, .Columns("사용량").Index).Value)   '2018-04-06
                    PrdRec.DsAmount = Val(.Cells(i, .Columns("폐기량").Index).Value)
                    ' NSu is the quantity taken from stock. For example, a usage of 2 and a
                    ' discard of 0.5 give 2.5.
                    PrdRec.NSu = PrdRec.OutAmount + PrdRec.DsAmount
                    ' The key joins code, JejoNo, ilNo and Storage without separators, so it
                    ' identifies one lot in one storage.
                    Dim DicKey As String = PrdRec.Code & PrdRec.JejoNo & PrdRec.ilNo & PrdRec.Storage


                    '2019-03-20 조제된 약품이 재고가 더 작으면...
                    If ProductCount_Dictionary(DicPrd, DicKey, PrdRec.NSu) = False Then GoTo ext

                    PrdRec.mtCode = "0802"  '약품투약보고
                    PrdRec.hToyak = PrdRec.JyR.hToyak
                    PrdRec.ilto = PrdRec.JyR.ilto
                    PrdRec.haesu = PrdRec.JyR.Haesu
                    PrdRec.Chongto = PrdRec.JyR.Chongto
                    ' TotalAct is ilto times Chongto, so ilto 2 and Chongto 3 give 6.
                    PrdRec.TotalAct = PrdRec.JyR.ilto * PrdRec.JyR.Chongto      '2019-03-19 총작용량
                    PrdRec.ysCode = PrdRec.JyR.ysCode                           '2022-02-15
                    Set_dpR_RoundD(PrdRec)

                    With sprList.Sheets(0)
                        .RowCount += 1
                        .Cells(SprListCurRow, 0).Tag = PrdRec
                        .Cells(SprListCurRow, 0).Value = PrdRec.Myung
                        .Cells(SprListCurRow, 1).Value = PrdRec.Code
                        .Cells(SprListCurRow, 2).Value = PrdRec.Storage
                        .Cells(SprListCurRow, 3).Value = PrdRec.JejoNo
                        .Cells(SprListCurRow, 4).Value = PrdRec.ilNo
                        .Cells(SprListCurRow, 5).Value = PrdRec.OutAmount + PrdRec.DsAmount
                        .Cells(SprListCurRow, 6).Value = RoundD(PrdRec.JyR.hToyak, 4, False, "")
                        .Cells(SprListCurRow, 7).Value = PrdRec.JyR.Haesu
                        .Cells(SprListCurRow, 8).Value = PrdRec.JyR.Chongto
                        .Cells(SprListCurRow, 9).Value = PrdRec.TotalAct
                        .Cells(SprListCurRow, 10).Value = PrdRec.DsAmount
                    End With

                    SprListCurRow += 1
                End If
            Next

            ' Clearing the sub grid lets the next selection start empty.
            .RowCount = 0
        End With

        With sprYsList.Sheets(0)
            ' The source row at SelectedRow is removed, and SelectedRow is then reset to -1.
            .RemoveRows(SelectedRow, 1)
        End With

        TotalAmount = 0
        SelectedRow = -1
        Call LabelSet()
ext:
    End Sub


    Private Sub optEtc_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optJumin.CheckedChanged, optWeJumin.CheckedChanged, optAirno.CheckedChanged, optSocialno.CheckedChanged, optEtc.CheckedChanged, optBokji.CheckedChanged
        ' Option changes that happen while Formloadchk is False are ignored.
        If Formloadchk = False Then
            Return
        End If
        ' With optJumin checked, the number box is cleared and hidden. Any other option shows it
        ' and keeps its text.
        If optJumin.Checked = True Then
            txtToyakUserno.Text = Nothing
            txtToyakUserno.Visible = False
        Else
            txtToyakUserno.Visible = True

        End If
    End Sub

    Private Sub optMoomyungnam_CheckedChanged(sender As Object, e As EventArgs) Handles optMoomyungnam.CheckedChanged
        ' Routed to the shared handler so that this option updates the number box the same way as
        ' the others.
        optEtc_CheckedChanged(sender, e)
    End Sub

    Private Sub optMoomyungnyeo_CheckedChanged(sender As Object, e As EventArgs) Handles optMoomyungnyeo.CheckedChanged
        ' Routed to the shared handler for the same reason.
        optEtc_CheckedChanged(sender, e)
    End Sub

End Class
