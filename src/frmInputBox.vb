''' <summary>
''' Modal text prompt: callers set Title, Message, Prompt and MaxChar before showing it, and Load
''' copies them into the labels and input limit. Pressing Enter gives an OK result and closes the
''' form.
''' </summary>
Public Class frmInputBox

    Public Title As String
    Public Message As String
    Public Prompt As String
    Public MaxChar As Integer
    Dim OKToExit As Boolean = True

    Private Sub frmInputBox_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Beep()

        lblText.Text = Title
        lblMsg.Text = Message
        lblPrompt.Text = Prompt
        tbxInput.MaxLength = MaxChar
        tbxInput.Text = ""
        tbxInput.Focus()

    End Sub

    Private Sub frmInputBox_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        ' Every close attempt is cancelled while the box is empty, from any source. OKToExit is
        ' reset, so a flag set false only vetoes one close.
        If Len(tbxInput.Text) = 0 Then
            OKToExit = False
        End If
        If Not OKToExit Then
            OKToExit = True
            tbxInput.Focus()
            e.Cancel = True
        End If

    End Sub

    Private Sub tbxInput_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxInput.KeyUp

        If e.KeyCode = Keys.Enter Then
            btnOK.Focus()
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If

    End Sub

End Class
