''' <summary>
''' Declares the shared record types for drug stock, usage, product, prescription, settings, login,
''' endpoint and user data, all as Structures, so assigning one variable to another copies every
''' field instead of sharing an instance. The records nest: a DrugManagementRecord carries a list of
''' DrugProductRecord children, and each child embeds one jyRecord by value. The only behaviour is
''' in OpenAPIRecord, whose two comparison functions let callers match records either by identifying
''' fields or by Myung alone. Members without an initialiser start as Nothing for strings and lists,
''' zero for numbers and False for Booleans.
''' </summary>
Module modStructure

#Region "Open API Drug Stock Information"
    ''' <summary>
    ''' Date-like fields such as dmYmd, BogoYmd, RegYmd and UpdYmd are plain Strings, so any
    ''' ordering or date arithmetic on them is left to the caller; only the quantity fields use
    ''' Decimal.
    ''' </summary>
    Structure OpenAPIRecord '실제 Open API로 부터 구해지는 정보 구조
        Public Code As String
        Public DCode As String
        Public Jejono As String
        Public ilno As String
        Public Myung As String
        Public dmYmd As String
        Public BogoYmd As String
        Public Storage As String
        Public StorageName As String
        Public StorageYuhyung As String
        Public OpDrugno As String
        Public OpDrugName As String
        Public Validity As String
        Public Danwi As String
        ''' <summary>
        ''' The amount fields are Decimal, which keeps fractional stock quantities exact when they
        ''' are summed or subtracted, unlike floating-point types.
        ''' </summary>
        Public inAmount As Decimal
        Public OutAmount As Decimal
        Public StorageInamount As Decimal
        Public StorageOutAmount As Decimal
        Public BogoGubun As String
        Public BogoSystem As String
        Public BogoYuhyung As String
        Public Status As String
        Public Gyobu As String
        Public Userno As String
        Public RefUserno As String
        Public USu As Decimal
        Public Nsu As Decimal
        Public Subulkiho As String
        Public Yoyangkiho As String
        Public PrdUDanwi As String
        Public PrdUSu As Decimal
        Public PrdNDanwi As String
        Public PrdNSu As Decimal
        Public OpStorage As String
        Public OpStorageName As String
        Public SaupKiho As String
        Public BarCode As String
        Public opUserno As String
        Public opName As String
        Public opBogoname As String
        Public opTel As String
        Public opRefUserno As String
        Public opJongName As String
        Public opGubun As String
        Public opGubunName As String
        Public Special As String
        Public JegoYm As String
        Public DrugGubun As String
        Public RegYmd As String
        Public UpdYmd As String
        Public OkNo As String
        ''' <summary>
        ''' Two records count as the same item only when Code, Jejono and ilno all match; Myung and
        ''' every other field are ignored. For example, records with equal Code, Jejono and ilno but
        ''' different Myung give True here and False from IsSameMyung. AndAlso stops at the first
        ''' mismatch, so later fields are not compared once Code differs.
        ''' </summary>
        Public Function IsSameCode(apiR As OpenAPIRecord)
            Return (Code = apiR.Code AndAlso Jejono = apiR.Jejono AndAlso ilno = apiR.ilno)
        End Function
        ''' <summary>
        ''' Only Myung is compared, so two records with different Code, Jejono or ilno still match
        ''' when their Myung is equal.
        ''' </summary>
        Public Function IsSameMyung(apiR As OpenAPIRecord)
            Return (Myung = apiR.Myung)
        End Function
    End Structure
    ''' <summary>
    ''' Acts as a parent record: its scalar fields describe one usage entry, and ListDpR holds the
    ''' product lines that belong to it.
    ''' </summary>
    Structure DrugManagementRecord '의약품 사용정보 Combine용
        Public Saup As String
        Public Key As String
        Public Ymd As String
        Public BogoYmd As String
        Public DrugNo As String
        Public Gubun As String
        Public UserNo As String
        Public RefUserNo As String
        Public BogoCode As String
        Public BogoState As String
        Public Bigo As String
        Public SubulBigo As String
        Public BogoName As String
        Public BogoCompany As String
        Public Name As String
        Public Tel As String
        Public HpTel As String
        Public RND As Integer
        Public OpDrugCompany As String
        Public OpDrugNo As String
        Public OpStorage As String
        Public OpStorageName As String
        Public ToyakGubun As String
        Public ToyakYuhyung As String
        Public ToyakYuhyungValue As String
        Public ToyakChart As String
        Public ToyakSuName As String
        Public ToyakYoyangKiho As String
        Public ToyakHospital As String
        Public ToyakJongbl As String
        Public ToyakMeonheo As String
        Public ToyakDoctor As String
        Public ToyakGyobu As String
        Public ToyakSkCode As String
        Public DsGubun As String
        Public DsSayu As String
        Public DsWay As String
        Public DsPlace As String
        Public DsYmd As String
        Public DsOffice As String
        Public Transfer As String
        Public FileCnt As Integer
        Public NimsID As String
        Public InUser As String
        Public InDate As String
        Public Send As String
        Public OpName As String
        Public OpUserNO As String
        Public Induty As String
        Public HDNT_CD As String
        Public HDNT_NM As String
        Public SaupKiho As String
        Public YoyangKiho As String
        Public Chart As String
        Public Weibgu As String
        Public Yuhyung As String
        Public Jinchal As String
        Public Check As String
        ''' <summary>
        ''' Starts as Nothing, so a new List must be assigned before items are added. Because the
        ''' list is a reference, copying the enclosing Structure copies only that reference, and
        ''' both copies then see the same children. Its elements are Structures, so changing a field
        ''' of one means reading the item out, editing that copy and storing it back at its index.
        ''' </summary>
        Public ListDpR As List(Of DrugProductRecord)
    End Structure
    ''' <summary>
    ''' The block from JyAuto onward reuses field names found in jyRecord. This lets one flat row
    ''' hold those values next to the product fields without nesting a jyRecord.
    ''' </summary>
    Structure DrugProductListRecord '의약품 제품정보
        Public Auto As Integer
        Public Saup As String
        Public UserNo As String
        Public UserLineNo As String
        Public Code As String
        Public Myung As String
        Public JejoNO As String
        Public ilNO As String 'MS(18)ilNO(5)
        Public Storage As String
        Public StorageName As String
        Public YsCode As String
        Public yCode As String
        Public Special As String
        Public BarCode As String
        Public Validity As String
        ''' <summary>
        ''' PrdNSu and PrdUSu are Decimal while their unit fields PrdNDanwi and PrdUDanwi are
        ''' Strings, so each quantity is meaningful only together with its matching unit field.
        ''' </summary>
        Public PrdNSu As Decimal
        Public PrdNDanwi As String
        Public PrdUSu As Decimal
        Public PrdUDanwi As String
        Public inAmount As Decimal
        Public OutAmount As Decimal
        Public DsAmount As Decimal
        Public inOut As String
        Public DC As String
        Public DCUser As String
        Public DCDate As String
        Public InUser As String
        Public InDate As String

        Public JyAuto As Integer
        Public Chart As String
        Public Weibgu As String
        Public Ymd As String
        Public Yuhyung As String
        Public Jinchal As String
        Public tCount As Integer
    End Structure
    ''' <summary>
    ''' Each instance is one child line in a DrugManagementRecord's ListDpR. It embeds a whole
    ''' jyRecord in JyR, so copying a product line also copies that embedded record.
    ''' </summary>
    Structure DrugProductRecord '의약품 사용정보의 자식녀
        Public Saup As String 'MS(18)Area(3)20220819 수정 20220906
        Public UserNo As String 'MS(18)UserNo(10(20)) 중복금지
        Public UserLineNo As String 'MS(18)UserNo(1))AutoNo(4(18))
        Public Storage As String 'MS(18)UserNo(10)Storage(3)
        Public mtCode As String
        Public Code As String
        Public JejoNo As String
        Public ilNo As String
        Public USu As Decimal
        Public PrdUDanwi As String
        Public NSu As Decimal
        Public PrdNDanwi As String
        Public Myung As String
        Public Barcode As String
        Public PrdUSu As Decimal
        Public PrdNSu As Decimal
        Public Validity As String
        Public Special As String '잉여
        Public InDate As String
        Public DC As String '물품관리 출고여부
        ''' <summary>
        ''' hToyak and ilto are Decimal while haesu and Chongto are Integer, so arithmetic mixing
        ''' them widens to Decimal under VB's type rules.
        ''' </summary>
        Public hToyak As Decimal
        Public ilto As Decimal
        Public haesu As Integer '약제과 처방에서 구해 저장
        Public Chongto As Integer '약제과 처방에서 구해 저장---------- 04월 하루 약재 Grid
        Public OutAmount As Decimal '계산필요
        Public DrugGubun As String
        Public StorageName As String
        Public OpStorage As String
        Public OpStorageName As String
        Public BogoGubun As String
        Public InUser As String
        Public TotalAct As Decimal
        Public DsAmount As Decimal
        Public JegoYm As String
        Public RegYmd As String
        Public UpdYmd As String
        Public dmYmd As String 'yyyymmddhhmmss
        Public dmIndate As String 'yyyymmddhhmmss
        Public SumInamount As Decimal
        Public ysCode As String '잉여 약코드
        Public yCode As String '잉여 비급여코드
        ''' <summary>
        ''' Stored by value: every field of the jyRecord lives inside the product record, and
        ''' changing JyR on one copy leaves other copies unchanged.
        ''' </summary>
        Public JyR As jyRecord
        Public useSu As Decimal '약제과 처방에서 구해 저장
        ''' <summary>
        ''' As an Integer it defaults to 0, so lines that are never given an index all tie when
        ''' sorted by it.
        ''' </summary>
        Public sortIndex As Integer ' 선입선출 정렬
    End Structure
    ''' <summary>
    ''' Also embedded in DrugProductRecord.JyR. Fields such as ysCode, yCode, Chart, Weibgu and
    ''' Jinchal share names and types with fields in the product structures.
    ''' </summary>
    Structure jyRecord
        Public Auto As Integer
        Public JrAuto As Integer '출력용 환자정보 추가 20230531
        Public Saup As String
        Public Ymd As String
        Public ysCode As String
        Public yCode As String
        Public Myung As String
        Public Chart As String
        Public TewonYak As String
        Public Yuhyung As String '0:내복약 1:주사약 2:마취제
        Public Weibgu As String '0:내복약 1:외용약 2:주사약 3:마취제
        Public Jinchal As String '0:경옥고만 해당
        Public ilto As Decimal
        Public Haesu As Integer
        Public Chongto As Integer
        Public hToyak As Decimal
        Public hCode As String
        Public Etc18 As String
        Public Etc19 As String
        Public JejoNo As String
        Public ilNo As String
        Public Storage As String
        Public Validity As String
        Public dlGyobu As String
        Public dlSkCode As String
        Public dlMeonheo As String
        Public dlDocName As String
        Public WjJumin As String
        Public JrSuname As String
        Public ysNotBatch As String
        Public Special As String
        ''' <summary>
        ''' False by default, so a new record reads as unmatched until a caller sets it.
        ''' </summary>
        Public Matching As Boolean

        Public TotalAmount As Decimal '새로필요한것
        Public wjEtc15 As String '처방일자 출력을 위해 추가
        Public wjEtc22 As String '처방구분2 출력을 위해 추가
    End Structure
    ''' <summary>
    ''' Groups path and setup strings; YakukYn is the only Boolean and defaults to False, while the
    ''' other fields start as Nothing.
    ''' </summary>
    Structure SuRec
        Public UserDir As String
        Public DBDir As String
        Public DBEtc As String
        Public JinryoDir As String
        Public Setup237 As String
        Public Setup248 As String
        Public YakukYn As Boolean
        Public DrugBogoGubun As String
        Public SW_ID As String
        Public Setup42 As String
        Public serverIP As String
    End Structure
    Structure KwaSuRec
        Public Yoyangno As String
        Public kSetup10 As String
        Public kSetup28 As String
    End Structure
    Structure OfficeInfoRecord
        Public Code As String
        Public Name As String
        Public UpOfName As String
        Public TopOfName As String
        Public Address As String
        Public DetailAddress As String
    End Structure
    ''' <summary>
    ''' NimsID, NimsKey and NimsEncKey are plain Strings with no checks here, so their format is
    ''' whatever the filling code supplies.
    ''' </summary>
    Structure LoginRecord '의약품 관리자 로그인 정보
        Public Saup As String
        Public NimsID As String
        Public NimsKey As String
        Public NimsEncKey As String
        Public BogoName As String
        Public Name As String
        Public Tel As String
        Public HpTel As String
        Public DrugNo As String '일반전문 '9' 개설자 의약분업 DrugNo
        Public Company As String
    End Structure
    ''' <summary>
    ''' Each field holds one endpoint string, so a caller reads only the field for the request it
    ''' makes; fields that are never set stay Nothing.
    ''' </summary>
    Structure URIRecord '의약품 관리 Open API URI정보
        '제품정보
        Public ProductInfo_kd As String
        Public BsshInfo_st As String
        Public StockInfo_pd_v1 As String
        Public StockIoInfo_ft As String '재고종합정보
        Public PurchaseInfo_pd_v1 As String
        Public SeqInfo As String
        Public PlaceInfo As String
        Public Upload As String
        Public Result As String
        Public OfficeInfo As String
        Public acceptinfo_pd_v1 As String '입고정보
        Public ReportInfo_du As String
        Public ReportDtl As String
        Public ReportDtl_Sum As String
        Public ReportCnt As String
    End Structure
    ''' <summary>
    ''' The permission fields All and aSelect through aDelete are Strings rather than Booleans, so
    ''' their meaning depends on the values the filling code writes; EMRReadingAuth is the only
    ''' Boolean.
    ''' </summary>
    Structure userRecord
        Public ID As String '20220629
        Public Pass As String
        Public Bu As String
        Public SeBu As String
        Public Jinchal As String
        Public Name As String
        Public Jungji As String
        Public Part As String
        Public Sign As String
        Public signPath As String
        Public Etc1 As String
        Public Etc2 As String
        Public inDate As String
        Public pwDate As String
        Public Etc3 As String
        Public Etc4 As String
        Public Etc5 As String
        Public certID As String
        Public certPass As String
        Public certDN As String
        Public certSSN As String
        Public certStatus As String
        Public certSymd As String
        Public certEymd As String
        Public certNumber As String
        Public certDate As String
        Public Lock As String
        Public lockDate As String
        Public All As String
        Public aSelect As String
        Public aInsert As String
        Public aUpdate As String
        Public aDelete As String
        Public aPrint As String
        Public authIndex As String
        Public EMRReadingAuth As Boolean
    End Structure

#End Region

End Module
