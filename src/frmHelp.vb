''' <summary>
''' Help window with eight topic pages. Only one page panel is shown at a time, and its side button
''' stays tinted and disabled until another page is chosen. Pages 2, 4, 5 and 6 have their own
''' sub-topic buttons, which follow the same tint-and-disable pattern inside the page.
''' </summary>
Public Class frmHelp
    Inherits System.Windows.Forms.Form

#Region " Declarations "
    ''' <summary>
    ''' 0 means no page has been shown yet. Values 1 to 8 match btn1 to btn8 and pnlHelp1 to
    ''' pnlHelp8. DisplayHelp reads this field to find the panel to hide, so it must still hold the
    ''' old page number when DisplayHelp runs.
    ''' </summary>
    Private LastBtnClk As Integer       'store last button clicked
    Private BtnClk As Integer           'store button # clicked
    'selection help stacks
    Private LastH2BtnClk As Integer
    ''' <summary>
    ''' Each sub-topic field holds 0 until a sub-topic on that page is picked. After that it holds n
    ''' for the btnHx_0n button currently selected. Leaving a page does not reset these fields.
    ''' </summary>
    Private LastH4BtnClk As Integer
    Private LastH5BtnClk As Integer
    Private LastH6BtnClk As Integer
    Private LastH7BtnClk As Integer
    ''' <summary>
    ''' This must match the designer back color of the topic and sub-topic buttons. Restoring a
    ''' button then gives it back its unselected look.
    ''' </summary>
    Dim BtnColor As Color           'store previous button color
    Dim BtnColorClk As Color        'color to highlight button

    'help file path
    Private HelpPath As String = frmSelectPuzzle.strHelpPath

    'Help file names
    Private Const H100FN As String = "SyrezaPuzzle.rtf"
    'Help 200s
    Private Const H201FN As String = "StartGame.rtf"
    ''' <summary>
    ''' These are bare file names. Each one is appended to HelpPath with no separator added, so
    ''' HelpPath has to end with a path separator.
    ''' </summary>
    Private Const H202FN As String = "SetupGame.rtf"
    Private Const H203FN As String = "SelectLevel.rtf"
    Private Const H204FN As String = "SelectImage.rtf"
    Private Const H205FN As String = "OtherImage.rtf"
    Private Const H206FN As String = "Orientation.rtf"
    Private Const H300FN As String = "LoadGame.rtf"
    'Help 400s
    Private Const H401FN As String = "Goal.rtf"
    Private Const H402FN As String = "GameboardPieces.rtf"
    Private Const H403FN As String = "HowToMove.rtf"
    Private Const H404FN As String = "UndoRedo.rtf"
    Private Const H405FN As String = "StatusDisplay.rtf"
    Private Const H406FN As String = "PreviewPlayMode.rtf"
    Private Const H407FN As String = "WindowSize.rtf"
    Private Const H501FN As String = "WaysToStopGame.rtf"
    Private Const H502FN As String = "SaveCloseGame.rtf"
    Private Const H503FN As String = "QuitSolveGame.rtf"
    Private Const H504FN As String = "CloseGame.rtf"
    Private Const H601FN As String = "OptionsOverview.rtf"
    Private Const H602FN As String = "BuiltInThemes.rtf"
    Private Const H603FN As String = "OwnColor.rtf"
    Private Const H604FN As String = "Preview.rtf"
    Private Const H605FN As String = "Sound.rtf"
    Private Const H606FN As String = "PieceBorder.rtf"
    Private Const H607FN As String = "RestoreSettings.rtf"
    Private Const H608FN As String = "SaveAsDefault.rtf"
    Private Const H700FN As String = "BestTime.rtf"
#End Region

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

