''' <summary>
''' Shows one saved disposal record and files a cancellation report for it. The Load handler looks
''' up the row matching LogR.Saup and UserNO, fills the form and keeps the record in tdmR.
''' FormLoadChk becomes True only after that lookup succeeds, and both the checkbox warning and the
''' cancel button depend on it. Cancelling edits tdmR, may pass it to MakeBogoXml, and then stores
''' it with DrugMSave.
''' </summary>
Public Class frmDisposalCancel
    Friend LogR As LoginRecord = New LoginRecord
    Friend UserNO As String

    ''' <summary>
    ''' Stays False if UserNO is blank or no row is found, so btnCancelBogo_Click refuses to run.
    ''' </summary>
    Private FormLoadChk As Boolean = False
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Call SelectAllnCursor(Me)
    End Sub

    Private Sub frmDrugBuyCancel_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Call Me.Dispose()
    End Sub

    Private Sub frmDrugBuyCancel_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim SQL As String
        Dim tmpRec As DataTable
        Dim tmpdmR As DrugManagementRecord = New DrugManagementRecord

        If Trim(UserNO) <> "" Then

            ' Mid takes five characters from position 15, and Val drops their leading zeros, so
            ' "00012" becomes 12.
            txtUserSeq.Text = Val(Mid(Get_UserNo("AAR", LogR.Saup), 15, 5))

            SQL = "SELECT * FROM drugmanagement " & vbCrLf &
                  " WHERE dm_saup = '" & SqlStr(LogR.Saup) & "' " & vbCrLf &
                  " AND dm_userno = '" & SqlStr(UserNO) & "' "
            tmpRec = My_SELECT(Connection, SQL, WSREC.DBDir)
            ' Exiting here leaves FormLoadChk False and tdmR unset.
            If tmpRec.Rows.Count = 0 Then
                tmpRec = Nothing
                Call Msg("데이터가 존재하지 않습니다.", MessageBoxButtons.OK, 1, "")
                Exit Sub
            End If

            Call dmReadFromDT(tmpRec.Rows(0), tmpdmR)

            txtOutDate.Text = Format(Val(tmpdmR.InDate), "0000-00-00 00:00:00")
            txtYmd.Text = Format(Val(tmpdmR.Ymd), "0000-00-00")
            txtName.Text = tmpdmR.Name
            txtDamdangUserNo.Text = tmpdmR.UserNo

            txtDsGubun.Text = DisposalText("종류", tmpdmR.DsGubun)
            txtDsWay.Text = DisposalText("방법", tmpdmR.DsWay)
            txtDsSayu.Text = DisposalText("사유", tmpdmR.DsSayu)

            ' Checking the box here fires CheckedChanged while FormLoadChk is still False, so the
            ' colour changes but no warning appears.
            If tmpdmR.Send = "0" Then
                chkSendNims.Checked = True
            End If

            ' The cancel handler edits this record later.
            tdmR = tmpdmR
            FormLoadChk = True
        End If
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Call Me.Close()
    End Sub

    Private Sub chkSendNims_CheckedChanged(sender As Object, e As EventArgs) Handles chkSendNims.CheckedChanged
        If chkSendNims.Checked Then
            If FormLoadChk Then
                Msg("이 항목을 체크할 경우 Nims홈페이지에 데이터를 전송하지않습니다." & vbCrLf & "홈페이지 데이터가 달라질 수 있습니다.", MessageBoxButtons.OK, 1, "")
            End If

            Me.BackColor = Color.FromArgb(255, 200, 200)
        Else
            Me.BackColor = Color.FromArgb(225, 235, 245)
        End If
    End Sub

    Private tdmR As DrugManagementRecord
    Private Sub btnCancelBogo_Click(sender As Object, e As EventArgs) Handles btnCancelBogo.Click
        If Not FormLoadChk Then
            Msg("데이터가 존재하지 않습니다.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If
        If Msg("취소하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then
            Exit Sub
        End If

        Dim cancelR As DrugManagementRecord = tdmR
        With cancelR
            .Bigo = Replace(txtBigo.Text, "'", "`")

            ' The apostrophe replacement runs before this check, so a reason made only of spaces
            ' is still rejected.
            If Trim(.Bigo) = "" Then
                Msg("취소사유를 입력해주세요.", MessageBoxButtons.OK, 1, "")
                txtBigo.Focus()
                Exit Sub
            End If

            '수정이전 데이터비교
            .RefUserNo = .UserNo
            .UserNo = Check_UserNo(Trim(txtUserSeq.Text), "AAR", LogR.Saup)

            '취소보고
            .BogoCode = "1"
            '수정일시
            .InDate = Format(Now, "yyyyMMddHHmmss")
            ' A checked box stores "0", which skips the MakeBogoXml call below.
            .Send = IIf(chkSendNims.Checked = True, "0", "1")

            '종합시스템 연동
            If .Send = "1" Then
                ' A False result stops the handler, so nothing is saved and the form stays open.
                If MakeBogoXml(LogR.NimsKey, LogR.NimsEncKey, cancelR, Me.Bounds, True) = False Then
                    Exit Sub
                End If
            End If

            DrugMSave(cancelR)
            Msg("취소되었습니다.", MessageBoxButtons.OK, 1, "")
            Call Me.Close()
        End With
    End Sub

End Class
