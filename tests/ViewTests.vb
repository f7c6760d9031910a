''' <summary>
''' Toggles the View menu entries that hide and show the main window's toolbox, its toolbar and the
''' panel forms. Each entry is clicked twice, which leaves its part visible again for other tests,
''' since every form is a shared default instance.
''' </summary>
Public Class ViewTests
    <Fact>
    Public Sub ViewEntriesHideAndShowTheirParts()
        Dim window = Main()
        Dim parts As New Dictionary(Of ToolStripMenuItem, Control) From {
            {window.ToolboxToolStripMenuItem, window.panelToolBox},
            {window.ToolBarToolStripMenuItem, window.ToolStrip1},
            {window.ColorBoxToolStripMenuItem, MyProject.Forms.FrmColor},
            {window.EffectToolStripMenuItem, MyProject.Forms.FrmCEffect},
            {window.HistoryToolStripMenuItem, MyProject.Forms.frmHistory}}
        For Each entry In parts
            entry.Key.PerformClick()
            Assert.False(entry.Value.Visible, entry.Key.Text)
            entry.Key.PerformClick()
            Assert.True(entry.Value.Visible, entry.Key.Text)
        Next
    End Sub

    <Fact>
    Public Sub ShowingTheEffectPanelKeepsItsTabsForTheOpenPicture()
        NewPicture(120, 80)
        ' Hiding and then showing the effect panel while a picture is open must leave both of its
        ' tabs enabled.
        Main().EffectToolStripMenuItem.PerformClick()
        Main().EffectToolStripMenuItem.PerformClick()
        Assert.True(MyProject.Forms.FrmCEffect.TabPage1.Enabled)
        Assert.True(MyProject.Forms.FrmCEffect.TabPage2.Enabled)
    End Sub
End Class
