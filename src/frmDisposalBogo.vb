' Designer-generated half of a partial form class that declares the form's button, text box,
' label, radio button, panel and FarPoint Spread grid controls, plus a few Friend and private
' state fields. Its only logic is Dispose, which releases the designer's component container
' before the base form disposes itself.
Imports FarPoint.Win

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDisposalBogo
    Inherits DevComponents.DotNetBar.OfficeForm

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the container throws.
        Try
            ' The container is released only on explicit disposal, and only if it was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnOffice As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtOfficeCode As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents btnOK As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnClear As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnSetting As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtStorage As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents sprList As FarPoint.Win.Spread.FpSpread
    ''' <summary>
    ''' This sheet view belongs to the sprList grid above.
    ''' </summary>
    Friend WithEvents sprList_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents btnDsAmount As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents optOut As System.Windows.Forms.RadioButton
    Friend WithEvents optNotOut As System.Windows.Forms.RadioButton
    Friend WithEvents PanelEx4 As DevComponents.DotNetBar.PanelEx

    Friend LogR As modStructure.LoginRecord

    Friend BogoCode As String
    Friend RefUserNo As String
    ''' <summary>
    ''' Declared with Dim, so unlike the Friend fields it is private to this class.
    ''' </summary>
    Dim FormLoadChk As Boolean


    Friend Linked As Boolean
    Friend LinkedMessage As String
End Class