#Region " Form Load "
    Private Sub frmHelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' FromArgb(255, 0, 64, 64) is the opaque color (0, 64, 64). The designer gives this same
        ' color to every topic and sub-topic button.
        BtnColor = Color.FromArgb(&HFF, &H0, &H40, &H40)
        BtnColorClk = Color.Teal
        ' This must be 0 before the btn8_Click call. With 0, the early exit does not fire,
        ' RestoreButtonSettings matches no case, and DisplayHelp has no earlier panel to hide.
        LastBtnClk = 0
        Me.btn8_Click(Nothing, New System.EventArgs())      'start with about syreza page
        ' btn8_Click does not read the sub-topic fields, so resetting them after that call has no
        ' effect on the first page shown.
        LastH2BtnClk = 0        'Help 200s
        LastH4BtnClk = 0        'Help 400s
        LastH5BtnClk = 0        'Help 500s
        LastH6BtnClk = 0        'Help 600s
        LastH7BtnClk = 0        'Help 700s

        'set up About page
        lblProductName.Text = "Syreza Puzzle"
        ' The text before the last dot becomes the version, and up to 4 characters after it become
        ' the build. For "2.1.0.1234", LastIndexOf gives 5, so Mid(s, 1, 5) is "2.1.0" and Mid(s,
        ' 7, 4) is "1234". The result is "Version 2.1.0 Build 1234". A build part longer than 4
        ' characters is cut to 4. The string needs at least one dot: with none, LastIndexOf gives
        ' -1 and Mid raises ArgumentException for the negative length.
        lblProductVersion.Text = "Version " & Mid(Start.Syreza.strProductVersion, 1, Start.Syreza.strProductVersion.LastIndexOf(".")) & " Build " & Mid(Start.Syreza.strProductVersion, Start.Syreza.strProductVersion.LastIndexOf(".") + 2, 4)
        lblRemarks.Text = "F R E E W A R E   R E L E A S E"
        lblCopyright.Text = "Copyright © 2017  Syralia Corporation" & vbCrLf & "All Rights Reserved"
        ' lnkWebsite_Click opens this same text as the address, so changing the text also changes
        ' where the link goes.
        lnkWebsite.Text = "http://www.tilegame.example"
    End Sub
#End Region

#Region " Restore Or Close Button Clicked - Button Click "
    ' restores last button clicked properties
    ' Input None
    ' Returns None
    Private Sub RestoreButtonSettings(ByVal BtnNo As Integer)

        ' 0, or any value outside 1 to 8, matches no case and changes nothing. This covers the
        ' first page shown from Load.
        Select Case BtnNo
            Case 1  'help 01
                btn1.BackColor = BtnColor
                btn1.Enabled = True
            Case 2  'help 02
                btn2.BackColor = BtnColor
                btn2.Enabled = True
            Case 3  'help 03
                btn3.BackColor = BtnColor
                btn3.Enabled = True
            Case 4  'help 04
                btn4.BackColor = BtnColor
                btn4.Enabled = True
            Case 5  'help 05
                btn5.BackColor = BtnColor
                btn5.Enabled = True
            Case 6  'help 06
                btn6.BackColor = BtnColor
                btn6.Enabled = True
            Case 7  'help 07
                btn7.BackColor = BtnColor
                btn7.Enabled = True
            Case 8  'help 08
                btn8.BackColor = BtnColor
                btn8.Enabled = True
        End Select
    End Sub

#End Region

