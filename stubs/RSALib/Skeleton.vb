Namespace RSALib
    Public Class Dispatch : End Class
    Public Class WebUtil : End Class
End Namespace
