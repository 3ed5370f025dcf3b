' Main window: on load it gates entry behind registration and a password dialog, then rebuilds the
' shared dataset from the XML kept in the settings, adds default rows, sets sort orders, restores
' the last table choice and window layout, fills the grid and prunes numbered storage folders. On
' closing it writes the layout and the dataset back into the settings, saves them, and can run an
' automatic backup. The settings object and Globals.StorageData are the state shared across these
' steps, and IsLoaded decides whether closing saves anything. Option Compare Text makes the = and
' Select Case string comparisons in this file case-insensitive.
Option Compare Text

Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starting table; replaced on load when the saved LastMenu setting parses to a member of
    ''' tabletype.
    ''' </summary>
    Private CurrentTable As Globals.tabletype = Globals.tabletype.firearm
    Public Property IsLoaded As Boolean = False
    Private WithEvents _clearSearchTimer As New System.Windows.Forms.Timer()
    Private _selectedIndex As Integer = -1
    ' The shipped attribute types and item types, named like the default lists RegisterTables loads.
    Private ReadOnly BulletSizeFile As String = System.IO.Path.ChangeExtension(Globals.StorageData.GetAttributeTypeTable().TableName, ResourceStrings.aap(618664502))
    ''' <summary>
    ''' Both names keep the table name and only swap its extension.
    ''' </summary>
    Private ReadOnly CaseLengthFile As String = System.IO.Path.ChangeExtension(Globals.StorageData.GetItemTypeTable().TableName, ResourceStrings.aap(618664502))
    ' Selects the attributes of one item; {0} is its id.
    Private Const CurrentItemCondition As String = "ItemID = {0}"
    ' File name of the automatic backup; {0} is the date.
    Private Const cBackup_Name_Format As String = "Backup-{0}.tgz"
    Private _components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Stops itself before clearing the third status label, so each start of the timer clears it
    ''' once, 5000 ms later.
    ''' </summary>
    Private Sub sTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _clearSearchTimer.Tick
        _clearSearchTimer.Stop()
        statusLabel3.Text = String.Empty
    End Sub

    Private Sub OnFormLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        BriteRenApp.LogMessage(Name, sConst.cBegin, "Version", My.Application.Info.Version.ToString)

        Me.Text = My.Application.Info.ProductName
        Me.Icon = ImageResources.GetIcon()
        PSTaskDialog.cTaskDialog.ForceEmulationMode = SettingsAccessor.GetSettings().PromptForceEmulation

        'Make sure I am licensed
        If SettingsAccessor.GetSettings().EKey = String.Empty Then
            ' With no key stored, registration must end with OK; any other result closes the form
            ' before IsLoaded is set, so nothing is saved on close.
            If FRegister.ShowDialog <> System.Windows.Forms.DialogResult.OK Then
                Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
                Me.Close()
                Exit Sub
            End If
        End If

        ' The key is read again here, so a key stored during registration leads to the ordinary
        ' password prompt, while a still-empty key runs the two-step Initialize then Reload
        ' dialog, and cancelling either step closes the form.
        If SettingsAccessor.GetSettings().EKey = String.Empty Then
            Using passwordDialog = New FPassword
                passwordDialog.PasswordMode = FPassword.PasswordStep.Initialize
                If passwordDialog.ShowDialog = DialogResult.Cancel Then
                    Me.Close()
                    Exit Sub
                End If
                passwordDialog.PasswordMode = FPassword.PasswordStep.Reload
                If passwordDialog.ShowDialog = DialogResult.Cancel Then
                    Me.Close()
                    Exit Sub
                End If
            End Using
        Else
            Using passwordDialog = New FPassword
                If passwordDialog.ShowDialog <> System.Windows.Forms.DialogResult.OK Then
                    Me.Close()
                    BriteRenApp.LogMessage(Me.Name, sConst.cAbort, passwordDialog.DialogResult.ToString)
                    Exit Sub
                End If
            End Using
        End If

        ' Set only after every gate has passed; OnFormClosing uses it to skip saving layout and
        ' data for a form that never finished opening.
        IsLoaded = True
        BriteRenApp.LogMessage(Me.Name, "OnStart Loaded")
        ' Keeps the previously saved data XML before closing replaces Data with the current
        ' dataset.
        SettingsAccessor.GetSettings().BackupData = SettingsAccessor.GetSettings().Data

        DataSetXmlHelper.LoadDataSetXml(Globals.StorageData, SettingsAccessor.GetSettings().Data)

        BriteRenApp.LogMessage(Me.Name, "OnStart Created", "Parent", Globals.StorageData.GetTables().Count.ToString)

        BriteRenApp.LogMessage(Me.Name, "OnStart Load Defaults")
        ' Default rows for the attribute-type and item-type tables come from resources named after
        ' those tables.
        DataTableLoader.FillRowsFromResource(Globals.StorageData.GetAttributeTypeTable(), BulletSizeFile)
        DataTableLoader.FillRowsFromResource(Globals.StorageData.GetItemTypeTable(), CaseLengthFile)
        DataTableLoader.RegisterTables()

        BriteRenApp.LogMessage(Me.Name, "OnStart Load Complete")
        For Each tables As DataTable In Globals.StorageData.GetTables()
            ' Every prefixed table is sorted by name except the data-types and copy-fields
            ' tables. The locations table gets its own sort below, by its one field.
            If tables.TableName.StartsWith(sConst.cTable_Prefix) Then
                Select Case tables.TableName
                    Case sConst.cTable_Data_Types, sConst.cTable_Copy_Fields
                    Case Else
                        tables.DefaultView.Sort = sConst.cField_Data_Name
                End Select
            End If
        Next
        Globals.StorageData.GetListLocationsTable().DefaultView.Sort = sConst.cField_Data_Name
        BriteRenApp.LogMessage(Me.Name, "OnStart Grid Layout")
        If String.IsNullOrEmpty(SettingsAccessor.GetSettings().LastMenu) = False Then
            Try
                ' A value that does not parse throws, is logged below, and leaves CurrentTable at
                ' its previous value.
                CurrentTable = CType([Enum].Parse(GetType(Globals.tabletype), CStr(SettingsAccessor.GetSettings().LastMenu)), Globals.tabletype)
            Catch Ex As Exception
                BriteRenApp.LogMessage(Me.Name, "Unable to get last menu", Ex.Message)
            End Try
        End If
        Try
            ' IIf evaluates both arguments, so both bitmaps are fetched, and it returns Object,
            ' hence the CType.
            showArchiveButton.Image = CType(IIf(SettingsAccessor.GetSettings().ShowArchivedItems, ImageResources.GetReturn32x32Bitmap(), ImageResources.GetStateBlueBitmap()), System.Drawing.Image)
        Catch Ex As Exception
            BriteRenApp.LogMessage(Me.Name, "Unable to get archived image", Ex.Message)
        End Try

        BriteRenApp.LogMessage(Me.Name, "OnStart Load Menu")

        If String.IsNullOrEmpty(SettingsAccessor.GetSettings().MainLayout) = False Then
            Try
                Dim M_XML As New System.Xml.XmlDocument()
                ' With no resolver, parsing the stored layout fetches no external entities or
                ' DTDs.
                M_XML.XmlResolver = Nothing
                M_XML.LoadXml(SettingsAccessor.GetSettings().MainLayout)
                Dim LayoutRectangle As Rectangle = CType(XmlSerializationHelper.Deserialize(M_XML, GetType(Rectangle)), Rectangle)
                ' The size is always restored, but the saved location is applied only when its
                ' top-left corner lies inside some screen's bounds, so a window last placed on a
                ' now-missing monitor opens at the default position.
                Me.Size = LayoutRectangle.Size
                Dim onScreen As Boolean = False
                For Each s As Screen In Screen.AllScreens
                    If s.Bounds.Contains(LayoutRectangle.Location) Then
                        onScreen = True
                    End If
                Next
                If onScreen Then
                    Me.StartPosition = FormStartPosition.Manual
                    Me.Location = LayoutRectangle.Location
                End If
            Catch ex As Exception
                BriteRenApp.LogMessage(Me.Name, "Unable to set layout", ex.Message)
            End Try
        End If

        Me.statusLabel1.Text = String.Empty
        Me.statusLabel2.Text = String.Empty
        Me.statusLabel3.Text = String.Empty
        LoadItemGrid()
        utilitiesContextMenu.Width = utilitiesDropDown.Width
        BriteRenApp.LogMessage(Me.Name, "OnStart Last menu")
        Me.AutomaticBackupsToolStripMenuItem.Checked = SettingsAccessor.GetSettings().AutoBackup
        Me.ShowReloadingComponentDataToolStripMenuItem.Checked = SettingsAccessor.GetSettings().ShowReloadingComponentData

        ResizeFormToFit(Nothing, Nothing)

        BriteRenApp.LogMessage(Me.Name, "OnStart Last menu set")

        ' Only directories whose names are numeric are treated as item folders.
        For Each c As String In Globals.Storage.ListDirectories(String.Empty)
            If IsNumeric(c) Then
                Try
                    Dim ql As New List(Of String)

                    ql.AddRange(Globals.Storage.ListFiles(c))
                    For Each FileName As String In ql
                        ' An image file is kept only if a file with the same name minus its
                        ' extension sits in the same folder; for example "12.ext" survives only
                        ' when "12" is listed too. List.Contains compares case-sensitively despite
                        ' Option Compare Text.
                        If System.IO.Path.GetExtension(FileName).ToUpperInvariant = sConst.cImage_Extension AndAlso
                        Not ql.Contains(System.IO.Path.GetFileNameWithoutExtension(FileName)) Then
                            Globals.Storage.DeletePath(System.IO.Path.Combine(c, FileName))
                        End If
                    Next
                    ' A folder whose number matches no item row is deleted whole, including
                    ' anything left by the loop above.
                    If (Globals.StorageData.GetItemTable().FindByID(CInt(c))) Is Nothing Then
                        Globals.Storage.DeleteDirectoryRecursive(c)
                    End If
                Catch Ex As Exception
                End Try
            End If
        Next
        If BriteRenApp.Session.DataChanged() = False Then
            BriteRenApp.LogMessage(Me.Name, "Data Not Changed")
            Me.statusLabel1.Text = "Data Not Changed"
        End If

        _clearSearchTimer.Interval = 5000

    End Sub

    ''' <summary>
    ''' Called directly with no arguments, the save handler runs synchronously on the UI thread, so
    ''' the data is written before the optional backup dialog opens.
    ''' </summary>
    Private Sub OnFormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        BriteRenApp.LogMessage(Name, "OnClose Begin")
        If IsLoaded Then
            Dim LayoutRectangle As New Rectangle
            LayoutRectangle.Size = Me.Size
            LayoutRectangle.Location = Me.Location
            SettingsAccessor.GetSettings().MainLayout = XmlSerializationHelper.SerializeToXmlDocument(LayoutRectangle).InnerXml
            SaveDataInBackground(Nothing, Nothing)

            If SettingsAccessor.GetSettings().AutoBackup Then
                BriteRenApp.LogMessage(Me.Name, "Start auto backup")
                Using f As New FBackupRestore
                    ' Slashes in the short date become dashes so the name has no path separators;
                    ' the current culture's date format still sets the order of its parts.
                    f.SaveFileDialog1.FileName = System.IO.Path.Combine(SettingsAccessor.GetSettings().LastBackupLocation, String.Format(System.Globalization.CultureInfo.InvariantCulture, cBackup_Name_Format, DateTime.Today.ToShortDateString.Replace("/"c, "-"c)))
                    f.Action = FBackupRestore.BackupRestoreAction.AutoBackup
                    f.ShowDialog()
                End Using
            End If
        End If

    End Sub

    Private Sub OnKeyDownTrap(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Ctrl+Alt+E deliberately raises an exception that this form does not catch.
        If e.Alt And e.Control And e.KeyCode = Keys.E Then
            Throw New Exception("Fixing Serial Number Data")
        End If
    End Sub

    ''' <summary>
    ''' Runs either on the worker thread through DoWork or directly from OnFormClosing; Me.Invoke
    ''' brings SaveMessage onto the UI thread either way, and both success and failure report
    ''' through it.
    ''' </summary>
    Private Sub SaveDataInBackground(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        BriteRenApp.LogMessage(Me.Name, "Save Options File")
        Try
            SettingsAccessor.GetSettings().Data = DataSetXmlHelper.GetDataSetXml(Globals.StorageData)
            SettingsAccessor.GetSettings().Save()
            BriteRenApp.LogMessage(Me.Name, "Options Saved")
            Me.Invoke(New StringDialogHandler(AddressOf SaveMessage), "Options have been saved")
        Catch Ex As Exception
            BriteRenApp.LogMessage(Me.Name, "Unable to save data", Ex.Message)
            Me.Invoke(New StringDialogHandler(AddressOf SaveMessage), "Options have not been saved: " & Ex.Message)
        End Try

    End Sub

    Private Sub StartBackgroundSave()
        ' RunWorkerAsync throws if the worker is still busy with an earlier save.
        BackgroundWorker1.RunWorkerAsync()
    End Sub
End Class
