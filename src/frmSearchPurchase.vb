' Searches purchase or acceptance records and shows them in two linked grids. PurchaseSetting or
' AcceptSetting must run first: SearchIndex picks both the fetch routine and the APIStr key that
' OpenAPIRead uses. A search fills sprGroup with one row per key pair and parks the table in
' sprGroup.Tag. Clicking a group row filters that table into sprList. Double-clicking sprList puts
' the chosen record in tdmR and closes the form.
Imports DevComponents.DotNetBar
Imports FarPoint.Win.Spread
Public Class frmSearchPurchase
    Inherits DevComponents.DotNetBar.OfficeForm
    ''' <summary>
    ''' After a double-click this holds the record shown in sprList, or a new empty record if that
    ''' list was empty.
    ''' </summary>
    Friend tdmR As DrugManagementRecord
    Friend LogR As LoginRecord
    ''' <summary>
    ''' Only 3 (purchase) and 4 (accept) are handled; any other value makes a search fetch nothing
    ''' and APIStr return an empty string.
    ''' </summary>
    Dim SearchIndex As Integer

    Public Sub New()

        InitializeComponent()
        SelectAllnCursor(Me)
        ' The date filter starts six days before today.
        dtiYmd.Value = Now.AddDays(-6)
    End Sub

    Friend Sub PurchaseSetting()
        SearchIndex = 3
        pnlTop.Text = "구입대상 목록조회"
        Me.Text = "구입대상 목록조회"
    End Sub

    Friend Sub AcceptSetting()
        SearchIndex = 4
        pnlTop.Text = "양수대상 목록조회"
        Me.Text = "양수대상 목록조회"
    End Sub

    Public ReadOnly Property APIStr() As String
        Get
            Select Case SearchIndex
                Case 3
                    Return "purchaseinfo_pd_v1"
                Case 4
                    Return "acceptinfo_pd_v1"
                Case Else
                    Return ""
            End Select
        End Get
    End Property

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ' Clearing the tag first means a failed or empty search cannot leave ListDisplay filtering
        ' an older result.
        sprGroup.Tag = Nothing
        sprGroup.Sheets(0).RowCount = 0
        sprList.Sheets(0).RowCount = 0
        lblListConut.Text = "[ 총 건수 : 0]"
        Dim drugName As String = Trim(txtName.Text)
        Dim drugNo As String = Trim(txtDrugNo.Text)
        Dim strBarcode As String = Trim(txtBarcode.Text)
        Dim Ymd As String = Replace(dtiYmd.Text, "-", "")

        Dim rowindex As Integer
        Dim dt As DataTable = Nothing

        ' If SearchIndex was never set, dt stays Nothing and the whole display block below is
        ' skipped.
        Select Case SearchIndex
            Case 3
                dt = Get_PurchaseInfo_pd_v1(LogR.NimsKey, OptIndex(optAll, optMy), drugNo, drugName, strBarcode, Ymd)
            Case 4
                dt = Get_acceptinfo_pd_v1(LogR.NimsKey, OptIndex(optAll, optMy), drugName, drugNo, strBarcode, Ymd)
        End Select

        If dt Is Nothing = False Then
            pnlTop.Enabled = False
            ' Sorting by HDR_DE descending, then BSSH_CD, puts rows with equal key pairs next to
            ' each other, which the single-pass grouping below relies on.
            Dim dr As DataRow() = dt.Select("", "HDR_DE DESC, BSSH_CD")
            If dr.Length > 0 Then

                Dim eRowindex As Integer = UBound(dr)

                Dim cnt As Integer = 1
                For i As Integer = 0 To eRowindex
                    ' A group closes when the next row's key pair differs or the last row is
                    ' reached; OrElse keeps dr(i + 1) from being read past the end. Example: keys
                    ' (D1,A),(D1,A),(D1,B) give i=0 cnt=2, i=1 writes a row with count 2, i=2
                    ' writes a row with count 1.
                    If i = eRowindex OrElse (dr(i)("BSSH_CD") <> dr(i + 1)("BSSH_CD") Or dr(i)("HDR_DE") <> dr(i + 1)("HDR_DE")) Then
                        With sprGroup.Sheets(0)
                            .RowCount += 1
                            Dim dmOpR As New OpenAPIRecord
                            ' The group row's fields are read from the last data row of the group.
                            OpenAPIRead(dr(i), dmOpR, APIStr)
                            Dim dmR As New DrugManagementRecord
                            With dmR
                                .OpDrugNo = dmOpR.OpDrugno
                                .Name = dmOpR.opName
                                .Tel = dmOpR.opTel
                                .SaupKiho = dmOpR.SaupKiho
                                .Ymd = dmOpR.dmYmd
                                .OpDrugCompany = dmOpR.OpDrugName
                                .OpStorage = dmOpR.OpStorage
                                .OpStorageName = dmOpR.OpStorageName
                                .OpName = dmOpR.opName
                                .OpUserNO = dmOpR.opUserno
                            End With
                            .Cells(rowindex, 0).Tag = dmR
                            ' Ymd is read as a number and split into year, month and day, so an
                            ' 8-digit value like 12345678 shows as 1234년 56월 78일.
                            .Cells(rowindex, 0).Value = Format(Val(dmR.Ymd), "0000년 00월 00일")
                            .Cells(rowindex, 1).Value = dmR.OpDrugNo
                            .Cells(rowindex, 2).Value = dmR.OpDrugCompany
                            .Cells(rowindex, 3).Value = dmR.OpName
                            .Cells(rowindex, 4).Value = cnt
                            .Cells(rowindex, 5).Value = dmR.OpUserNO
                            rowindex += 1
                        End With
                        cnt = 1
                    Else
                        cnt += 1
                    End If
                Next
                ' The whole table is kept so ListDisplay can filter it later without another
                ' fetch.
                sprGroup.Tag = dt
            End If
            lblCount.Text = "[ 총 건수 : " & Me.sprGroup.Sheets(0).RowCount & "]"
            dt = Nothing
            pnlTop.Enabled = True
        End If
    End Sub

    Private Sub sprGroup_CellClick(sender As Object, e As CellClickEventArgs) Handles sprGroup.CellClick
        With Me.sprGroup.Sheets(0)
            If Not .RowCount = 0 Then
                Dim dmR As New DrugManagementRecord
                If TypeOf .Cells(e.Row, 0).Tag Is DrugManagementRecord Then
                    dmR = .Cells(e.Row, 0).Tag
                End If
                ' A missing or blank OpDrugNo stops the detail list from loading; Trim turns
                ' Nothing into an empty string.
                If Not Trim(dmR.OpDrugNo) = "" Then ListDisplay(dmR)
            End If
        End With
    End Sub
    Private Sub ListDisplay(dmR As DrugManagementRecord)
        sprList.Sheets(0).RowCount = 0
        Dim drs As DataRow()

        Dim dt As DataTable
        If TypeOf sprGroup.Tag Is DataTable Then
            dt = sprGroup.Tag
            ' Single quotes are doubled so a value containing a quote cannot break the DataTable
            ' filter expression.
            drs = dt.Select("HDR_DE = '" & Replace(dmR.Ymd, "'", "''") & "' AND BSSH_CD = '" & Replace(dmR.OpDrugNo, "'", "''") & "' ")
            If drs.Length = 0 Then
                Exit Sub
            End If
            With Me.sprList.Sheets(0)
                lblListConut.Text = "[ 총 건수 : " & drs.Length & "]"
                .RowCount = drs.Length
                Dim eRowIndex As Integer = UBound(drs)
                ' ListDpR is replaced rather than extended because the same record object comes
                ' back from the cell tag on every click, so repeated clicks would otherwise pile
                ' up duplicates.
                dmR.ListDpR = New List(Of DrugProductRecord)
                For i As Integer = 0 To eRowIndex
                    Dim opR As New OpenAPIRecord
                    OpenAPIRead(drs(i), opR, APIStr)
                    Dim dpR As New DrugProductRecord
                    With dpR
                        ' The code is picked by search mode; every line gets the same fixed
                        ' storage code and name.
                        .mtCode = IIf(SearchIndex = 3, "0201", "0401")
                        .Storage = "S0001"
                        .StorageName = "기본저장소"
                        .Code = opR.Code
                        .Myung = opR.Myung
                        .JejoNo = opR.Jejono
                        .ilNo = opR.ilno
                        .Validity = opR.Validity
                        .Special = opR.Special
                        .OpStorage = opR.OpStorage
                        .OpStorageName = opR.OpStorageName
                        .BogoGubun = opR.BogoGubun
                        .Barcode = opR.BarCode
                        .USu = opR.USu
                        .PrdUSu = opR.PrdUSu
                        .PrdUDanwi = opR.PrdUDanwi
                        .NSu = opR.Nsu
                        .PrdNSu = opR.PrdNSu
                        .PrdNDanwi = opR.PrdNDanwi
                    End With
                    dmR.ListDpR.Add(dpR)
                    .Cells(i, 0).Value = dpR.Code
                    .Cells(i, 1).Value = dpR.Myung
                    .Cells(i, 2).Value = dpR.JejoNo
                    .Cells(i, 3).Value = dpR.StorageName
                    ' Only an 8-character validity is formatted, e.g. 12345678 becomes 1234-56-78;
                    ' any other length shows blank.
                    .Cells(i, 4).Value = IIf(Len(dpR.Validity) = 8, Format(Val(dpR.Validity), "0000-00-00"), "")
                    .Cells(i, 5).Value = dpR.ilNo
                    .Cells(i, 6).Value = dpR.USu & " " & dpR.PrdUDanwi
                    .Cells(i, 7).Value = dpR.NSu & " " & dpR.PrdNDanwi
                    ' Y shows as done in blue, a dash as unknown in black, and anything else,
                    ' empty included, as not reported in red.
                    If dpR.BogoGubun = "Y" Then
                        .Cells(i, 8).Value = "완료"
                        .Cells(i, 8).ForeColor = Color.Blue
                    ElseIf dpR.BogoGubun = "-" Then
                        .Cells(i, 8).Value = "알수없음"
                        .Cells(i, 8).ForeColor = Color.Black
                    Else
                        .Cells(i, 8).Value = "미보고"
                        .Cells(i, 8).ForeColor = Color.Red
                    End If
                Next
                ' The tag is read by the double-click handler to return the selection.
                sprList.Tag = dmR
            End With
        End If
    End Sub

    Private Sub FrmSearchPurchase_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub sprList_CellDoubleClick(sender As Object, e As CellClickEventArgs) Handles sprList.CellDoubleClick
        ' tdmR is reset before the row check, so an empty list closes nothing but still clears any
        ' earlier selection.
        tdmR = New DrugManagementRecord
        If Not sprList.Sheets(0).RowCount > 0 Then Exit Sub

        If TypeOf sprList.Tag Is DrugManagementRecord Then
            tdmR = sprList.Tag
        End If
        Me.Close()
    End Sub
End Class
