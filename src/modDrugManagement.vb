Imports MySql.Data.MySqlClient
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports DevComponents.DotNetBar.Controls
Imports System.IO
Module modDrugManagement

    Friend Const NewLine As String = vbCrLf

    Friend OutPath As String
    Friend InPath As String

    Friend dmUsrR As UserRecord
    Friend WSREC As SuRec
    Friend WKSREC() As KwaSuRec
    Friend ProgramVersion As String

    Friend URIR As URIRecord

    Sub Main()
        Call HttpDownLoad_SpreadDll()   '렉사2.2.2건 강제 업그레이드 _스프레드_240923

        If ClickSetupSetting() = False Then Exit Sub
        Call PathSetting()
        Call SiteSetting()

        Dim LogR = New LoginRecord
        Using frm As New FrmLogin
            If frm.IsDisposed = False Then
                frm.ShowDialog()
                If frm.LoginTrue = False Then Exit Sub
                LogR = frm.LogR
            End If

        End Using

        If Trim(dmUsrR.ID) = "" Then Exit Sub

        If WSREC.DrugBogoGubun = "1" Then
            Using fMain As New frmJoje_Main
                fMain.LogR = LogR
                fMain.ShowDialog()
            End Using
        Else
            Using fMain As New frmToyakList
                fMain.LogR = LogR
                fMain.ShowDialog()
            End Using
        End If


        Exit Sub

    End Sub

    '20241007렉사 2.2.2건 강제업
    Private Sub HttpDownLoad_SpreadDll()

        Dim arr() As String = _
        {"FarPoint.Win.Spread.dll",
         "GrapeCity.CalcEngine.dll",
         "GrapeCity.Spreadsheet.dll",
         "FarPoint.Win.Chart.dll",
         "FarPoint.Win.dll",
         "FarPoint.Win.Spread.Design.dll",
         "FarPoint.Excel.dll",
         "FarPoint.Localization.dll",
         "FarPoint.PDF.dll",
         "FarPoint.PluginCalendar.WinForms.dll",
         "FarPoint.CalcEngine.dll",
         "GrapeCity.Win.PluginInputMan.dll",
         "GrapeCity.Spreadsheet.Win.dll"}

        Const strBottomUrl As String = "https://download.example/EMR/InstallProgram/spread_dll_15.0.20221.0"

        For Each rVal As String In arr

            Dim strSiteAddress As String = String.Format("{0}/{1}", strBottomUrl, rVal)
            Dim strFilePath As String = Path.Combine(Application.StartupPath, rVal)

            Dim fi = New FileInfo(strFilePath)
            Dim Download As Action = Sub()
                                         My.Computer.Network.DownloadFile(strSiteAddress, strFilePath, "", "", True, 100000, True)
                                     End Sub

            If fi.Exists Then

                If Not FileVersionInfo.GetVersionInfo(fi.FullName).FileVersion Like "15.0.20221*" Then
                    Download()
                End If

            Else
                Download()

            End If

        Next

    End Sub

    Friend Sub SiteSetting()

        URIR.ProductInfo_kd = "https://www.nims.or.kr/api/productinfo_kd.do"
        URIR.BsshInfo_st = "https://www.nims.or.kr/api/bsshinfo_st.do"
        URIR.StockInfo_pd_v1 = "https://www.nims.or.kr/api/stockinfo_pd_v1.do"
        URIR.StockIoInfo_ft = "https://www.nims.or.kr/api/stockioinfo_ft.do"
        URIR.PurchaseInfo_pd_v1 = "https://www.nims.or.kr/api/purchaseinfo_pd_v1.do"
        URIR.SeqInfo = "https://www.nims.or.kr/api/seqinfo.do"
        URIR.PlaceInfo = "https://www.nims.or.kr/api/placeinfo.do"
        URIR.Upload = "https://www.nims.or.kr/api/upload_s.do"
        URIR.Result = "https://www.nims.or.kr/api/result.do"
        URIR.OfficeInfo = "https://www.nims.or.kr/api/officeinfo.do"
        URIR.acceptinfo_pd_v1 = "https://www.nims.or.kr/api/acceptinfo_pd_v1.do"
        URIR.ReportInfo_du = "https://www.nims.or.kr/api/reportinfo_du.do"
        URIR.ReportDtl = "https://www.nims.or.kr/api/reportdtl.do"
        URIR.ReportDtl_Sum = "https://www.nims.or.kr/api/reportdtl_sum.do"
        URIR.ReportCnt = "https://www.nims.or.kr/api/reportcnt.do"

        Dim DmSetting As New My.MySettings
        If DmSetting.URITest = True OrElse DmSetting.NimsBaseUrl <> "" Then
            Dim ReplaceUrl = Sub(ByRef URIStr As String)
                                 URIStr = Replace(URIStr, "https://www", "https://test")
                                 If DmSetting.NimsBaseUrl <> "" Then URIStr = DmSetting.NimsBaseUrl & Mid(URIStr, InStr(9, URIStr, "/"))
                             End Sub
            Call ReplaceUrl(URIR.ProductInfo_kd)
            Call ReplaceUrl(URIR.BsshInfo_st)
            Call ReplaceUrl(URIR.StockInfo_pd_v1)
            Call ReplaceUrl(URIR.StockIoInfo_ft)
            Call ReplaceUrl(URIR.PurchaseInfo_pd_v1)
            Call ReplaceUrl(URIR.SeqInfo)
            Call ReplaceUrl(URIR.PlaceInfo)
            Call ReplaceUrl(URIR.Upload)
            Call ReplaceUrl(URIR.Result)
            Call ReplaceUrl(URIR.OfficeInfo)
            Call ReplaceUrl(URIR.acceptinfo_pd_v1)
            Call ReplaceUrl(URIR.ReportInfo_du)
            Call ReplaceUrl(URIR.ReportDtl)
            Call ReplaceUrl(URIR.ReportDtl_Sum)
            Call ReplaceUrl(URIR.ReportCnt)
        End If

    End Sub

    Private Function ClickSetupSetting() As Boolean

        Dim INIFilePath = Application.StartupPath & "\SuClient.ini"

        WSREC.UserDir = SuClientReadToString("02", INIFilePath)
        If Trim(WSREC.UserDir) = "" Then
            Msg("Client Setup 데이터베이스 IP를 확인하세요.")
            Return False
        End If

        WSREC.DBDir = SuClientReadToString("04", INIFilePath)
        If Trim(WSREC.DBDir) = "" Then WSREC.DBDir = "cs2002"
        WSREC.DBEtc = SuClientReadToString("05", INIFilePath)

        WSREC.Setup248 = SuClientReadToString("106", INIFilePath)
        If Trim(WSREC.Setup248) = "" Then WSREC.Setup248 = "3306"

        Try

            Call DBCONLOAD(WSREC.DBEtc, Connection, WSREC.UserDir, WSREC.Setup248, "csuser", "<db-password>")
        Catch ex As Exception
            Msg("서버연결에 실패하였습니다. 서버와 포트를 확인해주세요." & NewLine & "SERVER:" & WSREC.UserDir & ", Port:" & WSREC.Setup248)
            Return False
        End Try

        Dim UseSetup003 As Boolean = IIf(UCase(Mid(SetupReadSeek("00", "003"), 3, 1)) = "Y", True, False)

        WSREC.SW_ID = "<sw-registration-id>" 'SW등록번호 입력
        WSREC.JinryoDir = SetupReadSeek("00", "027")
        WSREC.Setup42 = UCase(Left(SetupReadSeek("00", "032"), 1))
        WSREC.Setup237 = SetupReadSeek("00", "171")

        WSREC.DrugBogoGubun = IIf(WSREC.DBEtc = "4" AndAlso Left(SetupReadSeek("00", "198"), 1) = "1", "1", "0") '오픈병원이면 기본1, 아니면 0 강제기본변경
        WSREC.serverIP = SetupReadSeek("00", "083")
        WSREC.YakukYn = IIf(UCase(Trim(SetupReadSeek("00", "061"))) = "Y", True, False)

        Call SaupSetupRead()

        Return True
    End Function

    Private Sub SaupSetupRead()

        Dim Sql As String = "SELECT su_kwamok, su_no, su_value FROM cs2002.setup " & NewLine _
        & " WHERE su_kwamok > '00' " & NewLine _
        & " AND su_kwamok < '10' " & NewLine _
        & " ORDER BY su_kwamok ASC, su_no ASC "
        Dim Dat As DataTable = My_SELECT(Connection, Sql, WSREC.DBDir)

        Dim Kwamok As Integer
        Dim PrevKwamok As Integer = -1
        If Dat.Rows.Count > 0 Then

            For Each RROw As DataRow In Dat.Rows
                Dim jj As Integer = Val(RROw.Item("su_no") & "")
                Dim value As String = Trim(RROw.Item("su_value") & "")
                Kwamok = Val(RROw.Item("su_kwamok") & "")
                If Kwamok <> PrevKwamok Then
                    ReDim Preserve WKSREC(Kwamok)
                End If
                Select Case jj
                    Case 1
                        WKSREC(Kwamok).Yoyangno = value
                    Case 31
                        WKSREC(Kwamok).kSetup10 = Left(value, 1)
                        WKSREC(Kwamok).kSetup28 = Mid(value, 3, 1)
                        If UCase(WKSREC(Kwamok).kSetup28) <> "Y" Then WKSREC(Kwamok).kSetup28 = "N"
                End Select

                PrevKwamok = Kwamok
            Next

        End If

    End Sub

    Friend Sub PathSetting()

        Dim InDir As New IO.DirectoryInfo(Application.StartupPath & "\Nims\RESULT_IN")
        If InDir.Exists = False Then InDir.Create()
        InPath = InDir.FullName

        Dim OutDir As New IO.DirectoryInfo(Application.StartupPath & "\Nims\RESULT_OUT")
        If OutDir.Exists = False Then OutDir.Create()
        OutPath = OutDir.FullName

        InDir = Nothing

    End Sub

    Friend ReadOnly Property OptIndex(ParamArray Opt() As RadioButton) As Integer
        Get

            For i As Integer = 0 To UBound(Opt)
                If Opt(i).Checked = True Then
                    Return i + 1
                End If
            Next
            Return 1

        End Get
    End Property

    Friend Function EncryptRSA(Str As String, EncKey As String) As String
        Dim cEncrypt As New RSALib.Dispatch

        Return cEncrypt.GetRSAEncryptToHex(EncKey, Str)
    End Function

    Friend Sub OpenAPIRead(dR As DataRow, ByRef apiR As OpenAPIRecord, Gubun As String)

        Dim field As Func(Of String, Object) = Function(Str As String)
                                                   If dR.Table.Columns.Contains(Str) Then
                                                       Return dR.Item(Str)
                                                   Else
                                                       Return Nothing
                                                   End If
                                               End Function
        apiR = New OpenAPIRecord
        With apiR
            Select Case Gubun
                Case "seqinfo"
                    .Code = Trim(field("PRDUCT_CD") & "")  '	0	제품코드		
                    .Myung = Trim(field("PRDUCT_NM") & "")  '	30	제품명		
                    .Jejono = Trim(field("MNF_NO") & "") '	제조번호		
                    .Validity = Trim(field("PRD_VALID_DE") & "") '	0	유효기간	 	
                    .ilno = Trim(field("MNF_SEQ") & "") '	제조일련번호		

                Case "bsshinfo_st"
                    .OpDrugno = Trim(field("BSSH_CD") & "") '	0	업체식별번호		
                    .OpDrugName = Trim(field("BSSH_NM") & "") '	0	업체명		
                    .opJongName = Trim(field("INDUTY_NM") & "") '	0	업종유형명		
                    .opGubun = Trim(field("HDNT_CD") & "") '	0	담당관서코드		
                    .opGubunName = Trim(field("HDNT_NM") & "") '	0	담당관서명		
                    .SaupKiho = Trim(field("BIZRNO") & "") '	0	사업자등록번호		
                    .opBogoname = Trim(field("RPRSNTV_NM") & "") '	0	대표자명		
                    .opName = Trim(field("CHRG_NM") & "") '	0	담당자명		
                    .Yoyangkiho = Trim(field("HPTL_NO") & "") '	0	HPT코드		
                    .Status = Trim(field("BSSH_STTUS_NM") & "") ' 진행상태
                    .OkNo = Trim(field("PRMISN_NO") & "") ' 허가번호
                    .opTel = Trim(field("TEL_NO") & "") ' 연락처

                Case "productinfo_kd"
                    .Code = Trim(field("PRDUCT_CD") & "") '	15	제품코드
                    .DCode = Trim(field("PRDLST_MST_CD") & "") '	15	품목마스터코드
                    .Myung = Trim(field("PRDUCT_NM") & "") '	100	제품명
                    .DrugGubun = Trim(field("NRCD_SE_NM") & "") '	20	마약류구분
                    .Special = Trim(field("PRTM_SE_NM") & "") '	20	의약품구분
                    .PrdUSu = Val(field("PRD_MIN_DISTB_QY") & "") '	14,2	제품최소유통단위수량
                    .PrdUDanwi = Trim(field("STD_PACKNG_STLE_NM") & "") '	30	제품최소유통단위
                    .PrdNSu = Val(field("PRD_TOT_PCE_QY") & "") '	14,2	제품총소비단위수량
                    .PrdNDanwi = Trim(field("PCE_CO_UNIT_NM") & "") '	13	제품소비단위
                    .OpDrugno = Trim(field("BSSH_CD") & "") '	15	업체식별번호
                    .RegYmd = Trim(field("RGS_DT") & "") '	등록일
                    .UpdYmd = Trim(field("UPD_DT") & "") ' 수정일

                Case "stockinfo_pd_v1"
                    .Storage = Trim(field("STORGE_NO") & "") '	0	저장소번호		
                    .StorageName = Trim(field("STORGE_NM") & "") '	0	저장소명
                    .Code = Trim(field("PRDUCT_CD") & "") '	0	제품코드
                    .Myung = Trim(field("PRDUCT_NM") & "") '	30	제품명
                    .Jejono = Trim(field("MNF_NO") & "") '	15	제조번호
                    .Validity = Trim(field("PRD_VALID_DE") & "") '	0	유효기간
                    .ilno = Trim(field("MNF_SEQ") & "") '	15	제조일련번호
                    .USu = Val(field("MIN_DISTB_INVT_QY") & "") '	14,2	최소유통재고수량
                    .Special = Trim(field("PRTM_SE_CD") & "") '	1	의약품구분코드
                    .StorageYuhyung = Trim(field("STORGE_SE_NM") & "") '	20	저장소구분코드명
                    '	제품의 최소유통 단위는 1bottle 이므로, API 조회 결과에 최소유통재고수량은 bottle 수량이 되며, 제품의 총 소비량(제품의 각 소비단위 수량)은 pce_invt_qy 이다.
                    .PrdUSu = 1 '	14	1	제품최소유통단위수량	
                    .PrdUDanwi = Trim(field("PRD_MIN_DISTB_UNIT") & "") '	2	제품최소유통단위
                    .PrdNSu = Val(field("PRD_TOT_PCE_QY") & "") '	0	제품총소비단위수량
                    .Nsu = Val(field("PCE_INVT_QY") & "") '	15,2	소비단위재고수량
                    .PrdNDanwi = Trim(field("PRD_PCE_UNIT") & "") '	0	제품소비단위
                    .JegoYm = Trim(field("DDLN_YM") & "") '	제고관리월

                Case "purchaseinfo_pd_v1"
                    .dmYmd = Trim(field("HDR_DE") & "") '	원본보고일자		
                    .OpDrugno = Trim(field("BSSH_CD") & "") '	0	업체식별번호		
                    .OpDrugName = Trim(field("RPTR_ENTRPS_NM") & "") '	0	보고업체명		
                    .Code = Trim(field("PRDUCT_CD") & "") '	0	제품코드		
                    .Myung = Trim(field("PRDUCT_NM") & "") '	30	제품명		
                    .Jejono = Trim(field("MNF_NO") & "") '	15	제조번호		
                    .ilno = Trim(field("MNF_SEQ") & "") '	15	제조일련번호		
                    .USu = Val(field("MIN_DISTB_QY") & "") '	14,2	최소유통수량		
                    .PrdUDanwi = Trim(field("PRD_MIN_DISTB_UNIT") & "") '	2	제품최소유통단위		
                    .PrdUSu = Val(field("PRD_MIN_DISTB_QY") & "") '	14,2	제품최소유통단위수량		
                    .Nsu = Val(field("PCE_QY") & "") '	15,2	소비단위수량		
                    .PrdNSu = Val(field("PRD_TOT_PCE_QY") & "") '	14,2	제품총소비단위수량		
                    .PrdNDanwi = Trim(field("PRD_PCE_UNIT") & "") '	10	제품소비단위		
                    .OpStorage = Trim(field("STORGE_NO") & "") '	0	저장소번호		
                    .OpStorageName = Trim(field("STORGE_NM") & "") '	0	저장소명
                    .SaupKiho = Trim(field("BIZRNO") & "") '	0	사업자등록번호		
                    .Yoyangkiho = Trim(field("HPTL_NO") & "") '	0	HPT코드		
                    .BarCode = Trim(field("PRD_SGTIN") & "") '	0	제품시리얼번호		
                    .Validity = Trim(field("PRD_VALID_DE") & "") '	0	유효기간	 	
                    .BogoGubun = Trim(field("PCM_RPT_AT") & "") '	0	대량입고보고여부	 	
                    .opUserno = Trim(field("USR_RPT_ID_NO") & "") '	0	보고자명 	 	
                    .opName = Trim(field("CHRG_NM") & "") '	0	담당자명	 	
                    .opTel = Trim(field("CHRG_TEL_NO") & "") '	0	담당자연락처	 	
                    .opRefUserno = Trim(field("REF_USR_RPT_ID_NO") & "") '	0	대리입고자아이디	 	
                    .Special = Trim(field("PRTM_SE_NM") & "") '	20	의약품구분	 	
                    .BogoYmd = Trim(field("RPT_DE") & "") '	10	보고일		
                    .BogoYuhyung = Trim(field("RPT_TY_NM") & "") '	40	보고유형	 	
                    .opJongName = Trim(field("INDUTY_CD_NM") & "") '	35	업종구분	 	

                Case "acceptinfo_pd_v1" '
                    .dmYmd = Trim(field("HDR_DE") & "") '	원본보고일자		
                    .OpDrugno = Trim(field("BSSH_CD") & "") '	0	업체식별번호		
                    .OpDrugName = Trim(field("RPTR_ENTRPS_NM") & "") '	0	보고업체명		
                    .Code = Trim(field("PRDUCT_CD") & "") '	0	제품코드		
                    .Myung = Trim(field("PRDUCT_NM") & "") '	30	제품명		
                    .Jejono = Trim(field("MNF_NO") & "") '	15	제조번호		
                    .ilno = Trim(field("MNF_SEQ") & "") '	15	제조일련번호		
                    .USu = Val(field("MIN_DISTB_QY") & "") '	14,2	최소유통수량		
                    .PrdUDanwi = Trim(field("PRD_MIN_DISTB_UNIT") & "") '	2	제품최소유통단위		
                    .PrdUSu = Val(field("PRD_MIN_DISTB_QY") & "") '	14,2	제품최소유통단위수량		
                    .Nsu = Val(field("PCE_QY") & "") '	15,2	소비단위수량		
                    .PrdNSu = Val(field("PRD_TOT_PCE_QY") & "") '	14,2	제품총소비단위수량		
                    .PrdNDanwi = Trim(field("PRD_PCE_UNIT") & "") '	10	제품소비단위		
                    .OpStorage = Trim(field("STORGE_NO") & "") '	0	저장소번호		
                    .OpStorageName = Trim(field("STORGE_NM") & "") '	0	저장소명
                    .SaupKiho = Trim(field("BIZRNO") & "") '	0	사업자등록번호		
                    .Yoyangkiho = Trim(field("HPTL_NO") & "") '	0	HPT코드		
                    .BarCode = Trim(field("PRD_SGTIN") & "") '	0	제품시리얼번호		
                    .Validity = Trim(field("PRD_VALID_DE") & "") '	0	유효기간	 	
                    .BogoGubun = Trim(field("TNI_RPT_AT") & "") '	0	대량입고보고여부	 	
                    .opUserno = Trim(field("USR_RPT_ID_NO") & "") '	0	보고자명 	 	
                    .opName = Trim(field("CHRG_NM") & "") '	0	담당자명	 	
                    .opTel = Trim(field("CHRG_TEL_NO") & "") '	0	담당자연락처	 	
                    .opRefUserno = Trim(field("REF_USR_RPT_ID_NO") & "") '	0	대리입고자아이디	 	
                    .Special = Trim(field("PRTM_SE_NM") & "") '	20	의약품구분	 	
                    .BogoYmd = Trim(field("RPT_DE") & "") '	10	보고일		
                    .BogoYuhyung = Trim(field("RPT_TY_NM") & "") '	40	보고유형	 	
                    .opJongName = Trim(field("INDUTY_CD_NM") & "") '	35	업종구분	 	

                Case "stockioinfo_ft"  '재고변동
                    .Code = Trim(field("PRDUCT_CD") & "") '	0	제품코드		
                    .Myung = Trim(field("PRDUCT_NM") & "") '	30	제품명		
                    .Jejono = Trim(field("MNF_NO") & "") '	15	제조번호		
                    .ilno = Trim(field("MNF_SEQ") & "") '	15	제조일련번호		
                    .dmYmd = Trim(field("HDR_DE") & "") '	10	원본보고일자		
                    .BogoYmd = Trim(field("RPT_DE") & "") '	10	보고일자		
                    .Storage = Trim(field("STORGE_NO") & "") '	0	저장소번호		
                    .StorageName = Trim(field("STORGE_NM") & "") '	0	저장소명		
                    .OpDrugno = Trim(field("OPP_BSSH_CD") & "") '	15	상대업소식별번호		
                    .OpDrugName = Trim(field("OPP_BSSH_NM") & "") '	30	상대업소명		
                    .Validity = Trim(field("PRD_VALID_DE") & "") '	0	유효기간		
                    .Danwi = Trim(field("PRD_UNIT") & "") '	2	제품최소유통단위
                    .inAmount = Trim(field("IN_QY") & "") '	14,2	입고수량		
                    .OutAmount = Trim(field("OUT_QY") & "") '	14,2	출고수량		
                    .StorageInamount = Trim(field("INS_IN_QY") & "") '	14,2	저장소입고수량		
                    .StorageOutAmount = Trim(field("INS_OUT_QY") & "") '	14,2	저장소출고수량		
                    .BogoGubun = Trim(field("RPT_SE_NM") & "") '	20	보고구분		
                    .BogoYuhyung = Trim(field("RPT_TY_NM") & "") '	20	보고유형		
                    .Status = Trim(field("STATUS") & "") ' 변동구분

                Case "reportdtl"
                    .dmYmd = Trim(field("HDR_DE") & "") ' 원본보고일자	10		
                    .BogoYmd = Trim(field("RPT_DE") & "") ' 보고일자	10		
                    .Userno = Trim(field("USR_RPT_ID_NO") & "") '	100	보고자 아이디		
                    .RefUserno = Trim(field("REF_USR_RPT_ID_NO") & "") '	100	대리보고자명		
                    .Code = Trim(field("PRDUCT_CD") & "") '	15	의약품코드		
                    .USu = Val(field("MIN_DISTB_QY") & "") '	14,2	최소유통수량		
                    .Nsu = Val(field("PCE_QY") & "") '	15,2	소비단위수량		
                    .Jejono = Trim(field("MNF_NO") & "") '	15	제조번호		
                    .ilno = Trim(field("MNF_SEQ") & "") '	0	제조일련번호		
                    .Yoyangkiho = Trim(field("MDC_HPTL_NO") & "") '	15	요양기관 HPT 코드		
                    .Gyobu = Trim(field("MDC_PRSC_ORD_NO") & "") '	15	의료기관 교부번호		
                    .BogoSystem = Trim(field("DATA_CHARCT") & "") '	30	보고시스템경로		
                    .BogoYuhyung = Trim(field("RPT_TY_CD") & "") '	10	보고유형		
                    .Status = Trim(field("STATUS") & "") ' 상태
                    .Subulkiho = Trim(field("RND_VARI_VALUE") & "") '	50	수불기호		

            End Select
            If .ilno = "-" Then
                .ilno = ""
            End If
        End With

    End Sub

    Friend Sub Comboset_StorageByOPENAPI(NimsKey As String, Cmb As ComboBoxEx, DrugNo As String, Optional AutoSelected As Boolean = False, Optional AddAllStorageItem As Boolean = False, Optional Ymd As String = "")

        Cmb.Items.Clear()
        If AddAllStorageItem = True Then
            Cmb.Items.Add("전체저장소")
        End If
        Dim OpenTable As DataTable
        If Trim(DrugNo) = "" Then
            OpenTable = Nothing
        Else

            OpenTable = Get_PlaceInfo(NimsKey, "1", DrugNo, Ymd)
        End If

        If OpenTable Is Nothing Then
            ' 해서 만들어준다.
            Cmb.Items.Add("기본저장소 / S0001")
        Else

            Dim drs() As DataRow = OpenTable.Select("", "STORGE_NO")
            If drs.Length > 0 Then
                For Each dr As DataRow In drs

                    Cmb.Items.Add(dr.Item("STORGE_NM") & " / " & dr.Item("STORGE_NO"))
                Next

            End If

        End If

        If AutoSelected = True Then
            If Cmb.Items.Count > 0 Then
                Cmb.SelectedIndex = 0
            End If

        End If

    End Sub

    Friend Function TextSet_StorageByOPENAPI(NimsKey As String, DrugNo As String, StorageNo As String) As String

        Dim OpenTable As DataTable = Get_PlaceInfo(NimsKey, "1", DrugNo, "")
        If OpenTable Is Nothing = False Then
            Dim drs() As DataRow = OpenTable.Select("STORGE_NO = '" & StorageNo & "'")
            If drs.Length > 0 Then
                Return drs(0).Item("STORGE_NM") & " / " & drs(0).Item("STORGE_NO")
            Else
                If Trim(StorageNo) <> "" Then
                    Return " / " & StorageNo
                End If
            End If
        End If

        Return "기본저장소 / S0001"

    End Function

    Friend Function DicStorageSetting(LogR As LoginRecord) As Dictionary(Of String, String)

        Dim dic = New Dictionary(Of String, String)

        Dim OpenTable As DataTable = CType(Get_PlaceInfo(LogR.NimsKey, "1", LogR.DrugNo, ""), DataTable)

        If OpenTable Is Nothing = False Then

            Dim drs() As DataRow = OpenTable.Select("", "STORGE_NO")
            OpenTable = Nothing
            If drs.Length > 0 Then
                For Each dr As DataRow In drs
                    Dim key = Trim(dr.Item("STORGE_NO") & "")
                    Dim value = Trim(dr.Item("STORGE_NM") & "")
                    dic.Add(key, value)
                Next
            End If

        Else
            ' 해서 만들어준다
            dic.Add("S0001", "기본저장소")

        End If

        Return dic
    End Function

    Friend Function DicStorageText(DicStorage As Dictionary(Of String, String), StorageKey As String) As String
        Dim StorageStr As String = ""
        If StorageKey = "" Then
            StorageStr = ""
        ElseIf DicStorage.Keys.Contains(StorageKey) Then
            StorageStr = DicStorage(StorageKey) & " / " & StorageKey
        Else
            StorageStr = " / " & StorageKey
        End If

        Return StorageStr

    End Function

    Friend Sub StorageSeek(ComboText As String, ByRef StorageNO As String, Optional ByRef StorageName As String = "")

        Dim tmp() As String = Split(ComboText, "/")
        StorageNO = ""
        StorageName = ""
        If UBound(tmp) > 0 Then
            StorageNO = Trim(tmp(1))
            StorageName = Trim(tmp(0))
        End If

    End Sub

    Friend Sub OpDrugComboSet(Combo As ComboBoxEx, ByRef FormLoadChk As Boolean)

        Dim Dat As DataTable
        Dim Sql As String

        Dim ComboText As String = ""
        FormLoadChk = False

        ComboText = Combo.Text

        Combo.DropDownColumns = "dc_opdrugcompany,dc_opdrugno"
        Combo.DropDownColumnsHeaders = "업체명칭" & NewLine & "식별번호"
        Combo.DisplayMember = "dc_opdrugno"

        Sql = " SELECT dc_opdrugno, dc_opdrugcompany FROM drugcompany "
        Dat = My_SELECT(Connection, Sql, WSREC.DBDir)

        Combo.DataSource = Dat
        Combo.SelectedIndex = -1
        Combo.DropDownWidth = 300

        If ComboText <> "" Then Combo.Text = ComboText

        FormLoadChk = True

    End Sub

    Friend Function Get_UserNo(Gubun As String, Saup As String) As String

        Dim Sql As String
        Dim Dat As DataTable

        Dim Seq As Double
        Dim Value As String
        Dim Value2 As String

        Dim InDate As String = Format(Now, "yyyyMMdd")

        '마약류관리에서만 사용
        Sql = " SELECT MID(dm_userno, 15, 5) AS Seq FROM drugmanagement " & NewLine _
            & " WHERE dm_saup = '" & Saup & "' " & NewLine _
            & " AND dm_userno LIKE '" & Gubun & InDate & "%'" & NewLine _
            & " ORDER BY dm_userno DESC LIMIT 1"
        Dat = My_SELECT(Connection, Sql, WSREC.DBDir)
        If Dat.Rows.Count > 0 Then
            Value = Gubun & InDate & "_" & Format(Val(Saup), "00") & Format((Val(Dat.Rows(0)(0)) + 1), "00000") & "000"
        Else
            Value = Gubun & InDate & "_" & Format(Val(Saup), "00") & "00001000"

        End If
        Dat = Nothing

        Sql = " SELECT MID(dm_userno, 15, 5) AS Seq FROM drugmanagementcheck " & NewLine _
            & " WHERE dm_saup = '" & Saup & "' " & NewLine _
            & " AND dm_userno LIKE '" & Gubun & InDate & "%'" & NewLine _
            & " ORDER BY dm_userno DESC LIMIT 1"
        Dat = My_SELECT(Connection, Sql, WSREC.DBDir)
        If Dat.Rows.Count > 0 Then
            Value2 = Gubun & InDate & "_" & Format(Val(Saup), "00") & Format((Val(Dat.Rows(0)(0)) + 1), "00000") & "000"
        Else
            Value2 = Gubun & InDate & "_" & Format(Val(Saup), "00") & "00001000"
        End If
        Dat = Nothing

        Return IIf(Value2 > Value, Value2, Value)

    End Function

    Friend Function Check_UserNo(Seq As String, Gubun As String, Saup As String) As String
        'seq-> sprList.cell(0, 7)

        Dim Value As String = Gubun & Format(Now, "yyyyMMdd_") & Saup & Format(Val(Seq), "00000") & "000"
        Dim Sql As String = " SELECT 1 FROM drugmanagementcheck " & NewLine _
            & " WHERE dm_saup = '" & Saup & "' " & NewLine _
            & " AND dm_userno = '" & Value & "' "

        If My_SELECT(Connection, Sql, WSREC.DBDir).Rows.Count > 0 Then
            Return Get_UserNo(Gubun, Saup)
        Else
            Sql = " SELECT 1 FROM drugmanagement " & NewLine _
            & " WHERE dm_saup = '" & Saup & "' " & NewLine _
            & " AND dm_userno = '" & Value & "' "

            If My_SELECT(Connection, Sql, WSREC.DBDir).Rows.Count > 0 Then
                Return Get_UserNo(Gubun, Saup)
            Else
                Return Value
            End If
        End If

    End Function

    Friend Function UserNO_Exists(UserNo As String, Optional CancelBogo As Boolean = False) As Boolean
        Dim Sql As String
        Dim Dat As DataTable
        Dim Exists As Boolean = False
        Dim BogoState As String = ""
        Sql = " SELECT dm_bogostate FROM drugmanagement "
        Sql += " WHERE dm_userno = '" & UserNo & "' "
        Dat = My_SELECT(Connection, Sql, WSREC.DBDir)
        If Dat.Rows.Count > 0 Then
            BogoState = Trim(Dat.Rows(0).Item("dm_bogostate") & "")
            Exists = True
        End If
        Dat = Nothing
        If CancelBogo = True Then
            If BogoState = "1" Then
                Msg("해당 보고건은 이미 취소되었습니다.")
            Else
                Exists = False
            End If

        Else
            If Exists = True Then Msg("사용자보고 식별번호가 중복되었습니다. 확인해주세요.")
        End If

        Return Exists
    End Function

    ''' <summary>
    ''' 사용자보고 일련번호 중복유무 체크
    ''' </summary>
    ''' <param name="UserNo"></param>
    ''' <param name="UserLineNO"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function UserLineNO_Exists(UserNo As String, UserLineNO As String) As Boolean
        Dim Sql As String

        Sql = " SELECT 1 FROM drugproduct "
        Sql += " WHERE dp_userno = '" & UserNo & "' "
        Sql += " AND dp_userlineno = '" & UserLineNO & "' "

        If My_SELECT(Connection, Sql, WSREC.DBDir).Rows.Count > 0 Then
            Return True
        Else
            Return False
        End If

    End Function

    Friend Sub dmReadFromDT(dR As DataRow, ByRef dmR As DrugManagementRecord)

        Dim field As Func(Of String, Object) = Function(Str As String)
                                                   If dR.Table.Columns.Contains(Str) Then
                                                       Return dR.Item(Str)
                                                   Else
                                                       Return Nothing
                                                   End If
                                               End Function
        dmR = New DrugManagementRecord
        With dmR
            .Saup = field("dm_saup")
            .Key = field("dm_key")
            .UserNo = field("dm_userno")
            .Ymd = field("dm_ymd")
            .BogoYmd = field("dm_bogoymd")
            .DrugNo = field("dm_drugno")
            .Gubun = field("dm_gubun")
            .RefUserNo = field("dm_refuserno")
            .BogoCode = field("dm_bogocode")
            .BogoState = field("dm_bogostate")
            .Bigo = Trim(field("dm_bigo") & "")
            .SubulBigo = Trim(field("dm_subulbigo") & "")
            .BogoName = field("dm_bogoname")
            .BogoCompany = field("dm_bogocompany")
            .Name = field("dm_name")
            .Tel = field("dm_tel")
            .HpTel = field("dm_hptel")
            .RND = field("dm_rnd")
            .OpDrugCompany = field("dm_opdrugcompany")
            .OpDrugNo = field("dm_opdrugno")
            .OpStorage = field("dm_opstorage")
            .ToyakGubun = field("dm_toyakgubun")
            .ToyakYuhyung = field("dm_toyakyuhyung")
            .ToyakYuhyungValue = field("toyakyuhyungvalue") & ""
            .ToyakChart = field("dm_toyakuserno")
            .ToyakSuName = field("dm_toyaksuname")
            .ToyakYoyangKiho = field("dm_toyakyoyangkiho")
            .ToyakHospital = field("dm_toyakhospital")
            .ToyakJongbl = field("dm_toyakjongbl")
            .ToyakMeonheo = field("dm_toyakmeonheo")
            .ToyakDoctor = field("dm_toyakdoctor")
            .ToyakGyobu = field("dm_toyakgyobu")
            .ToyakSkCode = field("dm_toyakskcode")
            .DsGubun = field("dm_dsgubun")
            .DsWay = field("dm_dsway")
            .DsSayu = field("dm_dssayu")
            .DsPlace = field("dm_dsplace")
            .DsYmd = field("dm_dsymd")
            .DsOffice = field("dm_dsoffice")
            .Transfer = field("dm_transfer")
            .FileCnt = field("dm_filecnt")
            .NimsID = field("dm_nimsid")
            .InUser = field("dm_inuser")
            .InDate = field("dm_indate")
            .Send = field("dm_send")
            .Chart = field("dm_chart")
            .Weibgu = field("dm_weibgu")
            .Yuhyung = field("dm_yuhyung")

            .Jinchal = field("dm_jinchal")
            .Check = field("dm_check")
        End With

    End Sub

    Friend Sub dpReadFromDT(dR As DataRow, ByRef dpR As DrugProductRecord)

        Dim field As Func(Of String, Object) = Function(Str As String)
                                                   If dR.Table.Columns.Contains(Str) Then
                                                       Return dR.Item(Str)
                                                   Else
                                                       Return Nothing
                                                   End If
                                               End Function
        dpR = New DrugProductRecord
        With dpR
            .Saup = field("dp_saup")
            .UserNo = field("dp_userno")
            .UserLineNo = field("dp_userlineno")
            .Storage = field("dp_storage")
            .mtCode = field("dp_mtcode")
            .Code = field("dp_code")
            .JejoNo = field("dp_jejono")
            .ilNo = field("dp_ilno")
            .USu = field("dp_usu")
            .PrdUDanwi = field("dp_prdudanwi")
            .NSu = field("dp_nsu")
            .PrdNDanwi = field("dp_prdndanwi")
            .Myung = field("dp_myung")
            .Barcode = field("dp_barcode")
            .PrdUSu = field("dp_prdusu")
            .PrdNSu = field("dp_prdnsu")
            .Validity = field("dp_validity")
            .Special = field("dp_special")
            .InDate = field("dp_indate")
            .DC = field("dp_dc")
            .hToyak = field("dp_htoyak")
            .ilto = field("dp_ilto")
            .haesu = field("dp_haesu")
            .Chongto = field("dp_chongto")
            .TotalAct = field("dp_totalact")
            .OutAmount = field("dp_outamount")
            .DsAmount = field("dp_dsamount")
        End With

    End Sub

    Friend Sub dplReadFromDT(dR As DataRow, ByRef dplR As DrugProductListRecord)

        Dim field As Func(Of String, Object) = Function(Str As String)
                                                   If dR.Table.Columns.Contains(Str) Then
                                                       Return dR.Item(Str)
                                                   Else
                                                       Return Nothing
                                                   End If
                                               End Function

        dplR = New DrugProductListRecord
        With dplR
            .Auto = field("dpl_auto")
            .Saup = Trim(field("dpl_saup") & "")
            .UserNo = Trim(field("dpl_userno") & "")
            .UserLineNo = Trim(field("dpl_userlineno") & "")
            .Code = Trim(field("dpl_code") & "")
            .Myung = Trim(field("dpl_myung") & "")
            .JejoNO = Trim(field("dpl_jejono") & "")
            .ilNO = Trim(field("dpl_ilno") & "")
            .Storage = Trim(field("dpl_storage") & "")
            .YsCode = Trim(field("dpl_yscode") & "")
            .yCode = Trim(field("dpl_ycode") & "")
            .Special = Trim(field("dpl_special") & "")
            .BarCode = Trim(field("dpl_barcode") & "")
            .Validity = Trim(field("dpl_validity") & "")
            .PrdNSu = field("dpl_prdnsu")
            .PrdNDanwi = Trim(field("dpl_prdndanwi") & "")
            .PrdUSu = field("dpl_prdusu")
            .PrdUDanwi = Trim(field("dpl_prdudanwi") & "")

            .inAmount = field("dpl_inamount")
            .OutAmount = field("dpl_outamount")
            .DsAmount = field("dpl_dsamount")
            .inOut = Trim(field("dpl_inout") & "")
            .InUser = Trim(field("dpl_inuser") & "")
            .InDate = Trim(field("dpl_indate") & "")
            .DC = Trim(field("dpl_dc") & "")
            .DCUser = Trim(field("dpl_dcuser") & "")
            .DCDate = Trim(field("dpl_dcdate") & "")
            .JyAuto = Val(field("dpl_jyauto") & "")
            .Chart = Trim(field("dpl_chart") & "")
            .Weibgu = Trim(field("dpl_weibgu") & "")
            .Ymd = Trim(field("dpl_ymd") & "")
            .Yuhyung = Trim(field("dpl_yuhyung") & "")
            .Jinchal = Trim(field("dpl_jinchal") & "")
        End With

    End Sub

    Friend Sub BogoStateUpdate(dmR As DrugManagementRecord, dmBogoState As String)
        Dim Sql As String

        Sql = " UPDATE drugmanagement SET dm_bogostate = '" & dmBogoState & "' "
        Sql += " WHERE dm_userno = '" & dmR.RefUserNo & "' "
        My_EXECUTE(Connection, Sql, WSREC.DBDir)

        Sql = " UPDATE drugproduct SET dp_dc = '1' "
        Sql += " WHERE dp_userno = '" & dmR.RefUserNo & "' "
        My_EXECUTE(Connection, Sql, WSREC.DBDir)

        Sql = " UPDATE drugproductlist SET dpl_dc = '1', "
        Sql += " dpl_dcuser = '" & dmUsrR.ID & "', "
        Sql += " dpl_dcusername = '" & dmUsrR.Name & "', "
        Sql += " dpl_dcdate = '" & dmR.InDate & "' "
        Sql += " WHERE dpl_userno = '" & dmR.RefUserNo & "' "
        My_EXECUTE(Connection, Sql, WSREC.DBDir)
    End Sub

    Friend Sub JyEtc18Update(Saup As String, jyYmd As String, jyAuto As Integer, Value As String, UserNo As String)

        If jyAuto = 0 Then Exit Sub

        Dim Sql = " UPDATE jy" & Left(jyYmd, 6) & " SET " & NewLine _
                & " jy_etc18 = '" & Value & "', " & NewLine _
                & " jy_etc19 = '" & UserNo & "' " & NewLine _
                & " WHERE jy_auto = " & jyAuto

        My_EXECUTE(Connection, Sql, WSREC.JinryoDir & Saup)

    End Sub

#Region " INSERT QUERY "
    Friend Function DrugMSave(dmR As DrugManagementRecord) As Boolean

        Select Case dmR.BogoCode
            Case "1", "2"

                If dmR.Gubun = "MCM" Then
                    For i As Integer = 0 To dmR.ListDpR.Count - 1
                        Dim dpR = dmR.ListDpR(i)
                        Call JyEtc18Update(dmR.Saup, dpR.JyR.Ymd, dpR.JyR.Auto, "0", "")
                    Next
                End If

                Call BogoStateUpdate(dmR, dmR.BogoCode)


        End Select

        Call Insert_DrugManagement(dmR)

        If dmR.BogoCode <> "1" Then
            For i As Integer = 0 To dmR.ListDpR.Count - 1
                Dim dpR = dmR.ListDpR(i)

                dpR.Special = IIf(Trim(dpR.Special) = "중점관리대상" Or Trim(dpR.Special) = "1", "1", "0")
                Call Insert_DrugProduct(dmR, dpR)

                Call Insert_Drugproductlist(dmR, dpR, dmR.Gubun)
            Next
        End If

        Return True
    End Function


    Friend Function CheckBogoExists(dmGubun As String, Saup As String, Code As String, Jejono As String, ilno As String) As Boolean
        Dim Sql As String = " SELECT 1 FROM drugproduct " & NewLine _
                             & " INNER JOIN drugmanagement " & NewLine _
                             & " ON dp_userno = dm_userno " & NewLine _
                             & " WHERE dp_saup = '" & Saup & "' " & NewLine _
                             & " AND dp_code = '" & Code & "' " & NewLine _
                             & " AND dp_jejono = '" & Jejono & "' " & NewLine _
                             & " AND dp_ilno = '" & ilno & "' " & NewLine _
                             & " AND dp_dc <> '1' " & NewLine _
                             & " AND dm_gubun = '" & dmGubun & "' "
        If My_SELECT(Connection, Sql, WSREC.DBDir).Rows.Count = 0 Then Return False
        Return True
    End Function

    Friend Sub Insert_DrugManagement(dmR As DrugManagementRecord,
                                     Optional CheckIndex As Integer = 0,
                                     Optional Chart As String = "", Optional Weibgu As String = "", Optional Yuhyung As String = "", Optional Jinchal As String = "")

        Dim Sql As String
        Dim Tbl = IIf(CheckIndex = 0, "drugmanagement", "drugmanagementcheck")
        Dim ValueStr As String
        If dmR.ToyakYuhyung = "01" Then
            ValueStr = "''"
        Else
            ValueStr = EncSql(dmR.ToyakYuhyungValue)
        End If

        Sql = " INSERT INTO " & Tbl & "(" & NewLine _
            & " dm_saup, dm_key, dm_userno, dm_ymd, dm_bogoymd, dm_drugno, " & NewLine _
            & " dm_gubun, dm_refuserno, dm_bogocode, dm_bogostate, dm_bigo, dm_subulbigo, dm_bogoname, " & NewLine _
            & " dm_bogocompany, dm_name, dm_tel, dm_hptel, dm_rnd, dm_opdrugcompany, " & NewLine _
            & " dm_opdrugno, dm_opstorage, " & NewLine _
            & " dm_toyakgubun, dm_toyakyuhyung, dm_toyakyuhyungvalue, dm_toyakuserno, dm_toyaksuname, dm_toyakyoyangkiho, dm_toyakhospital, " & NewLine _
            & " dm_toyakjongbl, dm_toyakmeonheo, dm_toyakdoctor, dm_toyakgyobu, dm_toyakskcode, " & NewLine _
            & " dm_dsgubun, dm_dssayu, dm_dsway, dm_dsplace, dm_dsymd, dm_dsoffice, " & NewLine _
            & " dm_transfer, dm_filecnt, dm_nimsid, dm_inuser, dm_indate, dm_send " & NewLine

        If CheckIndex = 1 Then
            Sql += ", dm_chart , dm_weibgu, dm_yuhyung, dm_jinchal " & NewLine
        End If

        Sql += " ) VALUES(" & NewLine _
            & " '" & dmR.Saup & "', '" & dmR.Key & "', '" & dmR.UserNo & "', '" & dmR.Ymd & "', '" & Left(dmR.InDate, 8) & "', '" & dmR.DrugNo & "', " & NewLine _
            & " '" & dmR.Gubun & "', '" & dmR.RefUserNo & "', '" & dmR.BogoCode & "', '0', '" & SqlStr(dmR.Bigo) & "', '" & SqlStr(dmR.SubulBigo) & "', '" & SqlStr(dmR.BogoName) & "', " & NewLine _
            & " '" & SqlStr(dmR.BogoCompany) & "', '" & SqlStr(dmR.Name) & "', '" & SqlStr(dmR.Tel) & "', '" & SqlStr(dmR.HpTel) & "', " & dmR.RND & ", '" & SqlStr(dmR.OpDrugCompany) & "', " & NewLine _
            & " '" & dmR.OpDrugNo & "', '" & dmR.OpStorage & "', " & NewLine _
            & " '" & dmR.ToyakGubun & "', '" & dmR.ToyakYuhyung & "', " & ValueStr & ", '" & dmR.ToyakChart & "', '" & SqlStr(dmR.ToyakSuName) & "', '" & dmR.ToyakYoyangKiho & "', '" & SqlStr(dmR.ToyakHospital) & "', " & NewLine _
            & " '" & dmR.ToyakJongbl & "', '" & dmR.ToyakMeonheo & "', '" & SqlStr(dmR.ToyakDoctor) & "', '" & dmR.ToyakGyobu & "', '" & dmR.ToyakSkCode & "', " & NewLine _
            & " '" & dmR.DsGubun & "', '" & dmR.DsSayu & "', '" & dmR.DsWay & "', '" & SqlStr(dmR.DsPlace) & "', '" & dmR.DsYmd & "', '" & SqlStr(dmR.DsOffice) & "', " & NewLine _
            & " '" & dmR.Transfer & "', " & dmR.FileCnt & ", '" & dmR.NimsID & "', '" & dmUsrR.ID & "', '" & dmR.InDate & "', '" & dmR.Send & "' " & NewLine

        If CheckIndex = 1 Then
            Sql += ", '" & Chart & "', '" & Weibgu & "', '" & Yuhyung & "', '" & Jinchal & "' " & NewLine
        End If

        Sql += " ) "

        My_EXECUTE(Connection, Sql, WSREC.DBDir)
    End Sub

    Friend Sub Insert_DrugProduct(dmR As DrugManagementRecord, dpR As DrugProductRecord)

        Dim Sql As String

        Sql = " INSERT INTO drugproduct(" & NewLine _
            & " dp_saup, dp_userno, dp_userlineno, dp_storage, dp_mtcode, dp_code, " & NewLine _
            & " dp_jejono, dp_ilno, dp_usu, dp_prdudanwi, dp_nsu, " & NewLine _
            & " dp_prdndanwi, dp_myung, dp_barcode, dp_prdusu, dp_prdnsu, " & NewLine _
            & " dp_validity, dp_special, dp_indate, dp_dc, dp_htoyak, dp_ilto, " & NewLine _
            & " dp_haesu, dp_chongto, dp_totalact, dp_outamount, dp_dsamount, dp_dsdanwi " & NewLine _
            & " ) VALUES(" & NewLine _
            & " '" & dmR.Saup & "', '" & dmR.UserNo & "', '" & dpR.UserLineNo & "', '" & dpR.Storage & "', '" & dpR.mtCode & "', '" & SqlStr(dpR.Code) & "', " & NewLine _
            & " '" & SqlStr(dpR.JejoNo) & "', '" & SqlStr(dpR.ilNo) & "', '" & dpR.USu & "', '" & SqlStr(dpR.PrdUDanwi) & "', '" & dpR.NSu & "', " & NewLine _
            & " '" & SqlStr(dpR.PrdNDanwi) & "', '" & SqlStr(dpR.Myung) & "', '" & SqlStr(dpR.Barcode) & "', '" & dpR.PrdUSu & "', '" & dpR.PrdNSu & "', " & NewLine _
            & " '" & dpR.Validity & "', '" & dpR.Special & "', '" & dmR.InDate & "', '0', " & dpR.hToyak & ", " & dpR.ilto & ", " & NewLine _
            & "  " & dpR.haesu & ", " & dpR.Chongto & ", " & dpR.TotalAct & ", " & dpR.OutAmount & ", " & dpR.DsAmount & ", '" & SqlStr(dpR.PrdNDanwi) & "' " & NewLine _
            & " ) "

        My_EXECUTE(Connection, Sql, WSREC.DBDir)

    End Sub

    Friend Sub Insert_Drugproductlist(dmR As DrugManagementRecord, dpR As DrugProductRecord, dmGubun As String)

        Dim Sql As String = ""

        Select Case dmGubun
            Case "PCM"
                Dim inAmount As Decimal = ((dpR.USu * dpR.PrdNSu) + dpR.NSu)

                Sql = " INSERT INTO drugproductlist (" & NewLine _
                    & " dpl_saup, dpl_userno, dpl_userlineno, dpl_code, dpl_myung, " & NewLine _
                    & " dpl_jejono, dpl_ilno,dpl_storage, dpl_yscode, dpl_ycode, dpl_special, " & NewLine _
                    & " dpl_barcode, dpl_validity, dpl_prdnsu, dpl_prdndanwi, dpl_prdusu, dpl_prdudanwi, " & NewLine _
                    & " dpl_inamount, dpl_outamount, dpl_dsamount, dpl_inout, dpl_inuser, dpl_inusername, dpl_indate " & NewLine _
                    & " ) VALUES ( " & NewLine _
                    & " '" & dmR.Saup & "', '" & dmR.UserNo & "', '" & dpR.UserLineNo & "', '" & SqlStr(dpR.Code) & "', '" & SqlStr(dpR.Myung) & "', " & NewLine _
                    & " '" & SqlStr(dpR.JejoNo) & "', '" & SqlStr(dpR.ilNo) & "', '" & dpR.Storage & "', '', '" & dpR.yCode & "', '" & dpR.Special & "', " & NewLine _
                    & " '" & SqlStr(dpR.Barcode) & "', '" & dpR.Validity & "', " & dpR.PrdNSu & ", '" & SqlStr(dpR.PrdNDanwi) & "', " & dpR.PrdUSu & ", '" & SqlStr(dpR.PrdUDanwi) & "', " & NewLine _
                    & "  " & inAmount & ", 0, 0, '0', '" & dmUsrR.ID & "', '" & dmUsrR.Name & "', '" & dmR.InDate & "' " & NewLine _
                    & " )"
                My_EXECUTE(Connection, Sql, WSREC.DBDir)

            Case "MCM", "PMM"
                Sql = " INSERT INTO drugproductlist (" & NewLine _
                    & " dpl_saup, dpl_userno, dpl_userlineno, dpl_code, dpl_myung, " & NewLine _
                    & " dpl_jejono, dpl_ilno, dpl_storage, dpl_yscode, dpl_ycode, dpl_special, " & NewLine _
                    & " dpl_barcode, dpl_validity, dpl_prdnsu, dpl_prdndanwi, dpl_prdusu, dpl_prdudanwi, " & NewLine _
                    & " dpl_inamount, dpl_outamount, dpl_dsamount, dpl_inout, " & NewLine _
                    & " dpl_inuser, dpl_inusername, dpl_indate, " & NewLine _
                    & " dpl_jyauto, dpl_chart, dpl_weibgu, dpl_ymd, dpl_yuhyung, dpl_jinchal " & NewLine _
                    & " ) VALUES ( " & NewLine _
                    & " '" & dmR.Saup & "', '" & dpR.UserNo & "', '" & dpR.UserLineNo & "', '" & SqlStr(dpR.Code) & "', '" & SqlStr(dpR.Myung) & "', " & NewLine _
                    & " '" & SqlStr(dpR.JejoNo) & "', '" & SqlStr(dpR.ilNo) & "', '" & dpR.Storage & "', '" & dpR.ysCode & "', '" & dpR.yCode & "', '" & dpR.Special & "', " & NewLine _
                    & " '" & SqlStr(dpR.Barcode) & "', '" & dpR.Validity & "', " & dpR.PrdNSu & ", '" & SqlStr(dpR.PrdNDanwi) & "', " & dpR.PrdUSu & ", '" & SqlStr(dpR.PrdUDanwi) & "', " & NewLine _
                    & "  " & dpR.NSu * -1 & ", " & dpR.NSu - dpR.DsAmount & ", " & dpR.DsAmount & ", '1', " & NewLine _
                    & " '" & dmUsrR.ID & "', '" & dmUsrR.Name & "', '" & dmR.InDate & "', " & NewLine _
                    & "  " & dpR.JyR.Auto & ", '" & dpR.JyR.Chart & "', '" & dpR.JyR.Weibgu & "', '" & dpR.JyR.Ymd & "', '" & dpR.JyR.Yuhyung & "', '" & dpR.JyR.Jinchal & "' " & NewLine _
                    & " )"

                My_EXECUTE(Connection, Sql, WSREC.DBDir)

                Select Case dmGubun
                    Case "MCM"
                        Call JyEtc18Update(dmR.Saup, dpR.JyR.Ymd, dpR.JyR.Auto, "1", dmR.UserNo)
                End Select

            Case "AAR"
                Dim inAmount As Decimal = ((dpR.USu * dpR.PrdNSu) + dpR.NSu)
                Dim AarInAmount As Decimal = IIf(dpR.mtCode = "1102", inAmount * -1, 0)

                Sql = " INSERT INTO drugproductlist (" & NewLine _
                    & " dpl_saup, dpl_userno, dpl_userlineno, dpl_code, dpl_myung, " & NewLine _
                    & " dpl_jejono, dpl_ilno,dpl_storage, dpl_yscode, dpl_ycode, dpl_special, " & NewLine _
                    & " dpl_barcode, dpl_validity, dpl_prdnsu, dpl_prdndanwi, dpl_prdusu, dpl_prdudanwi, " & NewLine _
                    & " dpl_inamount, dpl_outamount, dpl_dsamount, dpl_inout, dpl_inuser, dpl_inusername, " & NewLine _
                    & " dpl_indate, dpl_dc " & NewLine _
                    & " ) VALUES ( " & NewLine _
                    & " '" & dmR.Saup & "', '" & dmR.UserNo & "', '" & dpR.UserLineNo & "', '" & SqlStr(dpR.Code) & "', '" & SqlStr(dpR.Myung) & "', " & NewLine _
                    & " '" & SqlStr(dpR.JejoNo) & "', '" & SqlStr(dpR.ilNo) & "', '" & dpR.Storage & "', '', '" & dpR.yCode & "', '" & dpR.Special & "', " & NewLine _
                    & " '" & SqlStr(dpR.Barcode) & "', '" & dpR.Validity & "', " & dpR.PrdNSu & ", '" & SqlStr(dpR.PrdNDanwi) & "', " & dpR.PrdUSu & ", '" & SqlStr(dpR.PrdUDanwi) & "', " & NewLine _
                    & "  " & AarInAmount & ", 0, " & inAmount & ", '2', '" & dmUsrR.ID & "', '" & dmUsrR.Name & "', " & NewLine _
                    & " '" & dmR.InDate & "', '0' " & NewLine _
                    & " )"
                My_EXECUTE(Connection, Sql, WSREC.DBDir)

            Case "SMM"
                Dim inAmount As Decimal = ((dpR.USu * dpR.PrdNSu) + dpR.NSu)
                Dim ysInoutCode As String = ""
                Select Case dpR.mtCode
                    Case "1602"  ' 사고건 중 반납
                        ysInoutCode = "3"
                        inAmount *= -1
                    Case "1605"  ' 처방용천 중 용천
                        ysInoutCode = "4"
                End Select
                Sql = " INSERT INTO drugproductlist (" & NewLine _
                    & " dpl_saup, dpl_userno, dpl_userlineno, dpl_code, dpl_myung, " & NewLine _
                    & " dpl_jejono, dpl_ilno,dpl_storage, dpl_yscode, dpl_ycode, dpl_special, " & NewLine _
                    & " dpl_barcode, dpl_validity, dpl_prdnsu, dpl_prdndanwi, dpl_prdusu, dpl_prdudanwi, " & NewLine _
                    & " dpl_inamount, dpl_inout, dpl_inuser, dpl_inusername, dpl_indate " & NewLine _
                    & " ) VALUES ( " & NewLine _
                    & " '" & dmR.Saup & "', '" & dmR.UserNo & "', '" & dpR.UserLineNo & "', '" & SqlStr(dpR.Code) & "', '" & SqlStr(dpR.Myung) & "', " & NewLine _
                    & " '" & SqlStr(dpR.JejoNo) & "', '" & SqlStr(dpR.ilNo) & "', '" & dpR.Storage & "', '', '" & dpR.yCode & "', '" & dpR.Special & "', " & NewLine _
                    & " '" & SqlStr(dpR.Barcode) & "', '" & dpR.Validity & "', " & dpR.PrdNSu & ", '" & SqlStr(dpR.PrdNDanwi) & "', " & dpR.PrdUSu & ", '" & SqlStr(dpR.PrdUDanwi) & "', " & NewLine _
                    & "  " & inAmount & ", '" & ysInoutCode & "', '" & dmUsrR.ID & "', '" & dmUsrR.Name & "', '" & dmR.InDate & "' " & NewLine _
                    & " )"
                My_EXECUTE(Connection, Sql, WSREC.DBDir)

            Case "TNT"
                Dim inAmount As Decimal = ((dpR.USu * dpR.PrdNSu) + dpR.NSu)
                Sql = " INSERT INTO drugproductlist (" & NewLine _
                    & " dpl_saup, dpl_userno, dpl_userlineno, dpl_code, dpl_myung, " & NewLine _
                    & " dpl_jejono, dpl_ilno,dpl_storage, dpl_yscode, dpl_ycode, dpl_special, " & NewLine _
                    & " dpl_barcode, dpl_validity, dpl_prdnsu, dpl_prdndanwi, dpl_prdusu, dpl_prdudanwi, " & NewLine _
                    & " dpl_inamount, dpl_inout, dpl_inuser, dpl_inusername, dpl_indate " & NewLine _
                    & " ) VALUES ( " & NewLine _
                    & " '" & dmR.Saup & "', '" & dmR.UserNo & "', '" & dpR.UserLineNo & "', '" & SqlStr(dpR.Code) & "', '" & SqlStr(dpR.Myung) & "', " & NewLine _
                    & " '" & SqlStr(dpR.JejoNo) & "', '" & SqlStr(dpR.ilNo) & "', '" & dpR.Storage & "', '', '" & dpR.yCode & "', '" & dpR.Special & "', " & NewLine _
                    & " '" & SqlStr(dpR.Barcode) & "', '" & dpR.Validity & "', " & dpR.PrdNSu & ", '" & SqlStr(dpR.PrdNDanwi) & "', " & dpR.PrdUSu & ", '" & SqlStr(dpR.PrdUDanwi) & "', " & NewLine _
                    & "  " & inAmount * -1 & ", '5', '" & dmUsrR.ID & "', '" & dmUsrR.Name & "', '" & dmR.InDate & "' " & NewLine _
                    & " )"
                My_EXECUTE(Connection, Sql, WSREC.DBDir)

            Case "TNI"
                Dim inAmount As Decimal = ((dpR.USu * dpR.PrdNSu) + dpR.NSu)
                Sql = " INSERT INTO drugproductlist (" & NewLine _
                    & " dpl_saup, dpl_userno, dpl_userlineno, dpl_code, dpl_myung, " & NewLine _
                    & " dpl_jejono, dpl_ilno,dpl_storage, dpl_yscode, dpl_ycode, dpl_special, " & NewLine _
                    & " dpl_barcode, dpl_validity, dpl_prdnsu, dpl_prdndanwi, dpl_prdusu, dpl_prdudanwi, " & NewLine _
                    & " dpl_inamount, dpl_inout, dpl_inuser, dpl_inusername, dpl_indate " & NewLine _
                    & " ) VALUES ( " & NewLine _
                    & " '" & dmR.Saup & "', '" & dmR.UserNo & "', '" & dpR.UserLineNo & "', '" & SqlStr(dpR.Code) & "', '" & SqlStr(dpR.Myung) & "', " & NewLine _
                    & " '" & SqlStr(dpR.JejoNo) & "', '" & SqlStr(dpR.ilNo) & "', '" & dpR.Storage & "', '', '" & dpR.yCode & "', '" & dpR.Special & "', " & NewLine _
                    & " '" & SqlStr(dpR.Barcode) & "', '" & dpR.Validity & "', " & dpR.PrdNSu & ", '" & SqlStr(dpR.PrdNDanwi) & "', " & dpR.PrdUSu & ", '" & SqlStr(dpR.PrdUDanwi) & "', " & NewLine _
                    & "  " & inAmount & ", '6', '" & dmUsrR.ID & "', '" & dmUsrR.Name & "', '" & dmR.InDate & "' " & NewLine _
                    & " )"
                My_EXECUTE(Connection, Sql, WSREC.DBDir)

        End Select

    End Sub

    Friend Sub YsUpdate(YsCode As String, DrugMCode As String)
        Dim Sql As String = " UPDATE ys SET "
        Sql += NewLine & " ys_etc8 = CONCAT('" & DrugMCode & "', MID(ys_etc8, 2)) "
        Sql += NewLine & " WHERE ys_code IN ('" & YsCode & "')"
        My_EXECUTE(Connection, Sql, WSREC.DBDir)

    End Sub
#End Region

    Friend Function Set_LoginData(Saup As String, ByRef LogR As LoginRecord) As Boolean

        Dim Dat As DataTable
        Dim Sql As String

        Sql = " SELECT * FROM drugmanagementbase "
        If Saup <> "" Then
            Sql += " WHERE dmb_saup = '" & Saup & "' "
        End If

        Dat = My_SELECT(Connection, Sql, WSREC.DBDir)

        If Dat.Rows.Count > 0 Then
            With Dat.Rows(0)
                LogR.Saup = Saup
                LogR.DrugNo = .Item("dmb_drugno")
                LogR.Company = .Item("dmb_company")
                LogR.BogoName = .Item("dmb_bogoname")
                LogR.Name = .Item("dmb_name")
                LogR.Tel = .Item("dmb_tel")
                LogR.HpTel = .Item("dmb_hptel")
                LogR.NimsID = .Item("dmb_nimsid")
                LogR.NimsKey = .Item("dmb_nimskey")
                LogR.NimsEncKey = .Item("dmb_nimsenckey")
            End With
        Else
            Msg("마약류통합관리시스템 기본정보가 존재하지 않습니다. 먼저 등록해주세요.")
            LogR = New LoginRecord
            Return False
        End If

        Return LoginCheck(LogR)

    End Function

    Friend Function LoginCheck(LogR As LoginRecord) As Boolean
        If Trim(LogR.NimsKey) = "" Then
            Msg("인증키가 누락되었습니다. 설정에서 확인해주세요.")
            Return False
        ElseIf Trim(LogR.DrugNo) = "" Then
            Msg("마약류취급자 식별번호가 누락되었습니다. 설정에서 확인해주세요.")
            Return False
        ElseIf Trim(LogR.Company) = "" Then
            Msg("업체(기관명)가 누락되었습니다. 설정에서 확인해주세요.")
            Return False
        ElseIf Trim(LogR.NimsEncKey) = "" Then
            Msg("암호화키가 누락되었습니다. 설정에서 확인해주세요.")
            Return False
        ElseIf Trim(LogR.NimsID) = "" Then
            Msg("마약류통합관리시스템 아이디가 누락되었습니다. 설정에서 확인해주세요.")
            Return False
        End If
        Return True
    End Function

    Friend Sub SaupComboSet(Cmb As ComboBoxEx, Optional AddAll As Boolean = False)
        Dim Dat As DataTable
        Dim Sql As String

        Dim ComboText As String = Cmb.Text
        Cmb.Items.Clear()

        If AddAll = True Then
            Cmb.Items.Add("전체사업자")
        End If

        Sql = " SELECT DISTINCT doctor_saup FROM doctor "
        Sql += " ORDER BY doctor_saup ASC "

        Dat = My_SELECT(Connection, Sql, WSREC.DBDir)

        If Dat.Rows.Count = 0 Then
            Cmb.Enabled = False
            Exit Sub
        End If

        For Each row As DataRow In Dat.Rows
            Cmb.Items.Add(row.Item("doctor_saup") & " 사업자")
        Next
        Dat = Nothing

        If Cmb.Items.Count > 0 Then Cmb.SelectedIndex = 0
        If Cmb.Items.Count = 1 Then
            Cmb.Enabled = False
        End If

        If Trim(ComboText) <> "" Then Cmb.Text = ComboText

    End Sub

    Friend Sub SaupComboSetFromBase(Cmb As ComboBoxEx, Optional BaseSaup As String = "")
        Dim Dat As DataTable
        Dim Sql As String

        Cmb.Items.Clear()

        Sql = " SELECT dmb_saup FROM drugmanagementbase "
        Sql += " ORDER BY dmb_saup "

        Dat = My_SELECT(Connection, Sql, WSREC.DBDir)

        If Dat.Rows.Count = 0 Then
            Msg("마약류통합관리시스템 기본데이터먼저 등록해주세요.")

            Exit Sub
        End If

        For Each row As DataRow In Dat.Rows
            Cmb.Items.Add(row.Item("dmb_saup") & " 사업자")
        Next
        Dat = Nothing

        If Cmb.Items.Count > 0 Then Cmb.SelectedIndex = 0
        Cmb.Enabled = IIf(Cmb.Items.Count = 1, False, True)
        Cmb.DropDownStyle = ComboBoxStyle.DropDownList

        If BaseSaup <> "" Then
            Cmb.Text = BaseSaup & " 사업자"
        End If

    End Sub

    Friend Sub SaupDataSeek(Saup As String, ByRef YoyangKiho As String, ByRef HospitalName As String)
        Dim Dat As DataTable
        Dim Sql As String

        YoyangKiho = ""
        HospitalName = ""

        Sql = " SELECT su_no, su_value FROM setup "
        Sql += " WHERE su_kwamok = '" & Saup & "' "
        Sql += " AND su_no IN ('001', '003') "
        Dat = My_SELECT(Connection, Sql, WSREC.DBDir)

        If Dat.Rows.Count = 0 Then
            Dat = Nothing
            Exit Sub
        End If

        For Each row As DataRow In Dat.Rows
            Dim value As String = Trim(row.Item("su_value") & "")
            Dim jj As String = Trim(row.Item("su_no") & "")
            Select Case jj
                Case "001"
                    YoyangKiho = value
                Case "003"
                    HospitalName = value
            End Select
        Next
        Dat = Nothing

    End Sub

    Friend Function SetupReadSeek(Kwamok As String, SuNo As String) As String
        Dim Dat As DataTable
        Dim Sql As String
        Dim Value As String = ""

        Sql = " SELECT su_no, su_value FROM setup "
        Sql += " WHERE su_kwamok = '" & Kwamok & "' "
        Sql += " AND su_no = '" & SuNo & "' "

        Dat = My_SELECT(Connection, Sql, WSREC.DBDir)

        If Dat.Rows.Count = 0 Then
            Dat = Nothing
            Value = ""
        Else
            Value = Trim(Dat.Rows(0).Item("su_value") & "")
            Dat = Nothing
        End If

        Return Value
    End Function

    Friend Sub SpreadButtonStyle(Cell As FarPoint.Win.Spread.Cell, Text As String, Optional TextColor As Color = Nothing)
        Dim ButtonCellType = New ButtonCellType
        ButtonCellType.Text = Text
        If TextColor = Nothing Then TextColor = Color.Black
        ButtonCellType.TextColor = TextColor
        Cell.CellType = ButtonCellType
    End Sub

    Friend Function BarCode_RFID_Reader(ByRef BarcodeStr As String, ByRef dpR As DrugProductRecord) As Boolean

        BarcodeStr = Split(BarcodeStr, NewLine)(0)
        BarcodeStr = Replace(BarcodeStr, " ", "")

        Dim Gubun As String = Mid(BarcodeStr, 1, 2)
        Dim Key1 As String = Mid(BarcodeStr, 17, 2)
        Dim Key2 As String = Mid(BarcodeStr, 25, 2)

        Dim KeyCheck As Boolean = IIf(Left(BarcodeStr, 1) = "]", True, False)

        'Code ,ilno 할당

        If Len(BarcodeStr) = 13 Then

            dpR.Code = BarcodeStr

        ElseIf Len(BarcodeStr) = 16 And Gubun = "01" Then

            dpR.Code = Mid(BarcodeStr, 4, 13)

        ElseIf Gubun = "01" And (Key1 = "17" Or Key1 = "21") Then

            Barcode_READER(BarcodeStr, dpR)

        ElseIf KeyCheck = True Then

            Barcode_AIM_READER(BarcodeStr, dpR)

        Else

            RFID_READER(BarcodeStr, dpR)

        End If

        ' Code, ilno 둘다 공백이면 False 를 리턴
        If Trim(dpR.Code) = "" And Trim(dpR.ilNo) = "" Then
            dpR = Nothing
            Return False
        Else
            Return True
        End If

    End Function

    Private Sub Barcode_READER(ByRef BarcodeStr As String, ByRef dpR As DrugProductRecord)
        '기존 Barcode 리더기
        'dpProduct_Code , dpIlno

        dpR.Code = Mid(BarcodeStr, 4, 13)

        Dim BarcodeStrDetail As String = Mid(BarcodeStr, 17)

        Dim tmpBarcodeStrDetail() As String = Split(BarcodeStrDetail, "[GS]", , vbTextCompare)
        If tmpBarcodeStrDetail.Length < 2 Then
            tmpBarcodeStrDetail = Split(BarcodeStrDetail, " ", , vbTextCompare)
        End If

        'Detail 제품명이 한 줄임으로 

        If tmpBarcodeStrDetail.Length = 2 Then

            For Each ListBarcodeStrDetail As String In tmpBarcodeStrDetail

                Select Case Left(ListBarcodeStrDetail, 2)
                    Case "17"
                        dpR.Validity = Trim(Mid(ListBarcodeStrDetail, 3, 6))

                        If Mid(ListBarcodeStrDetail, 9, 2) = "10" Then
                            dpR.JejoNo = Trim(Mid(ListBarcodeStrDetail, 11))
                        End If
                    Case "21"
                        dpR.ilNo = Trim(Mid(ListBarcodeStrDetail, 3))
                End Select
            Next
        Else
            Dim Gubun As String = Left(BarcodeStrDetail, 2)
            If Gubun = "17" Then
                dpR.Validity = Mid(BarcodeStrDetail, 3, 6)
                Dim tmp1 As String = Split(Mid(BarcodeStrDetail, 9), "21")(0)
                If Left(tmp1, 2) = "10" Then                             '제조번호 검색
                    dpR.JejoNo = Mid(tmp1, 3)
                    Dim tmp2 As String = Mid(BarcodeStrDetail, tmp1.Length + 9)
                    dpR.ilNo = Mid(tmp2, 3)
                End If
            ElseIf Gubun = "21" Then
                Dim tmp1 As String = Split(BarcodeStrDetail, "17")(0)
                dpR.ilNo = Mid(tmp1, 3)
                Dim tmp2 As String = Mid(BarcodeStrDetail, tmp1.Length + 1)
                dpR.Validity = Mid(tmp2, 3, 6)
                Dim tmp3 As String = Mid(BarcodeStrDetail, tmp1.Length + 9)

                If Left(tmp3, 2) = "10" Then                             '제조번호 검색
                    dpR.JejoNo = Mid(tmp3, 3)
                End If
            End If
        End If
    End Sub

    Private Sub Barcode_AIM_READER(ByRef BarcodeStr As String, ByRef dpR As DrugProductRecord)
        'AIM 바코드..
        dpR.Code = Mid(BarcodeStr, 7, 13)

        Dim tmpBarcodeStrDetail() As String = Split(Mid(BarcodeStr, 20), "[GS]", , vbTextCompare)
        For Each ListBarcodeStrDetail As String In tmpBarcodeStrDetail
            Select Case Left(ListBarcodeStrDetail, 2)
                Case "17"
                    dpR.Validity = Trim(Mid(ListBarcodeStrDetail, 3, 6))

                    If Mid(ListBarcodeStrDetail, 9, 2) = "10" Then
                        dpR.JejoNo = Trim(Mid(ListBarcodeStrDetail, 11))
                    End If
                Case "21"
                    dpR.ilNo = Trim(Mid(ListBarcodeStrDetail, 3))
            End Select
        Next

    End Sub


    Private Sub RFID_READER(ByRef RFID_HexString As String, ByRef dpR As DrugProductRecord)

        'RFID Reader 변환 배치찾았다..
        Dim devScan As String = ""

        Dim Bin16 = New System.Text.StringBuilder

        Try
            For Each Dat As Char In RFID_HexString
                If Uri.IsHexDigit(Dat) = True Then
                    Bin16.Append(Convert.ToString(Convert.ToInt64(Dat, 16), 2).PadLeft(4, "0"))
                End If
            Next
        Catch
            dpR = Nothing
            Exit Sub
        End Try

        Try

            Dim Bin2 As String = Bin16.ToString()


            Dim dXX, cXX As String
            Dim pXX As Integer
            ' GTIN-14
            dXX = Format(Val(Convert.ToString(Convert.ToInt64(Mid(Bin2, 15, 24), 2), 10)), "0000000")
            cXX = Mid(Format(Val(Convert.ToString(Convert.ToInt64(Mid(Bin2, 39, 20), 2), 10)), "000000"), 2, 5)

            cXX = dXX & cXX

            ' CRC-13 검사....
            For k As Integer = 2 To 12 Step 2
                pXX += Val(Mid(cXX, k, 1))
            Next

            pXX *= 3

            Dim qXX As Integer = 0
            For k As Integer = 1 To 11 Step 2
                qXX += Val(Mid(cXX, k, 1))
            Next

            pXX += qXX
            pXX = 10 - (pXX Mod 10)
            pXX = IIf(pXX = 10, 0, pXX)

            dpR.Code = cXX & pXX

            dpR.ilNo = Convert.ToString(Convert.ToInt64(Mid(Bin2, 59, 38), 2), 10)

            If Val(dpR.ilNo) = 0 Then
                dpR.ilNo = ""
            End If
        Catch ex As Exception
            dpR.Code = ""
            dpR.ilNo = ""
        End Try

    End Sub

    Friend Function yCodeSeek(YsCode As String, Optional Ymd As String = "", Optional ByRef Myung As String = "") As String
        Dim Sql As String
        Dim value As String

        If Ymd = "" Then Ymd = Format(Now, "yyyyMMdd")
        Sql = " SELECT jk_ycode, jk_kormyung FROM jk " & NewLine _
            & " WHERE jk_code = '" & YsCode & "' " & NewLine _
            & " AND jk_ymd <= '" & Ymd & "' " & NewLine _
            & " ORDER BY jk_ymd DESC LIMIT 1 "

        Dim Dat As DataTable = My_SELECT(Connection, Sql, WSREC.DBDir)

        If Dat.Rows.Count > 0 Then
            value = Trim(Dat.Rows(0)(0) & "")
            Myung = Trim(Dat.Rows(0)(1) & "")
        Else
            value = ""
            Myung = ""
        End If
        Dat = Nothing

        Return value

    End Function

    Friend Function yCodeSeek_prd(ProductCode As String, Optional ByRef Myung As String = "") As String
        Dim Sql As String
        Dim value As String


        Sql = " SELECT dpc_ycode, dpc_name FROM drugproductcode " & NewLine _
            & " WHERE dpc_code = '" & ProductCode & "' "

        Dim Dat As DataTable = My_SELECT(Connection, Sql, WSREC.DBDir)

        If Dat.Rows.Count > 0 Then
            value = Trim(Dat.Rows(0)(0) & "")
            Myung = Trim(Dat.Rows(0)(1) & "")
        Else
            value = ""
            Myung = ""
        End If
        Dat = Nothing

        Return value

    End Function

    Friend Function GetListYsCodes(yCode As String) As List(Of String)
        Dim Sql As String
        Dim Dat As DataTable

        Dim ysList As New List(Of String)

        ' 보고용 약품코드 속환자와 매핑된 jk_code 를 뽑아온다.
        Sql = " SELECT jk_code FROM jk " & NewLine _
            & " WHERE jk_ycode = '" & yCode & "' " & NewLine _
            & " GROUP BY jk_code "
        Dat = My_SELECT(Connection, Sql, WSREC.DBDir)

        If Dat.Rows.Count = 0 Then
            Return ysList
        End If

        For Each row As DataRow In Dat.Rows
            ysList.Add(Trim(row.Item("jk_code") & ""))
        Next

        '마지막행 날짜에 가장 가까운 ys_code 와 매치 되고 그와 매핑된 ycode 가 클릭한 ys_code 가 맞으면 ys_code리턴
        Dim ysCodeList As New List(Of String)
        For m = 0 To ysList.Count - 1
            Sql = " SELECT jk_ycode, jk_code FROM jk " & NewLine _
                & " WHERE jk_code = '" & ysList(m) & "' " & NewLine _
                & " AND jk_ymd <= '" & Format(Now, "yyyyMMdd") & "' " & NewLine _
                & " ORDER BY jk_ymd DESC LIMIT 1 "

            Dat = My_SELECT(Connection, Sql, WSREC.DBDir)

            If Dat.Rows.Count > 0 Then
                Dim tmpYc As String = Trim(Dat.Rows(0).Item("jk_ycode") & "")
                If yCode = tmpYc Then
                    ysCodeList.Add(Trim(Dat.Rows(0).Item("jk_code") & ""))
                End If
            End If
        Next

        If ysCodeList.Count = 0 Then
            Return ysCodeList
        End If

        '약품사용금지체크, 투여관련속성없는속환자제외 2017-12-02
        ysList.Clear()

        Sql = " " & NewLine _
            & "SELECT ys_code FROM ys " & NewLine _
            & "WHERE ys_code IN ('" & Join(ysCodeList.ToArray, "','") & "') " & NewLine _
            & "AND ys_etc2 IN ('1', '2') "

        Dat = My_SELECT(Connection, Sql, WSREC.DBDir)

        If Dat.Rows.Count = 0 Then
            Return ysList
        End If

        For Each row As DataRow In Dat.Rows
            ysList.Add(row.Item("ys_code") & "")
        Next

        Return ysList
    End Function

#Region " Form Fucntion "

    Friend Sub SelectAllnCursor(MyForm As Control)

        Try
            For Each CTRL As Control In MyForm.Controls
                Dim VarType As Type = CTRL.GetType
                If VarType Is GetType(FpSpread) Then
                    Dim spr As FarPoint.Win.Spread.FpSpread = CTRL
                    spr.SetCursor(FarPoint.Win.Spread.CursorType.Normal, Cursors.Arrow)
                    spr.SetCursor(FarPoint.Win.Spread.CursorType.Button, Cursors.Arrow)
                ElseIf VarType Is GetType(TextBoxX) OrElse VarType Is GetType(TextBox) Then
                    TxtSelectALL(CTRL)
                End If

                If CTRL.HasChildren = True Then SelectAllnCursor(CTRL)
            Next
        Catch ex As Exception
            Msg(ex.ToString)

        End Try

    End Sub

    Friend Sub CtrlEabled(ByVal bool As Boolean, ByVal ParamArray Controls() As Object)
        For Each CTRL In Controls
            CTRL.Enabled = bool
        Next
    End Sub

#End Region

    Friend Function DrugLinkCheck(Code As String, ByRef yCode As String, Optional SearchGubun As Integer = 0) As Boolean

        Dim Dat As DataTable
        Dim Sql = " SELECT dpc_ycode FROM drugproductcode " & NewLine

        Select Case SearchGubun
            Case 0
                Sql += " WHERE dpc_code = '" & Code & "' "
            Case 1
                Sql += " WHERE dpc_ycode = '" & Code & "' "
        End Select

        Dat = My_SELECT(Connection, Sql, WSREC.DBDir)

        If Dat.Rows.Count = 0 Then
            yCode = ""
            Dat = Nothing
            Return False
        Else
            yCode = Trim(Dat.Rows(0).Item("dpc_ycode") & "")
            If yCode = "" Then
                Msg("제품 매칭작업을 다시 해주세요.")
                Return False
            End If
            Dat = Nothing
            Return True
        End If

    End Function

    Friend Sub ReplaceProductDanwi(ProductCode As String, ByRef PrdUdanwi As String, ByRef PrdNDanwi As String, Optional ByRef PrdUSu As Integer = 0, Optional ByRef PrdNsu As Integer = 0)

        Dim Dat As DataTable
        Dim Sql As String

        Sql = " SELECT dpc_prdndanwi, dpc_prdudanwi, dpc_prdusu, dpc_prdnsu FROM drugproductcode " & NewLine _
            & " WHERE dpc_code = '" & ProductCode & "' "
        Dat = My_SELECT(Connection, Sql, WSREC.DBDir)

        If Dat.Rows.Count = 0 Then
            Dat = Nothing
            Exit Sub
        End If

        PrdNDanwi = Trim(Dat.Rows(0).Item("dpc_prdndanwi") & "")
        PrdUdanwi = Trim(Dat.Rows(0).Item("dpc_prdudanwi") & "")
        PrdUSu = Dat.Rows(0).Item("dpc_prdusu")
        PrdNsu = Dat.Rows(0).Item("dpc_prdnsu")

        Dat.Dispose()

    End Sub

    Friend Sub WardComboset(cmb As ComboBoxEx)
        Dim Dat As DataTable
        Dim Sql As String

        Dim Dt = New DataTable

        Dim datrow As DataRow
        Dim datRows As DataRow

        Dim bubunjinryo As String = ""

        Dt.Columns.Add("station", GetType(System.String))
        Dt.Columns.Add("stationname", GetType(System.String))

        If dmUsrR.Part = "9" Or dmUsrR.Bu <> "11" Then

            datRows = Dt.NewRow
            datRows("station") = ""
            datRows("stationname") = "▒▒전체▒▒"
            Dt.Rows.InsertAt(datRows, 0)

        ElseIf dmUsrR.Bu = "11" Then
            bubunjinryo = dmUsrR.Jinchal
        End If

        Sql = " SELECT bsb_station, bsb_stationname FROM bsbase "
        Sql += " WHERE bsb_index = '1' "

        If bubunjinryo <> "" Then
            Sql += " AND bsb_station = '" & bubunjinryo & "' "
        End If

        Sql += " ORDER BY bsb_station ASC "

        Dat = My_SELECT(Connection, Sql, WSREC.DBDir)

        If Dat.Rows.Count > 0 Then
            For Each datrow In Dat.Rows
                datRows = Dt.NewRow
                datRows("station") = Trim(datrow("bsb_station") & "")
                datRows("stationname") = Trim(datrow("bsb_stationname") & "")
                Dt.Rows.Add(datRows)

            Next
        End If

        cmb.DisplayMember = "stationname"
        cmb.ValueMember = "station"

        cmb.DataSource = New BindingSource(Dt, Nothing)
    End Sub

    Friend Sub JinComboset(cmb As ComboBoxEx, Ymd As String)
        Dim Dat As DataTable
        Dim Sql As String

        Dim ResultStr As String = "^"

        Dim datrow As DataRow
        Dim datRows As DataRow
        Dim ComboText As String = ""

        Dim Dt = New DataTable

        Dim bubunjinryo As String = ""

        Dt.Columns.Add("code", GetType(System.String))
        Dt.Columns.Add("myung", GetType(System.String))

        If dmUsrR.Part = "9" Or dmUsrR.Bu <> "06" Then

            datRows = Dt.NewRow
            datRows("code") = ""
            datRows("myung") = "▒▒전체▒▒"
            Dt.Rows.InsertAt(datRows, 0)

        ElseIf dmUsrR.Bu = "06" Then
            bubunjinryo = dmUsrR.Jinchal
        End If

        If cmb.Text <> "" Then ComboText = cmb.Text
        cmb.DataSource = Nothing

        Sql = " SELECT doctor_code, doctor_myung, doctor_jungji FROM doctor " & NewLine _
            & " WHERE (( doctor_jungji = '' AND doctor_ymd <= '" & Ymd & "' ) " & NewLine _
            & " OR ( doctor_jungji <> '' AND doctor_ymd <= '" & Ymd & "' AND doctor_jungji >= '" & Ymd & "' )) " & NewLine

        If bubunjinryo <> "" Then
            Sql += " AND doctor_code = '" & bubunjinryo & "' "
        End If

        Sql += " ORDER BY doctor_code ASC, doctor_ymd DESC "

        Dat = My_SELECT(Connection, Sql, WSREC.DBDir)

        If Dat.Rows.Count > 0 Then


            For Each datrow In Dat.Rows

                Dim jincode = Trim(datrow("doctor_code") & "")

                If Trim(ResultStr) <> Trim(jincode) Then
                    Dim jinmyung = Trim(datrow("doctor_myung") & "")
                    datRows = Dt.NewRow
                    datRows("code") = jincode
                    datRows("myung") = jincode & " " & jinmyung
                    Dt.Rows.Add(datRows)

                    ResultStr = Trim(jincode)

                End If

            Next
        End If

        cmb.DisplayMember = "myung"
        cmb.ValueMember = "code"

        cmb.DataSource = New BindingSource(Dt, Nothing)

        If ComboText <> "" Then cmb.Text = ComboText

    End Sub

    Friend Function BsCodeSeek(Weibgu As String, Chart As String, Ymd As String) As String

        Dim Dat As DataTable
        Dim Sql As String

        If Weibgu <> "1" Then Return ""

        Sql = " SELECT bsh_ymd, bsh_bscode FROM bsh " & NewLine _
            & " WHERE bsh_chart = '" & Chart & "' " & NewLine _
            & " AND bsh_ymd <= '" & Ymd & "' " & NewLine _
            & " ORDER BY bsh_ymd DESC " & NewLine _
            & " LIMIT 1 "

        Dat = My_SELECT(Connection, Sql, WSREC.DBDir)

        If Dat.Rows.Count = 0 Then
            Return ""
        Else
            Return Trim(Dat.Rows(0).Item("bsh_bscode") & "")
        End If

    End Function

    Friend Function StationSeek(BsCode As String) As String

        Dim Dat As DataTable
        Dim Sql As String

        If Trim(BsCode) = "" Then Return ""

        Sql = " SELECT bsb_station FROM bsbase " & NewLine _
            & " WHERE bsb_index = '2' " & NewLine _
            & " AND bsb_ward = '" & Left(BsCode, 3) & "' "

        Dat = My_SELECT(Connection, Sql, WSREC.DBDir)

        If Dat.Rows.Count = 0 Then
            Return ""
        Else
            Return Trim(Dat.Rows(0).Item("bsb_station") & "")
        End If

    End Function

#Region " 접두사 중간은 테이블,  접미사 중간은  필드 "

    Friend Function TableCheck(DBName As String, TblName As String)

        Dim sql As String
        Dim result As Boolean = False

        sql = " SHOW TABLES FROM " & DBName & " LIKE " & "'" & TblName & "' "
        If My_SELECT(Connection, sql, DBName).Rows.Count = 0 Then
            result = False
        Else
            result = True
        End If

        Return result
    End Function

    Friend Function FieldCheck(DBName As String, TblName As String, FieldName As String) As Boolean

        Dim sql As String
        Dim result As Boolean = False

        sql = " SHOW FIELDS FROM " & TblName & " LIKE " & "'" & FieldName & "' "
        If My_SELECT(Connection, sql, DBName).Rows.Count = 0 Then
            result = False
        Else
            result = True
        End If

        Return result

    End Function

    Friend Function IndexCheck(DBName As String, TblName As String, KeyName As String) As Boolean
        Dim sql As String
        Dim result As Boolean = False
        Dim DT As DataTable

        sql = " SHOW INDEX FROM " & TblName
        DT = My_SELECT(Connection, sql, DBName)
        If DT.Rows.Count > 0 Then
            If DT.Select("Key_name = '" & KeyName & "' ").Length > 0 Then
                result = True
            End If
        End If

        Return result
    End Function

    Friend Function FieldTypeCheck(DBName As String, TblName As String, Field As String, Type As String) As Boolean
        Dim sql As String
        Dim result As Boolean = False
        Dim DT As DataTable

        sql = " SHOW FIELDS FROM " & TblName

        DT = My_SELECT(Connection, sql, DBName)
        If DT.Rows.Count > 0 Then
            If DT.Select("Field = '" & Field & "' AND Type = '" & Type & "' ").Length > 0 Then
                result = True
            End If
        End If

        Return result

    End Function

    Friend Function PrimaryKeyCheck(ByVal dbName As String, ByVal tblName As String, ByVal ParamArray fields() As String)

        Dim endIndex As Integer = fields.GetUpperBound(0)

        Dim sql As String = $"SHOW KEYS FROM {tblName}  "

        Using dt As DataTable = My_SELECT(Connection, sql, dbName)
            Dim drs = dt.Select("Key_name = 'PRIMARY'")
            If drs.Length <> fields.Length Then
                Return False
            End If
            For i = 0 To drs.Length - 1
                Dim dr = drs(i)
                If endIndex < i Then
                    Return False
                End If
                Dim chkField As String = fields(i)?.ToLower
                If chkField <> Trim(dr.Item("Column_name") & "").ToLower Then
                    Return False
                End If
            Next
        End Using
        Return True
    End Function

    Friend Function MakingImage(idx As Integer) As Image

        Dim ImgStr As String = ""

        Select Case idx
            Case 0
                ImgStr = "89504E470D0A1A0A0000000D494844520000000E0000000E08060000001F482DD1000000017352474200AECE1CE90000000467414D410000B18F0BFC61050000005049444154384FCDCBD109002008455127688DC66CBEA63202B52445FB892EF823EFC0BF61ABC847AF3841BDE4A1425968210565B03DE5E7A19935B07E345F1DC3FD3CC49938429CC259C409BE410F02182336A4E93A5D30D10000000049454E44AE426082"
            Case 1
                ImgStr = "89504E470D0A1A0A0000000D494844520000000E0000000E08060000001F482DD1000000017352474200AECE1CE90000000467414D410000B18F0BFC61050000003149444154384F63A00E58F4E23F5E8C15E0944002186A88D10403286A4735A28201D60802C468C6A90624810F530E1818000FB65B45B87991860000000049454E44AE426082"
            Case 2
                ImgStr = "89504E470D0A1A0A0000000D4948445200000031000000130802000000B69A7276000000017352474200AECE1CE90000000467414D410000B18F0BFC61050000001974455874536F6674776172650041646F626520496D616765526561647971C9653C000000B849444154484BED8E510A02410C43F7B45ED13B7989317596A1A46D28E8E27C6CC88884A77DC7D82FE6F478BEF6E9EDD46BEE746421E6BA964E187D8456BAD3F8F97512CFACDA393C5A412F0FC47F2712ED8FD48A514E31D5F93484C5568C1DC2A315F434F0114EB4A0E948AD18E514F3BD93DF2BC60EE1D10A7A1AF808A73484CDFABD6294534CF52FAB7D409076088FD6E9844F9FDF3A892AA798F88F5844FA8CAF1DC2A3F5C4B310794573A7FFF676EAF574DA2B63BC01C64714DC9B72F7FC0000000049454E44AE426082"
            Case 3
                ImgStr = "89504E470D0A1A0A0000000D4948445200000031000000130802000000B69A7276000000017352474200AECE1CE90000000467414D410000B18F0BFC61050000001974455874536F6674776172650041646F626520496D616765526561647971C9653C000000ED49444154484BED50410E83300CE3111C90F8FA3EB1DFEDD63949172253D232691A072C0775AE535B9BCAF5209D5E8FE77578771A63BBD3D4027922AB2378E2F92C0F3B418CD0C4133189B9FB8EC46148C59A36D9208D14E404EBC5072EBA81985C19250E432AD6B409633CE9C8697AF20E28411852B103719E6729A2B0F37852D3D935182508432A16A44829CBB2F817D83F04258AFE338A51EF8AA004614885553B08E84CCE2326CEEE23128421D57B0CFE4F04D3A32D32B9324A108654AC415CD7558A28EC3C9EF4AB4E7B7CD709E7046E734A1086D46A6F819C4EBA4A9C5DB63BFD9777A731D64ED742296F5B14D816F9F57D530000000049454E44AE426082"
            Case 4
                ImgStr = "89504E470D0A1A0A0000000D4948445200000031000000130802000000B69A7276000000017352474200AECE1CE90000000467414D410000B18F0BFC61050000001974455874536F6674776172650041646F626520496D616765526561647971C9653C000000DB49444154484BED8ED111C2300C43BB075BB1300BB053919B2054C509E1F8683FFA4EBE4B1535D6B29E8FE8747F3ECEA3ABD39CF24E4B86658AD41F9C15F57956753BC154B6D79227D42C19425F55EFDED86D51ACC3988BF4D6E4437902B449457D9E55339958873117E9AD89D3BED2DB91EE3333CD40B108632ED2306F7B663A29F479CB03E1AD6AD449197452D4D7B37E52A909C5228CB948B347A1D7A9A7F964AB588431B7ED54F8A7131CC302542CC2988B1F60A293D2EB34789DFAE9C751A796833BF5B024542F1ABEC62C40E59D8ED5D5694EB5D3B958D7176F9F9CACBE68EEA10000000049454E44AE426082"
        End Select

        Return ImgLoad(Hex_To_Bytes(ImgStr))
    End Function

    Friend Sub SpreadImageCell(sprCell As FarPoint.Win.Spread.Cell, Img As Image)

        Dim ImageCellType As ImageCellType = New ImageCellType()
        sprCell.CellType = ImageCellType
        sprCell.Value = Img
        sprCell.Tag = "1"

    End Sub


    Friend Sub SpreadChkCell(Cell As FarPoint.Win.Spread.Cell, TrueImg As Image, FalseImg As Image)

        Dim ChkCellType = New CheckBoxCellType
        ChkCellType.FocusRectangle = 2
        With ChkCellType.Picture
            .Item(FarPoint.Win.CheckBoxPictureIndex.[True]) = TrueImg
            .Item(FarPoint.Win.CheckBoxPictureIndex.TruePressed) = TrueImg
            .Item(FarPoint.Win.CheckBoxPictureIndex.[False]) = FalseImg
            .Item(FarPoint.Win.CheckBoxPictureIndex.FalsePressed) = FalseImg
        End With

        Cell.CellType = ChkCellType

    End Sub

    Friend Sub sprList_BogoCode(Cell As FarPoint.Win.Spread.Cell, dmR As DrugManagementRecord)

        Select Case dmR.BogoCode
            Case "0"
                Cell.Value = "신규보고"

            Case "1"
                Cell.Value = "보고취소"
                Cell.ForeColor = Color.Red

            Case "2"
                Cell.Value = "보고변경"

        End Select

    End Sub

    Friend Sub sprList_BogoState(Cell As FarPoint.Win.Spread.Cell, dmR As DrugManagementRecord)

        Select Case dmR.BogoState
            Case "0"
                Cell.Value = "정상"

            Case "1"
                Cell.Value = "취소"
                Cell.ForeColor = Color.Red

            Case "2"
                Cell.Value = "변경"
                Cell.ForeColor = Color.Blue

        End Select

    End Sub

    Friend Sub sprList_Original(Cell As FarPoint.Win.Spread.Cell, dmR As DrugManagementRecord)
        If dmR.OpDrugNo = "NIMSINIT1" Then
            Cell.Value = "기재고"
            Cell.ForeColor = Color.Green
        End If
    End Sub

    Friend Sub sprList_Send(Cell As FarPoint.Win.Spread.Cell, dmR As DrugManagementRecord)
        If dmR.Send = "0" Then
            Cell.Value = "N"
            Cell.ForeColor = Color.Red
        Else
            Cell.Value = "Y"
        End If
    End Sub

#End Region


    Friend Function SearchYs(OriginIndex As Integer, ByRef dpR As DrugProductRecord) As Boolean
        Using frm As New frmSearchYs
            frm.OriginalIndex = OriginIndex
            frm.ShowDialog()

            If Trim(frm.tdpR.Code) = "" Then
                Return False
            Else
                dpR = frm.tdpR
                Return True
            End If
        End Using
    End Function

    Friend Function DisposalText(GubunStr As String, IndexStr As String) As String
        Dim ReturnStr As String = ""

        Select Case GubunStr
            Case "종류"
                Select Case Val(IndexStr)
                    Case 1
                        ReturnStr = "보건소폐기"
                    Case 2
                        ReturnStr = "공무원입회"
                    Case 3
                        ReturnStr = "의료업자 잔여마약류 폐기"
                    Case 4
                        ReturnStr = "도난/분실/재해 발생 사고마약류"
                    Case Else

                End Select

            Case "방법"
                Select Case Val(IndexStr)
                    Case 1
                        ReturnStr = "소각"
                    Case 2
                        ReturnStr = "중화"
                    Case 3
                        ReturnStr = "가수분해"
                    Case 4
                        ReturnStr = "산화"
                    Case 5
                        ReturnStr = "환원"
                    Case 6
                        ReturnStr = "희석"
                    Case 7
                        ReturnStr = "매몰"
                    Case 8
                        ReturnStr = "기타(파쇄, 혼합)"
                    Case 9
                        ReturnStr = "사고 (사고마약류 중 재해상실, 분실, 도난에 의한 경우)"
                    Case Else

                End Select

            Case "사유"
                Select Case Val(IndexStr)
                    Case 1
                        ReturnStr = "사고마약류(파손)"
                    Case 2
                        ReturnStr = "사고마약류(변질,부패)"
                    Case 3
                        ReturnStr = "유효기한 또는 사용기한 경과"
                    Case 4
                        ReturnStr = "재고관리 또는 보관을 하기에 곤란한 사유(유효기한 임박)"
                    Case 5
                        ReturnStr = "재고관리 또는 보관을 하기에 곤란한 사유(사용중단)"
                    Case 6
                        ReturnStr = "재고관리 또는 보관을 하기에 곤란한 사유(잔여마약류)"
                    Case 7
                        ReturnStr = "재고관리 또는 보관을 하기에 곤란한 사유(폐업)"
                    Case 8
                        ReturnStr = "재고관리 또는 보관을 하기에 곤란한 사유(환자반납)"
                    Case 9
                        ReturnStr = "기타 (사고마약류 재해, 분실, 도난)"
                    Case 10
                        ReturnStr = "제조공정 중 폐기물"
                    Case Else

                End Select
            Case Else
                ReturnStr = ""
        End Select


        Return ReturnStr
    End Function

    Friend Function YangDoText(IndexStr As String) As String
        Dim ReturnStr As String

        Select Case Val(IndexStr)
            Case 1
                ReturnStr = "판매양도"
            Case 2
                ReturnStr = "허가양도 (허가증 양도에 의한 양도양수)"
            Case 3
                ReturnStr = "폐업양도 (폐업에 의한 양도양수)"
            Case 4
                ReturnStr = "회수대상 마약류 양도양수"
            Case 5
                ReturnStr = "품질관리양도 (품질관리 및 시험검사 목적의 양도양수)"
            Case 6
                ReturnStr = "자격상실로 인한 대리신고 양도양수 (※공무원전용)"
            Case 7
                ReturnStr = "보고의무가 없는 상대자 양도양수 (※ 군수용 제외)"
            Case 99
                ReturnStr = "반품양도 (반품에 의한 양도양수)"
            Case Else
                ReturnStr = ""
        End Select

        Return ReturnStr

    End Function

#Region "txtChart"

    Friend Sub txtChartEvent_Set(txtChart As TextBoxX)
        AddHandler txtChart.ButtonCustomClick, AddressOf txtChart_ButtonCustomClick
        AddHandler txtChart.ButtonCustom2Click, AddressOf txtChart_ButtonCustom2Click
        AddHandler txtChart.KeyDown, AddressOf txtChart_KeyDown

    End Sub

    Private Sub txtChart_ButtonCustomClick(sender As Object, e As EventArgs)
        sender.Text = ""
    End Sub

    Private Sub InjukSearchShow(sender As Object, Optional Value As String = "")

        Dim Chart As String
        Dim suName As String

        ' Without the clinic system's cspSeek.dll beside the program, its own search window serves.
        Dim Seek As Object = If(TypeOf Connection Is MySqlConnection, DllReflection("cspSeek.dll", "clsSeek"), Nothing)
        If Seek IsNot Nothing Then
            Call Seek.InjukSearch(Nothing, Connection, "통합", Value)
        Else
            Dim cSeek As New clsDrugManagement
            cSeek.InjukSearch("통합", Value)
        End If

        Chart = Mid(Value, 1, 8)
        If Trim(Chart) <> "" Then
            suName = Mid(Value, 11)
            sender.Text = Chart & " (" & suName & ")"
        End If


    End Sub

    Private Sub txtChart_ButtonCustom2Click(sender As Object, e As EventArgs)
        Call InjukSearchShow(sender)

    End Sub

    Private Sub txtChart_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode <> Keys.Enter Then Exit Sub

        Dim NameChart As String = Trim(Left(sender.Text, 8))
        Dim Sql As String = " SELECT wj_chart, wj_suname FROM wj"

        If IsNumeric(NameChart) = True Then
            NameChart = Format(Val(NameChart), "00000000")
            Sql += " WHERE wj_chart = '" & NameChart & "' "
        Else
            Sql += " WHERE wj_suname = '" & SqlStr(NameChart) & "' "
        End If

        Dim DT = My_SELECT(Connection, Sql, WSREC.DBDir)

        Select Case DT.Rows.Count
            Case 0

                Call InjukSearchShow(sender)

            Case 1

                sender.Text = Trim(DT.Rows(0).Item("wj_chart")) & " (" & Trim(DT.Rows(0).Item("wj_suname")) & ")"

            Case Else
                Call InjukSearchShow(sender, NameChart)

        End Select

    End Sub

#End Region

    Friend Function ProductCount_Dictionary(ByRef DicPrd As Dictionary(Of String, Decimal), dplKey As String, UseAmount As Decimal) As Boolean

        If Trim(dplKey) = "" Then Return False

        UseAmount = RoundD(UseAmount, 4)

        If DicPrd.Keys.Contains(dplKey) Then
            DicPrd(dplKey) += UseAmount
        Else
            DicPrd.Add(dplKey, UseAmount)
        End If

        Return True
    End Function

    Friend Sub SpreadPrint(FpSpread As FpSpread, nSheet As Integer, Title As String, Header As String, Optional LandScape As Boolean = False, Optional RowHeaderVisible As PrintHeader = PrintHeader.Show, Optional ColHeaderVisible As PrintHeader = PrintHeader.Show)

        ' 주어진 스프레드에 표시된 내용을 프린트
        ' Return Value 없음

        ' Member variables
        Dim mySmartRules As FarPoint.Win.Spread.SmartPrintRulesCollection

        If FpSpread.Sheets(nSheet).RowCount = 0 Then
            Msg("출력할 자료가 없습니다.")
            Exit Sub
        End If

        ' 사용자 Confirm후 프린트
        If Msg("출력하시겠습니까?", MessageBoxButtons.YesNo) = vbNo Then
            Exit Sub
        End If

        ' Step#1. PrintInfo객체 assign
        With FpSpread.Sheets(nSheet).PrintInfo

            .ShowRowHeader = RowHeaderVisible
            .ShowColumnHeader = ColHeaderVisible

            ' Step#2. Margin조정
            .Margin.Left = 10
            .Margin.Right = 10
            .Margin.Top = 20
            .Margin.Bottom = 20

            ' Step#3. HeaderString조정
            .Header = Title & Header

            .Orientation = IIf(LandScape = True, PrintOrientation.Landscape, PrintOrientation.Portrait)
            .Centering = FarPoint.Win.Spread.Centering.Horizontal

            ' Step#4. Printout Type 조정 (Normal인 경우엔 SmartPrint적용안됨)
            .PrintType = FarPoint.Win.Spread.PrintType.All
            ' Step#5. SmartPrint적용
            .UseSmartPrint = True
            ' #5-1. Smart Print Rule Configure
            mySmartRules = New FarPoint.Win.Spread.SmartPrintRulesCollection
            mySmartRules.Add(New FarPoint.Win.Spread.ScaleRule(FarPoint.Win.Spread.ResetOption.All, 1.0F, 0.3F, 0.01F))
            .SmartPrintRules = mySmartRules
            '#5-2. Smart PRint 용지크기
            .SmartPrintPagesWide = 1
            .SmartPrintPagesTall = 1000
        End With

        ' Step#5. Print!
        FpSpread.SafePrint(FpSpread, nSheet)

    End Sub

    Friend Sub Set_dpR_RoundD(ByRef dpR As DrugProductRecord)
        dpR.NSu = RoundD(dpR.NSu, 4)
        dpR.USu = RoundD(dpR.USu, 4)
        dpR.ilto = RoundD(dpR.ilto, 4)
        dpR.hToyak = RoundD(dpR.hToyak, 4)
        dpR.OutAmount = RoundD(dpR.OutAmount, 4)
        dpR.SumInamount = RoundD(dpR.SumInamount, 4)
        dpR.DsAmount = RoundD(dpR.DsAmount, 4)
        dpR.PrdNSu = RoundD(dpR.PrdNSu, 4)
        dpR.PrdUSu = RoundD(dpR.PrdUSu, 4)

    End Sub

    Friend Function GetPrdCodes(ByVal yCode As String, Optional ByRef Special As String = "") As String()
        Dim prdCodes As New List(Of String)
        Dim sql As String = $"
SELECT dpc_code, dpc_special FROM drugproductcode 
WHERE dpc_ycode = '{yCode}' 
GROUP BY dpc_code "
        Dim dt = My_SELECT(Connection, sql, WSREC.DBDir)
        If dt.Rows.Count > 0 Then
            Special = Trim(dt.Rows(0).Item("dpc_special") & "")
            For Each dr In dt.Rows
                prdCodes.Add(Trim(dr.Item("dpc_code") & ""))
            Next
        End If
        dt.Dispose()
        Return prdCodes.ToArray
    End Function

    Friend Function Get_PrdCodes(ByVal yCode As String, Optional ByRef Special As String = "") As String
        Dim prdCodes() As String = GetPrdCodes(yCode, Special)
        Const DELIM As String = "', '"
        Return " '" & Join(prdCodes, DELIM) & "' "
    End Function

    Friend Function Get_JegoSum(Saup As String, Code As String, Jejono As String, ilno As String, Storage As String) As Decimal
        Dim Sql As String
        Dim Dat As DataTable
        Dim value As Decimal

        Sql = " SELECT SUM(ROUND(dpl_inamount, 4)) SumInamount, dpl_jejono, dpl_ilno FROM drugproductlist " & NewLine _
        & " WHERE dpl_saup = '" & Saup & "' "
        Sql += " AND dpl_code = '" & Code & "' "
        Sql += " AND dpl_jejono = '" & Jejono & "' "
        Sql += " AND dpl_ilno = '" & ilno & "' "
        Sql += " AND dpl_storage = '" & Storage & "' "
        Sql += " AND dpl_dc <> '1' "
        Sql += " GROUP BY dpl_code, BINARY(dpl_jejono), BINARY(dpl_ilno), dpl_storage "
        Sql += " HAVING BINARY(dpl_jejono) = '" & Jejono & "' "
        Sql += " AND BINARY(dpl_ilno) = '" & ilno & "' "

        Dat = My_SELECT(Connection, Sql, WSREC.DBDir)

        If Dat.Rows.Count > 0 Then
            value = Val(Dat.Rows(0)(0) & "")
        Else
            value = 0
        End If

        Return value

    End Function

    Function SqlStr(Myung As String, Optional StrSize As Integer = 0) As String
        Dim a() As String, Temp As String = ""

        If StrSize = 0 Then StrSize = Len(Myung)
        ReDim Preserve a(StrSize)
        For i = 1 To StrSize
            a(i) = Mid(Myung, i, 1)
            If Asc(a(i)) = 0 Then
                a(i) = ""
            Else
                If a(i) = "'" Then
                    a(i) = "\" & "'"
                ElseIf a(i) = "\" Then
                    a(i) = "\" & "\"
                End If
            End If
            Temp = Temp + a(i)
        Next i
        SqlStr = Temp
    End Function

    Friend Function SetDateString(Ymd As String) As String

        Dim dateString As String = Format(Val(Ymd), "0000-00-00")
        If IsDate(dateString) = False Then
            Return ""
        End If
        Return dateString

    End Function

    Friend Function dplCodeSeekByYcode(Ycode As String) As String
        Dim value As String
        Dim Sql As String

        Sql = String.Format(" SELECT dpl_code FROM drugproductlist WHERE dpl_ycode = '{0}' GROUP BY dpl_code ORDER BY dpl_auto desc limit 1", Ycode)

        Dim Dat As DataTable = My_SELECT(Connection, Sql, WSREC.DBDir)

        If Dat.Rows.Count = 0 Then
            value = Nothing
        Else
            value = Dat.Rows(0).Item("dpl_code")
        End If

        Return value
    End Function

    Friend Function GetNimsJegoByYcode(NimsKey As String, Ycode As String) As Decimal

        Dim Sql As String
        Dim sQ As String = Nothing

        ' 해당 약품의 product code 를 구한다.
        Sql = String.Format(" SELECT dpl_code FROM drugproductlist WHERE dpl_ycode = '{0}' GROUP BY dpl_code ", Ycode)
        Dim DT As DataTable = My_SELECT(Connection, Sql, WSREC.DBDir)
        Dim prdCodes() As String
        Dim cnt As Integer
        Dim prdNimsJego As Decimal = 0
        Dim drgInfo As DataTable = Nothing
        If DT.Rows.Count = 0 Then
            Return prdNimsJego
        Else
            ReDim prdCodes(DT.Rows.Count - 1)
            For Each drp1 As DataRow In DT.Rows
                prdCodes(cnt) = drp1.Item("dpl_code")
                cnt += 1
            Next

            '2021-05-18 아래 데이타가 한꺼번에 들어오지 않아 수정.
            prdNimsJego = 0
            For Not_Idx As Integer = 0 To prdCodes.Count - 1
                drgInfo = Get_StockInfo_pd_v1(NimsKey, "2", "1", prdCodes(Not_Idx))
                '2018-04-17 조건 추가 완료
                If drgInfo IsNot Nothing Then
                    Dim DrRows() As DataRow = drgInfo.Select(sQ, "PRDUCT_CD, MNF_NO, MNF_SEQ, STORGE_NO, DDLN_YM")
                    For i As Integer = 0 To DrRows.Count - 1
                        Dim DataRows As DataRow = DrRows(i)
                        Dim drgR As OpenAPIRecord = New OpenAPIRecord
                        OpenAPIRead(DataRows, drgR, "stockinfo_pd_v1")
                        prdNimsJego += drgR.Nsu
                    Next
                End If
            Next

        End If

        Return prdNimsJego

    End Function

    Friend Function NimsJegoChk(NimsKey As String, dplCode As String) As Decimal

        Dim stQuery As String = ""
        Dim nCnt As Decimal = 0
        Dim jegoReturn As Decimal

        If dplCode <> "" Then
            Dim drgInfo1     As DataTable = Nothing
            Try
                drgInfo1 = Get_StockInfo_pd_v1(NimsKey, "2", "1", dplCode)
                ' 조건 추가
                If drgInfo1 Is Nothing Then
                    jegoReturn = 0
                    Exit Function
                End If
            Catch ex As Exception
            End Try

            If drgInfo1 IsNot Nothing AndAlso drgInfo1.Rows.Count > 0 Then
                Dim DrRows() As DataRow = drgInfo1.Select(stQuery, "PRDUCT_CD, MNF_NO, MNF_SEQ, STORGE_NO, DDLN_YM")
                nCnt = 0
                For i As Integer = 0 To DrRows.Count - 1
                    Dim DataRows As DataRow = DrRows(i)
                    Dim drgR     As OpenAPIRecord = New OpenAPIRecord
                    OpenAPIRead(DataRows, drgR, "stockinfo_pd_v1")
                    nCnt += drgR.Nsu
                Next

            End If
        End If

        jegoReturn = nCnt
        Return jegoReturn

    End Function


End Module
