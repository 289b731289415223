<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReportDtl
    Inherits DevComponents.DotNetBar.OfficeForm

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents optSearchGu0 As System.Windows.Forms.RadioButton
    Friend WithEvents optSearchGu1 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents dtpSymd As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents optYmdGu1 As System.Windows.Forms.RadioButton
    Friend WithEvents dtpEymd As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents optCancel2 As System.Windows.Forms.RadioButton
    Friend WithEvents optCancel1 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents optOk2 As System.Windows.Forms.RadioButton
    Friend WithEvents optOk1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlTop As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnExcel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents sprCnt As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprCnt_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents DetailSheet As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprDtl_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents optSearchGu2 As System.Windows.Forms.RadioButton
    Friend WithEvents sprDtl_Sheet2 As FarPoint.Win.Spread.SheetView
    Friend WithEvents txtChart As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents lblMyung As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtMyung As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents btnSearch As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnPrint As DevComponents.DotNetBar.ButtonX
    Friend WithEvents pnlSort As System.Windows.Forms.Panel
    Friend WithEvents rb명칭순 As System.Windows.Forms.RadioButton
    Friend WithEvents rb코드순 As System.Windows.Forms.RadioButton
    Friend WithEvents chkNoBogo As DevExpress.XtraEditors.CheckEdit

    Friend LogR As modStructure.LoginRecord
    Friend CategoryCode As String
    Dim StartDate As String
    Dim EndDate As String
    Dim DateKind As String
    Private ProductNameCache As Dictionary(Of String, String)

End Class
