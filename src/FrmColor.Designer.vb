<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmColor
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
		Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
		Me.ColorTab = New System.Windows.Forms.TabControl
		Me.TabPage1 = New System.Windows.Forms.TabPage
		Me.TxtHex = New System.Windows.Forms.TextBox
		Me.TxtBlue = New System.Windows.Forms.TextBox
		Me.TxtGreen = New System.Windows.Forms.TextBox
		Me.TxtRed = New System.Windows.Forms.TextBox
		Me.TxtAlpha = New System.Windows.Forms.TextBox
		Me.ColorBox = New System.Windows.Forms.PictureBox
		Me.ContextMenuColorBox = New System.Windows.Forms.ContextMenuStrip(Me.components)
		Me.CopyColorMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.BlueBar = New System.Windows.Forms.TrackBar
		Me.GreenBar = New System.Windows.Forms.TrackBar
		Me.RedBar = New System.Windows.Forms.TrackBar
		Me.AlphaBar = New System.Windows.Forms.TrackBar
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.EraserColor = New System.Windows.Forms.PictureBox
		Me.TabPage2 = New System.Windows.Forms.TabPage
		Me.Pink = New System.Windows.Forms.PictureBox
		Me.LavenderBlush = New System.Windows.Forms.PictureBox
		Me.Fuchsia = New System.Windows.Forms.PictureBox
		Me.Purple = New System.Windows.Forms.PictureBox
		Me.MediumPurple = New System.Windows.Forms.PictureBox
		Me.Blue = New System.Windows.Forms.PictureBox
		Me.Navy = New System.Windows.Forms.PictureBox
		Me.CornflowerBlue = New System.Windows.Forms.PictureBox
		Me.LightSkyBlue = New System.Windows.Forms.PictureBox
		Me.DeepSkyBlue = New System.Windows.Forms.PictureBox
		Me.LightBlue = New System.Windows.Forms.PictureBox
		Me.DarkTurquoise = New System.Windows.Forms.PictureBox
		Me.Aqua = New System.Windows.Forms.PictureBox
		Me.Aquamarine = New System.Windows.Forms.PictureBox
		Me.DarkGreen = New System.Windows.Forms.PictureBox
		Me.Lime = New System.Windows.Forms.PictureBox
		Me.ForestGreen = New System.Windows.Forms.PictureBox
		Me.GreenYellow = New System.Windows.Forms.PictureBox
		Me.DarkOliveGreen = New System.Windows.Forms.PictureBox
		Me.YellowGreen = New System.Windows.Forms.PictureBox
		Me.OliveDrab = New System.Windows.Forms.PictureBox
		Me.LightYellow = New System.Windows.Forms.PictureBox
		Me.Yellow = New System.Windows.Forms.PictureBox
		Me.Olive = New System.Windows.Forms.PictureBox
		Me.LightGoldenrodYellow = New System.Windows.Forms.PictureBox
		Me.PaleGoldenrod = New System.Windows.Forms.PictureBox
		Me.DarkKhaki = New System.Windows.Forms.PictureBox
		Me.Khaki = New System.Windows.Forms.PictureBox
		Me.Gold = New System.Windows.Forms.PictureBox
		Me.Goldenrod = New System.Windows.Forms.PictureBox
		Me.AntiqueWhite = New System.Windows.Forms.PictureBox
		Me.Tan = New System.Windows.Forms.PictureBox
		Me.DarkOrange = New System.Windows.Forms.PictureBox
		Me.Bisque = New System.Windows.Forms.PictureBox
		Me.Linen = New System.Windows.Forms.PictureBox
		Me.Peru = New System.Windows.Forms.PictureBox
		Me.BurlyWood = New System.Windows.Forms.PictureBox
		Me.PeachPuff = New System.Windows.Forms.PictureBox
		Me.SandyBrown = New System.Windows.Forms.PictureBox
		Me.SaddleBrown = New System.Windows.Forms.PictureBox
		Me.Chocolate = New System.Windows.Forms.PictureBox
		Me.SeaShell = New System.Windows.Forms.PictureBox
		Me.Sienna = New System.Windows.Forms.PictureBox
		Me.OrangeRed = New System.Windows.Forms.PictureBox
		Me.Coral = New System.Windows.Forms.PictureBox
		Me.DarkSalmon = New System.Windows.Forms.PictureBox
		Me.LightRed = New System.Windows.Forms.PictureBox
		Me.Tomato = New System.Windows.Forms.PictureBox
		Me.NavajoWhite = New System.Windows.Forms.PictureBox
		Me.Salmon = New System.Windows.Forms.PictureBox
		Me.MistyRose = New System.Windows.Forms.PictureBox
		Me.RosyBrown = New System.Windows.Forms.PictureBox
		Me.LightCoral = New System.Windows.Forms.PictureBox
		Me.Snow = New System.Windows.Forms.PictureBox
		Me.IndianRed = New System.Windows.Forms.PictureBox
		Me.Firebrick = New System.Windows.Forms.PictureBox
		Me.Brown = New System.Windows.Forms.PictureBox
		Me.Red = New System.Windows.Forms.PictureBox
		Me.DarkRed = New System.Windows.Forms.PictureBox
		Me.Maroon = New System.Windows.Forms.PictureBox
		Me.Black = New System.Windows.Forms.PictureBox
		Me.WhiteSmoke = New System.Windows.Forms.PictureBox
		Me.Gainsboro = New System.Windows.Forms.PictureBox
		Me.LightGray = New System.Windows.Forms.PictureBox
		Me.Silver = New System.Windows.Forms.PictureBox
		Me.DarkGray = New System.Windows.Forms.PictureBox
		Me.Gray = New System.Windows.Forms.PictureBox
		Me.DimGray = New System.Windows.Forms.PictureBox
		Me.White = New System.Windows.Forms.PictureBox
		Me.Transparent = New System.Windows.Forms.PictureBox
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.ColorTab.SuspendLayout()
		Me.TabPage1.SuspendLayout()
		CType(Me.ColorBox, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ContextMenuColorBox.SuspendLayout()
		CType(Me.BlueBar, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GreenBar, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RedBar, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AlphaBar, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.EraserColor, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabPage2.SuspendLayout()
		CType(Me.Pink, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LavenderBlush, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Fuchsia, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Purple, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.MediumPurple, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Blue, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Navy, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CornflowerBlue, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LightSkyBlue, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DeepSkyBlue, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LightBlue, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DarkTurquoise, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Aqua, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Aquamarine, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DarkGreen, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Lime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ForestGreen, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GreenYellow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DarkOliveGreen, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.YellowGreen, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.OliveDrab, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LightYellow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Yellow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Olive, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LightGoldenrodYellow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PaleGoldenrod, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DarkKhaki, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Khaki, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Gold, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Goldenrod, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AntiqueWhite, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Tan, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DarkOrange, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Bisque, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Linen, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Peru, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.BurlyWood, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PeachPuff, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.SandyBrown, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.SaddleBrown, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Chocolate, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.SeaShell, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Sienna, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.OrangeRed, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Coral, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DarkSalmon, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LightRed, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Tomato, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NavajoWhite, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Salmon, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.MistyRose, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RosyBrown, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LightCoral, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Snow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IndianRed, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Firebrick, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Brown, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Red, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DarkRed, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Maroon, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Black, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.WhiteSmoke, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Gainsboro, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LightGray, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Silver, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DarkGray, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Gray, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DimGray, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.White, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Transparent, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.BlueBar.Maximum = 255
		Me.GreenBar.Maximum = 255
		Me.RedBar.Maximum = 255
		Me.AlphaBar.Maximum = 255
		Me.SuspendLayout()
		'
		'ColorDialog1
		'
		'
		'ColorTab
		'
		Me.ColorTab.Controls.Add(Me.TabPage1)
		Me.ColorTab.Controls.Add(Me.TabPage2)
		Me.ColorTab.Location = New System.Drawing.Point(9, 8)
		Me.ColorTab.Name = "ColorTab"
		Me.ColorTab.SelectedIndex = 0
		Me.ColorTab.Size = New System.Drawing.Size(280, 211)
		Me.ColorTab.TabIndex = 13
		'
		'TabPage1
		'
		Me.TabPage1.BackColor = System.Drawing.Color.AliceBlue
		Me.TabPage1.Controls.Add(Me.TxtHex)
		Me.TabPage1.Controls.Add(Me.TxtBlue)
		Me.TabPage1.Controls.Add(Me.TxtGreen)
		Me.TabPage1.Controls.Add(Me.TxtRed)
		Me.TabPage1.Controls.Add(Me.TxtAlpha)
		Me.TabPage1.Controls.Add(Me.ColorBox)
		Me.TabPage1.Controls.Add(Me.BlueBar)
		Me.TabPage1.Controls.Add(Me.GreenBar)
		Me.TabPage1.Controls.Add(Me.RedBar)
		Me.TabPage1.Controls.Add(Me.AlphaBar)
		Me.TabPage1.Controls.Add(Me.Label4)
		Me.TabPage1.Controls.Add(Me.Label3)
		Me.TabPage1.Controls.Add(Me.Label2)
		Me.TabPage1.Controls.Add(Me.Label1)
		Me.TabPage1.Controls.Add(Me.EraserColor)
		Me.TabPage1.Location = New System.Drawing.Point(4, 22)
		Me.TabPage1.Name = "TabPage1"
		Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage1.Size = New System.Drawing.Size(272, 185)
		Me.TabPage1.TabIndex = 0
		Me.TabPage1.Text = "Color"
		'
		'TxtHex
		'
		Me.TxtHex.BackColor = System.Drawing.Color.AliceBlue
		Me.TxtHex.Location = New System.Drawing.Point(48, 11)
		Me.TxtHex.MaxLength = 7
		Me.TxtHex.Name = "TxtHex"
		Me.TxtHex.ReadOnly = True
		Me.TxtHex.Size = New System.Drawing.Size(81, 20)
		Me.TxtHex.TabIndex = 27
		Me.TxtHex.Text = "Hex{0, 0 ,0}"
		'
		'TxtBlue
		'
		Me.TxtBlue.BackColor = System.Drawing.Color.AliceBlue
		Me.TxtBlue.Location = New System.Drawing.Point(225, 135)
		Me.TxtBlue.Name = "TxtBlue"
		Me.TxtBlue.ReadOnly = True
		Me.TxtBlue.Size = New System.Drawing.Size(32, 20)
		Me.TxtBlue.TabIndex = 25
		Me.TxtBlue.Text = "0"
		'
		'TxtGreen
		'
		Me.TxtGreen.BackColor = System.Drawing.Color.AliceBlue
		Me.TxtGreen.Location = New System.Drawing.Point(225, 104)
		Me.TxtGreen.Name = "TxtGreen"
		Me.TxtGreen.ReadOnly = True
		Me.TxtGreen.Size = New System.Drawing.Size(32, 20)
		Me.TxtGreen.TabIndex = 24
		Me.TxtGreen.Text = "0"
		'
		'TxtRed
		'
		Me.TxtRed.BackColor = System.Drawing.Color.AliceBlue
		Me.TxtRed.Location = New System.Drawing.Point(225, 73)
		Me.TxtRed.Name = "TxtRed"
		Me.TxtRed.ReadOnly = True
		Me.TxtRed.Size = New System.Drawing.Size(32, 20)
		Me.TxtRed.TabIndex = 23
		Me.TxtRed.Text = "0"
		'
		'TxtAlpha
		'
		Me.TxtAlpha.BackColor = System.Drawing.Color.AliceBlue
		Me.TxtAlpha.Location = New System.Drawing.Point(225, 39)
		Me.TxtAlpha.Name = "TxtAlpha"
		Me.TxtAlpha.ReadOnly = True
		Me.TxtAlpha.Size = New System.Drawing.Size(32, 20)
		Me.TxtAlpha.TabIndex = 22
		Me.TxtAlpha.Text = "255"
		'
		'ColorBox
		'
		Me.ColorBox.BackColor = System.Drawing.Color.Black
		Me.ColorBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ColorBox.ContextMenuStrip = Me.ContextMenuColorBox
		Me.ColorBox.Location = New System.Drawing.Point(6, 6)
		Me.ColorBox.Name = "ColorBox"
		Me.ColorBox.Size = New System.Drawing.Size(24, 24)
		Me.ColorBox.TabIndex = 21
		Me.ColorBox.TabStop = False
		'
		'ContextMenuColorBox
		'
		Me.ContextMenuColorBox.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyColorMenuItem})
		Me.ContextMenuColorBox.Name = "ContextMenuColorBox"
		Me.ContextMenuColorBox.Size = New System.Drawing.Size(171, 26)
		'
		'CopyColorMenuItem
		'
		Me.CopyColorMenuItem.Name = "CopyColorMenuItem"
		Me.CopyColorMenuItem.Size = New System.Drawing.Size(170, 22)
		Me.CopyColorMenuItem.Text = "Copy Color as HTML"
		'
		'BlueBar
		'
		Me.BlueBar.AutoSize = False
		Me.BlueBar.BackColor = System.Drawing.Color.AliceBlue
		Me.BlueBar.Location = New System.Drawing.Point(82, 138)
		Me.BlueBar.Name = "BlueBar"
		Me.BlueBar.Size = New System.Drawing.Size(137, 25)
		Me.BlueBar.TabIndex = 20
		Me.BlueBar.TickStyle = System.Windows.Forms.TickStyle.None
		'
		'GreenBar
		'
		Me.GreenBar.AutoSize = False
		Me.GreenBar.BackColor = System.Drawing.Color.AliceBlue
		Me.GreenBar.Location = New System.Drawing.Point(82, 107)
		Me.GreenBar.Name = "GreenBar"
		Me.GreenBar.Size = New System.Drawing.Size(137, 25)
		Me.GreenBar.TabIndex = 19
		Me.GreenBar.TickStyle = System.Windows.Forms.TickStyle.None
		'
		'RedBar
		'
		Me.RedBar.AutoSize = False
		Me.RedBar.BackColor = System.Drawing.Color.AliceBlue
		Me.RedBar.Location = New System.Drawing.Point(82, 76)
		Me.RedBar.Name = "RedBar"
		Me.RedBar.Size = New System.Drawing.Size(137, 25)
		Me.RedBar.TabIndex = 18
		Me.RedBar.TickStyle = System.Windows.Forms.TickStyle.None
		'
		'AlphaBar
		'
		Me.AlphaBar.AutoSize = False
		Me.AlphaBar.BackColor = System.Drawing.Color.AliceBlue
		Me.AlphaBar.Location = New System.Drawing.Point(82, 41)
		Me.AlphaBar.Name = "AlphaBar"
		Me.AlphaBar.Size = New System.Drawing.Size(137, 25)
		Me.AlphaBar.TabIndex = 17
		Me.AlphaBar.TickStyle = System.Windows.Forms.TickStyle.None
		Me.AlphaBar.Value = 255
		'
		'Label4
		'
		Me.Label4.AutoSize = True
		Me.Label4.Location = New System.Drawing.Point(45, 45)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(37, 13)
		Me.Label4.TabIndex = 16
		Me.Label4.Text = "Alpha:"
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.Location = New System.Drawing.Point(51, 138)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(31, 13)
		Me.Label3.TabIndex = 15
		Me.Label3.Text = "Blue:"
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.Location = New System.Drawing.Point(45, 107)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(39, 13)
		Me.Label2.TabIndex = 14
		Me.Label2.Text = "Green:"
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Location = New System.Drawing.Point(51, 76)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(30, 13)
		Me.Label1.TabIndex = 13
		Me.Label1.Text = "Red:"
		'
		'EraserColor
		'
		Me.EraserColor.BackColor = System.Drawing.Color.White
		Me.EraserColor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.EraserColor.Location = New System.Drawing.Point(13, 11)
		Me.EraserColor.Name = "EraserColor"
		Me.EraserColor.Size = New System.Drawing.Size(24, 24)
		Me.EraserColor.TabIndex = 26
		Me.EraserColor.TabStop = False
		'
		'TabPage2
		'
		Me.TabPage2.BackColor = System.Drawing.Color.AliceBlue
		Me.TabPage2.Controls.Add(Me.Pink)
		Me.TabPage2.Controls.Add(Me.LavenderBlush)
		Me.TabPage2.Controls.Add(Me.Fuchsia)
		Me.TabPage2.Controls.Add(Me.Purple)
		Me.TabPage2.Controls.Add(Me.MediumPurple)
		Me.TabPage2.Controls.Add(Me.Blue)
		Me.TabPage2.Controls.Add(Me.Navy)
		Me.TabPage2.Controls.Add(Me.CornflowerBlue)
		Me.TabPage2.Controls.Add(Me.LightSkyBlue)
		Me.TabPage2.Controls.Add(Me.DeepSkyBlue)
		Me.TabPage2.Controls.Add(Me.LightBlue)
		Me.TabPage2.Controls.Add(Me.DarkTurquoise)
		Me.TabPage2.Controls.Add(Me.Aqua)
		Me.TabPage2.Controls.Add(Me.Aquamarine)
		Me.TabPage2.Controls.Add(Me.DarkGreen)
		Me.TabPage2.Controls.Add(Me.Lime)
		Me.TabPage2.Controls.Add(Me.ForestGreen)
		Me.TabPage2.Controls.Add(Me.GreenYellow)
		Me.TabPage2.Controls.Add(Me.DarkOliveGreen)
		Me.TabPage2.Controls.Add(Me.YellowGreen)
		Me.TabPage2.Controls.Add(Me.OliveDrab)
		Me.TabPage2.Controls.Add(Me.LightYellow)
		Me.TabPage2.Controls.Add(Me.Yellow)
		Me.TabPage2.Controls.Add(Me.Olive)
		Me.TabPage2.Controls.Add(Me.LightGoldenrodYellow)
		Me.TabPage2.Controls.Add(Me.PaleGoldenrod)
		Me.TabPage2.Controls.Add(Me.DarkKhaki)
		Me.TabPage2.Controls.Add(Me.Khaki)
		Me.TabPage2.Controls.Add(Me.Gold)
		Me.TabPage2.Controls.Add(Me.Goldenrod)
		Me.TabPage2.Controls.Add(Me.AntiqueWhite)
		Me.TabPage2.Controls.Add(Me.Tan)
		Me.TabPage2.Controls.Add(Me.DarkOrange)
		Me.TabPage2.Controls.Add(Me.Bisque)
		Me.TabPage2.Controls.Add(Me.Linen)
		Me.TabPage2.Controls.Add(Me.Peru)
		Me.TabPage2.Controls.Add(Me.BurlyWood)
		Me.TabPage2.Controls.Add(Me.PeachPuff)
		Me.TabPage2.Controls.Add(Me.SandyBrown)
		Me.TabPage2.Controls.Add(Me.SaddleBrown)
		Me.TabPage2.Controls.Add(Me.Chocolate)
		Me.TabPage2.Controls.Add(Me.SeaShell)
		Me.TabPage2.Controls.Add(Me.Sienna)
		Me.TabPage2.Controls.Add(Me.OrangeRed)
		Me.TabPage2.Controls.Add(Me.Coral)
		Me.TabPage2.Controls.Add(Me.DarkSalmon)
		Me.TabPage2.Controls.Add(Me.LightRed)
		Me.TabPage2.Controls.Add(Me.Tomato)
		Me.TabPage2.Controls.Add(Me.NavajoWhite)
		Me.TabPage2.Controls.Add(Me.Salmon)
		Me.TabPage2.Controls.Add(Me.MistyRose)
		Me.TabPage2.Controls.Add(Me.RosyBrown)
		Me.TabPage2.Controls.Add(Me.LightCoral)
		Me.TabPage2.Controls.Add(Me.Snow)
		Me.TabPage2.Controls.Add(Me.IndianRed)
		Me.TabPage2.Controls.Add(Me.Firebrick)
		Me.TabPage2.Controls.Add(Me.Brown)
		Me.TabPage2.Controls.Add(Me.Red)
		Me.TabPage2.Controls.Add(Me.DarkRed)
		Me.TabPage2.Controls.Add(Me.Maroon)
		Me.TabPage2.Controls.Add(Me.Black)
		Me.TabPage2.Controls.Add(Me.WhiteSmoke)
		Me.TabPage2.Controls.Add(Me.Gainsboro)
		Me.TabPage2.Controls.Add(Me.LightGray)
		Me.TabPage2.Controls.Add(Me.Silver)
		Me.TabPage2.Controls.Add(Me.DarkGray)
		Me.TabPage2.Controls.Add(Me.Gray)
		Me.TabPage2.Controls.Add(Me.DimGray)
		Me.TabPage2.Controls.Add(Me.White)
		Me.TabPage2.Controls.Add(Me.Transparent)
		Me.TabPage2.Location = New System.Drawing.Point(4, 22)
		Me.TabPage2.Name = "TabPage2"
		Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage2.Size = New System.Drawing.Size(272, 185)
		Me.TabPage2.TabIndex = 1
		Me.TabPage2.Text = "Swatches"
		Me.TabPage2.UseVisualStyleBackColor = True
		'
		'Pink
		'
		Me.Pink.BackColor = System.Drawing.Color.Pink
		Me.Pink.Location = New System.Drawing.Point(240, 159)
		Me.Pink.Name = "Pink"
		Me.Pink.Size = New System.Drawing.Size(20, 20)
		Me.Pink.TabIndex = 81
		Me.Pink.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Pink, "Pink")
		'
		'LavenderBlush
		'
		Me.LavenderBlush.BackColor = System.Drawing.Color.LavenderBlush
		Me.LavenderBlush.Location = New System.Drawing.Point(214, 159)
		Me.LavenderBlush.Name = "LavenderBlush"
		Me.LavenderBlush.Size = New System.Drawing.Size(20, 20)
		Me.LavenderBlush.TabIndex = 80
		Me.LavenderBlush.TabStop = False
		Me.ToolTip1.SetToolTip(Me.LavenderBlush, "LavenderBlush")
		'
		'Fuchsia
		'
		Me.Fuchsia.BackColor = System.Drawing.Color.Fuchsia
		Me.Fuchsia.Location = New System.Drawing.Point(188, 159)
		Me.Fuchsia.Name = "Fuchsia"
		Me.Fuchsia.Size = New System.Drawing.Size(20, 20)
		Me.Fuchsia.TabIndex = 79
		Me.Fuchsia.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Fuchsia, "Fuchsia")
		'
		'Purple
		'
		Me.Purple.BackColor = System.Drawing.Color.Purple
		Me.Purple.Location = New System.Drawing.Point(162, 159)
		Me.Purple.Name = "Purple"
		Me.Purple.Size = New System.Drawing.Size(20, 20)
		Me.Purple.TabIndex = 78
		Me.Purple.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Purple, "Purple")
		'
		'MediumPurple
		'
		Me.MediumPurple.BackColor = System.Drawing.Color.MediumPurple
		Me.MediumPurple.Location = New System.Drawing.Point(136, 159)
		Me.MediumPurple.Name = "MediumPurple"
		Me.MediumPurple.Size = New System.Drawing.Size(20, 20)
		Me.MediumPurple.TabIndex = 77
		Me.MediumPurple.TabStop = False
		Me.ToolTip1.SetToolTip(Me.MediumPurple, "MediumPurple")
		'
		'Blue
		'
		Me.Blue.BackColor = System.Drawing.Color.Blue
		Me.Blue.Location = New System.Drawing.Point(110, 159)
		Me.Blue.Name = "Blue"
		Me.Blue.Size = New System.Drawing.Size(20, 20)
		Me.Blue.TabIndex = 76
		Me.Blue.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Blue, "Blue")
		'
		'Navy
		'
		Me.Navy.BackColor = System.Drawing.Color.Navy
		Me.Navy.Location = New System.Drawing.Point(84, 159)
		Me.Navy.Name = "Navy"
		Me.Navy.Size = New System.Drawing.Size(20, 20)
		Me.Navy.TabIndex = 75
		Me.Navy.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Navy, "Navy")
		'
		'CornflowerBlue
		'
		Me.CornflowerBlue.BackColor = System.Drawing.Color.CornflowerBlue
		Me.CornflowerBlue.Location = New System.Drawing.Point(58, 159)
		Me.CornflowerBlue.Name = "CornflowerBlue"
		Me.CornflowerBlue.Size = New System.Drawing.Size(20, 20)
		Me.CornflowerBlue.TabIndex = 74
		Me.CornflowerBlue.TabStop = False
		Me.ToolTip1.SetToolTip(Me.CornflowerBlue, "CornflowerBlue")
		'
		'LightSkyBlue
		'
		Me.LightSkyBlue.BackColor = System.Drawing.Color.LightSkyBlue
		Me.LightSkyBlue.Location = New System.Drawing.Point(32, 159)
		Me.LightSkyBlue.Name = "LightSkyBlue"
		Me.LightSkyBlue.Size = New System.Drawing.Size(20, 20)
		Me.LightSkyBlue.TabIndex = 73
		Me.LightSkyBlue.TabStop = False
		Me.ToolTip1.SetToolTip(Me.LightSkyBlue, "LightSkyBlue")
		'
		'DeepSkyBlue
		'
		Me.DeepSkyBlue.BackColor = System.Drawing.Color.DeepSkyBlue
		Me.DeepSkyBlue.Location = New System.Drawing.Point(6, 159)
		Me.DeepSkyBlue.Name = "DeepSkyBlue"
		Me.DeepSkyBlue.Size = New System.Drawing.Size(20, 20)
		Me.DeepSkyBlue.TabIndex = 72
		Me.DeepSkyBlue.TabStop = False
		Me.ToolTip1.SetToolTip(Me.DeepSkyBlue, "DeepSkyBlue")
		'
		'LightBlue
		'
		Me.LightBlue.BackColor = System.Drawing.Color.LightBlue
		Me.LightBlue.Location = New System.Drawing.Point(240, 133)
		Me.LightBlue.Name = "LightBlue"
		Me.LightBlue.Size = New System.Drawing.Size(20, 20)
		Me.LightBlue.TabIndex = 69
		Me.LightBlue.TabStop = False
		Me.ToolTip1.SetToolTip(Me.LightBlue, "LightBlue")
		'
		'DarkTurquoise
		'
		Me.DarkTurquoise.BackColor = System.Drawing.Color.DarkTurquoise
		Me.DarkTurquoise.Location = New System.Drawing.Point(214, 133)
		Me.DarkTurquoise.Name = "DarkTurquoise"
		Me.DarkTurquoise.Size = New System.Drawing.Size(20, 20)
		Me.DarkTurquoise.TabIndex = 68
		Me.DarkTurquoise.TabStop = False
		Me.ToolTip1.SetToolTip(Me.DarkTurquoise, "DarkTurquoise")
		'
		'Aqua
		'
		Me.Aqua.BackColor = System.Drawing.Color.Aqua
		Me.Aqua.Location = New System.Drawing.Point(188, 133)
		Me.Aqua.Name = "Aqua"
		Me.Aqua.Size = New System.Drawing.Size(20, 20)
		Me.Aqua.TabIndex = 67
		Me.Aqua.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Aqua, "Aqua")
		'
		'Aquamarine
		'
		Me.Aquamarine.BackColor = System.Drawing.Color.Aquamarine
		Me.Aquamarine.Location = New System.Drawing.Point(162, 133)
		Me.Aquamarine.Name = "Aquamarine"
		Me.Aquamarine.Size = New System.Drawing.Size(20, 20)
		Me.Aquamarine.TabIndex = 66
		Me.Aquamarine.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Aquamarine, "Aquamarine")
		'
		'DarkGreen
		'
		Me.DarkGreen.BackColor = System.Drawing.Color.DarkGreen
		Me.DarkGreen.Location = New System.Drawing.Point(136, 133)
		Me.DarkGreen.Name = "DarkGreen"
		Me.DarkGreen.Size = New System.Drawing.Size(20, 20)
		Me.DarkGreen.TabIndex = 65
		Me.DarkGreen.TabStop = False
		Me.ToolTip1.SetToolTip(Me.DarkGreen, "DarkGreen")
		'
		'Lime
		'
		Me.Lime.BackColor = System.Drawing.Color.Lime
		Me.Lime.Location = New System.Drawing.Point(110, 133)
		Me.Lime.Name = "Lime"
		Me.Lime.Size = New System.Drawing.Size(20, 20)
		Me.Lime.TabIndex = 64
		Me.Lime.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Lime, "Lime")
		'
		'ForestGreen
		'
		Me.ForestGreen.BackColor = System.Drawing.Color.ForestGreen
		Me.ForestGreen.Location = New System.Drawing.Point(84, 133)
		Me.ForestGreen.Name = "ForestGreen"
		Me.ForestGreen.Size = New System.Drawing.Size(20, 20)
		Me.ForestGreen.TabIndex = 63
		Me.ForestGreen.TabStop = False
		Me.ToolTip1.SetToolTip(Me.ForestGreen, "ForestGreen")
		'
		'GreenYellow
		'
		Me.GreenYellow.BackColor = System.Drawing.Color.GreenYellow
		Me.GreenYellow.Location = New System.Drawing.Point(58, 133)
		Me.GreenYellow.Name = "GreenYellow"
		Me.GreenYellow.Size = New System.Drawing.Size(20, 20)
		Me.GreenYellow.TabIndex = 62
		Me.GreenYellow.TabStop = False
		Me.ToolTip1.SetToolTip(Me.GreenYellow, "GreenYellow")
		'
		'DarkOliveGreen
		'
		Me.DarkOliveGreen.BackColor = System.Drawing.Color.DarkOliveGreen
		Me.DarkOliveGreen.Location = New System.Drawing.Point(32, 133)
		Me.DarkOliveGreen.Name = "DarkOliveGreen"
		Me.DarkOliveGreen.Size = New System.Drawing.Size(20, 20)
		Me.DarkOliveGreen.TabIndex = 61
		Me.DarkOliveGreen.TabStop = False
		Me.ToolTip1.SetToolTip(Me.DarkOliveGreen, "DarkOliveGreen")
		'
		'YellowGreen
		'
		Me.YellowGreen.BackColor = System.Drawing.Color.YellowGreen
		Me.YellowGreen.Location = New System.Drawing.Point(6, 133)
		Me.YellowGreen.Name = "YellowGreen"
		Me.YellowGreen.Size = New System.Drawing.Size(20, 20)
		Me.YellowGreen.TabIndex = 60
		Me.YellowGreen.TabStop = False
		Me.ToolTip1.SetToolTip(Me.YellowGreen, "YellowGreen")
		'
		'OliveDrab
		'
		Me.OliveDrab.BackColor = System.Drawing.Color.OliveDrab
		Me.OliveDrab.Location = New System.Drawing.Point(240, 107)
		Me.OliveDrab.Name = "OliveDrab"
		Me.OliveDrab.Size = New System.Drawing.Size(20, 20)
		Me.OliveDrab.TabIndex = 57
		Me.OliveDrab.TabStop = False
		Me.ToolTip1.SetToolTip(Me.OliveDrab, "OliveDrab")
		'
		'LightYellow
		'
		Me.LightYellow.BackColor = System.Drawing.Color.LightYellow
		Me.LightYellow.Location = New System.Drawing.Point(214, 107)
		Me.LightYellow.Name = "LightYellow"
		Me.LightYellow.Size = New System.Drawing.Size(20, 20)
		Me.LightYellow.TabIndex = 56
		Me.LightYellow.TabStop = False
		Me.ToolTip1.SetToolTip(Me.LightYellow, "LightYellow")
		'
		'Yellow
		'
		Me.Yellow.BackColor = System.Drawing.Color.Yellow
		Me.Yellow.Location = New System.Drawing.Point(188, 107)
		Me.Yellow.Name = "Yellow"
		Me.Yellow.Size = New System.Drawing.Size(20, 20)
		Me.Yellow.TabIndex = 55
		Me.Yellow.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Yellow, "Yellow")
		'
		'Olive
		'
		Me.Olive.BackColor = System.Drawing.Color.Olive
		Me.Olive.Location = New System.Drawing.Point(162, 107)
		Me.Olive.Name = "Olive"
		Me.Olive.Size = New System.Drawing.Size(20, 20)
		Me.Olive.TabIndex = 54
		Me.Olive.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Olive, "Olive")
		'
		'LightGoldenrodYellow
		'
		Me.LightGoldenrodYellow.BackColor = System.Drawing.Color.LightGoldenrodYellow
		Me.LightGoldenrodYellow.Location = New System.Drawing.Point(136, 107)
		Me.LightGoldenrodYellow.Name = "LightGoldenrodYellow"
		Me.LightGoldenrodYellow.Size = New System.Drawing.Size(20, 20)
		Me.LightGoldenrodYellow.TabIndex = 53
		Me.LightGoldenrodYellow.TabStop = False
		Me.ToolTip1.SetToolTip(Me.LightGoldenrodYellow, "LightGoldenrodYellow")
		'
		'PaleGoldenrod
		'
		Me.PaleGoldenrod.BackColor = System.Drawing.Color.PaleGoldenrod
		Me.PaleGoldenrod.Location = New System.Drawing.Point(84, 107)
		Me.PaleGoldenrod.Name = "PaleGoldenrod"
		Me.PaleGoldenrod.Size = New System.Drawing.Size(20, 20)
		Me.PaleGoldenrod.TabIndex = 52
		Me.PaleGoldenrod.TabStop = False
		Me.ToolTip1.SetToolTip(Me.PaleGoldenrod, "PaleGoldenrod")
		'
		'DarkKhaki
		'
		Me.DarkKhaki.BackColor = System.Drawing.Color.DarkKhaki
		Me.DarkKhaki.Location = New System.Drawing.Point(110, 107)
		Me.DarkKhaki.Name = "DarkKhaki"
		Me.DarkKhaki.Size = New System.Drawing.Size(20, 20)
		Me.DarkKhaki.TabIndex = 51
		Me.DarkKhaki.TabStop = False
		Me.ToolTip1.SetToolTip(Me.DarkKhaki, "DarkKhaki")
		'
		'Khaki
		'
		Me.Khaki.BackColor = System.Drawing.Color.Khaki
		Me.Khaki.Location = New System.Drawing.Point(58, 107)
		Me.Khaki.Name = "Khaki"
		Me.Khaki.Size = New System.Drawing.Size(20, 20)
		Me.Khaki.TabIndex = 50
		Me.Khaki.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Khaki, "Khaki")
		'
		'Gold
		'
		Me.Gold.BackColor = System.Drawing.Color.Gold
		Me.Gold.Location = New System.Drawing.Point(32, 107)
		Me.Gold.Name = "Gold"
		Me.Gold.Size = New System.Drawing.Size(20, 20)
		Me.Gold.TabIndex = 49
		Me.Gold.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Gold, "Gold")
		'
		'Goldenrod
		'
		Me.Goldenrod.BackColor = System.Drawing.Color.Goldenrod
		Me.Goldenrod.Location = New System.Drawing.Point(6, 107)
		Me.Goldenrod.Name = "Goldenrod"
		Me.Goldenrod.Size = New System.Drawing.Size(20, 20)
		Me.Goldenrod.TabIndex = 48
		Me.Goldenrod.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Goldenrod, "Goldenrod")
		'
		'AntiqueWhite
		'
		Me.AntiqueWhite.BackColor = System.Drawing.Color.AntiqueWhite
		Me.AntiqueWhite.Location = New System.Drawing.Point(240, 81)
		Me.AntiqueWhite.Name = "AntiqueWhite"
		Me.AntiqueWhite.Size = New System.Drawing.Size(20, 20)
		Me.AntiqueWhite.TabIndex = 45
		Me.AntiqueWhite.TabStop = False
		Me.ToolTip1.SetToolTip(Me.AntiqueWhite, "AntiqueWhite")
		'
		'Tan
		'
		Me.Tan.BackColor = System.Drawing.Color.Tan
		Me.Tan.Location = New System.Drawing.Point(188, 81)
		Me.Tan.Name = "Tan"
		Me.Tan.Size = New System.Drawing.Size(20, 20)
		Me.Tan.TabIndex = 44
		Me.Tan.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Tan, "Tan")
		'
		'DarkOrange
		'
		Me.DarkOrange.BackColor = System.Drawing.Color.DarkOrange
		Me.DarkOrange.Location = New System.Drawing.Point(162, 81)
		Me.DarkOrange.Name = "DarkOrange"
		Me.DarkOrange.Size = New System.Drawing.Size(20, 20)
		Me.DarkOrange.TabIndex = 43
		Me.DarkOrange.TabStop = False
		Me.ToolTip1.SetToolTip(Me.DarkOrange, "DarkOrange")
		'
		'Bisque
		'
		Me.Bisque.BackColor = System.Drawing.Color.Bisque
		Me.Bisque.Location = New System.Drawing.Point(136, 81)
		Me.Bisque.Name = "Bisque"
		Me.Bisque.Size = New System.Drawing.Size(20, 20)
		Me.Bisque.TabIndex = 42
		Me.Bisque.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Bisque, "Bisque")
		'
		'Linen
		'
		Me.Linen.BackColor = System.Drawing.Color.Linen
		Me.Linen.Location = New System.Drawing.Point(110, 81)
		Me.Linen.Name = "Linen"
		Me.Linen.Size = New System.Drawing.Size(20, 20)
		Me.Linen.TabIndex = 41
		Me.Linen.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Linen, "Linen")
		'
		'Peru
		'
		Me.Peru.BackColor = System.Drawing.Color.Peru
		Me.Peru.Location = New System.Drawing.Point(84, 81)
		Me.Peru.Name = "Peru"
		Me.Peru.Size = New System.Drawing.Size(20, 20)
		Me.Peru.TabIndex = 40
		Me.Peru.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Peru, "Peru")
		'
		'BurlyWood
		'
		Me.BurlyWood.BackColor = System.Drawing.Color.BurlyWood
		Me.BurlyWood.Location = New System.Drawing.Point(214, 81)
		Me.BurlyWood.Name = "BurlyWood"
		Me.BurlyWood.Size = New System.Drawing.Size(20, 20)
		Me.BurlyWood.TabIndex = 39
		Me.BurlyWood.TabStop = False
		Me.ToolTip1.SetToolTip(Me.BurlyWood, "BurlyWood")
		'
		'PeachPuff
		'
		Me.PeachPuff.BackColor = System.Drawing.Color.PeachPuff
		Me.PeachPuff.Location = New System.Drawing.Point(58, 81)
		Me.PeachPuff.Name = "PeachPuff"
		Me.PeachPuff.Size = New System.Drawing.Size(20, 20)
		Me.PeachPuff.TabIndex = 38
		Me.PeachPuff.TabStop = False
		Me.ToolTip1.SetToolTip(Me.PeachPuff, "PeachPuff")
		'
		'SandyBrown
		'
		Me.SandyBrown.BackColor = System.Drawing.Color.SandyBrown
		Me.SandyBrown.Location = New System.Drawing.Point(32, 81)
		Me.SandyBrown.Name = "SandyBrown"
		Me.SandyBrown.Size = New System.Drawing.Size(20, 20)
		Me.SandyBrown.TabIndex = 37
		Me.SandyBrown.TabStop = False
		Me.ToolTip1.SetToolTip(Me.SandyBrown, "SandyBrown")
		'
		'SaddleBrown
		'
		Me.SaddleBrown.BackColor = System.Drawing.Color.SaddleBrown
		Me.SaddleBrown.Location = New System.Drawing.Point(6, 81)
		Me.SaddleBrown.Name = "SaddleBrown"
		Me.SaddleBrown.Size = New System.Drawing.Size(20, 20)
		Me.SaddleBrown.TabIndex = 36
		Me.SaddleBrown.TabStop = False
		Me.ToolTip1.SetToolTip(Me.SaddleBrown, "SaddleBrown")
		'
		'Chocolate
		'
		Me.Chocolate.BackColor = System.Drawing.Color.Chocolate
		Me.Chocolate.Location = New System.Drawing.Point(240, 55)
		Me.Chocolate.Name = "Chocolate"
		Me.Chocolate.Size = New System.Drawing.Size(20, 20)
		Me.Chocolate.TabIndex = 33
		Me.Chocolate.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Chocolate, "Chocolate")
		'
		'SeaShell
		'
		Me.SeaShell.BackColor = System.Drawing.Color.SeaShell
		Me.SeaShell.Location = New System.Drawing.Point(214, 55)
		Me.SeaShell.Name = "SeaShell"
		Me.SeaShell.Size = New System.Drawing.Size(20, 20)
		Me.SeaShell.TabIndex = 32
		Me.SeaShell.TabStop = False
		Me.ToolTip1.SetToolTip(Me.SeaShell, "SeaShell")
		'
		'Sienna
		'
		Me.Sienna.BackColor = System.Drawing.Color.Sienna
		Me.Sienna.Location = New System.Drawing.Point(188, 55)
		Me.Sienna.Name = "Sienna"
		Me.Sienna.Size = New System.Drawing.Size(20, 20)
		Me.Sienna.TabIndex = 31
		Me.Sienna.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Sienna, "Sienna")
		'
		'OrangeRed
		'
		Me.OrangeRed.BackColor = System.Drawing.Color.OrangeRed
		Me.OrangeRed.Location = New System.Drawing.Point(162, 55)
		Me.OrangeRed.Name = "OrangeRed"
		Me.OrangeRed.Size = New System.Drawing.Size(20, 20)
		Me.OrangeRed.TabIndex = 30
		Me.OrangeRed.TabStop = False
		Me.ToolTip1.SetToolTip(Me.OrangeRed, "OrangeRed")
		'
		'Coral
		'
		Me.Coral.BackColor = System.Drawing.Color.Coral
		Me.Coral.Location = New System.Drawing.Point(136, 55)
		Me.Coral.Name = "Coral"
		Me.Coral.Size = New System.Drawing.Size(20, 20)
		Me.Coral.TabIndex = 29
		Me.Coral.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Coral, "Coral")
		'
		'DarkSalmon
		'
		Me.DarkSalmon.BackColor = System.Drawing.Color.DarkSalmon
		Me.DarkSalmon.Location = New System.Drawing.Point(110, 55)
		Me.DarkSalmon.Name = "DarkSalmon"
		Me.DarkSalmon.Size = New System.Drawing.Size(20, 20)
		Me.DarkSalmon.TabIndex = 28
		Me.DarkSalmon.TabStop = False
		Me.ToolTip1.SetToolTip(Me.DarkSalmon, "DarkSalmon")
		'
		'LightRed
		'
		Me.LightRed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.LightRed.Location = New System.Drawing.Point(84, 55)
		Me.LightRed.Name = "LightRed"
		Me.LightRed.Size = New System.Drawing.Size(20, 20)
		Me.LightRed.TabIndex = 27
		Me.LightRed.TabStop = False
		Me.ToolTip1.SetToolTip(Me.LightRed, "LightRed")
		'
		'Tomato
		'
		Me.Tomato.BackColor = System.Drawing.Color.Tomato
		Me.Tomato.Location = New System.Drawing.Point(58, 55)
		Me.Tomato.Name = "Tomato"
		Me.Tomato.Size = New System.Drawing.Size(20, 20)
		Me.Tomato.TabIndex = 26
		Me.Tomato.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Tomato, "Tomato")
		'
		'NavajoWhite
		'
		Me.NavajoWhite.BackColor = System.Drawing.Color.NavajoWhite
		Me.NavajoWhite.Location = New System.Drawing.Point(32, 55)
		Me.NavajoWhite.Name = "NavajoWhite"
		Me.NavajoWhite.Size = New System.Drawing.Size(20, 20)
		Me.NavajoWhite.TabIndex = 25
		Me.NavajoWhite.TabStop = False
		Me.ToolTip1.SetToolTip(Me.NavajoWhite, "NavajoWhite")
		'
		'Salmon
		'
		Me.Salmon.BackColor = System.Drawing.Color.Salmon
		Me.Salmon.Location = New System.Drawing.Point(6, 55)
		Me.Salmon.Name = "Salmon"
		Me.Salmon.Size = New System.Drawing.Size(20, 20)
		Me.Salmon.TabIndex = 24
		Me.Salmon.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Salmon, "Salmon")
		'
		'MistyRose
		'
		Me.MistyRose.BackColor = System.Drawing.Color.MistyRose
		Me.MistyRose.Location = New System.Drawing.Point(240, 29)
		Me.MistyRose.Name = "MistyRose"
		Me.MistyRose.Size = New System.Drawing.Size(20, 20)
		Me.MistyRose.TabIndex = 21
		Me.MistyRose.TabStop = False
		Me.ToolTip1.SetToolTip(Me.MistyRose, "MistyRose")
		'
		'RosyBrown
		'
		Me.RosyBrown.BackColor = System.Drawing.Color.RosyBrown
		Me.RosyBrown.Location = New System.Drawing.Point(214, 29)
		Me.RosyBrown.Name = "RosyBrown"
		Me.RosyBrown.Size = New System.Drawing.Size(20, 20)
		Me.RosyBrown.TabIndex = 20
		Me.RosyBrown.TabStop = False
		Me.ToolTip1.SetToolTip(Me.RosyBrown, "RosyBrown")
		'
		'LightCoral
		'
		Me.LightCoral.BackColor = System.Drawing.Color.LightCoral
		Me.LightCoral.Location = New System.Drawing.Point(188, 29)
		Me.LightCoral.Name = "LightCoral"
		Me.LightCoral.Size = New System.Drawing.Size(20, 20)
		Me.LightCoral.TabIndex = 19
		Me.LightCoral.TabStop = False
		Me.ToolTip1.SetToolTip(Me.LightCoral, "LightCoral")
		'
		'Snow
		'
		Me.Snow.BackColor = System.Drawing.Color.Snow
		Me.Snow.Location = New System.Drawing.Point(162, 29)
		Me.Snow.Name = "Snow"
		Me.Snow.Size = New System.Drawing.Size(20, 20)
		Me.Snow.TabIndex = 18
		Me.Snow.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Snow, "Snow")
		'
		'IndianRed
		'
		Me.IndianRed.BackColor = System.Drawing.Color.IndianRed
		Me.IndianRed.Location = New System.Drawing.Point(136, 29)
		Me.IndianRed.Name = "IndianRed"
		Me.IndianRed.Size = New System.Drawing.Size(20, 20)
		Me.IndianRed.TabIndex = 17
		Me.IndianRed.TabStop = False
		Me.ToolTip1.SetToolTip(Me.IndianRed, "IndianRed")
		'
		'Firebrick
		'
		Me.Firebrick.BackColor = System.Drawing.Color.Firebrick
		Me.Firebrick.Location = New System.Drawing.Point(110, 29)
		Me.Firebrick.Name = "Firebrick"
		Me.Firebrick.Size = New System.Drawing.Size(20, 20)
		Me.Firebrick.TabIndex = 16
		Me.Firebrick.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Firebrick, "Firebrick")
		'
		'Brown
		'
		Me.Brown.BackColor = System.Drawing.Color.Brown
		Me.Brown.Location = New System.Drawing.Point(84, 29)
		Me.Brown.Name = "Brown"
		Me.Brown.Size = New System.Drawing.Size(20, 20)
		Me.Brown.TabIndex = 15
		Me.Brown.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Brown, "Brown")
		'
		'Red
		'
		Me.Red.BackColor = System.Drawing.Color.Red
		Me.Red.Location = New System.Drawing.Point(58, 29)
		Me.Red.Name = "Red"
		Me.Red.Size = New System.Drawing.Size(20, 20)
		Me.Red.TabIndex = 14
		Me.Red.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Red, "Red")
		'
		'DarkRed
		'
		Me.DarkRed.BackColor = System.Drawing.Color.DarkRed
		Me.DarkRed.Location = New System.Drawing.Point(32, 29)
		Me.DarkRed.Name = "DarkRed"
		Me.DarkRed.Size = New System.Drawing.Size(20, 20)
		Me.DarkRed.TabIndex = 13
		Me.DarkRed.TabStop = False
		Me.ToolTip1.SetToolTip(Me.DarkRed, "DarkRed")
		'
		'Maroon
		'
		Me.Maroon.BackColor = System.Drawing.Color.Maroon
		Me.Maroon.Location = New System.Drawing.Point(6, 29)
		Me.Maroon.Name = "Maroon"
		Me.Maroon.Size = New System.Drawing.Size(20, 20)
		Me.Maroon.TabIndex = 12
		Me.Maroon.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Maroon, "Maroon")
		'
		'Black
		'
		Me.Black.BackColor = System.Drawing.Color.Black
		Me.Black.Location = New System.Drawing.Point(240, 3)
		Me.Black.Name = "Black"
		Me.Black.Size = New System.Drawing.Size(20, 20)
		Me.Black.TabIndex = 9
		Me.Black.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Black, "Black")
		'
		'WhiteSmoke
		'
		Me.WhiteSmoke.BackColor = System.Drawing.Color.WhiteSmoke
		Me.WhiteSmoke.Location = New System.Drawing.Point(214, 3)
		Me.WhiteSmoke.Name = "WhiteSmoke"
		Me.WhiteSmoke.Size = New System.Drawing.Size(20, 20)
		Me.WhiteSmoke.TabIndex = 8
		Me.WhiteSmoke.TabStop = False
		Me.ToolTip1.SetToolTip(Me.WhiteSmoke, "WhiteSmoke")
		'
		'Gainsboro
		'
		Me.Gainsboro.BackColor = System.Drawing.Color.Gainsboro
		Me.Gainsboro.Location = New System.Drawing.Point(188, 3)
		Me.Gainsboro.Name = "Gainsboro"
		Me.Gainsboro.Size = New System.Drawing.Size(20, 20)
		Me.Gainsboro.TabIndex = 7
		Me.Gainsboro.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Gainsboro, "Gainsboro")
		'
		'LightGray
		'
		Me.LightGray.BackColor = System.Drawing.Color.LightGray
		Me.LightGray.Location = New System.Drawing.Point(162, 3)
		Me.LightGray.Name = "LightGray"
		Me.LightGray.Size = New System.Drawing.Size(20, 20)
		Me.LightGray.TabIndex = 6
		Me.LightGray.TabStop = False
		Me.ToolTip1.SetToolTip(Me.LightGray, "LightGray")
		'
		'Silver
		'
		Me.Silver.BackColor = System.Drawing.Color.Silver
		Me.Silver.Location = New System.Drawing.Point(136, 3)
		Me.Silver.Name = "Silver"
		Me.Silver.Size = New System.Drawing.Size(20, 20)
		Me.Silver.TabIndex = 5
		Me.Silver.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Silver, "Silver")
		'
		'DarkGray
		'
		Me.DarkGray.BackColor = System.Drawing.Color.DarkGray
		Me.DarkGray.Location = New System.Drawing.Point(110, 3)
		Me.DarkGray.Name = "DarkGray"
		Me.DarkGray.Size = New System.Drawing.Size(20, 20)
		Me.DarkGray.TabIndex = 4
		Me.DarkGray.TabStop = False
		Me.ToolTip1.SetToolTip(Me.DarkGray, "DarkGray")
		'
		'Gray
		'
		Me.Gray.BackColor = System.Drawing.Color.Gray
		Me.Gray.Location = New System.Drawing.Point(84, 3)
		Me.Gray.Name = "Gray"
		Me.Gray.Size = New System.Drawing.Size(20, 20)
		Me.Gray.TabIndex = 3
		Me.Gray.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Gray, "Gray")
		'
		'DimGray
		'
		Me.DimGray.BackColor = System.Drawing.Color.DimGray
		Me.DimGray.Location = New System.Drawing.Point(58, 3)
		Me.DimGray.Name = "DimGray"
		Me.DimGray.Size = New System.Drawing.Size(20, 20)
		Me.DimGray.TabIndex = 2
		Me.DimGray.TabStop = False
		Me.ToolTip1.SetToolTip(Me.DimGray, "DimGray")
		'
		'White
		'
		Me.White.BackColor = System.Drawing.Color.White
		Me.White.Location = New System.Drawing.Point(32, 3)
		Me.White.Name = "White"
		Me.White.Size = New System.Drawing.Size(20, 20)
		Me.White.TabIndex = 1
		Me.White.TabStop = False
		Me.ToolTip1.SetToolTip(Me.White, "White")
		'
		'Transparent
		'
		Me.Transparent.BackColor = System.Drawing.Color.Transparent
		Me.Transparent.Location = New System.Drawing.Point(6, 3)
		Me.Transparent.Name = "Transparent"
		Me.Transparent.Size = New System.Drawing.Size(20, 20)
		Me.Transparent.TabIndex = 0
		Me.Transparent.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Transparent, "Transparent")
		'
		'FrmColor
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.AliceBlue
		Me.ClientSize = New System.Drawing.Size(301, 231)
		Me.Controls.Add(Me.ColorTab)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Location = New System.Drawing.Point(800, 0)
		Me.MaximizeBox = False
		Me.Name = "FrmColor"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Color"
		Me.ColorTab.ResumeLayout(False)
		Me.TabPage1.ResumeLayout(False)
		Me.TabPage1.PerformLayout()
		CType(Me.ColorBox, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ContextMenuColorBox.ResumeLayout(False)
		CType(Me.BlueBar, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GreenBar, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RedBar, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AlphaBar, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.EraserColor, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TabPage2.ResumeLayout(False)
		CType(Me.Pink, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LavenderBlush, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Fuchsia, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Purple, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.MediumPurple, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Blue, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Navy, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CornflowerBlue, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LightSkyBlue, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DeepSkyBlue, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LightBlue, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DarkTurquoise, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Aqua, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Aquamarine, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DarkGreen, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Lime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ForestGreen, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GreenYellow, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DarkOliveGreen, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.YellowGreen, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.OliveDrab, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LightYellow, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Yellow, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Olive, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LightGoldenrodYellow, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PaleGoldenrod, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DarkKhaki, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Khaki, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Gold, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Goldenrod, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AntiqueWhite, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Tan, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DarkOrange, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Bisque, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Linen, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Peru, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.BurlyWood, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PeachPuff, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.SandyBrown, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.SaddleBrown, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Chocolate, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.SeaShell, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Sienna, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.OrangeRed, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Coral, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DarkSalmon, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LightRed, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Tomato, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.NavajoWhite, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Salmon, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.MistyRose, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RosyBrown, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LightCoral, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Snow, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.IndianRed, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Firebrick, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Brown, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Red, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DarkRed, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Maroon, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Black, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.WhiteSmoke, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Gainsboro, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LightGray, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Silver, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DarkGray, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Gray, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DimGray, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.White, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Transparent, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
	Friend WithEvents ColorTab As System.Windows.Forms.TabControl
	Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
	Friend WithEvents TxtBlue As System.Windows.Forms.TextBox
	Friend WithEvents TxtGreen As System.Windows.Forms.TextBox
	Friend WithEvents TxtRed As System.Windows.Forms.TextBox
	Friend WithEvents TxtAlpha As System.Windows.Forms.TextBox
	Friend WithEvents ColorBox As System.Windows.Forms.PictureBox
	Friend WithEvents BlueBar As System.Windows.Forms.TrackBar
	Friend WithEvents GreenBar As System.Windows.Forms.TrackBar
	Friend WithEvents RedBar As System.Windows.Forms.TrackBar
	Friend WithEvents AlphaBar As System.Windows.Forms.TrackBar
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
	Friend WithEvents Black As System.Windows.Forms.PictureBox
	Friend WithEvents WhiteSmoke As System.Windows.Forms.PictureBox
	Friend WithEvents Gainsboro As System.Windows.Forms.PictureBox
	Friend WithEvents LightGray As System.Windows.Forms.PictureBox
	Friend WithEvents Silver As System.Windows.Forms.PictureBox
	Friend WithEvents DarkGray As System.Windows.Forms.PictureBox
	Friend WithEvents Gray As System.Windows.Forms.PictureBox
	Friend WithEvents DimGray As System.Windows.Forms.PictureBox
	Friend WithEvents White As System.Windows.Forms.PictureBox
	Friend WithEvents Transparent As System.Windows.Forms.PictureBox
	Friend WithEvents Pink As System.Windows.Forms.PictureBox
	Friend WithEvents LavenderBlush As System.Windows.Forms.PictureBox
	Friend WithEvents Fuchsia As System.Windows.Forms.PictureBox
	Friend WithEvents Purple As System.Windows.Forms.PictureBox
	Friend WithEvents MediumPurple As System.Windows.Forms.PictureBox
	Friend WithEvents Blue As System.Windows.Forms.PictureBox
	Friend WithEvents Navy As System.Windows.Forms.PictureBox
	Friend WithEvents CornflowerBlue As System.Windows.Forms.PictureBox
	Friend WithEvents LightSkyBlue As System.Windows.Forms.PictureBox
	Friend WithEvents DeepSkyBlue As System.Windows.Forms.PictureBox
	Friend WithEvents LightBlue As System.Windows.Forms.PictureBox
	Friend WithEvents DarkTurquoise As System.Windows.Forms.PictureBox
	Friend WithEvents Aqua As System.Windows.Forms.PictureBox
	Friend WithEvents Aquamarine As System.Windows.Forms.PictureBox
	Friend WithEvents DarkGreen As System.Windows.Forms.PictureBox
	Friend WithEvents Lime As System.Windows.Forms.PictureBox
	Friend WithEvents ForestGreen As System.Windows.Forms.PictureBox
	Friend WithEvents GreenYellow As System.Windows.Forms.PictureBox
	Friend WithEvents DarkOliveGreen As System.Windows.Forms.PictureBox
	Friend WithEvents YellowGreen As System.Windows.Forms.PictureBox
	Friend WithEvents OliveDrab As System.Windows.Forms.PictureBox
	Friend WithEvents LightYellow As System.Windows.Forms.PictureBox
	Friend WithEvents Yellow As System.Windows.Forms.PictureBox
	Friend WithEvents Olive As System.Windows.Forms.PictureBox
	Friend WithEvents LightGoldenrodYellow As System.Windows.Forms.PictureBox
	Friend WithEvents PaleGoldenrod As System.Windows.Forms.PictureBox
	Friend WithEvents DarkKhaki As System.Windows.Forms.PictureBox
	Friend WithEvents Khaki As System.Windows.Forms.PictureBox
	Friend WithEvents Gold As System.Windows.Forms.PictureBox
	Friend WithEvents Goldenrod As System.Windows.Forms.PictureBox
	Friend WithEvents AntiqueWhite As System.Windows.Forms.PictureBox
	Friend WithEvents Tan As System.Windows.Forms.PictureBox
	Friend WithEvents DarkOrange As System.Windows.Forms.PictureBox
	Friend WithEvents Bisque As System.Windows.Forms.PictureBox
	Friend WithEvents Linen As System.Windows.Forms.PictureBox
	Friend WithEvents Peru As System.Windows.Forms.PictureBox
	Friend WithEvents BurlyWood As System.Windows.Forms.PictureBox
	Friend WithEvents PeachPuff As System.Windows.Forms.PictureBox
	Friend WithEvents SandyBrown As System.Windows.Forms.PictureBox
	Friend WithEvents SaddleBrown As System.Windows.Forms.PictureBox
	Friend WithEvents Chocolate As System.Windows.Forms.PictureBox
	Friend WithEvents SeaShell As System.Windows.Forms.PictureBox
	Friend WithEvents Sienna As System.Windows.Forms.PictureBox
	Friend WithEvents OrangeRed As System.Windows.Forms.PictureBox
	Friend WithEvents Coral As System.Windows.Forms.PictureBox
	Friend WithEvents DarkSalmon As System.Windows.Forms.PictureBox
	Friend WithEvents LightRed As System.Windows.Forms.PictureBox
	Friend WithEvents Tomato As System.Windows.Forms.PictureBox
	Friend WithEvents NavajoWhite As System.Windows.Forms.PictureBox
	Friend WithEvents Salmon As System.Windows.Forms.PictureBox
	Friend WithEvents MistyRose As System.Windows.Forms.PictureBox
	Friend WithEvents RosyBrown As System.Windows.Forms.PictureBox
	Friend WithEvents LightCoral As System.Windows.Forms.PictureBox
	Friend WithEvents Snow As System.Windows.Forms.PictureBox
	Friend WithEvents IndianRed As System.Windows.Forms.PictureBox
	Friend WithEvents Firebrick As System.Windows.Forms.PictureBox
	Friend WithEvents Brown As System.Windows.Forms.PictureBox
	Friend WithEvents Red As System.Windows.Forms.PictureBox
	Friend WithEvents DarkRed As System.Windows.Forms.PictureBox
	Friend WithEvents Maroon As System.Windows.Forms.PictureBox
	Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents EraserColor As System.Windows.Forms.PictureBox
	Friend WithEvents TxtHex As System.Windows.Forms.TextBox
	Friend WithEvents ContextMenuColorBox As System.Windows.Forms.ContextMenuStrip
	Friend WithEvents CopyColorMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
