Namespace DevExpress.XtraEditors
    Public Class SimpleButton : Inherits Button : End Class
    Public Class PanelControl : Inherits Panel : End Class
    Public Class LabelControl : Inherits Label : End Class
    Public Class TextEdit : Inherits TextBox : End Class
    Public Class CheckEdit : Inherits CheckBox : End Class
End Namespace
Namespace DevExpress.XtraEditors.Controls
End Namespace
Namespace DevExpress.Export
End Namespace
