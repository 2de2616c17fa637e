''' <summary>
''' Save-game dialog; the caller sets Shape, ImageName and SavePath before showing it. On load it
''' fills in a default name and lists the existing .jzl saves from SavePath. The save button, Enter
''' in the list or the name box, and a double-click on the list all run SaveGame, which checks the
''' name and asks before replacing an existing save. SaveGame reports its result through OKToExit,
''' which the Closing handler reads to allow or cancel the close that follows.
''' </summary>
Public Class frmSaveGame

#Region "Public Variables"
    Public Shape As String
    Public ImageName As String
    Public SavePath As String
#End Region

#Region "Private variable"
    ''' <summary>
    ''' Starts True so a close with no save attempt is not blocked; SaveGame sets it False to veto
    ''' the next close.
    ''' </summary>
    Private OKToExit As Boolean = True
#End Region

#Region "Form event procedures"
    Private Sub frmSaveGame_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The default name joins the two public fields; for example Shape "Square" and ImageName
        ' "Cat" give "Square - Cat".
        tbxFilename.Text = Shape & " - " & ImageName
        ListSavedGames()
        btnSave.Focus()
        Beep()
    End Sub

    Private Sub ListSavedGames()
        Try
            ListBoxGame.Items.Clear()

            Dim dir As New IO.DirectoryInfo(SavePath)
            Dim File As IO.FileInfo
            For Each File In dir.GetFiles("*.jzl")
                ' Mid is 1-based, and dropping the last four characters strips ".jzl", so "Square
                ' - Cat.jzl" is listed as "Square - Cat".
                ListBoxGame.Items.Add(Mid(File.Name, 1, File.Name.Length - 4))
            Next
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub frmSaveGame_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Cancels only one close: the flag goes back to True here, so a later close attempt goes
        ' through unless SaveGame vetoes it again.
        If OKToExit = False Then
            OKToExit = True
            e.Cancel = True
        End If
    End Sub
#End Region

#Region "ListBox event procedures"
    Private Sub ListBoxGame_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxGame.SelectedIndexChanged
        If ListBoxGame.SelectedItem <> Nothing Then
            tbxFilename.Text = ListBoxGame.SelectedItem
        End If
    End Sub

    Private Sub ListBoxGame_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxGame.LostFocus
        ListBoxGame.ClearSelected()
    End Sub

    Private Sub ListBoxGame_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxGame.DoubleClick
        btnSave.Focus()
        SaveGame()
        ' Setting DialogResult on a modal form starts a close, which passes through the Closing
        ' handler where OKToExit decides.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ListBoxGame_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListBoxGame.KeyUp
        If e.KeyCode = Keys.Enter Then
            btnSave.Focus()
            SaveGame()
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

#End Region

#Region "Button event procedures"

    ''' <summary>
    ''' SaveGame decides first; setting the DialogResult OK then tries to close the form, and
    ''' OKToExit decides whether that close goes ahead.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        SaveGame()
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub SaveGame()
        ' An empty name vetoes the close rather than saving under ".jzl" alone.
        If tbxFilename.Text.Length = 0 Then
            OKToExit = False
            Exit Sub
        End If

        Dim SaveFilename As String = tbxFilename.Text & ".jzl"
        Dim FileExists As Boolean = False

        Dim dir As New IO.DirectoryInfo(SavePath)
        Dim File As IO.FileInfo
        For Each File In dir.GetFiles("*.jzl")
            ' Matches on the full file name including the extension, which is why ".jzl" was
            ' appended first.
            If SaveFilename = File.Name Then
                FileExists = True
                Exit For
            End If
        Next

        Dim AskUser As frmAskBox
        If FileExists Then
            AskUser = New frmAskBox
            ' The user is asked only when the file exists; yes lets the close go ahead, and no
            ' keeps the dialog open so another name can be typed.
            If AskUser.AskBox("Save Game", tbxFilename.Text & " already exists." & ControlChars.NewLine & _
                     "Do you want to replace it?", "", "") = True Then
                OKToExit = True
            Else
                OKToExit = False
            End If
        End If
    End Sub

#End Region

#Region "Textbox event procedures"

    Private Sub tbxFilename_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxFilename.KeyUp
        If e.KeyCode = Keys.Enter Then
            If e.KeyCode = Keys.Enter Then
                btnSave.Focus()
                SaveGame()
                Me.DialogResult = DialogResult.OK
                Me.Close()
            End If
        End If
    End Sub

#End Region

End Class
