Namespace DevComponents.DotNetBar
    Public Class OfficeForm : Inherits Form : End Class
    Public Class LabelX : Inherits Label : End Class
    Public Class ButtonX : Inherits Button : End Class
    Public Class PanelEx : Inherits Panel : End Class
    Public Class BaseItem : Inherits System.ComponentModel.Component
        Public Event Click As EventHandler
    End Class
    Public Class ButtonItem : Inherits BaseItem : End Class
    Public Class LabelItem : Inherits BaseItem : End Class
    Public Class ControlContainerItem : Inherits BaseItem : End Class
    Public Class SuperTabItem : Inherits BaseItem : End Class
    Public Class SuperTabControlPanel : Inherits Panel : End Class
    Public Class SuperTabStripSelectedTabChangedEventArgs : Inherits EventArgs : End Class
    Public Class SuperTabControl : Inherits Control
        Public Event SelectedTabChanged As EventHandler(Of SuperTabStripSelectedTabChangedEventArgs)
    End Class
    Public Class SuperTabStrip : Inherits Control
        Public Event SelectedTabChanged As EventHandler(Of SuperTabStripSelectedTabChangedEventArgs)
    End Class
End Namespace
Namespace DevComponents.DotNetBar.Controls
    Public Class TextBoxX : Inherits TextBox
        Public Event ButtonCustomClick As EventHandler
        Public Event ButtonCustom2Click As EventHandler
    End Class
    Public Class ComboBoxEx : Inherits ComboBox : End Class
    Public Class CheckBoxX : Inherits CheckBox : End Class
    Public Class RichTextBoxEx : Inherits RichTextBox : End Class
    Public Class ProgressBarX : Inherits ProgressBar : End Class
    Public Class CircularProgress : Inherits Control : End Class
End Namespace
Namespace DevComponents.Editors.DateTimeAdv
    Public Class DateTimeInput : Inherits DateTimePicker : End Class
End Namespace
Namespace DevComponents.Editors
End Namespace
Namespace DevComponents.Schedule.Model
End Namespace
