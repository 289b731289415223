Public Class frmSearchCompany
    ''' <summary>
    ''' Holds the record picked from the grid; it is replaced by the double-clicked row's record,
    ''' and stays this empty record if the form closes without a pick.
    ''' </summary>
    Friend dmR As New DrugManagementRecord
    ''' <summary>
    ''' Must be assigned before any search runs, because ListLoad reads LogR.NimsKey and nothing in
    ''' this form sets it.
    ''' </summary>
    Friend LogR As LoginRecord
    Public Sub New()
        '   이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        '   InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        Call SelectAllnCursor(Me)
        sprCompany.Sheets(0).RowCount = 0
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click

        ' This local record shadows the dmR field, so searching never changes the selection field.
        ' All four boxes are sent together as criteria.
        Dim dmR As New DrugManagementRecord
        dmR.OpDrugCompany = Trim(txtCpName.Text)                    '//업체명
        dmR.YoyangKiho = Trim(txtYoyangNo.Text)                     '//요양기호
        dmR.SaupKiho = Trim(txtSaupNo.Text)                         '//사업자번호
        dmR.OpDrugNo = Trim(txtDrugNo.Text)                         '//식별번호

        Call ListLoad(dmR)
    End Sub

    Private Sub ListLoad(dmR As DrugManagementRecord)


        ' The grid is cleared before validation, so a rejected search also leaves it empty.
        sprCompany.Sheets(0).Rows.Count = 0


        ' Runs only when every criterion is blank. The Enter-key handlers fill just their own box,
        ' so pressing Enter in an empty box shows this message even if other boxes hold text.
        If dmR.OpDrugCompany = "" And _
            dmR.YoyangKiho = "" And _
            dmR.SaupKiho = "" And _
            dmR.OpDrugNo = "" Then
            Call Msg("검색 조건을 입력 후 조회 해주세요.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If
        ' Hyphens are stripped from the date text so the API receives digits only.
        Dim strYmd As String = Replace(dtiYmd.Text, "-", "")

        ' IntS is the grid row index. It starts at 0 and advances once per DataRow, staying within
        ' the RowCount set below.
        Dim IntS As Integer
        ' A Nothing result skips the whole block. The grid then stays empty and the count label
        ' keeps its previous text.
        Dim dt As DataTable = modOpenAPI.Get_BsshInfo_st(LogR.NimsKey, OptIndex(optAll, optMy), dmR.SaupKiho, dmR.YoyangKiho, dmR.OpDrugCompany, dmR.OpDrugNo, strYmd)

        If dt Is Nothing = False Then
            pnlTop.Enabled = False

            With sprCompany.Sheets(0)

                lblCount.Text = "[ 총 건수 : " & dt.Rows.Count & "]"
                ' Sizing the sheet before the loop gives every Cells(IntS, n) call an existing row
                ' to write to.
                .RowCount = dt.Rows.Count

                For Each dtRows As DataRow In dt.Rows

                    Dim oar As New OpenAPIRecord
                    Call OpenAPIRead(dtRows, oar, "bsshinfo_st")

                    Dim dmRRec As New DrugManagementRecord

                    dmRRec.OpDrugNo = oar.OpDrugno                         '//마약류취급자표식별번호
                    dmRRec.OpDrugCompany = oar.OpDrugName               '//업체명
                    dmRRec.Induty = oar.opJongName                          '//업종
                    dmRRec.HDNT_CD = oar.opGubun                    '//마약류취급자구분코드
                    dmRRec.HDNT_NM = oar.opGubunName                 '//마약류취급자구분명
                    dmRRec.SaupKiho = oar.SaupKiho                          '//사업자번호
                    dmRRec.BogoName = oar.opBogoname                        '//보건소명
                    dmRRec.Name = oar.opName                                '//업체대표자명
                    dmRRec.YoyangKiho = oar.Yoyangkiho                      '//요양기관번호
                    dmRRec.Tel = oar.opTel                                  '//연락처

                    ' Column 0's Tag carries the full record, including fields not shown in any
                    ' column, such as the handler type code, representative name and type name.
                    ' The double-click handler reads it from there.
                    .Cells(IntS, 0).Tag = dmRRec
                    .Cells(IntS, 0).Value = dmRRec.OpDrugCompany
                    .Cells(IntS, 1).Value = dmRRec.OpDrugNo
                    .Cells(IntS, 2).Value = dmRRec.Induty
                    .Cells(IntS, 3).Value = dmRRec.BogoName
                    .Cells(IntS, 4).Value = dmRRec.Tel
                    .Cells(IntS, 5).Value = dmRRec.SaupKiho
                    .Cells(IntS, 6).Value = dmRRec.YoyangKiho

                    IntS += 1
                Next

            End With

            pnlTop.Enabled = True

        End If
    End Sub

    Private Sub sprCompany_CellDoubleClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprCompany.CellDoubleClick

        With sprCompany.Sheets(0)

            ' The row comes from the sheet's active row rather than from the event arguments.
            Dim iaRow As Integer = .ActiveRowIndex
            ' A row with no record in its tag does nothing and leaves the form open.
            If TypeOf .Cells(iaRow, 0).Tag Is DrugManagementRecord Then
                dmR = .Cells(iaRow, 0).Tag

                Me.Close()
            End If


        End With

    End Sub

    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExit.Click

        Me.Close()
    End Sub

    Private Sub FrmSearchCompany_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The form disposes itself once closed, so the same instance cannot be shown again.
        Me.Dispose()
    End Sub

    Private Sub txtCpName_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCpName.KeyDown
        ' Enter searches by this box alone, ignoring the other three boxes.
        If e.KeyCode = Keys.Return Then

            Dim dmR As New DrugManagementRecord
            dmR.OpDrugCompany = Trim(txtCpName.Text)                    '//업체명
            Call ListLoad(dmR)
        End If
    End Sub

    Private Sub txtYoyangNo_KeyDown(sender As Object, e As KeyEventArgs) Handles txtYoyangNo.KeyDown
        If e.KeyCode = Keys.Return Then

            Dim dmR As New DrugManagementRecord
            dmR.YoyangKiho = Trim(txtYoyangNo.Text)                    '//요양기관번호

            Call ListLoad(dmR)
        End If
    End Sub

    Private Sub txtDrugNo_KeyDown(sender As Object, e As KeyEventArgs) Handles txtDrugNo.KeyDown
        If e.KeyCode = Keys.Return Then

            Dim dmR As New DrugManagementRecord
            dmR.OpDrugNo = Trim(txtDrugNo.Text)                    '//식별번호

            Call ListLoad(dmR)
        End If
    End Sub

    Private Sub txtSaupNo_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSaupNo.KeyDown
        If e.KeyCode = Keys.Return Then

            Dim dmR As New DrugManagementRecord
            dmR.SaupKiho = Trim(txtSaupNo.Text)                    '//사업자번호

            Call ListLoad(dmR)
        End If
    End Sub
End Class
