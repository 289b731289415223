' Shows dispensing records from the drugjojelist table for a date range and lets the user switch
' between the unprocessed tab and the other tab, which changes how the report is labelled. The
' constructor sets up dates, permissions, panels and the patient-ID combo. Load makes sure the
' tables exist and then fills the lists. ListLoad clears the form, fills sprList, then calls
' itself once to fill sprDCList with the same dates and tab flag. The InfoSet default property is
' the shared way to read and write sprInfo cells by tag, and pBogoCode records which report mode
' is active.
Imports DrugManagementVB.modDrugManagement
Imports DrugManagementVB.modJoje
Imports FarPoint.Win
Imports FarPoint.Win.Spread
Partial Public Class frmJoje_Main
    Inherits DevComponents.DotNetBar.OfficeForm

    Dim amountCtr As New AmountController(Me)
    Dim Selected_djlR As New DrugJojeListRecord
    Dim FormLoadChk As Boolean = False
    ''' <summary>
    ''' Report mode code set by BogoChange: "0" for a dispensing report, "2" for a change report.
    ''' </summary>
    Dim pBogoCode As String = "0"

    Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()
        SelectAllnCursor(Me)
        dtpSymd.Value = Now
        dtpEymd.Value = Now

        ' Capping MaxDate at the current time keeps future dates out of both pickers.
        dtpSymd.MaxDate = Now
        dtpEymd.MaxDate = Now
        TrueImg = MakingImage(0)
        FalseImg = MakingImage(1)
        sprList.Sheets(0).RowCount = 0
        sprDCList.Sheets(0).RowCount = 0

        ' The five stock buttons stay enabled only when Part is "9" or Bu is "01"; if both differ,
        ' all five are disabled.
        If dmUsrR.Part <> "9" And dmUsrR.Bu <> "01" Then
            btnBuy.Enabled = False
            btnDis.Enabled = False
            btnStorage.Enabled = False
            btnYangDo.Enabled = False
            btnYangSu.Enabled = False
        End If

        pnlJegoList.Dock = DockStyle.Fill
        pnlDC.Dock = DockStyle.Fill
        pnlCompare.Dock = DockStyle.Fill

        ' The combo must be in place before Clear, and setting it to "01" leaves the
        ' identification-number cell read-only from the start.
        SpreadComboSet()
        Clear()
    End Sub
    Private Sub TableCreate()

        Dim Target As Object
        ' The connection class is loaded by reflection and called late-bound; if it can't be
        ' loaded, no tables are created and loading goes on.
        Target = DllReflection("cspConnection.dll", "clsConnection")
        If Target Is Nothing Then Exit Sub

        Dim CreateTable = Sub(DBDir As String, TableName As String) Target.CreateTable(DBDir, TableName)
        CreateTable(WSREC.DBDir, "drugjojelist") '조제투약리스트
        CreateTable(WSREC.DBDir, "drugjojeout")  '조제투약 - 외용제
    End Sub

    Private Sub SpreadComboSet()
        Dim spr As FarPoint.Win.Spread.FpSpread
        spr = sprInfo

        Dim p As GrapeCity.Win.Spread.InputMan.CellType.GcComboBoxCellType
        p = New GrapeCity.Win.Spread.InputMan.CellType.GcComboBoxCellType

        p.ListColumns.Add("코드")
        p.ListColumns(0).Width = 40
        p.ListColumns.Add("명칭")
        p.ListColumns(1).Width = 200
        p.DropDown.Width = 240
        p.EditMode = GrapeCity.Win.Spread.InputMan.CellType.EditMode.AlwaysOn
        ' With ItemData as the editor value, the cell holds the two-digit code, such as "03",
        ' rather than the displayed name; the edit handler and the default value depend on that.
        p.EditorValue = GrapeCity.Win.Spread.InputMan.CellType.GcComboBoxEditorValue.ItemData
        p.Items.Add(New GrapeCity.Win.Spread.InputMan.CellType.ListItemInfo("01", "주민등록번호"))
        p.Items.Add(New GrapeCity.Win.Spread.InputMan.CellType.ListItemInfo("02", "외국인등록번호"))
        p.Items.Add(New GrapeCity.Win.Spread.InputMan.CellType.ListItemInfo("03", "여권번호"))
        p.Items.Add(New GrapeCity.Win.Spread.InputMan.CellType.ListItemInfo("04", "주한미군 식별번호(SSN, DoD ID Number)"))
        p.Items.Add(New GrapeCity.Win.Spread.InputMan.CellType.ListItemInfo("05", "기타"))
        p.Items.Add(New GrapeCity.Win.Spread.InputMan.CellType.ListItemInfo("06", "무명남"))
        p.Items.Add(New GrapeCity.Win.Spread.InputMan.CellType.ListItemInfo("07", "무명녀"))
        p.Items.Add(New GrapeCity.Win.Spread.InputMan.CellType.ListItemInfo("08", "복지보호시설 등 입소번호"))
        p.ValueSubItemIndex = 0
        p.TextSubItemIndex = 1
        p.ValueSubItemIndex = 0
        Dim sv As SheetView = spr.Sheets(0)
        Dim c As Cell = sv.GetCellFromTag(Nothing, "조제투약환자식별번호유형")
        c.CellType = p
        c.Value = "01"

        Dim cc As Cell = sv.GetCellFromTag(Nothing, "조제투약환자식별번호")
        Dim ccc As CellType.TextCellType = cc.CellType
        ccc.ReadOnly = True
    End Sub

    Private Sub sprInfo_EditModeOn(sender As Object, e As EventArgs) Handles sprInfo.EditModeOn
        Dim SV As SheetView = sprInfo.Sheets(0)
        Dim c As Cell = SV.GetCellFromTag(Nothing, "조제투약환자식별번호유형")
        Dim c2 As Cell = SV.GetCellFromTag(Nothing, "조제투약환자식별번호")
        Dim ccc As CellType.TextCellType = c2.CellType

        ' Only type "01" locks the number cell; each time editing starts, the lock is worked out
        ' again from the currently selected type.
        ccc.ReadOnly = c.Value = "01"
        ' Another type may take the number registered at reception (btnWjForeignNum).
        btnWjForeignNum.Visible = Not ccc.ReadOnly
    End Sub

    Private Sub sprInfo_EnterCell(sender As Object, e As FarPoint.Win.Spread.EnterCellEventArgs) Handles sprInfo.EnterCell
        Exit Sub
    End Sub

    Private Sub frmJoje_Main_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Holding Ctrl, Alt and Shift together while pressing a key shows chkSendNims, and nothing
        ' in this form hides it again.
        If e.Control And e.Alt And e.Shift Then
            chkSendNims.Visible = True
        End If
    End Sub

    Private Sub frmJoje_Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The tables must exist before DrugInfoSetting and ListLoad run their queries.
        TableCreate()
        DrugInfoSetting()
        DicStorage = DicStorageSetting(LogR)

        ' Mid takes five characters starting at position 15, and Val turns them into a number, so
        ' "00042" is shown as 42.
        txtUserSeq.Text = Val(Mid(Get_UserNo("PMM", LogR.Saup), 15, 5))
        ListLoad()

        ' Set last, so any tab change raised while the form is still loading does not start an
        ' extra ListLoad.
        FormLoadChk = True

    End Sub
    ''' <summary>
    ''' As the default property, a value can be written as Me(tag) = value. An unset ForeColor stays
    ''' at the empty Color and leaves the cell colour unchanged. Get trims the cell value.
    ''' </summary>
    Default Friend Property InfoSet(Tag As String, Optional ForeColor As Color = Nothing) As String
        Get
            Dim sv As SheetView = sprInfo.Sheets(0)
            Return Trim(sv.GetCellFromTag(Nothing, Tag).Value)
        End Get
        Set(value As String)
            Dim sv As SheetView = sprInfo.Sheets(0)
            Dim c As Cell = sv.GetCellFromTag(Nothing, Tag)
            If ForeColor <> Nothing Then c.ForeColor = ForeColor
            c.Value = value
        End Set
    End Property
    Private Sub btnListSearch_Click(sender As Object, e As EventArgs) Handles btnListSearch.Click
        ListLoad()
    End Sub

    Private Sub BogoChange(Gubun As String)
        Select Case Gubun
            Case "조제"
                InfoSet("보고구분", Color.Black) = "조 제 보 고"
                btnBogo.Text = "조제보고"
                btnCancelBogo.Visible = False
                pBogoCode = "0"
            Case "변경"
                InfoSet("보고구분", Color.Green) = "변 경 보 고"
                btnBogo.Text = "변경보고"
                btnCancelBogo.Visible = True
                pBogoCode = "2"
        End Select
    End Sub

    Private Sub tabList_SelectedTabChanged(sender As Object, e As DevComponents.DotNetBar.SuperTabStripSelectedTabChangedEventArgs) Handles tabList.SelectedTabChanged
        If FormLoadChk = True Then
            ' Only the tab titled "미처리" gives dispensing mode; every other tab gives change mode,
            ' which also shows the cancel button.
            Select Case tabList.SelectedTab.Text
                Case "미처리"
                    BogoChange("조제")
                Case Else
                    BogoChange("변경")
            End Select
            ListLoad()
        End If
    End Sub

    ''' <summary>
    ''' A call with DCList False clears the form, loads sprList, then loads sprDCList through the
    ''' recursive call at the end. A call with DCList True loads only sprDCList.
    ''' </summary>
    Private Sub ListLoad(Optional ByVal DCList As Boolean = False)
        Dim i As Integer
        Dim spr As FarPoint.Win.Spread.FpSpread

        If DCList = True Then
            spr = sprDCList
        Else
            Clear()
            spr = sprList
        End If

        spr.Sheets(0).RowCount = 0

        Dim SQL As String = ""
        Dim DT As DataTable
        Symd = Format(dtpSymd.Value, "yyyyMMdd")
        Eymd = Format(dtpEymd.Value, "yyyyMMdd")
        ' Both dates are yyyyMMdd strings, so comparing them as text puts them in date order.
        If Symd > Eymd Then
            Msg("기간을 확인하세요.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        Select Case tabList.SelectedTab.Text
            Case "미처리"
                Chk = "0"
            Case Else
                Chk = "1"
        End Select

        ' The memo subquery takes one memo from a gubun 'B' row of the same dispensing date and
        ' number, while the outer rows are gubun 'A'.
        SQL = " SELECT *, (SELECT B.djl_memo FROM drugjojelist B WHERE djl_gubun = 'B' AND B.djl_jojeymd = A.djl_jojeymd AND B.djl_jojeno = A.djl_jojeno AND B.djl_dc <> '1' LIMIT 1) memo FROM drugjojelist A "
        SQL = SQL & " WHERE A.djl_gubun = 'A' "
        SQL = SQL & " AND A.djl_jojeymd >= '" & Symd & "' "
        SQL = SQL & " AND A.djl_jojeymd <= '" & Eymd & "' "
        If DCList = True Then
            ' For the DC list, the tab flag is checked against djl_dcchk when djl_dc is '2' and
            ' against djl_chk when djl_dc is '3'.
            SQL = SQL & " AND ((A.djl_dcchk = '" & Chk & "' AND A.djl_dc = '2') OR (A.djl_chk = '" & Chk & "' AND A.djl_dc = '3'))"
        Else
            SQL = SQL & " AND A.djl_chk = '" & Chk & "' "
            SQL = SQL & " AND A.djl_dc <> '1' "
        End If

        ' Grouping gives one row per dispensing date and number pair.
        SQL = SQL & " GROUP BY A.djl_jojeymd, A.djl_jojeno "
        SQL = SQL & " ORDER BY A.djl_jojeymd, A.djl_jojeno, A.djl_chart, A.djl_jinchal, A.djl_yuhyung  "

        DT = My_SELECT(Connection, SQL, WSREC.DBDir)

        With spr.Sheets(0)
            .RowCount = DT.Rows.Count

            If DT.Rows.Count > 0 Then

                For Each dr As DataRow In DT.Rows
                    Dim d As DrugJojeListRecord
                    d = djlReadFromDR(dr)
                    d.SpecialExists = SpecialExists(d.JojeYmd, d.JojeNo)
                    Dim ArcoutRemark As String = Trim(dr("memo") & "")

                    ' optImportant keeps only records with a special drug and optNotImportant
                    ' keeps only those without one; with neither selected, every record is shown.
                    Select Case True
                        Case optImportant.Checked
                            If d.SpecialExists = False Then Continue For
                        Case optNotImportant.Checked
                            If d.SpecialExists = True Then Continue For
                    End Select

                    d.Userno = Get_JojeUserno(d.JojeYmd, d.JojeNo)
                    ' The record is stored in the Tag of the row's first cell so the row can be
                    ' mapped back to its data.
                    .Cells(i, 0).Tag = d

                    ' Val drops any padding, so an eight-digit value such as 12345678 is shown as
                    ' 1234-56-78.
                    .Cells(i, .Columns("조제일자").Index).Value = Format(Val(d.JojeYmd), "0000-00-00")
                    .Cells(i, .Columns("차트번호").Index).Value = d.Chart
                    .Cells(i, .Columns("유형").Index).Value = CodeMyungSeek("유형", d.Yuhyung, False, "", False)
                    .Cells(i, .Columns("진료실").Index).Value = d.Jinchal & " " & JinchalSeek(d.Jinchal, d.JojeYmd)
                    .Cells(i, .Columns("수진자명").Index).Value = d.Suname
                    .Cells(i, .Columns("처방전발급번호").Index).Value = d.JojeYmd & d.JojeNo
                    .Cells(i, .Columns("외/입").Index).Value = IIf(d.Weibgu = "1", "입원", "외래")
                    .Cells(i, .Columns("메모").Index).Value = ArcoutRemark

                    If d.SpecialExists = True Then
                        .Cells(i, .Columns("조제일자").Index).BackColor = Color.FromArgb(192, 192, 255)
                    End If
                    i = i + 1
                Next

            End If

            ' Rows skipped by the filter never advance i, which leaves empty rows at the end. For
            ' example, 5 fetched rows with 2 filtered out fill rows 0 to 2, and RowCount is
            ' trimmed to 3.
            .RowCount = .GetLastNonEmptyRow(FarPoint.Win.Spread.NonEmptyItemFlag.Data) + 1
        End With

        ' Both lists use the same dates and tab flag; if the date check fails, neither list is
        ' loaded.
        If DCList = False Then
            ListLoad(True)
        End If

        DT = Nothing
    End Sub

    ''' <summary>
    ''' Returns True once any distinct yscode of the order, ignoring rows with djl_dc '1', maps to
    ''' the category "중점관리대상". Otherwise it returns False, including when the order has no rows.
    ''' </summary>
    Private Function SpecialExists(ByVal Jojeymd As String,
                                   ByVal Jojeno As String) As Boolean
        Dim SQL As String
        Dim DT As DataTable
        Dim Yscode As String = ""

        SQL = " SELECT djl_yscode FROM drugjojelist "
        SQL = SQL & " WHERE djl_gubun = 'A' "
        SQL = SQL & " AND djl_jojeymd = '" & Jojeymd & "' "
        SQL = SQL & " AND djl_jojeno = '" & Jojeno & "' "
        SQL = SQL & " AND djl_dc <> '1' "
        SQL = SQL & " GROUP BY djl_yscode "

        DT = My_SELECT(Connection, SQL, WSREC.DBDir)

        If DT.Rows.Count > 0 Then
            For Each dr As DataRow In DT.Rows
                Yscode = Trim(dr("djl_yscode") & "")

                Dim DrugGubun As String = ""
                ' DrugGubun is passed ByRef and filled with the drug's category, looked up through
                ' the code that is valid on the dispensing date.
                Get_PrdCodes(yCodeSeek(Yscode, Jojeymd), DrugGubun)
                If DrugGubun = "중점관리대상" Then
                    SpecialExists = True
                    Exit For
                End If

            Next
        End If

        DT = Nothing
    End Function

End Class
