<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FFirearm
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboManufacturer = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtModel = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboType = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboCaliber = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtSerialNumber = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cboStatus = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cboStorageLocation = New System.Windows.Forms.ComboBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tpDetails = New System.Windows.Forms.TabPage()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cboFinish = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cboSights = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cboStock = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtBarrelLength = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cboCondition = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cboCountryOfOrigin = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtRoundCount = New System.Windows.Forms.TextBox()
        Me.tpPurchase = New System.Windows.Forms.TabPage()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.DateControl1 = New DateControl()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtPurchasePrice = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtPurchasedFrom = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtEstimatedValue = New System.Windows.Forms.TextBox()
        Me.tpNotes = New System.Windows.Forms.TabPage()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.FilmstripWrapper1 = New PhotoBrowser()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tpDetails.SuspendLayout()
        Me.tpPurchase.SuspendLayout()
        Me.tpNotes.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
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
        Me.ToolStripButton2.Text = "Discard and Close"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = ImageResources.GetRemove48x48Bitmap()
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(62, 22)
        Me.ToolStripButton3.Text = "Report"
        Me.ToolStripButton3.ToolTipText = "Report"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Image = ImageResources.GetAcceptDatabaseBitmap()
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(52, 22)
        Me.ToolStripButton4.Text = "Help"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtName)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cboManufacturer)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtModel)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.cboType)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.cboCaliber)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtSerialNumber)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.cboStatus)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.cboStorageLocation)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(304, 260)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Firearm Information"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(80, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Name"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(110, 19)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(188, 20)
        Me.txtName.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(35, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Manufacturer"
        '
        'cboManufacturer
        '
        Me.cboManufacturer.FormattingEnabled = True
        Me.cboManufacturer.Location = New System.Drawing.Point(110, 45)
        Me.cboManufacturer.Name = "cboManufacturer"
        Me.cboManufacturer.Size = New System.Drawing.Size(188, 21)
        Me.cboManufacturer.TabIndex = 3
        Me.cboManufacturer.Tag = "Manufacturer"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(74, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Model"
        '
        'txtModel
        '
        Me.txtModel.Location = New System.Drawing.Point(110, 71)
        Me.txtModel.Name = "txtModel"
        Me.txtModel.Size = New System.Drawing.Size(188, 20)
        Me.txtModel.TabIndex = 5
        Me.txtModel.Tag = "Model"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(80, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Type"
        '
        'cboType
        '
        Me.cboType.FormattingEnabled = True
        Me.cboType.Location = New System.Drawing.Point(110, 97)
        Me.cboType.Name = "cboType"
        Me.cboType.Size = New System.Drawing.Size(188, 21)
        Me.cboType.TabIndex = 7
        Me.cboType.Tag = "Type"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(63, 126)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Caliber"
        '
        'cboCaliber
        '
        Me.cboCaliber.FormattingEnabled = True
        Me.cboCaliber.Location = New System.Drawing.Point(110, 123)
        Me.cboCaliber.Name = "cboCaliber"
        Me.cboCaliber.Size = New System.Drawing.Size(188, 21)
        Me.cboCaliber.TabIndex = 9
        Me.cboCaliber.Tag = "Caliber"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(29, 152)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Serial Number"
        '
        'txtSerialNumber
        '
        Me.txtSerialNumber.Location = New System.Drawing.Point(110, 149)
        Me.txtSerialNumber.Name = "txtSerialNumber"
        Me.txtSerialNumber.Size = New System.Drawing.Size(188, 20)
        Me.txtSerialNumber.TabIndex = 11
        Me.txtSerialNumber.Tag = "Serial Number"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(68, 178)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Status"
        '
        'cboStatus
        '
        Me.cboStatus.FormattingEnabled = True
        Me.cboStatus.Location = New System.Drawing.Point(110, 175)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Size = New System.Drawing.Size(188, 21)
        Me.cboStatus.TabIndex = 13
        Me.cboStatus.Tag = "Status"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 204)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(92, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Storage Location"
        '
        'cboStorageLocation
        '
        Me.cboStorageLocation.FormattingEnabled = True
        Me.cboStorageLocation.Location = New System.Drawing.Point(110, 201)
        Me.cboStorageLocation.Name = "cboStorageLocation"
        Me.cboStorageLocation.Size = New System.Drawing.Size(188, 21)
        Me.cboStorageLocation.TabIndex = 15
        Me.cboStorageLocation.Tag = "Storage Location"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tpDetails)
        Me.TabControl1.Controls.Add(Me.tpPurchase)
        Me.TabControl1.Controls.Add(Me.tpNotes)
        Me.TabControl1.Location = New System.Drawing.Point(322, 28)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(467, 260)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl1.TabIndex = 1
        '
        'tpDetails
        '
        Me.tpDetails.BackColor = System.Drawing.SystemColors.Control
        Me.tpDetails.Controls.Add(Me.Label9)
        Me.tpDetails.Controls.Add(Me.cboFinish)
        Me.tpDetails.Controls.Add(Me.Label10)
        Me.tpDetails.Controls.Add(Me.cboSights)
        Me.tpDetails.Controls.Add(Me.Label11)
        Me.tpDetails.Controls.Add(Me.cboStock)
        Me.tpDetails.Controls.Add(Me.Label12)
        Me.tpDetails.Controls.Add(Me.txtBarrelLength)
        Me.tpDetails.Controls.Add(Me.Label13)
        Me.tpDetails.Controls.Add(Me.cboCondition)
        Me.tpDetails.Controls.Add(Me.Label14)
        Me.tpDetails.Controls.Add(Me.cboCountryOfOrigin)
        Me.tpDetails.Controls.Add(Me.Label15)
        Me.tpDetails.Controls.Add(Me.txtRoundCount)
        Me.tpDetails.Location = New System.Drawing.Point(4, 22)
        Me.tpDetails.Name = "tpDetails"
        Me.tpDetails.Padding = New System.Windows.Forms.Padding(3)
        Me.tpDetails.Size = New System.Drawing.Size(459, 234)
        Me.tpDetails.TabIndex = 0
        Me.tpDetails.Text = "Details"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(88, 14)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Finish"
        '
        'cboFinish
        '
        Me.cboFinish.FormattingEnabled = True
        Me.cboFinish.Location = New System.Drawing.Point(130, 11)
        Me.cboFinish.Name = "cboFinish"
        Me.cboFinish.Size = New System.Drawing.Size(323, 21)
        Me.cboFinish.TabIndex = 1
        Me.cboFinish.Tag = "Finish"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(88, 41)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(36, 13)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Sights"
        '
        'cboSights
        '
        Me.cboSights.FormattingEnabled = True
        Me.cboSights.Location = New System.Drawing.Point(130, 38)
        Me.cboSights.Name = "cboSights"
        Me.cboSights.Size = New System.Drawing.Size(323, 21)
        Me.cboSights.TabIndex = 3
        Me.cboSights.Tag = "Sights"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(94, 68)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(30, 13)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "Stock"
        '
        'cboStock
        '
        Me.cboStock.FormattingEnabled = True
        Me.cboStock.Location = New System.Drawing.Point(130, 65)
        Me.cboStock.Name = "cboStock"
        Me.cboStock.Size = New System.Drawing.Size(323, 21)
        Me.cboStock.TabIndex = 5
        Me.cboStock.Tag = "Stock"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(49, 95)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(75, 13)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Barrel Length"
        '
        'txtBarrelLength
        '
        Me.txtBarrelLength.Location = New System.Drawing.Point(130, 92)
        Me.txtBarrelLength.Name = "txtBarrelLength"
        Me.txtBarrelLength.Size = New System.Drawing.Size(323, 20)
        Me.txtBarrelLength.TabIndex = 7
        Me.txtBarrelLength.Tag = "Barrel Length"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(72, 122)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(52, 13)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "Condition"
        '
        'cboCondition
        '
        Me.cboCondition.FormattingEnabled = True
        Me.cboCondition.Location = New System.Drawing.Point(130, 119)
        Me.cboCondition.Name = "cboCondition"
        Me.cboCondition.Size = New System.Drawing.Size(323, 21)
        Me.cboCondition.TabIndex = 9
        Me.cboCondition.Tag = "Condition"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(27, 149)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(97, 13)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "Country of Origin"
        '
        'cboCountryOfOrigin
        '
        Me.cboCountryOfOrigin.FormattingEnabled = True
        Me.cboCountryOfOrigin.Location = New System.Drawing.Point(130, 146)
        Me.cboCountryOfOrigin.Name = "cboCountryOfOrigin"
        Me.cboCountryOfOrigin.Size = New System.Drawing.Size(323, 21)
        Me.cboCountryOfOrigin.TabIndex = 11
        Me.cboCountryOfOrigin.Tag = "Country of Origin"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(60, 176)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(64, 13)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "Round Count"
        '
        'txtRoundCount
        '
        Me.txtRoundCount.Location = New System.Drawing.Point(130, 173)
        Me.txtRoundCount.Name = "txtRoundCount"
        Me.txtRoundCount.Size = New System.Drawing.Size(323, 20)
        Me.txtRoundCount.TabIndex = 13
        Me.txtRoundCount.Tag = "Round Count"
        '
        'tpPurchase
        '
        Me.tpPurchase.BackColor = System.Drawing.SystemColors.Control
        Me.tpPurchase.Controls.Add(Me.Label16)
        Me.tpPurchase.Controls.Add(Me.DateControl1)
        Me.tpPurchase.Controls.Add(Me.Label17)
        Me.tpPurchase.Controls.Add(Me.txtPurchasePrice)
        Me.tpPurchase.Controls.Add(Me.Label18)
        Me.tpPurchase.Controls.Add(Me.txtPurchasedFrom)
        Me.tpPurchase.Controls.Add(Me.Button1)
        Me.tpPurchase.Controls.Add(Me.Label19)
        Me.tpPurchase.Controls.Add(Me.txtEstimatedValue)
        Me.tpPurchase.Location = New System.Drawing.Point(4, 22)
        Me.tpPurchase.Name = "tpPurchase"
        Me.tpPurchase.Padding = New System.Windows.Forms.Padding(3)
        Me.tpPurchase.Size = New System.Drawing.Size(459, 234)
        Me.tpPurchase.TabIndex = 1
        Me.tpPurchase.Text = "Purchase"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(55, 14)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(69, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Purchased on"
        '
        'DateControl1
        '
        Me.DateControl1.Location = New System.Drawing.Point(130, 11)
        Me.DateControl1.Name = "DateControl1"
        Me.DateControl1.Size = New System.Drawing.Size(126, 20)
        Me.DateControl1.TabIndex = 1
        Me.DateControl1.Tag = "Purchased on"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(44, 41)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(80, 13)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "Purchase Price"
        '
        'txtPurchasePrice
        '
        Me.txtPurchasePrice.Location = New System.Drawing.Point(130, 38)
        Me.txtPurchasePrice.Name = "txtPurchasePrice"
        Me.txtPurchasePrice.Size = New System.Drawing.Size(323, 20)
        Me.txtPurchasePrice.TabIndex = 3
        Me.txtPurchasePrice.Tag = "Purchase Price"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(44, 68)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 13)
        Me.Label18.TabIndex = 4
        Me.Label18.Text = "Purchased From"
        '
        'txtPurchasedFrom
        '
        Me.txtPurchasedFrom.Location = New System.Drawing.Point(130, 65)
        Me.txtPurchasedFrom.Name = "txtPurchasedFrom"
        Me.txtPurchasedFrom.Size = New System.Drawing.Size(297, 20)
        Me.txtPurchasedFrom.TabIndex = 5
        Me.txtPurchasedFrom.Tag = "Purchased From"
        '
        'Button1
        '
        Me.Button1.BackgroundImage = ImageResources.GetProp16x16Bitmap()
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button1.Location = New System.Drawing.Point(433, 65)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(20, 20)
        Me.Button1.TabIndex = 51
        Me.Button1.TabStop = False
        Me.Button1.Tag = "txtPurchasedFrom"
        Me.ToolTip1.SetToolTip(Me.Button1, "Choose from previously entered items")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(38, 95)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(86, 13)
        Me.Label19.TabIndex = 6
        Me.Label19.Text = "Estimated Value"
        '
        'txtEstimatedValue
        '
        Me.txtEstimatedValue.Location = New System.Drawing.Point(130, 92)
        Me.txtEstimatedValue.Name = "txtEstimatedValue"
        Me.txtEstimatedValue.Size = New System.Drawing.Size(323, 20)
        Me.txtEstimatedValue.TabIndex = 7
        Me.txtEstimatedValue.Tag = "Estimated Value"
        '
        'tpNotes
        '
        Me.tpNotes.BackColor = System.Drawing.SystemColors.Control
        Me.tpNotes.Controls.Add(Me.txtNotes)
        Me.tpNotes.Location = New System.Drawing.Point(4, 22)
        Me.tpNotes.Name = "tpNotes"
        Me.tpNotes.Padding = New System.Windows.Forms.Padding(3)
        Me.tpNotes.Size = New System.Drawing.Size(459, 234)
        Me.tpNotes.TabIndex = 2
        Me.tpNotes.Text = "Notes"
        '
        'txtNotes
        '
        Me.txtNotes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNotes.Location = New System.Drawing.Point(6, 6)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Size = New System.Drawing.Size(444, 222)
        Me.txtNotes.TabIndex = 0
        Me.txtNotes.Tag = "Notes"
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.StripAmpersands = True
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
        'FFirearm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(803, 459)
        Me.Controls.Add(Me.FilmstripWrapper1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.MinimumSize = New System.Drawing.Size(819, 493)
        Me.Name = "FFirearm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Firearm"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.tpDetails.ResumeLayout(False)
        Me.tpDetails.PerformLayout()
        Me.tpPurchase.ResumeLayout(False)
        Me.tpPurchase.PerformLayout()
        Me.tpNotes.ResumeLayout(False)
        Me.tpNotes.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboManufacturer As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtModel As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboType As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboCaliber As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtSerialNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboStatus As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cboStorageLocation As System.Windows.Forms.ComboBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tpDetails As System.Windows.Forms.TabPage
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cboFinish As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cboSights As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cboStock As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtBarrelLength As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cboCondition As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cboCountryOfOrigin As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtRoundCount As System.Windows.Forms.TextBox
    Friend WithEvents tpPurchase As System.Windows.Forms.TabPage
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents DateControl1 As DateControl
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtPurchasePrice As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtPurchasedFrom As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtEstimatedValue As System.Windows.Forms.TextBox
    Friend WithEvents tpNotes As System.Windows.Forms.TabPage
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents FilmstripWrapper1 As PhotoBrowser
End Class
