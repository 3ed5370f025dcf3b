<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PhotoBrowser
	Inherits System.Windows.Forms.UserControl

	'UserControl overrides dispose to clean up the component list.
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
		Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.Filmstrip1 = New ThumbnailGallery
		Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
		Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
		Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
		Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton
		Me.PreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.PrintAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
		Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
		Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
		Me.GroupBox1.SuspendLayout()
		Me.ToolStrip2.SuspendLayout()
		Me.SuspendLayout()
		'
		'OpenFileDialog1
		'
		Me.OpenFileDialog1.FileName = "OpenFileDialog1"
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.Filmstrip1)
		Me.GroupBox1.Controls.Add(Me.ToolStrip2)
		Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(719, 295)
		Me.GroupBox1.TabIndex = 4
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "Thumbnail"
		'
		'Filmstrip1
		'
		Me.Filmstrip1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.Filmstrip1.Location = New System.Drawing.Point(3, 41)
		Me.Filmstrip1.Name = "Filmstrip1"
		Me.Filmstrip1.Size = New System.Drawing.Size(713, 251)
		Me.Filmstrip1.TabIndex = 5
		'
		'ToolStrip2
		'
		Me.ToolStrip2.BackColor = System.Drawing.Color.Transparent
		Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
		Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton1, Me.ToolStripDropDownButton1, Me.ToolStripButton4, Me.ToolStripSeparator1, Me.ToolStripLabel1})
		Me.ToolStrip2.Location = New System.Drawing.Point(3, 16)
		Me.ToolStrip2.Name = "ToolStrip2"
		Me.ToolStrip2.Size = New System.Drawing.Size(713, 25)
		Me.ToolStrip2.TabIndex = 4
		Me.ToolStrip2.Text = "ToolStrip2"
		'
		'ToolStripButton3
		'
		Me.ToolStripButton3.Image = ImageResources.GetChecklistBitmap()
		Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.ToolStripButton3.Name = "ToolStripButton3"
		Me.ToolStripButton3.Size = New System.Drawing.Size(108, 22)
		Me.ToolStripButton3.Text = "Import photos"
		'
		'ToolStripButton1
		'
		Me.ToolStripButton1.Enabled = False
		Me.ToolStripButton1.Image = ImageResources.GetProp16x16Bitmap()
		Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.ToolStripButton1.Name = "ToolStripButton1"
		Me.ToolStripButton1.Size = New System.Drawing.Size(52, 22)
		Me.ToolStripButton1.Text = "View"
		'
		'ToolStripDropDownButton1
		'
		Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PreviewToolStripMenuItem, Me.PrintToolStripMenuItem, Me.PrintAllToolStripMenuItem})
		Me.ToolStripDropDownButton1.Image = ImageResources.GetRemoveBlue24Bitmap()
		Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
		Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(61, 22)
		Me.ToolStripDropDownButton1.Text = "Print..."
		'
		'PreviewToolStripMenuItem
		'
		Me.PreviewToolStripMenuItem.Enabled = False
		Me.PreviewToolStripMenuItem.Name = "PreviewToolStripMenuItem"
		Me.PreviewToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
		Me.PreviewToolStripMenuItem.Text = "Preview"
		'
		'PrintToolStripMenuItem
		'
		Me.PrintToolStripMenuItem.Enabled = False
		Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
		Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
		Me.PrintToolStripMenuItem.Text = "Print..."
		'
		'PrintAllToolStripMenuItem
		'
		Me.PrintAllToolStripMenuItem.Name = "PrintAllToolStripMenuItem"
		Me.PrintAllToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
		Me.PrintAllToolStripMenuItem.Text = "Print all..."
		'
		'ToolStripButton4
		'
		Me.ToolStripButton4.Enabled = False
		Me.ToolStripButton4.Image = ImageResources.GetNew32x32Bitmap()
		Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.ToolStripButton4.Name = "ToolStripButton4"
		Me.ToolStripButton4.Size = New System.Drawing.Size(60, 22)
		Me.ToolStripButton4.Text = "Delete"
		'
		'ToolStripSeparator1
		'
		Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
		Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
		'
		'ToolStripLabel1
		'
		Me.ToolStripLabel1.Name = "ToolStripLabel1"
		Me.ToolStripLabel1.Size = New System.Drawing.Size(381, 22)
		Me.ToolStripLabel1.Text = "Add photos using SHIFT + CTRL or CTRL + click on the choose file button"
		'
		'PhotoBrowser
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.Controls.Add(Me.GroupBox1)
		Me.Name = "CtlThumbnailBar"
		Me.Size = New System.Drawing.Size(719, 295)
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		Me.ToolStrip2.ResumeLayout(False)
		Me.ToolStrip2.PerformLayout()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
	Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
	Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
	Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
	Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
	Friend WithEvents Filmstrip1 As ThumbnailGallery
	Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
	Friend WithEvents PreviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents PrintAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