#Region " Display Help "
    ' Displays selected help panel. Makes help panel active and hides old one
    ' Input Help Panel Number
    ' Return None
    Private Sub DisplayHelp(ByVal HelpNo As Integer)

        ' The new panel is shown before the old one is hidden. If HelpNo equaled LastBtnClk, the
        ' panel just shown would be hidden again; the early exit in each btn handler keeps that
        ' from happening. Dock is set to Fill on every show because the designer leaves each page
        ' panel as a small strip at its own position.
        Select Case HelpNo
            Case 1              'Display Help 1
                pnlHelp1.Dock = DockStyle.Fill
                Me.pnlHelp1.Show()
            Case 2              'display 02
                pnlHelp2.Dock = DockStyle.Fill
                Me.pnlHelp2.Show()
            Case 3              'display 03
                pnlHelp3.Dock = DockStyle.Fill
                Me.pnlHelp3.Show()
            Case 4              'display 04
                pnlHelp4.Dock = DockStyle.Fill
                Me.pnlHelp4.Show()
            Case 5              'display 05
                pnlHelp5.Dock = DockStyle.Fill
                Me.pnlHelp5.Show()
            Case 6              'display 06
                pnlHelp6.Dock = DockStyle.Fill
                Me.pnlHelp6.Show()
            Case 7              'display 07
                pnlHelp7.Dock = DockStyle.Fill
                Me.pnlHelp7.Show()
            Case 8              'display 08
                pnlHelp8.Dock = DockStyle.Fill
                Me.pnlHelp8.Show()
        End Select

        'hide last panel
        Select Case LastBtnClk
            Case 1  'hide 01
                pnlHelp1.Hide()
            Case 2  'hide 02
                pnlHelp2.Hide()
            Case 3  'hide 03
                pnlHelp3.Hide()
            Case 4  'hide 04
                pnlHelp4.Hide()
            Case 5  'hide 05
                pnlHelp5.Hide()
            Case 6  'hide 06
                pnlHelp6.Hide()
            Case 7  'hide 07
                pnlHelp7.Hide()
            Case 8  'hide 08
                pnlHelp8.Hide()
        End Select
    End Sub
#End Region

#Region " Help 01 "
    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        ' The early exit stops a repeated click from reloading the file and from restoring and
        ' reapplying the same highlight.
        If LastBtnClk = 1 Then Exit Sub 'button has focus don't do anything

        'restore last button clicked
        RestoreButtonSettings(LastBtnClk)
        btn1.BackColor = BtnColorClk
        btn1.Enabled = False

        'load 100 file
        rtbH1.Clear()
        ' The file must exist under HelpPath. Any exception from LoadFile passes to the caller,
        ' after the button has already been tinted and disabled.
        rtbH1.LoadFile(HelpPath & H100FN)
        ' display panel one
        DisplayHelp(1)
        ' This is set only after DisplayHelp, which needs the previous page number to hide the
        ' right panel.
        LastBtnClk = 1
        pnlHelp1.Focus()
    End Sub
#End Region

#Region " Help 02 "
    Private Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click
        If LastBtnClk = 2 Then Exit Sub 'button has focus don't do anything

        'restore last button clicked
        RestoreButtonSettings(LastBtnClk)
        ' The sub-topic call below leaves LastH2BtnClk at 1. If sub-topic 1 was already selected,
        ' its handler exits at once and rtbH2 keeps the text loaded earlier.
        btn2.BackColor = BtnColorClk
        btn2.Enabled = False

        'load up first submenu
        Me.btnH2_01_Click(Nothing, New System.EventArgs())

        ' display panel two 
        DisplayHelp(2)
        LastBtnClk = 2
    End Sub
#End Region

#Region " Help 03 "
    Private Sub btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click
        If LastBtnClk = 3 Then Exit Sub 'button has focus don't do anything

        'restore last button clicked
        RestoreButtonSettings(LastBtnClk)
        btn3.BackColor = BtnColorClk
        btn3.Enabled = False

        'Load 300 file. 
        rtbH3.Clear()
        rtbH3.LoadFile(HelpPath & H300FN)

        ' display panel three
        DisplayHelp(3)
        LastBtnClk = 3
        pnlHelp3.Focus()
    End Sub
#End Region

#Region " Help 04 "
    Private Sub btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click
        If LastBtnClk = 4 Then Exit Sub 'button has focus don't do anything

        'restore last button clicked
        RestoreButtonSettings(LastBtnClk)
        btn4.BackColor = BtnColorClk
        btn4.Enabled = False

        ' Every visit to this page moves the selection back to its first sub-topic. Pages 2, 5 and
        ' 6 do the same.
        Me.btnH4_01_Click(Nothing, New System.EventArgs())      'show first sub panel

        ' display panel four
        DisplayHelp(4)
        LastBtnClk = 4
    End Sub
