Partial Public Class frmJoje_Main
    Inherits DevComponents.DotNetBar.OfficeForm

    Partial Public Class AmountController
    End Class
End Class
