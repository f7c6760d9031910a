''' <summary>
''' Drives each toolbox tool through Ui's mouse helpers on a fresh 120 by 80 white picture and reads
''' the result pixel by pixel. The settings the tools read live in shared state: the globals myColor
''' and myBrush, the main window's size box and back-colour swatch, and toggling menu items. A test
''' that switches one of these on, such as Fill or the transparent eraser, switches it back before
''' it ends. Drag raises Down, Move and Up on Pic1, which gives the shape tools one stroke.
''' </summary>
Public Class ToolTests
    <Fact>
    Public Sub EveryToolboxButtonSetsItsToolAndShowsItsImage()
        NewPicture(120, 80)
        Dim window = Main()
        ' These are the strings myTool takes, spelled as the program has them, Regtangle included.
        Dim tools As New Dictionary(Of Button, String) From {
            {window.ButSelect, "Select"}, {window.ButPen, "Pen"}, {window.ButBrush, "Brush"},
            {window.ButEraser, "Eraser"}, {window.ButPicker, "Picker"}, {window.ButCursor, "Cursor"},
            {window.ButTxt, "Text"}, {window.ButLine, "Line"}, {window.ButReg, "Regtangle"},
            {window.ButEllipse, "Ellipse"}, {window.ButMove, "Move"}, {window.ButPolygon, "Polygon"},
            {window.ButFloodfill, "Floodfill"}, {window.ButHand, "Hand"}, {window.ButCrop, "Crop"}}
        For Each tool In tools
            tool.Key.PerformClick()
            Assert.Equal(tool.Value, myTool)
            ' Each button's image must also become the image shown by the SelectedToolButton
            ' indicator.
            Assert.Same(tool.Key.Image, window.SelectedToolButton.Image)
        Next
    End Sub

    <Fact>
    Public Sub LineDrawsFromThePressToTheRelease()
        NewPicture(120, 80)
        myColor = Color.Blue
        Main().ButLine.PerformClick()
        Drag(10, 40, 90, 40)
        Assert.Equal(Color.Blue.ToArgb, Pixel(10, 40).ToArgb)
        Assert.Equal(Color.Blue.ToArgb, Pixel(89, 40).ToArgb)
        ' The line ends at the release point: x 89 is on it, and x 95, past its end, stays white.
        Assert.Equal(Color.White.ToArgb, Pixel(95, 40).ToArgb)
    End Sub

    <Fact>
    Public Sub PenDrawsOnePixelWideAndBrushTheSizeBox()
        NewPicture(120, 80)
        myColor = Color.Blue
        Main().SizeBox.Text = "9"
        Main().ButPen.PerformClick()
        Drag(10, 20, 90, 20)
        Main().ButBrush.PerformClick()
        Drag(10, 50, 90, 50)
        ' With the size box at 9, the brush stroke at y 50 reaches y 52, while the pen stroke at y
        ' 20 leaves y 22 white.
        Assert.Equal(Color.White.ToArgb, Pixel(50, 22).ToArgb)
        Assert.Equal(Color.Blue.ToArgb, Pixel(50, 52).ToArgb)
        ' Each stroke adds one history entry named after its tool.
        Assert.Equal({"New", "Pen", "Brush"}, MyProject.Forms.frmHistory.ListName.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub EraserPaintsWhiteOrClearsAsTheSwatchSays()
        NewPicture(120, 80)
        Paint(Color.Red, New Rectangle(0, 0, 120, 80))
        Main().SizeBox.Text = "10"
        Main().ButEraser.PerformClick()
        Drag(10, 20, 90, 20)
        Assert.Equal(Color.White.ToArgb, Pixel(50, 20).ToArgb)

        ' Clicking the eraser swatch opens the Eraser dialog, and choosing Transparent makes the
        ' next stroke clear alpha. The dialog is set back to White at the end for later tests.
        Raise(MyProject.Forms.FrmColor.EraserColor, "Click", EventArgs.Empty)
        MyProject.Forms.Eraser.RadioTransparent.Checked = True
        MyProject.Forms.Eraser.OK_Button.PerformClick()
        Drag(10, 50, 90, 50)
        Assert.Equal(0, Pixel(50, 50).A)
        ' y 35 lies between the two strokes, so the red there shows the transparent stroke stayed
        ' within its own band.
        Assert.Equal(Color.Red.ToArgb, Pixel(50, 35).ToArgb)
        MyProject.Forms.Eraser.RadioWhite.Checked = True
        MyProject.Forms.Eraser.OK_Button.PerformClick()
    End Sub

    <Fact>
    Public Sub PickerTakesTheColourUnderTheCursor()
        NewPicture(120, 80)
        Paint(Color.Orange, New Rectangle(20, 20, 10, 10))
        Main().ButPicker.PerformClick()
        Mouse("Down", 25, 25)
        Assert.Equal(Color.Orange.ToArgb, myColor.ToArgb)
        Assert.Equal(Color.Orange.ToArgb, Main().myForeColor.BackColor.ToArgb)
    End Sub

    <Fact>
    Public Sub TextIsSetDownByARightClickWithOneHistoryEntry()
        NewPicture(120, 80)
        myBrush = Brushes.Black
        Main().ButTxt.PerformClick()
        Main().ToolStripTextBox1.Text = "WWW"
        For Each style In {Main().RegularToolStripMenuItem, Main().ShadowToolStripMenuItem}
            If style.CheckState = CheckState.Unchecked Then style.PerformClick()
            Dim entries = MyProject.Forms.frmHistory.ListName.Items.Count
            ' Repainting white clears the previous style's text, so the ink check sees only the
            ' current one.
            Paint(Color.White, New Rectangle(0, 0, 120, 80))
            Mouse("Down", 10, 10)
            ' The right-button release sets the text down, and the count check shows it adds
            ' exactly one history entry.
            Mouse("Up", 10, 10, MouseButtons.Right)
            Assert.Equal(entries + 1, MyProject.Forms.frmHistory.ListName.Items.Count)
            ' Searches x 10 to 49 and y 10 to 29 for any pixel whose red is below 128, that is,
            ' ink from the black brush.
            Dim inked = Enumerable.Range(10, 40).Any(Function(x) Enumerable.Range(10, 20).Any(Function(y) Pixel(x, y).R < 128))
            Assert.True(inked, style.Text)
        Next
    End Sub

    <Fact>
    Public Sub ASelectionClipsDrawingUntilADoubleClick()
        NewPicture(120, 80)
        myColor = Color.Blue
        Main().ButSelect.PerformClick()
        Drag(10, 10, 30, 20)
        Main().ButLine.PerformClick()
        ' While the selection from (10, 10) to (30, 20) is active, the line across y 50 lies
        ' outside it and is clipped away.
        Drag(0, 50, 119, 50)
        Assert.Equal(Color.White.ToArgb, Pixel(60, 50).ToArgb)

        Main().ButSelect.PerformClick()
        Drag(10, 10, 30, 20)
        ' A double-click on the picture ends the selection, after which the same line draws.
        Mouse("DoubleClick", 60, 60)
        Main().ButLine.PerformClick()
        Drag(0, 50, 119, 50)
        Assert.Equal(Color.Blue.ToArgb, Pixel(60, 50).ToArgb)
    End Sub

    <Fact>
    Public Sub RectangleAndEllipseDrawOutlinesOrFillWithAGradient()
        NewPicture(120, 80)
        myColor = Color.Blue
        Main().SizeBox.Text = "1"
        Main().ButReg.PerformClick()
        Drag(10, 10, 50, 40)
        Assert.Equal(Color.Blue.ToArgb, Pixel(10, 25).ToArgb)
        Assert.Equal(Color.White.ToArgb, Pixel(30, 25).ToArgb)

        Main().myBackColor.BackColor = Color.Red
        Main().ButEllipse.PerformClick()
        Main().FillToolStripMenuItem.PerformClick()
        Main().HorizontalToolStripMenuItem.PerformClick()
        Drag(60, 10, 110, 70)
        Dim left = Pixel(63, 40)
        Dim right = Pixel(107, 40)
        ' A horizontal gradient runs from the fore colour blue to the back colour red, so pixels
        ' near the left are bluer and those near the right redder.
        Assert.True(left.B > left.R AndAlso right.R > right.B, left.ToString & right.ToString)
        ' (61, 11) lies inside the drag box but outside the ellipse, so it stays white.
        Assert.Equal(Color.White.ToArgb, Pixel(61, 11).ToArgb)
        ' Fill is toggled back off for later tests.
        Main().FillToolStripMenuItem.PerformClick()
    End Sub

    <Fact>
    Public Sub PolygonClicksDrawSidesFromVertexToVertex()
        NewPicture(120, 80)
        myColor = Color.Blue
        Main().SizeBox.Text = "1"
        Main().ButPolygon.PerformClick()
        Mouse("Click", 10, 10)
        Mouse("Click", 90, 10)
        Mouse("Click", 90, 60)
        ' (50, 35) lies on the closing side from (90, 60) back to (10, 10), so its white shows
        ' that side is not drawn after three clicks.
        Assert.Equal(Color.Blue.ToArgb, Pixel(50, 10).ToArgb)
        Assert.Equal(Color.Blue.ToArgb, Pixel(90, 35).ToArgb)
        Assert.Equal(Color.White.ToArgb, Pixel(50, 35).ToArgb)
    End Sub

    <Fact>
    Public Sub FloodFillFillsTheConnectedAreaOfOneColour()
        NewPicture(120, 80)
        Paint(Color.Black, New Rectangle(60, 0, 2, 80))
        myColor = Color.FromArgb(255, 0, 255, 0)
        Main().ButFloodfill.PerformClick()
        Mouse("Click", 10, 10)
        Assert.Equal(myColor.ToArgb, Pixel(0, 79).ToArgb)
        Assert.Equal(myColor.ToArgb, Pixel(59, 0).ToArgb)
        ' The black band at x 60 and 61 walls off the right part. x 62 stays white while both far
        ' corners of the left part fill.
        Assert.Equal(Color.White.ToArgb, Pixel(62, 10).ToArgb)
    End Sub
End Class
