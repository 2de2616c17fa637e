' Sets up the main square puzzle form when it loads and lays out the board for a game. The Load
' handler runs a fixed chain: read the version parts, size the form to the primary screen, place
' the buttons and display labels, load saved or default settings, reset the play flags, compute
' cell sizes, bind the 54 piece controls into the pc array, and start a new game showing the
' preview image. Later steps read values set by earlier ones, such as nMaxW and the panel widths
' from InitializeFormSize, so the order matters. Per-game helpers then size the preview or image
' panel from nCellDimL or nCellDimP and fill the pos and pc arrays with row, column and pixel
' positions before cropping the open image into pieces.
Option Strict Off
Option Explicit On

Partial Public Class frmGBSqr54
	Inherits System.Windows.Forms.Form
	
	Private Sub frmGBSqr54_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
		
		' The form stays hidden while controls are resized and moved, and is shown only after the
		' first game is prepared.
		Me.Hide()
		
		'Initialize Form
		DefineProductVersionParts()
		InitializeHeaderFooterRemarksInfo()
		InitializeFormSize()
		InitializePathsAndFilenames()
		' SetButtonPositions and SetTitleLogoAndLabelPositions read nMaxW and the panel widths set
		' by InitializeFormSize, so they must run after it.
		SetButtonPositions()
		SetTitleLogoAndLabelPositions()
		InitializeDefaultSettings()
		InitializeSquareVariables()
		' Cell sizes depend on the final form size and panel widths, so this follows the layout
		' steps; NewGameSelected then uses nCellDimL and nCellDimP.
		InitializeGameboardAndCellSize()
		InitializeNumberedPieces()
		NewGameSelected()
		
		Me.Show()
		
	End Sub

	Private Sub btnExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnExit.Click
		
		' A game in progress needs confirmation before closing; otherwise the form closes at once.
		If SqIsPlaying Then
			If Ask.AskBox("Close Game and Exit", "Cancel existing game and exit?", "", "") = True Then
				Refresh()
				Me.Close()
			End If
		Else
			Me.Close()
		End If
		
	End Sub
	
	''' <summary>
	''' Returns True only for a freeware release when the current year lies outside the allowed
	''' range, after showing a message; a full release never expires here. With no declared return
	''' type, the Boolean comes back as Object.
	''' </summary>
	Public Function ReleaseIsExpired()
		
		' And and Or do not short-circuit, so the year test runs even for a full release; the
		' result is the same either way.
		If ReleaseIsFreeware And (Now.Year < 2005 Or Now.Year > 2020) Then
			Dim strRelease As String = "Thank you for using this release of Syreza Puzzle. This freeware release is valid from "
			strRelease = strRelease & "2005" & " to " & 2020 & " only. Please visit http://www.game-vendor.example for latest releases."
			Info.MsgBox(strRemarks, strRelease)
			ReleaseIsExpired = True
		Else
			ReleaseIsExpired = False
		End If
		
	End Function
	
	''' <summary>
	''' Derives an integer from the four version parts and today's date, so the value changes with
	''' each day and each version. DefineProductVersionParts must have run first so that the parts
	''' hold numbers for CInt.
	''' </summary>
	Private Function ActivateCode() As Integer
		
		Dim nCode As Integer
		' Month and day are not zero-padded, so 1 March contributes the digits 3 and 1, not 03 and
		' 01, before the three strings are joined.
		Dim strNowYear As String = Today.Year.ToString
		Dim strNowMonth As String = Today.Month.ToString
		Dim strNowDay As String = Today.Day.ToString
		
		nCode = ((-CInt(strProductMajorPart)) * 1 + CInt(strProductMinorPart) * 2 _
			- CInt(strProductBuildPart) * 3 + CInt(strProductPrivatePart) * 4) _
			* CInt(strProductMajorPart) * 5 + CInt(strNowYear & strNowMonth & strNowDay) * 6
		
		Return nCode
		
	End Function
	
	''' <summary>
	''' Asks for a product key and switches to the full release only when the entered text matches
	''' strProductActivationCode exactly; any other entry sets freeware, and cancelling leaves the
	''' state unchanged.
	''' </summary>
	Private Sub ValidateProductActivation()
		
		Dim frm As New frmInputBox
		frm.Title = "Release Configuration"
		frm.Message = "Release configuration was revised." & vbCrLf & vbCrLf _
			& "Please visit http://www.game-vendor.example to purchase and download the latest Syreza Puzzle full product."
		frm.Prompt = "Enter product key: "
		frm.MaxChar = 50
		
		If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
			
			If frm.tbxInput.Text = strProductActivationCode Then
				ReleaseIsFreeware = False
			Else
				ReleaseIsFreeware = True
			End If
			' Refreshes the remarks label so that it reflects the new freeware flag.
			InitializeHeaderFooterRemarksInfo()
			
		End If
		
	End Sub
	
	Private Sub DefineProductVersionParts()
		
		Dim x As Integer
		
		'Defines the values of the various parts of the version
		Dim strVersion As String = Me.ProductVersion.ToString
		Dim cValue As String = ""
		Dim nVersionLen, n1stPntPos, n2ndPntPos, n3rdPntPos As Integer
		n1stPntPos = 0
		n2ndPntPos = 0
		n3rdPntPos = 0
		nVersionLen = Len(strVersion)
		
		' Mid is 1-based, so the recorded positions are 1-based too; any dots after the third are
		' ignored and stay in the private part.
		For x = 1 To nVersionLen
			cValue = Mid(strVersion, x, 1)
			If cValue = "." Then
				If n1stPntPos = 0 Then
					n1stPntPos = x
				ElseIf n2ndPntPos = 0 Then
					n2ndPntPos = x
				ElseIf n3rdPntPos = 0 Then
					n3rdPntPos = x
				End If
			End If
		Next 
		strProductMajorPart = Mid(strVersion, 1, n1stPntPos - 1)
		strProductMinorPart = Mid(strVersion, n1stPntPos + 1, n2ndPntPos - n1stPntPos - 1)
		strProductBuildPart = Mid(strVersion, n2ndPntPos + 1, n3rdPntPos - n2ndPntPos - 1)
		' With no length given, Mid returns everything after the third dot.
		strProductPrivatePart = Mid(strVersion, n3rdPntPos + 1)
		
	End Sub
	
	''' <summary>
	''' Clears the header and footer and shows strRemarks only while the release is freeware.
	''' </summary>
	Private Sub InitializeHeaderFooterRemarksInfo()

		'HEADER: Show blank
		lblHeader.Text = ""
		'FOOTER: Show blank
		lblFooter.Text = ""
		'REMARKS: Show in version if it is Freeware
		If ReleaseIsFreeware Then
			lblRemarks.Text = strRemarks
		Else
			lblRemarks.Text = ""
		End If

	End Sub

	''' <summary>
	''' Sizes the form from the primary screen width by perStdSizeW, derives the height with
	''' decStdProportion, caps the height at the screen height, and centres the form.
	''' </summary>
	Private Sub InitializeFormSize()

		'Defines standard width,height and location of the main form

		'Detects max screen width and length
		nMaxW = Screen.PrimaryScreen.Bounds.Width
		nMaxH = Screen.PrimaryScreen.Bounds.Height

		'Defines standard form width
		nStdW = nMaxW * perStdSizeW
		'Defines standard form height to 75% of standard form width
		nStdH = nStdW * decStdProportion
		' Ratio of sides is equal to 4:3

		' If nStdH is greater than nMaxH, set it to nMaxH
		If nStdH > nMaxH Then
			nStdH = nMaxH
		End If

		' Set form width and length to be equal to nStdW and nStdH
		Me.Width = nStdW
		Me.Height = nStdH

		' Center the form on the screen
		Me.Location = New Point((nMaxW - nStdW) / 2, (nMaxH - nStdH) / 2)

		'Set the control panel sizes equal to their respective percentages of the form dimensions
		Select Case nMaxW
			' Cases are tested in order, so a 640-wide screen takes the first branch and 800 the
			' second. On a wider screen with an 800-wide form, each side panel gets 0.1171875 ×
			' 800 = 93.75, stored as 94.
			Case Is <= 640 'VGA Mode = 640 x 480
				pnlDisplay.Width = 0.15625 * nStdW
				pnlButtons.Width = 0.15625 * nStdW
			Case Is <= 800 'SVGA Mode = 800 x 600
				pnlDisplay.Width = 0.13671875 * nStdW
				pnlButtons.Width = 0.13671875 * nStdW
			Case Else
				pnlDisplay.Width = 0.1171875 * nStdW
				pnlButtons.Width = 0.1171875 * nStdW
		End Select

	End Sub

	''' <summary>
	''' Ensures the graphics, sounds and save folders named by frmSelectPuzzle exist;
	''' CreateDirectory also creates any missing parent folders.
	''' </summary>
	Private Sub InitializePathsAndFilenames()

		'If path does not exist, create
		If Not System.IO.Directory.Exists(frmSelectPuzzle.strGraphicsPath) Then
			System.IO.Directory.CreateDirectory(frmSelectPuzzle.strGraphicsPath)
		End If

		If Not System.IO.Directory.Exists(frmSelectPuzzle.strSoundsPath) Then
			System.IO.Directory.CreateDirectory(frmSelectPuzzle.strSoundsPath)
		End If

		If Not System.IO.Directory.Exists(frmSelectPuzzle.strSavePath) Then
			System.IO.Directory.CreateDirectory(frmSelectPuzzle.strSavePath)
		End If

	End Sub

	''' <summary>
	''' Gives each control inside pnlButtons the same width, height and font, then stacks them
	''' vertically centred with a gap of nSpace. Controls are placed in the order of
	''' pnlButtons.Controls, not by name.
	''' </summary>
	Private Sub SetButtonPositions()

		Dim nButtonW, nButtonH, nButtonsY, nButtonsX, nSpace, nNoOfButtons As Integer
		Dim fntButtons As System.Drawing.Font
		Dim nTempW As Integer = pnlButtons.Width
		Dim nTempH As Integer = pnlButtons.Height

		'Set the Sizes and Font of the control buttons
		Select Case nMaxW
			Case Is <= 640 'VGA Mode = 640 x 480
				nButtonW = 0.8333333333333334 * nTempW
				nButtonH = 0.042105263157894736 * nTempH
				fntButtons = New System.Drawing.Font("Comic Sans MS", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Case Is <= 800 'SVGA Mode = 800 x 600
				nButtonW = 0.8333333333333334 * nTempW
				nButtonH = 0.039473684210526314 * nTempH
				fntButtons = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Case Else
				nButtonW = 0.8333333333333334 * nTempW
				nButtonH = 0.031578947368421054 * nTempH
				fntButtons = New System.Drawing.Font("Comic Sans MS", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		End Select

		'Initialize control button positions
		nSpace = 0.015789473684210527 * nTempH
		' Counts every child control of the panel, so adding any control there changes the layout.
		nNoOfButtons = pnlButtons.Controls.Count
		' With a panel height of 760, eight controls and the widest-screen case, each button is 24
		' high with a gap of 12, so the stack is 8·24 + 7·12 = 276 and the top is (760 − 276) / 2
		' = 242.
		nButtonsY = (nTempH - (nNoOfButtons * nButtonH + (((nNoOfButtons -1)* nSpace)))) / 2
		nButtonsX = (nTempW - nButtonW) / 2

		pnlButtons.Width = nTempW
		Dim i As Integer

		For i = 0 To nNoOfButtons - 1
			pnlButtons.Controls(i).Font = fntButtons
			pnlButtons.Controls(i).Width = nButtonW
			pnlButtons.Controls(i).Height = nButtonH
			pnlButtons.Controls(i).Location = New Point(nButtonsX, nButtonsY + (nButtonH + nSpace) * i)

		Next
		' Centres the control box horizontally in the header while keeping its vertical position.
		pnlCtrlBox.Location = New Point((pnlHeader.Width - pnlCtrlBox.Width) / 2, pnlCtrlBox.Location.Y)

	End Sub

	''' <summary>
	''' Sizes the display panel's labels and image panel from the panel size and the screen class,
	''' then centres the whole column vertically by summing the heights and gaps in the same order
	''' they are placed.
	''' </summary>
	Private Sub SetTitleLogoAndLabelPositions()

		Dim nDisplayX, nDisplayY, i, nStatusLabelH, nShapeLabelH, nImageNameLabelH, nLabelW, nPicImgW, nPicImgH, nSpace As Integer
		Dim fntTitle, fntShape, fntOtherLbl As System.Drawing.Font

		'Set/Initialize the width and height of the Display Panel
		nDisplayX = pnlDisplay.Width
		' The image panel is 80% of the display width plus 4, and its inner height is two thirds
		' of its inner width; a 120-wide display gives 100 by 68.
		nDisplayY = pnlDisplay.Height

		'Define space between control items (e.g. buttons, labels)
		nSpace = 0.015789473684210527 * nDisplayY

		'Define the Width for the Image Panel
		nPicImgW = 0.8 * nDisplayX + 4

		'Define the Height for the Image Panel
		nPicImgH = (((nPicImgW -4)* 2) / 3) + 4

		'Set the dimensions of the labels
		Select Case nMaxW
			Case Is <= 640 'VGA Mode = 640 x 480
				nLabelW = 0.9166666666666666 * nDisplayX
				nStatusLabelH = 0.031578947368421054 * nDisplayY
				nShapeLabelH = 0.06315789473684211 * nDisplayY
				nImageNameLabelH = 0.09473684210526316 * nDisplayY
				fntTitle = New System.Drawing.Font("Comic Sans MS", 7.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				fntShape = New System.Drawing.Font("Comic Sans MS", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				fntOtherLbl = New System.Drawing.Font("Comic Sans MS", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Case Is <= 800 'SVGA Mode = 800 x 600
				nLabelW = 0.9166666666666666 * nDisplayX
				nStatusLabelH = 0.031578947368421054 * nDisplayY
				nShapeLabelH = 0.06315789473684211 * nDisplayY
				nImageNameLabelH = 0.09473684210526316 * nDisplayY
				fntTitle = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				fntShape = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				fntOtherLbl = New System.Drawing.Font("Comic Sans MS", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Case Else
				nLabelW = 0.9166666666666666 * nDisplayX
				nStatusLabelH = 0.02631578947368421 * nDisplayY
				nShapeLabelH = 0.05263157894736842 * nDisplayY
				nImageNameLabelH = 0.07894736842105263 * nDisplayY
				fntTitle = New System.Drawing.Font("Comic Sans MS", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				fntShape = New System.Drawing.Font("Comic Sans MS", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				fntOtherLbl = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		End Select
		lblRemarks.Font = fntOtherLbl
		lblPBar.Font = fntOtherLbl
		' On the two smaller screen classes the progress bar label is moved down one pixel.
		If nMaxW <= 800 Then
			lblPBar.Location = New Point(lblPBar.Location.X, lblPBar.Location.Y + 1)
		End If

		'Initialize the Shape Label 
		lblShape.Width = nLabelW
		lblShape.Height = nShapeLabelH
		lblShape.Font = fntTitle
		'Initialize the Image Panel
		PnlPicImage.Width = nPicImgW
		PnlPicImage.Height = nPicImgH
		'Initialize the Image Name Label
		lblImageName.Width = nLabelW
		lblImageName.Height = nImageNameLabelH
		lblImageName.Font = fntShape
		'Initialize the Moves Label
		lblMoves.Width = nLabelW
		lblMoves.Height = nStatusLabelH
		lblMoves.Font = fntOtherLbl
		'Initialize the Completion Label
		lblCompletion.Width = nLabelW
		lblCompletion.Height = nStatusLabelH
		lblCompletion.Font = fntOtherLbl
		'Initialize the Timespan Label
		lblTimeSpan.Width = nLabelW
		lblTimeSpan.Height = nStatusLabelH
		lblTimeSpan.Font = fntOtherLbl

		'Initialize Display Controls Positions
		i = picLogo.Height + nSpace + lblTitle.Height + nSpace * 3 + lblShape.Height + 0.5 * nSpace _
		 + PnlPicImage.Height + 0.5 * nSpace + lblImageName.Height + lblMoves.Height + nSpace + lblCompletion.Height + nSpace + lblTimeSpan.Height
		' i holds the total column height including gaps, and half of the leftover space becomes
		' the top margin; nDisplayX is reused as the common left edge of the labels.
		nDisplayY = (pnlDisplay.Height - i) / 2
		nDisplayX = (pnlDisplay.Width - nLabelW) / 2
		picLogo.Location = New Point((pnlDisplay.Width - picLogo.Width) / 2, nDisplayY)
		lblTitle.Location = New Point((pnlDisplay.Width - lblTitle.Width) / 2, nSpace + picLogo.Location.Y + picLogo.Height)
		lblShape.Location = New Point(nDisplayX, nSpace * 3 + lblTitle.Location.Y + lblTitle.Height)
		PnlPicImage.Location = New Point(nDisplayX, 0.5 * nSpace + lblShape.Location.Y + lblShape.Height)
		lblImageName.Location = New Point(nDisplayX, 0.5 * nSpace + picImage.Location.Y + PnlPicImage.Height)
		lblMoves.Location = New Point(nDisplayX, lblImageName.Location.Y + lblImageName.Height)
		lblCompletion.Location = New Point(nDisplayX, nSpace + lblMoves.Location.Y + lblMoves.Height)
		lblTimeSpan.Location = New Point(nDisplayX, nSpace + lblCompletion.Location.Y + lblCompletion.Height)

		' The logo is replaced by a thumbnail scaled to the picture box size.
		picLogo.Image = picLogo.Image.GetThumbnailImage(picLogo.Width, picLogo.Height, Nothing, Nothing)

	End Sub

	''' <summary>
	''' Chooses the shape by release type, takes the default start image from a temporary
	''' frmNewGame, then applies the saved configuration if the config file exists, and the defaults
	''' otherwise.
	''' </summary>
	Private Sub InitializeDefaultSettings()

		If ReleaseIsFreeware Then
			Shape = Sq54Pc4
		Else
			Shape = Sq54Pc9
		End If

		strImagePathFilename = strSquareStartImage
		ImageIsLandscape = True

		Dim f As New frmNewGame
		' imgOpen starts as the default square image, which the first game previews.
		imgSquareStart = f.pcSquareDefault.Image
		imgOpen = imgSquareStart
		f.Dispose()

		' Try to load the settings from the configuration file
		' Else, if file does not exist or is corrupted, load default settings
		Try

			' Only a readable config also restores the title image and label colours; if reading
			' or applying fails, the defaults are restored and only the colours are reapplied.
			If System.IO.File.Exists(frmSelectPuzzle.strInstallPath & "syreza.exe.config") Then
				ReadConfig()
				UpdateColorSettings()
				UpdateBackgroundImages()
				UpdateTitleImage()
				UpdateLabelsAndPBarColor()
			Else
				RestoreDefaultSettings()
				UpdateColorSettings()
				UpdateBackgroundImages()
			End If
		Catch ex As Exception
			RestoreDefaultSettings()
			UpdateColorSettings()
		End Try

		' The progress bar starts silver with its text in the same colour, so the label is not
		' visible, and the whole progress panel is hidden until loading begins.
		pnlPBar.BackColor = Color.Silver
		lblPBar.ForeColor = pnlPBar.BackColor
		lblPBarValue.ForeColor = pnlPBar.BackColor
		picPBarBack.Width = pnlPBar.Width - 2
		picPBarBack.BackColor = BCGameboard
		picPBarBack.BackgroundImage = pnlGBSqr.BackgroundImage
		picPBar.BackColor = pnlPBar.BackColor
		lblPBarValue.Hide()
		pnlProgressBar.Hide()

	End Sub

	''' <summary>
	''' Copies frmSelectPuzzle's default colours, background image names, sound settings and piece
	''' border style into the form's current settings.
	''' </summary>
	Private Sub RestoreDefaultSettings()

		BCForm = frmSelectPuzzle.BCFormDef
		BCGameboard = frmSelectPuzzle.BCGameboardDef
		BCBorder = frmSelectPuzzle.BCBorderDef
		BCDisplay = frmSelectPuzzle.BCDisplayDef
		BCMover = frmSelectPuzzle.BCMoverDef
		BCpnlImage = frmSelectPuzzle.BCpnlImageDef
		strBIForm = frmSelectPuzzle.strBIFormDef
		strBIGameboard = frmSelectPuzzle.strBIGameboardDef
		strBIBorder = frmSelectPuzzle.strBIBorderDef
		SoundClass.Enabled = frmSelectPuzzle.SoundIsEnabledDef
		SoundClass.File = frmSelectPuzzle.SoundFileDef
		PcBorderStyle = frmSelectPuzzle.PcBorderStyleDef

	End Sub

	''' <summary>
	''' Resets the play-state flags so that no game, undo, redo, pause, solve or shuffle is active,
	''' copies the sound state from SoundClass and loads the best-time data.
	''' </summary>
	Private Sub InitializeSquareVariables()

		UpdateColorSettings()
		SoundIsEnabled = SoundClass.Enabled
		SqIsPlaying = False
		UndoIsClicked = False
		RedoIsClicked = False
		SqIsPaused = False
		SolveIsClicked = False
		ShufflingIsActive = False
		BestTime.ReadData()

	End Sub
	
	''' <summary>
	''' The board area is what remains of the form after the side panels, header and footer, less 8
	''' pixels; the cell sizes for both orientations are computed here once.
	''' </summary>
	Private Sub InitializeGameboardAndCellSize()
		
		'Set the dim. of the GB Square
		GBWidth = Me.Width - pnlDisplay.Width - pnlButtons.Width - 8
		GBHeight = Me.Height - pnlHeader.Height - pnlFooter.Height - 8
		nCellDimL = CellDimension(True)
		nCellDimP = CellDimension(False)
		
	End Sub
	
	''' <summary>
	''' Returns the largest even, square cell size that fits an nLong by nShort grid, or nShort by
	''' nLong when Landscape is False, inside the board less a 20-pixel border on each side.
	''' Landscape is untyped, so it arrives as Object and is tested for truth.
	''' </summary>
	Function CellDimension(ByVal Landscape)
		
		Dim h, h1, w1 As Decimal
		h = GBHeight - 20 - 20 'Gbsqr Height without boxborder 2*10
		If Landscape Then
			w1 = h * nLong / nShort
		Else
			w1 = h * nShort / nLong
		End If
		
		' If the width implied by the height is too wide, the width becomes the limit and the
		' height is recomputed from it.
		If w1 > GBWidth - 20 - 20 Then
			w1 = GBWidth - 20 - 20
			'reduce the size of h to properly fit the gameboard
			If Landscape Then
				h = w1 * nShort / nLong
			Else
				h = w1 * nLong / nShort
			End If
		End If
		
		' Suppose nLong is 9 and nShort 6: h = 500 gives w1 = 750; if the board allows only 700, h
		' becomes 466.67, h1 = Int(466.67 / 6) = 77, made even as 76, and w1 = Int(700 / 9) = 77,
		' also 76, so 76 is returned.
		If Landscape Then
			h1 = Int(h / nShort)
			' An odd cell count is reduced by one, so the cell size is always even.
			If (h1 / 2 - Int(h1 / 2)) > 0 Then
				h1 = h1 - 1
			End If
			w1 = Int(w1 / nLong)
			If (w1 / 2 - Int(w1 / 2)) > 0 Then
				w1 = w1 - 1
			End If
		Else
			h1 = Int(h / nLong)
			If (h1 / 2 - Int(h1 / 2)) > 0 Then
				h1 = h1 - 1
			End If
			w1 = Int(w1 / nShort)
			If (w1 / 2 - Int(w1 / 2)) > 0 Then
				w1 = w1 - 1
			End If
		End If
		
		' The smaller of the two fits is used for both, which keeps the cells square.
		If h1 < w1 Then
			w1 = h1
		ElseIf h1 > w1 Then 
			h1 = w1
		End If
		
		CellDimension = w1
		
	End Function

	''' <summary>
	''' Binds the 54 piece controls to pc(1) through pc(54) in order; the column banners mark groups
	''' of 19, 19 and 16.
	''' </summary>
	Private Sub InitializeNumberedPieces()

		'===============Column 1================
		pc(1).Obj = pc1
		pc(2).Obj = pc2
		pc(3).Obj = pc3
		pc(4).Obj = pc4
		pc(5).Obj = pc5
		pc(6).Obj = pc6
		pc(7).Obj = pc7
		pc(8).Obj = pc8
		pc(9).Obj = pc9
		pc(10).Obj = pc10
		pc(11).Obj = pc11
		pc(12).Obj = pc12
		pc(13).Obj = pc13
		pc(14).Obj = pc14
		pc(15).Obj = pc15
		pc(16).Obj = pc16
		pc(17).Obj = pc17
		pc(18).Obj = pc18
		pc(19).Obj = pc19
		'===============Column 2================
		pc(20).Obj = pc20
		pc(21).Obj = pc21
		pc(22).Obj = pc22
		pc(23).Obj = pc23
		pc(24).Obj = pc24
		pc(25).Obj = pc25
		pc(26).Obj = pc26
		pc(27).Obj = pc27
		pc(28).Obj = pc28
		pc(29).Obj = pc29
		pc(30).Obj = pc30
		pc(31).Obj = pc31
		pc(32).Obj = pc32
		pc(33).Obj = pc33
		pc(34).Obj = pc34
		pc(35).Obj = pc35
		pc(36).Obj = pc36
		pc(37).Obj = pc37
		pc(38).Obj = pc38
		'===============Column 3================
		pc(39).Obj = pc39
		pc(40).Obj = pc40
		pc(41).Obj = pc41
		pc(42).Obj = pc42
		pc(43).Obj = pc43
		pc(44).Obj = pc44
		pc(45).Obj = pc45
		pc(46).Obj = pc46
		pc(47).Obj = pc47
		pc(48).Obj = pc48
		pc(49).Obj = pc49
		pc(50).Obj = pc50
		pc(51).Obj = pc51
		pc(52).Obj = pc52
		pc(53).Obj = pc53
		pc(54).Obj = pc54

	End Sub
	
	''' <summary>
	''' Shows the wait cursor while the preview is prepared; SqIsPlaying is cleared before the
	''' buttons and display are updated.
	''' </summary>
	Sub NewGameSelected()
		
		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
		SqIsPlaying = False
		AssignImageToPreview()
		ShowPreviewHidePieces()
		UpdateButtonsStatus()
		UpdateDisplayStatus()
		Me.Cursor = System.Windows.Forms.Cursors.Default
		
	End Sub
	
	Private Sub AssignImageToPreview()
		
		picImage.Image = imgOpen
		pcPreview.Image = imgOpen
		UpdatePreviewSizeAndLocation()
		
	End Sub
	
	''' <summary>
	''' Sizes the preview to the full grid of cells for the current orientation, wraps it in
	''' pnlBorder with Border pixels on each side, and centres the border in the board area, offset
	''' right by the display panel and down by the header.
	''' </summary>
	Private Sub UpdatePreviewSizeAndLocation()
		
		If ImageIsLandscape Then
			pcPreview.Width = nCellDimL * nLong
			pcPreview.Height = nCellDimL * nShort
		Else
			pcPreview.Width = nCellDimP * nShort
			pcPreview.Height = nCellDimP * nLong
		End If
		
		pnlBorder.Width = pcPreview.Width + 2 * Border
		pnlBorder.Height = pcPreview.Height + 2 * Border
		' A board width of 600 and a border width of 460 give (600 − 460 − 2) / 2 = 69, plus the
		' display panel width.
		pnlBorder.Location = New Point(Math.Floor(GBWidth - pnlBorder.Width - 2) / 2 + pnlDisplay.Width, Math.Floor((GBHeight - pnlBorder.Height - 2) / 2) + pnlHeader.Height + 1)
		pcPreview.Location = New Point(Border, Border)
		
	End Sub
	
	''' <summary>
	''' Uses the same centring as the preview, but for pnlImage; it also sets nCellDim, which
	''' AssignPieceVariables and AssignImageToPieces use.
	''' </summary>
	Private Sub UpdatePanelImageSizeAndLocation()
		
		If ImageIsLandscape Then
			nCellDim = nCellDimL
			pnlImage.Width = nCellDim * nLong
			pnlImage.Height = nCellDim * nShort
		Else
			nCellDim = nCellDimP
			pnlImage.Width = nCellDim * nShort
			pnlImage.Height = nCellDim * nLong
		End If
		
		pnlBorder.Width = pnlImage.Width + 2 * Border
		pnlBorder.Height = pnlImage.Height + 2 * Border
		pnlBorder.Location = New Point(Math.Floor(GBWidth - pnlBorder.Width - 2) / 2 + pnlDisplay.Width, Math.Floor((GBHeight - pnlBorder.Height - 2) / 2) + pnlHeader.Height + 1)
		pnlImage.Location = New Point(Border, Border)
		
	End Sub
	
	''' <summary>
	''' Landscape images have nShort rows and nLong columns, and portrait images swap them.
	''' </summary>
	Private Sub UpdateRowsAndCols()
		
		If ImageIsLandscape Then
			nRows = nShort
			nCols = nLong
		Else
			nRows = nLong
			nCols = nShort
		End If
		
	End Sub
	
	''' <summary>
	''' Resets each position and piece to its solved state, with piece i at position i and no
	''' rotation, then fills in row, column and pixel offsets in row-major order. nRows, nCols,
	''' nCells and nCellDim must already be set, for example by UpdateRowsAndCols and
	''' UpdatePanelImageSizeAndLocation.
	''' </summary>
	Private Sub AssignPieceVariables()
		
		Dim nCol, nRow As Integer
		Dim i As Integer
		For i = 1 To nCells
			pos(i).No = i
			pos(i).PcNo = i
			pc(i).Name = "pc" & i.ToString
			pc(i).Number = i
			pc(i).Pos = i
			pc(i).Deg = 0
		Next 
		
		For nCol = 1 To nCols
			pos(nCol).Col = nCol
			pc(nCol).Col = nCol
			For nRow = 1 To nRows - 1
				' Cells are indexed row-major from 1: with 9 columns, the second row (nRow = 1
				' here) at column 3 is index 1·9 + 3 = 12.
				pos(nRow * nCols + nCol).Col = nCol
				pc(nRow * nCols + nCol).Col = nCol
			Next 
		Next 
		
		For nRow = 1 To nRows
			pos((nRow - 1) * nCols + 1).Row = nRow
			pc((nRow - 1) * nCols + 1).Row = nRow
			For nCol = 1 To nCols - 1
				' nRow − 1 + 1 equals nRow, so each cell in a row gets the same row number.
				pos((nRow - 1) * nCols + 1 + nCol).Row = nRow - 1 + 1
				pc((nRow - 1) * nCols + 1 + nCol).Row = nRow - 1 + 1
			Next 
		Next 
		
		For nCol = 1 To nCols
			' X is the column's left edge inside pnlImage; with a 76-pixel cell, column 3 starts
			' at 152.
			pos(nCol).X = 0 + nCellDim * (nCol - 1)
			For nRow = 1 To nRows - 1
				pos(nRow * nCols + nCol).X = pos(nCol).X
			Next 
		Next 
		
		For nRow = 1 To nRows
			pos((nRow - 1) * nCols + 1).Y = 0 + nCellDim * (nRow - 1)
			For nCol = 1 To nCols - 1
				pos((nRow - 1) * nCols + 1 + nCol).Y = pos((nRow - 1) * nCols + 1).Y
			Next 
		Next 
		
		' Each piece control becomes one square cell placed at its solved position.
		For i = 1 To nCells
			pc(i).Obj.Width = nCellDim
			pc(i).Obj.height = nCellDim
			pc(i).Obj.location = New Point(pos(i).X, pos(i).Y)
		Next 
		
	End Sub
	
	''' <summary>
	''' Crops imgOpen into one square image per cell at the positions set by AssignPieceVariables,
	''' advancing the progress bar by the fraction i / nCells. Buttons are disabled here and are not
	''' re-enabled in this method.
	''' </summary>
	Private Sub AssignImageToPieces()
		
		DisableAllButtons()
		ShowProgressBar("L O A D I N G   P I E C E S")
		Dim i As Integer
		For i = 1 To nCells
			pc(i).Obj.Image = Crop(imgOpen, pos(i).X, pos(i).Y, nCellDim, nCellDim)
			UpdateProgressBar(i / nCells)
			' Refresh repaints at once, since the loop would otherwise block painting until it
			' ends.
			Refresh()
		Next 
		
	End Sub
	
End Class
