<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ThumbnailGallery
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ImageContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ViewPhotoMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RenameImageMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintImageMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteImageMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ThumbnailPanel = New System.Windows.Forms.FlowLayoutPanel
        Me.ImageToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ImageContextMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageContextMenu
        '
        Me.ImageContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewPhotoMenuItem, Me.RenameImageMenuItem, Me.PrintImageMenuItem, Me.DeleteImageMenuItem})
        Me.ImageContextMenu.Name = ResourceStrings.aap(618662823)
        Me.ImageContextMenu.Size = New System.Drawing.Size(118, 92)
        '
        'ViewPhotoMenuItem
        '
        Me.ViewPhotoMenuItem.Name = ResourceStrings.aap(618670767)
        Me.ViewPhotoMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.ViewPhotoMenuItem.Text = ResourceStrings.aap(618670732)
        '
        'RenameImageMenuItem
        '
        Me.RenameImageMenuItem.Name = ResourceStrings.aap(618670715)
        Me.RenameImageMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.RenameImageMenuItem.Text = ResourceStrings.aap(618670686)
        '
        'PrintImageMenuItem
        '
        Me.PrintImageMenuItem.Name = ResourceStrings.aap(618670667)
        Me.PrintImageMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.PrintImageMenuItem.Text = ResourceStrings.aap(618665741)
        '
        'DeleteImageMenuItem
        '
        Me.DeleteImageMenuItem.Name = ResourceStrings.aap(618670633)
        Me.DeleteImageMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.DeleteImageMenuItem.Text = ResourceStrings.aap(618665910)
        '
        'ThumbnailPanel
        '
        Me.ThumbnailPanel.AllowDrop = True
        Me.ThumbnailPanel.AutoScroll = True
        Me.ThumbnailPanel.AutoSize = True
        Me.ThumbnailPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ThumbnailPanel.Location = New System.Drawing.Point(0, 0)
        Me.ThumbnailPanel.Name = ResourceStrings.aap(618670604)
        Me.ThumbnailPanel.Size = New System.Drawing.Size(600, 150)
        Me.ThumbnailPanel.TabIndex = 1
        '
        'ThumbnailGallery
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ThumbnailPanel)
        Me.Name = ResourceStrings.aap(618671096)
        Me.Size = New System.Drawing.Size(600, 150)
        Me.ImageContextMenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ImageContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ViewPhotoMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RenameImageMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintImageMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteImageMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThumbnailPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents ImageToolTip As System.Windows.Forms.ToolTip

End Class
