''' <summary>
''' A colour picker form that keeps four ARGB trackbars, their text boxes, a hex readout and a
''' preview box in step, and publishes the chosen colour into shared drawing state. Colour comes in
''' from slider moves, named-colour swatch buttons, a ColorDialog opened by clicking the preview,
''' and a Transparent button. Each of these ends in bar value changes or a new ColorBox.BackColor.
''' From there, refreshColor sets the preview and the BackColorChanged handler rebuilds myColor and
''' myBrush, updates MDIParent1.myForeColor and repaints Form1. The handler writes the bars back
''' with the values they already hold, so no further ValueChanged is raised and the chain stops
''' there.
''' </summary>
Public Class FrmColor

    ''' <summary>
    ''' Scroll is raised by user moves of the thumb, not by values set in code, so these four
    ''' handlers alone would miss swatch and dialog changes; the ValueChanged handlers below cover
    ''' those.
    ''' </summary>
    Private Sub AlphaBar_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles AlphaBar.Scroll
        refreshColor()
    End Sub

    Private Sub RedBar_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles RedBar.Scroll
        refreshColor()
    End Sub

    Private Sub GreenBar_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles GreenBar.Scroll
        refreshColor()
    End Sub

    Private Sub BlueBar_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles BlueBar.Scroll
        refreshColor()
    End Sub

    ''' <summary>
    ''' Builds the preview from the bars. Assigning ColorBox.BackColor is the step that, through the
    ''' BackColorChanged handler, reaches myBrush, the foreground swatch and Form1, so anything that
    ''' must follow the sliders has to pass through here or that handler.
    ''' </summary>
    Sub refreshColor()
        ' Color.FromArgb accepts only 0 to 255 per channel, so every bar's range has to stay
        ' inside that, or this call throws.
        myColor = Color.FromArgb(AlphaBar.Value, RedBar.Value, GreenBar.Value, BlueBar.Value)

        ' The integer bar values are converted to text implicitly; the text boxes only display and
        ' are never read back.
        TxtAlpha.Text = AlphaBar.Value
        TxtRed.Text = RedBar.Value
        TxtGreen.Text = GreenBar.Value
        TxtBlue.Text = BlueBar.Value

        ColorBox.BackColor = myColor

        ' Hex gives uppercase digits without zero padding and alpha is left out, so R 255, G 10, B
        ' 0 shows as "Hex {FF, A, 0}".
        TxtHex.Text = "Hex {" & Hex(RedBar.Value) & ", " & Hex(GreenBar.Value) & ", " & Hex(BlueBar.Value) & "}"
    End Sub

    ''' <summary>
    ''' Runs whenever ColorBox receives a different colour, either from refreshColor or directly
    ''' from the dialog path. It is the only place in this form that also repaints Form1 and writes
    ''' the foreground swatch alongside the brush.
    ''' </summary>
    Private Sub ColorBox_BackColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ColorBox.BackColorChanged
        ' Coming from refreshColor these are the values the bars already hold, so no ValueChanged
        ' fires and refreshColor is not re-entered; the assignments matter when ColorBox was set
        ' to a colour the bars do not yet show.
        AlphaBar.Value = ColorBox.BackColor.A
        RedBar.Value = ColorBox.BackColor.R
        GreenBar.Value = ColorBox.BackColor.G
        BlueBar.Value = ColorBox.BackColor.B

        ' myColor is rebuilt from the bars rather than copied from BackColor, so it is always an
        ' unnamed ARGB colour even when ColorBox holds a named one.
        myColor = Color.FromArgb(AlphaBar.Value, RedBar.Value, GreenBar.Value, BlueBar.Value)

        ' Form1 is repainted through its default instance; Refresh forces the repaint before this
        ' handler continues.
        Form1.Refresh()

        myBrush = New SolidBrush(myColor)

        ' The MDI parent's myForeColor control is given the same colour as its BackColor, so it
        ' shows what myColor now holds.
        MDIParent1.myForeColor.BackColor = myColor
        TxtHex.Text = "Hex {" & Hex(RedBar.Value) & ", " & Hex(GreenBar.Value) & ", " & Hex(BlueBar.Value) & "}"
    End Sub
    Private Sub ColorBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ColorBox.Click
        ' Presetting the dialog makes it open on the current preview colour instead of its own
        ' default.
        ColorDialog1.Color = ColorBox.BackColor
        ' Only OK applies the choice; on Cancel the bars, preview, brush and foreground swatch are
        ' left untouched.
        If ColorDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' Each bar assignment that changes a value runs refreshColor, so the intermediate
            ' mixes briefly pass through ColorBox and the brush. The dialog has no alpha control,
            ' so its A normally replaces any transparency set on the slider.
            AlphaBar.Value = ColorDialog1.Color.A
            RedBar.Value = ColorDialog1.Color.R
            GreenBar.Value = ColorDialog1.Color.G
            BlueBar.Value = ColorDialog1.Color.B
            ' Puts the dialog's own Color object into ColorBox. If it differs from what
            ' refreshColor last set there, the BackColorChanged handler runs again and reads all
            ' four channels back into the bars and myColor.
            ColorBox.BackColor = ColorDialog1.Color

            TxtHex.Text = "Hex {" & Hex(RedBar.Value) & ", " & Hex(GreenBar.Value) & ", " & Hex(BlueBar.Value) & "}"
        End If
    End Sub

    ''' <summary>
    ''' Transparent is alpha 0 over white. chgColor moves R, G and B to 255 while keeping the slider
    ''' alpha, and setting alpha to 0 afterwards gives a final myColor of ARGB (0, 255, 255, 255).
    ''' If AlphaBar was already 0, no event fires and the mix left by chgColor stands.
    ''' </summary>
    Private Sub Transparent_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Transparent.Click
        chgColor(Color.Transparent)
        ' This must come after chgColor, which never touches AlphaBar; in the other order the
        ' white would be drawn at alpha 0 from the start, with the same end result only because
        ' this line wins.
        AlphaBar.Value = 0
    End Sub

    ''' <summary>
    ''' Each swatch handler passes a predefined Color to chgColor, and only its R, G and B reach the
    ''' bars.
    ''' </summary>
    Private Sub Black_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Black.Click
        chgColor(Color.Black)
    End Sub

    Private Sub AntiqueWhite_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AntiqueWhite.Click
        chgColor(Color.AntiqueWhite)
    End Sub

    Private Sub Aqua_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aqua.Click
        chgColor(Color.Aqua)
    End Sub

    Private Sub Aquamarine_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aquamarine.Click
        chgColor(Color.Aquamarine)
    End Sub

    Private Sub Bisque_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bisque.Click
        chgColor(Color.Bisque)
    End Sub

    Private Sub Brown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Brown.Click
        chgColor(Color.Brown)
    End Sub

    Private Sub BurlyWood_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BurlyWood.Click
        chgColor(Color.BurlyWood)
    End Sub

    Private Sub Chocolate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chocolate.Click
        chgColor(Color.Chocolate)
    End Sub

    Private Sub Coral_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Coral.Click
        chgColor(Color.Coral)
    End Sub

    Private Sub CornflowerBlue_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CornflowerBlue.Click
        chgColor(Color.CornflowerBlue)
    End Sub

    Private Sub DarkGray_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DarkGray.Click
        chgColor(Color.DarkGray)
    End Sub

    Private Sub DarkGreen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DarkGreen.Click
        chgColor(Color.DarkGreen)
    End Sub

    Private Sub DarkKhaki_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DarkKhaki.Click
        chgColor(Color.DarkKhaki)
    End Sub

    Private Sub DarkOliveGreen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DarkOliveGreen.Click
        chgColor(Color.DarkOliveGreen)
    End Sub

    Private Sub DarkOrange_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DarkOrange.Click
        chgColor(Color.DarkOrange)
    End Sub


    Private Sub DarkRed_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DarkRed.Click
        chgColor(Color.DarkRed)
    End Sub

    Private Sub DarkSalmon_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DarkSalmon.Click
        chgColor(Color.DarkSalmon)
    End Sub

    Private Sub DarkTurquoise_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DarkTurquoise.Click
        chgColor(Color.DarkTurquoise)
    End Sub

    Private Sub DeepSkyBlue_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeepSkyBlue.Click
        chgColor(Color.DeepSkyBlue)
    End Sub

    Private Sub DimGray_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DimGray.Click
        chgColor(Color.DimGray)
    End Sub

    Private Sub Firebrick_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Firebrick.Click
        chgColor(Color.Firebrick)
    End Sub

    Private Sub ForestGreen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ForestGreen.Click
        chgColor(Color.ForestGreen)
    End Sub

    Private Sub Fuchsia_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Fuchsia.Click
        chgColor(Color.Fuchsia)
    End Sub

    Private Sub Gainsboro_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Gainsboro.Click
        chgColor(Color.Gainsboro)
    End Sub

    Private Sub Goldenrod_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Goldenrod.Click
        chgColor(Color.Goldenrod)
    End Sub

    Private Sub Gray_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Gray.Click
        chgColor(Color.Gray)
    End Sub

    Private Sub GreenYellow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GreenYellow.Click
        chgColor(Color.GreenYellow)
    End Sub

    Private Sub IndianRed_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IndianRed.Click
        chgColor(Color.IndianRed)
    End Sub

    Private Sub Khaki_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Khaki.Click
        chgColor(Color.Khaki)
    End Sub

    Private Sub LavenderBlush_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LavenderBlush.Click
        chgColor(Color.LavenderBlush)
    End Sub

    Private Sub LightBlue_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LightBlue.Click
        chgColor(Color.LightBlue)
    End Sub

    Private Sub LightCoral_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LightCoral.Click
        chgColor(Color.LightCoral)
    End Sub

    Private Sub LightGoldenrodYellow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LightGoldenrodYellow.Click
        chgColor(Color.LightGoldenrodYellow)
    End Sub

    Private Sub LightGray_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LightGray.Click
        chgColor(Color.LightGray)
    End Sub

    ''' <summary>
    ''' The one swatch given as raw ARGB values; as with the others its alpha of 255 is dropped, and
    ''' only R 255, G 192 and B 192 reach the bars.
    ''' </summary>
    Private Sub LightRed_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LightRed.Click
        chgColor(Color.FromArgb(255, 255, 192, 192))
    End Sub

    Private Sub LightSkyBlue_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LightSkyBlue.Click
        chgColor(Color.LightSkyBlue)
    End Sub

    Private Sub Lime_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lime.Click
        chgColor(Color.Lime)
    End Sub

    Private Sub Linen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Linen.Click
        chgColor(Color.Linen)
    End Sub

    Private Sub Maroon_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Maroon.Click
        chgColor(Color.Maroon)
    End Sub

    Private Sub MediumPurple_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MediumPurple.Click
        chgColor(Color.MediumPurple)
    End Sub

    Private Sub MistyRose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MistyRose.Click
        chgColor(Color.MistyRose)
    End Sub

    Private Sub NavajoWhite_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NavajoWhite.Click
        chgColor(Color.NavajoWhite)
    End Sub

    Private Sub Navy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Navy.Click
        chgColor(Color.Navy)
    End Sub

    Private Sub Olive_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Olive.Click
        chgColor(Color.Olive)
    End Sub

    Private Sub OliveDrab_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OliveDrab.Click
        chgColor(Color.OliveDrab)
    End Sub

    Private Sub OrangeRed_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OrangeRed.Click
        chgColor(Color.OrangeRed)
    End Sub

    Private Sub PaleGoldenrod_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaleGoldenrod.Click
        chgColor(Color.PaleGoldenrod)
    End Sub

    Private Sub PeachPuff_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PeachPuff.Click
        chgColor(Color.PeachPuff)
    End Sub

    Private Sub Peru_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Peru.Click
        chgColor(Color.Peru)
    End Sub

    Private Sub Pink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pink.Click
        chgColor(Color.Pink)
    End Sub

    Private Sub Purple_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Purple.Click
        chgColor(Color.Purple)
    End Sub

    Private Sub Red_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Red.Click
        chgColor(Color.Red)
    End Sub

    Private Sub RosyBrown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RosyBrown.Click
        chgColor(Color.RosyBrown)
    End Sub

    Private Sub SaddleBrown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaddleBrown.Click
        chgColor(Color.SaddleBrown)
    End Sub

    Private Sub Salmon_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Salmon.Click
        chgColor(Color.Salmon)
    End Sub

    Private Sub SandyBrown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SandyBrown.Click
        chgColor(Color.SandyBrown)
    End Sub

    Private Sub SeaShell_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SeaShell.Click
        chgColor(Color.SeaShell)
    End Sub

    Private Sub Sienna_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sienna.Click
        chgColor(Color.Sienna)
    End Sub

    Private Sub Silver_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Silver.Click
        chgColor(Color.Silver)
    End Sub

    Private Sub Snow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Snow.Click
        chgColor(Color.Snow)
    End Sub

    Private Sub Tan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tan.Click
        chgColor(Color.Tan)
    End Sub

    Private Sub Tomato_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tomato.Click
        chgColor(Color.Tomato)
    End Sub

    Private Sub White_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles White.Click
        chgColor(Color.White)
    End Sub

    Private Sub WhiteSmoke_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WhiteSmoke.Click
        chgColor(Color.WhiteSmoke)
    End Sub

    Private Sub Yellow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Yellow.Click
        chgColor(Color.Yellow)
    End Sub

    Private Sub YellowGreen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles YellowGreen.Click
        chgColor(Color.YellowGreen)
    End Sub

    Private Sub Gold_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Gold.Click
        chgColor(Color.Gold)
    End Sub


    Private Sub Blue_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Blue.Click
        chgColor(Color.Blue)
    End Sub

    ''' <summary>
    ''' Shared by the swatches. Alpha stays as the slider has it. Each bar that changes goes through
    ''' refreshColor and the BackColorChanged handler, which replace myBrush and the foreground
    ''' colour with one built from the slider alpha. myBrush keeps mColor as given only when none of
    ''' R, G or B changes.
    ''' </summary>
    Sub chgColor(ByVal mColor As Color)
        myBrush = New SolidBrush(mColor)
        ' Example: the bars hold black with alpha 128 and Red is clicked. RedBar goes 0 to 255, so
        ' refreshColor runs and the handler replaces myBrush with ARGB (128, 255, 0, 0). G and B
        ' stay 0 and raise nothing.
        RedBar.Value = mColor.R
        GreenBar.Value = mColor.G
        BlueBar.Value = mColor.B

        ' By this point any bar change has already set myColor from the bars; if none changed,
        ' myColor keeps its earlier value, which the foreground swatch receives again.
        MDIParent1.myForeColor.BackColor = myColor
    End Sub

    Private Sub EraserColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EraserColor.Click
        ' Show opens the Eraser form's default instance without blocking, so this form stays
        ' usable while it is open.
        Eraser.Show()
    End Sub

    ''' <summary>
    ''' ValueChanged covers changes made in code, such as swatches, the dialog and BackColorChanged,
    ''' as well as user moves. A user move also raises Scroll, so refreshColor runs twice with the
    ''' same values and the second call changes nothing.
    ''' </summary>
    Private Sub AlphaBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlphaBar.ValueChanged
        refreshColor()
    End Sub

    Private Sub RedBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedBar.ValueChanged
        refreshColor()
    End Sub

    Private Sub GreenBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GreenBar.ValueChanged
        refreshColor()
    End Sub

    Private Sub BlueBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlueBar.ValueChanged
        refreshColor()
    End Sub

    Private Sub CopyColorMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyColorMenuItem.Click
        ' ToHtml drops alpha, so a preview of ARGB (128, 255, 0, 0) is copied as "#FF0000". A
        ' named Color held in ColorBox, which the dialog path can leave there, may come out as its
        ' name instead.
        Dim HTML As String = ColorTranslator.ToHtml(ColorBox.BackColor)

        Clipboard.SetText(HTML)
    End Sub
End Class
