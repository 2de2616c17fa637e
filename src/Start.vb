''' <summary>
''' Runs the shared selection form as the main window until it closes.
''' </summary>
Module Start
    Public Syreza As New frmSelectPuzzle
    Public Sub Main()
        Application.Run(Syreza)
        Application.Exit()
    End Sub
End Module
