' Shows a ten-row best-time table for one of four puzzle levels: Simple, Standard, Extreme and
' Genius. The caller sets Level before the form loads, and Load uses it to pick the first table.
' After that, clickable tab labels switch between tables. Each level has its own panel of tab
' labels, but all levels share one set of row labels: rank (lblR), name (lblN), time (lblT), moves
' (lblM) and image (lblI). Each Show method makes exactly one tab panel visible and then calls a
' ShowBestTime method. That method overwrites every shared row label from the matching BestTime
' array, entries 1 through 10.
Partial Public Class frmBestTime
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent creates the panels and labels that Load and the Show methods use, so it
    ''' must run before the form is shown and Load fires.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' Longest name shown in a row. Mid(s, 1, 20) keeps characters 1 to 20, so a 25-character name
    ''' loses its last 5 and a 12-character name is shown whole.
    ''' </summary>
    Private Const MaxName As Integer = 20
    ''' <summary>
    ''' Longest image text shown in a row, cut with Mid the same way as names, so a 40-character
    ''' value shows only its first 30.
    ''' </summary>
    Private Const MaxImage As Integer = 30

    ' Standard Or Simple Or Extreme Or Genius
    Public Level As String

    ''' <summary>
    ''' Picks the table to show on open from Level, which the caller must set before the form loads.
    ''' Only the four exact strings below select a table. Any other value, including Nothing, runs
    ''' no Show method, so the panels keep their designer visibility and the row labels keep their
    ''' designer text.
    ''' </summary>
    Private Sub frmBestTime_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each case must match the whole string, including the " Square" suffix.
        Select Case Level
            Case "Simple Square"
                ShowSimple()
            Case "Standard Square"
                ShowStandard()
            Case "Extreme Square"
                ShowExtreme()
            Case "Genius Square"
                ShowGenius()
        End Select
    End Sub
    ''' <summary>
    ''' Tab 1 means the Simple table. This tab label exists on the Standard, Extreme and Genius
    ''' panels; the Simple panel has no Tab 1 of its own, because that table is already showing.
    ''' </summary>
    Private Sub lblTab1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblStandardTab1.Click, lblExtremeTab1.Click, lblGeniusTab1.Click
        ShowSimple()
    End Sub
    ''' <summary>
    ''' Tab 2 switches to the Standard table; its labels live on every panel except the Standard
    ''' one.
    ''' </summary>
    Private Sub lblTab2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSimpleTab2.Click, lblExtremeTab2.Click, lblGeniusTab2.Click
        ShowStandard()
    End Sub
    ''' <summary>
    ''' Tab 3 switches to the Extreme table; its labels live on every panel except the Extreme one.
    ''' </summary>
    Private Sub lblTab3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSimpleTab3.Click, lblStandardTab3.Click, lblGeniusTab3.Click
        ShowExtreme()
    End Sub
    ''' <summary>
    ''' Tab 4 switches to the Genius table; its labels live on every panel except the Genius one.
    ''' </summary>
    Private Sub lblTab4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSimpleTab4.Click, lblStandardTab4.Click, lblExtremeTab4.Click
        ShowGenius()
    End Sub

    ''' <summary>
    ''' Hover highlight for the Tab 1 labels. All three labels are recolored rather than only the
    ''' sender, so the one on the visible panel turns black. MouseMove fires again on every pointer
    ''' movement, so the color is simply set again each time.
    ''' </summary>
    Private Sub lblTab1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblStandardTab1.MouseMove, lblExtremeTab1.MouseMove, lblGeniusTab1.MouseMove
        lblStandardTab1.ForeColor = Color.Black
        lblExtremeTab1.ForeColor = Color.Black
        lblGeniusTab1.ForeColor = Color.Black
    End Sub
    ''' <summary>
    ''' Returns every Tab 1 label to LightGray, the resting color, when the pointer leaves any of
    ''' them.
    ''' </summary>
    Private Sub lblTab1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblStandardTab1.MouseLeave, lblExtremeTab1.MouseLeave, lblGeniusTab1.MouseLeave
        lblStandardTab1.ForeColor = Color.LightGray
        lblExtremeTab1.ForeColor = Color.LightGray
        lblGeniusTab1.ForeColor = Color.LightGray
    End Sub

    ''' <summary>
    ''' Hover highlight for the Tab 2 labels, built the same way as for Tab 1.
    ''' </summary>
    Private Sub lblTab2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblSimpleTab2.MouseMove, lblExtremeTab2.MouseMove, lblGeniusTab2.MouseMove
        lblSimpleTab2.ForeColor = Color.Black
        lblExtremeTab2.ForeColor = Color.Black
        lblGeniusTab2.ForeColor = Color.Black
    End Sub
    ''' <summary>
    ''' Returns the Tab 2 labels to LightGray when the pointer leaves.
    ''' </summary>
    Private Sub lblTab2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSimpleTab2.MouseLeave, lblExtremeTab2.MouseLeave, lblGeniusTab2.MouseLeave
        lblSimpleTab2.ForeColor = Color.LightGray
        lblExtremeTab2.ForeColor = Color.LightGray
        lblGeniusTab2.ForeColor = Color.LightGray
    End Sub

    ''' <summary>
    ''' Hover highlight for the Tab 3 labels, built the same way as for Tab 1.
    ''' </summary>
    Private Sub lblTab3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblSimpleTab3.MouseMove, lblStandardTab3.MouseMove, lblGeniusTab3.MouseMove
        lblSimpleTab3.ForeColor = Color.Black
        lblStandardTab3.ForeColor = Color.Black
        lblGeniusTab3.ForeColor = Color.Black
    End Sub
    ''' <summary>
    ''' Returns the Tab 3 labels to LightGray when the pointer leaves.
    ''' </summary>
    Private Sub lblTab3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSimpleTab3.MouseLeave, lblStandardTab3.MouseLeave, lblGeniusTab3.MouseLeave
        lblSimpleTab3.ForeColor = Color.LightGray
        lblStandardTab3.ForeColor = Color.LightGray
        lblGeniusTab3.ForeColor = Color.LightGray
    End Sub

    ''' <summary>
    ''' Hover highlight for the Tab 4 labels, built the same way as for Tab 1.
    ''' </summary>
    Private Sub lblTab4_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblSimpleTab4.MouseMove, lblStandardTab4.MouseMove, lblExtremeTab4.MouseMove
        lblSimpleTab4.ForeColor = Color.Black
        lblStandardTab4.ForeColor = Color.Black
        lblExtremeTab4.ForeColor = Color.Black
    End Sub
    ''' <summary>
    ''' Returns the Tab 4 labels to LightGray when the pointer leaves.
    ''' </summary>
    Private Sub lblTab4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSimpleTab4.MouseLeave, lblStandardTab4.MouseLeave, lblExtremeTab4.MouseLeave
        lblSimpleTab4.ForeColor = Color.LightGray
        lblStandardTab4.ForeColor = Color.LightGray
        lblExtremeTab4.ForeColor = Color.LightGray
    End Sub

    ''' <summary>
    ''' Shows only the Simple tab panel, so the tabs on screen lead to the other three levels. The
    ''' rows are refilled afterwards because the row labels are shared with every level.
    ''' </summary>
    Private Sub ShowSimple()
        pnlSimpleTabs.Show()
        pnlStandardTabs.Hide()
        pnlExtremeTabs.Hide()
        pnlGeniusTabs.Hide()
        ' Overwrites all five columns in all ten rows, so nothing from the table shown before is
        ' left behind.
        ShowBestTimeSimple()
    End Sub
    ''' <summary>
    ''' Shows only the Standard tab panel, then refills the shared rows from the Standard entries.
    ''' </summary>
    Private Sub ShowStandard()
        pnlSimpleTabs.Hide()
        pnlStandardTabs.Show()
        pnlExtremeTabs.Hide()
        pnlGeniusTabs.Hide()
        ShowBestTimeStandard()
    End Sub
    ''' <summary>
    ''' Shows only the Extreme tab panel, then refills the shared rows from the Extreme entries.
    ''' </summary>
    Private Sub ShowExtreme()
        pnlSimpleTabs.Hide()
        pnlStandardTabs.Hide()
        pnlExtremeTabs.Show()
        pnlGeniusTabs.Hide()
        ShowBestTimeExtreme()
    End Sub
    ''' <summary>
    ''' Shows only the Genius tab panel, then refills the shared rows from the Genius entries.
    ''' </summary>
    Private Sub ShowGenius()
        pnlSimpleTabs.Hide()
        pnlStandardTabs.Hide()
        pnlExtremeTabs.Hide()
        pnlGeniusTabs.Show()
        ShowBestTimeGenius()
    End Sub

    ''' <summary>
    ''' Fills the ten shared rows from BestTime.Simple, reading entries 1 through 10 in that order,
    ''' with row n taken from entry n. Entry 0 is never read. Each column is written from top to
    ''' bottom in its own block, one row after another.
    ''' </summary>
    Private Sub ShowBestTimeSimple()
        ' Rank is copied exactly as stored; the form does not number the rows itself.
        lblR1.Text = BestTime.Simple(1).Rank
        lblR2.Text = BestTime.Simple(2).Rank
        lblR3.Text = BestTime.Simple(3).Rank
        lblR4.Text = BestTime.Simple(4).Rank
        lblR5.Text = BestTime.Simple(5).Rank
        lblR6.Text = BestTime.Simple(6).Rank
        lblR7.Text = BestTime.Simple(7).Rank
        lblR8.Text = BestTime.Simple(8).Rank
        lblR9.Text = BestTime.Simple(9).Rank
        lblR10.Text = BestTime.Simple(10).Rank

        ' Names are cut to MaxName characters so that long entries fit in the name column.
        lblN1.Text = Mid(BestTime.Simple(1).Name, 1, MaxName)
        lblN2.Text = Mid(BestTime.Simple(2).Name, 1, MaxName)
        lblN3.Text = Mid(BestTime.Simple(3).Name, 1, MaxName)
        lblN4.Text = Mid(BestTime.Simple(4).Name, 1, MaxName)
        lblN5.Text = Mid(BestTime.Simple(5).Name, 1, MaxName)
        lblN6.Text = Mid(BestTime.Simple(6).Name, 1, MaxName)
        lblN7.Text = Mid(BestTime.Simple(7).Name, 1, MaxName)
        lblN8.Text = Mid(BestTime.Simple(8).Name, 1, MaxName)
        lblN9.Text = Mid(BestTime.Simple(9).Name, 1, MaxName)
        lblN10.Text = Mid(BestTime.Simple(10).Name, 1, MaxName)

        ' A time under one second is treated as an empty slot and blanks the cell. For example, a
        ' zero TimeSpan shows "", while 1.0 second or more shows the entry's TimeStr. The form
        ' shows the stored text and does not format TimeSpan itself.
        If BestTime.Simple(1).TimeSpan.TotalSeconds >= 1 Then
            lblT1.Text = BestTime.Simple(1).TimeStr
        Else
            lblT1.Text = ""
        End If
        If BestTime.Simple(2).TimeSpan.TotalSeconds >= 1 Then
            lblT2.Text = BestTime.Simple(2).TimeStr
        Else
            lblT2.Text = ""
        End If
        If BestTime.Simple(3).TimeSpan.TotalSeconds >= 1 Then
            lblT3.Text = BestTime.Simple(3).TimeStr
        Else
            lblT3.Text = ""
        End If
        If BestTime.Simple(4).TimeSpan.TotalSeconds >= 1 Then
            lblT4.Text = BestTime.Simple(4).TimeStr
        Else
            lblT4.Text = ""
        End If
        If BestTime.Simple(5).TimeSpan.TotalSeconds >= 1 Then
            lblT5.Text = BestTime.Simple(5).TimeStr
        Else
            lblT5.Text = ""
        End If
        If BestTime.Simple(6).TimeSpan.TotalSeconds >= 1 Then
            lblT6.Text = BestTime.Simple(6).TimeStr
        Else
            lblT6.Text = ""
        End If
        If BestTime.Simple(7).TimeSpan.TotalSeconds >= 1 Then
            lblT7.Text = BestTime.Simple(7).TimeStr
        Else
            lblT7.Text = ""
        End If
        If BestTime.Simple(8).TimeSpan.TotalSeconds >= 1 Then
            lblT8.Text = BestTime.Simple(8).TimeStr
        Else
            lblT8.Text = ""
        End If
        If BestTime.Simple(9).TimeSpan.TotalSeconds >= 1 Then
            lblT9.Text = BestTime.Simple(9).TimeStr
        Else
            lblT9.Text = ""
        End If
        ' The tenth row gets the same one-second test as every other row.
        If BestTime.Simple(10).TimeSpan.TotalSeconds >= 1 Then
            lblT10.Text = BestTime.Simple(10).TimeStr
        Else
            lblT10.Text = ""
        End If

        ' Unlike the time column, a zero count is not blanked and shows as "0". "n0" adds the
        ' current culture's group separators, e.g. 1234 becomes "1,234" under en-US.
        lblM1.Text = BestTime.Simple(1).Moves.ToString("n0")
        lblM2.Text = BestTime.Simple(2).Moves.ToString("n0")
        lblM3.Text = BestTime.Simple(3).Moves.ToString("n0")
        lblM4.Text = BestTime.Simple(4).Moves.ToString("n0")
        lblM5.Text = BestTime.Simple(5).Moves.ToString("n0")
        lblM6.Text = BestTime.Simple(6).Moves.ToString("n0")
        lblM7.Text = BestTime.Simple(7).Moves.ToString("n0")
        lblM8.Text = BestTime.Simple(8).Moves.ToString("n0")
        lblM9.Text = BestTime.Simple(9).Moves.ToString("n0")
        lblM10.Text = BestTime.Simple(10).Moves.ToString("n0")

        ' Image text is cut to MaxImage characters, which allows 10 more characters than a name.
        lblI1.Text = Mid(BestTime.Simple(1).Image, 1, MaxImage)
        lblI2.Text = Mid(BestTime.Simple(2).Image, 1, MaxImage)
        lblI3.Text = Mid(BestTime.Simple(3).Image, 1, MaxImage)
        lblI4.Text = Mid(BestTime.Simple(4).Image, 1, MaxImage)
        lblI5.Text = Mid(BestTime.Simple(5).Image, 1, MaxImage)
        lblI6.Text = Mid(BestTime.Simple(6).Image, 1, MaxImage)
        lblI7.Text = Mid(BestTime.Simple(7).Image, 1, MaxImage)
        lblI8.Text = Mid(BestTime.Simple(8).Image, 1, MaxImage)
        lblI9.Text = Mid(BestTime.Simple(9).Image, 1, MaxImage)
        lblI10.Text = Mid(BestTime.Simple(10).Image, 1, MaxImage)
    End Sub
    ''' <summary>
    ''' Fills the same shared rows as ShowBestTimeSimple, reading from BestTime.Standard entries 1
    ''' through 10. Any change to the columns or to the blanking rule has to be repeated in all four
    ''' ShowBestTime methods.
    ''' </summary>
    Private Sub ShowBestTimeStandard()
        lblR1.Text = BestTime.Standard(1).Rank
        lblR2.Text = BestTime.Standard(2).Rank
        lblR3.Text = BestTime.Standard(3).Rank
        lblR4.Text = BestTime.Standard(4).Rank
        lblR5.Text = BestTime.Standard(5).Rank
        lblR6.Text = BestTime.Standard(6).Rank
        lblR7.Text = BestTime.Standard(7).Rank
        lblR8.Text = BestTime.Standard(8).Rank
        lblR9.Text = BestTime.Standard(9).Rank
        lblR10.Text = BestTime.Standard(10).Rank

        ' Standard names are cut to MaxName characters, as for Simple.
        lblN1.Text = Mid(BestTime.Standard(1).Name, 1, MaxName)
        lblN2.Text = Mid(BestTime.Standard(2).Name, 1, MaxName)
        lblN3.Text = Mid(BestTime.Standard(3).Name, 1, MaxName)
        lblN4.Text = Mid(BestTime.Standard(4).Name, 1, MaxName)
        lblN5.Text = Mid(BestTime.Standard(5).Name, 1, MaxName)
        lblN6.Text = Mid(BestTime.Standard(6).Name, 1, MaxName)
        lblN7.Text = Mid(BestTime.Standard(7).Name, 1, MaxName)
        lblN8.Text = Mid(BestTime.Standard(8).Name, 1, MaxName)
        lblN9.Text = Mid(BestTime.Standard(9).Name, 1, MaxName)
        lblN10.Text = Mid(BestTime.Standard(10).Name, 1, MaxName)

        ' Times under one second are blanked, as in the Simple table, so empty Standard slots show
        ' no time.
        If BestTime.Standard(1).TimeSpan.TotalSeconds >= 1 Then
            lblT1.Text = BestTime.Standard(1).TimeStr
        Else
            lblT1.Text = ""
        End If
        If BestTime.Standard(2).TimeSpan.TotalSeconds >= 1 Then
            lblT2.Text = BestTime.Standard(2).TimeStr
        Else
            lblT2.Text = ""
        End If
        If BestTime.Standard(3).TimeSpan.TotalSeconds >= 1 Then
            lblT3.Text = BestTime.Standard(3).TimeStr
        Else
            lblT3.Text = ""
        End If
        If BestTime.Standard(4).TimeSpan.TotalSeconds >= 1 Then
            lblT4.Text = BestTime.Standard(4).TimeStr
        Else
            lblT4.Text = ""
        End If
        If BestTime.Standard(5).TimeSpan.TotalSeconds >= 1 Then
            lblT5.Text = BestTime.Standard(5).TimeStr
        Else
            lblT5.Text = ""
        End If
        If BestTime.Standard(6).TimeSpan.TotalSeconds >= 1 Then
            lblT6.Text = BestTime.Standard(6).TimeStr
        Else
            lblT6.Text = ""
        End If
        If BestTime.Standard(7).TimeSpan.TotalSeconds >= 1 Then
            lblT7.Text = BestTime.Standard(7).TimeStr
        Else
            lblT7.Text = ""
        End If
        If BestTime.Standard(8).TimeSpan.TotalSeconds >= 1 Then
            lblT8.Text = BestTime.Standard(8).TimeStr
        Else
            lblT8.Text = ""
        End If
        If BestTime.Standard(9).TimeSpan.TotalSeconds >= 1 Then
            lblT9.Text = BestTime.Standard(9).TimeStr
        Else
            lblT9.Text = ""
        End If
        If BestTime.Standard(10).TimeSpan.TotalSeconds >= 1 Then
            lblT10.Text = BestTime.Standard(10).TimeStr
        Else
            lblT10.Text = ""
        End If

        ' Moves use "n0" with culture group separators, so a zero count in an empty slot still
        ' shows "0".
        lblM1.Text = BestTime.Standard(1).Moves.ToString("n0")
        lblM2.Text = BestTime.Standard(2).Moves.ToString("n0")
        lblM3.Text = BestTime.Standard(3).Moves.ToString("n0")
        lblM4.Text = BestTime.Standard(4).Moves.ToString("n0")
        lblM5.Text = BestTime.Standard(5).Moves.ToString("n0")
        lblM6.Text = BestTime.Standard(6).Moves.ToString("n0")
        lblM7.Text = BestTime.Standard(7).Moves.ToString("n0")
        lblM8.Text = BestTime.Standard(8).Moves.ToString("n0")
        lblM9.Text = BestTime.Standard(9).Moves.ToString("n0")
        lblM10.Text = BestTime.Standard(10).Moves.ToString("n0")

        ' Standard image text is cut to MaxImage characters.
        lblI1.Text = Mid(BestTime.Standard(1).Image, 1, MaxImage)
        lblI2.Text = Mid(BestTime.Standard(2).Image, 1, MaxImage)
        lblI3.Text = Mid(BestTime.Standard(3).Image, 1, MaxImage)
        lblI4.Text = Mid(BestTime.Standard(4).Image, 1, MaxImage)
        lblI5.Text = Mid(BestTime.Standard(5).Image, 1, MaxImage)
        lblI6.Text = Mid(BestTime.Standard(6).Image, 1, MaxImage)
        lblI7.Text = Mid(BestTime.Standard(7).Image, 1, MaxImage)
        lblI8.Text = Mid(BestTime.Standard(8).Image, 1, MaxImage)
        lblI9.Text = Mid(BestTime.Standard(9).Image, 1, MaxImage)
        lblI10.Text = Mid(BestTime.Standard(10).Image, 1, MaxImage)
    End Sub
    ''' <summary>
    ''' Fills the shared rows from BestTime.Extreme entries 1 through 10, in the same column order
    ''' as the other levels.
    ''' </summary>
    Private Sub ShowBestTimeExtreme()
        lblR1.Text = BestTime.Extreme(1).Rank
        lblR2.Text = BestTime.Extreme(2).Rank
        lblR3.Text = BestTime.Extreme(3).Rank
        lblR4.Text = BestTime.Extreme(4).Rank
        lblR5.Text = BestTime.Extreme(5).Rank
        lblR6.Text = BestTime.Extreme(6).Rank
        lblR7.Text = BestTime.Extreme(7).Rank
        lblR8.Text = BestTime.Extreme(8).Rank
        lblR9.Text = BestTime.Extreme(9).Rank
        lblR10.Text = BestTime.Extreme(10).Rank

        ' Extreme names are cut to MaxName characters.
        lblN1.Text = Mid(BestTime.Extreme(1).Name, 1, MaxName)
        lblN2.Text = Mid(BestTime.Extreme(2).Name, 1, MaxName)
        lblN3.Text = Mid(BestTime.Extreme(3).Name, 1, MaxName)
        lblN4.Text = Mid(BestTime.Extreme(4).Name, 1, MaxName)
        lblN5.Text = Mid(BestTime.Extreme(5).Name, 1, MaxName)
        lblN6.Text = Mid(BestTime.Extreme(6).Name, 1, MaxName)
        lblN7.Text = Mid(BestTime.Extreme(7).Name, 1, MaxName)
        lblN8.Text = Mid(BestTime.Extreme(8).Name, 1, MaxName)
        lblN9.Text = Mid(BestTime.Extreme(9).Name, 1, MaxName)
        lblN10.Text = Mid(BestTime.Extreme(10).Name, 1, MaxName)


        ' Times under one second are blanked here too; a zero TimeSpan gives an empty cell.
        If BestTime.Extreme(1).TimeSpan.TotalSeconds >= 1 Then
            lblT1.Text = BestTime.Extreme(1).TimeStr
        Else
            lblT1.Text = ""
        End If
        If BestTime.Extreme(2).TimeSpan.TotalSeconds >= 1 Then
            lblT2.Text = BestTime.Extreme(2).TimeStr
        Else
            lblT2.Text = ""
        End If
        If BestTime.Extreme(3).TimeSpan.TotalSeconds >= 1 Then
            lblT3.Text = BestTime.Extreme(3).TimeStr
        Else
            lblT3.Text = ""
        End If
        If BestTime.Extreme(4).TimeSpan.TotalSeconds >= 1 Then
            lblT4.Text = BestTime.Extreme(4).TimeStr
        Else
            lblT4.Text = ""
        End If
        If BestTime.Extreme(5).TimeSpan.TotalSeconds >= 1 Then
            lblT5.Text = BestTime.Extreme(5).TimeStr
        Else
            lblT5.Text = ""
        End If
        If BestTime.Extreme(6).TimeSpan.TotalSeconds >= 1 Then
            lblT6.Text = BestTime.Extreme(6).TimeStr
        Else
            lblT6.Text = ""
        End If
        If BestTime.Extreme(7).TimeSpan.TotalSeconds >= 1 Then
            lblT7.Text = BestTime.Extreme(7).TimeStr
        Else
            lblT7.Text = ""
        End If
        If BestTime.Extreme(8).TimeSpan.TotalSeconds >= 1 Then
            lblT8.Text = BestTime.Extreme(8).TimeStr
        Else
            lblT8.Text = ""
        End If
        If BestTime.Extreme(9).TimeSpan.TotalSeconds >= 1 Then
            lblT9.Text = BestTime.Extreme(9).TimeStr
        Else
            lblT9.Text = ""
        End If
        If BestTime.Extreme(10).TimeSpan.TotalSeconds >= 1 Then
            lblT10.Text = BestTime.Extreme(10).TimeStr
        Else
            lblT10.Text = ""
        End If


        ' Extreme move counts are formatted with "n0"; for example, 12345 shows as "12,345" under
        ' en-US.
        lblM1.Text = BestTime.Extreme(1).Moves.ToString("n0")
        lblM2.Text = BestTime.Extreme(2).Moves.ToString("n0")
        lblM3.Text = BestTime.Extreme(3).Moves.ToString("n0")
        lblM4.Text = BestTime.Extreme(4).Moves.ToString("n0")
        lblM5.Text = BestTime.Extreme(5).Moves.ToString("n0")
        lblM6.Text = BestTime.Extreme(6).Moves.ToString("n0")
        lblM7.Text = BestTime.Extreme(7).Moves.ToString("n0")
        lblM8.Text = BestTime.Extreme(8).Moves.ToString("n0")
        lblM9.Text = BestTime.Extreme(9).Moves.ToString("n0")
        lblM10.Text = BestTime.Extreme(10).Moves.ToString("n0")

        ' Extreme image text is cut to MaxImage characters.
        lblI1.Text = Mid(BestTime.Extreme(1).Image, 1, MaxImage)
        lblI2.Text = Mid(BestTime.Extreme(2).Image, 1, MaxImage)
        lblI3.Text = Mid(BestTime.Extreme(3).Image, 1, MaxImage)
        lblI4.Text = Mid(BestTime.Extreme(4).Image, 1, MaxImage)
        lblI5.Text = Mid(BestTime.Extreme(5).Image, 1, MaxImage)
        lblI6.Text = Mid(BestTime.Extreme(6).Image, 1, MaxImage)
        lblI7.Text = Mid(BestTime.Extreme(7).Image, 1, MaxImage)
        lblI8.Text = Mid(BestTime.Extreme(8).Image, 1, MaxImage)
        lblI9.Text = Mid(BestTime.Extreme(9).Image, 1, MaxImage)
        lblI10.Text = Mid(BestTime.Extreme(10).Image, 1, MaxImage)
    End Sub
    ''' <summary>
    ''' Fills the shared rows from BestTime.Genius entries 1 through 10, in the same column order as
    ''' the other levels.
    ''' </summary>
    Private Sub ShowBestTimeGenius()
        lblR1.Text = BestTime.Genius(1).Rank
        lblR2.Text = BestTime.Genius(2).Rank
        lblR3.Text = BestTime.Genius(3).Rank
        lblR4.Text = BestTime.Genius(4).Rank
        lblR5.Text = BestTime.Genius(5).Rank
        lblR6.Text = BestTime.Genius(6).Rank
        lblR7.Text = BestTime.Genius(7).Rank
        lblR8.Text = BestTime.Genius(8).Rank
        lblR9.Text = BestTime.Genius(9).Rank
        lblR10.Text = BestTime.Genius(10).Rank

        ' Genius names are cut to MaxName characters.
        lblN1.Text = Mid(BestTime.Genius(1).Name, 1, MaxName)
        lblN2.Text = Mid(BestTime.Genius(2).Name, 1, MaxName)
        lblN3.Text = Mid(BestTime.Genius(3).Name, 1, MaxName)
        lblN4.Text = Mid(BestTime.Genius(4).Name, 1, MaxName)
        lblN5.Text = Mid(BestTime.Genius(5).Name, 1, MaxName)
        lblN6.Text = Mid(BestTime.Genius(6).Name, 1, MaxName)
        lblN7.Text = Mid(BestTime.Genius(7).Name, 1, MaxName)
        lblN8.Text = Mid(BestTime.Genius(8).Name, 1, MaxName)
        lblN9.Text = Mid(BestTime.Genius(9).Name, 1, MaxName)
        lblN10.Text = Mid(BestTime.Genius(10).Name, 1, MaxName)

        ' Times under one second are blanked, so empty Genius slots show no time.
        If BestTime.Genius(1).TimeSpan.TotalSeconds >= 1 Then
            lblT1.Text = BestTime.Genius(1).TimeStr
        Else
            lblT1.Text = ""
        End If
        If BestTime.Genius(2).TimeSpan.TotalSeconds >= 1 Then
            lblT2.Text = BestTime.Genius(2).TimeStr
        Else
            lblT2.Text = ""
        End If
        If BestTime.Genius(3).TimeSpan.TotalSeconds >= 1 Then
            lblT3.Text = BestTime.Genius(3).TimeStr
        Else
            lblT3.Text = ""
        End If
        If BestTime.Genius(4).TimeSpan.TotalSeconds >= 1 Then
            lblT4.Text = BestTime.Genius(4).TimeStr
        Else
            lblT4.Text = ""
        End If
        If BestTime.Genius(5).TimeSpan.TotalSeconds >= 1 Then
            lblT5.Text = BestTime.Genius(5).TimeStr
        Else
            lblT5.Text = ""
        End If
        If BestTime.Genius(6).TimeSpan.TotalSeconds >= 1 Then
            lblT6.Text = BestTime.Genius(6).TimeStr
        Else
            lblT6.Text = ""
        End If
        If BestTime.Genius(7).TimeSpan.TotalSeconds >= 1 Then
            lblT7.Text = BestTime.Genius(7).TimeStr
        Else
            lblT7.Text = ""
        End If
        If BestTime.Genius(8).TimeSpan.TotalSeconds >= 1 Then
            lblT8.Text = BestTime.Genius(8).TimeStr
        Else
            lblT8.Text = ""
        End If
        If BestTime.Genius(9).TimeSpan.TotalSeconds >= 1 Then
            lblT9.Text = BestTime.Genius(9).TimeStr
        Else
            lblT9.Text = ""
        End If
        If BestTime.Genius(10).TimeSpan.TotalSeconds >= 1 Then
            lblT10.Text = BestTime.Genius(10).TimeStr
        Else
            lblT10.Text = ""
        End If

        ' Genius move counts are formatted with "n0", and a zero count still shows "0".
        lblM1.Text = BestTime.Genius(1).Moves.ToString("n0")
        lblM2.Text = BestTime.Genius(2).Moves.ToString("n0")
        lblM3.Text = BestTime.Genius(3).Moves.ToString("n0")
        lblM4.Text = BestTime.Genius(4).Moves.ToString("n0")
        lblM5.Text = BestTime.Genius(5).Moves.ToString("n0")
        lblM6.Text = BestTime.Genius(6).Moves.ToString("n0")
        lblM7.Text = BestTime.Genius(7).Moves.ToString("n0")
        lblM8.Text = BestTime.Genius(8).Moves.ToString("n0")
        lblM9.Text = BestTime.Genius(9).Moves.ToString("n0")
        lblM10.Text = BestTime.Genius(10).Moves.ToString("n0")


        ' Genius image text is cut to MaxImage characters. This is the last column filled, so when
        ' this block ends, all fifty row labels reflect the Genius table.
        lblI1.Text = Mid(BestTime.Genius(1).Image, 1, MaxImage)
        lblI2.Text = Mid(BestTime.Genius(2).Image, 1, MaxImage)
        lblI3.Text = Mid(BestTime.Genius(3).Image, 1, MaxImage)
        lblI4.Text = Mid(BestTime.Genius(4).Image, 1, MaxImage)
        lblI5.Text = Mid(BestTime.Genius(5).Image, 1, MaxImage)
        lblI6.Text = Mid(BestTime.Genius(6).Image, 1, MaxImage)
        lblI7.Text = Mid(BestTime.Genius(7).Image, 1, MaxImage)
        lblI8.Text = Mid(BestTime.Genius(8).Image, 1, MaxImage)
        lblI9.Text = Mid(BestTime.Genius(9).Image, 1, MaxImage)
        ' The tenth image cell completes the refill. No row keeps text from the table shown
        ' before.
        lblI10.Text = Mid(BestTime.Genius(10).Image, 1, MaxImage)
    End Sub

End Class
