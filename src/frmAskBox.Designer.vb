<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAskBox
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnNo As System.Windows.Forms.Button
    Friend WithEvents btnYes As System.Windows.Forms.Button
    Friend WithEvents pnlAskBox As System.Windows.Forms.Panel
    Friend WithEvents lblText As System.Windows.Forms.Label
    Friend WithEvents lblMsg As System.Windows.Forms.Label
    Friend WithEvents pnlMessage As System.Windows.Forms.Panel

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnNo = New System.Windows.Forms.Button
        Me.btnYes = New System.Windows.Forms.Button
        Me.pnlAskBox = New System.Windows.Forms.Panel
        Me.pnlMessage = New System.Windows.Forms.Panel
        Me.lblMsg = New System.Windows.Forms.Label
        Me.lblText = New System.Windows.Forms.Label
        Me.pnlAskBox.SuspendLayout()
        Me.pnlMessage.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnNo
        '
        Me.btnNo.BackColor = System.Drawing.Color.FromArgb(192, 64, 0)
        Me.btnNo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNo.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnNo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNo.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNo.ForeColor = System.Drawing.Color.White
        Me.btnNo.Location = New System.Drawing.Point(136, 128)
        Me.btnNo.Name = "btnNo"
        Me.btnNo.TabIndex = 2
        Me.btnNo.Text = "No"
        '
        'btnYes
        '
        Me.btnYes.BackColor = System.Drawing.Color.Teal
        Me.btnYes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnYes.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.btnYes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnYes.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnYes.ForeColor = System.Drawing.Color.White
        Me.btnYes.Location = New System.Drawing.Point(40, 128)
        Me.btnYes.Name = "btnYes"
        Me.btnYes.TabIndex = 1
        Me.btnYes.Text = "Yes"
        '
        'pnlAskBox
        '
        Me.pnlAskBox.BackColor = System.Drawing.SystemColors.Control
        Me.pnlAskBox.Controls.Add(Me.pnlMessage)
        Me.pnlAskBox.Controls.Add(Me.lblText)
        Me.pnlAskBox.Controls.Add(Me.btnNo)
        Me.pnlAskBox.Controls.Add(Me.btnYes)
        Me.pnlAskBox.Location = New System.Drawing.Point(5, 5)
        Me.pnlAskBox.Name = "pnlAskBox"
        Me.pnlAskBox.Size = New System.Drawing.Size(250, 170)
        Me.pnlAskBox.TabIndex = 0
        '
        'pnlMessage
        '
        Me.pnlMessage.BackColor = System.Drawing.Color.Silver
        Me.pnlMessage.Controls.Add(Me.lblMsg)
        Me.pnlMessage.Location = New System.Drawing.Point(30, 40)
        Me.pnlMessage.Name = "pnlMessage"
        Me.pnlMessage.Size = New System.Drawing.Size(190, 72)
        Me.pnlMessage.TabIndex = 5
        '
        'lblMsg
        '
        Me.lblMsg.BackColor = System.Drawing.Color.Transparent
        Me.lblMsg.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.Location = New System.Drawing.Point(15, 6)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(160, 60)
        Me.lblMsg.TabIndex = 4
        Me.lblMsg.Text = "Cancel existing game and select a new shape?"
        Me.lblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblText
        '
        Me.lblText.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblText.Location = New System.Drawing.Point(9, 9)
        Me.lblText.Name = "lblText"
        Me.lblText.Size = New System.Drawing.Size(232, 23)
        Me.lblText.TabIndex = 3
        Me.lblText.Text = "Text"
        Me.lblText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmAskBox
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(260, 180)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlAskBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmAskBox"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Select New Game"
        Me.pnlAskBox.ResumeLayout(False)
        Me.pnlMessage.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
