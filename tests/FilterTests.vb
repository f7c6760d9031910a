''' <summary>
''' Runs each Filter menu entry on a fresh 120 by 80 white picture, painted directly through
''' Ui.Paint. Each test checks exact pixel values, at the corners or in the columns on either side
''' of a colour edge.
''' </summary>
Public Class FilterTests
    <Fact>
    Public Sub GrayScaleChangesEveryPixelOfTheWholePicture()
        NewPicture(120, 80)
        Paint(Color.FromArgb(200, 100, 51), New Rectangle(0, 0, 120, 80))
        Main().GrayScaleToolStripMenuItem.PerformClick()
        ' 117 is the mean of 200, 100 and 51 (351 / 3). It is checked at all four corners so that
        ' no edge strip is skipped.
        For Each corner In {New Point(0, 0), New Point(0, 79), New Point(119, 0), New Point(119, 79)}
            Assert.Equal(Color.FromArgb(117, 117, 117).ToArgb, Pixel(corner.X, corner.Y).ToArgb)
        Next
        Assert.Equal("GrayScale", MyProject.Forms.frmHistory.ListName.Text)
    End Sub

    <Fact>
    Public Sub NegativeWorksOnTheSelectionOnly()
        NewPicture(120, 80)
        Main().ButSelect.PerformClick()
        Drag(10, 10, 30, 20)
        Main().NegativeToolStripMenuItem.PerformClick()
        ' The selection dragged from (10, 10) to (30, 20) covers x 10 to 29 and y 10 to 19. Both
        ' ends of that range turn black, while (30, 20) and (9, 10) stay white.
        Assert.Equal(Color.Black.ToArgb, Pixel(10, 10).ToArgb)
        Assert.Equal(Color.Black.ToArgb, Pixel(29, 19).ToArgb)
        Assert.Equal(Color.White.ToArgb, Pixel(30, 20).ToArgb)
        Assert.Equal(Color.White.ToArgb, Pixel(9, 10).ToArgb)
    End Sub

    <Fact>
    Public Sub SharpenKeepsGreyEdgesGrey()
        NewPicture(120, 80)
        Paint(Color.FromArgb(100, 100, 100), New Rectangle(0, 0, 60, 80))
        Paint(Color.FromArgb(200, 200, 200), New Rectangle(60, 0, 60, 80))
        Main().SharpenToolStripMenuItem.PerformClick()
        Assert.Equal(Color.FromArgb(250, 250, 250).ToArgb, Pixel(60, 40).ToArgb)
    End Sub

    <Fact>
    Public Sub SmoothAveragesEachPixelWithItsNeighbours()
        NewPicture(120, 80)
        Paint(Color.Black, New Rectangle(0, 0, 60, 80))
        Main().SmoothToolStripMenuItem.PerformClick()
        ' These are the numbers a 3 by 3 average gives over a black half ending at x 59. At x 59
        ' three of the nine neighbours are white, 255 × 3 / 9 = 85; at x 60 six are, 255 × 6 / 9 =
        ' 170.
        Assert.Equal(Color.FromArgb(85, 85, 85).ToArgb, Pixel(59, 40).ToArgb)
        Assert.Equal(Color.FromArgb(170, 170, 170).ToArgb, Pixel(60, 40).ToArgb)
    End Sub

    <Fact>
    Public Sub DiffuseMovesPixelsByAtMostTwo()
        NewPicture(120, 80)
        Paint(Color.Black, New Rectangle(0, 0, 60, 80))
        Main().DiffuseToolStripMenuItem.PerformClick()
        ' The edge lies between x 59 and 60, so column 57 has only black within two pixels and
        ' column 62 only white. A move of at most two therefore changes neither.
        Assert.Equal(Color.Black.ToArgb, Pixel(57, 40).ToArgb)
        Assert.Equal(Color.White.ToArgb, Pixel(62, 40).ToArgb)
        Assert.Equal("Diffuse", MyProject.Forms.frmHistory.ListName.Text)
    End Sub

    <Fact>
    Public Sub TransparentSetsTheOpacityAndUndoBringsItBack()
        NewPicture(120, 80)
        Main().TransToolStripMenuItem.PerformClick()
        MyProject.Forms.TransDialog.OpacityBar.Value = 50
        MyProject.Forms.TransDialog.ButOK.PerformClick()
        Assert.InRange(CInt(Pixel(5, 5).A), 127, 128)
        Main().UndoToolStripMenuItem1.PerformClick()
        Assert.Equal(255, CInt(Pixel(5, 5).A))
    End Sub
End Class
