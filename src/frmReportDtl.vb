' Searches report detail records: the constructor empties the sheets and sets both date pickers to
' now, and Search turns the option buttons and dates into filter flags and the shared DateKind,
' StartDate and EndDate values before loading the detail and count lists. dmQuery builds a SQL
' condition fragment from those shared values, so they must be set before it is read.
Partial Public Class frmReportDtl
    Inherits DevComponents.DotNetBar.OfficeForm

    Private FormLoadChk As Boolean = False

    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()

        Call SelectAllnCursor(Me)

        Me.dtpSymd.Value = Now
        Me.dtpEymd.Value = Now

        '시트클리어
        Me.DetailSheet.ActiveSheetIndex = 0

        With Me.DetailSheet.Sheets("검색")

            .RowCount = 0

            .Columns("Nims보고수량").Font _
            = New Font(Me.DetailSheet.Font, FontStyle.Bold)

        End With

        Me.DetailSheet.Sheets("보고검증").RowCount = 0

        Me.sprCnt.Sheets(0).RowCount = 0

        '챠트번호와 명칭 입력시 thread
        Call txtChartEvent_Set(Me.txtChart)

    End Sub

    Private Sub frmReportDtl_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Me.FormLoadChk = True
    End Sub

    Private Sub btnSearch_Click(sender As System.Object, e As System.EventArgs) Handles btnSearch.Click

        ListLoad()

    End Sub

    Private Sub ListLoad()

        Dim fg As String
        Dim fg2 As String

        ' Each option pair maps its first button to "1" and anything else to "2"; dmQuery adds a
        ' filter only for "1".
        fg = IIf(optCancel1.Checked = True, "1", "2")
        fg2 = IIf(optOk1.Checked = True, "1", "2")
        DateKind = IIf(optYmdGu1.Checked = True, "1", "2")

        ' The yyyyMMdd form lets dmQuery compare dates as plain strings in the right order.
        StartDate = Format(Me.dtpSymd.Value, "yyyyMMdd")
        EndDate = Format(Me.dtpEymd.Value, "yyyyMMdd")

        ListLoad_ReportDtl(fg, fg2, DateKind)
        ListLoad_ReportCnt(fg, fg2, DateKind)

    End Sub

    Default Friend ReadOnly Property dmQuery(ByVal fg As String, ByVal fg2 As String, ByVal fg3 As String) As String

        Get
            Dim sql As String
            Dim ymd As String

            ymd = IIf(fg3 = "1", "dm_bogoymd", "dm_ymd")

            sql = " AND dm_gubun = '" & CategoryCode & "' "
            ' Both bounds are inclusive, so equal start and end dates select that single day.
            sql = sql & " AND " & ymd & " >= '" & StartDate & "' "
            sql = sql & " AND " & ymd & " <= '" & EndDate & "' "
            sql = sql & " AND dm_gubun = '" & CategoryCode & "'"
            If fg = "1" Then
                sql = sql & " AND dm_bogocode <> '1' "
            End If
            If fg2 = "1" Then
                sql = sql & " AND dm_bogostate = '0' "
            End If

            Return sql
        End Get
    End Property

End Class
