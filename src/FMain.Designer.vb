Partial Class FMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.mainToolStrip = New System.Windows.Forms.ToolStrip()
        Me.firearmsButton = New System.Windows.Forms.ToolStripButton()
        Me.mainSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ammunitionButton = New System.Windows.Forms.ToolStripButton()
        Me.mainSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.accessoriesButton = New System.Windows.Forms.ToolStripButton()
        Me.mainSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.maintenanceButton = New System.Windows.Forms.ToolStripButton()
        Me.mainSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.targetsButton = New System.Windows.Forms.ToolStripButton()
        Me.mainSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbComponents = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.utilitiesDropDown = New System.Windows.Forms.ToolStripDropDownButton()
        Me.utilitiesContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.helpItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.changePasswordItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.dataItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.backupDataItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.restoreDataItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.clearDataItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.rollbackChangesItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.editListsItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.accessoryManufacturersItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.accessoryTypesItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ammunitionManufacturersItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ammunitionTypesItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.bulletManufacturerItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BrassToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.caliberListItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.caseTypeItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.conditionListItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.countryListItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.directionsItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.finishListItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.firearmManufacturersItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.firearmTypesItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lightConditionsItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LubeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.maintenanceTypesItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MiscComponentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.peopleItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PowderTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrimerListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.rankingsItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.sightListItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusTypesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockTypesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.storageLocationsItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.targetTypesItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WadTypesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mainSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.reloadAllDefaultsItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreferencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutomaticBackupsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowReloadingComponentDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.visitWebsiteItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WhatsNewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.checkForNewReleaseItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.aboutItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.statusStrip = New System.Windows.Forms.StatusStrip()
        Me.statusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.statusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.statusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.dataGridView = New System.Windows.Forms.DataGridView()
        Me.archiveContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.editItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.deleteItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.archiveItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.duplicateItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.folderBrowserDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.openFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.subMenuStrip = New System.Windows.Forms.ToolStrip()
        Me.addButton = New System.Windows.Forms.ToolStripButton()
        Me.editButton = New System.Windows.Forms.ToolStripButton()
        Me.deleteButton = New System.Windows.Forms.ToolStripButton()
        Me.mainSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.editColumnsButton = New System.Windows.Forms.ToolStripButton()
        Me.showArchiveButton = New System.Windows.Forms.ToolStripButton()
        Me.tsbExport = New System.Windows.Forms.ToolStripDropDownButton()
        Me.CSVForSpreadsheetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CSVForSpreadsheetsBelowColumnsOnlyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HTMLReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HTMLReportSelectedItemOnlyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.archiveButton = New System.Windows.Forms.ToolStripButton()
        Me.printDropDown = New System.Windows.Forms.ToolStripDropDownButton()
        Me.previewItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.printItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.txtSearch = New System.Windows.Forms.ToolStripTextBox()
        Me.btnSearch = New System.Windows.Forms.ToolStripButton()
        Me.saveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.unArchiveContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.viewEditItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.unArchiveItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.deleteItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.duplicateItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.mainToolStrip.SuspendLayout()
        Me.utilitiesContextMenu.SuspendLayout()
        Me.statusStrip.SuspendLayout()
        CType(Me.dataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.archiveContextMenu.SuspendLayout()
        Me.subMenuStrip.SuspendLayout()
        Me.unArchiveContextMenu.SuspendLayout()
        Me.SuspendLayout()
        'mainToolStrip
        Me.mainToolStrip.AllowMerge = False
        Me.mainToolStrip.AutoSize = False
        Me.mainToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.mainToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.mainToolStrip.ImageScalingSize = New System.Drawing.Size(125, 100)
        Me.mainToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.firearmsButton, Me.mainSeparator1, Me.ammunitionButton, Me.mainSeparator2, Me.accessoriesButton, Me.mainSeparator4, Me.maintenanceButton, Me.mainSeparator5, Me.targetsButton, Me.mainSeparator3, Me.tsbComponents, Me.ToolStripSeparator8, Me.utilitiesDropDown})
        Me.mainToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.mainToolStrip.Name = "mainToolStrip"
        Me.mainToolStrip.Size = New System.Drawing.Size(974, 80)
        Me.mainToolStrip.Stretch = True
        Me.mainToolStrip.TabIndex = 0
        Me.mainToolStrip.Text = "ToolStrip1"
        'firearmsButton
        Me.firearmsButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.firearmsButton.Image = ImageResources.GetSearch24x24Bitmap()
        Me.firearmsButton.ImageTransparentColor = System.Drawing.Color.White
        Me.firearmsButton.Name = "firearmsButton"
        Me.firearmsButton.Size = New System.Drawing.Size(129, 77)
        Me.firearmsButton.Text = "Firearms"
        'mainSeparator1
        Me.mainSeparator1.Name = "mainSeparator1"
        Me.mainSeparator1.Size = New System.Drawing.Size(6, 80)
        'ammunitionButton
        Me.ammunitionButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ammunitionButton.Image = ImageResources.GetFinancialRecord12Bitmap()
        Me.ammunitionButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ammunitionButton.Name = "ammunitionButton"
        Me.ammunitionButton.Size = New System.Drawing.Size(129, 77)
        Me.ammunitionButton.Text = "Ammunition"
        'mainSeparator2
        Me.mainSeparator2.Name = "mainSeparator2"
        Me.mainSeparator2.Size = New System.Drawing.Size(6, 80)
        'accessoriesButton
        Me.accessoriesButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.accessoriesButton.Image = ImageResources.GetFoldersExplorerBitmap()
        Me.accessoriesButton.ImageTransparentColor = System.Drawing.Color.White
        Me.accessoriesButton.Name = "accessoriesButton"
        Me.accessoriesButton.Size = New System.Drawing.Size(129, 77)
        Me.accessoriesButton.Text = "Accessories"
        'mainSeparator4
        Me.mainSeparator4.Name = "mainSeparator4"
        Me.mainSeparator4.Size = New System.Drawing.Size(6, 80)
        'maintenanceButton
        Me.maintenanceButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.maintenanceButton.Image = ImageResources.GetNew48x48Bitmap()
        Me.maintenanceButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.maintenanceButton.Name = "maintenanceButton"
        Me.maintenanceButton.Size = New System.Drawing.Size(129, 77)
        Me.maintenanceButton.Text = "Maintenance"
        'mainSeparator5
        Me.mainSeparator5.Name = "mainSeparator5"
        Me.mainSeparator5.Size = New System.Drawing.Size(6, 80)
        'targetsButton
        Me.targetsButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.targetsButton.Image = ImageResources.GetBlueHome32x32Bitmap()
        Me.targetsButton.ImageTransparentColor = System.Drawing.Color.White
        Me.targetsButton.Name = "targetsButton"
        Me.targetsButton.Size = New System.Drawing.Size(129, 77)
        Me.targetsButton.Text = "Targets"
        'mainSeparator3
        Me.mainSeparator3.Name = "mainSeparator3"
        Me.mainSeparator3.Size = New System.Drawing.Size(6, 80)
        'tsbComponents
        Me.tsbComponents.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbComponents.Image = ImageResources.GetAcceptBitmap()
        Me.tsbComponents.ImageTransparentColor = System.Drawing.Color.White
        Me.tsbComponents.Name = "tsbComponents"
        Me.tsbComponents.Size = New System.Drawing.Size(129, 77)
        Me.tsbComponents.Text = "Reloading Components"
        Me.tsbComponents.ToolTipText = ""
        'ToolStripSeparator8
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 80)
        'utilitiesDropDown
        Me.utilitiesDropDown.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.utilitiesDropDown.DropDown = Me.utilitiesContextMenu
        Me.utilitiesDropDown.Image = ImageResources.GetFolderClosedBlueBitmap()
        Me.utilitiesDropDown.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.utilitiesDropDown.Name = "utilitiesDropDown"
        Me.utilitiesDropDown.Size = New System.Drawing.Size(138, 77)
        Me.utilitiesDropDown.Text = "Utilities"
        Me.utilitiesDropDown.ToolTipText = "Utilities"
        'utilitiesContextMenu
        Me.utilitiesContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.helpItem, Me.changePasswordItem, Me.dataItem, Me.editListsItem, Me.PreferencesToolStripMenuItem, Me.visitWebsiteItem, Me.WhatsNewToolStripMenuItem, Me.checkForNewReleaseItem, Me.aboutItem})
        Me.utilitiesContextMenu.Name = "utilitiesContextMenu"
        Me.utilitiesContextMenu.OwnerItem = Me.utilitiesDropDown
        Me.utilitiesContextMenu.Size = New System.Drawing.Size(195, 202)
        'helpItem
        Me.helpItem.Name = "helpItem"
        Me.helpItem.Size = New System.Drawing.Size(194, 22)
        Me.helpItem.Text = "Help"
        'changePasswordItem
        Me.changePasswordItem.Name = "changePasswordItem"
        Me.changePasswordItem.Size = New System.Drawing.Size(194, 22)
        Me.changePasswordItem.Text = "Change Password"
        'dataItem
        Me.dataItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.backupDataItem, Me.restoreDataItem, Me.clearDataItem, Me.rollbackChangesItem})
        Me.dataItem.Name = "dataItem"
        Me.dataItem.Size = New System.Drawing.Size(194, 22)
        Me.dataItem.Text = "Data"
        'backupDataItem
        Me.backupDataItem.Name = "backupDataItem"
        Me.backupDataItem.Size = New System.Drawing.Size(168, 22)
        Me.backupDataItem.Text = "Backup Data"
        'restoreDataItem
        Me.restoreDataItem.Name = "restoreDataItem"
        Me.restoreDataItem.Size = New System.Drawing.Size(168, 22)
        Me.restoreDataItem.Text = "Restore Data"
        'clearDataItem
        Me.clearDataItem.Name = "clearDataItem"
        Me.clearDataItem.Size = New System.Drawing.Size(168, 22)
        Me.clearDataItem.Text = "Clear Data"
        'rollbackChangesItem
        Me.rollbackChangesItem.Name = "rollbackChangesItem"
        Me.rollbackChangesItem.Size = New System.Drawing.Size(168, 22)
        Me.rollbackChangesItem.Text = "Rollback Changes"
        'editListsItem
        Me.editListsItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.accessoryManufacturersItem, Me.accessoryTypesItem, Me.ammunitionManufacturersItem, Me.ammunitionTypesItem, Me.bulletManufacturerItem, Me.BrassToolStripMenuItem, Me.caliberListItem, Me.caseTypeItem, Me.conditionListItem, Me.countryListItem, Me.directionsItem, Me.finishListItem, Me.firearmManufacturersItem, Me.firearmTypesItem, Me.lightConditionsItem, Me.LubeToolStripMenuItem, Me.maintenanceTypesItem, Me.MiscComponentToolStripMenuItem, Me.peopleItem, Me.PowderTypeToolStripMenuItem, Me.PrimerListToolStripMenuItem, Me.rankingsItem, Me.sightListItem, Me.StatusTypesToolStripMenuItem, Me.StockTypesToolStripMenuItem, Me.storageLocationsItem, Me.targetTypesItem, Me.WadTypesToolStripMenuItem, Me.mainSeparator7, Me.reloadAllDefaultsItem})
        Me.editListsItem.Name = "editListsItem"
        Me.editListsItem.Size = New System.Drawing.Size(194, 22)
        Me.editListsItem.Text = "Edit Lists"
        'accessoryManufacturersItem
        Me.accessoryManufacturersItem.Name = "accessoryManufacturersItem"
        Me.accessoryManufacturersItem.Size = New System.Drawing.Size(243, 22)
        Me.accessoryManufacturersItem.Text = "Accessory Manufacturers"
        'accessoryTypesItem
        Me.accessoryTypesItem.Name = "accessoryTypesItem"
        Me.accessoryTypesItem.Size = New System.Drawing.Size(243, 22)
        Me.accessoryTypesItem.Text = "Accessory Types"
        'ammunitionManufacturersItem
        Me.ammunitionManufacturersItem.Name = "ammunitionManufacturersItem"
        Me.ammunitionManufacturersItem.Size = New System.Drawing.Size(243, 22)
        Me.ammunitionManufacturersItem.Text = "Ammunition Manufacturers"
        'ammunitionTypesItem
        Me.ammunitionTypesItem.Name = "ammunitionTypesItem"
        Me.ammunitionTypesItem.Size = New System.Drawing.Size(243, 22)
        Me.ammunitionTypesItem.Text = "Ammunition Types"
        'bulletManufacturerItem
        Me.bulletManufacturerItem.Name = "bulletManufacturerItem"
        Me.bulletManufacturerItem.Size = New System.Drawing.Size(243, 22)
        Me.bulletManufacturerItem.Text = "Bullet Manufacturers"
        'BrassToolStripMenuItem
        Me.BrassToolStripMenuItem.Name = "BrassToolStripMenuItem"
        Me.BrassToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.BrassToolStripMenuItem.Text = "Brass"
        'caliberListItem
        Me.caliberListItem.Name = "caliberListItem"
        Me.caliberListItem.Size = New System.Drawing.Size(243, 22)
        Me.caliberListItem.Text = "Calibers"
        'caseTypeItem
        Me.caseTypeItem.Name = "caseTypeItem"
        Me.caseTypeItem.Size = New System.Drawing.Size(243, 22)
        Me.caseTypeItem.Text = "Case Types"
        'conditionListItem
        Me.conditionListItem.Name = "conditionListItem"
        Me.conditionListItem.Size = New System.Drawing.Size(243, 22)
        Me.conditionListItem.Text = "Conditions"
        'countryListItem
        Me.countryListItem.Name = "countryListItem"
        Me.countryListItem.Size = New System.Drawing.Size(243, 22)
        Me.countryListItem.Text = "Countries"
        'directionsItem
        Me.directionsItem.Name = "directionsItem"
        Me.directionsItem.Size = New System.Drawing.Size(243, 22)
        Me.directionsItem.Text = "Directions"
        'finishListItem
        Me.finishListItem.Name = "finishListItem"
        Me.finishListItem.Size = New System.Drawing.Size(243, 22)
        Me.finishListItem.Text = "Finishes"
        'firearmManufacturersItem
        Me.firearmManufacturersItem.Name = "firearmManufacturersItem"
        Me.firearmManufacturersItem.Size = New System.Drawing.Size(243, 22)
        Me.firearmManufacturersItem.Text = "Firearm Manufacturers"
        'firearmTypesItem
        Me.firearmTypesItem.Name = "firearmTypesItem"
        Me.firearmTypesItem.Size = New System.Drawing.Size(243, 22)
        Me.firearmTypesItem.Text = "Firearm Types"
        'lightConditionsItem
        Me.lightConditionsItem.Name = "lightConditionsItem"
        Me.lightConditionsItem.Size = New System.Drawing.Size(243, 22)
        Me.lightConditionsItem.Text = "Light Conditions"
        'LubeToolStripMenuItem
        Me.LubeToolStripMenuItem.Name = "LubeToolStripMenuItem"
        Me.LubeToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.LubeToolStripMenuItem.Text = "Lube"
        'maintenanceTypesItem
        Me.maintenanceTypesItem.Name = "maintenanceTypesItem"
        Me.maintenanceTypesItem.Size = New System.Drawing.Size(243, 22)
        Me.maintenanceTypesItem.Text = "Maintenance Types"
        'MiscComponentToolStripMenuItem
        Me.MiscComponentToolStripMenuItem.Name = "MiscComponentToolStripMenuItem"
        Me.MiscComponentToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.MiscComponentToolStripMenuItem.Text = "Misc Component"
        'peopleItem
        Me.peopleItem.Name = "peopleItem"
        Me.peopleItem.Size = New System.Drawing.Size(243, 22)
        Me.peopleItem.Text = "People"
        'PowderTypeToolStripMenuItem
        Me.PowderTypeToolStripMenuItem.Name = "PowderTypeToolStripMenuItem"
        Me.PowderTypeToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.PowderTypeToolStripMenuItem.Text = "Powder Types"
        'PrimerListToolStripMenuItem
        Me.PrimerListToolStripMenuItem.Name = "PrimerListToolStripMenuItem"
        Me.PrimerListToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.PrimerListToolStripMenuItem.Text = "Primer List"
        'rankingsItem
        Me.rankingsItem.Name = "rankingsItem"
        Me.rankingsItem.Size = New System.Drawing.Size(243, 22)
        Me.rankingsItem.Text = "Rankings"
        'sightListItem
        Me.sightListItem.Name = "sightListItem"
        Me.sightListItem.Size = New System.Drawing.Size(243, 22)
        Me.sightListItem.Text = "Sight List"
        'StatusTypesToolStripMenuItem
        Me.StatusTypesToolStripMenuItem.Name = "StatusTypesToolStripMenuItem"
        Me.StatusTypesToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.StatusTypesToolStripMenuItem.Text = "Status Types"
        'StockTypesToolStripMenuItem
        Me.StockTypesToolStripMenuItem.Name = "StockTypesToolStripMenuItem"
        Me.StockTypesToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.StockTypesToolStripMenuItem.Text = "Stock Types"
        'storageLocationsItem
        Me.storageLocationsItem.Name = "storageLocationsItem"
        Me.storageLocationsItem.Size = New System.Drawing.Size(243, 22)
        Me.storageLocationsItem.Text = "Storage Locations"
        'targetTypesItem
        Me.targetTypesItem.Name = "targetTypesItem"
        Me.targetTypesItem.Size = New System.Drawing.Size(243, 22)
        Me.targetTypesItem.Text = "Target Types"
        'WadTypesToolStripMenuItem
        Me.WadTypesToolStripMenuItem.Name = "WadTypesToolStripMenuItem"
        Me.WadTypesToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.WadTypesToolStripMenuItem.Text = "Wad Types"
        'mainSeparator7
        Me.mainSeparator7.Name = "mainSeparator7"
        Me.mainSeparator7.Size = New System.Drawing.Size(240, 6)
        'reloadAllDefaultsItem
        Me.reloadAllDefaultsItem.Name = "reloadAllDefaultsItem"
        Me.reloadAllDefaultsItem.Size = New System.Drawing.Size(243, 22)
        Me.reloadAllDefaultsItem.Text = "Reload All Defaults"
        'PreferencesToolStripMenuItem
        Me.PreferencesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AutomaticBackupsToolStripMenuItem, Me.ShowReloadingComponentDataToolStripMenuItem})
        Me.PreferencesToolStripMenuItem.Name = "PreferencesToolStripMenuItem"
        Me.PreferencesToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.PreferencesToolStripMenuItem.Text = "Preferences"
        'AutomaticBackupsToolStripMenuItem
        Me.AutomaticBackupsToolStripMenuItem.CheckOnClick = True
        Me.AutomaticBackupsToolStripMenuItem.Name = "AutomaticBackupsToolStripMenuItem"
        Me.AutomaticBackupsToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.AutomaticBackupsToolStripMenuItem.Text = "Automatic Backups"
        'ShowReloadingComponentDataToolStripMenuItem
        Me.ShowReloadingComponentDataToolStripMenuItem.CheckOnClick = True
        Me.ShowReloadingComponentDataToolStripMenuItem.Name = "ShowReloadingComponentDataToolStripMenuItem"
        Me.ShowReloadingComponentDataToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.ShowReloadingComponentDataToolStripMenuItem.Text = "Show Reloading Component Data"
        'visitWebsiteItem
        Me.visitWebsiteItem.Name = "visitWebsiteItem"
        Me.visitWebsiteItem.Size = New System.Drawing.Size(194, 22)
        Me.visitWebsiteItem.Text = "Visit Website"
        'WhatsNewToolStripMenuItem
        Me.WhatsNewToolStripMenuItem.Name = "WhatsNewToolStripMenuItem"
        Me.WhatsNewToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.WhatsNewToolStripMenuItem.Text = "What's New"
        'checkForNewReleaseItem
        Me.checkForNewReleaseItem.Name = "checkForNewReleaseItem"
        Me.checkForNewReleaseItem.Size = New System.Drawing.Size(194, 22)
        Me.checkForNewReleaseItem.Text = "Check for New Release"
        'aboutItem
        Me.aboutItem.Name = "aboutItem"
        Me.aboutItem.Size = New System.Drawing.Size(194, 22)
        Me.aboutItem.Text = "About"
        'statusStrip
        Me.statusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.statusLabel1, Me.statusLabel2, Me.statusLabel3})
        Me.statusStrip.Location = New System.Drawing.Point(0, 540)
        Me.statusStrip.Name = "statusStrip"
        Me.statusStrip.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.statusStrip.Size = New System.Drawing.Size(974, 22)
        Me.statusStrip.TabIndex = 1
        Me.statusStrip.Text = "ssStatus"
        'statusLabel1
        Me.statusLabel1.Name = "statusLabel1"
        Me.statusLabel1.Size = New System.Drawing.Size(120, 17)
        Me.statusLabel1.Text = "tsslStatus"
        'statusLabel2
        Me.statusLabel2.Name = "statusLabel2"
        Me.statusLabel2.Size = New System.Drawing.Size(717, 17)
        Me.statusLabel2.Spring = True
        Me.statusLabel2.Text = "tsslTotalFiles"
        'statusLabel3
        Me.statusLabel3.Name = "statusLabel3"
        Me.statusLabel3.Size = New System.Drawing.Size(120, 17)
        Me.statusLabel3.Text = "tsslSelectionInfo"
        Me.statusLabel3.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        'dataGridView
        Me.dataGridView.AllowUserToAddRows = False
        Me.dataGridView.AllowUserToDeleteRows = False
        Me.dataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dataGridView.Location = New System.Drawing.Point(0, 113)
        Me.dataGridView.MultiSelect = False
        Me.dataGridView.Name = "dataGridView"
        Me.dataGridView.ReadOnly = True
        Me.dataGridView.RowHeadersVisible = False
        Me.dataGridView.RowTemplate.ContextMenuStrip = Me.archiveContextMenu
        Me.dataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dataGridView.Size = New System.Drawing.Size(972, 416)
        Me.dataGridView.TabIndex = 2
        'archiveContextMenu
        Me.archiveContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.editItem, Me.deleteItem, Me.archiveItem, Me.duplicateItem})
        Me.archiveContextMenu.Name = "archiveContextMenu"
        Me.archiveContextMenu.ShowImageMargin = False
        Me.archiveContextMenu.Size = New System.Drawing.Size(106, 92)
        'editItem
        Me.editItem.Name = "editItem"
        Me.editItem.Size = New System.Drawing.Size(105, 22)
        Me.editItem.Text = "Edit"
        'deleteItem
        Me.deleteItem.Name = "deleteItem"
        Me.deleteItem.Size = New System.Drawing.Size(105, 22)
        Me.deleteItem.Text = "Delete"
        'archiveItem
        Me.archiveItem.Name = "archiveItem"
        Me.archiveItem.Size = New System.Drawing.Size(105, 22)
        Me.archiveItem.Text = "Archive"
        'duplicateItem
        Me.duplicateItem.Name = "duplicateItem"
        Me.duplicateItem.Size = New System.Drawing.Size(105, 22)
        Me.duplicateItem.Text = "Duplicate"
        'subMenuStrip
        Me.subMenuStrip.AutoSize = False
        Me.subMenuStrip.BackColor = System.Drawing.Color.Transparent
        Me.subMenuStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.subMenuStrip.ImageScalingSize = New System.Drawing.Size(25, 25)
        Me.subMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.addButton, Me.editButton, Me.deleteButton, Me.mainSeparator6, Me.editColumnsButton, Me.showArchiveButton, Me.tsbExport, Me.archiveButton, Me.printDropDown, Me.ToolStripSeparator9, Me.txtSearch, Me.btnSearch})
        Me.subMenuStrip.Location = New System.Drawing.Point(0, 80)
        Me.subMenuStrip.Name = "subMenuStrip"
        Me.subMenuStrip.Size = New System.Drawing.Size(974, 30)
        Me.subMenuStrip.TabIndex = 4
        Me.subMenuStrip.Text = "ToolStrip1"
        'addButton
        Me.addButton.Image = ImageResources.GetChecklistBitmap()
        Me.addButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.addButton.Name = "addButton"
        Me.addButton.Size = New System.Drawing.Size(58, 27)
        Me.addButton.Text = "Add"
        'editButton
        Me.editButton.Image = ImageResources.GetReturn48x48Bitmap()
        Me.editButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.editButton.Name = "editButton"
        Me.editButton.Size = New System.Drawing.Size(92, 27)
        Me.editButton.Text = "Edit"
        'deleteButton
        Me.deleteButton.Image = ImageResources.GetNew32x32Bitmap()
        Me.deleteButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.deleteButton.Name = "deleteButton"
        Me.deleteButton.Size = New System.Drawing.Size(69, 27)
        Me.deleteButton.Text = "Delete"
        'mainSeparator6
        Me.mainSeparator6.Name = "mainSeparator6"
        Me.mainSeparator6.Size = New System.Drawing.Size(6, 30)
        'editColumnsButton
        Me.editColumnsButton.Image = ImageResources.GetBack16x16Bitmap()
        Me.editColumnsButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.editColumnsButton.Name = "editColumnsButton"
        Me.editColumnsButton.Size = New System.Drawing.Size(107, 27)
        Me.editColumnsButton.Text = "Edit Columns"
        'showArchiveButton
        Me.showArchiveButton.Image = ImageResources.GetStateBlueBitmap()
        Me.showArchiveButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.showArchiveButton.Name = "showArchiveButton"
        Me.showArchiveButton.Size = New System.Drawing.Size(147, 27)
        Me.showArchiveButton.Text = "Show Archived"
        'tsbExport
        Me.tsbExport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CSVForSpreadsheetsToolStripMenuItem, Me.CSVForSpreadsheetsBelowColumnsOnlyToolStripMenuItem, Me.HTMLReportToolStripMenuItem, Me.HTMLReportSelectedItemOnlyToolStripMenuItem})
        Me.tsbExport.Image = ImageResources.GetRemove48x48Bitmap()
        Me.tsbExport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbExport.Name = "tsbExport"
        Me.tsbExport.Size = New System.Drawing.Size(80, 27)
        Me.tsbExport.Text = "Export"
        Me.tsbExport.ToolTipText = "Export"
        'CSVForSpreadsheetsToolStripMenuItem
        Me.CSVForSpreadsheetsToolStripMenuItem.Name = "CSVForSpreadsheetsToolStripMenuItem"
        Me.CSVForSpreadsheetsToolStripMenuItem.Size = New System.Drawing.Size(307, 22)
        Me.CSVForSpreadsheetsToolStripMenuItem.Text = "CSV For Spreadsheets"
        'CSVForSpreadsheetsBelowColumnsOnlyToolStripMenuItem
        Me.CSVForSpreadsheetsBelowColumnsOnlyToolStripMenuItem.Name = "CSVForSpreadsheetsBelowColumnsOnlyToolStripMenuItem"
        Me.CSVForSpreadsheetsBelowColumnsOnlyToolStripMenuItem.Size = New System.Drawing.Size(307, 22)
        Me.CSVForSpreadsheetsBelowColumnsOnlyToolStripMenuItem.Text = "CSV For Spreadsheets (Below Columns Only)"
        'HTMLReportToolStripMenuItem
        Me.HTMLReportToolStripMenuItem.Name = "HTMLReportToolStripMenuItem"
        Me.HTMLReportToolStripMenuItem.Size = New System.Drawing.Size(307, 22)
        Me.HTMLReportToolStripMenuItem.Text = "HTML Report"
        'HTMLReportSelectedItemOnlyToolStripMenuItem
        Me.HTMLReportSelectedItemOnlyToolStripMenuItem.Name = "HTMLReportSelectedItemOnlyToolStripMenuItem"
        Me.HTMLReportSelectedItemOnlyToolStripMenuItem.Size = New System.Drawing.Size(307, 22)
        Me.HTMLReportSelectedItemOnlyToolStripMenuItem.Text = "HTML Report (Selected Item Only)"
        'archiveButton
        Me.archiveButton.Image = ImageResources.GetCancel2CRed32Bitmap()
        Me.archiveButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.archiveButton.Name = "archiveButton"
        Me.archiveButton.Size = New System.Drawing.Size(76, 27)
        Me.archiveButton.Text = "Archive"
        Me.archiveButton.ToolTipText = "Archive"
        Me.archiveButton.Visible = False
        'printDropDown
        Me.printDropDown.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.previewItem, Me.printItem})
        Me.printDropDown.Image = ImageResources.GetRemoveBlue24Bitmap()
        Me.printDropDown.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.printDropDown.Name = "printDropDown"
        Me.printDropDown.Size = New System.Drawing.Size(101, 27)
        Me.printDropDown.Text = "Print"
        Me.printDropDown.ToolTipText = "Print"
        'previewItem
        Me.previewItem.Name = "previewItem"
        Me.previewItem.Size = New System.Drawing.Size(115, 22)
        Me.previewItem.Text = "Print Preview"
        'printItem
        Me.printItem.Name = "printItem"
        Me.printItem.Size = New System.Drawing.Size(115, 22)
        Me.printItem.Text = "Print"
        'ToolStripSeparator9
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 30)
        'txtSearch
        Me.txtSearch.Name = "txtSearch"
        ' Mono sizes a tool strip text box by its box's preferred width, which is 0 there.
        Me.txtSearch.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        Me.txtSearch.Size = New System.Drawing.Size(100, 30)
        Me.txtSearch.ToolTipText = "Search"
        'btnSearch
        Me.btnSearch.BackColor = System.Drawing.Color.Transparent
        Me.btnSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.btnSearch.Image = ImageResources.GetProp16x16Bitmap()
        Me.btnSearch.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(29, 27)
        Me.btnSearch.Text = "Search"
        'unArchiveContextMenu
        Me.unArchiveContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.viewEditItem, Me.unArchiveItem, Me.deleteItem2, Me.duplicateItem1})
        Me.unArchiveContextMenu.Name = "unArchiveContextMenu"
        Me.unArchiveContextMenu.ShowImageMargin = False
        Me.unArchiveContextMenu.Size = New System.Drawing.Size(110, 92)
        'viewEditItem
        Me.viewEditItem.Name = "viewEditItem"
        Me.viewEditItem.Size = New System.Drawing.Size(109, 22)
        Me.viewEditItem.Text = "View/Edit"
        'unArchiveItem
        Me.unArchiveItem.Name = "unArchiveItem"
        Me.unArchiveItem.Size = New System.Drawing.Size(109, 22)
        Me.unArchiveItem.Text = "Unarchive"
        'deleteItem2
        Me.deleteItem2.Name = "deleteItem2"
        Me.deleteItem2.Size = New System.Drawing.Size(109, 22)
        Me.deleteItem2.Text = "Delete"
        'duplicateItem1
        Me.duplicateItem1.Name = "duplicateItem1"
        Me.duplicateItem1.Size = New System.Drawing.Size(109, 22)
        Me.duplicateItem1.Text = "Duplicate"
        'FMain
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(974, 562)
        Me.Controls.Add(Me.subMenuStrip)
        Me.Controls.Add(Me.dataGridView)
        Me.Controls.Add(Me.statusStrip)
        Me.Controls.Add(Me.mainToolStrip)
        Me.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetHelpString(Me, "")
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(990, 600)
        Me.Name = "FMain"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "ShotWorks"
        Me.mainToolStrip.ResumeLayout(False)
        Me.mainToolStrip.PerformLayout()
        Me.utilitiesContextMenu.ResumeLayout(False)
        Me.statusStrip.ResumeLayout(False)
        Me.statusStrip.PerformLayout()
        CType(Me.dataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.archiveContextMenu.ResumeLayout(False)
        Me.subMenuStrip.ResumeLayout(False)
        Me.subMenuStrip.PerformLayout()
        Me.unArchiveContextMenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
