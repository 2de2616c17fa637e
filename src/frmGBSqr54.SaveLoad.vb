' Saves and restores a puzzle game as an XML file, ends a solved game with its congratulation and
' best-time entry, and handles the progress bar, the window-mode switch and the help and best-time
' dialogs. SaveGame stops the clock and writes Options, GameData, ShuffleMoves and GameMoves, in
' that order. LoadGame reads the same element names back, applies the options, restarts the board
' through NewGameSelected, fills sMove and calls StartGame(False), then feeds each saved game move
' through RotatePieces. SqIsPlaying is the shared switch: it gates saving, the load prompt and the
' window-mode hover, and SaveGame and Completed clear it.
Imports Microsoft.VisualBasic

Imports System
Imports System.Threading
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports System.Xml
Imports System.IO

Partial Public Class frmGBSqr54
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One cell of the board grid: its number, pixel position, row and column, and the piece it
    ''' holds.
    ''' </summary>
    Public Structure GridPosition
        Dim No As Int32 'grid position number
        Dim X As Int32 'x coordinate of grid position relative to pieces board
        Dim Y As Int32 'y coordinate of grid relative to pieces board
        Dim Row As Int32 'row
        Dim Col As Int32 'column
        Dim PcNo As Int32 'piece number
    End Structure

    ''' <summary>
    ''' A puzzle piece: its picture box object, its current board position and rotation, and the row
    ''' and column it belongs to when solved.
    ''' </summary>
    Public Structure SquarePiece
        Dim Obj As Object 'picturebox class
        Dim Name As String 'name of class
        Dim Number As Int32 'piece number of picturebox class
        Dim Pos As Int32 'position number on imageboard
        Dim Deg As Int32 'degree of rotation
        Dim Row As Int32 'original puzzle piece position (row)
        Dim Col As Int32 'original puzzle piece position (column)
    End Structure

    ''' <summary>
    ''' One recorded rotation. PosNo is the grid position clicked and IsCW the direction; sMove and
    ''' gMove hold these from index 1 up to their move counts.
    ''' </summary>
    Structure GameMoves
        Dim Num As Int32
        Dim PosNo As Int32
        Dim IsCW As Boolean
    End Structure

    ''' <summary>
    ''' Picks black or white for the progress-bar and footer text from the gameboard color. Listed
    ''' colors override the brightness sums: (255,128,0) sums to 383 and (0,192,0) to 192, and both
    ''' would give white, but the first test makes them black. (128,128,255) sums to 511 and
    ''' (192,0,192) to 384, and both would give black, but the second test makes them white.
    ''' </summary>
    Private Sub UpdateLabelsAndPBarColor()
        picPBarBack.BackColor = BCGameboard
        ' CInt widens R before the sum, because adding the Byte channels alone overflows above
        ' 255. ToKnownColor matches only colors built from a known color, so a color rebuilt by
        ' FromArgb, as LoadGame does, is judged by its sums and the listed RGB triples alone.
        If CInt(BCGameboard.R) + BCGameboard.G + BCGameboard.B > 511 _
          Or BCGameboard.ToKnownColor = KnownColor.DarkGoldenrod Or BCGameboard.ToKnownColor = KnownColor.Red _
          Or BCGameboard.ToKnownColor = KnownColor.Lime _
          Or (BCGameboard.R = 255 And BCGameboard.G = 128 And BCGameboard.B = 0) _
          Or (BCGameboard.R = 0 And BCGameboard.G = 192 And BCGameboard.B = 0) Then
            pnlPBar.BackColor = Color.Black
            lblPBar.ForeColor = Color.Black
            lblPBarValue.ForeColor = Color.Black
            picPBar.BackColor = Color.Black
            lblRemarks.ForeColor = Color.Black
            lblShape.ForeColor = Color.Black
            lblImageName.ForeColor = Color.Black
            lblMoves.ForeColor = Color.Black
            lblCompletion.ForeColor = Color.Black
            lblTimeSpan.ForeColor = Color.Black
        Else
            If CInt(BCGameboard.R) + BCGameboard.G + BCGameboard.B <= 200 _
              Or BCGameboard.ToKnownColor = KnownColor.DarkSlateGray Or BCGameboard.ToKnownColor = KnownColor.Maroon _
              Or BCGameboard.ToKnownColor = KnownColor.Navy Or BCGameboard.ToKnownColor = KnownColor.Blue _
              Or BCGameboard.ToKnownColor = KnownColor.SlateBlue Or BCGameboard.ToKnownColor = KnownColor.Purple _
              Or BCGameboard.ToKnownColor = KnownColor.Gray _
              Or (BCGameboard.R = 128 And BCGameboard.G = 128 And BCGameboard.B = 255) _
              Or (BCGameboard.R = 192 And BCGameboard.G = 0 And BCGameboard.B = 192) _
              Then
                pnlPBar.BackColor = Color.White
                lblPBar.ForeColor = Color.White
                lblPBarValue.ForeColor = Color.White
                picPBar.BackColor = Color.White
                lblRemarks.ForeColor = Color.White
                lblShape.ForeColor = Color.White
                lblImageName.ForeColor = Color.White
                lblMoves.ForeColor = Color.White
                lblCompletion.ForeColor = Color.White
                lblTimeSpan.ForeColor = Color.White
            Else
                ' Between 201 and 511 the sum decides: below 384, the midpoint of 0 to 765, the
                ' board counts as dark and the text is white.
                If CInt(BCGameboard.R) + BCGameboard.G + BCGameboard.B < 384 Then
                    pnlPBar.BackColor = Color.White
                    lblPBar.ForeColor = Color.White
                    lblPBarValue.ForeColor = Color.White
                    picPBar.BackColor = Color.White
                    lblRemarks.ForeColor = Color.White
                    lblShape.ForeColor = Color.White
                    lblImageName.ForeColor = Color.White
                    lblMoves.ForeColor = Color.White
                    lblCompletion.ForeColor = Color.White
                    lblTimeSpan.ForeColor = Color.White
                Else
                    pnlPBar.BackColor = Color.Black
                    lblPBar.ForeColor = Color.Black
                    lblPBarValue.ForeColor = Color.Black
                    picPBar.BackColor = Color.Black
                    lblRemarks.ForeColor = Color.Black
                    lblShape.ForeColor = Color.Black
                    lblImageName.ForeColor = Color.Black
                    lblMoves.ForeColor = Color.Black
                    lblCompletion.ForeColor = Color.Black
                    lblTimeSpan.ForeColor = Color.Black
                End If
            End If
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Saving is only offered during a game that is being played.
        If SqIsPlaying Then
            Dim frmSave As frmSaveGame
            frmSave = New frmSaveGame
            frmSave.Shape = Shape
            frmSave.ImageName = ImageName
            frmSave.SavePath = frmSelectPuzzle.strSavePath
            Select Case frmSave.ShowDialog()
                Case System.Windows.Forms.DialogResult.OK
                    Me.Refresh()
                    ' The file is the save folder, the typed name and the ".jzl" extension.
                    ' SaveGame clears SqIsPlaying once the file is written, so the board is then
                    ' reset for a new game.
                    SaveGame(frmSelectPuzzle.strSavePath & frmSave.tbxFilename.Text & ".jzl")
                    ' A game that could not be saved goes on.
                    If Not SqIsPlaying Then NewGameSelected()
                ' On cancel the dialog is disposed here, and Exit Sub skips the Dispose that
                ' follows the Select block.
                Case Else
                    Me.Refresh()
                    frmSave.Dispose()
                    Exit Sub
            End Select
            frmSave.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Stops the clock and playing before writing, so the saved time and move counts cannot change
    ''' while the file is written. Colors are stored as "A R G B" in decimal, separated by spaces,
    ''' and LoadGame reads them back with ARGBVal positions 1 to 4.
    ''' </summary>
    Private Sub SaveGame(ByVal fName As String)
        tTimeEnd = DateAndTime.Now
        TimerSq.Stop()
        Dim Ctr As Int32
        ' Game moves are written up to nMovesMax, so every move made so far is stored.
        nMovesMax = nMoves 'store the maximim moves reached when loading back game
        SqIsPlaying = False  'avoid highlighting anymore during mouseover
        Dim xtw As XmlTextWriter = Nothing
        ' Calling ToString on a Nothing string would throw, so missing background-image names are
        ' written as empty strings and turned back into Nothing after the Try block.
        If strBIForm = Nothing Then strBIForm = ""
        If strBIGameboard = Nothing Then strBIGameboard = ""
        If strBIBorder = Nothing Then strBIBorder = ""
        Try
            ' A Nothing encoding makes the writer use UTF-8.
            xtw = New XmlTextWriter(fName, Nothing)
            xtw.WriteStartDocument()
            xtw.Formatting = Formatting.Indented
            xtw.WriteStartElement("Syreza")
            xtw.WriteComment("  User application and configured property settings go here.  ")
            xtw.WriteStartElement("Options") 'user configured options
            xtw.WriteElementString("BCForm", BCForm.A.ToString & " " & BCForm.R.ToString & " " & BCForm.G.ToString & " " & BCForm.B.ToString)
            xtw.WriteElementString("BCGameboard", BCGameboard.A.ToString & " " & BCGameboard.R.ToString & " " _
             & BCGameboard.G.ToString & " " & BCGameboard.B.ToString)
            xtw.WriteElementString("BCDisplay", BCDisplay.A.ToString & " " & BCDisplay.R.ToString & " " _
             & BCDisplay.G.ToString & " " & BCDisplay.B.ToString)
            xtw.WriteElementString("BCBorder", BCBorder.A.ToString & " " & BCBorder.R.ToString & " " _
             & BCBorder.G.ToString & " " & BCBorder.B.ToString)
            xtw.WriteElementString("BCMover", BCMover.A.ToString & " " & BCMover.R.ToString & " " _
             & BCMover.G.ToString & " " & BCMover.B.ToString)
            xtw.WriteElementString("PcBorderStyle", PcBorderStyle.ToString)
            xtw.WriteElementString("SoundIsEnabled", SoundIsEnabled.ToString)
            xtw.WriteElementString("SoundFile", SoundClass.File.ToString)
            xtw.WriteElementString("BIFormFile", strBIForm.ToString)
            xtw.WriteElementString("BIGameboardFile", strBIGameboard.ToString)
            xtw.WriteElementString("BIBorderFile", strBIBorder.ToString)
            xtw.WriteEndElement()
            xtw.WriteStartElement("GameData")
            xtw.WriteElementString("shape", Shape.ToString)
            xtw.WriteElementString("strImagePathFilename", strImagePathFilename.ToString)
            xtw.WriteElementString("ImageName", ImageName.ToString)
            xtw.WriteElementString("ImageIsLandscape", ImageIsLandscape.ToString)
            ' The elapsed time is stored as ticks under the name that LoadGame reads into
            ' tTimeSpanStart.
            xtw.WriteElementString("tTimeSpanStart", tTimeSpan.Ticks.ToString)
            xtw.WriteElementString("sMovesTotal", sMoves.ToString)
            xtw.WriteElementString("nMovesTotal", nMovesMax.ToString)
            xtw.WriteEndElement()
            xtw.WriteStartElement("ShuffleMoves") 'record shuffle moves
            ' The arrays are 1-based. With a count of 0 the loop body never runs and an empty
            ' element is written.
            For Ctr = 1 To sMoves
                xtw.WriteStartElement("sMove", Nothing)
                xtw.WriteAttributeString("Num", sMove(Ctr).Num.ToString)
                xtw.WriteAttributeString("PosNo", sMove(Ctr).PosNo.ToString)
                xtw.WriteAttributeString("IsCW", sMove(Ctr).IsCW.ToString)
                xtw.WriteEndElement()
            Next Ctr
            xtw.WriteEndElement() 'ShuffleMoves
            xtw.WriteStartElement("GameMoves") 'record all game moves
            For Ctr = 1 To nMovesMax
                xtw.WriteStartElement("gMove", Nothing)
                xtw.WriteAttributeString("Num", gMove(Ctr).Num.ToString)
                xtw.WriteAttributeString("PosNo", gMove(Ctr).PosNo.ToString)
                xtw.WriteAttributeString("IsCW", gMove(Ctr).IsCW.ToString)
                xtw.WriteEndElement()
            Next Ctr
            xtw.WriteEndElement() 'GameMoves
            xtw.WriteEndElement() 'Syreza
            xtw.Flush()
            xtw.Close()
        Catch e As Exception
            MsgBox(e.ToString)
            ' The game goes on, unsaved, and its clock with it.
            SqIsPlaying = True
            TimerSq.Start()
        Finally
            ' This runs after a successful save as well, where the writer is already closed. A
            ' second Close does no harm and also releases the file after a failure.
            If xtw Is Nothing = False Then
                xtw.Close()
            End If
        End Try
        ' Restores the Nothing convention that the rest of the form uses for "no background
        ' image".
        If strBIForm = "" Then strBIForm = Nothing
        If strBIGameboard = "" Then strBIGameboard = Nothing
        If strBIBorder = "" Then strBIBorder = Nothing
    End Sub

    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        If SqIsPlaying Then
            ' Loading over a running game needs a confirmation. The pieces are hidden and playing
            ' stops before the load dialog opens.
            If Ask.AskBox("Load Game", "Cancel existing game and open a saved game?", "", "") = True Then
                Me.Refresh()
                SqIsPlaying = False  'avoid highlighting anymore during mouseover
                ShowPreviewHidePieces()
                SelectLoadGame()
            End If
        Else
            ' With no game running, ReleaseIsExpired can block loading entirely.
            If ReleaseIsExpired() Then Exit Sub
            SelectLoadGame()
        End If
    End Sub

    ''' <summary>
    ''' Builds the path in the same way btnSave_Click does. A cancelled dialog still resets the
    ''' board, because the caller may already have hidden a running game.
    ''' </summary>
    Private Sub SelectLoadGame()
        Dim frmLoad As frmLoadGame
        frmLoad = New frmLoadGame
        frmLoad.SavePath = frmSelectPuzzle.strSavePath
        Select Case frmLoad.ShowDialog()
            Case Windows.Forms.DialogResult.OK
                Me.Refresh()
                LoadGame(frmSelectPuzzle.strSavePath & frmLoad.tbxFilename.Text & ".jzl")
            Case Else
                Me.Refresh()
                NewGameSelected()
        End Select
        frmLoad.Dispose()
    End Sub

    ''' <summary>
    ''' Reads a game written by SaveGame, applies its options as Options does after OK, and goes on
    ''' playing it as it was saved: the shuffle and then every game move are replayed, so all of
    ''' them can be undone and none redone.
    ''' </summary>
    Private Sub LoadGame(ByVal fName As String)
        Dim xDoc As New XmlDocument
        Dim xNode As XmlNode
        Dim strARGB As String
        Dim i As Integer
        Try
            xDoc.Load(fName)

            ' If any element is missing, Item returns Nothing and the next member access throws.
            ' The Catch below then reports the error and resets the board.
            With xDoc("Syreza")("Options")
                strARGB = .Item("BCForm").InnerText
                BCForm = Color.FromArgb(ARGBVal(strARGB, 1), ARGBVal(strARGB, 2), ARGBVal(strARGB, 3), ARGBVal(strARGB, 4))
                strARGB = .Item("BCGameboard").InnerText
                BCGameboard = Color.FromArgb(ARGBVal(strARGB, 1), ARGBVal(strARGB, 2), ARGBVal(strARGB, 3), ARGBVal(strARGB, 4))
                strARGB = .Item("BCDisplay").InnerText
                BCDisplay = Color.FromArgb(ARGBVal(strARGB, 1), ARGBVal(strARGB, 2), ARGBVal(strARGB, 3), ARGBVal(strARGB, 4))
                strARGB = .Item("BCBorder").InnerText
                BCBorder = Color.FromArgb(ARGBVal(strARGB, 1), ARGBVal(strARGB, 2), ARGBVal(strARGB, 3), ARGBVal(strARGB, 4))
                strARGB = .Item("BCMover").InnerText
                BCMover = Color.FromArgb(ARGBVal(strARGB, 1), ARGBVal(strARGB, 2), ARGBVal(strARGB, 3), ARGBVal(strARGB, 4))
                PcBorderStyle = .Item("PcBorderStyle").InnerText
                SoundIsEnabled = CBool(.Item("SoundIsEnabled").InnerText)
                SoundClass.File = .Item("SoundFile").InnerText
                ' An empty file name is written for no background image.
                strBIForm = .Item("BIFormFile").InnerText
                strBIGameboard = .Item("BIGameboardFile").InnerText
                strBIBorder = .Item("BIBorderFile").InnerText
                If strBIForm = "" Then strBIForm = Nothing
                If strBIGameboard = "" Then strBIGameboard = Nothing
                If strBIBorder = "" Then strBIBorder = Nothing
            End With
            ' The options are applied in full before the game data is read, so the board is drawn
            ' with the saved colors.
            UpdateColorSettings()
            UpdateBackgroundImages()
            UpdateTitleImage()
            UpdateLabelsAndPBarColor()
            PnlPicImage.BackColor = BCBorder

            With xDoc("Syreza")("GameData")
                Shape = .Item("shape").InnerText
                strImagePathFilename = .Item("strImagePathFilename").InnerText
                ImageName = .Item("ImageName").InnerText
                ImageIsLandscape = CBool(.Item("ImageIsLandscape").InnerText)
                ' The saved elapsed time becomes the starting offset, restored from ticks.
                tTimeSpanStart = New TimeSpan(CLng(.Item("tTimeSpanStart").InnerText))
            End With
            ' The puzzle image has to be loaded before NewGameSelected sets up a board from it.
            imgOpen = Image.FromFile(strImagePathFilename)
            NewGameSelected()

            ' Each child of ShuffleMoves fills the next sMove slot in file order, starting at 1.
            ' The array must be filled before StartGame is called.
            i = 0
            For Each xNode In xDoc("Syreza")("ShuffleMoves")
                i = i + 1
                sMove(i).Num = CInt(xNode.Attributes("Num").Value)
                sMove(i).PosNo = CInt(xNode.Attributes("PosNo").Value)
                sMove(i).IsCW = CBool(xNode.Attributes("IsCW").Value)
            Next

            ' No sound is played while the moves are replayed.
            SoundClass.Enabled = False
            StartGame(False)
            ' Each saved game move is replayed by setting the clicked position and direction and
            ' then rotating, just as a click would. The Num attribute is not read here.
            For Each xNode In xDoc("Syreza")("GameMoves")
                PosClicked = CInt(xNode.Attributes("PosNo").Value)
                RotationIsCW = CBool(xNode.Attributes("IsCW").Value)
                RotatePieces()
            Next
            SoundClass.Enabled = SoundIsEnabled
            ' The replay is not counted as playing time.
            tTimeStart = Now
        Catch ex As Exception
            MsgBox(ex.ToString)
            ' A load that fails at any step leaves a fresh board rather than a partly restored
            ' game.
            NewGameSelected()
        End Try
    End Sub

    ''' <summary>
    ''' Runs only for a real finish, not during a solve, a shuffle, a stopped game or before any
    ''' move. It stops the clock, returns to normal window mode, records the move count and reports
    ''' the result.
    ''' </summary>
    Private Sub Completed()
        If SolveIsClicked Or Not SqIsPlaying Or nMoves = 0 Or ShufflingIsActive Then Exit Sub
        tTimeEnd = DateAndTime.Now
        TimerSq.Stop()
        nMovesMax = nMoves 'store the maximim moves reached when loading back game
        If intWindowMode <> 1 Then SwitchToNextWindowMode()
        HideMover()
        SqIsPlaying = False 'avoid highlighting anymore during mouseover
        ' The time is shown, and a best-time entry made, only when the clock was not adjusted.
        ' Otherwise only the move count is reported.
        If ClockIsAdjusted = False Then
            Dim strDaysFmt As String, strHrsFmt As String, strMinFmt As String, strSecFmt As String
            ' Zero units are left out, except seconds. For example, 0 days, 2 hours, 0 minutes and
            ' 5 seconds gives "2 hours, 5 seconds. ", and exactly 3 minutes gives "3 minutes and 0
            ' second. ".
            If tTimeSpan.Days = 0 Then
                strDaysFmt = ""
            Else
                If tTimeSpan.Days = 1 Then strDaysFmt = "1 day, " Else strDaysFmt = "" & tTimeSpan.Days & " days, "
            End If
            If tTimeSpan.Hours = 0 Then
                strHrsFmt = ""
            Else
                If tTimeSpan.Hours = 1 Then strHrsFmt = "1 hour, " Else strHrsFmt = "" & tTimeSpan.Hours & " hours, "
            End If
            If tTimeSpan.Minutes = 0 Then
                strMinFmt = ""
            Else
                If tTimeSpan.Minutes = 1 Then strMinFmt = "1 minute and " Else strMinFmt = "" & tTimeSpan.Minutes & " minutes and "
            End If
            If tTimeSpan.Seconds = 0 Then
                strSecFmt = "0 second. "
            Else
                If tTimeSpan.Seconds = 1 Then strSecFmt = "1 second. " Else strSecFmt = "" & tTimeSpan.Seconds & " seconds. "
            End If
            Dim strMsgInfo As String = "You have solved the " & lblShape.Text & " Puzzle with " & lblImageName.Text & " image in " _
            & nMovesMax.ToString("n0") & " moves and in " & strDaysFmt & strHrsFmt & strMinFmt & strSecFmt
            BestTime.Player.TimeSpan = tTimeSpan
            ' The time is also stored as dot-separated parts, so 0 days, 2 hours, 0 minutes and 5
            ' seconds becomes "0.2.0.5.".
            BestTime.Player.TimeStr = tTimeSpan.Days & "." & tTimeSpan.Hours & "." _
            & tTimeSpan.Minutes & "." & tTimeSpan.Seconds & "."
            BestTime.Player.Moves = nMovesMax
            BestTime.Player.Image = ImageName
            ' If the result places in the shape's top ten, the list is shown in place of the plain
            ' congratulation.
            If BestTime.IsTopTen(Shape, strMsgInfo) Then
                ShowBestTime()
            Else
                Info.MsgBox("Congratulations! ", strMsgInfo)
            End If
        Else
            Dim strMsgInfo As String = "You have solved the " & lblShape.Text & " Puzzle with " & lblImageName.Text _
            & " image in " & nMovesMax.ToString("n0") & " moves."
            Info.MsgBox("Congratulations! ", strMsgInfo)
        End If
        UpdateButtonsStatus()
        ShowPreviewHidePieces()
    End Sub

    Private Sub btnBestTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBestTime.Click
        Cursor = Cursors.WaitCursor
        ShowBestTime()
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Opens the best-time list for the current shape modally and disposes it once it is closed.
    ''' </summary>
    Private Sub ShowBestTime()
        Dim frmBestTimeList As frmBestTime
        frmBestTimeList = New frmBestTime
        frmBestTimeList.Level = Shape
        frmBestTimeList.ShowDialog()
        frmBestTimeList.Dispose()
    End Sub

    ''' <summary>
    ''' Measures the title's natural width with AutoSize, fixes the width, then positions the panel
    ''' so the label, an 8-pixel gap and a 200-pixel bar sit centered in the footer. For a 600-wide
    ''' footer and a 100-wide label, the centered start is (600 - 308) / 2 = 146, from which the
    ''' width difference and 10 more are subtracted.
    ''' </summary>
    Private Sub ShowProgressBar(ByVal strTitle As String)
        lblPBar.Text = strTitle
        ' Starts the fill empty, and Refresh paints the panel before the caller's work begins.
        picPBar.Width = 0
        lblPBar.AutoSize = True
        Dim nPBarLblW As Single = lblPBar.Width
        lblPBar.AutoSize = False
        pnlProgressBar.Location = New Point(((pnlFooter.Width - (nPBarLblW + 8 + 200)) / 2) - (lblPBar.Width - nPBarLblW + 10), 0)
        pnlProgressBar.Show()
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' nValue is the fraction done, so 0.25 on a 200-wide track gives a fill 50 pixels wide.
    ''' </summary>
    Private Sub UpdateProgressBar(ByVal nValue As Single)
        picPBar.Width = nValue * pnlPBar.Width
    End Sub

    Private Sub HideProgressbar()
        pnlProgressBar.Hide()
    End Sub

    ''' <summary>
    ''' Image indexes 0 and 1 are the normal-mode and full-screen icons, and 2 and 3 their hover
    ''' versions. Hovering only reacts during unpaused play.
    ''' </summary>
    Private Sub lblWindowMode_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblWindowMode.MouseMove
        If SqIsPlaying = True And SqIsPaused = False Then
            Cursor = Cursors.Hand
            If intWindowMode = 1 Then
                lblWindowMode.ImageIndex = 2
            ElseIf intWindowMode = 2 Then
                lblWindowMode.ImageIndex = 3
            End If
        End If
    End Sub

    Private Sub lblWindowMode_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblWindowMode.MouseLeave
        If SqIsPlaying = True And SqIsPaused = False Then
            Cursor = Cursors.Default
            If intWindowMode = 1 Then
                lblWindowMode.ImageIndex = 0
            ElseIf intWindowMode = 2 Then
                lblWindowMode.ImageIndex = 1
            End If
        End If
    End Sub

    Private Sub lblWindowMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblWindowMode.Click
        If SqIsPlaying = True And SqIsPaused = False Then
            SwitchToNextWindowMode()
        End If
    End Sub

    ''' <summary>
    ''' Mode 1 is the normal window and mode 2 full screen. Each call toggles between them and swaps
    ''' the icon to match.
    ''' </summary>
    Private Sub SwitchToNextWindowMode()
        Select Case intWindowMode
            Case 1 'From normal to full screen
                intWindowMode = 2
                Dim nFScrW As Int32
                ' Full screen fits the board panel with a margin of 10 + header height + 4 on each
                ' side, capped at the maximum size. A 500-wide board with a 30-high header gives
                ' 500 + 44 * 2 = 588.
                nFScrW = pnlBorder.Width + (10 + pnlHeader.Height + 4) * 2
                If nFScrW > nMaxW Then nFScrW = nMaxW
                Dim nFScrH As Int32
                nFScrH = pnlBorder.Height + (10 + pnlHeader.Height + 4) * 2
                If nFScrH > nMaxH Then nFScrH = nMaxH
                pnlDisplay.Hide()
                pnlButtons.Hide()
                Me.Width = nFScrW
                Me.Height = nFScrH
                pnlCtrlBox.Location = New System.Drawing.Point(((pnlHeader.Width - pnlCtrlBox.Width) / 2), pnlCtrlBox.Location.Y)
                ' The "/" operator gives a Double, which is rounded to whole pixels as it is
                ' passed to Point. This centers the window on the maximum area and the board
                ' within the window.
                Me.Location = New System.Drawing.Point(((nMaxW - nFScrW) / 2), ((nMaxH - nFScrH) / 2))
                pnlBorder.Location = New System.Drawing.Point(((nFScrW - pnlBorder.Width) / 2) - 4, ((nFScrH - pnlBorder.Height) / 2) - 4)
                lblWindowMode.ImageIndex = 1
            Case 2 'From full screen to normal
                intWindowMode = 1
                Me.Width = nStdW
                Me.Height = nStdH
                Me.Location = New System.Drawing.Point(((nMaxW - nStdW) / 2), ((nMaxH - nStdH) / 2))
                ' Back in normal mode, the board is centered in the gameboard area, offset to the
                ' right of the display panel and below the header.
                pnlBorder.Location = New System.Drawing.Point((Math.Floor(GBWidth - pnlBorder.Width - 2) / 2) + (pnlDisplay.Width), _
                Math.Floor((GBHeight - pnlBorder.Height - 2) / 2) + pnlHeader.Height)
                pnlDisplay.Show()
                pnlButtons.Show()
                pnlCtrlBox.Location = New System.Drawing.Point(((pnlHeader.Width - pnlCtrlBox.Width) / 2), pnlCtrlBox.Location.Y)
                lblWindowMode.ImageIndex = 0
        End Select
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        OpenHelp()
    End Sub

    ''' <summary>
    ''' The help window is modal and is disposed once it is closed.
    ''' </summary>
    Private Sub OpenHelp()
        Dim frmHelpPages As frmHelp
        frmHelpPages = New frmHelp
        frmHelpPages.ShowDialog()
        frmHelpPages.Dispose()
    End Sub

End Class
