<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmStorageBogo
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

    Friend WithEvents pnlTop As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnOK As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnClear As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtUserSeq As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkSendNims As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents txtMPhone As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtBogoYmd As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DateInput As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents txtName As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtTel As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtBogoName As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmbOutStorage As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents sprStorage As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprStorage_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmbOpStorage As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents sprList As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprList_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ProductPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtBarcode As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtPrdUSu As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtUSu As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblProductCode As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblPrdNDanwi As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblValidity As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblPrdUDanwi As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblNDanwi As DevComponents.DotNetBar.LabelX
    Friend WithEvents OutQuantityLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtNSu As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtPrdNSu As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtIlNo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents lblilno As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblUDanwi As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX23 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtProductCode As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtJejoNo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtSpecial As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtProductMyung As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents lblJejono As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtValidity As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx3 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtMyung As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CountLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents btnReplace As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnListDel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnListAdd As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtBigo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents lblBigo As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX29 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx

    Friend LogR As LoginRecord
    Friend BogoCode As String
    Friend RefUserNo As String
End Class