#End Region

#Region " Help 05 "
    Private Sub btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5.Click
        If LastBtnClk = 5 Then Exit Sub 'button has focus don't do anything

        'restore last button clicked
        RestoreButtonSettings(LastBtnClk)
        btn5.BackColor = BtnColorClk
        btn5.Enabled = False

        Me.btnH5_01_Click(Nothing, New System.EventArgs())      'show first sub panel

        ' display panel five
        DisplayHelp(5)
        LastBtnClk = 5
    End Sub
#End Region

#Region " Help 06 "
    Private Sub btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn6.Click
        If LastBtnClk = 6 Then Exit Sub 'button has focus don't do anything

        'restore last button clicked
        RestoreButtonSettings(LastBtnClk)
        btn6.BackColor = BtnColorClk
        btn6.Enabled = False

        Me.btnH6_01_Click(Nothing, New System.EventArgs())      'show first sub panel

        ' display panel six
        DisplayHelp(6)
        LastBtnClk = 6
    End Sub
#End Region

#Region " Help 07 "
    Private Sub btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn7.Click
        If LastBtnClk = 7 Then Exit Sub 'button has focus don't do anything

        'restore last button clicked
        RestoreButtonSettings(LastBtnClk)
        btn7.BackColor = BtnColorClk
        btn7.Enabled = False

        'load file text
        rtbH7.Clear()
        rtbH7.LoadFile(HelpPath & H700FN)

        ' display panel seven
        DisplayHelp(7)
        LastBtnClk = 7
        pnlHelp7.Focus()
    End Sub
#End Region

#Region " Help 08 "
    Private Sub btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8.Click
        ' Page 8 loads no file. Its labels and link are filled once in frmHelp_Load.
        If LastBtnClk = 8 Then Exit Sub 'button has focus don't do anything

        'restore last button clicked
        RestoreButtonSettings(LastBtnClk)
        btn8.BackColor = BtnColorClk
        btn8.Enabled = False

        ' display panel eight
        DisplayHelp(8)
        LastBtnClk = 8
    End Sub
#End Region

