Partial Class frmNewGame
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents tabColorSettings As System.Windows.Forms.Panel
    Friend WithEvents tabOtherSettings As System.Windows.Forms.Panel
    Friend WithEvents pnlNewGame As System.Windows.Forms.Panel
    Friend WithEvents lblImageTabText As System.Windows.Forms.Label
    Friend WithEvents lblImageTabButton As System.Windows.Forms.Label
    Friend WithEvents lblGameLevel As System.Windows.Forms.Label
    Friend WithEvents lblImageName As System.Windows.Forms.Label
    Friend WithEvents rbtPortrait As System.Windows.Forms.RadioButton
    Friend WithEvents rbtLandscape As System.Windows.Forms.RadioButton
    Friend WithEvents pnlSelectLevel As System.Windows.Forms.Panel
    Friend WithEvents pnlSelectImage As System.Windows.Forms.Panel
    Friend WithEvents pnlSelectImageContents As System.Windows.Forms.Panel
    Friend WithEvents pnlImageView As System.Windows.Forms.Panel
    Friend WithEvents picPreview As System.Windows.Forms.PictureBox
    Friend WithEvents lblImageCaption As System.Windows.Forms.Label
    Friend WithEvents lblGameLevelCaption As System.Windows.Forms.Label
    Friend WithEvents pnlSelectedGameImage As System.Windows.Forms.Panel
    Friend WithEvents ListViewImages As System.Windows.Forms.ListView
    Friend WithEvents btnOtherImages As System.Windows.Forms.Button
    Friend WithEvents pnlImageOrientation As System.Windows.Forms.Panel
    Friend WithEvents rbtImagePortrait As System.Windows.Forms.RadioButton
    Friend WithEvents rbtImageLandscape As System.Windows.Forms.RadioButton
    Friend WithEvents lblOrientation As System.Windows.Forms.Label
    Friend WithEvents LblGameLevels As System.Windows.Forms.Label
    Friend WithEvents LblGridSize As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LblPuzzleLevelTabButton As System.Windows.Forms.Label
    Friend WithEvents lblPuzzleLevelTabText As System.Windows.Forms.Label
    Friend WithEvents LblImageOrientation As System.Windows.Forms.Label
    Friend WithEvents pnlSelectPuzzleLevel As System.Windows.Forms.Panel
    Friend WithEvents pnlSelectPuzzleLevelContents As System.Windows.Forms.Panel
    Friend WithEvents LblNewGame As System.Windows.Forms.Label
    Public WithEvents rbtSq54Pc9 As System.Windows.Forms.RadioButton
    Public WithEvents rbtSq54Pc16 As System.Windows.Forms.RadioButton
    Public WithEvents rbtSq54Pc4 As System.Windows.Forms.RadioButton
    Public WithEvents rbtSq54Pc25 As System.Windows.Forms.RadioButton
    Friend WithEvents ImgLstSyrezaSquare As System.Windows.Forms.ImageList
    Friend WithEvents pcSquareDefault As System.Windows.Forms.PictureBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmNewGame))
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.pnlNewGame = New System.Windows.Forms.Panel
        Me.pnlSelectImage = New System.Windows.Forms.Panel
        Me.lblImageTabText = New System.Windows.Forms.Label
        Me.tabColorSettings = New System.Windows.Forms.Panel
        Me.LblPuzzleLevelTabButton = New System.Windows.Forms.Label
        Me.pnlSelectImageContents = New System.Windows.Forms.Panel
        Me.pnlImageView = New System.Windows.Forms.Panel
        Me.pcSquareDefault = New System.Windows.Forms.PictureBox
        Me.ListViewImages = New System.Windows.Forms.ListView
        Me.ImgLstSyrezaSquare = New System.Windows.Forms.ImageList(Me.components)
        Me.pnlImageOrientation = New System.Windows.Forms.Panel
        Me.rbtImagePortrait = New System.Windows.Forms.RadioButton
        Me.rbtImageLandscape = New System.Windows.Forms.RadioButton
        Me.lblOrientation = New System.Windows.Forms.Label
        Me.btnOtherImages = New System.Windows.Forms.Button
        Me.pnlSelectedGameImage = New System.Windows.Forms.Panel
        Me.picPreview = New System.Windows.Forms.PictureBox
        Me.lblImageName = New System.Windows.Forms.Label
        Me.lblGameLevel = New System.Windows.Forms.Label
        Me.lblImageCaption = New System.Windows.Forms.Label
        Me.lblGameLevelCaption = New System.Windows.Forms.Label
        Me.pnlSelectPuzzleLevel = New System.Windows.Forms.Panel
        Me.tabOtherSettings = New System.Windows.Forms.Panel
        Me.lblImageTabButton = New System.Windows.Forms.Label
        Me.pnlSelectPuzzleLevelContents = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.rbtLandscape = New System.Windows.Forms.RadioButton
        Me.LblImageOrientation = New System.Windows.Forms.Label
        Me.rbtPortrait = New System.Windows.Forms.RadioButton
        Me.pnlSelectLevel = New System.Windows.Forms.Panel
        Me.rbtSq54Pc4 = New System.Windows.Forms.RadioButton
        Me.rbtSq54Pc9 = New System.Windows.Forms.RadioButton
        Me.rbtSq54Pc16 = New System.Windows.Forms.RadioButton
        Me.rbtSq54Pc25 = New System.Windows.Forms.RadioButton
        Me.LblGameLevels = New System.Windows.Forms.Label
        Me.LblGridSize = New System.Windows.Forms.Label
        Me.lblPuzzleLevelTabText = New System.Windows.Forms.Label
        Me.LblNewGame = New System.Windows.Forms.Label
        Me.pnlNewGame.SuspendLayout()
        Me.pnlSelectImage.SuspendLayout()
        Me.tabColorSettings.SuspendLayout()
        Me.pnlSelectImageContents.SuspendLayout()
        Me.pnlImageView.SuspendLayout()
        Me.pnlImageOrientation.SuspendLayout()
        Me.pnlSelectedGameImage.SuspendLayout()
        Me.pnlSelectPuzzleLevel.SuspendLayout()
        Me.tabOtherSettings.SuspendLayout()
        Me.pnlSelectPuzzleLevelContents.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlSelectLevel.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.Color.Teal
        Me.btnOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOK.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.White
        Me.btnOK.Location = New System.Drawing.Point(520, 392)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.White
        Me.btnCancel.Location = New System.Drawing.Point(520, 424)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        '
        'pnlNewGame
        '
        Me.pnlNewGame.BackColor = System.Drawing.SystemColors.Control
        Me.pnlNewGame.Controls.Add(Me.pnlSelectImage)
        Me.pnlNewGame.Controls.Add(Me.pnlSelectedGameImage)
        Me.pnlNewGame.Controls.Add(Me.pnlSelectPuzzleLevel)
        Me.pnlNewGame.Controls.Add(Me.LblNewGame)
        Me.pnlNewGame.Controls.Add(Me.btnCancel)
        Me.pnlNewGame.Controls.Add(Me.btnOK)
        Me.pnlNewGame.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlNewGame.Location = New System.Drawing.Point(5, 5)
        Me.pnlNewGame.Name = "pnlNewGame"
        Me.pnlNewGame.Size = New System.Drawing.Size(630, 470)
        Me.pnlNewGame.TabIndex = 6
        '
        'pnlSelectImage
        '
        Me.pnlSelectImage.BackColor = System.Drawing.Color.White
        Me.pnlSelectImage.Controls.Add(Me.lblImageTabText)
        Me.pnlSelectImage.Controls.Add(Me.tabColorSettings)
        Me.pnlSelectImage.Controls.Add(Me.pnlSelectImageContents)
        Me.pnlSelectImage.DockPadding.Bottom = 2
        Me.pnlSelectImage.DockPadding.Left = 2
        Me.pnlSelectImage.DockPadding.Right = 2
        Me.pnlSelectImage.DockPadding.Top = 24
        Me.pnlSelectImage.Location = New System.Drawing.Point(15, 40)
        Me.pnlSelectImage.Name = "pnlSelectImage"
        Me.pnlSelectImage.Size = New System.Drawing.Size(600, 328)
        Me.pnlSelectImage.TabIndex = 67
        '
        'lblImageTabText
        '
        Me.lblImageTabText.BackColor = System.Drawing.Color.Silver
        Me.lblImageTabText.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImageTabText.ForeColor = System.Drawing.Color.Black
        Me.lblImageTabText.Location = New System.Drawing.Point(302, 2)
        Me.lblImageTabText.Name = "lblImageTabText"
        Me.lblImageTabText.Size = New System.Drawing.Size(296, 22)
        Me.lblImageTabText.TabIndex = 65
        Me.lblImageTabText.Text = "Select Image"
        Me.lblImageTabText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tabColorSettings
        '
        Me.tabColorSettings.BackColor = System.Drawing.SystemColors.Control
        Me.tabColorSettings.Controls.Add(Me.LblPuzzleLevelTabButton)
        Me.tabColorSettings.DockPadding.Left = 2
        Me.tabColorSettings.DockPadding.Right = 2
        Me.tabColorSettings.DockPadding.Top = 2
        Me.tabColorSettings.Location = New System.Drawing.Point(0, 0)
        Me.tabColorSettings.Name = "tabColorSettings"
        Me.tabColorSettings.Size = New System.Drawing.Size(300, 22)
        Me.tabColorSettings.TabIndex = 66
        '
        'LblPuzzleLevelTabButton
        '
        Me.LblPuzzleLevelTabButton.BackColor = System.Drawing.Color.Gray
        Me.LblPuzzleLevelTabButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblPuzzleLevelTabButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblPuzzleLevelTabButton.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPuzzleLevelTabButton.ForeColor = System.Drawing.Color.LightGray
        Me.LblPuzzleLevelTabButton.Location = New System.Drawing.Point(2, 2)
        Me.LblPuzzleLevelTabButton.Name = "LblPuzzleLevelTabButton"
        Me.LblPuzzleLevelTabButton.Size = New System.Drawing.Size(296, 20)
        Me.LblPuzzleLevelTabButton.TabIndex = 64
        Me.LblPuzzleLevelTabButton.Text = "Select Puzzle Level"
        Me.LblPuzzleLevelTabButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlSelectImageContents
        '
        Me.pnlSelectImageContents.BackColor = System.Drawing.Color.Silver
        Me.pnlSelectImageContents.Controls.Add(Me.pnlImageView)
        Me.pnlSelectImageContents.Controls.Add(Me.pnlImageOrientation)
        Me.pnlSelectImageContents.Controls.Add(Me.btnOtherImages)
        Me.pnlSelectImageContents.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlSelectImageContents.DockPadding.Bottom = 40
        Me.pnlSelectImageContents.DockPadding.Left = 12
        Me.pnlSelectImageContents.DockPadding.Right = 12
        Me.pnlSelectImageContents.DockPadding.Top = 12
        Me.pnlSelectImageContents.Location = New System.Drawing.Point(2, 24)
        Me.pnlSelectImageContents.Name = "pnlSelectImageContents"
        Me.pnlSelectImageContents.Size = New System.Drawing.Size(596, 302)
        Me.pnlSelectImageContents.TabIndex = 66
        '
        'pnlImageView
        '
        Me.pnlImageView.BackColor = System.Drawing.Color.LightGray
        Me.pnlImageView.Controls.Add(Me.pcSquareDefault)
        Me.pnlImageView.Controls.Add(Me.ListViewImages)
        Me.pnlImageView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlImageView.DockPadding.All = 1
        Me.pnlImageView.Location = New System.Drawing.Point(12, 12)
        Me.pnlImageView.Name = "pnlImageView"
        Me.pnlImageView.Size = New System.Drawing.Size(572, 250)
        Me.pnlImageView.TabIndex = 0
        '
        'pcSquareDefault
        '
        Me.pcSquareDefault.Enabled = False
        Me.pcSquareDefault.Image = CType(resources.GetObject("pcSquareDefault.Image"), System.Drawing.Image)
        Me.pcSquareDefault.Location = New System.Drawing.Point(24, 24)
        Me.pcSquareDefault.Name = "pcSquareDefault"
        Me.pcSquareDefault.TabIndex = 68
        Me.pcSquareDefault.TabStop = False
        Me.pcSquareDefault.Visible = False
        '
        'ListViewImages
        '
        Me.ListViewImages.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListViewImages.Alignment = System.Windows.Forms.ListViewAlignment.SnapToGrid
        Me.ListViewImages.BackColor = System.Drawing.Color.Black
        Me.ListViewImages.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListViewImages.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListViewImages.ForeColor = System.Drawing.Color.White
        Me.ListViewImages.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListViewImages.LargeImageList = Me.ImgLstSyrezaSquare
        Me.ListViewImages.Location = New System.Drawing.Point(1, 1)
        Me.ListViewImages.MultiSelect = False
        Me.ListViewImages.Name = "ListViewImages"
        Me.ListViewImages.Size = New System.Drawing.Size(570, 248)
        Me.ListViewImages.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListViewImages.TabIndex = 67
        '
        'ImgLstSyrezaSquare
        '
        Me.ImgLstSyrezaSquare.ColorDepth = System.Windows.Forms.ColorDepth.Depth16Bit
        Me.ImgLstSyrezaSquare.ImageSize = New System.Drawing.Size(132, 132)
        Me.ImgLstSyrezaSquare.TransparentColor = System.Drawing.Color.Transparent
        '
        'pnlImageOrientation
        '
        Me.pnlImageOrientation.BackColor = System.Drawing.Color.LightGray
        Me.pnlImageOrientation.Controls.Add(Me.rbtImagePortrait)
        Me.pnlImageOrientation.Controls.Add(Me.rbtImageLandscape)
        Me.pnlImageOrientation.Controls.Add(Me.lblOrientation)
        Me.pnlImageOrientation.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlImageOrientation.Location = New System.Drawing.Point(24, 270)
        Me.pnlImageOrientation.Name = "pnlImageOrientation"
        Me.pnlImageOrientation.Size = New System.Drawing.Size(336, 23)
        Me.pnlImageOrientation.TabIndex = 5
        '
        'rbtImagePortrait
        '
        Me.rbtImagePortrait.BackColor = System.Drawing.Color.Transparent
        Me.rbtImagePortrait.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtImagePortrait.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtImagePortrait.Location = New System.Drawing.Point(128, 1)
        Me.rbtImagePortrait.Name = "rbtImagePortrait"
        Me.rbtImagePortrait.Size = New System.Drawing.Size(80, 20)
        Me.rbtImagePortrait.TabIndex = 2
        Me.rbtImagePortrait.Text = "Portrait"
        '
        'rbtImageLandscape
        '
        Me.rbtImageLandscape.BackColor = System.Drawing.Color.Transparent
        Me.rbtImageLandscape.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtImageLandscape.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtImageLandscape.Location = New System.Drawing.Point(240, 1)
        Me.rbtImageLandscape.Name = "rbtImageLandscape"
        Me.rbtImageLandscape.Size = New System.Drawing.Size(88, 20)
        Me.rbtImageLandscape.TabIndex = 3
        Me.rbtImageLandscape.Text = "Landscape"
        '
        'lblOrientation
        '
        Me.lblOrientation.BackColor = System.Drawing.Color.Transparent
        Me.lblOrientation.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrientation.Location = New System.Drawing.Point(16, 1)
        Me.lblOrientation.Name = "lblOrientation"
        Me.lblOrientation.Size = New System.Drawing.Size(96, 20)
        Me.lblOrientation.TabIndex = 4
        Me.lblOrientation.Text = "Orientation"
        Me.lblOrientation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOtherImages
        '
        Me.btnOtherImages.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnOtherImages.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOtherImages.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOtherImages.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOtherImages.ForeColor = System.Drawing.Color.White
        Me.btnOtherImages.Location = New System.Drawing.Point(376, 270)
        Me.btnOtherImages.Name = "btnOtherImages"
        Me.btnOtherImages.Size = New System.Drawing.Size(200, 23)
        Me.btnOtherImages.TabIndex = 68
        Me.btnOtherImages.Text = "Select From Other Images"
        '
        'pnlSelectedGameImage
        '
        Me.pnlSelectedGameImage.Controls.Add(Me.picPreview)
        Me.pnlSelectedGameImage.Controls.Add(Me.lblImageName)
        Me.pnlSelectedGameImage.Controls.Add(Me.lblGameLevel)
        Me.pnlSelectedGameImage.Controls.Add(Me.lblImageCaption)
        Me.pnlSelectedGameImage.Controls.Add(Me.lblGameLevelCaption)
        Me.pnlSelectedGameImage.Location = New System.Drawing.Point(16, 369)
        Me.pnlSelectedGameImage.Name = "pnlSelectedGameImage"
        Me.pnlSelectedGameImage.Size = New System.Drawing.Size(484, 100)
        Me.pnlSelectedGameImage.TabIndex = 71
        '
        'picPreview
        '
        Me.picPreview.BackColor = System.Drawing.Color.Transparent
        Me.picPreview.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picPreview.Image = CType(resources.GetObject("picPreview.Image"), System.Drawing.Image)
        Me.picPreview.Location = New System.Drawing.Point(376, 16)
        Me.picPreview.Name = "picPreview"
        Me.picPreview.Size = New System.Drawing.Size(100, 68)
        Me.picPreview.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picPreview.TabIndex = 71
        Me.picPreview.TabStop = False
        '
        'lblImageName
        '
        Me.lblImageName.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImageName.Location = New System.Drawing.Point(104, 54)
        Me.lblImageName.Name = "lblImageName"
        Me.lblImageName.Size = New System.Drawing.Size(272, 32)
        Me.lblImageName.TabIndex = 73
        Me.lblImageName.Text = "Image Filename Without Extension"
        '
        'lblGameLevel
        '
        Me.lblGameLevel.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGameLevel.Location = New System.Drawing.Point(104, 14)
        Me.lblGameLevel.Name = "lblGameLevel"
        Me.lblGameLevel.Size = New System.Drawing.Size(272, 32)
        Me.lblGameLevel.TabIndex = 72
        Me.lblGameLevel.Text = "Standard Square"
        Me.lblGameLevel.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblImageCaption
        '
        Me.lblImageCaption.Location = New System.Drawing.Point(8, 54)
        Me.lblImageCaption.Name = "lblImageCaption"
        Me.lblImageCaption.Size = New System.Drawing.Size(88, 32)
        Me.lblImageCaption.TabIndex = 70
        Me.lblImageCaption.Text = "Image Name :"
        '
        'lblGameLevelCaption
        '
        Me.lblGameLevelCaption.Location = New System.Drawing.Point(8, 14)
        Me.lblGameLevelCaption.Name = "lblGameLevelCaption"
        Me.lblGameLevelCaption.Size = New System.Drawing.Size(88, 32)
        Me.lblGameLevelCaption.TabIndex = 69
        Me.lblGameLevelCaption.Text = "Puzzle Level :"
        Me.lblGameLevelCaption.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'pnlSelectPuzzleLevel
        '
        Me.pnlSelectPuzzleLevel.BackColor = System.Drawing.Color.White
        Me.pnlSelectPuzzleLevel.Controls.Add(Me.tabOtherSettings)
        Me.pnlSelectPuzzleLevel.Controls.Add(Me.pnlSelectPuzzleLevelContents)
        Me.pnlSelectPuzzleLevel.Controls.Add(Me.lblPuzzleLevelTabText)
        Me.pnlSelectPuzzleLevel.DockPadding.Bottom = 2
        Me.pnlSelectPuzzleLevel.DockPadding.Left = 2
        Me.pnlSelectPuzzleLevel.DockPadding.Right = 2
        Me.pnlSelectPuzzleLevel.DockPadding.Top = 24
        Me.pnlSelectPuzzleLevel.Location = New System.Drawing.Point(15, 40)
        Me.pnlSelectPuzzleLevel.Name = "pnlSelectPuzzleLevel"
        Me.pnlSelectPuzzleLevel.Size = New System.Drawing.Size(600, 328)
        Me.pnlSelectPuzzleLevel.TabIndex = 68
        '
        'tabOtherSettings
        '
        Me.tabOtherSettings.BackColor = System.Drawing.SystemColors.Control
        Me.tabOtherSettings.Controls.Add(Me.lblImageTabButton)
        Me.tabOtherSettings.DockPadding.Left = 2
        Me.tabOtherSettings.DockPadding.Right = 2
        Me.tabOtherSettings.DockPadding.Top = 2
        Me.tabOtherSettings.Location = New System.Drawing.Point(300, 0)
        Me.tabOtherSettings.Name = "tabOtherSettings"
        Me.tabOtherSettings.Size = New System.Drawing.Size(300, 22)
        Me.tabOtherSettings.TabIndex = 7
        '
        'lblImageTabButton
        '
        Me.lblImageTabButton.BackColor = System.Drawing.Color.Gray
        Me.lblImageTabButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblImageTabButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblImageTabButton.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImageTabButton.ForeColor = System.Drawing.Color.LightGray
        Me.lblImageTabButton.Location = New System.Drawing.Point(2, 2)
        Me.lblImageTabButton.Name = "lblImageTabButton"
        Me.lblImageTabButton.Size = New System.Drawing.Size(296, 20)
        Me.lblImageTabButton.TabIndex = 1
        Me.lblImageTabButton.Text = "Select Image"
        Me.lblImageTabButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlSelectPuzzleLevelContents
        '
        Me.pnlSelectPuzzleLevelContents.BackColor = System.Drawing.Color.Silver
        Me.pnlSelectPuzzleLevelContents.Controls.Add(Me.Panel1)
        Me.pnlSelectPuzzleLevelContents.Controls.Add(Me.pnlSelectLevel)
        Me.pnlSelectPuzzleLevelContents.Controls.Add(Me.LblGridSize)
        Me.pnlSelectPuzzleLevelContents.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlSelectPuzzleLevelContents.DockPadding.Bottom = 40
        Me.pnlSelectPuzzleLevelContents.DockPadding.Left = 12
        Me.pnlSelectPuzzleLevelContents.DockPadding.Right = 12
        Me.pnlSelectPuzzleLevelContents.DockPadding.Top = 12
        Me.pnlSelectPuzzleLevelContents.Location = New System.Drawing.Point(2, 24)
        Me.pnlSelectPuzzleLevelContents.Name = "pnlSelectPuzzleLevelContents"
        Me.pnlSelectPuzzleLevelContents.Size = New System.Drawing.Size(596, 302)
        Me.pnlSelectPuzzleLevelContents.TabIndex = 6
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightGray
        Me.Panel1.Controls.Add(Me.rbtLandscape)
        Me.Panel1.Controls.Add(Me.LblImageOrientation)
        Me.Panel1.Controls.Add(Me.rbtPortrait)
        Me.Panel1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(24, 270)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(336, 23)
        Me.Panel1.TabIndex = 6
        '
        'rbtLandscape
        '
        Me.rbtLandscape.Checked = True
        Me.rbtLandscape.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbtLandscape.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtLandscape.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtLandscape.Location = New System.Drawing.Point(240, 1)
        Me.rbtLandscape.Name = "rbtLandscape"
        Me.rbtLandscape.Size = New System.Drawing.Size(88, 20)
        Me.rbtLandscape.TabIndex = 0
        Me.rbtLandscape.TabStop = True
        Me.rbtLandscape.Text = "Landscape"
        '
        'LblImageOrientation
        '
        Me.LblImageOrientation.BackColor = System.Drawing.Color.Transparent
        Me.LblImageOrientation.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblImageOrientation.Location = New System.Drawing.Point(16, 1)
        Me.LblImageOrientation.Name = "LblImageOrientation"
        Me.LblImageOrientation.Size = New System.Drawing.Size(96, 20)
        Me.LblImageOrientation.TabIndex = 4
        Me.LblImageOrientation.Text = "Orientation"
        Me.LblImageOrientation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rbtPortrait
        '
        Me.rbtPortrait.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbtPortrait.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtPortrait.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtPortrait.Location = New System.Drawing.Point(128, 1)
        Me.rbtPortrait.Name = "rbtPortrait"
        Me.rbtPortrait.Size = New System.Drawing.Size(80, 20)
        Me.rbtPortrait.TabIndex = 1
        Me.rbtPortrait.Text = "Portrait"
        '
        'pnlSelectLevel
        '
        Me.pnlSelectLevel.BackColor = System.Drawing.Color.LightGray
        Me.pnlSelectLevel.Controls.Add(Me.rbtSq54Pc4)
        Me.pnlSelectLevel.Controls.Add(Me.rbtSq54Pc9)
        Me.pnlSelectLevel.Controls.Add(Me.rbtSq54Pc16)
        Me.pnlSelectLevel.Controls.Add(Me.rbtSq54Pc25)
        Me.pnlSelectLevel.Controls.Add(Me.LblGameLevels)
        Me.pnlSelectLevel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlSelectLevel.Location = New System.Drawing.Point(12, 12)
        Me.pnlSelectLevel.Name = "pnlSelectLevel"
        Me.pnlSelectLevel.Size = New System.Drawing.Size(572, 250)
        Me.pnlSelectLevel.TabIndex = 2
        '
        'rbtSq54Pc4
        '
        Me.rbtSq54Pc4.Checked = True
        Me.rbtSq54Pc4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbtSq54Pc4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtSq54Pc4.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtSq54Pc4.Location = New System.Drawing.Point(176, 53)
        Me.rbtSq54Pc4.Name = "rbtSq54Pc4"
        Me.rbtSq54Pc4.Size = New System.Drawing.Size(264, 24)
        Me.rbtSq54Pc4.TabIndex = 0
        Me.rbtSq54Pc4.TabStop = True
        Me.rbtSq54Pc4.Text = "Simple Square"
        '
        'rbtSq54Pc9
        '
        Me.rbtSq54Pc9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbtSq54Pc9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtSq54Pc9.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtSq54Pc9.Location = New System.Drawing.Point(176, 93)
        Me.rbtSq54Pc9.Name = "rbtSq54Pc9"
        Me.rbtSq54Pc9.Size = New System.Drawing.Size(264, 24)
        Me.rbtSq54Pc9.TabIndex = 1
        Me.rbtSq54Pc9.Text = "Standard Square"
        '
        'rbtSq54Pc16
        '
        Me.rbtSq54Pc16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbtSq54Pc16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtSq54Pc16.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtSq54Pc16.Location = New System.Drawing.Point(176, 133)
        Me.rbtSq54Pc16.Name = "rbtSq54Pc16"
        Me.rbtSq54Pc16.Size = New System.Drawing.Size(264, 24)
        Me.rbtSq54Pc16.TabIndex = 2
        Me.rbtSq54Pc16.Text = "Extreme Square"
        '
        'rbtSq54Pc25
        '
        Me.rbtSq54Pc25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbtSq54Pc25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtSq54Pc25.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtSq54Pc25.Location = New System.Drawing.Point(176, 173)
        Me.rbtSq54Pc25.Name = "rbtSq54Pc25"
        Me.rbtSq54Pc25.Size = New System.Drawing.Size(264, 24)
        Me.rbtSq54Pc25.TabIndex = 3
        Me.rbtSq54Pc25.Text = "Genius Square"
        '
        'LblGameLevels
        '
        Me.LblGameLevels.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblGameLevels.Location = New System.Drawing.Point(176, 16)
        Me.LblGameLevels.Name = "LblGameLevels"
        Me.LblGameLevels.Size = New System.Drawing.Size(264, 23)
        Me.LblGameLevels.TabIndex = 0
        Me.LblGameLevels.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblGridSize
        '
        Me.LblGridSize.BackColor = System.Drawing.Color.Transparent
        Me.LblGridSize.Location = New System.Drawing.Point(384, 270)
        Me.LblGridSize.Name = "LblGridSize"
        Me.LblGridSize.Size = New System.Drawing.Size(200, 23)
        Me.LblGridSize.TabIndex = 6
        Me.LblGridSize.Text = "Label Grid Size"
        Me.LblGridSize.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPuzzleLevelTabText
        '
        Me.lblPuzzleLevelTabText.BackColor = System.Drawing.Color.Silver
        Me.lblPuzzleLevelTabText.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuzzleLevelTabText.ForeColor = System.Drawing.Color.Black
        Me.lblPuzzleLevelTabText.Location = New System.Drawing.Point(2, 2)
        Me.lblPuzzleLevelTabText.Name = "lblPuzzleLevelTabText"
        Me.lblPuzzleLevelTabText.Size = New System.Drawing.Size(296, 22)
        Me.lblPuzzleLevelTabText.TabIndex = 0
        Me.lblPuzzleLevelTabText.Text = "Select Puzzle Level"
        Me.lblPuzzleLevelTabText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblNewGame
        '
        Me.LblNewGame.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNewGame.Location = New System.Drawing.Point(207, 6)
        Me.LblNewGame.Name = "LblNewGame"
        Me.LblNewGame.Size = New System.Drawing.Size(217, 23)
        Me.LblNewGame.TabIndex = 61
        Me.LblNewGame.Text = "New Game"
        Me.LblNewGame.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmNewGame
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.pnlNewGame)
        Me.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNewGame"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "New Game"
        Me.pnlNewGame.ResumeLayout(False)
        Me.pnlSelectImage.ResumeLayout(False)
        Me.tabColorSettings.ResumeLayout(False)
        Me.pnlSelectImageContents.ResumeLayout(False)
        Me.pnlImageView.ResumeLayout(False)
        Me.pnlImageOrientation.ResumeLayout(False)
        Me.pnlSelectedGameImage.ResumeLayout(False)
        Me.pnlSelectPuzzleLevel.ResumeLayout(False)
        Me.tabOtherSettings.ResumeLayout(False)
        Me.pnlSelectPuzzleLevelContents.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.pnlSelectLevel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
