' Shows the caller's EdList items in a spreadsheet grid and records which button the user chose in
' BogoCancel and BogoBool. The caller must fill EdList with at least one item and set Batch before
' the form loads. Load puts the first item into the header labels, shows or hides the
' prescription-number column according to Batch, and then fills one row per item. On close,
' BogoCancel is 0 with BogoBool True for btnBogo, 1 for btnCancel, and 2 for btnExit or a close
' without any button.
Imports FarPoint.Win.Spread

Public Class frmEdChk
    Public EdList As List(Of EdModel)
    ''' <summary>
    ''' 0, 1 or 2 as described above; FormClosed changes 0 to 2 when btnBogo was not pressed.
    ''' </summary>
    Public BogoCancel As Integer = 0
    Public BogoBool As Boolean
    Public Batch As Boolean

    Public Sub New()
        ' 디자이너에서 이 호출을 필요로 합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        SpreadSetCursor(Me)
    End Sub
    ''' <summary>
    ''' Recurses into child containers so that every nested FpSpread gets an arrow cursor over
    ''' normal and locked cells. Any exception is swallowed, and the return value is never set.
    ''' </summary>
    Private Function SpreadSetCursor(ByVal MyForm As Control) As String
        Try
            Dim chiCtl As Control
            For Each chiCtl In MyForm.Controls
                If TypeOf chiCtl Is FpSpread Then
                    Dim spr As FarPoint.Win.Spread.FpSpread
                    spr = CType(chiCtl, FarPoint.Win.Spread.FpSpread)
                    spr.SetCursor(FarPoint.Win.Spread.CursorType.Normal, System.Windows.Forms.Cursors.Arrow)
                    spr.SetCursor(FarPoint.Win.Spread.CursorType.LockedCell, System.Windows.Forms.Cursors.Arrow)
                End If
                If chiCtl.HasChildren Then SpreadSetCursor(chiCtl)
            Next chiCtl
        Catch ex As Exception

        End Try

    End Function

    Private Sub frmEdChk_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Throws if EdList is empty, because the header labels come from EdList(0).
        lblChart.Text = EdList(0).Chart
        lblSuName.Text = EdList(0).SuName

        Dim spr As SheetView = sprED.Sheets(0)

        If Batch = False Then
            spr.Columns(spr.Columns.Item("처방전번호").Index).Visible = False
        Else
            spr.Columns(spr.Columns.Item("처방전번호").Index).Visible = True
        End If

        spr = Nothing

        Call ListLoad()

    End Sub

    Private Sub ListLoad()
        Dim spr As SheetView = sprED.Sheets(0)

        spr.RowCount = EdList.Count

        If Batch = True Then
            ' Splits Gyobu after eight characters ("ABCDEFGHIJ" becomes "ABCDEFGH-IJ"). It is
            ' written once in row 0 and then spanned down column 0 over every row.
            spr.Cells(0, spr.Columns.Item("처방전번호").Index).Value = Strings.Left(EdList(0).Gyobu, 8) & "-" & Mid(EdList(0).Gyobu, 9)
            spr.AddSpanCell(0, 0, spr.RowCount, 1)
        End If

        For i As Integer = 0 To EdList.Count - 1
            spr.Cells(i, spr.Columns.Item("제품코드").Index).Value = EdList(i).Code
            spr.Cells(i, spr.Columns.Item("제조번호").Index).Value = EdList(i).Jejo
            spr.Cells(i, spr.Columns.Item("일련번호").Index).Value = EdList(i).ilNo
            spr.Cells(i, spr.Columns.Item("제품명").Index).Value = EdList(i).Name
            ' Reformats an eight-character EdYmd, so "ABCDEFGH" becomes "ABCD-EF-GH".
            spr.Cells(i, spr.Columns.Item("유통기한").Index).Value = Strings.Left(EdList(i).EdYmd, 4) & "-" & Mid(EdList(i).EdYmd, 5, 2) & "-" & Mid(EdList(i).EdYmd, 7, 2)
        Next

        spr = Nothing

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        BogoCancel = 1
        Me.Close()
    End Sub

    Private Sub btnBogo_Click(sender As Object, e As EventArgs) Handles btnBogo.Click
        BogoCancel = 0
        BogoBool = True
        Me.Close()
    End Sub

    Private Sub frmEdChk_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If BogoCancel = 0 And BogoBool = False Then
            BogoCancel = 2
        End If
        Me.Dispose()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        BogoCancel = 2
        Me.Close()
    End Sub
End Class
