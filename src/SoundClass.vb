''' <summary>
''' Plays WAV files through the Windows winmm PlaySound call with the file-name and asynchronous
''' flags combined (&amp;H20000 Or &amp;H1 = &amp;H20001), so each call returns without waiting for
''' the sound to end. The clip paths are built from the selection form's shared sounds folder. Play
''' reads the shared Enabled and File settings, so all instances play the same clip, while
''' PlaySoundFile plays any path whatever Enabled holds.
''' </summary>
Public Class SoundClass

    Public Declare Auto Function PlaySound _
         Lib "winmm.dll" (ByVal name As String, _
        ByVal hmod As Int32, _
        ByVal flags As Int32) As Int32
    Public Const SND_SYNC = &H0
    Public Const SND_ASYNC = &H1
    Public Const SND_FILENAME = &H20000

    Public Const SND_RESOURCE = &H40004

    Public Shared JSoft As String = frmSelectPuzzle.strSoundsPath & "jclicksoft.wav"
    Public Shared JClick As String = frmSelectPuzzle.strSoundsPath & "jclick.wav"
    Public Shared JShutter As String = frmSelectPuzzle.strSoundsPath & "jshutter.wav"
    Public Shared JBird As String = frmSelectPuzzle.strSoundsPath & "jbird.wav"
    Public Shared JMetal As String = frmSelectPuzzle.strSoundsPath & "jmetal.wav"
    Public Shared JTyping As String = frmSelectPuzzle.strSoundsPath & "jtyping.wav"
    Public Shared JWater As String = frmSelectPuzzle.strSoundsPath & "jwater.wav"

    Public Shared Enabled As Boolean
    Public Shared File As String

    Public Sub PlaySoundFile(ByVal filename As String)
        PlaySound(filename, 0, SND_FILENAME Or SND_ASYNC)
    End Sub

    Public Sub Play()
        If Enabled Then PlaySound(File, 0, SND_FILENAME Or SND_ASYNC)
    End Sub

End Class
