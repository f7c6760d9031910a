<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCEffect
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCEffect))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ContrastBar = New System.Windows.Forms.TrackBar
        Me.BrightnessBar = New System.Windows.Forms.TrackBar
        Me.TrackBar2 = New System.Windows.Forms.TrackBar
        Me.TrackBar3 = New System.Windows.Forms.TrackBar
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.txtContrast = New System.Windows.Forms.TextBox
        Me.txtBrt = New System.Windows.Forms.TextBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ChkBlue = New System.Windows.Forms.CheckBox
        Me.ChkGreen = New System.Windows.Forms.CheckBox
        Me.ChkRed = New System.Windows.Forms.CheckBox
        CType(Me.ContrastBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrightnessBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContrastBar
        '
        Me.ContrastBar.AutoSize = False
        Me.ContrastBar.Location = New System.Drawing.Point(45, 66)
        Me.ContrastBar.Maximum = 20
        Me.ContrastBar.Minimum = -20
        Me.ContrastBar.Name = "ContrastBar"
        Me.ContrastBar.Size = New System.Drawing.Size(202, 25)
        Me.ContrastBar.TabIndex = 9
        Me.ContrastBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.ToolTip1.SetToolTip(Me.ContrastBar, "Contrast")
        '
        'BrightnessBar
        '
        Me.BrightnessBar.AutoSize = False
        Me.BrightnessBar.Location = New System.Drawing.Point(45, 20)
        Me.BrightnessBar.Maximum = 100
        Me.BrightnessBar.Minimum = -100
        Me.BrightnessBar.Name = "BrightnessBar"
        Me.BrightnessBar.Size = New System.Drawing.Size(202, 25)
        Me.BrightnessBar.TabIndex = 7
        Me.BrightnessBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.ToolTip1.SetToolTip(Me.BrightnessBar, "Brightness")
        '
        'TrackBar2
        '
        Me.TrackBar2.AutoSize = False
        Me.TrackBar2.Location = New System.Drawing.Point(15, 44)
        Me.TrackBar2.Maximum = 100
        Me.TrackBar2.Minimum = -100
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Size = New System.Drawing.Size(157, 25)
        Me.TrackBar2.TabIndex = 10
        Me.TrackBar2.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar3
        '
        Me.TrackBar3.AutoSize = False
        Me.TrackBar3.Location = New System.Drawing.Point(15, 73)
        Me.TrackBar3.Maximum = 100
        Me.TrackBar3.Minimum = -100
        Me.TrackBar3.Name = "TrackBar3"
        Me.TrackBar3.Size = New System.Drawing.Size(157, 25)
        Me.TrackBar3.TabIndex = 11
        Me.TrackBar3.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar1
        '
        Me.TrackBar1.AutoSize = False
        Me.TrackBar1.Location = New System.Drawing.Point(15, 15)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Minimum = -100
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(157, 25)
        Me.TrackBar1.TabIndex = 8
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(3, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(300, 135)
        Me.TabControl1.TabIndex = 6
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage1.Controls.Add(Me.txtContrast)
        Me.TabPage1.Controls.Add(Me.txtBrt)
        Me.TabPage1.Controls.Add(Me.ContrastBar)
        Me.TabPage1.Controls.Add(Me.PictureBox2)
        Me.TabPage1.Controls.Add(Me.BrightnessBar)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(292, 109)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "B/C"
        '
        'txtContrast
        '
        Me.txtContrast.BackColor = System.Drawing.Color.AliceBlue
        Me.txtContrast.Location = New System.Drawing.Point(253, 69)
        Me.txtContrast.Name = "txtContrast"
        Me.txtContrast.ReadOnly = True
        Me.txtContrast.Size = New System.Drawing.Size(29, 20)
        Me.txtContrast.TabIndex = 13
        Me.txtContrast.Text = "0"
        '
        'txtBrt
        '
        Me.txtBrt.BackColor = System.Drawing.Color.AliceBlue
        Me.txtBrt.Location = New System.Drawing.Point(253, 20)
        Me.txtBrt.Name = "txtBrt"
        Me.txtBrt.ReadOnly = True
        Me.txtBrt.Size = New System.Drawing.Size(29, 20)
        Me.txtBrt.TabIndex = 12
        Me.txtBrt.Text = "0"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(8, 62)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.TabIndex = 8
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(8, 17)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.ChkBlue)
        Me.TabPage2.Controls.Add(Me.ChkGreen)
        Me.TabPage2.Controls.Add(Me.ChkRed)
        Me.TabPage2.Controls.Add(Me.TrackBar3)
        Me.TabPage2.Controls.Add(Me.TrackBar2)
        Me.TabPage2.Controls.Add(Me.TrackBar1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(292, 109)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Color"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(173, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 15)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Reset"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(173, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 15)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Reset"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(173, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 15)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Reset"
        '
        'ChkBlue
        '
        Me.ChkBlue.AutoSize = True
        Me.ChkBlue.Checked = True
        Me.ChkBlue.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkBlue.Location = New System.Drawing.Point(227, 56)
        Me.ChkBlue.Name = "ChkBlue"
        Me.ChkBlue.Size = New System.Drawing.Size(47, 17)
        Me.ChkBlue.TabIndex = 14
        Me.ChkBlue.Text = "Blue"
        Me.ChkBlue.UseVisualStyleBackColor = True
        '
        'ChkGreen
        '
        Me.ChkGreen.AutoSize = True
        Me.ChkGreen.Checked = True
        Me.ChkGreen.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkGreen.Location = New System.Drawing.Point(227, 36)
        Me.ChkGreen.Name = "ChkGreen"
        Me.ChkGreen.Size = New System.Drawing.Size(55, 17)
        Me.ChkGreen.TabIndex = 13
        Me.ChkGreen.Text = "Green"
        Me.ChkGreen.UseVisualStyleBackColor = True
        '
        'ChkRed
        '
        Me.ChkRed.AutoSize = True
        Me.ChkRed.Checked = True
        Me.ChkRed.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkRed.Location = New System.Drawing.Point(227, 17)
        Me.ChkRed.Name = "ChkRed"
        Me.ChkRed.Size = New System.Drawing.Size(46, 17)
        Me.ChkRed.TabIndex = 12
        Me.ChkRed.Text = "Red"
        Me.ChkRed.UseVisualStyleBackColor = True
        '
        'FrmCEffect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(301, 138)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "FrmCEffect"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Effects"
        CType(Me.ContrastBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrightnessBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents ContrastBar As System.Windows.Forms.TrackBar
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents BrightnessBar As System.Windows.Forms.TrackBar
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar3 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents ChkBlue As System.Windows.Forms.CheckBox
    Friend WithEvents ChkGreen As System.Windows.Forms.CheckBox
    Friend WithEvents ChkRed As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtBrt As System.Windows.Forms.TextBox
    Friend WithEvents txtContrast As System.Windows.Forms.TextBox
End Class
