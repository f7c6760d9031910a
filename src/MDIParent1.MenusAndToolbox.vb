' Handles the File, View, Edit, Image, tool-button and Effect commands of the MDI parent for a
' single picture held in Form1.Pic1. Open loads a file into Form1's picture box and clears the
' history lists. Save and Save As write Pic1's image back out. The tool buttons only set shared
' state (myTool, the counter i, Form1's cursor and which style menu items show). Rotations, flips
' and Sharpen change Pic1.Image in place and then record a history entry through PictureReplaced
' or AddtoHistory. The View items show or hide the floating forms and line them up against the
' parent's right edge.
Imports System.Drawing.Imaging
Imports System.IO

Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

#Region " File Menu Item"
    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        ' myCommand is a string shared across the class, set here before FrmNew opens; Open sets
        ' it to "Open" in the same way.
        myCommand = "New"
        FrmNew.Show()
    End Sub
#End Region

#Region "File -> Open >"
    ''' <summary>
    ''' Only forwards to FileOpen, which holds the dialog, loading and error handling.
    ''' </summary>
    Private Sub OpenFile(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        FileOpen()
    End Sub

    Sub FileOpen()
        ' Five filter entries; the first groups every picture extension listed after it.
        ' FilterIndex is not read after opening, so the choice only narrows what the dialog lists.
        OpenFileDialog.Filter = "All Picture Files|*.bmp;*.png;*.jpeg;*.jpg;*.tif;*.tiff|" & _
            "JPEG Files (*.jpeg;*.jpg)|*.jpeg;*.jpg|" & _
            "PNG Files (*.PNG)|*.PNG|" & _
            "Bitmap Files (*.bmp)|*.bmp|" & _
            "All Files|*.*"
        ' Passing Me makes the parent the dialog's owner; on Cancel nothing below runs, so the
        ' current picture and history stay as they were.
        If (OpenFileDialog.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK) Then
            Try
                Dim strFileName As String
                ' Form1 is closed and both history lists are emptied before the new file is read,
                ' so if loading then fails the old document window is already closed and its
                ' history gone.
                Form1.Close()
                frmHistory.ListHistory.Items.Clear()
                frmHistory.ListName.Items.Clear()
                ' MdiParent is set before Show so the window opens inside the parent's client
                ' area.
                Form1.MdiParent = Me
                strFileName = OpenFileDialog.FileName
                ' Image.FromFile throws for a missing or unreadable file, which sends control to
                ' the Catch below; the file stays open for as long as the Image object lives.
                Form1.Pic1.Image = Image.FromFile(strFileName)
                Form1.Text = System.IO.Path.GetFileName(strFileName)
                Form1.Pic1.Refresh()
                myCommand = "Open"
                frmHistory.ListHistory.Items.Clear()
                Form1.Show()
            Catch exc As Exception
                ' A failure is reported twice: a message box naming the chosen path, and the
                ' exception text in the status bar.
                MsgBox("Could not open '" & OpenFileDialog.FileName & "'", MsgBoxStyle.Critical, "PhotoEdit")
                Status1.Text = "Error: " & exc.Message
            End Try
        End If
    End Sub
#End Region

#Region "File -> Save As"
    ''' <summary>
    ''' The format written follows the dialog's FilterIndex, not the extension typed, and a matching
    ''' extension is added only when none was typed. Typing "photo" with the JPEG filter writes
    ''' photo.jpg as JPEG, while typing "photo.png" with the Bitmap filter writes BMP data into
    ''' photo.png.
    ''' </summary>
    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        Dim strFileName As String
        Try
            ' InitialDirectory is reset to the Documents folder on every call, so the dialog does
            ' not start in the last folder used.
            SaveFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            ' Four entries, so FilterIndex 1 to 4 maps to Bmp, Jpeg, Gif and Png in both If chains
            ' below; the single-argument Save in the Else branches runs only for an index outside
            ' 1 to 4.
            SaveFileDialog1.Filter = "Bitmap Files (*.bmp)|*.bmp|" & _
                                     "JPEG Files (*.JPEG;*.JPG;*.JPE)|*.JPG|" & _
                                     "CompuServe GIF Files (*.GIF)|*.GIF|" & _
                                     "PNG Files (*.PNG)|*.PNG"
            If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                strFileName = SaveFileDialog1.FileName
                ' Path.HasExtension is true for any dot suffix, so a name such as "scan.v2" is
                ' saved unchanged, with no extension added.
                If Path.HasExtension(strFileName) Then
                    If SaveFileDialog1.FilterIndex = 1 Then
                        Form1.Pic1.Image.Save(strFileName, ImageFormat.Bmp)
                    ElseIf SaveFileDialog1.FilterIndex = 2 Then
                        Form1.Pic1.Image.Save(strFileName, ImageFormat.Jpeg)
                    ElseIf SaveFileDialog1.FilterIndex = 3 Then
                        Form1.Pic1.Image.Save(strFileName, ImageFormat.Gif)
                    ElseIf SaveFileDialog1.FilterIndex = 4 Then
                        Form1.Pic1.Image.Save(strFileName, ImageFormat.Png)
                    Else
                        Form1.Pic1.Image.Save(strFileName)
                    End If
                Else
                    If SaveFileDialog1.FilterIndex = 1 Then
                        Form1.Pic1.Image.Save(strFileName & ".bmp", ImageFormat.Bmp)
                    ElseIf SaveFileDialog1.FilterIndex = 2 Then
                        Form1.Pic1.Image.Save(strFileName & ".jpg", ImageFormat.Jpeg)
                    ElseIf SaveFileDialog1.FilterIndex = 3 Then
                        Form1.Pic1.Image.Save(strFileName & ".gif", ImageFormat.Gif)
                    ElseIf SaveFileDialog1.FilterIndex = 4 Then
                        Form1.Pic1.Image.Save(strFileName & ".png", ImageFormat.Png)
                    Else
                        Form1.Pic1.Image.Save(strFileName)
                    End If
                End If
                ' isSaved is set only after the dialog returned OK and Save did not throw; an
                ' exception skips straight to the Catch and leaves it as it was.
                isSaved = True
            End If
        Catch exc As Exception
            ' Errors reach only the status bar; with no picture loaded, Pic1.Image is Nothing and
            ' the Save call throws and ends here.
            Status1.Text = "Error: " & exc.Message
        End Try
    End Sub
#End Region

#Region "File -> Save"
    ''' <summary>
    ''' Save asks for a file name every time and always encodes PNG, whatever extension is typed:
    ''' "out.jpg" gets PNG data. Because the only filter is All Files, no extension is ever added.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Try
            SaveFileDialog1.Filter = "All Files (*.*)|*.*"
            If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                Dim strFileName As String
                strFileName = SaveFileDialog1.FileName
                Form1.Pic1.Image.Save(strFileName, ImageFormat.Png)
                ' Same rule as Save As: isSaved becomes True only when the dialog returned OK and
                ' the write did not throw.
                isSaved = True
            End If
        Catch exc As Exception
            Status1.Text = "Error: " & exc.Message
        End Try
    End Sub
