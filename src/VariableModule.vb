' Gives a clock aligned to the MySQL server: the first read of Now queries the server once and
' stores its offset from the local clock.
Imports MySql.Data.MySqlClient

Friend Module VariableModule
    Private _dateTerm As TimeSpan
    Private _startSvrDate As DateTime

    ReadOnly Property Now As DateTime
        Get
            ' An unset DateTime equals DateTime.MinValue, so this runs only once; a server 10 s
            ' ahead then makes every later read return local time plus 10 s.
            If _startSvrDate = Nothing Then
                _startSvrDate = GetNow()
                _dateTerm = _startSvrDate - DateTime.Now
            End If

            Return DateTime.Now.AddSeconds(_dateTerm.TotalSeconds)
        End Get
    End Property

    Private Function GetNow() As DateTime
        Dim sql As String
        sql = vbCrLf & "SELECT NOW()"
        Using dt = My_SELECT(Connection, sql, "mysql")
            Return dt.Rows(0).Item(0)
        End Using
    End Function
End Module
