<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FViewPhoto
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.PhotoToolStrip = New System.Windows.Forms.ToolStrip()
        Me.RotateButton = New System.Windows.Forms.ToolStripButton()
        Me.PreviewButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintButton = New System.Windows.Forms.ToolStripButton()
        Me.PhotoBox = New System.Windows.Forms.PictureBox()
        Me.PhotoDocument = New System.Drawing.Printing.PrintDocument()
        Me.PhotoToolStrip.SuspendLayout()
        CType(Me.PhotoBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PhotoToolStrip
        '
        Me.PhotoToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RotateButton, Me.PreviewButton, Me.PrintButton})
        Me.PhotoToolStrip.Name = "PhotoToolStrip"
        '
        'RotateButton
        '
        Me.RotateButton.Name = "RotateButton"
        Me.RotateButton.Text = "Rotate"
        '
        'PreviewButton
        '
        Me.PreviewButton.Name = "PreviewButton"
        Me.PreviewButton.Text = "Print Preview"
        '
        'PrintButton
        '
        Me.PrintButton.Name = "PrintButton"
        Me.PrintButton.Text = "Print"
        '
        'PhotoBox
        '
        Me.PhotoBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PhotoBox.Name = "PhotoBox"
        Me.PhotoBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'FViewPhoto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.PhotoBox)
        Me.Controls.Add(Me.PhotoToolStrip)
        Me.Name = "FViewPhoto"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Photo"
        Me.PhotoToolStrip.ResumeLayout(False)
        Me.PhotoToolStrip.PerformLayout()
        CType(Me.PhotoBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PhotoToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents RotateButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PreviewButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PhotoBox As System.Windows.Forms.PictureBox
    Friend WithEvents PhotoDocument As System.Drawing.Printing.PrintDocument
End Class
