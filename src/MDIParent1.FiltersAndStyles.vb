' Holds the main window's image filters (smooth, diffuse, grayscale, negative) and its handlers
' for opening files, the clipboard, zoom, help, text modes and fill styles. Each filter copies the
' shown picture into the shared bmap and puts it on Form1.Pic1. It then reads pixels from a
' second, untouched copy and writes results into bmap over the region x1..x2, y1..y2, repainting
' every ten rows. Dropping a file or choosing Select All sets that region to the whole image. The
' fill style items keep a single checkmark through unCheckedOthers, and the three text modes
' exclude each other when one is switched on.
Imports System.IO
Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Replaces each pixel with the mean of its 3x3 neighbourhood, leaving a two-pixel border of
    ''' the region unchanged.
    ''' </summary>
    Private Sub SmoothToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SmoothToolStripMenuItem.Click
        ' marginY and marginX set the border margin for the 3x3 window.
        Dim marginY As Integer, marginX As Integer, X As Integer, Y As Integer
        Dim r As Integer, g As Integer, b As Integer

        Status1.Text = "Processing"

        ' The picture box now shows bmap, so every SetPixel below becomes visible at the next
        ' refresh.
        bmap = New Bitmap(Form1.Pic1.Image)
        Form1.Pic1.Image = bmap

        Dim original As System.Drawing.Bitmap
        ' Neighbours are read from this separate copy, so pixels already smoothed in bmap never
        ' feed into later averages; reading from bmap would smear the image toward the bottom
        ' right.
        original = New System.Drawing.Bitmap(Form1.Pic1.Image)

        marginY = 1
        marginX = 1
        ProgressBar1.Visible = True
        Try
            With original
                ' With marginY and marginX at 1 the loops run from y1+2 to y2-2 and x1+2 to x2-2, so
                ' every X-1, X+1, Y-1 and Y+1 stays within x1+1..x2-1 and y1+1..y2-1, inside the
                ' bitmap when x2 and y2 equal its width and height.
                For Y = y1 + marginY + 1 To y2 - marginY - 1
                    For X = x1 + marginX + 1 To x2 - marginX - 1
                        ' The nine channel values are summed as Integer and divided as Double, and
                        ' CInt rounds to the nearest whole number; for example, a sum of 1000
                        ' gives 111.1, stored as 111.
                        r = CInt((CInt(.GetPixel(X - 1, Y - 1).R) + CInt(.GetPixel(X - 1, Y).R) + CInt(.GetPixel(X - 1, Y + 1).R) _
                          + CInt(.GetPixel(X, Y - 1).R) + CInt(.GetPixel(X, Y).R) + CInt(.GetPixel(X, Y + 1).R) _
                          + CInt(.GetPixel(X + 1, Y - 1).R) + CInt(.GetPixel(X + 1, Y).R) + CInt(.GetPixel(X + 1, Y + 1).R)) / 9)

                        g = CInt((CInt(.GetPixel(X - 1, Y - 1).G) + CInt(.GetPixel(X - 1, Y).G) + CInt(.GetPixel(X - 1, Y + 1).G) _
                           + CInt(.GetPixel(X, Y - 1).G) + CInt(.GetPixel(X, Y).G) + CInt(.GetPixel(X, Y + 1).G) _
                          + CInt(.GetPixel(X + 1, Y - 1).G) + CInt(.GetPixel(X + 1, Y).G) + CInt(.GetPixel(X + 1, Y + 1).G)) / 9)

                        b = CInt((CInt(.GetPixel(X - 1, Y - 1).B) + CInt(.GetPixel(X - 1, Y).B) + CInt(.GetPixel(X - 1, Y + 1).B) _
                           + CInt(.GetPixel(X, Y - 1).B) + CInt(.GetPixel(X, Y).B) + CInt(.GetPixel(X, Y + 1).B) _
                          + CInt(.GetPixel(X + 1, Y - 1).B) + CInt(.GetPixel(X + 1, Y).B) + CInt(.GetPixel(X + 1, Y + 1).B)) / 9)

                        ' Keeps each channel within 0..255, the range Color.FromArgb accepts
                        ' without throwing.
                        r = Math.Min(Math.Max(r, 0), 255)
                        g = Math.Min(Math.Max(g, 0), 255)
                        b = Math.Min(Math.Max(b, 0), 255)

                        ' FromArgb with three values gives a fully opaque colour, so any
                        ' transparency in the source is not kept.
                        bmap.SetPixel(X, Y, Color.FromArgb(r, g, b))
                    Next X
                    ' Repaints and moves the progress bar only every tenth row, which keeps the
                    ' per-row cost low; with a height of 402, row 200 shows 100*200/400 = 50
                    ' percent, and the value is capped at 100.
                    If Y Mod 10 = 0 Then
                        Form1.Pic1.Invalidate()
                        Form1.Pic1.Refresh()
                        ProgressBar1.Value = CInt(Math.Min(Int(100 * Y / (Form1.Pic1.Image.Height - 2)), 100))
                    End If

                Next Y
            End With

            Status1.Text = "Ready"
        Catch ex As Exception
            ' Any exception ends the loop early, leaving the rows done so far in bmap, and its
            ' message replaces the status text.
            Status1.Text = ex.Message
        End Try
        Form1.Pic1.Refresh()
        ProgressBar1.Visible = False
        ' Runs whether or not the loop finished, so the step is recorded in history in both cases.
        AddtoHistory("Smooth")
    End Sub

    ''' <summary>
    ''' Replaces each pixel with a randomly chosen pixel up to two places away in each direction,
    ''' giving a scattered, grainy look.
    ''' </summary>
    Private Sub DiffuseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiffuseToolStripMenuItem.Click
        Dim X As Integer, Y As Integer, dx As Integer, dy As Integer, r As Integer, g As Integer, b As Integer
        Status1.Text = "Processing"

        bmap = New Bitmap(Form1.Pic1.Image)
        Form1.Pic1.Image = bmap

        Dim original As System.Drawing.Bitmap
        ' Offsets are read from this unchanged copy, so a pixel moved in bmap is never picked up
        ' and moved again.
        original = New System.Drawing.Bitmap(Form1.Pic1.Image)

        ProgressBar1.Visible = True
        Try
            With original
                ' Starting and stopping three pixels in from the range keeps X+dx and Y+dy between
                ' x1+1 and x2-1 and between y1+1 and y2-1 for any offset of -2..2.
                For Y = y1 + 3 To y2 - 3
                    For X = x1 + 3 To x2 - 3
                        ' Rnd() * 4 - 2 lies in -2..2 and CInt rounds it, so -2 and 2 each come up
                        ' about an eighth of the time and -1, 0 and 1 about a quarter each.
                        dx = CInt(Rnd() * 4 - 2)
                        dy = CInt(Rnd() * 4 - 2)
                        r = .GetPixel(X + dx, Y + dy).R
                        g = .GetPixel(X + dx, Y + dy).G
                        b = .GetPixel(X + dx, Y + dy).B
                        ' Writes to the centre pixel, not the offset one, so every pixel in the
                        ' range receives exactly one value.
                        bmap.SetPixel(X, Y, Color.FromArgb(r, g, b))
                    Next X
                    If Y Mod 10 = 0 Then
                        Form1.Pic1.Invalidate()
                        Form1.Pic1.Refresh()
                        ProgressBar1.Value = CInt(Math.Min(Int(100 * Y / (Form1.Pic1.Image.Height - 2)), 100))
                    End If

                Next Y
            End With

            Status1.Text = "Ready"
        Catch ex As Exception
            Status1.Text = ex.Message
        End Try
        Form1.Pic1.Refresh()
        ProgressBar1.Visible = False
        ' Recorded in history after the loop, including when an exception stopped it.
        AddtoHistory("Diffuse")
    End Sub

    ''' <summary>
    ''' Turns the region to gray by giving each pixel the plain average of its three channels, with
    ''' no weighting.
    ''' </summary>
    Private Sub GrayScaleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GrayScaleToolStripMenuItem.Click
        Dim X As Integer, Y As Integer, r As Integer, g As Integer, b As Integer, Avg As Integer
        Status1.Text = "Processing"

        bmap = New Bitmap(Form1.Pic1.Image)
        Form1.Pic1.Image = bmap

        Dim original As System.Drawing.Bitmap
        original = New Bitmap(Form1.Pic1.Image)
        ProgressBar1.Visible = True
        Try
            With original
                ' The region runs to x2 - 1 and y2 - 1 because x2 and y2 are exclusive ends, equal
                ' to the width and height when the whole image is selected.
                For Y = y1 To y2 - 1
                    For X = x1 To x2 - 1
                        r = .GetPixel(X, Y).R
                        g = .GetPixel(X, Y).G
                        b = .GetPixel(X, Y).B
                        ' For example, r = 10, g = 20, b = 31 sum to 61, and 61 / 3 = 20.33 is
                        ' rounded to 20 for all three channels.
                        Avg = CInt((r + g + b) / 3)
                        bmap.SetPixel(X, Y, Color.FromArgb(Avg, Avg, Avg))
                    Next X
                    If Y Mod 10 = 0 Then
                        Form1.Pic1.Invalidate()
                        Form1.Pic1.Refresh()
                        ProgressBar1.Value = CInt(Math.Min(Int(100 * Y / (Form1.Pic1.Image.Height - 2)), 100))
                    End If

                Next Y
            End With
            Status1.Text = "Ready"
        Catch ex As Exception
            Status1.Text = "Error: " & ex.Message
        End Try
        Form1.Pic1.Refresh()
        ProgressBar1.Visible = False
        AddtoHistory("GrayScale")
    End Sub

    ''' <summary>
    ''' Inverts the region by subtracting each channel from 255.
    ''' </summary>
    Private Sub NegativeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NegativeToolStripMenuItem.Click
        Dim X As Integer, Y As Integer, r As Integer, g As Integer, b As Integer
        Status1.Text = "Processing"

        bmap = New Bitmap(Form1.Pic1.Image)
        Form1.Pic1.Image = bmap

        Dim original As System.Drawing.Bitmap
        original = New Bitmap(Form1.Pic1.Image)
        ProgressBar1.Visible = True
        Try
            With original
                For Y = y1 To y2 - 1
                    For X = x1 To x2 - 1
                        ' For example, (200, 30, 0) becomes (55, 225, 255); the alpha channel is
                        ' not carried over, so the result is opaque.
                        r = 255 - .GetPixel(X, Y).R
                        g = 255 - .GetPixel(X, Y).G
                        b = 255 - .GetPixel(X, Y).B
                        bmap.SetPixel(X, Y, Color.FromArgb(r, g, b))
                    Next X
                    If Y Mod 10 = 0 Then
                        Form1.Pic1.Invalidate()
                        Form1.Pic1.Refresh()
                        ProgressBar1.Value = CInt(Math.Min(Int(100 * Y / (Form1.Pic1.Image.Height - 2)), 100))
                    End If

                Next Y
            End With
            Status1.Text = "Ready"
        Catch ex As Exception
            Status1.Text = "Error: " & ex.Message
        End Try
        Form1.Pic1.Refresh()
        ProgressBar1.Visible = False
        AddtoHistory("Negative")
    End Sub

    Private Sub TransToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransToolStripMenuItem.Click
        TransDialog.Show()
    End Sub

    Private Sub MDIParent1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        FileOpen()
    End Sub

    ''' <summary>
    ''' Opens the first dropped file in Form1 in place of the current picture and starts a fresh
    ''' history.
    ''' </summary>
    Private Sub MDIParent1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragDrop
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            Dim MyFiles() As String
            ' Assign the files to an array.
            MyFiles = e.Data.GetData(DataFormats.FileDrop)
            ' Closing Form1 and clearing both history lists comes before loading, so the new
            ' picture starts with an empty history.
            Form1.Close()
            frmHistory.ListHistory.Items.Clear()
            frmHistory.ListName.Items.Clear()
            Form1.MdiParent = Me
            Form1.Pic1.Image = Image.FromFile(MyFiles(0))
            Form1.Text = Path.GetFileName(MyFiles(0))
            Form1.Pic1.Refresh()
            ' The working region is reset to the full image, which is what the filters and Select
            ' All read.
            x1 = 0
            y1 = 0
            x2 = Form1.Pic1.Image.Width
            y2 = Form1.Pic1.Image.Height
            ' Marks the current step as an open, the same value the command-line path in Load
            ' sets.
            myCommand = "Open"
            frmHistory.ListHistory.Items.Clear()
            Form1.Show()
        End If
    End Sub

    ''' <summary>
    ''' Only file drops get a drag effect; None makes the window refuse any other data, so DragDrop
    ''' is not raised for it.
    ''' </summary>
    Private Sub MDIParent1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub MDIParent1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Errors are ignored so closing goes on even if the photo folder is missing or cannot be
        ' deleted.
        On Error Resume Next
        ' Removes the working folder that Load creates, with everything in it.
        My.Computer.FileSystem.DeleteDirectory(historyPath & "/Photo", _
        FileIO.DeleteDirectoryOption.DeleteAllContents)
    End Sub

    ''' <summary>
    ''' Sets the default tool, zoom, text mode and background brush, docks the tool panels along the
    ''' right edge, and opens any picture named on the command line.
    ''' </summary>
    Private Sub MDIParent1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim para As String

        zoomFactor = 1
        Regular = True
        Reflect = False
        RegularToolStripMenuItem.CheckState = CheckState.Checked
        myBackBrush = Brushes.Gray
        OpenFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        SaveFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        myTool = "Cursor"
        ' FrmCEffect is placed below FrmColor, and frmHistory below FrmCEffect's bottom edge, so
        ' FrmCEffect must be positioned before frmHistory reads it.
        With FrmCEffect
            .MdiParent = Me
            .Left = Me.Width - (FrmColor.Width + 74)
            .Top = FrmColor.Height
            ' Both effect tabs start disabled.
            .TabPage1.Enabled = False
            .TabPage2.Enabled = False
            .Show()
        End With
        With FrmColor
            .MdiParent = Me
            .Left = Me.Width - (FrmColor.Width + 74)
            .Show()
        End With
        With frmHistory
            .MdiParent = Me
            .Left = Me.Width - (FrmColor.Width + 74)
            .Top = FrmCEffect.Bottom
            .Show()
        End With
        With Form1
            .MdiParent = Me
        End With
        ' The workspace is the MDI client control, which takes the window's double clicks.
        AddHandler Controls.OfType(Of MdiClient).First.DoubleClick, AddressOf MDIParent1_DoubleClick
        ' Creates the working folder for this session, which FormClosed deletes again.
        My.Computer.FileSystem.CreateDirectory(historyPath & "/Photo")

        If Command() <> "" Then
            para = Command()
            ' Drops the first and last character when the path arrives wrapped in double quotes.
            If para.StartsWith("""") Then
                para = Strings.Left(para, para.Length - 1)
                para = Strings.Right(para, para.Length - 1)
            End If
            Try
                ' A file that cannot be loaded leaves Form1 hidden and shows the error in the
                ' status bar.
                Form1.Pic1.Image = Image.FromFile(para)
                myCommand = "Open"
                Form1.Show()
            Catch ex As Exception
                Status1.Text = ex.Message
            End Try
        End If
    End Sub

    Private Sub ResizeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResizeToolStripMenuItem.Click
        Try
            ' Fills the resize dialog with the current size; with no picture loaded, the exception
            ' is shown in the status bar instead.
            imgResize.TextBox1.Text = Form1.Pic1.Image.Width
            imgResize.TextBox2.Text = Form1.Pic1.Image.Height
            imgResize.MdiParent = Me
            imgResize.Show()
        Catch ex As Exception
            Status1.Text = "Error: " & ex.Message
        End Try
    End Sub

    Private Sub FontBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontBox.Click
        ' Form1 is repainted only when a font is accepted, so cancelling changes nothing on
        ' screen.
        If FontDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Form1.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' The default drawing, eraser and brush colours are set when the window is first shown, not in
    ''' Load.
    ''' </summary>
    Private Sub MDIParent1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        myColor = Color.Black
        myEraserColor = Color.White
        myBrush = Brushes.Black
    End Sub

    Private Sub RedoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem1.Click
        Redo()
    End Sub

    ''' <summary>
    ''' Returns to actual size, then sizes Form1 to the image's width and height.
    ''' </summary>
    Private Sub NormalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NormalToolStripMenuItem.Click
        zoomFactor = 1
        Zoom(zoomFactor)
        Form1.Width = Form1.Pic1.Image.Width
        Form1.Height = Form1.Pic1.Image.Height
    End Sub

    Private Sub InToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InToolStripMenuItem.Click
        ZoomP()
    End Sub

    Private Sub OutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutToolStripMenuItem.Click
        ZoomN()
    End Sub

    Private Sub ContentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsToolStripMenuItem.Click
        Try
            ' Opens the help page under myPath with the system's default handler; any failure is
            ' shown in a message box.
            System.Diagnostics.Process.Start(myPath & "/Help/hlp.html")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    ''' <summary>
    ''' Copies either the whole picture or only the selected rectangle to the clipboard.
    ''' </summary>
    Private Sub CopyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem1.Click
        ' Errors are ignored, for example with no picture loaded, so the menu item then does
        ' nothing.
        On Error Resume Next
        Dim selected As Integer
        ' The whole image is copied only when the selection is as wide and as high as the image.
        If Form1.Pic1.Image.Width <> SelectRect.Width Or Form1.Pic1.Image.Height <> SelectRect.Height Then
            selected = 0
        Else
            selected = 1
        End If

        If selected <> 0 Then
            Clipboard.SetDataObject(Form1.Pic1.Image)
        Else
            ' The selected area of the picture is drawn at the copy's origin.
            Using bitMap As New Drawing.Bitmap(SelectRect.Width, SelectRect.Height)
                Using myGraphics As Graphics = Graphics.FromImage(bitMap)
                    ' For a selection at (50, 40) of size 100 x 80, this gives a 100 x 80 bitmap
                    ' whose top-left pixel is the picture's pixel (50, 40).
                    myGraphics.DrawImage(Form1.Pic1.Image, New Rectangle(0, 0, SelectRect.Width, SelectRect.Height), SelectRect, GraphicsUnit.Pixel)
                End Using
                Clipboard.SetImage(bitMap)
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Does nothing unless the clipboard holds an image; otherwise it switches to the Paste tool
    ''' with the image placed at the top-left corner.
    ''' </summary>
    Private Sub PasteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem1.Click
        If Clipboard.ContainsImage Then
            paste = Clipboard.GetImage
            myTool = "Paste"
            Form1.pasteLocation = Point.Empty
            Form1.Pic1.Refresh()
        End If
    End Sub

    Private Sub MakeTransToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MakeTransToolStripMenuItem.Click
        MakeTransparent()
    End Sub

    ''' <summary>
    ''' Switches filling on and off; the style strip is shown only while fill is on.
    ''' </summary>
    Private Sub FillToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillToolStripMenuItem.Click
        If Fill = True Then
            Fill = False
            ToolStripStyle.Visible = False
            FillToolStripMenuItem.CheckState = CheckState.Unchecked
        Else
            Fill = True
            ' Gives a plain style when fill is first switched on and no style has been chosen yet.
            If myStyle = Nothing Then myStyle = "NoStyle"
            ToolStripStyle.Visible = True
            FillToolStripMenuItem.CheckState = CheckState.Checked
        End If
    End Sub

    ''' <summary>
    ''' Regular, Reflect and Shadow exclude each other when one is switched on, but switching the
    ''' checked one off can leave all three off.
    ''' </summary>
    Private Sub RegularToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegularToolStripMenuItem.Click
        If Regular = True Then
            Regular = False
            RegularToolStripMenuItem.CheckState = CheckState.Unchecked
        Else
            Regular = True
            Reflect = False
            Shadow = False
            RegularToolStripMenuItem.CheckState = CheckState.Checked
            ReflectTextToolStripMenuItem.CheckState = CheckState.Unchecked
            ShadowToolStripMenuItem.CheckState = CheckState.Unchecked
        End If
    End Sub

    Private Sub ReflectTextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReflectTextToolStripMenuItem.Click
        If Reflect = True Then
            Reflect = False
            ReflectTextToolStripMenuItem.CheckState = CheckState.Unchecked
        Else
            Reflect = True
            Regular = False
            Shadow = False
            ReflectTextToolStripMenuItem.CheckState = CheckState.Checked
            RegularToolStripMenuItem.CheckState = CheckState.Unchecked
            ShadowToolStripMenuItem.CheckState = CheckState.Unchecked
        End If
    End Sub

    Private Sub ShadowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShadowToolStripMenuItem.Click
        If Shadow = True Then
            Shadow = False
            ShadowToolStripMenuItem.CheckState = CheckState.Unchecked
        Else
            Shadow = True
            Regular = False
            Reflect = False
            ShadowToolStripMenuItem.CheckState = CheckState.Checked
            RegularToolStripMenuItem.CheckState = CheckState.Unchecked
            ReflectTextToolStripMenuItem.CheckState = CheckState.Unchecked
        End If
    End Sub

    Private Sub myBackColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles myBackColor.Click
        ' Opens the colour window at a fixed offset from this window's top-left corner.
        ColorDialog.Left = Me.Left + 240
        ColorDialog.Top = Me.Top + 72
        ColorDialog.Show()
    End Sub

    Private Sub IndexToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IndexToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start(myPath & "/Help/hlp.html")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub NoStyleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoStyleToolStripMenuItem.Click
        ' Every style handler clears all six checks first and then checks its own, so exactly one
        ' style is marked.
        unCheckedOthers()
        Me.NoStyleToolStripMenuItem.CheckState = CheckState.Checked
        myStyle = "NoStyle"
    End Sub

    Private Sub HorizontalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HorizontalToolStripMenuItem.Click
        unCheckedOthers()
        Me.HorizontalToolStripMenuItem.CheckState = CheckState.Checked
        myStyle = "Horizontal"
    End Sub

    Private Sub VerticalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerticalToolStripMenuItem.Click
        unCheckedOthers()
        Me.VerticalToolStripMenuItem.CheckState = CheckState.Checked
        myStyle = "Vertical"
    End Sub

    Private Sub TextureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextureToolStripMenuItem.Click
        ' The check and style change only after a file is chosen; if the image then fails to load,
        ' myStyle keeps its previous value.
        If TextureOpenFileDialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            unCheckedOthers()
            Me.TextureToolStripMenuItem.CheckState = CheckState.Checked
            TextureOpenFileDialog.Filter = "All Picture Files|*.bmp;*.png;*.jpeg;*.jpg;*.tif;*.tiff|JPEG Files (*.jpeg;*.jpg)|*.jpeg;*.jpg|PNG Files (*.PNG)|*.PNG|Bitmap Files (*.bmp)|*.bmp|All Files|*.*"
            Try
                textureImg = Image.FromFile(TextureOpenFileDialog.FileName)
                ' The loaded texture also becomes the style button's picture, so the current
                ' texture can be seen.
                ToolStripStyle.Image = textureImg
                myStyle = "Texture"
            Catch ex As Exception
                Status1.Text = "Error: " & ex.Message
            End Try
        End If
    End Sub

    Private Sub FDiagonalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FDiagonalToolStripMenuItem.Click
        unCheckedOthers()
        Me.FDiagonalToolStripMenuItem.CheckState = CheckState.Checked
        myStyle = "FDiagonal"
    End Sub

    Private Sub BDiagonalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BDiagonalToolStripMenuItem.Click
        unCheckedOthers()
        Me.BDiagonalToolStripMenuItem.CheckState = CheckState.Checked
        myStyle = "BDiagonal"
    End Sub
    ''' <summary>
    ''' Removes the check from all six fill style items; callers then check the one they picked.
    ''' </summary>
    Sub unCheckedOthers()
        Me.HorizontalToolStripMenuItem.CheckState = CheckState.Unchecked
        Me.VerticalToolStripMenuItem.CheckState = CheckState.Unchecked
        Me.TextureToolStripMenuItem.CheckState = CheckState.Unchecked
        Me.NoStyleToolStripMenuItem.CheckState = CheckState.Unchecked
        Me.FDiagonalToolStripMenuItem.CheckState = CheckState.Unchecked
        Me.BDiagonalToolStripMenuItem.CheckState = CheckState.Unchecked
    End Sub

    ''' <summary>
    ''' Repaints Form1 on every change to the text box, so the drawn text follows each keystroke.
    ''' </summary>
    Private Sub ToolStripTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.TextChanged
        Form1.Refresh()
    End Sub

    Private Sub SelectAllToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem1.Click
        'select rectangular for cropping, copying image
        myTool = "Select"
        ' Reset together with the tool switch, before the whole image is made the selection.
        i = 0
        SelectedToolButton.Image = ButSelect.Image
        Form1.Cursor = Cursors.Cross
        ' The fill and text style items are hidden while the Select tool is active.
        FillToolStripMenuItem.Visible = False
        ReflectTextToolStripMenuItem.Visible = False
        RegularToolStripMenuItem.Visible = False
        ShadowToolStripMenuItem.Visible = False
        ' Makes the whole image the working region, so the filters and Copy then act on all of it.
        x1 = 0
        y1 = 0
        x2 = Form1.Pic1.Image.Width
        y2 = Form1.Pic1.Image.Height
        SelectRect.Width = Form1.Pic1.Image.Width
        SelectRect.Height = Form1.Pic1.Image.Height
        ' Width and height are reduced by 2 so the dashed lines, which DrawRectangle places at x2
        ' - 2 and y2 - 2, stay inside the picture.
        Dim outline As New Rectangle(x1, y1, x2 - 2, y2 - 2)
        dashPen.DashStyle = Drawing2D.DashStyle.Dash
        dashPen.Color = Color.Silver
        ' This outline is drawn straight onto the control, not into the image, so the next repaint
        ' of the picture box erases it.
        Using screen As Graphics = Form1.Pic1.CreateGraphics
            screen.DrawRectangle(dashPen, outline)
        End Using
    End Sub
End Class
