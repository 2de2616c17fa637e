Partial Public Class frmOptions
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmOptions))
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnDisplay = New System.Windows.Forms.Button
        Me.picDisplay = New System.Windows.Forms.PictureBox
        Me.PictureBox44 = New System.Windows.Forms.PictureBox
        Me.PictureBox45 = New System.Windows.Forms.PictureBox
        Me.PictureBox46 = New System.Windows.Forms.PictureBox
        Me.PictureBox47 = New System.Windows.Forms.PictureBox
        Me.PictureBox48 = New System.Windows.Forms.PictureBox
        Me.PictureBox49 = New System.Windows.Forms.PictureBox
        Me.PictureBox51 = New System.Windows.Forms.PictureBox
        Me.PictureBox50 = New System.Windows.Forms.PictureBox
        Me.PictureBox36 = New System.Windows.Forms.PictureBox
        Me.PictureBox37 = New System.Windows.Forms.PictureBox
        Me.PictureBox38 = New System.Windows.Forms.PictureBox
        Me.PictureBox39 = New System.Windows.Forms.PictureBox
        Me.PictureBox40 = New System.Windows.Forms.PictureBox
        Me.PictureBox41 = New System.Windows.Forms.PictureBox
        Me.PictureBox42 = New System.Windows.Forms.PictureBox
        Me.PictureBox43 = New System.Windows.Forms.PictureBox
        Me.PictureBox28 = New System.Windows.Forms.PictureBox
        Me.PictureBox29 = New System.Windows.Forms.PictureBox
        Me.PictureBox30 = New System.Windows.Forms.PictureBox
        Me.PictureBox31 = New System.Windows.Forms.PictureBox
        Me.PictureBox32 = New System.Windows.Forms.PictureBox
        Me.PictureBox33 = New System.Windows.Forms.PictureBox
        Me.PictureBox34 = New System.Windows.Forms.PictureBox
        Me.PictureBox35 = New System.Windows.Forms.PictureBox
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.PictureBox22 = New System.Windows.Forms.PictureBox
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Me.PictureBox24 = New System.Windows.Forms.PictureBox
        Me.PictureBox25 = New System.Windows.Forms.PictureBox
        Me.PictureBox26 = New System.Windows.Forms.PictureBox
        Me.PictureBox27 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.btnGameboard = New System.Windows.Forms.Button
        Me.btnBorder = New System.Windows.Forms.Button
        Me.btnMover = New System.Windows.Forms.Button
        Me.picMover = New System.Windows.Forms.PictureBox
        Me.picBorder = New System.Windows.Forms.PictureBox
        Me.picGameboard = New System.Windows.Forms.PictureBox
        Me.rbtSoundShutter = New System.Windows.Forms.RadioButton
        Me.rbtSoundSoft = New System.Windows.Forms.RadioButton
        Me.rbtSoundOff = New System.Windows.Forms.RadioButton
        Me.pnlOptions = New System.Windows.Forms.Panel
        Me.pnlOtherSettings = New System.Windows.Forms.Panel
        Me.tabColorSettings = New System.Windows.Forms.Panel
        Me.lblColorSettingsTab2 = New System.Windows.Forms.Label
        Me.lblOtherSettingsTab2 = New System.Windows.Forms.Label
        Me.pnlSoundAndPcBorder = New System.Windows.Forms.Panel
        Me.pnlSound = New System.Windows.Forms.Panel
        Me.rbtSoundBird = New System.Windows.Forms.RadioButton
        Me.rbtSoundMetal = New System.Windows.Forms.RadioButton
        Me.rbtSoundClick = New System.Windows.Forms.RadioButton
        Me.rbtSoundTyping = New System.Windows.Forms.RadioButton
        Me.rbtSoundWater = New System.Windows.Forms.RadioButton
        Me.lblSound = New System.Windows.Forms.Label
        Me.pnlPcBorder = New System.Windows.Forms.Panel
        Me.rbtBorderFrame = New System.Windows.Forms.RadioButton
        Me.rbtBorderLine = New System.Windows.Forms.RadioButton
        Me.lblPieceBorder = New System.Windows.Forms.Label
        Me.rbtBorderNone = New System.Windows.Forms.RadioButton
        Me.pnlColorSettings = New System.Windows.Forms.Panel
        Me.tabOtherSettings = New System.Windows.Forms.Panel
        Me.lblOtherSettingsTab1 = New System.Windows.Forms.Label
        Me.pnlColor = New System.Windows.Forms.Panel
        Me.pnlBuiltInThemes = New System.Windows.Forms.Panel
        Me.btnNavy = New System.Windows.Forms.Button
        Me.btnMaroon = New System.Windows.Forms.Button
        Me.btnPurple = New System.Windows.Forms.Button
        Me.btnMarbleWheat = New System.Windows.Forms.Button
        Me.btnSlateBlue = New System.Windows.Forms.Button
        Me.chkboxTextured = New System.Windows.Forms.CheckBox
        Me.lblThemes = New System.Windows.Forms.Label
        Me.btnSilver = New System.Windows.Forms.Button
        Me.btnDarkTeal = New System.Windows.Forms.Button
        Me.btnBlack = New System.Windows.Forms.Button
        Me.btnGold = New System.Windows.Forms.Button
        Me.pnlOwnColor = New System.Windows.Forms.Panel
        Me.pnlPalette = New System.Windows.Forms.Panel
        Me.lblColor = New System.Windows.Forms.Label
        Me.btnForm = New System.Windows.Forms.Button
        Me.picForm = New System.Windows.Forms.PictureBox
        Me.pnlMW = New System.Windows.Forms.Panel
        Me.pnlME = New System.Windows.Forms.Panel
        Me.pnlMS = New System.Windows.Forms.Panel
        Me.pnlMN = New System.Windows.Forms.Panel
        Me.lblPreview = New System.Windows.Forms.Label
        Me.pnlForm = New System.Windows.Forms.Panel
        Me.pnlGameboard = New System.Windows.Forms.Panel
        Me.pnlButtons = New System.Windows.Forms.Panel
        Me.pnlDisplay = New System.Windows.Forms.Panel
        Me.pnlBorder = New System.Windows.Forms.Panel
        Me.picPreview = New System.Windows.Forms.PictureBox
        Me.lblColorSettingsTab1 = New System.Windows.Forms.Label
        Me.chkSave = New System.Windows.Forms.CheckBox
        Me.btnDefault = New System.Windows.Forms.Button
        Me.lblOptions = New System.Windows.Forms.Label
        Me.pnlOptions.SuspendLayout()
        Me.pnlOtherSettings.SuspendLayout()
        Me.tabColorSettings.SuspendLayout()
        Me.pnlSoundAndPcBorder.SuspendLayout()
        Me.pnlSound.SuspendLayout()
        Me.pnlPcBorder.SuspendLayout()
        Me.pnlColorSettings.SuspendLayout()
        Me.tabOtherSettings.SuspendLayout()
        Me.pnlColor.SuspendLayout()
        Me.pnlBuiltInThemes.SuspendLayout()
        Me.pnlOwnColor.SuspendLayout()
        Me.pnlPalette.SuspendLayout()
        Me.pnlForm.SuspendLayout()
        Me.pnlGameboard.SuspendLayout()
        Me.pnlBorder.SuspendLayout()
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
        Me.btnOK.Location = New System.Drawing.Point(424, 427)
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
        Me.btnCancel.Location = New System.Drawing.Point(520, 427)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        '
        'btnDisplay
        '
        Me.btnDisplay.BackColor = System.Drawing.Color.Transparent
        Me.btnDisplay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDisplay.Enabled = False
        Me.btnDisplay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDisplay.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDisplay.ForeColor = System.Drawing.Color.White
        Me.btnDisplay.Location = New System.Drawing.Point(76, -11)
        Me.btnDisplay.Name = "btnDisplay"
        Me.btnDisplay.Size = New System.Drawing.Size(88, 24)
        Me.btnDisplay.TabIndex = 3
        Me.btnDisplay.TabStop = False
        Me.btnDisplay.Text = "Display Panel"
        Me.btnDisplay.Visible = False
        '
        'picDisplay
        '
        Me.picDisplay.BackColor = System.Drawing.Color.Black
        Me.picDisplay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picDisplay.Enabled = False
        Me.picDisplay.Location = New System.Drawing.Point(73, -14)
        Me.picDisplay.Name = "picDisplay"
        Me.picDisplay.Size = New System.Drawing.Size(94, 30)
        Me.picDisplay.TabIndex = 57
        Me.picDisplay.TabStop = False
        Me.picDisplay.Visible = False
        '
        'PictureBox44
        '
        Me.PictureBox44.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PictureBox44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox44.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox44.Location = New System.Drawing.Point(176, 128)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox44.TabIndex = 56
        Me.PictureBox44.TabStop = False
        '
        'PictureBox45
        '
        Me.PictureBox45.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PictureBox45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox45.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox45.Location = New System.Drawing.Point(152, 128)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox45.TabIndex = 55
        Me.PictureBox45.TabStop = False
        '
        'PictureBox46
        '
        Me.PictureBox46.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PictureBox46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox46.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox46.Location = New System.Drawing.Point(128, 128)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox46.TabIndex = 54
        Me.PictureBox46.TabStop = False
        '
        'PictureBox47
        '
        Me.PictureBox47.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox47.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox47.Location = New System.Drawing.Point(104, 128)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox47.TabIndex = 53
        Me.PictureBox47.TabStop = False
        '
        'PictureBox48
        '
        Me.PictureBox48.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox48.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox48.Location = New System.Drawing.Point(80, 128)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox48.TabIndex = 52
        Me.PictureBox48.TabStop = False
        '
        'PictureBox49
        '
        Me.PictureBox49.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PictureBox49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox49.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox49.Location = New System.Drawing.Point(56, 128)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox49.TabIndex = 51
        Me.PictureBox49.TabStop = False
        '
        'PictureBox51
        '
        Me.PictureBox51.BackColor = System.Drawing.Color.Black
        Me.PictureBox51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox51.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox51.Location = New System.Drawing.Point(8, 128)
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox51.TabIndex = 50
        Me.PictureBox51.TabStop = False
        '
        'PictureBox50
        '
        Me.PictureBox50.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox50.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox50.Location = New System.Drawing.Point(32, 128)
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox50.TabIndex = 49
        Me.PictureBox50.TabStop = False
        '
        'PictureBox36
        '
        Me.PictureBox36.BackColor = System.Drawing.Color.Purple
        Me.PictureBox36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox36.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox36.Location = New System.Drawing.Point(176, 104)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox36.TabIndex = 48
        Me.PictureBox36.TabStop = False
        '
        'PictureBox37
        '
        Me.PictureBox37.BackColor = System.Drawing.Color.Navy
        Me.PictureBox37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox37.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox37.Location = New System.Drawing.Point(152, 104)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox37.TabIndex = 47
        Me.PictureBox37.TabStop = False
        '
        'PictureBox38
        '
        Me.PictureBox38.BackColor = System.Drawing.Color.Teal
        Me.PictureBox38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox38.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox38.Location = New System.Drawing.Point(128, 104)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox38.TabIndex = 46
        Me.PictureBox38.TabStop = False
        '
        'PictureBox39
        '
        Me.PictureBox39.BackColor = System.Drawing.Color.Green
        Me.PictureBox39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox39.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox39.Location = New System.Drawing.Point(104, 104)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox39.TabIndex = 45
        Me.PictureBox39.TabStop = False
        '
        'PictureBox40
        '
        Me.PictureBox40.BackColor = System.Drawing.Color.Olive
        Me.PictureBox40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox40.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox40.Location = New System.Drawing.Point(80, 104)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox40.TabIndex = 44
        Me.PictureBox40.TabStop = False
        '
        'PictureBox41
        '
        Me.PictureBox41.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox41.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox41.Location = New System.Drawing.Point(56, 104)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox41.TabIndex = 43
        Me.PictureBox41.TabStop = False
        '
        'PictureBox42
        '
        Me.PictureBox42.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PictureBox42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox42.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox42.Location = New System.Drawing.Point(8, 104)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox42.TabIndex = 42
        Me.PictureBox42.TabStop = False
        '
        'PictureBox43
        '
        Me.PictureBox43.BackColor = System.Drawing.Color.Maroon
        Me.PictureBox43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox43.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox43.Location = New System.Drawing.Point(32, 104)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox43.TabIndex = 41
        Me.PictureBox43.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox28.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox28.Location = New System.Drawing.Point(176, 80)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox28.TabIndex = 40
        Me.PictureBox28.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox29.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox29.Location = New System.Drawing.Point(152, 80)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox29.TabIndex = 39
        Me.PictureBox29.TabStop = False
        '
        'PictureBox30
        '
        Me.PictureBox30.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox30.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox30.Location = New System.Drawing.Point(128, 80)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox30.TabIndex = 38
        Me.PictureBox30.TabStop = False
        '
        'PictureBox31
        '
        Me.PictureBox31.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox31.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox31.Location = New System.Drawing.Point(104, 80)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox31.TabIndex = 37
        Me.PictureBox31.TabStop = False
        '
        'PictureBox32
        '
        Me.PictureBox32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox32.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox32.Location = New System.Drawing.Point(80, 80)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox32.TabIndex = 36
        Me.PictureBox32.TabStop = False
        '
        'PictureBox33
        '
        Me.PictureBox33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox33.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox33.Location = New System.Drawing.Point(56, 80)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox33.TabIndex = 35
        Me.PictureBox33.TabStop = False
        '
        'PictureBox34
        '
        Me.PictureBox34.BackColor = System.Drawing.Color.Gray
        Me.PictureBox34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox34.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox34.Location = New System.Drawing.Point(8, 80)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox34.TabIndex = 34
        Me.PictureBox34.TabStop = False
        '
        'PictureBox35
        '
        Me.PictureBox35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox35.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox35.Location = New System.Drawing.Point(32, 80)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox35.TabIndex = 33
        Me.PictureBox35.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.BackColor = System.Drawing.Color.Magenta
        Me.PictureBox20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox20.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox20.Location = New System.Drawing.Point(176, 56)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox20.TabIndex = 32
        Me.PictureBox20.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.BackColor = System.Drawing.Color.Blue
        Me.PictureBox21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox21.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox21.Location = New System.Drawing.Point(152, 56)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox21.TabIndex = 31
        Me.PictureBox21.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.BackColor = System.Drawing.Color.Aqua
        Me.PictureBox22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox22.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox22.Location = New System.Drawing.Point(128, 56)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox22.TabIndex = 30
        Me.PictureBox22.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.BackColor = System.Drawing.Color.Lime
        Me.PictureBox23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox23.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox23.Location = New System.Drawing.Point(104, 56)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox23.TabIndex = 29
        Me.PictureBox23.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.BackColor = System.Drawing.Color.Yellow
        Me.PictureBox24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox24.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox24.Location = New System.Drawing.Point(80, 56)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox24.TabIndex = 28
        Me.PictureBox24.TabStop = False
        '
        'PictureBox25
        '
        Me.PictureBox25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox25.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox25.Location = New System.Drawing.Point(56, 56)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox25.TabIndex = 27
        Me.PictureBox25.TabStop = False
        '
        'PictureBox26
        '
        Me.PictureBox26.BackColor = System.Drawing.Color.Silver
        Me.PictureBox26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox26.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox26.Location = New System.Drawing.Point(8, 56)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox26.TabIndex = 26
        Me.PictureBox26.TabStop = False
        '
        'PictureBox27
        '
        Me.PictureBox27.BackColor = System.Drawing.Color.Red
        Me.PictureBox27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox27.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox27.Location = New System.Drawing.Point(32, 56)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox27.TabIndex = 25
        Me.PictureBox27.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox12.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox12.Location = New System.Drawing.Point(176, 32)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox12.TabIndex = 24
        Me.PictureBox12.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PictureBox13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox13.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox13.Location = New System.Drawing.Point(152, 32)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox13.TabIndex = 23
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PictureBox14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox14.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox14.Location = New System.Drawing.Point(128, 32)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox14.TabIndex = 22
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PictureBox15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox15.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox15.Location = New System.Drawing.Point(104, 32)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox15.TabIndex = 21
        Me.PictureBox15.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PictureBox16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox16.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox16.Location = New System.Drawing.Point(80, 32)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox16.TabIndex = 20
        Me.PictureBox16.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PictureBox17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox17.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox17.Location = New System.Drawing.Point(56, 32)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox17.TabIndex = 19
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PictureBox18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox18.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox18.Location = New System.Drawing.Point(8, 32)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox18.TabIndex = 18
        Me.PictureBox18.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PictureBox19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox19.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox19.Location = New System.Drawing.Point(32, 32)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox19.TabIndex = 17
        Me.PictureBox19.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox4.Location = New System.Drawing.Point(176, 8)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox4.TabIndex = 16
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox5.Location = New System.Drawing.Point(152, 8)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox5.TabIndex = 15
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox6.Location = New System.Drawing.Point(128, 8)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox6.TabIndex = 14
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox7.Location = New System.Drawing.Point(104, 8)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox7.TabIndex = 13
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox8.Location = New System.Drawing.Point(80, 8)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox8.TabIndex = 12
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox9.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox9.Location = New System.Drawing.Point(56, 8)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox9.TabIndex = 11
        Me.PictureBox9.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.White
        Me.PictureBox11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox11.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox11.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox11.TabIndex = 10
        Me.PictureBox11.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox10.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox10.Location = New System.Drawing.Point(32, 8)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox10.TabIndex = 8
        Me.PictureBox10.TabStop = False
        '
        'btnGameboard
        '
        Me.btnGameboard.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnGameboard.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGameboard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGameboard.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGameboard.ForeColor = System.Drawing.Color.White
        Me.btnGameboard.Location = New System.Drawing.Point(23, 96)
        Me.btnGameboard.Name = "btnGameboard"
        Me.btnGameboard.Size = New System.Drawing.Size(88, 24)
        Me.btnGameboard.TabIndex = 2
        Me.btnGameboard.TabStop = False
        Me.btnGameboard.Text = "Background"
        '
        'btnBorder
        '
        Me.btnBorder.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnBorder.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBorder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBorder.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorder.ForeColor = System.Drawing.Color.White
        Me.btnBorder.Location = New System.Drawing.Point(129, 56)
        Me.btnBorder.Name = "btnBorder"
        Me.btnBorder.Size = New System.Drawing.Size(88, 24)
        Me.btnBorder.TabIndex = 1
        Me.btnBorder.TabStop = False
        Me.btnBorder.Text = "Image Border"
        '
        'btnMover
        '
        Me.btnMover.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnMover.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMover.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMover.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMover.ForeColor = System.Drawing.Color.White
        Me.btnMover.Location = New System.Drawing.Point(23, 56)
        Me.btnMover.Name = "btnMover"
        Me.btnMover.Size = New System.Drawing.Size(88, 24)
        Me.btnMover.TabIndex = 0
        Me.btnMover.Text = "Mover"
        '
        'picMover
        '
        Me.picMover.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.picMover.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picMover.Location = New System.Drawing.Point(19, 53)
        Me.picMover.Name = "picMover"
        Me.picMover.Size = New System.Drawing.Size(96, 30)
        Me.picMover.TabIndex = 2
        Me.picMover.TabStop = False
        '
        'picBorder
        '
        Me.picBorder.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picBorder.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picBorder.Location = New System.Drawing.Point(126, 53)
        Me.picBorder.Name = "picBorder"
        Me.picBorder.Size = New System.Drawing.Size(94, 30)
        Me.picBorder.TabIndex = 4
        Me.picBorder.TabStop = False
        '
        'picGameboard
        '
        Me.picGameboard.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.picGameboard.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picGameboard.Location = New System.Drawing.Point(20, 93)
        Me.picGameboard.Name = "picGameboard"
        Me.picGameboard.Size = New System.Drawing.Size(94, 30)
        Me.picGameboard.TabIndex = 3
        Me.picGameboard.TabStop = False
        '
        'rbtSoundShutter
        '
        Me.rbtSoundShutter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbtSoundShutter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtSoundShutter.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtSoundShutter.Location = New System.Drawing.Point(392, 48)
        Me.rbtSoundShutter.Name = "rbtSoundShutter"
        Me.rbtSoundShutter.Size = New System.Drawing.Size(88, 23)
        Me.rbtSoundShutter.TabIndex = 3
        Me.rbtSoundShutter.Text = "Shutter"
        '
        'rbtSoundSoft
        '
        Me.rbtSoundSoft.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbtSoundSoft.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtSoundSoft.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtSoundSoft.Location = New System.Drawing.Point(280, 48)
        Me.rbtSoundSoft.Name = "rbtSoundSoft"
        Me.rbtSoundSoft.Size = New System.Drawing.Size(88, 23)
        Me.rbtSoundSoft.TabIndex = 1
        Me.rbtSoundSoft.Text = "Soft Click"
        '
        'rbtSoundOff
        '
        Me.rbtSoundOff.Checked = True
        Me.rbtSoundOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbtSoundOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtSoundOff.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtSoundOff.Location = New System.Drawing.Point(40, 48)
        Me.rbtSoundOff.Name = "rbtSoundOff"
        Me.rbtSoundOff.Size = New System.Drawing.Size(88, 23)
        Me.rbtSoundOff.TabIndex = 0
        Me.rbtSoundOff.TabStop = True
        Me.rbtSoundOff.Text = "Off"
        '
        'pnlOptions
        '
        Me.pnlOptions.BackColor = System.Drawing.SystemColors.Control
        Me.pnlOptions.Controls.Add(Me.pnlOtherSettings)
        Me.pnlOptions.Controls.Add(Me.pnlColorSettings)
        Me.pnlOptions.Controls.Add(Me.chkSave)
        Me.pnlOptions.Controls.Add(Me.btnDefault)
        Me.pnlOptions.Controls.Add(Me.lblOptions)
        Me.pnlOptions.Controls.Add(Me.btnCancel)
        Me.pnlOptions.Controls.Add(Me.btnOK)
        Me.pnlOptions.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlOptions.Location = New System.Drawing.Point(5, 5)
        Me.pnlOptions.Name = "pnlOptions"
        Me.pnlOptions.Size = New System.Drawing.Size(630, 470)
        Me.pnlOptions.TabIndex = 0
        '
        'pnlOtherSettings
        '
        Me.pnlOtherSettings.BackColor = System.Drawing.Color.White
        Me.pnlOtherSettings.Controls.Add(Me.tabColorSettings)
        Me.pnlOtherSettings.Controls.Add(Me.lblOtherSettingsTab2)
        Me.pnlOtherSettings.Controls.Add(Me.pnlSoundAndPcBorder)
        Me.pnlOtherSettings.DockPadding.Bottom = 2
        Me.pnlOtherSettings.DockPadding.Left = 2
        Me.pnlOtherSettings.DockPadding.Right = 2
        Me.pnlOtherSettings.DockPadding.Top = 24
        Me.pnlOtherSettings.Location = New System.Drawing.Point(15, 40)
        Me.pnlOtherSettings.Name = "pnlOtherSettings"
        Me.pnlOtherSettings.Size = New System.Drawing.Size(600, 368)
        Me.pnlOtherSettings.TabIndex = 67
        '
        'tabColorSettings
        '
        Me.tabColorSettings.BackColor = System.Drawing.SystemColors.Control
        Me.tabColorSettings.Controls.Add(Me.lblColorSettingsTab2)
        Me.tabColorSettings.DockPadding.Left = 2
        Me.tabColorSettings.DockPadding.Right = 2
        Me.tabColorSettings.DockPadding.Top = 2
        Me.tabColorSettings.Location = New System.Drawing.Point(0, 0)
        Me.tabColorSettings.Name = "tabColorSettings"
        Me.tabColorSettings.Size = New System.Drawing.Size(300, 22)
        Me.tabColorSettings.TabIndex = 66
        '
        'lblColorSettingsTab2
        '
        Me.lblColorSettingsTab2.BackColor = System.Drawing.Color.Gray
        Me.lblColorSettingsTab2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblColorSettingsTab2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblColorSettingsTab2.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColorSettingsTab2.ForeColor = System.Drawing.Color.LightGray
        Me.lblColorSettingsTab2.Location = New System.Drawing.Point(2, 2)
        Me.lblColorSettingsTab2.Name = "lblColorSettingsTab2"
        Me.lblColorSettingsTab2.Size = New System.Drawing.Size(296, 20)
        Me.lblColorSettingsTab2.TabIndex = 1
        Me.lblColorSettingsTab2.Text = "Color Settings"
        Me.lblColorSettingsTab2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOtherSettingsTab2
        '
        Me.lblOtherSettingsTab2.BackColor = System.Drawing.Color.Silver
        Me.lblOtherSettingsTab2.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherSettingsTab2.ForeColor = System.Drawing.Color.Black
        Me.lblOtherSettingsTab2.Location = New System.Drawing.Point(302, 2)
        Me.lblOtherSettingsTab2.Name = "lblOtherSettingsTab2"
        Me.lblOtherSettingsTab2.Size = New System.Drawing.Size(296, 22)
        Me.lblOtherSettingsTab2.TabIndex = 0
        Me.lblOtherSettingsTab2.Text = "Sound and Piece Border Style Settings"
        Me.lblOtherSettingsTab2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlSoundAndPcBorder
        '
        Me.pnlSoundAndPcBorder.BackColor = System.Drawing.Color.Silver
        Me.pnlSoundAndPcBorder.Controls.Add(Me.pnlSound)
        Me.pnlSoundAndPcBorder.Controls.Add(Me.pnlPcBorder)
        Me.pnlSoundAndPcBorder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlSoundAndPcBorder.Location = New System.Drawing.Point(2, 24)
        Me.pnlSoundAndPcBorder.Name = "pnlSoundAndPcBorder"
        Me.pnlSoundAndPcBorder.Size = New System.Drawing.Size(596, 342)
        Me.pnlSoundAndPcBorder.TabIndex = 0
        '
        'pnlSound
        '
        Me.pnlSound.BackColor = System.Drawing.Color.LightGray
        Me.pnlSound.Controls.Add(Me.rbtSoundBird)
        Me.pnlSound.Controls.Add(Me.rbtSoundMetal)
        Me.pnlSound.Controls.Add(Me.rbtSoundClick)
        Me.pnlSound.Controls.Add(Me.rbtSoundTyping)
        Me.pnlSound.Controls.Add(Me.rbtSoundWater)
        Me.pnlSound.Controls.Add(Me.lblSound)
        Me.pnlSound.Controls.Add(Me.rbtSoundShutter)
        Me.pnlSound.Controls.Add(Me.rbtSoundSoft)
        Me.pnlSound.Controls.Add(Me.rbtSoundOff)
        Me.pnlSound.Location = New System.Drawing.Point(38, 38)
        Me.pnlSound.Name = "pnlSound"
        Me.pnlSound.Size = New System.Drawing.Size(520, 114)
        Me.pnlSound.TabIndex = 0
        '
        'rbtSoundBird
        '
        Me.rbtSoundBird.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbtSoundBird.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtSoundBird.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtSoundBird.Location = New System.Drawing.Point(40, 80)
        Me.rbtSoundBird.Name = "rbtSoundBird"
        Me.rbtSoundBird.Size = New System.Drawing.Size(88, 23)
        Me.rbtSoundBird.TabIndex = 4
        Me.rbtSoundBird.Text = "Bird"
        '
        'rbtSoundMetal
        '
        Me.rbtSoundMetal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbtSoundMetal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtSoundMetal.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtSoundMetal.Location = New System.Drawing.Point(392, 80)
        Me.rbtSoundMetal.Name = "rbtSoundMetal"
        Me.rbtSoundMetal.Size = New System.Drawing.Size(88, 23)
        Me.rbtSoundMetal.TabIndex = 7
        Me.rbtSoundMetal.Text = "Metal"
        '
        'rbtSoundClick
        '
        Me.rbtSoundClick.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbtSoundClick.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtSoundClick.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtSoundClick.Location = New System.Drawing.Point(160, 48)
        Me.rbtSoundClick.Name = "rbtSoundClick"
        Me.rbtSoundClick.Size = New System.Drawing.Size(88, 23)
        Me.rbtSoundClick.TabIndex = 2
        Me.rbtSoundClick.Text = "Click"
        '
        'rbtSoundTyping
        '
        Me.rbtSoundTyping.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbtSoundTyping.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtSoundTyping.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtSoundTyping.Location = New System.Drawing.Point(280, 80)
        Me.rbtSoundTyping.Name = "rbtSoundTyping"
        Me.rbtSoundTyping.Size = New System.Drawing.Size(88, 23)
        Me.rbtSoundTyping.TabIndex = 5
        Me.rbtSoundTyping.Text = "Typing"
        '
        'rbtSoundWater
        '
        Me.rbtSoundWater.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbtSoundWater.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtSoundWater.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtSoundWater.Location = New System.Drawing.Point(160, 80)
        Me.rbtSoundWater.Name = "rbtSoundWater"
        Me.rbtSoundWater.Size = New System.Drawing.Size(88, 23)
        Me.rbtSoundWater.TabIndex = 6
        Me.rbtSoundWater.Text = "Water"
        '
        'lblSound
        '
        Me.lblSound.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSound.Location = New System.Drawing.Point(16, 16)
        Me.lblSound.Name = "lblSound"
        Me.lblSound.Size = New System.Drawing.Size(216, 23)
        Me.lblSound.TabIndex = 60
        Me.lblSound.Text = "Rotate Pieces Sound Setting"
        Me.lblSound.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlPcBorder
        '
        Me.pnlPcBorder.BackColor = System.Drawing.Color.LightGray
        Me.pnlPcBorder.Controls.Add(Me.rbtBorderFrame)
        Me.pnlPcBorder.Controls.Add(Me.rbtBorderLine)
        Me.pnlPcBorder.Controls.Add(Me.lblPieceBorder)
        Me.pnlPcBorder.Controls.Add(Me.rbtBorderNone)
        Me.pnlPcBorder.Location = New System.Drawing.Point(38, 190)
        Me.pnlPcBorder.Name = "pnlPcBorder"
        Me.pnlPcBorder.Size = New System.Drawing.Size(520, 114)
        Me.pnlPcBorder.TabIndex = 0
        '
        'rbtBorderFrame
        '
        Me.rbtBorderFrame.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbtBorderFrame.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtBorderFrame.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtBorderFrame.Location = New System.Drawing.Point(280, 48)
        Me.rbtBorderFrame.Name = "rbtBorderFrame"
        Me.rbtBorderFrame.Size = New System.Drawing.Size(72, 23)
        Me.rbtBorderFrame.TabIndex = 2
        Me.rbtBorderFrame.Text = "Frame"
        '
        'rbtBorderLine
        '
        Me.rbtBorderLine.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbtBorderLine.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtBorderLine.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtBorderLine.Location = New System.Drawing.Point(160, 48)
        Me.rbtBorderLine.Name = "rbtBorderLine"
        Me.rbtBorderLine.Size = New System.Drawing.Size(72, 23)
        Me.rbtBorderLine.TabIndex = 1
        Me.rbtBorderLine.Text = "Line"
        '
        'lblPieceBorder
        '
        Me.lblPieceBorder.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPieceBorder.Location = New System.Drawing.Point(16, 16)
        Me.lblPieceBorder.Name = "lblPieceBorder"
        Me.lblPieceBorder.Size = New System.Drawing.Size(216, 23)
        Me.lblPieceBorder.TabIndex = 60
        Me.lblPieceBorder.Text = "Piece Border Style"
        Me.lblPieceBorder.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rbtBorderNone
        '
        Me.rbtBorderNone.Checked = True
        Me.rbtBorderNone.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbtBorderNone.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtBorderNone.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtBorderNone.Location = New System.Drawing.Point(40, 48)
        Me.rbtBorderNone.Name = "rbtBorderNone"
        Me.rbtBorderNone.Size = New System.Drawing.Size(72, 23)
        Me.rbtBorderNone.TabIndex = 0
        Me.rbtBorderNone.TabStop = True
        Me.rbtBorderNone.Text = "None"
        '
        'pnlColorSettings
        '
        Me.pnlColorSettings.BackColor = System.Drawing.Color.White
        Me.pnlColorSettings.Controls.Add(Me.tabOtherSettings)
        Me.pnlColorSettings.Controls.Add(Me.pnlColor)
        Me.pnlColorSettings.Controls.Add(Me.lblColorSettingsTab1)
        Me.pnlColorSettings.DockPadding.Bottom = 2
        Me.pnlColorSettings.DockPadding.Left = 2
        Me.pnlColorSettings.DockPadding.Right = 2
        Me.pnlColorSettings.DockPadding.Top = 24
        Me.pnlColorSettings.Location = New System.Drawing.Point(15, 40)
        Me.pnlColorSettings.Name = "pnlColorSettings"
        Me.pnlColorSettings.Size = New System.Drawing.Size(600, 368)
        Me.pnlColorSettings.TabIndex = 68
        '
        'tabOtherSettings
        '
        Me.tabOtherSettings.BackColor = System.Drawing.SystemColors.Control
        Me.tabOtherSettings.Controls.Add(Me.lblOtherSettingsTab1)
        Me.tabOtherSettings.DockPadding.Left = 2
        Me.tabOtherSettings.DockPadding.Right = 2
        Me.tabOtherSettings.DockPadding.Top = 2
        Me.tabOtherSettings.Location = New System.Drawing.Point(300, 0)
        Me.tabOtherSettings.Name = "tabOtherSettings"
        Me.tabOtherSettings.Size = New System.Drawing.Size(300, 22)
        Me.tabOtherSettings.TabIndex = 7
        '
        'lblOtherSettingsTab1
        '
        Me.lblOtherSettingsTab1.BackColor = System.Drawing.Color.Gray
        Me.lblOtherSettingsTab1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblOtherSettingsTab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOtherSettingsTab1.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherSettingsTab1.ForeColor = System.Drawing.Color.LightGray
        Me.lblOtherSettingsTab1.Location = New System.Drawing.Point(2, 2)
        Me.lblOtherSettingsTab1.Name = "lblOtherSettingsTab1"
        Me.lblOtherSettingsTab1.Size = New System.Drawing.Size(296, 20)
        Me.lblOtherSettingsTab1.TabIndex = 0
        Me.lblOtherSettingsTab1.Text = "Sound and Piece Border Style Settings"
        Me.lblOtherSettingsTab1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlColor
        '
        Me.pnlColor.BackColor = System.Drawing.Color.Silver
        Me.pnlColor.Controls.Add(Me.pnlBuiltInThemes)
        Me.pnlColor.Controls.Add(Me.pnlOwnColor)
        Me.pnlColor.Controls.Add(Me.pnlMW)
        Me.pnlColor.Controls.Add(Me.pnlME)
        Me.pnlColor.Controls.Add(Me.pnlMS)
        Me.pnlColor.Controls.Add(Me.pnlMN)
        Me.pnlColor.Controls.Add(Me.lblPreview)
        Me.pnlColor.Controls.Add(Me.pnlForm)
        Me.pnlColor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlColor.Location = New System.Drawing.Point(2, 24)
        Me.pnlColor.Name = "pnlColor"
        Me.pnlColor.Size = New System.Drawing.Size(596, 342)
        Me.pnlColor.TabIndex = 6
        '
        'pnlBuiltInThemes
        '
        Me.pnlBuiltInThemes.BackColor = System.Drawing.Color.Silver
        Me.pnlBuiltInThemes.Controls.Add(Me.btnNavy)
        Me.pnlBuiltInThemes.Controls.Add(Me.btnMaroon)
        Me.pnlBuiltInThemes.Controls.Add(Me.btnPurple)
        Me.pnlBuiltInThemes.Controls.Add(Me.btnMarbleWheat)
        Me.pnlBuiltInThemes.Controls.Add(Me.btnSlateBlue)
        Me.pnlBuiltInThemes.Controls.Add(Me.chkboxTextured)
        Me.pnlBuiltInThemes.Controls.Add(Me.lblThemes)
        Me.pnlBuiltInThemes.Controls.Add(Me.btnSilver)
        Me.pnlBuiltInThemes.Controls.Add(Me.btnDarkTeal)
        Me.pnlBuiltInThemes.Controls.Add(Me.btnBlack)
        Me.pnlBuiltInThemes.Controls.Add(Me.btnGold)
        Me.pnlBuiltInThemes.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlBuiltInThemes.Location = New System.Drawing.Point(20, 184)
        Me.pnlBuiltInThemes.Name = "pnlBuiltInThemes"
        Me.pnlBuiltInThemes.Size = New System.Drawing.Size(288, 144)
        Me.pnlBuiltInThemes.TabIndex = 80
        '
        'btnNavy
        '
        Me.btnNavy.BackColor = System.Drawing.Color.Navy
        Me.btnNavy.BackgroundImage = CType(resources.GetObject("btnNavy.BackgroundImage"), System.Drawing.Image)
        Me.btnNavy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNavy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNavy.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNavy.ForeColor = System.Drawing.Color.White
        Me.btnNavy.Location = New System.Drawing.Point(192, 40)
        Me.btnNavy.Name = "btnNavy"
        Me.btnNavy.TabIndex = 8
        Me.btnNavy.TabStop = False
        Me.btnNavy.Text = "Navy"
        '
        'btnMaroon
        '
        Me.btnMaroon.BackColor = System.Drawing.Color.Maroon
        Me.btnMaroon.BackgroundImage = CType(resources.GetObject("btnMaroon.BackgroundImage"), System.Drawing.Image)
        Me.btnMaroon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMaroon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMaroon.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMaroon.ForeColor = System.Drawing.Color.White
        Me.btnMaroon.Location = New System.Drawing.Point(104, 104)
        Me.btnMaroon.Name = "btnMaroon"
        Me.btnMaroon.TabIndex = 6
        Me.btnMaroon.TabStop = False
        Me.btnMaroon.Text = "Maroon"
        '
        'btnPurple
        '
        Me.btnPurple.BackColor = System.Drawing.Color.Purple
        Me.btnPurple.BackgroundImage = CType(resources.GetObject("btnPurple.BackgroundImage"), System.Drawing.Image)
        Me.btnPurple.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPurple.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPurple.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPurple.ForeColor = System.Drawing.Color.White
        Me.btnPurple.Location = New System.Drawing.Point(192, 104)
        Me.btnPurple.Name = "btnPurple"
        Me.btnPurple.TabIndex = 9
        Me.btnPurple.TabStop = False
        Me.btnPurple.Text = "Purple"
        '
        'btnMarbleWheat
        '
        Me.btnMarbleWheat.BackColor = System.Drawing.Color.Wheat
        Me.btnMarbleWheat.BackgroundImage = CType(resources.GetObject("btnMarbleWheat.BackgroundImage"), System.Drawing.Image)
        Me.btnMarbleWheat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMarbleWheat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMarbleWheat.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMarbleWheat.ForeColor = System.Drawing.Color.White
        Me.btnMarbleWheat.Location = New System.Drawing.Point(104, 72)
        Me.btnMarbleWheat.Name = "btnMarbleWheat"
        Me.btnMarbleWheat.TabIndex = 3
        Me.btnMarbleWheat.TabStop = False
        Me.btnMarbleWheat.Text = "Marble"
        '
        'btnSlateBlue
        '
        Me.btnSlateBlue.BackColor = System.Drawing.Color.SlateBlue
        Me.btnSlateBlue.BackgroundImage = CType(resources.GetObject("btnSlateBlue.BackgroundImage"), System.Drawing.Image)
        Me.btnSlateBlue.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSlateBlue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSlateBlue.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSlateBlue.ForeColor = System.Drawing.Color.White
        Me.btnSlateBlue.Location = New System.Drawing.Point(192, 72)
        Me.btnSlateBlue.Name = "btnSlateBlue"
        Me.btnSlateBlue.TabIndex = 7
        Me.btnSlateBlue.TabStop = False
        Me.btnSlateBlue.Text = "Slate Blue"
        '
        'chkboxTextured
        '
        Me.chkboxTextured.BackColor = System.Drawing.Color.Transparent
        Me.chkboxTextured.Checked = True
        Me.chkboxTextured.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkboxTextured.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkboxTextured.Location = New System.Drawing.Point(192, 8)
        Me.chkboxTextured.Name = "chkboxTextured"
        Me.chkboxTextured.Size = New System.Drawing.Size(88, 24)
        Me.chkboxTextured.TabIndex = 79
        Me.chkboxTextured.Text = "Textured"
        '
        'lblThemes
        '
        Me.lblThemes.BackColor = System.Drawing.Color.Transparent
        Me.lblThemes.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThemes.Location = New System.Drawing.Point(24, 8)
        Me.lblThemes.Name = "lblThemes"
        Me.lblThemes.Size = New System.Drawing.Size(136, 23)
        Me.lblThemes.TabIndex = 62
        Me.lblThemes.Text = "Built-in Color Themes"
        Me.lblThemes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSilver
        '
        Me.btnSilver.BackColor = System.Drawing.Color.DarkGray
        Me.btnSilver.BackgroundImage = CType(resources.GetObject("btnSilver.BackgroundImage"), System.Drawing.Image)
        Me.btnSilver.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSilver.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSilver.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSilver.ForeColor = System.Drawing.Color.White
        Me.btnSilver.Location = New System.Drawing.Point(24, 72)
        Me.btnSilver.Name = "btnSilver"
        Me.btnSilver.TabIndex = 5
        Me.btnSilver.TabStop = False
        Me.btnSilver.Text = "Silver"
        '
        'btnDarkTeal
        '
        Me.btnDarkTeal.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnDarkTeal.BackgroundImage = CType(resources.GetObject("btnDarkTeal.BackgroundImage"), System.Drawing.Image)
        Me.btnDarkTeal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDarkTeal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDarkTeal.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDarkTeal.ForeColor = System.Drawing.Color.White
        Me.btnDarkTeal.Location = New System.Drawing.Point(104, 40)
        Me.btnDarkTeal.Name = "btnDarkTeal"
        Me.btnDarkTeal.TabIndex = 4
        Me.btnDarkTeal.TabStop = False
        Me.btnDarkTeal.Text = "Dark Teal"
        '
        'btnBlack
        '
        Me.btnBlack.BackColor = System.Drawing.Color.Black
        Me.btnBlack.BackgroundImage = CType(resources.GetObject("btnBlack.BackgroundImage"), System.Drawing.Image)
        Me.btnBlack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBlack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBlack.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBlack.ForeColor = System.Drawing.Color.White
        Me.btnBlack.Location = New System.Drawing.Point(24, 40)
        Me.btnBlack.Name = "btnBlack"
        Me.btnBlack.TabIndex = 1
        Me.btnBlack.Text = "Black"
        '
        'btnGold
        '
        Me.btnGold.BackColor = System.Drawing.Color.Goldenrod
        Me.btnGold.BackgroundImage = CType(resources.GetObject("btnGold.BackgroundImage"), System.Drawing.Image)
        Me.btnGold.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGold.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGold.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGold.ForeColor = System.Drawing.Color.White
        Me.btnGold.Location = New System.Drawing.Point(24, 104)
        Me.btnGold.Name = "btnGold"
        Me.btnGold.TabIndex = 2
        Me.btnGold.TabStop = False
        Me.btnGold.Text = "Gold"
        '
        'pnlOwnColor
        '
        Me.pnlOwnColor.BackColor = System.Drawing.Color.LightGray
        Me.pnlOwnColor.Controls.Add(Me.pnlPalette)
        Me.pnlOwnColor.Controls.Add(Me.lblColor)
        Me.pnlOwnColor.Controls.Add(Me.btnMover)
        Me.pnlOwnColor.Controls.Add(Me.picMover)
        Me.pnlOwnColor.Controls.Add(Me.btnBorder)
        Me.pnlOwnColor.Controls.Add(Me.picBorder)
        Me.pnlOwnColor.Controls.Add(Me.btnGameboard)
        Me.pnlOwnColor.Controls.Add(Me.picGameboard)
        Me.pnlOwnColor.Controls.Add(Me.btnForm)
        Me.pnlOwnColor.Controls.Add(Me.btnDisplay)
        Me.pnlOwnColor.Controls.Add(Me.picDisplay)
        Me.pnlOwnColor.Controls.Add(Me.picForm)
        Me.pnlOwnColor.Location = New System.Drawing.Point(328, 16)
        Me.pnlOwnColor.Name = "pnlOwnColor"
        Me.pnlOwnColor.Size = New System.Drawing.Size(240, 312)
        Me.pnlOwnColor.TabIndex = 78
        '
        'pnlPalette
        '
        Me.pnlPalette.Controls.Add(Me.PictureBox43)
        Me.pnlPalette.Controls.Add(Me.PictureBox42)
        Me.pnlPalette.Controls.Add(Me.PictureBox41)
        Me.pnlPalette.Controls.Add(Me.PictureBox40)
        Me.pnlPalette.Controls.Add(Me.PictureBox39)
        Me.pnlPalette.Controls.Add(Me.PictureBox38)
        Me.pnlPalette.Controls.Add(Me.PictureBox37)
        Me.pnlPalette.Controls.Add(Me.PictureBox36)
        Me.pnlPalette.Controls.Add(Me.PictureBox50)
        Me.pnlPalette.Controls.Add(Me.PictureBox51)
        Me.pnlPalette.Controls.Add(Me.PictureBox49)
        Me.pnlPalette.Controls.Add(Me.PictureBox48)
        Me.pnlPalette.Controls.Add(Me.PictureBox47)
        Me.pnlPalette.Controls.Add(Me.PictureBox46)
        Me.pnlPalette.Controls.Add(Me.PictureBox45)
        Me.pnlPalette.Controls.Add(Me.PictureBox44)
        Me.pnlPalette.Controls.Add(Me.PictureBox21)
        Me.pnlPalette.Controls.Add(Me.PictureBox22)
        Me.pnlPalette.Controls.Add(Me.PictureBox23)
        Me.pnlPalette.Controls.Add(Me.PictureBox24)
        Me.pnlPalette.Controls.Add(Me.PictureBox25)
        Me.pnlPalette.Controls.Add(Me.PictureBox26)
        Me.pnlPalette.Controls.Add(Me.PictureBox27)
        Me.pnlPalette.Controls.Add(Me.PictureBox12)
        Me.pnlPalette.Controls.Add(Me.PictureBox13)
        Me.pnlPalette.Controls.Add(Me.PictureBox14)
        Me.pnlPalette.Controls.Add(Me.PictureBox15)
        Me.pnlPalette.Controls.Add(Me.PictureBox16)
        Me.pnlPalette.Controls.Add(Me.PictureBox17)
        Me.pnlPalette.Controls.Add(Me.PictureBox18)
        Me.pnlPalette.Controls.Add(Me.PictureBox19)
        Me.pnlPalette.Controls.Add(Me.PictureBox4)
        Me.pnlPalette.Controls.Add(Me.PictureBox5)
        Me.pnlPalette.Controls.Add(Me.PictureBox6)
        Me.pnlPalette.Controls.Add(Me.PictureBox7)
        Me.pnlPalette.Controls.Add(Me.PictureBox8)
        Me.pnlPalette.Controls.Add(Me.PictureBox9)
        Me.pnlPalette.Controls.Add(Me.PictureBox11)
        Me.pnlPalette.Controls.Add(Me.PictureBox10)
        Me.pnlPalette.Controls.Add(Me.PictureBox20)
        Me.pnlPalette.Controls.Add(Me.PictureBox35)
        Me.pnlPalette.Controls.Add(Me.PictureBox34)
        Me.pnlPalette.Controls.Add(Me.PictureBox33)
        Me.pnlPalette.Controls.Add(Me.PictureBox32)
        Me.pnlPalette.Controls.Add(Me.PictureBox31)
        Me.pnlPalette.Controls.Add(Me.PictureBox30)
        Me.pnlPalette.Controls.Add(Me.PictureBox29)
        Me.pnlPalette.Controls.Add(Me.PictureBox28)
        Me.pnlPalette.Location = New System.Drawing.Point(19, 144)
        Me.pnlPalette.Name = "pnlPalette"
        Me.pnlPalette.Size = New System.Drawing.Size(200, 152)
        Me.pnlPalette.TabIndex = 71
        '
        'lblColor
        '
        Me.lblColor.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColor.Location = New System.Drawing.Point(20, 18)
        Me.lblColor.Name = "lblColor"
        Me.lblColor.Size = New System.Drawing.Size(200, 23)
        Me.lblColor.TabIndex = 59
        Me.lblColor.Text = "Select Your Own Color Settings"
        Me.lblColor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnForm
        '
        Me.btnForm.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnForm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnForm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnForm.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnForm.ForeColor = System.Drawing.Color.White
        Me.btnForm.Location = New System.Drawing.Point(129, 96)
        Me.btnForm.Name = "btnForm"
        Me.btnForm.Size = New System.Drawing.Size(88, 24)
        Me.btnForm.TabIndex = 4
        Me.btnForm.TabStop = False
        Me.btnForm.Text = "Edge Border"
        '
        'picForm
        '
        Me.picForm.BackColor = System.Drawing.Color.Teal
        Me.picForm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picForm.Location = New System.Drawing.Point(126, 93)
        Me.picForm.Name = "picForm"
        Me.picForm.Size = New System.Drawing.Size(94, 30)
        Me.picForm.TabIndex = 60
        Me.picForm.TabStop = False
        '
        'pnlMW
        '
        Me.pnlMW.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pnlMW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pnlMW.Location = New System.Drawing.Point(144, 86)
        Me.pnlMW.Name = "pnlMW"
        Me.pnlMW.Size = New System.Drawing.Size(2, 38)
        Me.pnlMW.TabIndex = 14
        '
        'pnlME
        '
        Me.pnlME.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pnlME.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pnlME.Location = New System.Drawing.Point(182, 86)
        Me.pnlME.Name = "pnlME"
        Me.pnlME.Size = New System.Drawing.Size(2, 38)
        Me.pnlME.TabIndex = 14
        '
        'pnlMS
        '
        Me.pnlMS.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pnlMS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pnlMS.Location = New System.Drawing.Point(144, 122)
        Me.pnlMS.Name = "pnlMS"
        Me.pnlMS.Size = New System.Drawing.Size(40, 2)
        Me.pnlMS.TabIndex = 14
        '
        'pnlMN
        '
        Me.pnlMN.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pnlMN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pnlMN.Location = New System.Drawing.Point(144, 84)
        Me.pnlMN.Name = "pnlMN"
        Me.pnlMN.Size = New System.Drawing.Size(40, 2)
        Me.pnlMN.TabIndex = 14
        '
        'lblPreview
        '
        Me.lblPreview.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPreview.Location = New System.Drawing.Point(72, 10)
        Me.lblPreview.Name = "lblPreview"
        Me.lblPreview.Size = New System.Drawing.Size(184, 23)
        Me.lblPreview.TabIndex = 73
        Me.lblPreview.Text = "Preview"
        Me.lblPreview.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlForm
        '
        Me.pnlForm.BackColor = System.Drawing.Color.Gainsboro
        Me.pnlForm.Controls.Add(Me.pnlGameboard)
        Me.pnlForm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pnlForm.DockPadding.All = 2
        Me.pnlForm.Location = New System.Drawing.Point(52, 34)
        Me.pnlForm.Name = "pnlForm"
        Me.pnlForm.Size = New System.Drawing.Size(224, 140)
        Me.pnlForm.TabIndex = 10
        '
        'pnlGameboard
        '
        Me.pnlGameboard.BackColor = System.Drawing.Color.Black
        Me.pnlGameboard.Controls.Add(Me.pnlButtons)
        Me.pnlGameboard.Controls.Add(Me.pnlDisplay)
        Me.pnlGameboard.Controls.Add(Me.pnlBorder)
        Me.pnlGameboard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlGameboard.DockPadding.All = 4
        Me.pnlGameboard.Location = New System.Drawing.Point(2, 2)
        Me.pnlGameboard.Name = "pnlGameboard"
        Me.pnlGameboard.Size = New System.Drawing.Size(220, 136)
        Me.pnlGameboard.TabIndex = 13
        '
        'pnlButtons
        '
        Me.pnlButtons.BackColor = System.Drawing.Color.Gray
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlButtons.Location = New System.Drawing.Point(184, 4)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(32, 128)
        Me.pnlButtons.TabIndex = 15
        '
        'pnlDisplay
        '
        Me.pnlDisplay.BackColor = System.Drawing.Color.Gray
        Me.pnlDisplay.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlDisplay.Location = New System.Drawing.Point(4, 4)
        Me.pnlDisplay.Name = "pnlDisplay"
        Me.pnlDisplay.Size = New System.Drawing.Size(32, 128)
        Me.pnlDisplay.TabIndex = 14
        '
        'pnlBorder
        '
        Me.pnlBorder.BackColor = System.Drawing.Color.DimGray
        Me.pnlBorder.Controls.Add(Me.picPreview)
        Me.pnlBorder.DockPadding.All = 3
        Me.pnlBorder.Location = New System.Drawing.Point(50, 27)
        Me.pnlBorder.Name = "pnlBorder"
        Me.pnlBorder.Size = New System.Drawing.Size(120, 82)
        Me.pnlBorder.TabIndex = 13
        '
        'picPreview
        '
        Me.picPreview.BackColor = System.Drawing.Color.White
        Me.picPreview.Cursor = System.Windows.Forms.Cursors.Default
        Me.picPreview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picPreview.Image = CType(resources.GetObject("picPreview.Image"), System.Drawing.Image)
        Me.picPreview.Location = New System.Drawing.Point(3, 3)
        Me.picPreview.Name = "picPreview"
        Me.picPreview.Size = New System.Drawing.Size(114, 76)
        Me.picPreview.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picPreview.TabIndex = 0
        Me.picPreview.TabStop = False
        '
        'lblColorSettingsTab1
        '
        Me.lblColorSettingsTab1.BackColor = System.Drawing.Color.Silver
        Me.lblColorSettingsTab1.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColorSettingsTab1.ForeColor = System.Drawing.Color.Black
        Me.lblColorSettingsTab1.Location = New System.Drawing.Point(2, 2)
        Me.lblColorSettingsTab1.Name = "lblColorSettingsTab1"
        Me.lblColorSettingsTab1.Size = New System.Drawing.Size(296, 22)
        Me.lblColorSettingsTab1.TabIndex = 0
        Me.lblColorSettingsTab1.Text = "Color Settings"
        Me.lblColorSettingsTab1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkSave
        '
        Me.chkSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkSave.Location = New System.Drawing.Point(256, 428)
        Me.chkSave.Name = "chkSave"
        Me.chkSave.Size = New System.Drawing.Size(160, 24)
        Me.chkSave.TabIndex = 3
        Me.chkSave.Text = "Save As Default Settings"
        Me.chkSave.ThreeState = True
        '
        'btnDefault
        '
        Me.btnDefault.BackColor = System.Drawing.Color.DimGray
        Me.btnDefault.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDefault.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDefault.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDefault.ForeColor = System.Drawing.Color.White
        Me.btnDefault.Location = New System.Drawing.Point(32, 427)
        Me.btnDefault.Name = "btnDefault"
        Me.btnDefault.Size = New System.Drawing.Size(168, 23)
        Me.btnDefault.TabIndex = 2
        Me.btnDefault.Text = "Restore Original Settings"
        '
        'lblOptions
        '
        Me.lblOptions.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOptions.Location = New System.Drawing.Point(207, 6)
        Me.lblOptions.Name = "lblOptions"
        Me.lblOptions.Size = New System.Drawing.Size(217, 23)
        Me.lblOptions.TabIndex = 61
        Me.lblOptions.Text = "Options"
        Me.lblOptions.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmOptions
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.pnlOptions)
        Me.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOptions"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Options"
        Me.pnlOptions.ResumeLayout(False)
        Me.pnlOtherSettings.ResumeLayout(False)
        Me.tabColorSettings.ResumeLayout(False)
        Me.pnlSoundAndPcBorder.ResumeLayout(False)
        Me.pnlSound.ResumeLayout(False)
        Me.pnlPcBorder.ResumeLayout(False)
        Me.pnlColorSettings.ResumeLayout(False)
        Me.tabOtherSettings.ResumeLayout(False)
        Me.pnlColor.ResumeLayout(False)
        Me.pnlBuiltInThemes.ResumeLayout(False)
        Me.pnlOwnColor.ResumeLayout(False)
        Me.pnlPalette.ResumeLayout(False)
        Me.pnlForm.ResumeLayout(False)
        Me.pnlGameboard.ResumeLayout(False)
        Me.pnlBorder.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
