''' <summary>
''' Shows a modal two-button question with the given title and message. The buttons take the Accept
''' and Decline captions, or "Yes" and "No" when those are empty. AskBox returns True only when the
''' dialog closes with a Yes result, and the form beeps whenever it loads.
''' </summary>
Public Class frmAskBox
    Inherits System.Windows.Forms.Form


    Public Function AskBox(ByVal Title As String, ByVal Message As String, ByVal Accept As String, ByVal Decline As String)
        lblText.Text = Title
        lblMsg.Text = Message

        If Len(Accept) > 0 Then
            btnYes.Text = Accept
        Else
            btnYes.Text = "Yes"
        End If

        If Len(Decline) > 0 Then
            btnNo.Text = Decline
        Else
            btnNo.Text = "No"
        End If

        If Me.ShowDialog() = Windows.Forms.DialogResult.Yes Then
            Me.Refresh()
            Return True
        Else
            Me.Refresh()
            Return False
        End If
    End Function

    Private Sub frmAskBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Beep()
    End Sub
End Class
