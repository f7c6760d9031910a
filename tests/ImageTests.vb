''' <summary>
''' Covers the Image menu and the zoom entries on a fresh white picture from Ui.NewPicture. Besides
''' the pixels, the tests check the shared state that must follow a change of size: the x2 and y2
''' globals, the working bitmap bmap, the drawing surface G and the file behind the history entry.
''' Dialogs are filled through the shared default form instances, and a refusal is answered through
''' Ui.Answer.
''' </summary>
Public Class ImageTests
    <Fact>
    Public Sub ImageSizeRedrawsThePictureAndUndoBringsItBack()
        NewPicture(300, 200)
        Main().ResizeToolStripMenuItem.PerformClick()
        With MyProject.Forms.imgResize
            Assert.Equal({"300", "200"}, {.TextBox1.Text, .TextBox2.Text})
            .TextBox1.Text = "150"
            .TextBox2.Text = "100"
            .ButOK.PerformClick()
        End With
        Assert.Equal(New Size(150, 100), Doc().Pic1.Image.Size)
        ' The x2 and y2 globals must take the new width and height along with the image.
        Assert.Equal({150, 100}, {x2, y2})
        Main().UndoToolStripMenuItem1.PerformClick()
        Assert.Equal(New Size(300, 200), Doc().Pic1.Image.Size)
    End Sub

    <Fact>
    Public Sub ImageSizeRefusesANonNumber()
        NewPicture(300, 200)
        Main().ResizeToolStripMenuItem.PerformClick()
        MyProject.Forms.imgResize.TextBox1.Text = "wide"
        Dim said = Answer(Sub() MyProject.Forms.imgResize.ButOK.PerformClick(), "OK")
        ' Closed here so the shared dialog is not left open for the next test.
        MyProject.Forms.imgResize.Close()
        Assert.Single(said)
        Assert.Equal(New Size(300, 200), Doc().Pic1.Image.Size)
    End Sub

    <Fact>
    Public Sub MakeTransparentClearsTheForeColour()
        NewPicture(40, 30)
        Paint(Color.Red, New Rectangle(0, 0, 10, 10))
        myColor = Color.Red
        Main().MakeTransToolStripMenuItem.PerformClick()
        Assert.Equal(0, Pixel(5, 5).A)
        Assert.Equal(Color.White.ToArgb, Pixel(20, 20).ToArgb)
    End Sub

    <Fact>
    Public Sub RotateAndFlipTurnTheWayTheirTextsSay()
        NewPicture(140, 20)
        Paint(Color.Red, New Rectangle(0, 0, 2, 2))
        Main().RotateLeftToolStripMenuItem.PerformClick()
        ' The entry named RotateLeft reads Rotate 90° CW, and the pixels follow that text: a
        ' clockwise turn takes (0, 0) of the 140 by 20 picture to (19, 0) of the 20 by 140 one.
        Assert.Equal("Rotate 90° CW", Main().RotateLeftToolStripMenuItem.Text)
        Assert.Equal(New Size(20, 140), Doc().Pic1.Image.Size)
        Assert.Equal(Color.Red.ToArgb, Pixel(19, 0).ToArgb)
        ' The state follows the turned picture, and its history entry holds it.
        Assert.Equal({20, 140}, {x2, y2})
        Assert.Equal(New Size(20, 140), bmap.Size)
        Assert.Equal(New Size(20, 140), Image.FromFile(MyProject.Forms.frmHistory.ListHistory.Text).Size)
        ' y 130 lies outside the old 20-pixel height, so this blue mark shows only if G now draws
        ' on the turned picture.
        G.FillRectangle(Brushes.Blue, 0, 130, 2, 2)
        Assert.Equal(Color.Blue.ToArgb, Pixel(1, 131).ToArgb)

        Main().RotateRightToolStripMenuItem.PerformClick()
        Main().RotateRightToolStripMenuItem.PerformClick()
        ' Two more quarter turns make a half turn, which takes (19, 0) to (0, 139). The two flips
        ' then mirror it to (19, 139) and back to (19, 0).
        Assert.Equal(Color.Red.ToArgb, Pixel(0, 139).ToArgb)
        Main().FlipHorizontalToolStripMenuItem.PerformClick()
        Assert.Equal(Color.Red.ToArgb, Pixel(19, 139).ToArgb)
        Main().FlipVerticalToolStripMenuItem.PerformClick()
        Assert.Equal(Color.Red.ToArgb, Pixel(19, 0).ToArgb)
    End Sub

    <Fact>
    Public Sub CropKeepsTheAreaThatTheCropToolStarts()
        NewPicture(200, 100)
        myColor = Color.Red
        Main().ButLine.PerformClick()
        Drag(30, 25, 90, 25)
        Main().ButCrop.PerformClick()
        ' Pressing the mouse with the crop tool sets the crop origin, which the dialog then shows
        ' as X and Y.
        Mouse("Down", 30, 20)
        Main().CropToolStripMenuItem.PerformClick()
        With MyProject.Forms.frmCrop
            Assert.Equal({30D, 20D}, {.NumerictxtX.Value, .NumerictxtY.Value})
            .NumerictxtWidth.Value = 50
            .NumerictxtHeight.Value = 40
            .ButOK.PerformClick()
        End With
        Assert.Equal(New Size(50, 40), Doc().Pic1.Image.Size)
        ' Crop pixel (10, 5) is (40, 25) of the picture, on the red line; (10, 10) is (40, 30),
        ' below the line.
        Assert.Equal(Color.Red.ToArgb, Pixel(10, 5).ToArgb)
        Assert.Equal(Color.White.ToArgb, Pixel(10, 10).ToArgb)
    End Sub

    <Fact>
    Public Sub ZoomStepsScaleThePictureAndTheStatusBarFollows()
        NewPicture(200, 100)
        Main().InToolStripMenuItem.PerformClick()
        Main().InToolStripMenuItem.PerformClick()
        ' Two In steps give 300 by 150 and one Out gives 250 by 125, so here each step moves the
        ' size by a quarter of the original.
        Assert.Equal(New Size(300, 150), Doc().Pic1.Size)
        ' At 150 percent, control point (150, 75) maps back to picture point (100, 50), which is
        ' what the status bar must show.
        Mouse("Move", 150, 75, MouseButtons.None)
        Assert.Equal("100, 50", Main().ToolStripStatusLbXY.Text)
        Main().OutToolStripMenuItem.PerformClick()
        Assert.Equal(New Size(250, 125), Doc().Pic1.Size)
        Main().NormalToolStripMenuItem.PerformClick()
        Assert.Equal(New Size(200, 100), Doc().Pic1.Size)
    End Sub
End Class