#Region " Help 2 - Sub List "
    ''' <summary>
    ''' BtnNo 0 means no sub-topic on this page has been selected yet, so there is nothing to
    ''' restore.
    ''' </summary>
    Private Sub RestoreH2ButtonColor(ByVal BtnNo As Integer)
        ' restores last button clicked properties

        'restore last button clicked
        Select Case BtnNo
            Case 0  'do nothing
                Exit Sub
            Case 1
                btnH2_01.BackColor = BtnColor
                btnH2_01.Enabled = True
            Case 2
                btnH2_02.BackColor = BtnColor
                btnH2_02.Enabled = True
            Case 3
                btnH2_03.BackColor = BtnColor
                btnH2_03.Enabled = True
            Case 4
                btnH2_04.BackColor = BtnColor
                btnH2_04.Enabled = True
            Case 5
                btnH2_05.BackColor = BtnColor
                btnH2_05.Enabled = True
            Case 6
                btnH2_06.BackColor = BtnColor
                btnH2_06.Enabled = True
        End Select
    End Sub

    Private Sub btnH2_01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnH2_01.Click
        If LastH2BtnClk = 1 Then Exit Sub 'button has focus don't do anything

        'restore last button clicked
        RestoreH2ButtonColor(LastH2BtnClk)
        ' The new selection is recorded before the file loads. If LoadFile raises, this button
        ' still counts as selected and stays disabled.
        LastH2BtnClk = 1
        btnH2_01.BackColor = BtnColorClk
        btnH2_01.Enabled = False

        'load 201 file
        rtbH2.Clear()
        rtbH2.LoadFile(HelpPath & H201FN)
        pnlHelp2.Focus()
    End Sub

    Private Sub btnH2_02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnH2_02.Click
        If LastH2BtnClk = 2 Then Exit Sub 'button has focus don't do anything

        'restore last button clicked
        RestoreH2ButtonColor(LastH2BtnClk)
        LastH2BtnClk = 2
        btnH2_02.BackColor = BtnColorClk
        btnH2_02.Enabled = False

        'load 202 file
        rtbH2.Clear()
        rtbH2.LoadFile(HelpPath & H202FN)
        pnlHelp2.Focus()
    End Sub

    Private Sub btnH2_03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnH2_03.Click
        If LastH2BtnClk = 3 Then Exit Sub 'button has focus don't do anything

        'restore last button clicked
        RestoreH2ButtonColor(LastH2BtnClk)
        LastH2BtnClk = 3
        btnH2_03.BackColor = BtnColorClk
        btnH2_03.Enabled = False

        'load 203 file
        rtbH2.Clear()
        rtbH2.LoadFile(HelpPath & H203FN)
        pnlHelp2.Focus()
    End Sub

    Private Sub btnH2_04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnH2_04.Click
        If LastH2BtnClk = 4 Then Exit Sub 'button has focus don't do anything

        'restore last button clicked
        RestoreH2ButtonColor(LastH2BtnClk)
        LastH2BtnClk = 4
        btnH2_04.BackColor = BtnColorClk
        btnH2_04.Enabled = False

        'load 204 file
        rtbH2.Clear()
        rtbH2.LoadFile(HelpPath & H204FN)
        pnlHelp2.Focus()
    End Sub

    Private Sub btnH2_05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnH2_05.Click
        If LastH2BtnClk = 5 Then Exit Sub 'button has focus don't do anything

        'restore last button clicked
        RestoreH2ButtonColor(LastH2BtnClk)
        LastH2BtnClk = 5
        btnH2_05.BackColor = BtnColorClk
        btnH2_05.Enabled = False

        'load 205 file
        rtbH2.Clear()
        rtbH2.LoadFile(HelpPath & H205FN)
        pnlHelp2.Focus()
    End Sub

    Private Sub btnH2_06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnH2_06.Click
        If LastH2BtnClk = 6 Then Exit Sub 'button has focus don't do anything

        'restore last button clicked
        RestoreH2ButtonColor(LastH2BtnClk)
        LastH2BtnClk = 6
        btnH2_06.BackColor = BtnColorClk
        btnH2_06.Enabled = False

        'load 206 file
        rtbH2.Clear()
        rtbH2.LoadFile(HelpPath & H206FN)
        pnlHelp2.Focus()
    End Sub
#End Region

