' Partial Windows Forms form class holding the designer-side declarations: a constructor, a
' Dispose override and the fields for its menus, toolbar, status strip, buttons and dialogs.
' Construction first runs the field initializers, which create the two open-file dialogs, and then
' InitializeComponent, which builds and wires the WithEvents controls. Controls registered in the
' shared components container are released together in Dispose. Code elsewhere in the assembly
' reaches these controls through the Friend fields.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The two dialog field initializers run before this body, so both dialogs already exist while
    ''' InitializeComponent runs. Handlers declared with Handles on the WithEvents fields attach as
    ''' InitializeComponent assigns each field.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base class Dispose run even if disposing the components container
        ' throws.
        Try
            ' When disposing is False, the call comes from finalization and managed objects must
            ' not be touched. The container stays Nothing when no container-held components were
            ' created, so the Nothing check prevents a null reference.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a WithEvents field attaches its Handles-clause handlers, and reassigning it
    ''' detaches them from the old object first. Friend scope lets other classes in the assembly use
    ''' these controls.
    ''' </summary>
    Friend WithEvents ContentsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HelpMenu As ToolStripMenuItem
    Friend WithEvents IndexToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SearchToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WindowsMenu As ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents PrintPreviewToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents PrintSetupToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FileMenu As ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents SaveToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents EditMenu As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents SelectAllToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ViewMenu As ToolStripMenuItem
    Friend WithEvents ToolBarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolsMenu As ToolStripMenuItem
    Friend WithEvents ToolStripProgressBar1 As ToolStripProgressBar
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents Status1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents FilterMenu As ToolStripMenuItem
    Friend WithEvents SharpenToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SmoothToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DiffuseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ProgressBar1 As ToolStripProgressBar
    Friend WithEvents ImageMenu As ToolStripMenuItem
    Friend WithEvents ResizeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents RedoToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripSeparator
    Friend WithEvents CutToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents GrayScaleToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NegativeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ColorBoxToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents SizeBox As ToolStripTextBox
    Friend WithEvents FontDialog1 As FontDialog
    Friend WithEvents FontBox As ToolStripButton
    Friend WithEvents RotateToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RotateLeftToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BDiagonalToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents ButCrop As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents SelectAllToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents CropToolStripMenuItem As ToolStripMenuItem

    ''' <summary>
    ''' Plain Dim at class level makes this field Private and without events. It is created by its
    ''' initializer on each construction, separately from the designer's components container.
    ''' </summary>
    Dim OpenFileDialog As New System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' A second, independent dialog instance, so state set on one, such as a file name or filter,
    ''' does not carry over to the other.
    ''' </summary>
    Dim TextureOpenFileDialog As New System.Windows.Forms.OpenFileDialog

End Class
