''' <summary>
''' Image > Image size: redraws the picture in Form1.Pic1 at the width and height typed in.
''' </summary>
Public Class imgResize

    Private Sub ButOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOK.Click
        Dim w, h As Integer
        Try
            w = CInt(TextBox1.Text)
            h = CInt(TextBox2.Text)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        Form1.Pic1.Image = New Bitmap(Form1.Pic1.Image, w, h)
        MDIParent1.PictureReplaced("Resize")
        Me.Close()
    End Sub

    Private Sub ButCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButCancel.Click
        Me.Close()
    End Sub
End Class
