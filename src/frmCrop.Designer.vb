<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCrop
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ButOK = New System.Windows.Forms.Button()
        Me.NumerictxtX = New System.Windows.Forms.NumericUpDown()
        Me.NumerictxtY = New System.Windows.Forms.NumericUpDown()
        Me.NumerictxtWidth = New System.Windows.Forms.NumericUpDown()
        Me.NumerictxtHeight = New System.Windows.Forms.NumericUpDown()
        CType(Me.NumerictxtX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumerictxtY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumerictxtWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumerictxtHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(17, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "X:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(14, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(17, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Y:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(122, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Height:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(122, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Width:"
        '
        'ButOK
        '
        Me.ButOK.Location = New System.Drawing.Point(165, 88)
        Me.ButOK.Name = "ButOK"
        Me.ButOK.Size = New System.Drawing.Size(75, 23)
        Me.ButOK.TabIndex = 8
        Me.ButOK.Text = "&OK"
        Me.ButOK.UseVisualStyleBackColor = True
        '
        'NumerictxtX
        '
        Me.NumerictxtX.Location = New System.Drawing.Point(37, 25)
        Me.NumerictxtX.Name = "NumerictxtX"
        Me.NumerictxtX.Size = New System.Drawing.Size(62, 20)
        Me.NumerictxtX.TabIndex = 9
        '
        'NumerictxtY
        '
        Me.NumerictxtY.Location = New System.Drawing.Point(37, 51)
        Me.NumerictxtY.Name = "NumerictxtY"
        Me.NumerictxtY.Size = New System.Drawing.Size(62, 20)
        Me.NumerictxtY.TabIndex = 10
        '
        'NumerictxtWidth
        '
        Me.NumerictxtWidth.Location = New System.Drawing.Point(165, 25)
        Me.NumerictxtWidth.Name = "NumerictxtWidth"
        Me.NumerictxtWidth.Size = New System.Drawing.Size(62, 20)
        Me.NumerictxtWidth.TabIndex = 11
        '
        'NumerictxtHeight
        '
        Me.NumerictxtHeight.Location = New System.Drawing.Point(165, 51)
        Me.NumerictxtHeight.Name = "NumerictxtHeight"
        Me.NumerictxtHeight.Size = New System.Drawing.Size(62, 20)
        Me.NumerictxtHeight.TabIndex = 12
        '
        'frmCrop
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(252, 123)
        Me.Controls.Add(Me.NumerictxtHeight)
        Me.Controls.Add(Me.NumerictxtWidth)
        Me.Controls.Add(Me.NumerictxtY)
        Me.Controls.Add(Me.NumerictxtX)
        Me.Controls.Add(Me.ButOK)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCrop"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Crop"
        Me.TopMost = True
        CType(Me.NumerictxtX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumerictxtY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumerictxtWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumerictxtHeight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ButOK As System.Windows.Forms.Button
    Friend WithEvents NumerictxtX As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumerictxtY As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumerictxtWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumerictxtHeight As System.Windows.Forms.NumericUpDown
End Class
