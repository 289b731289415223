Partial Public Class frmSearchStock
    Inherits DevComponents.DotNetBar.OfficeForm

    Private Sub sprList_CellClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprList.CellClick
        If e.Button <> MouseButtons.Right Then Exit Sub
        With sprList.Sheets(0)
            If .RowCount = 0 Then Exit Sub

            Dim dpR As DrugProductRecord = Nothing
            If TypeOf .Cells(e.Row, 0).Tag Is DrugProductRecord Then dpR = .Cells(e.Row, 0).Tag
            If Trim(dpR.Code) = "" Then Exit Sub

            .SetActiveCell(e.Row, e.Column)
            재고변경.Tag = dpR
            투약예정.Tag = dpR
            ctms.Show(System.Windows.Forms.Cursor.Position)
        End With
    End Sub
    Private Sub 재고변경_Click(sender As Object, e As EventArgs) Handles 재고변경.Click
        Dim dpR As DrugProductRecord = 재고변경.Tag
        SearchCancel = True
        Dim sendFrm As New frmBuyBogo
        sendFrm.LogR = LogR
        sendFrm.NewBogoSetting("구입보고 (신규보고, 임의 재고변경)")
        With sendFrm
            .txtProductCode.Text = dpR.Code
            .txtProductMyung.Text = dpR.Myung
            .txtJejoNo.Text = dpR.JejoNo
            .txtIlNo.Text = dpR.ilNo
            .txtBarcode.Text = dpR.Barcode

            '본부등록
            .txtUSu.Text = 0
            .txtPrdUSu.Text = dpR.PrdUSu
            .lblUDanwi.Text = dpR.PrdUDanwi
            .lblPrdUDanwi.Text = dpR.PrdUDanwi

            '간호부등록
            .txtNSu.Text = 0
            .txtPrdNSu.Text = dpR.PrdNSu
            .lblNDanwi.Text = dpR.PrdNDanwi
            .lblPrdNDanwi.Text = dpR.PrdNDanwi

            .txtSpecial.Text = dpR.Special
            .cmbOpDrugNo.Text = "임의 변경"
            .txtOpDrugCompany.Text = "임의 변경"
            .cmbOpStorage.Text = ""
            .cmbStorage.Text = TextSet_StorageByOPENAPI(LogR.NimsKey, LogR.DrugNo, dpR.Storage)
            .chkSendNims.Checked = True
            .chkSendNims.Enabled = False
            .pnlOp.Enabled = False
            .btnClear.Enabled = False
            .txtProductCode.Enabled = False
            .btnSearchProduct.Enabled = False
            .txtProductMyung.Enabled = False
            .txtJejoNo.Enabled = False
            .btnJejoNo.Enabled = False
            .txtIlNo.Enabled = False
            .btnIlNo.Enabled = False
            .txtBarcode.Enabled = False
            .btnBarcode.Enabled = False
            .dtiVal.Enabled = False
            .txtUSu.Enabled = False
            .txtNSu.ReadOnly = False
            .cmbStorage.Enabled = False

            '유통기한날짜변환
            Dim VDate As String = Format(Val(dpR.Validity), "0000-00-00")
            If IsDate(VDate) Then .dtiVal.Value = VDate

            .ShowDialog()
            Searching()
        End With
    End Sub
    Private Sub 투약예정_Click(sender As Object, e As EventArgs) Handles 투약예정.Click
        Dim dpR As DrugProductRecord = 투약예정.Tag
        If Trim(dpR.yCode) = "" Then
            Msg("매칭되지 않은 제품입니다.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        Dim CDM As New clsDrugManagement
        CDM.ToyakExpectedLoad(LogR, dpR.yCode)
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
    Friend Shared Function SearchQuery(YakGuk As Boolean, Saup As String, ysCodes As String, sYmd As String, eYmd As String,
                                Optional SearchChart As String = "", Optional SelectedJinchal As String = "") As String
        Dim SqlQuery As String
        Saup = SqlLiteral(Saup)
        sYmd = SqlLiteral(sYmd)
        eYmd = SqlLiteral(eYmd)
        ysCodes = SqlLiteralList(ysCodes)
        SearchChart = SqlLiteral(SearchChart)
        SelectedJinchal = SqlLiteral(SelectedJinchal)
        If YakGuk Then
            SqlQuery = " WHERE ch_saup = '" & Saup & "' " & vbCrLf _
                            & " AND ch_gubun IN ('01', '02') " & vbCrLf _
                            & " AND ch_ymd >= '" & sYmd & "' " & vbCrLf _
                            & " AND ch_ymd <= '" & eYmd & "' " & vbCrLf _
                            & " AND ch_yscode IN ('" & ysCodes & "') " & vbCrLf _
                            & " AND ch_dc <> '1' " & vbCrLf _
                            & " AND ch_chk = '1' " & vbCrLf
            If SearchChart <> "" Then SqlQuery += " AND ch_chart = '" & SearchChart & "' " & vbCrLf
            If SelectedJinchal <> "" Then SqlQuery += " AND ch_jinchal = '" & SelectedJinchal & "' " & vbCrLf
        Else
            SqlQuery = " WHERE jy_saup = '" & Saup & "' " & vbCrLf _
                            & " AND jy_ymd >= '" & sYmd & "' " & vbCrLf _
                            & " AND jy_ymd <= '" & eYmd & "' " & vbCrLf _
                            & " AND jy_yscode IN ('" & ysCodes & "') " & vbCrLf _
                            & " AND jy_dc <> '1' " & vbCrLf _
                            & " AND jy_wecode <> '' " & vbCrLf _
                            & " AND jy_gu <> '8' " & vbCrLf
            If SearchChart <> "" Then SqlQuery += " AND jy_chart = '" & SearchChart & "' " & vbCrLf
            If SelectedJinchal <> "" Then SqlQuery += " AND jy_jinchal = '" & SelectedJinchal & "' " & vbCrLf
        End If

        Return SqlQuery
    End Function
    Private Shared Function SqlLiteral(value As String) As String
        If value Is Nothing Then Return ""
        Return Replace(Replace(value, "\", "\\"), "'", "''")
    End Function
    Private Shared Function SqlLiteralList(values As String) As String
        If values Is Nothing Then Return ""
        Dim parts As String() = Split(values, "','")
        For i As Integer = 0 To parts.Length - 1
            parts(i) = SqlLiteral(parts(i))
        Next
        Return Join(parts, "','")
    End Function

    Private Sub ToyakExpectedListLoad(dplR As DrugProductListRecord)
        Dim SDate As Date = dtiSymd.Value
        Dim EDate As Date = dtiEymd.Value
        Dim DbTitle As String = IIf(WSREC.YakukYn, "약국데이터 조회", "진료데이터 조회")

        If Format(SDate, "yyyyMMdd") > Format(EDate, "yyyyMMdd") Then
            Msg("시작일자가 종료일자보다 큽니다. 확인해주세요.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        sprListToBe.Sheets(0).RowCount = 0
        Dim SqlQuery As String = " SELECT dpc_ycode, dpc_name, dpc_druggubun, dpc_special FROM drugproductcode " & vbCrLf _
                                    & " WHERE 1=1 "
        If dplR.Myung <> "" Then SqlQuery += " AND INSTR(dpc_name, '" & Replace(Replace(dplR.Myung, "\", "\\"), "'", "''") & "') > 0 "
        If dplR.yCode <> "" Then SqlQuery += " AND dpc_ycode = '" & Replace(Replace(dplR.yCode, "\", "\\"), "'", "''") & "' "
        SqlQuery += " GROUP BY dpc_ycode " & vbCrLf _
                    & " ORDER BY dpc_special, dpc_ycode "
        Dim DT As DataTable = My_SELECT(Connection, SqlQuery, WSREC.DBDir)
        If DT.Rows.Count = 0 Then Exit Sub

        EnableEvent(False)
        Using FRM = New frmLoading
            FRM.LoadForm("투여예정 재고 파악", "전산코드", DbTitle, "제품명칭", "", sprListToBe)

            With sprListToBe.Sheets(0)
                Dim RowIndex As Integer
                .RowCount = DT.Rows.Count
                For Each r As DataRow In DT.Rows
                    Dim dpR As New DrugProductRecord
                    dpR.yCode = Trim(r("dpc_ycode") & "")
                    dpR.Myung = Trim(r("dpc_name") & "")
                    dpR.DrugGubun = Trim(r("dpc_druggubun") & "")
                    dpR.Special = Trim(r("dpc_special") & "")

                    FRM.DisplayValue(dpR.yCode, dpR.Myung)
                    If SearchCancel Then GoTo TheEnd

                    Dim yCodes As List(Of String) = GetListYsCodes(dpR.yCode)
                    Dim ToyakExpectedSum As Decimal = yCodeToyakData_Sum(yCodes, SDate, EDate)
                    Dim WonnaeSuSum As Decimal = dplDataSum(dpR.yCode)
                    If chkShowAll.Checked = False Then
                        If ToyakExpectedSum = 0 And WonnaeSuSum = 0 Then Continue For
                    End If

                    .Cells(RowIndex, 0).Value = dpR.yCode
                    .Cells(RowIndex, 1).Value = dpR.Myung
                    .Cells(RowIndex, 2).Value = dpR.DrugGubun
                    .Cells(RowIndex, 3).Value = dpR.Special
                    If dpR.Special = "중점관리대상" Then .Cells(RowIndex, 3).BackColor = Color.FromArgb(255, 192, 255)
                    .Cells(RowIndex, 4).Value = ToyakExpectedSum
                    .Cells(RowIndex, 5).Value = WonnaeSuSum
                    .Cells(RowIndex, .Columns("차").Index).Value = WonnaeSuSum - ToyakExpectedSum
                    RowIndex += 1
                Next
                .RowCount = .GetLastNonEmptyRow(FarPoint.Win.Spread.NonEmptyItemFlag.Data) + 1
            End With

TheEnd:
        End Using
        EnableEvent(True)
    End Sub
    Private Function dplDataSum(ByVal yCode As String) As Decimal
        Dim PrdCodes As String = Get_PrdCodes(yCode, "")
        Dim SqlQuery = " SELECT SUM(ROUND(dpl_inamount, 4)) Suminamount FROM drugproductlist " & vbCrLf _
        & " WHERE dpl_saup = '" & LogR.Saup & "' " & vbCrLf _
        & " AND dpl_code IN (" & PrdCodes & ") " & vbCrLf _
        & " AND dpl_dc <> '1' "

        Dim DT As DataTable = My_SELECT(Connection, SqlQuery, WSREC.DBDir)
        If DT.Rows.Count = 0 Then Return 0
        Return Val(DT.Rows(0)(0) & "")
    End Function

    '투약예정 재고 파악
    Private Function yCodeToyakData_Sum(ListYsCode As List(Of String), sDt As Date, eDt As Date) As Decimal
        Dim yCodeToyakSumR As Decimal = 0
        Dim WardSelect As String = Trim(cmbWard.SelectedValue)
        Dim YsVariable As String = Join(ListYsCode.ToArray, "','")
        Dim DbTable As String = "`chdrugsum" & My.Computer.Name & "`"

        frmToyakExpected.Create_TempTable(DbTable)
        frmToyakExpected.TempTableInsert(WSREC.YakukYn, DbTable, sDt, eDt, LogR.Saup, YsVariable, "", "", WardSelect)

        Dim SqlQuery As String = " SELECT ch_ilto, ch_chongto FROM " & DbTable
        SqlQuery += " WHERE ch_dc <> '1' "
        SqlQuery += " ORDER BY ch_chart, ch_weibgu, ch_ymd"

        Dim DT As DataTable = My_SELECT(Connection, SqlQuery, "test")
        Dim dplSpd = sprList.Sheets(0)

        If DT.Rows.Count Then
            For Each r As DataRow In DT.Rows
                Dim Ilsu As Decimal = 1
                If IsNumeric(r("ch_ilto")) Then Ilsu = r("ch_ilto")
                Dim ChongTo As Decimal = Val(r("ch_chongto") & "")
                Dim ToyakExpectedSum As Decimal = Ilsu * ChongTo
                yCodeToyakSumR += ToyakExpectedSum
            Next
        End If

        Return yCodeToyakSumR
    End Function

    Private Sub sprListToBe_CellDoubleClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprListToBe.CellDoubleClick
        If e.ColumnHeader Then Exit Sub
        Dim yCode As String = sprListToBe.Sheets(0).Cells(e.Row, 0).Value
        Dim CDM As New clsDrugManagement
        CDM.ToyakExpectedLoad(LogR, yCode)
    End Sub
    Private Sub txtMyung1_KeyDown(sender As Object, e As KeyEventArgs) Handles txtMyung1.KeyDown
        If e.KeyCode <> Keys.Enter Then Exit Sub

        Dim dplR As New DrugProductListRecord
        dplR.Myung = Trim(txtMyung1.Text)
        ToyakExpectedListLoad(dplR)
    End Sub
    Private Sub txtYcode1_KeyDown(sender As Object, e As KeyEventArgs) Handles txtYcode1.KeyDown
        If e.KeyCode <> Keys.Enter Then Exit Sub

        Dim dplR As New DrugProductListRecord
        dplR.yCode = Trim(txtYcode1.Text)
        ToyakExpectedListLoad(dplR)
    End Sub
    Private Sub Print(landScape As Boolean)
        Dim sDate As String = Format(Date.Now, "yyyy-MM-dd")
        Dim Font_Big As String = "/fn""돋움""/fz""20""/fb0/fi0/fu0/fk0/fs1"
        Dim Font_Small As String = "/fn""돋움""/fz""10""/fb0/fi0/fu0/fk0/fs2"

        Dim Title As String
        Dim sTabIdx As Integer = sTab.SelectedTabIndex
        Dim spdList As FarPoint.Win.Spread.FpSpread = IIf(sTabIdx = 0, sprList, sprListToBe)
        Title = IIf(sTabIdx = 0, "현재고", "투약예정재고")

        SpreadPrint(spdList, 0, "/c" & Font_Big & "마약류통합관리시스템(" & Title & ")출력/n /n ",
                    "/l" & Font_Small & "출력일자 : " & sDate & "/r#Page : /p/n ", landScape,
                    FarPoint.Win.Spread.PrintHeader.Show, FarPoint.Win.Spread.PrintHeader.Show)
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Print(False)
    End Sub
    Private Sub btnPrint_landScape_Click(sender As Object, e As EventArgs) Handles btnPrint_landScape.Click
        Print(True)
    End Sub
    Private Sub chkAllStock_CheckedChanged(sender As Object, e As EventArgs) Handles chkAllStock.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        Searching()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        SearchCancel = True
        Select Case sTab.SelectedTab.Text
            Case "Nims재고 확인"
                sprList.Sheets(0).RowCount = 0
            Case "원내재고 확인"
                sprListToBe.Sheets(0).RowCount = 0
        End Select
    End Sub

    Private Sub sTab_SelectedTabChanged(sender As Object, e As DevComponents.DotNetBar.SuperTabStripSelectedTabChangedEventArgs) Handles sTab.SelectedTabChanged
        If FormLoadChk = False Then Exit Sub
        DateTimeInputSetting()
        SearchCancel = True
    End Sub
    Private Sub DateTimeInputSetting()
        Select Case sTab.SelectedTab.Text
            Case "Nims재고 확인"
                dtiYmd.Value = Now
                dtiYmd.Enabled = chkPastYmd.Checked
                pnlNimsYmd.Visible = True
                pnlWonneYmd.Visible = False
            Case "원내재고 확인"
                dtiSymd.Value = Now.AddDays(1)
                dtiEymd.Value = Now.AddMonths(1).AddDays(1)
                pnlNimsYmd.Visible = False
                pnlWonneYmd.Visible = True
        End Select
    End Sub

    Private Sub chkNimsYmd_CheckedChanged(sender As Object, e As EventArgs) Handles chkPastYmd.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        DateTimeInputSetting()
    End Sub

    Private Sub chkShowAll_CheckedChanged(sender As Object, e As EventArgs) Handles chkShowAll.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        Searching()
    End Sub
End Class
