<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectPuzzle
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents btnSquare As System.Windows.Forms.Button
  Friend WithEvents pnlSelectGame As System.Windows.Forms.Panel
  Friend WithEvents pnlButtons As System.Windows.Forms.Panel
  Friend WithEvents lblSubTitle As System.Windows.Forms.Label
  Friend WithEvents lblFooter As System.Windows.Forms.Label
  Friend WithEvents lblHeader As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectPuzzle))
        Me.btnExit = New System.Windows.Forms.Button
        Me.pnlSelectGame = New System.Windows.Forms.Panel
        Me.lblHeader = New System.Windows.Forms.Label
        Me.lblFooter = New System.Windows.Forms.Label
        Me.pnlButtons = New System.Windows.Forms.Panel
        Me.btnSquare = New System.Windows.Forms.Button
        Me.lblTitle = New System.Windows.Forms.Label
        Me.lblSubTitle = New System.Windows.Forms.Label
        Me.pnlSelectGame.SuspendLayout()
        Me.pnlButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExit.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.White
        Me.btnExit.Location = New System.Drawing.Point(58, 168)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 5
        Me.btnExit.TabStop = False
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'pnlSelectGame
        '
        Me.pnlSelectGame.BackColor = System.Drawing.SystemColors.Control
        Me.pnlSelectGame.Controls.Add(Me.lblHeader)
        Me.pnlSelectGame.Controls.Add(Me.lblFooter)
        Me.pnlSelectGame.Controls.Add(Me.pnlButtons)
        Me.pnlSelectGame.Controls.Add(Me.btnExit)
        Me.pnlSelectGame.Location = New System.Drawing.Point(5, 5)
        Me.pnlSelectGame.Name = "pnlSelectGame"
        Me.pnlSelectGame.Size = New System.Drawing.Size(190, 260)
        Me.pnlSelectGame.TabIndex = 0
        '
        'lblHeader
        '
        Me.lblHeader.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.Color.Teal
        Me.lblHeader.Location = New System.Drawing.Point(15, 8)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(160, 24)
        Me.lblHeader.TabIndex = 6
        Me.lblHeader.Text = "Header"
        Me.lblHeader.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFooter
        '
        Me.lblFooter.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFooter.ForeColor = System.Drawing.Color.Teal
        Me.lblFooter.Location = New System.Drawing.Point(15, 200)
        Me.lblFooter.Name = "lblFooter"
        Me.lblFooter.Size = New System.Drawing.Size(160, 54)
        Me.lblFooter.TabIndex = 7
        Me.lblFooter.Text = "Footer"
        Me.lblFooter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlButtons
        '
        Me.pnlButtons.BackColor = System.Drawing.Color.Silver
        Me.pnlButtons.Controls.Add(Me.btnSquare)
        Me.pnlButtons.Controls.Add(Me.lblTitle)
        Me.pnlButtons.Controls.Add(Me.lblSubTitle)
        Me.pnlButtons.Location = New System.Drawing.Point(16, 32)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(160, 120)
        Me.pnlButtons.TabIndex = 1
        '
        'btnSquare
        '
        Me.btnSquare.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSquare.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSquare.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSquare.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSquare.ForeColor = System.Drawing.Color.White
        Me.btnSquare.Location = New System.Drawing.Point(10, 76)
        Me.btnSquare.Name = "btnSquare"
        Me.btnSquare.Size = New System.Drawing.Size(140, 23)
        Me.btnSquare.TabIndex = 4
        Me.btnSquare.TabStop = False
        Me.btnSquare.Text = "Syreza Square"
        Me.btnSquare.UseVisualStyleBackColor = False
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.Black
        Me.lblTitle.Location = New System.Drawing.Point(24, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(112, 40)
        Me.lblTitle.TabIndex = 2
        Me.lblTitle.Text = strProductName
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSubTitle
        '
        Me.lblSubTitle.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubTitle.ForeColor = System.Drawing.Color.Black
        Me.lblSubTitle.Location = New System.Drawing.Point(5, 52)
        Me.lblSubTitle.Name = "lblSubTitle"
        Me.lblSubTitle.Size = New System.Drawing.Size(150, 16)
        Me.lblSubTitle.TabIndex = 3
        Me.lblSubTitle.Text = "Sub Title"
        Me.lblSubTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmSelectPuzzle
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(200, 270)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlSelectGame)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSelectPuzzle"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Syreza Puzzle"
        Me.pnlSelectGame.ResumeLayout(False)
        Me.pnlButtons.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
