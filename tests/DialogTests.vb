Imports System.IO
Imports System.Runtime.InteropServices

''' <summary>
''' The New Game dialog, the themes and sounds of Options, and Help, with the files they read.
''' </summary>
Public Class DialogTests

    <Test>
    Public Sub NewGameListsTheSyrezaPicturesAndSetsTheChoice()
        ' A picture whose date is not the listed one is left out.
        Dim boxed As String = ProgramFile("graphics/images/Square/Syreza Square Boxed.png")
        ' The original write time is kept so the Finally block can put it back even when an
        ' assertion fails.
        Dim released As Date = File.GetLastWriteTime(boxed)
        File.SetLastWriteTime(boxed, Now)
        ' The day comes first in the dates of this culture.
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        ' The previous culture is saved just above and restored in the Finally block, so later
        ' tests keep their own date format.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        Try
            Dim board As frmGBSqr54 = OpenBoard()
            Dim listed As String() = Nothing
            ' These flags are set inside the dialog handlers and only checked after the New Game
            ' click has returned.
            Dim askedBeforeExtreme, keptOpen As Boolean
            WhenShown(Of frmNewGame)(
                Sub(f)
                    ' A Label has no PerformClick, so its protected OnClick is called directly to
                    ' switch to the image tab.
                    CallMember(Member(f, "lblImageTabButton"), "OnClick", EventArgs.Empty)
                    ' Other Images, its file dialog cancelled, leaves New Game open.
                    WhenShown(Function(d) d.GetType().Name = "DialogForm", Sub(d) d.Close())
                    Member(f, "btnOtherImages").PerformClick()
                    ' The remaining steps run through Later, so keptOpen records whether f is
                    ' still visible after Other Images has been handled.
                    Later(Sub()
                              keptOpen = f.Visible
                              ' This handler answers yes to the question that the 16-piece choice
                              ' below raises. That answer is what makes the board show "Extreme
                              ' Square" afterwards.
                              WhenShown(Of frmAskBox)(Sub(a)
                                                          askedBeforeExtreme = True
                                                          Member(a, "btnYes").PerformClick()
                                                      End Sub)
                              f.rbtSq54Pc16.Checked = True
                              Dim view As ListView = Member(f, "ListViewImages")
                              ' The names are sorted so the check does not depend on the ListView
                              ' order. The result is five names, with Boxed absent because its
                              ' date was changed above.
                              listed = view.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).OrderBy(Function(t) t).ToArray()
                              ' Selecting the item and then raising OnItemActivate acts like
                              ' activating it with the mouse or keyboard.
                              view.Items.Cast(Of ListViewItem).First(Function(i) i.Text = "Syreza Square Diced").Selected = True
                              CallMember(view, "OnItemActivate", EventArgs.Empty)
                              Assert.Equal("Syreza Square Diced", Member(f, "lblImageName").Text)
                              Assert.True(Member(f, "rbtLandscape").Checked)
                              ' Changing to portrait adds " Portrait" to the name: "Syreza Square
                              ' Diced" becomes "Syreza Square Diced Portrait".
                              Member(f, "rbtPortrait").Checked = True
                              Assert.Equal("Syreza Square Diced Portrait", Member(f, "lblImageName").Text)
                              Member(f, "btnOK").PerformClick()
                          End Sub)
                End Sub)
            ' The whole New Game script above runs inside this click, and the asserts below read
            ' the values it captured.
            Member(board, "btnNewGame").PerformClick()
            Assert.True(keptOpen)
            Assert.Equal({"Syreza Square", "Syreza Square Diced", "Syreza Square Framed", "Syreza Square Numbered", "Syreza Square Rainbow"}, listed)
            Assert.True(askedBeforeExtreme)
            Assert.Equal("Extreme Square", Member(board, "lblShape").Text)
            Assert.Equal("Syreza Square Diced Portrait", Member(board, "lblImageName").Text)
            Assert.False(CBool(Member(board, "ImageIsLandscape")))
            ' A portrait picture gives a preview that is taller than it is wide.
            Assert.True(Member(board, "pcPreview").Height > Member(board, "pcPreview").Width)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
            File.SetLastWriteTime(boxed, released)
        End Try
    End Sub

    <Test>
    Public Sub APortraitTwinThatIsMissingKeepsTheLandscapePicture()
        Dim twin As String = ProgramFile("graphics/images/Square/Syreza Square Rainbow Portrait._pn")
        ' The portrait twin is moved aside for the test and moved back in the Finally block.
        File.Move(twin, twin & ".away")
        Try
            Dim told As String = Nothing
            WhenShown(Of frmNewGame)(
                Sub(f)
                    CallMember(Member(f, "lblImageTabButton"), "OnClick", EventArgs.Empty)
                    Dim view As ListView = Member(f, "ListViewImages")
                    ' There are six items here, one more than in the first test, because Boxed
                    ' keeps its listed date.
                    Assert.Equal(6, view.Items.Count)
                    view.Items.Cast(Of ListViewItem).First(Function(i) i.Text = "Syreza Square Rainbow").Selected = True
                    CallMember(view, "OnItemActivate", EventArgs.Empty)
                    ' The handler is set up before the portrait click because that click raises
                    ' the message box.
                    WhenShown(Of frmMsgBox)(Sub(m)
                                                told = Member(m, "lblMsg").Text
                                                Member(m, "btnOK").PerformClick()
                                            End Sub)
                    Member(f, "rbtPortrait").Checked = True
                    ' When the twin is missing, the radio buttons fall back to landscape and the
                    ' picture name stays the same.
                    Assert.True(Member(f, "rbtLandscape").Checked)
                    Assert.Equal("Syreza Square Rainbow", Member(f, "lblImageName").Text)
                    Member(f, "btnOK").PerformClick()
                End Sub)
            ' The board opens after the handler is registered, so the script above runs when
            ' btnNewGame is clicked.
            Dim board As frmGBSqr54 = OpenBoard()
            Member(board, "btnNewGame").PerformClick()
            Assert.Contains("Cannot change the orientation", told)
            Assert.Equal("Syreza Square Rainbow", Member(board, "lblImageName").Text)
            Assert.True(CBool(Member(board, "ImageIsLandscape")))
        Finally
            File.Move(twin & ".away", twin)
        End Try
    End Sub

    <Test>
    Public Sub ThemesLoadTheirTexturesTexturedOffAndRestoreClearThem()
        Dim board As frmGBSqr54 = OpenBoard()
        WhenShown(Of frmOptions)(
            Sub(o)
                ' Purple is clicked last, which is why picGameboard is expected to be purple after
                ' the loop.
                For Each theme As String In {"btnBlack", "btnSilver", "btnGold", "btnMaroon", "btnMarbleWheat", "btnDarkTeal", "btnSlateBlue", "btnNavy", "btnPurple"}
                    Member(o, theme).PerformClick()
                    Assert.True(File.Exists(o.strBIGameboard))
                    Assert.NotNull(Member(o, "pnlGameboard").BackgroundImage)
                    ' The form panel has a background image exactly when the theme sets strBIForm.
                    Assert.Equal(o.strBIForm IsNot Nothing, Member(o, "pnlForm").BackgroundImage IsNot Nothing)
                Next
                Assert.Equal(Color.Purple, Member(o, "picGameboard").BackColor)
                ' Turning off Textured clears the board texture but keeps the purple colour, as
                ' the board checks below confirm.
                Member(o, "chkboxTextured").Checked = False
                Assert.Null(Member(o, "pnlGameboard").BackgroundImage)
                Member(o, "btnOK").PerformClick()
            End Sub)
        Member(board, "btnOptions").PerformClick()
        Assert.Equal(Color.Purple, Member(board, "BCGameboard"))
        Assert.Null(Member(board, "strBIGameboard"))
        Assert.Null(Member(board, "pnlGBSqr").BackgroundImage)

        WhenShown(Of frmOptions)(
            Sub(o)
                Member(o, "btnGold").PerformClick()
                ' Default resets the colour to BCGameboardDef and removes the texture, even right
                ' after Gold.
                Member(o, "btnDefault").PerformClick()
                Assert.Equal(frmSelectPuzzle.BCGameboardDef, Member(o, "picGameboard").BackColor)
                Assert.Null(Member(o, "pnlGameboard").BackgroundImage)
                ' Cancel discards Gold and Default, so the board is still purple afterwards.
                Member(o, "btnCancel").PerformClick()
            End Sub)
        Member(board, "btnOptions").PerformClick()
        Assert.Equal(Color.Purple, Member(board, "BCGameboard"))
    End Sub

    ''' <summary>
    ''' dup and dup2 work on operating-system file descriptors, so writes to descriptor 2 from any
    ''' code in the process are captured.
    ''' </summary>
    <DllImport("libc")>
    Private Shared Function dup(ByVal fd As Integer) As Integer
    End Function

    <DllImport("libc")>
    Private Shared Function dup2(ByVal fd As Integer, ByVal fd2 As Integer) As Integer
    End Function

    ''' <summary>
    ''' What the sound stand-in writes to standard error while action runs.
    ''' </summary>
    Private Function StandardErrorOf(ByVal action As Action) As String
        Dim path As String = IO.Path.GetTempFileName()
        Using f As New FileStream(path, FileMode.Create)
            ' A copy of descriptor 2 is kept so standard error can be pointed back after the
            ' action.
            Dim saved As Integer = dup(2)
            ' Descriptor 2 now points at the temporary file.
            dup2(f.SafeFileHandle.DangerousGetHandle().ToInt32(), 2)
            action()
            dup2(saved, 2)
        End Using
        ' The file is read only after the Using block has closed the stream.
        Return File.ReadAllText(path)
    End Function

    <Test>
    Public Sub TheChosenSoundPlaysAtItsPreviewAndAtEachRotation()
        Dim board As frmGBSqr54 = OpenBoard()
        CallMember(board, "StartGame", True)
        WhenShown(Of frmOptions)(Sub(o)
                                     Member(o, "rbtSoundBird").Checked = True
                                     Member(o, "btnOK").PerformClick()
                                 End Sub)
        Dim bird As String = "PlaySound: " & ProgramFile("sounds/jbird.wav")
        ' Contains is used because the Options click can write more than the sound line. The bird
        ' line comes from the preview when the radio button is checked.
        Assert.Contains(bird, StandardErrorOf(Sub() Member(board, "btnOptions").PerformClick()))
        ' After Trim, the output must equal the single bird line, so one right-click rotation
        ' plays the sound exactly once.
        Assert.Equal(bird, StandardErrorOf(Sub() Click(20, MouseButtons.Right)).Trim())
    End Sub

    <Test>
    Public Sub EveryHelpTopicShowsItsPage()
        ' Each key is a topic number and each value is how many sub-topic buttons it has; for
        ' example, topic 2 has btnH2_01 through btnH2_06.
        Dim subTopics As New Dictionary(Of Integer, Integer) From {{2, 6}, {4, 7}, {5, 4}, {6, 8}}
        WhenShown(Of frmHelp)(
            Sub(h)
                Assert.Equal("Syreza Puzzle", Member(h, "lblProductName").Text)
                Assert.Equal("Version 1.0 Build 0", Member(h, "lblProductVersion").Text)
                Assert.Equal("F R E E W A R E   R E L E A S E", Member(h, "lblRemarks").Text)
                Assert.StartsWith("Copyright © 2017", Member(h, "lblCopyright").Text)
                ' Topics without sub-topics are checked by their page starting with the button's
                ' own text.
                For k As Integer = 1 To 7
                    Member(h, "btn" & k).PerformClick()
                    Dim page As RichTextBox = Member(h, "rtbH" & k)
                    If Not subTopics.ContainsKey(k) Then
                        Assert.StartsWith(Member(h, "btn" & k).Text, page.Text)
                        Continue For
                    End If
                    For j As Integer = 1 To subTopics(k)
                        ' The name is built as "btnH" & k & "_0" & j; for example, k = 6 and j = 8
                        ' gives btnH6_08. The zero prefix only fits single-digit j.
                        Dim topic As Button = Member(h, "btnH" & k & "_0" & j)
                        topic.PerformClick()
                        Assert.StartsWith(topic.Text, page.Text)
                    Next
                Next
                Member(h, "btnClose").PerformClick()
            End Sub)
        ' The dialog is shown modally, and the handler's btnClose click is what lets ShowDialog
        ' return.
        Using help As New frmHelp
            help.ShowDialog()
        End Using
    End Sub

End Class
