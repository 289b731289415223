Imports System.Reflection
Imports DrugManagementVB

<Collection("Program")>
Public Class FormsTests

    ' Every window of the program can be made: its designer's controls and resources load.
    <Fact>
    Public Sub EveryFormIsMade()
        Dim Failed As New List(Of String)
        ' Takes each concrete Form type in the program's assembly. Each is made and disposed
        ' inside Ui.Run, and failures are collected so one run reports every window that cannot be
        ' made.
        For Each T As Type In GetType(FrmLogin).Assembly.GetTypes().Where(Function(x) GetType(Form).IsAssignableFrom(x) AndAlso Not x.IsAbstract)
            Dim Ctor As ConstructorInfo = T.GetConstructors(BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance).OrderBy(Function(c) c.GetParameters().Length).First()
            Try
                Ui.Run(Sub()
                           ' Value-type parameters get their default (0, False) and all others
                           ' Nothing, so a constructor with parameters can still be called.
                           Dim Args = Ctor.GetParameters().Select(Function(p) If(p.ParameterType.IsValueType, Activator.CreateInstance(p.ParameterType), Nothing)).ToArray()
                           CType(Ctor.Invoke(Args), Form).Dispose()
                       End Sub)
            Catch ex As Exception
                ' Ctor.Invoke wraps a thrown exception in TargetInvocationException, so the base
                ' exception is taken to name the real cause.
                Failed.Add(T.Name & ": " & ex.GetBaseException().GetType().Name & " " & ex.GetBaseException().Message)
            End Try
        Next
        Assert.True(Failed.Count = 0, String.Join(vbLf, Failed))
    End Sub
End Class
