' Designer part of the main form that disposes its component container and declares state for
' login details, two decimal totals, two images, a string dictionary and three strings.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmJoje_Main
    Inherits DevComponents.DotNetBar.OfficeForm

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on explicit disposal, not during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Being in Finally, base disposal runs even if releasing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '필수 Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend LogR As modStructure.LoginRecord
    Dim TotalUseAmount As Decimal      '총사용량
    Dim TotalDCAmount As Decimal          '총감량
    Dim TrueImg As System.Drawing.Image
    Dim FalseImg As System.Drawing.Image
    Dim DicStorage As Dictionary(Of String, String)
    Dim Symd, Eymd As String
    Dim Chk As String

End Class
