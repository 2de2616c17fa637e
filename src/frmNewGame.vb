''' <summary>
''' Lets the player choose a puzzle level and a picture, with the caller setting the public fields
''' before showing the form and reading the image fields afterwards. On load it checks the radio
''' button for Level, fills the Syreza name and size tables, and flags whether the current picture
''' matches a table entry by name alone or also by timestamp and length. It then applies the
''' orientation and shows the preview. The image tab builds its thumbnail list from ImagesPath on
''' first visit, and choosing a thumbnail or another file replaces imgOpen, its path, its name and
''' its orientation. For a Syreza picture, the orientation buttons swap between its landscape ".png"
''' file and its portrait "._pn" file once the target passes the same timestamp and length test.
''' </summary>
Public Class frmNewGame

    ''' <summary>
    ''' Expected range is 1 to 4, matching the 4, 9, 16 and 25 piece buttons in the load handler;
    ''' any other value leaves every level button as the designer set it.
    ''' </summary>
    Public Level As Integer
    Public strImageFullname As String
    Public strImageName As String
    Public imgOpen As Image
    Public ImageIsLandscape As Boolean
    Public ImagesPath As String
    ''' <summary>
    ''' nShort, nLong and nCells only feed the grid-size label, where landscape shows nShort rows by
    ''' nLong columns and portrait swaps them.
    ''' </summary>
    Public nShort As Integer
    Public nLong As Integer
    Public nCells As Integer
    Public ReleaseIsFreeware As Boolean

    ''' <summary>
    ''' Maps a thumbnail's ImageList index to its file path; entries 0 to 100 are usable, filled in
    ''' order by CreateLargeImageListView.
    ''' </summary>
    Dim strFileFullname(100) As String
    Dim ListViewIsCreated As Boolean = False
    Dim OKToExit As Boolean = True
    ''' <summary>
    ''' True only when name, timestamp and byte length all match a table entry.
    ''' </summary>
    Dim SyrezaImageIsSelected As Boolean
    ''' <summary>
    ''' True when the name alone matches; this flag, not the stricter one, lets the orientation
    ''' buttons swap files.
    ''' </summary>
    Dim SyrezaImageNameIsSelected As Boolean
    ''' <summary>
    ''' Stays True until the end of the load handler, so the freeware level check resets quietly
    ''' instead of asking while the form is being set up.
    ''' </summary>
    Dim FirstLoad As Boolean = True

    ''' <summary>
    ''' The number of Syreza pictures. Each has a landscape and a portrait file, so the name and
    ''' size tables below hold twice as many.
    ''' </summary>
    Const ImgCount As Integer = 6

    ''' <summary>
    ''' A portrait file's name is the landscape name without ".png" plus PortraitAddName and this
    ''' extension; for example "Syreza Square Boxed.png" pairs with "Syreza Square Boxed
    ''' Portrait._pn".
    ''' </summary>
    Const ImgFilenameLExt As String = ".png"
    Const ImgFilenamePExt As String = "._pn"
    Const PortraitAddName As String = " Portrait"
    ''' <summary>
    ''' Indexes 1 to 6 hold landscape files and 7 to 12 the portrait files in the same order, so
    ''' entry k and entry k + 6 are one picture; index 0 is never set.
    ''' </summary>
    Dim strFName(ImgCount * 2) As String
    Dim intFSize(ImgCount * 2) As Integer
    ''' <summary>
    ''' Every genuine file must carry exactly this last-write time, compared through FileDateTime.
    ''' </summary>
    Dim dateImgFiles As Date

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Sizes are byte lengths compared with FileLen, and each size sits at the same index as its
    ''' file name.
    ''' </summary>
    Private Sub DefineStartImagesFilenames()
        dateImgFiles = New Date(2005, 5, 20, 21, 0, 0)

        strFName(1) = "Syreza Square.png"
        strFName(2) = "Syreza Square Boxed.png"
        strFName(3) = "Syreza Square Diced.png"
        strFName(4) = "Syreza Square Framed.png"
        strFName(5) = "Syreza Square Numbered.png"
        strFName(6) = "Syreza Square Rainbow.png"

        strFName(7) = "Syreza Square Portrait._pn"
        strFName(8) = "Syreza Square Boxed Portrait._pn"
        strFName(9) = "Syreza Square Diced Portrait._pn"
        strFName(10) = "Syreza Square Framed Portrait._pn"
        strFName(11) = "Syreza Square Numbered Portrait._pn"
        strFName(12) = "Syreza Square Rainbow Portrait._pn"

        intFSize(1) = 18986
        intFSize(2) = 7675
        intFSize(3) = 32639
        intFSize(4) = 18947
        intFSize(5) = 488916
        intFSize(6) = 7782

        intFSize(7) = 18129
        intFSize(8) = 7320
        intFSize(9) = 31311
        intFSize(10) = 18087
        intFSize(11) = 459059
        intFSize(12) = 7463
    End Sub

    Private Sub frmNewGame_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Display game level from user preference
        Select Case Level
            ' Each case checks the button and copies its caption into the level label; checking it
            ' also fires the button's CheckedChanged handler.
            Case 1
                rbtSq54Pc4.Checked = True
                lblGameLevel.Text = rbtSq54Pc4.Text
            Case 2
                rbtSq54Pc9.Checked = True
                lblGameLevel.Text = rbtSq54Pc9.Text
            Case 3
                rbtSq54Pc16.Checked = True
                lblGameLevel.Text = rbtSq54Pc16.Text
            Case 4
                rbtSq54Pc25.Checked = True
                lblGameLevel.Text = rbtSq54Pc25.Text
        End Select

        'initialize filenames and file sizes used for Syreza identification
        DefineStartImagesFilenames()

        'Check if the selected image is in Syreza image filenames collection
        CheckIfSyrezaImageIsSelected()

        ' This must run after CheckIfSyrezaImageIsSelected. Checking Portrait fires its handler,
        ' and that handler may switch the image file based on the flags set there. rbtLandscape
        ' starts checked, so setting it again fires nothing.
        If ImageIsLandscape Then
            rbtLandscape.Checked = True
        Else
            rbtPortrait.Checked = True
        End If

        'Setup image orientation
        UpdateImageOrientation()

        'Display selected image orientation for previewing
        picPreview.Image = imgOpen.GetThumbnailImage(96, 64, Nothing, Nothing)
        ' The preview is filled here directly, because the orientation handlers only redraw it
        ' after switching a Syreza file.
        lblImageName.Text = strImageName

        'Show "Select Puzzle Level" tab as default
        ShowSelectPuzzleLevel()

        ' From here on, choosing a freeware-limited level shows the Yes/No prompt.
        FirstLoad = False
    End Sub

    Private Sub frmNewGame_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' btnOtherImages sets DialogResult OK at the end of its click, which would close the form.
        ' Its handler clears OKToExit, so exactly one close is cancelled here and the flag is reset.
        If OKToExit = False Then
            OKToExit = True
            e.Cancel = True
        End If
    End Sub


    'Double click the list view to exit dialog and retain selected image
    Private Sub ListViewImages_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListViewImages.DoubleClick
        ' Setting DialogResult on a modal form already ends it; Close is called as well.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub


    'Rename image file by appending "_err" if deleted or changed
    Private Sub RenameFileWithError(ByVal fName As String, ByVal fFullname As String)
        'Rename file and display error message
        Dim theMsgBox As New frmMsgBox
        theMsgBox.lblText.Text = "Syreza Image Changed"
        theMsgBox.lblMsg.Text = fName & " image was revised.  The file may not be included in the Syreza images selection."
        theMsgBox.Dispose()
        Try
            ' Rename fails when the target name exists, so an older "_err" copy is cleared first;
            ' attributes are reset to Normal so read-only files can be deleted and renamed.
            If System.IO.File.Exists(fFullname & "_err") Then
                SetAttr(fFullname & "_err", FileAttribute.Normal)
                System.IO.File.Delete(fFullname & "_err")
            End If
            SetAttr(fFullname, FileAttribute.Normal)
            Rename(fFullname, fFullname & "_err")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The two panels act as tabs, and each switch hides one before showing the other, so only one
    ''' is visible.
    ''' </summary>
    Private Sub ShowSelectPuzzleLevel()
        pnlSelectImage.Hide()
        pnlSelectPuzzleLevel.Show()
    End Sub

    Private Sub ShowSelectImage()
        pnlSelectPuzzleLevel.Hide()
        pnlSelectImage.Show()
    End Sub

    Private Sub lblPuzzleLevelTabButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LblPuzzleLevelTabButton.Click
        ShowSelectPuzzleLevel()
    End Sub

    ''' <summary>
    ''' The label acts as a tab button, black while the pointer is over it and light gray otherwise.
    ''' </summary>
    Private Sub lblPuzzleLevelTabButton_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LblPuzzleLevelTabButton.MouseMove
        LblPuzzleLevelTabButton.ForeColor = Color.Black
    End Sub

    Private Sub lblPuzzleLevelTabButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LblPuzzleLevelTabButton.MouseLeave
        LblPuzzleLevelTabButton.ForeColor = Color.LightGray
    End Sub

    Private Sub lblImageTabButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblImageTabButton.Click
        ShowSelectImage()
        ' Scanning the folder and loading every picture is slow, so the thumbnails are built once
        ' per form instance with a wait cursor shown.
        If ListViewIsCreated = False Then
            ListViewIsCreated = True
            Me.Cursor = Cursors.WaitCursor
            CreateLargeImageListView()
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub lblImageTabButton_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblImageTabButton.MouseMove
        lblImageTabButton.ForeColor = Color.Black
    End Sub

    Private Sub lblImageTabButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblImageTabButton.MouseLeave
        lblImageTabButton.ForeColor = Color.LightGray
    End Sub

    Private Sub rbtSq54Pc4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtSq54Pc4.CheckedChanged
        If rbtSq54Pc4.Checked Then lblGameLevel.Text = rbtSq54Pc4.Text
    End Sub

    Private Sub rbtSq54Pc9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtSq54Pc9.CheckedChanged
        If rbtSq54Pc9.Checked Then lblGameLevel.Text = rbtSq54Pc9.Text
    End Sub

    Private Sub rbtSq54Pc16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtSq54Pc16.CheckedChanged
        ' Both upper levels show the freeware notice when chosen; the two lower levels never do.
        If rbtSq54Pc16.Checked Then
            lblGameLevel.Text = rbtSq54Pc16.Text
            If ReleaseIsFreeware Then DisplayFreewareMessage("Extreme Square")
        End If
    End Sub

    Private Sub rbtSq54Pc25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtSq54Pc25.CheckedChanged
        If rbtSq54Pc25.Checked Then
            lblGameLevel.Text = rbtSq54Pc25.Text
            If ReleaseIsFreeware Then DisplayFreewareMessage("Genius Square")
        End If
    End Sub

    ''' <summary>
    ''' Shows the notice, then returns to the 4-piece level without asking.
    ''' </summary>
    Private Sub DisplayFreewareMessageAndResetLevel()
        Dim theMsgBox As New frmMsgBox
        theMsgBox.MsgBox("F R E E W A R E   R E L E A S E", "Extreme and Genius Square puzzle levels are available only on standard releases.  Please visit http://www.updates.example for updates on latest releases.")
        theMsgBox.Dispose()
        rbtSq54Pc4.Checked = True
        lblGameLevel.Text = rbtSq54Pc4.Text
    End Sub

    Private Sub DisplayFreewareMessage(ByVal SelectedLevel As String)
        ' During load, a limited level loaded from Level is replaced by the 4-piece level with no
        ' dialog.
        If FirstLoad Then
            rbtSq54Pc4.Checked = True
            lblGameLevel.Text = rbtSq54Pc4.Text
            Exit Sub
        End If

        Dim theMsgBox As New frmAskBox
        theMsgBox.lblText.Text = "F R E E W A R E   R E L E A S E"
        ' 100 * 0.3 evaluates to 30, so the message reads "... limited to 30% completion.
        ' Proceed?".
        theMsgBox.lblMsg.Text = (SelectedLevel & " level for this release is limited to " & CType(100 * 0.3, Integer).ToString() & "% completion.  Proceed?")
        ' Any answer other than Yes, including closing the box, returns the choice to the 4-piece
        ' level.
        If theMsgBox.ShowDialog() <> Windows.Forms.DialogResult.Yes Then
            rbtSq54Pc4.Checked = True
            lblGameLevel.Text = rbtSq54Pc4.Text
        End If
        theMsgBox.Dispose()
    End Sub

    'Initialize list view and image list to show game image thumbnails
    Private Sub CreateLargeImageListView()
        ' Sorting orders items by their text, but each item keeps its ImageIndex, which is what
        ' ties it to its path in strFileFullname.
        ListViewImages.View = View.LargeIcon
        ListViewImages.Sorting = SortOrder.Ascending
        ImgLstSyrezaSquare.Images.Clear()
        With ImgLstSyrezaSquare
            .ImageSize = New Size(132, 88)
        End With

        Dim intIndex As Integer
        Try
            ListViewImages.Items.Clear()
            Dim nItem As Integer = 0


            'Display landscape Syreza images
            Dim oneFI As System.IO.FileInfo
            ' Files are compared only with landscape entries 1 to ImgCount, so portrait "._pn"
            ' files never appear in the list.
            Dim di As New System.IO.DirectoryInfo(ImagesPath)
            For Each oneFI In di.GetFiles
                For intIndex = 1 To ImgCount
                    ' And does not short-circuit, so each file's timestamp and length are read for
                    ' every table entry it is compared with.
                    If oneFI.Name = strFName(intIndex) And FileDateTime(oneFI.FullName) = dateImgFiles And FileLen(oneFI.FullName) = intFSize(intIndex) Then

                        Try
                            Dim imgFull As Image = Image.FromFile(oneFI.FullName)
                            ' An image and an item are added together only on success, so nItem is
                            ' both the next ImageList index and the next strFileFullname slot.
                            ImgLstSyrezaSquare.Images.Add(imgFull.GetThumbnailImage(132, 88, Nothing, Nothing))
                            ' Only the thumbnail is kept; disposing the full image releases the
                            ' file opened by FromFile.
                            imgFull.Dispose()
                            ' Drops the four-character ".png"; for example "Syreza Square
                            ' Diced.png" is listed as "Syreza Square Diced".
                            ListViewImages.Items.Add(Mid(oneFI.Name, 1, oneFI.Name.Length - 4), nItem)
                            strFileFullname(nItem) = oneFI.FullName.ToString
                            nItem = nItem + 1

                        Catch ex As Exception
                            'Problem with Image - ignore this image
                        End Try
                        ' A file can match at most one name, so the scan moves on to the next
                        ' file.
                        Exit For
                    End If
                Next
            Next

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    'Single click a list view item to show the selected Syreza image
    Private Sub ListViewImages_ItemActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListViewImages.ItemActivate
        ImageSelected()
    End Sub

    Private Sub ImageSelected()
        Dim lvItem As ListViewItem
        Dim lv As ListView.SelectedListViewItemCollection = ListViewImages.SelectedItems

        For Each lvItem In lv

            ' If the load fails, the previous path and name are put back with the image.
            Dim tempImageFullname As String = strImageFullname
            Dim tempImageName As String = strImageName
            'Retrieve image index to load and display the selected image
            strImageFullname = strFileFullname(lvItem.ImageIndex)
            ' The item's text is the picture's name. Mono's ListViewItem.ToString gives
            ' "ListViewItem: text", without the braces of "ListViewItem: {text}", so the name is
            ' taken from Text.
            strImageName = lvItem.Text
            Dim tempImgOpen As Image = imgOpen
            Try
                imgOpen = Image.FromFile(strImageFullname)
                ' Only verified files reach the list, so both Syreza flags can be set without
                ' testing again.
                SyrezaImageIsSelected = True
                SyrezaImageNameIsSelected = True
            Catch ex As Exception
                imgOpen = tempImgOpen
                strImageFullname = tempImageFullname
                strImageName = tempImageName
            End Try

            ' A square picture counts as landscape; for example 100 by 100 gives True.
            If imgOpen.Width >= imgOpen.Height Then
                ImageIsLandscape = True
            Else
                ImageIsLandscape = False
            End If
            ' Checking the matching orientation button fires its handler, which may switch the
            ' Syreza file before the preview is redrawn.
            UpdateImageOrientation()

            'Display selected image orientation for previewing
            UpdateImagePreviewAndNameDisplay()

        Next
    End Sub

    Private Sub btnOtherImages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOtherImages.Click
        Dim openFD As Windows.Forms.OpenFileDialog
        Me.Cursor = Cursors.WaitCursor
        Dim strSelectedImage As String
        ' Cleared before anything can fail, so the close triggered by the DialogResult at the end
        ' of this handler is cancelled.
        OKToExit = False

        openFD = New System.Windows.Forms.OpenFileDialog
        openFD.Title = "Select Image File"
        openFD.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        openFD.Filter = "Image Files (*.BMP;*.JPG;*.GIF;*.PNG)|*.BMP;*.JPG;*.GIF;*.PNG|All files (*.*)|*.*"
        openFD.FilterIndex = 1
        openFD.Multiselect = False
        openFD.ReadOnlyChecked = True
        openFD.CheckFileExists = True
        openFD.ValidateNames = True
        Try
            If openFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Me.Refresh()
                If Len(openFD.FileName) > 0 Then
                    strSelectedImage = openFD.FileName
                    Try
                        ' The image is loaded before the path and name change, so an unreadable
                        ' file leaves all three as they were.
                        imgOpen = Image.FromFile(strSelectedImage)
                        strImageFullname = strSelectedImage
                        Dim fi As New IO.FileInfo(strImageFullname)
                        ' Drops the extension and its dot. For example, "photo.jpeg" becomes
                        ' "photo".
                        strImageName = IO.Path.GetFileNameWithoutExtension(fi.Name)
                        ' A file picked here never counts as Syreza, so the orientation buttons
                        ' only relabel it and never swap files.
                        SyrezaImageIsSelected = False
                        SyrezaImageNameIsSelected = False
                        If imgOpen.Width >= imgOpen.Height Then
                            ImageIsLandscape = True
                        Else
                            ImageIsLandscape = False
                        End If
                        UpdateImageOrientation()
                        UpdateImagePreviewAndNameDisplay()
                    Catch ex As Exception
                        MsgBox(strSelectedImage & " is not a valid image file.", MsgBoxStyle.Exclamation, openFD.Title)
                    End Try
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            If Not openFD Is Nothing Then
                openFD.Dispose()
            End If
        End Try
        Me.Cursor = Cursors.Default
        ' Set whether a file was chosen, the dialog was cancelled or the load failed.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub DisplayFreewareMessageReOtherImages()
        Dim theMsgBox As New frmMsgBox
        theMsgBox.MsgBox("F R E E W A R E   R E L E A S E", "Only Syreza images are " & vbCrLf & "available on this release." & vbCrLf & "Please visit http://www.updates.example for updates on standard releases, which allow you to load other pictures.")
        theMsgBox.Dispose()
    End Sub

    'Check if selected image name, file size and file date indicate a genuine Syreza image
    Private Sub CheckIfSyrezaImageIsSelected()
        ' Both flags start False, so a name matching no entry leaves the picture treated as an
        ' ordinary image.
        SyrezaImageIsSelected = False
        SyrezaImageNameIsSelected = False
        Dim intIndex As Integer
        For intIndex = 1 To ImgCount * 2 'ImgCount(==6)
            ' strImageName carries no extension, so both extensions are tried; a name with
            ' matching text but a different timestamp or length sets only the name flag.
            If strImageName & ImgFilenameLExt = strFName(intIndex) Or strImageName & ImgFilenamePExt = strFName(intIndex) Then
                'Image name selected is in Syreza image filenames collection
                SyrezaImageNameIsSelected = True
                If FileDateTime(strImageFullname) = dateImgFiles And FileLen(strImageFullname) = intFSize(intIndex) Then
                    'Selected image is a genuine Syreza image
                    SyrezaImageIsSelected = True
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' rbtLandscape and rbtImageLandscape, like the two portrait buttons, are kept in step.
    ''' UpdateImageOrientation checks the twin, whose handler runs the file check a second time.
    ''' </summary>
    Private Sub rbtLandscape_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtLandscape.CheckedChanged
        If rbtLandscape.Checked Then
            ImageIsLandscape = True
            CheckSyrezaImageBasedOnOrientation()
            UpdateImageOrientation()
        End If
    End Sub

    Private Sub rbtPortrait_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtPortrait.CheckedChanged
        If rbtPortrait.Checked Then
            ImageIsLandscape = False
            CheckSyrezaImageBasedOnOrientation()
            UpdateImageOrientation()
        End If
    End Sub

    Private Sub rbtImageLandscape_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtImageLandscape.CheckedChanged
        If rbtImageLandscape.Checked Then
            ImageIsLandscape = True
            CheckSyrezaImageBasedOnOrientation()
            UpdateImageOrientation()
        End If
    End Sub

    Private Sub rbtImagePortrait_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtImagePortrait.CheckedChanged
        If rbtImagePortrait.Checked Then
            ImageIsLandscape = False
            CheckSyrezaImageBasedOnOrientation()
            UpdateImageOrientation()
        End If
    End Sub

    'Show selected image orientation
    Private Sub UpdateImageOrientation()
        If ImageIsLandscape Then
            ' Buttons are checked only when not already checked, so no CheckedChanged event fires
            ' when nothing changes.
            If Not rbtLandscape.Checked Then rbtLandscape.Checked = True
            If Not rbtImageLandscape.Checked Then rbtImageLandscape.Checked = True
            ' The landscape preview is 100 by 68, placed 4 pixels from the panel's right edge and
            ' centred vertically; the portrait one is 68 by 100 and sits 16 pixels further left.
            picPreview.Width = 100 : picPreview.Height = 68
            picPreview.Location = New Point((pnlSelectedGameImage.Width - picPreview.Width - 4), (pnlSelectedGameImage.Height - picPreview.Height) / 2 + 0)
            ' For example nCells 12, nShort 3 and nLong 4 give "12 Squares:  3 Rows and 4 Columns"
            ' here, and "4 Rows and 3 Columns" in portrait.
            LblGridSize.Text = (nCells.ToString & " Squares:  " & nShort.ToString & " Rows and " & nLong.ToString & " Columns")
        Else
            If Not rbtPortrait.Checked Then rbtPortrait.Checked = True
            If Not rbtImagePortrait.Checked Then rbtImagePortrait.Checked = True
            picPreview.Width = 68 : picPreview.Height = 100
            picPreview.Location = New Point((pnlSelectedGameImage.Width - picPreview.Width - 4 - 16), (pnlSelectedGameImage.Height - picPreview.Height) / 2 + 0)
            LblGridSize.Text = (nCells.ToString & " Squares:  " & nLong.ToString & " Rows and " & nShort.ToString & " Columns")
        End If
    End Sub

    'Show selected image name
    Private Sub UpdateImagePreviewAndNameDisplay()
        'Display selected image miniature
        lblImageName.Text = strImageName
        ' The thumbnail is always 96 by 64, whatever the picture's shape.
        picPreview.Image = imgOpen.GetThumbnailImage(96, 64, Nothing, Nothing)
    End Sub


    'Check image orientation and switch to the image file of the selected orientation
    Private Sub CheckSyrezaImageBasedOnOrientation()
        ' Only a picture whose name matches the tables has a partner file to swap to.
        If imgOpen Is Nothing Or SyrezaImageNameIsSelected = False Then
            Exit Sub
        End If
        Dim tempImgOrientationIsLandscape As Boolean = False

        ' Only a landscape-shaped picture with landscape chosen needs nothing. A landscape picture
        ' with portrait chosen swaps to the "._pn" file, and a portrait picture with landscape
        ' chosen swaps back to the ".png" file.
        If imgOpen.Width >= imgOpen.Height And ImageIsLandscape Then
            tempImgOrientationIsLandscape = True
        Else
            tempImgOrientationIsLandscape = False
        End If


        If Not tempImgOrientationIsLandscape Then

            Dim tempImgOpen As Image = imgOpen
            Dim tempImgFile As String
            If Not ImageIsLandscape Then

                ' Replaces the four-character ".png"; for example "Syreza Square.png" becomes
                ' "Syreza Square Portrait._pn".
                tempImgFile = Mid(strImageFullname, 1, Len(strImageFullname) - 4) & PortraitAddName & ImgFilenamePExt
            Else
                ' Drops the 13 characters of " Portrait._pn"; for example "Syreza Square Boxed
                ' Portrait._pn" becomes "Syreza Square Boxed.png".
                tempImgFile = Mid(strImageFullname, 1, Len(strImageFullname) - 13) & ImgFilenameLExt
            End If

            ' Mid counts from 1 and LastIndexOf from 0, so +2 starts just after the separator, and
            ' the length drops the separator and the four-character extension. For example
            ' "ab\Syreza Square.png" has 20 characters and its separator at 2, giving Mid from 4
            ' for 13 characters, "Syreza Square".
            Dim tempImgName As String = Mid(tempImgFile, tempImgFile.LastIndexOf(IO.Path.DirectorySeparatorChar) + 2, tempImgFile.Length - tempImgFile.LastIndexOf(IO.Path.DirectorySeparatorChar) - 5)
            Try
                If IO.File.Exists(tempImgFile) Then

                    Dim k As Integer
                    Dim n As Integer = 0
                    ' If no entry matches, n stays 0 and intFSize(0) is 0, so the length test
                    ' below fails.
                    For k = 1 To ImgCount * 2
                        If tempImgName & ImgFilenameLExt = strFName(k) Then
                            n = k
                        End If
                        If tempImgName & ImgFilenamePExt = strFName(k) Then
                            n = k
                        End If
                    Next

                    If FileDateTime(tempImgFile) = dateImgFiles And FileLen(tempImgFile) = intFSize(n) Then

                        imgOpen = Image.FromFile(tempImgFile)
                        strImageFullname = tempImgFile
                        strImageName = tempImgName
                    Else
                        'Issue message that file was revised and may not be considered a Syreza image
                        Dim theMsgBox As New frmMsgBox
                        theMsgBox.lblText.Text = "Syreza Image Changed"
                        theMsgBox.lblMsg.Text = tempImgName & " image may have been revised.  Cannot change the orientation."
                        theMsgBox.ShowDialog()
                        theMsgBox.Dispose()
                        ' The flag flips back and the current file is reloaded. The calling
                        ' handler's UpdateImageOrientation then re-checks the button for the
                        ' orientation actually shown.
                        ImageIsLandscape = Not ImageIsLandscape
                        imgOpen = Image.FromFile(strImageFullname)
                    End If


                Else
                    ' A portrait file with portrait chosen, as when a twin button's handler runs
                    ' again after a swap, builds a name ending in the 21 characters "Portrait
                    ' Portrait._pn". That file cannot exist, so this case is recognised and passed
                    ' over with no message.
                    If Mid(tempImgName & ImgFilenamePExt, (tempImgName & ImgFilenamePExt).Length - 20).ToUpper() <> ("Portrait" & PortraitAddName & ImgFilenamePExt).ToUpper() Then
                        Dim theMsgBox As New frmMsgBox
                        theMsgBox.lblText.Text = "Syreza Image Changed"
                        theMsgBox.lblMsg.Text = tempImgName & " image may have been revised, renamed, moved or deleted.  Cannot change the orientation."
                        theMsgBox.ShowDialog()
                        theMsgBox.Dispose()
                        ImageIsLandscape = Not ImageIsLandscape
                        imgOpen = Image.FromFile(strImageFullname)
                    End If
                End If
            Catch ex As Exception
                ' Puts back the Image object held before the attempt, so the preview below still
                ' has a picture to draw.
                imgOpen = tempImgOpen
            End Try
            UpdateImagePreviewAndNameDisplay()
        End If
    End Sub

End Class
