' Opens the drug-management windows, hands each one the login record and, for some, reads the
' user's choice back through a ByRef argument or a return value once a modal dialog closes.
' ShowDialog blocks until the form closes, while Show returns at once. In most report loaders,
' BogoCode "99" opens a list window, "1" a cancel form, "2" a change form fed an existing record,
' and any other code a new report. Two lookups build MySQL text, pass values through SqlText and
' run it through My_SELECT on Connection and WSREC.DBDir.
Imports DrugManagementVB.modStructure
Imports DrugManagementVB.modDrugManagement
Imports DrugManagementVB.modCommon
Imports MySql.Data.MySqlClient


Public Class clsDrugManagement
    ''' <summary>
    ''' sCode is both the search key passed to firstSetting and the result. RECODE is cleared first,
    ''' and sCode then takes whatever RECODE holds, whether or not the dialog was shown. When
    ''' FormActing returns True, the method returns early and sCode keeps its value.
    ''' </summary>
    Friend Sub InjukSearch(Gubun As String, ByRef sCode As String, Optional subCode As String = "")
        Dim FormName As New frmInjukSearch
        If FormActing("frm인적사항조회", True) = True Then Exit Sub
        With FormName
            .RECODE = ""
            If .firstSetting("통합", sCode, subCode) = True Then
                .StartPosition = FormStartPosition.Manual
                .Location = New Point(135, 135)
                .ShowDialog()
            End If
            sCode = .RECODE
        End With
    End Sub
    ''' <summary>
    ''' The Using block disposes the form on every exit, including the early return when
    ''' GetListYsCodes finds nothing for yCode. The range is set to tomorrow through three months
    ''' after that before ListLoad runs, so the list matches the pickers when the dialog opens.
    ''' </summary>
    Friend Sub ToyakExpectedLoad(LogR As LoginRecord, yCode As String)
        Using FormName As New frmToyakExpected
        With FormName
            .LogR = LogR
            .txtYCode.Text = yCode
            .ListYsCode = GetListYsCodes(yCode)
            If .ListYsCode.Count = 0 Then Exit Sub
            Call WardComboset(.cmbWard)
            Call JinComboset(.cmbJinchal, Format(Now, "yyyyMMdd"))
            .dtpSymd.Value = Now.AddDays(1)
            .dtpEymd.Value = .dtpSymd.Value.AddMonths(3)
            ' WSREC.YakukYn leaves exactly one of the two options enabled, and that option is
            ' checked.
            If WSREC.YakukYn = True Then
                .optJy.Enabled = False : .optYakguk.Checked = True
            Else
                .optYakguk.Enabled = False : .optJy.Checked = True
            End If
            .ListLoad(.dtpSymd.Value, .dtpEymd.Value)
            .ShowDialog()
        End With
        End Using
    End Sub

    ''' <summary>
    ''' The dialog is modal, so tdmR is read only after the user closes it, and it replaces whatever
    ''' dmR held.
    ''' </summary>
    Friend Shared Sub MatchingCompanyLoad(LogR As LoginRecord, ByRef dmR As DrugManagementRecord)
        Dim FormName As New frmMatchingCompany
        FormName.LogR = LogR
        FormName.ShowDialog()
        dmR = FormName.tdmR
    End Sub

    Friend Shared Sub MatchingYsLoad(LogR As LoginRecord)
        Dim FormName As New frmMatchingYs
        FormName.LogR = LogR
        FormName.ShowDialog()
    End Sub

    ''' <summary>
    ''' The list is loaded from a new, empty DrugProductListRecord before the form is shown. dplR
    ''' receives tdplR after the dialog closes.
    ''' </summary>
    Friend Shared Sub StockLoad(LogR As LoginRecord, ByRef dplR As DrugProductListRecord)
        Dim FormName As New frmStock
        FormName.LogR = LogR
        FormName.ListLoad(New DrugProductListRecord)
        FormName.ShowDialog()
        dplR = FormName.tdplR
    End Sub
    ''' <summary>
    ''' buyValue is untyped because its use depends on the code: "1" passes it as UserNO and "2"
    ''' passes it to ChangeBogoSetting. Other codes ignore it, and the default "0" opens a new
    ''' report.
    ''' </summary>
    Friend Shared Sub BuyBogoLoad(LogR As LoginRecord, Optional BogoCode As String = "0", Optional buyValue As Object = Nothing)
        Select Case BogoCode
            Case "99" : Dim FormName As New frmBuy With {.LogR = LogR} : FormName.Show()
            Case "1"
                Dim FormName As New frmBuyCancel With {.LogR = LogR, .UserNO = buyValue} : FormName.ShowDialog()
            Case "2"
                Dim FormName As New frmBuyBogo With {.LogR = LogR} : FormName.ChangeBogoSetting(buyValue) : FormName.ShowDialog()
            Case Else
                Dim FormName As New frmBuyBogo With {.LogR = LogR} : FormName.NewBogoSetting("구입보고 (신규보고)") : FormName.ShowDialog()
        End Select
    End Sub
    ''' <summary>
    ''' Codes "99" and "1" fall to Case Else here and open the original report form. Only "2" uses
    ''' dmR.
    ''' </summary>
    Friend Shared Sub OrignalBogoLoad(LogR As LoginRecord, Optional BogoCode As String = "0", Optional dmR As DrugManagementRecord = Nothing)
        Select Case BogoCode
            Case "2"
                Dim FormName As New frmOriginalBogoChange With {.LogR = LogR, .tdmR = dmR} : FormName.ShowDialog()
            Case Else
                Dim FormName As New frmOriginalBogo With {.LogR = LogR} : FormName.ShowDialog()
        End Select
    End Sub
    Friend Shared Sub ToyakListLoad(LogR As LoginRecord)
        Dim FormName As New DrugProductForm With {.LogR = LogR} : FormName.Show()
    End Sub

    ''' <summary>
    ''' Unlike the other loaders, a new disposal report opens modeless, started with empty strings
    ''' and zero amounts. Both "1" and "2" read from dmR.
    ''' </summary>
    Friend Shared Sub DisposalBogoLoad(LogR As LoginRecord, Optional BogoCode As String = "0", Optional dmR As DrugManagementRecord = Nothing)
        Select Case BogoCode
            Case "99" : Dim FormName As New frmDisposal With {.LogR = LogR} : FormName.Show()
            Case "1"
                Dim FormName As New frmDisposalCancel With {.LogR = LogR, .UserNO = dmR.UserNo} : FormName.ShowDialog()
            Case "2"
                Dim FormName As New frmDisposalBogo With {.LogR = LogR} : FormName.ChangeBogoSetting(dmR) : FormName.ShowDialog()
            Case Else
                Dim FormName As New frmDisposalBogo With {.LogR = LogR} : FormName.NewBogoSetting("폐기보고 (신규보고)", "", "", "", "", "", "", 0, "", 0, "", "", 0, 0) : FormName.Show()
        End Select
    End Sub

    ''' <summary>
    ''' Opens a new disposal report prefilled with the caller's product details and marked Linked.
    ''' It waits for the modal dialog to close, then returns the form's LinkedMessage to the caller.
    ''' </summary>
    Friend Shared Function DisposalBogoLoad_Link(LogR As LoginRecord, Code As String, Myung As String, Jejono As String, ilno As String, Storage As String, Special As String, PrdUSu As Decimal, PrdUdanwi As String, PrdNSu As Decimal, PrdNdanwi As String, Validity As String, Optional NSu As Decimal = 0, Optional USu As Decimal = 0) As String

        Dim FormName As New frmDisposalBogo With {.LogR = LogR, .Linked = True}
        FormName.NewBogoSetting("폐기보고 (신규보고)", Code, Myung, Jejono, ilno, Storage, Special, PrdUSu, PrdUdanwi, PrdNSu, PrdNdanwi, Validity, NSu, USu)
        FormName.ShowDialog()

        Return FormName.LinkedMessage
    End Function

    ''' <summary>
    ''' Here every form except the "99" list opens modal.
    ''' </summary>
    Friend Shared Sub StorageBogoLoad(LogR As LoginRecord, Optional BogoCode As String = "0", Optional dmR As DrugManagementRecord = Nothing)
        Select Case BogoCode
            Case "99" : Dim FormName As New frmStorage With {.LogR = LogR} : FormName.Show()
            Case "1"
                Dim FormName As New frmStorageCancel With {.LogR = LogR, .UserNO = dmR.UserNo} : FormName.ShowDialog()
            Case "2"
                Dim FormName As New frmStorageBogo With {.LogR = LogR} : FormName.ChangeBogoSetting(dmR) : FormName.ShowDialog()
            Case Else
                Dim FormName As New frmStorageBogo With {.LogR = LogR} : FormName.NewBogoSetting() : FormName.ShowDialog()
        End Select
    End Sub


    ''' <summary>
    ''' UseYangDo picks the direction. True uses frmYangDoBogo and list code "TNT", and False uses
    ''' frmYangSuBogo and "TNI". Both paths share frmYangDoCancel and tell it apart only by the
    ''' title text set before it opens.
    ''' </summary>
    Friend Shared Sub YangDoBogoLoad(LogR As LoginRecord, UseYangDo As Boolean, Optional BogoCode As String = "0", Optional dmR As DrugManagementRecord = Nothing)
        If UseYangDo = True Then
            Select Case BogoCode
                Case "99" : Dim FormName As New frmYangDo With {.LogR = LogR, .GubunCode = "TNT"} : FormName.Show()
                Case "1"
                    Dim FormName As New frmYangDoCancel With {.LogR = LogR} : FormName.Text = "양도보고 (취소보고)" : FormName.UserNO = dmR.UserNo : FormName.ShowDialog()
                Case "2"
                    Dim FormName As New frmYangDoBogo With {.LogR = LogR} : FormName.ChangeBogoSetting(dmR) : FormName.ShowDialog()
                Case Else
                    Dim FormName As New frmYangDoBogo With {.LogR = LogR} : FormName.NewBogoSetting() : FormName.ShowDialog()
            End Select
        Else
            Select Case BogoCode
                Case "99" : Dim FormName As New frmYangDo With {.LogR = LogR, .GubunCode = "TNI"} : FormName.Show()
                Case "1"
                    Dim FormName As New frmYangDoCancel With {.LogR = LogR} : FormName.Text = "양수보고 (취소보고)" : FormName.UserNO = dmR.UserNo : FormName.ShowDialog()
                Case "2"
                    Dim FormName As New frmYangSuBogo With {.LogR = LogR} : FormName.ChangeBogoSetting(dmR) : FormName.ShowDialog()
                Case Else
                    Dim FormName As New frmYangSuBogo With {.LogR = LogR} : FormName.NewBogoSetting() : FormName.ShowDialog()
            End Select
        End If
    End Sub

    Friend Shared Sub DsAmountForm(LogR As LoginRecord)
        Dim FormName As New frmToyakDsamount
        FormName.LogR = LogR
        FormName.Show()
    End Sub

    ''' <summary>
    ''' Returns True unless the check window is actually shown. If ListLoad returns False, the
    ''' dialog is skipped and the default stands. Otherwise the result is ReturnBool after the
    ''' dialog closes.
    ''' </summary>
    Friend Shared Function ToyakCheck(LogR As LoginRecord, Gubun As String) As Boolean
        Dim rtnYn As Boolean = True

        Using FormName As New frmToyakCheck
            With FormName
                .LogR = LogR
                .Gubun = Gubun
                If .ListLoad() = True Then
                    .ShowDialog()
                    rtnYn = .ReturnBool
                End If
            End With
        End Using

        Return rtnYn
    End Function

    Friend Shared Sub JojeListLoad(LogR As LoginRecord)
        Dim FormName As New frmJoje_List
        FormName.LogR = LogR
        FormName.Show()
    End Sub

    Friend Shared Sub ReportDtlLoad(LogR As modStructure.LoginRecord, Se As String)
        Dim FormName As New frmReportDtl
        FormName.LogR = LogR
        FormName.CategoryCode = Se
        FormName.Show()
    End Sub

    ''' <summary>
    ''' Appending "" turns Nothing into an empty string before EscapeString escapes quotes and
    ''' backslashes. Each caller below places the result inside a single-quoted literal.
    ''' </summary>
    Private Shared Function SqlText(value As String) As String
        Return MySqlHelper.EscapeString(value & "")
    End Function

    ''' <summary>
    ''' Writes the stored expiry of one lot, matched by code, jejono and ilno, to ED, taking the
    ''' first row if several match. It returns True only when Ymd sorts after ED as a string, so
    ''' both need the same fixed-width digit format. An equal value gives False, and no match gives
    ''' False and leaves ED unchanged.
    ''' </summary>
    Friend Shared Function EDchk(Code As String, JejoNo As String, ilNo As String, ByRef ED As String, Ymd As String) As Boolean
        Dim Sql As String = ""
        Dim dT As DataTable

        Sql = String.Format(" SELECT dp_validity FROM drugproduct WHERE dp_code = '{0}' and dp_jejono = '{1}' AND dp_ilno = '{2}' ", SqlText(Code), SqlText(JejoNo), SqlText(ilNo))
        dT = My_SELECT(Connection, Sql, WSREC.DBDir)
        If dT.Rows.Count <> 0 Then
            ED = dT.Rows(0).Item("dp_validity")
            If Ymd > ED Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Maps ysCode to the yCode valid at Ymd, then to its product codes. For one Saup it sums the
    ''' stock quantity per storage, code, jejono and ilno, skipping rows whose dpl_dc is '1'.
    ''' </summary>
    Friend Shared Function EDchkBatch(ysCode As String, Ymd As String, Saup As String, Optional JejoNo As String = "", Optional ilNo As String = "", Optional Validity As String = "") As DrugProductRecord
        Dim Sql As String = ""
        Dim PrdCodes As String
        Dim dT As DataTable
        Dim retPr As New DrugProductRecord

        Dim yCode As String = yCodeSeek(ysCode, Ymd, "")
        PrdCodes = Get_PrdCodes(yCode, "")

        Sql = String.Format(" SELECT dpl_code, dpl_jejono, dpl_ilno, dpl_ycode, 
             dpl_myung, dpl_validity, 
             SUM(ROUND(dpl_inamount, 4)) suminamount
             FROM drugproductlist
             WHERE dpl_saup = '{0}' ", SqlText(Saup))

        ' ilNo filters only together with JejoNo. An ilNo given alone is ignored.
        If ilNo <> "" And JejoNo <> "" Then
            Sql += String.Format(" AND dpl_ilno = '{0}' AND dpl_jejono = '{1}' ", SqlText(ilNo), SqlText(JejoNo))
        ElseIf ilNo = "" And JejoNo <> "" Then
            Sql += String.Format(" AND dpl_jejono = '{0}' ", SqlText(JejoNo))
        End If
        If Validity <> "" Then
            Sql += String.Format(" AND dpl_validity = '{0}' ", SqlText(Validity))
        End If
        'complete 2016-06-09 selectone을 통한 상태값(dpl_ds)때문에 해약(46)과 폐기(143)보고까지 처리된
        '상태에서는 쿼리가 검색되지 않음으로 해약과 폐기보고가 처리될려면 상태값을 수정해주어
        'dpl_dc <> 1 과 같이 변경하여야 함
        Sql += String.Format(" AND dpl_code IN ({0}) 
             AND dpl_dc <> '1' 
             GROUP BY dpl_storage, dpl_code, BINARY(dpl_jejono), BINARY(dpl_ilno)
             ORDER BY dpl_storage, dpl_code, BINARY(dpl_jejono), BINARY(dpl_ilno) ", PrdCodes)

        ' BINARY in the grouping compares jejono and ilno byte by byte, so lots that differ only
        ' in letter case form separate groups.
        dT = My_SELECT(Connection, Sql, WSREC.DBDir)

        If dT.Rows.Count <> 0 Then
            ' Only groups with a positive rounded sum count. Each one overwrites retPr, so the
            ' result describes the last such group visited. If none qualifies, an empty
            ' DrugProductRecord comes back.
            For Each dRc In dT.Select("suminamount > 0")
                retPr.Code = Trim(dRc("dpl_code") & "")
                retPr.JejoNo = Trim(dRc("dpl_jejono") & "")
                retPr.ilNo = Trim(dRc("dpl_ilno") & "")
                retPr.yCode = Trim(dRc("dpl_ycode") & "")
                retPr.Myung = Trim(dRc("dpl_myung") & "")
                retPr.Validity = Trim(dRc("dpl_validity") & "")
            Next
        End If
        Return retPr
    End Function

End Class