#Region " Help 4 - Sub List "
    ''' <summary>
    ''' This follows the same rule as RestoreH2ButtonColor: 0 restores nothing, and 1 to 7 restore
    ''' btnH4_01 to btnH4_07.
    ''' </summary>
    Private Sub RestoreH4Btn(ByVal BtnNo As Integer)
        ' restores last button clicked properties

        'restore last button clicked
        Select Case BtnNo
            Case 0  'do nothing
                Exit Sub
            Case 1
                btnH4_01.BackColor = BtnColor
                btnH4_01.Enabled = True
            Case 2
                btnH4_02.BackColor = BtnColor
                btnH4_02.Enabled = True
            Case 3
                btnH4_03.BackColor = BtnColor
                btnH4_03.Enabled = True
            Case 4
                btnH4_04.BackColor = BtnColor
                btnH4_04.Enabled = True
            Case 5
                btnH4_05.BackColor = BtnColor
                btnH4_05.Enabled = True
            Case 6
                btnH4_06.BackColor = BtnColor
                btnH4_06.Enabled = True
            Case 7
                btnH4_07.BackColor = BtnColor
                btnH4_07.Enabled = True
        End Select
    End Sub

    Private Sub btnH4_01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnH4_01.Click
        If LastH4BtnClk = 1 Then Exit Sub 'button has focus don't do anything

        'restore last button clicked
        RestoreH4Btn(LastH4BtnClk)
        LastH4BtnClk = 1
        btnH4_01.BackColor = BtnColorClk
        btnH4_01.Enabled = False

        'Load 401 sub file
        rtbH4.Clear()
        rtbH4.LoadFile(HelpPath & H401FN)
        pnlHelp4.Focus()
    End Sub

    Private Sub btnH4_02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnH4_02.Click
        If LastH4BtnClk = 2 Then Exit Sub 'button has focus don't do anything

        'restore last button clicked
        RestoreH4Btn(LastH4BtnClk)
        LastH4BtnClk = 2
        btnH4_02.BackColor = BtnColorClk
        btnH4_02.Enabled = False

        'Load 402 sub file
        rtbH4.Clear()
        rtbH4.LoadFile(HelpPath & H402FN)
        pnlHelp4.Focus()
    End Sub

    Private Sub btnH4_03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnH4_03.Click
        If LastH4BtnClk = 3 Then Exit Sub 'button has focus don't do anything

        'restore last button clicked
        RestoreH4Btn(LastH4BtnClk)
        LastH4BtnClk = 3
        btnH4_03.BackColor = BtnColorClk
        btnH4_03.Enabled = False

        'Load 403 sub file
        rtbH4.Clear()
        rtbH4.LoadFile(HelpPath & H403FN)
        pnlHelp4.Focus()
    End Sub

    Private Sub btnH4_04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnH4_04.Click
        If LastH4BtnClk = 4 Then Exit Sub 'button has focus don't do anything

        'restore last button clicked
        RestoreH4Btn(LastH4BtnClk)
        LastH4BtnClk = 4
        btnH4_04.BackColor = BtnColorClk
        btnH4_04.Enabled = False

        'Load 404 sub file
        rtbH4.Clear()
        rtbH4.LoadFile(HelpPath & H404FN)
        pnlHelp4.Focus()
    End Sub

    Private Sub btnH4_05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnH4_05.Click
        If LastH4BtnClk = 5 Then Exit Sub 'button has focus don't do anything

        'restore last button clicked
        RestoreH4Btn(LastH4BtnClk)
        LastH4BtnClk = 5
        btnH4_05.BackColor = BtnColorClk
        btnH4_05.Enabled = False

        'Load 405 sub file
        rtbH4.Clear()
        rtbH4.LoadFile(HelpPath & H405FN)
        pnlHelp4.Focus()
    End Sub

    Private Sub btnH4_06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnH4_06.Click
        If LastH4BtnClk = 6 Then Exit Sub 'button has focus don't do anything

        'restore last button clicked
        RestoreH4Btn(LastH4BtnClk)
        LastH4BtnClk = 6
        btnH4_06.BackColor = BtnColorClk
        btnH4_06.Enabled = False

        'Load 406 sub file
        rtbH4.Clear()
        rtbH4.LoadFile(HelpPath & H406FN)
        pnlHelp4.Focus()
    End Sub

    Private Sub btnH4_07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnH4_07.Click
        'restore last button clicked
        RestoreH4Btn(LastH4BtnClk)
        LastH4BtnClk = 7
        btnH4_07.BackColor = BtnColorClk
        btnH4_07.Enabled = False

        'Load 407 sub file
        rtbH4.Clear()
        rtbH4.LoadFile(HelpPath & H407FN)
        pnlHelp4.Focus()
    End Sub
#End Region

