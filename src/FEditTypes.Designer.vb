<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FEditTypes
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
        Me.TypesGrid = New System.Windows.Forms.DataGridView()
        Me.ButtonPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Delete_Button = New System.Windows.Forms.Button()
        Me.AddPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.NewEntryBox = New System.Windows.Forms.TextBox()
        Me.Add_Button = New System.Windows.Forms.Button()
        CType(Me.TypesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ButtonPanel.SuspendLayout()
        Me.AddPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'TypesGrid
        '
        ' Rows are added through the box below: Mono's grid fails when its new-row line is committed.
        Me.TypesGrid.AllowUserToAddRows = False
        Me.TypesGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.TypesGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TypesGrid.Name = "TypesGrid"
        Me.TypesGrid.RowHeadersVisible = False
        Me.TypesGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TypesGrid.TabIndex = 0
        '
        'ButtonPanel
        '
        Me.ButtonPanel.AutoSize = True
        Me.ButtonPanel.Controls.Add(Me.Cancel_Button)
        Me.ButtonPanel.Controls.Add(Me.OK_Button)
        Me.ButtonPanel.Controls.Add(Me.Delete_Button)
        Me.ButtonPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonPanel.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.ButtonPanel.Name = "ButtonPanel"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.TabIndex = 3
        Me.Cancel_Button.Text = "Cancel"
        '
        'OK_Button
        '
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.TabIndex = 2
        Me.OK_Button.Text = "OK"
        '
        'Delete_Button
        '
        Me.Delete_Button.Name = "Delete_Button"
        Me.Delete_Button.TabIndex = 1
        Me.Delete_Button.Text = "Delete"
        '
        'AddPanel
        '
        Me.AddPanel.AutoSize = True
        Me.AddPanel.Controls.Add(Me.NewEntryBox)
        Me.AddPanel.Controls.Add(Me.Add_Button)
        Me.AddPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.AddPanel.Name = "AddPanel"
        '
        'NewEntryBox
        '
        Me.NewEntryBox.Name = "NewEntryBox"
        Me.NewEntryBox.TabIndex = 4
        Me.NewEntryBox.Width = 200
        '
        'Add_Button
        '
        Me.Add_Button.Name = "Add_Button"
        Me.Add_Button.TabIndex = 5
        Me.Add_Button.Text = "Add"
        '
        'FEditTypes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(320, 360)
        Me.Controls.Add(Me.TypesGrid)
        Me.Controls.Add(Me.AddPanel)
        Me.Controls.Add(Me.ButtonPanel)
        Me.MinimizeBox = False
        Me.Name = "FEditTypes"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Edit List"
        CType(Me.TypesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ButtonPanel.ResumeLayout(False)
        Me.AddPanel.ResumeLayout(False)
        Me.AddPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TypesGrid As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Delete_Button As System.Windows.Forms.Button
    Friend WithEvents AddPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents NewEntryBox As System.Windows.Forms.TextBox
    Friend WithEvents Add_Button As System.Windows.Forms.Button
End Class
