' Queries a remote HTTP API by posting form-encoded parameters, and turns the JSON replies into
' DataTables by string splitting rather than a JSON parser. Each Get_ function builds a query
' string and hands it to Set_DataTable_List. That function fetches pages through
' OpenAPI_ReturnJSON, checks the header result code and body counters, and extracts list rows via
' JSON_To_DataTable and JsonLineRead. UpLoad_AND_Result instead uploads a file through runPost,
' writes the returned body under InPath and reads the outcome from that XML. Failures show a
' message box and return an empty string, Nothing or False.
Imports DevComponents.DotNetBar
Imports RSALib

Module modOpenAPI

	''' <summary>
	''' "request" in any case posts to URIR.Upload and any other reqType posts to URIR.Result.
	''' Exceptions from WebUtil are shown to the user and become an empty string.
	''' </summary>
	Public Function runPost(ByVal Key As String, ByVal FileName As String, Optional ByVal reqType As String = "request") As String
		Dim rst As String
		Dim w As New WebUtil
		w.Key = Key
		w.FileName = FileName
		w.Url = IIf(LCase(reqType) = "request", URIR.Upload, URIR.Result)
		Try
			rst = w.postRequest(reqType)
		Catch ex As Exception
			Msg(ex.Message, MessageBoxButtons.OK, 1, "")
			Return ""
		End Try
		Return rst
	End Function

	''' <summary>
	''' Posts Body as UTF-8 and returns the whole response text. ContentLength comes from the byte
	''' count, not the character count, so a Korean syllable adds three bytes. On any failure a
	''' message is shown and "" is returned, which JSON_To_DataTable treats as no data.
	''' </summary>
	Function OpenAPI_ReturnJSON(ByVal URL As String, ByVal Body As String) As String
		Dim httpReq As System.Net.WebRequest
		Dim httpResp As System.Net.WebResponse = Nothing
		Dim httpIS As System.IO.Stream = Nothing
		Dim httpReadJson As System.IO.StreamReader = Nothing

		Dim sReadData As String
		Dim bytDat() As Byte

		httpReq = Net.WebRequest.Create(URL)
		httpReq.Credentials = System.Net.CredentialCache.DefaultCredentials
		httpReq.Method = "POST"

		bytDat = System.Text.Encoding.UTF8.GetBytes(Body)
		httpReq.ContentLength = bytDat.Length
		httpReq.ContentType = "application/x-www-form-urlencoded"

		Try

			httpIS = httpReq.GetRequestStream()
			httpIS.Write(bytDat, 0, bytDat.Length)
			httpIS.Close()

			httpResp = httpReq.GetResponse()
			httpIS = httpResp.GetResponseStream
			httpReadJson = New System.IO.StreamReader(httpIS)
			sReadData = httpReadJson.ReadToEnd

			httpReadJson.Close()
			httpIS.Close()
			httpResp.Close()
		Catch ex As Exception
			' An HTTP error status still carries a response, and closing it frees the connection.
			If TypeOf ex Is System.Net.WebException AndAlso CType(ex, System.Net.WebException).Response IsNot Nothing Then
				CType(ex, System.Net.WebException).Response.Close()
			End If
			Msg("Nims OPEN API SERVER에 연결하지 못했습니다. 다시 시도해주세요.", MessageBoxButtons.OK, 1, "")
			Return ""
		Finally
			' Releases whatever was opened before an exception; on success these repeat the closes
			' made above.
			If httpReadJson IsNot Nothing Then httpReadJson.Close()
			If httpIS IsNot Nothing Then httpIS.Close()
			If httpResp IsNot Nothing Then httpResp.Close()
		End Try

		Return sReadData
	End Function

	''' <summary>
	''' Reads a flat array of JSON objects by splitting on "},{" between objects, on commas between
	''' pairs and on colons within a pair. Only keys named in Variable become columns, and other
	''' keys are skipped. A row is added only when at least one named key appears. CommaSplitIndex
	''' caps the comma split, with -1 meaning no cap, so with 2 the second piece keeps every later
	''' comma; otherwise commas inside values split them apart.
	''' </summary>
	Friend Function JsonLineRead(ByVal LineStr As String, ByVal Variable() As String,
								    Optional ByVal CommaSplitIndex As Integer = -1) As DataTable

		Dim RstTable As New DataTable
		Dim ArrTable() As String = Split(LineStr, "},{")
		Dim ArrVariable As String
		Dim ArrSplit As String

		For Each ArrVariable In Variable
			RstTable.Columns.Add(ArrVariable)
		Next

		For Each ArrSplit In ArrTable
			' Line feeds are dropped, and the outer braces that the split leaves on the first and
			' last pieces are removed.
			ArrSplit = Replace(ArrSplit, vbLf, "")
			If Left(ArrSplit, 1) = "{" Then ArrSplit = Mid(ArrSplit, 2)
			If Right(ArrSplit, 1) = "}" AndAlso ArrSplit.Length > 0 Then ArrSplit = Mid(ArrSplit, 1, ArrSplit.Length - 1)
			Dim KeyRead As Boolean = False
			Dim MakeRow As DataRow = RstTable.NewRow

			Dim ValList() As String = Split(ArrSplit, ",", CommaSplitIndex)

			For Each FinalSplit As String In ValList
				Dim FinalVal() As String = Split(FinalSplit, ":") : FinalVal(0) = Replace(FinalVal(0), """", "") & ""
				Dim FinalLen As Integer = FinalVal.Length

				If RstTable.Columns.Contains(FinalVal(0)) = True Then
					If FinalLen > 1 Then
						' The value is re-cut from the raw pair, skipping the key, its two quotes
						' and the colon, so colons inside the value survive. For "code":"0" the
						' key length is 4, so Mid starts at 8 and yields "0" with quotes, which
						' the next two lines strip. Unquoted numbers pass through unchanged.
						FinalVal(1) = Mid(FinalSplit, FinalVal(0).Length + 4)
						If Left(FinalVal(1), 1) = """" Then FinalVal(1) = Mid(FinalVal(1), 2)
						If Right(FinalVal(1), 1) = """" AndAlso FinalVal(1).Length > 0 Then FinalVal(1) = Mid(FinalVal(1), 1, FinalVal(1).Length - 1)
						' A bare null becomes an empty string, and a pair without a colon also
						' stores an empty string.
						MakeRow(FinalVal(0)) = IIf(FinalVal(1) = "null", "", FinalVal(1))
					Else
						MakeRow(FinalVal(0)) = ""
					End If
					KeyRead = True
				End If
			Next

			If KeyRead = True Then RstTable.Rows.Add(MakeRow)
		Next

		Return RstTable
	End Function

	''' <summary>
	''' Gubun 1 takes the text after "body": up to ,"list". Gubun 2 takes the array after "list":[
	''' up to the last ]. Any other value takes the text after "header": up to ,"body". Each offset
	''' equals the pattern length, so strIndex lands on the first character after it; if "body"
	''' starts at 50, strIndex is 57. An offset equal to that length means InStr returned 0 and the
	''' section is missing. Blank input returns Nothing.
	''' </summary>
	Friend Function JSON_To_DataTable(ByVal MainStr As String, ByVal Gubun As Integer, ByVal ParamArray Variable() As String) As DataTable
		If Trim(MainStr) = "" Then Return Nothing

		Dim sp As String = Chr(34)  ' 큰따옴표
		Dim strIndex As Integer
		Dim endIndex As Integer

		Select Case Gubun
			Case 1 '데이터 수
				strIndex = InStr(MainStr, sp & "body" & sp, CompareMethod.Text) + 7
				If strIndex = 7 Then Return Nothing
				endIndex = InStr(MainStr, "," & sp & "list" & sp, CompareMethod.Text)
			Case 2 '리스트 값
				strIndex = InStr(MainStr, sp & "list" & sp & ":[", CompareMethod.Text) + 8
				If strIndex = 8 Then Return Nothing
				endIndex = InStrRev(MainStr, "]", , CompareMethod.Text)
			Case Else '파라미터 값
				strIndex = InStr(MainStr, sp & "header" & sp, CompareMethod.Text) + 9
				If strIndex = 9 Then Return Nothing
				endIndex = InStr(MainStr, "," & sp & "body" & sp, CompareMethod.Text)
		End Select

		Return JsonLineRead(Mid(MainStr, strIndex, endIndex - strIndex), Variable)
	End Function

	''' <summary>
	''' Fetches every page of a query, appending pg=1, 2 and so on to OpenAPIBody. Each page's
	''' RESULT_CODE must be "0"; otherwise RESULT_MSG is shown when MsgUse is True and Nothing is
	''' returned. A TOTAL_COUNT or nRecord of zero also returns Nothing, even on a later page, which
	''' discards rows already gathered. IS_END_YN "N" requests the next page, and any other value
	''' returns the accumulated table. Any exception, including a header with no rows, returns
	''' Nothing silently.
	''' </summary>
	Friend Function Set_DataTable_List(ByVal URI As String, ByVal OpenAPIBody As String, ByVal MsgUse As Boolean, ByVal ParamArray Tables() As String) As DataTable
		Dim SeqIndex As Integer = 1
		Dim checkVal As String
		Dim HeaderTable As DataTable
		Dim rstTable As DataTable = Nothing

		Do While True

			Dim RequestStr As String = OpenAPIBody & "&pg=" & SeqIndex
			Dim ReturnStr As String = OpenAPI_ReturnJSON(URI, RequestStr)

			Try
				' Columns come back in the order passed, so (0) is RESULT_CODE and (1) is
				' RESULT_MSG.
				Using ErrTable As DataTable = JSON_To_DataTable(ReturnStr, 0, "RESULT_CODE", "RESULT_MSG")
					If ErrTable Is Nothing Then Return Nothing
					If ErrTable.Rows(0)(0).ToString <> "0" Then
						If MsgUse = True Then Msg(ErrTable.Rows(0)(1).ToString, MessageBoxButtons.OK, 1, "")
						Return Nothing
					End If
				End Using

				checkVal = ""
				' By position, (0) is TOTAL_COUNT, (1) is IS_END_YN and (2) is nRecord.
				Using CntTable As DataTable = JSON_To_DataTable(ReturnStr, 1, "TOTAL_COUNT", "IS_END_YN", "nRecord")
					If CntTable Is Nothing Then Return Nothing
					If CntTable.Rows(0)(0) = 0 Then Return Nothing
					If CInt(CntTable.Rows(0)(2)) = 0 Then Return Nothing
					checkVal = CntTable.Rows(0)(1)
				End Using

				' The first page's table becomes the result. Later pages are copied into it row by
				' row by column name, and every page is parsed with the same Tables list.
				If rstTable Is Nothing Then
					rstTable = JSON_To_DataTable(ReturnStr, 2, Tables)

				Else
					HeaderTable = JSON_To_DataTable(ReturnStr, 2, Tables)

					For i As Integer = 0 To HeaderTable.Rows.Count - 1
						Dim newRow As DataRow = rstTable.NewRow
						For Each ck As String In Tables
							If HeaderTable.Columns.Contains(ck) = True Then
								newRow(ck) = HeaderTable.Rows(i)(ck)
							End If
						Next
						rstTable.Rows.Add(newRow)
					Next

				End If

				If checkVal = "N" Then SeqIndex += 1 : Continue Do
				Return rstTable

			Catch ex As Exception
				Return Nothing
			End Try

		Loop

	End Function

	''' <summary>
	''' "S00001" gets a fixed label without any request. Other codes fetch the storage list for
	''' DrugNo and filter on STORGE_NO, with Storage placed inside single quotes in the filter
	''' expression. A failed request or no match returns an empty string.
	''' </summary>
	Friend Function StorageNameSeek(ByVal NimsKey As String, ByVal DrugNo As String, ByVal Storage As String) As String
		If Storage = "S00001" Then Return "기본저장소"
		Dim BucketDT As DataTable = Get_PlaceInfo(NimsKey, "1", DrugNo)
		If BucketDT Is Nothing Then Return ""
		Dim BucketRow() As DataRow = BucketDT.Select("STORGE_NO = '" & Storage & "' ")
		If BucketRow.Length > 0 Then Return BucketRow(0)("STORGE_NM") Else Return ""
	End Function

	''' <summary>
	''' Requests the storage places for one product with fg fixed to 1; STORGE_NM and STORGE_NO
	''' become the result columns.
	''' </summary>
	Friend Function Get_PlaceInfo(ByVal NimsKey As String, ByVal Idx As String, ByVal DrugNO As String, Optional ByVal Ymd As String = "")
		Dim RequestStr As String = "k=" & NimsKey & "&fg=1&bc=" & DrugNO & "&ymd=" & Ymd
		Return Set_DataTable_List(URIR.PlaceInfo, RequestStr, True, "STORGE_NM", "STORGE_NO")
	End Function

	Friend Function Get_SeqInfo(ByVal NimsKey As String, ByVal Idx As String, ByVal ProductCode As String, Optional ByVal SearchNum As String = "", Optional ByVal Ymd As String = "")
		Dim RequestStr As String = "k=" & NimsKey & "&fg=" & Idx & "&p=" & ProductCode & "&ymd=" & Ymd & "&t=" & SearchNum
		Return Set_DataTable_List(URIR.SeqInfo, RequestStr, True, "PRDUCT_CD", "PRDUCT_NM", "MNF_NO", "PRD_VALID_DE", "MNF_SEQ", "ROW_NUM")
	End Function

	''' <summary>
	''' Free-text parameters such as bn go through Uri.EscapeDataString, while codes and dates are
	''' concatenated as given. Appending "" first turns Nothing into an empty string, since
	''' EscapeDataString rejects null.
	''' </summary>
	Friend Function Get_BsshInfo_st(ByVal NimsKey As String, ByVal fg As String, Optional ByVal bi As String = "", Optional ByVal hp As String = "", Optional ByVal bn As String = "", Optional ByVal bc As String = "", Optional ByVal Ymd As String = "")
		Dim RequestStr As String = "k=" & NimsKey & "&fg=" & fg & "&bi=" & bi & "&hp=" & hp & "&bn=" & Uri.EscapeDataString(bn & "") & "&bc=" & bc & "&ymd=" & Ymd
		Return Set_DataTable_List(URIR.BsshInfo_st, RequestStr, True, "TEL_NO", "BSSH_CD", "BSSH_NM", "INDUTY_NM", "HDNT_CD", "HDNT_NM", "BIZRNO", "RPRSNTV_NM", "CHRG_NM", "HPTL_NO", "BSSH_STTUS_NM", "PRMISN_NO")
	End Function

	Friend Function Get_PurchaseInfo_pd_v1(ByVal NimsKey As String, ByVal Idx As String, Optional ByVal OpDrugNo As String = "", Optional ByVal OpDrugCompany As String = "", Optional ByVal BarCode As String = "", Optional ByVal Ymd As String = "")
		Dim RequestStr As String = "k=" & NimsKey & "&fg=" & Idx & "&ymd=" & Ymd & "&bn=" & Uri.EscapeDataString(OpDrugCompany & "") & "&bc=" & OpDrugNo & "&sgtin=" & BarCode
		Return Set_DataTable_List(URIR.PurchaseInfo_pd_v1, RequestStr, True, "HDR_DE", "BSSH_CD", "RPTR_ENTRPS_NM", "PRDUCT_CD", "PRDUCT_NM", "MNF_NO", "MNF_SEQ", "MIN_DISTB_QY", "PRD_MIN_DISTB_UNIT", "PRD_MIN_DISTB_QY", "PCE_QY", "PRD_TOT_PCE_QY", "PRD_PCE_UNIT", "STORGE_NO", "STORGE_NM", "BIZRNO", "PRD_SGTIN", "PRD_VALID_DE", "PCM_RPT_AT", "USR_RPT_ID_NO", "CHRG_NM", "CHRG_TEL_NO", "REF_USR_RPT_ID_NO", "PRTM_SE_NM", "RPT_DE", "RPT_TY_NM", "INDUTY_CD_NM", "ROW_NUM")
	End Function

	Friend Function Get_StockInfo_pd_v1(ByVal NimsKey As String, ByVal fg As String, Optional ByVal fg2 As String = "1", Optional ByVal ProductCode As String = "")
		Dim RequestStr As String = "k=" & NimsKey & "&fg=" & fg & "&fg2=" & fg2 & "&p=" & ProductCode
		Return Set_DataTable_List(URIR.StockInfo_pd_v1, RequestStr, True, "STORGE_NO", "STORGE_NM", "PRDUCT_CD", "PRDUCT_NM", "MNF_NO", "MNF_SEQ", "MIN_DISTB_INVT_QY", "PRTM_SE_CD", "PRD_MIN_DISTB_UNIT", "PRD_TOT_PCE_QY", "STORGE_SE_NM", "PRD_VALID_DE", "PCE_INVT_QY", "PRD_PCE_UNIT", "DDLN_YM")
	End Function

	Friend Function Get_StockIoInfo_ft(ByVal NimsKey As String, ByVal fg As String, ByVal sdt As String, ByVal edt As String, Optional ByVal p As String = "", Optional ByVal sn As String = "")
		Dim RequestStr As String = "k=" & NimsKey & "&fg=" & fg & "&sdt=" & sdt & "&edt=" & edt & "&p=" & p & "&sn=" & sn
		Return Set_DataTable_List(URIR.StockIoInfo_ft, RequestStr, True, "PRDUCT_CD", "PRDUCT_NM", "HDR_DE", "STORGE_NO", "STORGE_NM", "OPP_BSSH_CD", "OPP_BSSH_NM", "MNF_NO", "MNF_SEQ", "PRD_VALID_DE", "PRD_UNIT", "IN_QY", "OUT_QY", "INS_IN_QY", "INS_OUT_QY", "RPT_SE_NM", "RPT_TY_NM", "STATUS", "RPT_DE")
	End Function

	Friend Function Get_Productinfo_kd(ByVal NimsKey As String, ByVal fg As String, Optional ByVal Ymd As String = "", Optional ByVal fg2 As String = "", Optional ByVal p As String = "", Optional ByVal pn As String = "")
		Dim RequestStr As String = "k=" & NimsKey & "&fg=" & fg & "&ymd=" & Ymd & "&fg2=" & fg2 & "&p=" & p & "&pn=" & Uri.EscapeDataString(pn & "")
		Return Set_DataTable_List(URIR.ProductInfo_kd, RequestStr, True, "PRDUCT_CD", "PRDUCT_NM", "NRCD_SE_NM", "PRTM_SE_NM", "PRD_MIN_DISTB_QY", "STD_PACKNG_STLE_NM", "PRD_TOT_PCE_QY", "PCE_CO_UNIT_NM", "RGS_DT", "UPD_DT", "ROW_NUM")
	End Function


	Friend Function Get_OfficeInfo(ByVal NimsKey As String, ByVal Idx As String, Optional ByVal OfficeName As String = "",
								    Optional ByVal OfficeCode As String = "",
								    Optional ByVal Address As String = "") As DataTable

		Dim RequestStr As String = "k=" & NimsKey & "&fg=" & Idx & "&onm=" & Uri.EscapeDataString(OfficeName & "") & _
			"&ocd=" & Uri.EscapeDataString(OfficeCode & "") & "&adr=" & Uri.EscapeDataString(Address & "")

		Return Set_DataTable_List(URIR.OfficeInfo, RequestStr, True, "OF_CD", "OF_NM", _
								     "UP_OF_NM", "TOP_OF_NM", "BASS_ADRES", "BASS_DTL_ADRES")

	End Function

	Friend Function Get_acceptinfo_pd_v1(ByVal NimsKey As String, ByVal Idx As String, Optional ByVal CompanyName As String = "",
									Optional ByVal Company As String = "",
									Optional ByVal BarCode As String = "", Optional ByVal Ymd As String = "") As DataTable

		Dim RequestStr As String = "k=" & NimsKey & "&fg=" & Idx & "&bn=" & Uri.EscapeDataString(CompanyName & "") & _
			 "&bc=" & Company & "&sgtin=" & BarCode & "&ymd=" & Ymd

		Return Set_DataTable_List(URIR.acceptinfo_pd_v1, RequestStr, True, "HDR_DE", "BSSH_CD", "RPTR_ENTRPS_NM", _
								  "PRDUCT_CD", "PRDUCT_NM", "MNF_NO", "MNF_SEQ", "MIN_DISTB_QY", "PRD_MIN_DISTB_UNIT", _
								  "PRD_MIN_DISTB_QY", "PCE_QY", "PRD_TOT_PCE_QY", "PRD_PCE_UNIT", "STORGE_NO", "STORGE_NM", _
								  "BIZRNO", "HPTL_NO", "PRD_SGTIN", "PRD_VALID_DE", "TNI_RPT_AT", "USR_RPT_ID_NO", "CHRG_NM", _
								  "CHRG_TEL_NO", "REF_USR_RPT_ID_NO", "RPT_DE", "RPT_TY_NM", "INDUTY_CD_NM")

	End Function

	Friend Function Get_ReportInfo_du(ByVal NimsKey As String, ByVal Idx As String, ByVal YoyangKiho As String,
									  ByVal dlGyobu As String, ByVal Ymd As String) As DataTable

		Dim RequestStr As String = "k=" & NimsKey & "&fg=" & Idx & "&hp=" & YoyangKiho & _
									 "&po=" & dlGyobu & "&ymd=" & Ymd
		Return Set_DataTable_List(URIR.ReportInfo_du, RequestStr, True, "RPT_AT")
	End Function

	''' <summary>
	''' Returns the first row's RPT_AT, trimmed and upper-cased. A failed request and an empty
	''' result both return "N", and Set_DataTable_List already returns Nothing for a zero count.
	''' </summary>
	Friend Function ToyakOverlap(ByVal NimsKey As String, ByVal YoyangKiho As String, ByVal Gyobu As String, ByVal Ymd As String) As String
		Dim chkDT As DataTable = Get_ReportInfo_du(NimsKey, "1", YoyangKiho, Gyobu, Ymd)

		If chkDT Is Nothing Then Return "N"
		If chkDT.Rows.Count > 0 Then
			Return UCase(Trim(chkDT.Rows(0)(0) & ""))
		Else
			Return "N"
		End If
	End Function


	''' <summary>
	''' The Msg parameter shadows the Msg routine here and is passed on as MsgUse, so callers can
	''' silence server error messages for this query.
	''' </summary>
	Friend Function Get_ReportCnt(ByVal NimsKey As String,
									  ByVal se As String, ByVal fg As String, ByVal fg2 As String, ByVal fg3 As String,
									  ByVal sdt As String, ByVal edt As String,
									  Optional ByVal Msg As Boolean = True) As DataTable

		Dim RequestStr As String = "k=" & NimsKey & "&se=" & se & "&fg=" & fg & "&fg2=" & fg2 _
								   & "&fg3=" & fg3 & "&sdt=" & sdt & "&edt=" & edt

		Return Set_DataTable_List(URIR.ReportCnt, RequestStr, Msg, "DE_CD", "DE", "RPT_COUNT_T",
								  "RPT_COUNT_N", "RPT_COUNT_M", "RPT_COUNT_C")
	End Function

	Friend Function Get_Reportdtl(ByVal NimsKey As String,
									  ByVal se As String, ByVal fg As String, ByVal fg2 As String, ByVal fg3 As String,
									  ByVal sdt As String, ByVal edt As String) As DataTable

		Dim RequestStr As String = "k=" & NimsKey & "&se=" & se & "&fg=" & fg & "&fg2=" & fg2 _
								   & "&fg3=" & fg3 & "&sdt=" & sdt & "&edt=" & edt

		Return Set_DataTable_List(URIR.ReportDtl, RequestStr, True, "HDR_DE", "RPT_DE",
								  "USR_RPT_ID_NO", "REF_USR_RPT_ID_NO", "PRDUCT_CD",
								  "MNF_NO", "MNF_SEQ", "MIN_DISTB_QY", "PCE_QY", "PRD_VALID_DE",
								  "MDC_HPTL_NO", "MDC_PRSC_ORD_NO", "DATA_CHARCT", "RPT_TY_CD", "STATUS", "RND_VARI_VALUE")
	End Function

	''' <summary>
	''' Sends the same request to URIR.ReportDtl, with the same columns, as Get_Reportdtl.
	''' </summary>
	Friend Function Get_Reportdtl_Sum(ByVal NimsKey As String,
									  ByVal se As String, ByVal fg As String, ByVal fg2 As String, ByVal fg3 As String,
									  ByVal sdt As String, ByVal edt As String) As DataTable

		Dim RequestStr As String = "k=" & NimsKey & "&se=" & se & "&fg=" & fg & "&fg2=" & fg2 _
								   & "&fg3=" & fg3 & "&sdt=" & sdt & "&edt=" & edt

		Return Set_DataTable_List(URIR.ReportDtl, RequestStr, True, "HDR_DE", "RPT_DE",
								  "USR_RPT_ID_NO", "REF_USR_RPT_ID_NO", "PRDUCT_CD",
								  "MNF_NO", "MNF_SEQ", "MIN_DISTB_QY", "PCE_QY", "PRD_VALID_DE",
								  "MDC_HPTL_NO", "MDC_PRSC_ORD_NO", "DATA_CHARCT", "RPT_TY_CD", "STATUS", "RND_VARI_VALUE")
	End Function


	''' <summary>
	''' Uploads OutPath\FileName and expects a reply holding code, then result. The comma cap of 2
	''' splits it into the code pair and everything after, so the result text keeps its commas. An
	''' empty reply yields no rows and returns False without a message.
	''' </summary>
	Friend Function UpLoad_AND_Result(ByVal NimsKey As String, ByVal ParentBounds As Rectangle,
									  ByVal FileName As String, Optional ShowMsg As Boolean = True) As Boolean

		Dim FileFullName As String = OutPath & "\" & FileName
		Dim ReMessage As String = runPost(NimsKey, FileFullName, "request")

		Dim BodyStr As String = ""
		Dim TempDT As DataTable = modOpenAPI.JsonLineRead(ReMessage, {"code", "result"}, 2)

		If TempDT.Rows.Count > 0 Then
			Dim chk As String = Trim(TempDT.Rows(0)("code") & "")
			If chk = "0" Then
				BodyStr = Trim(TempDT.Rows(0)("result") & "")
			Else
				If ShowMsg = True Then Msg(Trim(TempDT.Rows(0)("result") & ""), MessageBoxButtons.OK, 1, "")
				Return False
			End If
		Else
			Return False
		End If

		' Escaped \n sequences become real line breaks before the remaining backslashes are
		' stripped; in the other order "\n" would turn into a bare n.
		BodyStr = Replace(BodyStr, "\n", Environment.NewLine)
		BodyStr = Replace(BodyStr, "\", "")

		Using wr As IO.StreamWriter = New IO.StreamWriter(InPath & "\" & FileName)
			wr.Write(BodyStr)
			wr.Close()
		End Using

		' Only a RESULT_CD of "0000" counts as success; otherwise ERROR_MSG from the same file is
		' shown when ShowMsg is set.
		If Trim(XmlRead(InPath & "\" & FileName, "RESULT_CD", True)) = "0000" Then
			Return True
		Else

			If ShowMsg = True Then
				MessageBoxEx.Show("- 보고 실패하였습니다. -" & Environment.NewLine & XmlRead(InPath & "\" & FileName, "ERROR_MSG", False), "샘 플 솔 루 션 (주)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			End If

			Return False
		End If

	End Function
End Module
