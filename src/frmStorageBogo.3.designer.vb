Partial Class frmStorageBogo
    Inherits DevComponents.DotNetBar.OfficeForm

End Class
