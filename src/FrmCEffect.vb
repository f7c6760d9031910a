' Adjusts brightness, contrast, channel visibility and colour balance of the picture shown in
' Form1.Pic1 using GDI+ colour matrices. Each adjustment builds a 5x5 ColorMatrix from its
' control's value and redraws the shared bmap through ImageAttributes. It then refreshes Pic1 and
' clears isSaved. Because bmap is always the source, each draw is computed from bmap rather than
' from the previous adjusted result. The label clicks and resetColor zero the balance sliders,
' which re-enters colorBalance through ValueChanged.
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D

Public Class FrmCEffect

    ''' <summary>
    ''' Setting the value raises TrackBar1.ValueChanged when it was not already 0, so colorBalance
    ''' redraws with the red offset cleared.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        TrackBar1.Value = 0
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        TrackBar2.Value = 0
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        TrackBar3.Value = 0
    End Sub

    Private Sub BrightnessBar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrightnessBar.Scroll

        ' The box shows the raw slider value, while the matrix uses value/100; for example, 20
        ' adds 0.2 on GDI+'s 0 to 1 component scale.
        txtBrt.Text = BrightnessBar.Value
        ' Marks the picture as changed since the last save.
        isSaved = False
        Dim adjustBrightness As Double = BrightnessBar.Value / 100

        ' The offsets sit in the alpha row, so each channel gains adjustBrightness times the
        ' pixel's alpha. An opaque red of 0.5 becomes 0.7 at slider 20.
        Dim matrix As ColorMatrix = New ColorMatrix(New Single()() _
        { _
            New Single() {1, 0, 0, 0, 0}, _
            New Single() {0, 1, 0, 0, 0}, _
            New Single() {0, 0, 1, 0, 0}, _
            New Single() {adjustBrightness, adjustBrightness, adjustBrightness, 1, 0}, _
            New Single() {0, 0, 0, 0, 1} _
            })

        Try

            Dim attributes As ImageAttributes = New ImageAttributes
            Dim rect As Rectangle = New Rectangle(0, 0, Form1.Pic1.Image.Width, _
                Form1.Pic1.Image.Height)

            attributes.SetColorMatrix(matrix)

            ' Uses the shared G rather than a local Graphics, drawing bmap scaled into the
            ' image-sized rectangle.
            G.DrawImage(bmap, rect, 0, 0, Form1.Pic1.Image.Width, Form1.Pic1.Image.Height, _
            GraphicsUnit.Pixel, attributes)

        Catch ex As Exception

        End Try

        ' Runs even when the draw failed, for example when Pic1 has no image; such exceptions are
        ' discarded above.
        Form1.Pic1.Refresh()
    End Sub

    Private Sub ContrastBar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContrastBar.Scroll

        ' The display is five times the slider value, so 20 shows 100.
        txtContrast.Text = (ContrastBar.Value) * 5
        isSaved = False
        ' A slider value of 0 gives a factor of 1, which leaves the image unchanged; 20 gives 2.
        Dim adjustedContrast As Double = (ContrastBar.Value + 20) / 20
        ' The offset keeps mid-grey fixed: at factor 2, addF is -0.5, so 0.5 stays 0.5 and 0.75
        ' becomes 1.0.
        Dim addF As Double = 0.5 * (1.0 - adjustedContrast)

        Dim matrix As ColorMatrix = New ColorMatrix(New Single()() _
        { _
            New Single() {adjustedContrast, 0, 0, 0, 0}, _
            New Single() {0, adjustedContrast, 0, 0, 0}, _
            New Single() {0, 0, adjustedContrast, 0, 0}, _
            New Single() {0, 0, 0, 1, 0}, _
            New Single() {addF, addF, addF, 0, 1} _
        })

        Try

            Dim attributes As ImageAttributes = New ImageAttributes
            Dim rect As Rectangle = New Rectangle(0, 0, Form1.Pic1.Image.Width, _
                Form1.Pic1.Image.Height)

            attributes.SetColorMatrix(matrix)

            G.DrawImage(bmap, rect, 0, 0, Form1.Pic1.Image.Width, Form1.Pic1.Image.Height, _
            GraphicsUnit.Pixel, attributes)

        Catch ex As Exception

        End Try

        Form1.Pic1.Refresh()
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        colorBalance()
    End Sub

    Private Sub ChkRed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkRed.CheckedChanged
        resetColor()
    End Sub

    Private Sub ChkGreen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkGreen.CheckedChanged
        resetColor()
    End Sub

    Private Sub ChkBlue_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkBlue.CheckedChanged
        resetColor()
    End Sub

    Private Sub TrackBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged
        colorBalance()
    End Sub

    Private Sub TrackBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar2.ValueChanged
        colorBalance()
    End Sub

    Private Sub TrackBar3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar3.ValueChanged
        colorBalance()
    End Sub

    Public Sub resetColor()

        isSaved = False

        Dim matrix As ColorMatrix = New ColorMatrix(New Single()() _
        { _
            New Single() {CInt(ChkRed.CheckState), 0, 0, 0, 0}, _
            New Single() {0, CInt(ChkGreen.CheckState), 0, 0, 0}, _
            New Single() {0, 0, CInt(ChkBlue.CheckState), 0, 0}, _
            New Single() {0, 0, 0, 1, 0}, _
            New Single() {0, 0, 0, 0, 1} _
        })

        Try

            Dim attributes As ImageAttributes = New ImageAttributes
            Dim rect As Rectangle = New Rectangle(0, 0, Form1.Pic1.Image.Width, _
                Form1.Pic1.Image.Height)
            ' This local Graphics draws onto Pic1's image and is disposed after the draw.
            Dim G As Graphics = Graphics.FromImage(Form1.Pic1.Image)

            attributes.SetColorMatrix(matrix)

            ' Zeroing the sliders raises ValueChanged on any slider that was not already 0, which
            ' runs colorBalance with zero offsets. It comes first, so the channels drawn below stay.
            TrackBar1.Value = 0
            TrackBar2.Value = 0
            TrackBar3.Value = 0

            G.DrawImage(bmap, rect, 0, 0, Form1.Pic1.Image.Width, Form1.Pic1.Image.Height, _
            GraphicsUnit.Pixel, attributes)
            G.Dispose()

        Catch ex As Exception
            ' Failures are reported in the parent window's status bar instead of being discarded.
            MDIParent1.Status1.Text = "Error: " & ex.Message
        End Try

        Form1.Pic1.Refresh()
    End Sub

    Public Sub colorBalance()

        isSaved = False

        ' Each slider becomes an additive offset in the translation row; a red value of 30 adds
        ' 0.3 to every pixel's red component.
        Dim red As Double = TrackBar1.Value / 100
        Dim green As Double = TrackBar2.Value / 100
        Dim blue As Double = TrackBar3.Value / 100

        ' Only the offsets change, so the output is bmap shifted per channel. Any channel masking
        ' from resetColor is not in this matrix and is overwritten by this draw.
        Dim matrix As ColorMatrix = New ColorMatrix(New Single()() _
        { _
            New Single() {1, 0, 0, 0, 0}, _
            New Single() {0, 1, 0, 0, 0}, _
            New Single() {0, 0, 1, 0, 0}, _
            New Single() {0, 0, 0, 1, 0}, _
            New Single() {red, green, blue, 0, 1} _
        })

        Try

            Dim attributes As ImageAttributes = New ImageAttributes
            Dim rect As Rectangle = New Rectangle(0, 0, Form1.Pic1.Image.Width, _
                Form1.Pic1.Image.Height)
            Dim G As Graphics = Graphics.FromImage(Form1.Pic1.Image)

            attributes.SetColorMatrix(matrix)

            G.DrawImage(bmap, rect, 0, 0, Form1.Pic1.Image.Width, Form1.Pic1.Image.Height, _
            GraphicsUnit.Pixel, attributes)
            G.Dispose()

        Catch ex As Exception
            MDIParent1.Status1.Text = "Error: " & ex.Message
        End Try

        ' Repaints the picture box so the redrawn image is shown.
        Form1.Pic1.Refresh()
    End Sub

End Class
