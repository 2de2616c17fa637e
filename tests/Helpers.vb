Imports System.IO
Imports System.Reflection

''' <summary>
''' Reaches the program's own members, whatever their access, and answers its dialogs.
''' </summary>
Public Module Helpers

    Private Const Flags As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Static

    Public Function ProgramFile(ByVal name As String) As String
        Return Path.Combine(Path.GetDirectoryName(Path.GetFullPath(Environment.GetCommandLineArgs()(0))), name)
    End Function

    ''' <summary>
    ''' A field or property of o by name.
    ''' </summary>
    Public Function Member(ByVal o As Object, ByVal name As String) As Object
        Dim f As FieldInfo = o.GetType().GetField(name, Flags)
        If f IsNot Nothing Then Return f.GetValue(o)
        Return o.GetType().GetProperty(name, Flags).GetValue(o, Nothing)
    End Function

    Public Sub SetMember(ByVal o As Object, ByVal name As String, ByVal value As Object)
        o.GetType().GetField(name, Flags).SetValue(o, value)
    End Sub

    Public Function CallMember(ByVal o As Object, ByVal name As String, ByVal ParamArray args As Object()) As Object
        Return o.GetType().GetMethod(name, Flags).Invoke(o, args)
    End Function

    ''' <summary>
    ''' Once a form of type T shows, answer runs on it from inside its message loop.
    ''' </summary>
    Public Sub WhenShown(Of T As Form)(ByVal answer As Action(Of T))
        WhenShown(Function(f) TypeOf f Is T, Sub(f) answer(CType(f, T)))
    End Sub

    ''' <summary>
    ''' Once a form that fits shows, answer runs on it from inside its message loop; for the forms
    ''' of Mono's own message box and file dialog, whose types are not public.
    ''' </summary>
    Public Sub WhenShown(ByVal fits As Func(Of Form, Boolean), ByVal answer As Action(Of Form))
        Dim tick As New Timer With {.Interval = 50}
        AddHandler tick.Tick, Sub()
                                  For Each f As Form In Application.OpenForms
                                      If fits(f) AndAlso f.Visible Then
                                          tick.Stop()
                                          answer(f)
                                          Exit For
                                      End If
                                  Next
                              End Sub
        tick.Start()
    End Sub

    ''' <summary>
    ''' Runs check once, on a later tick of the message loop that runs then: after a click in a
    ''' dialog, only a dialog that stayed open still runs its loop.
    ''' </summary>
    Public Sub Later(ByVal check As Action)
        Dim tick As New Timer With {.Interval = 200}
        AddHandler tick.Tick, Sub()
                                  tick.Stop()
                                  check()
                              End Sub
        tick.Start()
    End Sub

    ''' <summary>
    ''' Handles messages until done is true.
    ''' </summary>
    Public Sub Pump(ByVal done As Func(Of Boolean))
        Dim limit As Date = Now.AddSeconds(60)
        Do Until done()
            Assert.True(Now < limit, "timed out")
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' The mouse moves onto the piece at position p of the board and clicks it.
    ''' </summary>
    Public Sub Click(ByVal p As Integer, ByVal button As MouseButtons)
        Dim piece As Object = frmGBSqr54.pc(frmGBSqr54.pos(p).PcNo).Obj
        CallMember(piece, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 1, 1, 0))
        CallMember(piece, "OnMouseUp", New MouseEventArgs(button, 1, 1, 1, 0))
    End Sub

    ''' <summary>
    ''' A board as the menu opens it, shown without blocking.
    ''' </summary>
    Public Function OpenBoard() As frmGBSqr54
        Dim board As New frmGBSqr54
        board.Show()
        Application.DoEvents()
        Return board
    End Function

End Module
