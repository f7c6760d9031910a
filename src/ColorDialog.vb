''' <summary>
''' Lets the user pick a background color for the view screen, either by clicking one of many preset
''' swatch controls or through a fuller color picker that also takes a typed alpha value. Every
''' swatch Click handler passes that control's BackColor to changeBackColor. That method builds a
''' new SolidBrush into myBackBrush, mirrors the color onto MDIParent1.myBackColor and hides this
''' form. The butMore path writes the same two targets itself, but only after the picker returns OK
''' and an alpha between 0 and 255 is entered. The form is hidden, not closed, after a swatch choice
''' and whenever it loses focus, so the same instance can be shown again.
''' </summary>
Public Class ColorDialog


    ''' <summary>
    ''' Each swatch handler below follows this shape. It forwards its own control's BackColor, so
    ''' the color applied is whatever is set on that control, and changing a swatch's BackColor
    ''' changes what it applies without touching code.
    ''' </summary>
    Private Sub Transparent_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Transparent.Click
        changeBackColor(Transparent.BackColor)
    End Sub

    Private Sub White_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles White.Click
        changeBackColor(White.BackColor)
    End Sub

    Private Sub AntiqueWhite_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AntiqueWhite.Click
        changeBackColor(AntiqueWhite.BackColor)

    End Sub

    Private Sub Aqua_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aqua.Click

        changeBackColor(Aqua.BackColor)
    End Sub

    Private Sub Aquamarine_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aquamarine.Click

        changeBackColor(Aquamarine.BackColor)
    End Sub


    Private Sub Bisque_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bisque.Click

        changeBackColor(Bisque.BackColor)
    End Sub

    Private Sub Black_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Black.Click

        changeBackColor(Black.BackColor)
    End Sub

    Private Sub Blue_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Blue.Click

        changeBackColor(Blue.BackColor)

    End Sub

    Private Sub Brown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Brown.Click

        changeBackColor(Brown.BackColor)

    End Sub

    Private Sub BurlyWood_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BurlyWood.Click

        changeBackColor(BurlyWood.BackColor)

    End Sub

    Private Sub Chocolate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chocolate.Click

        changeBackColor(Chocolate.BackColor)

    End Sub

    Private Sub Coral_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Coral.Click

        changeBackColor(Coral.BackColor)

    End Sub

    Private Sub CornflowerBlue_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CornflowerBlue.Click

        changeBackColor(CornflowerBlue.BackColor)

    End Sub

    Private Sub DarkGray_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DarkGray.Click

        changeBackColor(DarkGray.BackColor)

    End Sub

    Private Sub DarkGreen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DarkGreen.Click

        changeBackColor(DarkGreen.BackColor)

    End Sub

    Private Sub DarkKhaki_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DarkKhaki.Click

        changeBackColor(DarkKhaki.BackColor)

    End Sub

    Private Sub DarkOliveGreen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DarkOliveGreen.Click

        changeBackColor(DarkOliveGreen.BackColor)

    End Sub

    Private Sub DarkOrange_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DarkOrange.Click

        changeBackColor(DarkOrange.BackColor)

    End Sub

    Private Sub DarkRed_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DarkRed.Click

        changeBackColor(DarkRed.BackColor)

    End Sub

    Private Sub DarkSalmon_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DarkSalmon.Click

        changeBackColor(DarkSalmon.BackColor)

    End Sub

    Private Sub DarkTurquoise_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DarkTurquoise.Click

        changeBackColor(DarkTurquoise.BackColor)

    End Sub

    Private Sub DeepSkyBlue_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeepSkyBlue.Click

        changeBackColor(DeepSkyBlue.BackColor)

    End Sub

    Private Sub DimGray_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DimGray.Click

        changeBackColor(DimGray.BackColor)

    End Sub

    Private Sub Firebrick_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Firebrick.Click

        changeBackColor(Firebrick.BackColor)

    End Sub

    Private Sub ForestGreen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ForestGreen.Click

        changeBackColor(ForestGreen.BackColor)

    End Sub

    Private Sub Fuchsia_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Fuchsia.Click

        changeBackColor(Fuchsia.BackColor)

    End Sub

    Private Sub Gainsboro_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Gainsboro.Click

        changeBackColor(Gainsboro.BackColor)

    End Sub

    Private Sub Gold_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Gold.Click

        changeBackColor(Gold.BackColor)

    End Sub

    Private Sub Goldenrod_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Goldenrod.Click

        changeBackColor(Goldenrod.BackColor)

    End Sub

    Private Sub Gray_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Gray.Click

        changeBackColor(Gray.BackColor)

    End Sub

    Private Sub GreenYellow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GreenYellow.Click

        changeBackColor(GreenYellow.BackColor)

    End Sub

    Private Sub IndianRed_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IndianRed.Click

        changeBackColor(IndianRed.BackColor)

    End Sub

    Private Sub Khaki_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Khaki.Click

        changeBackColor(Khaki.BackColor)

    End Sub

    Private Sub LavenderBlush_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LavenderBlush.Click

        changeBackColor(LavenderBlush.BackColor)

    End Sub

    Private Sub LightBlue_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LightBlue.Click

        changeBackColor(LightBlue.BackColor)

    End Sub

    Private Sub LightCoral_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LightCoral.Click

        changeBackColor(LightCoral.BackColor)

    End Sub

    Private Sub LightGoldenrodYellow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LightGoldenrodYellow.Click

        changeBackColor(LightGoldenrodYellow.BackColor)

    End Sub

    Private Sub LightGray_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LightGray.Click

        changeBackColor(LightGray.BackColor)

    End Sub

    Private Sub LightSkyBlue_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LightSkyBlue.Click

        changeBackColor(LightSkyBlue.BackColor)

    End Sub

    Private Sub LightYellow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LightYellow.Click

        changeBackColor(LightYellow.BackColor)

    End Sub

    Private Sub Lime_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lime.Click

        changeBackColor(Lime.BackColor)

    End Sub

    Private Sub Linen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Linen.Click

        changeBackColor(Linen.BackColor)

    End Sub

    Private Sub Maroon_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Maroon.Click

        changeBackColor(Maroon.BackColor)

    End Sub

    Private Sub MediumPurple_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MediumPurple.Click

        changeBackColor(MediumPurple.BackColor)

    End Sub

    Private Sub MistyRose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MistyRose.Click

        changeBackColor(MistyRose.BackColor)

    End Sub

    Private Sub NavajoWhite_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NavajoWhite.Click

        changeBackColor(NavajoWhite.BackColor)

    End Sub

    Private Sub Navy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Navy.Click

        changeBackColor(Navy.BackColor)

    End Sub

    Private Sub Olive_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Olive.Click

        changeBackColor(Olive.BackColor)

    End Sub

    Private Sub OliveDrab_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OliveDrab.Click

        changeBackColor(OliveDrab.BackColor)

    End Sub

    Private Sub OrangeRed_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OrangeRed.Click

        changeBackColor(OrangeRed.BackColor)

    End Sub

    Private Sub PaleGoldenrod_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaleGoldenrod.Click

        changeBackColor(PaleGoldenrod.BackColor)

    End Sub

    Private Sub PeachPuff_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PeachPuff.Click

        changeBackColor(PeachPuff.BackColor)

    End Sub

    Private Sub Peru_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Peru.Click

        changeBackColor(Peru.BackColor)

    End Sub

    Private Sub Pink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pink.Click

        changeBackColor(Pink.BackColor)

    End Sub

    Private Sub Purple_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Purple.Click

        changeBackColor(Purple.BackColor)

    End Sub

    Private Sub Red_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Red.Click

        changeBackColor(Red.BackColor)

    End Sub

    Private Sub RosyBrown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RosyBrown.Click

        changeBackColor(RosyBrown.BackColor)

    End Sub

    Private Sub SaddleBrown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaddleBrown.Click

        changeBackColor(SaddleBrown.BackColor)

    End Sub

    Private Sub Salmon_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Salmon.Click

        changeBackColor(Salmon.BackColor)

    End Sub

    Private Sub SandyBrown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SandyBrown.Click

        changeBackColor(SandyBrown.BackColor)

    End Sub

    Private Sub SeaShell_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SeaShell.Click

        changeBackColor(SeaShell.BackColor)

    End Sub

    Private Sub Sienna_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sienna.Click

        changeBackColor(Sienna.BackColor)

    End Sub

    Private Sub Silver_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Silver.Click

        changeBackColor(Silver.BackColor)

    End Sub

    Private Sub Snow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Snow.Click

        changeBackColor(Snow.BackColor)

    End Sub

    Private Sub Tan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tan.Click

        changeBackColor(Tan.BackColor)

    End Sub

    Private Sub Tomato_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tomato.Click

        changeBackColor(Tomato.BackColor)

    End Sub

    Private Sub WhiteSmoke_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WhiteSmoke.Click

        changeBackColor(WhiteSmoke.BackColor)

    End Sub

    Private Sub Yellow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Yellow.Click

        changeBackColor(Yellow.BackColor)

    End Sub

    Private Sub YellowGreen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles YellowGreen.Click

        changeBackColor(YellowGreen.BackColor)

    End Sub

    ''' <summary>
    ''' AliceBlue sits apart from the alphabetical run but is wired the same way. A new swatch is
    ''' added by the same pattern: a control with the wanted BackColor and a handler that passes it
    ''' to changeBackColor.
    ''' </summary>
    Private Sub AliceBlue_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AliceBlue.Click

        changeBackColor(AliceBlue.BackColor)

    End Sub


    ''' <summary>
    ''' Hiding on LostFocus makes the palette act like a popup: clicking elsewhere dismisses it
    ''' without applying any color, and the hidden instance keeps its controls for the next time it
    ''' is shown.
    ''' </summary>
    Private Sub ColorDialog_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus

        'the following sets the form to hidden.
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Shared by every swatch handler. It replaces myBackBrush with a fresh brush of the chosen
    ''' color rather than altering the old one. It then updates the indicator on MDIParent1, so the
    ''' shown color and the painting brush agree. Any Color is accepted as is, including ones with
    ''' alpha below 255.
    ''' </summary>
    Sub changeBackColor(ByVal mColor As Color)
        'the following sets the background brush of the view screen and
        'the color of the mybackColor colorbox on the child form to the
        'desired selection
        myBackBrush = New SolidBrush(mColor)
        ' Writing the same color here as into the brush keeps the indicator and the painting brush
        ' in agreement. butMore also reads this value back to seed its picker, so it must reflect
        ' the last applied color.
        MDIParent1.myBackColor.BackColor = mColor
        ' Hiding comes last, so the color is already applied when the palette disappears. Hide
        ' does not dispose the form, so it can be shown again with its controls intact.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Offers colors beyond the presets. Unlike changeBackColor, it does not hide this form
    ''' afterwards. It applies nothing when the picker is cancelled or the alpha entry is rejected.
    ''' </summary>
    Private Sub butMore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butMore.Click
        ' Holds the alpha read from the InputBox. It is only used once the range check has passed.
        Dim myAlpha As Integer
        ' the following will display a dialog of a larger choice of colors
        ' allowing the user to create custom color palettes
        ColorDialog1.Color = MDIParent1.myBackColor.BackColor
        ' The picker is seeded from MDIParent1.myBackColor just before this, so it opens on the
        ' current background. Only an OK result goes on to the alpha prompt.
        If ColorDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            'first, we'll update the alpha channel of colorDialog1
            Try
                ' InputBox returns text, and assigning it to an Integer converts it implicitly.
                ' Text that is not a number makes the conversion throw, which the Catch below
                ' turns into the same warning as an out-of-range value. The default offered is
                ' 255, fully opaque.
                myAlpha = InputBox("Please enter the alpha channel:", "Alpha channel", 255)
                ' Bounds are inclusive: 0 and 255 pass, while -1 or 256 fail. The check must come
                ' before Color.FromArgb, which throws for an alpha outside that range.
                If myAlpha < 0 Or myAlpha > 255 Then
                    MsgBox("An integer between 0 and 255 is required.", vbExclamation)
                    ' Leaving here skips both writes below, so the current background stays as it
                    ' was even though the picker's own Color now holds the new choice.
                    Exit Sub
                End If
            Catch ex As Exception
                MsgBox("An integer between 0 and 255 is required.", vbExclamation)
                ' Same exit as the range failure, so a bad entry of either kind leaves both the
                ' brush and the indicator unchanged.
                Exit Sub
            End Try
            ' no need to parse colors, FromArgb does the work
            ColorDialog1.Color = Color.FromArgb(myAlpha, ColorDialog1.Color.R, ColorDialog1.Color.G, ColorDialog1.Color.B)

            'the following sets the color of the mybackColor colorbox on the 
            'child form to the users choice.
            MDIParent1.myBackColor.BackColor = ColorDialog1.Color
            ' The brush is built from the alpha-adjusted color right after the indicator is
            ' updated, so both hold the same value. For example, a picked RGB of 255, 0, 0 with
            ' alpha 128 gives ARGB 128, 255, 0, 0, a half-transparent red, in both places.
            myBackBrush = New SolidBrush(ColorDialog1.Color)
        End If
    End Sub
  
End Class
