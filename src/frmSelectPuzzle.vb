' Main selection window that shows the title and version text and opens puzzle boards. It also
' holds folder paths and preference defaults as shared fields that other classes read. Every path
' starts from the startup folder, and each later path extends an earlier one, so these shared
' fields must keep their declaration order. Starting the square board hides this form and blocks
' until the board closes, then disposes the board and shows this form again.
Imports System.IO

Public Class frmSelectPuzzle

    Public Const strCompanyName As String = "Syralia Corporation"
    Public Const strProductName As String = "Syreza Puzzle"
    Public strProductVersion As String = Mid(ProductVersion, 1, ProductVersion.LastIndexOf("."))
    Public Const strTitle As String = _
        "J U Z Z E L" & ControlChars.NewLine & _
        "P U Z Z L E"
    Public Const strDescription As String = "The Mind Juggler"
    Public Const strCopyright As String = "Copyright © 2017"
    Public Const strAuthorName As String = "John Q. Sample"
    Public Const strTrademark As String = ""
    Public Const strRemarks As String = "F R E E W A R E   R E L E A S E"
    Public Const strInternetAddress As String = "http://www.mindgames.example"
    ''' <summary>
    ''' StartupPath has no trailing separator, so one is added here and the later paths append
    ''' folder names directly.
    ''' </summary>
    Public Shared strInstallPath As String = Application.StartupPath & Path.DirectorySeparatorChar
    Public Shared strGraphicsPath As String = strInstallPath & "graphics" & Path.DirectorySeparatorChar
    Public Shared strSoundsPath As String = strInstallPath & "sounds" & Path.DirectorySeparatorChar
    Public Shared strSavePath As String = strInstallPath & "save" & Path.DirectorySeparatorChar
    Public Shared strBackgroundsPath As String = strGraphicsPath & "backgrounds" & Path.DirectorySeparatorChar
    Public Shared strImagesPath As String = strGraphicsPath & "images" & Path.DirectorySeparatorChar
    Public Shared strHelpPath As String = strInstallPath & "help" & Path.DirectorySeparatorChar

    ' Default values for the Preferences file
    Public Shared BCFormDef As Color = Color.DimGray
    Public Shared BCGameboardDef As Color = Color.Black
    Public Shared BCBorderDef As Color = Color.White
    Public Shared BCDisplayDef As Color = Color.Transparent
    Public Shared BCpnlImageDef As Color = Color.Transparent
    Public Shared BCMoverDef As Color = Color.Black
    Public Shared strBIFormDef As String = Nothing
    Public Shared strBIGameboardDef As String = Nothing
    Public Shared strBIBorderDef As String = Nothing
    Public Shared SoundIsEnabledDef As Boolean = False
    ''' <summary>
    ''' Holds the same path as the soft click clip in SoundClass.
    ''' </summary>
    Public Shared SoundFileDef As String = strSoundsPath & "jclicksoft.wav"
    Public Shared PcBorderStyleDef As String = "None"
    Public Const ReleaseIsFreeware As Boolean = True
    Public Const CompletionLimit As Integer = 30
    Public Const ValidYearFrom As Integer = 2005
    Public Const ValidYearTo As Integer = 2020
    Public strProductActivationCode As String = strProductName

    Private Sub frmSelectPuzzle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblTitle.Text = strTitle
        lblSubTitle.Text = strDescription
        lblHeader.Text = ""
        ' Trims the already shortened version again, so "1.2.3" yields "Version 1.2 Build 3" from
        ' Mid(s, 1, 3) and Mid(s, 5, 4). The version needs a dot here, because a length of -1
        ' makes Mid throw.
        lblFooter.Text = "Version " & Mid(Start.Syreza.strProductVersion, 1, Start.Syreza.strProductVersion.LastIndexOf(".")) & " Build " & Mid(Start.Syreza.strProductVersion, Start.Syreza.strProductVersion.LastIndexOf(".") + 2, 4) & ControlChars.NewLine & "Copyright © 2017" & ControlChars.NewLine & "Syralia Corporation"
    End Sub

    Private Sub btnSquare_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSquare.Click
        ' The wait cursor covers the time spent building the board, and it is reset once the
        ' dialog returns.
        Me.Cursor = Cursors.WaitCursor
        Dim frm54 As New frmGBSqr54
        Me.Hide()
        ' ShowDialog blocks here until the board closes, and a form shown this way is not disposed
        ' on close, so it is disposed below.
        frm54.ShowDialog()
        frm54.Dispose()
        Me.Cursor = Cursors.Default
        Me.Show()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Closing this main form ends Application.Run in Start.Main.
        Me.Close()
    End Sub

End Class
