Imports System.Drawing.Imaging

''' <summary>
''' Filter > Transparent...: redraws the whole picture with the opacity set on the slider.
''' </summary>
Public Class TransDialog

    Private Sub OpacityBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpacityBar.ValueChanged
        LabelOpacity.Text = "Opacity: " & OpacityBar.Value & " %"
    End Sub

    Private Sub ButOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOK.Click
        Dim opacity As Double = OpacityBar.Value / 100

        ' The fourth row scales alpha, so every pixel keeps its colour at the chosen opacity.
        Dim matrix As ColorMatrix = New ColorMatrix(New Single()() _
        { _
            New Single() {1, 0, 0, 0, 0}, _
            New Single() {0, 1, 0, 0, 0}, _
            New Single() {0, 0, 1, 0, 0}, _
            New Single() {0, 0, 0, opacity, 0}, _
            New Single() {0, 0, 0, 0, 1} _
        })
        Dim attributes As ImageAttributes = New ImageAttributes
        attributes.SetColorMatrix(matrix)

        ' Drawn onto a new, fully transparent picture, since drawing over the old one would
        ' leave it opaque.
        Dim rect As Rectangle = New Rectangle(0, 0, Form1.Pic1.Image.Width, Form1.Pic1.Image.Height)
        Dim result As Bitmap = New Bitmap(rect.Width, rect.Height)
        Using resultGraphics As Graphics = Graphics.FromImage(result)
            resultGraphics.DrawImage(Form1.Pic1.Image, rect, 0, 0, rect.Width, rect.Height, _
            GraphicsUnit.Pixel, attributes)
        End Using

        Form1.Pic1.Image = result
        bmap = New Bitmap(Form1.Pic1.Image)
        AddtoHistory("Transparent")
        Me.Close()
    End Sub

    Private Sub ButCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButCancel.Click
        Me.Close()
    End Sub
End Class