#End Region

#Region "File -> Exit"
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Closing the MDI parent also closes its child windows, including Form1 and any floating
        ' forms parented to it.
        Me.Close()
    End Sub
#End Region

#Region "View"
    ''' <summary>
    ''' Reads the item's check state as it is when Click runs and copies it onto ToolStrip1's
    ''' visibility; an Indeterminate state changes nothing.
    ''' </summary>
    Private Sub ToolBarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolBarToolStripMenuItem.Click
        If ToolBarToolStripMenuItem.CheckState = CheckState.Checked Then
            ToolStrip1.Visible = True
        ElseIf ToolBarToolStripMenuItem.CheckState = CheckState.Unchecked Then
            ToolStrip1.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' With the toolbox panel showing, the three floating forms sit 60 pixels further left (74
    ''' instead of 14) to clear it. All three use FrmColor's width, e.g. Me.Width 1000 and
    ''' FrmColor.Width 200 give Left 726 with the panel and 786 without.
    ''' </summary>
    Private Sub ToolboxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolboxToolStripMenuItem.Click
        If ToolboxToolStripMenuItem.CheckState = CheckState.Checked Then
            panelToolBox.Visible = True
            FrmCEffect.Left = (Me.Width - (FrmColor.Width + 74))
            FrmColor.Left = (Me.Width - (FrmColor.Width + 74))
            frmHistory.Left = (Me.Width - (FrmColor.Width + 74))
        ElseIf ToolboxToolStripMenuItem.CheckState = CheckState.Unchecked Then
            panelToolBox.Visible = False
            FrmCEffect.Left = (Me.Width - (FrmColor.Width + 14))
            FrmColor.Left = (Me.Width - (FrmColor.Width + 14))
            frmHistory.Left = (Me.Width - (FrmColor.Width + 14))
        End If
    End Sub
    ''' <summary>
    ''' MdiParent is set again before every Show, and the history form is placed directly below
    ''' FrmCEffect's bottom edge at the shared right-edge offset.
    ''' </summary>
    Private Sub HistoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HistoryToolStripMenuItem.Click
        If HistoryToolStripMenuItem.CheckState = CheckState.Checked Then
            frmHistory.MdiParent = Me
            frmHistory.Left = (Me.Width - (FrmColor.Width + 14))
            frmHistory.Top = FrmCEffect.Bottom
            frmHistory.Show()
        ElseIf HistoryToolStripMenuItem.CheckState = CheckState.Unchecked Then
            frmHistory.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Same right-edge position as the other floating forms (parent width minus FrmColor's width
    ''' minus 14), written without the inner parentheses.
    ''' </summary>
    Private Sub ColorBoxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorBoxToolStripMenuItem.Click
        If ColorBoxToolStripMenuItem.CheckState = CheckState.Checked Then
            FrmColor.MdiParent = Me
            FrmColor.Left = (Me.Width) - FrmColor.Width - 14
            FrmColor.Show()
        ElseIf ColorBoxToolStripMenuItem.CheckState = CheckState.Unchecked Then
            FrmColor.Hide()
        End If
    End Sub

    Private Sub EffectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EffectToolStripMenuItem.Click
        If EffectToolStripMenuItem.CheckState = CheckState.Checked Then
            FrmCEffect.MdiParent = Me
            FrmCEffect.Left = (Me.Width - (FrmColor.Width + 14))
            ' Top is set to FrmColor's height, which puts it just beneath the colour box only
            ' while FrmColor's top is 0.
            FrmCEffect.Top = FrmColor.Height
            FrmCEffect.Show()
        ElseIf EffectToolStripMenuItem.CheckState = CheckState.Unchecked Then
            FrmCEffect.Hide()
        End If
    End Sub
#End Region

#Region "View-> Windows"
    ''' <summary>
    ''' LayoutMdi arranges the open MDI child windows; the four handlers below differ only in the
    ''' MdiLayout value passed.
    ''' </summary>
    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub TileVerticalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub TileHorizontalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub ArrangeIconsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

#End Region

#Region "Edit"
    Private Sub UndoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem1.Click
        ' undo is a method of this class; the menu item only forwards to it.
        undo()
    End Sub
#End Region

#Region "Image"
    Private Sub RotateLeftToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RotateLeftToolStripMenuItem.Click
        ' Rotate90FlipNone turns the picture clockwise in place. The window is then resized to the
        ' new pixel size, so a 640 by 480 picture gives a 480 by 640 window, the outer size
        ' including borders.
        Form1.Pic1.Image.RotateFlip(RotateFlipType.Rotate90FlipNone)
        Form1.Pic1.Refresh()
        Call PictureReplaced("Rotate CW")
        Form1.Width = Form1.Pic1.Image.Width
        Form1.Height = Form1.Pic1.Image.Height
    End Sub

    Private Sub RotateRightToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RotateRightToolStripMenuItem.Click
        ' Rotate270FlipNone is a counterclockwise quarter turn; the window is resized afterwards
        ' exactly as for the clockwise turn.
        Form1.Pic1.Image.RotateFlip(RotateFlipType.Rotate270FlipNone)
        Form1.Pic1.Refresh()
        Call PictureReplaced("Rotate CCW")
        Form1.Width = Form1.Pic1.Image.Width
        Form1.Height = Form1.Pic1.Image.Height
    End Sub

    Private Sub FlipHorizontalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlipHorizontalToolStripMenuItem.Click
        ' A quarter turn with a flip, then the quarter turn back, mirrors left to right. Mono's
        ' libgdiplus ignores a flip without a turn once the picture has been drawn on.
        Form1.Pic1.Image.RotateFlip(RotateFlipType.Rotate90FlipY)
        Form1.Pic1.Image.RotateFlip(RotateFlipType.Rotate270FlipNone)
        ' A flip keeps width and height, so unlike the rotations no window resize follows.
        Form1.Pic1.Refresh()
        Call PictureReplaced("Flip Horizontal")
    End Sub

    Private Sub FlipVerticalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlipVerticalToolStripMenuItem.Click
        ' Rotating 180 degrees and then flipping on X gives the same result as a vertical flip; it
        ' is done as a quarter turn with a flip and the quarter turn back, as above.
        Form1.Pic1.Image.RotateFlip(RotateFlipType.Rotate90FlipX)
        Form1.Pic1.Image.RotateFlip(RotateFlipType.Rotate270FlipNone)
        Form1.Pic1.Refresh()
        Call PictureReplaced("Flip Vertical")
    End Sub

    ''' <summary>
    ''' After a turn, a flip or a new size, bmap and the working range follow the new picture as
    ''' they do after Open, and the change is recorded (the History panel then reloads the picture,
    ''' G and the document window's size).
    ''' </summary>
    Friend Sub PictureReplaced(ByVal HistoryName As String)
        ' bmap becomes a new Bitmap built from the current picture and the range is reset to the
        ' whole image, e.g. an 800 by 600 result gives x1,y1 = 0,0 and x2,y2 = 800,600, before the
        ' history entry is added.
        bmap = New Bitmap(Form1.Pic1.Image)
        x1 = 0 : y1 = 0
        x2 = Form1.Pic1.Image.Width : y2 = Form1.Pic1.Image.Height
        AddtoHistory(HistoryName)
    End Sub
#End Region

#Region "Tools Peek"
    ''' <summary>
    ''' Every tool button does the same steps: store the tool name in myTool, zero the shared
    ''' counter i, show its icon on SelectedToolButton, set Form1's cursor and show only the style
    ''' menu items that apply. myTool keeps the spelling used here, including "Regtangle" for the
    ''' rectangle button.
    ''' </summary>
    Private Sub ButSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButSelect.Click
        myTool = "Select"
        i = 0
        SelectedToolButton.Image = ButSelect.Image
        Form1.Cursor = Cursors.Cross
        FillToolStripMenuItem.Visible = False
        ReflectTextToolStripMenuItem.Visible = False
        RegularToolStripMenuItem.Visible = False
        ShadowToolStripMenuItem.Visible = False
    End Sub

    Private Sub ButPen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButPen.Click
        myTool = "Pen"
        i = 0
        SelectedToolButton.Image = ButPen.Image
        ' LoadCursorFromFile reads a .cur file from the data folder under myPath, and a new Cursor
        ' object is built on every click.
        Form1.Cursor = New Cursor(LoadCursorFromFile(myPath & "/data/Pencil.cur"))
        FillToolStripMenuItem.Visible = False
        ReflectTextToolStripMenuItem.Visible = False
        RegularToolStripMenuItem.Visible = False
        ShadowToolStripMenuItem.Visible = False
    End Sub

    Private Sub ButBrush_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButBrush.Click
        myTool = "Brush"
        i = 0
        SelectedToolButton.Image = ButBrush.Image
        Form1.Cursor = New Cursor(LoadCursorFromFile(myPath & "/data/Brush.cur"))
        FillToolStripMenuItem.Visible = False
        ReflectTextToolStripMenuItem.Visible = False
        RegularToolStripMenuItem.Visible = False
        ShadowToolStripMenuItem.Visible = False
    End Sub

    Private Sub ButEraser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButEraser.Click
        myTool = "Eraser"
        i = 0
        SelectedToolButton.Image = ButEraser.Image
        Form1.Cursor = New Cursor(LoadCursorFromFile(myPath & "/data/Eraser.cur"))
        FillToolStripMenuItem.Visible = False
        ReflectTextToolStripMenuItem.Visible = False
        RegularToolStripMenuItem.Visible = False
        ShadowToolStripMenuItem.Visible = False
    End Sub

    Private Sub ButPicker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButPicker.Click
        myTool = "Picker"
        i = 0
        SelectedToolButton.Image = ButPicker.Image
        Form1.Cursor = New Cursor(LoadCursorFromFile(myPath & "/data/Picker.cur"))
        FillToolStripMenuItem.Visible = False
        ReflectTextToolStripMenuItem.Visible = False
        RegularToolStripMenuItem.Visible = False
        ShadowToolStripMenuItem.Visible = False
    End Sub

    Private Sub ButCursor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButCursor.Click
        myTool = "Cursor"
        i = 0
        SelectedToolButton.Image = ButCursor.Image
        Form1.Cursor = Cursors.Default
        FillToolStripMenuItem.Visible = False
        ReflectTextToolStripMenuItem.Visible = False
        RegularToolStripMenuItem.Visible = False
        ShadowToolStripMenuItem.Visible = False
    End Sub

    Private Sub ButTxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButTxt.Click
        myTool = "Text"
        i = 0
        SelectedToolButton.Image = ButTxt.Image
        Form1.Cursor = Cursors.Default
        FillToolStripMenuItem.Visible = False
        ' Text is the only tool here that shows the three text-style items and ToolStripTextBox1;
        ' the other buttons in this file hide the style items but leave ToolStripTextBox1 as it
        ' is.
        ReflectTextToolStripMenuItem.Visible = True
        RegularToolStripMenuItem.Visible = True
        ShadowToolStripMenuItem.Visible = True
        ToolStripTextBox1.Visible = True
    End Sub

    Private Sub ButLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButLine.Click
        myTool = "Line"
        i = 0
        SelectedToolButton.Image = ButLine.Image
        Form1.Cursor = Cursors.Cross
        FillToolStripMenuItem.Visible = False
        ReflectTextToolStripMenuItem.Visible = False
        RegularToolStripMenuItem.Visible = False
        ShadowToolStripMenuItem.Visible = False
    End Sub

    Private Sub ButReg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButReg.Click
        myTool = "Regtangle"
        i = 0
        SelectedToolButton.Image = ButReg.Image
        Form1.Cursor = Cursors.Cross
        ' The rectangle and the ellipse are the only tools that show the Fill item.
        FillToolStripMenuItem.Visible = True
        ReflectTextToolStripMenuItem.Visible = False
        RegularToolStripMenuItem.Visible = False
        ShadowToolStripMenuItem.Visible = False
    End Sub

    Private Sub ButEllipse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButEllipse.Click
        myTool = "Ellipse"
        i = 0
        SelectedToolButton.Image = ButEllipse.Image
        Form1.Cursor = Cursors.Cross
        FillToolStripMenuItem.Visible = True
        ReflectTextToolStripMenuItem.Visible = False
        RegularToolStripMenuItem.Visible = False
        ShadowToolStripMenuItem.Visible = False
    End Sub

    Private Sub ButMove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButMove.Click
        myTool = "Move"
        i = 0
        SelectedToolButton.Image = ButMove.Image
        Form1.Cursor = New Cursor(LoadCursorFromFile(myPath & "/data/Move.cur"))
        FillToolStripMenuItem.Visible = False
        ReflectTextToolStripMenuItem.Visible = False
        RegularToolStripMenuItem.Visible = False
        ShadowToolStripMenuItem.Visible = False
    End Sub

    Private Sub ButPolygon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButPolygon.Click
        myTool = "Polygon"
        i = 0
        SelectedToolButton.Image = ButPolygon.Image
        Form1.Cursor = Cursors.Cross
        FillToolStripMenuItem.Visible = False
        ReflectTextToolStripMenuItem.Visible = False
        RegularToolStripMenuItem.Visible = False
        ShadowToolStripMenuItem.Visible = False
    End Sub

    Private Sub ButFloodfill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButFloodfill.Click
        myTool = "Floodfill"
        i = 0
        SelectedToolButton.Image = ButFloodfill.Image
        Form1.Cursor = New Cursor(LoadCursorFromFile(myPath & "/data/FloodFill.cur"))
        FillToolStripMenuItem.Visible = False
        ReflectTextToolStripMenuItem.Visible = False
        RegularToolStripMenuItem.Visible = False
        ShadowToolStripMenuItem.Visible = False
    End Sub

    Private Sub ButHand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHand.Click
        myTool = "Hand"
        i = 0
        SelectedToolButton.Image = ButHand.Image
        Form1.Cursor = New Cursor(LoadCursorFromFile(myPath & "/data/hand.cur"))
        FillToolStripMenuItem.Visible = False
        ReflectTextToolStripMenuItem.Visible = False
        RegularToolStripMenuItem.Visible = False
        ShadowToolStripMenuItem.Visible = False
    End Sub

    Private Sub ButCrop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButCrop.Click
        myTool = "Crop"
        i = 0
        SelectedToolButton.Image = ButCrop.Image
        Form1.Cursor = New Cursor(LoadCursorFromFile(myPath & "/data/crop.cur"))
        FillToolStripMenuItem.Visible = False
        ReflectTextToolStripMenuItem.Visible = False
        RegularToolStripMenuItem.Visible = False
        ShadowToolStripMenuItem.Visible = False
    End Sub
#End Region

#Region "Effect"
    Private Sub SharpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SharpenToolStripMenuItem.Click
        Status1.Text = "Processing"
        ' bmap is a fresh copy that becomes Pic1's image, so the pixels written below show during
        ' the row refreshes. original is a second, read-only copy, so every neighbour is read
        ' before sharpening; reading from bmap would pick up already-changed neighbours.
        bmap = New Bitmap(Form1.Pic1.Image)
        Form1.Pic1.Image = bmap
        Dim r As Integer, g As Integer, b As Integer
        Dim original As New Bitmap(Form1.Pic1.Image)
        Dim sr As Integer = 1 'row distance 
        Dim Scl As Integer = 1 ' colamn distance

        ProgressBar1.Visible = True
        Try
            ' The loops skip two pixels inside each edge of the working range, so the upper-left
            ' neighbour at x - 1, y - 1 always lies inside the picture. With x1 = 0 and x2 = 800,
            ' x runs from 2 to 798.
            For y As Integer = y1 + sr + 1 To y2 - sr - 1
                For x As Integer = x1 + Scl + 1 To x2 - Scl - 1
                    ' R is a Byte, so it is widened with CInt before subtracting; Byte minus Byte
                    ' stays a Byte in VB and throws an overflow when the neighbour is brighter.
                    ' Each channel becomes c + k*(c - n), with n the upper-left neighbour and k = 0.5
                    ' for all three, so grey stays grey. For c = 100 and n = 80 each gives 110.
                    r = CInt(original.GetPixel(x, y).R + 0.5 * (CInt(original.GetPixel(x, y).R) - (original.GetPixel(x - sr, y - Scl).R)))
                    g = CInt(original.GetPixel(x, y).G + 0.5 * (CInt(original.GetPixel(x, y).G) - (original.GetPixel(x - sr, y - Scl).G)))
                    b = CInt(original.GetPixel(x, y).B + 0.5 * (CInt(original.GetPixel(x, y).B) - (original.GetPixel(x - sr, y - Scl).B)))
                    ' Clamping is needed because c + 0.5*(c - n) can leave 0 to 255, and
                    ' Color.FromArgb throws on such values: c = 250 with n = 100 gives 325, stored
                    ' as 255.
                    r = Math.Min(Math.Max(r, 0), 255)
                    g = Math.Min(Math.Max(g, 0), 255)
                    b = Math.Min(Math.Max(b, 0), 255)
                    bmap.SetPixel(x, y, Color.FromArgb(r, g, b))
                Next
                ' The picture is repainted and the progress bar updated only on every tenth row.
                ' For a 502-pixel-high picture, row 250 gives Int(100 * 250 / 500) = 50.
                If y Mod 10 = 0 Then
                    Form1.Pic1.Invalidate()
                    ProgressBar1.Value = Int(100 * y / (Form1.Pic1.Image.Height - 2))
                    Form1.Pic1.Refresh()
                End If
            Next
            Status1.Text = "Ready"
        Catch err As System.Exception
            ' An exception stops the remaining rows and shows its text as the status; the rows
            ' done so far stay in bmap.
            Status1.Text = err.Message
        End Try
        ' Runs after both success and error, so the bar is always hidden again and a "Sharpen"
        ' history entry is added even when the loop stopped early.
        Form1.Pic1.Refresh()
        ProgressBar1.Visible = False
        Call AddtoHistory("Sharpen")
    End Sub
#End Region
End Class
