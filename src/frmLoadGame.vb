' Modal picker for saved games, which are the .jzl files in the SavePath folder. On load it lists
' them by name without the extension. Picking a name puts it in tbxFilename, and that text is what
' Load and Delete act on. Load, double-click and Enter all go through btnLoad, which sets an OK
' DialogResult. Closing can veto that result through OKToExit. The delete actions first ask for
' confirmation through frmAskBox, then remove the files and update the list.
Imports System.IO

Public Class frmLoadGame

    ''' <summary>
    ''' Folder that holds the saves; file paths are built by appending names straight onto it.
    ''' </summary>
    Public SavePath As String

    ''' <summary>
    ''' btnLoad clears this to veto the close that the OK DialogResult it then sets starts; Closing
    ''' cancels that one close and resets it.
    ''' </summary>
    Private OKToExit As Boolean = True

    Private Sub frmLoadGame_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        tbxFilename.Text = ""
        ListSavedGames()
        ListBoxGame.Focus()

    End Sub

    Private Sub frmLoadGame_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        If Not OKToExit Then
            OKToExit = True
            e.Cancel = True
        End If

    End Sub

    Private Sub ListSavedGames()
        Try
            ListBoxGame.Items.Clear()

            ' GetFiles throws if SavePath is missing; the error is shown and then rethrown to the
            ' form's Load.
            Dim di As New IO.DirectoryInfo(SavePath)
            Dim aryFi As IO.FileInfo() = di.GetFiles("*.jzl")
            Dim fi As IO.FileInfo

            For Each fi In aryFi
                ' Mid drops the last four characters, the ".jzl" extension, so "game1.jzl" is
                ' listed as "game1".
                ListBoxGame.Items.Add(Mid(fi.Name, 1, fi.Name.Length - 4))
            Next
        Catch ex As Exception
            MsgBox(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ListBoxGame_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
       Handles ListBoxGame.SelectedIndexChanged
        ' This keeps tbxFilename in step with the selection; the load and delete checks test this
        ' text.
        tbxFilename.Text = ListBoxGame.SelectedItem
    End Sub

    Private Sub btnLoad_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        ' The checks run before the DialogResult set below closes the form, so clearing OKToExit
        ' here keeps the dialog open. With an empty list it stays open with no message.
        If ListBoxGame.Items.Count > 0 And tbxFilename.Text.Length = 0 Then
            Dim MsgB As New frmMsgBox
            MsgB.MsgBox("Load Game", "Please select a filename from the list of saved games.")
            OKToExit = False
        End If
        If ListBoxGame.Items.Count = 0 Then
            OKToExit = False
        End If
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub ListBoxGame_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) _
       Handles ListBoxGame.DoubleClick
        SelectGameAndLoad()
    End Sub

    Private Sub ListBoxGame_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
       Handles ListBoxGame.KeyPress
        ' Chr(13) is the Enter key.
        If e.KeyChar = Chr(13) Then SelectGameAndLoad()
    End Sub

    Private Sub SelectGameAndLoad()
        ' PerformClick is used so that keyboard and mouse loads pass the same checks as the
        ' button.
        If Not ListBoxGame.SelectedItem Is Nothing Then btnLoad.PerformClick()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' `And` evaluates both sides without short-circuiting; with a non-empty list and no name
        ' chosen, only the prompt is shown.
        If ListBoxGame.Items.Count > 0 And tbxFilename.Text.Length = 0 Then
            Dim MsgB As New frmMsgBox
            MsgB.MsgBox("Delete Game", "Please select a filename for deletion from the list of saved games.")
        Else
            If ListBoxGame.Items.Count = 0 Then Exit Sub
            Try
                Dim AskBox As New frmAskBox
                If AskBox.AskBox("Delete Selected Game", _
                   tbxFilename.Text & " will be deleted." & vbCrLf & "Click Confirm to proceed.", _
                   "Confirm", "Cancel") = True Then
                    ' Setting Normal clears attributes such as read-only, which would otherwise
                    ' make File.Delete fail. The path is SavePath plus name plus ".jzl", so
                    ' SavePath must end with a separator.
                    File.SetAttributes(SavePath & tbxFilename.Text & ".jzl", FileAttributes.Normal)
                    File.Delete(SavePath & tbxFilename.Text & ".jzl")
                    ' The entry is removed only after the delete succeeds; a failure jumps to the
                    ' handler and leaves the list unchanged.
                    ListBoxGame.Items.Remove(ListBoxGame.SelectedItem)
                End If
            Catch ex As Exception
                MsgBox(ex.ToString, MsgBoxStyle.Information, "Delete Game")
            End Try
        End If
    End Sub

    Private Sub btnDeleteAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
       Handles btnDeleteAll.Click
        If ListBoxGame.Items.Count > 0 Then
            Dim AskBox As New frmAskBox
            If AskBox.AskBox("Delete All Games", _
               "Please click Confirm to delete all saved games.", _
               "Confirm", "Cancel") = True Then
                DeleteAll()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes every .jzl file in SavePath. If any file fails, the remaining files are skipped and
    ''' the list is not cleared.
    ''' </summary>
    Private Sub DeleteAll()
        Try
            Dim di As New IO.DirectoryInfo(SavePath)
            Dim aryFi As IO.FileInfo() = di.GetFiles("*.jzl")
            Dim fi As IO.FileInfo
            For Each fi In aryFi
                File.SetAttributes(fi.FullName, FileAttributes.Normal)
                File.Delete(fi.FullName)
            Next
            ListBoxGame.Items.Clear()
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Information, "Delete All Games")
        End Try
    End Sub

    ''' <summary>
    ''' All three buttons need a non-empty list. Delete and Load also need a filename: with items
    ''' but no name, only Delete All stays enabled.
    ''' </summary>
    Private Sub UpdateButtonStatus()
        If ListBoxGame.Items.Count = 0 Then
            btnDeleteAll.Enabled = False
            btnDelete.Enabled = False
            btnLoad.Enabled = False
        Else
            btnDeleteAll.Enabled = True
            If tbxFilename.Text.Length = 0 Then
                btnDelete.Enabled = False
                btnLoad.Enabled = False
            Else
                btnDelete.Enabled = True
                btnLoad.Enabled = True
            End If
        End If
    End Sub

End Class
