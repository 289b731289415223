' Shows an existing drug management record, looked up by the caller-supplied UserNO and the
' login's Saup, and records a cancellation report for it. Load fills the display fields, keeps the
' record in tdmR and sets FormLoadChk. The cancel button then reuses that record with a reason, a
' new user number, BogoCode "1" and the current time. When the record is to be sent, MakeBogoXml
' must succeed before DrugMSave stores it.
Imports DevComponents.DotNetBar

Public Class frmYangDoCancel
    Friend LogR As LoginRecord = New LoginRecord()
    Friend UserNO As String
    ''' <summary>
    ''' Becomes True only after a record has loaded; it gates the cancel button and the checkbox
    ''' warning.
    ''' </summary>
    Dim FormLoadChk As Boolean = False
    Dim tdmR As DrugManagementRecord
    '<=== Sub Create~Close ===>
    Public Sub New()

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        Call SelectAllnCursor(Me)
    End Sub

    Private Sub frmDrugBuyCancel_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        MyBase.Dispose()
    End Sub

    Private Sub frmDrugBuyCancel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This local shadows the field; it is copied to Me.tdmR only once a row has been found.
        Dim tdmR As DrugManagementRecord = New DrugManagementRecord()
        Dim sqlstr As String
        Dim dt As DataTable

        ' With a blank UserNO nothing loads, FormLoadChk stays False, and cancelling reports that
        ' there is no data.
        If Trim(Me.UserNO) <> "" Then

            ' Takes 5 characters from position 15; Val drops leading zeros, so "00012" becomes 12.
            txtUserSeq.Text = Val(Mid(Get_UserNo("TNT", LogR.Saup), 15, 5))

            sqlstr = "SELECT * FROM drugmanagement " + vbNewLine +
                " WHERE dm_saup = '" + modDrugManagement.SqlStr(LogR.Saup) + "' " + vbNewLine +
                " AND dm_userno = '" + modDrugManagement.SqlStr(Me.UserNO) + "' "

            dt = My_SELECT(Connection, sqlstr, WSREC.DBDir)

            If dt.Rows.Count = 0 Then
                dt = Nothing
                Msg("데이터가 존재하지 않습니다.", MessageBoxButtons.OK, 1, "")
                Exit Sub
            End If

            dmReadFromDT(dt.Rows(0), tdmR)

            ' Splits 14 digits into a 4-2-2 2:2:2 layout.
            txtOutDate.Text = Format(Val(tdmR.InDate), "0000-00-00 00:00:00")
            txtYmd.Text = Format(Val(tdmR.Ymd), "0000-00-00")
            txtName.Text = tdmR.Name
            txtDamdangUserNo.Text = tdmR.UserNo

            txtYangDoGubun.Text = YangDoText(tdmR.Transfer)

            ' This runs while FormLoadChk is still False, so the colour changes but no warning
            ' appears.
            If tdmR.Send = "0" Then
                chkSendNims.Checked = True
            End If

            Me.tdmR = tdmR
            Me.FormLoadChk = True
        End If

    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub


    Private Sub chkSendNims_CheckedChanged(sender As Object, e As EventArgs) Handles chkSendNims.CheckedChanged
        If chkSendNims.Checked Then
            If Me.FormLoadChk Then
                Msg("이 항목을 체크할 경우 Nims홈페이지에 데이터를 전송하지않습니다." + vbNewLine +
                    "홈페이지 데이터가 달라질 수 있습니다.", MessageBoxButtons.OK, 1, "")
            End If

            Me.BackColor = Color.FromArgb(255, 200, 200)
        Else
            Me.BackColor = Color.FromArgb(225, 235, 245)
        End If
    End Sub

    Private Sub btnCancelBogo_Click(sender As Object, e As EventArgs) Handles btnCancelBogo.Click
        If Not Me.FormLoadChk Then
            Msg("데이터가 존재하지 않습니다.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        If Msg("취소하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then Exit Sub

        Dim tdm As DrugManagementRecord = tdmR

        With tdm

            .Bigo = Replace(txtBigo.Text, "'", "`")

            If Trim(.Bigo) = "" Then
                Msg("취소사유를 입력해주세요.", MessageBoxButtons.OK, 1, "")
                txtBigo.Focus()
                Exit Sub
            End If

            ' Links the cancellation to the original number and replaces it with one built from
            ' the sequence box.
            .RefUserNo = .UserNo
            .UserNo = Check_UserNo(Trim(txtUserSeq.Text), "TNT", LogR.Saup)
            .BogoCode = "1"

            .InDate = Format(Now, "yyyyMMddHHmmss")
            ' Checked means "0", which skips the XML step; unchecked means "1", and a failed
            ' MakeBogoXml exits before anything is saved.
            .Send = IIf(chkSendNims.Checked = True, "0", "1")

            If .Send = "1" Then
                If Not MakeBogoXml(LogR.NimsKey, LogR.NimsEncKey, tdm, Me.Bounds, True) Then Exit Sub
            End If

            DrugMSave(tdm)

            Msg("취소되었습니다.", MessageBoxButtons.OK, 1, "")

            Me.Close()

        End With
    End Sub


End Class
