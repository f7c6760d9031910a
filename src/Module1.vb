' Opens the crop window from the main window's menu, while Module1 holds the editor's shared state
' and its history, zoom and transparency steps. Each edit calls AddtoHistory, which saves the
' picture as a numbered file in a temp folder and appends that path and a label to two lists kept
' index for index. undo and Redo move the selection and reload the picture from the selected path.
' Zoom resizes the picture box and form from the image size, and ZoomP and ZoomN step through a
' fixed ladder of factors before calling it.
Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    Private Sub CropToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CropToolStripMenuItem.Click
        frmCrop.Show()

    End Sub
End Class
Module Module1
    Public Declare Function LoadCursorFromFile Lib "USER32.DLL" Alias "LoadCursorFromFileA" (ByVal lpFileName As String) As IntPtr


    Public i As Integer = 0
    Public G As Graphics
    Public dashPen As New Pen(Color.Silver, 1)
    Public historyPath = My.Computer.FileSystem.SpecialDirectories.Temp
    Public myPath As String = My.Application.Info.DirectoryPath
    Public isSaved As Boolean = True
    Public paste As Bitmap
    Public pasteLocation As Rectangle
    Public OffsetX, OffsetY As Integer
    Public bmap As Bitmap
    Public zoomFactor As Double
    Public OriginalImgWidth As Integer
    Public OriginalImgHeight As Integer

    '===================History==================
    Public Sub AddtoHistory(ByVal HistoryName As String)

        isSaved = False
        historyNumber = historyNumber + 1
        ' The Photo folder under the temp directory must already exist, and the rising number
        ' gives each snapshot its own file name.
        Form1.Pic1.Image.Save(historyPath & "/Photo/" & historyNumber & ".pic")

        ' Entries after the one shown were undone, so a new edit drops them.
        While frmHistory.ListName.Items.Count > frmHistory.ListName.SelectedIndex + 1
            frmHistory.ListName.Items.RemoveAt(frmHistory.ListName.Items.Count - 1)
            frmHistory.ListHistory.Items.RemoveAt(frmHistory.ListHistory.Items.Count - 1)
        End While

        frmHistory.ListHistory.Items.Add(historyPath & "/Photo/" & historyNumber & ".pic")

        frmHistory.ListName.Items.Add(HistoryName)

        frmHistory.ListHistory.SelectedIndex = frmHistory.ListHistory.Items.Count - 1

        frmHistory.ListName.SelectedIndex = frmHistory.ListName.Items.Count - 1

        ' A new edit leaves nothing ahead of the current entry, so redo is switched off.
        MDIParent1.RedoToolStripMenuItem1.Enabled = False

    End Sub
    Public Sub undo()
        ' The first entry has nothing before it to go back to.
        If frmHistory.ListName.SelectedIndex < 1 Then Exit Sub
        Try
            frmHistory.ListName.SelectedIndex = frmHistory.ListName.SelectedIndex - 1
            ' Only ListName's index is changed above, so this relies on ListHistory's selection
            ' following it to read the matching path.
            Form1.Pic1.Image = Image.FromFile(frmHistory.ListHistory.Text)
            MDIParent1.RedoToolStripMenuItem1.Enabled = True
            ' G is rebuilt so later drawing goes onto the reloaded image rather than the one it
            ' replaced.
            G = Graphics.FromImage(Form1.Pic1.Image)
        Catch ex As Exception
            MDIParent1.Status1.Text = "Error: " & ex.Message
        End Try
    End Sub
    Public Sub Redo()
        Try
            ' Stepping past the last entry throws, for example index 3 in a three-item list, and
            ' the handler then turns redo off.
            frmHistory.ListName.SelectedIndex = frmHistory.ListName.SelectedIndex + 1
            Form1.Pic1.Image = Image.FromFile(frmHistory.ListHistory.Text)
            G = Graphics.FromImage(Form1.Pic1.Image)
        Catch ex As Exception
            MDIParent1.RedoToolStripMenuItem1.Enabled = False

        End Try


    End Sub

    '=================Paint Tools=================
    Public dragging As Boolean = False
    Public myCommand As String
    Public OldX As Integer
    Public OldY As Integer
    Public x1, y1, x2, y2 As Integer
    Public m_X1, m_X2, m_Y1, m_Y2 As Integer
    Public myTool As String
    Public myColor, myEraserColor As Color
    Public myFont As Font
    Public myBrush, myBackBrush As Brush
    Public Fill, Regular, Shadow, Reflect As Boolean
    Public myStyle As String
    Public textureImg As Image
    Public historyNumber As Integer
    Public myPen As Pen
    Public gradBrush As System.Drawing.Drawing2D.LinearGradientBrush
    Public rect As Rectangle
    Public SelectRect As Rectangle
    Public filterDemand As String
    '===================================zoom============================================
    Public Sub Zoom(ByVal factor As Double)
        zoomFactor = factor
        ' The picture is shown at factor times its own size; at 1 the box fits the picture again.
        Form1.Pic1.SizeMode = IIf(factor = 1, PictureBoxSizeMode.AutoSize, PictureBoxSizeMode.StretchImage)
        ' For example, a 400 by 300 image at 1.25 gives a 500 by 375 box, and the form is then
        ' sized to match.
        Form1.Pic1.Width = CInt(Form1.Pic1.Image.Width * factor)
        Form1.Pic1.Height = CInt(Form1.Pic1.Image.Height * factor)
        Form1.Height = Form1.Pic1.Height
        Form1.Width = Form1.Pic1.Width
    End Sub
    Public Sub ZoomP()
        ' Only the listed factors move up one step; 2, or any value not on the ladder, stays as it
        ' is.
        Select Case zoomFactor
            Case 0.25
                zoomFactor = 0.5
            Case 0.5
                zoomFactor = 0.75
            Case 0.75
                zoomFactor = 1
            Case 1
                zoomFactor = 1.25
            Case 1.25
                zoomFactor = 1.5
            Case 1.5
                zoomFactor = 1.75
            Case 1.75
                zoomFactor = 2

        End Select

        Zoom(zoomFactor)
    End Sub
    Public Sub ZoomN()
        ' Mirrors ZoomP downward; 0.25 is the floor and stays unchanged.
        Select Case zoomFactor
            Case 0.5
                zoomFactor = 0.25
            Case 0.75
                zoomFactor = 0.5
            Case 1
                zoomFactor = 0.75
            Case 1.25
                zoomFactor = 1
            Case 1.5
                zoomFactor = 1.25
            Case 1.75
                zoomFactor = 1.5
            Case 2
                zoomFactor = 1.75
        End Select

        Zoom(zoomFactor)
    End Sub
    Public Sub MakeTransparent()
        ' Works on a new Bitmap copy of the picture, then records the change so it can be undone.
        bmap = New Bitmap(Form1.Pic1.Image)
        bmap.MakeTransparent(myColor)
        Form1.Pic1.Image = bmap
        AddtoHistory("MakeTransparent")
    End Sub
End Module
