' Manages the grid of drug product lines on this form. LineADD runs each DrugProductRecord through
' OmmissionCheck and writes each record that passes either into a new row or over the active row,
' keeping the record itself in column 0's Tag. Clicking a row, or deleting one, reads that Tag
' back and fills the edit fields through OutStorageInfoSetting, then puts the 1-based row number
' in the replace button's caption. The Delete key is routed to the delete button, and the two
' remaining handlers clear the form or recolour it.
Imports DevComponents.DotNetBar
Imports FarPoint.Win.Spread

Partial Public Class frmStorageBogo
    Inherits DevComponents.DotNetBar.OfficeForm


    ''' <summary>
    ''' Returns True if at least one record passed validation and was written, and False for a
    ''' Nothing array or when every record is rejected. With AddLine False, each passing record
    ''' overwrites the same active row, so the last one that passes is what remains.
    ''' </summary>
    Private Function LineADD(ByVal AddLine As Boolean, ByVal ParamArray dpRArr() As DrugProductRecord) As Boolean
        If dpRArr Is Nothing Then Return False

        Dim OmmissionCheckChk As Boolean = False

        ' Fetched once and reused for both storage columns of every row.
        Dim dicStorageSetting As Dictionary(Of String, String) = modDrugManagement.DicStorageSetting(Me.LogR)

        For Each dpR As DrugProductRecord In dpRArr
            If OmmissionCheck(dpR) = True Then
                OmmissionCheckChk = True
                Dim rowIndex As Integer


                With Me.sprList.Sheets(0)
                    If AddLine Then
                        ' The new row's index equals the old RowCount. For example, with 3 rows
                        ' the record goes to index 3 and RowCount becomes 4.
                        rowIndex = .RowCount
                        .RowCount += 1
                    Else
                        rowIndex = .ActiveRowIndex
                    End If
                    modDrugManagement.ReplaceProductDanwi(dpR.Code, dpR.PrdUDanwi, dpR.PrdNDanwi, 0, 0)

                    ' Storing the whole record in the Tag lets the click and delete handlers
                    ' restore every edit field from it.
                    .Cells(rowIndex, 0).Tag = dpR
                    .Cells(rowIndex, 0).Value = dpR.Myung
                    .Cells(rowIndex, 1).Value = dpR.Code
                    .Cells(rowIndex, 2).Value = modDrugManagement.DicStorageText(dicStorageSetting, dpR.Storage)
                    .Cells(rowIndex, 3).Value = modDrugManagement.DicStorageText(dicStorageSetting, dpR.OpStorage)
                    .Cells(rowIndex, 4).Value = dpR.JejoNo
                    .Cells(rowIndex, 5).Value = dpR.ilNo
                    ' Quantity and unit are joined into one display string, so USu 2 with
                    ' PrdUDanwi "box" shows "2 box".
                    .Cells(rowIndex, 6).Value = dpR.USu & " " & dpR.PrdUDanwi
                    .Cells(rowIndex, 7).Value = dpR.NSu & " " & dpR.PrdNDanwi
                End With
            End If
        Next

        Return OmmissionCheckChk
    End Function

    ''' <summary>
    ''' Checks run in this order and stop at the first failure, showing a message and returning
    ''' False. Only the JejoNo and ilNo failures also move focus to the matching textbox.
    ''' </summary>
    Private Function OmmissionCheck(ByRef dpR As DrugProductRecord) As Boolean
        If Trim(dpR.Code) = "" Then
            Msg("제품코드를 입력해주세요.",, 1)
            Return False
        End If

        ' The Then branch is empty, so a record is rejected only when DrugLinkCheck returns False.
        If modDrugManagement.DrugLinkCheck(dpR.Code, dpR.yCode, 0) Then
        Else
            Msg("다음 제품은 전산코드가 매칭되지 않은 제품입니다." & vbCrLf & _
                "약수가코드 매칭을 확인해주세요." & vbCrLf & _
                "------" & vbCrLf & _
                "제품코드: " & dpR.Code & vbCrLf & _
                "제품명  : " & dpR.Myung,, 1)
            Return False
        End If

        If Trim(dpR.Myung) = "" Then
            Msg("제품명을 확인해주세요.",, 1)
            Return False
        End If

        If Trim(dpR.JejoNo) = "" Then
            Msg("제조번호는 필수입력 사항입니다.",, 1)
            Me.txtJejoNo.Focus()
            Return False
        End If


        ' A serial number is required only when Special equals this exact category string.
        If dpR.Special = "중점관리대상" Then
            If Trim(dpR.ilNo) = "" Then
                Msg("중점관리대상은 일련번호를 필수로 입력해야합니다.!!!",, 1)
                Me.txtIlNo.Focus()
                Return False
            End If
        End If

        ' A record is rejected only when both quantities are zero; one non-zero quantity is
        ' enough.
        If dpR.USu = 0 And dpR.NSu = 0 Then
            Msg("최소유통단위수량 또는 낱개단위수량을 확인해주세요.",, 1)
            Return False
        End If

        Return True
    End Function


    Private Sub sprList_CellClick(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprList.CellClick
        With Me.sprList.Sheets(0)
            If .RowCount = 0 Then
                Exit Sub
            End If

            ' If the Tag holds no DrugProductRecord, this empty record is shown instead, which
            ' blanks the fields.
            Dim dpR As New DrugProductRecord

            If TypeOf .Cells(e.Row, 0).Tag Is DrugProductRecord Then
                dpR = DirectCast(.Cells(e.Row, 0).Tag, DrugProductRecord)
            End If

            OutStorageInfoSetting(dpR)

            ' The caption shows the row number counted from 1, so clicking row index 0 gives "1…".
            Me.btnReplace.Text = e.Row + 1 & "번째 줄 수정"
            Me.btnReplace.Enabled = True
        End With
    End Sub

    Private Sub OutStorageInfoSetting(ByVal dpR As DrugProductRecord)

        Me.txtProductCode.Text = dpR.Code
        Me.txtProductMyung.Text = dpR.Myung
        Me.txtJejoNo.Text = dpR.JejoNo
        Me.txtIlNo.Text = dpR.ilNo
        Me.txtBarcode.Text = dpR.Barcode
        Me.txtSpecial.Text = dpR.Special
        Me.txtValidity.Text = dpR.Validity

        Me.txtPrdNSu.Text = dpR.PrdNSu
        Me.lblPrdNDanwi.Text = dpR.PrdNDanwi

        Me.txtPrdUSu.Text = dpR.PrdUSu
        Me.lblPrdUDanwi.Text = dpR.PrdUDanwi

        Me.lblNDanwi.Text = dpR.PrdNDanwi
        Me.lblUDanwi.Text = dpR.PrdUDanwi

        ' The storage combo is refilled on every call before its text is set to match dpR.Storage.
        modDrugManagement.Comboset_StorageByOPENAPI(Me.LogR.NimsKey, Me.cmbOutStorage, Me.LogR.DrugNo, False, False, "")
        Me.cmbOutStorage.Text = modDrugManagement.TextSet_StorageByOPENAPI(Me.LogR.NimsKey, Me.LogR.DrugNo, dpR.Storage)

        Me.txtUSu.Text = dpR.USu
        Me.txtNSu.Text = dpR.NSu
    End Sub


    Private Sub sprList_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles sprList.KeyDown
        If e.KeyCode = Keys.Delete Then
            Me.btnListDel.PerformClick()
        End If
    End Sub

    Private Sub btnListDel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnListDel.Click
        With Me.sprList.Sheets(0)
            If .RowCount = 0 Then
                Exit Sub
            End If

            ' After the removal, the handler reads ActiveRowIndex again and shows whichever row
            ' the sheet now marks as active.
            .RemoveRows(.ActiveRowIndex, 1)

            ' When the last row is removed, the fields are cleared and the caption returns to its
            ' plain text.
            If .RowCount = 0 Then
                Me.OutStorageInfoClear()
                Me.btnReplace.Text = "수정"
                Exit Sub
            End If
            Dim dpR As New DrugProductRecord

            If TypeOf .Cells(.ActiveRowIndex, 0).Tag Is DrugProductRecord Then
                dpR = DirectCast(.Cells(.ActiveRowIndex, 0).Tag, DrugProductRecord)
            End If

            OutStorageInfoSetting(dpR)

            Me.btnReplace.Text = .ActiveRowIndex + 1 & "번째 줄 수정"
        End With
    End Sub

    Private Sub cmbinStorage_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbOpStorage.SelectedIndexChanged
        ' The form is cleared only when FormLoadChk is True; otherwise the selection change does
        ' nothing.
        If Me.FormLoadChk Then
            Me.Clear()
        End If
    End Sub

    Private Sub chkSendNims_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSendNims.CheckedChanged
        If Me.chkSendNims.Checked Then
            ' The warning appears only when FormLoadChk is True, but the background colour changes
            ' either way.
            If Me.FormLoadChk Then Msg("이 항목을 체크할 경우 Nims홈페이지에 데이터를 전송하지않습니다." & vbCrLf & _
                                       "홈페이지 데이터가 달라질 수 있습니다.",, 1)
            Me.BackColor = Color.FromArgb(255, 200, 200)
        Else
            Me.BackColor = Color.FromArgb(225, 235, 245)
        End If
    End Sub
End Class
