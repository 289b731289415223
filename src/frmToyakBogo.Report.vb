' Shows one prescription's dispensing records and saves a dispensing report from the products
' placed in sprList. FirstSetting fills the patient and prescriber fields from the first jyRecord
' and loads every record into sprYsList. It also stores its arguments in tListJyR, tHospital and
' tYoyangKiho, so it must run before btnClear or btnOK, which reuse them. btnOK checks for a
' partial report and then builds a DrugManagementRecord. It then runs expiry checks and checks
' ToyakSafeSave for already-reported rows. When sending is enabled it validates and transmits the
' report, and in every successful case it saves the record locally.
Partial Public Class frmToyakBogo
    Inherits DevComponents.DotNetBar.OfficeForm
    ''' <summary>
    ''' Copied unchanged into the report's BogoCode in btnOK; stays "0" unless set from outside
    ''' before OK is pressed.
    ''' </summary>
    Friend BogoCode As String = "0"
    Private TotalAmount As Decimal = 0
    Private SelectedRow As Decimal = -1
    ''' <summary>
    ''' Set only at the end of Load, so chkSendNims changes made before the form is shown change the
    ''' colour without raising the warning.
    ''' </summary>
    Private Formloadchk As Boolean = False

    ''' <summary>
    ''' All three grids start empty and DicPrd starts as a new dictionary; rows appear only after
    ''' FirstSetting.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        SelectAllnCursor(Me)
        sprList.Sheets(0).RowCount = 0
        sprYsList.Sheets(0).RowCount = 0
        sprYsListSub.Sheets(0).RowCount = 0
        TrueImg = MakingImage(0)
        FalseImg = MakingImage(1)
        DicPrd = New Dictionary(Of String, Decimal)
    End Sub
    Private Sub frmToyakNew_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
    Private Sub frmToyakNew_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtBogoYmd.Text = Format(Now, "yyyy년 MM월 dd일")
        txtBogoName.Text = LogR.BogoName
        txtName.Text = LogR.Name
        txtTel.Text = LogR.Tel
        txtMPhone.Text = LogR.HpTel
        Formloadchk = True
    End Sub
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        FirstSetting(tListJyR, tHospital, tYoyangKiho)
    End Sub
    Friend Sub FirstSetting(ByVal ListJyR As List(Of jyRecord), ByVal Hospital As String, ByVal YoyangKiho As String)
        Dim tstr As String
        Dim JyR As jyRecord
        DicPrd.Clear()
        tListJyR = ListJyR
        tHospital = Hospital
        tYoyangKiho = YoyangKiho
        JyR = ListJyR(0)
        sprList.Sheets(0).RowCount = 0
        sprYsListSub.Sheets(0).RowCount = 0
        txtToyakUserno.Visible = True
        ' wjEtc15 codes 02 to 08 pick the matching option and keep the ID box visible; btnOK maps
        ' the options back to the same codes. Any other value means a plain registration number,
        ' so the ID box is hidden.
        Select Case JyR.wjEtc15
            Case "02"
                optWeJumin.Checked = True
            Case "03"
                optAirno.Checked = True
            Case "04"
                optSocialno.Checked = True
            Case "05"
                optEtc.Checked = True
            Case "06"
                optMoomyungnam.Checked = True
            Case "07"
                optMoomyungnyeo.Checked = True
            Case "08"
                optBokji.Checked = True
            Case Else
                optJumin.Checked = True
                txtToyakUserno.Visible = False
        End Select
        txtToyakUserno.Text = JyR.wjEtc22
        ' Takes characters 15 to 19 of the generated user number; Val drops leading zeros, so
        ' "00012" shows as 12.
        txtUserSeq.Text = Val(Mid(Get_UserNo("MCM", LogR.Saup), 15, 5))
        ' An 8-digit yyyyMMdd value such as 20230105 formats to 2023-01-05 and is used; anything
        ' that does not form a valid date falls back to today.
        If IsDate(Format(Val(JyR.Ymd), "0000-00-00")) = True Then
            dtiYmd.Value = Format(Val(JyR.Ymd), "0000-00-00")
        Else
            dtiYmd.Value = Now
        End If
        txtSuname.Text = JyR.JrSuname
        txtSuname.Tag = JyR.WjJumin
        tstr = Mid(JyR.WjJumin, 7, 1)
        ' The century comes from the 7th registration digit: 3, 4, 7 or 8 gives "20", otherwise
        ' "19". For example, "050315" with digit 3 becomes 2005-03-15.
        txtBirth.Text = IIf(tstr = "3" Or tstr = "4" Or tstr = "7" Or tstr = "8", "20", "19") & Mid(JyR.WjJumin, 1, 2) & "-" & Mid(JyR.WjJumin, 3, 2) & "-" & Mid(JyR.WjJumin, 5, 2)
        ' Odd 7th digits give male, even digits and anything else give female.
        If tstr = "1" Or tstr = "3" Or tstr = "5" Or tstr = "7" Or tstr = "9" Then
            txtSex.Text = "남자"
        Else
            txtSex.Text = "여자"
        End If
        txtSkCode.Text = JyR.dlSkCode
        txtDoctor.Text = JyR.dlDocName
        txtJongbl.Text = "의사"
        txtMeonheo.Text = JyR.dlMeonheo
        txtHospital.Text = Hospital
        txtYoyangkiho.Text = YoyangKiho
        txtGyobu.Text = JyR.dlGyobu
        ' Column 0 keeps the whole jyRecord in its Tag; the dose is rounded to 4 places, and rows
        ' marked for special management get a lilac background.
        With sprYsList.Sheets(0)
            .RowCount = ListJyR.Count
            For i As Integer = 0 To ListJyR.Count - 1
                JyR = ListJyR(i)
                .Cells(i, 0).Tag = JyR
                .Cells(i, 0).Value = JyR.ysCode
                .Cells(i, 1).Value = JyR.yCode
                .Cells(i, 2).Value = JyR.Myung
                .Cells(i, 3).Value = RoundD(JyR.hToyak, 4, False, "")
                .Cells(i, 4).Value = JyR.ilto
                .Cells(i, 5).Value = JyR.Haesu
                .Cells(i, 6).Value = JyR.Chongto
                If JyR.Special = "중점관리대상" Then
                    .Cells(i, 0).BackColor = Color.FromArgb(192, 192, 255)
                End If
            Next
        End With
        ' JyR now holds the last record from the loop, while tstr still comes from the first
        ' record. Code "1" or a 7th digit of 5 to 8 overrides the earlier choice and shows the
        ' registration number in the ID box.
        If JyR.wjEtc15 = "1" Then
            optSocialno.Checked = True
            txtToyakUserno.Visible = True
            txtToyakUserno.Text = JyR.WjJumin
        ElseIf tstr = "5" Or tstr = "6" Or tstr = "7" Or tstr = "8" Then
            optWeJumin.Checked = True
            txtToyakUserno.Visible = True
            txtToyakUserno.Text = JyR.WjJumin
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim tList As List(Of EdModel)
        Dim tModel As EdModel
        Dim tBigo As String
        Dim tCnt As Integer
        Dim tEdYmd As String
        Dim CancelComment As String = ""
        tBigo = ""
        tList = New List(Of EdModel)
        tCnt = 0
        tEdYmd = ""

        '부분보고
        If sprList.Sheets(0).RowCount = 0 Then
            Msg("보고할 제품을 등록해주세요.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        ElseIf sprYsList.Sheets(0).RowCount > 0 Then
            If Msg("아직 등록되지 않은 제품이 존재합니다." & vbCrLf & "계속 진행 하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then
                Exit Sub
            Else
                CancelComment = InputBox("처방전 기준으로 보고를 할 수 없는 사유를 입력해주세요." & vbCrLf & "예) 기재고 미사용으로 인한 부분 보고")
                If Trim(CancelComment) = "" Then
                    Msg("사유를 입력하지 않으면 부분 보고를 할 수 없습니다.", MessageBoxButtons.OK, 1, "")
                    Exit Sub
                End If
            End If
        End If

        Dim tDrugManageR As DrugManagementRecord = New DrugManagementRecord
        tDrugManageR.Saup = LogR.Saup
        tDrugManageR.Key = LogR.NimsKey
        tDrugManageR.Ymd = Format(dtiYmd.Value, "yyyyMMdd")
        tDrugManageR.DrugNo = LogR.DrugNo
        tDrugManageR.Gubun = "MCM"

        tDrugManageR.UserNo = Check_UserNo(Trim(txtUserSeq.Text), "MCM", LogR.Saup)
        tDrugManageR.RefUserNo = ""
        tDrugManageR.BogoCode = BogoCode
        tDrugManageR.Bigo = ""
        tDrugManageR.SubulBigo = Trim(txtSubulBigo.Text)
        tDrugManageR.BogoName = Trim(txtBogoName.Text)
        tDrugManageR.BogoCompany = LogR.Company
        tDrugManageR.Name = Trim(txtName.Text)
        tDrugManageR.Tel = Trim(txtTel.Text)
        tDrugManageR.HpTel = Trim(txtMPhone.Text)
        ' RND records how many product rows the report carries.
        tDrugManageR.RND = sprList.Sheets(0).RowCount

        tDrugManageR.ToyakGubun = "01"
        tDrugManageR.ToyakYuhyungValue = txtToyakUserno.Text
        ' Select Case True takes the first checked option. The default "01" sends the registration
        ' number kept in txtSuname.Tag instead of the ID box text.
        Select Case True
            Case optWeJumin.Checked
                tDrugManageR.ToyakYuhyung = "02"
            Case optAirno.Checked
                tDrugManageR.ToyakYuhyung = "03"
            Case optSocialno.Checked
                tDrugManageR.ToyakYuhyung = "04"
            Case optEtc.Checked
                tDrugManageR.ToyakYuhyung = "05"
            Case optMoomyungnam.Checked
                tDrugManageR.ToyakYuhyung = "06"
            Case optMoomyungnyeo.Checked
                tDrugManageR.ToyakYuhyung = "07"
            Case optBokji.Checked
                tDrugManageR.ToyakYuhyung = "08"
            Case Else
                tDrugManageR.ToyakYuhyung = "01"
                tDrugManageR.ToyakYuhyungValue = Trim(txtSuname.Tag)
        End Select
        tDrugManageR.ToyakSuName = txtSuname.Text
        tDrugManageR.ToyakChart = tListJyR.Item(0).Chart
        tDrugManageR.ToyakYoyangKiho = Trim(txtYoyangkiho.Text)
        tDrugManageR.ToyakHospital = Trim(txtHospital.Text)
        tDrugManageR.ToyakJongbl = "1"
        tDrugManageR.ToyakMeonheo = Trim(txtMeonheo.Text)
        tDrugManageR.ToyakDoctor = Trim(txtDoctor.Text)
        tDrugManageR.ToyakGyobu = Trim(txtGyobu.Text)
        tDrugManageR.ToyakSkCode = Trim(txtSkCode.Text)
        tDrugManageR.FileCnt = 0
        tDrugManageR.NimsID = LogR.NimsID
        tDrugManageR.InDate = Format(Now, "yyyyMMddHHmmss")
        ' A checked box stores "0", meaning not sent; unchecked stores "1", which triggers the
        ' send path further down.
        tDrugManageR.Send = IIf(chkSendNims.Checked, "0", "1")
        tDrugManageR.ListDpR = New List(Of DrugProductRecord)
        With sprList.Sheets(0)
            For i As Integer = 0 To .RowCount - 1
                Dim tDpR As DrugProductRecord = New DrugProductRecord
                ' A row whose Tag is not a DrugProductRecord ends the whole save at ExitChk with
                ' no message.
                If Not TypeOf .Cells(i, 0).Tag Is DrugProductRecord Then GoTo ExitChk
                tDpR = .Cells(i, 0).Tag

                ' Each product that EDchk flags is queued with the tEdYmd value left after the
                ' call, and all of them are shown together in frmEdChk.
                If clsDrugManagement.EDchk(tDpR.Code, tDpR.JejoNo, tDpR.ilNo, tEdYmd, tDrugManageR.Ymd) = True Then
                    tModel = New EdModel With {
                        .Chart = tDrugManageR.ToyakChart,
                        .SuName = tDrugManageR.ToyakSuName,
                        .Code = tDpR.Code,
                        .Jejo = tDpR.JejoNo,
                        .ilNo = tDpR.ilNo,
                        .Name = tDpR.Myung,
                        .EdYmd = tEdYmd
                    }
                    tList.Add(tModel)
                    tCnt += 1
                End If

                tDpR.UserNo = tDrugManageR.UserNo      '실 userno
                ' The line number is the first 19 characters of the user number plus the 1-based
                ' row index, so the first row ends in "001".
                tDpR.UserLineNo = Mid(tDpR.UserNo, 1, 19) & Format(i + 1, "000")
                Set_dpR_RoundD(tDpR)
                tDrugManageR.ListDpR.Add(tDpR)
            Next
            If tList.Count > 0 Then
                Dim tfrm As New frmEdChk
                tfrm.EdList = tList
                tfrm.Batch = False
                tfrm.ShowDialog()
                ' A BogoCancel of 1 or 2 abandons the report before anything is written.
                If tfrm.BogoCancel = 1 Or tfrm.BogoCancel = 2 Then GoTo ExitChk
            End If

            ' The jy_auto keys of every product's source record are joined with commas for
            ' ToyakSafeSave.
            Dim drlist As List(Of String) = New List(Of String)
            For i As Integer = 0 To tDrugManageR.ListDpR.Count - 1
                drlist.Add(tDrugManageR.ListDpR.Item(i).JyR.Auto)
            Next
            If ToyakSafeSave(LogR.Saup, tDrugManageR.Ymd, String.Join(",", drlist.ToArray)) = False Then
                Msg("이미 보고완료된 데이터가 존재합니다.", MessageBoxButtons.OK, 1, "")
                Exit Sub
            End If

            ' For a sending report, ToyakCheck must pass first. The database insert uses the first
            ' product's chart and visit fields, and a MakeBogoXml failure skips the local save.
            If tDrugManageR.Send = "1" Then
                If clsDrugManagement.ToyakCheck(LogR, tDrugManageR.Gubun) = False Then
                    Msg("불일치 예상 보고건을 취소하지 않으면 투약보고를 진행할 수 없습니다.", MessageBoxButtons.OK, 1, "")
                    Exit Sub
                End If
                Call Insert_DrugManagement(tDrugManageR, 1, tDrugManageR.ListDpR.Item(0).JyR.Chart, tDrugManageR.ListDpR.Item(0).JyR.Weibgu, tDrugManageR.ListDpR.Item(0).JyR.Yuhyung, tDrugManageR.ListDpR.Item(0).JyR.Jinchal)
                If MakeBogoXml(LogR.NimsKey, LogR.NimsEncKey, tDrugManageR, Me.Bounds, True) = False Then GoTo ExitChk
            End If

            ' The partial-report reason is applied only now, so the insert and XML above still
            ' carry an empty Bigo.
            tDrugManageR.Bigo = CancelComment
            DrugMSave(tDrugManageR)
            Msg("저장이 완료되었습니다", MessageBoxButtons.OK, 1, "")
            DrugManageCheck_Update(tDrugManageR, 0)
            Me.Close()
' Target of every abort above; reaching it leaves the form open and nothing saved.
ExitChk:
        End With
    End Sub
    ''' <summary>
    ''' Returns True only when none of the given jy_auto keys is already marked jy_etc18 = '1'. The
    ''' query runs against the monthly table named jy plus the first six characters of JyYmd. Each
    ''' key is quoted after doubling backslashes and single quotes, so O'1 becomes 'O''1'. An empty
    ''' JyAuto still yields one element, giving IN ('').
    ''' </summary>
    Friend Shared Function ToyakSafeSave(ByVal Saup As String, ByVal JyYmd As String, ByVal JyAuto As String) As Boolean
        Dim SQL As String
        Dim tAutos() As String = Split(JyAuto, ",")

        For i As Integer = 0 To tAutos.Length - 1
            tAutos(i) = "'" & Replace(Replace(tAutos(i), "\", "\\"), "'", "''") & "'"
        Next

        SQL = " SELECT 1 FROM jy" & Strings.Left(JyYmd, 6) & vbCrLf &
              " WHERE jy_auto IN (" & Join(tAutos, ",") & ") " & vbCrLf &
              " AND jy_etc18 = '1' "

        If My_SELECT(Connection, SQL, WSREC.JinryoDir & Saup).Rows.Count = 0 Then
            Return True
        Else
            Return False
        End If
    End Function
    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' The warning appears only after load, while the pink background marks any form that will not
    ''' send, including its initial state.
    ''' </summary>
    Private Sub chkSendNims_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSendNims.CheckedChanged
        If chkSendNims.Checked = True Then
            If Formloadchk = True Then Msg("이 항목을 체크할 경우 Nims홈페이지에 데이터를 전송하지않습니다." & vbCrLf & "홈페이지 데이터가 달라질 수 있습니다.", MessageBoxButtons.OK, 1, "")
            Me.BackColor = Color.FromArgb(255, 200, 200)
        Else
            Me.BackColor = Color.FromArgb(225, 235, 245)
        End If
    End Sub
End Class
