Imports System.IO

''' <summary>
''' Playing on the board: shuffle, moves, undo and redo, pause, solve, finish, save and load,
''' close and the window mode.
''' </summary>
Public Class GameTests

    ''' <summary>
    ''' A board playing shape with every piece home: its shuffle is 27 moves each turned straight
    ''' back, replayed as LoadGame replays a saved shuffle.
    ''' </summary>
    Private Function SolvedGame(ByVal shape As String) As frmGBSqr54
        ' SolvedGame hands the board back with a game running on a solved layout, so a test can
        ' make exact moves and predict the result. The Shape field is set before StartGame because
        ' the shape decides the size of the block that a click turns.
        Dim board As frmGBSqr54 = OpenBoard()
        SetMember(board, "Shape", shape)
        ' The board's own sMove array is filled in place. StartGame(False) then replays these
        ' entries, while StartGame(True), used in the other tests, draws a fresh shuffle.
        Dim shuffle As frmGBSqr54.GameMoves() = CType(Member(board, "sMove"), frmGBSqr54.GameMoves())
        For i As Integer = 1 To 54
            ' Entries pair up: i = 1 and 2 both give position 2, i = 3 and 4 both give position 4,
            ' and so on up to i = 53 and 54 giving 54. Each even position is turned clockwise at
            ' odd i and straight back at even i, so the pair cancels out.
            shuffle(i).PosNo = ((i + 1) \ 2) * 2
            shuffle(i).IsCW = i Mod 2 = 1
        Next
        CallMember(board, "StartGame", False)
        Return board
    End Function

    ''' <summary>
    ''' The piece and its angle at each position.
    ''' </summary>
    Private Function Layout() As String()
        ' Position p goes to index p - 1 as the piece number and its angle joined by a slash, such
        ' as "23/0". The pos and pc arrays are read through the class, so the result shows
        ' whichever board started a game last.
        Dim s(53) As String
        For p As Integer = 1 To 54
            s(p - 1) = frmGBSqr54.pos(p).PcNo & "/" & frmGBSqr54.pc(frmGBSqr54.pos(p).PcNo).Deg
        Next
        Return s
    End Function

    ''' <summary>
    ''' Runs act between two spells of the message loop and counts the pieces that act turned
    ''' whose whole area did not paint again.
    ''' </summary>
    Private Function UnpaintedTurns(ByVal act As Action) As Integer
        ' The first pump lets paints from earlier moves land before any handler is attached.
        ' Otherwise a late paint from an earlier move could clear a piece's area and hide a missed
        ' repaint.
        Dim settled As Date = Now.AddMilliseconds(300)
        Pump(Function() Now > settled)
        ' The arrays are used from index 1 so that they match piece numbers. left holds the part
        ' of each piece's client area that has not yet been painted, and deg keeps the angles from
        ' before act.
        Dim left(54) As Region, deg(54) As Integer
        Dim paints(54) As PaintEventHandler
        For i As Integer = 1 To 54
            ' area is declared inside the loop, so each handler captures its own region rather
            ' than the last one.
            Dim area As New Region(CType(frmGBSqr54.pc(i).Obj, Control).ClientRectangle)
            left(i) = area
            deg(i) = frmGBSqr54.pc(i).Deg
            ' Each paint removes its clip rectangle from the piece's region. Once every part of
            ' the piece has been painted, the region is empty.
            paints(i) = Sub(s, e) area.Exclude(e.ClipRectangle)
            AddHandler CType(frmGBSqr54.pc(i).Obj, Control).Paint, paints(i)
        Next
        act()
        ' The second pump gives the invalidations made by act time to be painted.
        settled = Now.AddMilliseconds(300)
        Pump(Function() Now > settled)
        For i As Integer = 1 To 54
            ' paints(i) holds the exact delegate that was added, which RemoveHandler needs in
            ' order to detach it.
            RemoveHandler CType(frmGBSqr54.pc(i).Obj, Control).Paint, paints(i)
        Next
        ' A piece counts only if its angle changed and GetRegionScans still finds rectangles in
        ' its region. An unturned piece never counts, even if it was never repainted.
        Return Enumerable.Range(1, 54).Count(Function(i) deg(i) <> frmGBSqr54.pc(i).Deg AndAlso
                                                 left(i).GetRegionScans(New Drawing2D.Matrix).Length > 0)
    End Function

    <Test>
    Public Sub ShuffleStartsNothingOnceExpiredAndBehindItStartsAGame()
        Dim board As frmGBSqr54 = OpenBoard()
        Dim told As String = Nothing
        ' The handler must be registered before the click, because PerformClick does not return
        ' while the modal message box is open.
        WhenShown(Of frmMsgBox)(Sub(f)
                                    told = Member(f, "lblMsg").Text
                                    Member(f, "btnOK").PerformClick()
                                End Sub)
        Member(board, "btnShuffle").PerformClick()
        Assert.Contains("valid from 2005 to 2020 only", told)
        ' The refused shuffle leaves no game running.
        Assert.False(CBool(Member(board, "SqIsPlaying")))

        ' Calling StartGame directly passes by the button's check and starts a fresh shuffle.
        CallMember(board, "StartGame", True)
        Assert.True(CBool(Member(board, "SqIsPlaying")))
        Assert.True(Member(board, "pnlImage").Visible And Not Member(board, "pcPreview").Visible)
        Assert.Equal(54, Enumerable.Range(1, 54).Where(Function(i) frmGBSqr54.pc(i).Obj.Image IsNot Nothing).Count())
        Assert.Equal(0, Member(board, "nMoves"))
        Assert.False(Member(board, "btnUndo").Enabled Or Member(board, "btnRedo").Enabled)
        Assert.True(Member(board, "btnSolve").Visible And Not Member(board, "btnShuffle").Visible)
        Assert.True(Member(board, "TimerSq").Enabled)
        Assert.True(Member(board, "pcMN").Visible And Member(board, "pcME").Visible)
        Dim shuffle As frmGBSqr54.GameMoves() = CType(Member(board, "sMove"), frmGBSqr54.GameMoves())
        ' Every shuffle entry after the first must name a board position; the first entry is not
        ' checked.
        Assert.All(shuffle.Skip(1), Sub(m) Assert.InRange(m.PosNo, 1, 54))
        ' A fresh shuffle is expected to leave the board short of solved.
        Assert.True(CSng(Member(board, "pCompletion")) < 100)
        ' The label shows the completion rounded by "n0", followed by " % Complete".
        Assert.Equal(CSng(Member(board, "pCompletion")).ToString("n0") & " % Complete", Member(board, "lblCompletion").Text)
    End Sub

    <Test>
    Public Sub EachLevelTurnsTheFramedBlockBothWays()
        For Each shape As String In {frmGBSqr54.Sq54Pc4, frmGBSqr54.Sq54Pc9, frmGBSqr54.Sq54Pc16, frmGBSqr54.Sq54Pc25}
            Dim board As frmGBSqr54 = OpenBoard()
            SetMember(board, "Shape", shape)
            ' Behind the freeware release's 30% limit on Extreme and Genius.
            SetMember(board, "ReleaseIsFreeware", False)
            CallMember(board, "StartGame", True)
            ' n is the side of the turned block for the current shape, read after StartGame has
            ' set up that shape.
            Dim n As Integer = frmGBSqr54.moverNSides
            ' With rows of 9 cells, positions 1, 9, 46 and 54 are the four corners and 23 lies in
            ' the middle row area. The block's corner is read back from pcMN after the click, so
            ' the test does not assume where the block sits around p.
            For Each p As Integer In {1, 9, 23, 46, 54}
                Dim before As String() = Layout()
                Click(p, MouseButtons.Left)
                Dim after As String() = Layout()
                ' The mover's top left corner, in cells.
                Dim r0 As Integer = Member(board, "pcMN").Top \ frmGBSqr54.nCellDim
                Dim c0 As Integer = Member(board, "pcMN").Left \ frmGBSqr54.nCellDim
                For q As Integer = 0 To 53
                    ' q runs through indexes 0 to 53 in rows of 9. r and c are the cell's row and
                    ' column relative to the block's corner.
                    Dim r As Integer = q \ 9 - r0, c As Integer = q Mod 9 - c0
                    ' Cells outside the n by n block must keep both their piece and their angle.
                    If r < 0 Or r >= n Or c < 0 Or c >= n Then
                        Assert.Equal(before(q), after(q))
                    Else
                        ' Anticlockwise, row r and column c go to row n - 1 - c and column r.
                        Dim moved As String() = after((r0 + n - 1 - c) * 9 + c0 + r).Split("/"c)
                        Dim was As String() = before(q).Split("/"c)
                        Assert.Equal(was(0), moved(0))
                        ' A left click counts as a quarter turn anticlockwise, which adds 270 to
                        ' each angle modulo 360. For example, an angle of 90 becomes 0.
                        Assert.Equal((CInt(was(1)) + 270) Mod 360, CInt(moved(1)))
                    End If
                Next
                ' A right click on the same position must restore the layout exactly, so left and
                ' right clicks are inverse turns.
                Click(p, MouseButtons.Right)
                Assert.Equal(before, Layout())
            Next
            board.Close()
        Next

        ' Completion counts the pieces home and unturned: a 3 x 3 turn leaves its centre home but
        ' turned.
        Dim solved As frmGBSqr54 = SolvedGame(frmGBSqr54.Sq54Pc9)
        ' A 3 x 3 turn at position 23 moves eight pieces off home and turns all nine, leaving 45
        ' of 54 pieces home and unturned. 45 / 54 * 100 is 83.33, which "n0" shows as 83.
        Click(23, MouseButtons.Left)
        Assert.Equal(CSng(45 / 54 * 100), CSng(Member(solved, "pCompletion")))
        Assert.Equal("83 % Complete", Member(solved, "lblCompletion").Text)
        Assert.Equal("1 Moves", Member(solved, "lblMoves").Text)
    End Sub

    <Test>
    Public Sub UndoAndRedoStepThroughTheMoves()
        Dim board As frmGBSqr54 = SolvedGame(frmGBSqr54.Sq54Pc9)
        ' start is the solved layout, first is the layout after one move and second is the layout
        ' after two moves. These three snapshots are compared after each undo and redo.
        Dim start As String() = Layout()
        ' Every turned piece shows its new picture at once.
        Assert.Equal(0, UnpaintedTurns(Sub() Click(20, MouseButtons.Left)))
        Dim first As String() = Layout()
        Click(33, MouseButtons.Right)
        Dim second As String() = Layout()
        ' After fresh moves undo is available but redo is not.
        Assert.True(Member(board, "btnUndo").Enabled And Not Member(board, "btnRedo").Enabled)

        Assert.Equal(0, UnpaintedTurns(Sub() Member(board, "btnUndo").PerformClick()))
        Assert.Equal(first, Layout())
        Member(board, "btnUndo").PerformClick()
        ' Two undos bring the solved layout back, and the move label is cleared to an empty string
        ' at zero moves.
        Assert.Equal(start, Layout())
        Assert.False(Member(board, "btnUndo").Enabled)
        Assert.Equal("", Member(board, "lblMoves").Text)

        Member(board, "btnRedo").PerformClick()
        Assert.Equal(first, Layout())
        Member(board, "btnRedo").PerformClick()
        Assert.Equal(second, Layout())
        Assert.False(Member(board, "btnRedo").Enabled)
        ' Redoing both moves makes the label count 2 again and disables redo.
        Assert.Equal("2 Moves", Member(board, "lblMoves").Text)

        ' A new move after an undo leaves nothing to redo.
        Member(board, "btnUndo").PerformClick()
        Click(1, MouseButtons.Left)
        ' The new move clears the redo list (rMovesMax is 0), and nMoves goes from 1 back to 2.
        Assert.Equal(0, Member(board, "rMovesMax"))
        Assert.Equal(2, Member(board, "nMoves"))
    End Sub

    <Test>
    Public Sub PreviewStopsTheClockAndPlayGoesOn()
        Dim board As frmGBSqr54 = SolvedGame(frmGBSqr54.Sq54Pc4)
        ' Backdating the start by 30 seconds makes the pause record a known playing time.
        SetMember(board, "tTimeStart", Now.AddSeconds(-30))
        Member(board, "btnPause").PerformClick()
        Assert.Equal("Play", Member(board, "btnPause").Text)
        Assert.True(Member(board, "pcPreview").Visible And Not Member(board, "pnlImage").Visible)
        Assert.False(Member(board, "TimerSq").Enabled)
        Assert.False(Member(board, "btnUndo").Enabled Or Member(board, "btnSolve").Enabled)
        Dim played As TimeSpan = CType(Member(board, "tTimeSpanStart"), TimeSpan)
        ' The paused game keeps the time played so far in tTimeSpanStart. The upper bound allows
        ' for the test's own running time.
        Assert.InRange(played.TotalSeconds, 30, 40)

        Member(board, "btnPause").PerformClick()
        Assert.Equal("Preview", Member(board, "btnPause").Text)
        Assert.True(Member(board, "pnlImage").Visible And Member(board, "TimerSq").Enabled)
        ' Resuming keeps the stored span and restarts tTimeStart from now, so the time spent on
        ' the preview does not count.
        Assert.Equal(played, CType(Member(board, "tTimeSpanStart"), TimeSpan))
        Assert.InRange((Now - CDate(Member(board, "tTimeStart"))).TotalSeconds, 0, 5)
    End Sub

    <Test>
    Public Sub SolveUndoesTheMovesAndTheShuffle()
        Dim board As frmGBSqr54 = OpenBoard()
        CallMember(board, "StartGame", True)
        Click(10, MouseButtons.Left)
        Click(30, MouseButtons.Right)
        Dim told As String = Nothing
        ' The confirmation is answered Yes before the click that shows it.
        WhenShown(Of frmAskBox)(Sub(f) Member(f, "btnYes").PerformClick())
        Member(board, "btnSolve").PerformClick()
        ' The closing message only appears after btnSolve's click has returned, so its handler is
        ' registered afterwards. The loop is then pumped until the message has been read.
        WhenShown(Of frmMsgBox)(Sub(f)
                                    told = Member(f, "lblMsg").Text
                                    Member(f, "btnOK").PerformClick()
                                End Sub)
        Pump(Function() told IsNot Nothing)
        ' The message counts the two moves made after the shuffle.
        Assert.Contains("You quit solving the Simple Square Puzzle with Syreza Square image after 2 moves", told)
        ' Solving undoes the shuffle as well as the moves: every piece is back at its own position
        ' with angle 0.
        Assert.Equal(Enumerable.Range(1, 54).Select(Function(i) i & "/0").ToArray(), Layout())
        Assert.False(CBool(Member(board, "SqIsPlaying")))
        Assert.True(Member(board, "btnShuffle").Visible)
    End Sub

    <Test>
    Public Sub ATopTenFinishAsksTheNameAndKeepsIt()
        Dim board As frmGBSqr54 = SolvedGame(frmGBSqr54.Sq54Pc4)
        ' Setting a span of 1 h 2 min 3 s makes the finish time predictable. The log writes it as
        ' days.hours:minutes:seconds without padding, "0.1:2:3".
        SetMember(board, "tTimeSpan", New TimeSpan(0, 1, 2, 3))
        Dim listed As String = Nothing
        WhenShown(Of frmInputBox)(
            Sub(f)
                Member(f, "tbxInput").Text = "Tester"
                ' The Best Time list appears only after the name prompt's OK, so its handler is
                ' registered from inside the prompt's handler.
                WhenShown(Of frmBestTime)(Sub(b)
                                              listed = Member(b, "lblN1").Text
                                              Member(b, "btnClose").PerformClick()
                                          End Sub)
                Member(f, "btnOK").PerformClick()
            End Sub)
        ' Four quarter turns of the same block bring every piece home.
        For i As Integer = 1 To 4
            ' Three right clicks turn the block away from home and the fourth brings it back, so
            ' the game finishes on the fourth move. Moves="4" in the log follows from that.
            Click(1, MouseButtons.Right)
        Next
        Assert.Equal("Tester", listed)
        Assert.False(CBool(Member(board, "SqIsPlaying")))
        ' The log starts empty in each new start, so this finish takes rank 1 in the Simple list.
        Assert.Contains("<Simple Rank=""1"" Name=""Tester"" Time=""0.1:2:3"" Moves=""4"" Image=""Syreza Square"" />",
                        File.ReadAllText(ProgramFile("save/BestTime.log")))
    End Sub

    <Test>
    Public Sub FreewareEndsAnExtremeGamePastThirtyPercent()
        ' The Sq54Pc16 shape is the one held to the 30% limit. The board starts solved, so a
        ' single move still leaves it well above 30%.
        Dim board As frmGBSqr54 = SolvedGame(frmGBSqr54.Sq54Pc16)
        Dim told As String = Nothing
        WhenShown(Of frmMsgBox)(Sub(f)
                                    told = Member(f, "lblMsg").Text
                                    Member(f, "btnOK").PerformClick()
                                End Sub)
        ' The click makes the board show the limit message, which ends the game and returns to the
        ' preview.
        Click(30, MouseButtons.Left)
        Assert.Contains("reached more than 30% completion", told)
        Assert.False(CBool(Member(board, "SqIsPlaying")))
        Assert.True(Member(board, "pcPreview").Visible)
    End Sub

    <Test>
    Public Sub ASavedGameLoadsAsItWas()
        Dim board As frmGBSqr54 = OpenBoard()
        CallMember(board, "StartGame", True)
        Click(12, MouseButtons.Left)
        Click(40, MouseButtons.Right)
        Click(3, MouseButtons.Left)
        ' Three moves with one undone leave two moves and nothing to redo. These are the counts
        ' expected after the load.
        Member(board, "btnUndo").PerformClick()
        ' A save that cannot be written, into a folder that is not there, leaves the game going.
        WhenShown(Of frmSaveGame)(Sub(f)
                                      ' The folder "No folder" does not exist, so the save fails
                                      ' and the platform's message box appears. The handler
                                      ' registered next closes it.
                                      Member(f, "tbxFilename").Text = "No folder/Game"
                                      Member(f, "btnSave").PerformClick()
                                  End Sub)
        WhenShown(Function(f) f.GetType().Name = "MessageBoxForm", Sub(f) f.Close())
        Member(board, "btnSave").PerformClick()
        Assert.True(CBool(Member(board, "SqIsPlaying")))
        Assert.True(Member(board, "TimerSq").Enabled)
        ' A known elapsed time is stored, so the load can be checked against it.
        SetMember(board, "tTimeSpan", TimeSpan.FromSeconds(90))
        Dim saved As String() = Layout()
        Dim offered As String = Nothing
        WhenShown(Of frmSaveGame)(Sub(f)
                                      offered = Member(f, "tbxFilename").Text
                                      Member(f, "btnSave").PerformClick()
                                  End Sub)
        Member(board, "btnSave").PerformClick()
        ' The default file name offered is built from the level and the image name.
        Assert.Equal("Simple Square - Syreza Square", offered)
        Assert.True(File.Exists(ProgramFile("save/Simple Square - Syreza Square.jzl")))
        ' A save that succeeds ends the game.
        Assert.False(CBool(Member(board, "SqIsPlaying")))

        ' Load Game, behind the expiry check that it makes when no game runs.
        WhenShown(Of frmLoadGame)(Sub(f)
                                      ' The game just saved is the only entry in the list.
                                      Member(f, "ListBoxGame").SelectedIndex = 0
                                      Member(f, "btnLoad").PerformClick()
                                  End Sub)
        ' SelectLoadGame is called directly to pass by the check that the load button makes.
        CallMember(board, "SelectLoadGame")
        Assert.True(CBool(Member(board, "SqIsPlaying")))
        Assert.Equal(saved, Layout())
        Assert.Equal(2, Member(board, "nMoves"))
        Assert.Equal(2, Member(board, "uMovesMax"))
        ' The saved game keeps its undo history but nothing to redo.
        Assert.Equal(0, Member(board, "rMovesMax"))
        ' The saved elapsed time comes back as the span the clock counts on from.
        Assert.Equal(TimeSpan.FromSeconds(90), CType(Member(board, "tTimeSpanStart"), TimeSpan))
        Assert.Equal("2 Moves", Member(board, "lblMoves").Text)
        Member(board, "btnUndo").PerformClick()
        Member(board, "btnUndo").PerformClick()
        ' Two undos use up the history that was loaded, so undo is disabled.
        Assert.False(Member(board, "btnUndo").Enabled)
    End Sub

    <Test>
    Public Sub SaveRefusesAnEmptyNameAndAsksBeforeReplacing()
        Dim board As frmGBSqr54 = OpenBoard()
        CallMember(board, "StartGame", True)
        ' A file that already exists, with known contents, lets the test see that answering No
        ' leaves it untouched.
        File.WriteAllText(ProgramFile("save/Mine.jzl"), "kept")
        For Each name As String In {"", "Mine"}
            Dim asked As Boolean = False, keptOpen As Boolean = False
            WhenShown(Of frmSaveGame)(Sub(f)
                                          Member(f, "tbxFilename").Text = name
                                          ' The ask box is expected only for an existing name. The
                                          ' empty name is refused without asking.
                                          If name <> "" Then WhenShown(Of frmAskBox)(Sub(a)
                                                                                         asked = Member(a, "lblMsg").Text.StartsWith("Mine already exists.")
                                                                                         Member(a, "btnNo").PerformClick()
                                                                                     End Sub)
                                          Member(f, "btnSave").PerformClick()
                                          ' After Save, Later checks on a following tick that the
                                          ' save dialog stayed open, then cancels it so the loop
                                          ' ends.
                                          Later(Sub()
                                                    keptOpen = f.Visible
                                                    Member(f, "btnCancel").PerformClick()
                                                End Sub)
                                      End Sub)
            Member(board, "btnSave").PerformClick()
            Assert.True(keptOpen)
            Assert.Equal(name <> "", asked)
            Assert.True(CBool(Member(board, "SqIsPlaying")))
        Next
        ' The empty name wrote no file, and the refused replacement kept the old contents.
        Assert.False(File.Exists(ProgramFile("save/.jzl")))
        Assert.Equal("kept", File.ReadAllText(ProgramFile("save/Mine.jzl")))
    End Sub

    <Test>
    Public Sub LoadGameAsksForAGameAndDeletesOneOrAllAfterConfirmation()
        Dim board As frmGBSqr54 = OpenBoard()
        CallMember(board, "StartGame", True)
        For Each name As String In {"One", "Two", "Three"}
            ' SaveGame is given full paths, which creates three saved games without going through
            ' the dialog.
            CallMember(board, "SaveGame", ProgramFile("save/" & name & ".jzl"))
        Next
        Dim told As String = Nothing
        Dim keptOpen, errorShown As Boolean
        Dim left As Integer
        ' Any message box from the platform would mean an error while deleting or listing the
        ' files.
        WhenShown(Function(f) f.GetType().Name = "MessageBoxForm", Sub(f)
                                                                         errorShown = True
                                                                         f.Close()
                                                                     End Sub)
        WhenShown(Of frmLoadGame)(
            Sub(f)
                WhenShown(Of frmMsgBox)(Sub(m)
                                            told = Member(m, "lblMsg").Text
                                            Member(m, "btnOK").PerformClick()
                                        End Sub)
                ' Load with nothing selected shows the request to select a file and keeps the
                ' dialog open.
                Member(f, "btnLoad").PerformClick()
                Later(Sub()
                          keptOpen = f.Visible
                          Member(f, "ListBoxGame").SelectedItem = "Two"
                          WhenShown(Of frmAskBox)(Sub(a) Member(a, "btnYes").PerformClick())
                          Member(f, "btnDelete").PerformClick()
                          ' Deleting "Two" after confirmation leaves two entries in the list.
                          left = Member(f, "ListBoxGame").Items.Count
                          WhenShown(Of frmAskBox)(Sub(a) Member(a, "btnYes").PerformClick())
                          Member(f, "btnDeleteAll").PerformClick()
                          Member(f, "btnCancel").PerformClick()
                      End Sub)
            End Sub)
        CallMember(board, "SelectLoadGame")
        Assert.Equal("Please select a filename from the list of saved games.", told)
        Assert.True(keptOpen)
        Assert.False(errorShown)
        Assert.Equal(2, left)
        ' Delete All, once confirmed, removes every saved game from the folder.
        Assert.Empty(Directory.GetFiles(ProgramFile("save"), "*.jzl"))
    End Sub

    <Test>
    Public Sub CloseEndsTheGameOnlyAfterConfirmation()
        Dim board As frmGBSqr54 = SolvedGame(frmGBSqr54.Sq54Pc9)
        ' Answering No keeps the game running.
        WhenShown(Of frmAskBox)(Sub(a) Member(a, "btnNo").PerformClick())
        Member(board, "btnClose").PerformClick()
        Assert.True(CBool(Member(board, "SqIsPlaying")))
        WhenShown(Of frmAskBox)(Sub(a) Member(a, "btnYes").PerformClick())
        Member(board, "btnClose").PerformClick()
        Assert.False(CBool(Member(board, "SqIsPlaying")))
        ' Answering Yes ends the game and brings back the preview and the shuffle button, while
        ' the close button is hidden.
        Assert.True(Member(board, "pcPreview").Visible And Member(board, "btnShuffle").Visible)
        Assert.False(Member(board, "btnClose").Visible)
    End Sub

    <Test>
    Public Sub WindowModeSwitchesToFullScreenAndBack()
        Dim board As frmGBSqr54 = SolvedGame(frmGBSqr54.Sq54Pc4)
        Dim width As Integer = board.Width
        ' OnClick is invoked through reflection because a label has no PerformClick.
        CallMember(Member(board, "lblWindowMode"), "OnClick", EventArgs.Empty)
        Assert.Equal(2, Member(board, "intWindowMode"))
        Assert.False(Member(board, "pnlDisplay").Visible Or Member(board, "pnlButtons").Visible)
        ' Mode 2 hides the display and button panels, so the window gets narrower.
        Assert.True(board.Width < width)
        CallMember(Member(board, "lblWindowMode"), "OnClick", EventArgs.Empty)
        Assert.Equal(1, Member(board, "intWindowMode"))
        Assert.True(Member(board, "pnlDisplay").Visible And Member(board, "pnlButtons").Visible)
        ' Switching back to mode 1 shows the panels again and restores the exact original width.
        Assert.Equal(width, board.Width)
    End Sub

End Class
