Partial Class frmSaveGame
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents pnlSaveGame As System.Windows.Forms.Panel
    Friend WithEvents tbxFilename As System.Windows.Forms.TextBox
    Friend WithEvents ListBoxGame As System.Windows.Forms.ListBox
    Friend WithEvents lblText As System.Windows.Forms.Label
    Friend WithEvents pnlMessage As System.Windows.Forms.Panel
    Friend WithEvents lblMsg As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.pnlSaveGame = New System.Windows.Forms.Panel
        Me.pnlMessage = New System.Windows.Forms.Panel
        Me.ListBoxGame = New System.Windows.Forms.ListBox
        Me.lblMsg = New System.Windows.Forms.Label
        Me.tbxFilename = New System.Windows.Forms.TextBox
        Me.lblText = New System.Windows.Forms.Label
        Me.pnlSaveGame.SuspendLayout()
        Me.pnlMessage.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.White
        Me.btnCancel.Location = New System.Drawing.Point(256, 256)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.Teal
        Me.btnSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.Location = New System.Drawing.Point(160, 256)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "Save"
        '
        'pnlSaveGame
        '
        Me.pnlSaveGame.BackColor = System.Drawing.SystemColors.Control
        Me.pnlSaveGame.Controls.Add(Me.pnlMessage)
        Me.pnlSaveGame.Controls.Add(Me.lblText)
        Me.pnlSaveGame.Controls.Add(Me.btnCancel)
        Me.pnlSaveGame.Controls.Add(Me.btnSave)
        Me.pnlSaveGame.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlSaveGame.Location = New System.Drawing.Point(5, 5)
        Me.pnlSaveGame.Name = "pnlSaveGame"
        Me.pnlSaveGame.Size = New System.Drawing.Size(490, 290)
        Me.pnlSaveGame.TabIndex = 0
        '
        'pnlMessage
        '
        Me.pnlMessage.BackColor = System.Drawing.Color.Silver
        Me.pnlMessage.Controls.Add(Me.ListBoxGame)
        Me.pnlMessage.Controls.Add(Me.lblMsg)
        Me.pnlMessage.Controls.Add(Me.tbxFilename)
        Me.pnlMessage.Location = New System.Drawing.Point(16, 32)
        Me.pnlMessage.Name = "pnlMessage"
        Me.pnlMessage.Size = New System.Drawing.Size(456, 208)
        Me.pnlMessage.TabIndex = 5
        '
        'ListBoxGame
        '
        Me.ListBoxGame.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxGame.ItemHeight = 15
        Me.ListBoxGame.Location = New System.Drawing.Point(16, 16)
        Me.ListBoxGame.Name = "ListBoxGame"
        Me.ListBoxGame.Size = New System.Drawing.Size(424, 139)
        Me.ListBoxGame.Sorted = True
        Me.ListBoxGame.TabIndex = 0
        '
        'lblMsg
        '
        Me.lblMsg.BackColor = System.Drawing.Color.Transparent
        Me.lblMsg.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.Location = New System.Drawing.Point(21, 167)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(99, 23)
        Me.lblMsg.TabIndex = 4
        Me.lblMsg.Text = "Save Game As"
        Me.lblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbxFilename
        '
        Me.tbxFilename.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxFilename.Location = New System.Drawing.Point(120, 168)
        Me.tbxFilename.MaxLength = 60
        Me.tbxFilename.Name = "tbxFilename"
        Me.tbxFilename.Size = New System.Drawing.Size(320, 23)
        Me.tbxFilename.TabIndex = 6
        Me.tbxFilename.Text = "Filename"
        '
        'lblText
        '
        Me.lblText.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblText.Location = New System.Drawing.Point(21, 5)
        Me.lblText.Name = "lblText"
        Me.lblText.Size = New System.Drawing.Size(448, 23)
        Me.lblText.TabIndex = 3
        Me.lblText.Text = "Save And Close Existing Game"
        Me.lblText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmSaveGame
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(500, 300)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlSaveGame)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmSaveGame"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Save Game"
        Me.pnlSaveGame.ResumeLayout(False)
        Me.pnlMessage.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
