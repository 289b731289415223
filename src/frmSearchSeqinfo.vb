' Search dialog that looks up sequence information by a required search number, an optional code
' and a date, and lists each returned row in a Spread grid. The caller must set LogR first,
' because its NimsKey is sent with every query. Double-clicking a listed row stores its record in
' dpR and closes the form.
Imports FarPoint.Win.Spread

Public Class frmSearchSeqinfo
    ''' <summary>
    ''' Stays Nothing unless a row is double-clicked, so a caller can tell a pick from a cancel.
    ''' </summary>
    Friend dpR As DrugProductRecord = Nothing
    Friend LogR As LoginRecord

    Public Sub New()
        InitializeComponent()

        SelectAllnCursor(Me)
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ' Old results are cleared first, even when validation below then stops the search.
        sprSeq.Sheets(0).Rows.Count = 0

        Dim str검색번호 As String
        Dim vR As Integer

        str검색번호 = Trim(txtNo.Text)
        If str검색번호 = "" Then
            Msg("검색번호는 필수입력 값입니다.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        Dim strCode As String = Trim(txtCode.Text)
        Dim strYmd As String = Replace(dtiYmd.Text, "-", "")
        Dim dt As DataTable = Get_SeqInfo(LogR.NimsKey, CStr(OptIndex({optNo, optIlno, optRFID})), strCode, str검색번호, strYmd)
        If dt IsNot Nothing Then
            ' The top panel is disabled while rows are filled, so a new search can't start
            ' meanwhile.
            pnlTop.Enabled = False

            With sprSeq.Sheets(0)
                lblCount.Text = "[ 총 건수 : " & dt.Rows.Count & "]"
                .RowCount = dt.Rows.Count

                For Each row As DataRow In dt.Rows
                    Dim ord As New OpenAPIRecord()
                    OpenAPIRead(row, ord, "seqinfo")

                    Dim rec As DrugProductRecord = New DrugProductRecord
                    rec.Code = ord.Code
                    rec.Myung = ord.Myung
                    rec.JejoNo = ord.Jejono
                    rec.Validity = ord.Validity
                    rec.ilNo = ord.ilno

                    ' The whole record rides in the Tag, so a double-click can return it without
                    ' another query.
                    .Cells(vR, 0).Tag = rec
                    .Cells(vR, 0).Value = rec.JejoNo
                    .Cells(vR, 1).Value = rec.ilNo

                    ' An eight-digit yyyymmdd value gains dashes; a value such as 0 becomes
                    ' 0000-00-00, which IsDate rejects, so the cell is left blank.
                    Dim strValidity As String = Format(Val(rec.Validity), "0000-00-00")
                    .Cells(vR, 2).Value = IIf(IsDate(strValidity), strValidity, "")

                    .Cells(vR, 3).Value = rec.Code
                    .Cells(vR, 4).Value = rec.Myung

                    vR += 1
                Next
            End With

            pnlTop.Enabled = True
        End If
    End Sub

    Private Sub sprSeq_CellDoubleClick(sender As Object, e As CellClickEventArgs) Handles sprSeq.CellDoubleClick
        With sprSeq.Sheets(0)
            Dim vR As Integer = .ActiveRowIndex

            ' Rows without a record Tag are ignored, which leaves dpR unchanged.
            If TypeOf .Cells(vR, 0).Tag Is DrugProductRecord Then
                dpR = .Cells(vR, 0).Tag
                Me.Close()
            End If
        End With
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub FrmSearchSeqinfo_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
End Class
