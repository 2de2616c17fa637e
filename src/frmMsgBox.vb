Partial Public Class frmMsgBox
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Sub MsgBox(ByVal Title As String, ByVal Message As String)
        lblText.Text = Title
        lblMsg.Text = Message
        ' Blocks until the player presses OK, whose DialogResult setting closes this dialog.
        Me.ShowDialog()
    End Sub

    Private Sub frmMsgBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Beep()
    End Sub
End Class
