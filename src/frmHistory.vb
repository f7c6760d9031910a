''' <summary>
''' Selecting an entry in ListName selects the same row in ListHistory, loads that row's text as an
''' image file into Form1.Pic1, sizes Form1 to the image, and enables redo.
''' </summary>
Public Class frmHistory

    Private Sub ListName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListName.SelectedIndexChanged
        ListHistory.SelectedIndex = ListName.SelectedIndex

        Form1.Pic1.Image = Image.FromFile(ListHistory.Text)
        Form1.Width = Form1.Pic1.Image.Width
        Form1.Height = Form1.Pic1.Image.Height
        MDIParent1.RedoToolStripMenuItem1.Enabled = True
        G = Graphics.FromImage(Form1.Pic1.Image)
    End Sub
End Class
