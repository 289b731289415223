' Validates a DrugManagementRecord, writes it as a namespaced XML report file under OutPath and
' passes the file name to UpLoad_AND_Result. MakeBogoXml drives this flow and calls HeaderXml and
' then LineXml, both of which emit each value as a CDATA element through WriterCDATA. When a check
' fails or the upload reports failure, the record's drugmanagementcheck rows still marked 'N' are
' removed. DrugManageCheck_Update instead sets dm_check to 'Y' or dm_dc to '1'. XmlRead is a
' separate helper that pulls element text out of an existing XML file. All SQL is built by
' concatenation, with record values passed through MySqlHelper.EscapeString.
Imports System.Text
Imports System.Xml
Imports MySql.Data.MySqlClient

Friend Module modXML


    ''' <summary>
    ''' Removes the rows for this record's saup, ymd and user number that still have dm_check 'N'
    ''' and dm_dc other than '1'. Rows already set to 'Y' or '1' are kept. MakeBogoXml calls this
    ''' when nothing was sent.
    ''' </summary>
    Private Sub DrugManageCheck_Delete(dmR As DrugManagementRecord)
        Dim sql As String = ""

        sql = " DELETE FROM drugmanagementcheck " & vbCrLf &
              " WHERE dm_saup = '" & MySqlHelper.EscapeString(dmR.Saup) & "' " & vbCrLf &
              " AND dm_ymd = '" & MySqlHelper.EscapeString(dmR.Ymd) & "' " & vbCrLf &
              " AND dm_dc <> '1' " & vbCrLf &
              " AND dm_check = 'N' " & vbCrLf &
              " AND dm_userno = '" & MySqlHelper.EscapeString(dmR.UserNo) & "' "

        My_EXECUTE(Connection, sql, WSREC.DBDir)

    End Sub
    ''' <summary>
    ''' UpdateGubun 0 sets dm_check to 'Y'. UpdateGubun 1 sets dm_dc to '1' and first copies
    ''' RefUserNo into dmR.UserNo, so the WHERE clause matches the referenced report's rows rather
    ''' than the record's own.
    ''' </summary>
    Friend Sub DrugManageCheck_Update(dmR As DrugManagementRecord, Optional UpdateGubun As Integer = 0)
        Dim sql As String = ""

        sql = " UPDATE drugmanagementcheck SET " & vbCrLf

        Select Case UpdateGubun
            Case 0
                sql &= " dm_check = 'Y' " & vbCrLf
            Case 1
                dmR.UserNo = dmR.RefUserNo
                sql &= " dm_dc = '1' " & vbCrLf
        End Select

        ' Unlike the delete, there is no ymd condition, so every open row of that saup and user
        ' number is changed. Because only open rows match, repeating the same update changes
        ' nothing the second time.
        sql &= " WHERE dm_saup = '" & MySqlHelper.EscapeString(dmR.Saup) & "' " & vbCrLf & " AND dm_userno = '" & MySqlHelper.EscapeString(dmR.UserNo) & "' " & vbCrLf & " AND dm_dc <> '1' " & vbCrLf & " AND dm_check = 'N' " & vbCrLf

        My_EXECUTE(Connection, sql, WSREC.DBDir)


    End Sub


    ''' <summary>
    ''' Streams forward through the file, skipping each node that is not an element named
    ''' ReadString. With OneLine it returns the first match's text only. Otherwise it collects each
    ''' match on its own line, leaving a trailing line break. No match gives an empty string.
    ''' </summary>
    Friend Function XmlRead(FilePath As String, ReadString As String, Optional OneLine As Boolean = True) As String
        Dim ReadItem As New StringBuilder

        Using xml = New XmlTextReader(FilePath)
            ' Whitespace-only nodes are dropped, so the loop visits only markup and text nodes.
            xml.WhitespaceHandling = WhitespaceHandling.None
            Do While Not xml.EOF
                If xml.NodeType <> XmlNodeType.Element OrElse xml.Name <> ReadString Then
                    xml.Read()
                Else
                    If OneLine Then

                        ReadItem.Append(xml.ReadElementString(ReadString))
                        Exit Do


                    Else

                        ' ReadElementString consumes the element and moves the reader past it,
                        ' which is why this branch does not call Read before the loop continues.
                        ReadItem.AppendLine(xml.ReadElementString(ReadString))


                    End If

                End If
            Loop
        End Using

        Return ReadItem.ToString

    End Function


    ''' <summary>
    ''' Writes one element whose whole content is a CDATA section, so characters such as &lt; and
    ''' &amp; stay as typed instead of being entity-escaped.
    ''' </summary>
    Friend Sub WriterCDATA(writer As XmlTextWriter, StartElement As String, WriteString As String)
        writer.WriteStartElement(StartElement)
        writer.WriteCData(WriteString)
        writer.WriteEndElement()
    End Sub

    ''' <summary>
    ''' A single-pass Do ... Loop While False lets any failed check Exit Do straight to the code
    ''' after the loop. blnSend becomes True only when the file was fully written and
    ''' UpLoad_AND_Result returned True. On False, the record's open check rows are deleted. An
    ''' exception while writing is rethrown after the partial file is removed, so that path skips
    ''' the delete.
    ''' </summary>
    Friend Function MakeBogoXml(NimsKey As String, EncKey As String, ByRef dmR As DrugManagementRecord, Rect As Rectangle, Optional ShowMsg As Boolean = True) As Boolean

        Dim blnSend As Boolean = False

        Do
            ' Ymd is compared as a string, which matches date order for eight-digit yyyyMMdd
            ' values; "20180430" < "20180501" is True and stops here.
            If dmR.Ymd < "20180501" Then
                Msg("취급일자가 2018년 5월 1일 보다 작습니다." & vbCrLf & "확인해주세요.", MessageBoxButtons.OK, 1, "")
                Exit Do
            End If


            ' Contact fields are required only for PCM and MCM, and the line checks further down
            ' run only for these two kinds as well.
            Select Case dmR.Gubun
                Case "PCM", "MCM"
                    If Trim(dmR.BogoName) = "" Then
                        Msg("보고자명이 누락되었습니다.", MessageBoxButtons.OK, 1, "")
                        Exit Do
                    ElseIf Trim(dmR.Name) = "" Then
                        Msg("담당자명이 누락되었습니다.", MessageBoxButtons.OK, 1, "")
                        Exit Do
                    ElseIf Trim(dmR.Tel) = "" Then
                        Msg("담당자 전화번호가 누락되었습니다.", MessageBoxButtons.OK, 1, "")
                        Exit Do
                    ElseIf Trim(dmR.HpTel) = "" Then
                        Msg("담당자 휴대폰번호가 누락되었습니다.", MessageBoxButtons.OK, 1, "")
                        Exit Do

                    End If

                    If dmR.Gubun = "MCM" Then
                        ' For identity types 01 and 02 the value must be exactly 13 characters
                        ' long. Other types skip the length test and go on to the ToyakSkCode
                        ' check.
                        If dmR.ToyakYuhyung = "01" And Len(dmR.ToyakYuhyungValue) <> 13 Then
                            Msg(dmR.ToyakSuName & "님의 주민번호가 올바르지 않습니다.", MessageBoxButtons.OK, 1, "")
                            Exit Do
                        ElseIf dmR.ToyakYuhyung = "02" And Len(dmR.ToyakYuhyungValue) <> 13 Then
                            Msg(dmR.ToyakSuName & "님의 외국인등록번호가 13자리 맞는지 확인하세요.", MessageBoxButtons.OK, 1, "")
                            Exit Do
                        ElseIf Trim(dmR.ToyakSkCode) = "" Then
                            Msg(dmR.ToyakSuName & "님의 질병분류기호가 누락되었습니다.", MessageBoxButtons.OK, 1, "")
                            Exit Do
                        End If
                    End If

                    ' A True result from UserNO_Exists ends the report. With BogoCode "1" only
                    ' RefUserNo is checked further and no line checks run, matching the fact that
                    ' no LINES are written for that code.
                    If UserNO_Exists(dmR.UserNo, False) Then Exit Do
                    If dmR.BogoCode = "1" Then
                        If UserNO_Exists(dmR.RefUserNo, True) Then Exit Do
                    Else
                        If dmR.ListDpR IsNot Nothing Then

                            ' Lines are checked in list order, and the first failure stops the
                            ' whole report. One of the two quantities may be zero, so NSu 0 with
                            ' USu 3 passes, but both zero is rejected.
                            For ix = 0 To dmR.ListDpR.Count - 1
                                Dim dpR As DrugProductRecord = dmR.ListDpR(ix)
                                If UserLineNO_Exists(dmR.UserNo, dpR.UserLineNo) Then
                                    Msg("사용자보고 라인식별번호가 중복되었습니다. 확인해주세요.", MessageBoxButtons.OK, 1, "")
                                    Exit Do
                                End If
                                If dpR.NSu < 0 Or dpR.USu < 0 Then
                                    Msg("최소유통단위수량 혹은 낱개단위수량의 값이 음수가 될 수 없습니다.", MessageBoxButtons.OK, 1, "")
                                    Exit Do
                                ElseIf dpR.NSu = 0 And dpR.USu = 0 Then
                                    Msg("최소유통단위수량와 낱개단위수량의 두 값이 모두 0은 불가능합니다.", MessageBoxButtons.OK, 1, "")
                                    Exit Do
                                End If

                                If Len(dpR.JejoNo) > 20 Or Len(dpR.ilNo) > 20 Then
                                    Msg("제조번호 혹은 일련번호는 20자리를 초과할 수 없습니다.", MessageBoxButtons.OK, 1, "")
                                    Exit Do
                                End If

                            Next

                        End If
                    End If

            End Select


            ' Prescriber and patient checks apply to MCM and PMM; an MCM report passes through
            ' both Select blocks.
            Select Case dmR.Gubun
                Case "MCM", "PMM"
                    Dim dvalU5 As Integer
                    If dmR.ToyakDoctor = "" Then
                        Msg("처방의명이 누락되었습니다. 확인하세요.", MessageBoxButtons.OK, 1, "")
                        Exit Do
                    End If
                    If dmR.ToyakMeonheo = "" Then
                        Msg("처방의면허번호가 누락되었습니다. 확인하세요.", MessageBoxButtons.OK, 1, "")
                        Exit Do
                    End If
                    ' The license number must be numeric with at most 6 characters: "123456"
                    ' passes and "1234567" is rejected. A Nothing value was already stopped above,
                    ' since Nothing compares equal to an empty string.
                    If IsNumeric(dmR.ToyakMeonheo) = False OrElse dmR.ToyakMeonheo?.Length >= 7 Then
                        Msg("처방의면허번호가 7자리 이상 또는 숫자가 아닌값으로 입력되었습니다. 확인해주세요.", MessageBoxButtons.OK, 1, "")
                        Exit Do
                    End If
                    If dmR.ToyakYoyangKiho?.Length <> 8 Then
                        Msg("조제투약처방요양기관번호는 8자리로 입력해야 합니다.", MessageBoxButtons.OK, 1, "")
                        Exit Do
                    End If
                    ' Takes the seventh character of the identity value as a digit. Val returns 0
                    ' for a missing or non-numeric character, and 0 fails both ranges below.
                    dvalU5 = Val(Mid(dmR.ToyakYuhyungValue, 7, 1))

                    ' Closure over dvalU5 that returns True when the digit lies in sVal..eVal
                    ' inclusive. Otherwise it shows a message naming the kind and range and
                    ' returns False.
                    Dim checkHashU5 = Function(kind As String, sVal As Integer, eVal As Integer) As Boolean
                                          Select Case dvalU5
                                              Case sVal To eVal
                                                  Return True
                                              Case Else
                                                  Msg(String.Format("{0}의 7번째 자릿값은 {1}~{2} 사이어야 합니다.", kind, sVal, eVal), MessageBoxButtons.OK, 1, "")
                                                  Return False
                                          End Select
                                      End Function

                    ' Type 01 accepts a seventh digit of 1 to 4 and type 02 a digit of 5 to 8, so
                    ' a seventh digit of 5 passes as 02 but fails as 01. Other types are not
                    ' checked here.
                    Select Case dmR.ToyakYuhyung
                        Case "01" '주민번호
                            If checkHashU5("주민번호", 1, 4) = False Then Exit Do
                        Case "02" '외국인등록번호
                            If checkHashU5("외국인등록번호", 5, 8) = False Then Exit Do
                    End Select

            End Select

            ' The name joins DrugNo, Gubun, a millisecond timestamp and BogoCode. For example,
            ' DrugNo "A1", Gubun "PCM" and BogoCode "0" give "A1PCM", then yyyyMMddHHmmss_fff,
            ' then "0.xml", so files created in different milliseconds get different names.
            Dim FileName As String = dmR.DrugNo & dmR.Gubun & Format(Now, "yyyyMMddHHmmss_fff") & dmR.BogoCode & ".xml"
            Dim FullPath As String = OutPath & "\" & FileName

            ' The writer is created before Try so the Catch can close its stream and delete the
            ' file it just created.
            Dim writer As New XmlTextWriter(FullPath, Encoding.UTF8)
            Try


            ' Set_dpR_RoundD adjusts each line in place before writing. This happens only when
            ' BogoCode is not "1", the same condition under which LineXml runs.
            If dmR.BogoCode <> "1" Then
                For i = 0 To dmR.ListDpR.Count - 1
                    Set_dpR_RoundD(dmR.ListDpR(i))
                Next
            End If

            writer.WriteStartDocument(False)
            writer.Formatting = Formatting.Indented
            writer.Indentation = 2

            ' The root element name comes from the report kind, so Gubun "PCM" becomes pcm_regist;
            ' it carries the default and xsi namespace declarations.
            writer.WriteStartElement(LCase(dmR.Gubun) & "_regist")
            writer.WriteAttributeString("xmlns", "https://www.nims.or.kr/schema/nims")
            writer.WriteAttributeString("xmlns", "xsi", Nothing, "http://www.w3.org/2001/XMLSchema-instance")

            writer.WriteStartElement("REPORT_SET")
            WriterCDATA(writer, "UID", NimsKey)
            WriterCDATA(writer, "SW_ID", WSREC.SW_ID)
            WriterCDATA(writer, "RND_RMK", dmR.SubulBigo)

            ' LINES is written inside HEADER after the header fields, which gives the nesting
            ' root, REPORT_SET, HEADER, LINES, LINE.
            writer.WriteStartElement("HEADER")
            HeaderXml(EncKey, writer, dmR)
            If dmR.BogoCode <> "1" Then
                LineXml(writer, dmR)
            End If
            writer.WriteEndElement() 'HEADER

            writer.WriteEndElement() 'REPORT_SET
            writer.WriteEndElement() 'bogo_regist

            writer.WriteEndDocument()
            writer.Close()
            Catch
                ' Closing the base stream releases the file handle so the half-written file can be
                ' deleted before the exception goes on to the caller.
                writer.BaseStream.Close()
                IO.File.Delete(FullPath)
                Throw
            End Try

            ' This is reached only after a complete file exists; UpLoad_AND_Result receives the
            ' bare file name, not FullPath.
            blnSend = UpLoad_AND_Result(NimsKey, Rect, FileName, ShowMsg)
        Loop While False

        If blnSend = False Then DrugManageCheck_Delete(dmR)

        Return blnSend

    End Function


    ''' <summary>
    ''' Writes one LINE per ListDpR entry, in list order, into the already open HEADER element.
    ''' ListDpR must not be Nothing here because Count is read directly.
    ''' </summary>
    Friend Sub LineXml(writer As XmlTextWriter, dmR As DrugManagementRecord)

        writer.WriteStartElement("LINES")
        For i = 0 To dmR.ListDpR.Count - 1
            Dim dpR As DrugProductRecord = dmR.ListDpR(i)

            writer.WriteStartElement("LINE")
            WriterCDATA(writer, "USR_RPT_ID_NO", dpR.UserNo)
            WriterCDATA(writer, "USR_RPT_LN_ID_NO", dpR.UserLineNo)
            WriterCDATA(writer, "STORGE_NO", dpR.Storage)
            WriterCDATA(writer, "MVMN_TY_CD", dpR.mtCode)
            WriterCDATA(writer, "PRDUCT_CD", dpR.Code)
            WriterCDATA(writer, "MNF_NO", dpR.JejoNo)
            WriterCDATA(writer, "MNF_SEQ", dpR.ilNo)

            Select Case dmR.Gubun
                ' MIN_DISTB_QY carries USu only for these kinds. MCM and PMM lines omit it and get
                ' the MDC_* dosing fields below instead.
                Case "PCM", "AAR", "SMM", "TNT", "TNI"
                    WriterCDATA(writer, "MIN_DISTB_QY", dpR.USu)
            End Select

            WriterCDATA(writer, "PRD_MIN_DISTB_UNIT", dpR.PrdUDanwi)
            WriterCDATA(writer, "PCE_QY", dpR.NSu)
            WriterCDATA(writer, "PRD_PCE_UNIT", dpR.PrdNDanwi)
            WriterCDATA(writer, "PRDUCT_NM", dpR.Myung)
            WriterCDATA(writer, "PRD_SGTIN", dpR.Barcode)
            WriterCDATA(writer, "PRD_MIN_DISTB_QY", dpR.PrdUSu)
            WriterCDATA(writer, "PRD_TOT_PCE_QY", dpR.PrdNSu)
            WriterCDATA(writer, "PRD_VALID_DE", dpR.Validity)

            Select Case dmR.Gubun
                Case "MCM", "PMM"
                    WriterCDATA(writer, "MDC_SUM_QY", dpR.TotalAct)
                    WriterCDATA(writer, "MDC_ONCE_QY", dpR.hToyak)
                    WriterCDATA(writer, "MDC_ADE_CNT", dpR.haesu)
                    WriterCDATA(writer, "MDC_TOT_DCNT", dpR.Chongto)
                    WriterCDATA(writer, "MDC_AFT_DSUSE_QY", dpR.DsAmount)
                    ' The unit for MDC_AFT_DSUSE_QY reuses the line's PrdNDanwi, the same value
                    ' already written as PRD_PCE_UNIT.
                    WriterCDATA(writer, "MDC_AFT_DSUSE_UNIT", dpR.PrdNDanwi)
            End Select

            ' Each line repeats the record's InDate, so the header and all its lines carry the
            ' same creation value.
            WriterCDATA(writer, "FILE_CREAT_DT", dmR.InDate)

            writer.WriteEndElement() 'LINE
        Next

        writer.WriteEndElement() 'LINES
    End Sub

    ''' <summary>
    ''' Fills the open HEADER element. HpTel and, for MCM and PMM, ToyakYuhyungValue are passed
    ''' through EncryptRSA with EncKey; every other value is written as given. The Select adds a
    ''' Gubun-specific group of fields, and kinds not listed get only the common fields before and
    ''' after it.
    ''' </summary>
    Friend Sub HeaderXml(EncKey As String, writer As XmlTextWriter, dmR As DrugManagementRecord)
        WriterCDATA(writer, "HDR_DE", dmR.Ymd)
        WriterCDATA(writer, "BSSH_CD", dmR.DrugNo)
        WriterCDATA(writer, "RPT_SE_CD", dmR.Gubun)
        WriterCDATA(writer, "USR_RPT_ID_NO", dmR.UserNo)
        WriterCDATA(writer, "REF_USR_RPT_ID_NO", dmR.RefUserNo)
        WriterCDATA(writer, "RPT_TY_CD", dmR.BogoCode)
        WriterCDATA(writer, "RMK", dmR.Bigo)
        WriterCDATA(writer, "RPTR_NM", dmR.BogoName)
        WriterCDATA(writer, "RPTR_ENTRPS_NM", dmR.BogoCompany)
        WriterCDATA(writer, "CHRG_NM", dmR.Name)
        WriterCDATA(writer, "CHRG_TEL_NO", dmR.Tel)
        WriterCDATA(writer, "CHRG_MP_NO", EncryptRSA(dmR.HpTel, EncKey))
        WriterCDATA(writer, "RND_DTL_RPT_CNT", dmR.RND)
        Select Case dmR.Gubun
            Case "PCM"
                WriterCDATA(writer, "OPP_BSSH_NM", dmR.OpDrugCompany)
                WriterCDATA(writer, "OPP_BSSH_CD", dmR.OpDrugNo)
                WriterCDATA(writer, "OPP_STORGE_NO", dmR.OpStorage)
            Case "MCM", "PMM"
                WriterCDATA(writer, "MDC_PAT_SE_CD", dmR.ToyakGubun)
                WriterCDATA(writer, "MDC_PAT_ID_NO_TY_CD", dmR.ToyakYuhyung)
                WriterCDATA(writer, "MDC_PAT_ID_NO", EncryptRSA(dmR.ToyakYuhyungValue, EncKey))
                WriterCDATA(writer, "MDC_PAT_NM", dmR.ToyakSuName)
                WriterCDATA(writer, "MDC_HPTL_NO", dmR.ToyakYoyangKiho)
                WriterCDATA(writer, "MDC_INSTT_NM", dmR.ToyakHospital)
                WriterCDATA(writer, "MDC_LCNS_ASORT_CD", dmR.ToyakJongbl)
                WriterCDATA(writer, "MDC_LCNS_NO", dmR.ToyakMeonheo)
                WriterCDATA(writer, "MDC_PRSC_DOC_NM", dmR.ToyakDoctor)
                WriterCDATA(writer, "MDC_PRSC_ORD_NO", dmR.ToyakGyobu)
                WriterCDATA(writer, "MDC_DISS_CODE", dmR.ToyakSkCode)
                ' The MDC_ANI_* fields are always sent with fixed values: empty strings and a
                ' count of "0".
                WriterCDATA(writer, "MDC_ANI_KIND_SE_CD", "")
                WriterCDATA(writer, "MDC_ANI_CNT", "0")
                WriterCDATA(writer, "MDC_ANI_KIND_NM", "")
                WriterCDATA(writer, "MDC_ANI_DISS_NM", "")
            Case "AAR"
                WriterCDATA(writer, "DSUSE_SE_CD", dmR.DsGubun)
                WriterCDATA(writer, "DSUSE_PRV_CD", dmR.DsSayu)
                WriterCDATA(writer, "DSUSE_MTH_CD", dmR.DsWay)
                WriterCDATA(writer, "DSUSE_LOC", dmR.DsPlace)
                WriterCDATA(writer, "DSUSE_DE", dmR.DsYmd)
                WriterCDATA(writer, "DSUSE_INSTT_CD", dmR.DsOffice)
            Case "SMM"
                WriterCDATA(writer, "OPP_STORGE_NO", dmR.OpStorage)
            Case "TNT", "TNI"
                WriterCDATA(writer, "OPP_BSSH_NM", dmR.OpDrugCompany)
                WriterCDATA(writer, "OPP_BSSH_CD", dmR.OpDrugNo)
                WriterCDATA(writer, "OPP_STORGE_NO", dmR.OpStorage)
                WriterCDATA(writer, "TRNSFR_SE_CD", dmR.Transfer)
        End Select
        WriterCDATA(writer, "ATCH_FILE_CO", dmR.FileCnt)
        WriterCDATA(writer, "REGISTER_ID", dmR.NimsID)
        WriterCDATA(writer, "FILE_CREAT_DT", dmR.InDate)

    End Sub


End Module
