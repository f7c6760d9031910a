Public Class HelpTests
    <Fact>
    Public Sub AboutShowsTheProgramsOwnProperties()
        Main().AboutToolStripMenuItem.PerformClick()
        With MyProject.Forms.AboutBox1
            Assert.Equal("PhotoEdit", .LabelProductName.Text)
            Assert.Equal("Version 1.0.0.0", .LabelVersion.Text)
            Assert.StartsWith("Copyright", .LabelCopyright.Text)
            .OKButton.PerformClick()
            ' AboutBox1's OK handler calls Close, so the default instance should be hidden
            ' afterwards.
            Assert.False(.Visible)
        End With
    End Sub
End Class
