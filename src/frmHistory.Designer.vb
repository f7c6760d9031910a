<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHistory
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ListHistory = New System.Windows.Forms.ListBox()
        Me.ListName = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'ListHistory
        '
        Me.ListHistory.FormattingEnabled = True
        Me.ListHistory.Location = New System.Drawing.Point(95, 30)
        Me.ListHistory.Name = "ListHistory"
        Me.ListHistory.Size = New System.Drawing.Size(194, 69)
        Me.ListHistory.TabIndex = 10
        Me.ListHistory.Visible = False
        '
        'ListName
        '
        Me.ListName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListName.FormattingEnabled = True
        Me.ListName.Location = New System.Drawing.Point(0, 0)
        Me.ListName.Name = "ListName"
        Me.ListName.Size = New System.Drawing.Size(301, 134)
        Me.ListName.TabIndex = 11
        '
        'frmHistory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(301, 138)
        Me.Controls.Add(Me.ListHistory)
        Me.Controls.Add(Me.ListName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmHistory"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "History"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ListHistory As System.Windows.Forms.ListBox
    Friend WithEvents ListName As System.Windows.Forms.ListBox
End Class
