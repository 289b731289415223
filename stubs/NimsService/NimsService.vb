' Stands in for the NIMS OpenAPI service: an HTTP server on 127.0.0.1 that answers the addresses
' modDrugManagement.SiteSetting names (/api/<name>.do), with reference data read from a data file
' (NimsData.xml) and the reports uploaded to it.
' Command line: NimsService.exe <port> [data file] [report folder]
'   data file      default NimsData.xml beside the program
'   report folder  where accepted reports are kept and read back at start; default NimsReports
'                  beside the program
' Every request is a form (GET query or POST body) with k = the business's NIMS key. A look-up
' answers {"header":{"RESULT_CODE":"0","RESULT_MSG":"정상"},"body":{"TOTAL_COUNT":n,"IS_END_YN":"Y",
' "nRecord":m,"list":[{...},{...}]}} with 100 records a page (pg); an unknown key gets RESULT_CODE 1.
' upload_s.do takes fn (file name) and file (the report XML), result.do takes fn; both answer
' {"code":"0","result":"<result XML>"} (RESULT_CD 0000, or an E-code with ERROR_MSG), or code 1
' with a message. Quantities are counted in pieces: MIN_DISTB_QY x PRD_TOT_PCE_QY + PCE_QY.
' The encryption key a business uses (dmb_nimsenckey) is the hex modulus of the RSAKeyValue held
' under it in the data file; CHRG_MP_NO and MDC_PAT_ID_NO must decrypt with that private key.
Imports System.Collections.Specialized
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Security.Cryptography
Imports System.Text
Imports System.Web
Imports System.Xml.Linq

