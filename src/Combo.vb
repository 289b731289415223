' Fills a DotNetBar ComboBoxEx with a fixed list of identity-number types, each shown by its text
' while its two-digit code, "01" to "08", is the selected value.
Imports DrugManagementVB.modCommon
Imports DrugManagementVB.clsDB01
Imports System.Data.SqlClient


Public Class Combo
    Friend Shared Sub SetToyakYuhyung(cmb As DevComponents.DotNetBar.Controls.ComboBoxEx)
        Dim dict As New Dictionary(Of String, String) From {{"01", "주민번호"},
                                                            {"02", "외국인등록번호"},
                                                            {"03", "여권번호"},
                                                            {"04", "주한미군식별번호"},
                                                            {"05", "기타"},
                                                            {"06", "무명남"},
                                                            {"07", "무명녀"},
                                                            {"08", "복지.보호시설 등 입소번호"}}
        With cmb
            .DropDownWidth = 200
            .DisplayMember = "value"
            .ValueMember = "key"
            ' The BindingSource exposes each KeyValuePair, whose Key and Value properties are what
            ' the two member names above select.
            .DataSource = New BindingSource(dict, Nothing)
        End With
    End Sub

End Class
