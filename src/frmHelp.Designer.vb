<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHelp
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents pnlHelp As System.Windows.Forms.Panel
    Friend WithEvents pnlBorder As System.Windows.Forms.Panel
    Friend WithEvents pnlDisplay As System.Windows.Forms.Panel
    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents btn3 As System.Windows.Forms.Button
    Friend WithEvents btn4 As System.Windows.Forms.Button
    Friend WithEvents btn5 As System.Windows.Forms.Button
    Friend WithEvents btn6 As System.Windows.Forms.Button
    Friend WithEvents btn7 As System.Windows.Forms.Button
    Friend WithEvents btn8 As System.Windows.Forms.Button
    Friend WithEvents lblHelp As System.Windows.Forms.Label
    Friend WithEvents pnlHelp1 As System.Windows.Forms.Panel
    Friend WithEvents pnlHelp2 As System.Windows.Forms.Panel
    Friend WithEvents pnlHelp8 As System.Windows.Forms.Panel
    Friend WithEvents btnH2_01 As System.Windows.Forms.Button
    Friend WithEvents btnH2_02 As System.Windows.Forms.Button
    Friend WithEvents btnH2_03 As System.Windows.Forms.Button
    Friend WithEvents btnH2_06 As System.Windows.Forms.Button
    Friend WithEvents btnH2_05 As System.Windows.Forms.Button
    Friend WithEvents btnH2_04 As System.Windows.Forms.Button
    Friend WithEvents rtbH2 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbH1 As System.Windows.Forms.RichTextBox
    Friend WithEvents pnlHelp3 As System.Windows.Forms.Panel
    Friend WithEvents rtbH3 As System.Windows.Forms.RichTextBox
    Friend WithEvents pnlHelp2Sub As System.Windows.Forms.Panel
    Friend WithEvents pnlHelp4 As System.Windows.Forms.Panel
    Friend WithEvents pnlHelp4Sub As System.Windows.Forms.Panel
    Friend WithEvents rtbH4 As System.Windows.Forms.RichTextBox
    Friend WithEvents btnH4_06 As System.Windows.Forms.Button
    Friend WithEvents btnH4_05 As System.Windows.Forms.Button
    Friend WithEvents btnH4_04 As System.Windows.Forms.Button
    Friend WithEvents btnH4_03 As System.Windows.Forms.Button
    Friend WithEvents btnH4_02 As System.Windows.Forms.Button
    Friend WithEvents btnH4_01 As System.Windows.Forms.Button
    Friend WithEvents btnH4_07 As System.Windows.Forms.Button
    Friend WithEvents pnlHelp5 As System.Windows.Forms.Panel
    Friend WithEvents pnlHelp5Sub As System.Windows.Forms.Panel
    Friend WithEvents rtbH5 As System.Windows.Forms.RichTextBox
    Friend WithEvents btnH5_04 As System.Windows.Forms.Button
    Friend WithEvents btnH5_03 As System.Windows.Forms.Button
    Friend WithEvents btnH5_02 As System.Windows.Forms.Button
    Friend WithEvents btnH5_01 As System.Windows.Forms.Button
    Friend WithEvents pnlHelp6 As System.Windows.Forms.Panel
    Friend WithEvents btnH6_07 As System.Windows.Forms.Button
    Friend WithEvents pnlHelp6Sub As System.Windows.Forms.Panel
    Friend WithEvents rtbH6 As System.Windows.Forms.RichTextBox
    Friend WithEvents btnH6_06 As System.Windows.Forms.Button
    Friend WithEvents btnH6_05 As System.Windows.Forms.Button
    Friend WithEvents btnH6_04 As System.Windows.Forms.Button
    Friend WithEvents btnH6_03 As System.Windows.Forms.Button
    Friend WithEvents btnH6_02 As System.Windows.Forms.Button
    Friend WithEvents btnH6_01 As System.Windows.Forms.Button
    Friend WithEvents btnH6_08 As System.Windows.Forms.Button
    Friend WithEvents pnlHelp7 As System.Windows.Forms.Panel
    Friend WithEvents rtbH7 As System.Windows.Forms.RichTextBox
    Friend WithEvents picLogo As System.Windows.Forms.PictureBox
    Friend WithEvents lblProductName As System.Windows.Forms.Label
    Friend WithEvents lblProductVersion As System.Windows.Forms.Label
    Friend WithEvents lblCopyright As System.Windows.Forms.Label
    Friend WithEvents picTitle As System.Windows.Forms.PictureBox
    Friend WithEvents picTitleSub As System.Windows.Forms.PictureBox
    Friend WithEvents lblRemarks As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pnlAbout As System.Windows.Forms.Panel
    Friend WithEvents pnlAboutBorder As System.Windows.Forms.Panel
    Friend WithEvents lnkWebsite As System.Windows.Forms.LinkLabel

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmHelp))
        Me.btnClose = New System.Windows.Forms.Button
        Me.pnlHelp = New System.Windows.Forms.Panel
        Me.pnlButtons = New System.Windows.Forms.Panel
        Me.btn8 = New System.Windows.Forms.Button
        Me.btn7 = New System.Windows.Forms.Button
        Me.btn6 = New System.Windows.Forms.Button
        Me.btn5 = New System.Windows.Forms.Button
        Me.btn4 = New System.Windows.Forms.Button
        Me.btn3 = New System.Windows.Forms.Button
        Me.btn2 = New System.Windows.Forms.Button
        Me.btn1 = New System.Windows.Forms.Button
        Me.lblHelp = New System.Windows.Forms.Label
        Me.pnlBorder = New System.Windows.Forms.Panel
        Me.pnlDisplay = New System.Windows.Forms.Panel
        Me.pnlHelp8 = New System.Windows.Forms.Panel
        Me.pnlAboutBorder = New System.Windows.Forms.Panel
        Me.pnlAbout = New System.Windows.Forms.Panel
        Me.lblCopyright = New System.Windows.Forms.Label
        Me.lblProductVersion = New System.Windows.Forms.Label
        Me.lblProductName = New System.Windows.Forms.Label
        Me.lnkWebsite = New System.Windows.Forms.LinkLabel
        Me.lblRemarks = New System.Windows.Forms.Label
        Me.picLogo = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.picTitle = New System.Windows.Forms.PictureBox
        Me.picTitleSub = New System.Windows.Forms.PictureBox
        Me.pnlHelp2 = New System.Windows.Forms.Panel
        Me.pnlHelp2Sub = New System.Windows.Forms.Panel
        Me.rtbH2 = New System.Windows.Forms.RichTextBox
        Me.btnH2_06 = New System.Windows.Forms.Button
        Me.btnH2_05 = New System.Windows.Forms.Button
        Me.btnH2_04 = New System.Windows.Forms.Button
        Me.btnH2_03 = New System.Windows.Forms.Button
        Me.btnH2_02 = New System.Windows.Forms.Button
        Me.btnH2_01 = New System.Windows.Forms.Button
        Me.pnlHelp1 = New System.Windows.Forms.Panel
        Me.rtbH1 = New System.Windows.Forms.RichTextBox
        Me.pnlHelp7 = New System.Windows.Forms.Panel
        Me.rtbH7 = New System.Windows.Forms.RichTextBox
        Me.pnlHelp6 = New System.Windows.Forms.Panel
        Me.btnH6_08 = New System.Windows.Forms.Button
        Me.btnH6_07 = New System.Windows.Forms.Button
        Me.pnlHelp6Sub = New System.Windows.Forms.Panel
        Me.rtbH6 = New System.Windows.Forms.RichTextBox
        Me.btnH6_06 = New System.Windows.Forms.Button
        Me.btnH6_05 = New System.Windows.Forms.Button
        Me.btnH6_04 = New System.Windows.Forms.Button
        Me.btnH6_03 = New System.Windows.Forms.Button
        Me.btnH6_02 = New System.Windows.Forms.Button
        Me.btnH6_01 = New System.Windows.Forms.Button
        Me.pnlHelp5 = New System.Windows.Forms.Panel
        Me.pnlHelp5Sub = New System.Windows.Forms.Panel
        Me.rtbH5 = New System.Windows.Forms.RichTextBox
        Me.btnH5_04 = New System.Windows.Forms.Button
        Me.btnH5_03 = New System.Windows.Forms.Button
        Me.btnH5_02 = New System.Windows.Forms.Button
        Me.btnH5_01 = New System.Windows.Forms.Button
        Me.pnlHelp4 = New System.Windows.Forms.Panel
        Me.btnH4_07 = New System.Windows.Forms.Button
        Me.pnlHelp4Sub = New System.Windows.Forms.Panel
        Me.rtbH4 = New System.Windows.Forms.RichTextBox
        Me.btnH4_06 = New System.Windows.Forms.Button
        Me.btnH4_05 = New System.Windows.Forms.Button
        Me.btnH4_04 = New System.Windows.Forms.Button
        Me.btnH4_03 = New System.Windows.Forms.Button
        Me.btnH4_02 = New System.Windows.Forms.Button
        Me.btnH4_01 = New System.Windows.Forms.Button
        Me.pnlHelp3 = New System.Windows.Forms.Panel
        Me.rtbH3 = New System.Windows.Forms.RichTextBox
        Me.pnlHelp.SuspendLayout()
        Me.pnlButtons.SuspendLayout()
        Me.pnlBorder.SuspendLayout()
        Me.pnlDisplay.SuspendLayout()
        Me.pnlHelp8.SuspendLayout()
        Me.pnlAboutBorder.SuspendLayout()
        Me.pnlAbout.SuspendLayout()
        Me.pnlHelp2.SuspendLayout()
        Me.pnlHelp2Sub.SuspendLayout()
        Me.pnlHelp1.SuspendLayout()
        Me.pnlHelp7.SuspendLayout()
        Me.pnlHelp6.SuspendLayout()
        Me.pnlHelp6Sub.SuspendLayout()
        Me.pnlHelp5.SuspendLayout()
        Me.pnlHelp5Sub.SuspendLayout()
        Me.pnlHelp4.SuspendLayout()
        Me.pnlHelp4Sub.SuspendLayout()
        Me.pnlHelp3.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.FromArgb(192, 64, 0)
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Location = New System.Drawing.Point(47, 408)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "Close"
        '
        'pnlHelp
        '
        Me.pnlHelp.BackColor = System.Drawing.SystemColors.Control
        Me.pnlHelp.Controls.Add(Me.pnlButtons)
        Me.pnlHelp.Controls.Add(Me.pnlBorder)
        Me.pnlHelp.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlHelp.Location = New System.Drawing.Point(5, 5)
        Me.pnlHelp.Name = "pnlHelp"
        Me.pnlHelp.Size = New System.Drawing.Size(630, 470)
        Me.pnlHelp.TabIndex = 0
        '
        'pnlButtons
        '
        Me.pnlButtons.Controls.Add(Me.btn8)
        Me.pnlButtons.Controls.Add(Me.btn7)
        Me.pnlButtons.Controls.Add(Me.btn6)
        Me.pnlButtons.Controls.Add(Me.btn5)
        Me.pnlButtons.Controls.Add(Me.btn4)
        Me.pnlButtons.Controls.Add(Me.btn3)
        Me.pnlButtons.Controls.Add(Me.btn2)
        Me.pnlButtons.Controls.Add(Me.btn1)
        Me.pnlButtons.Controls.Add(Me.btnClose)
        Me.pnlButtons.Controls.Add(Me.lblHelp)
        Me.pnlButtons.Location = New System.Drawing.Point(4, 16)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(168, 440)
        Me.pnlButtons.TabIndex = 68
        '
        'btn8
        '
        Me.btn8.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.btn8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn8.ForeColor = System.Drawing.Color.White
        Me.btn8.Location = New System.Drawing.Point(10, 354)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(148, 32)
        Me.btn8.TabIndex = 7
        Me.btn8.Text = "About Syreza Puzzle"
        '
        'btn7
        '
        Me.btn7.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.btn7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn7.ForeColor = System.Drawing.Color.White
        Me.btn7.Location = New System.Drawing.Point(10, 308)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(148, 32)
        Me.btn7.TabIndex = 6
        Me.btn7.Text = "Best Time"
        '
        'btn6
        '
        Me.btn6.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.btn6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn6.ForeColor = System.Drawing.Color.White
        Me.btn6.Location = New System.Drawing.Point(10, 262)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(148, 32)
        Me.btn6.TabIndex = 5
        Me.btn6.Text = "Options"
        '
        'btn5
        '
        Me.btn5.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.btn5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn5.ForeColor = System.Drawing.Color.White
        Me.btn5.Location = New System.Drawing.Point(10, 216)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(148, 32)
        Me.btn5.TabIndex = 4
        Me.btn5.Text = "Stop A Game"
        '
        'btn4
        '
        Me.btn4.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.btn4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn4.ForeColor = System.Drawing.Color.White
        Me.btn4.Location = New System.Drawing.Point(10, 170)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(148, 32)
        Me.btn4.TabIndex = 3
        Me.btn4.Text = "How To Play"
        '
        'btn3
        '
        Me.btn3.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.btn3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn3.ForeColor = System.Drawing.Color.White
        Me.btn3.Location = New System.Drawing.Point(10, 124)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(148, 32)
        Me.btn3.TabIndex = 2
        Me.btn3.Text = "Load A Saved Game"
        '
        'btn2
        '
        Me.btn2.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.btn2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn2.ForeColor = System.Drawing.Color.White
        Me.btn2.Location = New System.Drawing.Point(10, 78)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(148, 32)
        Me.btn2.TabIndex = 1
        Me.btn2.Text = "Start A New Game"
        '
        'btn1
        '
        Me.btn1.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.btn1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn1.ForeColor = System.Drawing.Color.White
        Me.btn1.Location = New System.Drawing.Point(10, 32)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(148, 32)
        Me.btn1.TabIndex = 0
        Me.btn1.Text = "What's A Syreza Puzzle?"
        '
        'lblHelp
        '
        Me.lblHelp.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHelp.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHelp.Location = New System.Drawing.Point(0, 0)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(168, 16)
        Me.lblHelp.TabIndex = 61
        Me.lblHelp.Text = "Syreza Square Help"
        Me.lblHelp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlBorder
        '
        Me.pnlBorder.BackColor = System.Drawing.Color.Silver
        Me.pnlBorder.Controls.Add(Me.pnlDisplay)
        Me.pnlBorder.DockPadding.All = 8
        Me.pnlBorder.Location = New System.Drawing.Point(176, 16)
        Me.pnlBorder.Name = "pnlBorder"
        Me.pnlBorder.Size = New System.Drawing.Size(440, 440)
        Me.pnlBorder.TabIndex = 67
        '
        'pnlDisplay
        '
        Me.pnlDisplay.BackColor = System.Drawing.Color.White
        Me.pnlDisplay.Controls.Add(Me.pnlHelp8)
        Me.pnlDisplay.Controls.Add(Me.pnlHelp2)
        Me.pnlDisplay.Controls.Add(Me.pnlHelp1)
        Me.pnlDisplay.Controls.Add(Me.pnlHelp7)
        Me.pnlDisplay.Controls.Add(Me.pnlHelp6)
        Me.pnlDisplay.Controls.Add(Me.pnlHelp5)
        Me.pnlDisplay.Controls.Add(Me.pnlHelp4)
        Me.pnlDisplay.Controls.Add(Me.pnlHelp3)
        Me.pnlDisplay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDisplay.Location = New System.Drawing.Point(8, 8)
        Me.pnlDisplay.Name = "pnlDisplay"
        Me.pnlDisplay.Size = New System.Drawing.Size(424, 424)
        Me.pnlDisplay.TabIndex = 0
        '
        'pnlHelp8
        '
        Me.pnlHelp8.BackColor = System.Drawing.Color.Black
        Me.pnlHelp8.Controls.Add(Me.pnlAboutBorder)
        Me.pnlHelp8.Controls.Add(Me.picLogo)
        Me.pnlHelp8.Controls.Add(Me.Label5)
        Me.pnlHelp8.Controls.Add(Me.Label4)
        Me.pnlHelp8.Controls.Add(Me.Label2)
        Me.pnlHelp8.Controls.Add(Me.Label1)
        Me.pnlHelp8.Controls.Add(Me.Label3)
        Me.pnlHelp8.Controls.Add(Me.picTitle)
        Me.pnlHelp8.Controls.Add(Me.picTitleSub)
        Me.pnlHelp8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlHelp8.Location = New System.Drawing.Point(0, 0)
        Me.pnlHelp8.Name = "pnlHelp8"
        Me.pnlHelp8.Size = New System.Drawing.Size(424, 424)
        Me.pnlHelp8.TabIndex = 8
        Me.pnlHelp8.Visible = False
        '
        'pnlAboutBorder
        '
        Me.pnlAboutBorder.BackColor = System.Drawing.Color.White
        Me.pnlAboutBorder.Controls.Add(Me.pnlAbout)
        Me.pnlAboutBorder.DockPadding.All = 2
        Me.pnlAboutBorder.Location = New System.Drawing.Point(20, 256)
        Me.pnlAboutBorder.Name = "pnlAboutBorder"
        Me.pnlAboutBorder.Size = New System.Drawing.Size(384, 144)
        Me.pnlAboutBorder.TabIndex = 71
        '
        'pnlAbout
        '
        Me.pnlAbout.BackColor = System.Drawing.Color.FromArgb(255, 128, 0)
        Me.pnlAbout.Controls.Add(Me.lblCopyright)
        Me.pnlAbout.Controls.Add(Me.lblProductVersion)
        Me.pnlAbout.Controls.Add(Me.lblProductName)
        Me.pnlAbout.Controls.Add(Me.lnkWebsite)
        Me.pnlAbout.Controls.Add(Me.lblRemarks)
        Me.pnlAbout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlAbout.Location = New System.Drawing.Point(2, 2)
        Me.pnlAbout.Name = "pnlAbout"
        Me.pnlAbout.Size = New System.Drawing.Size(380, 140)
        Me.pnlAbout.TabIndex = 70
        '
        'lblCopyright
        '
        Me.lblCopyright.BackColor = System.Drawing.Color.Transparent
        Me.lblCopyright.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCopyright.ForeColor = System.Drawing.Color.Black
        Me.lblCopyright.Location = New System.Drawing.Point(15, 76)
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.Size = New System.Drawing.Size(350, 40)
        Me.lblCopyright.TabIndex = 4
        Me.lblCopyright.Text = "Copyright"
        Me.lblCopyright.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblProductVersion
        '
        Me.lblProductVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblProductVersion.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProductVersion.ForeColor = System.Drawing.Color.Black
        Me.lblProductVersion.Location = New System.Drawing.Point(15, 36)
        Me.lblProductVersion.Name = "lblProductVersion"
        Me.lblProductVersion.Size = New System.Drawing.Size(350, 23)
        Me.lblProductVersion.TabIndex = 2
        Me.lblProductVersion.Text = "Product Version"
        Me.lblProductVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProductName
        '
        Me.lblProductName.BackColor = System.Drawing.Color.Transparent
        Me.lblProductName.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProductName.ForeColor = System.Drawing.Color.Black
        Me.lblProductName.Location = New System.Drawing.Point(15, 14)
        Me.lblProductName.Name = "lblProductName"
        Me.lblProductName.Size = New System.Drawing.Size(350, 23)
        Me.lblProductName.TabIndex = 1
        Me.lblProductName.Text = "Product Name"
        Me.lblProductName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lnkWebsite
        '
        Me.lnkWebsite.ActiveLinkColor = System.Drawing.Color.Yellow
        Me.lnkWebsite.BackColor = System.Drawing.Color.Transparent
        Me.lnkWebsite.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkWebsite.LinkColor = System.Drawing.Color.White
        Me.lnkWebsite.Location = New System.Drawing.Point(15, 110)
        Me.lnkWebsite.Name = "lnkWebsite"
        Me.lnkWebsite.Size = New System.Drawing.Size(350, 23)
        Me.lnkWebsite.TabIndex = 72
        Me.lnkWebsite.TabStop = True
        Me.lnkWebsite.Text = "lnkWebsite"
        Me.lnkWebsite.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lnkWebsite.VisitedLinkColor = System.Drawing.Color.Yellow
        '
        'lblRemarks
        '
        Me.lblRemarks.BackColor = System.Drawing.Color.Transparent
        Me.lblRemarks.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemarks.ForeColor = System.Drawing.Color.Black
        Me.lblRemarks.Location = New System.Drawing.Point(15, 55)
        Me.lblRemarks.Name = "lblRemarks"
        Me.lblRemarks.Size = New System.Drawing.Size(350, 23)
        Me.lblRemarks.TabIndex = 64
        Me.lblRemarks.Text = "Remarks"
        Me.lblRemarks.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picLogo
        '
        Me.picLogo.BackColor = System.Drawing.Color.Transparent
        Me.picLogo.Image = CType(resources.GetObject("picLogo.Image"), System.Drawing.Image)
        Me.picLogo.Location = New System.Drawing.Point(168, 128)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(96, 96)
        Me.picLogo.TabIndex = 62
        Me.picLogo.TabStop = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(34, 34, 34)
        Me.Label5.Location = New System.Drawing.Point(271, 197)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(136, 24)
        Me.Label5.TabIndex = 69
        Me.Label5.Text = "OTHER POLYGONS"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(34, 34, 34)
        Me.Label4.Location = New System.Drawing.Point(268, 138)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(136, 24)
        Me.Label4.TabIndex = 68
        Me.Label4.Text = "HONEYCOMB"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(48, 48, 48)
        Me.Label2.Location = New System.Drawing.Point(268, 169)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 24)
        Me.Label2.TabIndex = 66
        Me.Label2.Text = "TRIANGLE"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(48, 48, 48)
        Me.Label1.Location = New System.Drawing.Point(-4, 134)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(176, 40)
        Me.Label1.TabIndex = 65
        Me.Label1.Text = "SQUARE"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(34, 34, 34)
        Me.Label3.Location = New System.Drawing.Point(-4, 174)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(176, 48)
        Me.Label3.TabIndex = 67
        Me.Label3.Text = "CIRCLE"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picTitle
        '
        Me.picTitle.BackColor = System.Drawing.Color.Transparent
        Me.picTitle.Image = CType(resources.GetObject("picTitle.Image"), System.Drawing.Image)
        Me.picTitle.Location = New System.Drawing.Point(162, 24)
        Me.picTitle.Name = "picTitle"
        Me.picTitle.Size = New System.Drawing.Size(100, 56)
        Me.picTitle.TabIndex = 0
        Me.picTitle.TabStop = False
        '
        'picTitleSub
        '
        Me.picTitleSub.BackColor = System.Drawing.Color.Transparent
        Me.picTitleSub.Image = CType(resources.GetObject("picTitleSub.Image"), System.Drawing.Image)
        Me.picTitleSub.Location = New System.Drawing.Point(134, 80)
        Me.picTitleSub.Name = "picTitleSub"
        Me.picTitleSub.Size = New System.Drawing.Size(156, 30)
        Me.picTitleSub.TabIndex = 63
        Me.picTitleSub.TabStop = False
        '
        'pnlHelp2
        '
        Me.pnlHelp2.BackColor = System.Drawing.Color.Silver
        Me.pnlHelp2.Controls.Add(Me.pnlHelp2Sub)
        Me.pnlHelp2.Controls.Add(Me.btnH2_06)
        Me.pnlHelp2.Controls.Add(Me.btnH2_05)
        Me.pnlHelp2.Controls.Add(Me.btnH2_04)
        Me.pnlHelp2.Controls.Add(Me.btnH2_03)
        Me.pnlHelp2.Controls.Add(Me.btnH2_02)
        Me.pnlHelp2.Controls.Add(Me.btnH2_01)
        Me.pnlHelp2.Location = New System.Drawing.Point(0, 40)
        Me.pnlHelp2.Name = "pnlHelp2"
        Me.pnlHelp2.Size = New System.Drawing.Size(424, 64)
        Me.pnlHelp2.TabIndex = 2
        Me.pnlHelp2.Visible = False
        '
        'pnlHelp2Sub
        '
        Me.pnlHelp2Sub.AutoScroll = True
        Me.pnlHelp2Sub.AutoScrollMargin = New System.Drawing.Size(8, 8)
        Me.pnlHelp2Sub.BackColor = System.Drawing.Color.White
        Me.pnlHelp2Sub.Controls.Add(Me.rtbH2)
        Me.pnlHelp2Sub.DockPadding.Left = 16
        Me.pnlHelp2Sub.Location = New System.Drawing.Point(0, 56)
        Me.pnlHelp2Sub.Name = "pnlHelp2Sub"
        Me.pnlHelp2Sub.Size = New System.Drawing.Size(424, 368)
        Me.pnlHelp2Sub.TabIndex = 6
        '
        'rtbH2
        '
        Me.rtbH2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbH2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rtbH2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbH2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.rtbH2.Location = New System.Drawing.Point(16, 0)
        Me.rtbH2.Name = "rtbH2"
        Me.rtbH2.ReadOnly = True
        Me.rtbH2.RightMargin = 380
        Me.rtbH2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rtbH2.Size = New System.Drawing.Size(408, 368)
        Me.rtbH2.TabIndex = 0
        Me.rtbH2.TabStop = False
        Me.rtbH2.Text = "rtbH2"
        '
        'btnH2_06
        '
        Me.btnH2_06.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.btnH2_06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnH2_06.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH2_06.ForeColor = System.Drawing.Color.White
        Me.btnH2_06.Location = New System.Drawing.Point(284, 25)
        Me.btnH2_06.Name = "btnH2_06"
        Me.btnH2_06.Size = New System.Drawing.Size(140, 23)
        Me.btnH2_06.TabIndex = 5
        Me.btnH2_06.Text = "Image Orientation"
        '
        'btnH2_05
        '
        Me.btnH2_05.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.btnH2_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnH2_05.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH2_05.ForeColor = System.Drawing.Color.White
        Me.btnH2_05.Location = New System.Drawing.Point(142, 25)
        Me.btnH2_05.Name = "btnH2_05"
        Me.btnH2_05.Size = New System.Drawing.Size(140, 23)
        Me.btnH2_05.TabIndex = 4
        Me.btnH2_05.Text = "Select Other Image"
        '
        'btnH2_04
        '
        Me.btnH2_04.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.btnH2_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnH2_04.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH2_04.ForeColor = System.Drawing.Color.White
        Me.btnH2_04.Location = New System.Drawing.Point(0, 25)
        Me.btnH2_04.Name = "btnH2_04"
        Me.btnH2_04.Size = New System.Drawing.Size(140, 23)
        Me.btnH2_04.TabIndex = 3
        Me.btnH2_04.Text = "Select Image"
        '
        'btnH2_03
        '
        Me.btnH2_03.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.btnH2_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnH2_03.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH2_03.ForeColor = System.Drawing.Color.White
        Me.btnH2_03.Location = New System.Drawing.Point(284, 0)
        Me.btnH2_03.Name = "btnH2_03"
        Me.btnH2_03.Size = New System.Drawing.Size(140, 23)
        Me.btnH2_03.TabIndex = 2
        Me.btnH2_03.Text = "Select Puzzle Level"
        '
        'btnH2_02
        '
        Me.btnH2_02.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.btnH2_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnH2_02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH2_02.ForeColor = System.Drawing.Color.White
        Me.btnH2_02.Location = New System.Drawing.Point(142, 0)
        Me.btnH2_02.Name = "btnH2_02"
        Me.btnH2_02.Size = New System.Drawing.Size(140, 23)
        Me.btnH2_02.TabIndex = 1
        Me.btnH2_02.Text = "Setup Game"
        '
        'btnH2_01
        '
        Me.btnH2_01.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.btnH2_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnH2_01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH2_01.ForeColor = System.Drawing.Color.White
        Me.btnH2_01.Location = New System.Drawing.Point(0, 0)
        Me.btnH2_01.Name = "btnH2_01"
        Me.btnH2_01.Size = New System.Drawing.Size(140, 23)
        Me.btnH2_01.TabIndex = 0
        Me.btnH2_01.Text = "Start A New Game"
        '
        'pnlHelp1
        '
        Me.pnlHelp1.BackColor = System.Drawing.Color.White
        Me.pnlHelp1.Controls.Add(Me.rtbH1)
        Me.pnlHelp1.DockPadding.Left = 16
        Me.pnlHelp1.Location = New System.Drawing.Point(0, 8)
        Me.pnlHelp1.Name = "pnlHelp1"
        Me.pnlHelp1.Size = New System.Drawing.Size(424, 24)
        Me.pnlHelp1.TabIndex = 1
        Me.pnlHelp1.Visible = False
        '
        'rtbH1
        '
        Me.rtbH1.BackColor = System.Drawing.Color.White
        Me.rtbH1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbH1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rtbH1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbH1.ForeColor = System.Drawing.Color.Black
        Me.rtbH1.Location = New System.Drawing.Point(16, 0)
        Me.rtbH1.Name = "rtbH1"
        Me.rtbH1.ReadOnly = True
        Me.rtbH1.RightMargin = 380
        Me.rtbH1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rtbH1.Size = New System.Drawing.Size(408, 24)
        Me.rtbH1.TabIndex = 0
        Me.rtbH1.TabStop = False
        Me.rtbH1.Text = "rtbH1"
        '
        'pnlHelp7
        '
        Me.pnlHelp7.BackColor = System.Drawing.Color.White
        Me.pnlHelp7.Controls.Add(Me.rtbH7)
        Me.pnlHelp7.DockPadding.Left = 16
        Me.pnlHelp7.Location = New System.Drawing.Point(0, 408)
        Me.pnlHelp7.Name = "pnlHelp7"
        Me.pnlHelp7.Size = New System.Drawing.Size(424, 16)
        Me.pnlHelp7.TabIndex = 13
        Me.pnlHelp7.Visible = False
        '
        'rtbH7
        '
        Me.rtbH7.BackColor = System.Drawing.Color.White
        Me.rtbH7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbH7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rtbH7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbH7.ForeColor = System.Drawing.Color.Black
        Me.rtbH7.Location = New System.Drawing.Point(16, 0)
        Me.rtbH7.Name = "rtbH7"
        Me.rtbH7.ReadOnly = True
        Me.rtbH7.RightMargin = 380
        Me.rtbH7.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rtbH7.Size = New System.Drawing.Size(408, 16)
        Me.rtbH7.TabIndex = 0
        Me.rtbH7.TabStop = False
        Me.rtbH7.Text = "rtbH7"
        '
        'pnlHelp6
        '
        Me.pnlHelp6.BackColor = System.Drawing.Color.Silver
        Me.pnlHelp6.Controls.Add(Me.btnH6_08)
        Me.pnlHelp6.Controls.Add(Me.btnH6_07)
        Me.pnlHelp6.Controls.Add(Me.pnlHelp6Sub)
        Me.pnlHelp6.Controls.Add(Me.btnH6_06)
        Me.pnlHelp6.Controls.Add(Me.btnH6_05)
        Me.pnlHelp6.Controls.Add(Me.btnH6_04)
        Me.pnlHelp6.Controls.Add(Me.btnH6_03)
        Me.pnlHelp6.Controls.Add(Me.btnH6_02)
        Me.pnlHelp6.Controls.Add(Me.btnH6_01)
        Me.pnlHelp6.Location = New System.Drawing.Point(0, 312)
        Me.pnlHelp6.Name = "pnlHelp6"
        Me.pnlHelp6.Size = New System.Drawing.Size(424, 88)
        Me.pnlHelp6.TabIndex = 12
        Me.pnlHelp6.Visible = False
        '
        'btnH6_08
        '
        Me.btnH6_08.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.btnH6_08.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnH6_08.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH6_08.ForeColor = System.Drawing.Color.White
        Me.btnH6_08.Location = New System.Drawing.Point(284, 50)
        Me.btnH6_08.Name = "btnH6_08"
        Me.btnH6_08.Size = New System.Drawing.Size(140, 23)
        Me.btnH6_08.TabIndex = 8
        Me.btnH6_08.Text = "Save As Default"
        '
        'btnH6_07
        '
        Me.btnH6_07.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.btnH6_07.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnH6_07.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH6_07.ForeColor = System.Drawing.Color.White
        Me.btnH6_07.Location = New System.Drawing.Point(142, 50)
        Me.btnH6_07.Name = "btnH6_07"
        Me.btnH6_07.Size = New System.Drawing.Size(140, 23)
        Me.btnH6_07.TabIndex = 7
        Me.btnH6_07.Text = "Restore Original"
        '
        'pnlHelp6Sub
        '
        Me.pnlHelp6Sub.AutoScroll = True
        Me.pnlHelp6Sub.AutoScrollMargin = New System.Drawing.Size(8, 8)
        Me.pnlHelp6Sub.BackColor = System.Drawing.Color.White
        Me.pnlHelp6Sub.Controls.Add(Me.rtbH6)
        Me.pnlHelp6Sub.DockPadding.Left = 16
        Me.pnlHelp6Sub.Location = New System.Drawing.Point(0, 81)
        Me.pnlHelp6Sub.Name = "pnlHelp6Sub"
        Me.pnlHelp6Sub.Size = New System.Drawing.Size(424, 343)
        Me.pnlHelp6Sub.TabIndex = 6
        '
        'rtbH6
        '
        Me.rtbH6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbH6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rtbH6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbH6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.rtbH6.Location = New System.Drawing.Point(16, 0)
        Me.rtbH6.Name = "rtbH6"
        Me.rtbH6.ReadOnly = True
        Me.rtbH6.RightMargin = 380
        Me.rtbH6.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rtbH6.Size = New System.Drawing.Size(408, 343)
        Me.rtbH6.TabIndex = 0
        Me.rtbH6.TabStop = False
        Me.rtbH6.Text = "rtbH6"
        '
        'btnH6_06
        '
        Me.btnH6_06.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.btnH6_06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnH6_06.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH6_06.ForeColor = System.Drawing.Color.White
        Me.btnH6_06.Location = New System.Drawing.Point(0, 50)
        Me.btnH6_06.Name = "btnH6_06"
        Me.btnH6_06.Size = New System.Drawing.Size(140, 23)
        Me.btnH6_06.TabIndex = 5
        Me.btnH6_06.Text = "Piece Border Style"
        '
        'btnH6_05
        '
        Me.btnH6_05.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.btnH6_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnH6_05.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH6_05.ForeColor = System.Drawing.Color.White
        Me.btnH6_05.Location = New System.Drawing.Point(284, 25)
        Me.btnH6_05.Name = "btnH6_05"
        Me.btnH6_05.Size = New System.Drawing.Size(140, 23)
        Me.btnH6_05.TabIndex = 4
        Me.btnH6_05.Text = "Rotation Sound"
        '
        'btnH6_04
        '
        Me.btnH6_04.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.btnH6_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnH6_04.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH6_04.ForeColor = System.Drawing.Color.White
        Me.btnH6_04.Location = New System.Drawing.Point(142, 0)
        Me.btnH6_04.Name = "btnH6_04"
        Me.btnH6_04.Size = New System.Drawing.Size(140, 23)
        Me.btnH6_04.TabIndex = 3
        Me.btnH6_04.Text = "Color Settings Preview"
        '
        'btnH6_03
        '
        Me.btnH6_03.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.btnH6_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnH6_03.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH6_03.ForeColor = System.Drawing.Color.White
        Me.btnH6_03.Location = New System.Drawing.Point(142, 25)
        Me.btnH6_03.Name = "btnH6_03"
        Me.btnH6_03.Size = New System.Drawing.Size(140, 23)
        Me.btnH6_03.TabIndex = 2
        Me.btnH6_03.Text = "Your Own Color Settings"
        '
        'btnH6_02
        '
        Me.btnH6_02.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.btnH6_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnH6_02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH6_02.ForeColor = System.Drawing.Color.White
        Me.btnH6_02.Location = New System.Drawing.Point(0, 25)
        Me.btnH6_02.Name = "btnH6_02"
        Me.btnH6_02.Size = New System.Drawing.Size(140, 23)
        Me.btnH6_02.TabIndex = 1
        Me.btnH6_02.Text = "Built-in Color Themes"
        '
        'btnH6_01
        '
        Me.btnH6_01.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.btnH6_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnH6_01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH6_01.ForeColor = System.Drawing.Color.White
        Me.btnH6_01.Location = New System.Drawing.Point(0, 0)
        Me.btnH6_01.Name = "btnH6_01"
        Me.btnH6_01.Size = New System.Drawing.Size(140, 23)
        Me.btnH6_01.TabIndex = 0
        Me.btnH6_01.Text = "Options Overview"
        '
        'pnlHelp5
        '
        Me.pnlHelp5.BackColor = System.Drawing.Color.Silver
        Me.pnlHelp5.Controls.Add(Me.pnlHelp5Sub)
        Me.pnlHelp5.Controls.Add(Me.btnH5_04)
        Me.pnlHelp5.Controls.Add(Me.btnH5_03)
        Me.pnlHelp5.Controls.Add(Me.btnH5_02)
        Me.pnlHelp5.Controls.Add(Me.btnH5_01)
        Me.pnlHelp5.Location = New System.Drawing.Point(0, 240)
        Me.pnlHelp5.Name = "pnlHelp5"
        Me.pnlHelp5.Size = New System.Drawing.Size(424, 64)
        Me.pnlHelp5.TabIndex = 11
        Me.pnlHelp5.Visible = False
        '
        'pnlHelp5Sub
        '
        Me.pnlHelp5Sub.AutoScroll = True
        Me.pnlHelp5Sub.AutoScrollMargin = New System.Drawing.Size(8, 8)
        Me.pnlHelp5Sub.BackColor = System.Drawing.Color.White
        Me.pnlHelp5Sub.Controls.Add(Me.rtbH5)
        Me.pnlHelp5Sub.DockPadding.Left = 16
        Me.pnlHelp5Sub.Location = New System.Drawing.Point(0, 56)
        Me.pnlHelp5Sub.Name = "pnlHelp5Sub"
        Me.pnlHelp5Sub.Size = New System.Drawing.Size(424, 368)
        Me.pnlHelp5Sub.TabIndex = 6
        '
        'rtbH5
        '
        Me.rtbH5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbH5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rtbH5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbH5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.rtbH5.Location = New System.Drawing.Point(16, 0)
        Me.rtbH5.Name = "rtbH5"
        Me.rtbH5.ReadOnly = True
        Me.rtbH5.RightMargin = 380
        Me.rtbH5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rtbH5.Size = New System.Drawing.Size(408, 368)
        Me.rtbH5.TabIndex = 0
        Me.rtbH5.TabStop = False
        Me.rtbH5.Text = "rtbH5"
        '
        'btnH5_04
        '
        Me.btnH5_04.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.btnH5_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnH5_04.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH5_04.ForeColor = System.Drawing.Color.White
        Me.btnH5_04.Location = New System.Drawing.Point(284, 25)
        Me.btnH5_04.Name = "btnH5_04"
        Me.btnH5_04.Size = New System.Drawing.Size(140, 23)
        Me.btnH5_04.TabIndex = 5
        Me.btnH5_04.Text = "Close Game"
        '
        'btnH5_03
        '
        Me.btnH5_03.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.btnH5_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnH5_03.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH5_03.ForeColor = System.Drawing.Color.White
        Me.btnH5_03.Location = New System.Drawing.Point(142, 25)
        Me.btnH5_03.Name = "btnH5_03"
        Me.btnH5_03.Size = New System.Drawing.Size(140, 23)
        Me.btnH5_03.TabIndex = 3
        Me.btnH5_03.Text = "Quit and Solve Game"
        '
        'btnH5_02
        '
        Me.btnH5_02.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.btnH5_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnH5_02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH5_02.ForeColor = System.Drawing.Color.White
        Me.btnH5_02.Location = New System.Drawing.Point(0, 25)
        Me.btnH5_02.Name = "btnH5_02"
        Me.btnH5_02.Size = New System.Drawing.Size(140, 23)
        Me.btnH5_02.TabIndex = 2
        Me.btnH5_02.Text = "Save and Close Game"
        '
        'btnH5_01
        '
        Me.btnH5_01.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.btnH5_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnH5_01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH5_01.ForeColor = System.Drawing.Color.White
        Me.btnH5_01.Location = New System.Drawing.Point(0, 0)
        Me.btnH5_01.Name = "btnH5_01"
        Me.btnH5_01.Size = New System.Drawing.Size(140, 23)
        Me.btnH5_01.TabIndex = 0
        Me.btnH5_01.Text = "Ways To Stop Game"
        '
        'pnlHelp4
        '
        Me.pnlHelp4.BackColor = System.Drawing.Color.Silver
        Me.pnlHelp4.Controls.Add(Me.btnH4_07)
        Me.pnlHelp4.Controls.Add(Me.pnlHelp4Sub)
        Me.pnlHelp4.Controls.Add(Me.btnH4_06)
        Me.pnlHelp4.Controls.Add(Me.btnH4_05)
        Me.pnlHelp4.Controls.Add(Me.btnH4_04)
        Me.pnlHelp4.Controls.Add(Me.btnH4_03)
        Me.pnlHelp4.Controls.Add(Me.btnH4_02)
        Me.pnlHelp4.Controls.Add(Me.btnH4_01)
        Me.pnlHelp4.Location = New System.Drawing.Point(0, 144)
        Me.pnlHelp4.Name = "pnlHelp4"
        Me.pnlHelp4.Size = New System.Drawing.Size(424, 88)
        Me.pnlHelp4.TabIndex = 10
        Me.pnlHelp4.Visible = False
        '
        'btnH4_07
        '
        Me.btnH4_07.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.btnH4_07.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnH4_07.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH4_07.ForeColor = System.Drawing.Color.White
        Me.btnH4_07.Location = New System.Drawing.Point(284, 50)
        Me.btnH4_07.Name = "btnH4_07"
        Me.btnH4_07.Size = New System.Drawing.Size(140, 23)
        Me.btnH4_07.TabIndex = 7
        Me.btnH4_07.Text = "Change Window Size"
        '
        'pnlHelp4Sub
        '
        Me.pnlHelp4Sub.AutoScroll = True
        Me.pnlHelp4Sub.AutoScrollMargin = New System.Drawing.Size(8, 8)
        Me.pnlHelp4Sub.BackColor = System.Drawing.Color.White
        Me.pnlHelp4Sub.Controls.Add(Me.rtbH4)
        Me.pnlHelp4Sub.DockPadding.Left = 16
        Me.pnlHelp4Sub.Location = New System.Drawing.Point(0, 81)
        Me.pnlHelp4Sub.Name = "pnlHelp4Sub"
        Me.pnlHelp4Sub.Size = New System.Drawing.Size(424, 343)
        Me.pnlHelp4Sub.TabIndex = 6
        '
        'rtbH4
        '
        Me.rtbH4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbH4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rtbH4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbH4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.rtbH4.Location = New System.Drawing.Point(16, 0)
        Me.rtbH4.Name = "rtbH4"
        Me.rtbH4.ReadOnly = True
        Me.rtbH4.RightMargin = 380
        Me.rtbH4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rtbH4.Size = New System.Drawing.Size(408, 343)
        Me.rtbH4.TabIndex = 0
        Me.rtbH4.TabStop = False
        Me.rtbH4.Text = "rtbH4"
        '
        'btnH4_06
        '
        Me.btnH4_06.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.btnH4_06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnH4_06.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH4_06.ForeColor = System.Drawing.Color.White
        Me.btnH4_06.Location = New System.Drawing.Point(142, 50)
        Me.btnH4_06.Name = "btnH4_06"
        Me.btnH4_06.Size = New System.Drawing.Size(140, 23)
        Me.btnH4_06.TabIndex = 5
        Me.btnH4_06.Text = "Preview And Play Mode"
        '
        'btnH4_05
        '
        Me.btnH4_05.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.btnH4_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnH4_05.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH4_05.ForeColor = System.Drawing.Color.White
        Me.btnH4_05.Location = New System.Drawing.Point(0, 50)
        Me.btnH4_05.Name = "btnH4_05"
        Me.btnH4_05.Size = New System.Drawing.Size(140, 23)
        Me.btnH4_05.TabIndex = 4
        Me.btnH4_05.Text = "Game Status"
        '
        'btnH4_04
        '
        Me.btnH4_04.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.btnH4_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnH4_04.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH4_04.ForeColor = System.Drawing.Color.White
        Me.btnH4_04.Location = New System.Drawing.Point(284, 25)
        Me.btnH4_04.Name = "btnH4_04"
        Me.btnH4_04.Size = New System.Drawing.Size(140, 23)
        Me.btnH4_04.TabIndex = 3
        Me.btnH4_04.Text = "Undo And Redo"
        '
        'btnH4_03
        '
        Me.btnH4_03.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.btnH4_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnH4_03.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH4_03.ForeColor = System.Drawing.Color.White
        Me.btnH4_03.Location = New System.Drawing.Point(142, 25)
        Me.btnH4_03.Name = "btnH4_03"
        Me.btnH4_03.Size = New System.Drawing.Size(140, 23)
        Me.btnH4_03.TabIndex = 2
        Me.btnH4_03.Text = "How To Move"
        '
        'btnH4_02
        '
        Me.btnH4_02.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.btnH4_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnH4_02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH4_02.ForeColor = System.Drawing.Color.White
        Me.btnH4_02.Location = New System.Drawing.Point(0, 25)
        Me.btnH4_02.Name = "btnH4_02"
        Me.btnH4_02.Size = New System.Drawing.Size(140, 23)
        Me.btnH4_02.TabIndex = 1
        Me.btnH4_02.Text = "Gameboard And Pieces"
        '
        'btnH4_01
        '
        Me.btnH4_01.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.btnH4_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnH4_01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH4_01.ForeColor = System.Drawing.Color.White
        Me.btnH4_01.Location = New System.Drawing.Point(0, 0)
        Me.btnH4_01.Name = "btnH4_01"
        Me.btnH4_01.Size = New System.Drawing.Size(140, 23)
        Me.btnH4_01.TabIndex = 0
        Me.btnH4_01.Text = "What's My Goal"
        '
        'pnlHelp3
        '
        Me.pnlHelp3.BackColor = System.Drawing.Color.White
        Me.pnlHelp3.Controls.Add(Me.rtbH3)
        Me.pnlHelp3.DockPadding.Left = 16
        Me.pnlHelp3.Location = New System.Drawing.Point(0, 112)
        Me.pnlHelp3.Name = "pnlHelp3"
        Me.pnlHelp3.Size = New System.Drawing.Size(424, 24)
        Me.pnlHelp3.TabIndex = 9
        Me.pnlHelp3.Visible = False
        '
        'rtbH3
        '
        Me.rtbH3.BackColor = System.Drawing.Color.White
        Me.rtbH3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbH3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rtbH3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbH3.ForeColor = System.Drawing.Color.Black
        Me.rtbH3.Location = New System.Drawing.Point(16, 0)
        Me.rtbH3.Name = "rtbH3"
        Me.rtbH3.ReadOnly = True
        Me.rtbH3.RightMargin = 380
        Me.rtbH3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rtbH3.Size = New System.Drawing.Size(408, 24)
        Me.rtbH3.TabIndex = 0
        Me.rtbH3.TabStop = False
        Me.rtbH3.Text = "rtbH3"
        '
        'frmHelp
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.pnlHelp)
        Me.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHelp"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Options"
        Me.pnlHelp.ResumeLayout(False)
        Me.pnlButtons.ResumeLayout(False)
        Me.pnlBorder.ResumeLayout(False)
        Me.pnlDisplay.ResumeLayout(False)
        Me.pnlHelp8.ResumeLayout(False)
        Me.pnlAboutBorder.ResumeLayout(False)
        Me.pnlAbout.ResumeLayout(False)
        Me.pnlHelp2.ResumeLayout(False)
        Me.pnlHelp2Sub.ResumeLayout(False)
        Me.pnlHelp1.ResumeLayout(False)
        Me.pnlHelp7.ResumeLayout(False)
        Me.pnlHelp6.ResumeLayout(False)
        Me.pnlHelp6Sub.ResumeLayout(False)
        Me.pnlHelp5.ResumeLayout(False)
        Me.pnlHelp5Sub.ResumeLayout(False)
        Me.pnlHelp4.ResumeLayout(False)
        Me.pnlHelp4Sub.ResumeLayout(False)
        Me.pnlHelp3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
