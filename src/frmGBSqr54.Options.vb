' Lets the player change the puzzle form's colors, background images, piece border style and sound
' through a modal options dialog, and can save those choices to an XML settings file in the
' program's folder. Options copies this form's current state and a preview thumbnail into the
' dialog. After OK, it copies the choices back and reapplies them through the Update methods and
' SetPieceBorder. UpdateBackgroundImages loads images from the stored paths. Saving goes through
' WriteConfig, which replaces the file. CreateConfig writes a fresh file from the defaults held on
' frmSelectPuzzle, and WriteConfig_20060910 edits an existing file's appSettings entries in place.
Option Strict Off
Option Explicit On

Imports System.Xml
Imports System.IO


Partial Public Class frmGBSqr54
    Inherits System.Windows.Forms.Form


#Region "Class Scoped Varibles"

#End Region


#Region "Option Scoped Methods"

    'Calls the options form
    Private Sub Options()

        'Creat an instance of the options form
        Dim objOptionsForm As frmOptions
        ' A new dialog is built on every call and given copies of the current values, so nothing
        ' on this form changes until OK is pressed; on Cancel every field keeps its earlier value.
        objOptionsForm = New frmOptions

        'Pass the scope varaibles to the options form
        objOptionsForm.BCMover = BCMover
        objOptionsForm.BCBorder = BCBorder
        objOptionsForm.BCDisplay = BCDisplay
        objOptionsForm.BCGameboard = BCGameboard
        objOptionsForm.BCForm = BCForm

        objOptionsForm.strBIBorder = strBIBorder
        objOptionsForm.strBIGameboard = strBIGameboard
        objOptionsForm.strBIForm = strBIForm

        objOptionsForm.BStyle = PcBorderStyle

        'Set global sound class to the current sound status
        SoundClass.Enabled = SoundIsEnabled

        'Create a small image for display on the preview section of the options form
        If ImageIsLandscape = True Then
            ' The thumbnail size is fixed at 114 by 76 for landscape images and 76 by 114
            ' otherwise, so a wide source of any proportions is squeezed into the same 114 by 76
            ' box.
            objOptionsForm.picPreview.Image = imgOpen.GetThumbnailImage(114, 76, Nothing, Nothing)
        Else
            objOptionsForm.picPreview.Image = imgOpen.GetThumbnailImage(76, 114, Nothing, Nothing)
        End If

        objOptionsForm.ImageIsLandscape = ImageIsLandscape

        objOptionsForm.ReleaseIsFreeware = ReleaseIsFreeware

        'Show the options form
        If objOptionsForm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            'Refresh this form
            Me.Refresh()

            ' Colors are read back from the BackColor of the dialog's picture boxes, not from the
            ' BC properties passed in above, so the swatches the player edits are what gets kept.
            With objOptionsForm

                'Update all color settings
                BCMover = .picMover.BackColor
                BCBorder = .picBorder.BackColor
                BCDisplay = .picDisplay.BackColor
                BCGameboard = .picGameboard.BackColor
                BCForm = .picForm.BackColor

                ' Runs only after all five color fields hold the dialog's choices.
                UpdateColorSettings()

                'Update all background images settings
                strBIBorder = .strBIBorder
                strBIGameboard = .strBIGameboard
                strBIForm = .strBIForm

                ' The three paths are copied first, and UpdateBackgroundImages then loads each of
                ' them from disk.
                UpdateBackgroundImages()

                'Update the ttitleImage
                UpdateTitleImage()

                'Update the label and progressbar back collor so it shows transparent
                UpdateLabelsAndPBarColor()

                'Set the backgroundcolor of the pnlPicImage to show an actual (non-transparent) border around the main image
                PnlPicImage.BackColor = .picBorder.BackColor

                'Update the sound settings
                If .rbtSoundOff.Checked = True Then
                    ' Choosing Off still sets the file to JSoft, so the sound object keeps a
                    ' usable file. The branches are tested in order, and if no sound button is
                    ' checked the previous sound settings stay as they were.
                    SoundIsEnabled = False
                    SoundClass.Enabled = False
                    SoundClass.File = SoundClass.JSoft

                ElseIf .rbtSoundSoft.Checked = True Then
                    SoundIsEnabled = True
                    SoundClass.Enabled = True
                    SoundClass.File = SoundClass.JSoft

                ElseIf .rbtSoundShutter.Checked = True Then
                    SoundIsEnabled = True
                    SoundClass.Enabled = True
                    SoundClass.File = SoundClass.JShutter

                ElseIf .rbtSoundClick.Checked = True Then
                    SoundIsEnabled = True
                    SoundClass.Enabled = True
                    SoundClass.File = SoundClass.JClick

                ElseIf .rbtSoundWater.Checked = True Then
                    SoundIsEnabled = True
                    SoundClass.Enabled = True
                    SoundClass.File = SoundClass.JWater

                ElseIf .rbtSoundBird.Checked = True Then
                    SoundIsEnabled = True
                    SoundClass.Enabled = True
                    SoundClass.File = SoundClass.JBird

                ElseIf .rbtSoundTyping.Checked = True Then
                    SoundIsEnabled = True
                    SoundClass.Enabled = True
                    SoundClass.File = SoundClass.JTyping

                ElseIf .rbtSoundMetal.Checked = True Then
                    SoundIsEnabled = True
                    SoundClass.Enabled = True
                    SoundClass.File = SoundClass.JMetal

                End If

                'Set the Piece Border Style
                If .rbtBorderNone.Checked = True Then
                    ' If none of the three border buttons is checked, PcBorderStyle keeps its
                    ' earlier value, and SetPieceBorder below applies that value again.
                    PcBorderStyle = "None"
                ElseIf .rbtBorderLine.Checked = True Then
                    PcBorderStyle = "Line"
                ElseIf .rbtBorderFrame.Checked = True Then
                    PcBorderStyle = "Frame"
                End If

                SetPieceBorder(PcBorderStyle)

                ' Without the save box the new settings last only as long as this form; with it,
                ' WriteConfig replaces the settings file on disk.
                If .chkSave.Checked = True Then
                    WriteConfig()
                End If

            End With
        End If

        'Clean Up
        objOptionsForm.Hide()
        ' The preview thumbnail made above is disposed explicitly before the dialog itself, so
        ' neither the image nor the form outlives this call.
        objOptionsForm.picPreview.Image.Dispose()
        objOptionsForm.Dispose()

    End Sub

    ''' <summary>
    ''' Loads each background image from its stored path, or clears it when the path is empty. The
    ''' gameboard image object is also assigned to picPBarBack, so the progress bar area shows the
    ''' same picture.
    ''' </summary>
    Private Sub UpdateBackgroundImages()
        Try
            ' VB string comparison treats Nothing and "" as equal, so either value takes the Else
            ' branch and clears the image; any other text goes to Image.FromFile.
            If strBIBorder <> Nothing Then
                Me.pnlBorder.BackgroundImage = Image.FromFile(strBIBorder)
            Else
                Me.pnlBorder.BackgroundImage = Nothing
            End If

            If strBIGameboard <> Nothing Then
                Me.pnlGBSqr.BackgroundImage = Image.FromFile(strBIGameboard)
                Me.picPBarBack.BackgroundImage = Me.pnlGBSqr.BackgroundImage
            Else
                Me.pnlGBSqr.BackgroundImage = Nothing
                Me.picPBarBack.BackgroundImage = Nothing
            End If

            If strBIForm <> Nothing Then
                Me.BackgroundImage = Image.FromFile(strBIForm)
            Else
                Me.BackgroundImage = Nothing
            End If

        Catch ex As Exception
            ' Any failure, such as a missing file or one that is not an image, jumps here and
            ' skips the loads after it; for example, a bad border path leaves the gameboard and
            ' form images unchanged.
            MsgBox(ex.ToString(), MsgBoxStyle.Exclamation, "Update Background Images")
        End Try

    End Sub

    ''' <summary>
    ''' Writes a complete settings file at the given path from the defaults on frmSelectPuzzle. The
    ''' file holds a configuration element with an appSettings element, which contains one add
    ''' element per setting with key and value attributes.
    ''' </summary>
    Private Sub CreateConfig(ByVal args As String)

        ' The three default image paths become empty strings while the file is written and are set
        ' back to Nothing afterwards, so the defaults end the call in the same form they started
        ' in.
        If frmSelectPuzzle.strBIFormDef = Nothing Then
            frmSelectPuzzle.strBIFormDef = ""
        End If
        If frmSelectPuzzle.strBIGameboardDef = Nothing Then
            frmSelectPuzzle.strBIGameboardDef = ""
        End If
        If frmSelectPuzzle.strBIBorderDef = Nothing Then
            frmSelectPuzzle.strBIBorderDef = ""
        End If

        ' Save the document to a file. White space is
        ' being used to make the file more readable.
        Dim writer As XmlTextWriter = Nothing

        Try
            ' Create an XmlTextWriter using a FileStream.
            writer = New XmlTextWriter(args, Nothing)


            ' Write the XML decleration
            writer.WriteStartDocument()

            ' Set the formatting property so the file is nicely formatted.
            writer.Formatting = Formatting.Indented

            ' Start writing any element
            writer.WriteStartElement("configuration")

            ' Start writing any element
            writer.WriteStartElement("appSettings")

            ' Write an element 
            writer.WriteComment("  User application and configured property settings go here.  ")


            writer.WriteStartElement("add")
            writer.WriteAttributeString("key", "BCForm")
            ' Each color is stored as four decimal channel values in A R G B order, separated by
            ' spaces; for example, opaque pure red is written as "255 255 0 0".
            writer.WriteAttributeString("value", frmSelectPuzzle.BCFormDef.A.ToString & " " & frmSelectPuzzle.BCFormDef.R.ToString & " " & frmSelectPuzzle.BCFormDef.G.ToString & " " & frmSelectPuzzle.BCFormDef.B.ToString)
            writer.WriteEndElement()

            writer.WriteStartElement("add")
            writer.WriteAttributeString("key", "BCGameboard")
            writer.WriteAttributeString("value", frmSelectPuzzle.BCGameboardDef.A.ToString & " " & frmSelectPuzzle.BCGameboardDef.R.ToString & " " & frmSelectPuzzle.BCGameboardDef.G.ToString & " " & frmSelectPuzzle.BCGameboardDef.B.ToString)
            writer.WriteEndElement()

            writer.WriteStartElement("add")
            writer.WriteAttributeString("key", "BCDisplay")
            writer.WriteAttributeString("value", frmSelectPuzzle.BCDisplayDef.A.ToString & " " & frmSelectPuzzle.BCDisplayDef.R.ToString & " " & frmSelectPuzzle.BCDisplayDef.G.ToString & " " & frmSelectPuzzle.BCDisplayDef.B.ToString)
            writer.WriteEndElement()

            writer.WriteStartElement("add")
            writer.WriteAttributeString("key", "BCBorder")
            writer.WriteAttributeString("value", frmSelectPuzzle.BCBorderDef.A.ToString & " " & frmSelectPuzzle.BCBorderDef.R.ToString & " " & frmSelectPuzzle.BCBorderDef.G.ToString & " " & frmSelectPuzzle.BCBorderDef.B.ToString)
            writer.WriteEndElement()

            writer.WriteStartElement("add")
            writer.WriteAttributeString("key", "BCMover")
            writer.WriteAttributeString("value", frmSelectPuzzle.BCMoverDef.A.ToString & " " & frmSelectPuzzle.BCMoverDef.R.ToString & " " & frmSelectPuzzle.BCMoverDef.G.ToString & " " & frmSelectPuzzle.BCMoverDef.B.ToString)
            writer.WriteEndElement()

            writer.WriteStartElement("add")
            writer.WriteAttributeString("key", "PcBorderStyle")
            writer.WriteAttributeString("value", frmSelectPuzzle.PcBorderStyleDef.ToString())
            writer.WriteEndElement()

            writer.WriteStartElement("add")
            writer.WriteAttributeString("key", "SoundIsEnabled")
            ' ToString on the Boolean writes "True" or "False".
            writer.WriteAttributeString("value", frmSelectPuzzle.SoundIsEnabledDef.ToString())
            writer.WriteEndElement()

            writer.WriteStartElement("add")
            writer.WriteAttributeString("key", "SoundFile")
            writer.WriteAttributeString("value", frmSelectPuzzle.SoundFileDef.ToString())
            writer.WriteEndElement()

            writer.WriteStartElement("add")
            writer.WriteAttributeString("key", "BIFormFile")
            writer.WriteAttributeString("value", frmSelectPuzzle.strBIFormDef)
            writer.WriteEndElement()

            writer.WriteStartElement("add")
            writer.WriteAttributeString("key", "BIGameboardFile")
            writer.WriteAttributeString("value", frmSelectPuzzle.strBIGameboardDef)
            writer.WriteEndElement()

            writer.WriteStartElement("add")
            writer.WriteAttributeString("key", "BIBorderFile")
            writer.WriteAttributeString("value", frmSelectPuzzle.strBIBorderDef)
            writer.WriteEndElement()

            writer.WriteStartElement("add")
            writer.WriteAttributeString("key", "TrialRelease")
            ' TrialRelease is written as True every time a file is created here, whatever the
            ' current settings are.
            writer.WriteAttributeString("value", True.ToString())
            writer.WriteEndElement()

            ' Close the element.
            writer.WriteEndElement()
            ' Close the element.
            writer.WriteEndElement()
            writer.Flush()
            writer.Close()

        Catch e As Exception
            ' Let the user know what went wrong.
            Console.WriteLine("Exception: {0}", e.ToString())

        Finally
            ' The writer is closed again here so the file handle is released even when a write
            ' throws. Failures are only printed to the console, so the player sees nothing and a
            ' partly written file can remain.
            If Not writer Is Nothing Then
                writer.Close()
            End If
        End Try

        ' Restores Nothing for the paths that were emptied for writing.
        If frmSelectPuzzle.strBIFormDef = "" Then
            frmSelectPuzzle.strBIFormDef = Nothing
        End If
        If frmSelectPuzzle.strBIGameboardDef = "" Then
            frmSelectPuzzle.strBIGameboardDef = Nothing
        End If
        If frmSelectPuzzle.strBIBorderDef = "" Then
            frmSelectPuzzle.strBIBorderDef = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Updates an existing settings file in place, creating it from defaults first if it is
    ''' missing. It then rewrites the value attribute of each add entry whose key it recognizes,
    ''' using this form's current fields, and saves. Keys that are absent from the file are not
    ''' added.
    ''' </summary>
    Private Sub WriteConfig_20060910()

        ' Empty paths are held as "" during the update so the ToString calls below never act on
        ' Nothing; they are set back to Nothing at the end.
        If strBIForm = Nothing Then
            strBIForm = ""
        End If
        If strBIGameboard = Nothing Then
            strBIGameboard = ""
        End If
        If strBIBorder = Nothing Then
            strBIBorder = ""
        End If

        Try
            Dim assem As System.Reflection.Assembly
            assem = System.Reflection.Assembly.GetExecutingAssembly

            Dim strScriptLocation As String = assem.Location
            Dim strLocation As String

            ' The settings file is placed in the folder of the running assembly.
            strLocation = System.IO.Path.GetDirectoryName(strScriptLocation)

            Dim configFile As FileInfo

            ' The file sits in the program's folder and is named after syreza.exe, the name .NET
            ' uses for that program's configuration file.
            configFile = New FileInfo(strLocation & Path.DirectorySeparatorChar & "syreza.exe.config")

            ' A missing file is first created with defaults, so the load below has entries to
            ' update.
            If File.Exists(configFile.ToString()) = False Then CreateConfig(configFile.ToString())

            Dim xmlDoc As New System.Xml.XmlDocument
            ' Setting XmlResolver to Nothing stops the document from fetching external resources,
            ' such as DTDs, while it loads.
            xmlDoc.XmlResolver = Nothing
            xmlDoc.Load(configFile.FullName)

            Dim appsettings As Xml.XmlNode

            ' The loop visits every child node of appSettings, including the comment CreateConfig
            ' writes; that node's Name is "#comment", so the "add" check skips it.
            For Each appsettings In xmlDoc("configuration")("appSettings")

                If appsettings.Name = "add" Then

                    ' Each entry is matched by its key attribute, and only its value attribute
                    ' changes. An add element missing either attribute makes .Value throw, which
                    ' lands in the Catch and skips the Save.
                    If appsettings.Attributes.GetNamedItem("key").Value = "BCForm" Then

                        With appsettings.Attributes.GetNamedItem("value")
                            .Value = BCForm.A.ToString & " " & BCForm.R.ToString & " " & BCForm.G.ToString & " " & BCForm.B.ToString
                        End With

                    End If

                    If appsettings.Name = "add" And appsettings.Attributes.GetNamedItem("key").Value = "BCGameboard" Then
                        With appsettings.Attributes.GetNamedItem("value")
                            .Value = BCGameboard.A.ToString & " " & BCGameboard.R.ToString & " " & BCGameboard.G.ToString & " " & BCGameboard.B.ToString
                        End With
                    End If

                    If appsettings.Name = "add" And appsettings.Attributes.GetNamedItem("key").Value = "BCDisplay" Then
                        With appsettings.Attributes.GetNamedItem("value")
                            .Value = BCDisplay.A.ToString & " " & BCDisplay.R.ToString & " " & BCDisplay.G.ToString & " " & BCDisplay.B.ToString
                        End With
                    End If

                    If appsettings.Name = "add" And appsettings.Attributes.GetNamedItem("key").Value = "BCBorder" Then
                        With appsettings.Attributes.GetNamedItem("value")
                            .Value = BCBorder.A.ToString & " " & BCBorder.R.ToString & " " & BCBorder.G.ToString & " " & BCBorder.B.ToString
                        End With
                    End If

                    If appsettings.Name = "add" And appsettings.Attributes.GetNamedItem("key").Value = "BCMover" Then
                        With appsettings.Attributes.GetNamedItem("value")
                            .Value = BCMover.A.ToString & " " & BCMover.R.ToString & " " & BCMover.G.ToString & " " & BCMover.B.ToString
                        End With
                    End If


                    If appsettings.Name = "add" And appsettings.Attributes.GetNamedItem("key").Value = "PcBorderStyle" Then
                        appsettings.Attributes.GetNamedItem("value").Value = PcBorderStyle.ToString()
                    End If

                    If appsettings.Name = "add" And appsettings.Attributes.GetNamedItem("key").Value = "SoundIsEnabled" Then
                        ' With Option Strict Off the Boolean converts to the string "True" or
                        ' "False" on assignment.
                        appsettings.Attributes.GetNamedItem("value").Value = SoundIsEnabled
                    End If

                    If appsettings.Name = "add" And appsettings.Attributes.GetNamedItem("key").Value = "SoundFile" Then
                        ' Stores whatever text SoundClass.File gives, which is the file chosen in
                        ' Options.
                        appsettings.Attributes.GetNamedItem("value").Value = SoundClass.File.ToString()
                    End If

                    If appsettings.Name = "add" And appsettings.Attributes.GetNamedItem("key").Value = "BIFormFile" Then
                        appsettings.Attributes.GetNamedItem("value").Value = strBIForm.ToString()
                    End If


                    If appsettings.Name = "add" And appsettings.Attributes.GetNamedItem("key").Value = "BIGameboardFile" Then
                        appsettings.Attributes.GetNamedItem("value").Value = strBIGameboard.ToString()
                    End If


                    If appsettings.Name = "add" And appsettings.Attributes.GetNamedItem("key").Value = "BIBorderFile" Then
                        appsettings.Attributes.GetNamedItem("value").Value = strBIBorder.ToString()
                    End If

                    If appsettings.Name = "add" And appsettings.Attributes.GetNamedItem("key").Value = "ReleaseIsFreeware" Then
                        ' Only a file that already contains a ReleaseIsFreeware key gets this
                        ' value; the entries CreateConfig writes use the key TrialRelease instead.
                        appsettings.Attributes.GetNamedItem("value").Value = ReleaseIsFreeware
                    End If

                End If ' appsettings.Name = "add"

            Next appsettings

            ' Writes the whole edited document back over the file; this line runs only if nothing
            ' above it threw.
            xmlDoc.Save(configFile.FullName)

        Catch ex As Exception
            MsgBox("goterror")

        End Try

        ' Restores Nothing for the paths that were held as "" during the update.
        If strBIForm = "" Then
            strBIForm = Nothing
        End If
        If strBIGameboard = "" Then
            strBIGameboard = Nothing
        End If
        If strBIBorder = "" Then
            strBIBorder = Nothing
        End If


    End Sub

    ''' <summary>
    ''' Replaces the settings file rather than editing it: deletes any existing file, then writes a
    ''' new one. A failure is shown to the player and may leave no file.
    ''' </summary>
    Private Sub WriteConfig()


        Try
            Dim assem As System.Reflection.Assembly
            assem = System.Reflection.Assembly.GetExecutingAssembly

            Dim strScriptLocation As String = assem.Location
            Dim strLocation As String

            strLocation = System.IO.Path.GetDirectoryName(strScriptLocation)

            Dim configFile As FileInfo

            ' Uses the same folder and file name as WriteConfig_20060910, so both methods act on
            ' one file.
            configFile = New FileInfo(strLocation & Path.DirectorySeparatorChar & "syreza.exe.config")

            If File.Exists(configFile.ToString()) Then
                ' Resetting the attributes to Normal clears a read-only flag that would otherwise
                ' make File.Delete throw.
                File.SetAttributes(configFile.ToString(), FileAttributes.Normal)
                File.Delete(configFile.ToString())
            End If

            ' Runs only after any old file is gone, and gets the full path as a string.
            ReCreateConfig(configFile.ToString())

        Catch e As Exception
            MsgBox(e.ToString(), MsgBoxStyle.Exclamation, "Save As Default Settings")
        End Try

    End Sub

#End Region

End Class
