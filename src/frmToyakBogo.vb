' Partial form class holding the designer's disposal logic and shared fields: a login record, a
' list of jyRecord, two strings, two images and a string-to-Decimal dictionary.
Imports System.ComponentModel
Imports FarPoint.Win.Spread.CellType
Imports DrugManagementVB.modStructure
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmToyakBogo
    Inherits DevComponents.DotNetBar.OfficeForm

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the components throws.
        Try
            ' Components are only released on an explicit dispose call, not during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend LogR As modStructure.LoginRecord

    Friend tListJyR As List(Of jyRecord)

    Friend tHospital As String
    Friend tYoyangKiho As String




    Private TrueImg As Image
    Private FalseImg As Image


    Private DicPrd As Dictionary(Of String, Decimal)

End Class
