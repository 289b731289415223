''' <summary>
''' Lets a user revise a previously filed drug management report and file it again as a change
''' report. On load, ListLoad reads the header row from drugmanagement and its product lines from
''' drugproduct. It stores the header in the shared field tdmR and writes the lines into two grids:
''' sprList keeps the original, and sprUpdate is edited. Edits in sprUpdate recompute derived
''' columns and look up expiry, and the Delete key hides a row. The change button validates the
''' fields and grid rows and copies them into a new record under a fresh user number, which is
''' optionally sent and then saved; hidden rows are treated as removed items.
''' </summary>
Public Class frmToyakChangeBogo
    ''' <summary>
    ''' Login details the caller must supply before the form is shown; load and save read its Saup,
    ''' NimsID and NIMS keys.
    ''' </summary>
    Friend LogR As modStructure.LoginRecord
    ''' <summary>
    ''' Number of the report being revised; ListLoad queries by it, so it must be set before the
    ''' form loads.
    ''' </summary>
    Friend UserNO As String
    ''' <summary>
    ''' Header loaded by ListLoad; it is the template copied into the change report and the source
    ''' of date, chart, Yuhyung and Weibgu for the lookups.
    ''' </summary>
    Dim tdmR As modStructure.DrugManagementRecord
    ''' <summary>
    ''' Stays False until Load finishes, so setting the checkbox during start-up shows no warning.
    ''' </summary>
    Private FormLoadChk As Boolean = False
    Public Sub New()
        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        Call Combo.SetToyakYuhyung(cmbToyakYuhyung_base)
        ' Both combos get the same item list, so ListLoad can select the stored type in each.
        Call Combo.SetToyakYuhyung(cmbToyakYuhyung)
    End Sub
    Private Sub frmToyakChangeBogo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call SelectAllnCursor(Me)
        Call ListLoad()
        ' ListLoad must run first, because the doctor combo is built from tdmR.Ymd, which ListLoad
        ' sets.
        Call ComboSet_Doctor(cmbDoctor, tdmR.Ymd, False)

        FormLoadChk = True
    End Sub
    Private Sub btnChangeBogo_Click(sender As Object, e As EventArgs) Handles btnChangeBogo.Click
        '변경보고
        Dim WR As modStructure.DrugManagementRecord = tdmR
        ' Single quotes in the reason are swapped for backticks before storing.
        WR.Bigo = Replace(txtBigo.Text, "'", "`")
        If Trim(WR.Bigo) = "" Then
            Msg("변경사유를 입력해주세요.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        ' The original number is kept as the reference, and the report gets a new number built
        ' from the sequence in txtUserSeq; BogoCode 2 marks it as a change.
        WR.RefUserNo = WR.UserNo
        WR.UserNo = Check_UserNo(Trim(txtUserSeq.Text), "MCM", LogR.Saup)
        WR.BogoCode = "2"
        WR.ToyakSkCode = txtSkCode.Text?.Trim
        If WR.ToyakSkCode = "" Then
            Msg("상병은 필수입력사항입니다.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        WR.ToyakYuhyung = cmbToyakYuhyung.SelectedValue
        ' In Visual Basic a string equals Nothing when it is Nothing or empty, so no selection
        ' falls back to type 01.
        If WR.ToyakYuhyung = Nothing Then WR.ToyakYuhyung = "01"

        WR.ToyakYuhyungValue = txtToyakYuValue.Text?.Trim
        ' Only for type 01 is an empty identifier filled from the chart; any other type with an
        ' empty value is rejected next.
        If WR.ToyakYuhyung = "01" AndAlso WR.ToyakYuhyungValue = "" Then WR.ToyakYuhyungValue = Set_Jumin_wj(WR.ToyakChart)
        If WR.ToyakYuhyungValue = "" Then
            Msg("조제투약식별번호를 입력해주세요.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        WR.FileCnt = 0
        WR.NimsID = LogR.NimsID
        WR.InDate = Format(Now, "yyyyMMddHHmmss")
        ' A checked box stores 0 and an unchecked box stores 1; only 1 takes the insert-and-XML
        ' path below.
        WR.Send = IIf(chkSendNims.Checked, "0", "1")

        ' cmbDoctor holds "name / licence" as ListLoad writes it; text without a slash leaves the
        ' licence untouched, so the loaded record's licence is kept.
        Call GetText_Slash(cmbDoctor.Text, WR.ToyakDoctor, WR.ToyakMeonheo)
        If WR.ToyakDoctor = "" Then
            Msg("의사성함을 입력해주세요.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If
        If WR.ToyakMeonheo = "" Then
            Msg("면허번호를 입력해주세요.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        Dim ListDpR As New List(Of modStructure.DrugProductRecord)
        With sprUpdate.Sheets(0)
            Dim dpR As modStructure.DrugProductRecord
            WR.ListDpR.Clear()
            WR.RND = 0
            For i = 0 To .RowCount - 1
                dpR = New modStructure.DrugProductRecord

                ' Every row must carry the product record that ListLoad placed in its tag;
                ' otherwise the report is abandoned without a message.
                If Not TypeOf .Cells(i, 0).Tag Is modStructure.DrugProductRecord Then Exit Sub
                dpR = .Cells(i, 0).Tag
                dpR.OutAmount = .Cells(i, .Columns("사용량").Index).Value
                dpR.DsAmount = .Cells(i, .Columns("사용후폐기량").Index).Value
                ' Quantity and total are the used amount plus the discarded amount, e.g. 2 used
                ' and 0.5 discarded give 2.5.
                dpR.NSu = dpR.OutAmount + dpR.DsAmount
                dpR.TotalAct = dpR.NSu
                dpR.ilto = .Cells(i, .Columns("일투").Index).Value
                dpR.haesu = .Cells(i, .Columns("D").Index).Value
                If dpR.haesu = 0 Then
                    Msg("D는 0보다 커야합니다.", MessageBoxButtons.OK, 1, "")
                    Exit Sub
                End If
                ' Single dose is daily dose over D, e.g. 3 over 2 gives 1.5.
                dpR.hToyak = dpR.ilto / dpR.haesu
                dpR.Chongto = .Cells(i, .Columns("총투").Index).Value
                dpR.JejoNo = Trim(.Cells(i, .Columns("제조번호").Index).Value)
                dpR.ilNo = Trim(.Cells(i, .Columns("일련번호").Index).Value)
                ' CDate parses the dashed expiry text shown in the grid, and it is stored back as
                ' an eight-digit yyyyMMdd string.
                dpR.Validity = Format(CDate(.Cells(i, .Columns("유효기간").Index).Value), "yyyyMMdd")

                ' Link fields are read using the row's original user number and line, before those
                ' are replaced below.
                Dim dplR As modStructure.DrugProductListRecord = Get_DrugProductList(dpR.UserNo, dpR.UserLineNo)
                dpR.ysCode = dplR.YsCode
                dpR.yCode = dplR.yCode
                dpR.JyR.Auto = dplR.JyAuto
                dpR.JyR.Chart = dplR.Chart
                dpR.JyR.Yuhyung = dplR.Yuhyung
                dpR.JyR.Jinchal = dplR.Jinchal
                dpR.JyR.Ymd = dplR.Ymd
                dpR.JyR.Weibgu = dplR.Weibgu
                ' Hidden rows are items removed with Delete; they are collected for the reset step
                ' and left out of the report.
                If Not .Rows(i).Visible Then
                    ListDpR.Add(dpR)
                Else
                    dpR.UserNo = WR.UserNo
                    ' Kept rows are renumbered as the first 19 characters of the new number plus
                    ' the three-digit grid position, so index 0 gives 001. Positions count hidden
                    ' rows too, so removing the second of three rows leaves 001 and 003.
                    dpR.UserLineNo = Mid(dpR.UserNo, 1, 19) & Format(i + 1, "000")
                    WR.RND += 1
                    Call Set_dpR_RoundD(dpR)
                    WR.ListDpR.Add(dpR)
                End If

            Next
        End With
        ' RND counts the rows kept in the report; a change report with none is refused, and the
        ' user is pointed to a cancel report.
        If WR.RND = 0 Then
            Msg("변경보고에서 모든 투약정보를 지울 수 없습니다. 취소보고를 이용해주세요.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        ' Link values for the insert come from the first kept row. If building the XML fails,
        ' nothing below runs, so removed items are not reset and nothing is saved.
        If WR.Send = "1" Then
            Call Insert_DrugManagement(WR, 1, WR.ListDpR(0).JyR.Chart, WR.ListDpR(0).JyR.Weibgu,
                                       WR.ListDpR(0).JyR.Yuhyung, WR.ListDpR(0).JyR.Jinchal)
            If Not MakeBogoXml(LogR.NimsKey, LogR.NimsEncKey, WR, Me.Bounds, True) Then Exit Sub
        End If

        'Delete 항목 처리
        With ListDpR
            For i = 0 To .Count - 1
                With .Item(i)
                    Call JyEtc18Update(WR.Saup, .JyR.Ymd, .JyR.Auto, "0", "")
                End With
            Next
        End With

        ' The record is saved first and then passed to DrugManageCheck_Update with 0.
        Call DrugMSave(WR)
        Call DrugManageCheck_Update(WR, 0)

        Msg("변경 되었습니다.", MessageBoxButtons.OK, 1, "")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns the drugproductlist row for a product line, or a blank record when none matches.
    ''' </summary>
    Private Function Get_DrugProductList(UserNo As String, UserLineNo As String) As modStructure.DrugProductListRecord
        Get_DrugProductList = New modStructure.DrugProductListRecord

        Dim Query As String
        Query = " SELECT * FROM drugproductlist "
        Query &= " WHERE dpl_userno = '" & SqlText(UserNo) & "' "
        Query &= " AND dpl_userlineno = '" & SqlText(UserLineNo) & "' "

        Dim MyDT As DataTable = My_SELECT(Connection, Query, WSREC.DBDir)
        If MyDT.Rows.Count > 0 Then
            Call dplReadFromDT(MyDT.Rows(0), Get_DrugProductList)
        End If
        MyDT.Dispose() : MyDT = Nothing

    End Function

    ''' <summary>
    ''' Runs on each edit in sprUpdate and recomputes derived columns from the row's current cells;
    ''' the tag record supplies the product code, storage and previous daily dose.
    ''' </summary>
    Private Sub sprList_EditChange(sender As Object, e As FarPoint.Win.Spread.EditorNotifyEventArgs) Handles sprUpdate.EditChange
        With sprUpdate.Sheets(0)
            Dim dpR As modStructure.DrugProductRecord = .Cells(e.Row, 0).Tag
            Dim outAmount As Decimal = .Cells(e.Row, .Columns("사용량").Index).Value
            Dim dsamount As Decimal = .Cells(e.Row, .Columns("사용후폐기량").Index).Value
            Dim ilto As Decimal = .Cells(e.Row, .Columns("일투").Index).Value
            Dim haesu As Integer = .Cells(e.Row, .Columns("D").Index).Value
            Dim chongto As Integer = .Cells(e.Row, .Columns("총투").Index).Value
            Dim validity As String = ""

            Try
                ' A zero daily dose is rejected and the cell is restored from the tag record. A
                ' zero D is not checked here; the division below then throws, and the catch shows
                ' the error text.
                If ilto = 0 Then
                    Msg("일투는 0보다 커야합니다.", MessageBoxButtons.OK, 1, "")
                    .Cells(e.Row, .Columns("일투").Index).Value = dpR.ilto
                    Exit Sub
                End If

                .Cells(e.Row, .Columns("투약수량").Index).Value = outAmount + dsamount
                ' e.g. daily dose 3 and D 4 give 0.75, rounded to four places.
                .Cells(e.Row, .Columns("1회투여량").Index).Value = RoundD(ilto / haesu, 4, False, "")
                .Cells(e.Row, .Columns("총처방량").Index).Value = Get_ampChkInamount(dpR.ysCode, ilto, chongto, 0, 0)

                ' Expiry is looked up only when both the manufacturing and serial numbers are
                ' filled; the result is shown with dashes after the fourth and sixth characters.
                If .Cells(e.Row, .Columns("제조번호").Index).Value <> "" And
                    .Cells(e.Row, .Columns("일련번호").Index).Value <> "" Then
                    Dim jNo As String = .Cells(e.Row, .Columns("제조번호").Index).Value
                    Dim ilNo As String = .Cells(e.Row, .Columns("일련번호").Index).Value
                    Dim PName As String = .Cells(e.Row, .Columns("제품명").Index).Value
                    If ValidityChk(PName, dpR.Code, jNo, ilNo, dpR.Storage, validity) Then
                        .Cells(e.Row, .Columns("유효기간").Index).Value = Strings.Left(validity, 4) & "-" & Mid(validity, 5, 2) & "-" & Mid(validity, 7, 2)
                    End If
                End If

            Catch ex As Exception
                Msg(ex.Message, MessageBoxButtons.OK, 1, "")
            End Try
        End With
    End Sub
    ''' <summary>
    ''' Finds expiry values in drugproduct by product, lot, serial, storage and mtcode 0201. One
    ''' match is returned directly. Several matches open frmValidityChoice, and the function returns
    ''' True with whatever the dialog reports. No match returns False and leaves validity as passed.
    ''' </summary>
    Private Function ValidityChk(Name As String, Code As String, JejoNo As String, ilNo As String,
                             Storage As String, ByRef validity As String) As Boolean
        Dim ListValidity As New List(Of String)
        Dim Query As String
        Query = String.Format(" SELECT dp_validity FROM drugproduct
             WHERE dp_code = '{0}'
             AND dp_jejono = '{1}'
             AND dp_ilno = '{2}'
             AND dp_storage = '{3}'
             AND dp_mtcode = '0201' ", SqlText(Code), SqlText(JejoNo), SqlText(ilNo), SqlText(Storage))
        Dim MyDT As DataTable = My_SELECT(Connection, Query, WSREC.DBDir)
        If MyDT.Rows.Count = 0 Then Return False
        For Each row As DataRow In MyDT.Rows
            ListValidity.Add(row("dp_validity"))
        Next
        If ListValidity.Count = 1 Then
            validity = ListValidity(0)
            Return True
        ElseIf ListValidity.Count > 1 Then
            Dim dlgValid As frmValidityChoice = New frmValidityChoice
            With dlgValid
                .Pname = Name
                .Code = Code
                .Ilno = ilNo
                .VList = ListValidity
                .ShowDialog()
                validity = .ChoiceValidity
            End With
            Return True
        Else
            validity = ""
            Return False
        End If

    End Function

    ''' <summary>
    ''' Escapes a value for single-quoted SQL text by doubling backslashes and single quotes, so a'b
    ''' becomes a''b; Nothing becomes an empty string.
    ''' </summary>
    Private Function SqlText(Value As String) As String
        If Value Is Nothing Then Return ""
        Return Value.Replace("\", "\\").Replace("'", "''")
    End Function

    ''' <summary>
    ''' Reads the header and product lines by UserNO, fills the header fields and both grids, then
    ''' stores the header in tdmR. If either query returns no rows, it stops after a message and
    ''' tdmR keeps its earlier value.
    ''' </summary>
    Private Sub ListLoad()
        Dim dmR As New modStructure.DrugManagementRecord
        ' Takes five characters from position 15 of a freshly generated number; Val drops leading
        ' zeros, so 00042 shows as 42.
        txtUserSeq.Text = Val(Mid(Get_UserNo("MCM", LogR.Saup), 15, 5))
        sprList.Sheets(0).RowCount = 0
        sprUpdate.Sheets(0).RowCount = 0
        Dim Query As String
        Query = "SELECT *, " & DecSql("dm_toyakyuhyungvalue", "toyakyuhyungvalue") & " FROM drugmanagement 
 WHERE dm_saup = '" & SqlText(LogR.Saup) & "' 
 AND dm_userno = '" & SqlText(UserNO) & "' "
        Dim MyDT As DataTable = My_SELECT(Connection, Query, WSREC.DBDir)
        If MyDT.Rows.Count = 0 Then
            MyDT = Nothing
            Msg("데이터가 존재하지 않습니다.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        Else
            Call dmReadFromDT(MyDT.Rows(0), dmR)
            dmR.ListDpR = New List(Of modStructure.DrugProductRecord)
            Query = "SELECT * FROM drugproduct "
            Query &= " WHERE dp_saup = '" & SqlText(LogR.Saup) & "' "
            Query &= " AND dp_userno = '" & SqlText(UserNO) & "' "
            Query &= " ORDER BY dp_userno, dp_userlineno "
            MyDT = My_SELECT(Connection, Query, WSREC.DBDir)
            If MyDT.Rows.Count = 0 Then
                MyDT = Nothing
                Msg("데이터가 존재하지 않습니다.", MessageBoxButtons.OK, 1, "")
                Exit Sub
            End If
            Dim dpR As New modStructure.DrugProductRecord
            ' The same rows go into both grids, and the header block under cnt = -1 runs once per
            ' grid.
            For Each sprd As FarPoint.Win.Spread.FpSpread In {sprList, sprUpdate}
                Dim cnt As Integer = -1
                With sprd.Sheets(0)
                    For Each row As DataRow In MyDT.Rows
                        Call dpReadFromDT(row, dpR)
                        If cnt = -1 Then
                            txtUserNo.Text = dmR.UserNo
                            txtYmd.Text = Format(Val(dmR.Ymd), "0000-00-00")
                            txtChart.Text = dmR.ToyakChart
                            txtSuname.Text = dmR.ToyakSuName
                            txtSkCode_Base.Text = dmR.ToyakSkCode
                            txtSkCode.Text = dmR.ToyakSkCode
                            txtDoctor_Base.Text = dmR.ToyakDoctor
                            txtMeonheo_Base.Text = dmR.ToyakMeonheo

                            cmbDoctor.Text = dmR.ToyakDoctor & " / " & dmR.ToyakMeonheo
                            cmbToyakYuhyung_base.SelectedValue = dmR.ToyakYuhyung
                            cmbToyakYuhyung.SelectedValue = dmR.ToyakYuhyung
                            txtToyakYuValue_base.Text = dmR.ToyakYuhyungValue
                            txtToyakYuValue.Text = dmR.ToyakYuhyungValue

                            ' Weibgu and Yuhyung for the diagnosis lookup come from the first
                            ' product line's drugproductlist entry.
                            Dim dplR As modStructure.DrugProductListRecord = Get_DrugProductList(dpR.UserNo, dpR.UserLineNo)
                            dmR.Weibgu = dplR.Weibgu
                            dmR.Yuhyung = dplR.Yuhyung
                        End If
                        cnt += 1
                        ' Rows are added in blocks of 100 and trimmed to the last row with data
                        ' after the loop.
                        If cnt >= .RowCount Then .RowCount += 100
                        .Cells(cnt, .Columns(0).Index).Tag = dpR
                        .Cells(cnt, .Columns("제품명").Index).Value = dpR.Myung
                        .Cells(cnt, .Columns("저장소").Index).Value = dpR.Storage
                        .Cells(cnt, .Columns("제품코드").Index).Value = dpR.Code
                        .Cells(cnt, .Columns("제조번호").Index).Value = dpR.JejoNo
                        .Cells(cnt, .Columns("일련번호").Index).Value = dpR.ilNo
                        .Cells(cnt, .Columns("1회투여량").Index).Value = dpR.hToyak
                        .Cells(cnt, .Columns("일투").Index).Value = dpR.ilto
                        .Cells(cnt, .Columns("D").Index).Value = dpR.haesu
                        .Cells(cnt, .Columns("총투").Index).Value = dpR.Chongto
                        .Cells(cnt, .Columns("총처방량").Index).Value = dpR.TotalAct
                        .Cells(cnt, .Columns("사용량").Index).Value = dpR.OutAmount
                        .Cells(cnt, .Columns("사용후폐기량").Index).Value = dpR.DsAmount
                        .Cells(cnt, .Columns("투약수량").Index).Value = dpR.OutAmount + dpR.DsAmount
                        .Cells(cnt, .Columns("유효기간").Index).Value = Format(Val(dpR.Validity), "0000-00-00")
                    Next

                    .RowCount = .GetLastNonEmptyRow(FarPoint.Win.Spread.NonEmptyItemFlag.Data) + 1
                End With
            Next
        End If
        tdmR = dmR
    End Sub

    ''' <summary>
    ''' Reloading discards all edits and restores the stored values, including rows hidden with
    ''' Delete.
    ''' </summary>
    Private Sub btnCancelBogo_Click(sender As Object, e As EventArgs) Handles btnCancelBogo.Click
        Call ListLoad()
    End Sub
    ''' <summary>
    ''' Checked keeps the report out of the send path. The pink background marks that state, and the
    ''' warning appears only after loading.
    ''' </summary>
    Private Sub chkSendNims_CheckedChanged(sender As Object, e As EventArgs) Handles chkSendNims.CheckedChanged
        If chkSendNims.Checked Then
            If FormLoadChk Then Msg("이 항목을 체크할 경우 Nims홈페이지에 데이터를 전송하지않습니다." & vbCrLf &
                                    "홈페이지 데이터가 달라질 수 있습니다.", MessageBoxButtons.OK, 1, "")
            Me.BackColor = Color.FromArgb(255, 200, 200)
        Else
            Me.BackColor = Color.FromArgb(225, 235, 245)
        End If
    End Sub

    ''' <summary>
    ''' Delete only hides the active row; btnChangeBogo treats hidden rows as removed.
    ''' </summary>
    Private Sub sprUpdate_KeyDown(sender As Object, e As KeyEventArgs) Handles sprUpdate.KeyDown
        '제외 버튼 눌렀을때
        If e.KeyCode = Keys.Delete Then
            With sprUpdate.Sheets(0)
                If .ActiveRowIndex <> -1 Then
                    If .Rows(.ActiveRowIndex).Visible Then
                        .Rows(.ActiveRowIndex).Visible = False
                    End If
                End If
            End With
        End If
    End Sub

    Private Sub btnGetSkcodes_Click(sender As Object, e As EventArgs) Handles btnGetSkcodes.Click
        Dim SkCodeStr As String = ""

        ' Looks up diagnosis codes for the loaded record's date, site, chart, Yuhyung and Weibgu;
        ' an empty result keeps the current text.
        Call Get_SkcodeStr(tdmR.Ymd, LogR.Saup, tdmR.ToyakChart, tdmR.Yuhyung, tdmR.Weibgu, SkCodeStr)
        If SkCodeStr = "" Then
            Msg("조회된 상병이 없습니다.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        txtSkCode.Text = SkCodeStr
    End Sub

    ''' <summary>
    ''' Splits "a / b" into trimmed a and b; text without a slash sets only Value1 and leaves Value2
    ''' as the caller passed it.
    ''' </summary>
    Private Sub GetText_Slash(Text As String, ByRef Value1 As String, ByRef Value2 As String)
        Dim Datas() As String = Split(Text, "/")
        Value1 = Trim(Datas(0))
        If Datas.Length > 1 Then Value2 = Trim(Datas(1))
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        ' Closes without writing anything; only the change button saves.
        Me.Close()
    End Sub
End Class
