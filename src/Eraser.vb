''' <summary>
''' Clicking OK sets myEraserColor to fully transparent black and shows the Background image on
''' FrmColor's EraserColor swatch, or sets white with no image, then hides the dialog without
''' closing it.
''' </summary>
Public Class Eraser

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        If RadioTransparent.Checked = True Then
            FrmColor.EraserColor.BackgroundImage = My.Resources.Background
            myEraserColor = Color.FromArgb(0, 0, 0, 0)
        Else
            myEraserColor = Color.White
            FrmColor.EraserColor.BackgroundImage = Nothing
        End If
        Me.Hide()

    End Sub
End Class
