Partial Class MDIParent1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the MDI Form Designer
    'It can be modified using the MDI Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIParent1))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.UndoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.RedoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.CutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectAllToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ImageMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ResizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MakeTransToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RotateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RotateLeftToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RotateRightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FlipHorizontalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FlipVerticalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CropToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ZoomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NormalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FilterMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.SharpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SmoothToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DiffuseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GrayScaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NegativeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TransToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolboxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ColorBoxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EffectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WindowsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip = New System.Windows.Forms.StatusStrip
        Me.Status1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.ToolStripStatusLbXY = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ButCrop = New System.Windows.Forms.Button
        Me.ButHand = New System.Windows.Forms.Button
        Me.ButFloodfill = New System.Windows.Forms.Button
        Me.ButPolygon = New System.Windows.Forms.Button
        Me.ButMove = New System.Windows.Forms.Button
        Me.ButEllipse = New System.Windows.Forms.Button
        Me.ButReg = New System.Windows.Forms.Button
        Me.ButLine = New System.Windows.Forms.Button
        Me.ButTxt = New System.Windows.Forms.Button
        Me.ButBrush = New System.Windows.Forms.Button
        Me.ButPen = New System.Windows.Forms.Button
        Me.ButPicker = New System.Windows.Forms.Button
        Me.ButEraser = New System.Windows.Forms.Button
        Me.ButCursor = New System.Windows.Forms.Button
        Me.ButSelect = New System.Windows.Forms.Button
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.SelectedToolButton = New System.Windows.Forms.ToolStripDropDownButton
        Me.FillToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RegularToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShadowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReflectTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.SizeBox = New System.Windows.Forms.ToolStripTextBox
        Me.FontBox = New System.Windows.Forms.ToolStripButton
        Me.myForeColor = New System.Windows.Forms.ToolStripButton
        Me.myBackColor = New System.Windows.Forms.ToolStripButton
        Me.ToolStripStyle = New System.Windows.Forms.ToolStripDropDownButton
        Me.NoStyleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GradientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HorizontalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VerticalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FDiagonalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BDiagonalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TextureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.BottomToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.TopToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.RightToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.LeftToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.ContentPanel = New System.Windows.Forms.ToolStripContentPanel
        Me.panelToolBox = New System.Windows.Forms.Panel
        Me.Button1 = New System.Windows.Forms.Button
        Me.MenuStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.panelToolBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.EditMenu, Me.ImageMenu, Me.FilterMenu, Me.ViewMenu, Me.ToolsMenu, Me.WindowsMenu, Me.HelpMenu})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.MdiWindowListItem = Me.WindowsMenu
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(562, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.ToolStripSeparator3, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.ToolStripSeparator4, Me.PrintToolStripMenuItem, Me.PrintPreviewToolStripMenuItem, Me.PrintSetupToolStripMenuItem, Me.ToolStripSeparator5, Me.ExitToolStripMenuItem})
        Me.FileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(35, 20)
        Me.FileMenu.Text = "&File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.NewToolStripMenuItem.Text = "&New"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.OpenToolStripMenuItem.Text = "&Open"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(149, 6)
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SaveToolStripMenuItem.Text = "&Save"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save &As"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(149, 6)
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Image = CType(resources.GetObject("PrintToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PrintToolStripMenuItem.Text = "&Print"
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.Image = CType(resources.GetObject("PrintPreviewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintPreviewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PrintPreviewToolStripMenuItem.Text = "Print Pre&view"
        '
        'PrintSetupToolStripMenuItem
        '
        Me.PrintSetupToolStripMenuItem.Name = "PrintSetupToolStripMenuItem"
        Me.PrintSetupToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PrintSetupToolStripMenuItem.Text = "Print Setup"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(149, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'EditMenu
        '
        Me.EditMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem1, Me.RedoToolStripMenuItem1, Me.ToolStripMenuItem1, Me.CutToolStripMenuItem1, Me.CopyToolStripMenuItem1, Me.PasteToolStripMenuItem1, Me.SelectAllToolStripMenuItem1})
        Me.EditMenu.Enabled = False
        Me.EditMenu.Name = "EditMenu"
        Me.EditMenu.Size = New System.Drawing.Size(37, 20)
        Me.EditMenu.Text = "&Edit"
        '
        'UndoToolStripMenuItem1
        '
        Me.UndoToolStripMenuItem1.Image = My.Resources.Resources.Redo
        Me.UndoToolStripMenuItem1.Name = "UndoToolStripMenuItem1"
        Me.UndoToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.UndoToolStripMenuItem1.Size = New System.Drawing.Size(167, 22)
        Me.UndoToolStripMenuItem1.Text = "Undo"
        '
        'RedoToolStripMenuItem1
        '
        Me.RedoToolStripMenuItem1.Enabled = False
        Me.RedoToolStripMenuItem1.Image = CType(resources.GetObject("RedoToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.RedoToolStripMenuItem1.Name = "RedoToolStripMenuItem1"
        Me.RedoToolStripMenuItem1.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.RedoToolStripMenuItem1.Size = New System.Drawing.Size(167, 22)
        Me.RedoToolStripMenuItem1.Text = "Redo"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(164, 6)
        '
        'CutToolStripMenuItem1
        '
        Me.CutToolStripMenuItem1.Image = CType(resources.GetObject("CutToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.CutToolStripMenuItem1.Name = "CutToolStripMenuItem1"
        Me.CutToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutToolStripMenuItem1.Size = New System.Drawing.Size(167, 22)
        Me.CutToolStripMenuItem1.Text = "Cut"
        '
        'CopyToolStripMenuItem1
        '
        Me.CopyToolStripMenuItem1.Image = CType(resources.GetObject("CopyToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.CopyToolStripMenuItem1.Name = "CopyToolStripMenuItem1"
        Me.CopyToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem1.Size = New System.Drawing.Size(167, 22)
        Me.CopyToolStripMenuItem1.Text = "Copy"
        '
        'PasteToolStripMenuItem1
        '
        Me.PasteToolStripMenuItem1.Image = CType(resources.GetObject("PasteToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.PasteToolStripMenuItem1.Name = "PasteToolStripMenuItem1"
        Me.PasteToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem1.Size = New System.Drawing.Size(167, 22)
        Me.PasteToolStripMenuItem1.Text = "Paste"
        '
        'SelectAllToolStripMenuItem1
        '
        Me.SelectAllToolStripMenuItem1.Name = "SelectAllToolStripMenuItem1"
        Me.SelectAllToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SelectAllToolStripMenuItem1.Size = New System.Drawing.Size(167, 22)
        Me.SelectAllToolStripMenuItem1.Text = "Select All"
        Me.SelectAllToolStripMenuItem1.Visible = False
        '
        'ImageMenu
        '
        Me.ImageMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResizeToolStripMenuItem, Me.ColorToolStripMenuItem, Me.RotateToolStripMenuItem, Me.CropToolStripMenuItem, Me.ZoomToolStripMenuItem})
        Me.ImageMenu.Enabled = False
        Me.ImageMenu.Name = "ImageMenu"
        Me.ImageMenu.Size = New System.Drawing.Size(49, 20)
        Me.ImageMenu.Text = "&Image"
        '
        'ResizeToolStripMenuItem
        '
        Me.ResizeToolStripMenuItem.Image = CType(resources.GetObject("ResizeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ResizeToolStripMenuItem.Name = "ResizeToolStripMenuItem"
        Me.ResizeToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.ResizeToolStripMenuItem.Text = "Image size"
        '
        'ColorToolStripMenuItem
        '
        Me.ColorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MakeTransToolStripMenuItem})
        Me.ColorToolStripMenuItem.Name = "ColorToolStripMenuItem"
        Me.ColorToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.ColorToolStripMenuItem.Text = "Color"
        '
        'MakeTransToolStripMenuItem
        '
        Me.MakeTransToolStripMenuItem.Name = "MakeTransToolStripMenuItem"
        Me.MakeTransToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.MakeTransToolStripMenuItem.Text = "Make Transpatent"
        '
        'RotateToolStripMenuItem
        '
        Me.RotateToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RotateLeftToolStripMenuItem, Me.RotateRightToolStripMenuItem, Me.FlipHorizontalToolStripMenuItem, Me.FlipVerticalToolStripMenuItem})
        Me.RotateToolStripMenuItem.Image = CType(resources.GetObject("RotateToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RotateToolStripMenuItem.Name = "RotateToolStripMenuItem"
        Me.RotateToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.RotateToolStripMenuItem.Text = "Rotate"
        '
        'RotateLeftToolStripMenuItem
        '
        Me.RotateLeftToolStripMenuItem.Image = CType(resources.GetObject("RotateLeftToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RotateLeftToolStripMenuItem.Name = "RotateLeftToolStripMenuItem"
        Me.RotateLeftToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.RotateLeftToolStripMenuItem.Text = "Rotate 90° CW"
        '
        'RotateRightToolStripMenuItem
        '
        Me.RotateRightToolStripMenuItem.Image = CType(resources.GetObject("RotateRightToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RotateRightToolStripMenuItem.Name = "RotateRightToolStripMenuItem"
        Me.RotateRightToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.RotateRightToolStripMenuItem.Text = "Rotate 90° CCW"
        '
        'FlipHorizontalToolStripMenuItem
        '
        Me.FlipHorizontalToolStripMenuItem.Image = CType(resources.GetObject("FlipHorizontalToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FlipHorizontalToolStripMenuItem.Name = "FlipHorizontalToolStripMenuItem"
        Me.FlipHorizontalToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.FlipHorizontalToolStripMenuItem.Text = "Flip Horizontal"
        '
        'FlipVerticalToolStripMenuItem
        '
        Me.FlipVerticalToolStripMenuItem.Image = CType(resources.GetObject("FlipVerticalToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FlipVerticalToolStripMenuItem.Name = "FlipVerticalToolStripMenuItem"
        Me.FlipVerticalToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.FlipVerticalToolStripMenuItem.Text = "Flip Vertical"
        '
        'CropToolStripMenuItem
        '
        Me.CropToolStripMenuItem.Image = My.Resources.Resources.crop
        Me.CropToolStripMenuItem.Name = "CropToolStripMenuItem"
        Me.CropToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.CropToolStripMenuItem.Text = "Crop"
        '
        'ZoomToolStripMenuItem
        '
        Me.ZoomToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InToolStripMenuItem, Me.OutToolStripMenuItem, Me.NormalToolStripMenuItem})
        Me.ZoomToolStripMenuItem.Image = My.Resources.Resources.zoom
        Me.ZoomToolStripMenuItem.Name = "ZoomToolStripMenuItem"
        Me.ZoomToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.ZoomToolStripMenuItem.Text = "Zoom"
        '
        'InToolStripMenuItem
        '
        Me.InToolStripMenuItem.Image = CType(resources.GetObject("InToolStripMenuItem.Image"), System.Drawing.Image)
        Me.InToolStripMenuItem.Name = "InToolStripMenuItem"
        Me.InToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.InToolStripMenuItem.Text = "In"
        '
        'OutToolStripMenuItem
        '
        Me.OutToolStripMenuItem.Image = CType(resources.GetObject("OutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OutToolStripMenuItem.Name = "OutToolStripMenuItem"
        Me.OutToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.OutToolStripMenuItem.Text = "Out"
        '
        'NormalToolStripMenuItem
        '
        Me.NormalToolStripMenuItem.Name = "NormalToolStripMenuItem"
        Me.NormalToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.NormalToolStripMenuItem.Text = "Normal"
        '
        'FilterMenu
        '
        Me.FilterMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SharpenToolStripMenuItem, Me.SmoothToolStripMenuItem, Me.DiffuseToolStripMenuItem, Me.GrayScaleToolStripMenuItem, Me.NegativeToolStripMenuItem, Me.TransToolStripMenuItem})
        Me.FilterMenu.Enabled = False
        Me.FilterMenu.Name = "FilterMenu"
        Me.FilterMenu.Size = New System.Drawing.Size(43, 20)
        Me.FilterMenu.Text = "Filter"
        '
        'SharpenToolStripMenuItem
        '
        Me.SharpenToolStripMenuItem.Name = "SharpenToolStripMenuItem"
        Me.SharpenToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.SharpenToolStripMenuItem.Text = "Sharpen"
        '
        'SmoothToolStripMenuItem
        '
        Me.SmoothToolStripMenuItem.Name = "SmoothToolStripMenuItem"
        Me.SmoothToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.SmoothToolStripMenuItem.Text = "Smooth"
        '
        'DiffuseToolStripMenuItem
        '
        Me.DiffuseToolStripMenuItem.Name = "DiffuseToolStripMenuItem"
        Me.DiffuseToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.DiffuseToolStripMenuItem.Text = "Diffuse"
        '
        'GrayScaleToolStripMenuItem
        '
        Me.GrayScaleToolStripMenuItem.Name = "GrayScaleToolStripMenuItem"
        Me.GrayScaleToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.GrayScaleToolStripMenuItem.Text = "GrayScale"
        '
        'NegativeToolStripMenuItem
        '
        Me.NegativeToolStripMenuItem.Name = "NegativeToolStripMenuItem"
        Me.NegativeToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.NegativeToolStripMenuItem.Text = "Negative"
        '
        'TransToolStripMenuItem
        '
        Me.TransToolStripMenuItem.Name = "TransToolStripMenuItem"
        Me.TransToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.TransToolStripMenuItem.Text = "Transparent..."
        '
        'ViewMenu
        '
        Me.ViewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolboxToolStripMenuItem, Me.ToolBarToolStripMenuItem, Me.ColorBoxToolStripMenuItem, Me.EffectToolStripMenuItem, Me.HistoryToolStripMenuItem})
        Me.ViewMenu.Name = "ViewMenu"
        Me.ViewMenu.Size = New System.Drawing.Size(41, 20)
        Me.ViewMenu.Text = "&View"
        '
        'ToolboxToolStripMenuItem
        '
        Me.ToolboxToolStripMenuItem.Checked = True
        Me.ToolboxToolStripMenuItem.CheckOnClick = True
        Me.ToolboxToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolboxToolStripMenuItem.Name = "ToolboxToolStripMenuItem"
        Me.ToolboxToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.ToolboxToolStripMenuItem.Text = "Tool&box"
        '
        'ToolBarToolStripMenuItem
        '
        Me.ToolBarToolStripMenuItem.Checked = True
        Me.ToolBarToolStripMenuItem.CheckOnClick = True
        Me.ToolBarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolBarToolStripMenuItem.Name = "ToolBarToolStripMenuItem"
        Me.ToolBarToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.ToolBarToolStripMenuItem.Text = "&Toolbar"
        '
        'ColorBoxToolStripMenuItem
        '
        Me.ColorBoxToolStripMenuItem.Checked = True
        Me.ColorBoxToolStripMenuItem.CheckOnClick = True
        Me.ColorBoxToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ColorBoxToolStripMenuItem.Name = "ColorBoxToolStripMenuItem"
        Me.ColorBoxToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.ColorBoxToolStripMenuItem.Text = "Color Box"
        '
        'EffectToolStripMenuItem
        '
        Me.EffectToolStripMenuItem.Checked = True
        Me.EffectToolStripMenuItem.CheckOnClick = True
        Me.EffectToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EffectToolStripMenuItem.Name = "EffectToolStripMenuItem"
        Me.EffectToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.EffectToolStripMenuItem.Text = "Effect"
        '
        'HistoryToolStripMenuItem
        '
        Me.HistoryToolStripMenuItem.Checked = True
        Me.HistoryToolStripMenuItem.CheckOnClick = True
        Me.HistoryToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.HistoryToolStripMenuItem.Name = "HistoryToolStripMenuItem"
        Me.HistoryToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.HistoryToolStripMenuItem.Text = "History"
        '
        'ToolsMenu
        '
        Me.ToolsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem})
        Me.ToolsMenu.Name = "ToolsMenu"
        Me.ToolsMenu.Size = New System.Drawing.Size(44, 20)
        Me.ToolsMenu.Text = "&Tools"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.OptionsToolStripMenuItem.Text = "&Options"
        '
        'WindowsMenu
        '
        Me.WindowsMenu.Name = "WindowsMenu"
        Me.WindowsMenu.Size = New System.Drawing.Size(62, 20)
        Me.WindowsMenu.Text = "&Windows"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.IndexToolStripMenuItem, Me.SearchToolStripMenuItem, Me.ToolStripSeparator8, Me.AboutToolStripMenuItem})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(40, 20)
        Me.HelpMenu.Text = "&Help"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.ContentsToolStripMenuItem.Text = "&Contents"
        '
        'IndexToolStripMenuItem
        '
        Me.IndexToolStripMenuItem.Image = CType(resources.GetObject("IndexToolStripMenuItem.Image"), System.Drawing.Image)
        Me.IndexToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        Me.IndexToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.IndexToolStripMenuItem.Text = "&Index"
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.Image = CType(resources.GetObject("SearchToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SearchToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        Me.SearchToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.SearchToolStripMenuItem.Text = "&Search"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(134, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.AboutToolStripMenuItem.Text = "&About ..."
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(153, 6)
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(153, 6)
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select &All"
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Status1, Me.ProgressBar1, Me.ToolStripStatusLbXY})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 435)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(562, 22)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'Status1
        '
        Me.Status1.AutoSize = False
        Me.Status1.Name = "Status1"
        Me.Status1.Size = New System.Drawing.Size(150, 17)
        Me.Status1.Text = "For help, press F1"
        Me.Status1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(100, 16)
        Me.ProgressBar1.Visible = False
        '
        'ToolStripStatusLbXY
        '
        Me.ToolStripStatusLbXY.AutoSize = False
        Me.ToolStripStatusLbXY.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLbXY.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripStatusLbXY.Name = "ToolStripStatusLbXY"
        Me.ToolStripStatusLbXY.Size = New System.Drawing.Size(397, 17)
        Me.ToolStripStatusLbXY.Spring = True
        Me.ToolStripStatusLbXY.Text = "  "
        Me.ToolStripStatusLbXY.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolStripStatusLbXY.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(38, 17)
        Me.ToolStripStatusLabel.Text = "Status"
        '
        'ButCrop
        '
        Me.ButCrop.Image = My.Resources.Resources.crop
        Me.ButCrop.Location = New System.Drawing.Point(2, 60)
        Me.ButCrop.Name = "ButCrop"
        Me.ButCrop.Size = New System.Drawing.Size(29, 30)
        Me.ButCrop.TabIndex = 28
        Me.ToolTip.SetToolTip(Me.ButCrop, "Crop")
        Me.ButCrop.UseVisualStyleBackColor = True
        '
        'ButHand
        '
        Me.ButHand.Image = CType(resources.GetObject("ButHand.Image"), System.Drawing.Image)
        Me.ButHand.Location = New System.Drawing.Point(29, 32)
        Me.ButHand.Name = "ButHand"
        Me.ButHand.Size = New System.Drawing.Size(29, 30)
        Me.ButHand.TabIndex = 27
        Me.ToolTip.SetToolTip(Me.ButHand, "Hand")
        Me.ButHand.UseVisualStyleBackColor = True
        '
        'ButFloodfill
        '
        Me.ButFloodfill.Image = My.Resources.Resources.floodfill
        Me.ButFloodfill.Location = New System.Drawing.Point(2, 88)
        Me.ButFloodfill.Name = "ButFloodfill"
        Me.ButFloodfill.Size = New System.Drawing.Size(29, 30)
        Me.ButFloodfill.TabIndex = 21
        Me.ToolTip.SetToolTip(Me.ButFloodfill, "Fill With Color")
        Me.ButFloodfill.UseVisualStyleBackColor = True
        '
        'ButPolygon
        '
        Me.ButPolygon.Image = CType(resources.GetObject("ButPolygon.Image"), System.Drawing.Image)
        Me.ButPolygon.Location = New System.Drawing.Point(2, 200)
        Me.ButPolygon.Name = "ButPolygon"
        Me.ButPolygon.Size = New System.Drawing.Size(29, 30)
        Me.ButPolygon.TabIndex = 26
        Me.ToolTip.SetToolTip(Me.ButPolygon, "Polygon")
        Me.ButPolygon.UseVisualStyleBackColor = True
        '
        'ButMove
        '
        Me.ButMove.Image = CType(resources.GetObject("ButMove.Image"), System.Drawing.Image)
        Me.ButMove.Location = New System.Drawing.Point(29, 4)
        Me.ButMove.Name = "ButMove"
        Me.ButMove.Size = New System.Drawing.Size(29, 30)
        Me.ButMove.TabIndex = 15
        Me.ToolTip.SetToolTip(Me.ButMove, "Move")
        Me.ButMove.UseVisualStyleBackColor = True
        '
        'ButEllipse
        '
        Me.ButEllipse.Image = My.Resources.Resources.ellipse
        Me.ButEllipse.Location = New System.Drawing.Point(29, 172)
        Me.ButEllipse.Name = "ButEllipse"
        Me.ButEllipse.Size = New System.Drawing.Size(29, 30)
        Me.ButEllipse.TabIndex = 25
        Me.ToolTip.SetToolTip(Me.ButEllipse, "Ellipse")
        Me.ButEllipse.UseVisualStyleBackColor = True
        '
        'ButReg
        '
        Me.ButReg.Image = CType(resources.GetObject("ButReg.Image"), System.Drawing.Image)
        Me.ButReg.Location = New System.Drawing.Point(2, 172)
        Me.ButReg.Name = "ButReg"
        Me.ButReg.Size = New System.Drawing.Size(29, 30)
        Me.ButReg.TabIndex = 24
        Me.ToolTip.SetToolTip(Me.ButReg, "Rectangle")
        Me.ButReg.UseVisualStyleBackColor = True
        '
        'ButLine
        '
        Me.ButLine.Image = My.Resources.Resources.line
        Me.ButLine.Location = New System.Drawing.Point(29, 144)
        Me.ButLine.Name = "ButLine"
        Me.ButLine.Size = New System.Drawing.Size(29, 30)
        Me.ButLine.TabIndex = 22
        Me.ToolTip.SetToolTip(Me.ButLine, "Line")
        Me.ButLine.UseVisualStyleBackColor = True
        '
        'ButTxt
        '
        Me.ButTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButTxt.Image = CType(resources.GetObject("ButTxt.Image"), System.Drawing.Image)
        Me.ButTxt.Location = New System.Drawing.Point(2, 144)
        Me.ButTxt.Name = "ButTxt"
        Me.ButTxt.Size = New System.Drawing.Size(29, 30)
        Me.ButTxt.TabIndex = 23
        Me.ToolTip.SetToolTip(Me.ButTxt, "Text")
        Me.ButTxt.UseVisualStyleBackColor = True
        '
        'ButBrush
        '
        Me.ButBrush.Image = My.Resources.Resources.brush
        Me.ButBrush.Location = New System.Drawing.Point(29, 116)
        Me.ButBrush.Name = "ButBrush"
        Me.ButBrush.Size = New System.Drawing.Size(29, 30)
        Me.ButBrush.TabIndex = 19
        Me.ToolTip.SetToolTip(Me.ButBrush, "Brush")
        Me.ButBrush.UseVisualStyleBackColor = True
        '
        'ButPen
        '
        Me.ButPen.Image = My.Resources.Resources.pencil
        Me.ButPen.Location = New System.Drawing.Point(29, 88)
        Me.ButPen.Name = "ButPen"
        Me.ButPen.Size = New System.Drawing.Size(29, 30)
        Me.ButPen.TabIndex = 17
        Me.ToolTip.SetToolTip(Me.ButPen, "Pencil")
        Me.ButPen.UseVisualStyleBackColor = True
        '
        'ButPicker
        '
        Me.ButPicker.Image = My.Resources.Resources.picker
        Me.ButPicker.Location = New System.Drawing.Point(2, 116)
        Me.ButPicker.Name = "ButPicker"
        Me.ButPicker.Size = New System.Drawing.Size(29, 30)
        Me.ButPicker.TabIndex = 20
        Me.ToolTip.SetToolTip(Me.ButPicker, "Pick Color")
        Me.ButPicker.UseVisualStyleBackColor = True
        '
        'ButEraser
        '
        Me.ButEraser.Image = My.Resources.Resources.eraser
        Me.ButEraser.Location = New System.Drawing.Point(29, 60)
        Me.ButEraser.Name = "ButEraser"
        Me.ButEraser.Size = New System.Drawing.Size(29, 30)
        Me.ButEraser.TabIndex = 18
        Me.ToolTip.SetToolTip(Me.ButEraser, "Eraser")
        Me.ButEraser.UseVisualStyleBackColor = True
        '
        'ButCursor
        '
        Me.ButCursor.Image = My.Resources.Resources.cursor
        Me.ButCursor.Location = New System.Drawing.Point(2, 32)
        Me.ButCursor.Name = "ButCursor"
        Me.ButCursor.Size = New System.Drawing.Size(29, 30)
        Me.ButCursor.TabIndex = 16
        Me.ToolTip.SetToolTip(Me.ButCursor, "Cursor")
        Me.ButCursor.UseVisualStyleBackColor = True
        '
        'ButSelect
        '
        Me.ButSelect.Image = My.Resources.Resources._select
        Me.ButSelect.Location = New System.Drawing.Point(2, 4)
        Me.ButSelect.Name = "ButSelect"
        Me.ButSelect.Size = New System.Drawing.Size(29, 30)
        Me.ButSelect.TabIndex = 14
        Me.ToolTip.SetToolTip(Me.ButSelect, "Select")
        Me.ButSelect.UseVisualStyleBackColor = True
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(100, 16)
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectedToolButton, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.SizeBox, Me.FontBox, Me.myForeColor, Me.myBackColor, Me.ToolStripStyle, Me.ToolStripTextBox1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(562, 25)
        Me.ToolStrip1.TabIndex = 9
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'SelectedToolButton
        '
        Me.SelectedToolButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SelectedToolButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FillToolStripMenuItem, Me.RegularToolStripMenuItem, Me.ShadowToolStripMenuItem, Me.ReflectTextToolStripMenuItem})
        Me.SelectedToolButton.Image = My.Resources.Resources.cursor
        Me.SelectedToolButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SelectedToolButton.Name = "SelectedToolButton"
        Me.SelectedToolButton.Size = New System.Drawing.Size(29, 22)
        Me.SelectedToolButton.Text = "Selected Tool"
        '
        'FillToolStripMenuItem
        '
        Me.FillToolStripMenuItem.Name = "FillToolStripMenuItem"
        Me.FillToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.FillToolStripMenuItem.Text = "Fill"
        Me.FillToolStripMenuItem.Visible = False
        '
        'RegularToolStripMenuItem
        '
        Me.RegularToolStripMenuItem.Name = "RegularToolStripMenuItem"
        Me.RegularToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.RegularToolStripMenuItem.Text = "Regular"
        Me.RegularToolStripMenuItem.Visible = False
        '
        'ShadowToolStripMenuItem
        '
        Me.ShadowToolStripMenuItem.Name = "ShadowToolStripMenuItem"
        Me.ShadowToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.ShadowToolStripMenuItem.Text = "Shadow"
        Me.ShadowToolStripMenuItem.Visible = False
        '
        'ReflectTextToolStripMenuItem
        '
        Me.ReflectTextToolStripMenuItem.Name = "ReflectTextToolStripMenuItem"
        Me.ReflectTextToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.ReflectTextToolStripMenuItem.Text = "Reflect"
        Me.ReflectTextToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(30, 22)
        Me.ToolStripLabel1.Text = "Size:"
        '
        'SizeBox
        '
        Me.SizeBox.Name = "SizeBox"
        Me.SizeBox.Size = New System.Drawing.Size(100, 25)
        Me.SizeBox.Text = "1"
        '
        'FontBox
        '
        Me.FontBox.BackColor = System.Drawing.SystemColors.Control
        Me.FontBox.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FontBox.Image = CType(resources.GetObject("FontBox.Image"), System.Drawing.Image)
        Me.FontBox.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FontBox.Name = "FontBox"
        Me.FontBox.Size = New System.Drawing.Size(23, 22)
        Me.FontBox.ToolTipText = "Font Dialog"
        '
        'myForeColor
        '
        Me.myForeColor.BackColor = System.Drawing.Color.Black
        Me.myForeColor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.myForeColor.Enabled = False
        Me.myForeColor.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.myForeColor.Name = "myForeColor"
        Me.myForeColor.Size = New System.Drawing.Size(23, 22)
        Me.myForeColor.ToolTipText = "Foreground brush"
        '
        'myBackColor
        '
        Me.myBackColor.BackColor = System.Drawing.Color.Gray
        Me.myBackColor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.myBackColor.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.myBackColor.Name = "myBackColor"
        Me.myBackColor.Size = New System.Drawing.Size(23, 22)
        Me.myBackColor.ToolTipText = "Background brush"
        '
        'ToolStripStyle
        '
        Me.ToolStripStyle.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NoStyleToolStripMenuItem, Me.GradientToolStripMenuItem, Me.TextureToolStripMenuItem})
        Me.ToolStripStyle.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripStyle.Name = "ToolStripStyle"
        Me.ToolStripStyle.Size = New System.Drawing.Size(44, 22)
        Me.ToolStripStyle.Text = "Style"
        Me.ToolStripStyle.Visible = False
        '
        'NoStyleToolStripMenuItem
        '
        Me.NoStyleToolStripMenuItem.Checked = True
        Me.NoStyleToolStripMenuItem.CheckOnClick = True
        Me.NoStyleToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.NoStyleToolStripMenuItem.Name = "NoStyleToolStripMenuItem"
        Me.NoStyleToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.NoStyleToolStripMenuItem.Text = "No Style"
        '
        'GradientToolStripMenuItem
        '
        Me.GradientToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HorizontalToolStripMenuItem, Me.VerticalToolStripMenuItem, Me.FDiagonalToolStripMenuItem, Me.BDiagonalToolStripMenuItem})
        Me.GradientToolStripMenuItem.Name = "GradientToolStripMenuItem"
        Me.GradientToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.GradientToolStripMenuItem.Text = "Gradient"
        '
        'HorizontalToolStripMenuItem
        '
        Me.HorizontalToolStripMenuItem.CheckOnClick = True
        Me.HorizontalToolStripMenuItem.Name = "HorizontalToolStripMenuItem"
        Me.HorizontalToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.HorizontalToolStripMenuItem.Text = "Horizontal"
        '
        'VerticalToolStripMenuItem
        '
        Me.VerticalToolStripMenuItem.CheckOnClick = True
        Me.VerticalToolStripMenuItem.Name = "VerticalToolStripMenuItem"
        Me.VerticalToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.VerticalToolStripMenuItem.Text = "Vertical"
        '
        'FDiagonalToolStripMenuItem
        '
        Me.FDiagonalToolStripMenuItem.Name = "FDiagonalToolStripMenuItem"
        Me.FDiagonalToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.FDiagonalToolStripMenuItem.Text = "Forward Diagonal"
        '
        'BDiagonalToolStripMenuItem
        '
        Me.BDiagonalToolStripMenuItem.Name = "BDiagonalToolStripMenuItem"
        Me.BDiagonalToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.BDiagonalToolStripMenuItem.Text = "Backward Diagonal"
        '
        'TextureToolStripMenuItem
        '
        Me.TextureToolStripMenuItem.Enabled = False
        Me.TextureToolStripMenuItem.Name = "TextureToolStripMenuItem"
        Me.TextureToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.TextureToolStripMenuItem.Text = "Texture"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(120, 25)
        Me.ToolStripTextBox1.Text = "Type text here"
        Me.ToolStripTextBox1.Visible = False
        '
        'BottomToolStripPanel
        '
        Me.BottomToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.BottomToolStripPanel.Name = "BottomToolStripPanel"
        Me.BottomToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.BottomToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.BottomToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'TopToolStripPanel
        '
        Me.TopToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.TopToolStripPanel.Name = "TopToolStripPanel"
        Me.TopToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.TopToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TopToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'RightToolStripPanel
        '
        Me.RightToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.RightToolStripPanel.Name = "RightToolStripPanel"
        Me.RightToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.RightToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RightToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'LeftToolStripPanel
        '
        Me.LeftToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.LeftToolStripPanel.Name = "LeftToolStripPanel"
        Me.LeftToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.LeftToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LeftToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'ContentPanel
        '
        Me.ContentPanel.Size = New System.Drawing.Size(150, 150)
        '
        'panelToolBox
        '
        Me.panelToolBox.Controls.Add(Me.Button1)
        Me.panelToolBox.Controls.Add(Me.ButCrop)
        Me.panelToolBox.Controls.Add(Me.ButHand)
        Me.panelToolBox.Controls.Add(Me.ButFloodfill)
        Me.panelToolBox.Controls.Add(Me.ButPolygon)
        Me.panelToolBox.Controls.Add(Me.ButMove)
        Me.panelToolBox.Controls.Add(Me.ButEllipse)
        Me.panelToolBox.Controls.Add(Me.ButReg)
        Me.panelToolBox.Controls.Add(Me.ButLine)
        Me.panelToolBox.Controls.Add(Me.ButTxt)
        Me.panelToolBox.Controls.Add(Me.ButBrush)
        Me.panelToolBox.Controls.Add(Me.ButPen)
        Me.panelToolBox.Controls.Add(Me.ButPicker)
        Me.panelToolBox.Controls.Add(Me.ButEraser)
        Me.panelToolBox.Controls.Add(Me.ButCursor)
        Me.panelToolBox.Controls.Add(Me.ButSelect)
        Me.panelToolBox.Dock = System.Windows.Forms.DockStyle.Left
        Me.panelToolBox.Location = New System.Drawing.Point(0, 49)
        Me.panelToolBox.Name = "panelToolBox"
        Me.panelToolBox.Size = New System.Drawing.Size(60, 386)
        Me.panelToolBox.TabIndex = 11
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(29, 200)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(29, 30)
        Me.Button1.TabIndex = 29
        Me.Button1.UseVisualStyleBackColor = True
        '
        'MDIParent1
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(562, 457)
        Me.Controls.Add(Me.panelToolBox)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "MDIParent1"
        Me.Text = "Obrenix PhotoEdit"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.panelToolBox.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
