' Test helpers: the program's own start (SuClient.ini, database, setup rows, paths, NIMS addresses)
' against MariaDB loaded from db/ and tests/data, with the NIMS stand-in on 127.0.0.1.
Imports System.Reflection
Imports DrugManagementVB

Public Class ProgramFixture
    Implements IDisposable

    ' The stand-in listens on port 18089, or on NIMS_TEST_PORT so that two checkouts can run their
    ' tests at once. (Mono reads no settings from tests/app.config in the test host: its settings
    ' look for the entry assembly's config, and there is none, so the fixture sets every address.)
    Friend Shared ReadOnly NimsPort As Integer = CInt(If(Environ("NIMS_TEST_PORT"), "18089"))
    ' Where the stand-in keeps the reports it accepted.
    Friend Shared ReadOnly NimsReports As String = IO.Path.Combine(IO.Path.GetTempPath(), "nims-reports-" & Process.GetCurrentProcess().Id)
    Private ReadOnly Nims As Process
    Private ReadOnly IniCopy As String

    Public Sub New()
        Dim Bin As String = AppDomain.CurrentDomain.BaseDirectory
        ' ClickSetupSetting reads SuClient.ini beside the running program, here the test host.
        IniCopy = IO.Path.Combine(Application.StartupPath, "SuClient.ini")
        If IO.File.Exists(IniCopy) Then IniCopy = Nothing Else IO.File.Copy(IO.Path.Combine(Bin, "SuClient.ini"), IniCopy)

        Nims = Process.Start(New ProcessStartInfo("mono", String.Format("NimsService.exe {0} NimsData.xml ""{1}""", NimsPort, NimsReports)) With {.UseShellExecute = False, .WorkingDirectory = Bin})
        For i As Integer = 1 To 100
            Try
                Using c As New Net.Sockets.TcpClient("127.0.0.1", NimsPort)
                End Using
                Exit For
            Catch ex As Net.Sockets.SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next

        Ui.Run(Sub()
                   Dim Start As Type = GetType(FrmLogin).Assembly.GetType("DrugManagementVB.modDrugManagement")
                   If Not CBool(Start.GetMethod("ClickSetupSetting", BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, Nothing)) Then Throw New Exception("ClickSetupSetting failed: " & String.Join(" / ", Ui.Shown))
                   PathSetting()
                   SiteSetting()
                   Dim Uri As ValueType = URIR
                   For Each Field As FieldInfo In GetType(URIRecord).GetFields()
                       Dim Url As String = CStr(Field.GetValue(Uri))
                       Field.SetValue(Uri, "http://127.0.0.1:" & NimsPort & Mid(Url, InStr(9, Url, "/")))
                   Next
                   URIR = CType(Uri, URIRecord)
               End Sub)
        For Each f As String In IO.Directory.GetFiles(IO.Path.Combine(Bin, "data"), "*.sql").OrderBy(Function(x) x)
            My_EXECUTE(Connection, IO.File.ReadAllText(f))
        Next
        Login()
    End Sub

    ' What the login form leaves behind for the seeded user of business 01.
    Friend Shared Function Login() As LoginRecord
        Dim User As New userRecord
        userReadFromID("admin", User)
        dmUsrR = User
        Dim LogR As New LoginRecord
        Set_LoginData("01", LogR)
        Return LogR
    End Function

    Friend Shared Function Scalar(Sql As String) As Object
        Dim Dt As DataTable = My_SELECT(Connection, Sql)
        Return If(Dt.Rows.Count = 0, Nothing, Dt.Rows(0)(0))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Nims.HasExited Then Nims.Kill()
        If IniCopy IsNot Nothing Then IO.File.Delete(IniCopy)
    End Sub
End Class

' Every test runs in this one collection: the program keeps its state in modules.
<CollectionDefinition("Program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of ProgramFixture)
End Class
