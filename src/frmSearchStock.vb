' Designer-side part of the stock search form: it declares a print button, a show-all checkbox and
' a login record field, and overrides Dispose so that the designer's component container is
' released before the base form's own cleanup.
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.Model
Imports System.Drawing.Printing


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSearchStock
    Inherits DevComponents.DotNetBar.OfficeForm

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is disposed only on an explicit Dispose call (disposing True), and
            ' only when it was created; the Finally still runs the base Dispose if this step
            ' throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnPrint_landScape As DevComponents.DotNetBar.ButtonX
    Friend WithEvents chkShowAll As DevComponents.DotNetBar.Controls.CheckBoxX

    Friend LogR As modStructure.LoginRecord

End Class
