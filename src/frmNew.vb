' Starts a new picture: on load the dialog fills in the width and height of any clipboard image,
' and on OK it checks the size, clears the history lists and gives the drawing form a new bitmap.
' The shared Graphics G and the bounds x1 to y2 are then reset before the drawing form is shown
' again inside MDIParent1.
Option Strict On
Public Class FrmNew
    Private Sub ButOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOK.Click
        MDIParent1.Enabled = True
        Dim w, h As Integer
        Dim picture As Bitmap

        Try
            ' CInt throws on non-numeric or out-of-range text, and Bitmap on a size no picture can
            ' have, such as 0; the dialog then stays open, with the open picture and its history
            ' as they were.
            w = CInt(Me.TextW.Text)
            h = CInt(Me.TextH.Text)
            picture = New Bitmap(w, h)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        Form1.Close()
        frmHistory.ListHistory.Items.Clear()
        frmHistory.ListName.Items.Clear()
        Form1.Width = w
        Form1.Height = h

        ' A new Bitmap starts fully transparent, so the transparent choice keeps it as it is; the
        ' other choice paints it white and removes any background image.
        If RadioTrans.Checked Then
            Form1.Pic1.Image = picture
            G = Graphics.FromImage(Form1.Pic1.Image)
        Else
            Form1.Pic1.Image = picture
            G = Graphics.FromImage(Form1.Pic1.Image)
            G.Clear(Color.White)
            Form1.Pic1.BackgroundImage = Nothing
            Form1.Pic1.BackColor = Color.White
        End If
        ' The bounds cover the whole form, so 640 by 480 gives 0,0 to 640,480.
        x1 = 0
        y1 = 0
        x2 = Form1.Width
        y2 = Form1.Height

        Form1.MdiParent = MDIParent1
        Form1.Show()
        Me.Close()
    End Sub

    Private Sub ButCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButCancel.Click
        MDIParent1.Enabled = True
        Me.Close()
    End Sub

    Private Sub FrmNew_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Clipboard errors are ignored, and the size fields keep their previous values.
            If Clipboard.ContainsImage Then
                Using img As Image = Clipboard.GetImage
                    TextW.Text = CStr(img.Width)
                    TextH.Text = CStr(img.Height)
                End Using
            End If

        Catch ex As Exception
        End Try
    End Sub
End Class
