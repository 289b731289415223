' Turns one barcode or RFID scan into a drug product record for whoever opened this form. When
' Enter is pressed, the scanned text is parsed, the product code is looked up through
' Get_Productinfo_kd with the login's NimsKey, and the lookup's master data is merged with the
' scan's JejoNo, ilNo and Validity into ScannedProduct. A scan that yields no product code shows a
' failure message and clears ScannedProduct.
Imports System.Data.OleDb
Imports System.Environment
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread.Model
Imports FarPoint.Win.Spread
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports System.Windows.Forms
Imports System.Security.Cryptography

Public Class frmBarCode
    Friend ScannedProduct As DrugProductRecord
    Friend LogR As LoginRecord
    Private WithEvents BarcodeTimer As New Timer
    Friend Searching As Boolean = False

    Private Sub txtBarcode_KeyDown(sender As Object, e As KeyEventArgs) Handles txtBarcode.KeyDown
        Dim strBarcode As String = Trim(txtBarcode.Text)
        txtBarcode.ImeMode = ImeMode.Alpha
        If e.KeyCode = Keys.Enter Then
            Dim udpR As New DrugProductRecord

            If BarCode_RFID_Reader(strBarcode, udpR) = True Then '바코드 체크
                ' A six-character expiry such as 251231 gets the century prefix and becomes
                ' 20251231.
                If Len(udpR.Validity) = 6 Then udpR.Validity = "20" & udpR.Validity

                Dim dt As DataTable = Get_Productinfo_kd(LogR.NimsKey, "1", "", "", udpR.Code, "")
                If dt IsNot Nothing Then
                    Dim [oR] As New OpenAPIRecord
                    Dim tdpR As New DrugProductRecord

                    ' Only the first returned row is read: master fields come from it, while
                    ' JejoNo, ilNo, Validity and the raw Barcode come from the scan.
                    OpenAPIRead(dt.Rows(0), [oR], "productinfo_kd")
                    tdpR.Code = [oR].Code
                    tdpR.Myung = [oR].Myung
                    tdpR.DrugGubun = [oR].DrugGubun
                    tdpR.Special = [oR].Special
                    tdpR.PrdUSu = [oR].PrdUSu
                    tdpR.PrdUDanwi = [oR].PrdUDanwi
                    tdpR.PrdNSu = [oR].PrdNSu
                    tdpR.PrdNDanwi = [oR].PrdNDanwi
                    tdpR.RegYmd = [oR].RegYmd
                    tdpR.UpdYmd = [oR].UpdYmd
                    tdpR.JejoNo = udpR.JejoNo
                    tdpR.ilNo = udpR.ilNo
                    tdpR.Validity = udpR.Validity
                    tdpR.Barcode = strBarcode

                    Me.ScannedProduct = tdpR
                End If
            End If
            If Trim(Me.ScannedProduct.Code) = "" Then
                Msg("검증 실패하였습니다." & vbCrLf & "Barcode/RFID 정보가 틀리거나 보고 대상 마약류의약품이 아닙니다.", MessageBoxButtons.OK, 1, "")
                Me.ScannedProduct = Nothing
            End If

            ' The form closes on every Enter, whether or not the scan succeeded.
            Me.Close()
        End If
    End Sub

    Private Sub frmBarCode_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub

End Class
