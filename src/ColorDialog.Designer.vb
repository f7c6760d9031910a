<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ColorDialog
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ColorDialog))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Coral = New System.Windows.Forms.PictureBox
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
        Me.DarkSalmon = New System.Windows.Forms.PictureBox
        Me.AliceBlue = New System.Windows.Forms.PictureBox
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
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.butMore = New System.Windows.Forms.Button
        Me.ColorDialog2 = New System.Windows.Forms.ColorDialog
        CType(Me.Coral, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.DarkSalmon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AliceBlue, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SuspendLayout()
        '
        'Coral
        '
        Me.Coral.BackColor = System.Drawing.Color.Coral
        Me.Coral.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Coral.Location = New System.Drawing.Point(79, 40)
        Me.Coral.Name = "Coral"
        Me.Coral.Size = New System.Drawing.Size(20, 20)
        Me.Coral.TabIndex = 29
        Me.Coral.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Coral, "Coral")
        '
        'Pink
        '
        Me.Pink.BackColor = System.Drawing.Color.Pink
        Me.Pink.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pink.Location = New System.Drawing.Point(174, 116)
        Me.Pink.Name = "Pink"
        Me.Pink.Size = New System.Drawing.Size(20, 20)
        Me.Pink.TabIndex = 81
        Me.Pink.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Pink, "Pink")
        '
        'LavenderBlush
        '
        Me.LavenderBlush.BackColor = System.Drawing.Color.LavenderBlush
        Me.LavenderBlush.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LavenderBlush.Location = New System.Drawing.Point(155, 116)
        Me.LavenderBlush.Name = "LavenderBlush"
        Me.LavenderBlush.Size = New System.Drawing.Size(20, 20)
        Me.LavenderBlush.TabIndex = 80
        Me.LavenderBlush.TabStop = False
        Me.ToolTip1.SetToolTip(Me.LavenderBlush, "LavenderBlush")
        '
        'Fuchsia
        '
        Me.Fuchsia.BackColor = System.Drawing.Color.Fuchsia
        Me.Fuchsia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fuchsia.Location = New System.Drawing.Point(136, 116)
        Me.Fuchsia.Name = "Fuchsia"
        Me.Fuchsia.Size = New System.Drawing.Size(20, 20)
        Me.Fuchsia.TabIndex = 79
        Me.Fuchsia.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Fuchsia, "Fuchsia")
        '
        'Purple
        '
        Me.Purple.BackColor = System.Drawing.Color.Purple
        Me.Purple.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Purple.Location = New System.Drawing.Point(117, 116)
        Me.Purple.Name = "Purple"
        Me.Purple.Size = New System.Drawing.Size(20, 20)
        Me.Purple.TabIndex = 78
        Me.Purple.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Purple, "Purple")
        '
        'MediumPurple
        '
        Me.MediumPurple.BackColor = System.Drawing.Color.MediumPurple
        Me.MediumPurple.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MediumPurple.Location = New System.Drawing.Point(98, 116)
        Me.MediumPurple.Name = "MediumPurple"
        Me.MediumPurple.Size = New System.Drawing.Size(20, 20)
        Me.MediumPurple.TabIndex = 77
        Me.MediumPurple.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MediumPurple, "MediumPurple")
        '
        'Blue
        '
        Me.Blue.BackColor = System.Drawing.Color.Blue
        Me.Blue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Blue.Location = New System.Drawing.Point(79, 116)
        Me.Blue.Name = "Blue"
        Me.Blue.Size = New System.Drawing.Size(20, 20)
        Me.Blue.TabIndex = 76
        Me.Blue.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Blue, "Blue")
        '
        'Navy
        '
        Me.Navy.BackColor = System.Drawing.Color.Navy
        Me.Navy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Navy.Location = New System.Drawing.Point(60, 116)
        Me.Navy.Name = "Navy"
        Me.Navy.Size = New System.Drawing.Size(20, 20)
        Me.Navy.TabIndex = 75
        Me.Navy.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Navy, "Navy")
        '
        'CornflowerBlue
        '
        Me.CornflowerBlue.BackColor = System.Drawing.Color.CornflowerBlue
        Me.CornflowerBlue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CornflowerBlue.Location = New System.Drawing.Point(41, 116)
        Me.CornflowerBlue.Name = "CornflowerBlue"
        Me.CornflowerBlue.Size = New System.Drawing.Size(20, 20)
        Me.CornflowerBlue.TabIndex = 74
        Me.CornflowerBlue.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CornflowerBlue, "CornflowerBlue")
        '
        'LightSkyBlue
        '
        Me.LightSkyBlue.BackColor = System.Drawing.Color.LightSkyBlue
        Me.LightSkyBlue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LightSkyBlue.Location = New System.Drawing.Point(22, 116)
        Me.LightSkyBlue.Name = "LightSkyBlue"
        Me.LightSkyBlue.Size = New System.Drawing.Size(20, 20)
        Me.LightSkyBlue.TabIndex = 73
        Me.LightSkyBlue.TabStop = False
        Me.ToolTip1.SetToolTip(Me.LightSkyBlue, "LightSkyBlue")
        '
        'DeepSkyBlue
        '
        Me.DeepSkyBlue.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.DeepSkyBlue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeepSkyBlue.Location = New System.Drawing.Point(3, 116)
        Me.DeepSkyBlue.Name = "DeepSkyBlue"
        Me.DeepSkyBlue.Size = New System.Drawing.Size(20, 20)
        Me.DeepSkyBlue.TabIndex = 72
        Me.DeepSkyBlue.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DeepSkyBlue, "DeepSkyBlue")
        '
        'LightBlue
        '
        Me.LightBlue.BackColor = System.Drawing.Color.LightBlue
        Me.LightBlue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LightBlue.Location = New System.Drawing.Point(155, 97)
        Me.LightBlue.Name = "LightBlue"
        Me.LightBlue.Size = New System.Drawing.Size(20, 20)
        Me.LightBlue.TabIndex = 69
        Me.LightBlue.TabStop = False
        Me.ToolTip1.SetToolTip(Me.LightBlue, "LightBlue")
        '
        'DarkTurquoise
        '
        Me.DarkTurquoise.BackColor = System.Drawing.Color.DarkTurquoise
        Me.DarkTurquoise.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DarkTurquoise.Location = New System.Drawing.Point(136, 97)
        Me.DarkTurquoise.Name = "DarkTurquoise"
        Me.DarkTurquoise.Size = New System.Drawing.Size(20, 20)
        Me.DarkTurquoise.TabIndex = 68
        Me.DarkTurquoise.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DarkTurquoise, "DarkTurquoise")
        '
        'Aqua
        '
        Me.Aqua.BackColor = System.Drawing.Color.Aqua
        Me.Aqua.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aqua.Location = New System.Drawing.Point(117, 97)
        Me.Aqua.Name = "Aqua"
        Me.Aqua.Size = New System.Drawing.Size(20, 20)
        Me.Aqua.TabIndex = 67
        Me.Aqua.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Aqua, "Aqua")
        '
        'Aquamarine
        '
        Me.Aquamarine.BackColor = System.Drawing.Color.Aquamarine
        Me.Aquamarine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aquamarine.Location = New System.Drawing.Point(98, 97)
        Me.Aquamarine.Name = "Aquamarine"
        Me.Aquamarine.Size = New System.Drawing.Size(20, 20)
        Me.Aquamarine.TabIndex = 66
        Me.Aquamarine.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Aquamarine, "Aquamarine")
        '
        'DarkGreen
        '
        Me.DarkGreen.BackColor = System.Drawing.Color.DarkGreen
        Me.DarkGreen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DarkGreen.Location = New System.Drawing.Point(79, 97)
        Me.DarkGreen.Name = "DarkGreen"
        Me.DarkGreen.Size = New System.Drawing.Size(20, 20)
        Me.DarkGreen.TabIndex = 65
        Me.DarkGreen.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DarkGreen, "DarkGreen")
        '
        'Lime
        '
        Me.Lime.BackColor = System.Drawing.Color.Lime
        Me.Lime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lime.Location = New System.Drawing.Point(60, 97)
        Me.Lime.Name = "Lime"
        Me.Lime.Size = New System.Drawing.Size(20, 20)
        Me.Lime.TabIndex = 64
        Me.Lime.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Lime, "Lime")
        '
        'ForestGreen
        '
        Me.ForestGreen.BackColor = System.Drawing.Color.ForestGreen
        Me.ForestGreen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ForestGreen.Location = New System.Drawing.Point(41, 97)
        Me.ForestGreen.Name = "ForestGreen"
        Me.ForestGreen.Size = New System.Drawing.Size(20, 20)
        Me.ForestGreen.TabIndex = 63
        Me.ForestGreen.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ForestGreen, "ForestGreen")
        '
        'GreenYellow
        '
        Me.GreenYellow.BackColor = System.Drawing.Color.GreenYellow
        Me.GreenYellow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GreenYellow.Location = New System.Drawing.Point(22, 97)
        Me.GreenYellow.Name = "GreenYellow"
        Me.GreenYellow.Size = New System.Drawing.Size(20, 20)
        Me.GreenYellow.TabIndex = 62
        Me.GreenYellow.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GreenYellow, "GreenYellow")
        '
        'DarkOliveGreen
        '
        Me.DarkOliveGreen.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.DarkOliveGreen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DarkOliveGreen.Location = New System.Drawing.Point(3, 97)
        Me.DarkOliveGreen.Name = "DarkOliveGreen"
        Me.DarkOliveGreen.Size = New System.Drawing.Size(20, 20)
        Me.DarkOliveGreen.TabIndex = 61
        Me.DarkOliveGreen.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DarkOliveGreen, "DarkOliveGreen")
        '
        'YellowGreen
        '
        Me.YellowGreen.BackColor = System.Drawing.Color.YellowGreen
        Me.YellowGreen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.YellowGreen.Location = New System.Drawing.Point(174, 78)
        Me.YellowGreen.Name = "YellowGreen"
        Me.YellowGreen.Size = New System.Drawing.Size(20, 20)
        Me.YellowGreen.TabIndex = 60
        Me.YellowGreen.TabStop = False
        Me.ToolTip1.SetToolTip(Me.YellowGreen, "YellowGreen")
        '
        'OliveDrab
        '
        Me.OliveDrab.BackColor = System.Drawing.Color.OliveDrab
        Me.OliveDrab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OliveDrab.Location = New System.Drawing.Point(155, 78)
        Me.OliveDrab.Name = "OliveDrab"
        Me.OliveDrab.Size = New System.Drawing.Size(20, 20)
        Me.OliveDrab.TabIndex = 57
        Me.OliveDrab.TabStop = False
        Me.ToolTip1.SetToolTip(Me.OliveDrab, "OliveDrab")
        '
        'LightYellow
        '
        Me.LightYellow.BackColor = System.Drawing.Color.LightYellow
        Me.LightYellow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LightYellow.Location = New System.Drawing.Point(136, 78)
        Me.LightYellow.Name = "LightYellow"
        Me.LightYellow.Size = New System.Drawing.Size(20, 20)
        Me.LightYellow.TabIndex = 56
        Me.LightYellow.TabStop = False
        Me.ToolTip1.SetToolTip(Me.LightYellow, "LightYellow")
        '
        'Yellow
        '
        Me.Yellow.BackColor = System.Drawing.Color.Yellow
        Me.Yellow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Yellow.Location = New System.Drawing.Point(117, 78)
        Me.Yellow.Name = "Yellow"
        Me.Yellow.Size = New System.Drawing.Size(20, 20)
        Me.Yellow.TabIndex = 55
        Me.Yellow.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Yellow, "Yellow")
        '
        'Olive
        '
        Me.Olive.BackColor = System.Drawing.Color.Olive
        Me.Olive.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Olive.Location = New System.Drawing.Point(98, 78)
        Me.Olive.Name = "Olive"
        Me.Olive.Size = New System.Drawing.Size(20, 20)
        Me.Olive.TabIndex = 54
        Me.Olive.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Olive, "Olive")
        '
        'LightGoldenrodYellow
        '
        Me.LightGoldenrodYellow.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.LightGoldenrodYellow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LightGoldenrodYellow.Location = New System.Drawing.Point(79, 78)
        Me.LightGoldenrodYellow.Name = "LightGoldenrodYellow"
        Me.LightGoldenrodYellow.Size = New System.Drawing.Size(20, 20)
        Me.LightGoldenrodYellow.TabIndex = 53
        Me.LightGoldenrodYellow.TabStop = False
        Me.ToolTip1.SetToolTip(Me.LightGoldenrodYellow, "LightGoldenrodYellow")
        '
        'PaleGoldenrod
        '
        Me.PaleGoldenrod.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.PaleGoldenrod.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaleGoldenrod.Location = New System.Drawing.Point(41, 78)
        Me.PaleGoldenrod.Name = "PaleGoldenrod"
        Me.PaleGoldenrod.Size = New System.Drawing.Size(20, 20)
        Me.PaleGoldenrod.TabIndex = 52
        Me.PaleGoldenrod.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PaleGoldenrod, "PaleGoldenrod")
        '
        'DarkKhaki
        '
        Me.DarkKhaki.BackColor = System.Drawing.Color.DarkKhaki
        Me.DarkKhaki.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DarkKhaki.Location = New System.Drawing.Point(60, 78)
        Me.DarkKhaki.Name = "DarkKhaki"
        Me.DarkKhaki.Size = New System.Drawing.Size(20, 20)
        Me.DarkKhaki.TabIndex = 51
        Me.DarkKhaki.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DarkKhaki, "DarkKhaki")
        '
        'Khaki
        '
        Me.Khaki.BackColor = System.Drawing.Color.Khaki
        Me.Khaki.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Khaki.Location = New System.Drawing.Point(22, 78)
        Me.Khaki.Name = "Khaki"
        Me.Khaki.Size = New System.Drawing.Size(20, 20)
        Me.Khaki.TabIndex = 50
        Me.Khaki.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Khaki, "Khaki")
        '
        'Gold
        '
        Me.Gold.BackColor = System.Drawing.Color.Gold
        Me.Gold.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Gold.Location = New System.Drawing.Point(3, 78)
        Me.Gold.Name = "Gold"
        Me.Gold.Size = New System.Drawing.Size(20, 20)
        Me.Gold.TabIndex = 49
        Me.Gold.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Gold, "Gold")
        '
        'Goldenrod
        '
        Me.Goldenrod.BackColor = System.Drawing.Color.Goldenrod
        Me.Goldenrod.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Goldenrod.Location = New System.Drawing.Point(174, 59)
        Me.Goldenrod.Name = "Goldenrod"
        Me.Goldenrod.Size = New System.Drawing.Size(20, 20)
        Me.Goldenrod.TabIndex = 48
        Me.Goldenrod.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Goldenrod, "Goldenrod")
        '
        'AntiqueWhite
        '
        Me.AntiqueWhite.BackColor = System.Drawing.Color.AntiqueWhite
        Me.AntiqueWhite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AntiqueWhite.Location = New System.Drawing.Point(155, 59)
        Me.AntiqueWhite.Name = "AntiqueWhite"
        Me.AntiqueWhite.Size = New System.Drawing.Size(20, 20)
        Me.AntiqueWhite.TabIndex = 45
        Me.AntiqueWhite.TabStop = False
        Me.ToolTip1.SetToolTip(Me.AntiqueWhite, "AntiqueWhite")
        '
        'Tan
        '
        Me.Tan.BackColor = System.Drawing.Color.Tan
        Me.Tan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tan.Location = New System.Drawing.Point(117, 59)
        Me.Tan.Name = "Tan"
        Me.Tan.Size = New System.Drawing.Size(20, 20)
        Me.Tan.TabIndex = 44
        Me.Tan.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Tan, "Tan")
        '
        'DarkOrange
        '
        Me.DarkOrange.BackColor = System.Drawing.Color.DarkOrange
        Me.DarkOrange.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DarkOrange.Location = New System.Drawing.Point(98, 59)
        Me.DarkOrange.Name = "DarkOrange"
        Me.DarkOrange.Size = New System.Drawing.Size(20, 20)
        Me.DarkOrange.TabIndex = 43
        Me.DarkOrange.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DarkOrange, "DarkOrange")
        '
        'Bisque
        '
        Me.Bisque.BackColor = System.Drawing.Color.Bisque
        Me.Bisque.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bisque.Location = New System.Drawing.Point(79, 59)
        Me.Bisque.Name = "Bisque"
        Me.Bisque.Size = New System.Drawing.Size(20, 20)
        Me.Bisque.TabIndex = 42
        Me.Bisque.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Bisque, "Bisque")
        '
        'Linen
        '
        Me.Linen.BackColor = System.Drawing.Color.Linen
        Me.Linen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Linen.Location = New System.Drawing.Point(60, 59)
        Me.Linen.Name = "Linen"
        Me.Linen.Size = New System.Drawing.Size(20, 20)
        Me.Linen.TabIndex = 41
        Me.Linen.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Linen, "Linen")
        '
        'Peru
        '
        Me.Peru.BackColor = System.Drawing.Color.Peru
        Me.Peru.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Peru.Location = New System.Drawing.Point(41, 59)
        Me.Peru.Name = "Peru"
        Me.Peru.Size = New System.Drawing.Size(20, 20)
        Me.Peru.TabIndex = 40
        Me.Peru.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Peru, "Peru")
        '
        'BurlyWood
        '
        Me.BurlyWood.BackColor = System.Drawing.Color.BurlyWood
        Me.BurlyWood.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BurlyWood.Location = New System.Drawing.Point(136, 59)
        Me.BurlyWood.Name = "BurlyWood"
        Me.BurlyWood.Size = New System.Drawing.Size(20, 20)
        Me.BurlyWood.TabIndex = 39
        Me.BurlyWood.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BurlyWood, "BurlyWood")
        '
        'PeachPuff
        '
        Me.PeachPuff.BackColor = System.Drawing.Color.PeachPuff
        Me.PeachPuff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PeachPuff.Location = New System.Drawing.Point(22, 59)
        Me.PeachPuff.Name = "PeachPuff"
        Me.PeachPuff.Size = New System.Drawing.Size(20, 20)
        Me.PeachPuff.TabIndex = 38
        Me.PeachPuff.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PeachPuff, "PeachPuff")
        '
        'SandyBrown
        '
        Me.SandyBrown.BackColor = System.Drawing.Color.SandyBrown
        Me.SandyBrown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SandyBrown.Location = New System.Drawing.Point(3, 59)
        Me.SandyBrown.Name = "SandyBrown"
        Me.SandyBrown.Size = New System.Drawing.Size(20, 20)
        Me.SandyBrown.TabIndex = 37
        Me.SandyBrown.TabStop = False
        Me.ToolTip1.SetToolTip(Me.SandyBrown, "SandyBrown")
        '
        'SaddleBrown
        '
        Me.SaddleBrown.BackColor = System.Drawing.Color.SaddleBrown
        Me.SaddleBrown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SaddleBrown.Location = New System.Drawing.Point(174, 40)
        Me.SaddleBrown.Name = "SaddleBrown"
        Me.SaddleBrown.Size = New System.Drawing.Size(20, 20)
        Me.SaddleBrown.TabIndex = 36
        Me.SaddleBrown.TabStop = False
        Me.ToolTip1.SetToolTip(Me.SaddleBrown, "SaddleBrown")
        '
        'Chocolate
        '
        Me.Chocolate.BackColor = System.Drawing.Color.Chocolate
        Me.Chocolate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Chocolate.Location = New System.Drawing.Point(155, 40)
        Me.Chocolate.Name = "Chocolate"
        Me.Chocolate.Size = New System.Drawing.Size(20, 20)
        Me.Chocolate.TabIndex = 33
        Me.Chocolate.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Chocolate, "Chocolate")
        '
        'SeaShell
        '
        Me.SeaShell.BackColor = System.Drawing.Color.SeaShell
        Me.SeaShell.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeaShell.Location = New System.Drawing.Point(136, 40)
        Me.SeaShell.Name = "SeaShell"
        Me.SeaShell.Size = New System.Drawing.Size(20, 20)
        Me.SeaShell.TabIndex = 32
        Me.SeaShell.TabStop = False
        Me.ToolTip1.SetToolTip(Me.SeaShell, "SeaShell")
        '
        'Sienna
        '
        Me.Sienna.BackColor = System.Drawing.Color.Sienna
        Me.Sienna.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sienna.Location = New System.Drawing.Point(117, 40)
        Me.Sienna.Name = "Sienna"
        Me.Sienna.Size = New System.Drawing.Size(20, 20)
        Me.Sienna.TabIndex = 31
        Me.Sienna.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Sienna, "Sienna")
        '
        'OrangeRed
        '
        Me.OrangeRed.BackColor = System.Drawing.Color.OrangeRed
        Me.OrangeRed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OrangeRed.Location = New System.Drawing.Point(98, 40)
        Me.OrangeRed.Name = "OrangeRed"
        Me.OrangeRed.Size = New System.Drawing.Size(20, 20)
        Me.OrangeRed.TabIndex = 30
        Me.OrangeRed.TabStop = False
        Me.ToolTip1.SetToolTip(Me.OrangeRed, "OrangeRed")
        '
        'DarkSalmon
        '
        Me.DarkSalmon.BackColor = System.Drawing.Color.DarkSalmon
        Me.DarkSalmon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DarkSalmon.Location = New System.Drawing.Point(60, 40)
        Me.DarkSalmon.Name = "DarkSalmon"
        Me.DarkSalmon.Size = New System.Drawing.Size(20, 20)
        Me.DarkSalmon.TabIndex = 28
        Me.DarkSalmon.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DarkSalmon, "DarkSalmon")
        '
        'AliceBlue
        '
        Me.AliceBlue.BackColor = System.Drawing.Color.AliceBlue
        Me.AliceBlue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AliceBlue.Location = New System.Drawing.Point(174, 97)
        Me.AliceBlue.Name = "AliceBlue"
        Me.AliceBlue.Size = New System.Drawing.Size(20, 20)
        Me.AliceBlue.TabIndex = 27
        Me.AliceBlue.TabStop = False
        Me.ToolTip1.SetToolTip(Me.AliceBlue, "AliceBlue")
        '
        'Tomato
        '
        Me.Tomato.BackColor = System.Drawing.Color.Tomato
        Me.Tomato.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tomato.Location = New System.Drawing.Point(41, 40)
        Me.Tomato.Name = "Tomato"
        Me.Tomato.Size = New System.Drawing.Size(20, 20)
        Me.Tomato.TabIndex = 26
        Me.Tomato.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Tomato, "Tomato")
        '
        'NavajoWhite
        '
        Me.NavajoWhite.BackColor = System.Drawing.Color.NavajoWhite
        Me.NavajoWhite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NavajoWhite.Location = New System.Drawing.Point(22, 40)
        Me.NavajoWhite.Name = "NavajoWhite"
        Me.NavajoWhite.Size = New System.Drawing.Size(20, 20)
        Me.NavajoWhite.TabIndex = 25
        Me.NavajoWhite.TabStop = False
        Me.ToolTip1.SetToolTip(Me.NavajoWhite, "NavajoWhite")
        '
        'Salmon
        '
        Me.Salmon.BackColor = System.Drawing.Color.Salmon
        Me.Salmon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Salmon.Location = New System.Drawing.Point(3, 40)
        Me.Salmon.Name = "Salmon"
        Me.Salmon.Size = New System.Drawing.Size(20, 20)
        Me.Salmon.TabIndex = 24
        Me.Salmon.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Salmon, "Salmon")
        '
        'MistyRose
        '
        Me.MistyRose.BackColor = System.Drawing.Color.MistyRose
        Me.MistyRose.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MistyRose.Location = New System.Drawing.Point(174, 21)
        Me.MistyRose.Name = "MistyRose"
        Me.MistyRose.Size = New System.Drawing.Size(20, 20)
        Me.MistyRose.TabIndex = 21
        Me.MistyRose.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MistyRose, "MistyRose")
        '
        'RosyBrown
        '
        Me.RosyBrown.BackColor = System.Drawing.Color.RosyBrown
        Me.RosyBrown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RosyBrown.Location = New System.Drawing.Point(155, 21)
        Me.RosyBrown.Name = "RosyBrown"
        Me.RosyBrown.Size = New System.Drawing.Size(20, 20)
        Me.RosyBrown.TabIndex = 20
        Me.RosyBrown.TabStop = False
        Me.ToolTip1.SetToolTip(Me.RosyBrown, "RosyBrown")
        '
        'LightCoral
        '
        Me.LightCoral.BackColor = System.Drawing.Color.LightCoral
        Me.LightCoral.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LightCoral.Location = New System.Drawing.Point(136, 21)
        Me.LightCoral.Name = "LightCoral"
        Me.LightCoral.Size = New System.Drawing.Size(20, 20)
        Me.LightCoral.TabIndex = 19
        Me.LightCoral.TabStop = False
        Me.ToolTip1.SetToolTip(Me.LightCoral, "LightCoral")
        '
        'Snow
        '
        Me.Snow.BackColor = System.Drawing.Color.Snow
        Me.Snow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Snow.Location = New System.Drawing.Point(117, 21)
        Me.Snow.Name = "Snow"
        Me.Snow.Size = New System.Drawing.Size(20, 20)
        Me.Snow.TabIndex = 18
        Me.Snow.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Snow, "Snow")
        '
        'IndianRed
        '
        Me.IndianRed.BackColor = System.Drawing.Color.IndianRed
        Me.IndianRed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IndianRed.Location = New System.Drawing.Point(98, 21)
        Me.IndianRed.Name = "IndianRed"
        Me.IndianRed.Size = New System.Drawing.Size(20, 20)
        Me.IndianRed.TabIndex = 17
        Me.IndianRed.TabStop = False
        Me.ToolTip1.SetToolTip(Me.IndianRed, "IndianRed")
        '
        'Firebrick
        '
        Me.Firebrick.BackColor = System.Drawing.Color.Firebrick
        Me.Firebrick.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Firebrick.Location = New System.Drawing.Point(79, 21)
        Me.Firebrick.Name = "Firebrick"
        Me.Firebrick.Size = New System.Drawing.Size(20, 20)
        Me.Firebrick.TabIndex = 16
        Me.Firebrick.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Firebrick, "Firebrick")
        '
        'Brown
        '
        Me.Brown.BackColor = System.Drawing.Color.Brown
        Me.Brown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Brown.Location = New System.Drawing.Point(60, 21)
        Me.Brown.Name = "Brown"
        Me.Brown.Size = New System.Drawing.Size(20, 20)
        Me.Brown.TabIndex = 15
        Me.Brown.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Brown, "Brown")
        '
        'Red
        '
        Me.Red.BackColor = System.Drawing.Color.Red
        Me.Red.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Red.Location = New System.Drawing.Point(41, 21)
        Me.Red.Name = "Red"
        Me.Red.Size = New System.Drawing.Size(20, 20)
        Me.Red.TabIndex = 14
        Me.Red.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Red, "Red")
        '
        'DarkRed
        '
        Me.DarkRed.BackColor = System.Drawing.Color.DarkRed
        Me.DarkRed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DarkRed.Location = New System.Drawing.Point(22, 21)
        Me.DarkRed.Name = "DarkRed"
        Me.DarkRed.Size = New System.Drawing.Size(20, 20)
        Me.DarkRed.TabIndex = 13
        Me.DarkRed.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DarkRed, "DarkRed")
        '
        'Maroon
        '
        Me.Maroon.BackColor = System.Drawing.Color.Maroon
        Me.Maroon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Maroon.Location = New System.Drawing.Point(3, 21)
        Me.Maroon.Name = "Maroon"
        Me.Maroon.Size = New System.Drawing.Size(20, 20)
        Me.Maroon.TabIndex = 12
        Me.Maroon.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Maroon, "Maroon")
        '
        'Black
        '
        Me.Black.BackColor = System.Drawing.Color.Black
        Me.Black.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Black.Location = New System.Drawing.Point(174, 2)
        Me.Black.Name = "Black"
        Me.Black.Size = New System.Drawing.Size(20, 20)
        Me.Black.TabIndex = 9
        Me.Black.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Black, "Black")
        '
        'WhiteSmoke
        '
        Me.WhiteSmoke.BackColor = System.Drawing.Color.WhiteSmoke
        Me.WhiteSmoke.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WhiteSmoke.Location = New System.Drawing.Point(155, 2)
        Me.WhiteSmoke.Name = "WhiteSmoke"
        Me.WhiteSmoke.Size = New System.Drawing.Size(20, 20)
        Me.WhiteSmoke.TabIndex = 8
        Me.WhiteSmoke.TabStop = False
        Me.ToolTip1.SetToolTip(Me.WhiteSmoke, "WhiteSmoke")
        '
        'Gainsboro
        '
        Me.Gainsboro.BackColor = System.Drawing.Color.Gainsboro
        Me.Gainsboro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Gainsboro.Location = New System.Drawing.Point(136, 2)
        Me.Gainsboro.Name = "Gainsboro"
        Me.Gainsboro.Size = New System.Drawing.Size(20, 20)
        Me.Gainsboro.TabIndex = 7
        Me.Gainsboro.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Gainsboro, "Gainsboro")
        '
        'LightGray
        '
        Me.LightGray.BackColor = System.Drawing.Color.LightGray
        Me.LightGray.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LightGray.Location = New System.Drawing.Point(117, 2)
        Me.LightGray.Name = "LightGray"
        Me.LightGray.Size = New System.Drawing.Size(20, 20)
        Me.LightGray.TabIndex = 6
        Me.LightGray.TabStop = False
        Me.ToolTip1.SetToolTip(Me.LightGray, "LightGray")
        '
        'Silver
        '
        Me.Silver.BackColor = System.Drawing.Color.Silver
        Me.Silver.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Silver.Location = New System.Drawing.Point(98, 2)
        Me.Silver.Name = "Silver"
        Me.Silver.Size = New System.Drawing.Size(20, 20)
        Me.Silver.TabIndex = 5
        Me.Silver.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Silver, "Silver")
        '
        'DarkGray
        '
        Me.DarkGray.BackColor = System.Drawing.Color.DarkGray
        Me.DarkGray.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DarkGray.Location = New System.Drawing.Point(79, 2)
        Me.DarkGray.Name = "DarkGray"
        Me.DarkGray.Size = New System.Drawing.Size(20, 20)
        Me.DarkGray.TabIndex = 4
        Me.DarkGray.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DarkGray, "DarkGray")
        '
        'Gray
        '
        Me.Gray.BackColor = System.Drawing.Color.Gray
        Me.Gray.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Gray.Location = New System.Drawing.Point(60, 2)
        Me.Gray.Name = "Gray"
        Me.Gray.Size = New System.Drawing.Size(20, 20)
        Me.Gray.TabIndex = 3
        Me.Gray.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Gray, "Gray")
        '
        'DimGray
        '
        Me.DimGray.BackColor = System.Drawing.Color.DimGray
        Me.DimGray.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DimGray.Location = New System.Drawing.Point(41, 2)
        Me.DimGray.Name = "DimGray"
        Me.DimGray.Size = New System.Drawing.Size(20, 20)
        Me.DimGray.TabIndex = 2
        Me.DimGray.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DimGray, "DimGray")
        '
        'White
        '
        Me.White.BackColor = System.Drawing.Color.White
        Me.White.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.White.Location = New System.Drawing.Point(22, 2)
        Me.White.Name = "White"
        Me.White.Size = New System.Drawing.Size(20, 20)
        Me.White.TabIndex = 1
        Me.White.TabStop = False
        Me.ToolTip1.SetToolTip(Me.White, "White")
        '
        'Transparent
        '
        Me.Transparent.BackColor = System.Drawing.Color.Transparent
        Me.Transparent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Transparent.Location = New System.Drawing.Point(3, 2)
        Me.Transparent.Name = "Transparent"
        Me.Transparent.Size = New System.Drawing.Size(20, 20)
        Me.Transparent.TabIndex = 0
        Me.Transparent.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Transparent, "Transparent")
        '
        'butMore
        '
        Me.butMore.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.butMore.Image = CType(resources.GetObject("butMore.Image"), System.Drawing.Image)
        Me.butMore.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.butMore.Location = New System.Drawing.Point(0, 136)
        Me.butMore.Name = "butMore"
        Me.butMore.Size = New System.Drawing.Size(197, 27)
        Me.butMore.TabIndex = 83
        Me.butMore.TabStop = False
        Me.butMore.Text = "&More Colors..."
        Me.butMore.UseVisualStyleBackColor = True
        '
        'ColorDialog
        '
        Me.AcceptButton = Me.butMore
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(197, 163)
        Me.Controls.Add(Me.butMore)
        Me.Controls.Add(Me.Coral)
        Me.Controls.Add(Me.Pink)
        Me.Controls.Add(Me.LavenderBlush)
        Me.Controls.Add(Me.Fuchsia)
        Me.Controls.Add(Me.Purple)
        Me.Controls.Add(Me.MediumPurple)
        Me.Controls.Add(Me.Blue)
        Me.Controls.Add(Me.Navy)
        Me.Controls.Add(Me.CornflowerBlue)
        Me.Controls.Add(Me.LightSkyBlue)
        Me.Controls.Add(Me.DeepSkyBlue)
        Me.Controls.Add(Me.LightBlue)
        Me.Controls.Add(Me.DarkTurquoise)
        Me.Controls.Add(Me.Aqua)
        Me.Controls.Add(Me.Aquamarine)
        Me.Controls.Add(Me.DarkGreen)
        Me.Controls.Add(Me.Lime)
        Me.Controls.Add(Me.ForestGreen)
        Me.Controls.Add(Me.GreenYellow)
        Me.Controls.Add(Me.DarkOliveGreen)
        Me.Controls.Add(Me.YellowGreen)
        Me.Controls.Add(Me.OliveDrab)
        Me.Controls.Add(Me.LightYellow)
        Me.Controls.Add(Me.Yellow)
        Me.Controls.Add(Me.Olive)
        Me.Controls.Add(Me.LightGoldenrodYellow)
        Me.Controls.Add(Me.PaleGoldenrod)
        Me.Controls.Add(Me.DarkKhaki)
        Me.Controls.Add(Me.Khaki)
        Me.Controls.Add(Me.Gold)
        Me.Controls.Add(Me.Goldenrod)
        Me.Controls.Add(Me.AntiqueWhite)
        Me.Controls.Add(Me.Tan)
        Me.Controls.Add(Me.DarkOrange)
        Me.Controls.Add(Me.Bisque)
        Me.Controls.Add(Me.Linen)
        Me.Controls.Add(Me.Peru)
        Me.Controls.Add(Me.BurlyWood)
        Me.Controls.Add(Me.PeachPuff)
        Me.Controls.Add(Me.SandyBrown)
        Me.Controls.Add(Me.SaddleBrown)
        Me.Controls.Add(Me.Chocolate)
        Me.Controls.Add(Me.SeaShell)
        Me.Controls.Add(Me.Sienna)
        Me.Controls.Add(Me.OrangeRed)
        Me.Controls.Add(Me.DarkSalmon)
        Me.Controls.Add(Me.AliceBlue)
        Me.Controls.Add(Me.Tomato)
        Me.Controls.Add(Me.NavajoWhite)
        Me.Controls.Add(Me.Salmon)
        Me.Controls.Add(Me.MistyRose)
        Me.Controls.Add(Me.RosyBrown)
        Me.Controls.Add(Me.LightCoral)
        Me.Controls.Add(Me.Snow)
        Me.Controls.Add(Me.IndianRed)
        Me.Controls.Add(Me.Firebrick)
        Me.Controls.Add(Me.Brown)
        Me.Controls.Add(Me.Red)
        Me.Controls.Add(Me.DarkRed)
        Me.Controls.Add(Me.Maroon)
        Me.Controls.Add(Me.Black)
        Me.Controls.Add(Me.WhiteSmoke)
        Me.Controls.Add(Me.Gainsboro)
        Me.Controls.Add(Me.LightGray)
        Me.Controls.Add(Me.Silver)
        Me.Controls.Add(Me.DarkGray)
        Me.Controls.Add(Me.Gray)
        Me.Controls.Add(Me.DimGray)
        Me.Controls.Add(Me.White)
        Me.Controls.Add(Me.Transparent)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ColorDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Background Brush"
        Me.TopMost = True
        CType(Me.Coral, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.DarkSalmon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AliceBlue, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents DarkSalmon As System.Windows.Forms.PictureBox
    Friend WithEvents AliceBlue As System.Windows.Forms.PictureBox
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
    Friend WithEvents Coral As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents butMore As System.Windows.Forms.Button
    Friend WithEvents ColorDialog2 As System.Windows.Forms.ColorDialog
End Class
