<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Eraser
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
		Me.RadioWhite = New System.Windows.Forms.RadioButton()
		Me.RadioTransparent = New System.Windows.Forms.RadioButton()
		Me.OK_Button = New System.Windows.Forms.Button()
		Me.SuspendLayout()
		'
		'RadioWhite
		'
		Me.RadioWhite.AutoSize = True
		Me.RadioWhite.Checked = True
		Me.RadioWhite.Location = New System.Drawing.Point(37, 16)
		Me.RadioWhite.Name = "RadioWhite"
		Me.RadioWhite.Size = New System.Drawing.Size(53, 17)
		Me.RadioWhite.TabIndex = 1
		Me.RadioWhite.TabStop = True
		Me.RadioWhite.Text = "White"
		Me.RadioWhite.UseVisualStyleBackColor = True
		'
		'RadioTransparent
		'
		Me.RadioTransparent.AutoSize = True
		Me.RadioTransparent.Location = New System.Drawing.Point(37, 39)
		Me.RadioTransparent.Name = "RadioTransparent"
		Me.RadioTransparent.Size = New System.Drawing.Size(82, 17)
		Me.RadioTransparent.TabIndex = 2
		Me.RadioTransparent.Text = "Transparent"
		Me.RadioTransparent.UseVisualStyleBackColor = True
		'
		'OK_Button
		'
		Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.OK_Button.Location = New System.Drawing.Point(74, 72)
		Me.OK_Button.Name = "OK_Button"
		Me.OK_Button.Size = New System.Drawing.Size(67, 23)
		Me.OK_Button.TabIndex = 3
		Me.OK_Button.Text = "OK"
		'
		'Eraser
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(211, 107)
		Me.Controls.Add(Me.OK_Button)
		Me.Controls.Add(Me.RadioTransparent)
		Me.Controls.Add(Me.RadioWhite)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Eraser"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents RadioWhite As System.Windows.Forms.RadioButton
	Friend WithEvents RadioTransparent As System.Windows.Forms.RadioButton
	Friend WithEvents OK_Button As System.Windows.Forms.Button
End Class
