''' <summary>
''' Checks the colour-effect panel against a 40 by 30 picture of flat grey 100, so every pixel reads
''' alike and pixel (5, 5) stands for the whole picture. The panel is the shared default FrmCEffect
''' instance, so a test that changes a control, such as a channel box, puts it back before it ends.
''' The brightness and contrast bars are moved by assigning Value and then raising Scroll through
''' Ui.Raise.
''' </summary>
Public Class EffectTests
    Private Function OpenGrey() As Form1
        Dim picture As New Bitmap(40, 30)
        Graphics.FromImage(picture).Clear(Color.FromArgb(100, 100, 100))
        Return Open(picture)
    End Function

    <Fact>
    Public Sub BrightnessAndContrastRedrawThePicture()
        OpenGrey()
        With MyProject.Forms.FrmCEffect
            .BrightnessBar.Value = 20
            Raise(.BrightnessBar, "Scroll", EventArgs.Empty)
            Assert.Equal(151, CInt(Pixel(5, 5).R))
            Assert.Equal("20", .txtBrt.Text)
            .ContrastBar.Value = 10
            Raise(.ContrastBar, "Scroll", EventArgs.Empty)
            Assert.Equal(86, CInt(Pixel(5, 5).R))
        End With
    End Sub

    <Fact>
    Public Sub ColourBalanceMovesOneChannelAndResetTakesItBack()
        OpenGrey()
        With MyProject.Forms.FrmCEffect
            .TrackBar1.Value = 25
            Assert.InRange(CInt(Pixel(5, 5).R), 163, 164)
            Assert.Equal(100, CInt(Pixel(5, 5).G))
            ' Clicking Label1 resets the balance: the bar goes back to 0 and the pixel returns
            ' exactly to grey 100.
            Raise(.Label1, "Click", EventArgs.Empty)
            Assert.Equal(0, .TrackBar1.Value)
            Assert.Equal(Color.FromArgb(100, 100, 100).ToArgb, Pixel(5, 5).ToArgb)
        End With
    End Sub

    <Fact>
    Public Sub AChannelCheckBoxDropsThatChannel()
        OpenGrey()
        With MyProject.Forms.FrmCEffect
            .TrackBar2.Value = 25
            .ChkRed.Checked = False
            Assert.Equal(Color.FromArgb(0, 100, 100).ToArgb, Pixel(5, 5).ToArgb)
            .ChkRed.Checked = True
        End With
    End Sub
End Class
