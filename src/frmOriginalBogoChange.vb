' Edits the quantity of a report that was already filed. Load copies the date, code, name and
' quantity of the first product in tdmR into the controls, so tdmR and LogR must be set before the
' form is shown. The click handler checks the input, rewrites tdmR as a change report and sends it
' through MakeBogoXml. The record is saved and the form closed only when sending succeeds.
Imports DevComponents.DotNetBar

Public Class frmOriginalBogoChange
    Friend LogR As LoginRecord

    Friend tdmR As DrugManagementRecord

    Private Sub frmOriginalBogoChange_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        MyBase.Dispose()
    End Sub

    Private Sub frmOriginalBogoChange_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '기존 입력된 정보입력
        With tdmR.ListDpR(0)

            ' Ymd is held as eight digits, so "20170424" masks to "2017-04-24". The picker keeps
            ' its default unless the result is a real date.
            If IsDate(Format(Val(tdmR.Ymd), "0000-00-00")) = True Then
                dtiYmd.Value = Format(Val(tdmR.Ymd), "0000-00-00")
            End If

            txtCode.Text = Trim(.Code)
            txtMyung.Text = Trim(.Myung)
            txtOriginalSu.Text = Trim(.NSu)
            ' Takes five characters from position 15 of the next PCM user number. Val then drops
            ' their leading zeros.
            txtUserSeq.Text = Val(Mid(Get_UserNo("PCM", LogR.Saup), 15, 5))
        End With

    End Sub

    Private Sub btnBogoChange_Click(sender As Object, e As EventArgs) Handles btnBogoChange.Click
        With tdmR
            ' The first product is kept here because ListDpR is replaced later. It is then reused
            ' with the new quantity.
            Dim dpR As DrugProductRecord = .ListDpR(0)

            If Trim(txtBigo.Text) = "" Then
                Msg("변경사유를 입력해주세요.", MessageBoxButtons.OK, 1, "")

                Exit Sub
            End If

            If IsNumeric(txtNSu.Text) = False Then
                Msg("변경수량을 확인해주세요.", MessageBoxButtons.OK, 1, "")

                Exit Sub
            End If

            .Ymd = Format(dtiYmd.Value, "yyyyMMdd")
            ' The old number becomes the reference before a new one is assigned.
            .RefUserNo = .UserNo

            .UserNo = Check_UserNo(Trim(txtUserSeq.Text), "PCM", LogR.Saup)
            .BogoCode = "2"
            .BogoState = "0"
            .Bigo = Trim(txtBigo.Text)

            If .Bigo = "" Then
                Msg("변경사유를 입력해주세요.", MessageBoxButtons.OK, 1, "")

                Exit Sub
            End If

            .InDate = Format(Now, "yyyyMMddHHmmss")
            .ListDpR = New List(Of DrugProductRecord)

            dpR.NSu = Val(txtNSu.Text)
            dpR.UserNo = .UserNo
            ' Builds the line number from the first 19 characters of the user number plus "001".
            ' This matches the report's single product line.
            dpR.UserLineNo = Mid(dpR.UserNo, 1, 19) & Format(1, "000")
            .ListDpR.Add(dpR)

            If MakeBogoXml(LogR.NimsKey, LogR.NimsEncKey, tdmR, Me.Bounds, True) = True Then
                DrugMSave(tdmR) '저장 24/04/2017
                Msg("변경이 완료되었습니다", MessageBoxButtons.OK, 1, "")
                Close()
            Else
                ' The next try refers to the original report again, not to this failed one.
                .UserNo = .RefUserNo
            End If
        End With
    End Sub

    Private Sub txtNSu_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNSu.KeyPress
        ' A dot passes so decimals can be typed. Text like "1.2.3" can still get through, which is
        ' why the click handler checks IsNumeric.
        If Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = Convert.ToChar(Keys.Back) Or e.KeyChar = Convert.ToChar(".")) Then
            e.Handled = True

        End If
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Close()
    End Sub

    Private Sub frmOriginalBogoChange_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        txtNSu.Focus()
    End Sub

    Private Sub txtNSu_KeyDown(sender As Object, e As KeyEventArgs) Handles txtNSu.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtBigo.Focus()

            Exit Sub
        End If
    End Sub
End Class
