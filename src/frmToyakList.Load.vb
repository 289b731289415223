Partial Public Class frmToyakList
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' The business chosen in cmbSaup: the item "01 사업자" gives "01".
    ''' </summary>
    Friend ReadOnly Property Saup As String
        Get
            Return Trim(Split(Trim(cmbSaup.Text) & " ", " ")(0))
        End Get
    End Property

    Private Sub frmToyakList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SelectAllnCursor(Me)
        txtChartEvent_Set(txtChart)

        CheckTrueImg = MakingImage(0)
        CheckFalseImg = MakingImage(1)
        BogoOkImg = MakingImage(2)

        StartDatePicker.Value = Now
        EndDatePicker.Value = Now

        ' ListLoad sorts by the leading number: 1 chart, 2 ward, anything else date.
        cmbSort.Items.AddRange({"0 일자순", "1 차트번호순", "2 병동순"})
        cmbSort.SelectedIndex = 0

        Call JinComboset(cmbJinchal, Format(Now, "yyyyMMdd"))
        Call WardComboset(cmbWard)
        Call SaupComboSetFromBase(cmbSaup, LogR.Saup)
        Call SaupDataSeek(Saup, txtYoyangkiho.Text, txtHospital.Text)

        ListLoad()
        FormLoadchk = True
    End Sub

    Private Sub cmbSaup_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbSaup.SelectedIndexChanged
        ' Filling the combo during Load raises this before the form is ready.
        If FormLoadchk = False Then Exit Sub

        Call Set_LoginData(Saup, LogR)
        Call SaupDataSeek(Saup, txtYoyangkiho.Text, txtHospital.Text)
        ListLoad()
    End Sub

    ''' <summary>
    ''' True when the drug is matched to NIMS product codes; Special gets their management class,
    ''' such as "중점관리대상".
    ''' </summary>
    Private Function MatchingCheck(yCode As String, ByRef Special As String) As Boolean
        Return GetPrdCodes(yCode, Special).Length > 0
    End Function

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ListLoad()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnMatchingYs_Click(sender As Object, e As EventArgs) Handles btnMatchingYs.Click
        clsDrugManagement.MatchingYsLoad(LogR)
    End Sub

    Private Sub btnStock_Click(sender As Object, e As EventArgs) Handles btnStock.Click
        ' An open stock search window is restored and reused instead of a second one being opened.
        If FormActing("frmSearchStock") = False Then
            Dim newForm As New frmSearchStock With {.LogR = LogR}
            newForm.FormShowEvent(False)
        End If
    End Sub

    '일괄보고: 체크한 처방전을 저장소 재고에서 선입선출로 투약보고
    Private Sub btnBatch_Click(sender As Object, e As EventArgs) Handles btnBatch.Click
        If Searching Then
            Msg("데이터 검색중입니다. 모두 검색이 완료된 후 보고를 진행해주세요.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        Dim dicResult As New Dictionary(Of String, String)
        Dim Groups As New List(Of List(Of jyRecord))

        ' A checked box stands on the first row of a prescription; its span in column 0 covers the
        ' prescription's rows.
        With sprList.Sheets("미처리")
            For i As Integer = 0 To .RowCount - 1
                If .Cells(i, 0).Value <> True Then Continue For
                Dim span As FarPoint.Win.Spread.Model.CellRange = .GetSpanCell(i, 0)
                Dim LastNo As Integer = If(span Is Nothing, i, i + span.RowCount - 1)

                Dim jylist As New List(Of jyRecord)
                For j As Integer = i To LastNo
                    If TypeOf .Cells(j, 0).Tag Is jyRecord Then jylist.Add(.Cells(j, 0).Tag)
                Next
                If jylist.Count = 0 Then Continue For

                ' Only matched products set to automatic (ys_notbatch "1") are given from stock
                ' without the user choosing the lot.
                Dim Key As String = Format(Val(jylist(0).Ymd), "0000-00-00") & " " & jylist(0).Chart & " " & jylist(0).JrSuname
                If jylist.Exists(Function(x) Not x.Matching) Then
                    dicResult(Key) = "제품코드 매칭 필요"
                ElseIf jylist.Exists(Function(x) x.ysNotBatch <> "1") Then
                    dicResult(Key) = "수동(사용자선택) 제품 포함 건"
                Else
                    Groups.Add(jylist)
                End If
            Next
        End With

        If Groups.Count > 0 Then
            Dim NewListJyR As List(Of jyRecord)
            Dim Storage As String
            Using dlg As New frmToyakListAmount
                dlg.LogR = LogR
                dlg.ListJyR = Groups.SelectMany(Function(g) g).ToList
                dlg.ShowDialog()
                If dlg.bool = False Then Exit Sub
                NewListJyR = dlg.NewListJyR
                Storage = dlg.Storage
            End Using

            ' NewListJyR keeps ListJyR's order, so each prescription takes back as many records as
            ' it gave.
            Dim StartP As Integer = 0
            For Each jylist In Groups
                Dim Key As String = Format(Val(jylist(0).Ymd), "0000-00-00") & " " & jylist(0).Chart & " " & jylist(0).JrSuname
                Dim ok As Boolean = MakeDrugProductRecord(NewListJyR.GetRange(StartP, jylist.Count), Storage)
                dicResult(Key) = IIf(ok, "", "재고 수량 부족")
                StartP += jylist.Count
            Next
        End If

        If dicResult.Count = 0 Then
            Msg("보고건이 존재하지 않습니다.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        Dim ShowValue As String = "◈  투약일자 차트번호 수진자명 - 보고여부  ◈"
        For Each kv In dicResult
            ShowValue &= vbCrLf & Space(4) & kv.Key & " - " & IIf(kv.Value = "", "보고성공★", kv.Value)
        Next
        Msg(ShowValue, MessageBoxButtons.OK, 1, "일괄보고 현황")

        ListLoad()
    End Sub

End Class
