' Saves and loads the form's appearance and sound settings as appSettings key/value pairs, and
' picks a title image from the gameboard color. ReCreateConfig writes each color as four decimal
' numbers, A R G B, separated by single spaces. It also writes the border style, the sound flag
' and file, three background image paths and the trial flag. ReadConfig reads the same keys back
' through AppSettingsReader and rebuilds each color by calling ARGBVal once per number. The image
' paths are Nothing in memory when unset but empty strings in the file, so both methods convert
' between the two forms.
Option Strict Off
Option Explicit On
Partial Public Class frmGBSqr54
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Writes the settings to the file path in args, creating or overwriting it; passing Nothing as
	''' the encoding makes XmlTextWriter use UTF-8.
	''' </summary>
	Private Sub ReCreateConfig(ByVal args As String)
        
        ' Verify default values
        If strBIForm = Nothing Then strBIForm = ""
        ' An unset image path is Nothing in memory. It becomes an empty string only while the file
        ' is written and is turned back at the end, so callers still see Nothing afterwards.
        If strBIGameboard = Nothing Then strBIGameboard = ""
        If strBIBorder = Nothing Then strBIBorder = ""
        
        ' Create an XmlTextWriter.
        Dim writer As System.Xml.XmlTextWriter = Nothing
        Try
            ' Any failure from here on, such as an unwritable path, skips the remaining writes and
            ' lands in the Catch, which shows the full exception text.
            writer = New System.Xml.XmlTextWriter(args, Nothing)
            ' Write the Xml declaration. 
            writer.WriteStartDocument()
            ' Set Formatting to Indented
            writer.Formatting = System.Xml.Formatting.Indented
            ' write elements
            writer.WriteStartElement("configuration")
            writer.WriteStartElement("appSettings")
            writer.WriteComment("  User application and configured property settings go here.  ")
            writer.WriteStartElement("add")
            writer.WriteAttributeString("key", "BCForm")
            ' Each color is saved as its A, R, G and B bytes in decimal, for example "255 255 128
            ' 0". ARGBVal depends on exactly this layout of single spaces to split the value
            ' again.
            writer.WriteAttributeString("value", BCForm.A.ToString() + " " + BCForm.R.ToString() + " " + BCForm.G.ToString() + " " + BCForm.B.ToString())
            writer.WriteEndElement()
            writer.WriteStartElement("add")
            writer.WriteAttributeString("key", "BCGameboard")
            writer.WriteAttributeString("value", BCGameboard.A.ToString() + " " + BCGameboard.R.ToString() + " " + BCGameboard.G.ToString() + " " + BCGameboard.B.ToString())
            writer.WriteEndElement()
            writer.WriteStartElement("add")
            writer.WriteAttributeString("key", "BCDisplay")
            writer.WriteAttributeString("value", BCDisplay.A.ToString() + " " + BCDisplay.R.ToString() + " " + BCDisplay.G.ToString() + " " + BCDisplay.B.ToString())
            writer.WriteEndElement()
            writer.WriteStartElement("add")
            writer.WriteAttributeString("key", "BCBorder")
            writer.WriteAttributeString("value", BCBorder.A.ToString() + " " + BCBorder.R.ToString() + " " + BCBorder.G.ToString() + " " + BCBorder.B.ToString())
            writer.WriteEndElement()
            writer.WriteStartElement("add")
            writer.WriteAttributeString("key", "BCMover")
            writer.WriteAttributeString("value", BCMover.A.ToString() + " " + BCMover.R.ToString() + " " + BCMover.G.ToString() + " " + BCMover.B.ToString())
            writer.WriteEndElement()
            writer.WriteStartElement("add")
            writer.WriteAttributeString("key", "PcBorderStyle")
            writer.WriteAttributeString("value", PcBorderStyle.ToString)
            writer.WriteEndElement()
            writer.WriteStartElement("add")
            writer.WriteAttributeString("key", "SoundIsEnabled")
            ' Boolean.ToString gives "True" or "False"; ReadConfig lowercases the value before
            ' comparing, so either form reads back.
            writer.WriteAttributeString("value", SoundIsEnabled.ToString())
            writer.WriteEndElement()
            writer.WriteStartElement("add")
            writer.WriteAttributeString("key", "SoundFile")
            writer.WriteAttributeString("value", SoundClass.File.ToString)
            writer.WriteEndElement()
            writer.WriteStartElement("add")
            writer.WriteAttributeString("key", "BIFormFile")
            writer.WriteAttributeString("value", strBIForm)
            writer.WriteEndElement()
            writer.WriteStartElement("add")
            writer.WriteAttributeString("key", "BIGameboardFile")
            writer.WriteAttributeString("value", strBIGameboard)
            writer.WriteEndElement()
            writer.WriteStartElement("add")
            writer.WriteAttributeString("key", "BIBorderFile")
            writer.WriteAttributeString("value", strBIBorder)
            writer.WriteEndElement()
            writer.WriteStartElement("add")
            writer.WriteAttributeString("key", "TrialRelease")
            ' ReleaseIsFreeware is stored under the key TrialRelease, and ReadConfig reads that
            ' same key back into ReleaseIsFreeware.
            writer.WriteAttributeString("value", ReleaseIsFreeware.ToString)
            writer.WriteEndElement()
            ' These two closes end appSettings and then configuration, in that order, matching the
            ' two start elements above.
            writer.WriteEndElement()
            writer.WriteEndElement()
            writer.Flush()
            writer.Close()
        Catch e As Exception
            MsgBox(e.ToString(), MsgBoxStyle.Exclamation, "Save As Default Settings")
        Finally
            ' The Finally runs on both the success and error paths, so the file is released even
            ' after an exception.
            If Not writer Is Nothing Then writer.Close()
        End Try        ' finally
        
        ' Restore default values
        If strBIForm = "" Then strBIForm = Nothing
        ' Empty paths go back to Nothing, which is also how ReadConfig stores an unset image.
        If strBIGameboard = "" Then strBIGameboard = Nothing
        If strBIBorder = "" Then strBIBorder = Nothing
		
	End Sub
	''' <summary>
	''' Loads the settings through AppSettingsReader, which reads the application's configuration
	''' file rather than a path passed in. GetValue throws when a key is absent, and the Catch then
	''' shows the exception. Settings assigned before the failure keep their new values, while the
	''' later ones stay as they were.
	''' </summary>
	Private Sub ReadConfig()
        Try
            Dim myReader As New System.Configuration.AppSettingsReader()
            Dim BCForm_Str, BCGameboard_Str, BCDisplay_Str, BCBorder_Str, BCMover_Str, soundenabled_str, ReleaseIsFreeware_str As String

            ' Get the colors
            BCForm_Str = myReader.GetValue("BCForm", GetType(System.String))
            BCGameboard_Str = myReader.GetValue("BCGameboard", GetType(System.String))
            BCDisplay_Str = myReader.GetValue("BCDisplay", GetType(System.String))
            BCBorder_Str = myReader.GetValue("BCBorder", GetType(System.String))
            BCMover_Str = myReader.GetValue("BCMover", GetType(System.String))
            ' With Option Strict Off, the Object returned by GetValue is converted implicitly to
            ' the type of each target.
            PcBorderStyle = myReader.GetValue("PcBorderStyle", GetType(System.String))
            soundenabled_str = myReader.GetValue("SoundIsEnabled", GetType(System.String))
            ' Only a case-insensitive "true" enables sound; any other text, including an empty
            ' value, disables it. SoundClass.Enabled is kept in step with the flag.
            If soundenabled_str.ToLower = "true" Then SoundIsEnabled = True Else SoundIsEnabled = False
            SoundClass.Enabled = SoundIsEnabled
            SoundClass.File = myReader.GetValue("SoundFile", GetType(System.String))

            ' Set the colors
            BCForm = System.Drawing.Color.FromArgb(ARGBVal(BCForm_Str, 1), ARGBVal(BCForm_Str, 2), ARGBVal(BCForm_Str, 3), ARGBVal(BCForm_Str, 4))
            ' The Double results from ARGBVal are converted to Integer implicitly. Color.FromArgb
            ' throws when any part is outside 0 to 255, which ends the load in the Catch and
            ' leaves the later settings unread.
            BCGameboard = System.Drawing.Color.FromArgb(ARGBVal(BCGameboard_Str, 1), ARGBVal(BCGameboard_Str, 2), ARGBVal(BCGameboard_Str, 3), ARGBVal(BCGameboard_Str, 4))
            BCDisplay = System.Drawing.Color.FromArgb(ARGBVal(BCDisplay_Str, 1), ARGBVal(BCDisplay_Str, 2), ARGBVal(BCDisplay_Str, 3), ARGBVal(BCDisplay_Str, 4))
            BCBorder = System.Drawing.Color.FromArgb(ARGBVal(BCBorder_Str, 1), ARGBVal(BCBorder_Str, 2), ARGBVal(BCBorder_Str, 3), ARGBVal(BCBorder_Str, 4))
            BCMover = System.Drawing.Color.FromArgb(ARGBVal(BCMover_Str, 1), ARGBVal(BCMover_Str, 2), ARGBVal(BCMover_Str, 3), ARGBVal(BCMover_Str, 4))

            ' Get Background Images
            strBIForm = myReader.GetValue("BIFormFile", GetType(System.String))
            strBIGameboard = myReader.GetValue("BIGameboardFile", GetType(System.String))
            strBIBorder = myReader.GetValue("BIBorderFile", GetType(System.String))
            ' An empty path means no background image and is stored as Nothing, mirroring the
            ' conversion in ReCreateConfig.
            If strBIForm = "" Then strBIForm = Nothing
            If strBIGameboard = "" Then strBIGameboard = Nothing
            If strBIBorder = "" Then strBIBorder = Nothing

            ReleaseIsFreeware_str = myReader.GetValue("TrialRelease", GetType(System.String))
            ' A trial flag of "true", in any case, sets ReleaseIsFreeware and returns before the
            ' activation check. Any other value leaves ReleaseIsFreeware unchanged and goes on to
            ' validation.
            If ReleaseIsFreeware_str.ToLower = "true" Then ReleaseIsFreeware = True : Exit Sub

            ' Check for product activation code
            strProductActivationCode &= " Code " & ActivateCode.ToString
            ' " Code " and ActivateCode are appended to strProductActivationCode before
            ' ValidateProductActivation runs.
            ValidateProductActivation()
        Catch exp As Exception
            MsgBox(exp.ToString)
        End Try
	End Sub
    ''' <summary>
    ''' Returns the Num-th (1 to 4) space-separated number of strARGB as a Double. It first records
    ''' the space indexes in nSpacePos(1) to nSpacePos(3), then cuts each field out with Mid. For
    ''' "255 0 128 64" the spaces are at 3, 5 and 9. Num 1 reads Mid(s,1,3) = "255", Num 3 reads
    ''' Mid(s,6,4) = " 128", and Num 4 reads Mid(s,10) = " 64".
    ''' </summary>
    Function ARGBVal(ByVal strARGB As String, ByVal Num As Integer) As Double
        Dim pctr, posStart, posFinish, ndx As Integer
        pctr = 1

        ' ARGBVal() Calculates the beginning and ending Color Val() marker
        Dim posLength As Integer = strARGB.Length
        posStart = 0
        posFinish = 0
        Dim nSpacePos(3) As Integer
        ' Slot 0 of nSpacePos is unused, because ndx starts at 1 and the three separators fill
        ' slots 1 to 3.
        ndx = 1

        ' The search starts at index 1, so a space at index 0 is never found. Each pass searches
        ' from pctr to the end of the string (count posLength - pctr) and moves pctr one past the
        ' space just found, stopping when no space remains.
        Do While pctr <= posLength And posStart > -1
            posFinish = posLength - pctr
            posStart = strARGB.IndexOf(" ", pctr, posFinish)
            If posStart = -1 Then Exit Do
            nSpacePos(ndx) = posStart
            ndx = ndx + 1
            pctr = posStart + 1
        Loop

        ' A Num outside 1 to 4 matches no case, so the function returns its default of 0.
        Select Case Num
            Case 1
                ' Mid is 1-based while nSpacePos holds 0-based indexes, so fields 2 to 4 start on the
                ' space itself, as in " 0". Val skips that whitespace. An empty string leaves
                ' nSpacePos at zero, so every field reads as 0.
                ARGBVal = Val(Mid(strARGB, 1, nSpacePos(1)))
            Case 2
                ' The length nSpacePos(2) - nSpacePos(1) covers the leading space and the digits,
                ' up to but not including the next space.
                ARGBVal = Val(Mid(strARGB, nSpacePos(1) + 1, nSpacePos(2) - nSpacePos(1)))
            Case 3
                ARGBVal = Val(Mid(strARGB, nSpacePos(2) + 1, nSpacePos(3) - nSpacePos(2)))
            Case 4
                ' With no length given, Mid takes everything to the end of the string.
                ARGBVal = Val(Mid(strARGB, nSpacePos(3) + 1))
        End Select
    End Function
    
    ''' <summary>
    ''' Sets lblTitle.ImageIndex from the gameboard color. ToKnownColor returns a named value only
    ''' for colors created from a known color. A color built with Color.FromArgb, as ReadConfig
    ''' builds it, reports no known color and falls to Case Else, even when its values match a named
    ''' color.
    ''' </summary>
    Private Sub UpdateTitleImage()
        Select Case BCGameboard.ToKnownColor
            Case Drawing.KnownColor.Black
                ' Black is the only case that also looks at the background image, choosing image 0
                ' only for the path held in frmSelectPuzzle.strBIGameboardDef.
                If strBIGameboard = frmSelectPuzzle.strBIGameboardDef Then
                    lblTitle.ImageIndex = 0
                Else
                    lblTitle.ImageIndex = 1
                End If
            Case Drawing.KnownColor.Silver
                lblTitle.ImageIndex = 2
            Case Drawing.KnownColor.Goldenrod
                lblTitle.ImageIndex = 3
            Case Drawing.KnownColor.Wheat
                lblTitle.ImageIndex = 5
            Case Drawing.KnownColor.Navy
                lblTitle.ImageIndex = 7
            Case Drawing.KnownColor.SlateBlue
                lblTitle.ImageIndex = 8
            Case Drawing.KnownColor.Purple
                lblTitle.ImageIndex = 9
            Case Drawing.KnownColor.White
                lblTitle.ImageIndex = 10
            Case Drawing.KnownColor.Gray
                lblTitle.ImageIndex = 2
            Case Drawing.KnownColor.Red
                lblTitle.ImageIndex = 17
            Case Drawing.KnownColor.Maroon
                lblTitle.ImageIndex = 6
            Case Drawing.KnownColor.Yellow
                lblTitle.ImageIndex = 15
            Case Drawing.KnownColor.Olive
                lblTitle.ImageIndex = 20
            Case Drawing.KnownColor.Lime
                lblTitle.ImageIndex = 10
            Case Drawing.KnownColor.Green
                lblTitle.ImageIndex = 16
            Case Drawing.KnownColor.Aqua
                lblTitle.ImageIndex = 10
            Case Drawing.KnownColor.Teal
                lblTitle.ImageIndex = 20
            Case Drawing.KnownColor.DarkSlateGray
                lblTitle.ImageIndex = 4
            Case Drawing.KnownColor.Blue
                lblTitle.ImageIndex = 8
            Case Drawing.KnownColor.Magenta
                lblTitle.ImageIndex = 9
            Case Else
                ' Branches are tested in order and the first match wins. The two ToArgb tests
                ' compare alpha as well, while the R, G, B tests ignore alpha.
                If BCGameboard.ToArgb = -2448096 Then
                    lblTitle.ImageIndex = 3
                ElseIf BCGameboard.ToArgb = -8388480 Then
                    lblTitle.ImageIndex = 9
                ElseIf BCGameboard.R = 96 And BCGameboard.G = 0 And BCGameboard.B = 0 Then
                    lblTitle.ImageIndex = 19
                ElseIf BCGameboard.R = 0 And BCGameboard.G = 64 And BCGameboard.B = 64 Then
                    lblTitle.ImageIndex = 20
                ElseIf BCGameboard.R = 255 And BCGameboard.G = 192 And BCGameboard.B = 192 Then
                    lblTitle.ImageIndex = 14
                ElseIf BCGameboard.R = 255 And BCGameboard.G = 128 And BCGameboard.B = 128 Then
                    lblTitle.ImageIndex = 14
                ElseIf BCGameboard.R = 192 And BCGameboard.G = 0 And BCGameboard.B = 0 Then
                    lblTitle.ImageIndex = 6
                ElseIf BCGameboard.R = 64 And BCGameboard.G = 0 And BCGameboard.B = 0 Then
                    lblTitle.ImageIndex = 19
                ElseIf BCGameboard.R = 255 And BCGameboard.G = 224 And BCGameboard.B = 192 Then
                    lblTitle.ImageIndex = 14
                ElseIf BCGameboard.R = 255 And BCGameboard.G = 192 And BCGameboard.B = 128 Then
                    lblTitle.ImageIndex = 14
                ElseIf BCGameboard.R = 255 And BCGameboard.G = 128 And BCGameboard.B = 0 Then
                    lblTitle.ImageIndex = 3
                ElseIf BCGameboard.R = 192 And BCGameboard.G = 64 And BCGameboard.B = 0 Then
                    lblTitle.ImageIndex = 6
                ElseIf BCGameboard.R = 128 And BCGameboard.G = 64 And BCGameboard.B = 0 Then
                    lblTitle.ImageIndex = 6
                ElseIf BCGameboard.R = 128 And BCGameboard.G = 64 And BCGameboard.B = 64 Then
                    lblTitle.ImageIndex = 6
                ElseIf BCGameboard.R = 255 And BCGameboard.G = 255 And BCGameboard.B = 128 Then
                    lblTitle.ImageIndex = 15
                ElseIf BCGameboard.R = 192 And BCGameboard.G = 192 And BCGameboard.B = 0 Then
                    lblTitle.ImageIndex = 15
                ElseIf BCGameboard.R = 64 And BCGameboard.G = 64 And BCGameboard.B = 0 Then
                    lblTitle.ImageIndex = 20
                ElseIf BCGameboard.R = 128 And BCGameboard.G = 255 And BCGameboard.B = 128 Then
                    lblTitle.ImageIndex = 10
                ElseIf BCGameboard.R = 0 And BCGameboard.G = 192 And BCGameboard.B = 0 Then
                    lblTitle.ImageIndex = 16
                ElseIf BCGameboard.R = 0 And BCGameboard.G = 64 And BCGameboard.B = 0 Then
                    lblTitle.ImageIndex = 20
                ElseIf BCGameboard.R = 0 And BCGameboard.G = 192 And BCGameboard.B = 192 Then
                    lblTitle.ImageIndex = 10
                ElseIf BCGameboard.R = 0 And BCGameboard.G = 64 And BCGameboard.B = 64 Then
                    lblTitle.ImageIndex = 20
                ElseIf BCGameboard.R = 128 And BCGameboard.G = 128 And BCGameboard.B = 255 Then
                    lblTitle.ImageIndex = 8
                ElseIf BCGameboard.R = 0 And BCGameboard.G = 0 And BCGameboard.B = 192 Then
                    lblTitle.ImageIndex = 7
                ElseIf BCGameboard.R = 0 And BCGameboard.G = 0 And BCGameboard.B = 64 Then
                    lblTitle.ImageIndex = 11
                ElseIf BCGameboard.R = 192 And BCGameboard.G = 0 And BCGameboard.B = 192 Then
                    lblTitle.ImageIndex = 9
                ElseIf BCGameboard.R = 64 And BCGameboard.G = 0 And BCGameboard.B = 64 Then
                    lblTitle.ImageIndex = 11
                ElseIf CInt(BCGameboard.R) + BCGameboard.G + BCGameboard.B >= 638 Then
                    lblTitle.ImageIndex = 10
                ElseIf CInt(BCGameboard.R) + BCGameboard.G + BCGameboard.B <= 192 Then
                    lblTitle.ImageIndex = 11
                Else
                    lblTitle.ImageIndex = 11
                End If
        End Select
    End Sub

End Class
