' Test helper: one UI thread for the program's windows, and answers to the dialogs they open
' (message boxes and the program's own dialogs), given by the test before the click that opens them.
Imports System.Reflection

Friend Module Ui

    Private Host As Control
    Private ReadOnly Answers As New List(Of KeyValuePair(Of String, Action(Of Form)))
    Private ReadOnly Seen As New HashSet(Of Form)
    ' An exception that an event handler of the program let out, as the program's own
    ' exception dialog would show it.
    Private Fault As Exception
    ' The texts of the message boxes and the names of the other dialogs that were shown.
    Friend ReadOnly Shown As New List(Of String)

    ' Runs the action on the UI thread and waits for it, dialogs included.
    Friend Sub Run(Act As Action)
        Run(Function()
                Act()
                Return True
            End Function)
    End Sub

    Friend Function Run(Of T)(Fn As Func(Of T)) As T
        If Host Is Nothing Then Start()
        Dim Result As T
        Fault = Nothing
        Host.Invoke(New MethodInvoker(Sub()
                                          Try
                                              Result = Fn()
                                          Catch ex As Exception
                                              Fault = ex
                                          End Try
                                      End Sub))
        If Fault IsNot Nothing Then Throw New Exception(Fault.Message, Fault)
        Return Result
    End Function

    ' The next window of this type name (MessageBoxForm for a message box) gets this answer.
    Friend Sub Expect(TypeName As String, Answer As Action(Of Form))
        SyncLock Answers
            Answers.Add(New KeyValuePair(Of String, Action(Of Form))(TypeName, Answer))
        End SyncLock
    End Sub

    ' Answers the next message box with this result.
    Friend Sub ExpectMessage(Result As DialogResult)
        Expect("MessageBoxForm", Sub(f) f.DialogResult = Result)
    End Sub

    ' The next window of type T gets the answer Act, then is closed if Act left it open.
    Friend Sub Inside(Of T As Form)(Act As Action(Of T))
        Expect(GetType(T).Name, Sub(f)
                                    Try
                                        Act(CType(f, T))
                                    Finally
                                        If Not f.IsDisposed AndAlso f.Visible Then f.Close()
                                    End Try
                                End Sub)
    End Sub

    Friend Function MessageText(f As Form) As String
        Dim Field As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Return If(Field Is Nothing, f.Text, CStr(Field.GetValue(f)))
    End Function

    Private Sub Start()
        Dim Ready As New Threading.ManualResetEvent(False)
        Dim Thread As New Threading.Thread(Sub()
                                               AddHandler Application.ThreadException, Sub(s, e) Fault = e.Exception
                                               Host = New Control
                                               Host.CreateControl()
                                               Dim Poll As New Timer With {.Interval = 50}
                                               AddHandler Poll.Tick, AddressOf Answer
                                               Poll.Start()
                                               Ready.Set()
                                               Application.Run()
                                           End Sub) With {.IsBackground = True}
        Thread.SetApartmentState(Threading.ApartmentState.STA)
        Thread.Start()
        Ready.WaitOne()
    End Sub

    ' Answers each new modal window once: with the test's answer when one waits for its type,
    ' else a message box with OK and any other dialog by closing it.
    Private Sub Answer(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Visible OrElse Not f.Modal OrElse Seen.Contains(f) Then Continue For
            Seen.Add(f)
            Dim Name As String = f.GetType().Name
            Shown.Add(If(Name = "MessageBoxForm", MessageText(f), Name))
            Dim Act As Action(Of Form) = Nothing
            SyncLock Answers
                Dim i As Integer = Answers.FindIndex(Function(a) a.Key = Name)
                If i >= 0 Then Act = Answers(i).Value : Answers.RemoveAt(i)
            End SyncLock
            If Act Is Nothing AndAlso Name = "MessageBoxForm" Then Act = Sub(m) m.DialogResult = DialogResult.OK
            If Act Is Nothing Then Act = Sub(w) w.Close()
            Later(f, Act)
        Next
    End Sub

    ' Runs the answer a moment later from the window's own message loop (Mono pumps messages while
    ' it maps the window, before that loop starts), so that the dialogs the answer opens are
    ' answered too.
    Private Sub Later(f As Form, Act As Action(Of Form))
        Dim Once As New Timer With {.Interval = 200}
        AddHandler Once.Tick, Sub()
                                  Once.Dispose()
                                  Act(f)
                              End Sub
        Once.Start()
    End Sub
End Module
