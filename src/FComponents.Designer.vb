<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FComponents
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
        Me.components = New System.ComponentModel.Container()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtGrain = New System.Windows.Forms.TextBox()
        Me.cboManufacturer = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtModel = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.tpPurchase = New System.Windows.Forms.TabPage()
        Me.txtPurchasePrice = New System.Windows.Forms.TextBox()
        Me.txtPurchaseInformation = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.DateControl1 = New DateControl()
        Me.tpDescription = New System.Windows.Forms.TabPage()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.tpDetail = New System.Windows.Forms.TabPage()
        Me.txtWebsite = New System.Windows.Forms.TextBox()
        Me.txtLotNumber = New System.Windows.Forms.TextBox()
        Me.txtYear = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.cboStorageLocation = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.FilmstripWrapper1 = New PhotoBrowser()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tpPurchase.SuspendLayout()
        Me.tpDescription.SuspendLayout()
        Me.tpDetail.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton4})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(803, 25)
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = ImageResources.Get2DoWithPicturesBitmap()
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(95, 22)
        Me.ToolStripButton1.Text = "Save and Close"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = ImageResources.GetNew32x32Bitmap()
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(129, 22)
        Me.ToolStripButton2.Text = "Save and Create New"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = ImageResources.GetRemove48x48Bitmap()
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(62, 22)
        Me.ToolStripButton3.Text = "Report"
        Me.ToolStripButton3.ToolTipText = "Displays a report of the item or setup"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Image = ImageResources.GetAcceptDatabaseBitmap()
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(52, 22)
        Me.ToolStripButton4.Text = "Close"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.txtGrain)
        Me.GroupBox1.Controls.Add(Me.cboManufacturer)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtName)
        Me.GroupBox1.Controls.Add(Me.txtModel)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(304, 260)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "DESCRIPTION"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(48, 125)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Quantity"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(97, 122)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(201, 20)
        Me.TextBox1.TabIndex = 14
        Me.TextBox1.Tag = "Quantity"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(59, 99)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(32, 13)
        Me.Label17.TabIndex = 10
        Me.Label17.Text = "Grain"
        '
        'txtGrain
        '
        Me.txtGrain.Location = New System.Drawing.Point(97, 96)
        Me.txtGrain.Name = "txtGrain"
        Me.txtGrain.Size = New System.Drawing.Size(201, 20)
        Me.txtGrain.TabIndex = 11
        Me.txtGrain.Tag = "Grain"
        '
        'cboManufacturer
        '
        Me.cboManufacturer.FormattingEnabled = True
        Me.cboManufacturer.Location = New System.Drawing.Point(97, 43)
        Me.cboManufacturer.Name = "cboManufacturer"
        Me.cboManufacturer.Size = New System.Drawing.Size(201, 21)
        Me.cboManufacturer.TabIndex = 5
        Me.cboManufacturer.Tag = "Manufacturer"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(56, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Name"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(0, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Manufacturer"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(55, 73)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Model"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(97, 17)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(201, 20)
        Me.txtName.TabIndex = 1
        '
        'txtModel
        '
        Me.txtModel.Location = New System.Drawing.Point(97, 70)
        Me.txtModel.Name = "txtModel"
        Me.txtModel.Size = New System.Drawing.Size(201, 20)
        Me.txtModel.TabIndex = 7
        Me.txtModel.Tag = "Model"
        '
        'Button1
        '
        Me.Button1.BackgroundImage = ImageResources.GetProp16x16Bitmap()
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button1.Location = New System.Drawing.Point(104, 56)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(20, 20)
        Me.Button1.TabIndex = 19
        Me.Button1.TabStop = False
        Me.Button1.Tag = "txtPurchaseInformation"
        Me.ToolTip1.SetToolTip(Me.Button1, "Choose from previously entered items")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackgroundImage = ImageResources.GetProp16x16Bitmap()
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button2.Location = New System.Drawing.Point(433, 86)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(20, 20)
        Me.Button2.TabIndex = 18
        Me.Button2.TabStop = False
        Me.Button2.Tag = "txtWebsite"
        Me.ToolTip1.SetToolTip(Me.Button2, "Choose from previously entered items")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'tpPurchase
        '
        Me.tpPurchase.BackColor = System.Drawing.SystemColors.Control
        Me.tpPurchase.Controls.Add(Me.Button1)
        Me.tpPurchase.Controls.Add(Me.txtPurchasePrice)
        Me.tpPurchase.Controls.Add(Me.txtPurchaseInformation)
        Me.tpPurchase.Controls.Add(Me.Label12)
        Me.tpPurchase.Controls.Add(Me.Label13)
        Me.tpPurchase.Controls.Add(Me.Label14)
        Me.tpPurchase.Controls.Add(Me.DateControl1)
        Me.tpPurchase.Location = New System.Drawing.Point(4, 22)
        Me.tpPurchase.Name = "tpPurchase"
        Me.tpPurchase.Padding = New System.Windows.Forms.Padding(3)
        Me.tpPurchase.Size = New System.Drawing.Size(459, 234)
        Me.tpPurchase.TabIndex = 2
        Me.tpPurchase.Text = "PURCHASE DETAIL"
        '
        'txtPurchasePrice
        '
        Me.txtPurchasePrice.Location = New System.Drawing.Point(130, 11)
        Me.txtPurchasePrice.Name = "txtPurchasePrice"
        Me.txtPurchasePrice.Size = New System.Drawing.Size(118, 20)
        Me.txtPurchasePrice.TabIndex = 9
        Me.txtPurchasePrice.Tag = "Purchase Price"
        '
        'txtPurchaseInformation
        '
        Me.txtPurchaseInformation.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPurchaseInformation.Location = New System.Drawing.Point(130, 37)
        Me.txtPurchaseInformation.Multiline = True
        Me.txtPurchaseInformation.Name = "txtPurchaseInformation"
        Me.txtPurchaseInformation.Size = New System.Drawing.Size(323, 165)
        Me.txtPurchaseInformation.TabIndex = 13
        Me.txtPurchaseInformation.Tag = "Purchase Details"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(285, 14)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(30, 13)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "Date"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(45, 14)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(79, 13)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "Purchase Price"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(65, 40)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(59, 13)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "DESCRIPTION"
        '
        'DateControl1
        '
        Me.DateControl1.Location = New System.Drawing.Point(321, 11)
        Me.DateControl1.Name = "DateControl1"
        Me.DateControl1.Size = New System.Drawing.Size(132, 20)
        Me.DateControl1.TabIndex = 11
        Me.DateControl1.Tag = "Purchased on"
        '
        'tpDescription
        '
        Me.tpDescription.BackColor = System.Drawing.SystemColors.Control
        Me.tpDescription.Controls.Add(Me.txtDescription)
        Me.tpDescription.Location = New System.Drawing.Point(4, 22)
        Me.tpDescription.Name = "tpDescription"
        Me.tpDescription.Padding = New System.Windows.Forms.Padding(3)
        Me.tpDescription.Size = New System.Drawing.Size(459, 234)
        Me.tpDescription.TabIndex = 1
        Me.tpDescription.Text = "Description"
        '
        'txtDescription
        '
        Me.txtDescription.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescription.Location = New System.Drawing.Point(7, 7)
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescription.Size = New System.Drawing.Size(446, 221)
        Me.txtDescription.TabIndex = 0
        Me.txtDescription.Tag = "Description"
        '
        'tpDetail
        '
        Me.tpDetail.Controls.Add(Me.Button2)
        Me.tpDetail.Controls.Add(Me.txtWebsite)
        Me.tpDetail.Controls.Add(Me.txtLotNumber)
        Me.tpDetail.Controls.Add(Me.txtYear)
        Me.tpDetail.Controls.Add(Me.Label26)
        Me.tpDetail.Controls.Add(Me.Label7)
        Me.tpDetail.Controls.Add(Me.Label21)
        Me.tpDetail.Controls.Add(Me.cboStorageLocation)
        Me.tpDetail.Controls.Add(Me.Label20)
        Me.tpDetail.Location = New System.Drawing.Point(4, 22)
        Me.tpDetail.Name = "tpDetail"
        Me.tpDetail.Padding = New System.Windows.Forms.Padding(3)
        Me.tpDetail.Size = New System.Drawing.Size(459, 234)
        Me.tpDetail.TabIndex = 0
        Me.tpDetail.Text = "DETAIL"
        '
        'txtWebsite
        '
        Me.txtWebsite.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtWebsite.Location = New System.Drawing.Point(130, 86)
        Me.txtWebsite.Name = "txtWebsite"
        Me.txtWebsite.Size = New System.Drawing.Size(297, 20)
        Me.txtWebsite.TabIndex = 11
        Me.txtWebsite.Tag = "Website"
        '
        'txtLotNumber
        '
        Me.txtLotNumber.Location = New System.Drawing.Point(130, 60)
        Me.txtLotNumber.Name = "txtLotNumber"
        Me.txtLotNumber.Size = New System.Drawing.Size(323, 20)
        Me.txtLotNumber.TabIndex = 9
        Me.txtLotNumber.Tag = "Lot Number"
        '
        'txtYear
        '
        Me.txtYear.Location = New System.Drawing.Point(130, 34)
        Me.txtYear.Name = "txtYear"
        Me.txtYear.Size = New System.Drawing.Size(323, 20)
        Me.txtYear.TabIndex = 7
        Me.txtYear.Tag = "Year Manufactured"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(77, 89)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(46, 13)
        Me.Label26.TabIndex = 10
        Me.Label26.Text = "Website"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(62, 63)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(62, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Lot Number"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(26, 37)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(98, 13)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "Year Manufactured"
        '
        'cboStorageLocation
        '
        Me.cboStorageLocation.FormattingEnabled = True
        Me.cboStorageLocation.Location = New System.Drawing.Point(130, 6)
        Me.cboStorageLocation.Name = "cboStorageLocation"
        Me.cboStorageLocation.Size = New System.Drawing.Size(323, 21)
        Me.cboStorageLocation.TabIndex = 5
        Me.cboStorageLocation.Tag = "Storage Location"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(36, 9)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(88, 13)
        Me.Label20.TabIndex = 4
        Me.Label20.Text = "Storage Location"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tpDetail)
        Me.TabControl1.Controls.Add(Me.tpDescription)
        Me.TabControl1.Controls.Add(Me.tpPurchase)
        Me.TabControl1.Location = New System.Drawing.Point(322, 28)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(467, 260)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl1.TabIndex = 1
        '
        'FilmstripWrapper1
        '
        Me.FilmstripWrapper1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilmstripWrapper1.Location = New System.Drawing.Point(12, 294)
        Me.FilmstripWrapper1.Name = "FilmstripWrapper1"
        Me.FilmstripWrapper1.Size = New System.Drawing.Size(778, 153)
        Me.FilmstripWrapper1.TabIndex = 4
        '
        'FComponents
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(803, 459)
        Me.Controls.Add(Me.FilmstripWrapper1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.MinimumSize = New System.Drawing.Size(819, 493)
        Me.Name = "FComponents"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Component"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tpPurchase.ResumeLayout(False)
        Me.tpPurchase.PerformLayout()
        Me.tpDescription.ResumeLayout(False)
        Me.tpDescription.PerformLayout()
        Me.tpDetail.ResumeLayout(False)
        Me.tpDetail.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtModel As System.Windows.Forms.TextBox
    Friend WithEvents cboManufacturer As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtGrain As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tpPurchase As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtPurchasePrice As System.Windows.Forms.TextBox
    Friend WithEvents txtPurchaseInformation As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents DateControl1 As DateControl
    Friend WithEvents tpDescription As System.Windows.Forms.TabPage
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents tpDetail As System.Windows.Forms.TabPage
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents txtWebsite As System.Windows.Forms.TextBox
    Friend WithEvents txtLotNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtYear As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents cboStorageLocation As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents FilmstripWrapper1 As PhotoBrowser
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

End Class
