' Defines EdModel, a plain data holder whose string properties are each backed by their own
' private field, with no validation, conversion or change notification.
Imports System.Windows.Forms

''' <summary>
''' Every property is Nothing until it is set, and each getter returns exactly the stored text.
''' Callers must handle Nothing as well as empty strings, and any parsing of these values is left to
''' them.
''' </summary>
Public Class EdModel
    Private _Code As String
    Public Property Code() As String
        Get
            Return _Code
        End Get
        Set(ByVal value As String)
            _Code = value
        End Set
    End Property

    Private _Jejo As String
    Public Property Jejo() As String
        Get
            Return _Jejo
        End Get
        Set(ByVal value As String)
            _Jejo = value
        End Set
    End Property

    Private _ilNo As String
    Public Property ilNo() As String
        Get
            Return _ilNo
        End Get
        Set(ByVal value As String)
            _ilNo = value
        End Set
    End Property

    Private _Name As String
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            _Name = value
        End Set
    End Property

    Private _EdYmd As String
    Public Property EdYmd() As String
        Get
            Return _EdYmd
        End Get
        Set(ByVal value As String)
            _EdYmd = value
        End Set
    End Property

    Private _Gyobu As String
    Public Property Gyobu() As String
        Get
            Return _Gyobu
        End Get
        Set(ByVal value As String)
            _Gyobu = value
        End Set
    End Property

    Private _Chart As String
    Public Property Chart() As String
        Get
            Return _Chart
        End Get
        Set(ByVal value As String)
            _Chart = value
        End Set
    End Property

    Private _SuName As String
    Public Property SuName() As String
        Get
            Return _SuName
        End Get
        Set(ByVal value As String)
            _SuName = value
        End Set
    End Property

End Class