''' <summary>
''' Main loads the data file, seeds the held reports with its elements whose names end in "_regist"
''' (receipt date taken from their RPT_DE attribute), then adds the saved report files oldest first,
''' giving each a fault-free result, and serves one request at a time until the process ends; any
''' exception is answered with status 500 and code 9. Answer reads the form, finds the business by
''' its key, and sends uploads to Upload and look-ups to queries over the data file and the shared
''' Reports list, paged by ListJson. A report's standing is not stored: Status and Active work it
''' out on each query from any later report that refers to it, and stock comes from line signs set
''' by movement code. Upload keeps a report only when Check finds no fault, but it stores the result
''' under the file name either way, replacing any earlier one, so result.do answers with the latest
''' attempt for that name.
''' </summary>
Module NimsService

    Private Data As XElement
    Private ReportDir As String
    Private ReadOnly Reports As New List(Of Report)
    Private ReadOnly Results As New Dictionary(Of String, String)
    Private ReadOnly KindNames As New Dictionary(Of String, String) From {
        {"PCM", "구입"}, {"SLM", "판매"}, {"TNT", "양도"}, {"TNI", "양수"}, {"MCM", "투약"},
        {"PMM", "조제"}, {"AAR", "폐기"}, {"SMM", "저장소이동"}}
    Private ReadOnly TypeNames() As String = {"신규", "취소", "변경"}
    Private ReadOnly StatusNames() As String = {"정상", "취소", "변경"}

    ''' <summary>One report: the HEADER of its XML (LINES sit inside it), its receipt date and file.</summary>
    Private Class Report
        Public Root As XElement
        Public H As XElement
        Public RptDe As String
        Public FileName As String

        Public Sub New(root As XElement, rptDe As String, fileName As String)
            Me.Root = root : Me.RptDe = rptDe : Me.FileName = fileName
            H = root.Descendants().FirstOrDefault(Function(x) x.Name.LocalName = "HEADER")
        End Sub

        Public Function F(name As String) As String
            Return V(H, name)
        End Function

        Public ReadOnly Property Lines As IEnumerable(Of XElement)
            Get
                If H Is Nothing Then Return Enumerable.Empty(Of XElement)()
                Return H.Descendants().Where(Function(x) x.Name.LocalName = "LINE")
            End Get
        End Property
    End Class

    ''' <summary>One report line with its stock direction (+1 in, -1 out, 0 none) and pieces.</summary>
    Private Class Move
        Public R As Report
        Public L As XElement
        Public Sign As Integer
        Public Qty As Decimal
    End Class

    Sub Main(args As String())
        If args.Length = 0 Then
            Console.WriteLine("usage: NimsService.exe <port> [data file] [report folder]")
            Return
        End If
        Dim home As String = AppDomain.CurrentDomain.BaseDirectory
        Data = XElement.Load(If(args.Length > 1, args(1), Path.Combine(home, "NimsData.xml")))
        ReportDir = If(args.Length > 2, args(2), Path.Combine(home, "NimsReports"))
        Directory.CreateDirectory(ReportDir)

        For Each seed In Data.Elements().Where(Function(x) x.Name.LocalName.EndsWith("_regist"))
            Reports.Add(New Report(seed, A(seed, "RPT_DE"), ""))
        Next
        For Each f In Directory.GetFiles(ReportDir, "*.xml").OrderBy(Function(x) File.GetLastWriteTime(x))
            Dim r As New Report(XElement.Load(f), File.GetLastWriteTime(f).ToString("yyyyMMdd"), Path.GetFileName(f))
            Reports.Add(r)
            Results(r.FileName) = ResultXml(r.FileName, r.F("USR_RPT_ID_NO"), New List(Of String))
        Next

        Dim listener As New HttpListener
        listener.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("NIMS stand-in on http://127.0.0.1:" & args(0) & "/api/ (" & Reports.Count & " reports held)")
        Do
            Dim ctx As HttpListenerContext = listener.GetContext()
            Try
                Answer(ctx)
            Catch ex As Exception
                Console.WriteLine(ex.ToString())
                Send(ctx, 500, ListJson(New List(Of Dictionary(Of String, String)), 1, "9", ex.Message))
            End Try
        Loop
    End Sub

    Private Sub Answer(ctx As HttpListenerContext)
        Dim body As String
        Using rd As New StreamReader(ctx.Request.InputStream, Encoding.UTF8)
            body = rd.ReadToEnd()
        End Using
        Dim form As NameValueCollection = HttpUtility.ParseQueryString(If(body = "", ctx.Request.Url.Query.TrimStart("?"c), body), Encoding.UTF8)
        Dim P As Func(Of String, String) = Function(n) Trim(form(n) & "")
        Dim api As String = LCase(ctx.Request.Url.AbsolutePath)
        api = api.Substring(api.LastIndexOf("/"c) + 1)
        Dim isUpload As Boolean = (api = "upload_s.do" OrElse api = "result.do")
        Console.WriteLine(Now.ToString("HH:mm:ss ") & api & " " & If(isUpload, P("fn"), body))

        Dim owner As XElement = Data.Elements("business").FirstOrDefault(Function(b) A(b, "KEY") <> "" AndAlso A(b, "KEY") = P("k"))
        If owner Is Nothing Then
            Const BadKey As String = "인증키가 유효하지 않습니다."
            Send(ctx, 200, If(isUpload, Reply("1", BadKey), ListJson(New List(Of Dictionary(Of String, String)), 1, "1", BadKey)))
            Return
        End If
        If isUpload Then
            Send(ctx, 200, Upload(api, owner, P))
            Return
        End If

        Dim rows As List(Of Dictionary(Of String, String))
        Select Case api
            Case "productinfo_kd.do"
                rows = (From prd In Data.Elements("product")
                        Where Eq(A(prd, If(P("fg") = "3", "EDI_CD", "PRDUCT_CD")), P("p")) AndAlso Has(A(prd, "PRDUCT_NM"), P("pn")) AndAlso A(prd, "UPD_DT") >= P("ymd")
                        Select Rec(prd, "PRDUCT_CD", "PRDUCT_NM", "NRCD_SE_NM", "PRTM_SE_NM", "PRD_MIN_DISTB_QY", "STD_PACKNG_STLE_NM",
                                   "PRD_TOT_PCE_QY", "PCE_CO_UNIT_NM", "RGS_DT", "UPD_DT", "BSSH_CD")).ToList()
            Case "bsshinfo_st.do"
                ' fg 2: only the businesses this business has reported dealings with.
                Dim partners = MyReports(owner).Select(Function(r) r.F("OPP_BSSH_CD")).ToList()
                rows = (From b In Data.Elements("business")
                        Where (P("fg") <> "2" OrElse partners.Contains(A(b, "BSSH_CD"))) AndAlso Eq(A(b, "BIZRNO"), P("bi").Replace("-", "")) AndAlso
                              Eq(A(b, "HPTL_NO"), P("hp")) AndAlso Has(A(b, "BSSH_NM"), P("bn")) AndAlso Eq(A(b, "BSSH_CD"), P("bc"))
                        Select Rec(b, "TEL_NO", "BSSH_CD", "BSSH_NM", "INDUTY_NM", "HDNT_CD", "HDNT_NM", "BIZRNO", "RPRSNTV_NM",
                                   "CHRG_NM", "HPTL_NO", "BSSH_STTUS_NM", "PRMISN_NO")).ToList()
            Case "placeinfo.do"
                Dim b As XElement = Business(If(P("bc") = "", A(owner, "BSSH_CD"), P("bc")))
                rows = If(b Is Nothing, New List(Of Dictionary(Of String, String)),
                          b.Elements("storage").Select(Function(s) Rec(s, "STORGE_NO", "STORGE_NM")).ToList())
            Case "seqinfo.do"
                ' fg 1 looks t up as the lot number, 2 as the serial number, 3 as the barcode/RFID.
                Dim field As String = If(P("fg") = "2", "MNF_SEQ", If(P("fg") = "3", "PRD_SGTIN", "MNF_NO"))
                rows = (From s In Data.Elements("serial")
                        Where Eq(A(s, "PRDUCT_CD"), P("p")) AndAlso A(s, field) = P("t")
                        Select Put(Rec(s, "PRDUCT_CD", "MNF_NO", "PRD_VALID_DE", "MNF_SEQ"), "PRDUCT_NM", A(Product(A(s, "PRDUCT_CD")), "PRDUCT_NM"))).ToList()
            Case "officeinfo.do"
                rows = (From o In Data.Elements("office")
                        Where Has(A(o, "OF_NM"), P("onm")) AndAlso Eq(A(o, "OF_CD"), P("ocd")) AndAlso Has(A(o, "BASS_ADRES") & " " & A(o, "BASS_DTL_ADRES"), P("adr"))
                        Select Rec(o, "OF_CD", "OF_NM", "UP_OF_NM", "TOP_OF_NM", "BASS_ADRES", "BASS_DTL_ADRES")).ToList()
            Case "purchaseinfo_pd_v1.do"
                rows = Offers(owner, P, "SLM", "PCM", "PCM_RPT_AT")
            Case "acceptinfo_pd_v1.do"
                rows = Offers(owner, P, "TNT", "TNI", "TNI_RPT_AT")
            Case "stockinfo_pd_v1.do"
                ' fg 2 takes one product (p); fg2 1 leaves out lots whose stock is nil.
                rows = (From m In Moves(owner)
                        Where m.Sign <> 0 AndAlso Active(m.R) AndAlso (P("fg") <> "2" OrElse V(m.L, "PRDUCT_CD") = P("p"))
                        Group m By key = String.Join(vbTab, {"STORGE_NO", "PRDUCT_CD", "MNF_NO", "MNF_SEQ", "PRD_VALID_DE"}.Select(Function(n) V(m.L, n))) Into g = Group
                        Let qty = g.Sum(Function(x) x.Sign * x.Qty)
                        Where P("fg2") <> "1" OrElse qty <> 0
                        Select StockRow(owner, g.First().L, qty)).ToList()
            Case "stockioinfo_ft.do"
                rows = (From m In Moves(owner)
                        Where Between(m.R.F("HDR_DE"), P("sdt"), P("edt")) AndAlso Eq(V(m.L, "PRDUCT_CD"), P("p")) AndAlso Eq(V(m.L, "STORGE_NO"), P("sn"))
                        Select IoRow(owner, m)).ToList()
            Case "reportinfo_du.do"
                ' Whether a prescription (hospital hp, issue number po, date ymd) is already reported.
                Dim done As Boolean = Reports.Any(Function(r) {"MCM", "PMM"}.Contains(r.F("RPT_SE_CD")) AndAlso Active(r) AndAlso
                                                      r.F("MDC_HPTL_NO") = P("hp") AndAlso r.F("MDC_PRSC_ORD_NO") = P("po") AndAlso Eq(r.F("HDR_DE"), P("ymd")))
                rows = New List(Of Dictionary(Of String, String)) From {Put(New Dictionary(Of String, String), "RPT_AT", If(done, "Y", "N"))}
            Case "reportdtl.do"
                rows = DetailRows(owner, P)
            Case "reportdtl_sum.do"
                rows = (From d In DetailRows(owner, P) Where d("PRDUCT_CD") <> ""
                        Group d By key = d("PRDUCT_CD") & vbTab & d("MNF_NO") & vbTab & d("MNF_SEQ") Into g = Group
                        Select Put(New Dictionary(Of String, String)(g.First()),
                                   "MIN_DISTB_QY", Dec(g.Sum(Function(x) Num(x("MIN_DISTB_QY")))), "PCE_QY", Dec(g.Sum(Function(x) Num(x("PCE_QY")))))).ToList()
            Case "reportcnt.do"
                ' Counts a day's reports: new, change and cancel; with fg2 2 a change also counts
                ' as a cancel of the report it replaces.
                rows = (From r In Picked(owner, P)
                        Group r By de = If(P("fg3") = "1", r.RptDe, r.F("HDR_DE")) Into g = Group
                        Order By de
                        Let n = g.Count(Function(x) x.F("RPT_TY_CD") = "0"), m = g.Count(Function(x) x.F("RPT_TY_CD") = "2")
                        Let c = g.Count(Function(x) x.F("RPT_TY_CD") = "1") + If(P("fg2") = "2", m, 0)
                        Select Put(New Dictionary(Of String, String), "DE_CD", P("fg3"), "DE", de, "RPT_COUNT_T", CStr(n + m + c),
                                   "RPT_COUNT_N", CStr(n), "RPT_COUNT_M", CStr(m), "RPT_COUNT_C", CStr(c))).ToList()
            Case Else
                Send(ctx, 404, ListJson(New List(Of Dictionary(Of String, String)), 1, "2", "알 수 없는 주소입니다: " & api))
                Return
        End Select
        Send(ctx, 200, ListJson(rows, CInt(Val(P("pg"))), "0", "정상"))
    End Sub

