Imports System.IO
Imports System.Reflection

''' <summary>
''' Marks a test of the program.
''' </summary>
<AttributeUsage(AttributeTargets.Method)>
Public Class TestAttribute
    Inherits Attribute
End Class

''' <summary>
''' Runs every test, or those named on the command line, and prints "N passed, N failed". This exe
''' sits in a copy of the program's folder, so Application.StartupPath is the program's; each test
''' runs in an AppDomain of its own whose configuration file is the program's syreza.exe.config,
''' as on a new start of syreza.exe, from a folder with no settings file and no saved games.
''' </summary>
Public Class Runner
    Inherits MarshalByRefObject

    Public Shared Function Main(ByVal args As String()) As Integer
        Dim passed, failed As Integer
        For Each t As Type In GetType(Runner).Assembly.GetTypes()
            For Each m As MethodInfo In t.GetMethods()
                If m.GetCustomAttributes(GetType(TestAttribute), False).Length = 0 Then Continue For
                If args.Length > 0 AndAlso Array.IndexOf(args, m.Name) < 0 Then Continue For
                File.Delete(Helpers.ProgramFile("syreza.exe.config"))
                If Directory.Exists(Helpers.ProgramFile("save")) Then Directory.Delete(Helpers.ProgramFile("save"), True)
                ' A test that hangs on a dialog nobody answers stops the run.
                Dim watchdog As New Threading.Timer(Sub(state)
                                                        Console.WriteLine("TIMEOUT " & m.Name)
                                                        Environment.Exit(2)
                                                    End Sub, Nothing, 60000, Threading.Timeout.Infinite)
                Dim failure As String = InNewStart(t, m.Name)
                watchdog.Dispose()
                If failure Is Nothing Then
                    passed += 1
                    Console.WriteLine("PASS " & t.Name & "." & m.Name)
                Else
                    failed += 1
                    Console.WriteLine("FAIL " & t.Name & "." & m.Name & ": " & failure)
                End If
            Next
        Next
        Console.WriteLine("{0} passed, {1} failed", passed, failed)
        Return If(failed = 0, 0, 1)
    End Function

    ''' <summary>
    ''' Runs a public method of a test class in a new start of the program; returns Nothing, or
    ''' what failed.
    ''' </summary>
    Public Shared Function InNewStart(ByVal t As Type, ByVal name As String) As String
        Dim setup As New AppDomainSetup With {.ApplicationBase = Helpers.ProgramFile(""),
                                              .ConfigurationFile = Helpers.ProgramFile("syreza.exe.config")}
        Dim domain As AppDomain = AppDomain.CreateDomain(name, Nothing, setup)
        Dim r As Runner = CType(domain.CreateInstanceAndUnwrap(GetType(Runner).Assembly.FullName, GetType(Runner).FullName), Runner)
        Return r.Run(t.FullName, name)
    End Function

    Public Function Run(ByVal typeName As String, ByVal name As String) As String
        Application.SetUnhandledExceptionMode(UnhandledExceptionMode.ThrowException)
        Try
            Dim t As Type = GetType(Runner).Assembly.GetType(typeName)
            t.GetMethod(name).Invoke(Activator.CreateInstance(t), Nothing)
            Return Nothing
        Catch ex As TargetInvocationException
            Return ex.InnerException.ToString()
        Catch ex As Exception
            Return ex.ToString()
        End Try
    End Function

End Class
