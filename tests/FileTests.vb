Imports System.IO

Public Class FileTests
    ''' <summary>
    ''' One temp folder serves every test here, and CreateDirectory returns the folder when it
    ''' already exists, so files from earlier runs can remain; the save tests therefore delete their
    ''' own files first.
    ''' </summary>
    Private ReadOnly folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "PhotoEditTests")).FullName

    <Fact>
    Public Sub NewMakesAWhitePictureOfTheGivenSize()
        NewPicture(300, 200)
        Assert.Equal(New Size(300, 200), Doc().Pic1.Image.Size)
        Assert.Equal(Color.White.ToArgb, Pixel(299, 199).ToArgb)
    End Sub

    <Fact>
    Public Sub NewRefusesANonNumberOrZeroAndKeepsTheOpenPicture()
        Dim picture = NewPicture(50, 40)
        ' Both a non-number and zero must be refused. Each round answers the single message box
        ' with OK and then closes the New dialog itself.
        For Each width In {"abc", "0"}
            Main().NewToolStripMenuItem.PerformClick()
            MyProject.Forms.FrmNew.TextW.Text = width
            Dim said = Answer(Sub() MyProject.Forms.FrmNew.ButOK.PerformClick(), "OK")
            MyProject.Forms.FrmNew.Close()
            Assert.Single(said)
            Assert.Same(picture, Doc())
            Assert.False(picture.IsDisposed)
            ' The single history entry is the New made by NewPicture, so the refused attempt added
            ' nothing.
            Assert.Equal(1, MyProject.Forms.frmHistory.ListName.Items.Count)
        Next
    End Sub

    <Fact>
    Public Sub DroppingAFileOpensIt()
        Dim picture As New Bitmap(30, 20)
        picture.SetPixel(3, 4, Color.Red)
        Open(picture)
        Assert.Equal("dropped.png", Doc().Text)
        Assert.Equal(Color.Red.ToArgb, Pixel(3, 4).ToArgb)
    End Sub

    <Fact>
    Public Sub APalettePictureOpensAsOneThatCanBeDrawnOn()
        ' With no replies given, Answer closes any box that opens and records it as unexpected, so
        ' an empty list shows the 8-bit indexed picture opened without a message.
        Dim said = Answer(Sub() Open(New Bitmap(40, 30, PixelFormat.Format8bppIndexed), "palette.png"))
        Assert.Empty(said)
        myColor = Color.Red
        Main().ButPen.PerformClick()
        Drag(5, 10, 35, 10)
        Assert.Equal(Color.Red.ToArgb, Pixel(20, 10).ToArgb)
        ' Only New and Pen appear, so opening the indexed file added no history entry of its own.
        Assert.Equal({"New", "Pen"}, MyProject.Forms.frmHistory.ListName.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub DoubleClickingTheWorkspaceOpensAFile()
        Dim file = Path.Combine(folder, "workspace.png")
        Dim picture As New Bitmap(30, 20)
        picture.Save(file)
        ' As in Ui.Open, the open picture is marked saved before the double-click, and the open
        ' dialog that follows is answered with the path.
        isSaved = True
        Dim workspace = Main().Controls.OfType(Of MdiClient).Single()
        Answer(Sub() Raise(workspace, "DoubleClick", EventArgs.Empty), file)
        Assert.Equal("workspace.png", Doc().Text)
    End Sub

    <Fact>
    Public Sub OpeningAFileThatIsNoImageGivesTheMessage()
        Dim file = Path.Combine(folder, "notes.png")
        System.IO.File.WriteAllText(file, "not a picture")
        ' The first reply answers the open dialog with the path, and the second dismisses the
        ' error message.
        Dim said = Answer(Sub() Main().OpenToolStripMenuItem.PerformClick(), file, "OK")
        Assert.Equal({"Could not open '" & file & "'"}, said)
    End Sub

    <Fact>
    Public Sub SaveWritesPngWhateverTheName()
        NewPicture(20, 10)
        Dim file = Path.Combine(folder, "saved.bmp")
        ' Deleted first so that the format read back comes from this save and not from an older
        ' file.
        System.IO.File.Delete(file)
        Answer(Sub() Main().SaveToolStripMenuItem.PerformClick(), file)
        Assert.Equal(ImageFormat.Png.Guid, Image.FromFile(file).RawFormat.Guid)
    End Sub

    <Fact>
    Public Sub SaveAsTakesTheFormatFromTheFilterAndAddsTheExtension()
        NewPicture(20, 10)
        Paint(Color.Red, New Rectangle(0, 0, 5, 5))
        For Each old In Directory.GetFiles(folder, "saved-as*")
            System.IO.File.Delete(old)
        Next
        ' FilterIndex counts from 1. The dialog is given a name with no extension, so the
        ' extension checked below must come from the chosen filter.
        Main().SaveFileDialog1.FilterIndex = 2
        Answer(Sub() Main().SaveAsToolStripMenuItem.PerformClick(), Path.Combine(folder, "saved-as"))
        Dim file = Directory.GetFiles(folder, "saved-as*").Single()
        Assert.Equal(".jpg", Path.GetExtension(file).ToLower)
        Assert.Equal(ImageFormat.Jpeg.Guid, Image.FromFile(file).RawFormat.Guid)
        ' The working copy is left as it was.
        Assert.Equal(Color.White.ToArgb, bmap.GetPixel(10, 5).ToArgb)
    End Sub

    <Fact>
    Public Sub ClosingAChangedPictureAsksToSave()
        Dim picture = NewPicture(20, 10)
        ' The history entry counts as a change, so closing asks to save; answering No lets the
        ' window close.
        AddtoHistory("Pen")
        Dim said = Answer(Sub() picture.Close(), "No")
        Assert.Equal({"Save changes?"}, said)
        Assert.True(picture.IsDisposed)
    End Sub

    <Fact>
    Public Sub ExitClosesTheMainWindowAndRemovesTheHistoryFolder()
        Dim window = Main()
        isSaved = True
        window.ExitToolStripMenuItem.PerformClick()
        Assert.True(window.IsDisposed)
        Assert.False(Directory.Exists(historyPath & "/Photo"))
    End Sub
End Class
