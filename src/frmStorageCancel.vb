' Shows one stored drug-management record, found by site and user number, and files a cancellation
' report for it. Load fills the read-only fields, keeps the record in tdmR and sets FormLoadChk.
' The cancel button requires that flag and a reason, rewrites the record's report fields, and
' saves it. When the send box is unchecked, it saves only after MakeBogoXml succeeds.
Option Strict Off
Option Explicit On


Imports DevComponents.DotNetBar
Imports Microsoft.VisualBasic.FileIO
Imports VB = Microsoft.VisualBasic



Public Class frmStorageCancel

    Friend LogR As LoginRecord = New LoginRecord
    Friend UserNO As String
    ''' <summary>
    ''' True only once a record has been found and shown. It blocks cancelling when no record was
    ''' found, and keeps the checkbox warning quiet while load sets the box.
    ''' </summary>
    Dim FormLoadChk As Boolean = False

    Dim tdmR As DrugManagementRecord
    Public Sub New()
        MyBase.New()

        '이 호출은 Windows Form 디자이너에 필요합니다.
        InitializeComponent()

        Call SelectAllnCursor(Me)


        '' Form 개체를 초기화 과정에서 InitializeComponent() 호출 뒤에 추가하시면 됩니다.
    End Sub


    Private Sub frmDrugBuyCancel_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub

    Private Sub frmDrugBuyCancel_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim dmR As New DrugManagementRecord
        Dim SQL As String
        If Trim(UserNO) <> "" Then
            ' Takes five characters from position 15 of the returned value; Val drops leading
            ' zeros.
            txtUserSeq.Text = Val(Mid(Get_UserNo("SMM", LogR.Saup), 15, 5))

            SQL = "SELECT * FROM drugmanagement " & vbCrLf
            ' Backslashes are doubled before quotes, so the backslashes added for escaping are not
            ' doubled again.
            SQL = SQL & " WHERE dm_saup = '" & Replace(Replace(LogR.Saup, "\", "\\"), "'", "''") & "' " & vbCrLf
            SQL = SQL & " AND dm_userno = '" & Replace(Replace(UserNO, "\", "\\"), "'", "''") & "' "

            Dim RsTmp As DataTable
            RsTmp = My_SELECT(Connection, SQL, WSREC.DBDir)

            ' With no row, FormLoadChk stays False, so the cancel button refuses to act.
            If RsTmp.Rows.Count = 0 Then
                RsTmp = Nothing
                Msg("데이터가 존재하지 않습니다.", MessageBoxButtons.OK, 1, "")
                Exit Sub
            End If

            Call dmReadFromDT(RsTmp.Rows(0), dmR)


            ' A 14-digit value fills the mask as date, space and time separated by dashes and
            ' colons.
            txtOutDate.Text = Format(Val(dmR.InDate), "0000-00-00 00:00:00")

            txtYmd.Text = Format(Val(dmR.Ymd), "0000-00-00")
            txtName.Text = dmR.Name
            txtDamdangUserNo.Text = dmR.UserNo
            txtOpStorage.Text = modDrugManagement.TextSet_StorageByOPENAPI(LogR.NimsKey, LogR.DrugNo, dmR.OpStorage)

            ' Setting the box here raises CheckedChanged, which tints the form but shows no
            ' warning because FormLoadChk is still False.
            If dmR.Send = "0" Then chkSendNims.Checked = True
            tdmR = dmR

            FormLoadChk = True

        End If

    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub


    Private Sub chkSendNims_CheckedChanged(sender As Object, e As EventArgs) Handles chkSendNims.CheckedChanged
        If chkSendNims.Checked Then
            If FormLoadChk Then Msg("이 항목을 체크할 경우 Nims홈페이지에 데이터를 전송하지않습니다." & vbCrLf & "홈페이지 데이터가 달라질 수 있습니다.", MessageBoxButtons.OK, 1, "")
            Me.BackColor = System.Drawing.Color.FromArgb(255, 200, 200)
        Else
            Me.BackColor = System.Drawing.Color.FromArgb(225, 235, 245)
        End If

    End Sub


    Private Sub btnCancelBogo_Click(sender As Object, e As EventArgs) Handles btnCancelBogo.Click

        '취소보고전송
        Dim dmR As DrugManagementRecord
        If Not FormLoadChk Then
            Msg("데이터가 존재하지 않습니다.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If
        If Msg("취소하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then Exit Sub

        dmR = tdmR


        dmR.Bigo = Replace(txtBigo.Text, "'", "`")

        If Trim(dmR.Bigo) = "" Then
            Msg("취소사유를 입력해주세요.", MessageBoxButtons.OK, 1, "")
            txtBigo.Focus()
            Exit Sub
        End If
        ' The previous user number is kept in RefUserNo before being replaced by the one resolved
        ' from the sequence box.
        dmR.RefUserNo = dmR.UserNo
        dmR.UserNo = Check_UserNo(Trim(txtUserSeq.Text), "SMM", LogR.Saup)
        dmR.BogoCode = "1"
        dmR.InDate = Format(Now, "yyyyMMddHHmmss")
        dmR.Send = CStr(IIf(chkSendNims.Checked, "0", "1"))
        ' OrElse skips the XML step when Send is "0" and saves directly. When Send is "1", it
        ' saves only if MakeBogoXml returns True; otherwise the form stays open.
        If dmR.Send <> "1" OrElse MakeBogoXml(LogR.NimsKey, LogR.NimsEncKey, dmR, Me.Bounds, True) = True Then

            DrugMSave(dmR)
            Msg("취소되었습니다.", MessageBoxButtons.OK, 1, "")
            Me.Close()
        End If


    End Sub

End Class
