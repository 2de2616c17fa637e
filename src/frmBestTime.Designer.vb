<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBestTime
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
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
    Friend WithEvents pnlBestTime As System.Windows.Forms.Panel
    Friend WithEvents pnlBestTimeBorder As System.Windows.Forms.Panel
    Friend WithEvents pnlBestTimeFrame As System.Windows.Forms.Panel
    Friend WithEvents pnlBestTimeData As System.Windows.Forms.Panel
    Friend WithEvents lblBestTime As System.Windows.Forms.Label
    Friend WithEvents pnlStandardTabs As System.Windows.Forms.Panel
    Friend WithEvents pnlStandardTab1 As System.Windows.Forms.Panel
    Friend WithEvents lblStandardTab1 As System.Windows.Forms.Label
    Friend WithEvents lblStandardTab2 As System.Windows.Forms.Label
    Friend WithEvents pnlStandardTab3 As System.Windows.Forms.Panel
    Friend WithEvents lblStandardTab3 As System.Windows.Forms.Label
    Friend WithEvents pnlSimpleTabs As System.Windows.Forms.Panel
    Friend WithEvents pnlSimpleTab3 As System.Windows.Forms.Panel
    Friend WithEvents lblSimpleTab3 As System.Windows.Forms.Label
    Friend WithEvents pnlSimpleTab2 As System.Windows.Forms.Panel
    Friend WithEvents lblSimpleTab2 As System.Windows.Forms.Label
    Friend WithEvents lblSimpleTab1 As System.Windows.Forms.Label
    Friend WithEvents pnlExtremeTabs As System.Windows.Forms.Panel
    Friend WithEvents lblExtremeTab2 As System.Windows.Forms.Label
    Friend WithEvents lblExtremeTab1 As System.Windows.Forms.Label
    Friend WithEvents lblExtremeTab3 As System.Windows.Forms.Label
    Friend WithEvents pnlExtremeTab2 As System.Windows.Forms.Panel
    Friend WithEvents pnlExtremeTab1 As System.Windows.Forms.Panel
    Friend WithEvents lblRank As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblMoves As System.Windows.Forms.Label
    Friend WithEvents lblR1 As System.Windows.Forms.Label
    Friend WithEvents lblN1 As System.Windows.Forms.Label
    Friend WithEvents lblM1 As System.Windows.Forms.Label
    Friend WithEvents lblR2 As System.Windows.Forms.Label
    Friend WithEvents lblN2 As System.Windows.Forms.Label
    Friend WithEvents lblT2 As System.Windows.Forms.Label
    Friend WithEvents lblM2 As System.Windows.Forms.Label
    Friend WithEvents lblR4 As System.Windows.Forms.Label
    Friend WithEvents lblR3 As System.Windows.Forms.Label
    Friend WithEvents lblN4 As System.Windows.Forms.Label
    Friend WithEvents lblN3 As System.Windows.Forms.Label
    Friend WithEvents lblR8 As System.Windows.Forms.Label
    Friend WithEvents lblR7 As System.Windows.Forms.Label
    Friend WithEvents lblR6 As System.Windows.Forms.Label
    Friend WithEvents lblR5 As System.Windows.Forms.Label
    Friend WithEvents lblN7 As System.Windows.Forms.Label
    Friend WithEvents lblN6 As System.Windows.Forms.Label
    Friend WithEvents lblN5 As System.Windows.Forms.Label
    Friend WithEvents lblR10 As System.Windows.Forms.Label
    Friend WithEvents lblR9 As System.Windows.Forms.Label
    Friend WithEvents pnlMoves As System.Windows.Forms.Panel
    Friend WithEvents pnlTime As System.Windows.Forms.Panel
    Friend WithEvents pnlName As System.Windows.Forms.Panel
    Friend WithEvents lblN10 As System.Windows.Forms.Label
    Friend WithEvents lblN9 As System.Windows.Forms.Label
    Friend WithEvents lblN8 As System.Windows.Forms.Label
    Friend WithEvents pnlRank As System.Windows.Forms.Panel
    Friend WithEvents lblT6 As System.Windows.Forms.Label
    Friend WithEvents lblT5 As System.Windows.Forms.Label
    Friend WithEvents lblT4 As System.Windows.Forms.Label
    Friend WithEvents lblT3 As System.Windows.Forms.Label
    Friend WithEvents lblT10 As System.Windows.Forms.Label
    Friend WithEvents lblT9 As System.Windows.Forms.Label
    Friend WithEvents lblT8 As System.Windows.Forms.Label
    Friend WithEvents lblT7 As System.Windows.Forms.Label
    Friend WithEvents lblM10 As System.Windows.Forms.Label
    Friend WithEvents lblM9 As System.Windows.Forms.Label
    Friend WithEvents lblM8 As System.Windows.Forms.Label
    Friend WithEvents lblM7 As System.Windows.Forms.Label
    Friend WithEvents lblM6 As System.Windows.Forms.Label
    Friend WithEvents lblM5 As System.Windows.Forms.Label
    Friend WithEvents lblM4 As System.Windows.Forms.Label
    Friend WithEvents lblM3 As System.Windows.Forms.Label
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents lblImage As System.Windows.Forms.Label
    Friend WithEvents lblI10 As System.Windows.Forms.Label
    Friend WithEvents lblI9 As System.Windows.Forms.Label
    Friend WithEvents lblI8 As System.Windows.Forms.Label
    Friend WithEvents lblI7 As System.Windows.Forms.Label
    Friend WithEvents lblI6 As System.Windows.Forms.Label
    Friend WithEvents lblI5 As System.Windows.Forms.Label
    Friend WithEvents lblI4 As System.Windows.Forms.Label
    Friend WithEvents lblI3 As System.Windows.Forms.Label
    Friend WithEvents lblI2 As System.Windows.Forms.Label
    Friend WithEvents lblI1 As System.Windows.Forms.Label
    Friend WithEvents lblT1 As System.Windows.Forms.Label
    Friend WithEvents pnlGeniusTabs As System.Windows.Forms.Panel
    Friend WithEvents pnlGeniusTab2 As System.Windows.Forms.Panel
    Friend WithEvents lblGeniusTab2 As System.Windows.Forms.Label
    Friend WithEvents pnlGeniusTab1 As System.Windows.Forms.Panel
    Friend WithEvents lblGeniusTab1 As System.Windows.Forms.Label
    Friend WithEvents lblGeniusTab4 As System.Windows.Forms.Label
    Friend WithEvents pnlImage As System.Windows.Forms.Panel
    Friend WithEvents pnlGeniusTab3 As System.Windows.Forms.Panel
    Friend WithEvents lblGeniusTab3 As System.Windows.Forms.Label
    Friend WithEvents pnlExtremeTab4 As System.Windows.Forms.Panel
    Friend WithEvents lblExtremeTab4 As System.Windows.Forms.Label
    Friend WithEvents pnlStandardTab4 As System.Windows.Forms.Panel
    Friend WithEvents lblStandardTab4 As System.Windows.Forms.Label
    Friend WithEvents pnlSimpleTab4 As System.Windows.Forms.Panel
    Friend WithEvents lblSimpleTab4 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnClose = New System.Windows.Forms.Button
        Me.pnlBestTime = New System.Windows.Forms.Panel
        Me.pnlGeniusTabs = New System.Windows.Forms.Panel
        Me.pnlGeniusTab3 = New System.Windows.Forms.Panel
        Me.lblGeniusTab3 = New System.Windows.Forms.Label
        Me.pnlGeniusTab2 = New System.Windows.Forms.Panel
        Me.lblGeniusTab2 = New System.Windows.Forms.Label
        Me.pnlGeniusTab1 = New System.Windows.Forms.Panel
        Me.lblGeniusTab1 = New System.Windows.Forms.Label
        Me.lblGeniusTab4 = New System.Windows.Forms.Label
        Me.pnlSimpleTabs = New System.Windows.Forms.Panel
        Me.pnlSimpleTab4 = New System.Windows.Forms.Panel
        Me.lblSimpleTab4 = New System.Windows.Forms.Label
        Me.pnlSimpleTab3 = New System.Windows.Forms.Panel
        Me.lblSimpleTab3 = New System.Windows.Forms.Label
        Me.pnlSimpleTab2 = New System.Windows.Forms.Panel
        Me.lblSimpleTab2 = New System.Windows.Forms.Label
        Me.lblSimpleTab1 = New System.Windows.Forms.Label
        Me.pnlStandardTabs = New System.Windows.Forms.Panel
        Me.pnlStandardTab4 = New System.Windows.Forms.Panel
        Me.lblStandardTab4 = New System.Windows.Forms.Label
        Me.pnlStandardTab3 = New System.Windows.Forms.Panel
        Me.lblStandardTab3 = New System.Windows.Forms.Label
        Me.pnlStandardTab1 = New System.Windows.Forms.Panel
        Me.lblStandardTab1 = New System.Windows.Forms.Label
        Me.lblStandardTab2 = New System.Windows.Forms.Label
        Me.pnlBestTimeBorder = New System.Windows.Forms.Panel
        Me.pnlBestTimeFrame = New System.Windows.Forms.Panel
        Me.pnlBestTimeData = New System.Windows.Forms.Panel
        Me.pnlImage = New System.Windows.Forms.Panel
        Me.lblI10 = New System.Windows.Forms.Label
        Me.lblI9 = New System.Windows.Forms.Label
        Me.lblI8 = New System.Windows.Forms.Label
        Me.lblI7 = New System.Windows.Forms.Label
        Me.lblI6 = New System.Windows.Forms.Label
        Me.lblI5 = New System.Windows.Forms.Label
        Me.lblI4 = New System.Windows.Forms.Label
        Me.lblI3 = New System.Windows.Forms.Label
        Me.lblI2 = New System.Windows.Forms.Label
        Me.lblI1 = New System.Windows.Forms.Label
        Me.lblImage = New System.Windows.Forms.Label
        Me.pnlMoves = New System.Windows.Forms.Panel
        Me.lblM10 = New System.Windows.Forms.Label
        Me.lblM9 = New System.Windows.Forms.Label
        Me.lblM8 = New System.Windows.Forms.Label
        Me.lblM7 = New System.Windows.Forms.Label
        Me.lblM6 = New System.Windows.Forms.Label
        Me.lblM5 = New System.Windows.Forms.Label
        Me.lblM4 = New System.Windows.Forms.Label
        Me.lblM3 = New System.Windows.Forms.Label
        Me.lblM2 = New System.Windows.Forms.Label
        Me.lblM1 = New System.Windows.Forms.Label
        Me.lblMoves = New System.Windows.Forms.Label
        Me.pnlTime = New System.Windows.Forms.Panel
        Me.lblT10 = New System.Windows.Forms.Label
        Me.lblT9 = New System.Windows.Forms.Label
        Me.lblT8 = New System.Windows.Forms.Label
        Me.lblT7 = New System.Windows.Forms.Label
        Me.lblT6 = New System.Windows.Forms.Label
        Me.lblT5 = New System.Windows.Forms.Label
        Me.lblT4 = New System.Windows.Forms.Label
        Me.lblT3 = New System.Windows.Forms.Label
        Me.lblT2 = New System.Windows.Forms.Label
        Me.lblT1 = New System.Windows.Forms.Label
        Me.lblTime = New System.Windows.Forms.Label
        Me.pnlName = New System.Windows.Forms.Panel
        Me.lblN10 = New System.Windows.Forms.Label
        Me.lblN9 = New System.Windows.Forms.Label
        Me.lblN8 = New System.Windows.Forms.Label
        Me.lblN7 = New System.Windows.Forms.Label
        Me.lblN6 = New System.Windows.Forms.Label
        Me.lblN5 = New System.Windows.Forms.Label
        Me.lblN4 = New System.Windows.Forms.Label
        Me.lblN3 = New System.Windows.Forms.Label
        Me.lblN2 = New System.Windows.Forms.Label
        Me.lblN1 = New System.Windows.Forms.Label
        Me.lblName = New System.Windows.Forms.Label
        Me.pnlRank = New System.Windows.Forms.Panel
        Me.lblR10 = New System.Windows.Forms.Label
        Me.lblR9 = New System.Windows.Forms.Label
        Me.lblR8 = New System.Windows.Forms.Label
        Me.lblR7 = New System.Windows.Forms.Label
        Me.lblR6 = New System.Windows.Forms.Label
        Me.lblR5 = New System.Windows.Forms.Label
        Me.lblR4 = New System.Windows.Forms.Label
        Me.lblR3 = New System.Windows.Forms.Label
        Me.lblR2 = New System.Windows.Forms.Label
        Me.lblR1 = New System.Windows.Forms.Label
        Me.lblRank = New System.Windows.Forms.Label
        Me.pnlExtremeTabs = New System.Windows.Forms.Panel
        Me.pnlExtremeTab2 = New System.Windows.Forms.Panel
        Me.lblExtremeTab2 = New System.Windows.Forms.Label
        Me.pnlExtremeTab1 = New System.Windows.Forms.Panel
        Me.lblExtremeTab1 = New System.Windows.Forms.Label
        Me.lblExtremeTab3 = New System.Windows.Forms.Label
        Me.pnlExtremeTab4 = New System.Windows.Forms.Panel
        Me.lblExtremeTab4 = New System.Windows.Forms.Label
        Me.lblBestTime = New System.Windows.Forms.Label
        Me.pnlBestTime.SuspendLayout()
        Me.pnlGeniusTabs.SuspendLayout()
        Me.pnlGeniusTab3.SuspendLayout()
        Me.pnlGeniusTab2.SuspendLayout()
        Me.pnlGeniusTab1.SuspendLayout()
        Me.pnlSimpleTabs.SuspendLayout()
        Me.pnlSimpleTab4.SuspendLayout()
        Me.pnlSimpleTab3.SuspendLayout()
        Me.pnlSimpleTab2.SuspendLayout()
        Me.pnlStandardTabs.SuspendLayout()
        Me.pnlStandardTab4.SuspendLayout()
        Me.pnlStandardTab3.SuspendLayout()
        Me.pnlStandardTab1.SuspendLayout()
        Me.pnlBestTimeBorder.SuspendLayout()
        Me.pnlBestTimeFrame.SuspendLayout()
        Me.pnlBestTimeData.SuspendLayout()
        Me.pnlImage.SuspendLayout()
        Me.pnlMoves.SuspendLayout()
        Me.pnlTime.SuspendLayout()
        Me.pnlName.SuspendLayout()
        Me.pnlRank.SuspendLayout()
        Me.pnlExtremeTabs.SuspendLayout()
        Me.pnlExtremeTab2.SuspendLayout()
        Me.pnlExtremeTab1.SuspendLayout()
        Me.pnlExtremeTab4.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Location = New System.Drawing.Point(278, 427)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "Close"
        '
        'pnlBestTime
        '
        Me.pnlBestTime.BackColor = System.Drawing.SystemColors.Control
        Me.pnlBestTime.Controls.Add(Me.pnlSimpleTabs)
        Me.pnlBestTime.Controls.Add(Me.pnlStandardTabs)
        Me.pnlBestTime.Controls.Add(Me.pnlBestTimeBorder)
        Me.pnlBestTime.Controls.Add(Me.pnlExtremeTabs)
        Me.pnlBestTime.Controls.Add(Me.lblBestTime)
        Me.pnlBestTime.Controls.Add(Me.btnClose)
        Me.pnlBestTime.Controls.Add(Me.pnlGeniusTabs)
        Me.pnlBestTime.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlBestTime.Location = New System.Drawing.Point(5, 5)
        Me.pnlBestTime.Name = "pnlBestTime"
        Me.pnlBestTime.Size = New System.Drawing.Size(630, 470)
        Me.pnlBestTime.TabIndex = 0
        '
        'pnlGeniusTabs
        '
        Me.pnlGeniusTabs.BackColor = System.Drawing.Color.White
        Me.pnlGeniusTabs.Controls.Add(Me.pnlGeniusTab3)
        Me.pnlGeniusTabs.Controls.Add(Me.pnlGeniusTab2)
        Me.pnlGeniusTabs.Controls.Add(Me.pnlGeniusTab1)
        Me.pnlGeniusTabs.Controls.Add(Me.lblGeniusTab4)
        Me.pnlGeniusTabs.DockPadding.Bottom = 2
        Me.pnlGeniusTabs.DockPadding.Left = 2
        Me.pnlGeniusTabs.DockPadding.Right = 2
        Me.pnlGeniusTabs.DockPadding.Top = 24
        Me.pnlGeniusTabs.Location = New System.Drawing.Point(15, 48)
        Me.pnlGeniusTabs.Name = "pnlGeniusTabs"
        Me.pnlGeniusTabs.Size = New System.Drawing.Size(600, 24)
        Me.pnlGeniusTabs.TabIndex = 72
        '
        'pnlGeniusTab3
        '
        Me.pnlGeniusTab3.BackColor = System.Drawing.SystemColors.Control
        Me.pnlGeniusTab3.Controls.Add(Me.lblGeniusTab3)
        Me.pnlGeniusTab3.DockPadding.Left = 2
        Me.pnlGeniusTab3.DockPadding.Right = 2
        Me.pnlGeniusTab3.DockPadding.Top = 2
        Me.pnlGeniusTab3.Location = New System.Drawing.Point(300, 0)
        Me.pnlGeniusTab3.Name = "pnlGeniusTab3"
        Me.pnlGeniusTab3.Size = New System.Drawing.Size(150, 22)
        Me.pnlGeniusTab3.TabIndex = 68
        '
        'lblGeniusTab3
        '
        Me.lblGeniusTab3.BackColor = System.Drawing.Color.Gray
        Me.lblGeniusTab3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblGeniusTab3.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGeniusTab3.ForeColor = System.Drawing.Color.LightGray
        Me.lblGeniusTab3.Location = New System.Drawing.Point(2, 2)
        Me.lblGeniusTab3.Name = "lblGeniusTab3"
        Me.lblGeniusTab3.Size = New System.Drawing.Size(146, 20)
        Me.lblGeniusTab3.TabIndex = 1
        Me.lblGeniusTab3.Text = "Extreme Square"
        Me.lblGeniusTab3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlGeniusTab2
        '
        Me.pnlGeniusTab2.BackColor = System.Drawing.SystemColors.Control
        Me.pnlGeniusTab2.Controls.Add(Me.lblGeniusTab2)
        Me.pnlGeniusTab2.DockPadding.Left = 2
        Me.pnlGeniusTab2.DockPadding.Right = 2
        Me.pnlGeniusTab2.DockPadding.Top = 2
        Me.pnlGeniusTab2.Location = New System.Drawing.Point(150, 0)
        Me.pnlGeniusTab2.Name = "pnlGeniusTab2"
        Me.pnlGeniusTab2.Size = New System.Drawing.Size(150, 22)
        Me.pnlGeniusTab2.TabIndex = 67
        '
        'lblGeniusTab2
        '
        Me.lblGeniusTab2.BackColor = System.Drawing.Color.Gray
        Me.lblGeniusTab2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblGeniusTab2.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGeniusTab2.ForeColor = System.Drawing.Color.LightGray
        Me.lblGeniusTab2.Location = New System.Drawing.Point(2, 2)
        Me.lblGeniusTab2.Name = "lblGeniusTab2"
        Me.lblGeniusTab2.Size = New System.Drawing.Size(146, 20)
        Me.lblGeniusTab2.TabIndex = 1
        Me.lblGeniusTab2.Text = "Standard Square"
        Me.lblGeniusTab2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlGeniusTab1
        '
        Me.pnlGeniusTab1.BackColor = System.Drawing.SystemColors.Control
        Me.pnlGeniusTab1.Controls.Add(Me.lblGeniusTab1)
        Me.pnlGeniusTab1.DockPadding.Left = 2
        Me.pnlGeniusTab1.DockPadding.Right = 2
        Me.pnlGeniusTab1.DockPadding.Top = 2
        Me.pnlGeniusTab1.Location = New System.Drawing.Point(0, 0)
        Me.pnlGeniusTab1.Name = "pnlGeniusTab1"
        Me.pnlGeniusTab1.Size = New System.Drawing.Size(150, 22)
        Me.pnlGeniusTab1.TabIndex = 66
        '
        'lblGeniusTab1
        '
        Me.lblGeniusTab1.BackColor = System.Drawing.Color.Gray
        Me.lblGeniusTab1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblGeniusTab1.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGeniusTab1.ForeColor = System.Drawing.Color.LightGray
        Me.lblGeniusTab1.Location = New System.Drawing.Point(2, 2)
        Me.lblGeniusTab1.Name = "lblGeniusTab1"
        Me.lblGeniusTab1.Size = New System.Drawing.Size(146, 20)
        Me.lblGeniusTab1.TabIndex = 1
        Me.lblGeniusTab1.Text = "Simple Square"
        Me.lblGeniusTab1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGeniusTab4
        '
        Me.lblGeniusTab4.BackColor = System.Drawing.Color.Silver
        Me.lblGeniusTab4.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGeniusTab4.ForeColor = System.Drawing.Color.Black
        Me.lblGeniusTab4.Location = New System.Drawing.Point(452, 2)
        Me.lblGeniusTab4.Name = "lblGeniusTab4"
        Me.lblGeniusTab4.Size = New System.Drawing.Size(146, 22)
        Me.lblGeniusTab4.TabIndex = 0
        Me.lblGeniusTab4.Text = "Genius Square"
        Me.lblGeniusTab4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlSimpleTabs
        '
        Me.pnlSimpleTabs.BackColor = System.Drawing.Color.White
        Me.pnlSimpleTabs.Controls.Add(Me.pnlSimpleTab4)
        Me.pnlSimpleTabs.Controls.Add(Me.pnlSimpleTab3)
        Me.pnlSimpleTabs.Controls.Add(Me.pnlSimpleTab2)
        Me.pnlSimpleTabs.Controls.Add(Me.lblSimpleTab1)
        Me.pnlSimpleTabs.DockPadding.Bottom = 2
        Me.pnlSimpleTabs.DockPadding.Left = 2
        Me.pnlSimpleTabs.DockPadding.Right = 2
        Me.pnlSimpleTabs.DockPadding.Top = 24
        Me.pnlSimpleTabs.Location = New System.Drawing.Point(15, 48)
        Me.pnlSimpleTabs.Name = "pnlSimpleTabs"
        Me.pnlSimpleTabs.Size = New System.Drawing.Size(600, 24)
        Me.pnlSimpleTabs.TabIndex = 69
        '
        'pnlSimpleTab4
        '
        Me.pnlSimpleTab4.BackColor = System.Drawing.SystemColors.Control
        Me.pnlSimpleTab4.Controls.Add(Me.lblSimpleTab4)
        Me.pnlSimpleTab4.DockPadding.Left = 2
        Me.pnlSimpleTab4.DockPadding.Right = 2
        Me.pnlSimpleTab4.DockPadding.Top = 2
        Me.pnlSimpleTab4.Location = New System.Drawing.Point(450, 0)
        Me.pnlSimpleTab4.Name = "pnlSimpleTab4"
        Me.pnlSimpleTab4.Size = New System.Drawing.Size(150, 22)
        Me.pnlSimpleTab4.TabIndex = 68
        '
        'lblSimpleTab4
        '
        Me.lblSimpleTab4.BackColor = System.Drawing.Color.Gray
        Me.lblSimpleTab4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSimpleTab4.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSimpleTab4.ForeColor = System.Drawing.Color.LightGray
        Me.lblSimpleTab4.Location = New System.Drawing.Point(2, 2)
        Me.lblSimpleTab4.Name = "lblSimpleTab4"
        Me.lblSimpleTab4.Size = New System.Drawing.Size(146, 20)
        Me.lblSimpleTab4.TabIndex = 1
        Me.lblSimpleTab4.Text = "Genius Square"
        Me.lblSimpleTab4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlSimpleTab3
        '
        Me.pnlSimpleTab3.BackColor = System.Drawing.SystemColors.Control
        Me.pnlSimpleTab3.Controls.Add(Me.lblSimpleTab3)
        Me.pnlSimpleTab3.DockPadding.Left = 2
        Me.pnlSimpleTab3.DockPadding.Right = 2
        Me.pnlSimpleTab3.DockPadding.Top = 2
        Me.pnlSimpleTab3.Location = New System.Drawing.Point(300, 0)
        Me.pnlSimpleTab3.Name = "pnlSimpleTab3"
        Me.pnlSimpleTab3.Size = New System.Drawing.Size(150, 22)
        Me.pnlSimpleTab3.TabIndex = 67
        '
        'lblSimpleTab3
        '
        Me.lblSimpleTab3.BackColor = System.Drawing.Color.Gray
        Me.lblSimpleTab3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSimpleTab3.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSimpleTab3.ForeColor = System.Drawing.Color.LightGray
        Me.lblSimpleTab3.Location = New System.Drawing.Point(2, 2)
        Me.lblSimpleTab3.Name = "lblSimpleTab3"
        Me.lblSimpleTab3.Size = New System.Drawing.Size(146, 20)
        Me.lblSimpleTab3.TabIndex = 1
        Me.lblSimpleTab3.Text = "Extreme Square"
        Me.lblSimpleTab3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlSimpleTab2
        '
        Me.pnlSimpleTab2.BackColor = System.Drawing.SystemColors.Control
        Me.pnlSimpleTab2.Controls.Add(Me.lblSimpleTab2)
        Me.pnlSimpleTab2.DockPadding.Left = 2
        Me.pnlSimpleTab2.DockPadding.Right = 2
        Me.pnlSimpleTab2.DockPadding.Top = 2
        Me.pnlSimpleTab2.Location = New System.Drawing.Point(150, 0)
        Me.pnlSimpleTab2.Name = "pnlSimpleTab2"
        Me.pnlSimpleTab2.Size = New System.Drawing.Size(150, 22)
        Me.pnlSimpleTab2.TabIndex = 66
        '
        'lblSimpleTab2
        '
        Me.lblSimpleTab2.BackColor = System.Drawing.Color.Gray
        Me.lblSimpleTab2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSimpleTab2.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSimpleTab2.ForeColor = System.Drawing.Color.LightGray
        Me.lblSimpleTab2.Location = New System.Drawing.Point(2, 2)
        Me.lblSimpleTab2.Name = "lblSimpleTab2"
        Me.lblSimpleTab2.Size = New System.Drawing.Size(146, 20)
        Me.lblSimpleTab2.TabIndex = 1
        Me.lblSimpleTab2.Text = "Standard Square"
        Me.lblSimpleTab2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSimpleTab1
        '
        Me.lblSimpleTab1.BackColor = System.Drawing.Color.Silver
        Me.lblSimpleTab1.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSimpleTab1.ForeColor = System.Drawing.Color.Black
        Me.lblSimpleTab1.Location = New System.Drawing.Point(2, 2)
        Me.lblSimpleTab1.Name = "lblSimpleTab1"
        Me.lblSimpleTab1.Size = New System.Drawing.Size(146, 22)
        Me.lblSimpleTab1.TabIndex = 0
        Me.lblSimpleTab1.Text = "Simple Square"
        Me.lblSimpleTab1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlStandardTabs
        '
        Me.pnlStandardTabs.BackColor = System.Drawing.Color.White
        Me.pnlStandardTabs.Controls.Add(Me.pnlStandardTab4)
        Me.pnlStandardTabs.Controls.Add(Me.pnlStandardTab3)
        Me.pnlStandardTabs.Controls.Add(Me.pnlStandardTab1)
        Me.pnlStandardTabs.Controls.Add(Me.lblStandardTab2)
        Me.pnlStandardTabs.DockPadding.Bottom = 2
        Me.pnlStandardTabs.DockPadding.Left = 2
        Me.pnlStandardTabs.DockPadding.Right = 2
        Me.pnlStandardTabs.DockPadding.Top = 24
        Me.pnlStandardTabs.Location = New System.Drawing.Point(15, 48)
        Me.pnlStandardTabs.Name = "pnlStandardTabs"
        Me.pnlStandardTabs.Size = New System.Drawing.Size(600, 24)
        Me.pnlStandardTabs.TabIndex = 68
        '
        'pnlStandardTab4
        '
        Me.pnlStandardTab4.BackColor = System.Drawing.SystemColors.Control
        Me.pnlStandardTab4.Controls.Add(Me.lblStandardTab4)
        Me.pnlStandardTab4.DockPadding.Left = 2
        Me.pnlStandardTab4.DockPadding.Right = 2
        Me.pnlStandardTab4.DockPadding.Top = 2
        Me.pnlStandardTab4.Location = New System.Drawing.Point(450, 0)
        Me.pnlStandardTab4.Name = "pnlStandardTab4"
        Me.pnlStandardTab4.Size = New System.Drawing.Size(150, 22)
        Me.pnlStandardTab4.TabIndex = 68
        '
        'lblStandardTab4
        '
        Me.lblStandardTab4.BackColor = System.Drawing.Color.Gray
        Me.lblStandardTab4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblStandardTab4.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStandardTab4.ForeColor = System.Drawing.Color.LightGray
        Me.lblStandardTab4.Location = New System.Drawing.Point(2, 2)
        Me.lblStandardTab4.Name = "lblStandardTab4"
        Me.lblStandardTab4.Size = New System.Drawing.Size(146, 20)
        Me.lblStandardTab4.TabIndex = 1
        Me.lblStandardTab4.Text = "Genius Square"
        Me.lblStandardTab4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlStandardTab3
        '
        Me.pnlStandardTab3.BackColor = System.Drawing.SystemColors.Control
        Me.pnlStandardTab3.Controls.Add(Me.lblStandardTab3)
        Me.pnlStandardTab3.DockPadding.Left = 2
        Me.pnlStandardTab3.DockPadding.Right = 2
        Me.pnlStandardTab3.DockPadding.Top = 2
        Me.pnlStandardTab3.Location = New System.Drawing.Point(300, 0)
        Me.pnlStandardTab3.Name = "pnlStandardTab3"
        Me.pnlStandardTab3.Size = New System.Drawing.Size(150, 22)
        Me.pnlStandardTab3.TabIndex = 67
        '
        'lblStandardTab3
        '
        Me.lblStandardTab3.BackColor = System.Drawing.Color.Gray
        Me.lblStandardTab3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblStandardTab3.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStandardTab3.ForeColor = System.Drawing.Color.LightGray
        Me.lblStandardTab3.Location = New System.Drawing.Point(2, 2)
        Me.lblStandardTab3.Name = "lblStandardTab3"
        Me.lblStandardTab3.Size = New System.Drawing.Size(146, 20)
        Me.lblStandardTab3.TabIndex = 1
        Me.lblStandardTab3.Text = "Extreme Square"
        Me.lblStandardTab3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlStandardTab1
        '
        Me.pnlStandardTab1.BackColor = System.Drawing.SystemColors.Control
        Me.pnlStandardTab1.Controls.Add(Me.lblStandardTab1)
        Me.pnlStandardTab1.DockPadding.Left = 2
        Me.pnlStandardTab1.DockPadding.Right = 2
        Me.pnlStandardTab1.DockPadding.Top = 2
        Me.pnlStandardTab1.Location = New System.Drawing.Point(0, 0)
        Me.pnlStandardTab1.Name = "pnlStandardTab1"
        Me.pnlStandardTab1.Size = New System.Drawing.Size(150, 22)
        Me.pnlStandardTab1.TabIndex = 66
        '
        'lblStandardTab1
        '
        Me.lblStandardTab1.BackColor = System.Drawing.Color.Gray
        Me.lblStandardTab1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblStandardTab1.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStandardTab1.ForeColor = System.Drawing.Color.LightGray
        Me.lblStandardTab1.Location = New System.Drawing.Point(2, 2)
        Me.lblStandardTab1.Name = "lblStandardTab1"
        Me.lblStandardTab1.Size = New System.Drawing.Size(146, 20)
        Me.lblStandardTab1.TabIndex = 1
        Me.lblStandardTab1.Text = "Simple Square"
        Me.lblStandardTab1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStandardTab2
        '
        Me.lblStandardTab2.BackColor = System.Drawing.Color.Silver
        Me.lblStandardTab2.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStandardTab2.ForeColor = System.Drawing.Color.Black
        Me.lblStandardTab2.Location = New System.Drawing.Point(152, 2)
        Me.lblStandardTab2.Name = "lblStandardTab2"
        Me.lblStandardTab2.Size = New System.Drawing.Size(146, 22)
        Me.lblStandardTab2.TabIndex = 0
        Me.lblStandardTab2.Text = "Standard Square"
        Me.lblStandardTab2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlBestTimeBorder
        '
        Me.pnlBestTimeBorder.BackColor = System.Drawing.Color.White
        Me.pnlBestTimeBorder.Controls.Add(Me.pnlBestTimeFrame)
        Me.pnlBestTimeBorder.DockPadding.Bottom = 2
        Me.pnlBestTimeBorder.DockPadding.Left = 2
        Me.pnlBestTimeBorder.DockPadding.Right = 2
        Me.pnlBestTimeBorder.Location = New System.Drawing.Point(15, 72)
        Me.pnlBestTimeBorder.Name = "pnlBestTimeBorder"
        Me.pnlBestTimeBorder.Size = New System.Drawing.Size(600, 336)
        Me.pnlBestTimeBorder.TabIndex = 67
        '
        'pnlBestTimeFrame
        '
        Me.pnlBestTimeFrame.BackColor = System.Drawing.Color.Silver
        Me.pnlBestTimeFrame.Controls.Add(Me.pnlBestTimeData)
        Me.pnlBestTimeFrame.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBestTimeFrame.DockPadding.All = 16
        Me.pnlBestTimeFrame.Location = New System.Drawing.Point(2, 0)
        Me.pnlBestTimeFrame.Name = "pnlBestTimeFrame"
        Me.pnlBestTimeFrame.Size = New System.Drawing.Size(596, 334)
        Me.pnlBestTimeFrame.TabIndex = 0
        '
        'pnlBestTimeData
        '
        Me.pnlBestTimeData.BackColor = System.Drawing.Color.Black
        Me.pnlBestTimeData.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBestTimeData.Controls.Add(Me.pnlImage)
        Me.pnlBestTimeData.Controls.Add(Me.pnlMoves)
        Me.pnlBestTimeData.Controls.Add(Me.pnlTime)
        Me.pnlBestTimeData.Controls.Add(Me.pnlName)
        Me.pnlBestTimeData.Controls.Add(Me.pnlRank)
        Me.pnlBestTimeData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBestTimeData.Location = New System.Drawing.Point(16, 16)
        Me.pnlBestTimeData.Name = "pnlBestTimeData"
        Me.pnlBestTimeData.Size = New System.Drawing.Size(564, 302)
        Me.pnlBestTimeData.TabIndex = 0
        '
        'pnlImage
        '
        Me.pnlImage.BackColor = System.Drawing.Color.Transparent
        Me.pnlImage.Controls.Add(Me.lblI10)
        Me.pnlImage.Controls.Add(Me.lblI9)
        Me.pnlImage.Controls.Add(Me.lblI8)
        Me.pnlImage.Controls.Add(Me.lblI7)
        Me.pnlImage.Controls.Add(Me.lblI6)
        Me.pnlImage.Controls.Add(Me.lblI5)
        Me.pnlImage.Controls.Add(Me.lblI4)
        Me.pnlImage.Controls.Add(Me.lblI3)
        Me.pnlImage.Controls.Add(Me.lblI2)
        Me.pnlImage.Controls.Add(Me.lblI1)
        Me.pnlImage.Controls.Add(Me.lblImage)
        Me.pnlImage.DockPadding.Bottom = 4
        Me.pnlImage.DockPadding.Left = 8
        Me.pnlImage.DockPadding.Right = 4
        Me.pnlImage.DockPadding.Top = 4
        Me.pnlImage.Location = New System.Drawing.Point(352, 16)
        Me.pnlImage.Name = "pnlImage"
        Me.pnlImage.Size = New System.Drawing.Size(200, 272)
        Me.pnlImage.TabIndex = 4
        '
        'lblI10
        '
        Me.lblI10.AutoSize = True
        Me.lblI10.BackColor = System.Drawing.Color.Black
        Me.lblI10.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblI10.Location = New System.Drawing.Point(8, 243)
        Me.lblI10.Name = "lblI10"
        Me.lblI10.Size = New System.Drawing.Size(187, 20)
        Me.lblI10.TabIndex = 12
        Me.lblI10.Text = "1234567890123456789012345"
        Me.lblI10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblI9
        '
        Me.lblI9.AutoSize = True
        Me.lblI9.BackColor = System.Drawing.Color.Black
        Me.lblI9.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblI9.Location = New System.Drawing.Point(8, 220)
        Me.lblI9.Name = "lblI9"
        Me.lblI9.Size = New System.Drawing.Size(52, 20)
        Me.lblI9.TabIndex = 11
        Me.lblI9.Text = "Image 9"
        Me.lblI9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblI8
        '
        Me.lblI8.AutoSize = True
        Me.lblI8.BackColor = System.Drawing.Color.Black
        Me.lblI8.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblI8.Location = New System.Drawing.Point(8, 197)
        Me.lblI8.Name = "lblI8"
        Me.lblI8.Size = New System.Drawing.Size(52, 20)
        Me.lblI8.TabIndex = 10
        Me.lblI8.Text = "Image 8"
        Me.lblI8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblI7
        '
        Me.lblI7.AutoSize = True
        Me.lblI7.BackColor = System.Drawing.Color.Black
        Me.lblI7.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblI7.Location = New System.Drawing.Point(8, 174)
        Me.lblI7.Name = "lblI7"
        Me.lblI7.Size = New System.Drawing.Size(52, 20)
        Me.lblI7.TabIndex = 9
        Me.lblI7.Text = "Image 7"
        Me.lblI7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblI6
        '
        Me.lblI6.AutoSize = True
        Me.lblI6.BackColor = System.Drawing.Color.Black
        Me.lblI6.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblI6.Location = New System.Drawing.Point(8, 151)
        Me.lblI6.Name = "lblI6"
        Me.lblI6.Size = New System.Drawing.Size(52, 20)
        Me.lblI6.TabIndex = 8
        Me.lblI6.Text = "Image 6"
        Me.lblI6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblI5
        '
        Me.lblI5.AutoSize = True
        Me.lblI5.BackColor = System.Drawing.Color.Black
        Me.lblI5.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblI5.Location = New System.Drawing.Point(8, 128)
        Me.lblI5.Name = "lblI5"
        Me.lblI5.Size = New System.Drawing.Size(52, 20)
        Me.lblI5.TabIndex = 7
        Me.lblI5.Text = "Image 5"
        Me.lblI5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblI4
        '
        Me.lblI4.AutoSize = True
        Me.lblI4.BackColor = System.Drawing.Color.Black
        Me.lblI4.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblI4.Location = New System.Drawing.Point(8, 105)
        Me.lblI4.Name = "lblI4"
        Me.lblI4.Size = New System.Drawing.Size(52, 20)
        Me.lblI4.TabIndex = 6
        Me.lblI4.Text = "Image 4"
        Me.lblI4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblI3
        '
        Me.lblI3.AutoSize = True
        Me.lblI3.BackColor = System.Drawing.Color.Black
        Me.lblI3.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblI3.Location = New System.Drawing.Point(8, 82)
        Me.lblI3.Name = "lblI3"
        Me.lblI3.Size = New System.Drawing.Size(52, 20)
        Me.lblI3.TabIndex = 5
        Me.lblI3.Text = "Image 3"
        Me.lblI3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblI2
        '
        Me.lblI2.AutoSize = True
        Me.lblI2.BackColor = System.Drawing.Color.Black
        Me.lblI2.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblI2.Location = New System.Drawing.Point(8, 59)
        Me.lblI2.Name = "lblI2"
        Me.lblI2.Size = New System.Drawing.Size(52, 20)
        Me.lblI2.TabIndex = 4
        Me.lblI2.Text = "Image 2"
        Me.lblI2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblI1
        '
        Me.lblI1.AutoSize = True
        Me.lblI1.BackColor = System.Drawing.Color.Black
        Me.lblI1.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblI1.Location = New System.Drawing.Point(8, 36)
        Me.lblI1.Name = "lblI1"
        Me.lblI1.Size = New System.Drawing.Size(50, 20)
        Me.lblI1.TabIndex = 2
        Me.lblI1.Text = "Image 1"
        Me.lblI1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblImage
        '
        Me.lblImage.BackColor = System.Drawing.Color.Black
        Me.lblImage.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblImage.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImage.ForeColor = System.Drawing.Color.White
        Me.lblImage.Location = New System.Drawing.Point(8, 4)
        Me.lblImage.Name = "lblImage"
        Me.lblImage.Size = New System.Drawing.Size(188, 32)
        Me.lblImage.TabIndex = 0
        Me.lblImage.Text = "Image"
        Me.lblImage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlMoves
        '
        Me.pnlMoves.BackColor = System.Drawing.Color.Transparent
        Me.pnlMoves.Controls.Add(Me.lblM10)
        Me.pnlMoves.Controls.Add(Me.lblM9)
        Me.pnlMoves.Controls.Add(Me.lblM8)
        Me.pnlMoves.Controls.Add(Me.lblM7)
        Me.pnlMoves.Controls.Add(Me.lblM6)
        Me.pnlMoves.Controls.Add(Me.lblM5)
        Me.pnlMoves.Controls.Add(Me.lblM4)
        Me.pnlMoves.Controls.Add(Me.lblM3)
        Me.pnlMoves.Controls.Add(Me.lblM2)
        Me.pnlMoves.Controls.Add(Me.lblM1)
        Me.pnlMoves.Controls.Add(Me.lblMoves)
        Me.pnlMoves.DockPadding.Bottom = 4
        Me.pnlMoves.DockPadding.Left = 4
        Me.pnlMoves.DockPadding.Right = 8
        Me.pnlMoves.DockPadding.Top = 4
        Me.pnlMoves.Location = New System.Drawing.Point(288, 16)
        Me.pnlMoves.Name = "pnlMoves"
        Me.pnlMoves.Size = New System.Drawing.Size(64, 272)
        Me.pnlMoves.TabIndex = 3
        '
        'lblM10
        '
        Me.lblM10.BackColor = System.Drawing.Color.Black
        Me.lblM10.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblM10.Location = New System.Drawing.Point(4, 243)
        Me.lblM10.Name = "lblM10"
        Me.lblM10.Size = New System.Drawing.Size(52, 23)
        Me.lblM10.TabIndex = 11
        Me.lblM10.Text = "123,456"
        Me.lblM10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM9
        '
        Me.lblM9.BackColor = System.Drawing.Color.Black
        Me.lblM9.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblM9.Location = New System.Drawing.Point(4, 220)
        Me.lblM9.Name = "lblM9"
        Me.lblM9.Size = New System.Drawing.Size(52, 23)
        Me.lblM9.TabIndex = 10
        Me.lblM9.Text = "009"
        Me.lblM9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM8
        '
        Me.lblM8.BackColor = System.Drawing.Color.Black
        Me.lblM8.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblM8.Location = New System.Drawing.Point(4, 197)
        Me.lblM8.Name = "lblM8"
        Me.lblM8.Size = New System.Drawing.Size(52, 23)
        Me.lblM8.TabIndex = 9
        Me.lblM8.Text = "008"
        Me.lblM8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM7
        '
        Me.lblM7.BackColor = System.Drawing.Color.Black
        Me.lblM7.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblM7.Location = New System.Drawing.Point(4, 174)
        Me.lblM7.Name = "lblM7"
        Me.lblM7.Size = New System.Drawing.Size(52, 23)
        Me.lblM7.TabIndex = 8
        Me.lblM7.Text = "007"
        Me.lblM7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM6
        '
        Me.lblM6.BackColor = System.Drawing.Color.Black
        Me.lblM6.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblM6.Location = New System.Drawing.Point(4, 151)
        Me.lblM6.Name = "lblM6"
        Me.lblM6.Size = New System.Drawing.Size(52, 23)
        Me.lblM6.TabIndex = 7
        Me.lblM6.Text = "006"
        Me.lblM6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM5
        '
        Me.lblM5.BackColor = System.Drawing.Color.Black
        Me.lblM5.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblM5.Location = New System.Drawing.Point(4, 128)
        Me.lblM5.Name = "lblM5"
        Me.lblM5.Size = New System.Drawing.Size(52, 23)
        Me.lblM5.TabIndex = 6
        Me.lblM5.Text = "005"
        Me.lblM5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM4
        '
        Me.lblM4.BackColor = System.Drawing.Color.Black
        Me.lblM4.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblM4.Location = New System.Drawing.Point(4, 105)
        Me.lblM4.Name = "lblM4"
        Me.lblM4.Size = New System.Drawing.Size(52, 23)
        Me.lblM4.TabIndex = 5
        Me.lblM4.Text = "004"
        Me.lblM4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM3
        '
        Me.lblM3.BackColor = System.Drawing.Color.Black
        Me.lblM3.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblM3.Location = New System.Drawing.Point(4, 82)
        Me.lblM3.Name = "lblM3"
        Me.lblM3.Size = New System.Drawing.Size(52, 23)
        Me.lblM3.TabIndex = 4
        Me.lblM3.Text = "003"
        Me.lblM3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM2
        '
        Me.lblM2.BackColor = System.Drawing.Color.Black
        Me.lblM2.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblM2.Location = New System.Drawing.Point(4, 59)
        Me.lblM2.Name = "lblM2"
        Me.lblM2.Size = New System.Drawing.Size(52, 23)
        Me.lblM2.TabIndex = 3
        Me.lblM2.Text = "002"
        Me.lblM2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM1
        '
        Me.lblM1.BackColor = System.Drawing.Color.Black
        Me.lblM1.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblM1.Location = New System.Drawing.Point(4, 36)
        Me.lblM1.Name = "lblM1"
        Me.lblM1.Size = New System.Drawing.Size(52, 23)
        Me.lblM1.TabIndex = 2
        Me.lblM1.Text = "001"
        Me.lblM1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMoves
        '
        Me.lblMoves.BackColor = System.Drawing.Color.Black
        Me.lblMoves.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblMoves.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMoves.ForeColor = System.Drawing.Color.White
        Me.lblMoves.Location = New System.Drawing.Point(4, 4)
        Me.lblMoves.Name = "lblMoves"
        Me.lblMoves.Size = New System.Drawing.Size(52, 32)
        Me.lblMoves.TabIndex = 0
        Me.lblMoves.Text = "Moves"
        Me.lblMoves.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlTime
        '
        Me.pnlTime.BackColor = System.Drawing.Color.Transparent
        Me.pnlTime.Controls.Add(Me.lblT10)
        Me.pnlTime.Controls.Add(Me.lblT9)
        Me.pnlTime.Controls.Add(Me.lblT8)
        Me.pnlTime.Controls.Add(Me.lblT7)
        Me.pnlTime.Controls.Add(Me.lblT6)
        Me.pnlTime.Controls.Add(Me.lblT5)
        Me.pnlTime.Controls.Add(Me.lblT4)
        Me.pnlTime.Controls.Add(Me.lblT3)
        Me.pnlTime.Controls.Add(Me.lblT2)
        Me.pnlTime.Controls.Add(Me.lblT1)
        Me.pnlTime.Controls.Add(Me.lblTime)
        Me.pnlTime.DockPadding.All = 4
        Me.pnlTime.Location = New System.Drawing.Point(192, 16)
        Me.pnlTime.Name = "pnlTime"
        Me.pnlTime.Size = New System.Drawing.Size(96, 272)
        Me.pnlTime.TabIndex = 2
        '
        'lblT10
        '
        Me.lblT10.BackColor = System.Drawing.Color.Black
        Me.lblT10.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblT10.Location = New System.Drawing.Point(4, 243)
        Me.lblT10.Name = "lblT10"
        Me.lblT10.Size = New System.Drawing.Size(88, 23)
        Me.lblT10.TabIndex = 11
        Me.lblT10.Text = "000.00:00:00"
        Me.lblT10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT9
        '
        Me.lblT9.BackColor = System.Drawing.Color.Black
        Me.lblT9.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblT9.Location = New System.Drawing.Point(4, 220)
        Me.lblT9.Name = "lblT9"
        Me.lblT9.Size = New System.Drawing.Size(88, 23)
        Me.lblT9.TabIndex = 10
        Me.lblT9.Text = "00.00:00:09"
        Me.lblT9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT8
        '
        Me.lblT8.BackColor = System.Drawing.Color.Black
        Me.lblT8.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblT8.Location = New System.Drawing.Point(4, 197)
        Me.lblT8.Name = "lblT8"
        Me.lblT8.Size = New System.Drawing.Size(88, 23)
        Me.lblT8.TabIndex = 9
        Me.lblT8.Text = "00.00:00:08"
        Me.lblT8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT7
        '
        Me.lblT7.BackColor = System.Drawing.Color.Black
        Me.lblT7.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblT7.Location = New System.Drawing.Point(4, 174)
        Me.lblT7.Name = "lblT7"
        Me.lblT7.Size = New System.Drawing.Size(88, 23)
        Me.lblT7.TabIndex = 8
        Me.lblT7.Text = "00.00:00:07"
        Me.lblT7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT6
        '
        Me.lblT6.BackColor = System.Drawing.Color.Black
        Me.lblT6.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblT6.Location = New System.Drawing.Point(4, 151)
        Me.lblT6.Name = "lblT6"
        Me.lblT6.Size = New System.Drawing.Size(88, 23)
        Me.lblT6.TabIndex = 7
        Me.lblT6.Text = "00.00:00:06"
        Me.lblT6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT5
        '
        Me.lblT5.BackColor = System.Drawing.Color.Black
        Me.lblT5.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblT5.Location = New System.Drawing.Point(4, 128)
        Me.lblT5.Name = "lblT5"
        Me.lblT5.Size = New System.Drawing.Size(88, 23)
        Me.lblT5.TabIndex = 6
        Me.lblT5.Text = "00.00:00:05"
        Me.lblT5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT4
        '
        Me.lblT4.BackColor = System.Drawing.Color.Black
        Me.lblT4.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblT4.Location = New System.Drawing.Point(4, 105)
        Me.lblT4.Name = "lblT4"
        Me.lblT4.Size = New System.Drawing.Size(88, 23)
        Me.lblT4.TabIndex = 5
        Me.lblT4.Text = "00.00:00:04"
        Me.lblT4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT3
        '
        Me.lblT3.BackColor = System.Drawing.Color.Black
        Me.lblT3.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblT3.Location = New System.Drawing.Point(4, 82)
        Me.lblT3.Name = "lblT3"
        Me.lblT3.Size = New System.Drawing.Size(88, 23)
        Me.lblT3.TabIndex = 4
        Me.lblT3.Text = "00.00:00:03"
        Me.lblT3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT2
        '
        Me.lblT2.BackColor = System.Drawing.Color.Black
        Me.lblT2.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblT2.Location = New System.Drawing.Point(4, 59)
        Me.lblT2.Name = "lblT2"
        Me.lblT2.Size = New System.Drawing.Size(88, 23)
        Me.lblT2.TabIndex = 3
        Me.lblT2.Text = "00.00:00:02"
        Me.lblT2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT1
        '
        Me.lblT1.BackColor = System.Drawing.Color.Black
        Me.lblT1.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblT1.Location = New System.Drawing.Point(4, 36)
        Me.lblT1.Name = "lblT1"
        Me.lblT1.Size = New System.Drawing.Size(88, 23)
        Me.lblT1.TabIndex = 2
        Me.lblT1.Text = "00.00:00:01"
        Me.lblT1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTime
        '
        Me.lblTime.BackColor = System.Drawing.Color.Black
        Me.lblTime.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTime.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime.ForeColor = System.Drawing.Color.White
        Me.lblTime.Location = New System.Drawing.Point(4, 4)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(88, 32)
        Me.lblTime.TabIndex = 0
        Me.lblTime.Text = "Time"
        Me.lblTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlName
        '
        Me.pnlName.BackColor = System.Drawing.Color.Transparent
        Me.pnlName.Controls.Add(Me.lblN10)
        Me.pnlName.Controls.Add(Me.lblN9)
        Me.pnlName.Controls.Add(Me.lblN8)
        Me.pnlName.Controls.Add(Me.lblN7)
        Me.pnlName.Controls.Add(Me.lblN6)
        Me.pnlName.Controls.Add(Me.lblN5)
        Me.pnlName.Controls.Add(Me.lblN4)
        Me.pnlName.Controls.Add(Me.lblN3)
        Me.pnlName.Controls.Add(Me.lblN2)
        Me.pnlName.Controls.Add(Me.lblN1)
        Me.pnlName.Controls.Add(Me.lblName)
        Me.pnlName.DockPadding.Bottom = 4
        Me.pnlName.DockPadding.Left = 8
        Me.pnlName.DockPadding.Right = 4
        Me.pnlName.DockPadding.Top = 4
        Me.pnlName.Location = New System.Drawing.Point(48, 16)
        Me.pnlName.Name = "pnlName"
        Me.pnlName.Size = New System.Drawing.Size(144, 272)
        Me.pnlName.TabIndex = 1
        '
        'lblN10
        '
        Me.lblN10.AutoSize = True
        Me.lblN10.BackColor = System.Drawing.Color.Black
        Me.lblN10.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblN10.Location = New System.Drawing.Point(8, 243)
        Me.lblN10.Name = "lblN10"
        Me.lblN10.Size = New System.Drawing.Size(129, 20)
        Me.lblN10.TabIndex = 12
        Me.lblN10.Text = "12345678901234567"
        Me.lblN10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblN9
        '
        Me.lblN9.AutoSize = True
        Me.lblN9.BackColor = System.Drawing.Color.Black
        Me.lblN9.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblN9.Location = New System.Drawing.Point(8, 220)
        Me.lblN9.Name = "lblN9"
        Me.lblN9.Size = New System.Drawing.Size(48, 20)
        Me.lblN9.TabIndex = 11
        Me.lblN9.Text = "Name 9"
        Me.lblN9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblN8
        '
        Me.lblN8.AutoSize = True
        Me.lblN8.BackColor = System.Drawing.Color.Black
        Me.lblN8.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblN8.Location = New System.Drawing.Point(8, 197)
        Me.lblN8.Name = "lblN8"
        Me.lblN8.Size = New System.Drawing.Size(48, 20)
        Me.lblN8.TabIndex = 10
        Me.lblN8.Text = "Name 8"
        Me.lblN8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblN7
        '
        Me.lblN7.AutoSize = True
        Me.lblN7.BackColor = System.Drawing.Color.Black
        Me.lblN7.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblN7.Location = New System.Drawing.Point(8, 174)
        Me.lblN7.Name = "lblN7"
        Me.lblN7.Size = New System.Drawing.Size(48, 20)
        Me.lblN7.TabIndex = 9
        Me.lblN7.Text = "Name 7"
        Me.lblN7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblN6
        '
        Me.lblN6.AutoSize = True
        Me.lblN6.BackColor = System.Drawing.Color.Black
        Me.lblN6.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblN6.Location = New System.Drawing.Point(8, 151)
        Me.lblN6.Name = "lblN6"
        Me.lblN6.Size = New System.Drawing.Size(48, 20)
        Me.lblN6.TabIndex = 8
        Me.lblN6.Text = "Name 6"
        Me.lblN6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblN5
        '
        Me.lblN5.AutoSize = True
        Me.lblN5.BackColor = System.Drawing.Color.Black
        Me.lblN5.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblN5.Location = New System.Drawing.Point(8, 128)
        Me.lblN5.Name = "lblN5"
        Me.lblN5.Size = New System.Drawing.Size(48, 20)
        Me.lblN5.TabIndex = 7
        Me.lblN5.Text = "Name 5"
        Me.lblN5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblN4
        '
        Me.lblN4.AutoSize = True
        Me.lblN4.BackColor = System.Drawing.Color.Black
        Me.lblN4.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblN4.Location = New System.Drawing.Point(8, 105)
        Me.lblN4.Name = "lblN4"
        Me.lblN4.Size = New System.Drawing.Size(48, 20)
        Me.lblN4.TabIndex = 6
        Me.lblN4.Text = "Name 4"
        Me.lblN4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblN3
        '
        Me.lblN3.AutoSize = True
        Me.lblN3.BackColor = System.Drawing.Color.Black
        Me.lblN3.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblN3.Location = New System.Drawing.Point(8, 82)
        Me.lblN3.Name = "lblN3"
        Me.lblN3.Size = New System.Drawing.Size(48, 20)
        Me.lblN3.TabIndex = 5
        Me.lblN3.Text = "Name 3"
        Me.lblN3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblN2
        '
        Me.lblN2.AutoSize = True
        Me.lblN2.BackColor = System.Drawing.Color.Black
        Me.lblN2.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblN2.Location = New System.Drawing.Point(8, 59)
        Me.lblN2.Name = "lblN2"
        Me.lblN2.Size = New System.Drawing.Size(48, 20)
        Me.lblN2.TabIndex = 4
        Me.lblN2.Text = "Name 2"
        Me.lblN2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblN1
        '
        Me.lblN1.AutoSize = True
        Me.lblN1.BackColor = System.Drawing.Color.Black
        Me.lblN1.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblN1.Location = New System.Drawing.Point(8, 36)
        Me.lblN1.Name = "lblN1"
        Me.lblN1.Size = New System.Drawing.Size(46, 20)
        Me.lblN1.TabIndex = 2
        Me.lblN1.Text = "Name 1"
        Me.lblN1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblName
        '
        Me.lblName.BackColor = System.Drawing.Color.Black
        Me.lblName.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblName.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.ForeColor = System.Drawing.Color.White
        Me.lblName.Location = New System.Drawing.Point(8, 4)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(132, 32)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "Name"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlRank
        '
        Me.pnlRank.BackColor = System.Drawing.Color.Transparent
        Me.pnlRank.Controls.Add(Me.lblR10)
        Me.pnlRank.Controls.Add(Me.lblR9)
        Me.pnlRank.Controls.Add(Me.lblR8)
        Me.pnlRank.Controls.Add(Me.lblR7)
        Me.pnlRank.Controls.Add(Me.lblR6)
        Me.pnlRank.Controls.Add(Me.lblR5)
        Me.pnlRank.Controls.Add(Me.lblR4)
        Me.pnlRank.Controls.Add(Me.lblR3)
        Me.pnlRank.Controls.Add(Me.lblR2)
        Me.pnlRank.Controls.Add(Me.lblR1)
        Me.pnlRank.Controls.Add(Me.lblRank)
        Me.pnlRank.DockPadding.All = 4
        Me.pnlRank.Location = New System.Drawing.Point(8, 16)
        Me.pnlRank.Name = "pnlRank"
        Me.pnlRank.Size = New System.Drawing.Size(40, 272)
        Me.pnlRank.TabIndex = 0
        '
        'lblR10
        '
        Me.lblR10.BackColor = System.Drawing.Color.Black
        Me.lblR10.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblR10.Location = New System.Drawing.Point(4, 243)
        Me.lblR10.Name = "lblR10"
        Me.lblR10.Size = New System.Drawing.Size(32, 23)
        Me.lblR10.TabIndex = 10
        Me.lblR10.Text = "10"
        Me.lblR10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblR9
        '
        Me.lblR9.BackColor = System.Drawing.Color.Black
        Me.lblR9.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblR9.Location = New System.Drawing.Point(4, 220)
        Me.lblR9.Name = "lblR9"
        Me.lblR9.Size = New System.Drawing.Size(32, 23)
        Me.lblR9.TabIndex = 9
        Me.lblR9.Text = "9"
        Me.lblR9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblR8
        '
        Me.lblR8.BackColor = System.Drawing.Color.Black
        Me.lblR8.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblR8.Location = New System.Drawing.Point(4, 197)
        Me.lblR8.Name = "lblR8"
        Me.lblR8.Size = New System.Drawing.Size(32, 23)
        Me.lblR8.TabIndex = 8
        Me.lblR8.Text = "8"
        Me.lblR8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblR7
        '
        Me.lblR7.BackColor = System.Drawing.Color.Black
        Me.lblR7.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblR7.Location = New System.Drawing.Point(4, 174)
        Me.lblR7.Name = "lblR7"
        Me.lblR7.Size = New System.Drawing.Size(32, 23)
        Me.lblR7.TabIndex = 7
        Me.lblR7.Text = "7"
        Me.lblR7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblR6
        '
        Me.lblR6.BackColor = System.Drawing.Color.Black
        Me.lblR6.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblR6.Location = New System.Drawing.Point(4, 151)
        Me.lblR6.Name = "lblR6"
        Me.lblR6.Size = New System.Drawing.Size(32, 23)
        Me.lblR6.TabIndex = 6
        Me.lblR6.Text = "6"
        Me.lblR6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblR5
        '
        Me.lblR5.BackColor = System.Drawing.Color.Black
        Me.lblR5.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblR5.Location = New System.Drawing.Point(4, 128)
        Me.lblR5.Name = "lblR5"
        Me.lblR5.Size = New System.Drawing.Size(32, 23)
        Me.lblR5.TabIndex = 5
        Me.lblR5.Text = "5"
        Me.lblR5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblR4
        '
        Me.lblR4.BackColor = System.Drawing.Color.Black
        Me.lblR4.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblR4.Location = New System.Drawing.Point(4, 105)
        Me.lblR4.Name = "lblR4"
        Me.lblR4.Size = New System.Drawing.Size(32, 23)
        Me.lblR4.TabIndex = 4
        Me.lblR4.Text = "4"
        Me.lblR4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblR3
        '
        Me.lblR3.BackColor = System.Drawing.Color.Black
        Me.lblR3.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblR3.Location = New System.Drawing.Point(4, 82)
        Me.lblR3.Name = "lblR3"
        Me.lblR3.Size = New System.Drawing.Size(32, 23)
        Me.lblR3.TabIndex = 3
        Me.lblR3.Text = "3"
        Me.lblR3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblR2
        '
        Me.lblR2.BackColor = System.Drawing.Color.Black
        Me.lblR2.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblR2.Location = New System.Drawing.Point(4, 59)
        Me.lblR2.Name = "lblR2"
        Me.lblR2.Size = New System.Drawing.Size(32, 23)
        Me.lblR2.TabIndex = 2
        Me.lblR2.Text = "2"
        Me.lblR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblR1
        '
        Me.lblR1.BackColor = System.Drawing.Color.Black
        Me.lblR1.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblR1.Location = New System.Drawing.Point(4, 36)
        Me.lblR1.Name = "lblR1"
        Me.lblR1.Size = New System.Drawing.Size(32, 23)
        Me.lblR1.TabIndex = 1
        Me.lblR1.Text = "1"
        Me.lblR1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRank
        '
        Me.lblRank.BackColor = System.Drawing.Color.Black
        Me.lblRank.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblRank.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRank.ForeColor = System.Drawing.Color.White
        Me.lblRank.Location = New System.Drawing.Point(4, 4)
        Me.lblRank.Name = "lblRank"
        Me.lblRank.Size = New System.Drawing.Size(32, 32)
        Me.lblRank.TabIndex = 0
        Me.lblRank.Text = "Rank"
        Me.lblRank.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlExtremeTabs
        '
        Me.pnlExtremeTabs.BackColor = System.Drawing.Color.White
        Me.pnlExtremeTabs.Controls.Add(Me.pnlExtremeTab2)
        Me.pnlExtremeTabs.Controls.Add(Me.pnlExtremeTab1)
        Me.pnlExtremeTabs.Controls.Add(Me.lblExtremeTab3)
        Me.pnlExtremeTabs.Controls.Add(Me.pnlExtremeTab4)
        Me.pnlExtremeTabs.DockPadding.Bottom = 2
        Me.pnlExtremeTabs.DockPadding.Left = 2
        Me.pnlExtremeTabs.DockPadding.Right = 2
        Me.pnlExtremeTabs.DockPadding.Top = 24
        Me.pnlExtremeTabs.Location = New System.Drawing.Point(15, 48)
        Me.pnlExtremeTabs.Name = "pnlExtremeTabs"
        Me.pnlExtremeTabs.Size = New System.Drawing.Size(600, 24)
        Me.pnlExtremeTabs.TabIndex = 70
        '
        'pnlExtremeTab2
        '
        Me.pnlExtremeTab2.BackColor = System.Drawing.SystemColors.Control
        Me.pnlExtremeTab2.Controls.Add(Me.lblExtremeTab2)
        Me.pnlExtremeTab2.DockPadding.Left = 2
        Me.pnlExtremeTab2.DockPadding.Right = 2
        Me.pnlExtremeTab2.DockPadding.Top = 2
        Me.pnlExtremeTab2.Location = New System.Drawing.Point(150, 0)
        Me.pnlExtremeTab2.Name = "pnlExtremeTab2"
        Me.pnlExtremeTab2.Size = New System.Drawing.Size(150, 22)
        Me.pnlExtremeTab2.TabIndex = 67
        '
        'lblExtremeTab2
        '
        Me.lblExtremeTab2.BackColor = System.Drawing.Color.Gray
        Me.lblExtremeTab2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblExtremeTab2.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtremeTab2.ForeColor = System.Drawing.Color.LightGray
        Me.lblExtremeTab2.Location = New System.Drawing.Point(2, 2)
        Me.lblExtremeTab2.Name = "lblExtremeTab2"
        Me.lblExtremeTab2.Size = New System.Drawing.Size(146, 20)
        Me.lblExtremeTab2.TabIndex = 1
        Me.lblExtremeTab2.Text = "Standard Square"
        Me.lblExtremeTab2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlExtremeTab1
        '
        Me.pnlExtremeTab1.BackColor = System.Drawing.SystemColors.Control
        Me.pnlExtremeTab1.Controls.Add(Me.lblExtremeTab1)
        Me.pnlExtremeTab1.DockPadding.Left = 2
        Me.pnlExtremeTab1.DockPadding.Right = 2
        Me.pnlExtremeTab1.DockPadding.Top = 2
        Me.pnlExtremeTab1.Location = New System.Drawing.Point(0, 0)
        Me.pnlExtremeTab1.Name = "pnlExtremeTab1"
        Me.pnlExtremeTab1.Size = New System.Drawing.Size(150, 22)
        Me.pnlExtremeTab1.TabIndex = 66
        '
        'lblExtremeTab1
        '
        Me.lblExtremeTab1.BackColor = System.Drawing.Color.Gray
        Me.lblExtremeTab1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblExtremeTab1.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtremeTab1.ForeColor = System.Drawing.Color.LightGray
        Me.lblExtremeTab1.Location = New System.Drawing.Point(2, 2)
        Me.lblExtremeTab1.Name = "lblExtremeTab1"
        Me.lblExtremeTab1.Size = New System.Drawing.Size(146, 20)
        Me.lblExtremeTab1.TabIndex = 1
        Me.lblExtremeTab1.Text = "Simple Square"
        Me.lblExtremeTab1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblExtremeTab3
        '
        Me.lblExtremeTab3.BackColor = System.Drawing.Color.Silver
        Me.lblExtremeTab3.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtremeTab3.ForeColor = System.Drawing.Color.Black
        Me.lblExtremeTab3.Location = New System.Drawing.Point(302, 2)
        Me.lblExtremeTab3.Name = "lblExtremeTab3"
        Me.lblExtremeTab3.Size = New System.Drawing.Size(146, 22)
        Me.lblExtremeTab3.TabIndex = 0
        Me.lblExtremeTab3.Text = "Extreme Square"
        Me.lblExtremeTab3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlExtremeTab4
        '
        Me.pnlExtremeTab4.BackColor = System.Drawing.SystemColors.Control
        Me.pnlExtremeTab4.Controls.Add(Me.lblExtremeTab4)
        Me.pnlExtremeTab4.DockPadding.Left = 2
        Me.pnlExtremeTab4.DockPadding.Right = 2
        Me.pnlExtremeTab4.DockPadding.Top = 2
        Me.pnlExtremeTab4.Location = New System.Drawing.Point(450, 0)
        Me.pnlExtremeTab4.Name = "pnlExtremeTab4"
        Me.pnlExtremeTab4.Size = New System.Drawing.Size(150, 22)
        Me.pnlExtremeTab4.TabIndex = 68
        '
        'lblExtremeTab4
        '
        Me.lblExtremeTab4.BackColor = System.Drawing.Color.Gray
        Me.lblExtremeTab4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblExtremeTab4.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtremeTab4.ForeColor = System.Drawing.Color.LightGray
        Me.lblExtremeTab4.Location = New System.Drawing.Point(2, 2)
        Me.lblExtremeTab4.Name = "lblExtremeTab4"
        Me.lblExtremeTab4.Size = New System.Drawing.Size(146, 20)
        Me.lblExtremeTab4.TabIndex = 1
        Me.lblExtremeTab4.Text = "Genius Square"
        Me.lblExtremeTab4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBestTime
        '
        Me.lblBestTime.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBestTime.Location = New System.Drawing.Point(207, 8)
        Me.lblBestTime.Name = "lblBestTime"
        Me.lblBestTime.Size = New System.Drawing.Size(217, 23)
        Me.lblBestTime.TabIndex = 61
        Me.lblBestTime.Text = "Best Time"
        Me.lblBestTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmBestTime
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.pnlBestTime)
        Me.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBestTime"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Options"
        Me.pnlBestTime.ResumeLayout(False)
        Me.pnlGeniusTabs.ResumeLayout(False)
        Me.pnlGeniusTab3.ResumeLayout(False)
        Me.pnlGeniusTab2.ResumeLayout(False)
        Me.pnlGeniusTab1.ResumeLayout(False)
        Me.pnlSimpleTabs.ResumeLayout(False)
        Me.pnlSimpleTab4.ResumeLayout(False)
        Me.pnlSimpleTab3.ResumeLayout(False)
        Me.pnlSimpleTab2.ResumeLayout(False)
        Me.pnlStandardTabs.ResumeLayout(False)
        Me.pnlStandardTab4.ResumeLayout(False)
        Me.pnlStandardTab3.ResumeLayout(False)
        Me.pnlStandardTab1.ResumeLayout(False)
        Me.pnlBestTimeBorder.ResumeLayout(False)
        Me.pnlBestTimeFrame.ResumeLayout(False)
        Me.pnlBestTimeData.ResumeLayout(False)
        Me.pnlImage.ResumeLayout(False)
        Me.pnlMoves.ResumeLayout(False)
        Me.pnlTime.ResumeLayout(False)
        Me.pnlName.ResumeLayout(False)
        Me.pnlRank.ResumeLayout(False)
        Me.pnlExtremeTabs.ResumeLayout(False)
        Me.pnlExtremeTab2.ResumeLayout(False)
        Me.pnlExtremeTab1.ResumeLayout(False)
        Me.pnlExtremeTab4.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
