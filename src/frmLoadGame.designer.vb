<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLoadGame
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents lblText As System.Windows.Forms.Label
    Friend WithEvents lblMsg As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents tbxFilename As System.Windows.Forms.TextBox
    Friend WithEvents btnLoad As System.Windows.Forms.Button
    Friend WithEvents btnDeleteAll As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents pnlLoadGame As System.Windows.Forms.Panel
    Friend WithEvents pnlListBox As System.Windows.Forms.Panel
    Friend WithEvents ListBoxGame As System.Windows.Forms.ListBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnLoad = New System.Windows.Forms.Button
        Me.pnlLoadGame = New System.Windows.Forms.Panel
        Me.btnDeleteAll = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.pnlListBox = New System.Windows.Forms.Panel
        Me.ListBoxGame = New System.Windows.Forms.ListBox
        Me.lblMsg = New System.Windows.Forms.Label
        Me.tbxFilename = New System.Windows.Forms.TextBox
        Me.lblText = New System.Windows.Forms.Label
        Me.pnlLoadGame.SuspendLayout()
        Me.pnlListBox.SuspendLayout()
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
        Me.btnCancel.Location = New System.Drawing.Point(392, 256)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        '
        'btnLoad
        '
        Me.btnLoad.BackColor = System.Drawing.Color.Teal
        Me.btnLoad.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoad.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad.ForeColor = System.Drawing.Color.White
        Me.btnLoad.Location = New System.Drawing.Point(296, 256)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.TabIndex = 1
        Me.btnLoad.Text = "Load"
        '
        'pnlLoadGame
        '
        Me.pnlLoadGame.BackColor = System.Drawing.SystemColors.Control
        Me.pnlLoadGame.Controls.Add(Me.btnLoad)
        Me.pnlLoadGame.Controls.Add(Me.btnDelete)
        Me.pnlLoadGame.Controls.Add(Me.btnDeleteAll)
        Me.pnlLoadGame.Controls.Add(Me.btnCancel)
        Me.pnlLoadGame.Controls.Add(Me.pnlListBox)
        Me.pnlLoadGame.Controls.Add(Me.lblText)
        Me.pnlLoadGame.Location = New System.Drawing.Point(5, 5)
        Me.pnlLoadGame.Name = "pnlLoadGame"
        Me.pnlLoadGame.Size = New System.Drawing.Size(490, 290)
        Me.pnlLoadGame.TabIndex = 0
        '
        'btnDeleteAll
        '
        Me.btnDeleteAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnDeleteAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDeleteAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeleteAll.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteAll.ForeColor = System.Drawing.Color.White
        Me.btnDeleteAll.Location = New System.Drawing.Point(24, 256)
        Me.btnDeleteAll.Name = "btnDeleteAll"
        Me.btnDeleteAll.TabIndex = 3
        Me.btnDeleteAll.Text = "Delete All"
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.White
        Me.btnDelete.Location = New System.Drawing.Point(120, 256)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.TabIndex = 2
        Me.btnDelete.Text = "Delete"
        '
        'pnlListBox
        '
        Me.pnlListBox.BackColor = System.Drawing.Color.Silver
        Me.pnlListBox.Controls.Add(Me.ListBoxGame)
        Me.pnlListBox.Controls.Add(Me.lblMsg)
        Me.pnlListBox.Controls.Add(Me.tbxFilename)
        Me.pnlListBox.Location = New System.Drawing.Point(16, 32)
        Me.pnlListBox.Name = "pnlListBox"
        Me.pnlListBox.Size = New System.Drawing.Size(456, 208)
        Me.pnlListBox.TabIndex = 0
        '
        'ListBoxGame
        '
        Me.ListBoxGame.Location = New System.Drawing.Point(16, 16)
        Me.ListBoxGame.Name = "ListBoxGame"
        Me.ListBoxGame.Size = New System.Drawing.Size(424, 134)
        Me.ListBoxGame.TabIndex = 0
        '
        'lblMsg
        '
        Me.lblMsg.BackColor = System.Drawing.Color.Transparent
        Me.lblMsg.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.Location = New System.Drawing.Point(16, 168)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(104, 23)
        Me.lblMsg.TabIndex = 4
        Me.lblMsg.Text = "Selected Game"
        Me.lblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbxFilename
        '
        Me.tbxFilename.Enabled = False
        Me.tbxFilename.Location = New System.Drawing.Point(120, 168)
        Me.tbxFilename.Name = "tbxFilename"
        Me.tbxFilename.Size = New System.Drawing.Size(320, 20)
        Me.tbxFilename.TabIndex = 5
        Me.tbxFilename.TabStop = False
        Me.tbxFilename.Text = "Filename"
        '
        'lblText
        '
        Me.lblText.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblText.Location = New System.Drawing.Point(21, 5)
        Me.lblText.Name = "lblText"
        Me.lblText.Size = New System.Drawing.Size(448, 23)
        Me.lblText.TabIndex = 0
        Me.lblText.Text = "Load Game"
        Me.lblText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmLoadGame
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(500, 300)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlLoadGame)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmLoadGame"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Save Game"
        Me.pnlLoadGame.ResumeLayout(False)
        Me.pnlListBox.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
