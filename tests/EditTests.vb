Imports System.IO

''' <summary>
''' Tests history snapshots, undo and redo, setting down a pasted picture, and select all.
''' </summary>
Public Class EditTests
    <Fact>
    Public Sub UndoAndRedoStepThroughTheSnapshotsInTheTempFolder()
        NewPicture(40, 30)
        MyProject.Forms.MDIParent1.ButLine.PerformClick()
        Drag(0, 10, 39, 10)
        Dim drawn = Pixel(20, 10).ToArgb
        Assert.NotEqual(Color.White.ToArgb, drawn)

        ' Undo moves ListName back to the blank picture's entry and loads that snapshot, so the
        ' line's pixel is white again.
        Main().UndoToolStripMenuItem1.PerformClick()
        Assert.Equal(Color.White.ToArgb, Pixel(20, 10).ToArgb)
        Main().RedoToolStripMenuItem1.PerformClick()
        Assert.Equal(drawn, Pixel(20, 10).ToArgb)

        ' Item 1 is the snapshot saved after the line. AddtoHistory writes each snapshot into the
        ' Photo folder under historyPath.
        Dim snapshot = CStr(MyProject.Forms.frmHistory.ListHistory.Items(1))
        Assert.Equal(Path.Combine(historyPath, "Photo"), Path.GetDirectoryName(snapshot))
        Assert.True(File.Exists(snapshot))

        ' After this undo, the new line drops the undone entry, so a single undo returns to the
        ' blank picture rather than to the first line.
        Main().UndoToolStripMenuItem1.PerformClick()
        Drag(0, 20, 39, 20)
        Main().UndoToolStripMenuItem1.PerformClick()
        Assert.Equal(Color.White.ToArgb, Pixel(20, 10).ToArgb)
        Assert.Equal(Color.White.ToArgb, Pixel(20, 20).ToArgb)
    End Sub

    <Fact>
    Public Sub PickingAHistoryEntryShowsThatPicture()
        NewPicture(40, 30)
        Paint(Color.Red, New Rectangle(0, 0, 40, 30))
        AddtoHistory("Paint")
        ' Choosing entry 0 by hand shows the white picture and leaves Redo enabled, because a
        ' later entry still exists.
        MyProject.Forms.frmHistory.ListName.SelectedIndex = 0
        Assert.Equal(Color.White.ToArgb, Pixel(5, 5).ToArgb)
        Assert.True(Main().RedoToolStripMenuItem1.Enabled)
    End Sub

    <Fact>
    Public Sub APastedPictureIsDraggedAndSetDownByARightClickOrEnter()
        NewPicture(60, 40)
        ' Edit > Paste leaves the clipboard's picture in paste and the Paste tool on.
        paste = New Bitmap(10, 10)
        Graphics.FromImage(paste).Clear(Color.Red)
        myTool = "Paste"
        Dim entries = MyProject.Forms.frmHistory.ListName.Items.Count

        Mouse("Down", 5, 5)
        Mouse("Move", 25, 15)
        ' Releasing the right button sets the paste down after a drag of 20 across and 10 down, so
        ' 20,10 is red and 5,5 stays white. One history entry is added.
        Mouse("Up", 25, 15, MouseButtons.Right)
        Assert.Equal(Color.Red.ToArgb, Pixel(20, 10).ToArgb)
        Assert.Equal(Color.White.ToArgb, Pixel(5, 5).ToArgb)
        Assert.Equal(entries + 1, MyProject.Forms.frmHistory.ListName.Items.Count)

        Mouse("Down", 25, 15)
        Mouse("Move", 45, 15)
        ' Enter also sets the paste down. This drag moved it 20 to the right, so 40,10 is red.
        Raise(Doc(), "KeyDown", New KeyEventArgs(Keys.Enter))
        Assert.Equal(Color.Red.ToArgb, Pixel(40, 10).ToArgb)
    End Sub

    <Fact>
    Public Sub SelectAllSelectsTheWholePicture()
        NewPicture(60, 40)
        Main().SelectAllToolStripMenuItem1.PerformClick()
        Assert.Equal("Select", myTool)
        ' Select all spans the whole 60 by 40 picture, from 0,0 to 60,40.
        Assert.Equal({0, 0, 60, 40}, {x1, y1, x2, y2})
        Assert.Equal(New Size(60, 40), SelectRect.Size)
    End Sub
End Class
