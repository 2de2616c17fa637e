' Runs the options dialog where a player picks colours, background textures, a click sound and a
' border style, and previews them live on a set of mirror panels. Load copies the current settings
' into the preview swatches and panels and into the radio buttons. Clicking an item sets exactly
' one of the *IsClicked flags, and a later palette click reads that flag in UpdateColor to decide
' which preview controls receive the colour. Texture paths live in the strBI* fields; every path
' that changes them ends by calling UpdateBackgroundImages, which loads or clears the images.
' Closing restores the sound state saved at load, so sound previews made in the dialog do not
' persist.
Option Strict On
Option Explicit On 

Imports System.Drawing.Image
Imports System.Drawing.Color
Imports System.Drawing.Point
Imports System.Windows.Forms.PictureBox
Imports System.Drawing.FontFamily

Partial Public Class frmOptions
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The form is hidden while every control is filled from the current settings, then shown at
    ''' the end. The user never sees a half-configured dialog, and the radio-button changes made
    ''' here happen before FirstLoad is cleared.
    ''' </summary>
    Private Sub frmOptions_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Hide()

        'set initial values
        MoverIsClicked = False
        BorderIsClicked = False
        GameboardIsClicked = False
        DisplayIsClicked = False
        FormIsClicked = False
        ' The dark teal value is the "not selected" look for the item buttons; the item click
        ' handlers paint the chosen one Teal and reset the rest to this value.
        btnMover.BackColor = FromArgb(0, 64, 64)
        btnBorder.BackColor = FromArgb(0, 64, 64)
        btnGameboard.BackColor = FromArgb(0, 64, 64)
        btnDisplay.BackColor = FromArgb(0, 64, 64)
        btnForm.BackColor = FromArgb(0, 64, 64)

        'set colors for picLittleBox's
        picMover.BackColor = BCMover
        picBorder.BackColor = BCBorder
        picGameboard.BackColor = BCGameboard
        picDisplay.BackColor = BCDisplay
        picForm.BackColor = BCForm

        'set colors for frmSyrezaGame
        pnlMN.BackColor = BCMover
        pnlME.BackColor = BCMover
        pnlMS.BackColor = BCMover
        pnlMW.BackColor = BCMover
        pnlBorder.BackColor = BCBorder
        pnlGameboard.BackColor = BCGameboard
        pnlDisplay.BackColor = BCDisplay
        ' The buttons panel follows the display colour here, in the Defaults handler and in both
        ' presets.
        pnlButtons.BackColor = BCDisplay
        pnlForm.BackColor = BCForm

        'set background images
        TextureIsOn = True
        UpdateBackgroundImages()

        'Does image need to be switched to portrait
        If ImageIsLandscape = False Then Me.ChangeImageOrientation()

        'Set selected radiobutton for sound and save current sound information
        If SoundClass.Enabled = False Then
            rbtSoundOff.Checked = True
        Else
            Select Case SoundClass.File
                Case SoundClass.JClick
                    rbtSoundClick.Checked = True
                Case SoundClass.JMetal
                    rbtSoundMetal.Checked = True
                Case SoundClass.JBird
                    rbtSoundBird.Checked = True
                Case SoundClass.JShutter
                    rbtSoundShutter.Checked = True
                Case SoundClass.JSoft
                    rbtSoundSoft.Checked = True
                Case SoundClass.JTyping
                    rbtSoundTyping.Checked = True
                Case SoundClass.JWater
                    rbtSoundWater.Checked = True
            End Select
        End If
        ' The file and enabled state are saved after the radio buttons are set, so they hold the
        ' values in force before the dialog opened. Closing writes them back.
        CurSoundFile = SoundClass.File
        CurSoundStatus = SoundClass.Enabled
        ' Sound is forced on while the dialog is open so each sound radio button can play its
        ' sample even if the player had sound off; the saved CurSoundStatus is restored on
        ' closing.
        SoundClass.Enabled = True      'Quick hack
        ' The sound handlers ignore changes while FirstLoad is True. It is cleared only after the
        ' sound buttons above are set, so loading does not play a sample or overwrite
        ' SoundClass.File.
        FirstLoad = False
        'Set selected radiobutton for border style
        Select Case BStyle
            Case "None"
                rbtBorderNone.Checked = True
            Case "Line"
                rbtBorderLine.Checked = True
            Case "Frame"
                rbtBorderFrame.Checked = True
        End Select

        'Configure Form and Show
        ShowColorHideOthers()
        Me.Show()
    End Sub

    ''' <summary>
    ''' Reshapes the preview border into a portrait rectangle 20 pixels shorter than the gameboard
    ''' panel, with width two thirds of its height, then centres it. Example: a 600 by 400 gameboard
    ''' gives height 380, width CInt(760 / 3) = 253, and location (CInt(347 / 2), CInt(20 / 2)) =
    ''' (174, 10). CInt rounds 173.5 to the even 174.
    ''' </summary>
    Private Sub ChangeImageOrientation()
        'Resize panel so that with proper aspect ratio
        pnlBorder.Height = pnlGameboard.Height - 20
        pnlBorder.Width = CInt((pnlBorder.Height * 2) / 3)
        'Location it appropriate to the center
        pnlBorder.Location = New Point(CInt((pnlGameboard.Width - pnlBorder.Width) / 2), CInt((pnlGameboard.Height - pnlBorder.Height) / 2))
    End Sub


    ''' <summary>
    ''' Only the sound settings and, when textures are off, the texture paths are reset here.
    ''' Colours chosen in the dialog are held in the preview controls and are not touched by this
    ''' handler.
    ''' </summary>
    Private Sub frmOptions_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        'Reset (forget about text box changes and sound settings)  
        SoundClass.File = CurSoundFile    'Reinstate sound File
        SoundClass.Enabled = CurSoundStatus    'Reinstate sound status
        ' With textures switched off, the texture path fields are cleared so no texture is
        ' recorded for border, gameboard or form.
        If TextureIsOn = False Then
            strBIBorder = Nothing
            strBIGameboard = Nothing
            strBIForm = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Restores the defaults kept on frmSelectPuzzle into the preview swatches, the mirror panels,
    ''' the texture paths and the radio buttons. It does not change TextureIsOn, so with textures
    ''' off the default paths are stored but no images appear.
    ''' </summary>
    Private Sub btnDefaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDefault.Click

        'set colors
        picMover.BackColor = frmSelectPuzzle.BCMoverDef
        picBorder.BackColor = frmSelectPuzzle.BCBorderDef
        picDisplay.BackColor = frmSelectPuzzle.BCDisplayDef
        picGameboard.BackColor = frmSelectPuzzle.BCGameboardDef
        picForm.BackColor = frmSelectPuzzle.BCFormDef
        ' The mirror panels copy from the swatches just set, so both sets of controls end with the
        ' same default colours.
        pnlMN.BackColor = picMover.BackColor
        pnlME.BackColor = picMover.BackColor
        pnlMS.BackColor = picMover.BackColor
        pnlMW.BackColor = picMover.BackColor
        pnlBorder.BackColor = picBorder.BackColor
        pnlDisplay.BackColor = picDisplay.BackColor
        pnlButtons.BackColor = picDisplay.BackColor
        pnlGameboard.BackColor = picGameboard.BackColor
        pnlForm.BackColor = picForm.BackColor


        'Set textures
        strBIBorder = frmSelectPuzzle.strBIBorderDef
        strBIGameboard = frmSelectPuzzle.strBIGameboardDef
        strBIForm = frmSelectPuzzle.strBIFormDef
        UpdateBackgroundImages()

        ' set sound
        If frmSelectPuzzle.SoundIsEnabledDef = False Then
            rbtSoundOff.Checked = True
        Else
            Select Case frmSelectPuzzle.SoundFileDef
                Case SoundClass.JClick
                    rbtSoundClick.Checked = True
                Case SoundClass.JMetal
                    rbtSoundMetal.Checked = True
                Case SoundClass.JBird
                    rbtSoundBird.Checked = True
                Case SoundClass.JShutter
                    rbtSoundShutter.Checked = True
                Case SoundClass.JSoft
                    rbtSoundSoft.Checked = True
                Case SoundClass.JTyping
                    rbtSoundTyping.Checked = True
                Case SoundClass.JWater
                    rbtSoundWater.Checked = True
            End Select
        End If


        'set border style
        Select Case frmSelectPuzzle.PcBorderStyleDef
            Case "None"
                rbtBorderNone.Checked = True
            Case "Line"
                rbtBorderLine.Checked = True
            Case "Frame"
                rbtBorderFrame.Checked = True
        End Select

    End Sub

    ''' <summary>
    ''' Selects the mover as the target for the next palette colour. It handles the item button, its
    ''' swatch and all four mover preview panels, so clicking anywhere on the mover in the preview
    ''' works the same way.
    ''' </summary>
    Private Sub btnMover_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMover.Click, picMover.Click, pnlMS.Click, pnlMW.Click, pnlMN.Click, pnlME.Click
        'Set button highlight value info
        MoverIsClicked = True
        BorderIsClicked = False
        GameboardIsClicked = False
        DisplayIsClicked = False
        FormIsClicked = False

        'set background color of buttons 
        btnMover.BackColor = Teal
        btnBorder.BackColor = FromArgb(0, 64, 64)
        btnGameboard.BackColor = FromArgb(0, 64, 64)
        btnDisplay.BackColor = FromArgb(0, 64, 64)
        btnForm.BackColor = FromArgb(0, 64, 64)

        'set cursor icon
        UpdateCursor()
    End Sub

    ''' <summary>
    ''' Selects the image border as the colour target, from its button, its swatch or the preview
    ''' border panel.
    ''' </summary>
    Private Sub btnBorder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorder.Click, picBorder.Click, pnlBorder.Click
        'Set button highlight value info
        MoverIsClicked = False
        BorderIsClicked = True
        GameboardIsClicked = False
        DisplayIsClicked = False
        FormIsClicked = False

        'set background color of buttons 
        btnMover.BackColor = FromArgb(0, 64, 64)
        btnBorder.BackColor = Teal
        btnGameboard.BackColor = FromArgb(0, 64, 64)
        btnDisplay.BackColor = FromArgb(0, 64, 64)
        btnForm.BackColor = FromArgb(0, 64, 64)

        'set cursor icon
        UpdateCursor()
    End Sub

    Private Sub btnDisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        'Set button highlight value info
        MoverIsClicked = False
        BorderIsClicked = False
        GameboardIsClicked = True
        DisplayIsClicked = False
        FormIsClicked = False

        'set background color of buttons 
        btnMover.BackColor = FromArgb(0, 64, 64)
        btnBorder.BackColor = FromArgb(0, 64, 64)
        btnGameboard.BackColor = Teal
        btnDisplay.BackColor = FromArgb(0, 64, 64)
        btnForm.BackColor = FromArgb(0, 64, 64)

        'set cursor icon
        UpdateCursor()
    End Sub

    ''' <summary>
    ''' Selects the gameboard as the colour target. It also handles clicks on the display and
    ''' buttons preview panels, so clicking those areas selects the gameboard as well.
    ''' </summary>
    Private Sub btnGameboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGameboard.Click, picGameboard.Click, pnlGameboard.Click, pnlDisplay.Click, pnlButtons.Click

        'Set button highlight value info
        MoverIsClicked = False
        BorderIsClicked = False
        GameboardIsClicked = True
        DisplayIsClicked = False
        FormIsClicked = False

        'set background color of buttons 
        btnMover.BackColor = FromArgb(0, 64, 64)
        btnBorder.BackColor = FromArgb(0, 64, 64)
        btnGameboard.BackColor = Teal
        btnDisplay.BackColor = FromArgb(0, 64, 64)
        btnForm.BackColor = FromArgb(0, 64, 64)

        'set cursor icon
        UpdateCursor()
    End Sub

    ''' <summary>
    ''' Selects the outer form area as the colour target, from its button, its swatch or the preview
    ''' form panel.
    ''' </summary>
    Private Sub btnForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForm.Click, picForm.Click, pnlForm.Click

        'Set button highlight value info
        MoverIsClicked = False
        BorderIsClicked = False
        GameboardIsClicked = False
        DisplayIsClicked = False
        FormIsClicked = True

        'set background color of buttons 
        btnMover.BackColor = FromArgb(0, 64, 64)
        btnBorder.BackColor = FromArgb(0, 64, 64)
        btnGameboard.BackColor = FromArgb(0, 64, 64)
        btnDisplay.BackColor = FromArgb(0, 64, 64)
        btnForm.BackColor = Teal

        'set cursor icon
        UpdateCursor()
    End Sub

    ''' <summary>
    ''' Applies SelectedColor to the swatch and preview panel(s) of whichever item flag is set.
    ''' Border, gameboard and form also have their texture path cleared, so the solid colour is not
    ''' hidden behind an image; the mover has no texture. With no flag set, a message asks the user
    ''' to pick an item first and no colour changes.
    ''' </summary>
    Private Sub UpdateColor()

        If MoverIsClicked = True Then
            picMover.BackColor = SelectedColor
            pnlMN.BackColor = SelectedColor
            pnlME.BackColor = SelectedColor
            pnlMS.BackColor = SelectedColor
            pnlMW.BackColor = SelectedColor
        ElseIf BorderIsClicked = True Then
            picBorder.BackColor = SelectedColor
            pnlBorder.BackColor = SelectedColor
            strBIBorder = Nothing
        ElseIf GameboardIsClicked = True Then
            picGameboard.BackColor = SelectedColor
            pnlGameboard.BackColor = SelectedColor
            strBIGameboard = Nothing
        ElseIf FormIsClicked = True Then
            picForm.BackColor = SelectedColor
            pnlForm.BackColor = SelectedColor
            strBIForm = Nothing
        Else
            ' The message box form is created, shown and disposed within this branch, so nothing
            ' from it outlives the call.
            Dim frm As New frmMsgBox
            frm.MsgBox("Select Item To Color", "Please click an item first before selecting a color." & vbCrLf & "Click an item in the Preview or any of the Mover, Image Border, Background or Edge Border buttons.")
            frm.Dispose()
        End If

        'remove textures
        UpdateBackgroundImages()

        ' Forces an immediate repaint so the preview shows the new colour and the removed texture
        ' at once.
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Each palette swatch from PictureBox4 to PictureBox51 has a handler of this form: it copies
    ''' the swatch's own BackColor into SelectedColor and lets UpdateColor apply it. The palette
    ''' colours are therefore whatever the swatches are painted in the designer.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        SelectedColor = PictureBox4.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        SelectedColor = PictureBox5.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        SelectedColor = PictureBox6.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        SelectedColor = PictureBox7.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        SelectedColor = PictureBox8.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        SelectedColor = PictureBox9.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        SelectedColor = PictureBox10.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        SelectedColor = PictureBox11.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        SelectedColor = PictureBox12.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.Click
        SelectedColor = PictureBox13.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.Click
        SelectedColor = PictureBox14.BackColor
        UpdateColor()
    End Sub

    ''' <summary>
    ''' Same pattern as the other swatches: this swatch's BackColor becomes SelectedColor before
    ''' UpdateColor reads it.
    ''' </summary>
    Private Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox15.Click
        SelectedColor = PictureBox15.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox16.Click
        SelectedColor = PictureBox16.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox17.Click
        SelectedColor = PictureBox17.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox18.Click
        SelectedColor = PictureBox18.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox19.Click
        SelectedColor = PictureBox19.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox20.Click
        SelectedColor = PictureBox20.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox21.Click
        SelectedColor = PictureBox21.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox22.Click
        SelectedColor = PictureBox22.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox23.Click
        SelectedColor = PictureBox23.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox24.Click
        SelectedColor = PictureBox24.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox25.Click
        SelectedColor = PictureBox25.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox26.Click
        SelectedColor = PictureBox26.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox27.Click
        SelectedColor = PictureBox27.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox28.Click
        SelectedColor = PictureBox28.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox29.Click
        SelectedColor = PictureBox29.BackColor
        UpdateColor()
    End Sub

    ''' <summary>
    ''' Same swatch pattern; changing a swatch's designer colour changes what this click applies.
    ''' </summary>
    Private Sub PictureBox30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox30.Click
        SelectedColor = PictureBox30.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox31.Click
        SelectedColor = PictureBox31.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox32.Click
        SelectedColor = PictureBox32.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox33.Click
        SelectedColor = PictureBox33.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox34.Click
        SelectedColor = PictureBox34.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox35.Click
        SelectedColor = PictureBox35.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox36.Click
        SelectedColor = PictureBox36.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox37.Click
        SelectedColor = PictureBox37.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox38.Click
        SelectedColor = PictureBox38.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox39.Click
        SelectedColor = PictureBox39.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox40.Click
        SelectedColor = PictureBox40.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox41.Click
        SelectedColor = PictureBox41.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox42.Click
        SelectedColor = PictureBox42.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox43.Click
        SelectedColor = PictureBox43.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox44.Click
        SelectedColor = PictureBox44.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox45.Click
        SelectedColor = PictureBox45.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox46.Click
        SelectedColor = PictureBox46.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox47.Click
        SelectedColor = PictureBox47.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox48.Click
        SelectedColor = PictureBox48.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox49.Click
        SelectedColor = PictureBox49.BackColor
        UpdateColor()
    End Sub

    Private Sub PictureBox50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox50.Click
        SelectedColor = PictureBox50.BackColor
        UpdateColor()
    End Sub

    ''' <summary>
    ''' PictureBox51 is the last palette swatch and the last one UpdateCursor changes.
    ''' </summary>
    Private Sub PictureBox51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox51.Click
        SelectedColor = PictureBox51.BackColor
        UpdateColor()
    End Sub

    ''' <summary>
    ''' Gives every palette swatch a hand cursor. PictureBox4 is checked as a marker on the
    ''' assumption that all 48 are always changed together, so after the first item selection the
    ''' method returns at once.
    ''' </summary>
    Private Sub UpdateCursor()

        'change cursor type
        If PictureBox4.Cursor Is Cursors.Hand Then Exit Sub
        PictureBox4.Cursor = Cursors.Hand
        PictureBox5.Cursor = Cursors.Hand
        PictureBox6.Cursor = Cursors.Hand
        PictureBox7.Cursor = Cursors.Hand
        PictureBox8.Cursor = Cursors.Hand
        PictureBox9.Cursor = Cursors.Hand
        PictureBox10.Cursor = Cursors.Hand
        PictureBox11.Cursor = Cursors.Hand
        PictureBox12.Cursor = Cursors.Hand
        PictureBox13.Cursor = Cursors.Hand
        PictureBox14.Cursor = Cursors.Hand
        PictureBox15.Cursor = Cursors.Hand
        PictureBox16.Cursor = Cursors.Hand
        PictureBox17.Cursor = Cursors.Hand
        PictureBox18.Cursor = Cursors.Hand
        PictureBox19.Cursor = Cursors.Hand
        PictureBox20.Cursor = Cursors.Hand
        PictureBox21.Cursor = Cursors.Hand
        PictureBox22.Cursor = Cursors.Hand
        PictureBox23.Cursor = Cursors.Hand
        PictureBox24.Cursor = Cursors.Hand
        PictureBox25.Cursor = Cursors.Hand
        PictureBox26.Cursor = Cursors.Hand
        PictureBox27.Cursor = Cursors.Hand
        PictureBox28.Cursor = Cursors.Hand
        PictureBox29.Cursor = Cursors.Hand
        PictureBox30.Cursor = Cursors.Hand
        PictureBox31.Cursor = Cursors.Hand
        PictureBox32.Cursor = Cursors.Hand
        PictureBox33.Cursor = Cursors.Hand
        PictureBox34.Cursor = Cursors.Hand
        PictureBox35.Cursor = Cursors.Hand
        PictureBox36.Cursor = Cursors.Hand
        PictureBox37.Cursor = Cursors.Hand
        PictureBox38.Cursor = Cursors.Hand
        PictureBox39.Cursor = Cursors.Hand
        PictureBox40.Cursor = Cursors.Hand
        PictureBox41.Cursor = Cursors.Hand
        PictureBox42.Cursor = Cursors.Hand
        PictureBox43.Cursor = Cursors.Hand
        PictureBox44.Cursor = Cursors.Hand
        PictureBox45.Cursor = Cursors.Hand
        PictureBox46.Cursor = Cursors.Hand
        PictureBox47.Cursor = Cursors.Hand
        PictureBox48.Cursor = Cursors.Hand
        PictureBox49.Cursor = Cursors.Hand
        PictureBox50.Cursor = Cursors.Hand
        PictureBox51.Cursor = Cursors.Hand
    End Sub

#Region "Sound"
    ''' <summary>
    ''' CheckedChanged fires for both the button being checked and the one being unchecked; the
    ''' Checked test makes only the newly selected button act. Setting SoundClass.File before
    ''' Sound.Play makes the preview use the newly chosen file.
    ''' </summary>
    Private Sub rbtSoundClick_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtSoundClick.CheckedChanged
        'Ensures sound is triggered by button press, not due to change during form load
        If rbtSoundClick.Checked = True And FirstLoad = False Then
            SoundClass.File = SoundClass.JClick
            Sound.Play()
        End If

    End Sub

    ''' <summary>
    ''' Same guard as the other sound buttons: acts only when checked and only after load has
    ''' finished.
    ''' </summary>
    Private Sub rbtSoundSoft_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtSoundSoft.CheckedChanged
        'Ensures sound is triggered by button press, not due to change during form load
        If rbtSoundSoft.Checked = True And FirstLoad = False Then
            SoundClass.File = SoundClass.JSoft
            Sound.Play()
        End If

    End Sub

    ''' <summary>
    ''' Selecting this button replaces SoundClass.File for the rest of the dialog; Closing restores
    ''' the file saved at load.
    ''' </summary>
    Private Sub rbtSoundShutter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtSoundShutter.CheckedChanged
        'Ensures sound is triggered by button press, not due to change during form load
        If rbtSoundShutter.Checked = True And FirstLoad = False Then
            SoundClass.File = SoundClass.JShutter
            Sound.Play()
        End If
    End Sub

    ''' <summary>
    ''' Plays the metal sample through Sound once this button becomes checked after load.
    ''' </summary>
    Private Sub rbtSoundMetal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtSoundMetal.CheckedChanged
        'Ensures sound is triggered by button press, not due to change during form load
        If rbtSoundMetal.Checked = True And FirstLoad = False Then
            SoundClass.File = SoundClass.JMetal
            Sound.Play()
        End If
    End Sub

    ''' <summary>
    ''' Plays the bird sample once this button becomes checked after load; during load FirstLoad
    ''' keeps it silent.
    ''' </summary>
    Private Sub rbtSoundBird_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtSoundBird.CheckedChanged
        'Ensures sound is triggered by button press, not due to change during form load
        If rbtSoundBird.Checked = True And FirstLoad = False Then
            SoundClass.File = SoundClass.JBird
            Sound.Play()
        End If
    End Sub

    ''' <summary>
    ''' Plays the typing sample once this button becomes checked after load.
    ''' </summary>
    Private Sub rbtSoundTyping_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtSoundTyping.CheckedChanged
        'Ensures sound is triggered by button press, not due to change during form load
        If rbtSoundTyping.Checked = True And FirstLoad = False Then
            SoundClass.File = SoundClass.JTyping
            Sound.Play()
        End If
    End Sub
    ''' <summary>
    ''' Plays the water sample once this button becomes checked after load; the chosen file stays in
    ''' SoundClass.File until Closing restores it.
    ''' </summary>
    Private Sub rbtSoundWater_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtSoundWater.CheckedChanged
        'Ensures sound is triggered by button press, not due to change during form load
        If rbtSoundWater.Checked = True And FirstLoad = False Then
            SoundClass.File = SoundClass.JWater
            Sound.Play()
        End If
    End Sub
    Private Sub DisplayFreewareMessageAndReset()
        'Is used to display "Freeware" message box when user clicks on any of the following sounds: 
        ' Bird, Water, Typing or Metal.
        Dim frm As New frmMsgBox
        frm.MsgBox("F R E E W A R E   R E L E A S E", "Bird, Water, Typing and Metal sounds are available only on standard releases.  Please visit http://www.gamesite.example for latest releases and downloads.")
        frm.Dispose()

        'Reset radiobutton to off.
        rbtSoundOff.Checked = True
    End Sub

