''' <summary>
''' Tests that the colour form and the palette set the shared fore and back colours. Clicking a
''' swatch on FrmColor sets myColor and moves the sliders to match, and moving a slider then changes
''' the colour again. The fore swatch on the main form mirrors myColor, with its alpha taken from
''' AlphaBar. The palette opened from myBackColor sets both the back swatch and myBackBrush, then
''' hides itself. The tests share module state, so a test that changes the alpha puts it back.
''' </summary>
Public Class ColorTests
    <Fact>
    Public Sub SwatchesAndSlidersSetTheForeColour()
        Main()
        With MyProject.Forms.FrmColor
            Raise(.Red, "Click", EventArgs.Empty)
            Assert.Equal(Color.Red.ToArgb, myColor.ToArgb)
            Assert.Equal(255, .RedBar.Value)
            .GreenBar.Value = 255
            Assert.Equal(Color.Yellow.ToArgb, myColor.ToArgb)
            Assert.Equal(Color.Yellow.ToArgb, Main().myForeColor.BackColor.ToArgb)
            ' Red stays at 255 from the swatch and green is raised to 255, so the text shows the
            ' channels in hex, with blue at 0.
            Assert.Equal("Hex {FF, FF, 0}", .TxtHex.Text)
            .AlphaBar.Value = 128
            Raise(.Blue, "Click", EventArgs.Empty)
            Assert.Equal(Color.FromArgb(128, Color.Blue).ToArgb, Main().myForeColor.BackColor.ToArgb)
            ' The alpha goes back to 255 so that later tests, which compare opaque colours, are
            ' not affected.
            .AlphaBar.Value = 255
        End With
    End Sub

    <Fact>
    Public Sub TheColourDialogSetsTheForeColour()
        Main()
        Answer(Sub() Raise(MyProject.Forms.FrmColor.ColorBox, "Click", EventArgs.Empty), "Blue")
        Assert.Equal(Color.Blue.ToArgb, myColor.ToArgb)
        Assert.Equal(255, MyProject.Forms.FrmColor.BlueBar.Value)
    End Sub

    <Fact>
    Public Sub CopyColourPutsItsHtmlOnTheClipboard()
        Main()
        Raise(MyProject.Forms.FrmColor.Lime, "Click", EventArgs.Empty)
        MyProject.Forms.FrmColor.CopyColorMenuItem.PerformClick()
        ' Lime is 0, 255, 0, so its HTML form is #00FF00.
        Assert.Equal("#00FF00", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub ThePaletteSetsTheBackColour()
        Main().myBackColor.PerformClick()
        Raise(MyProject.Forms.ColorDialog.Navy, "Click", EventArgs.Empty)
        Assert.Equal(Color.Navy.ToArgb, Main().myBackColor.BackColor.ToArgb)
        Assert.Equal(Color.Navy.ToArgb, CType(myBackBrush, SolidBrush).Color.ToArgb)
        Assert.False(MyProject.Forms.ColorDialog.Visible)
    End Sub

    <Fact>
    Public Sub MoreColorsTakesTheAlphaAndRefusesANonNumber()
        Dim palette = MyProject.Forms.ColorDialog
        Main().myBackColor.PerformClick()
        Answer(Sub() palette.butMore.PerformClick(), "Red", "128")
        Assert.Equal(Color.FromArgb(128, 255, 0, 0).ToArgb, Main().myBackColor.BackColor.ToArgb)

        Main().myBackColor.PerformClick()
        ' The alpha "abc" is refused with a message, which "OK" dismisses, and the back colour and
        ' brush keep the half-transparent red from the first pick.
        Dim said = Answer(Sub() palette.butMore.PerformClick(), "Green", "abc", "OK")
        Assert.Equal({"An integer between 0 and 255 is required."}, said)
        Assert.Equal(Color.FromArgb(128, 255, 0, 0).ToArgb, Main().myBackColor.BackColor.ToArgb)
        Assert.Equal(Color.FromArgb(128, 255, 0, 0).ToArgb, CType(myBackBrush, SolidBrush).Color.ToArgb)
    End Sub
End Class
