' Helpers for drug dispensing and drug-management reporting: reading dispensing-list rows into a
' record, finding the doctor valid on a date, filing cancellation reports, updating dispensing
' flags and computing dispensed quantities. Every query is built as a string, with caller values
' escaped through SqlValue, and is run through My_SELECT or My_EXECUTE on the shared Connection
' and WSREC.DBDir. CancelBogo reads the current report, rewrites it as a cancellation, optionally
' builds its XML, and only then saves it.
Imports MySql.Data.MySqlClient
Imports System.Security.Cryptography
Imports System.Xml.XPath
Imports DevComponents.DotNetBar
Imports GrapeCity
Imports GrapeCity.Win.Spreadsheet
Imports GrapeCity.Spreadsheet
Module modJoje

    ''' <summary>
    ''' One dispensing-list entry. djlReadFromDR fills only the djl_ columns and AutoList, so
    ''' gdAuto, chAuto, yCode, SelectRow, SpecialExists and useSu keep their defaults unless a
    ''' caller sets them.
    ''' </summary>
    Friend Structure DrugJojeListRecord
        Public auto As Long
        Public JojeYmd As String
        Public JojeNo As String
        Public Gubun As String
        Public gdAuto As Integer
        Public chAuto As Integer
        Public Saup As String
        Public Ymd As String
        Public Chart As String
        Public Suname As String
        Public Yuhyung As String
        Public Jinchal As String
        Public Weibgu As String
        Public ysCode As String
        Public Myung As String
        Public ilto As Decimal
        Public Haesu As Integer
        Public Chongto As Integer
        Public Chk As String
        Public Userno As String
        Public RefUserno As String
        Public DC As String
        Public DCUser As String
        Public DCDate As String
        Public DCChk As String
        Public DCGubun As String
        Public yCode As String
        Public SelectRow As Integer
        Public AutoList As String
        Public SpecialExists As Boolean
        Public useSu As Decimal
    End Structure
    ''' <summary>
    ''' Copies a row into a record. The V lambda returns Nothing for any column the table lacks, so
    ''' a query can select a subset. Missing text fields become "" after the &amp; "" and Trim, and
    ''' missing numeric fields become zero.
    ''' </summary>
    Friend Function djlReadFromDR(ByVal dRc As DataRow) As DrugJojeListRecord
        Dim TmpRec As DrugJojeListRecord

        Dim V = Function(FieldName As String) As Object
                    Return If(dRc.Table.Columns.Contains(FieldName), dRc(FieldName), Nothing)
                End Function
        ' Unlike every other field, autolist is read without the djl_ prefix, so it must come from
        ' a column aliased under that exact name.
        TmpRec.AutoList = Trim(V("autolist") & "")
        TmpRec.auto = V("djl_auto")
        TmpRec.JojeYmd = Trim(V("djl_jojeymd") & "")
        TmpRec.JojeNo = Trim(V("djl_jojeno") & "")
        TmpRec.Gubun = Trim(V("djl_gubun") & "")
        TmpRec.Saup = Trim(V("djl_saup") & "")
        TmpRec.Ymd = Trim(V("djl_ymd") & "")
        TmpRec.Chart = Trim(V("djl_chart") & "")
        TmpRec.Suname = Trim(V("djl_suname") & "")
        TmpRec.Yuhyung = Trim(V("djl_yuhyung") & "")
        TmpRec.Jinchal = Trim(V("djl_jinchal") & "")
        TmpRec.Weibgu = Trim(V("djl_weibgu") & "")
        TmpRec.ysCode = Trim(V("djl_yscode") & "")
        TmpRec.Myung = Trim(V("djl_myung") & "")
        TmpRec.ilto = V("djl_ilto")
        TmpRec.Haesu = V("djl_haesu")
        TmpRec.Chongto = V("djl_chongto")
        TmpRec.Chk = Trim(V("djl_chk") & "")
        TmpRec.Userno = Trim(V("djl_userno") & "")
        TmpRec.RefUserno = Trim(V("djl_refuserno") & "")
        TmpRec.DC = Trim(V("djl_dc") & "")
        TmpRec.DCUser = Trim(V("djl_dcuser") & "")
        TmpRec.DCDate = Trim(V("djl_dcdate") & "")
        TmpRec.DCChk = Trim(V("djl_dcchk") & "")
        TmpRec.DCGubun = Trim(V("djl_dcgubun") & "")

        Return TmpRec
    End Function
    ''' <summary>
    ''' Returns doctor_myung for the doctor code and fills the ByRef outputs. A record counts only
    ''' if it started on or before Ymd and either has no stop date or stops on or after Ymd. These
    ''' are string comparisons, so Ymd must use the same fixed-width format as the stored columns.
    ''' </summary>
    Public Function JinchalSeek(ByVal Jinchal As String, ByVal Ymd As String, Optional ByRef Name As String = "", Optional ByRef Jongbl As String = "", Optional ByRef Meonheo As String = "", Optional ByRef Kwamok As String = "") As String
        Dim SQL As String

        SQL = " SELECT doctor_myung, doctor_name, doctor_jong, doctor_meonheo, doctor_kwamok FROM doctor "
        SQL += " WHERE doctor_code = '" & SqlValue(Jinchal) & "' "
        SQL += " AND (( doctor_jungji = '' AND doctor_ymd <= '" & SqlValue(Ymd) & "' ) "
        SQL += " OR ( doctor_jungji <> '' AND doctor_ymd <= '" & SqlValue(Ymd) & "' AND doctor_jungji >= '" & SqlValue(Ymd) & "' )) "
        ' When several periods match, descending order puts the most recently started record in
        ' row 0.
        SQL += " ORDER BY doctor_ymd DESC "
        Dim dt As DataTable = My_SELECT(Connection, SQL, WSREC.DBDir)

        ' With no match, every output is cleared, so callers can test the returned "" alone.
        If dt.Rows.Count = 0 Then
            JinchalSeek = ""
            Name = ""
            Jongbl = ""
            Meonheo = ""
            Kwamok = ""
        Else
            JinchalSeek = Trim(dt.Rows(0).Item("doctor_myung") & "")
            Name = Trim(dt.Rows(0).Item("doctor_name") & "")
            Jongbl = Trim(dt.Rows(0).Item("doctor_jong") & "")
            Meonheo = Trim(dt.Rows(0).Item("doctor_meonheo") & "")
            Kwamok = Trim(dt.Rows(0).Item("doctor_kwamok") & "")
        End If

        dt = Nothing
    End Function

    ''' <summary>
    ''' Returns False without saving when there is no report to cancel, when the reason is blank, or
    ''' when XML creation fails.
    ''' </summary>
    Friend Function CancelBogo(ByVal LogR As LoginRecord, ByVal UserNo As String, ByVal RefUserNo As String, ByVal dmGubun As String, ByVal Bigo As String, ByVal Jumin As String, Optional ByVal Send As String = "1") As Boolean
        Dim R As New DrugManagementRecord

        Dim SQL As String
        SQL = " SELECT *, " & DecSql("dm_toyakyuhyungvalue", "toyakyuhyungvalue") & " FROM drugmanagement "
        SQL += " WHERE dm_userno = '" & SqlValue(RefUserNo) & "' "
        ' Excluding bogocode '1' skips reports that are already cancellations, so a second
        ' cancellation finds nothing. Only the first matching row is used.
        SQL += " AND dm_bogocode <> '1' "
        Dim dt As DataTable = My_SELECT(Connection, SQL, WSREC.DBDir)
        If dt.Rows.Count = 0 Then
            Msg("취소보고할 정보가 없습니다.", MessageBoxButtons.OK, 1, "")
            dt = Nothing
            Return False
        End If

        Call dmReadFromDT(dt.Rows(0), R)

        R.Bigo = Bigo
        ' The reason is checked only after the lookup, so a missing report is reported before a
        ' missing reason.
        If Trim(R.Bigo) = "" Then
            Msg("`취소보고`는 사유를 반드시 입력하셔야 합니다.", MessageBoxButtons.OK, 1, "")
            Return False
        End If

        R.RefUserNo = RefUserNo
        R.UserNo = UserNo
        R.BogoCode = "1"
        R.ToyakYuhyungValue = Jumin
        ' A 14-digit timestamp taken from VariableModule.Now.
        R.InDate = Format(VariableModule.Now, "yyyyMMddHHmmss")
        R.Send = Send

        ' The XML is built only when Send is "1". A failure returns before DrugMSave, so nothing
        ' is stored.
        If R.Send = "1" Then
            If Not MakeBogoXml(LogR.NimsKey, LogR.NimsEncKey, R, Nothing, True) Then
                Return False
            End If
        End If

        DrugMSave(R)

        Return True
    End Function
    ''' <summary>
    ''' Returns the patient's decrypted resident number for the chart, or "" when no patient row
    ''' exists.
    ''' </summary>
    Friend Function Set_Jumin_wj(ByVal Chart As String) As String
        Dim JiminNo, Birthday, Sex As String
        JiminNo = ""

        Dim SQL As String
        ' The value is selected through Decryptsql under the alias wjjumin, and that value is then
        ' passed to DecryptValue.
        SQL = " SELECT wj_birthday, wj_sex, " & Decryptsql("wj_jumin", "wjjumin") & " FROM wj "
        SQL += " WHERE wj_chart = '" & SqlValue(Chart) & "' "

        Dim dt As DataTable = My_SELECT(Connection, SQL, WSREC.DBDir)

        If dt.Rows.Count > 0 Then
            Birthday = Trim(dt.Rows(0).Item("wj_birthday") & "")
            Sex = Trim(dt.Rows(0).Item("wj_sex") & "")

            JiminNo = DecryptValue(Trim(dt.Rows(0).Item("wjjumin") & ""), "")
        End If

        dt = Nothing

        Return JiminNo
    End Function

    ''' <summary>
    ''' Stamps UserNo and RefUserNO on every gubun 'A' row of one dispensing day and number. djl_chk
    ''' becomes '0' for a cancellation (BogoCode "1") and '1' otherwise, but rows whose djl_dc is
    ''' '1' or '2' keep their djl_chk. Rows with djl_dc '2' get djl_dcchk '1' in both branches.
    ''' </summary>
    Friend Sub Update_DrugJojeList(ByVal UserNo As String, ByVal RefUserNO As String, ByVal JojeYmd As String, ByVal JojeNo As String, ByVal BogoCode As String)
        Dim SQL As String

        SQL = " UPDATE drugjojelist SET "
        If BogoCode = "1" Then
            SQL += " djl_chk = IF(djl_dc = '1' OR djl_dc = '2' , djl_chk, '0'), "
            SQL += " djl_dcchk = IF(djl_dc = '2', '1', djl_dcchk), "
        Else
            SQL += " djl_chk = IF(djl_dc = '1' OR djl_dc = '2' , djl_chk, '1'), "
            SQL += " djl_dcchk = IF(djl_dc = '2', '1', djl_dcchk), "
        End If
        SQL += " djl_userno = '" & SqlValue(UserNo) & "', "
        SQL += " djl_refuserno = '" & SqlValue(RefUserNO) & "' "
        SQL += " WHERE djl_gubun = 'A' "
        SQL += " AND djl_jojeymd = '" & SqlValue(JojeYmd) & "' "
        SQL += " AND djl_jojeno = '" & SqlValue(JojeNo) & "' "

        My_EXECUTE(Connection, SQL, WSREC.DBDir)
    End Sub

    ''' <summary>
    ''' Codes is inserted verbatim into the IN list, so the caller must pass an already quoted,
    ''' comma-separated list such as 'A','B'.
    ''' </summary>
    Friend Function Get_SumInamount(ByVal UserNo As String, ByVal Codes As String) As Decimal
        Dim SQL As String
        Dim inamount As Decimal = 0

        SQL = " SELECT IFNULL(SUM(dpl_inamount), 0) inamount FROM drugproductlist "
        SQL += " WHERE dpl_userno = '" & SqlValue(UserNo) & "' "
        SQL += " AND dpl_code IN (" & Codes & ") "
        ' Rows with dpl_dc '1' are left out. IFNULL yields 0 when nothing matches, and Math.Abs
        ' returns the magnitude, so a sum of -12.5 comes back as 12.5.
        SQL += " AND dpl_dc <> '1' "

        Dim dt As DataTable = My_SELECT(Connection, SQL, WSREC.DBDir)
        If dt.Rows.Count > 0 Then
            inamount = dt.Rows(0).Item("inamount")
        End If

        dt = Nothing

        Return Math.Abs(inamount)
    End Function

    ''' <summary>
    ''' The used amount is ilto × Chongto, rounded to 2 places. Only for products whose ys_hmcode
    ''' starts with "04" and whose ys_amp is "1" is the unused remainder of each partly used unit
    ''' added. For example, ilto 0.3 and Chongto 10 give UseInamount 3.00, DCInamount (1 − 0.3) × 10
    ''' = 7, and a result of 10.00. A whole ilto, or an unknown ysCode, adds nothing.
    ''' </summary>
    Friend Function Get_ampChkInamount(ByVal ysCode As String, ByVal ilto As Decimal, ByVal Chongto As Integer, Optional ByRef UseInamount As Decimal = 0, Optional ByRef DCInamount As Decimal = 0) As Decimal
        Dim SQL As String
        Dim hmCode As String = ""
        Dim amp As String = ""

        ' The outputs are reset first, so callers never see values from an earlier call.
        UseInamount = 0
        DCInamount = 0

        SQL = " SELECT ys_hmcode, ys_amp FROM ys "
        SQL += " WHERE ys_code = '" & SqlValue(ysCode) & "' "

        Dim dt As DataTable = My_SELECT(Connection, SQL, WSREC.DBDir)
        If dt.Rows.Count > 0 Then
            hmCode = Microsoft.VisualBasic.Left(dt.Rows(0).Item("ys_hmcode") & "", 2)
            amp = Trim(dt.Rows(0).Item("ys_amp") & "")
        End If

        UseInamount = RoundD(ilto * Chongto, 2, False, "")
        If hmCode = "04" AndAlso amp = "1" Then
            If (Math.Ceiling(ilto) - ilto) > 0 Then
                DCInamount = (Math.Ceiling(ilto) - ilto) * Chongto
            End If
        End If

        dt = Nothing

        Return RoundD(UseInamount + DCInamount, 2, False, "")
    End Function

    ''' <summary>
    ''' Returns the user number of a gubun 'A' row for this dispensing that has djl_dc other than
    ''' '1' and a non-empty user number, or "" otherwise. There is no ORDER BY, so if several rows
    ''' differ, the database decides which one is returned.
    ''' </summary>
    Friend Function Get_JojeUserno(ByVal Jojeymd As String, ByVal Jojeno As String)
        Dim SQL As String
        Dim JojeUserno As String = ""

        SQL = " SELECT djl_userno FROM drugjojelist "
        SQL += " WHERE djl_gubun = 'A' "
        SQL += " AND djl_jojeymd = '" & SqlValue(Jojeymd) & "' "
        SQL += " AND djl_jojeno = '" & SqlValue(Jojeno) & "' "
        SQL += " AND djl_dc <> '1' "
        SQL += " AND djl_userno <> '' "

        Dim dt As DataTable = My_SELECT(Connection, SQL, WSREC.DBDir)
        If dt.Rows.Count > 0 Then
            JojeUserno = Trim(dt.Rows(0).Item("djl_userno") & "")
        End If

        dt = Nothing

        Return JojeUserno
    End Function

    ''' <summary>
    ''' Appending "" turns Nothing into "" before MySqlHelper.EscapeString escapes it. Callers still
    ''' supply the surrounding quotes.
    ''' </summary>
    Private Function SqlValue(ByVal Value As String) As String
        Return MySqlHelper.EscapeString(Value & "")
    End Function

End Module