#End Region

#Region "Tabs"
    ''' <summary>
    ''' The two settings pages are panels on the same form; exactly one is visible after either
    ''' helper runs.
    ''' </summary>
    Private Sub ShowColorHideOthers()
        pnlColorSettings.Show()
        pnlOtherSettings.Hide()
    End Sub

    Private Sub HideColorShowOthers()
        pnlOtherSettings.Show()
        pnlColorSettings.Hide()
    End Sub

    Private Sub lblColorSettingsTab2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblColorSettingsTab2.Click
        ShowColorHideOthers()
    End Sub

    ''' <summary>
    ''' MouseMove darkens the tab label while the pointer is over it, and MouseLeave restores the
    ''' light gray, giving a simple hover effect.
    ''' </summary>
    Private Sub lblColorSettingsTab2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblColorSettingsTab2.MouseMove
        lblColorSettingsTab2.ForeColor = Black
    End Sub

    Private Sub lblColorSettingsTab2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblColorSettingsTab2.MouseLeave
        lblColorSettingsTab2.ForeColor = LightGray
    End Sub

    ''' <summary>
    ''' Switches to the page of non-colour settings: sound and border style.
    ''' </summary>
    Private Sub lblOtherSettingsTab1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblOtherSettingsTab1.Click
        HideColorShowOthers()
    End Sub

    Private Sub lblOtherSettingsTab1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblOtherSettingsTab1.MouseMove
        lblOtherSettingsTab1.ForeColor = Black
    End Sub

    Private Sub lblOtherSettingsTab1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblOtherSettingsTab1.MouseLeave
        lblOtherSettingsTab1.ForeColor = LightGray
    End Sub
#End Region

#Region "Textures"
    ''' <summary>
    ''' Each of the three textured items gets an image only when its path is set and textures are
    ''' on; otherwise both its swatch and its preview panel are cleared. The swatch and the panel
    ''' each get their own image from a separate FromFile call.
    ''' </summary>
    Private Sub UpdateBackgroundImages()
        ' Sets the background images as images are being selected

        Try

            ' And in VB evaluates both sides; that is harmless here because both are simple
            ' comparisons.
            If strBIBorder <> Nothing And TextureIsOn = True Then
                picBorder.BackgroundImage = FromFile(strBIBorder)
                pnlBorder.BackgroundImage = FromFile(strBIBorder)
            Else
                picBorder.BackgroundImage = Nothing
                pnlBorder.BackgroundImage = Nothing
            End If

            If strBIGameboard <> Nothing And TextureIsOn = True Then
                picGameboard.BackgroundImage = FromFile(strBIGameboard)
                pnlGameboard.BackgroundImage = FromFile(strBIGameboard)
            Else
                picGameboard.BackgroundImage = Nothing
                pnlGameboard.BackgroundImage = Nothing
            End If

            If strBIForm <> Nothing And TextureIsOn = True Then
                picForm.BackgroundImage = FromFile(strBIForm)
                pnlForm.BackgroundImage = FromFile(strBIForm)
            Else
                picForm.BackgroundImage = Nothing
                pnlForm.BackgroundImage = Nothing
            End If

        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Update Background Images")

        End Try


    End Sub


    ''' <summary>
    ''' The flag is toggled rather than read from the box, so it matches the box only while both
    ''' start in agreement. Load sets the flag to True.
    ''' </summary>
    Private Sub chkboxTextured_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkboxTextured.CheckedChanged
        TextureIsOn = Not TextureIsOn
        UpdateBackgroundImages()
    End Sub

    ''' <summary>
    ''' Black preset: everything is black except the display and buttons panels, which become
    ''' transparent. Only the gameboard gets a texture; the border and form paths are cleared.
    ''' </summary>
    Private Sub btnBlack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBlack.Click
        'Color
        picMover.BackColor = Color.Black
        picBorder.BackColor = Color.Black
        picDisplay.BackColor = Color.Transparent
        picGameboard.BackColor = Color.Black
        picForm.BackColor = Color.Black
        pnlMN.BackColor = Color.Black
        pnlME.BackColor = Color.Black
        pnlMS.BackColor = Color.Black
        pnlMW.BackColor = Color.Black
        pnlBorder.BackColor = Color.Black
        pnlDisplay.BackColor = Color.Transparent
        pnlButtons.BackColor = Color.Transparent
        pnlGameboard.BackColor = Color.Black
        pnlForm.BackColor = Color.Black

        'Texture
        strBIBorder = Nothing
        ' The file name is appended directly to strBIPath, so that path must already end with a
        ' directory separator for FromFile to find the image.
        strBIGameboard = strBIPath & "granite_black.jpg"
        strBIForm = Nothing
        ' With textures off, the paths stay set but no images are shown until textures are
        ' switched back on.
        UpdateBackgroundImages()

        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Silver preset: the mover and form use a dark gray made from RGB 64, 64, 64, the border is
    ''' DarkGray and the gameboard is Silver. Each textured item gets a metal image in a matching
    ''' shade.
    ''' </summary>
    Private Sub btnSilver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSilver.Click
        'Color
        picMover.BackColor = FromArgb(64, 64, 64)
        picBorder.BackColor = Color.DarkGray
        picDisplay.BackColor = Color.Transparent
        picGameboard.BackColor = Color.Silver
        picForm.BackColor = FromArgb(64, 64, 64)
        pnlMN.BackColor = FromArgb(64, 64, 64)
        pnlME.BackColor = FromArgb(64, 64, 64)
        pnlMS.BackColor = FromArgb(64, 64, 64)
        pnlMW.BackColor = FromArgb(64, 64, 64)
        pnlBorder.BackColor = Color.DarkGray
        pnlDisplay.BackColor = Color.Transparent
        pnlButtons.BackColor = Color.Transparent
        pnlGameboard.BackColor = Color.Silver
        pnlForm.BackColor = FromArgb(64, 64, 64)

        'Textures
        strBIBorder = strBIPath & "metal_darkgray.jpg"
        strBIGameboard = strBIPath & "metal_silver.jpg"
        strBIForm = strBIPath & "metal_dimgray.jpg"
        ' Loads the three metal textures if textures are on. A missing file is reported by
        ' UpdateBackgroundImages' catch, not thrown to this handler.
        UpdateBackgroundImages()

        ' Repaints at once so all preset colours and textures appear together.
        Me.Refresh()
    End Sub
#End Region

End Class
