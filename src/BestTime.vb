' Keeps four ten-slot best-time tables, one per puzzle shape, in shared arrays and stores them as
' an XML file at BTFilename. ReadData loads the file into the arrays. It creates the file from
' blank slots when it is absent, and it deletes the file and blanks the tables when the file
' cannot be parsed. IsTopTen places the shared Player result into the matching table, ordered by
' time and then by moves, asks for a name, shifts lower entries down and saves at once. Only the
' time text goes to the file, so ToTimeStr and ToTimeSpan convert between the stored string and
' the TimeSpan used for comparison.
Imports System.Xml

Public Class BestTime
    ''' <summary>
    ''' One table row. TimeSpan is never written to the file: ReadData rebuilds it from TimeStr, and
    ''' IsTopTen rebuilds TimeStr from TimeSpan, so the two must always describe the same time.
    ''' </summary>
    Public Structure BT
        Public Rank As Integer
        Public Name As String
        Public TimeStr As String
        Public Moves As Integer
        Public Image As String
        Public TimeSpan As TimeSpan
    End Structure

    ''' <summary>
    ''' A bound of 10 gives indices 0 to 10. The loops here run from 1 to 10, so a slot number
    ''' equals its rank.
    ''' </summary>
    Public Shared Simple(10) As BT
    Public Shared Standard(10) As BT
    Public Shared Extreme(10) As BT
    Public Shared Genius(10) As BT

    ''' <summary>
    ''' Set during shared field initialization, so every method here reads, writes and deletes this
    ''' one path.
    ''' </summary>
    Public Shared BTFilename As String = frmSelectPuzzle.strSavePath & "BestTime.log"

    ' Name starts empty, so a first record whose name prompt is not closed with OK is saved with
    ' no name.
    Public Shared Player As BT = New BT With {.Name = ""}

    ''' <summary>
    ''' Starts over. It removes any existing file, blanks all four tables in memory and writes them
    ''' out, so the arrays and the file agree afterwards.
    ''' </summary>
    Public Shared Sub CreateData()
        If System.IO.File.Exists(BTFilename) = True Then
            ' File.Delete throws on a read-only file, so the attributes are cleared first.
            System.IO.File.SetAttributes(BTFilename, IO.FileAttributes.Normal)
            System.IO.File.Delete(BTFilename)
        End If

        ResetBestTimeData()

        SaveData()
    End Sub

    ''' <summary>
    ''' Rewrites the whole file from the arrays. The old file is deleted before writing, so a
    ''' failure part way leaves no file or a truncated one. ReadData then recreates a missing file,
    ''' or deletes an unparsable one and resets the tables.
    ''' </summary>
    Public Shared Sub SaveData()
        Dim strXMLFile As String
        Dim txtXMLFile As XmlTextWriter = Nothing
        Dim i As Integer
        strXMLFile = BTFilename

        If System.IO.File.Exists(strXMLFile) = True Then
            System.IO.File.SetAttributes(strXMLFile, IO.FileAttributes.Normal)
            System.IO.File.Delete(strXMLFile)
        End If

        Try
            txtXMLFile = New XmlTextWriter(strXMLFile, Nothing)
            txtXMLFile.WriteStartDocument()
            txtXMLFile.Formatting = Formatting.Indented

            txtXMLFile.WriteStartElement("BestTime")

            'BEST TIME SIMPLE SQUARE
            txtXMLFile.WriteStartElement("SimpleSquare")

            ' Attributes are written in the order Rank, Name, Time, Moves, Image. ReadData reads
            ' them by position, so this order must match there. Rank comes from the loop index,
            ' not the Rank field.
            For i = 1 To 10
                txtXMLFile.WriteStartElement("Simple", Nothing)
                txtXMLFile.WriteAttributeString("Rank", i.ToString)
                ' ToString is called on Name, TimeStr and Image, so each slot must already hold
                ' non-null strings, as ResetBestTimeData or ReadData leave them.
                txtXMLFile.WriteAttributeString("Name", Simple(i).Name.ToString)
                txtXMLFile.WriteAttributeString("Time", Simple(i).TimeStr.ToString)
                txtXMLFile.WriteAttributeString("Moves", Simple(i).Moves.ToString)
                txtXMLFile.WriteAttributeString("Image", Simple(i).Image.ToString)
                txtXMLFile.WriteEndElement()
            Next

            txtXMLFile.WriteEndElement()

            'BEST TIME STANDARD SQUARE
            txtXMLFile.WriteStartElement("StandardSquare")

            For i = 1 To 10
                txtXMLFile.WriteStartElement("Standard", Nothing)
                txtXMLFile.WriteAttributeString("Rank", i.ToString)
                txtXMLFile.WriteAttributeString("Name", Standard(i).Name.ToString)
                txtXMLFile.WriteAttributeString("Time", Standard(i).TimeStr.ToString)
                txtXMLFile.WriteAttributeString("Moves", Standard(i).Moves.ToString)
                txtXMLFile.WriteAttributeString("Image", Standard(i).Image.ToString)
                txtXMLFile.WriteEndElement()
            Next

            txtXMLFile.WriteEndElement()

            'BEST TIME EXTREME SQUARE
            txtXMLFile.WriteStartElement("ExtremeSquare")

            For i = 1 To 10
                txtXMLFile.WriteStartElement("Extreme", Nothing)
                txtXMLFile.WriteAttributeString("Rank", i.ToString)
                txtXMLFile.WriteAttributeString("Name", Extreme(i).Name.ToString)
                txtXMLFile.WriteAttributeString("Time", Extreme(i).TimeStr.ToString)
                txtXMLFile.WriteAttributeString("Moves", Extreme(i).Moves.ToString)
                txtXMLFile.WriteAttributeString("Image", Extreme(i).Image.ToString)
                txtXMLFile.WriteEndElement()
            Next

            txtXMLFile.WriteEndElement()

            'BEST TIME GENIUS SQUARE
            txtXMLFile.WriteStartElement("GeniusSquare")

            For i = 1 To 10
                txtXMLFile.WriteStartElement("Genius", Nothing)
                txtXMLFile.WriteAttributeString("Rank", i.ToString)
                txtXMLFile.WriteAttributeString("Name", Genius(i).Name.ToString)
                txtXMLFile.WriteAttributeString("Time", Genius(i).TimeStr.ToString)
                txtXMLFile.WriteAttributeString("Moves", Genius(i).Moves.ToString)
                txtXMLFile.WriteAttributeString("Image", Genius(i).Image.ToString)
                txtXMLFile.WriteEndElement()
            Next

            txtXMLFile.WriteEndElement()

            txtXMLFile.WriteEndElement()

            txtXMLFile.Flush()
            txtXMLFile.Close()

        Catch ex As Exception
            ' Any write error is reported in a message box instead of being thrown to the caller.
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "BestTime.SaveData")
        Finally
            ' Closes the writer on the error path too, so the file is not left open.
            If txtXMLFile Is Nothing = False Then
                txtXMLFile.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Fills the arrays from the file, or, when no file exists, lets CreateData write blank tables
    ''' and return.
    ''' </summary>
    Public Shared Sub ReadData()
        If System.IO.File.Exists(BTFilename) = False Then
            CreateData()
            Exit Sub
        End If

        Dim i As Integer
        Dim xNode As XmlNode
        Dim xDoc As XmlDocument

        Try
            xDoc = New XmlDocument
            xDoc.Load(BTFilename)

            'BEST TIME SIMPLE SQUARE
            For Each xNode In xDoc("BestTime")("SimpleSquare")
                ' The Rank attribute chooses the slot, so element order in the file does not
                ' matter. A rank outside 0 to 10, a non-numeric value or a missing group element
                ' throws, and the Catch below handles it.
                i = CInt(xNode.Attributes.Item(0).Value)

                Simple(i).Rank = i
                Simple(i).Name = xNode.Attributes.Item(1).Value
                Simple(i).TimeStr = xNode.Attributes.Item(2).Value
                Simple(i).Moves = CInt(xNode.Attributes.Item(3).Value)
                Simple(i).Image = xNode.Attributes.Item(4).Value

                ' Only the text form is stored, so the comparable TimeSpan is rebuilt here.
                Simple(i).TimeSpan = ToTimeSpan(Simple(i).TimeStr)
            Next

            'BEST TIME STANDARD SQUARE
            For Each xNode In xDoc("BestTime")("StandardSquare")
                i = CInt(xNode.Attributes.Item(0).Value)

                Standard(i).Rank = i
                Standard(i).Name = xNode.Attributes.Item(1).Value
                Standard(i).TimeStr = xNode.Attributes.Item(2).Value
                Standard(i).Moves = CInt(xNode.Attributes.Item(3).Value)
                Standard(i).Image = xNode.Attributes.Item(4).Value

                Standard(i).TimeSpan = ToTimeSpan(Standard(i).TimeStr)
            Next

            'BEST TIME EXTREME SQUARE
            For Each xNode In xDoc("BestTime")("ExtremeSquare")
                i = CInt(xNode.Attributes.Item(0).Value)

                Extreme(i).Rank = i
                Extreme(i).Name = xNode.Attributes.Item(1).Value
                Extreme(i).TimeStr = xNode.Attributes.Item(2).Value
                Extreme(i).Moves = CInt(xNode.Attributes.Item(3).Value)
                Extreme(i).Image = xNode.Attributes.Item(4).Value

                Extreme(i).TimeSpan = ToTimeSpan(Extreme(i).TimeStr)
            Next

            'BEST TIME GENIUS SQUARE
            For Each xNode In xDoc("BestTime")("GeniusSquare")
                i = CInt(xNode.Attributes.Item(0).Value)

                Genius(i).Rank = i
                Genius(i).Name = xNode.Attributes.Item(1).Value
                Genius(i).TimeStr = xNode.Attributes.Item(2).Value
                Genius(i).Moves = CInt(xNode.Attributes.Item(3).Value)
                Genius(i).Image = xNode.Attributes.Item(4).Value

                Genius(i).TimeSpan = ToTimeSpan(Genius(i).TimeStr)
            Next

        Catch ex As Exception
            ' Slots already loaded are discarded: the file is deleted and all tables are blanked.
            ' No new file is written here, so the next ReadData finds none and creates a fresh
            ' one.
            If System.IO.File.Exists(BTFilename) = True Then
                System.IO.File.SetAttributes(BTFilename, IO.FileAttributes.Normal)
                System.IO.File.Delete(BTFilename)

                ResetBestTimeData()
            End If

            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "BestTime.ReadData")
        End Try
    End Sub

    ''' <summary>
    ''' Blanks every slot. A zero TimeSpan is what IsTopTen treats as an empty slot.
    ''' </summary>
    Private Shared Sub ResetBestTimeData()
        Dim i As Integer

        For i = 1 To 10
            Simple(i).Rank = i
            Simple(i).Name = ""
            Simple(i).TimeSpan = TimeSpan.FromSeconds(0)
            ' This text parses back to zero through ToTimeSpan. For example, t1 = 2 gives days
            ' from "00", and hours, minutes and seconds each read as "00".
            Simple(i).TimeStr = "00.00:00:00"
            Simple(i).Moves = 0
            Simple(i).Image = ""
        Next

        For i = 1 To 10
            Standard(i).Rank = i
            Standard(i).Name = ""
            Standard(i).TimeSpan = TimeSpan.FromSeconds(0)
            Standard(i).TimeStr = "00.00:00:00"
            Standard(i).Moves = 0
            Standard(i).Image = ""
        Next

        For i = 1 To 10
            Extreme(i).Rank = i
            Extreme(i).Name = ""
            Extreme(i).TimeSpan = TimeSpan.FromSeconds(0)
            Extreme(i).TimeStr = "00.00:00:00"
            Extreme(i).Moves = 0
            Extreme(i).Image = ""
        Next

        For i = 1 To 10
            Genius(i).Rank = i
            Genius(i).Name = ""
            Genius(i).TimeSpan = TimeSpan.FromSeconds(0)
            Genius(i).TimeStr = "00.00:00:00"
            Genius(i).Moves = 0
            Genius(i).Image = ""
        Next
    End Sub
    ''' <summary>
    ''' Returns True and records the result when Player ranks in the table named by Shape. An
    ''' unmatched Shape leaves the function at its default of False. Player's TimeSpan, Moves and
    ''' Image must be set before the call.
    ''' </summary>
    Public Shared Function IsTopTen(ByVal Shape As String, ByVal DisplayInfo As String) As Boolean
        ' Created before the shape is known and disposed at the end on every path, including when
        ' no record is made.
        Dim fInputBox As New syreza.frmInputBox
        fInputBox.Title = "Congratulations!"
        fInputBox.Message = "It's a new record!" & ControlChars.CrLf & ControlChars.CrLf & DisplayInfo
        fInputBox.Prompt = "Enter your name (20 characters max): "
        fInputBox.MaxChar = 20

        Dim i, nRank As Integer

        Select Case Shape
            Case "Simple Square"
                nRank = 0
                ' Takes the first slot that is empty or holds a slower time. Nonzero entries stay
                ' sorted by time, and empty slots stay at the end, since an entry is never placed
                ' past the first empty slot. If slots 1 to 3 hold 0:40, 0:55 and 1:10 and Player
                ' has 1:00, the scan stops at 3.
                For i = 1 To 10
                    ' An empty slot means every faster entry has already been passed, so the
                    ' result takes it.
                    If Simple(i).TimeSpan.TotalSeconds <= 0.0 Then
                        nRank = i
                        Exit For
                    End If

                    Select Case System.TimeSpan.Compare(Player.TimeSpan, Simple(i).TimeSpan)
                        Case -1
                            nRank = i
                            Exit For
                        ' On equal time, fewer moves wins the slot and equal or more moves goes
                        ' on to the next slot, as a slower time does. If slot 1 holds 0.0:0:50
                        ' and slot 2 holds 0.0:1:0 with 30 moves, a 1:00 finish ranks 2 with 25
                        ' moves and 3 with 35.
                        Case 0
                            If Player.Moves < Simple(i).Moves Then
                                nRank = i
                                Exit For
                            End If
                    End Select
                Next

                ' nRank stays 0 when all ten slots hold faster or equal-but-no-worse results.
                If nRank > 0 AndAlso nRank <= 10 Then
                    IsTopTen = True

                    ' On Cancel, Player.Name keeps whatever it held before, so the name entered
                    ' for an earlier record is reused.
                    If fInputBox.ShowDialog() = DialogResult.OK Then
                        Player.Name = fInputBox.tbxInput.Text
                    End If

                    ' Copies run from the bottom up, so each entry is moved before its slot is
                    ' overwritten. The old slot 10 entry is dropped. With nRank = 3, slot 10 takes
                    ' 9, down to slot 4 taking 3. Rank is not copied, because it already equals
                    ' the index.
                    For i = 10 To nRank + 1 Step -1
                        Simple(i).Name = Simple(i - 1).Name
                        Simple(i).TimeSpan = Simple(i - 1).TimeSpan
                        ' Regenerated from the TimeSpan, so a shifted blank "00.00:00:00" becomes
                        ' "0.0:0:0", which still parses to zero.
                        Simple(i).TimeStr = ToTimeStr(Simple(i).TimeSpan)
                        Simple(i).Moves = Simple(i - 1).Moves
                        Simple(i).Image = Simple(i - 1).Image
                    Next

                    Simple(nRank).Name = Player.Name
                    Simple(nRank).TimeSpan = Player.TimeSpan
                    Simple(nRank).TimeStr = ToTimeStr(Simple(nRank).TimeSpan)
                    Simple(nRank).Moves = Player.Moves
                    Simple(nRank).Image = Player.Image

                    ' Written at once, so the new record survives even if the program ends before
                    ' any later save.
                    SaveData()
                Else
                    IsTopTen = False
                End If

            ' Same ranking, tie rule, shift and save as the Simple Square case, applied to the
            ' Standard table.
            Case "Standard Square"
                nRank = 0
                For i = 1 To 10
                    If Standard(i).TimeSpan.TotalSeconds <= 0.0 Then
                        nRank = i
                        Exit For
                    End If

                    Select Case System.TimeSpan.Compare(Player.TimeSpan, Standard(i).TimeSpan)
                        Case -1
                            nRank = i
                            Exit For
                        Case 0
                            If Player.Moves < Standard(i).Moves Then
                                nRank = i
                                Exit For
                            End If
                    End Select
                Next

                If nRank > 0 AndAlso nRank <= 10 Then
                    IsTopTen = True

                    If fInputBox.ShowDialog() = DialogResult.OK Then
                        Player.Name = fInputBox.tbxInput.Text
                    End If

                    For i = 10 To nRank + 1 Step -1
                        Standard(i).Name = Standard(i - 1).Name
                        Standard(i).TimeSpan = Standard(i - 1).TimeSpan
                        Standard(i).TimeStr = ToTimeStr(Standard(i).TimeSpan)
                        Standard(i).Moves = Standard(i - 1).Moves
                        Standard(i).Image = Standard(i - 1).Image
                    Next

                    Standard(nRank).Name = Player.Name
                    Standard(nRank).TimeSpan = Player.TimeSpan
                    Standard(nRank).TimeStr = ToTimeStr(Standard(nRank).TimeSpan)
                    Standard(nRank).Moves = Player.Moves
                    Standard(nRank).Image = Player.Image

                    SaveData()
                Else
                    IsTopTen = False
                End If

            ' Same steps again on the Extreme table.
            Case "Extreme Square"
                nRank = 0
                For i = 1 To 10
                    If Extreme(i).TimeSpan.TotalSeconds <= 0.0 Then
                        nRank = i
                        Exit For
                    End If

                    Select Case System.TimeSpan.Compare(Player.TimeSpan, Extreme(i).TimeSpan)
                        Case -1
                            nRank = i
                            Exit For
                        Case 0
                            If Player.Moves < Extreme(i).Moves Then
                                nRank = i
                                Exit For
                            End If
                    End Select
                Next

                If nRank > 0 AndAlso nRank <= 10 Then
                    IsTopTen = True

                    If fInputBox.ShowDialog() = DialogResult.OK Then
                        Player.Name = fInputBox.tbxInput.Text
                    End If

                    For i = 10 To nRank + 1 Step -1
                        Extreme(i).Name = Extreme(i - 1).Name
                        Extreme(i).TimeSpan = Extreme(i - 1).TimeSpan
                        Extreme(i).TimeStr = ToTimeStr(Extreme(i).TimeSpan)
                        Extreme(i).Moves = Extreme(i - 1).Moves
                        Extreme(i).Image = Extreme(i - 1).Image
                    Next

                    Extreme(nRank).Name = Player.Name
                    Extreme(nRank).TimeSpan = Player.TimeSpan
                    Extreme(nRank).TimeStr = ToTimeStr(Extreme(nRank).TimeSpan)
                    Extreme(nRank).Moves = Player.Moves
                    Extreme(nRank).Image = Player.Image

                    SaveData()
                Else
                    IsTopTen = False
                End If

            ' Same steps again on the Genius table.
            Case "Genius Square"
                nRank = 0
                For i = 1 To 10
                    If Genius(i).TimeSpan.TotalSeconds <= 0.0 Then
                        nRank = i
                        Exit For
                    End If

                    Select Case System.TimeSpan.Compare(Player.TimeSpan, Genius(i).TimeSpan)
                        Case -1
                            nRank = i
                            Exit For
                        Case 0
                            If Player.Moves < Genius(i).Moves Then
                                nRank = i
                                Exit For
                            End If
                    End Select
                Next

                If nRank > 0 AndAlso nRank <= 10 Then
                    IsTopTen = True

                    If fInputBox.ShowDialog() = DialogResult.OK Then
                        Player.Name = fInputBox.tbxInput.Text
                    End If

                    For i = 10 To nRank + 1 Step -1
                        Genius(i).Name = Genius(i - 1).Name
                        Genius(i).TimeSpan = Genius(i - 1).TimeSpan
                        Genius(i).TimeStr = ToTimeStr(Genius(i).TimeSpan)
                        Genius(i).Moves = Genius(i - 1).Moves
                        Genius(i).Image = Genius(i - 1).Image
                    Next

                    Genius(nRank).Name = Player.Name
                    Genius(nRank).TimeSpan = Player.TimeSpan
                    Genius(nRank).TimeStr = ToTimeStr(Genius(nRank).TimeSpan)
                    Genius(nRank).Moves = Player.Moves
                    Genius(nRank).Image = Player.Image

                    SaveData()
                Else
                    IsTopTen = False
                End If
        End Select
        fInputBox.Dispose()
    End Function
    ''' <summary>
    ''' Produces "days.hours:minutes:seconds" with no zero padding, and drops the milliseconds. For
    ''' example, 65 seconds gives "0.0:1:5". Days are kept, so spans of 24 hours or more survive the
    ''' round trip.
    ''' </summary>
    Public Shared Function ToTimeStr(ByVal tTimeSpan As TimeSpan) As String
        Dim nDays, nHours, nMinutes, nSeconds As Integer
        Dim TempTime As String(), Temp As String

        nDays = tTimeSpan.Days
        nHours = tTimeSpan.Hours
        nMinutes = tTimeSpan.Minutes
        nSeconds = tTimeSpan.Seconds

        TempTime = New String() {nDays.ToString, ".", nHours.ToString, ":", nMinutes.ToString, ":", nSeconds.ToString}
        Temp = String.Concat(TempTime)

        Return Temp
    End Function

    ''' <summary>
    ''' Parses the text made by ToTimeStr, or the same form without the days part. Nothing or empty
    ''' text yields zero, which marks an empty slot.
    ''' </summary>
    Public Shared Function ToTimeSpan(ByVal TimeStr As String) As TimeSpan
        Dim nDays, nHours, nMinutes, nSeconds As Integer
        Dim t1, t2, t3 As Integer

        If TimeStr = Nothing Or Len(TimeStr) = 0 Then Return TimeSpan.FromSeconds(0)

        ' IndexOf is zero-based while Mid is one-based, so each field starts two characters after
        ' its separator index.
        t1 = TimeStr.IndexOf(".")
        t2 = TimeStr.IndexOf(":")
        t3 = TimeStr.LastIndexOf(":")

        If t1 > 0 Then
            ' Val reads leading digits and stops at the next separator, so a length that runs into
            ' ":" does no harm. For "0.0:1:5", t1 = 1 and t2 = 3, so Mid(TimeStr, 3, 2) = "0:" and
            ' gives 0 hours.
            nDays = CInt(Val(Mid(TimeStr, 1, t1)))
            nHours = CInt(Val(Mid(TimeStr, t1 + 2, t2 - t1)))
        Else
            nDays = 0
            ' Without a dot, or with a dot at index 0, the text is taken as "h:m:s". For "1:2:3",
            ' hours come from Mid(TimeStr, 1, 1) = "1".
            nHours = CInt(Val(Mid(TimeStr, 1, t2)))
        End If

        ' For "0.0:1:5", t2 = 3 and t3 = 5, so minutes come from "1:" and seconds from "5", giving
        ' 65 seconds in total.
        nMinutes = CInt(Val(Mid(TimeStr, t2 + 2, t3 - t2)))
        nSeconds = CInt(Val(Mid(TimeStr, t3 + 2)))

        Return TimeSpan.FromDays(nDays).Add(TimeSpan.FromHours(nHours)).Add(TimeSpan.FromMinutes(nMinutes)).Add(TimeSpan.FromSeconds(nSeconds))
    End Function

End Class
