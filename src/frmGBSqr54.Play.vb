' Runs play on the square puzzle form: a mouse-up on any of the 54 piece controls stores that
' piece's current position in PosClicked and a direction taken from the mouse button in
' RotationIsCW, then calls RotatePieces. SelectNewGame takes the shape and picture from a dialog,
' and StartGame builds the board, then either shuffles it or replays the shuffle kept in sMove,
' and starts the clock. Moves are kept in gMove, with nMoves as the current count and uMovesMax
' and rMovesMax bounding undo and redo. Solving is driven by TimerSolve: each tick undoes one
' step, first the player's moves and then the shuffle copied from sMove, until both are undone and
' the result is reported.
Partial Public Class frmGBSqr54
    Inherits System.Windows.Forms.Form

    '///////////////////////////////////////////////////////////////////////////////////////////////
    '               Constants

    '               Variables

    Public Function SetRotation(ByVal e As MouseButtons) As Object
        ' Left gives False and right gives True; any other button leaves the Select without a
        ' Return, so the function yields Nothing.
        Select Case e
            Case MouseButtons.Left
                Return False
            Case MouseButtons.Right
                Return True
        End Select
    End Function

    ''' <summary>
    ''' pc(1).Pos is read when the click happens, so the move acts on the position piece 1 holds at
    ''' that moment rather than on a fixed cell.
    ''' </summary>
    Private Sub pc1_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc1.MouseUp
        ' RotatePieces takes its input from the PosClicked and RotationIsCW fields rather than
        ' from arguments, so both must be set before the call, as StartGame also does when it
        ' replays a shuffle.
        PosClicked = pc(1).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    ''' <summary>
    ''' Same as pc1_MouseUp for piece 2; the handlers through pc54 differ only in the control and
    ''' the index into pc.
    ''' </summary>
    Private Sub pc2_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc2.MouseUp
        PosClicked = pc(2).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc3_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc3.MouseUp
        PosClicked = pc(3).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc4_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc4.MouseUp
        PosClicked = pc(4).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc5_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc5.MouseUp
        PosClicked = pc(5).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc6_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc6.MouseUp
        PosClicked = pc(6).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc7_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc7.MouseUp
        PosClicked = pc(7).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc8_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc8.MouseUp
        PosClicked = pc(8).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc9_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc9.MouseUp
        PosClicked = pc(9).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc10_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc10.MouseUp
        PosClicked = pc(10).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc11_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc11.MouseUp
        PosClicked = pc(11).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc12_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc12.MouseUp
        PosClicked = pc(12).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc13_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc13.MouseUp
        PosClicked = pc(13).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc14_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc14.MouseUp
        PosClicked = pc(14).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc15_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc15.MouseUp
        PosClicked = pc(15).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc16_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc16.MouseUp
        PosClicked = pc(16).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc17_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc17.MouseUp
        PosClicked = pc(17).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc18_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc18.MouseUp
        PosClicked = pc(18).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc19_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc19.MouseUp
        PosClicked = pc(19).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc20_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc20.MouseUp
        PosClicked = pc(20).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc21_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc21.MouseUp
        PosClicked = pc(21).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc22_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc22.MouseUp
        PosClicked = pc(22).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc23_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc23.MouseUp
        PosClicked = pc(23).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc24_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc24.MouseUp
        PosClicked = pc(24).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc25_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc25.MouseUp
        PosClicked = pc(25).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc26_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc26.MouseUp
        PosClicked = pc(26).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc27_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc27.MouseUp
        PosClicked = pc(27).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc28_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc28.MouseUp
        PosClicked = pc(28).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc29_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc29.MouseUp
        PosClicked = pc(29).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc30_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc30.MouseUp
        PosClicked = pc(30).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc31_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc31.MouseUp
        PosClicked = pc(31).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc32_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc32.MouseUp
        PosClicked = pc(32).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc33_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc33.MouseUp
        PosClicked = pc(33).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc34_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc34.MouseUp
        PosClicked = pc(34).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc35_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc35.MouseUp
        PosClicked = pc(35).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc36_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc36.MouseUp
        PosClicked = pc(36).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc37_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc37.MouseUp
        PosClicked = pc(37).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc38_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc38.MouseUp
        PosClicked = pc(38).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc39_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc39.MouseUp
        PosClicked = pc(39).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc40_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc40.MouseUp
        PosClicked = pc(40).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc41_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc41.MouseUp
        PosClicked = pc(41).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc42_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc42.MouseUp
        PosClicked = pc(42).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc43_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc43.MouseUp
        PosClicked = pc(43).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc44_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc44.MouseUp
        PosClicked = pc(44).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc45_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc45.MouseUp
        PosClicked = pc(45).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc46_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc46.MouseUp
        PosClicked = pc(46).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc47_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc47.MouseUp
        PosClicked = pc(47).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc48_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc48.MouseUp
        PosClicked = pc(48).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc49_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc49.MouseUp
        PosClicked = pc(49).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc50_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc50.MouseUp
        PosClicked = pc(50).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc51_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc51.MouseUp
        PosClicked = pc(51).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc52_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc52.MouseUp
        PosClicked = pc(52).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub pc53_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc53.MouseUp
        PosClicked = pc(53).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    ''' <summary>
    ''' Last of the 54 piece handlers; a piece control added beyond this one needs its own handler
    ''' of the same form.
    ''' </summary>
    Private Sub pc54_MouseUp(ByVal sender As  Object , ByVal e As  System.Windows.Forms.MouseEventArgs ) Handles pc54.MouseUp
        PosClicked = pc(54).Pos
        RotationIsCW = SetRotation(e.Button)
        RotatePieces()
    End Sub

    Private Sub btnNewGame_Click(ByVal sender As  System.Object , ByVal e As  System.EventArgs ) Handles btnNewGame.Click
        ' A running game is dropped only after the player confirms; if they decline, nothing
        ' changes. With no game running, the dialog opens at once.
        If SqIsPlaying Then
            If Ask.AskBox("New Square Game", "Cancel existing game and select a new square game?", "", "" ) = True Then
                Refresh()
                ' Clearing SqIsPlaying before the preview is shown means piece clicks stop moving
                ' anything from here on.
                SqIsPlaying = False
                ShowPreviewHidePieces()
                Cursor = Cursors.WaitCursor
                SelectNewGame()
                Cursor = Cursors.Default
            End If
        Else
            Cursor = Cursors.WaitCursor
            SelectNewGame()
            Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Loads frmNewGame with the current shape as Level 1 to 4, along with the picture,
    ''' orientation, images folder and grid sizes, and reads the choices back only if the dialog
    ''' returns OK. The dialog is disposed and NewGameSelected runs whether it was accepted or
    ''' cancelled.
    ''' </summary>
    Private Sub SelectNewGame()
        Dim frmNew As New frmNewGame
        ' If Shape matches none of the four constants, Level keeps whatever value the dialog
        ' starts with.
        Select Case Shape
            Case Sq54Pc4
                frmNew.Level = 1
            Case Sq54Pc9
                frmNew.Level = 2
            Case Sq54Pc16
                frmNew.Level = 3
            Case Sq54Pc25
                frmNew.Level = 4
        End Select
        frmNew.strImageFullname = strImagePathFilename
        frmNew.strImageName = ImageName
        frmNew.imgOpen = imgOpen
        frmNew.ImageIsLandscape = ImageIsLandscape
        frmNew.ImagesPath = strSquareImagesPath
        frmNew.rbtSq54Pc4.Text = "Simple Square (4 pieces per move)"
        frmNew.rbtSq54Pc9.Text = "Standard Square (9 pieces per move)"
        frmNew.rbtSq54Pc16.Text = "Extreme Square (16 pieces per move)"
        frmNew.rbtSq54Pc25.Text = "Genius Square (25 pieces per move)"
        frmNew.nLong = nLong
        frmNew.nShort = nShort
        frmNew.nCells = nCells
        frmNew.ReleaseIsFreeware = ReleaseIsFreeware

        ' On Cancel, Shape, orientation and picture all keep their current values.
        If frmNew.ShowDialog = DialogResult.OK Then
            Refresh()
            ' If no shape button is checked, Shape stays as it was.
            If frmNew.rbtSq54Pc4.Checked Then
                Shape = Sq54Pc4
            ElseIf frmNew.rbtSq54Pc9.Checked Then
                Shape = Sq54Pc9
            ElseIf frmNew.rbtSq54Pc16.Checked Then
                Shape = Sq54Pc16
            ElseIf frmNew.rbtSq54Pc25.Checked Then
                Shape = Sq54Pc25
            End If

            If frmNew.rbtPortrait.Checked Then
                ImageIsLandscape = False
            ElseIf frmNew.rbtLandscape.Checked Then
                ImageIsLandscape = True
            End If

            ' A new file is loaded only when the dialog returns a non-empty name that differs from
            ' the current one, so picking the same picture again skips the reload.
            If frmNew.strImageName.Length > 0 And frmNew.strImageName <> ImageName Then
                Dim strPath As String = frmNew.strImageFullname
                ' The fields change only after Image.FromFile succeeds; if the load throws, the
                ' exception is swallowed and the previous picture, path, name and orientation
                ' remain.
                Try
                    imgOpen = Image.FromFile(strPath)
                    strImagePathFilename = strPath
                    ImageName = frmNew.strImageName
                    ImageIsLandscape = frmNew.ImageIsLandscape
                Catch ex As Exception
                End Try
            End If
        End If
        frmNew.Dispose()
        ' Called on both OK and Cancel, so the form is reset to its between-games state either
        ' way.
        NewGameSelected()
    End Sub

    ''' <summary>
    ''' A freeware release past its years starts nothing.
    ''' </summary>
    Private Sub btnShuffle_Click(ByVal sender As  System.Object , ByVal e As  System.EventArgs ) Handles btnShuffle.Click
        If ReleaseIsExpired() Then Exit Sub
        Cursor = Cursors.WaitCursor
        ' True means shuffle now and start the clock from zero.
        StartGame(True)
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Cuts the current picture into the pieces of the current shape and starts the clock. A new
    ''' game is shuffled; a loaded game replays the shuffle that LoadGame left in sMove, and its
    ''' clock goes on from the tTimeSpanStart that LoadGame read.
    ''' </summary>
    Private Sub StartGame(ByVal IsNewGame As Boolean)
        ' UpdatePanelImageSizeAndLocation sets nCellDim, which AssignPieceVariables reads.
        UpdatePanelImageSizeAndLocation()
        ' The board is rebuilt from the current Shape and picture on every start, whether the game
        ' is new or loaded.
        UpdateRowsAndCols()
        AssignPieceVariables()
        AssignImageToPieces()
        DefineMoverNSides()
        InitializeMoverSquare()
        SetPieceBorder(PcBorderStyle)
        ShowPiecesHidePreview()
        ' RotatePieces ignores every move while no game is playing.
        SqIsPlaying = True
        ' SolveByUndoAllMoves exits at once while this is False, so a solve tick left over from an
        ' earlier game does nothing.
        SolveIsClicked = False
        If IsNewGame Then
            ' tTimeSpanStart is the time banked before this session; a new game banks none.
            ShufflePieces()
            tTimeSpanStart = TimeSpan.Zero
        Else
            ' The flag stays raised only during the replay; SolveByUndoAllMoves uses the same flag
            ' to mark its unshuffle phase.
            ShufflingIsActive = True
            ' sMove is 1-based; with sMoves at 0 the loop does not run and the board stays as
            ' built.
            For i As Integer = 1 To sMoves
                PosClicked = sMove(i).PosNo
                RotationIsCW = sMove(i).IsCW
                RotatePieces()
            Next i
            ShufflingIsActive = False
            HideProgressbar()
        End If

        ' The shuffle stays in sMove for the solve; the player's own moves, undo and redo start
        ' from zero.
        nMoves = 0
        pMoves = 0
        uMovesMax = 0
        rMovesMax = 0
        lblMoves.Text = ""

        ' Elapsed time is always tTimeSpanStart plus Now minus tTimeStart; for example, a loaded
        ' game with 00:05:00 banked and played for two more minutes shows 00:07:00.
        tTimeSpan = tTimeSpanStart
        tTimeSpanPrev = tTimeSpanStart
        ' While ClockIsAdjusted is False, the end of a solve works out and reports the time span.
        ClockIsAdjusted = False
        tTimeStart = Now
        TimerSq.Start()
        ShowGameStatus()
        UpdateButtonsStatus()
        ' The shuffle leaves the mover hidden; while playing it frames the block under the mouse.
        ShowMover()
    End Sub


    Private Sub btnUndo_Click(ByVal sender As  System.Object , ByVal e As  System.EventArgs ) Handles btnUndo.Click
        ' UndoMove does not change uMovesMax itself, so the check after it sees the count as
        ' updated by the calls inside UndoMove. Redo is enabled because the move just undone can
        ' now be replayed.
        If uMovesMax > 0 Then
            UndoMove()
            If uMovesMax = 0 Then btnUndo.Enabled = False
            btnRedo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Reverses the latest move, gMove(nMoves), by rotating the same block the other way. For
    ''' example, a move stored as PosNo 12 with IsCW True is undone by rotating at position 12 with
    ''' False. It needs nMoves of at least 1.
    ''' </summary>
    Private Sub UndoMove()
        UndoIsClicked = True
        ' pos maps a position to the piece now on it, and PositionMover is given that piece number
        ' so the mover frames the block being turned.
        PositionMover(pos(gMove(nMoves).PosNo).PcNo)

        ' If Shape matches none of the four constants, nothing rotates, but the repaint, counters
        ' and sound still run.
        Select Case Shape
            Case Sq54Pc4
                Rotate4Pcs(gMove(nMoves).PosNo, Not gMove(nMoves).IsCW)
            Case Sq54Pc9
                Rotate9Pcs(gMove(nMoves).PosNo, Not gMove(nMoves).IsCW)
            Case Sq54Pc16
                Rotate16Pcs(gMove(nMoves).PosNo, Not gMove(nMoves).IsCW)
            Case Sq54Pc25
                Rotate25Pcs(gMove(nMoves).PosNo, Not gMove(nMoves).IsCW)
        End Select
        Refresh()
        UpdateMoves()
        UpdateCompletion()
        Sound.Play()
    End Sub

    Private Sub btnRedo_Click(ByVal sender As  System.Object , ByVal e As  System.EventArgs ) Handles btnRedo.Click
        If rMovesMax > 0 Then
            RedoMove()
            btnUndo.Enabled = True
            If rMovesMax = 0 Then btnRedo.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Replays gMove(nMoves + 1), which is still stored after an undo, in its original direction.
    ''' The early exit lets it be called without the caller's own check.
    ''' </summary>
    Private Sub RedoMove()
        If rMovesMax = 0 Then Exit Sub
        RedoIsClicked = True
        ' The mover is placed on the piece now at the move's position, as in UndoMove.
        PositionMover(pos(gMove(nMoves + 1).PosNo).PcNo)

        Select Case Shape
            Case Sq54Pc4
                Rotate4Pcs(gMove(nMoves + 1).PosNo, gMove(nMoves + 1).IsCW)
            Case Sq54Pc9
                Rotate9Pcs(gMove(nMoves + 1).PosNo, gMove(nMoves + 1).IsCW)
            Case Sq54Pc16
                Rotate16Pcs(gMove(nMoves + 1).PosNo, gMove(nMoves + 1).IsCW)
            Case Sq54Pc25
                Rotate25Pcs(gMove(nMoves + 1).PosNo, gMove(nMoves + 1).IsCW)
        End Select
        Refresh()
        UpdateMoves()
        UpdateCompletion()
        Sound.Play()
    End Sub

    Private Sub btnPause_Click(ByVal sender As  System.Object , ByVal e As  System.EventArgs ) Handles btnPause.Click
        If Not SqIsPlaying Then Exit Sub
        PauseOrResumePlay()
    End Sub

    Private Sub PauseOrResumePlay()
        ' Pausing banks the time played into tTimeSpanStart and stops the timer; resuming restarts
        ' tTimeStart from now, so time spent paused is never counted. For example, 90 seconds
        ' played and then a pause gives tTimeSpanStart 00:01:30, however long the pause lasts.
        If SqIsPaused Then
            SqIsPaused = False
            ShowPiecesHidePreview()
            TimerSq.Start()
            tTimeStart = Now
        Else
            SqIsPaused = True
            ' The pieces are hidden while paused, so the board cannot be studied off the clock.
            ShowPreviewHidePieces()

            TimerSq.Stop()
            tTimeSpanStart = tTimeSpanStart.Add(Now.Subtract(tTimeStart))
        End If
        UpdateButtonsStatus()
    End Sub

    Private Sub btnSolve_Click(ByVal sender As  System.Object , ByVal e As  System.EventArgs ) Handles btnSolve.Click
        ' Works only during play. This handler makes its own frmAskBox and disposes it whether or
        ' not the player confirms.
        If SqIsPlaying Then
            Dim AskBox As New frmAskBox
            If AskBox.AskBox("Quit and Solve", "Quit playing and solve the puzzle?", "", "" ) = True Then
                Refresh()
                Refresh()
                SolvePuzzle()
            End If
            AskBox.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Stops play and the clock, then animates the solve through TimerSolve, which calls
    ''' SolveByUndoAllMoves once per tick. nMovesMax keeps the player's move count for the progress
    ''' bar and the final message.
    ''' </summary>
    Private Sub SolvePuzzle()
        Cursor = Cursors.WaitCursor
        SolveIsClicked = True
        SqIsPlaying = False
        ' tTimeEnd is the end point SolveByUndoAllMoves uses for the reported time span, so the
        ' animation itself is not counted.
        tTimeEnd = Now 'stop the clock first
        TimerSq.Stop() 'end playing timer
        nMovesMax = nMoves 'game moves length
        TimerSolve.Enabled = True 'start solve timer; the mover will be activated in SolveByUndoAllMoves()sub
        ' More moves give shorter ticks: 300 moves gives 4 ms, 1200 gives 1 ms, and 50 gives 16
        ' ms.
        Select Case nMovesMax
            Case Is > 1000
                TimerSolve.Interval = 1
            Case Is > 500
                TimerSolve.Interval = 2
            Case Is > 250
                TimerSolve.Interval = 4
            Case Is > 100
                TimerSolve.Interval = 8
            Case Else
                TimerSolve.Interval = 16
        End Select
        TimerSolve.Start()
        HideShuffleButton()
        HideGameStatus()
        DisableAllButtons()
        If SoundIsEnabled Then SoundClass.Enabled = False
        ShowProgressBar("U N D O   A L L   M O V E S")
    End Sub

    ''' <summary>
    ''' Runs in two phases. While ShufflingIsActive is False, each tick undoes one of the player's
    ''' moves. When nMoves reaches 0, the shuffle is copied into gMove and the flag is raised, and
    ''' later ticks undo the shuffle. When nMoves reaches 0 again with the flag raised, the timer
    ''' stops and the result is shown.
    ''' </summary>
    Private Sub SolveByUndoAllMoves()
        ' Ticks that arrive after a new game has started, which clears SolveIsClicked, are
        ' ignored.
        If Not SolveIsClicked Then Exit Sub
        If uMovesMax > 0 Then 'length of undo-able moves; not moves left to solve
            ' The mover is shown only for the undo, which frames the block, and is hidden straight
            ' after, so it flashes once on each block as it turns.
            ShowMover()
            UndoMove()
            HideMover()
        End If

        ' The total work is nMovesMax + nCells steps. For example, with nMovesMax 100, nCells 16
        ' and a bar 200 wide, the width is 0 at the start, 86 with 50 player moves left, 172 when
        ' the shuffle phase begins, and 200 at the end.
        If ShufflingIsActive Then
            picPBar.Width = CInt((1 - nMoves / (nMovesMax + nCells)) * (pnlPBar.Width))
        Else
            picPBar.Width = CInt((1 - (nMoves + nCells) / (nMovesMax + nCells)) * (pnlPBar.Width))
        End If
        If ShufflingIsActive Then
            ' In the shuffle phase the ticks slow as it nears its end: 16 ms when nMoves equals
            ' nCells, about 78 ms at half way, and 1016 ms for the last step.
            TimerSolve.Interval = CInt(16 + ((1 - nMoves / nCells) ^ 4) * 1000)
        Else
            ' In the first phase the same thresholds as SolvePuzzle are used, but on the moves
            ' still left, so the pace eases as the count falls.
            Select Case nMoves 'solve moves left to solve
                Case Is > 1000
                    TimerSolve.Interval = 1
                Case Is > 500
                    TimerSolve.Interval = 2
                Case Is > 250
                    TimerSolve.Interval = 4
                Case Is > 100
                    TimerSolve.Interval = 8
                Case Else
                    TimerSolve.Interval = 16
            End Select
        End If

        ' The tick that switches phases undoes nothing more; the next tick begins undoing the
        ' copied shuffle.
        If nMoves = 0 And Not ShufflingIsActive Then
            ShufflingIsActive = True
            CopyShuffleMovesToGameMoves()
            pnlProgressBar.Location = New Point(pnlProgressBar.Location.X - 14, 0) 'moved left - x from 433 to 419
            lblPBar.Text = "U N S H U F F L I N G"
        ElseIf nMoves = 0 And ShufflingIsActive Then 'game solved
            TimerSolve.Stop()
            TimerSolve.Enabled = False
            HideMover()
            HideProgressbar()
            ' With ClockIsAdjusted set, the time span is neither worked out nor put in the
            ' message. Otherwise the parts are joined without padding: tTimeSpanStart 00:02:00
            ' plus 3 min 30 s from tTimeStart to tTimeEnd gives "0.0:5:30".
            If Not ClockIsAdjusted Then
                tTimeSpan = tTimeSpanStart.Add(tTimeEnd.Subtract(tTimeStart))
                lblTimeSpan.Text = tTimeSpan.Days.ToString + "." + tTimeSpan.Hours.ToString + ":" + tTimeSpan.Minutes.ToString + ":" + tTimeSpan.Seconds.ToString
            End If
            lblMoves.Text = "Resigned after"
            ' nMovesMax counts only the player's moves, not the shuffle steps undone after them.
            lblCompletion.Text = nMovesMax.ToString + " Moves"
            ShowGameStatus()
            Dim Msg As String
            If ClockIsAdjusted Then
                Msg = "You quit solving the " + lblShape.Text + " Puzzle with " + lblImageName.Text + " image after " + nMovesMax.ToString + " moves."
            Else
                Msg = "You quit solving the " + lblShape.Text + " Puzzle with " + lblImageName.Text + " image after " + nMovesMax.ToString + " moves and time span of " + lblTimeSpan.Text.ToString + "."
            End If
            Info.MsgBox("Quit and Solve", Msg)
            UpdateButtonsStatus()
            ' The solve ends showing the preview with the pieces hidden.
            ShowPreviewHidePieces()
            Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Overwrites gMove(1) to gMove(nCells) with the first nCells shuffle steps from sMove, so the
    ''' undo path in SolveByUndoAllMoves can reverse the shuffle the same way it reversed the
    ''' player's moves.
    ''' </summary>
    Private Sub CopyShuffleMovesToGameMoves()
        For i As Integer = 1 To nCells
            gMove(i).Num = sMove(i).Num
            gMove(i).PosNo = sMove(i).PosNo
            gMove(i).IsCW = sMove(i).IsCW
        Next i

        nMoves = nCells 'Actual shuffle moves will be seen in UNDO/REDO etc
        pMoves = nMoves 'because undo-able-redo moves are less after a new game
        ' With redo at zero, the copied shuffle can only be walked backwards.
        rMovesMax = 0
        uMovesMax = nMoves
    End Sub

    Private Sub TimerSolve_Tick(ByVal sender As  Object , ByVal e As  System.EventArgs ) Handles TimerSolve.Tick
        ' One undo step per tick; the final phase of SolveByUndoAllMoves stops this timer.
        SolveByUndoAllMoves()
    End Sub

    Private Sub btnClose_Click(ByVal sender As  System.Object , ByVal e As  System.EventArgs ) Handles btnClose.Click
        ' The form stays open: once confirmed, play stops and NewGameSelected resets the board, as
        ' at the end of SelectNewGame. If the player declines, the game goes on.
        If SqIsPlaying Then
            If Ask.AskBox("Close", "Cancel and close existing game?", "", "" ) = True Then
                Refresh()
                SqIsPlaying = False
                ShowPreviewHidePieces()
                NewGameSelected()
            End If
        Else
            NewGameSelected()
        End If
    End Sub

    Private Sub btnOptions_Click(ByVal sender As  System.Object , ByVal e As  System.EventArgs ) Handles btnOptions.Click
        ' The wait cursor stays on while Options runs.
        Cursor = Cursors.WaitCursor
        Options()
        Cursor = Cursors.Default
    End Sub

#Region " Windows Form Designer generated code "

#End Region

End Class
