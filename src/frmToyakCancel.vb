' Cancels an existing drug-administration report and stores a new cancellation report that refers
' to it. On load, the form reads the report header for the given business and UserNO, then its
' product lines. The lines go into the grid and into a record that is kept until the cancel button
' is pressed. Cancelling fills a reason, a new user number and the report code, optionally inserts
' the record and builds the NIMS report XML, then saves. FormLoadChk gates the cancel path and the
' checkbox warning, so both depend on the load succeeding.
Imports DrugManagementVB.modStructure
Imports DrugManagementVB.modDrugManagement
Imports DrugManagementVB.My.Resources
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.Column
Imports FarPoint.Win.Spread.Row
Imports FarPoint.Win.Spread.Model
Imports MySql.Data.MySqlClient

Public Class frmToyakCancel

    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Set by the caller before showing the form; the load reads Saup and the NIMS credentials from
    ''' it.
    ''' </summary>
    Friend LogR As LoginRecord
    ''' <summary>
    ''' Number of the report being cancelled, and the filter for both load queries.
    ''' </summary>
    Friend UserNO As String

    ''' <summary>
    ''' Record built by a successful load and reused by the cancel button.
    ''' </summary>
    Dim tdmR As DrugManagementRecord

    ''' <summary>
    ''' Becomes True only at the end of a load that found both the header and at least one product
    ''' line.
    ''' </summary>
    Dim FormLoadChk As Boolean = False

    Public Sub New()
        MyBase.New()

        InitializeComponent()

        Call modDrugManagement.SelectAllnCursor(Me)
    End Sub


    Private Sub frmToyakCancel_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Call txtBigo.Focus()
    End Sub

    Private Sub frmToyakCancel_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Call Me.Dispose()
    End Sub

    Private Sub frmToyakCancel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim sqlq As String
        Dim R As Integer

        Dim DmR As New DrugManagementRecord()


        ' Characters 15 to 19 of the generated number, taken as a number: for example "00012"
        ' there becomes 12.
        txtUserSeq.Text = Val(Mid(Get_UserNo("MCM", LogR.Saup), 15, 5))

        sprList.Sheets(0).RowCount = 0

        ' The SELECT adds the decrypted yuhyung value under its own alias, next to the raw
        ' columns.
        sqlq = "SELECT *, " & modCrypt.DecSql("dm_toyakyuhyungvalue", "toyakyuhyungvalue") & " FROM drugmanagement " & vbCrLf & _
               " WHERE dm_saup = '" & MySqlHelper.EscapeString(LogR.Saup & "") & "' " & vbCrLf & _
               " AND dm_userno = '" & MySqlHelper.EscapeString(UserNO & "") & "' "

        Dim _DT As DataTable = modCommon.My_SELECT(modCommon.Connection, sqlq, WSREC.DBDir)
        ' With no header row the method exits early, so FormLoadChk stays False and cancelling is
        ' refused.
        If _DT.Rows.Count = 0 Then
            _DT = Nothing
            Call Msg("데이터가 존재하지 않습니다.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        Call dmReadFromDT(_DT.Rows(0), DmR)

        DmR.ListDpR = New List(Of DrugProductRecord)


        ' Grouping by dpl_auto gives one row per list entry, ordered by code so the grid matches
        ' the saved order.
        sqlq = "SELECT dp_code, dp_jejono, dp_ilno, dp_storage, dp_nsu, dp_htoyak, dp_ilto, dp_haesu, dp_chongto, dp_totalact, dp_dsamount," & _
               " dpl_yscode, dpl_myung, dpl_jyauto, dpl_ymd, dpl_chart, dpl_yuhyung, dpl_jinchal FROM drugproduct " & vbCrLf & _
               " INNER JOIN drugproductlist " & vbCrLf & _
               " ON dp_userno = dpl_userno AND dp_userlineno = dpl_userlineno AND dp_saup = dpl_saup " & vbCrLf & _
               " WHERE dp_saup = '" & MySqlHelper.EscapeString(LogR.Saup & "") & "' " & vbCrLf & _
               " AND dp_userno = '" & MySqlHelper.EscapeString(UserNO & "") & "' " & vbCrLf & _
               " GROUP BY dpl_auto " & vbCrLf & _
               " ORDER BY dpl_yscode, dpl_auto "


        _DT = modCommon.My_SELECT(modCommon.Connection, sqlq, WSREC.DBDir)
        If _DT.Rows.Count = 0 Then
            _DT = Nothing
            Call Msg("데이터가 존재하지 않습니다.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        ' Created once, before the loop, and filled again from every row.
        Dim ListDpR As New DrugProductRecord()
        Dim DplR As DrugProductListRecord
        For Each row As DataRow In _DT.Rows

            DplR = New DrugProductListRecord()

            Call dpReadFromDT(row, ListDpR)
            Call dplReadFromDT(row, DplR)

            ListDpR.JyR.Auto = DplR.JyAuto
            ListDpR.JyR.Ymd = DplR.Ymd
            ListDpR.JyR.Chart = DplR.Chart
            ListDpR.JyR.JrSuname = DmR.ToyakSuName
            ListDpR.JyR.Yuhyung = DplR.Yuhyung
            ListDpR.JyR.Jinchal = DplR.Jinchal

            ' R starts at 0 and goes up after each row, so it always points at the row that was
            ' just appended.
            With sprList.Sheets(0)
                .RowCount += 1
                .Cells(R, 0).Value = DplR.YsCode
                .Cells(R, 1).Value = DplR.Myung
                .Cells(R, 2).Value = ListDpR.NSu
                .Cells(R, 3).Value = ListDpR.hToyak
                .Cells(R, 4).Value = ListDpR.ilto
                .Cells(R, 5).Value = ListDpR.haesu
                .Cells(R, 6).Value = ListDpR.Chongto
                .Cells(R, 7).Value = ListDpR.TotalAct
                .Cells(R, 8).Value = ListDpR.DsAmount
                .Cells(R, 9).Value = ListDpR.Code
                .Cells(R, 10).Value = ListDpR.JejoNo
                .Cells(R, 11).Value = ListDpR.ilNo
                .Cells(R, 12).Value = ListDpR.Storage

            End With
            R += 1

            DmR.ListDpR.Add(ListDpR)

        Next

        ' The header text boxes show the patient fields from the last row read.
        txtYmd.Text = ListDpR.JyR.Ymd
        txtChart.Text = ListDpR.JyR.Chart
        txtSuname.Text = ListDpR.JyR.JrSuname
        txtYuhyung.Text = ListDpR.JyR.Yuhyung
        txtJinchal.Text = ListDpR.JyR.Jinchal

        tdmR = DmR
        FormLoadChk = True


    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Call Me.Close()
    End Sub

    Private Sub btnCancelBogo_Click(sender As Object, e As EventArgs) Handles btnCancelBogo.Click
        ' Blocks a cancel when the load found no data.
        If Not FormLoadChk Then
            Call Msg("데이터가 존재하지 않습니다.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        Dim dmR As DrugManagementRecord = tdmR

        With dmR
            ' Apostrophes become backticks before the blank check and before the save.
            .Bigo = Replace(txtBigo.Text, "'", "`")


            If Trim(.Bigo) = "" Then
                Call Msg("취소사유를 입력해주세요.", MessageBoxButtons.OK, 1, "")
                Exit Sub
            End If

            ' The new record points back to the report being cancelled, then gets its own number
            ' built from the sequence box.
            .RefUserNo = .UserNo

            .UserNo = Check_UserNo(Trim(txtUserSeq.Text), "MCM", LogR.Saup)

            .BogoCode = "1"

            ' When the decrypted value is empty, the first line's chart is used to look up the
            ' patient's decrypted jumin.
            If .ToyakYuhyungValue = "" Then
                .ToyakYuhyungValue = Get_wjJumin(.ListDpR(0).JyR.Chart)
            End If
            .FileCnt = 0
            .NimsID = LogR.NimsID
            .InDate = Format(Now, "yyyyMMddHHmmss")
            ' A checked box gives "0", which skips the insert and the XML and goes straight to
            ' DrugMSave.
            .Send = IIf(chkSendNims.Checked = True, "0", "1")


            If .Send = "1" Then

                Call Insert_DrugManagement(dmR, 1, dmR.ListDpR(0).JyR.Chart, dmR.ListDpR(0).JyR.Weibgu, dmR.ListDpR(0).JyR.Yuhyung, dmR.ListDpR(0).JyR.Jinchal)

                ' If building the XML fails, nothing further is saved and the form stays open.
                If MakeBogoXml(LogR.NimsKey, LogR.NimsEncKey, dmR, Me.Bounds, True) = False Then
                    Exit Sub
                End If
            End If

            Call DrugMSave(dmR)

            Call DrugManageCheck_Update(dmR, 0)
            Call Msg("취소 되었습니다.", MessageBoxButtons.OK, 1, "")
        End With

        Call Me.Close()
    End Sub

    ''' <summary>
    ''' Looks up the chart in wj and returns the decrypted jumin, or an empty string when there is
    ''' no row.
    ''' </summary>
    Friend Shared Function Get_wjJumin(Chart As String) As String
        Dim sqlq, wjJumin As String

        sqlq = _
            String.Format("SELECT {0} FROM wj" & vbCrLf &
                "                WHERE wj_chart = '{1}'", modCrypt.Decryptsql("wj_jumin", "wjjumin"), MySqlHelper.EscapeString(Chart & ""))

        Dim _Dt As DataTable = My_SELECT(modCommon.Connection, sqlq, WSREC.DBDir)
        If _Dt.Rows.Count = 0 Then
            _Dt = Nothing
            wjJumin = ""
        Else
            wjJumin = modCrypt.DecryptValue(Trim(_Dt.Rows(0)("wjjumin") & ""), "")
        End If

        Return wjJumin
    End Function

    Private Sub chkSendNims_CheckedChanged(sender As Object, e As EventArgs) Handles chkSendNims.CheckedChanged
        If chkSendNims.Checked Then
            ' The warning appears only after a successful load; the colour changes either way.
            If FormLoadChk Then Call Msg("이 항목을 체크할 경우 Nims홈페이지에 데이터를 전송하지않습니다." & vbCrLf & "홈페이지 데이터가 달라질 수 있습니다.", MessageBoxButtons.OK, 1, "")

            Me.BackColor = Color.FromArgb(255, 200, 200)
        Else
            Me.BackColor = Color.FromArgb(225, 235, 245)
        End If
    End Sub
End Class
