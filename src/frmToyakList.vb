' Declares part of a DevComponents OfficeForm: event-bound control fields, plain fields for images
' and flags, and a Dispose override. Dispose frees the designer's component container first, then
' always hands off to the base form's Dispose.
Imports DevComponents.Editors
Imports DevComponents.Editors.DateTimeAdv
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread
Imports DevComponents.Schedule.Model

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmToyakList
    Inherits DevComponents.DotNetBar.OfficeForm

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is released only on an explicit dispose; when disposing is False or no
            ' container exists, this step is skipped.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally, so the base form still cleans up even if disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls' events.
    ''' </summary>
    Friend WithEvents btnStockIoInfo_ft As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents sprList_Sheet2 As FarPoint.Win.Spread.SheetView
    Friend WithEvents cmbSort As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX4 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX3 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents btnHomePage As DevComponents.DotNetBar.ButtonX

    Friend LogR As modStructure.LoginRecord

    Dim FormLoadchk As Boolean

    Dim BogoCancelImg As Image
    Dim BogoOkImg As Image
    Dim CheckTrueImg As Image
    Dim CheckFalseImg As Image

    Dim Searching As Boolean
    Dim SearchCancel As Boolean

End Class
