Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
''' <summary>
''' Outlines the crop rectangle on Form1.Pic1 as the values change, then replaces bmap with the
''' cropped copy.
''' </summary>
Public Class frmCrop

    Private m_OriginalBm As Bitmap
    Private m_CroppedBm As Bitmap

    Private Sub frmCrop_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' clear the size selection rectangle
        Form1.Pic1.Refresh()
    End Sub

    Private Sub frmCrop_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Maximums are set first because NumericUpDown rejects a Value above its Maximum, which
        ' defaults to 100.
        NumerictxtX.Maximum = Form1.Pic1.Image.Width
        NumerictxtY.Maximum = Form1.Pic1.Image.Height
        NumerictxtWidth.Maximum = Form1.Pic1.Image.Width
        NumerictxtHeight.Maximum = Form1.Pic1.Image.Height

        ' Each change runs refresh, which reads all four boxes back into m_X1 and m_Y1, so the
        ' start's Y is kept aside while X is set.
        Dim startY As Integer = m_Y1
        NumerictxtX.Value = m_X1
        NumerictxtY.Value = startY
        ' Starts at half the image size, e.g. 800x600 gives 400x300.
        NumerictxtWidth.Value = bmap.Width \ 2
        NumerictxtHeight.Value = bmap.Height \ 2
        refresh()

    End Sub

    Private Sub ButOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOK.Click

        ' m_X2 and m_Y2 hold a width and height here, not a second corner.
        m_X1 = NumerictxtX.Text
        m_Y1 = NumerictxtY.Text
        m_X2 = NumerictxtWidth.Text
        m_Y2 = NumerictxtHeight.Text

        'CREATE RECTANGLE AREAS . USES GLOABLS M_X1 AND TEXTS INFO
        Dim rect As New Rectangle(m_X1, m_Y1, m_X2, m_Y2)
        ' A zero width or height makes the Bitmap constructor below throw.
        Dim rect1 As New Rectangle(0, 0, rect.Width, rect.Height)

        'create a new canvas for our new image defining the selection rectangle
        m_CroppedBm = New Bitmap(rect.Width, rect.Height)

        'Now we crop

        Using g As Graphics = Graphics.FromImage(m_CroppedBm)

            ' Copies rect from the picture, with what was drawn on it, to the canvas origin at the
            ' same size, so nothing is scaled.
            g.DrawImage(Form1.Pic1.Image, rect1, rect, GraphicsUnit.Pixel)


        End Using

        bmap = m_CroppedBm


        Form1.Pic1.Image = bmap
        AddtoHistory("Crop")
        Me.Close()
    End Sub
    Public Sub refresh()
        ' Repainting first erases the previous outline before the new one is drawn.
        Form1.Pic1.Refresh()
        m_X1 = NumerictxtX.Text
        m_Y1 = NumerictxtY.Text
        m_X2 = NumerictxtWidth.Text
        m_Y2 = NumerictxtHeight.Text

        'CREATE RECTANGLE AREAS . USES GLOABLS M_X1 AND TEXTS INFO
        Dim rect As New Rectangle(m_X1, m_Y1, m_X2, m_Y2)

        ' The outline drawn through CreateGraphics is lost on the next repaint, which is how
        ' FormClosing clears it.
        Using pn As New Pen(Color.Red, 2)
            pn.DashStyle = Drawing2D.DashStyle.Dash

            'Draw our rectangle
            Using screen As Graphics = Form1.Pic1.CreateGraphics()
                screen.DrawRectangle(pn, rect)
            End Using

        End Using

    End Sub

    Private Sub NumerictxtX_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumerictxtX.ValueChanged
        refresh()
    End Sub

    Private Sub NumerictxtY_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumerictxtY.ValueChanged
        refresh()

    End Sub

    Private Sub NumerictxtWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumerictxtWidth.ValueChanged
        refresh()

    End Sub

    Private Sub NumerictxtHeight_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumerictxtHeight.ValueChanged
        refresh()

    End Sub
End Class
