' Lets the user look up permit offices by name, code or address and pick one. Clicking the button,
' or pressing Enter in a text box, builds a filter record and passes it to ListLoad. ListLoad
' queries Get_OfficeInfo, fills the grid and keeps each row's record in the Tag of its first cell.
' Double-clicking a row whose record has a non-empty code stores that record in toiR and closes
' the form, so the caller reads toiR after closing.
Imports FarPoint.Win.Spread.Model
Imports FarPoint.Win.Spread

Public Class frmSearchOfficeinfo

    Friend LogR As LoginRecord          '사용자로그인정보
    ''' <summary>
    ''' Holds the chosen office. It is set only by a double-click on a row whose record has a code.
    ''' </summary>
    Friend toiR As OfficeInfoRecord

    Sub New()

        'This call is required by the designer.
        InitializeComponent()

        SelectAllnCursor(Me)

        ' The grid starts empty until the first search.
        sprOffice.Sheets(0).RowCount = 0

    End Sub

    Private Sub oiReadFromAPIDT(ByVal dR As DataRow, ByRef oiR As OfficeInfoRecord)

        ' Column lookup that returns Nothing instead of failing when the API table lacks a column.
        ' Each field below appends "" so that a missing value becomes an empty string before Trim.
        Dim gGetData = Function(ByVal Str As String)
                           If dR.Table.Columns.Contains(Str) Then
                               Return dR(Str)
                           Else
                               Return Nothing
                           End If
                       End Function

        oiR.Code = Trim(gGetData("OF_CD") & "")            '허가관청코드
        oiR.Name = Trim(gGetData("OF_NM") & "")            '허가관청명
        oiR.UpOfName = Trim(gGetData("UP_OF_NM") & "")    '허가관청상위명
        oiR.TopOfName = Trim(gGetData("TOP_OF_NM") & "")  '허가관청최상위명
        oiR.Address = Trim(gGetData("BASS_ADRES") & "")    '허가관청기본주소
        oiR.DetailAddress = Trim(gGetData("BASS_DTL_ADRES") & "")  '허가관청상세주소

    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click

        Dim oiR As New OfficeInfoRecord

        ' The button combines all three boxes, so name "A" with code "B" sends both filters in one
        ' query.
        oiR.Name = Trim(txtOfficeName.Text)
        oiR.Code = Trim(txtOfficeCode.Text)
        oiR.Address = Trim(txtAddress.Text)

        ListLoad(oiR)

    End Sub

    Private Sub ListLoad(ByVal oiR As OfficeInfoRecord)
        Dim i As Integer

        sprOffice.Sheets(0).RowCount = 0

        ' A search with no filter is refused. The grid has already been cleared above, so it stays
        ' empty.
        If oiR.Name = "" And oiR.Code = "" And oiR.Address = "" Then
            Msg("검색 조건을 입력 후 조회 해주세요.", MessageBoxButtons.OK, 1, "")
            Return
        End If

        i = 0

        Dim dt = Get_OfficeInfo(LogR.NimsKey, "1", oiR.Name, oiR.Code, oiR.Address)

        If dt IsNot Nothing Then
            oiR = New OfficeInfoRecord

            With sprOffice.Sheets(0)
                ' The row count is set once from the result, so row i follows the loop index from
                ' 0.
                .RowCount = dt.Rows.Count

                For Each dr As DataRow In dt.Rows
                    oiReadFromAPIDT(dr, oiR)

                    ' The double-click handler reads the record back from this Tag.
                    .Cells(i, 0).Tag = oiR

                    .Cells(i, 0).Value = oiR.Code
                    .Cells(i, 1).Value = oiR.Name
                    .Cells(i, 2).Value = oiR.UpOfName
                    .Cells(i, 3).Value = oiR.TopOfName
                    .Cells(i, 4).Value = oiR.Address
                    .Cells(i, 5).Value = oiR.DetailAddress

                    i = i + 1
                Next
            End With
        End If
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub frmSearchOfficeinfo_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        Me.Dispose()

    End Sub

    Private Sub txtOfficeName_KeyDown(sender As Object, e As KeyEventArgs) Handles txtOfficeName.KeyDown

        Dim oiR As New OfficeInfoRecord

        ' Enter searches by this box alone and ignores the other two boxes; the code and address
        ' boxes work the same way.
        If e.KeyCode = Keys.Enter Then

            oiR.Name = Trim(txtOfficeName.Text)

            ListLoad(oiR)
        End If
    End Sub

    Private Sub txtOfficeCode_KeyDown(sender As Object, e As KeyEventArgs) Handles txtOfficeCode.KeyDown

        Dim oiR As New OfficeInfoRecord

        If e.KeyCode = Keys.Enter Then

            oiR.Code = Trim(txtOfficeCode.Text)

            ListLoad(oiR)

        End If
    End Sub

    Private Sub txtAddress_KeyDown(sender As Object, e As KeyEventArgs) Handles txtAddress.KeyDown

        Dim oiR As New OfficeInfoRecord

        If e.KeyCode = Keys.Enter Then

            oiR.Address = Trim(txtAddress.Text)

            ListLoad(oiR)

        End If
    End Sub

    Private Sub sprOffice_CellDoubleClick(sender As Object, e As CellClickEventArgs) Handles sprOffice.CellDoubleClick

        With sprOffice.Sheets(0)

            ' Clicks on a header or on an empty grid select nothing.
            If .RowCount = 0 Then Exit Sub
            If e.ColumnHeader Then Exit Sub

            Dim oiR As New OfficeInfoRecord

            If TypeOf .Cells(e.Row, 0).Tag Is OfficeInfoRecord Then
                oiR = CType(.Cells(e.Row, 0).Tag, OfficeInfoRecord)
            End If

            ' An empty code, as with a cell whose Tag holds no record, leaves toiR unchanged and
            ' the form open.
            If oiR.Code <> "" Then
                toiR = oiR
                Me.Close()
            End If

        End With
    End Sub

End Class
