''' <summary>
''' Checks that starting the main window also shows the colour, effect and history panels, with the
''' colour panel as its MDI child.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub MainWindowShowsItsPanels()
        Dim window = Main()
        Assert.Same(window, MyProject.Forms.FrmColor.MdiParent)
        Assert.True(MyProject.Forms.FrmColor.Visible)
        Assert.True(MyProject.Forms.FrmCEffect.Visible)
        Assert.True(MyProject.Forms.frmHistory.Visible)
    End Sub
End Class
