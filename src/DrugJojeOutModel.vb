''' <summary>
''' Copies one row's djo_ columns into fields from a DataRow whose table may lack some of them.
''' Absent columns leave numeric fields at zero and text fields empty.
''' </summary>
Public Structure DrugJojeOutModel
    Public auto As Long
    Public djlauto As Long
    Public chauto As Long
    Public ilto As Double
    Public haesu As Integer
    Public chongto As Integer
    Public chk As String
    Public etc1 As String
    Public etc2 As String
    Public etc3 As String
    Public etc4 As String
    Public etc5 As String

    Public Sub New(dRc As DataRow)

        ' The lambda returns Nothing for a missing column, so one constructor serves queries that
        ' select only some djo_ columns.
        Dim SafeReturn = Function(colNm)
                             If dRc.Table.Columns.Contains(colNm) Then
                                 Return dRc(colNm)
                             Else
                                 Return Nothing
                             End If
                         End Function

        auto = SafeReturn("djo_auto")
        djlauto = SafeReturn("djo_djlauto")
        chauto = SafeReturn("djo_chauto")
        ilto = SafeReturn("djo_ilto")
        haesu = SafeReturn("djo_haesu")
        chongto = SafeReturn("djo_chongto")
        ' Appending "" turns Nothing or DBNull into an empty string before Trim, so text fields
        ' never hold Nothing.
        chk = Trim(SafeReturn("djo_chk") & "")
        etc1 = Trim(SafeReturn("djo_etc1") & "")
        etc2 = Trim(SafeReturn("djo_etc2") & "")
        etc3 = Trim(SafeReturn("djo_etc3") & "")
        etc4 = Trim(SafeReturn("djo_etc4") & "")
        etc5 = Trim(SafeReturn("djo_etc5") & "")
    End Sub
End Structure
