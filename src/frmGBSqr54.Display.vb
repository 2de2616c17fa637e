' Drives the screen side of a rotation puzzle form. It crops a source image to the board panel,
' places a four-bar square outline (the mover) over a block of cells, shuffles by random
' rotations, keeps a move history for undo and redo, computes percent completion, and switches
' button groups for the idle, playing and paused states. Shape selects the mover size through
' DefineMoverNSides, which must run before InitializeMoverSquare because moverW and moverH come
' from moverNSides. The pos() and pc() arrays link board positions to pieces, and gMove holds
' recorded moves that ShufflePieces copies into sMove. Piece MouseMove handlers and a clock timer
' keep the outline and the elapsed time current.
Imports System.IO
Imports System.Drawing.Imaging
Imports Microsoft.Win32
Partial Public Class frmGBSqr54
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The input is first stretched to pnlImage's size, so PtX, PtY, Width and Height are in panel
    ''' pixels, not source-image pixels. No return type is declared, so the Bitmap comes back as
    ''' Object. The caller owns and must dispose the result. On any failure the exception text is
    ''' shown in a message box and the exception is then rethrown, so callers still see it.
    ''' </summary>
    Public Function Crop(ByVal inputImage As Image, _
                         ByVal PtX As Single, _
                         ByVal PtY As Single, _
                         ByVal Width As Single, _
                         ByVal Height As Single)
        Dim crpImage As Bitmap     'Declare a variable image of type bitmap
        Try
            ' The stretch ignores the source aspect ratio. For example, a 1200x800 photo on a
            ' 600x600 panel becomes 600x600 before cropping.
            Dim bmpStandard As New Bitmap(inputImage, pnlImage.Width, pnlImage.Height)
            'Here the inputImage is resized to the size of pnlImage
            Dim gfx As Graphics 'Declare a Grahics object
            ' The Single arguments are narrowed to Integer here by implicit conversion, so
            ' fractional values are rounded.
            Dim cropArea As New Rectangle(PtX, PtY, Width, Height)
            'declare a rectangle local a structure of rectangle.
            crpImage = New Bitmap(cropArea.Width, cropArea.Height, bmpStandard.PixelFormat)
            'Inits the value of crpImg variable
            gfx = Graphics.FromImage(crpImage)
            'Inits the value of gfx variable from image crpImage
            Dim imgRectangle As New Rectangle(0, 0, Width, Height)
            ' The source rectangle and the destination rectangle have the same size, so pixels are
            ' copied 1:1 with no scaling. For example, crop (150,150,150,150) copies that square
            ' into a 150x150 bitmap.
            gfx.DrawImage(bmpStandard, imgRectangle, cropArea.X, cropArea.Y, cropArea.Width, cropArea.Height, GraphicsUnit.Pixel)
            ' Only the temporary Graphics and the stretched copy are released here. crpImage must
            ' stay alive because it is returned.
            gfx.Dispose()
            bmpStandard.Dispose()
            Return crpImage
            'function returns the cropped image.
        Catch ex As Exception
            MsgBox(ex.ToString)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Converts Shape into the mover's side length in cells, from 2 up to 5. For any other Shape
    ''' value, moverNSides keeps its previous value.
    ''' </summary>
    Private Sub DefineMoverNSides()

        Select Case Shape
            Case Sq54Pc4
                moverNSides = 2
            Case Sq54Pc9
                moverNSides = 3
            Case Sq54Pc16
                moverNSides = 4
            Case Sq54Pc25
                moverNSides = 5
        End Select

    End Sub

    ''' <summary>
    ''' The mover is four thin panels forming a hollow square. With nCellDim 50 and moverNSides 3,
    ''' the square is 150x150 with 4-pixel bars. It is hidden before resizing and is left hidden
    ''' after positioning over piece 1, so ShowMover is still needed to make it visible.
    ''' </summary>
    Private Sub InitializeMoverSquare()
        ' set the Mover according to NoDiv
        HideMover()
        moverW = nCellDim * moverNSides
        moverH = nCellDim * moverNSides
        moverT = 4
        pcMN.BackColor = BCMover
        pcMS.BackColor = BCMover
        pcME.BackColor = BCMover
        pcMW.BackColor = BCMover

        ' The north and south bars are horizontal, moverW long and moverT thick. The east and west
        ' bars are vertical, moverT wide and moverH tall.
        pcMN.Width = moverW
        pcMN.Height = moverT
        pcMS.Width = moverW
        pcMS.Height = moverT
        pcME.Width = moverT
        pcME.Height = moverH
        pcMW.Width = moverT
        pcMW.Height = moverH

        PositionMover(1)

    End Sub

    ''' <summary>
    ''' Applies sMoves random rotations through the same RotatePieces path the player uses, with
    ''' sound muted and every button except Exit disabled. It then saves the sequence into sMove.
    ''' </summary>
    Private Sub ShufflePieces()
        Dim i As Integer

        DisableAllButtons()

        If SoundIsEnabled Then
            SoundClass.Enabled = False
        End If


        ' Zeroing nMoves makes the next move recorded by UpdateMoves land at gMove(1). The copy
        ' loop below reads back from that index.
        nMoves = 0
        pMoves = 0
        rMovesMax = 0
        uMovesMax = 0
        nMovesMax = 0

        ShowProgressBar("S H U F F L I N G")

        ' While this flag is True, UpdateCompletion skips the freeware completion limit, so random
        ' shuffle moves cannot end the game.
        ShufflingIsActive = True

        Randomize()
        For i = 1 To sMoves

            ' Gives a uniform integer from 1 to nCells: Rnd is in [0,1), so the product is floored
            ' and then shifted by one. With nCells 16 and Rnd 0.99, this gives Int(15.84)+1 = 16.
            PosClicked = (Int((nCells * Rnd()) + 1))

            ' Int(2*Rnd)+1 is either 1 or 2, so each rotation direction is chosen about half the
            ' time.
            If ((Int((2 * Rnd()) + 1)) = 1) Then
                RotationIsCW = False
            Else
                RotationIsCW = True
            End If

            ' PositionMover expects a piece number, not a position, so the piece currently at the
            ' chosen position is looked up first.
            PositionMover(pos(PosClicked).PcNo)
            ShowMover()
            RotatePieces()

            HideMover()
            ' Passes the fraction done, from 0 to 1. For example, move 50 of 200 reports 0.25.
            UpdateProgressBar(i / sMoves)
        Next
        ' Keeps the shuffle sequence apart from gMove, which later player moves overwrite from
        ' index sMoves+1 onward.
        For i = 1 To sMoves
            sMove(i).Num = gMove(i).Num
            sMove(i).PosNo = gMove(i).PosNo
            sMove(i).IsCW = gMove(i).IsCW
        Next
        HideProgressbar()

        ShufflingIsActive = False
        Me.Refresh()

        ' Sound comes back on only when the sound setting is on, matching the check that muted it.
        If SoundIsEnabled Then
            SoundClass.Enabled = True
            Sound.Play()
        End If

    End Sub

    Private Sub HidePanelButtons()
        pnlButtons.Hide()
    End Sub

    Private Sub ShowPanelButtons()
        pnlButtons.Show()
    End Sub

    ''' <summary>
    ''' Chooses one of three layouts: main buttons when not playing, a lone resume button when
    ''' paused, and the full play set otherwise. Undo and Redo are disabled after ShowPlayButtons
    ''' has enabled them, so that order must be kept.
    ''' </summary>
    Private Sub UpdateButtonsStatus()

        If Not SqIsPlaying Then
            ShowMainButtons()
            HidePlayButtons()
            btnShuffle.Focus()
        Else
            HideMainButtons()
            If SqIsPaused Then
                DisablePlayButtons()
                ShowResumePlayButton()
            Else
                HideResumePlayButton()
                ShowPlayButtons()
                If uMovesMax = 0 Then
                    btnUndo.Enabled = False
                End If
                If rMovesMax = 0 Then
                    btnRedo.Enabled = False
                End If
            End If
            btnPause.Focus()
        End If

    End Sub

    Private Sub ShowShuffleButton()
        btnShuffle.Visible = True
        btnShuffle.Enabled = True
        btnShuffle.Focus()
    End Sub

    Private Sub HideShuffleButton()
        btnShuffle.Visible = False
        btnShuffle.Enabled = False
    End Sub

    ''' <summary>
    ''' Leaves the button visible but unclickable, unlike HideShuffleButton.
    ''' </summary>
    Private Sub DisableShuffleButton()
        btnShuffle.Visible = True
        btnShuffle.Enabled = False
    End Sub

    ''' <summary>
    ''' Besides changing the button, this sets SqIsPaused to True, so showing the resume button also
    ''' changes the pause state.
    ''' </summary>
    Private Sub ShowResumePlayButton()
        SqIsPaused = True
        btnPause.Text = "Play"
        btnPause.Visible = True
        btnPause.Enabled = True
        btnPause.Focus()
    End Sub

    ''' <summary>
    ''' Clears SqIsPaused as a side effect, mirroring ShowResumePlayButton.
    ''' </summary>
    Private Sub HideResumePlayButton()
        SqIsPaused = False
        btnPause.Text = "Preview"
        btnPause.Visible = False
        btnPause.Enabled = False
    End Sub

    Private Sub HidePlayButtons()
        btnUndo.Visible = False
        btnRedo.Visible = False
        btnPause.Visible = False
        btnSolve.Visible = False
        btnSave.Visible = False
        btnClose.Visible = False
        btnUndo.Enabled = False
        btnRedo.Enabled = False
        btnPause.Enabled = False
        btnSolve.Enabled = False
        btnSave.Enabled = False
        btnClose.Enabled = False
        lblWindowMode.Visible = False
        lblWindowMode.Enabled = False
    End Sub

    ''' <summary>
    ''' Also restores btnOptions, which DisablePlayButtons and DisableAllButtons disable.
    ''' </summary>
    Private Sub ShowPlayButtons()
        btnUndo.Visible = True
        btnRedo.Visible = True
        btnPause.Visible = True
        btnSolve.Visible = True
        btnSave.Visible = True
        btnClose.Visible = True
        btnUndo.Enabled = True
        btnRedo.Enabled = True
        btnPause.Enabled = True
        btnSolve.Enabled = True
        btnSave.Enabled = True
        btnClose.Enabled = True
        btnOptions.Visible = True
        btnOptions.Enabled = True
        lblWindowMode.Visible = True
        lblWindowMode.Enabled = True
    End Sub

    Private Sub DisablePlayButtons()
        btnUndo.Enabled = False
        btnRedo.Enabled = False
        btnPause.Enabled = False
        btnSolve.Enabled = False
        btnSave.Enabled = False
        btnClose.Enabled = False
        btnOptions.Enabled = False
        lblWindowMode.Enabled = False
    End Sub

    ''' <summary>
    ''' Of all the buttons touched here, only btnExit is left enabled, for example during a shuffle.
    ''' </summary>
    Private Sub DisableAllButtons()
        DisablePlayButtons()
        btnNewGame.Enabled = False
        btnShuffle.Enabled = False
        btnLoad.Enabled = False
        btnSave.Enabled = False
        btnOptions.Enabled = False
        btnBestTime.Enabled = False
        btnHelp.Enabled = False
        btnExit.Enabled = True
    End Sub

    ''' <summary>
    ''' btnOptions stays visible and enabled while a game is running; every other main button is
    ''' hidden and disabled.
    ''' </summary>
    Private Sub HideMainButtons()
        btnNewGame.Enabled = False
        btnShuffle.Enabled = False
        btnLoad.Enabled = False
        btnOptions.Enabled = True
        btnBestTime.Enabled = False
        btnHelp.Enabled = False
        btnExit.Enabled = False
        btnNewGame.Visible = False
        btnShuffle.Visible = False
        btnLoad.Visible = False
        btnOptions.Visible = True
        btnBestTime.Visible = False
        btnHelp.Visible = False
        btnExit.Visible = False
    End Sub

    Private Sub ShowMainButtons()
        btnNewGame.Enabled = True
        btnShuffle.Enabled = True
        btnLoad.Enabled = True
        btnOptions.Enabled = True
        btnBestTime.Enabled = True
        btnHelp.Enabled = True
        btnExit.Enabled = True
        btnNewGame.Visible = True
        btnShuffle.Visible = True
        btnLoad.Visible = True
        btnOptions.Visible = True
        btnBestTime.Visible = True
        btnHelp.Visible = True
        btnExit.Visible = True
    End Sub

    ''' <summary>
    ''' Refreshes the side display: shape label, image name, a preview thumbnail at 80% of the panel
    ''' width with a 3:2 or 2:3 ratio plus a 4-pixel border, and the status labels stacked beneath
    ''' it.
    ''' </summary>
    Private Sub UpdateDisplayStatus()
        Dim nh As Integer
        lblShape.Text = Shape
        Dim fi As New System.IO.FileInfo(strImagePathFilename)
        ' Drops the extension and its dot. For example, "Lake.jpeg" gives "Lake".
        ImageName = IO.Path.GetFileNameWithoutExtension(fi.Name)
        lblImageName.Text = ImageName

        If ImageIsLandscape Then
            ' With pnlDisplay.Width 200, the width is 0.8*200+4 = 164 and the height is 160*2/3+4
            ' ≈ 110.67, stored as 111. The left edge is (200-164-2)/2 = 17.
            PnlPicImage.Width = 0.8 * pnlDisplay.Width + 4
            PnlPicImage.Height = (PnlPicImage.Width - 4) * 2 / 3 + 4

            PnlPicImage.Location = New Point((pnlDisplay.Width - PnlPicImage.Width - 2) / 2, _
                                             PnlPicImage.Location.Y)
        Else
            ' Portrait swaps the roles: the height takes the 80% size and the width takes the 2/3
            ' ratio. With a width of 200, this gives 164 high by 111 wide.
            PnlPicImage.Height = 0.8 * pnlDisplay.Width + 4
            PnlPicImage.Width = (PnlPicImage.Height - 4) * 2 / 3 + 4

            PnlPicImage.Location = New Point((pnlDisplay.Width - PnlPicImage.Width - 2) / 2, _
                                             PnlPicImage.Location.Y)
        End If

        picImage.Image = imgOpen.GetThumbnailImage(PnlPicImage.Width, PnlPicImage.Height, Nothing, Nothing)

        PnlPicImage.BackColor = BCBorder

        lblImageName.Location = New Point(lblImageName.Location.X, _
                                          PnlPicImage.Location.Y + PnlPicImage.Height + 6)

        ' Vertical gap between status labels, scaled to the panel height. A height of 570 gives 9
        ' pixels.
        nh = 0.015789473684210527 * pnlDisplay.Height

        ' Each status label is right-aligned to pnlDisplay's right edge and placed below the one
        ' above it.
        lblMoves.Location = New Point(pnlDisplay.Width - lblMoves.Width, _
                                      lblImageName.Location.Y + lblImageName.Height)

        lblCompletion.Location = New Point(pnlDisplay.Width - lblCompletion.Width, _
                                            nh + lblMoves.Location.Y + lblMoves.Height)

        lblTimeSpan.Location = New Point(pnlDisplay.Width - lblTimeSpan.Width, _
                                          nh + lblCompletion.Location.Y + lblCompletion.Height)

        ' The status labels stay hidden until ShowGameStatus is called.
        HideGameStatus()
        Me.Refresh()
    End Sub

    Private Sub HideGameStatus()
        lblMoves.Hide()
        lblCompletion.Hide()
        lblTimeSpan.Hide()
    End Sub

    Private Sub ShowGameStatus()
        lblMoves.Show()
        lblCompletion.Show()
        lblTimeSpan.Show()
        lblRemarks.Show()
    End Sub

    ''' <summary>
    ''' nMoves is the current point in the history, pMoves is the length of the last recorded
    ''' history, uMovesMax is how many moves can be undone and rMovesMax how many can be redone.
    ''' Example: after 5 recorded moves, n=p=u=5 and r=0. Two undos give n=3 and r=2, and a redo
    ''' gives n=4 and r=1. A new move then writes gMove(5) and sets p=5 and r=0, dropping the redo
    ''' tail.
    ''' </summary>
    Private Sub UpdateMoves()

        'The MoveNo is decreased by 1 
        'The Move is not stored
        If UndoIsClicked Then
            ' Clearing the flag here limits each undo click to a single step back.
            UndoIsClicked = False
            nMoves = nMoves - 1
            uMovesMax = nMoves
            rMovesMax = pMoves - uMovesMax
        ElseIf RedoIsClicked Then
            'The MoveNo is increased by 1 
            'The Move is not stored
            RedoIsClicked = False
            nMoves = nMoves + 1
            uMovesMax = nMoves
            rMovesMax = pMoves - uMovesMax
        Else
            'We assign maximum possible number of MovesDone for future redoables
            'The Move is saved here in the gmove structure
            'The extra data is necessary for the saving/loading game
            nMoves = nMoves + 1
            ' Only new moves are written to gMove. Undo and redo just move nMoves along entries
            ' that already exist.
            gMove(nMoves).Num = nMoves
            gMove(nMoves).PosNo = PosClicked
            gMove(nMoves).IsCW = RotationIsCW
            pMoves = nMoves
            uMovesMax = nMoves
            rMovesMax = 0
        End If

        ' When no moves remain, the label is blank instead of showing "0 Moves". The "n0" format
        ' adds group separators, for example "1,234 Moves".
        If nMoves > 0 Then
            lblMoves.Text = nMoves.ToString("n0") + " Moves"
        Else
            lblMoves.Text = ""

        End If

    End Sub

    ''' <summary>
    ''' A position counts as complete when it holds its own piece (pos(i).No = pos(i).PcNo) and that
    ''' piece's Deg is 0. There are always 54 positions, so 27 correct positions give 50%. Completed
    ''' runs only at exactly 100, which means all 54 are correct.
    ''' </summary>
    Private Sub UpdateCompletion()
        Dim i As Integer
        Dim npco As Integer ' is the number of pieces in Its Correct Orientation

        'Calculate Percent Completion
        npco = 0
        For i = 1 To 54
            If pos(i).No = pos(i).PcNo And pc(pos(i).PcNo).Deg = 0 Then
                npco = npco + 1
            End If
        Next

        pCompletion = (npco / 54) * 100
        lblCompletion.Text = pCompletion.ToString("n0") + " % Complete"

        'Is it completed?
        If pCompletion = 100 Then Completed()

        'Apply CompletionLimit for Freeware version
        If Not ShufflingIsActive And _
            ReleaseIsFreeware And _
            pCompletion > CompletionLimit And _
            (Shape = Sq54Pc16 Or Shape = Sq54Pc25) Then
            ' Reached only outside a shuffle, in a freeware release, above CompletionLimit, for
            ' Shape Sq54Pc16 or Sq54Pc25. Window mode 1 is left alone; any other mode calls
            ' SwitchToNextWindowMode before the modal message is shown.
            If intWindowMode <> 1 Then
                SwitchToNextWindowMode() 'Cancels Full Screen Mode if it was
                ' activated
            End If
            Dim f As New frmMsgBox
            f.MsgBox(strRemarks, _
               "Thank you for playing this level. The " & Shape & _
               " will now close as you have reached more than " & _
               CompletionLimit.ToString() & _
               "% completion." & vbCrLf & _
               "Please visit http://www.rotatinggame.example for download of latest updates.")
            f.Dispose()
            ' Ends the game: play stops, the preview replaces the pieces, and the new-game flow
            ' starts.
            SqIsPlaying = False
            ShowPreviewHidePieces()
            NewGameSelected()
        End If

    End Sub

    Private Sub ShowPreviewHidePieces()
        pcPreview.Show()
        pnlImage.Hide()
        Me.Refresh()
    End Sub

    Private Sub ShowPiecesHidePreview()
        pnlImage.Show()
        pcPreview.Hide()
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Saves the chosen style in PcBorderStyle and applies it to pieces 1 to nCells. Any string
    ''' other than "None", "Line" or "Frame" changes nothing.
    ''' </summary>
    Private Sub SetPieceBorder(ByVal BStyle As String)
        Dim i As Integer

        If BStyle = "None" Then

            PcBorderStyle = "None"

            For i = 1 To nCells
                pc(i).Obj.BorderStyle = BorderStyle.None
            Next

        ElseIf BStyle = "Line" Then

            PcBorderStyle = "Line"

            For i = 1 To nCells
                pc(i).Obj.BorderStyle = BorderStyle.FixedSingle
            Next

        ElseIf BStyle = "Frame" Then

            PcBorderStyle = "Frame"

            For i = 1 To nCells
                pc(i).Obj.BorderStyle = BorderStyle.Fixed3D
            Next

        End If

    End Sub

    Private Sub UpdateColorSettings()
        ' Only the gameboard color is converted to a named color; the other colors are applied as
        ' they are.
        If Not BCGameboard.IsKnownColor Then
            BCGameboard = KnownColorName(BCGameboard)
        End If

        pnlImage.BackColor = BCpnlImage
        pcMN.BackColor = BCMover
        pcME.BackColor = BCMover
        pcMS.BackColor = BCMover
        pcMW.BackColor = BCMover

        pnlBorder.BackColor = BCBorder
        pnlDisplay.BackColor = BCDisplay
        pnlButtons.BackColor = BCDisplay
        pnlGBSqr.BackColor = BCGameboard
        Me.BackColor = BCForm

    End Sub

    'choose a color to the nearest known color 
    Public Function KnownColorName(ByVal someColor As Color) As Color
        ' The match is exact, not nearest: an opaque ARGB value must equal one of 19 named colors.
        ' For example, (255,254,0,0) comes back unchanged. Colors built from ARGB report
        ' IsKnownColor as False even when they equal a named color, and returning Color.Red and
        ' similar values makes IsKnownColor True.
        KnownColorName = someColor
        'Handles most common Named Colors
        If someColor.A = 255 And _
          someColor.R = 0 And _
          someColor.G = 0 And _
          someColor.B = 0 Then
            KnownColorName = Color.Black
        ElseIf someColor.A = 255 And _
               someColor.R = 192 And _
               someColor.G = 192 And _
               someColor.B = 192 Then
            KnownColorName = Color.Silver
        ElseIf someColor.A = 255 And _
               someColor.R = 184 And _
               someColor.G = 134 And _
               someColor.B = 11 Then
            KnownColorName = Color.DarkGoldenrod
        ElseIf someColor.A = 255 And _
               someColor.R = 47 And _
               someColor.G = 79 And _
               someColor.B = 79 Then
            KnownColorName = Color.DarkSlateGray
        ElseIf someColor.A = 255 And _
               someColor.R = 245 And _
               someColor.G = 222 And _
               someColor.B = 179 Then
            KnownColorName = Color.Wheat
        ElseIf someColor.A = 255 And _
             someColor.R = 128 And _
             someColor.G = 0 And _
             someColor.B = 0 Then
            KnownColorName = Color.Maroon
        ElseIf someColor.A = 255 And _
               someColor.R = 0 And _
               someColor.G = 0 And _
               someColor.B = 128 Then
            KnownColorName = Color.Navy
        ElseIf someColor.A = 255 And _
               someColor.R = 106 And _
               someColor.G = 90 And _
               someColor.B = 205 Then
            KnownColorName = Color.SlateBlue
        ElseIf someColor.A = 255 And _
               someColor.R = 128 And _
               someColor.G = 0 And _
               someColor.B = 128 Then
            KnownColorName = Color.Purple
        ElseIf someColor.A = 255 And _
                someColor.R = 255 And _
               someColor.G = 255 And _
               someColor.B = 255 Then
            KnownColorName = Color.White
        ElseIf someColor.A = 255 And _
                  someColor.R = 128 And _
                  someColor.G = 128 And _
                  someColor.B = 128 Then
            KnownColorName = Color.Gray
        ElseIf someColor.A = 255 And _
                  someColor.R = 255 And _
                  someColor.G = 0 And _
                  someColor.B = 0 Then
            KnownColorName = Color.Red
        ElseIf someColor.A = 255 And _
                        someColor.R = 255 And _
                        someColor.G = 255 And _
                        someColor.B = 0 Then
            KnownColorName = Color.Yellow
        ElseIf someColor.A = 255 And _
                            someColor.R = 128 And _
                            someColor.G = 128 And _
                            someColor.B = 0 Then
            KnownColorName = Color.Olive
        ElseIf someColor.A = 255 And _
                               someColor.R = 0 And _
                               someColor.G = 255 And _
                               someColor.B = 0 Then
            KnownColorName = Color.Lime
        ElseIf someColor.A = 255 And _
                              someColor.R = 0 And _
                              someColor.G = 128 And _
                              someColor.B = 0 Then
            KnownColorName = Color.Green
        ElseIf someColor.A = 255 And _
                                someColor.R = 0 And _
                                someColor.G = 255 And _
                                someColor.B = 255 Then
            KnownColorName = Color.Aqua
        ElseIf someColor.A = 255 And _
                               someColor.R = 0 And _
                               someColor.G = 0 And _
                               someColor.B = 255 Then
            KnownColorName = Color.Blue
        ElseIf someColor.A = 255 And _
                               someColor.R = 255 And _
                               someColor.G = 0 And _
                               someColor.B = 255 Then
            KnownColorName = Color.Magenta
            'End of Most Common Named Colors
        Else
            ' if unable to find a known color, return unknown color! :=)
            Return (someColor)
        End If

    End Function

    ''' <summary>
    ''' Elapsed time is the span saved earlier (tTimeSpanStart) plus the time since tTimeStart. The
    ''' label shows days.hours:minutes:seconds without padding, for example "0.1:5:7".
    ''' </summary>
    Private Sub TimerSq_Tick(ByVal sender As System.Object, _
                           ByVal e As System.EventArgs) Handles TimerSq.Tick

        tTimeSpan = tTimeSpanStart + _
            Now.Subtract(tTimeStart)

        ' If elapsed time ever goes backwards, for example because the system clock was set back,
        ' the clock is flagged as adjusted, the end time is recorded and the timer stops for good.
        Select Case tTimeSpan.TotalMilliseconds >= tTimeSpanPrev.TotalMilliseconds And Not ClockIsAdjusted
            Case True
                lblTimeSpan.Text = tTimeSpan.Days.ToString() + _
                                "." + _
                                tTimeSpan.Hours.ToString() + _
                                ":" + _
                                tTimeSpan.Minutes.ToString() + _
                                ":" + _
                                tTimeSpan.Seconds.ToString()
                tTimeSpanPrev = tTimeSpan
            Case Else
                ClockIsAdjusted = True
                lblTimeSpan.Text = "Adjusted Clock"
                tTimeEnd = Now
                TimerSq.Stop()
                ' TimeSpan is a value type, so Nothing resets it to zero rather than to a null
                ' reference.
                tTimeSpan = Nothing
        End Select

    End Sub

    Private Sub ShowMover()
        pcMN.Show()
        pcMS.Show()
        pcME.Show()
        pcMW.Show()

    End Sub

    Private Sub HideMover()
        pcMN.Hide()
        pcMS.Hide()
        pcME.Hide()
        pcMW.Hide()

    End Sub

    ''' <summary>
    ''' k is a piece number. The piece's current position is looked up inside the size-specific
    ''' routine. Any Shape outside the four cases leaves the mover where it is.
    ''' </summary>
    Private Sub PositionMover(ByVal k As Integer)

        Select Case Shape
            Case Sq54Pc4
                PositionMover4Pc(k)
            Case Sq54Pc9
                PositionMover9Pc(k)
            Case Sq54Pc16
                PositionMover16Pc(k)
            Case Sq54Pc25
                PositionMover25Pc(k)
        End Select

    End Sub

    ''' <summary>
    ''' Finds the row and column from the pixel position (Y/nCellDim+1) and puts the 2x2 outline's
    ''' top-left corner one cell up and one cell left. The first row and first column clamp to 0.
    ''' With nCellDim 50 and a piece at X=150, Y=0: column 4 gives cx 100, and row 1 gives cy 0.
    ''' </summary>
    Private Sub PositionMover4Pc(ByVal j As Integer)

        Dim cy As Integer
        Dim cx As Integer
        Dim ry As Double
        Dim rx As Double
        Dim jp As Integer

        'Set Mover's N Side Position
        jp = pc(j).Pos
        ' ry is compared with whole numbers, so coordinates are expected to be exact multiples of
        ' nCellDim.
        ry = pos(jp).Y / nCellDim + 1
        If ry = 1 Then
            cy = -0
        Else
            cy = pos(jp).Y - nCellDim
        End If

        rx = pos(jp).X / nCellDim + 1
        If rx = 1 Then
            cx = -0
        Else
            cx = pos(jp).X - nCellDim
        End If

        pcMN.Location = New Point(cx, cy)
        pcMS.Location = New Point(cx, cy + moverH - moverT)
        ' The east and west bars have the same size, so their positions here can be swapped
        ' without any visible change.
        pcME.Location = New Point(cx, cy)
        pcMW.Location = New Point(cx + moverW - moverT, cy)

    End Sub

    ''' <summary>
    ''' Centers the 3x3 outline on the piece, clamped to the board. Rows 1 and 2 give a top of 0. On
    ''' the last row the block ends at that row: with nRows 6 and nCellDim 50, Y=250 gives cy 150,
    ''' covering rows 4 to 6.
    ''' </summary>
    Private Sub PositionMover9Pc(ByVal j As Integer)

        Dim cy As Integer
        Dim cx As Integer
        Dim ry As Double
        Dim rx As Double
        Dim jp As Integer

        'Set Mover's N Side Position
        jp = pc(j).Pos
        ry = pos(jp).Y / nCellDim + 1
        If ry = 1 Then
            cy = -0
        ElseIf ry = 2 Then
            cy = -0
        ElseIf ry = nRows Then
            cy = pos(jp).Y - nCellDim * 2
        Else
            cy = pos(jp).Y - nCellDim
        End If

        rx = pos(jp).X / nCellDim + 1
        If rx = 1 Then
            cx = -0
        ElseIf rx = 2 Then
            cx = -0
        ElseIf rx = nCols Then
            cx = pos(jp).X - nCellDim * 2
        Else
            cx = pos(jp).X - nCellDim
        End If

        pcMN.Location = New Point(cx, cy)
        pcMS.Location = New Point(cx, cy + moverH - moverT)
        pcMW.Location = New Point(cx, cy)
        pcME.Location = New Point(cx + moverW - moverT, cy)

    End Sub

    ''' <summary>
    ''' The 4x4 outline normally puts the piece in its third row and column (offset 2 cells). Rows 1
    ''' and 2 clamp to 0. On the last row the offset is 3 cells: with nRows 6 and nCellDim 50, rows
    ''' 5 and 6 both give cy 100, covering rows 3 to 6.
    ''' </summary>
    Private Sub PositionMover16Pc(ByVal j As Integer)

        Dim cy As Integer
        Dim cx As Integer
        Dim ry As Double
        Dim rx As Double
        Dim kp As Integer

        'Set Mover's N Side Position
        kp = pc(j).Pos
        ry = pos(kp).Y / nCellDim + 1
        If ry = 1 Then
            cy = -0
        ElseIf ry = 2 Then
            cy = -0
        ElseIf ry = nRows Then
            cy = pos(kp).Y - nCellDim * 3
        Else
            cy = pos(kp).Y - nCellDim * 2
        End If

        rx = pos(kp).X / nCellDim + 1
        If rx = 1 Then
            cx = -0
        ElseIf rx = 2 Then
            cx = -0
        ElseIf rx = nCols Then
            cx = pos(kp).X - nCellDim * 3
        Else
            cx = pos(kp).X - nCellDim * 2
        End If

        pcMN.Location = New Point(cx, cy)
        pcMS.Location = New Point(cx, cy + moverH - moverT)
        pcME.Location = New Point(cx, cy)
        pcMW.Location = New Point(cx + moverW - moverT, cy)

    End Sub

    ''' <summary>
    ''' The 5x5 outline normally puts the piece in its fourth row and column (offset 3 cells). Rows
    ''' 1 to 3 clamp to 0. On the last row the offset is 4: with nRows 6 and nCellDim 50, rows 5 and
    ''' 6 both give cy 50, covering rows 2 to 6.
    ''' </summary>
    Private Sub PositionMover25Pc(ByVal j As Integer)

        Dim cy As Integer
        Dim cx As Integer
        Dim ry As Double
        Dim rx As Double
        Dim kp As Integer

        'Set Mover's N Side Position
        kp = pc(j).Pos
        ry = pos(kp).Y / nCellDim + 1
        If ry = 1 Then
            cy = -0
        ElseIf ry = 2 Then
            cy = -0
        ElseIf ry = 3 Then
            cy = -0
        ElseIf ry = nRows Then
            cy = pos(kp).Y - nCellDim * 4
        Else
            cy = pos(kp).Y - nCellDim * 3
        End If

        rx = pos(kp).X / nCellDim + 1
        If rx = 1 Then
            cx = -0
        ElseIf rx = 2 Then
            cx = -0
        ElseIf rx = 3 Then
            cx = -0
        ElseIf rx = nCols Then
            cx = pos(kp).X - nCellDim * 4
        Else
            cx = pos(kp).X - nCellDim * 3
        End If

        pcMN.Location = New Point(cx, cy)
        pcMS.Location = New Point(cx, cy + moverH - moverT)
        pcME.Location = New Point(cx, cy)
        pcMW.Location = New Point(cx + moverW - moverT, cy)

    End Sub

    ''' <summary>
    ''' Each piece handler passes its own piece number. Because PositionMover looks up where that
    ''' piece is now, the outline follows the pointer even after pieces have been moved around.
    ''' </summary>
    Private Sub pc1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc1.MouseMove
        PositionMover(1)
    End Sub

    Private Sub pc2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc2.MouseMove
        PositionMover(2)
    End Sub

    Private Sub pc3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc3.MouseMove

        PositionMover(3)

    End Sub

    Private Sub pc4_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc4.MouseMove

        PositionMover(4)

    End Sub

    Private Sub pc5_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc5.MouseMove

        PositionMover(5)

    End Sub

    Private Sub pc6_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc6.MouseMove

        PositionMover(6)

    End Sub

    Private Sub pc7_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc7.MouseMove

        PositionMover(7)

    End Sub

    Private Sub pc8_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc8.MouseMove

        PositionMover(8)

    End Sub

    Private Sub pc9_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc9.MouseMove

        PositionMover(9)

    End Sub

    Private Sub pc10_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc10.MouseMove

        PositionMover(10)

    End Sub

    Private Sub pc11_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc11.MouseMove

        PositionMover(11)

    End Sub

    Private Sub pc12_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc12.MouseMove

        PositionMover(12)

    End Sub

    Private Sub pc13_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc13.MouseMove

        PositionMover(13)

    End Sub

    Private Sub pc14_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc14.MouseMove

        PositionMover(14)

    End Sub

    Private Sub pc15_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc15.MouseMove

        PositionMover(15)

    End Sub

    Private Sub pc16_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc16.MouseMove

        PositionMover(16)

    End Sub

    Private Sub pc17_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc17.MouseMove

        PositionMover(17)

    End Sub

    Private Sub pc18_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc18.MouseMove

        PositionMover(18)

    End Sub

    Private Sub pc19_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc19.MouseMove

        PositionMover(19)

    End Sub

    Private Sub pc20_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc20.MouseMove

        PositionMover(20)

    End Sub

    Private Sub pc21_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc21.MouseMove

        PositionMover(21)

    End Sub

    Private Sub pc22_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc22.MouseMove

        PositionMover(22)

    End Sub

    Private Sub pc23_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc23.MouseMove

        PositionMover(23)

    End Sub

    Private Sub pc24_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc24.MouseMove

        PositionMover(24)

    End Sub

    Private Sub pc25_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc25.MouseMove

        PositionMover(25)

    End Sub

    Private Sub pc26_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc26.MouseMove

        PositionMover(26)

    End Sub

    Private Sub pc27_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc27.MouseMove

        PositionMover(27)

    End Sub

    Private Sub pc28_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc28.MouseMove

        PositionMover(28)

    End Sub

    Private Sub pc29_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc29.MouseMove

        PositionMover(29)

    End Sub

    Private Sub pc30_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc30.MouseMove

        PositionMover(30)

    End Sub

    Private Sub pc31_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc31.MouseMove

        PositionMover(31)

    End Sub

    Private Sub pc32_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc32.MouseMove

        PositionMover(32)

    End Sub

    Private Sub pc33_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc33.MouseMove

        PositionMover(33)

    End Sub

    Private Sub pc34_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc34.MouseMove

        PositionMover(34)

    End Sub

    Private Sub pc35_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc35.MouseMove
        ' Same pattern for piece 35. A new piece control needs its own handler passing its number.
        PositionMover(35)
    End Sub

End Class