#Region "Reports"
    Private Function Upload(api As String, owner As XElement, P As Func(Of String, String)) As String
        Dim fn As String = Path.GetFileName(P("fn"))
        If api = "result.do" Then
            Return If(Results.ContainsKey(fn), Reply("0", Results(fn)), Reply("1", "보고 파일을 찾을 수 없습니다: " & fn))
        End If
        If fn = "" OrElse P("file") = "" Then Return Reply("1", "보고 파일이 없습니다.")

        Dim errs As New List(Of String)
        Dim r As Report = Nothing
        Try
            r = New Report(XElement.Parse(P("file")), Now.ToString("yyyyMMdd"), fn)
            errs = Check(r, owner)
        Catch ex As Exception
            errs.Add("E100 XML 형식 오류: " & ex.Message)
        End Try
        Results(fn) = ResultXml(fn, r?.F("USR_RPT_ID_NO"), errs)
        If errs.Count = 0 Then
            Reports.Add(r)
            File.WriteAllText(Path.Combine(ReportDir, fn), P("file"))
        End If
        Return Reply("0", Results(fn))
    End Function

    ''' <summary>Each fault found, as its E-code followed by the message.</summary>
    Private Function Check(r As Report, owner As XElement) As List(Of String)
        Dim errs As New List(Of String)
        If r.H Is Nothing OrElse r.Root.Name.LocalName <> LCase(r.F("RPT_SE_CD")) & "_regist" Then
            errs.Add("E100 보고 문서의 형식이 올바르지 않습니다.")
            Return errs
        End If
        For Each n In {"HDR_DE", "BSSH_CD", "RPT_SE_CD", "USR_RPT_ID_NO", "RPT_TY_CD", "RPTR_NM", "CHRG_NM"}
            If r.F(n) = "" Then errs.Add("E200 필수항목 누락: " & n)
        Next
        If r.F("RPT_TY_CD") <> "0" AndAlso r.F("REF_USR_RPT_ID_NO") = "" Then errs.Add("E200 필수항목 누락: REF_USR_RPT_ID_NO")
        If r.F("RPT_TY_CD") <> "1" AndAlso Not r.Lines.Any() Then errs.Add("E200 필수항목 누락: LINE")
        For Each ln In r.Lines
            For Each n In {"USR_RPT_LN_ID_NO", "STORGE_NO", "MVMN_TY_CD", "PRDUCT_CD", "MNF_NO"}
                If V(ln, n) = "" Then errs.Add("E200 필수항목 누락: LINE " & V(ln, "USR_RPT_LN_ID_NO") & " " & n)
            Next
            If V(ln, "PRDUCT_CD") <> "" AndAlso Product(V(ln, "PRDUCT_CD")) Is Nothing Then errs.Add("E400 등록되지 않은 제품코드: " & V(ln, "PRDUCT_CD"))
        Next

        Dim uid As XElement = r.Root.Descendants().FirstOrDefault(Function(x) x.Name.LocalName = "UID")
        If uid Is Nothing OrElse uid.Value.Trim() <> A(owner, "KEY") OrElse r.F("BSSH_CD") <> A(owner, "BSSH_CD") Then
            errs.Add("E300 인증키와 마약류취급자식별번호가 맞지 않습니다.")
        End If
        For Each n In {"CHRG_MP_NO", "MDC_PAT_ID_NO"}
            If r.H.Elements().Any(Function(x) x.Name.LocalName = n) AndAlso Decrypt(owner, r.F(n)) Is Nothing Then errs.Add("E700 암호화 항목을 풀 수 없습니다: " & n)
        Next

        Dim mine = MyReports(owner).ToList()
        If mine.Any(Function(x) x.F("USR_RPT_ID_NO") = r.F("USR_RPT_ID_NO")) Then errs.Add("E500 이미 보고된 사용자보고식별번호입니다: " & r.F("USR_RPT_ID_NO"))
        If r.F("RPT_TY_CD") <> "0" AndAlso r.F("REF_USR_RPT_ID_NO") <> "" Then
            Dim ref As Report = mine.FirstOrDefault(Function(x) x.F("USR_RPT_ID_NO") = r.F("REF_USR_RPT_ID_NO"))
            If ref Is Nothing OrElse Not Active(ref) Then errs.Add("E600 취소/변경할 원보고가 없거나 이미 취소/변경되었습니다: " & r.F("REF_USR_RPT_ID_NO"))
        End If
        Return errs
    End Function

    Private Function Decrypt(owner As XElement, hex As String) As String
        Try
            Using rsa As New RSACryptoServiceProvider
                rsa.FromXmlString(owner.Element("RSAKeyValue").ToString())
                Dim cipher(hex.Length \ 2 - 1) As Byte
                For i As Integer = 0 To cipher.Length - 1
                    cipher(i) = Convert.ToByte(hex.Substring(i * 2, 2), 16)
                Next
                Return Encoding.UTF8.GetString(rsa.Decrypt(cipher, True))
            End Using
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Private Function ResultXml(fn As String, userNo As String, errs As List(Of String)) As String
        Dim x As New XElement("RESULT",
                              New XElement("FILE_NM", fn),
                              New XElement("USR_RPT_ID_NO", userNo & ""),
                              New XElement("RESULT_CD", If(errs.Count = 0, "0000", Left(errs(0), 4))),
                              New XElement("ERROR_MSG", String.Join(vbLf, errs)))
        Return "<?xml version=""1.0"" encoding=""utf-8""?>" & vbLf & x.ToString(SaveOptions.DisableFormatting)
    End Function

    Private Function MyReports(owner As XElement) As IEnumerable(Of Report)
        Return Reports.Where(Function(r) r.F("BSSH_CD") = A(owner, "BSSH_CD"))
    End Function

    ''' <summary>"0" normal, "1" cancelled or "2" changed by a later report that refers to it.</summary>
    Private Function Status(r As Report) As String
        Dim later As Report = Reports.FirstOrDefault(Function(x) x.F("RPT_TY_CD") <> "0" AndAlso x.F("BSSH_CD") = r.F("BSSH_CD") AndAlso
                                                         x.F("REF_USR_RPT_ID_NO") = r.F("USR_RPT_ID_NO"))
        Return If(later Is Nothing, "0", later.F("RPT_TY_CD"))
    End Function

    ''' <summary>A report that still counts: not a cancel report, and neither cancelled nor changed.</summary>
    Private Function Active(r As Report) As Boolean
        Return r.F("RPT_TY_CD") <> "1" AndAlso Status(r) = "0"
    End Function

    Private Function Moves(owner As XElement) As List(Of Move)
        Return (From r In MyReports(owner) From ln In r.Lines
                Select New Move With {.R = r, .L = ln, .Sign = SignOf(ln),
                    .Qty = Num(V(ln, "MIN_DISTB_QY")) * Num(V(ln, "PRD_TOT_PCE_QY")) + Num(V(ln, "PCE_QY"))}).ToList()
    End Function

    ''' <summary>+1 for a line that brings stock in, -1 for one that takes it out, 0 otherwise.</summary>
    Private Function SignOf(ln As XElement) As Integer
        Dim mt As String = V(ln, "MVMN_TY_CD")
        Return If({"0201", "0401", "1605"}.Contains(mt), 1, If({"0302", "0702", "0802", "1102", "1602"}.Contains(mt), -1, 0))
    End Function

    Private Function StockRow(owner As XElement, ln As XElement, qty As Decimal) As Dictionary(Of String, String)
        Dim p As XElement = Product(V(ln, "PRDUCT_CD"))
        Dim s As XElement = owner.Elements("storage").FirstOrDefault(Function(x) A(x, "STORGE_NO") = V(ln, "STORGE_NO"))
        Dim perUnit As Decimal = Num(A(p, "PRD_TOT_PCE_QY"))
        Return Put(Fields(ln, "STORGE_NO", "PRDUCT_CD", "MNF_NO", "MNF_SEQ", "PRD_VALID_DE"),
                   "STORGE_NM", A(s, "STORGE_NM"), "STORGE_SE_NM", A(s, "STORGE_SE_NM"), "PRDUCT_NM", A(p, "PRDUCT_NM"),
                   "PRTM_SE_CD", A(p, "PRTM_SE_CD"), "PRD_MIN_DISTB_UNIT", A(p, "STD_PACKNG_STLE_NM"), "PRD_TOT_PCE_QY", A(p, "PRD_TOT_PCE_QY"),
                   "PRD_PCE_UNIT", A(p, "PCE_CO_UNIT_NM"), "PCE_INVT_QY", Dec(qty),
                   "MIN_DISTB_INVT_QY", Dec(If(perUnit > 0, Math.Floor(qty / perUnit), 0D)), "DDLN_YM", Now.ToString("yyyyMM"))
    End Function

    ''' <summary>A storage move changes only storage quantities; every other kind the business's.</summary>
    Private Function IoRow(owner As XElement, m As Move) As Dictionary(Of String, String)
        Dim p As XElement = Product(V(m.L, "PRDUCT_CD"))
        Dim s As XElement = owner.Elements("storage").FirstOrDefault(Function(x) A(x, "STORGE_NO") = V(m.L, "STORGE_NO"))
        Dim smm As Boolean = (m.R.F("RPT_SE_CD") = "SMM")
        Dim q = Function(own As Boolean, sign As Integer) Dec(If(own AndAlso m.Sign = sign, m.Qty, 0D))
        Return Put(Fields(m.L, "PRDUCT_CD", "STORGE_NO", "MNF_NO", "MNF_SEQ", "PRD_VALID_DE"),
                   "PRDUCT_NM", A(p, "PRDUCT_NM"), "STORGE_NM", A(s, "STORGE_NM"), "PRD_UNIT", A(p, "PCE_CO_UNIT_NM"),
                   "HDR_DE", m.R.F("HDR_DE"), "RPT_DE", m.R.RptDe, "OPP_BSSH_CD", m.R.F("OPP_BSSH_CD"), "OPP_BSSH_NM", m.R.F("OPP_BSSH_NM"),
                   "IN_QY", q(Not smm, 1), "OUT_QY", q(Not smm, -1), "INS_IN_QY", q(smm, 1), "INS_OUT_QY", q(smm, -1),
                   "RPT_SE_NM", If(KindNames.ContainsKey(m.R.F("RPT_SE_CD")), KindNames(m.R.F("RPT_SE_CD")), m.R.F("RPT_SE_CD")),
                   "RPT_TY_NM", TypeNames(CInt(Val(m.R.F("RPT_TY_CD"))) Mod 3), "STATUS", StatusNames(CInt(Val(Status(m.R))) Mod 3))
    End Function

    ''' <summary>
    ''' The business's reports of kind se (all kinds when empty) dated from sdt to edt, by receipt
    ''' date when fg3 is 1 and by handling date otherwise; fg 1 leaves out cancel reports, fg2 1
    ''' keeps only reports still in force.
    ''' </summary>
    Private Function Picked(owner As XElement, P As Func(Of String, String)) As IEnumerable(Of Report)
        Return MyReports(owner).Where(Function(r) Eq(r.F("RPT_SE_CD"), P("se")) AndAlso (P("fg") <> "1" OrElse r.F("RPT_TY_CD") <> "1") AndAlso
                                          (P("fg2") <> "1" OrElse Status(r) = "0") AndAlso Between(If(P("fg3") = "1", r.RptDe, r.F("HDR_DE")), P("sdt"), P("edt")))
    End Function

    ''' <summary>One row a line; a report without lines (a cancel) gives one row of its header.</summary>
    Private Function DetailRows(owner As XElement, P As Func(Of String, String)) As List(Of Dictionary(Of String, String))
        Return (From r In Picked(owner, P)
                From ln In r.Lines.DefaultIfEmpty()
                Select Put(Fields(ln, "PRDUCT_CD", "MNF_NO", "MNF_SEQ", "MIN_DISTB_QY", "PCE_QY", "PRD_VALID_DE"),
                           "HDR_DE", r.F("HDR_DE"), "RPT_DE", r.RptDe, "USR_RPT_ID_NO", r.F("USR_RPT_ID_NO"), "REF_USR_RPT_ID_NO", r.F("REF_USR_RPT_ID_NO"),
                           "MDC_HPTL_NO", r.F("MDC_HPTL_NO"), "MDC_PRSC_ORD_NO", r.F("MDC_PRSC_ORD_NO"), "DATA_CHARCT", "OPENAPI",
                           "RPT_TY_CD", r.F("RPT_TY_CD"), "STATUS", Status(r), "RND_VARI_VALUE", If(SignOf(ln) > 0, "1", "2"))).ToList()
    End Function

    ''' <summary>
    ''' Lines of the reports of kind (a sale or a transfer) made out to this business by others,
    ''' still in force, handled from ymd on; fg 2 narrows to one counterpart (bc, bn). flag is Y
    ''' when this business already holds an answering report (answer) for that counterpart and lot.
    ''' </summary>
    Private Function Offers(owner As XElement, P As Func(Of String, String), kind As String, answer As String, flag As String) As List(Of Dictionary(Of String, String))
        Dim answers = MyReports(owner).Where(Function(r) r.F("RPT_SE_CD") = answer AndAlso Active(r)).ToList()
        Dim sameLot = Function(a As XElement, b As XElement) {"PRDUCT_CD", "MNF_NO", "MNF_SEQ"}.All(Function(n) V(a, n) = V(b, n))
        Return (From r In Reports
                Where r.F("RPT_SE_CD") = kind AndAlso r.F("OPP_BSSH_CD") = A(owner, "BSSH_CD") AndAlso Active(r) AndAlso r.F("HDR_DE") >= P("ymd")
                Let seller = Business(r.F("BSSH_CD"))
                Where P("fg") <> "2" OrElse (Eq(r.F("BSSH_CD"), P("bc")) AndAlso Has(A(seller, "BSSH_NM"), P("bn")))
                From ln In r.Lines
                Where Eq(V(ln, "PRD_SGTIN"), P("sgtin"))
                Let prd = Product(V(ln, "PRDUCT_CD"))
                Let done = answers.Any(Function(x) x.F("OPP_BSSH_CD") = r.F("BSSH_CD") AndAlso x.Lines.Any(Function(l) sameLot(l, ln)))
                Select Put(Fields(ln, "PRDUCT_CD", "MNF_NO", "MNF_SEQ", "MIN_DISTB_QY", "PRD_MIN_DISTB_UNIT", "PRD_MIN_DISTB_QY", "PCE_QY",
                                  "PRD_TOT_PCE_QY", "PRD_PCE_UNIT", "STORGE_NO", "PRD_SGTIN", "PRD_VALID_DE"),
                           "HDR_DE", r.F("HDR_DE"), "BSSH_CD", r.F("BSSH_CD"), "RPTR_ENTRPS_NM", r.F("RPTR_ENTRPS_NM"), "USR_RPT_ID_NO", r.F("USR_RPT_ID_NO"),
                           "REF_USR_RPT_ID_NO", r.F("REF_USR_RPT_ID_NO"), "CHRG_NM", r.F("CHRG_NM"), "CHRG_TEL_NO", r.F("CHRG_TEL_NO"),
                           "RPT_DE", r.RptDe, "RPT_TY_NM", TypeNames(CInt(Val(r.F("RPT_TY_CD"))) Mod 3),
                           "STORGE_NM", A(seller?.Elements("storage").FirstOrDefault(Function(s) A(s, "STORGE_NO") = V(ln, "STORGE_NO")), "STORGE_NM"),
                           "BIZRNO", A(seller, "BIZRNO"), "HPTL_NO", A(seller, "HPTL_NO"), "INDUTY_CD_NM", A(seller, "INDUTY_NM"),
                           "PRDUCT_NM", A(prd, "PRDUCT_NM"), "PRTM_SE_NM", A(prd, "PRTM_SE_NM"), flag, If(done, "Y", "N"))).ToList()
    End Function