#Region " Help 5 - Sub List "
    ''' <summary>
    ''' 0 restores nothing, and 1 to 4 restore btnH5_01 to btnH5_04.
    ''' </summary>
    Private Sub RestoreH5ButtonColor(ByVal BtnNo As Integer)
        ' restores last button clicked properties

        'restore last button clicked
        Select Case BtnNo
            Case 0  'do nothing
                Exit Sub
            Case 1
                btnH5_01.BackColor = BtnColor
                btnH5_01.Enabled = True
            Case 2
                btnH5_02.BackColor = BtnColor
                btnH5_02.Enabled = True
            Case 3
                btnH5_03.BackColor = BtnColor
                btnH5_03.Enabled = True
            Case 4
                btnH5_04.BackColor = BtnColor
                btnH5_04.Enabled = True
        End Select
    End Sub

    Private Sub btnH5_01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnH5_01.Click
        If LastH5BtnClk = 1 Then Exit Sub 'button has focus don't do anything

        'restore last button clicked
        RestoreH5ButtonColor(LastH5BtnClk)
        LastH5BtnClk = 1
        btnH5_01.BackColor = BtnColorClk
        btnH5_01.Enabled = False

        'Load 501 sub file
        rtbH5.Clear()
        rtbH5.LoadFile(HelpPath & H501FN)
        pnlHelp5.Focus()
    End Sub

    Private Sub btnH5_02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnH5_02.Click
        If LastH5BtnClk = 2 Then Exit Sub 'button has focus don't do anything

        'restore last button clicked
        RestoreH5ButtonColor(LastH5BtnClk)
        LastH5BtnClk = 2
        btnH5_02.BackColor = BtnColorClk
        btnH5_02.Enabled = False

        'Load 502 sub file
        rtbH5.Clear()
        rtbH5.LoadFile(HelpPath & H502FN)
        pnlHelp5.Focus()
    End Sub

    Private Sub btnH5_03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnH5_03.Click
        If LastH5BtnClk = 3 Then Exit Sub 'button has focus don't do anything

        'restore last button clicked
        RestoreH5ButtonColor(LastH5BtnClk)
        LastH5BtnClk = 3
        btnH5_03.BackColor = BtnColorClk
        btnH5_03.Enabled = False

        'Load 503 sub file
        rtbH5.Clear()
        rtbH5.LoadFile(HelpPath & H503FN)
        pnlHelp5.Focus()
    End Sub

    Private Sub btnH5_04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnH5_04.Click
        If LastH5BtnClk = 4 Then Exit Sub 'button has focus don't do anything

        'restore last button clicked
        RestoreH5ButtonColor(LastH5BtnClk)
        LastH5BtnClk = 4
        btnH5_04.BackColor = BtnColorClk
        btnH5_04.Enabled = False

        'Load 504 sub file
        rtbH5.Clear()
        rtbH5.LoadFile(HelpPath & H504FN)
        pnlHelp5.Focus()
    End Sub
#End Region

#Region " Help 6 - Sub List "
    ''' <summary>
    ''' 0 restores nothing, and 1 to 8 restore btnH6_01 to btnH6_08.
    ''' </summary>
    Private Sub RestoreH6Btn(ByVal BtnNo As Integer)
        ' restores last button clicked properties

        'restore last button clicked
        Select Case BtnNo
            Case 0  'do nothing
                Exit Sub
            Case 1
                btnH6_01.BackColor = BtnColor
                btnH6_01.Enabled = True
            Case 2
                btnH6_02.BackColor = BtnColor
                btnH6_02.Enabled = True
            Case 3
                btnH6_03.BackColor = BtnColor
                btnH6_03.Enabled = True
            Case 4
                btnH6_04.BackColor = BtnColor
                btnH6_04.Enabled = True
            Case 5
                btnH6_05.BackColor = BtnColor
                btnH6_05.Enabled = True
            Case 6
                btnH6_06.BackColor = BtnColor
                btnH6_06.Enabled = True
            Case 7
                btnH6_07.BackColor = BtnColor
                btnH6_07.Enabled = True
            Case 8
                btnH6_08.BackColor = BtnColor
                btnH6_08.Enabled = True
        End Select
    End Sub

    Private Sub btnH6_01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnH6_01.Click
        If LastH6BtnClk = 1 Then Exit Sub 'button has focus don't do anything

        'restore last button clicked
        RestoreH6Btn(LastH6BtnClk)
        LastH6BtnClk = 1
        btnH6_01.BackColor = BtnColorClk
        btnH6_01.Enabled = False

        'Load 601 sub file
        rtbH6.Clear()
        rtbH6.LoadFile(HelpPath & H601FN)
        pnlHelp6.Focus()
    End Sub

    Private Sub btnH6_02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnH6_02.Click
        If LastH6BtnClk = 2 Then Exit Sub 'button has focus don't do anything

        'restore last button clicked
        RestoreH6Btn(LastH6BtnClk)
        LastH6BtnClk = 2
        btnH6_02.BackColor = BtnColorClk
        btnH6_02.Enabled = False

        'Load 602 sub file
        rtbH6.Clear()
        rtbH6.LoadFile(HelpPath & H602FN)
        pnlHelp6.Focus()
    End Sub

    Private Sub btnH6_03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnH6_03.Click
        If LastH6BtnClk = 3 Then Exit Sub 'button has focus don't do anything

        'restore last button clicked
        RestoreH6Btn(LastH6BtnClk)
        LastH6BtnClk = 3
        btnH6_03.BackColor = BtnColorClk
        btnH6_03.Enabled = False

        'Load 603 sub file
        rtbH6.Clear()
        rtbH6.LoadFile(HelpPath & H603FN)
        pnlHelp6.Focus()
    End Sub

    Private Sub btnH6_04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnH6_04.Click
        If LastH6BtnClk = 4 Then Exit Sub 'button has focus don't do anything

        'restore last button clicked
        RestoreH6Btn(LastH6BtnClk)
        LastH6BtnClk = 4
        btnH6_04.BackColor = BtnColorClk
        btnH6_04.Enabled = False

        'Load 604 sub file
        rtbH6.Clear()
        rtbH6.LoadFile(HelpPath & H604FN)
        pnlHelp6.Focus()
    End Sub

    Private Sub btnH6_05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnH6_05.Click
        If LastH6BtnClk = 5 Then Exit Sub 'button has focus don't do anything

        'restore last button clicked
        RestoreH6Btn(LastH6BtnClk)
        LastH6BtnClk = 5
        btnH6_05.BackColor = BtnColorClk
        btnH6_05.Enabled = False

        'Load 605 sub file
        rtbH6.Clear()
        rtbH6.LoadFile(HelpPath & H605FN)
        pnlHelp6.Focus()
    End Sub

    Private Sub btnH6_06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnH6_06.Click
        If LastH6BtnClk = 6 Then Exit Sub 'button has focus don't do anything

        'restore last button clicked
        RestoreH6Btn(LastH6BtnClk)
        LastH6BtnClk = 6
        btnH6_06.BackColor = BtnColorClk
        btnH6_06.Enabled = False

        'Load 606 sub file
        rtbH6.Clear()
        rtbH6.LoadFile(HelpPath & H606FN)
        pnlHelp6.Focus()
    End Sub

    Private Sub btnH6_07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnH6_07.Click
        'restore last button clicked
        RestoreH6Btn(LastH6BtnClk)
        LastH6BtnClk = 7
        btnH6_07.BackColor = BtnColorClk
        btnH6_07.Enabled = False

        'Load 607 sub file
        rtbH6.Clear()
        rtbH6.LoadFile(HelpPath & H607FN)
        pnlHelp6.Focus()
    End Sub

    Private Sub btnH6_08_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnH6_08.Click
        'restore last button clicked
        RestoreH6Btn(LastH6BtnClk)
        LastH6BtnClk = 8
        btnH6_08.BackColor = BtnColorClk
        btnH6_08.Enabled = False

        'Load 608 sub file
        rtbH6.Clear()
        rtbH6.LoadFile(HelpPath & H608FN)
        pnlHelp6.Focus()
    End Sub
#End Region

    Private Sub lnkWebsite_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lnkWebsite.Click
        Try
            ' Process.Start with a web address hands it to the shell, which opens it in the
            ' default browser. Any exception is shown in a message box instead of leaving the
            ' click handler.
            Process.Start(lnkWebsite.Text)
        Catch ex As Exception
            MsgBox("Unable to open link that was clicked.", MsgBoxStyle.Information, "Website Link")
        End Try
    End Sub
End Class
