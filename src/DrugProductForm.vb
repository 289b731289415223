' Designer-side half of a partial form class that declares the form's controls and cleans them up
' on disposal. It declares two FarPoint spread grids, each paired with a sheet view, and a top
' panel holding DotNetBar text boxes, two date inputs, two radio buttons, two combo boxes, search
' and exit buttons, and labels. It also holds a login record field that nothing in this file
' assigns. Dispose releases the designer component container before handing off to the DotNetBar
' base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class DrugProductForm
    Inherits DevComponents.DotNetBar.OfficeForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on an explicit Dispose call (disposing True)
            ' and only if the container was created; finalizer-driven calls skip this.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form always releases its own resources, even if
            ' disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each spread grid is declared beside the sheet view it displays, sprList2 with
    ''' sprList2_Sheet1 and sprList with sprList_Sheet1.
    ''' </summary>
    Friend WithEvents sprList2 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprList2_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents sprList As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprList_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents pnlTop As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtMyung As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtJejoNO As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtilno As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents optBogoYmd As System.Windows.Forms.RadioButton
    Friend WithEvents dtpSymd As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents dtpEymd As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents txtCode As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents optYmd As System.Windows.Forms.RadioButton
    Friend WithEvents txtBogoCompany As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents cmbBogoState As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents btnSearch As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmbBogoYuhyung As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents txtName As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtSuname As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtUserNo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX

    ''' <summary>
    ''' Declared without WithEvents, so it raises no handled events; Friend access lets code
    ''' elsewhere in the assembly set it.
    ''' </summary>
    Friend LogR As modStructure.LoginRecord

End Class