#End Region

#Region "Helpers"
    Private Function V(e As XElement, name As String) As String
        Dim c As XElement = e?.Elements().FirstOrDefault(Function(x) x.Name.LocalName = name)
        Return If(c Is Nothing, "", c.Value.Trim())
    End Function

    Private Function A(e As XElement, name As String) As String
        Return If(e?.Attribute(name)?.Value, "")
    End Function

    Private Function Product(code As String) As XElement
        Return Data.Elements("product").FirstOrDefault(Function(p) A(p, "PRDUCT_CD") = code)
    End Function

    Private Function Business(code As String) As XElement
        Return Data.Elements("business").FirstOrDefault(Function(b) A(b, "BSSH_CD") = code)
    End Function

    ''' <summary>An empty wanted value matches everything.</summary>
    Private Function Eq(value As String, wanted As String) As Boolean
        Return wanted = "" OrElse value = wanted
    End Function

    Private Function Has(value As String, part As String) As Boolean
        Return part = "" OrElse value.Contains(part)
    End Function

    Private Function Between(value As String, first As String, last As String) As Boolean
        Return (first = "" OrElse value >= first) AndAlso (last = "" OrElse value <= last)
    End Function

    Private Function Num(s As String) As Decimal
        Return CDec(Val(s))
    End Function

    Private Function Dec(d As Decimal) As String
        Return d.ToString(CultureInfo.InvariantCulture)
    End Function

    ''' <summary>A record of the named attributes of a data-file element.</summary>
    Private Function Rec(e As XElement, ParamArray names() As String) As Dictionary(Of String, String)
        Return names.ToDictionary(Function(n) n, Function(n) A(e, n))
    End Function

    ''' <summary>A record of the named child elements of a report element.</summary>
    Private Function Fields(e As XElement, ParamArray names() As String) As Dictionary(Of String, String)
        Return names.ToDictionary(Function(n) n, Function(n) V(e, n))
    End Function

    Private Function Put(d As Dictionary(Of String, String), ParamArray pairs() As String) As Dictionary(Of String, String)
        For i As Integer = 0 To pairs.Length - 2 Step 2
            d(pairs(i)) = pairs(i + 1)
        Next
        Return d
    End Function

    Private Function Q(s As String) As String
        Return """" & (s & "").Replace("\", "\\").Replace("""", "\""").Replace(vbCr, "\r").Replace(vbLf, "\n").Replace(vbTab, "\t") & """"
    End Function

    Private Function Reply(code As String, result As String) As String
        Return "{""code"":" & Q(code) & ",""result"":" & Q(result) & "}"
    End Function

    Private Function ListJson(rows As List(Of Dictionary(Of String, String)), pg As Integer, code As String, msg As String) As String
        Const Size As Integer = 100
        pg = Math.Max(pg, 1)
        Dim page = rows.Skip((pg - 1) * Size).Take(Size).ToList()
        For i As Integer = 0 To page.Count - 1
            page(i)("ROW_NUM") = CStr((pg - 1) * Size + i + 1)
        Next
        Dim list As String = String.Join(",", page.Select(Function(d) "{" & String.Join(",", d.Select(Function(kv) Q(kv.Key) & ":" & Q(kv.Value))) & "}"))
        Return "{""header"":{""RESULT_CODE"":" & Q(code) & ",""RESULT_MSG"":" & Q(msg) & "},""body"":{""TOTAL_COUNT"":" & rows.Count &
               ",""IS_END_YN"":""" & If(pg * Size >= rows.Count, "Y", "N") & """,""nRecord"":" & page.Count & ",""list"":[" & list & "]}}"
    End Function

    Private Sub Send(ctx As HttpListenerContext, status As Integer, text As String)
        Dim bytes As Byte() = Encoding.UTF8.GetBytes(text)
        ctx.Response.StatusCode = status
        ctx.Response.ContentType = "application/json; charset=utf-8"
        ctx.Response.ContentLength64 = bytes.Length
        ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
        ctx.Response.Close()
    End Sub
#End Region

End Module
