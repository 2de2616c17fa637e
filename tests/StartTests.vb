Imports System.IO
Imports System.Xml

''' <summary>
''' The menu, the board's start with its settings file, and the Best Time list.
''' </summary>
Public Class StartTests

    <Test>
    Public Sub MenuOpensTheBoardAndExitEnds()
        Dim menu As frmSelectPuzzle = Nothing
        Dim boardShowsPreview, menuHidden, menuBack As Boolean
        ' Start.Main blocks while the menu runs, so every answer is registered beforehand. The
        ' board's handler is registered inside the menu's handler, because the board only appears
        ' after btnSquare.
        WhenShown(Of frmSelectPuzzle)(
            Sub(m)
                menu = m
                WhenShown(Of frmGBSqr54)(
                    Sub(b)
                        boardShowsPreview = Not CBool(Member(b, "SqIsPlaying")) And Member(b, "pcPreview").Visible _
                            And Member(b, "lblRemarks").Text = "F R E E W A R E   R E L E A S E"
                        menuHidden = Not m.Visible
                        Member(b, "btnExit").PerformClick()
                    End Sub)
                ' btnSquare's click returns only once the board has been closed. By then the menu
                ' must be visible again.
                Member(m, "btnSquare").PerformClick()
                menuBack = m.Visible
                Member(m, "btnExit").PerformClick()
            End Sub)
        ' Start.Main is found and invoked through reflection, and it returns after btnExit ends
        ' the menu.
        GetType(frmSelectPuzzle).Assembly.GetType("Syreza.Start").GetMethod("Main").Invoke(Nothing, Nothing)
        Assert.Equal("Version 1.0 Build 0", Split(Member(menu, "lblFooter").Text, vbCrLf)(0))
        Assert.True(boardShowsPreview)
        Assert.True(menuHidden)
        Assert.True(menuBack)
        Assert.Empty(Directory.GetFileSystemEntries(ProgramFile(""), "*\*"))
    End Sub

    <Test>
    Public Sub OptionsSavedAsDefaultAreReadAtTheNextStart()
        Dim board As frmGBSqr54 = OpenBoard()
        WhenShown(Of frmOptions)(
            Sub(o)
                ' The dialog is set to the form colour, PictureBox29's colour is picked, and
                ' chkSave asks for it to be kept as the default.
                Member(o, "btnForm").PerformClick()
                CallMember(Member(o, "PictureBox29"), "OnClick", EventArgs.Empty)
                Member(o, "chkSave").Checked = True
                Member(o, "btnOK").PerformClick()
            End Sub)
        Member(board, "btnOptions").PerformClick()
        Dim config As String = File.ReadAllText(ProgramFile("syreza.exe.config"))
        ' The colour is stored as four numbers. The check in the new start expects these to come
        ' back as an opaque colour with red 0, green 0 and blue 192.
        Assert.Contains("<add key=""BCForm"" value=""255 0 0 192"" />", config)
        Assert.Contains("<add key=""TrialRelease"" value=""True"" />", config)

        ' InNewStart runs the check in a fresh domain, which reads the settings file just written.
        ' It returns Nothing when the check passes.
        Assert.Null(Runner.InNewStart(GetType(StartTests), "BoardHasTheSavedFormColour"))

        ' A settings file that cannot be written again is not passed over in silence.
        File.Delete(ProgramFile("syreza.exe.config"))
        ' A directory at the settings file's path makes writing the settings fail.
        Directory.CreateDirectory(ProgramFile("syreza.exe.config"))
        Dim told As Boolean
        WhenShown(Function(f) f.GetType().Name = "MessageBoxForm", Sub(f)
                                                                         told = True
                                                                         f.Close()
                                                                     End Sub)
        WhenShown(Of frmOptions)(Sub(o)
                                     Member(o, "chkSave").Checked = True
                                     Member(o, "btnOK").PerformClick()
                                 End Sub)
        Try
            Member(board, "btnOptions").PerformClick()
        Finally
            ' The directory must go even if the click throws, because the runner removes this path
            ' with File.Delete before the next test.
            Directory.Delete(ProgramFile("syreza.exe.config"))
        End Try
        Assert.True(told)
        board.Close()
    End Sub

    ''' <summary>
    ''' This method has no Test attribute, so it runs only through InNewStart.
    ''' </summary>
    Public Sub BoardHasTheSavedFormColour()
        Assert.Equal(Color.FromArgb(0, 0, 192).ToArgb(), OpenBoard().BackColor.ToArgb())
    End Sub

    <Test>
    Public Sub ASettingsFileThatIsNoTrialAsksForAProductKey()
        Dim board As frmGBSqr54 = OpenBoard()
        SetMember(board, "ReleaseIsFreeware", False)
        ' With ReleaseIsFreeware false, the file written is one that is not a trial, which makes
        ' the next start ask for a key.
        CallMember(board, "ReCreateConfig", ProgramFile("syreza.exe.config"))
        board.Close()
        Assert.Null(Runner.InNewStart(GetType(StartTests), "WrongOrEmptyKeyKeepsTheFreewareRelease"))
    End Sub

    Public Sub WrongOrEmptyKeyKeepsTheFreewareRelease()
        Dim emptyKeptOpen As Boolean
        ' The key prompt appears while OpenBoard is running, so its answers are registered first.
        ' OK with an empty box must keep the prompt open, and a wrong key is then entered.
        WhenShown(Of frmInputBox)(
            Sub(f)
                Member(f, "btnOK").PerformClick()
                emptyKeptOpen = f.Visible
                Member(f, "tbxInput").Text = "SYREZA-0000"
                Member(f, "btnOK").PerformClick()
            End Sub)
        Dim board As frmGBSqr54 = OpenBoard()
        Assert.True(emptyKeptOpen)
        ' Both answers leave the board in the freeware release.
        Assert.True(CBool(Member(board, "ReleaseIsFreeware")))
        Assert.Equal("F R E E W A R E   R E L E A S E", Member(board, "lblRemarks").Text)
    End Sub

    <Test>
    Public Sub BestTimeShowsTheSavedEntriesOfItsLevel()
        ' Opening a board creates the Best Time log in the save folder.
        OpenBoard()
        Dim log As New XmlDocument
        log.Load(ProgramFile("save/BestTime.log"))
        ' The fresh log holds 40 entries, all with an empty Name.
        Assert.Equal(40, log.SelectNodes("//*[@Name='']").Count)

        Dim first As XmlElement = CType(log.SelectSingleNode("/BestTime/ExtremeSquare/Extreme[@Rank='1']"), XmlElement)
        first.SetAttribute("Name", "Ann")
        first.SetAttribute("Time", "0.1:2:3")
        first.SetAttribute("Moves", "321")
        first.SetAttribute("Image", "Syreza Square Diced")
        log.Save(ProgramFile("save/BestTime.log"))
        ' ReadData loads the edited file again, so the list shows the entry that was changed.
        BestTime.ReadData()

        ' Level chooses which panel of tabs shows and which entries fill the labels.
        Dim list As New frmBestTime With {.Level = "Extreme Square"}
        WhenShown(Of frmBestTime)(
            Sub(f)
                Assert.True(Member(f, "pnlExtremeTabs").Visible)
                Assert.False(Member(f, "pnlSimpleTabs").Visible)
                Assert.Equal("Ann", Member(f, "lblN1").Text)
                Assert.Equal("0.1:2:3", Member(f, "lblT1").Text)
                Assert.Equal("321", Member(f, "lblM1").Text)
                ' Rank 2 is still empty, so its name label is blank.
                Assert.Equal("", Member(f, "lblN2").Text)
                Member(f, "btnClose").PerformClick()
            End Sub)
        list.ShowDialog()
    End Sub

    ''' <summary>
    ''' A finish in the Standard list; name is typed at the prompt when it ranks.
    ''' </summary>
    Private Function Finish(ByVal seconds As Integer, ByVal moves As Integer, ByVal name As String) As Boolean
        ' The finish is described through BestTime.Player's shared fields, which IsTopTen reads.
        BestTime.Player.TimeSpan = TimeSpan.FromSeconds(seconds)
        BestTime.Player.Moves = moves
        BestTime.Player.Image = "Syreza Square"
        ' A name handler is registered only when the finish is expected to rank. Otherwise no
        ' prompt would show and the timer would still be polling.
        If name IsNot Nothing Then
            WhenShown(Of frmInputBox)(Sub(f)
                                          Member(f, "tbxInput").Text = name
                                          Member(f, "btnOK").PerformClick()
                                      End Sub)
        End If
        Return BestTime.IsTopTen("Standard Square", "")
    End Function

    <Test>
    Public Sub BestTimeRanksByTimeThenByMovesAndKeepsTen()
        OpenBoard()
        ' A first record whose name prompt is closed without OK is saved with no name.
        WhenShown(Function(f) f.GetType().Name = "MessageBoxForm", Sub(f) f.Close())
        WhenShown(Of frmInputBox)(Sub(f)
                                      Member(f, "tbxInput").Text = "Unsaid"
                                      f.Close()
                                  End Sub)
        Assert.True(Finish(50, 10, Nothing))
        Dim log As New XmlDocument
        log.Load(ProgramFile("save/BestTime.log"))
        ' 50 seconds is written as "0.0:0:50".
        Assert.Equal("", log.SelectSingleNode("/BestTime/StandardSquare/Standard[@Time='0.0:0:50']/@Name").Value)
        ' CreateData starts the list again from empty entries before the ranking is checked.
        BestTime.CreateData()

        ' Ten finishes at 100 s to 1000 s with 10 moves fill the list, with P1 at rank 1 and P10
        ' at rank 10.
        For i As Integer = 1 To 10
            Assert.True(Finish(i * 100, 10, "P" & i))
        Next
        ' An equal time ranks above with fewer moves and below with as many or more.
        Assert.True(Finish(1000, 5, "Fewer"))
        Assert.Equal("Fewer", BestTime.Standard(10).Name)
        ' The same 1000 s with 5 moves only ties Fewer, so it does not rank. 2000 s is slower than
        ' every entry.
        Assert.False(Finish(1000, 5, Nothing))
        Assert.False(Finish(2000, 1, Nothing))
        ' 150 s falls between P1 and P2, so Quick takes rank 2 and pushes Fewer off the end.
        Assert.True(Finish(150, 10, "Quick"))
        Assert.Equal({"P1", "Quick", "P2", "P3", "P4", "P5", "P6", "P7", "P8", "P9"},
                     BestTime.Standard.Skip(1).Select(Function(e) e.Name).ToArray())
        Assert.Contains("<Standard Rank=""2"" Name=""Quick"" Time=""0.0:2:30"" Moves=""10"" Image=""Syreza Square"" />",
                        File.ReadAllText(ProgramFile("save/BestTime.log")))
    End Sub

End Class
