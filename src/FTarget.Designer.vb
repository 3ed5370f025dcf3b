<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FTarget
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
        Me.cboLocation = New System.Windows.Forms.ComboBox()
        Me.DateControl1 = New DateControl()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtShotsFired = New System.Windows.Forms.TextBox()
        Me.cboTargetType = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtDistance = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtScore = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tpShooter = New System.Windows.Forms.TabPage()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtWitness = New System.Windows.Forms.TextBox()
        Me.cboRanking = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.cboAssignedTo = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.tpEquipment = New System.Windows.Forms.TabPage()
        Me.clbAccessories = New ItemClickListBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboAssociatedWithAmmo = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboAssociatedWithFirearm = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tpDescription = New System.Windows.Forms.TabPage()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.tpConditions = New System.Windows.Forms.TabPage()
        Me.txtTemperature = New System.Windows.Forms.TextBox()
        Me.txtWindSpeed = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cboWindDirection = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cboFiringDirection = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cboLight = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.FilmstripWrapper1 = New PhotoBrowser()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tpShooter.SuspendLayout()
        Me.tpEquipment.SuspendLayout()
        Me.tpDescription.SuspendLayout()
        Me.tpConditions.SuspendLayout()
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
        Me.GroupBox1.Controls.Add(Me.cboLocation)
        Me.GroupBox1.Controls.Add(Me.DateControl1)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.txtShotsFired)
        Me.GroupBox1.Controls.Add(Me.cboTargetType)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtDistance)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtScore)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtName)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(304, 260)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Target Information"
        '
        'cboLocation
        '
        Me.cboLocation.FormattingEnabled = True
        Me.cboLocation.Location = New System.Drawing.Point(96, 123)
        Me.cboLocation.Name = "cboLocation"
        Me.cboLocation.Size = New System.Drawing.Size(201, 21)
        Me.cboLocation.TabIndex = 9
        Me.cboLocation.Tag = "Location"
        '
        'DateControl1
        '
        Me.DateControl1.Location = New System.Drawing.Point(97, 45)
        Me.DateControl1.Name = "DateControl1"
        Me.DateControl1.Size = New System.Drawing.Size(126, 20)
        Me.DateControl1.TabIndex = 3
        Me.DateControl1.Tag = "Date"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(31, 100)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(60, 13)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "Distance to"
        '
        'txtShotsFired
        '
        Me.txtShotsFired.Location = New System.Drawing.Point(97, 97)
        Me.txtShotsFired.Name = "txtShotsFired"
        Me.txtShotsFired.Size = New System.Drawing.Size(201, 20)
        Me.txtShotsFired.TabIndex = 7
        Me.txtShotsFired.Tag = "Distance to"
        '
        'cboTargetType
        '
        Me.cboTargetType.FormattingEnabled = True
        Me.cboTargetType.Location = New System.Drawing.Point(97, 175)
        Me.cboTargetType.Name = "cboTargetType"
        Me.cboTargetType.Size = New System.Drawing.Size(201, 21)
        Me.cboTargetType.TabIndex = 13
        Me.cboTargetType.Tag = "Target type"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(26, 178)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(65, 13)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "Target type"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(42, 152)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Distance"
        '
        'txtDistance
        '
        Me.txtDistance.Location = New System.Drawing.Point(97, 149)
        Me.txtDistance.Name = "txtDistance"
        Me.txtDistance.Size = New System.Drawing.Size(201, 20)
        Me.txtDistance.TabIndex = 11
        Me.txtDistance.Tag = "Distance"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(42, 126)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Location"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(56, 74)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Shots"
        '
        'txtScore
        '
        Me.txtScore.Location = New System.Drawing.Point(97, 71)
        Me.txtScore.Name = "txtScore"
        Me.txtScore.Size = New System.Drawing.Size(201, 20)
        Me.txtScore.TabIndex = 5
        Me.txtScore.Tag = "Shots"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(56, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Name"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(97, 19)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(201, 20)
        Me.txtName.TabIndex = 1
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(61, 48)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(30, 13)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Date"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tpShooter)
        Me.TabControl1.Controls.Add(Me.tpEquipment)
        Me.TabControl1.Controls.Add(Me.tpDescription)
        Me.TabControl1.Controls.Add(Me.tpConditions)
        Me.TabControl1.Location = New System.Drawing.Point(322, 28)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(467, 260)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl1.TabIndex = 1
        '
        'tpShooter
        '
        Me.tpShooter.BackColor = System.Drawing.SystemColors.Control
        Me.tpShooter.Controls.Add(Me.Button2)
        Me.tpShooter.Controls.Add(Me.Label16)
        Me.tpShooter.Controls.Add(Me.txtWitness)
        Me.tpShooter.Controls.Add(Me.cboRanking)
        Me.tpShooter.Controls.Add(Me.Label20)
        Me.tpShooter.Controls.Add(Me.TextBox4)
        Me.tpShooter.Controls.Add(Me.Label21)
        Me.tpShooter.Controls.Add(Me.TextBox5)
        Me.tpShooter.Controls.Add(Me.Label22)
        Me.tpShooter.Controls.Add(Me.cboAssignedTo)
        Me.tpShooter.Controls.Add(Me.Label19)
        Me.tpShooter.Location = New System.Drawing.Point(4, 22)
        Me.tpShooter.Name = "tpShooter"
        Me.tpShooter.Padding = New System.Windows.Forms.Padding(3)
        Me.tpShooter.Size = New System.Drawing.Size(459, 234)
        Me.tpShooter.TabIndex = 0
        Me.tpShooter.Text = "Shooter"
        '
        'Button2
        '
        Me.Button2.BackgroundImage = ImageResources.GetProp16x16Bitmap()
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button2.Location = New System.Drawing.Point(433, 117)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(20, 20)
        Me.Button2.TabIndex = 19
        Me.Button2.TabStop = False
        Me.Button2.Tag = "txtWitness"
        Me.ToolTip1.SetToolTip(Me.Button2, "Select witness")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(79, 120)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label16.Size = New System.Drawing.Size(45, 13)
        Me.Label16.TabIndex = 8
        Me.Label16.Text = "Witness"
        '
        'txtWitness
        '
        Me.txtWitness.Location = New System.Drawing.Point(130, 117)
        Me.txtWitness.Name = "txtWitness"
        Me.txtWitness.Size = New System.Drawing.Size(297, 20)
        Me.txtWitness.TabIndex = 9
        Me.txtWitness.Tag = "Witness"
        '
        'cboRanking
        '
        Me.cboRanking.FormattingEnabled = True
        Me.cboRanking.Location = New System.Drawing.Point(130, 38)
        Me.cboRanking.Name = "cboRanking"
        Me.cboRanking.Size = New System.Drawing.Size(323, 21)
        Me.cboRanking.TabIndex = 3
        Me.cboRanking.Tag = "Ranking"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(88, 94)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label20.Size = New System.Drawing.Size(36, 13)
        Me.Label20.TabIndex = 6
        Me.Label20.Text = "Range"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(130, 91)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(323, 20)
        Me.TextBox4.TabIndex = 7
        Me.TextBox4.Tag = "Range"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(94, 68)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label21.Size = New System.Drawing.Size(30, 13)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "Club"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(130, 65)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(323, 20)
        Me.TextBox5.TabIndex = 5
        Me.TextBox5.Tag = "Club"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(77, 41)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label22.Size = New System.Drawing.Size(47, 13)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "Ranking"
        '
        'cboAssignedTo
        '
        Me.cboAssignedTo.FormattingEnabled = True
        Me.cboAssignedTo.Location = New System.Drawing.Point(130, 11)
        Me.cboAssignedTo.Name = "cboAssignedTo"
        Me.cboAssignedTo.Size = New System.Drawing.Size(323, 21)
        Me.cboAssignedTo.TabIndex = 1
        Me.cboAssignedTo.Tag = "Shooter"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(80, 14)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(44, 13)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Shooter"
        '
        'tpEquipment
        '
        Me.tpEquipment.BackColor = System.Drawing.SystemColors.Control
        Me.tpEquipment.Controls.Add(Me.clbAccessories)
        Me.tpEquipment.Controls.Add(Me.Label4)
        Me.tpEquipment.Controls.Add(Me.cboAssociatedWithAmmo)
        Me.tpEquipment.Controls.Add(Me.Label1)
        Me.tpEquipment.Controls.Add(Me.cboAssociatedWithFirearm)
        Me.tpEquipment.Controls.Add(Me.Label2)
        Me.tpEquipment.Location = New System.Drawing.Point(4, 22)
        Me.tpEquipment.Name = "tpEquipment"
        Me.tpEquipment.Padding = New System.Windows.Forms.Padding(3)
        Me.tpEquipment.Size = New System.Drawing.Size(459, 234)
        Me.tpEquipment.TabIndex = 1
        Me.tpEquipment.Text = "Equipment"
        '
        'clbAccessories
        '
        Me.clbAccessories.CheckOnClick = True
        Me.clbAccessories.FormattingEnabled = True
        Me.clbAccessories.Location = New System.Drawing.Point(130, 65)
        Me.clbAccessories.Name = "clbAccessories"
        Me.clbAccessories.Size = New System.Drawing.Size(323, 169)
        Me.clbAccessories.TabIndex = 5
        Me.clbAccessories.Tag = "Accessories"
        Me.clbAccessories.ThreeDCheckBoxes = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(60, 65)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Accessories"
        '
        'cboAssociatedWithAmmo
        '
        Me.cboAssociatedWithAmmo.FormattingEnabled = True
        Me.cboAssociatedWithAmmo.Location = New System.Drawing.Point(130, 38)
        Me.cboAssociatedWithAmmo.Name = "cboAssociatedWithAmmo"
        Me.cboAssociatedWithAmmo.Size = New System.Drawing.Size(323, 21)
        Me.cboAssociatedWithAmmo.TabIndex = 3
        Me.cboAssociatedWithAmmo.Tag = "Ammunition"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(63, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Associated"
        '
        'cboAssociatedWithFirearm
        '
        Me.cboAssociatedWithFirearm.FormattingEnabled = True
        Me.cboAssociatedWithFirearm.Location = New System.Drawing.Point(130, 11)
        Me.cboAssociatedWithFirearm.Name = "cboAssociatedWithFirearm"
        Me.cboAssociatedWithFirearm.Size = New System.Drawing.Size(323, 21)
        Me.cboAssociatedWithFirearm.TabIndex = 1
        Me.cboAssociatedWithFirearm.Tag = "Firearm"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(83, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Firearm"
        '
        'tpDescription
        '
        Me.tpDescription.BackColor = System.Drawing.SystemColors.Control
        Me.tpDescription.Controls.Add(Me.TextBox12)
        Me.tpDescription.Location = New System.Drawing.Point(4, 22)
        Me.tpDescription.Name = "tpDescription"
        Me.tpDescription.Padding = New System.Windows.Forms.Padding(3)
        Me.tpDescription.Size = New System.Drawing.Size(459, 234)
        Me.tpDescription.TabIndex = 2
        Me.tpDescription.Text = "Description"
        '
        'TextBox12
        '
        Me.TextBox12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox12.Location = New System.Drawing.Point(6, 6)
        Me.TextBox12.Multiline = True
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox12.Size = New System.Drawing.Size(444, 222)
        Me.TextBox12.TabIndex = 0
        Me.TextBox12.Tag = "Description"
        '
        'tpConditions
        '
        Me.tpConditions.BackColor = System.Drawing.SystemColors.Control
        Me.tpConditions.Controls.Add(Me.txtTemperature)
        Me.tpConditions.Controls.Add(Me.txtWindSpeed)
        Me.tpConditions.Controls.Add(Me.Label13)
        Me.tpConditions.Controls.Add(Me.cboWindDirection)
        Me.tpConditions.Controls.Add(Me.Label11)
        Me.tpConditions.Controls.Add(Me.Label10)
        Me.tpConditions.Controls.Add(Me.cboFiringDirection)
        Me.tpConditions.Controls.Add(Me.Label9)
        Me.tpConditions.Controls.Add(Me.cboLight)
        Me.tpConditions.Controls.Add(Me.Label8)
        Me.tpConditions.Location = New System.Drawing.Point(4, 22)
        Me.tpConditions.Name = "tpConditions"
        Me.tpConditions.Size = New System.Drawing.Size(459, 234)
        Me.tpConditions.TabIndex = 3
        Me.tpConditions.Text = "Conditions"
        '
        'txtTemperature
        '
        Me.txtTemperature.Location = New System.Drawing.Point(130, 122)
        Me.txtTemperature.Name = "txtTemperature"
        Me.txtTemperature.Size = New System.Drawing.Size(323, 20)
        Me.txtTemperature.TabIndex = 9
        Me.txtTemperature.Tag = "Temperature"
        '
        'txtWindSpeed
        '
        Me.txtWindSpeed.Location = New System.Drawing.Point(130, 65)
        Me.txtWindSpeed.Name = "txtWindSpeed"
        Me.txtWindSpeed.Size = New System.Drawing.Size(323, 20)
        Me.txtWindSpeed.TabIndex = 5
        Me.txtWindSpeed.Tag = "Wind Speed"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(57, 122)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label13.Size = New System.Drawing.Size(67, 13)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "Temperature"
        '
        'cboWindDirection
        '
        Me.cboWindDirection.FormattingEnabled = True
        Me.cboWindDirection.Location = New System.Drawing.Point(130, 92)
        Me.cboWindDirection.Name = "cboWindDirection"
        Me.cboWindDirection.Size = New System.Drawing.Size(323, 21)
        Me.cboWindDirection.TabIndex = 7
        Me.cboWindDirection.Tag = "Wind Direction"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(47, 95)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label11.Size = New System.Drawing.Size(77, 13)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Wind Direction"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(58, 68)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label10.Size = New System.Drawing.Size(66, 13)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Wind Speed"
        '
        'cboFiringDirection
        '
        Me.cboFiringDirection.FormattingEnabled = True
        Me.cboFiringDirection.Location = New System.Drawing.Point(130, 38)
        Me.cboFiringDirection.Name = "cboFiringDirection"
        Me.cboFiringDirection.Size = New System.Drawing.Size(323, 21)
        Me.cboFiringDirection.TabIndex = 3
        Me.cboFiringDirection.Tag = "Firing Direction"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(47, 41)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(77, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Firing Direction"
        '
        'cboLight
        '
        Me.cboLight.FormattingEnabled = True
        Me.cboLight.Location = New System.Drawing.Point(130, 11)
        Me.cboLight.Name = "cboLight"
        Me.cboLight.Size = New System.Drawing.Size(323, 21)
        Me.cboLight.TabIndex = 1
        Me.cboLight.Tag = "Light"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(94, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(30, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Light"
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
        Me.FilmstripWrapper1.TabIndex = 15
        '
        'FTarget
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(803, 459)
        Me.Controls.Add(Me.FilmstripWrapper1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.MinimumSize = New System.Drawing.Size(819, 493)
        Me.Name = "FTarget"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Target"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.tpShooter.ResumeLayout(False)
        Me.tpShooter.PerformLayout()
        Me.tpEquipment.ResumeLayout(False)
        Me.tpEquipment.PerformLayout()
        Me.tpDescription.ResumeLayout(False)
        Me.tpDescription.PerformLayout()
        Me.tpConditions.ResumeLayout(False)
        Me.tpConditions.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tpDescription As System.Windows.Forms.TabPage
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents tpEquipment As System.Windows.Forms.TabPage
    Friend WithEvents cboAssociatedWithAmmo As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboAssociatedWithFirearm As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tpConditions As System.Windows.Forms.TabPage
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtDistance As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtScore As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cboWindDirection As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cboFiringDirection As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cboLight As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cboTargetType As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtTemperature As System.Windows.Forms.TextBox
    Friend WithEvents txtWindSpeed As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtShotsFired As System.Windows.Forms.TextBox
    Friend WithEvents clbAccessories As ItemClickListBox
    Friend WithEvents DateControl1 As DateControl
    Friend WithEvents FilmstripWrapper1 As PhotoBrowser
    Friend WithEvents cboLocation As System.Windows.Forms.ComboBox
    Friend WithEvents tpShooter As System.Windows.Forms.TabPage
    Friend WithEvents cboAssignedTo As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cboRanking As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtWitness As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
End Class
