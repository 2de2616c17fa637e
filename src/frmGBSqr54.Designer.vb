Option Strict Off
Option Explicit On 

Partial Public Class frmGBSqr54
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmGBSqr54))
        Me.pnlBorder = New System.Windows.Forms.Panel
        Me.pnlImage = New System.Windows.Forms.Panel
        Me.pcME = New System.Windows.Forms.PictureBox
        Me.pcMW = New System.Windows.Forms.PictureBox
        Me.pcMS = New System.Windows.Forms.PictureBox
        Me.pcMN = New System.Windows.Forms.PictureBox
        Me.pc54 = New System.Windows.Forms.PictureBox
        Me.pc53 = New System.Windows.Forms.PictureBox
        Me.pc52 = New System.Windows.Forms.PictureBox
        Me.pc51 = New System.Windows.Forms.PictureBox
        Me.pc50 = New System.Windows.Forms.PictureBox
        Me.pc49 = New System.Windows.Forms.PictureBox
        Me.pc48 = New System.Windows.Forms.PictureBox
        Me.pc47 = New System.Windows.Forms.PictureBox
        Me.pc46 = New System.Windows.Forms.PictureBox
        Me.pc45 = New System.Windows.Forms.PictureBox
        Me.pc44 = New System.Windows.Forms.PictureBox
        Me.pc43 = New System.Windows.Forms.PictureBox
        Me.pc42 = New System.Windows.Forms.PictureBox
        Me.pc41 = New System.Windows.Forms.PictureBox
        Me.pc40 = New System.Windows.Forms.PictureBox
        Me.pc39 = New System.Windows.Forms.PictureBox
        Me.pc38 = New System.Windows.Forms.PictureBox
        Me.pc37 = New System.Windows.Forms.PictureBox
        Me.pc36 = New System.Windows.Forms.PictureBox
        Me.pc35 = New System.Windows.Forms.PictureBox
        Me.pc34 = New System.Windows.Forms.PictureBox
        Me.pc33 = New System.Windows.Forms.PictureBox
        Me.pc32 = New System.Windows.Forms.PictureBox
        Me.pc31 = New System.Windows.Forms.PictureBox
        Me.pc30 = New System.Windows.Forms.PictureBox
        Me.pc29 = New System.Windows.Forms.PictureBox
        Me.pc28 = New System.Windows.Forms.PictureBox
        Me.pc27 = New System.Windows.Forms.PictureBox
        Me.pc26 = New System.Windows.Forms.PictureBox
        Me.pc25 = New System.Windows.Forms.PictureBox
        Me.pc24 = New System.Windows.Forms.PictureBox
        Me.pc23 = New System.Windows.Forms.PictureBox
        Me.pc22 = New System.Windows.Forms.PictureBox
        Me.pc21 = New System.Windows.Forms.PictureBox
        Me.pc20 = New System.Windows.Forms.PictureBox
        Me.pc19 = New System.Windows.Forms.PictureBox
        Me.pc18 = New System.Windows.Forms.PictureBox
        Me.pc17 = New System.Windows.Forms.PictureBox
        Me.pc16 = New System.Windows.Forms.PictureBox
        Me.pc15 = New System.Windows.Forms.PictureBox
        Me.pc13 = New System.Windows.Forms.PictureBox
        Me.pc14 = New System.Windows.Forms.PictureBox
        Me.pc11 = New System.Windows.Forms.PictureBox
        Me.pc12 = New System.Windows.Forms.PictureBox
        Me.pc10 = New System.Windows.Forms.PictureBox
        Me.pc9 = New System.Windows.Forms.PictureBox
        Me.pc8 = New System.Windows.Forms.PictureBox
        Me.pc7 = New System.Windows.Forms.PictureBox
        Me.pc6 = New System.Windows.Forms.PictureBox
        Me.pc4 = New System.Windows.Forms.PictureBox
        Me.pc5 = New System.Windows.Forms.PictureBox
        Me.pc3 = New System.Windows.Forms.PictureBox
        Me.pc2 = New System.Windows.Forms.PictureBox
        Me.pc1 = New System.Windows.Forms.PictureBox
        Me.pcPreview = New System.Windows.Forms.PictureBox
        Me.pnlButtons = New System.Windows.Forms.Panel
        Me.btnNewGame = New System.Windows.Forms.Button
        Me.btnShuffle = New System.Windows.Forms.Button
        Me.btnLoad = New System.Windows.Forms.Button
        Me.btnOptions = New System.Windows.Forms.Button
        Me.btnUndo = New System.Windows.Forms.Button
        Me.btnRedo = New System.Windows.Forms.Button
        Me.btnPause = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnSolve = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnBestTime = New System.Windows.Forms.Button
        Me.btnHelp = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.lblRemarks = New System.Windows.Forms.Label
        Me.lblImageName = New System.Windows.Forms.Label
        Me.lblTimeSpan = New System.Windows.Forms.Label
        Me.lblCompletion = New System.Windows.Forms.Label
        Me.lblMoves = New System.Windows.Forms.Label
        Me.lblShape = New System.Windows.Forms.Label
        Me.TimerSq = New System.Windows.Forms.Timer(Me.components)
        Me.TimerSolve = New System.Windows.Forms.Timer(Me.components)
        Me.pnlGBSqr = New System.Windows.Forms.Panel
        Me.pnlHeader = New System.Windows.Forms.Panel
        Me.pnlCtrlBox = New System.Windows.Forms.Panel
        Me.lblWindowMode = New System.Windows.Forms.Label
        Me.ImageListBtnCB = New System.Windows.Forms.ImageList(Me.components)
        Me.pnlFooter = New System.Windows.Forms.Panel
        Me.pnlProgressBar = New System.Windows.Forms.Panel
        Me.pnlPBar = New System.Windows.Forms.Panel
        Me.picPBar = New System.Windows.Forms.PictureBox
        Me.picPBarBack = New System.Windows.Forms.PictureBox
        Me.lblPBar = New System.Windows.Forms.Label
        Me.lblPBarValue = New System.Windows.Forms.Label
        Me.pnlDisplay = New System.Windows.Forms.Panel
        Me.PnlPicImage = New System.Windows.Forms.Panel
        Me.picImage = New System.Windows.Forms.PictureBox
        Me.lblTitle = New System.Windows.Forms.Label
        Me.ImageListTitle = New System.Windows.Forms.ImageList(Me.components)
        Me.lblHeader = New System.Windows.Forms.Label
        Me.lblFooter = New System.Windows.Forms.Label
        Me.picLogo = New System.Windows.Forms.PictureBox
        Me.pnlBorder.SuspendLayout()
        Me.pnlImage.SuspendLayout()
        Me.pnlButtons.SuspendLayout()
        Me.pnlGBSqr.SuspendLayout()
        Me.pnlHeader.SuspendLayout()
        Me.pnlCtrlBox.SuspendLayout()
        Me.pnlFooter.SuspendLayout()
        Me.pnlProgressBar.SuspendLayout()
        Me.pnlPBar.SuspendLayout()
        Me.pnlDisplay.SuspendLayout()
        Me.PnlPicImage.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBorder
        '
        Me.pnlBorder.BackColor = System.Drawing.Color.Black
        Me.pnlBorder.Controls.Add(Me.pnlImage)
        Me.pnlBorder.Controls.Add(Me.pcPreview)
        Me.pnlBorder.DockPadding.Left = 10
        Me.pnlBorder.DockPadding.Right = 10
        Me.pnlBorder.Location = New System.Drawing.Point(127, 28)
        Me.pnlBorder.Name = "pnlBorder"
        Me.pnlBorder.Size = New System.Drawing.Size(750, 500)
        Me.pnlBorder.TabIndex = 6
        '
        'pnlImage
        '
        Me.pnlImage.BackColor = System.Drawing.Color.White
        Me.pnlImage.Controls.Add(Me.pcME)
        Me.pnlImage.Controls.Add(Me.pcMW)
        Me.pnlImage.Controls.Add(Me.pcMS)
        Me.pnlImage.Controls.Add(Me.pcMN)
        Me.pnlImage.Controls.Add(Me.pc54)
        Me.pnlImage.Controls.Add(Me.pc53)
        Me.pnlImage.Controls.Add(Me.pc52)
        Me.pnlImage.Controls.Add(Me.pc51)
        Me.pnlImage.Controls.Add(Me.pc50)
        Me.pnlImage.Controls.Add(Me.pc49)
        Me.pnlImage.Controls.Add(Me.pc48)
        Me.pnlImage.Controls.Add(Me.pc47)
        Me.pnlImage.Controls.Add(Me.pc46)
        Me.pnlImage.Controls.Add(Me.pc45)
        Me.pnlImage.Controls.Add(Me.pc44)
        Me.pnlImage.Controls.Add(Me.pc43)
        Me.pnlImage.Controls.Add(Me.pc42)
        Me.pnlImage.Controls.Add(Me.pc41)
        Me.pnlImage.Controls.Add(Me.pc40)
        Me.pnlImage.Controls.Add(Me.pc39)
        Me.pnlImage.Controls.Add(Me.pc38)
        Me.pnlImage.Controls.Add(Me.pc37)
        Me.pnlImage.Controls.Add(Me.pc36)
        Me.pnlImage.Controls.Add(Me.pc35)
        Me.pnlImage.Controls.Add(Me.pc34)
        Me.pnlImage.Controls.Add(Me.pc33)
        Me.pnlImage.Controls.Add(Me.pc32)
        Me.pnlImage.Controls.Add(Me.pc31)
        Me.pnlImage.Controls.Add(Me.pc30)
        Me.pnlImage.Controls.Add(Me.pc29)
        Me.pnlImage.Controls.Add(Me.pc28)
        Me.pnlImage.Controls.Add(Me.pc27)
        Me.pnlImage.Controls.Add(Me.pc26)
        Me.pnlImage.Controls.Add(Me.pc25)
        Me.pnlImage.Controls.Add(Me.pc24)
        Me.pnlImage.Controls.Add(Me.pc23)
        Me.pnlImage.Controls.Add(Me.pc22)
        Me.pnlImage.Controls.Add(Me.pc21)
        Me.pnlImage.Controls.Add(Me.pc20)
        Me.pnlImage.Controls.Add(Me.pc19)
        Me.pnlImage.Controls.Add(Me.pc18)
        Me.pnlImage.Controls.Add(Me.pc17)
        Me.pnlImage.Controls.Add(Me.pc16)
        Me.pnlImage.Controls.Add(Me.pc15)
        Me.pnlImage.Controls.Add(Me.pc13)
        Me.pnlImage.Controls.Add(Me.pc14)
        Me.pnlImage.Controls.Add(Me.pc11)
        Me.pnlImage.Controls.Add(Me.pc12)
        Me.pnlImage.Controls.Add(Me.pc10)
        Me.pnlImage.Controls.Add(Me.pc9)
        Me.pnlImage.Controls.Add(Me.pc8)
        Me.pnlImage.Controls.Add(Me.pc7)
        Me.pnlImage.Controls.Add(Me.pc6)
        Me.pnlImage.Controls.Add(Me.pc4)
        Me.pnlImage.Controls.Add(Me.pc5)
        Me.pnlImage.Controls.Add(Me.pc3)
        Me.pnlImage.Controls.Add(Me.pc2)
        Me.pnlImage.Controls.Add(Me.pc1)
        Me.pnlImage.Location = New System.Drawing.Point(10, 10)
        Me.pnlImage.Name = "pnlImage"
        Me.pnlImage.Size = New System.Drawing.Size(650, 440)
        Me.pnlImage.TabIndex = 1
        '
        'pcME
        '
        Me.pcME.BackColor = System.Drawing.SystemColors.Control
        Me.pcME.Location = New System.Drawing.Point(208, 0)
        Me.pcME.Name = "pcME"
        Me.pcME.Size = New System.Drawing.Size(4, 210)
        Me.pcME.TabIndex = 59
        Me.pcME.TabStop = False
        '
        'pcMW
        '
        Me.pcMW.BackColor = System.Drawing.SystemColors.Control
        Me.pcMW.Location = New System.Drawing.Point(0, 0)
        Me.pcMW.Name = "pcMW"
        Me.pcMW.Size = New System.Drawing.Size(4, 210)
        Me.pcMW.TabIndex = 58
        Me.pcMW.TabStop = False
        '
        'pcMS
        '
        Me.pcMS.BackColor = System.Drawing.SystemColors.Control
        Me.pcMS.Location = New System.Drawing.Point(0, 208)
        Me.pcMS.Name = "pcMS"
        Me.pcMS.Size = New System.Drawing.Size(210, 4)
        Me.pcMS.TabIndex = 57
        Me.pcMS.TabStop = False
        '
        'pcMN
        '
        Me.pcMN.BackColor = System.Drawing.SystemColors.Control
        Me.pcMN.Location = New System.Drawing.Point(0, 0)
        Me.pcMN.Name = "pcMN"
        Me.pcMN.Size = New System.Drawing.Size(210, 4)
        Me.pcMN.TabIndex = 56
        Me.pcMN.TabStop = False
        '
        'pc54
        '
        Me.pc54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc54.Location = New System.Drawing.Point(560, 350)
        Me.pc54.Name = "pc54"
        Me.pc54.Size = New System.Drawing.Size(70, 70)
        Me.pc54.TabIndex = 54
        Me.pc54.TabStop = False
        '
        'pc53
        '
        Me.pc53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc53.Location = New System.Drawing.Point(490, 350)
        Me.pc53.Name = "pc53"
        Me.pc53.Size = New System.Drawing.Size(70, 70)
        Me.pc53.TabIndex = 53
        Me.pc53.TabStop = False
        '
        'pc52
        '
        Me.pc52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc52.Location = New System.Drawing.Point(420, 350)
        Me.pc52.Name = "pc52"
        Me.pc52.Size = New System.Drawing.Size(70, 70)
        Me.pc52.TabIndex = 52
        Me.pc52.TabStop = False
        '
        'pc51
        '
        Me.pc51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc51.Location = New System.Drawing.Point(350, 350)
        Me.pc51.Name = "pc51"
        Me.pc51.Size = New System.Drawing.Size(70, 70)
        Me.pc51.TabIndex = 51
        Me.pc51.TabStop = False
        '
        'pc50
        '
        Me.pc50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc50.Location = New System.Drawing.Point(280, 350)
        Me.pc50.Name = "pc50"
        Me.pc50.Size = New System.Drawing.Size(70, 70)
        Me.pc50.TabIndex = 49
        Me.pc50.TabStop = False
        '
        'pc49
        '
        Me.pc49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc49.Location = New System.Drawing.Point(210, 350)
        Me.pc49.Name = "pc49"
        Me.pc49.Size = New System.Drawing.Size(70, 70)
        Me.pc49.TabIndex = 50
        Me.pc49.TabStop = False
        '
        'pc48
        '
        Me.pc48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc48.Location = New System.Drawing.Point(140, 350)
        Me.pc48.Name = "pc48"
        Me.pc48.Size = New System.Drawing.Size(70, 70)
        Me.pc48.TabIndex = 47
        Me.pc48.TabStop = False
        '
        'pc47
        '
        Me.pc47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc47.Location = New System.Drawing.Point(70, 350)
        Me.pc47.Name = "pc47"
        Me.pc47.Size = New System.Drawing.Size(70, 70)
        Me.pc47.TabIndex = 48
        Me.pc47.TabStop = False
        '
        'pc46
        '
        Me.pc46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc46.Location = New System.Drawing.Point(0, 350)
        Me.pc46.Name = "pc46"
        Me.pc46.Size = New System.Drawing.Size(70, 70)
        Me.pc46.TabIndex = 46
        Me.pc46.TabStop = False
        '
        'pc45
        '
        Me.pc45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc45.Location = New System.Drawing.Point(560, 280)
        Me.pc45.Name = "pc45"
        Me.pc45.Size = New System.Drawing.Size(70, 70)
        Me.pc45.TabIndex = 45
        Me.pc45.TabStop = False
        '
        'pc44
        '
        Me.pc44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc44.Location = New System.Drawing.Point(490, 280)
        Me.pc44.Name = "pc44"
        Me.pc44.Size = New System.Drawing.Size(70, 70)
        Me.pc44.TabIndex = 44
        Me.pc44.TabStop = False
        '
        'pc43
        '
        Me.pc43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc43.Location = New System.Drawing.Point(420, 280)
        Me.pc43.Name = "pc43"
        Me.pc43.Size = New System.Drawing.Size(70, 70)
        Me.pc43.TabIndex = 43
        Me.pc43.TabStop = False
        '
        'pc42
        '
        Me.pc42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc42.Location = New System.Drawing.Point(350, 280)
        Me.pc42.Name = "pc42"
        Me.pc42.Size = New System.Drawing.Size(70, 70)
        Me.pc42.TabIndex = 42
        Me.pc42.TabStop = False
        '
        'pc41
        '
        Me.pc41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc41.Location = New System.Drawing.Point(280, 280)
        Me.pc41.Name = "pc41"
        Me.pc41.Size = New System.Drawing.Size(70, 70)
        Me.pc41.TabIndex = 40
        Me.pc41.TabStop = False
        '
        'pc40
        '
        Me.pc40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc40.Location = New System.Drawing.Point(210, 280)
        Me.pc40.Name = "pc40"
        Me.pc40.Size = New System.Drawing.Size(70, 70)
        Me.pc40.TabIndex = 41
        Me.pc40.TabStop = False
        '
        'pc39
        '
        Me.pc39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc39.Location = New System.Drawing.Point(140, 280)
        Me.pc39.Name = "pc39"
        Me.pc39.Size = New System.Drawing.Size(70, 70)
        Me.pc39.TabIndex = 38
        Me.pc39.TabStop = False
        '
        'pc38
        '
        Me.pc38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc38.Location = New System.Drawing.Point(70, 280)
        Me.pc38.Name = "pc38"
        Me.pc38.Size = New System.Drawing.Size(70, 70)
        Me.pc38.TabIndex = 39
        Me.pc38.TabStop = False
        '
        'pc37
        '
        Me.pc37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc37.Location = New System.Drawing.Point(0, 280)
        Me.pc37.Name = "pc37"
        Me.pc37.Size = New System.Drawing.Size(70, 70)
        Me.pc37.TabIndex = 37
        Me.pc37.TabStop = False
        '
        'pc36
        '
        Me.pc36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc36.Location = New System.Drawing.Point(560, 210)
        Me.pc36.Name = "pc36"
        Me.pc36.Size = New System.Drawing.Size(70, 70)
        Me.pc36.TabIndex = 36
        Me.pc36.TabStop = False
        '
        'pc35
        '
        Me.pc35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc35.Location = New System.Drawing.Point(490, 210)
        Me.pc35.Name = "pc35"
        Me.pc35.Size = New System.Drawing.Size(70, 70)
        Me.pc35.TabIndex = 35
        Me.pc35.TabStop = False
        '
        'pc34
        '
        Me.pc34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc34.Location = New System.Drawing.Point(420, 210)
        Me.pc34.Name = "pc34"
        Me.pc34.Size = New System.Drawing.Size(70, 70)
        Me.pc34.TabIndex = 34
        Me.pc34.TabStop = False
        '
        'pc33
        '
        Me.pc33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc33.Location = New System.Drawing.Point(350, 210)
        Me.pc33.Name = "pc33"
        Me.pc33.Size = New System.Drawing.Size(70, 70)
        Me.pc33.TabIndex = 33
        Me.pc33.TabStop = False
        '
        'pc32
        '
        Me.pc32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc32.Location = New System.Drawing.Point(280, 210)
        Me.pc32.Name = "pc32"
        Me.pc32.Size = New System.Drawing.Size(70, 70)
        Me.pc32.TabIndex = 31
        Me.pc32.TabStop = False
        '
        'pc31
        '
        Me.pc31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc31.Location = New System.Drawing.Point(210, 210)
        Me.pc31.Name = "pc31"
        Me.pc31.Size = New System.Drawing.Size(70, 70)
        Me.pc31.TabIndex = 32
        Me.pc31.TabStop = False
        '
        'pc30
        '
        Me.pc30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc30.Location = New System.Drawing.Point(140, 210)
        Me.pc30.Name = "pc30"
        Me.pc30.Size = New System.Drawing.Size(70, 70)
        Me.pc30.TabIndex = 29
        Me.pc30.TabStop = False
        '
        'pc29
        '
        Me.pc29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc29.Location = New System.Drawing.Point(70, 210)
        Me.pc29.Name = "pc29"
        Me.pc29.Size = New System.Drawing.Size(70, 70)
        Me.pc29.TabIndex = 30
        Me.pc29.TabStop = False
        '
        'pc28
        '
        Me.pc28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc28.Location = New System.Drawing.Point(0, 210)
        Me.pc28.Name = "pc28"
        Me.pc28.Size = New System.Drawing.Size(70, 70)
        Me.pc28.TabIndex = 28
        Me.pc28.TabStop = False
        '
        'pc27
        '
        Me.pc27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc27.Location = New System.Drawing.Point(560, 140)
        Me.pc27.Name = "pc27"
        Me.pc27.Size = New System.Drawing.Size(70, 70)
        Me.pc27.TabIndex = 27
        Me.pc27.TabStop = False
        '
        'pc26
        '
        Me.pc26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc26.Location = New System.Drawing.Point(490, 140)
        Me.pc26.Name = "pc26"
        Me.pc26.Size = New System.Drawing.Size(70, 70)
        Me.pc26.TabIndex = 26
        Me.pc26.TabStop = False
        '
        'pc25
        '
        Me.pc25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc25.Location = New System.Drawing.Point(420, 140)
        Me.pc25.Name = "pc25"
        Me.pc25.Size = New System.Drawing.Size(70, 70)
        Me.pc25.TabIndex = 25
        Me.pc25.TabStop = False
        '
        'pc24
        '
        Me.pc24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc24.Location = New System.Drawing.Point(350, 140)
        Me.pc24.Name = "pc24"
        Me.pc24.Size = New System.Drawing.Size(70, 70)
        Me.pc24.TabIndex = 24
        Me.pc24.TabStop = False
        '
        'pc23
        '
        Me.pc23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc23.Location = New System.Drawing.Point(280, 140)
        Me.pc23.Name = "pc23"
        Me.pc23.Size = New System.Drawing.Size(70, 70)
        Me.pc23.TabIndex = 22
        Me.pc23.TabStop = False
        '
        'pc22
        '
        Me.pc22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc22.Location = New System.Drawing.Point(210, 140)
        Me.pc22.Name = "pc22"
        Me.pc22.Size = New System.Drawing.Size(70, 70)
        Me.pc22.TabIndex = 23
        Me.pc22.TabStop = False
        '
        'pc21
        '
        Me.pc21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc21.Location = New System.Drawing.Point(140, 140)
        Me.pc21.Name = "pc21"
        Me.pc21.Size = New System.Drawing.Size(70, 70)
        Me.pc21.TabIndex = 20
        Me.pc21.TabStop = False
        '
        'pc20
        '
        Me.pc20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc20.Location = New System.Drawing.Point(70, 140)
        Me.pc20.Name = "pc20"
        Me.pc20.Size = New System.Drawing.Size(70, 70)
        Me.pc20.TabIndex = 21
        Me.pc20.TabStop = False
        '
        'pc19
        '
        Me.pc19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc19.Location = New System.Drawing.Point(0, 140)
        Me.pc19.Name = "pc19"
        Me.pc19.Size = New System.Drawing.Size(70, 70)
        Me.pc19.TabIndex = 19
        Me.pc19.TabStop = False
        '
        'pc18
        '
        Me.pc18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc18.Location = New System.Drawing.Point(560, 70)
        Me.pc18.Name = "pc18"
        Me.pc18.Size = New System.Drawing.Size(70, 70)
        Me.pc18.TabIndex = 18
        Me.pc18.TabStop = False
        '
        'pc17
        '
        Me.pc17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc17.Location = New System.Drawing.Point(490, 70)
        Me.pc17.Name = "pc17"
        Me.pc17.Size = New System.Drawing.Size(70, 70)
        Me.pc17.TabIndex = 17
        Me.pc17.TabStop = False
        '
        'pc16
        '
        Me.pc16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc16.Location = New System.Drawing.Point(420, 70)
        Me.pc16.Name = "pc16"
        Me.pc16.Size = New System.Drawing.Size(70, 70)
        Me.pc16.TabIndex = 16
        Me.pc16.TabStop = False
        '
        'pc15
        '
        Me.pc15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc15.Location = New System.Drawing.Point(350, 70)
        Me.pc15.Name = "pc15"
        Me.pc15.Size = New System.Drawing.Size(70, 70)
        Me.pc15.TabIndex = 15
        Me.pc15.TabStop = False
        '
        'pc13
        '
        Me.pc13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc13.Location = New System.Drawing.Point(210, 70)
        Me.pc13.Name = "pc13"
        Me.pc13.Size = New System.Drawing.Size(70, 70)
        Me.pc13.TabIndex = 14
        Me.pc13.TabStop = False
        '
        'pc14
        '
        Me.pc14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc14.Location = New System.Drawing.Point(280, 70)
        Me.pc14.Name = "pc14"
        Me.pc14.Size = New System.Drawing.Size(70, 70)
        Me.pc14.TabIndex = 13
        Me.pc14.TabStop = False
        '
        'pc11
        '
        Me.pc11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc11.Location = New System.Drawing.Point(70, 70)
        Me.pc11.Name = "pc11"
        Me.pc11.Size = New System.Drawing.Size(70, 70)
        Me.pc11.TabIndex = 12
        Me.pc11.TabStop = False
        '
        'pc12
        '
        Me.pc12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc12.Location = New System.Drawing.Point(140, 70)
        Me.pc12.Name = "pc12"
        Me.pc12.Size = New System.Drawing.Size(70, 70)
        Me.pc12.TabIndex = 11
        Me.pc12.TabStop = False
        '
        'pc10
        '
        Me.pc10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc10.Location = New System.Drawing.Point(0, 70)
        Me.pc10.Name = "pc10"
        Me.pc10.Size = New System.Drawing.Size(70, 70)
        Me.pc10.TabIndex = 10
        Me.pc10.TabStop = False
        '
        'pc9
        '
        Me.pc9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc9.Location = New System.Drawing.Point(560, 0)
        Me.pc9.Name = "pc9"
        Me.pc9.Size = New System.Drawing.Size(70, 70)
        Me.pc9.TabIndex = 9
        Me.pc9.TabStop = False
        '
        'pc8
        '
        Me.pc8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc8.Location = New System.Drawing.Point(490, 0)
        Me.pc8.Name = "pc8"
        Me.pc8.Size = New System.Drawing.Size(70, 70)
        Me.pc8.TabIndex = 8
        Me.pc8.TabStop = False
        '
        'pc7
        '
        Me.pc7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc7.Location = New System.Drawing.Point(420, 0)
        Me.pc7.Name = "pc7"
        Me.pc7.Size = New System.Drawing.Size(70, 70)
        Me.pc7.TabIndex = 7
        Me.pc7.TabStop = False
        '
        'pc6
        '
        Me.pc6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc6.Location = New System.Drawing.Point(350, 0)
        Me.pc6.Name = "pc6"
        Me.pc6.Size = New System.Drawing.Size(70, 70)
        Me.pc6.TabIndex = 6
        Me.pc6.TabStop = False
        '
        'pc4
        '
        Me.pc4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc4.Location = New System.Drawing.Point(210, 0)
        Me.pc4.Name = "pc4"
        Me.pc4.Size = New System.Drawing.Size(70, 70)
        Me.pc4.TabIndex = 5
        Me.pc4.TabStop = False
        '
        'pc5
        '
        Me.pc5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc5.Location = New System.Drawing.Point(280, 0)
        Me.pc5.Name = "pc5"
        Me.pc5.Size = New System.Drawing.Size(70, 70)
        Me.pc5.TabIndex = 4
        Me.pc5.TabStop = False
        '
        'pc3
        '
        Me.pc3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc3.Location = New System.Drawing.Point(140, 0)
        Me.pc3.Name = "pc3"
        Me.pc3.Size = New System.Drawing.Size(70, 70)
        Me.pc3.TabIndex = 2
        Me.pc3.TabStop = False
        '
        'pc2
        '
        Me.pc2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc2.Location = New System.Drawing.Point(70, 0)
        Me.pc2.Name = "pc2"
        Me.pc2.Size = New System.Drawing.Size(70, 70)
        Me.pc2.TabIndex = 3
        Me.pc2.TabStop = False
        '
        'pc1
        '
        Me.pc1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc1.Location = New System.Drawing.Point(0, 0)
        Me.pc1.Name = "pc1"
        Me.pc1.Size = New System.Drawing.Size(70, 70)
        Me.pc1.TabIndex = 1
        Me.pc1.TabStop = False
        '
        'pcPreview
        '
        Me.pcPreview.BackColor = System.Drawing.Color.Silver
        Me.pcPreview.Location = New System.Drawing.Point(56, 32)
        Me.pcPreview.Name = "pcPreview"
        Me.pcPreview.Size = New System.Drawing.Size(650, 440)
        Me.pcPreview.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pcPreview.TabIndex = 60
        Me.pcPreview.TabStop = False
        '
        'pnlButtons
        '
        Me.pnlButtons.BackColor = System.Drawing.Color.Transparent
        Me.pnlButtons.Controls.Add(Me.btnNewGame)
        Me.pnlButtons.Controls.Add(Me.btnShuffle)
        Me.pnlButtons.Controls.Add(Me.btnLoad)
        Me.pnlButtons.Controls.Add(Me.btnOptions)
        Me.pnlButtons.Controls.Add(Me.btnUndo)
        Me.pnlButtons.Controls.Add(Me.btnRedo)
        Me.pnlButtons.Controls.Add(Me.btnPause)
        Me.pnlButtons.Controls.Add(Me.btnSave)
        Me.pnlButtons.Controls.Add(Me.btnSolve)
        Me.pnlButtons.Controls.Add(Me.btnClose)
        Me.pnlButtons.Controls.Add(Me.btnBestTime)
        Me.pnlButtons.Controls.Add(Me.btnHelp)
        Me.pnlButtons.Controls.Add(Me.btnExit)
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlButtons.Location = New System.Drawing.Point(888, 8)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(120, 552)
        Me.pnlButtons.TabIndex = 2
        '
        'btnNewGame
        '
        Me.btnNewGame.BackColor = System.Drawing.Color.Teal
        Me.btnNewGame.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNewGame.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNewGame.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewGame.ForeColor = System.Drawing.Color.White
        Me.btnNewGame.Location = New System.Drawing.Point(23, 48)
        Me.btnNewGame.Name = "btnNewGame"
        Me.btnNewGame.TabIndex = 1
        Me.btnNewGame.Text = "New Game"
        '
        'btnShuffle
        '
        Me.btnShuffle.BackColor = System.Drawing.Color.Teal
        Me.btnShuffle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnShuffle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnShuffle.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShuffle.ForeColor = System.Drawing.Color.White
        Me.btnShuffle.Location = New System.Drawing.Point(23, 81)
        Me.btnShuffle.Name = "btnShuffle"
        Me.btnShuffle.TabIndex = 3
        Me.btnShuffle.Text = "Shuffle"
        '
        'btnLoad
        '
        Me.btnLoad.BackColor = System.Drawing.Color.Teal
        Me.btnLoad.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoad.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad.ForeColor = System.Drawing.Color.White
        Me.btnLoad.Location = New System.Drawing.Point(23, 114)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.TabIndex = 4
        Me.btnLoad.Text = "Load Game"
        '
        'btnOptions
        '
        Me.btnOptions.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnOptions.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOptions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOptions.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOptions.ForeColor = System.Drawing.Color.White
        Me.btnOptions.Location = New System.Drawing.Point(23, 147)
        Me.btnOptions.Name = "btnOptions"
        Me.btnOptions.TabIndex = 5
        Me.btnOptions.Text = "Options"
        '
        'btnUndo
        '
        Me.btnUndo.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnUndo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUndo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUndo.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUndo.ForeColor = System.Drawing.Color.White
        Me.btnUndo.Location = New System.Drawing.Point(23, 180)
        Me.btnUndo.Name = "btnUndo"
        Me.btnUndo.TabIndex = 6
        Me.btnUndo.Text = "Undo Move"
        '
        'btnRedo
        '
        Me.btnRedo.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnRedo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRedo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRedo.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRedo.ForeColor = System.Drawing.Color.White
        Me.btnRedo.Location = New System.Drawing.Point(23, 213)
        Me.btnRedo.Name = "btnRedo"
        Me.btnRedo.TabIndex = 7
        Me.btnRedo.Text = "Redo Move"
        '
        'btnPause
        '
        Me.btnPause.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPause.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPause.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPause.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPause.ForeColor = System.Drawing.Color.White
        Me.btnPause.Location = New System.Drawing.Point(23, 246)
        Me.btnPause.Name = "btnPause"
        Me.btnPause.TabIndex = 8
        Me.btnPause.Text = "Preview"
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.Location = New System.Drawing.Point(23, 279)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.TabIndex = 9
        Me.btnSave.Text = "Save"
        '
        'btnSolve
        '
        Me.btnSolve.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSolve.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSolve.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSolve.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSolve.ForeColor = System.Drawing.Color.White
        Me.btnSolve.Location = New System.Drawing.Point(23, 312)
        Me.btnSolve.Name = "btnSolve"
        Me.btnSolve.TabIndex = 10
        Me.btnSolve.Text = "Solve"
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Location = New System.Drawing.Point(23, 345)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.TabIndex = 11
        Me.btnClose.Text = "Close"
        '
        'btnBestTime
        '
        Me.btnBestTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBestTime.BackColor = System.Drawing.Color.Maroon
        Me.btnBestTime.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBestTime.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBestTime.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBestTime.ForeColor = System.Drawing.Color.White
        Me.btnBestTime.Location = New System.Drawing.Point(23, 378)
        Me.btnBestTime.Name = "btnBestTime"
        Me.btnBestTime.TabIndex = 12
        Me.btnBestTime.Text = "Best Time"
        '
        'btnHelp
        '
        Me.btnHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnHelp.BackColor = System.Drawing.Color.Maroon
        Me.btnHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHelp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHelp.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHelp.ForeColor = System.Drawing.Color.White
        Me.btnHelp.Location = New System.Drawing.Point(23, 411)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.TabIndex = 13
        Me.btnHelp.Text = "Help"
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExit.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.White
        Me.btnExit.Location = New System.Drawing.Point(23, 444)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.TabIndex = 14
        Me.btnExit.Text = "Exit"
        '
        'lblRemarks
        '
        Me.lblRemarks.BackColor = System.Drawing.Color.Transparent
        Me.lblRemarks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRemarks.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemarks.ForeColor = System.Drawing.Color.Silver
        Me.lblRemarks.Location = New System.Drawing.Point(0, 0)
        Me.lblRemarks.Name = "lblRemarks"
        Me.lblRemarks.Size = New System.Drawing.Size(760, 24)
        Me.lblRemarks.TabIndex = 27
        Me.lblRemarks.Text = "R E M A R K S"
        Me.lblRemarks.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblImageName
        '
        Me.lblImageName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblImageName.BackColor = System.Drawing.Color.Transparent
        Me.lblImageName.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImageName.ForeColor = System.Drawing.Color.White
        Me.lblImageName.Location = New System.Drawing.Point(5, 384)
        Me.lblImageName.Name = "lblImageName"
        Me.lblImageName.Size = New System.Drawing.Size(110, 54)
        Me.lblImageName.TabIndex = 23
        Me.lblImageName.Text = "Picture name"
        Me.lblImageName.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTimeSpan
        '
        Me.lblTimeSpan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTimeSpan.BackColor = System.Drawing.Color.Transparent
        Me.lblTimeSpan.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeSpan.ForeColor = System.Drawing.Color.White
        Me.lblTimeSpan.Location = New System.Drawing.Point(5, 496)
        Me.lblTimeSpan.Name = "lblTimeSpan"
        Me.lblTimeSpan.Size = New System.Drawing.Size(110, 18)
        Me.lblTimeSpan.TabIndex = 26
        Me.lblTimeSpan.Text = "0.00:00:00"
        Me.lblTimeSpan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCompletion
        '
        Me.lblCompletion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCompletion.BackColor = System.Drawing.Color.Transparent
        Me.lblCompletion.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompletion.ForeColor = System.Drawing.Color.White
        Me.lblCompletion.Location = New System.Drawing.Point(5, 472)
        Me.lblCompletion.Name = "lblCompletion"
        Me.lblCompletion.Size = New System.Drawing.Size(110, 18)
        Me.lblCompletion.TabIndex = 25
        Me.lblCompletion.Text = "0 % Complete"
        Me.lblCompletion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMoves
        '
        Me.lblMoves.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblMoves.BackColor = System.Drawing.Color.Transparent
        Me.lblMoves.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMoves.ForeColor = System.Drawing.Color.White
        Me.lblMoves.Location = New System.Drawing.Point(5, 440)
        Me.lblMoves.Name = "lblMoves"
        Me.lblMoves.Size = New System.Drawing.Size(110, 18)
        Me.lblMoves.TabIndex = 24
        Me.lblMoves.Text = "0 Moves"
        Me.lblMoves.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShape
        '
        Me.lblShape.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblShape.BackColor = System.Drawing.Color.Transparent
        Me.lblShape.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShape.ForeColor = System.Drawing.Color.White
        Me.lblShape.Location = New System.Drawing.Point(5, 240)
        Me.lblShape.Name = "lblShape"
        Me.lblShape.Size = New System.Drawing.Size(110, 36)
        Me.lblShape.TabIndex = 22
        Me.lblShape.Text = "Game Shape Description"
        Me.lblShape.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TimerSq
        '
        Me.TimerSq.Interval = 1000
        '
        'TimerSolve
        '
        Me.TimerSolve.Interval = 250
        '
        'pnlGBSqr
        '
        Me.pnlGBSqr.BackColor = System.Drawing.Color.DimGray
        Me.pnlGBSqr.BackgroundImage = CType(resources.GetObject("pnlGBSqr.BackgroundImage"), System.Drawing.Image)
        Me.pnlGBSqr.Controls.Add(Me.pnlHeader)
        Me.pnlGBSqr.Controls.Add(Me.pnlFooter)
        Me.pnlGBSqr.Controls.Add(Me.pnlDisplay)
        Me.pnlGBSqr.Controls.Add(Me.pnlButtons)
        Me.pnlGBSqr.Controls.Add(Me.pnlBorder)
        Me.pnlGBSqr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlGBSqr.DockPadding.All = 8
        Me.pnlGBSqr.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlGBSqr.Location = New System.Drawing.Point(4, 4)
        Me.pnlGBSqr.Name = "pnlGBSqr"
        Me.pnlGBSqr.Size = New System.Drawing.Size(1016, 568)
        Me.pnlGBSqr.TabIndex = 7
        '
        'pnlHeader
        '
        Me.pnlHeader.BackColor = System.Drawing.Color.Transparent
        Me.pnlHeader.Controls.Add(Me.pnlCtrlBox)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHeader.Location = New System.Drawing.Point(128, 8)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(760, 24)
        Me.pnlHeader.TabIndex = 30
        '
        'pnlCtrlBox
        '
        Me.pnlCtrlBox.BackColor = System.Drawing.Color.Transparent
        Me.pnlCtrlBox.Controls.Add(Me.lblWindowMode)
        Me.pnlCtrlBox.Location = New System.Drawing.Point(312, 0)
        Me.pnlCtrlBox.Name = "pnlCtrlBox"
        Me.pnlCtrlBox.Size = New System.Drawing.Size(64, 24)
        Me.pnlCtrlBox.TabIndex = 28
        '
        'lblWindowMode
        '
        Me.lblWindowMode.ForeColor = System.Drawing.Color.Transparent
        Me.lblWindowMode.ImageIndex = 0
        Me.lblWindowMode.ImageList = Me.ImageListBtnCB
        Me.lblWindowMode.Location = New System.Drawing.Point(24, 1)
        Me.lblWindowMode.Name = "lblWindowMode"
        Me.lblWindowMode.Size = New System.Drawing.Size(16, 16)
        Me.lblWindowMode.TabIndex = 3
        Me.lblWindowMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ImageListBtnCB
        '
        Me.ImageListBtnCB.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageListBtnCB.ImageStream = CType(resources.GetObject("ImageListBtnCB.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListBtnCB.TransparentColor = System.Drawing.Color.Transparent
        '
        'pnlFooter
        '
        Me.pnlFooter.BackColor = System.Drawing.Color.Transparent
        Me.pnlFooter.Controls.Add(Me.pnlProgressBar)
        Me.pnlFooter.Controls.Add(Me.lblRemarks)
        Me.pnlFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlFooter.Location = New System.Drawing.Point(128, 536)
        Me.pnlFooter.Name = "pnlFooter"
        Me.pnlFooter.Size = New System.Drawing.Size(760, 24)
        Me.pnlFooter.TabIndex = 29
        '
        'pnlProgressBar
        '
        Me.pnlProgressBar.Controls.Add(Me.pnlPBar)
        Me.pnlProgressBar.Controls.Add(Me.lblPBar)
        Me.pnlProgressBar.Controls.Add(Me.lblPBarValue)
        Me.pnlProgressBar.Location = New System.Drawing.Point(118, 0)
        Me.pnlProgressBar.Name = "pnlProgressBar"
        Me.pnlProgressBar.Size = New System.Drawing.Size(540, 24)
        Me.pnlProgressBar.TabIndex = 29
        '
        'pnlPBar
        '
        Me.pnlPBar.BackColor = System.Drawing.Color.Goldenrod
        Me.pnlPBar.Controls.Add(Me.picPBar)
        Me.pnlPBar.Controls.Add(Me.picPBarBack)
        Me.pnlPBar.DockPadding.All = 1
        Me.pnlPBar.Location = New System.Drawing.Point(272, 8)
        Me.pnlPBar.Name = "pnlPBar"
        Me.pnlPBar.Size = New System.Drawing.Size(200, 8)
        Me.pnlPBar.TabIndex = 2
        '
        'picPBar
        '
        Me.picPBar.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.picPBar.Dock = System.Windows.Forms.DockStyle.Left
        Me.picPBar.Location = New System.Drawing.Point(1, 1)
        Me.picPBar.Name = "picPBar"
        Me.picPBar.Size = New System.Drawing.Size(50, 6)
        Me.picPBar.TabIndex = 0
        Me.picPBar.TabStop = False
        '
        'picPBarBack
        '
        Me.picPBarBack.BackColor = System.Drawing.Color.Gray
        Me.picPBarBack.Dock = System.Windows.Forms.DockStyle.Right
        Me.picPBarBack.Location = New System.Drawing.Point(149, 1)
        Me.picPBarBack.Name = "picPBarBack"
        Me.picPBarBack.Size = New System.Drawing.Size(50, 6)
        Me.picPBarBack.TabIndex = 1
        Me.picPBarBack.TabStop = False
        '
        'lblPBar
        '
        Me.lblPBar.BackColor = System.Drawing.Color.Transparent
        Me.lblPBar.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPBar.ForeColor = System.Drawing.Color.Goldenrod
        Me.lblPBar.Location = New System.Drawing.Point(6, 1)
        Me.lblPBar.Name = "lblPBar"
        Me.lblPBar.Size = New System.Drawing.Size(256, 22)
        Me.lblPBar.TabIndex = 1
        Me.lblPBar.Text = "L O A D I N G    P I E C E S"
        Me.lblPBar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPBarValue
        '
        Me.lblPBarValue.BackColor = System.Drawing.Color.Transparent
        Me.lblPBarValue.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPBarValue.ForeColor = System.Drawing.Color.Goldenrod
        Me.lblPBarValue.Location = New System.Drawing.Point(480, 1)
        Me.lblPBarValue.Name = "lblPBarValue"
        Me.lblPBarValue.Size = New System.Drawing.Size(56, 22)
        Me.lblPBarValue.TabIndex = 0
        Me.lblPBarValue.Text = "100.00 %"
        Me.lblPBarValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlDisplay
        '
        Me.pnlDisplay.BackColor = System.Drawing.Color.Transparent
        Me.pnlDisplay.Controls.Add(Me.PnlPicImage)
        Me.pnlDisplay.Controls.Add(Me.lblTitle)
        Me.pnlDisplay.Controls.Add(Me.lblHeader)
        Me.pnlDisplay.Controls.Add(Me.lblShape)
        Me.pnlDisplay.Controls.Add(Me.lblImageName)
        Me.pnlDisplay.Controls.Add(Me.lblMoves)
        Me.pnlDisplay.Controls.Add(Me.lblCompletion)
        Me.pnlDisplay.Controls.Add(Me.lblTimeSpan)
        Me.pnlDisplay.Controls.Add(Me.lblFooter)
        Me.pnlDisplay.Controls.Add(Me.picLogo)
        Me.pnlDisplay.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlDisplay.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlDisplay.Location = New System.Drawing.Point(8, 8)
        Me.pnlDisplay.Name = "pnlDisplay"
        Me.pnlDisplay.Size = New System.Drawing.Size(120, 552)
        Me.pnlDisplay.TabIndex = 7
        '
        'PnlPicImage
        '
        Me.PnlPicImage.BackColor = System.Drawing.Color.Black
        Me.PnlPicImage.Controls.Add(Me.picImage)
        Me.PnlPicImage.DockPadding.All = 2
        Me.PnlPicImage.Location = New System.Drawing.Point(10, 280)
        Me.PnlPicImage.Name = "PnlPicImage"
        Me.PnlPicImage.Size = New System.Drawing.Size(100, 100)
        Me.PnlPicImage.TabIndex = 64
        '
        'picImage
        '
        Me.picImage.BackColor = System.Drawing.Color.White
        Me.picImage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picImage.Location = New System.Drawing.Point(2, 2)
        Me.picImage.Name = "picImage"
        Me.picImage.Size = New System.Drawing.Size(96, 96)
        Me.picImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picImage.TabIndex = 61
        Me.picImage.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.ImageIndex = 0
        Me.lblTitle.ImageList = Me.ImageListTitle
        Me.lblTitle.Location = New System.Drawing.Point(10, 146)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(100, 50)
        Me.lblTitle.TabIndex = 63
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ImageListTitle
        '
        Me.ImageListTitle.ColorDepth = System.Windows.Forms.ColorDepth.Depth24Bit
        Me.ImageListTitle.ImageSize = New System.Drawing.Size(100, 50)
        Me.ImageListTitle.ImageStream = CType(resources.GetObject("ImageListTitle.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListTitle.TransparentColor = System.Drawing.Color.Transparent
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.Color.Transparent
        Me.lblHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHeader.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblHeader.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.lblHeader.Location = New System.Drawing.Point(0, 0)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(120, 30)
        Me.lblHeader.TabIndex = 9
        Me.lblHeader.Text = "Header"
        Me.lblHeader.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblFooter
        '
        Me.lblFooter.BackColor = System.Drawing.Color.Transparent
        Me.lblFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblFooter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblFooter.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFooter.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.lblFooter.Location = New System.Drawing.Point(0, 522)
        Me.lblFooter.Name = "lblFooter"
        Me.lblFooter.Size = New System.Drawing.Size(120, 30)
        Me.lblFooter.TabIndex = 8
        Me.lblFooter.Text = "Footer"
        Me.lblFooter.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'picLogo
        '
        Me.picLogo.Image = CType(resources.GetObject("picLogo.Image"), System.Drawing.Image)
        Me.picLogo.Location = New System.Drawing.Point(12, 48)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(96, 96)
        Me.picLogo.TabIndex = 61
        Me.picLogo.TabStop = False
        '
        'frmGBSqr54
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(1024, 576)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlGBSqr)
        Me.DockPadding.All = 4
        Me.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGBSqr54"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Syreza Square"
        Me.pnlBorder.ResumeLayout(False)
        Me.pnlImage.ResumeLayout(False)
        Me.pnlButtons.ResumeLayout(False)
        Me.pnlGBSqr.ResumeLayout(False)
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlCtrlBox.ResumeLayout(False)
        Me.pnlFooter.ResumeLayout(False)
        Me.pnlProgressBar.ResumeLayout(False)
        Me.pnlPBar.ResumeLayout(False)
        Me.pnlDisplay.ResumeLayout(False)
        Me.PnlPicImage.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
