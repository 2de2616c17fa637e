' Applies one colour theme to the options form each time a theme button is clicked. Every handler
' follows the same steps. First it sets back colours on the pic controls and on the panels, and
' each pic control gets the same colour as its panel. Next it points the three background-image
' path fields at theme files under strBIPath. Last it calls UpdateBackgroundImages and repaints
' the form. The paths have to be assigned before that call, so the images it works with belong to
' the new theme.
Partial Public Class frmOptions
    Inherits System.Windows.Forms.Form

#Region " Class-Level Declarations "

    'Toolbox Declarations


    'Alter name of background image path and names as required

    '========================================================================================================

#End Region

#Region " Event Procedures "

    ''' <summary>
    ''' Gold theme: golden mover and gameboard, a bright gold border and a gold form, with metal
    ''' border and form images and a sandstone gameboard image.
    ''' </summary>
    Private Sub btnGold_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGold.Click
        'Tool Box Colors
        picMover.BackColor = Color.DarkGoldenrod
        picBorder.BackColor = Color.Gold
        ' The display pic and panel and the buttons panel are Transparent in every theme, so
        ' whatever their parent draws shows through them instead of a theme colour.
        picDisplay.BackColor = Color.Transparent
        picGameboard.BackColor = Color.Goldenrod
        ' Three-argument Color.FromArgb gives an opaque colour; 224, 178, 24 is a warm gold and is
        ' set again on pnlForm below, so the two stay identical.
        picForm.BackColor = Color.FromArgb(224, 178, 24)

        'Panel Colors
        pnlMN.BackColor = Color.DarkGoldenrod
        ' pnlME, pnlMS and pnlMW, together with pnlMN above, take picMover's colour; a new theme
        ' must set all four, or one edge keeps the previous theme's colour.
        pnlME.BackColor = Color.DarkGoldenrod
        pnlMS.BackColor = Color.DarkGoldenrod
        pnlMW.BackColor = Color.DarkGoldenrod
        pnlBorder.BackColor = Color.Gold
        pnlDisplay.BackColor = Color.Transparent
        pnlButtons.BackColor = Color.Transparent
        pnlGameboard.BackColor = Color.Goldenrod
        pnlForm.BackColor = Color.FromArgb(224, 178, 24)

        'Background Image Load
        strBIBorder = strBIPath & "metal_gold.jpg"
        ' Paths are plain concatenation onto strBIPath, so it must already end with a directory
        ' separator; for example a path ending in "\" yields "...\sandstone_goldenrod.jpg".
        strBIGameboard = strBIPath & "sandstone_goldenrod.jpg"
        strBIForm = strBIPath & "metal_goldenrod.jpg"
        UpdateBackgroundImages()
        ' Refresh invalidates the form and its child controls and repaints them at once, so the
        ' new colours show before the handler returns.
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Maroon theme: a dark red mover and gameboard, a wheat border and a moccasin form, all with
    ''' canvas images.
    ''' </summary>
    Private Sub btnMaroon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMaroon.Click
        'Tool Box Colors
        picMover.BackColor = Color.FromArgb(96, 0, 0)
        picBorder.BackColor = Color.Wheat
        picDisplay.BackColor = Color.Transparent
        ' 96, 0, 0 is the same dark red used on the mover panels, so the gameboard and the mover
        ' edges blend.
        picGameboard.BackColor = Color.FromArgb(96, 0, 0)
        picForm.BackColor = Color.Moccasin

        'Panel Colors
        pnlMN.BackColor = Color.FromArgb(96, 0, 0)
        pnlME.BackColor = Color.FromArgb(96, 0, 0)
        pnlMS.BackColor = Color.FromArgb(96, 0, 0)
        pnlMW.BackColor = Color.FromArgb(96, 0, 0)
        pnlBorder.BackColor = Color.Wheat
        pnlDisplay.BackColor = Color.Transparent
        pnlButtons.BackColor = Color.Transparent
        pnlGameboard.BackColor = Color.FromArgb(96, 0, 0)
        pnlForm.BackColor = Color.Moccasin


        'Background Image Load
        strBIBorder = strBIPath & "canvas_wheat.jpg"
        strBIGameboard = strBIPath & "canvas_darkmaroon.jpg"
        strBIForm = strBIPath & "canvas_moccasin.jpg"
        UpdateBackgroundImages()
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Marble wheat theme: wheat mover and gameboard with a Peru border and form.
    ''' </summary>
    Private Sub btnMarbleWheat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMarbleWheat.Click
        'Tool Box Colors
        picMover.BackColor = Color.Wheat
        picBorder.BackColor = Color.Peru
        picDisplay.BackColor = Color.Transparent
        picGameboard.BackColor = Color.Wheat
        picForm.BackColor = Color.Peru

        'Panel Colors
        pnlMN.BackColor = Color.Wheat
        pnlME.BackColor = Color.Wheat
        pnlMS.BackColor = Color.Wheat
        pnlMW.BackColor = Color.Wheat
        pnlBorder.BackColor = Color.Peru
        pnlDisplay.BackColor = Color.Transparent
        pnlButtons.BackColor = Color.Transparent
        pnlGameboard.BackColor = Color.Wheat
        pnlForm.BackColor = Color.Peru

        'Background Image Load
        strBIBorder = strBIPath & "marble_darkgoldenperu.jpg"
        strBIGameboard = strBIPath & "marble_wheat.jpg"
        ' The border and the form share one image file, just as their colours are both Peru.
        strBIForm = strBIPath & "marble_darkgoldenperu.jpg"
        UpdateBackgroundImages()
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Dark teal theme: a slate-grey mover, a silver border and form, and a deeper teal gameboard.
    ''' </summary>
    Private Sub btnDarkTeal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDarkTeal.Click
        'Tool Box Colors
        picMover.BackColor = Color.DarkSlateGray
        picBorder.BackColor = Color.Silver
        picDisplay.BackColor = Color.Transparent
        ' 0, 64, 64 is a darker teal than DarkSlateGray (47, 79, 79), so the gameboard reads a
        ' shade deeper than the mover edges.
        picGameboard.BackColor = Color.FromArgb(0, 64, 64)
        picForm.BackColor = Color.Silver

        'Panel Colors
        pnlMN.BackColor = Color.DarkSlateGray
        pnlME.BackColor = Color.DarkSlateGray
        pnlMS.BackColor = Color.DarkSlateGray
        pnlMW.BackColor = Color.DarkSlateGray
        pnlBorder.BackColor = Color.Silver
        pnlDisplay.BackColor = Color.Transparent
        pnlButtons.BackColor = Color.Transparent
        pnlGameboard.BackColor = Color.FromArgb(0, 64, 64)
        pnlForm.BackColor = Color.Silver

        'Background Image Load
        strBIBorder = strBIPath & "metal_slategray.jpg"
        strBIGameboard = strBIPath & "sandstone_darkslategray.jpg"
        ' The border and the form reuse one metal image, matching their shared Silver colour.
        strBIForm = strBIPath & "metal_slategray.jpg"
        UpdateBackgroundImages()
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Slate blue theme: lavender border and dark slate blue form, with a separate sandstone image
    ''' for each of the three areas.
    ''' </summary>
    Private Sub btnSlateBlue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSlateBlue.Click
        'Tool Box Colors
        picMover.BackColor = Color.SlateBlue
        picBorder.BackColor = Color.Lavender
        picDisplay.BackColor = Color.Transparent
        picGameboard.BackColor = Color.SlateBlue
        picForm.BackColor = Color.DarkSlateBlue

        'Panel Colors
        pnlMN.BackColor = Color.SlateBlue
        pnlME.BackColor = Color.SlateBlue
        pnlMS.BackColor = Color.SlateBlue
        pnlMW.BackColor = Color.SlateBlue
        pnlBorder.BackColor = Color.Lavender
        pnlDisplay.BackColor = Color.Transparent
        pnlButtons.BackColor = Color.Transparent
        pnlGameboard.BackColor = Color.SlateBlue
        pnlForm.BackColor = Color.DarkSlateBlue

        'Background Image Load
        strBIBorder = strBIPath & "sandstone_lavender.jpg"
        strBIGameboard = strBIPath & "sandstone_slateblue.jpg"
        strBIForm = strBIPath & "sandstone_darkslateblue.jpg"
        UpdateBackgroundImages()
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Navy theme: navy mover and gameboard, a MediumSlateBlue border and a SlateBlue form, all
    ''' with sandstone images.
    ''' </summary>
    Private Sub btnNavy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavy.Click
        'Tool Box Colors
        picMover.BackColor = Color.Navy
        picBorder.BackColor = Color.MediumSlateBlue
        picDisplay.BackColor = Color.Transparent
        picGameboard.BackColor = Color.Navy
        picForm.BackColor = Color.SlateBlue

        'Panel Colors
        pnlMN.BackColor = Color.Navy
        pnlME.BackColor = Color.Navy
        pnlMS.BackColor = Color.Navy
        pnlMW.BackColor = Color.Navy
        pnlBorder.BackColor = Color.MediumSlateBlue
        pnlDisplay.BackColor = Color.Transparent
        pnlButtons.BackColor = Color.Transparent
        pnlGameboard.BackColor = Color.Navy
        pnlForm.BackColor = Color.SlateBlue

        'Background Image Load
        strBIBorder = strBIPath & "sandstone_lightslateblue.jpg"
        strBIGameboard = strBIPath & "sandstone_navy.jpg"
        strBIForm = strBIPath & "sandstone_mediumslateblue.jpg"
        UpdateBackgroundImages()
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Purple theme: purple mover and gameboard, a plum border and a violet form, with canvas
    ''' images.
    ''' </summary>
    Private Sub btnPurple_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPurple.Click
        'Tool Box Colors
        picMover.BackColor = Color.Purple
        picBorder.BackColor = Color.Plum
        picDisplay.BackColor = Color.Transparent
        picGameboard.BackColor = Color.Purple
        picForm.BackColor = Color.Violet

        'Panel Colors
        pnlMN.BackColor = Color.Purple
        pnlME.BackColor = Color.Purple
        pnlMS.BackColor = Color.Purple
        pnlMW.BackColor = Color.Purple
        pnlBorder.BackColor = Color.Plum
        pnlDisplay.BackColor = Color.Transparent
        pnlButtons.BackColor = Color.Transparent
        pnlGameboard.BackColor = Color.Purple
        pnlForm.BackColor = Color.Violet

        'Background Image Load
        strBIBorder = strBIPath & "canvas_plum.jpg"
        strBIGameboard = strBIPath & "canvas_purple.jpg"
        strBIForm = strBIPath & "canvas_violet.jpg"
        UpdateBackgroundImages()
        Me.Refresh()
    End Sub

#End Region

End Class
