<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJoje_List
    Inherits DevComponents.DotNetBar.OfficeForm

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.dtpSymd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.dtpEymd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.btnSearch = New DevComponents.DotNetBar.ButtonX()
        Me.btnExcel = New DevComponents.DotNetBar.ButtonX()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.sprList = New FarPoint.Win.Spread.FpSpread()
        Me.sprList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.pnlTop.SuspendLayout()
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlTop
        '
        Me.pnlTop.Controls.Add(Me.btnExit)
        Me.pnlTop.Controls.Add(Me.btnExcel)
        Me.pnlTop.Controls.Add(Me.btnSearch)
        Me.pnlTop.Controls.Add(Me.dtpEymd)
        Me.pnlTop.Controls.Add(Me.dtpSymd)
        Me.pnlTop.Controls.Add(Me.LabelX1)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1184, 36)
        Me.pnlTop.TabIndex = 0
        '
        'LabelX1
        '
        Me.LabelX1.Location = New System.Drawing.Point(10, 7)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(60, 21)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "조제일자"
        '
        'dtpSymd
        '
        Me.dtpSymd.Location = New System.Drawing.Point(75, 7)
        Me.dtpSymd.Name = "dtpSymd"
        Me.dtpSymd.Size = New System.Drawing.Size(113, 21)
        Me.dtpSymd.TabIndex = 1
        '
        'dtpEymd
        '
        Me.dtpEymd.Location = New System.Drawing.Point(195, 7)
        Me.dtpEymd.Name = "dtpEymd"
        Me.dtpEymd.Size = New System.Drawing.Size(113, 21)
        Me.dtpEymd.TabIndex = 2
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(320, 3)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(70, 29)
        Me.btnSearch.TabIndex = 3
        Me.btnSearch.Text = "조회"
        '
        'btnExcel
        '
        Me.btnExcel.Location = New System.Drawing.Point(395, 3)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Size = New System.Drawing.Size(70, 29)
        Me.btnExcel.TabIndex = 4
        Me.btnExcel.Text = "엑셀"
        '
        'btnExit
        '
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExit.Location = New System.Drawing.Point(1104, 0)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(80, 36)
        Me.btnExit.TabIndex = 5
        Me.btnExit.Text = "종료(&X)"
        '
        'sprList
        '
        Me.sprList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprList.Location = New System.Drawing.Point(0, 36)
        Me.sprList.Name = "sprList"
        Me.sprList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprList_Sheet1})
        Me.sprList.Size = New System.Drawing.Size(1184, 525)
        Me.sprList.TabIndex = 6
        '
        'sprList_Sheet1
        '
        Me.sprList_Sheet1.Reset()
        Me.sprList_Sheet1.SheetName = "Sheet1"
        Me.sprList_Sheet1.ColumnCount = 12
        Me.sprList_Sheet1.RowCount = 0
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "보고일시"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "조제일자"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "처방전발급번호"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "차트번호"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "수진자명"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "처방의명"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "보고유형"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "보고구분"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "Nims전송"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "담당자명"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 10).Value = "사용자보고식별번호"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 11).Value = "참조사용자보고식별번호"
        Me.sprList_Sheet1.Columns.Get(0).Label = "보고일시"
        Me.sprList_Sheet1.Columns.Get(0).Tag = "보고일시"
        Me.sprList_Sheet1.Columns.Get(0).Width = 125.0!
        Me.sprList_Sheet1.Columns.Get(1).Label = "조제일자"
        Me.sprList_Sheet1.Columns.Get(1).Tag = "조제일자"
        Me.sprList_Sheet1.Columns.Get(1).Width = 75.0!
        Me.sprList_Sheet1.Columns.Get(2).Label = "처방전발급번호"
        Me.sprList_Sheet1.Columns.Get(2).Tag = "처방전발급번호"
        Me.sprList_Sheet1.Columns.Get(2).Width = 105.0!
        Me.sprList_Sheet1.Columns.Get(3).Label = "차트번호"
        Me.sprList_Sheet1.Columns.Get(3).Tag = "차트번호"
        Me.sprList_Sheet1.Columns.Get(3).Width = 70.0!
        Me.sprList_Sheet1.Columns.Get(4).Label = "수진자명"
        Me.sprList_Sheet1.Columns.Get(4).Tag = "수진자명"
        Me.sprList_Sheet1.Columns.Get(4).Width = 70.0!
        Me.sprList_Sheet1.Columns.Get(5).Label = "처방의명"
        Me.sprList_Sheet1.Columns.Get(5).Tag = "처방의명"
        Me.sprList_Sheet1.Columns.Get(5).Width = 70.0!
        Me.sprList_Sheet1.Columns.Get(6).Label = "보고유형"
        Me.sprList_Sheet1.Columns.Get(6).Tag = "보고유형"
        Me.sprList_Sheet1.Columns.Get(6).Width = 65.0!
        Me.sprList_Sheet1.Columns.Get(7).Label = "보고구분"
        Me.sprList_Sheet1.Columns.Get(7).Tag = "보고구분"
        Me.sprList_Sheet1.Columns.Get(7).Width = 55.0!
        Me.sprList_Sheet1.Columns.Get(8).Label = "Nims전송"
        Me.sprList_Sheet1.Columns.Get(8).Tag = "Nims전송"
        Me.sprList_Sheet1.Columns.Get(8).Width = 60.0!
        Me.sprList_Sheet1.Columns.Get(9).Label = "담당자명"
        Me.sprList_Sheet1.Columns.Get(9).Tag = "담당자명"
        Me.sprList_Sheet1.Columns.Get(9).Width = 65.0!
        Me.sprList_Sheet1.Columns.Get(10).Label = "사용자보고식별번호"
        Me.sprList_Sheet1.Columns.Get(10).Tag = "사용자보고식별번호"
        Me.sprList_Sheet1.Columns.Get(10).Width = 190.0!
        Me.sprList_Sheet1.Columns.Get(11).Label = "참조사용자보고식별번호"
        Me.sprList_Sheet1.Columns.Get(11).Tag = "참조사용자보고식별번호"
        Me.sprList_Sheet1.Columns.Get(11).Width = 190.0!
        Me.sprList_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.RowMode
        '
        'frmJoje_List
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1184, 561)
        Me.Controls.Add(Me.sprList)
        Me.Controls.Add(Me.pnlTop)
        Me.Name = "frmJoje_List"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "조제보고 리스트"
        Me.pnlTop.ResumeLayout(False)
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlTop As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents dtpSymd As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents dtpEymd As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents btnSearch As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnExcel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents sprList As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprList_Sheet1 As FarPoint.Win.Spread.SheetView
End Class
