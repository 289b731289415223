Namespace FarPoint.Win
    Public Enum ComplexBorderSide : None : End Enum
End Namespace
Namespace FarPoint.Win.Spread
    Public Enum PrintHeader : Show : Hide : End Enum
    Public Class CellClickEventArgs : Inherits EventArgs : End Class
    Public Class EditorNotifyEventArgs : Inherits EventArgs : End Class
    Public Class EnterCellEventArgs : Inherits EventArgs : End Class
    Public Class DialogKeyEventArgs : Inherits EventArgs : End Class
    Public Class TopChangeEventArgs : Inherits EventArgs : End Class
    Public Class EditModeOnEventArgs : Inherits EventArgs : End Class
    Public Class Cell : End Class
    Public Class SheetView : End Class
    Public Class FpSpread : Inherits Control
        Public Event CellClick As EventHandler(Of CellClickEventArgs)
        Public Event CellDoubleClick As EventHandler(Of CellClickEventArgs)
        Public Event EditChange As EventHandler(Of EditorNotifyEventArgs)
        Public Event ButtonClicked As EventHandler(Of EditorNotifyEventArgs)
        Public Event TopChange As EventHandler(Of TopChangeEventArgs)
        Public Event EnterCell As EventHandler(Of EnterCellEventArgs)
        Public Event EditModeOn As EventHandler
        Public Event DialogKey As EventHandler(Of DialogKeyEventArgs)
        Public Event ComboCloseUp As EventHandler(Of EditorNotifyEventArgs)
    End Class
End Namespace
Namespace FarPoint.Win.Spread.CellType : End Namespace
Namespace FarPoint.Win.Spread.Model : End Namespace
Namespace FarPoint.Win.Spread.Row : End Namespace
Namespace FarPoint.Win.Spread.Column : End Namespace
Namespace GrapeCity.Spreadsheet : End Namespace
Namespace GrapeCity.Win.Spreadsheet : End Namespace
Namespace GrapeCity.Win.SpreadInputMan : End Namespace
Namespace GrapeCity.Win.PluginInputMan : End Namespace
Namespace GrapeCity.Win.Spread.InputMan.CellType : End Namespace
