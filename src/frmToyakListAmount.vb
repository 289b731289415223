' Shows one spreadsheet row per drug code found in the incoming administration records. Each row
' compares the summed administered amount with the local stock in the chosen storage and with the
' NIMS stock, and marks a stock cell red when the total is larger. Changing the storage combo
' updates Storage and reloads the rows. The context menu lets the user pick a lot for a row
' through a product-change dialog. On OK every incoming record, in its original order, is copied
' into NewListJyR with the lot number, serial number and validity from its code's row, and bool is
' set True before the form closes.
Imports FarPoint.Win.Spread.CellType
Imports MySql.Data.MySqlClient
Public Class frmToyakListAmount
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Input records that must be set before the form loads, because Load and ListLoad read them
    ''' (LogR is read in Load too).
    ''' </summary>
    Friend ListJyR As List(Of jyRecord)
    ''' <summary>
    ''' Filled only by OK, with one entry per ListJyR entry in the same order.
    ''' </summary>
    Friend NewListJyR As List(Of jyRecord)
    Friend LogR As LoginRecord
    ''' <summary>
    ''' True only after OK; Cancel sets it False.
    ''' </summary>
    Friend bool As Boolean = False
    Friend Storage As String = ""
    ''' <summary>
    ''' Stays False during Load, so a SelectedIndexChanged raised while the combo is being filled
    ''' does not reload rows before Storage is resolved.
    ''' </summary>
    Dim FormLoadChk As Boolean = False

    Sub New()

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤 초기화 코드를 추가하십시오.
        sprList.Sheets(0).RowCount = 0

        SelectAllnCursor(Me)

    End Sub

    Private Sub frmToyakListAmount_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        Me.Dispose()

    End Sub

    Private Sub frmToyakBatchAmount_Load(sender As Object, e As EventArgs) Handles Me.Load
        Comboset_StorageByOPENAPI(LogR.NimsKey, cmbStorage, LogR.DrugNo, True, False, "")
        StorageSeek(cmbStorage.Text, Storage, "")

        ListLoad()
        FormLoadChk = True
    End Sub

    Private Sub cmbStorage_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbStorage.SelectedIndexChanged
        If FormLoadChk Then
            StorageSeek(cmbStorage.Text, Storage, "")
            ListLoad()
        End If
    End Sub

    Private Sub ListLoad()


        sprList.Sheets(0).RowCount = 0
        Dim i As Integer
        ' Groups are sorted by code, so row order can differ from ListJyR order; for example,
        ' records with codes B, A, B give rows A then B, which is why btnOK matches by code rather
        ' than by position.
        For Each itm In ListJyR.GroupBy(Function(t) t.yCode).OrderBy(Function(t) t.Key)
            Dim sumAmount As Decimal = 0
            Dim NowAmount As Decimal = YsProductAmount(itm(0).yCode)
            For Each ItmJy In itm
                sumAmount += ItmJy.TotalAmount
            Next


            With sprList.Sheets(0)
                .RowCount += 1
                .Cells(i, .Columns("전산코드").Index).Value = itm(0).yCode
                .Cells(i, .Columns("명칭").Index).Value = itm(0).Myung
                .Cells(i, .Columns("현재고량").Index).Value = NowAmount
                .Cells(i, .Columns("투여총량").Index).Value = sumAmount

                Dim NimsQty As Decimal = GetNimsJegoByYcode(LogR.NimsKey, itm(0).yCode)

                .Cells(i, .Columns("Nims재고").Index).Value = NimsQty

                ' For example, a total of 5 against a stock of 3 turns the stock cell red; equal
                ' values stay uncoloured.
                If sumAmount > NowAmount Then
                    .Cells(i, .Columns("현재고량").Index).ForeColor = Color.Red
                End If
                If sumAmount > NimsQty Then
                    .Cells(i, .Columns("Nims재고").Index).ForeColor = Color.Red
                End If

            End With
            i += 1
        Next


    End Sub


    Private Function YsProductAmount(YCode As String) As Decimal
        Dim DT As DataTable
        Dim SQL As String
        Dim SumAmount As Decimal
        Dim PrdCodes As String = Get_PrdCodes(YCode, "")

        SQL = String.Format(" SELECT SUM(ROUND(dpl_inamount, 4)) suminamount FROM drugproductlist 
             WHERE dpl_saup = '{0}' 
             AND dpl_code IN ({1})  AND dpl_dc <> '1' 
             AND dpl_storage = '{2}' ", MySqlHelper.EscapeString(LogR.Saup & ""), PrdCodes, MySqlHelper.EscapeString(Storage & ""))

        DT = My_SELECT(Connection, SQL, WSREC.DBDir)

        If DT.Rows.Count = 0 Then
            DT = Nothing
            Return 0

        End If

        ' A NULL sum, when no product rows match, becomes an empty string and Val gives 0; a
        ' negative sum such as -2.5 is also reported as 0.
        SumAmount = IIf(Val(DT.Rows(0)("suminamount") & "") >= 0, Val(DT.Rows(0)("suminamount") & ""), 0)

        Return SumAmount


    End Function

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click

        NewListJyR = New List(Of jyRecord)
        Dim ListItem As New jyRecord
        Dim StartP As Integer = 0

        With sprList.Sheets(0)


            ' Each pass scans the rows top to bottom and takes the next record whenever its code
            ' equals the row's code. For records B, A, B over rows A, B, pass one takes the first
            ' B, and pass two takes A and then the second B.
            Do
                For i As Integer = 0 To .RowCount - 1
                    If NewListJyR.Count = ListJyR.Count Then Exit For
                    If ListJyR(StartP).yCode = .Cells(i, .Columns("전산코드").Index).Value = True Then
                        ListItem = ListJyR(StartP)
                        ListItem.JejoNo = .Cells(i, .Columns("제조번호").Index).Value
                        ListItem.ilNo = .Cells(i, .Columns("일련번호").Index).Value
                        ListItem.Validity = .Cells(i, .Columns("유효기간").Index).Value
                        NewListJyR.Add(ListItem)
                        StartP += 1
                    End If
                Next

            Loop Until NewListJyR.Count = ListJyR.Count

        End With


        bool = True
        Me.Close()

    End Sub

    Private Sub btnNO_Click(sender As Object, e As EventArgs) Handles btnNO.Click

        bool = False
        Me.Close()

    End Sub

    Private Sub 반출제품변경ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 반출제품변경ToolStripMenuItem.Click
        Dim JejoNo As String = ""
        Dim ilNo As String = ""
        Dim Validity As String = ""


        With sprList.Sheets(0)
            ' A lot change is only offered when the local stock is above zero.
            If .Cells(.ActiveRowIndex, .Columns("현재고량").Index).Value <= 0 Then
                Exit Sub
            End If

            Dim yCode As String = .Cells(.ActiveRowIndex, .Columns("전산코드").Index).Value

            dplList(yCode, JejoNo, ilNo, Validity)

            .Cells(.ActiveRowIndex, .Columns("제조번호").Index).Value = JejoNo
            .Cells(.ActiveRowIndex, .Columns("일련번호").Index).Value = ilNo
            .Cells(.ActiveRowIndex, .Columns("유효기간").Index).Value = Validity

        End With


    End Sub

    Private Sub dplList(yCode As String, ByRef JejoNo As String, ByRef ilNo As String, ByRef Validity As String)
        Dim F As New frmChgExpProd

        F.yCode = yCode
        F.LogR = LogR
        F.Storage = Storage

        F.ShowDialog()

        ' The values are read back however the dialog was closed, so whatever its fields hold is
        ' written into the row.
        JejoNo = F.JejoNo
        ilNo = F.ilNo
        Validity = F.Validity

        F = Nothing
    End Sub
End Class
