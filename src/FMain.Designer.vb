Partial Class FMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.MainToolStrip = New System.Windows.Forms.ToolStrip()
        Me.SecondToolbarButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolbarSeparatorB = New System.Windows.Forms.ToolStripSeparator()
        Me.AmmunitionButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolbarSeparatorC = New System.Windows.Forms.ToolStripSeparator()
        Me.FourthToolbarButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolbarSeparatorD = New System.Windows.Forms.ToolStripSeparator()
        Me.FifthToolbarButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolbarSeparatorA = New System.Windows.Forms.ToolStripSeparator()
        Me.ThirdToolbarButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolbarSeparatorE = New System.Windows.Forms.ToolStripSeparator()
        Me.ComponentsButton = New System.Windows.Forms.ToolStripButton()
        Me.Separator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.DropDownButton = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.HelpMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FirstMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetDataMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SecondMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TenthMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeventhMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearHistoryMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NinthMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SixthMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BrassMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditFiltersMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FourthMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThirdMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditLayoutsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EighthMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FifthMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditStylesMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LubeMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditFormatsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MiscComponentMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditFieldsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PowderTypeMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrimerListMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditRulesMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EleventhMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusTypesMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockTypesMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditTypesMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LanguageMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WadTypesMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreferencesMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FirstPreferenceMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowReloadingComponentDataMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebsiteMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WhatsNewMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckUpdatesMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainStatusStrip = New System.Windows.Forms.StatusStrip()
        Me.StatusMessageLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusTimeLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusCountLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ItemsGrid = New System.Windows.Forms.DataGridView()
        Me.TrayContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.ShowWindowMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotifyMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HideWindowMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrayAboutMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.FileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.ToolbarStrip = New System.Windows.Forms.ToolStrip()
        Me.SixthToolbarButton = New System.Windows.Forms.ToolStripButton()
        Me.SeventhToolbarButton = New System.Windows.Forms.ToolStripButton()
        Me.EighthToolbarButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolbarSeparatorF = New System.Windows.Forms.ToolStripSeparator()
        Me.NinthToolbarButton = New System.Windows.Forms.ToolStripButton()
        Me.TenthToolbarButton = New System.Windows.Forms.ToolStripButton()
        Me.ExportDropDownButton = New System.Windows.Forms.ToolStripDropDownButton()
        Me.CsvForSpreadsheetsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CsvBelowColumnsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HtmlReportMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HtmlReportSelectedItemMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EleventhToolbarButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolsDropDownButton = New System.Windows.Forms.ToolStripDropDownButton()
        Me.PrintPreviewMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Separator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.SearchTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.SearchButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveDialog = New System.Windows.Forms.SaveFileDialog()
        Me.NotifyContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.TrayShowMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrayExitMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrayHideMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TraySettingsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpProvider = New System.Windows.Forms.HelpProvider()
        Me.BackgroundWorker = New System.ComponentModel.BackgroundWorker()
        Me.MainToolStrip.SuspendLayout()
        Me.ContextMenu.SuspendLayout()
        Me.MainStatusStrip.SuspendLayout()
        CType(Me.ItemsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TrayContextMenu.SuspendLayout()
        Me.ToolbarStrip.SuspendLayout()
        Me.NotifyContextMenu.SuspendLayout()
        Me.SuspendLayout()
        'MainToolStrip
        Me.MainToolStrip.AllowMerge = False
        Me.MainToolStrip.AutoSize = False
        Me.MainToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.MainToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.MainToolStrip.ImageScalingSize = New System.Drawing.Size(125, 100)
        Me.MainToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SecondToolbarButton, Me.ToolbarSeparatorB, Me.AmmunitionButton, Me.ToolbarSeparatorC, Me.FourthToolbarButton, Me.ToolbarSeparatorD, Me.FifthToolbarButton, Me.ToolbarSeparatorA, Me.ThirdToolbarButton, Me.ToolbarSeparatorE, Me.ComponentsButton, Me.Separator8, Me.DropDownButton})
        Me.MainToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.MainToolStrip.Name = "tsMain"
        Me.MainToolStrip.Size = New System.Drawing.Size(974, 80)
        Me.MainToolStrip.Stretch = True
        Me.MainToolStrip.TabIndex = 0
        Me.MainToolStrip.Text = "ToolStrip1"
        'SecondToolbarButton
        Me.SecondToolbarButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SecondToolbarButton.Image = ImageResources.GetBitmap23()
        Me.SecondToolbarButton.ImageTransparentColor = System.Drawing.Color.White
        Me.SecondToolbarButton.Name = "bSelectTargetFolder"
        Me.SecondToolbarButton.Size = New System.Drawing.Size(129, 77)
        Me.SecondToolbarButton.Text = "Select Pictures to View"
        'ToolbarSeparatorB
        Me.ToolbarSeparatorB.Name = "ToolStripSeparator4"
        Me.ToolbarSeparatorB.Size = New System.Drawing.Size(6, 80)
        'AmmunitionButton
        Me.AmmunitionButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AmmunitionButton.Image = ImageResources.GetBitmap4()
        Me.AmmunitionButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AmmunitionButton.Name = "bProcessPic"
        Me.AmmunitionButton.Size = New System.Drawing.Size(129, 77)
        Me.AmmunitionButton.Text = "Process Selected Pic"
        'ToolbarSeparatorC
        Me.ToolbarSeparatorC.Name = "ToolStripSeparator5"
        Me.ToolbarSeparatorC.Size = New System.Drawing.Size(6, 80)
        'FourthToolbarButton
        Me.FourthToolbarButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FourthToolbarButton.Image = ImageResources.GetBitmap2()
        Me.FourthToolbarButton.ImageTransparentColor = System.Drawing.Color.White
        Me.FourthToolbarButton.Name = "bRenamePics"
        Me.FourthToolbarButton.Size = New System.Drawing.Size(129, 77)
        Me.FourthToolbarButton.Text = "Rename Selected File(s)"
        'ToolbarSeparatorD
        Me.ToolbarSeparatorD.Name = "ToolStripSeparator7"
        Me.ToolbarSeparatorD.Size = New System.Drawing.Size(6, 80)
        'FifthToolbarButton
        Me.FifthToolbarButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FifthToolbarButton.Image = ImageResources.GetBitmap17()
        Me.FifthToolbarButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FifthToolbarButton.Name = "bCreateContactSheet"
        Me.FifthToolbarButton.Size = New System.Drawing.Size(129, 77)
        Me.FifthToolbarButton.Text = "Create Contact Sheet"
        'ToolbarSeparatorA
        Me.ToolbarSeparatorA.Name = "ToolStripSeparator8"
        Me.ToolbarSeparatorA.Size = New System.Drawing.Size(6, 80)
        'ThirdToolbarButton
        Me.ThirdToolbarButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ThirdToolbarButton.Image = ImageResources.GetBitmap25()
        Me.ThirdToolbarButton.ImageTransparentColor = System.Drawing.Color.White
        Me.ThirdToolbarButton.Name = "bSendPics"
        Me.ThirdToolbarButton.Size = New System.Drawing.Size(129, 77)
        Me.ThirdToolbarButton.Text = "Send Pics to Services"
        'ToolbarSeparatorE
        Me.ToolbarSeparatorE.Name = "ToolStripSeparator6"
        Me.ToolbarSeparatorE.Size = New System.Drawing.Size(6, 80)
        'ComponentsButton
        Me.ComponentsButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ComponentsButton.Image = ImageResources.GetBitmap12()
        Me.ComponentsButton.ImageTransparentColor = System.Drawing.Color.White
        Me.ComponentsButton.Name = "bGeoTagPics"
        Me.ComponentsButton.Size = New System.Drawing.Size(129, 77)
        Me.ComponentsButton.Text = "Geotag Selected Pics"
        Me.ComponentsButton.ToolTipText = ""
        'Separator8
        Me.Separator8.Name = "ToolStripSeparator9"
        Me.Separator8.Size = New System.Drawing.Size(6, 80)
        'DropDownButton
        Me.DropDownButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DropDownButton.DropDown = Me.ContextMenu
        Me.DropDownButton.Image = ImageResources.GetBitmap27()
        Me.DropDownButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DropDownButton.Name = "ddTools"
        Me.DropDownButton.Size = New System.Drawing.Size(138, 77)
        Me.DropDownButton.Text = "Tools"
        Me.DropDownButton.ToolTipText = "Access Non File-Based Functionality"
        'ContextMenu
        Me.ContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpMenuItem, Me.FirstMenuItem, Me.ExportMenuItem, Me.SecondMenuItem, Me.PreferencesMenuItem, Me.WebsiteMenuItem, Me.WhatsNewMenuItem, Me.CheckUpdatesMenuItem, Me.SettingsMenuItem})
        Me.ContextMenu.Name = "cmsTools"
        Me.ContextMenu.OwnerItem = Me.DropDownButton
        Me.ContextMenu.Size = New System.Drawing.Size(195, 202)
        'HelpMenuItem
        Me.HelpMenuItem.Name = "mnuDownloadFiles"
        Me.HelpMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.HelpMenuItem.Text = "Download Pictures"
        'FirstMenuItem
        Me.FirstMenuItem.Name = "mnuResizeFiles"
        Me.FirstMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.FirstMenuItem.Text = "Reduce Pictures"
        'ExportMenuItem
        Me.ExportMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackupMenuItem, Me.ImportMenuItem, Me.CloseMenuItem, Me.ResetDataMenuItem})
        Me.ExportMenuItem.Name = "mnuRotatePics"
        Me.ExportMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.ExportMenuItem.Text = "Rotate Pictures"
        'BackupMenuItem
        Me.BackupMenuItem.Name = "mnuPrintPics"
        Me.BackupMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.BackupMenuItem.Text = "Print Pictures..."
        'ImportMenuItem
        Me.ImportMenuItem.Name = "mnuRenamePics"
        Me.ImportMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.ImportMenuItem.Text = "Rename Pictures..."
        'CloseMenuItem
        Me.CloseMenuItem.Name = "mnuCreateContactSheet"
        Me.CloseMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.CloseMenuItem.Text = "Create Contact Sheet..."
        'ResetDataMenuItem
        Me.ResetDataMenuItem.Name = "mnuGeotagPictures"
        Me.ResetDataMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.ResetDataMenuItem.Text = "Geotag Pictures"
        'SecondMenuItem
        Me.SecondMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TenthMenuItem, Me.SeventhMenuItem, Me.ClearHistoryMenuItem, Me.NinthMenuItem, Me.SixthMenuItem, Me.BrassMenuItem, Me.EditFiltersMenuItem, Me.FourthMenuItem, Me.SaveFileMenuItem, Me.ThirdMenuItem, Me.EditLayoutsMenuItem, Me.OpenFileMenuItem, Me.EighthMenuItem, Me.FifthMenuItem, Me.EditStylesMenuItem, Me.LubeMenuItem, Me.EditFormatsMenuItem, Me.MiscComponentMenuItem, Me.EditFieldsMenuItem, Me.PowderTypeMenuItem, Me.PrimerListMenuItem, Me.EditRulesMenuItem, Me.EleventhMenuItem, Me.StatusTypesMenuItem, Me.StockTypesMenuItem, Me.EditTypesMenuItem, Me.LanguageMenuItem, Me.WadTypesMenuItem, Me.MenuSeparator, Me.AboutMenuItem})
        Me.SecondMenuItem.Name = "mnuTimeshiftPics"
        Me.SecondMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.SecondMenuItem.Text = "Modify Capture Time"
        'TenthMenuItem
        Me.TenthMenuItem.Name = "mnuCreateBoard"
        Me.TenthMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.TenthMenuItem.Text = "Create Pictures for board"
        'SeventhMenuItem
        Me.SeventhMenuItem.Name = "mnuWriteBoardToCamera"
        Me.SeventhMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.SeventhMenuItem.Text = "Write board to camera"
        'ClearHistoryMenuItem
        Me.ClearHistoryMenuItem.Name = "mnuBurnPicstoCD"
        Me.ClearHistoryMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.ClearHistoryMenuItem.Text = "Burn Pics to CD"
        'NinthMenuItem
        Me.NinthMenuItem.Name = "mnuDeletePictures"
        Me.NinthMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.NinthMenuItem.Text = "DeletePictures"
        'SixthMenuItem
        Me.SixthMenuItem.Name = "mnuOpenPictures"
        Me.SixthMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.SixthMenuItem.Text = "Open"
        'BrassMenuItem
        Me.BrassMenuItem.Name = "mnuOpenWithWindows"
        Me.BrassMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.BrassMenuItem.Text = "Open with Windows Photo Viewer"
        'EditFiltersMenuItem
        Me.EditFiltersMenuItem.Name = "mnuOpenWith"
        Me.EditFiltersMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.EditFiltersMenuItem.Text = "Open with..."
        'FourthMenuItem
        Me.FourthMenuItem.Name = ""
        Me.FourthMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.FourthMenuItem.Text = ""
        'SaveFileMenuItem
        Me.SaveFileMenuItem.Name = ""
        Me.SaveFileMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.SaveFileMenuItem.Text = ""
        'ThirdMenuItem
        Me.ThirdMenuItem.Name = ""
        Me.ThirdMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.ThirdMenuItem.Text = ""
        'EditLayoutsMenuItem
        Me.EditLayoutsMenuItem.Name = ""
        Me.EditLayoutsMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.EditLayoutsMenuItem.Text = ""
        'OpenFileMenuItem
        Me.OpenFileMenuItem.Name = ""
        Me.OpenFileMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.OpenFileMenuItem.Text = ""
        'EighthMenuItem
        Me.EighthMenuItem.Name = ""
        Me.EighthMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.EighthMenuItem.Text = ""
        'FifthMenuItem
        Me.FifthMenuItem.Name = ""
        Me.FifthMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.FifthMenuItem.Text = ""
        'EditStylesMenuItem
        Me.EditStylesMenuItem.Name = ""
        Me.EditStylesMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.EditStylesMenuItem.Text = ""
        'LubeMenuItem
        Me.LubeMenuItem.Name = ""
        Me.LubeMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.LubeMenuItem.Text = ""
        'EditFormatsMenuItem
        Me.EditFormatsMenuItem.Name = ""
        Me.EditFormatsMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.EditFormatsMenuItem.Text = ""
        'MiscComponentMenuItem
        Me.MiscComponentMenuItem.Name = ""
        Me.MiscComponentMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.MiscComponentMenuItem.Text = ""
        'EditFieldsMenuItem
        Me.EditFieldsMenuItem.Name = ""
        Me.EditFieldsMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.EditFieldsMenuItem.Text = ""
        'PowderTypeMenuItem
        Me.PowderTypeMenuItem.Name = ""
        Me.PowderTypeMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.PowderTypeMenuItem.Text = ""
        'PrimerListMenuItem
        Me.PrimerListMenuItem.Name = ""
        Me.PrimerListMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.PrimerListMenuItem.Text = ""
        'EditRulesMenuItem
        Me.EditRulesMenuItem.Name = ""
        Me.EditRulesMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.EditRulesMenuItem.Text = ""
        'EleventhMenuItem
        Me.EleventhMenuItem.Name = ""
        Me.EleventhMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.EleventhMenuItem.Text = ""
        'StatusTypesMenuItem
        Me.StatusTypesMenuItem.Name = ""
        Me.StatusTypesMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.StatusTypesMenuItem.Text = ""
        'StockTypesMenuItem
        Me.StockTypesMenuItem.Name = ""
        Me.StockTypesMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.StockTypesMenuItem.Text = ""
        'EditTypesMenuItem
        Me.EditTypesMenuItem.Name = ""
        Me.EditTypesMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.EditTypesMenuItem.Text = ""
        'LanguageMenuItem
        Me.LanguageMenuItem.Name = ""
        Me.LanguageMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.LanguageMenuItem.Text = ""
        'WadTypesMenuItem
        Me.WadTypesMenuItem.Name = ""
        Me.WadTypesMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.WadTypesMenuItem.Text = ""
        'MenuSeparator
        Me.MenuSeparator.Name = "ToolStripMenuItem2"
        Me.MenuSeparator.Size = New System.Drawing.Size(240, 6)
        'AboutMenuItem
        Me.AboutMenuItem.Name = ""
        Me.AboutMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.AboutMenuItem.Text = ""
        'PreferencesMenuItem
        Me.PreferencesMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FirstPreferenceMenuItem, Me.ShowReloadingComponentDataMenuItem})
        Me.PreferencesMenuItem.Name = "mnuPreferences"
        Me.PreferencesMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.PreferencesMenuItem.Text = "Preferences"
        'FirstPreferenceMenuItem
        Me.FirstPreferenceMenuItem.CheckOnClick = True
        Me.FirstPreferenceMenuItem.Name = "mnuAppPref"
        Me.FirstPreferenceMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.FirstPreferenceMenuItem.Text = "Show ShotWorks Preferences"
        'ShowReloadingComponentDataMenuItem
        Me.ShowReloadingComponentDataMenuItem.CheckOnClick = True
        Me.ShowReloadingComponentDataMenuItem.Name = "mnuFileLocations"
        Me.ShowReloadingComponentDataMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.ShowReloadingComponentDataMenuItem.Text = "Manage Product Template File Location"
        'WebsiteMenuItem
        Me.WebsiteMenuItem.Name = ""
        Me.WebsiteMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.WebsiteMenuItem.Text = ""
        'WhatsNewMenuItem
        Me.WhatsNewMenuItem.Name = ""
        Me.WhatsNewMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.WhatsNewMenuItem.Text = ""
        'CheckUpdatesMenuItem
        Me.CheckUpdatesMenuItem.Name = ""
        Me.CheckUpdatesMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.CheckUpdatesMenuItem.Text = ""
        'SettingsMenuItem
        Me.SettingsMenuItem.Name = ""
        Me.SettingsMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.SettingsMenuItem.Text = ""
        'MainStatusStrip
        Me.MainStatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusMessageLabel, Me.StatusTimeLabel, Me.StatusCountLabel})
        Me.MainStatusStrip.Location = New System.Drawing.Point(0, 540)
        Me.MainStatusStrip.Name = "ssStatus"
        Me.MainStatusStrip.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.MainStatusStrip.Size = New System.Drawing.Size(974, 22)
        Me.MainStatusStrip.TabIndex = 1
        Me.MainStatusStrip.Text = "ssStatus"
        'StatusMessageLabel
        Me.StatusMessageLabel.Name = "tsslStatus"
        Me.StatusMessageLabel.Size = New System.Drawing.Size(120, 17)
        Me.StatusMessageLabel.Text = "tsslStatus"
        'StatusTimeLabel
        Me.StatusTimeLabel.Name = "tsslTotalFiles"
        Me.StatusTimeLabel.Size = New System.Drawing.Size(717, 17)
        Me.StatusTimeLabel.Spring = True
        Me.StatusTimeLabel.Text = "tsslTotalFiles"
        'StatusCountLabel
        Me.StatusCountLabel.Name = "tsslSelectionInfo"
        Me.StatusCountLabel.Size = New System.Drawing.Size(120, 17)
        Me.StatusCountLabel.Text = "tsslSelectionInfo"
        Me.StatusCountLabel.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        'ItemsGrid
        Me.ItemsGrid.AllowUserToAddRows = False
        Me.ItemsGrid.AllowUserToDeleteRows = False
        Me.ItemsGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ItemsGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ItemsGrid.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.ItemsGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemsGrid.Location = New System.Drawing.Point(0, 113)
        Me.ItemsGrid.MultiSelect = False
        Me.ItemsGrid.Name = "dgvPics"
        Me.ItemsGrid.ReadOnly = True
        Me.ItemsGrid.RowHeadersVisible = False
        Me.ItemsGrid.RowTemplate.ContextMenuStrip = Me.TrayContextMenu
        Me.ItemsGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ItemsGrid.Size = New System.Drawing.Size(972, 416)
        Me.ItemsGrid.TabIndex = 2
        'TrayContextMenu
        Me.TrayContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowWindowMenuItem, Me.NotifyMenuItem, Me.HideWindowMenuItem, Me.TrayAboutMenuItem})
        Me.TrayContextMenu.Name = "cmsTools"
        Me.TrayContextMenu.ShowImageMargin = False
        Me.TrayContextMenu.Size = New System.Drawing.Size(106, 92)
        'ShowWindowMenuItem
        Me.ShowWindowMenuItem.Name = "mnuGotoLoc"
        Me.ShowWindowMenuItem.Size = New System.Drawing.Size(105, 22)
        Me.ShowWindowMenuItem.Text = "Goto File"
        'NotifyMenuItem
        Me.NotifyMenuItem.Name = "mnuPreview"
        Me.NotifyMenuItem.Size = New System.Drawing.Size(105, 22)
        Me.NotifyMenuItem.Text = "Preview"
        'HideWindowMenuItem
        Me.HideWindowMenuItem.Name = "mnuRenameFiles"
        Me.HideWindowMenuItem.Size = New System.Drawing.Size(105, 22)
        Me.HideWindowMenuItem.Text = "Rename"
        'TrayAboutMenuItem
        Me.TrayAboutMenuItem.Name = "mnuOptions"
        Me.TrayAboutMenuItem.Size = New System.Drawing.Size(105, 22)
        Me.TrayAboutMenuItem.Text = "Options..."
        'ToolbarStrip
        Me.ToolbarStrip.AutoSize = False
        Me.ToolbarStrip.BackColor = System.Drawing.Color.Transparent
        Me.ToolbarStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolbarStrip.ImageScalingSize = New System.Drawing.Size(25, 25)
        Me.ToolbarStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SixthToolbarButton, Me.SeventhToolbarButton, Me.EighthToolbarButton, Me.ToolbarSeparatorF, Me.NinthToolbarButton, Me.TenthToolbarButton, Me.ExportDropDownButton, Me.EleventhToolbarButton, Me.ToolsDropDownButton, Me.Separator9, Me.SearchTextBox, Me.SearchButton})
        Me.ToolbarStrip.Location = New System.Drawing.Point(0, 80)
        Me.ToolbarStrip.Name = "toolstripFind"
        Me.ToolbarStrip.Size = New System.Drawing.Size(974, 30)
        Me.ToolbarStrip.TabIndex = 4
        Me.ToolbarStrip.Text = "ToolStrip1"
        'SixthToolbarButton
        Me.SixthToolbarButton.Image = ImageResources.GetBitmap3()
        Me.SixthToolbarButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SixthToolbarButton.Name = "bFindReset"
        Me.SixthToolbarButton.Size = New System.Drawing.Size(58, 27)
        Me.SixthToolbarButton.Text = "Reset"
        'SeventhToolbarButton
        Me.SeventhToolbarButton.Image = ImageResources.GetBitmap18()
        Me.SeventhToolbarButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SeventhToolbarButton.Name = "bFindPrev"
        Me.SeventhToolbarButton.Size = New System.Drawing.Size(92, 27)
        Me.SeventhToolbarButton.Text = "Goto File"
        'EighthToolbarButton
        Me.EighthToolbarButton.Image = ImageResources.GetBitmap9()
        Me.EighthToolbarButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EighthToolbarButton.Name = "FindDel0"
        Me.EighthToolbarButton.Size = New System.Drawing.Size(69, 27)
        Me.EighthToolbarButton.Text = "Rename"
        'ToolbarSeparatorF
        Me.ToolbarSeparatorF.Name = "ToolStripSeparator11"
        Me.ToolbarSeparatorF.Size = New System.Drawing.Size(6, 30)
        'NinthToolbarButton
        Me.NinthToolbarButton.Image = ImageResources.GetBitmap24()
        Me.NinthToolbarButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NinthToolbarButton.Name = "bFindNext"
        Me.NinthToolbarButton.Size = New System.Drawing.Size(107, 27)
        Me.NinthToolbarButton.Text = "Find Next"
        'TenthToolbarButton
        Me.TenthToolbarButton.Image = ImageResources.GetBitmap11()
        Me.TenthToolbarButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TenthToolbarButton.Name = "FindDel1"
        Me.TenthToolbarButton.Size = New System.Drawing.Size(147, 27)
        Me.TenthToolbarButton.Text = "Sort/Find Options"
        'ExportDropDownButton
        Me.ExportDropDownButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CsvForSpreadsheetsMenuItem, Me.CsvBelowColumnsMenuItem, Me.HtmlReportMenuItem, Me.HtmlReportSelectedItemMenuItem})
        Me.ExportDropDownButton.Image = ImageResources.GetBitmap19()
        Me.ExportDropDownButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ExportDropDownButton.Name = "bFindAttribute"
        Me.ExportDropDownButton.Size = New System.Drawing.Size(80, 27)
        Me.ExportDropDownButton.Text = "Filename"
        Me.ExportDropDownButton.ToolTipText = "Select Sort/Find Operator"
        'CsvForSpreadsheetsMenuItem
        Me.CsvForSpreadsheetsMenuItem.Name = "bFindMode"
        Me.CsvForSpreadsheetsMenuItem.Size = New System.Drawing.Size(307, 22)
        Me.CsvForSpreadsheetsMenuItem.Text = "Normal Mode"
        'CsvBelowColumnsMenuItem
        Me.CsvBelowColumnsMenuItem.Name = "bFindDateSort"
        Me.CsvBelowColumnsMenuItem.Size = New System.Drawing.Size(307, 22)
        Me.CsvBelowColumnsMenuItem.Text = "Optimized for Date-Sorting"
        'HtmlReportMenuItem
        Me.HtmlReportMenuItem.Name = "bFindAndSort"
        Me.HtmlReportMenuItem.Size = New System.Drawing.Size(307, 22)
        Me.HtmlReportMenuItem.Text = "Find(And), Sort"
        'HtmlReportSelectedItemMenuItem
        Me.HtmlReportSelectedItemMenuItem.Name = "bFindOrSort"
        Me.HtmlReportSelectedItemMenuItem.Size = New System.Drawing.Size(307, 22)
        Me.HtmlReportSelectedItemMenuItem.Text = "Find(Or), Sort"
        'EleventhToolbarButton
        Me.EleventhToolbarButton.Image = ImageResources.GetBitmap8()
        Me.EleventhToolbarButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EleventhToolbarButton.Name = "bCancelFind"
        Me.EleventhToolbarButton.Size = New System.Drawing.Size(76, 27)
        Me.EleventhToolbarButton.Text = "Preview"
        Me.EleventhToolbarButton.ToolTipText = "Cancel Find Operation"
        Me.EleventhToolbarButton.Visible = False
        'ToolsDropDownButton
        Me.ToolsDropDownButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintPreviewMenuItem, Me.PrintMenuItem})
        Me.ToolsDropDownButton.Image = ImageResources.GetBitmap20()
        Me.ToolsDropDownButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolsDropDownButton.Name = "mnuHistory"
        Me.ToolsDropDownButton.Size = New System.Drawing.Size(101, 27)
        Me.ToolsDropDownButton.Text = "Navigate"
        Me.ToolsDropDownButton.ToolTipText = "Navigate History"
        'PrintPreviewMenuItem
        Me.PrintPreviewMenuItem.Name = "mnuNavigateHistoryBack"
        Me.PrintPreviewMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.PrintPreviewMenuItem.Text = "Go Back"
        'PrintMenuItem
        Me.PrintMenuItem.Name = "mnuNavigateHistoryForward"
        Me.PrintMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.PrintMenuItem.Text = "Go Forward"
        'Separator9
        Me.Separator9.Name = ""
        Me.Separator9.Size = New System.Drawing.Size(6, 30)
        'SearchTextBox
        Me.SearchTextBox.Name = "FindValue"
        Me.SearchTextBox.Size = New System.Drawing.Size(100, 30)
        Me.SearchTextBox.ToolTipText = "File System Path to Find"
        'SearchButton
        Me.SearchButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SearchButton.Image = ImageResources.GetBitmap22()
        Me.SearchButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SearchButton.Name = "bFindToggleSlideshow"
        Me.SearchButton.Size = New System.Drawing.Size(29, 27)
        Me.SearchButton.Text = "File System Path to Find"
        'NotifyContextMenu
        Me.NotifyContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TrayShowMenuItem, Me.TrayExitMenuItem, Me.TrayHideMenuItem, Me.TraySettingsMenuItem})
        Me.NotifyContextMenu.Name = "cmsTools"
        Me.NotifyContextMenu.ShowImageMargin = False
        Me.NotifyContextMenu.Size = New System.Drawing.Size(110, 92)
        'TrayShowMenuItem
        Me.TrayShowMenuItem.Name = "mnuSelectAll"
        Me.TrayShowMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.TrayShowMenuItem.Text = "Goto File"
        'TrayExitMenuItem
        Me.TrayExitMenuItem.Name = "mnuUnselectAll"
        Me.TrayExitMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.TrayExitMenuItem.Text = "Unselect All"
        'TrayHideMenuItem
        Me.TrayHideMenuItem.Name = "mnuRotateLeft"
        Me.TrayHideMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.TrayHideMenuItem.Text = "Rename"
        'TraySettingsMenuItem
        Me.TraySettingsMenuItem.Name = "mnuRotateRight"
        Me.TraySettingsMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.TraySettingsMenuItem.Text = "Options..."
        'FMain
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(974, 562)
        Me.Controls.Add(Me.ToolbarStrip)
        Me.Controls.Add(Me.ItemsGrid)
        Me.Controls.Add(Me.MainStatusStrip)
        Me.Controls.Add(Me.MainToolStrip)
        Me.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider.SetHelpString(Me, "")
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(990, 600)
        Me.Name = "FMain"
        Me.HelpProvider.SetShowHelp(Me, True)
        Me.Text = "ShotWorks"
        Me.MainToolStrip.ResumeLayout(False)
        Me.MainToolStrip.PerformLayout()
        Me.ContextMenu.ResumeLayout(False)
        Me.MainStatusStrip.ResumeLayout(False)
        Me.MainStatusStrip.PerformLayout()
        CType(Me.ItemsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TrayContextMenu.ResumeLayout(False)
        Me.ToolbarStrip.ResumeLayout(False)
        Me.ToolbarStrip.PerformLayout()
        Me.NotifyContextMenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
