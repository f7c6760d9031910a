' A picture-editing document window: Pic1 holds the image, and G, bound to that image when a file
' is opened, carries every permanent change. The tool is picked elsewhere and read here from the
' shared myTool string. Mouse down records the press point. Mouse move draws rubber-band previews
' onto the control's screen surface and, for Pen, Brush and Eraser, paints straight into the
' image. Mouse up commits lines and shapes and adds a history entry. Text and pasted pictures are
' only painted on screen until Enter or a right-button release calls ApplyChanges.
Imports System
Imports System.Drawing

Public Class Form1
    ''' <summary>
    ''' Press point that the Hand tool measures its scroll drag from.
    ''' </summary>
    Dim m_PanStartPoint As New Point
    ''' <summary>
    ''' Last committed polygon vertex; each later Polygon click draws from it.
    ''' </summary>
    Dim Oldi, Oldj As Integer
    ''' <summary>
    ''' Top-left of the pasted picture. It is moved by dragging, painted as a preview in Pic1_Paint
    ''' and drawn into the image by ApplyChanges.
    ''' </summary>
    Friend pasteLocation As Point
    Private clipbrdBmp As Image
    ''' <summary>
    ''' Where the Text tool's string is previewed and finally drawn; set on press and moved while
    ''' the left button drags.
    ''' </summary>
    Dim mtxt As Point
    Dim m_CroppedBm As Bitmap
    Dim m_OriginalBm As Bitmap

    ''' <summary>
    ''' KeyDown and Pic1.MouseDown are wired here because their handlers have no Handles clause;
    ''' without these lines neither would run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        AddHandler Me.KeyDown, AddressOf Form1_KeyDown
        AddHandler Pic1.MouseDown, AddressOf PictureBox1_MouseDown
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The prompt appears only while isSaved is False; answering No closes without writing
        ' anything.
        If isSaved = False Then
            Dim Result As MsgBoxResult = MsgBox("Save changes?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "PhotoEdit")
            If Result = MsgBoxResult.Yes Then
                ' Save reports its own errors in the status bar, so closing goes on even when the
                ' write fails.
                Save()
            ElseIf Result = MsgBoxResult.No Then
            End If
        End If

        ' The rest resets shared state in the parent and the tool windows so they no longer act on
        ' this document: cursor tool, a fresh polygon (i = 0), hidden text-style menu items,
        ' disabled effect tabs and menus, and empty history lists.
        Me.AutoSize = False

        myTool = "Cursor"
        i = 0
        MDIParent1.SelectedToolButton.Image = MDIParent1.ButCursor.Image
        Me.Cursor = Cursors.Default
        MDIParent1.FillToolStripMenuItem.Visible = False
        MDIParent1.ReflectTextToolStripMenuItem.Visible = False
        MDIParent1.RegularToolStripMenuItem.Visible = False
        MDIParent1.ShadowToolStripMenuItem.Visible = False

        FrmCEffect.TabPage1.Enabled = False
        FrmCEffect.TabPage2.Enabled = False
        FrmCEffect.BrightnessBar.Value = 0
        FrmCEffect.ContrastBar.Value = 0
        frmHistory.ListHistory.Items.Clear()
        frmHistory.ListName.Items.Clear()
        MDIParent1.ImageMenu.Enabled = False
        MDIParent1.EditMenu.Enabled = False
        MDIParent1.FilterMenu.Enabled = False

    End Sub
    ''' <summary>
    ''' Always writes PNG data, whatever extension is typed, since the filter allows all files and
    ''' the format is fixed.
    ''' </summary>
    Public Sub Save()
        Try
            MDIParent1.SaveFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            MDIParent1.SaveFileDialog1.Filter = "All Files (*.*)|*.*"
            MDIParent1.SaveFileDialog1.ShowDialog()
            Dim myFile As String = MDIParent1.SaveFileDialog1.FileName
            Pic1.Image.Save(myFile, Imaging.ImageFormat.Png)

        Catch er As Exception
            ' Any exception from the dialog or the write is shown here rather than thrown to the
            ' caller.
            MDIParent1.Status1.Text = "Error: " & er.Message
        End Try
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Every new document starts unzoomed, so mouse coordinates map one-to-one to image pixels.
        zoomFactor = 1.0
        If myCommand = "Open" Then
            Try
                ' A 32-bit copy, so palette and 24-bit pictures can be drawn on and are painted.
                Pic1.Image = New Bitmap(Pic1.Image)
                Pic1.Refresh()
                ' From here on, every G call changes the image Pic1 shows.
                G = Graphics.FromImage(Pic1.Image)
                Pic1.Enabled = True
            Catch ex As Exception
                MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical)
                ' A failed conversion leaves the picture box disabled, so no tool can act on it.
                Pic1.Enabled = False
            End Try
            ' The form is sized to the image before AutoSize is switched on below.
            Me.Width = Pic1.Image.Width
            Me.Height = Pic1.Image.Height
        Else
        End If
        ' The working region starts as the whole image; for a 640×480 picture x1 = 0, y1 = 0, x2 =
        ' 640, y2 = 480.
        x1 = 0 : y1 = 0
        x2 = Pic1.Image.Width : y2 = Pic1.Image.Height
        m_X1 = 0 : m_Y1 = 0
        FrmCEffect.TabPage1.Enabled = True
        FrmCEffect.TabPage2.Enabled = True
        MDIParent1.ImageMenu.Enabled = True
        MDIParent1.EditMenu.Enabled = True
        MDIParent1.FilterMenu.Enabled = True
        ' bmap and the original size keep the starting state of the image.
        bmap = New Bitmap(Pic1.Image)
        OriginalImgWidth = Pic1.Image.Width
        OriginalImgHeight = Pic1.Image.Height
        AddtoHistory("New")

        Me.AutoSize = True
        ' Set after the first history entry, so a document closed without edits is not prompted
        ' for saving.
        isSaved = True

    End Sub

    Private Sub PictureBox1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pic1.MouseClick
        Dim pixel As Color
        ' Polygon: the first click (i = 0) only stores a vertex. Each later click draws from the
        ' stored vertex and then replaces it, so clicks A, B, C draw A–B and then B–C.
        If myTool = "Polygon" Then
            myPen = New Pen(myColor, MDIParent1.SizeBox.Text)
            If i = 0 Then
                Oldi = e.X : Oldj = e.Y : i = 1
            ElseIf i = 1 Then
                G.DrawLine(myPen, Oldi, Oldj, e.X, e.Y) : Oldi = e.X : Oldj = e.Y
            End If
            AddtoHistory(myTool)
        ElseIf myTool = "Floodfill" Then
            ' The fill works on a new copy that replaces the displayed image.
            bmap = New Bitmap(Pic1.Image)
            Pic1.Image = bmap

            pixel = bmap.GetPixel(e.X, e.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' Left and right buttons act alike. The fill is skipped when the clicked pixel
                ' already equals myColor.
                If myColor.Equals(pixel) = False Then
                    Flood.FloodFill(bmap, e.X, e.Y, myColor)
                End If
            ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
                If myColor.Equals(pixel) = False Then
                    Flood.FloodFill(bmap, e.X, e.Y, myColor)
                End If
            End If

            ' Repaints the form so the filled bitmap is shown.
            Me.Invalidate()
            AddtoHistory(myTool)
        End If
    End Sub
    Private Sub PictureBox1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pic1.MouseDoubleClick
        ' Refresh wipes any preview drawn through CreateGraphics.
        Pic1.Refresh()
        ' Resets the working region and the clip to the whole image and drops back to the cursor
        ' tool.
        x1 = 0 : y1 = 0 : x2 = Pic1.Image.Width : y2 = Pic1.Image.Height
        G.ResetClip()
        myTool = "Cursor"
    End Sub

    Private Sub Pic1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pic1.MouseLeave
        ' Clears the coordinate readout once the pointer leaves the picture.
        MDIParent1.ToolStripStatusLbXY.Text = Nothing
    End Sub

    Private Sub PictureBox1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' The press point is where the drag tools measure and draw from.
        OldX = e.X : OldY = e.Y
        ' m_X1/m_Y1 keep the same press point for crop handling.
        m_X1 = e.X : m_Y1 = e.Y
        m_PanStartPoint = e.Location
        Select Case myTool
            Case "Text"
                mtxt = e.Location
            Case "Paste"
                ' A drag starts only when the press falls inside the pasted picture. The offset
                ' keeps the grab point fixed: with the picture at (100,50) and a press at (130,70)
                ' the offset is (-30,-20), so moving to (200,100) places it at (170,80).
                If New Rectangle(pasteLocation, paste.Size).Contains(e.Location) Then
                    dragging = True
                    OffsetX = pasteLocation.X - e.X
                    OffsetY = pasteLocation.Y - e.Y
                End If
            ' Control coordinates are divided by zoomFactor and truncated to image pixels; at zoom
            ' 2 a press at X = 101 samples pixel 50.
            Case "Picker"
                ' As the colour dialog does, the sliders pass the colour on to the colour box,
                ' myColor, myBrush and the fore colour button.
                Dim picked As Color = CType(Pic1.Image, Bitmap).GetPixel(Int(e.X / zoomFactor), Int(e.Y / zoomFactor))
                FrmColor.AlphaBar.Value = picked.A
                FrmColor.RedBar.Value = picked.R
                FrmColor.GreenBar.Value = picked.G
                FrmColor.BlueBar.Value = picked.B
        End Select
    End Sub

    ''' <summary>
    ''' Sets down what is only previewed on screen: the Text tool's string or the pasted picture.
    ''' </summary>
    Private Sub ApplyChanges()
        If myTool = "Text" Then
            ' DrawString reads the Regular, Reflect and Shadow flags to pick the style.
            DrawString()
            ' The Shadow style records its own history entry.
            If Regular OrElse Reflect Then AddtoHistory(myTool)
        ElseIf myTool = "Paste" Then
            ' The paste is drawn at its on-screen location without zoom scaling, inside any clip
            ' set on G.
            G.DrawImage(paste, pasteLocation)
            AddtoHistory(myTool)
        End If
        ' Shows the committed result and removes the on-screen preview.
        Pic1.Refresh()
    End Sub

    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Enter commits the pending text or paste, the same as a right-button release.
        If e.KeyCode = Keys.Enter Then ApplyChanges()
    End Sub

    Private Sub PictureBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pic1.MouseMove
        ' Readout in image pixels; CInt rounds half to even, so at zoom 2 X = 101 shows 50 and X =
        ' 103 shows 52.
        MDIParent1.ToolStripStatusLbXY.Text = CInt(e.X / zoomFactor) & ", " & CInt(e.Y / zoomFactor)

        If myTool = "Polygon" Then
            ' With a polygon vertex pending, a rubber line follows the cursor from the last press
            ' point, whichever button is held.
            If i = 1 Then
                Pic1.Refresh()
                Pic1.CreateGraphics.DrawLine(dashPen, OldX, OldY, e.X, e.Y)
                Pic1.CreateGraphics.DrawRectangle(dashPen, SelectRect)
            End If
        End If
        ' Every case below runs only while the left button is held.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Select Case myTool
                Case "Select"
                    dashPen.DashStyle = Drawing2D.DashStyle.Dash
                    dashPen.Color = Color.Silver
                    Pic1.Refresh()
                    ' A drag with zero width or height stops here, after the refresh, leaving the
                    ' previous region and clip as they were.
                    If e.X = OldX OrElse e.Y = OldY Then
                        Exit Sub
                    End If
                    ' Normalised so dragging in any direction works: pressing at (50,40) and
                    ' moving to (10,90) gives X = 10, W = 40, Y = 40, H = 50.
                    SelectRect.X = Math.Min(e.X, OldX)
                    SelectRect.Width = Math.Abs(OldX - e.X)
                    SelectRect.Y = Math.Min(e.Y, OldY)
                    SelectRect.Height = Math.Abs(OldY - e.Y)
                    Pic1.CreateGraphics.DrawRectangle(dashPen, SelectRect)
                    x1 = SelectRect.X
                    y1 = SelectRect.Y
                    ' Right and bottom edges are clamped to the image size.
                    x2 = Math.Min(SelectRect.X + SelectRect.Width, Pic1.Image.Width)
                    y2 = Math.Min(SelectRect.Y + SelectRect.Height, Pic1.Image.Height)
                    Dim r As Rectangle = New Rectangle(x1, y1, (x2 - x1), (y2 - y1))
                    ' All later G drawing is confined to this region until a double-click resets
                    ' the clip.
                    G.SetClip(r)
                Case "Crop"
                    'code is changed to handle down to up
                    'corner selection compared to up to down
                    m_X2 = e.X
                    ' The current point is kept before the zero-size check, so it follows the
                    ' pointer even on a flat drag.
                    m_Y2 = e.Y
                    If e.X = OldX OrElse e.Y = OldY Then
                        Exit Sub
                    End If
                    ' Only a red dashed preview is drawn here; the image is not changed.
                    Pic1.Refresh()
                    ' Rubber Band
                    Dim rect As Rectangle = _
                        New Rectangle(Math.Min(OldX, e.X), _
                                    Math.Min(OldY, e.Y), _
                                    Math.Abs(e.X - OldX), _
                                    Math.Abs(e.Y - OldY))
                    Using pen As New Pen(Color.Red, 2)
                        pen.DashStyle = Drawing2D.DashStyle.Dash
                        Pic1.CreateGraphics.DrawRectangle(pen, rect)
                    End Using
                Case "Move"
                Case "Hand"
                    ' Scroll offsets are set as positive values but read back negated, so
                    ' subtracting the current reading adds the drag distance to the present
                    ' scroll.
                    Dim dx As Integer = m_PanStartPoint.X - e.X
                    Dim dy As Integer = m_PanStartPoint.Y - e.Y
                    Me.AutoScrollPosition =
                        New Point(dx - Me.AutoScrollPosition.X,
                        dy - Me.AutoScrollPosition.Y)

                Case "Line"
                    ' Preview only; MouseUp draws the line into the image.
                    Pic1.Refresh() : Pic1.CreateGraphics.DrawRectangle(dashPen, SelectRect)
                    Pic1.CreateGraphics.DrawLine(dashPen, OldX, OldY, e.X, e.Y)

                Case "Ellipse"
                    Pic1.Refresh() : Pic1.CreateGraphics.DrawRectangle(dashPen, SelectRect)
                    ' rect and myPen are fields, and MouseUp reuses the values left by the last
                    ' move to commit the shape.
                    myPen = New Pen(myColor, MDIParent1.SizeBox.Text)
                    If e.X > OldX Then
                        rect.X = OldX : rect.Width = e.X - OldX
                    Else
                        rect.X = e.X : rect.Width = OldX - e.X
                    End If

                    If e.Y > OldY Then
                        rect.Y = OldY : rect.Height = e.Y - OldY
                    Else
                        rect.Y = e.Y : rect.Height = OldY - e.Y
                    End If
                    ' The preview shows the outline with myPen or a solid myBrush fill, whatever
                    ' gradient style MouseUp will use.
                    If Fill = False Then
                        Pic1.CreateGraphics.DrawEllipse(myPen, rect)
                    Else
                        Pic1.CreateGraphics.FillEllipse(myBrush, rect)
                    End If


                    ' The working region follows the shape's bounds, clamped to the image.
                    x1 = rect.X
                    y1 = rect.Y
                    x2 = Math.Min(rect.X + rect.Width, Pic1.Image.Width)
                    y2 = Math.Min(rect.Y + rect.Height, Pic1.Image.Height)

                Case "Regtangle"
                    ' Same flow as Ellipse: normalised rect, preview, region; MouseUp commits.
                    myPen = New Pen(myColor, MDIParent1.SizeBox.Text)
                    Pic1.Refresh()
                    Pic1.CreateGraphics.DrawRectangle(dashPen, SelectRect)

                    If e.X > OldX Then
                        rect.X = OldX : rect.Width = e.X - OldX
                    Else
                        rect.X = e.X : rect.Width = OldX - e.X
                    End If
                    If e.Y > OldY Then
                        rect.Y = OldY : rect.Height = e.Y - OldY
                    Else
                        rect.Y = e.Y : rect.Height = OldY - e.Y
                    End If
                    If Fill = False Then
                        Pic1.CreateGraphics.DrawRectangle(myPen, rect)
                    Else
                        Pic1.CreateGraphics.FillRectangle(myBrush, rect)
                    End If
                    x1 = rect.X
                    y1 = rect.Y
                    x2 = Math.Min(rect.X + rect.Width, Pic1.Image.Width)
                    y2 = Math.Min(rect.Y + rect.Height, Pic1.Image.Height)

                Case "Pen"
                    Pic1.Refresh() : Pic1.CreateGraphics.DrawRectangle(dashPen, SelectRect)
                    ' Pen paints straight into the image with a one-pixel pen. Advancing OldX/OldY
                    ' makes each move's segment join the previous one.
                    myPen = New Pen(myColor)
                    G.DrawLine(myPen, OldX, OldY, e.X, e.Y)
                    OldX = e.X
                    OldY = e.Y
                Case "Brush"
                    Pic1.Refresh() : Pic1.CreateGraphics.DrawRectangle(dashPen, SelectRect)
                    ' Brush works like Pen but takes its width from SizeBox.
                    myPen = New Pen(myColor, MDIParent1.SizeBox.Text)
                    G.DrawLine(myPen, OldX, OldY, e.X, e.Y)
                    OldX = e.X
                    OldY = e.Y
                Case "Eraser"
                    Pic1.Refresh() : Pic1.CreateGraphics.DrawRectangle(dashPen, SelectRect)
                    ' Erasing copies myEraserColor onto the pixels, so a transparent eraser clears them.
                    Using eraserPen As New Pen(myEraserColor, MDIParent1.SizeBox.Text)
                        G.CompositingMode = Drawing2D.CompositingMode.SourceCopy
                        G.DrawLine(eraserPen, OldX, OldY, e.X, e.Y)
                        ' The blending mode is restored so other tools blend normally.
                        G.CompositingMode = Drawing2D.CompositingMode.SourceOver
                    End Using
                    OldX = e.X
                    OldY = e.Y
                Case "Text"
                    ' Moves the text preview, which Pic1_Paint draws.
                    mtxt.X = e.X
                    mtxt.Y = e.Y

                Case "Paste"
                    If dragging Then
                        ' dragging is True only when the press landed on the pasted picture.
                        pasteLocation.X = e.X + OffsetX
                        pasteLocation.Y = e.Y + OffsetY
                        Pic1.Invalidate()
                    End If

            End Select
        End If
    End Sub
    Private Sub PictureBox1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pic1.MouseUp
        ' Any button release ends a paste drag.
        dragging = False

        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' A right-button release commits pending text or paste.
            ApplyChanges()
        ElseIf e.Button = Windows.Forms.MouseButtons.Left Then
            If myTool = "Line" Then
                ' Clears the preview before drawing the line into the image from the press point.
                Pic1.Refresh()
                Dim myPen As Pen
                myPen = New Pen(myColor, MDIParent1.SizeBox.Text)
                G.DrawLine(myPen, OldX, OldY, e.X, e.Y)

                Pic1.Refresh()
                Pic1.CreateGraphics.DrawRectangle(dashPen, SelectRect)
                AddtoHistory(myTool)

            ElseIf myTool = "Ellipse" Then
                If Fill = False Then
                    ' Uses rect and myPen as left by the last MouseMove.
                    G.DrawEllipse(myPen, rect)
                Else
                    Select Case myStyle
                        Case "NoStyle"
                            G.FillEllipse(myBrush, rect)
                        Case "Horizontal"
                            ' Each gradient runs across rect from myColor to the parent's back
                            ' colour in the named direction.
                            Using lgb As New Drawing2D.LinearGradientBrush(rect, myColor, MDIParent1.myBackColor.BackColor, Drawing2D.LinearGradientMode.Horizontal)
                                G.FillEllipse(lgb, rect)
                            End Using
                        Case "Vertical"
                            Using lgb As New Drawing2D.LinearGradientBrush(rect, myColor, MDIParent1.myBackColor.BackColor, Drawing2D.LinearGradientMode.Vertical)
                                G.FillEllipse(lgb, rect)
                            End Using
                        Case "FDiagonal"
                            Using lgb As New Drawing2D.LinearGradientBrush(rect, myColor, MDIParent1.myBackColor.BackColor, Drawing2D.LinearGradientMode.ForwardDiagonal)
                                G.FillEllipse(lgb, rect)
                            End Using
                        Case "BDiagonal"
                            Using lgb As New Drawing2D.LinearGradientBrush(rect, myColor, MDIParent1.myBackColor.BackColor, Drawing2D.LinearGradientMode.BackwardDiagonal)
                                G.FillEllipse(lgb, rect)
                            End Using
                        Case "Texture"
                    End Select
                End If
                ' Refresh shows the committed shape; the selection outline is then drawn again on
                ' screen.
                Pic1.Refresh()
                Pic1.CreateGraphics.DrawRectangle(dashPen, SelectRect)
                AddtoHistory(myTool)

            ElseIf myTool = "Regtangle" Then
                If Fill = False Then
                    ' Same as Ellipse but with rectangles.
                    G.DrawRectangle(myPen, rect)
                Else
                    Select Case myStyle
                        Case "NoStyle"
                            G.FillRectangle(myBrush, rect)
                        Case "Horizontal"
                            Using lgb As New Drawing2D.LinearGradientBrush(rect, myColor, MDIParent1.myBackColor.BackColor, Drawing2D.LinearGradientMode.Horizontal)
                                G.FillRectangle(lgb, rect)
                            End Using
                        Case "Vertical"
                            Using lgb As New Drawing2D.LinearGradientBrush(rect, myColor, MDIParent1.myBackColor.BackColor, Drawing2D.LinearGradientMode.Vertical)
                                G.FillRectangle(lgb, rect)
                            End Using
                        Case "FDiagonal"
                            Using lgb As New Drawing2D.LinearGradientBrush(rect, myColor, MDIParent1.myBackColor.BackColor, Drawing2D.LinearGradientMode.ForwardDiagonal)
                                G.FillRectangle(lgb, rect)
                            End Using
                        Case "BDiagonal"
                            Using lgb As New Drawing2D.LinearGradientBrush(rect, myColor, MDIParent1.myBackColor.BackColor, Drawing2D.LinearGradientMode.BackwardDiagonal)
                                G.FillRectangle(lgb, rect)
                            End Using
                        Case "Texture"
                    End Select
                End If
                Pic1.Refresh()
                Pic1.CreateGraphics.DrawRectangle(dashPen, SelectRect)
                AddtoHistory(myTool)
            ElseIf myTool = "Pen" Then
                ' Pen, Brush and Eraser already drew during the moves, so only a history entry is
                ' added here.
                AddtoHistory(myTool)

            ElseIf myTool = "Brush" Then
                AddtoHistory(myTool)

            ElseIf myTool = "Eraser" Then
                AddtoHistory(myTool)
            End If
        End If
    End Sub
    Private Sub Pic1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Pic1.Paint
        Try
            ' Previews drawn on top of the image on each paint; they enter the image only through
            ' ApplyChanges.
            If myTool = "Paste" Then
                e.Graphics.DrawImage(paste, pasteLocation)

            ElseIf myTool = "Text" Then
                e.Graphics.DrawString(MDIParent1.ToolStripTextBox1.Text, MDIParent1.FontDialog1.Font, myBrush, mtxt.X, mtxt.Y)

            End If
        Catch ex As Exception
            ' Paint errors, such as DrawImage with no paste image, go to the status bar instead of
            ' stopping the paint.
            MDIParent1.Status1.Text = ex.Message
        End Try

    End Sub

    Private Sub DrawString()
        myFont = MDIParent1.FontDialog1.Font
        G.TranslateTransform(0, 0)

        If Regular = True Then
            ' Regular: the string is drawn once at mtxt in myBrush.
            G.DrawString(MDIParent1.ToolStripTextBox1.Text, myFont, myBrush, mtxt.X, mtxt.Y)
        ElseIf Reflect = True Then
            ' Reflect: the origin moves to mtxt, so both draws below use (0,0) relative to it.
            G.TranslateTransform(mtxt.X, mtxt.Y)

            Dim ascent As Integer = myFont.FontFamily.GetCellAscent(myFont.Style)
            Dim spacing As Integer = myFont.FontFamily.GetLineSpacing(myFont.Style)
            ' Ascent in pixels is the line height scaled by ascent over spacing; height 24, ascent
            ' 1500 and spacing 2000 give 18.
            Dim height As Single = myFont.GetHeight(G)
            'calculate the ascent of this font
            Dim ReflectTextHeight As Single = height * ascent / spacing

            ' The flip is wrapped in Save/Restore so only the reflection is mirrored.
            Dim gs As Drawing2D.GraphicsState = G.Save()
            'flip the text
            G.ScaleTransform(1, -1)
            'draw the reflection
            G.DrawString(MDIParent1.ToolStripTextBox1.Text, myFont, myBackBrush, 0, -ReflectTextHeight * 2)
            ' Drawn at y = -2·ascent under the flip, the mirrored baseline lands at +ascent, right
            ' on the upright text's baseline.
            G.Restore(gs)
            'draw the text
            G.DrawString(MDIParent1.ToolStripTextBox1.Text, myFont, myBrush, 0, 0)
        ElseIf Shadow = True Then

            ' Shadow: the back-brush copy is offset right and down by the SizeBox value, then the
            ' text is drawn over it. This branch records its own history, which is why
            ' ApplyChanges does not.
            G.DrawString(MDIParent1.ToolStripTextBox1.Text, myFont, myBackBrush, mtxt.X + CDbl(MDIParent1.SizeBox.Text), mtxt.Y + CDbl(MDIParent1.SizeBox.Text))
            G.DrawString(MDIParent1.ToolStripTextBox1.Text, myFont, myBrush, mtxt.X, mtxt.Y)
            AddtoHistory(myTool)

        End If

    End Sub


End Class
