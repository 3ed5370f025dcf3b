' Backs up every file in Globals.Storage into archive files, or restores storage from an archive
' the user picks, while showing progress in a label and a bar. The caller sets Action before the
' form loads. Load then shows a save or open dialog and records a cancel in m_Canceled. Shown
' either closes at once or passes control to RunBackup, RestoreLicense or RestoreSettings, then
' closes the form. Both restore paths empty storage before unpacking, and they write only entries
' that pass IsRelativeEntryName.
Imports PSTaskDialog
Imports System.Globalization
Imports System.IO.Compression
Imports tar_cs

Public Class FBackupRestore
   ''' <summary>
   ''' Set by Load when the file dialog is not confirmed, and read by Shown to skip all work.
   ''' </summary>
   Private m_Canceled As Boolean = False
   ''' <summary>
   ''' AutoBackup and Backup both run RunBackup, but only Backup shows a save dialog in Load and a
   ''' success message afterwards.
   ''' </summary>
   Public Enum BackupRestoreAction
      AutoBackup
      Backup
      Restore
   End Enum
   Private m_Action As BackupRestoreAction

   Public Sub New()
      InitializeComponent()
   End Sub

   ''' <summary>
   ''' Must be set before the form is shown, because Load reads it to choose which dialog to open.
   ''' </summary>
   Public Property Action() As BackupRestoreAction
      Get
         Return m_Action
      End Get
      Set(ByVal value As BackupRestoreAction)
         m_Action = value
      End Set
   End Property

   Private Sub FBackupRestore_Shown(ByVal sender As Object, _
                                           ByVal e As EventArgs) Handles Me.Shown
      ' Shown comes once, after the first display, so the work runs once. (Activated could come
      ' again after a message box, and under Mono with no window manager it never comes.)
      ' Load runs before Shown, so a canceled file dialog closes the form without doing any work.
      If m_Canceled Then
         Me.Close()
         Return
      End If
      ' For Restore, the branch is chosen by the chosen file's extension, compared in upper case
      ' so ".tgz" and ".TGZ" both match; any other extension does no work and the form just
      ' closes.
      Select Case Me.Action
         Case BackupRestoreAction.AutoBackup, BackupRestoreAction.Backup
            Me.RunBackup()
         Case BackupRestoreAction.Restore
            Select Case System.IO.Path.GetExtension(Me.OpenFileDialog1.FileName).ToUpperInvariant()
               Case ".SW3LICB"
                  Me.RestoreLicense()
               Case ".TGZ"
                  Me.RestoreSettings()
               Case Else
                  Exit Select
            End Select
         Case Else
            Exit Select
      End Select
      Me.Close()
   End Sub

   Private Sub FBackupRestore_Load(ByVal sender As Object, _
                                           ByVal e As EventArgs) Handles Me.Load
      Select Case Me.Action
         Case BackupRestoreAction.Backup
            With Me.SaveFileDialog1
               .Title = "Backup Database"
               .OverwritePrompt = True
               Try
                  ' If reading the remembered folder throws, the dialog starts on the desktop
                  ' instead.
                  .InitialDirectory = SettingsAccessor.GetSettings().LastBackupLocation
               Catch
                  .InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
               End Try
               .Filter = "ShotWorks Backup(*.tgz)|*.tgz|Older ShotWorks Backup(*.upk)|*.upk"
               ' Slashes in the culture's short date become dashes because a slash cannot appear
               ' in a file name.
               .FileName = String.Format(CultureInfo.InvariantCulture, _
                                           "Backup-{0}", _
                                           Date.Today.ToShortDateString().Replace("/"c, "-"c))

               If .ShowDialog() <> DialogResult.OK Then
                  m_Canceled = True
               Else
                  ' Remembers the chosen folder so the next backup or restore dialog opens there.
                  SettingsAccessor.GetSettings().LastBackupLocation = System.IO.Path.GetDirectoryName(.FileName)
               End If
            End With
         Case BackupRestoreAction.Restore
            With Me.OpenFileDialog1
               .FileName = String.Empty
               .Filter = "ShotWorks Backup (*.tgz, *.sw3licb)|*.tgz;*.sw3licb"
               .Multiselect = False
               .CheckFileExists = True
               .InitialDirectory = SettingsAccessor.GetSettings().LastBackupLocation
               If .ShowDialog() <> DialogResult.OK Then
                  m_Canceled = True
               End If
            End With
         Case Else
      End Select
   End Sub

   Friend Sub RunBackup()
      Dim text As String = "{0}..."
      ' Serializes the current dataset to XML into the settings and saves them before any file is
      ' archived.
      SettingsAccessor.GetSettings().Data = DataSetXmlHelper.GetDataSetXml(Globals.StorageData)
      SettingsAccessor.GetSettings().Save()
      Me.ProgressBar1.Minimum = 0
      Me.ProgressBar1.Value = 0
      ' One step per stored file plus one spare; the guard inside the loop keeps Value from
      ' passing Maximum.
      Me.ProgressBar1.Maximum = Globals.Storage.ListFilesRecursive(String.Empty).Count + 1

      Dim writer As ArchiveFile
      Dim tarOn As Integer
      Try
         Me.Label1.Visible = True
         Me.Label1.Text = String.Format(CultureInfo.CurrentCulture, text, "Creating backup")
         writer = ArchiveFile.Create(Me.SaveFileDialog1.FileName, "00000000")

         tarOn = 1
         For Each filename As String In Globals.Storage.ListFilesRecursive(String.Empty)
            ' Splits the backup into several archives whose sizes stay within Int32 range. For
            ' example, with 2,000,000,000 bytes written and a 200,000,000-byte file next, the sum
            ' exceeds 2,147,483,647. tarOn becomes 2, and the file goes into a new archive with
            ' the extension ".tgz2".
            If writer.GetCurrentSize() + Globals.Storage.GetFileLength(filename) > Int32.MaxValue Then
               tarOn += 1
               writer.Dispose()
               writer = ArchiveFile.Create(System.IO.Path.ChangeExtension(Me.SaveFileDialog1.FileName, ".tgz" + tarOn.ToString()), "00000000")
            End If
            writer.Write(ArchiveFile.EntryOptions.None, filename, _
                         Globals.Storage.ReadStream(filename), _
                         Now, String.Empty)
            Me.Label1.Text = String.Format(CultureInfo.CurrentCulture, _
                                           text, _
                                           "Creating backup " & filename)

            If Me.ProgressBar1.Value + 1 <= Me.ProgressBar1.Maximum Then
               Me.ProgressBar1.Value += 1
            End If
            Application.DoEvents()
         Next
         writer.Dispose()
         Me.Label1.Visible = False
         ' An AutoBackup finishes silently, but errors are reported for both actions.
         If Me.Action = BackupRestoreAction.Backup Then
            cTaskDialog.MessageBox(Me, _
                                 My.Application.Info.ProductName, _
                                 "Backup created", _
                                 "You are safe unless your hard drive fails. It is recomended that you copy your backups to another computer and CD/DVD.", _
                                 eTaskDialogButtons.OK, _
                                 eSysIcons.Information)
         End If
      Catch ex As Exception
         ' Any exception, from any file, ends the whole backup and is shown with its message.
         cTaskDialog.MessageBox(Me, _
                                   My.Application.Info.ProductName, _
                                   "Unable to create backup", _
                                   String.Format(CultureInfo.CurrentCulture, _
                                       "An error occured while attempting to backup data.  You may be unable to return to a previuos state. Error: {0}", _
                                       ex.Message), _
                                   eTaskDialogButtons.OK, _
                                   eSysIcons.Error)
      End Try
      ' Logged after both success and failure, with the target file name.
      BriteRenApp.LogMessage(Me.Name, "BackupProcess", SaveFileDialog1.FileName)
   End Sub

   Private Sub RestoreLicense()
      Dim text As String = "{0}..."
      ' All files are deleted first, then each remaining top-level directory is deleted
      ' recursively, so storage is empty before unpacking.
      For Each filename As String In Globals.Storage.ListFilesRecursive(String.Empty)
         Globals.Storage.DeletePath(filename)
      Next

      For Each directoryName As String In Globals.Storage.ListDirectories(String.Empty)
         Globals.Storage.DeleteDirectoryRecursive(directoryName)
      Next

      ' Opens every file in the chosen file's folder whose name is the chosen file name followed
      ' by a dot and any extension.
      For Each filename As String In System.IO.Directory.GetFiles(System.IO.Path.GetDirectoryName(Me.OpenFileDialog1.FileName), _
          System.IO.Path.GetFileName(Me.OpenFileDialog1.FileName) & ".*")
         Dim reader As ArchiveFile = ArchiveFile.Open(filename, System.IO.FileAccess.Read)

         ' The whole entry list is read first, so the bar's Maximum can be reset to that archive's
         ' entry count; the bar restarts for each archive.
         Dim items As List(Of ArchiveFile.ArchiveEntry) = reader.ReadAll()
         Me.ProgressBar1.Minimum = 0
         Me.ProgressBar1.Value = 0
         Me.ProgressBar1.Maximum = items.Count
         For Each item As ArchiveFile.ArchiveEntry In items
            Me.Label1.Text = String.Format(CultureInfo.CurrentCulture, _
                                           text, _
                                           "Unpacking " & item.FileName)

            If Me.ProgressBar1.Value + 1 <= Me.ProgressBar1.Maximum Then
               Me.ProgressBar1.Value += 1
            End If
            Application.DoEvents()
            ' Entries with rooted, drive-style or ".." names are not written to storage.
            If IsRelativeEntryName(item.FileName) Then
               reader.ReadFileToStream(item, Globals.Storage.CreateFileStream(item.FileName))
            End If
         Next
         reader.Dispose()
      Next
      ' Setting DialogResult lets the caller see that a restore took place; Shown closes the form
      ' afterwards.
      Me.DialogResult = Windows.Forms.DialogResult.OK
      cTaskDialog.MessageBox(Me, _
                                 My.Application.Info.ProductName, _
                                 "Backup Restored", _
                                 "1 file contained in the backup was unpacked.", _
                                 eTaskDialogButtons.OK, _
                                 eSysIcons.Information)
      BriteRenApp.LogMessage(Me.Name, "RestoreLicense")
   End Sub

   Private Sub RestoreSettings()
      Dim text As String = "{0}..."
      ' A first pass over the gzip-compressed tar counts entries only, to size the progress bar;
      ' nothing is written.
      Using inputStream As System.IO.FileStream = System.IO.File.OpenRead(Me.OpenFileDialog1.FileName)
         Me.ProgressBar1.Minimum = 0
         Me.ProgressBar1.Value = 0
         Me.ProgressBar1.Maximum = 0

         Using gzipReader As GZipStream = New GZipStream(inputStream, CompressionMode.Decompress)
            Dim reader As New TarReader(gzipReader)
            Do While reader.MoveNext(True)
               Me.ProgressBar1.Maximum += 1

            Loop
         End Using

      End Using
      ' Storage is cleared only after the counting pass, so an archive that cannot be opened or
      ' decompressed throws before anything is deleted.
      For Each filename As String In Globals.Storage.ListFilesRecursive(String.Empty)
         Globals.Storage.DeletePath(filename)
      Next

      For Each directoryName As String In Globals.Storage.ListDirectories(String.Empty)
         Globals.Storage.DeleteDirectoryRecursive(directoryName)
      Next
      Using inputStream As System.IO.FileStream = System.IO.File.OpenRead(Me.OpenFileDialog1.FileName)
         Using gzipReader As GZipStream = New GZipStream(inputStream, CompressionMode.Decompress)
            Dim reader As New TarReader(gzipReader)
            Me.Label1.Text = String.Format(CultureInfo.CurrentCulture, _
                                           text, _
                                           "Unpacking")
            Application.DoEvents()
            ' The second pass reopens the file because the first pass consumed the gzip stream,
            ' which cannot be rewound.
            Do While reader.MoveNext(False)
               Me.Label1.Text = String.Format(CultureInfo.CurrentCulture, _
                                           text, _
                                           "Unpacking " & reader.FileInfo.FileName)

               If Me.ProgressBar1.Value + 1 <= Me.ProgressBar1.Maximum Then
                  Me.ProgressBar1.Value += 1
               End If
               Application.DoEvents()
               If IsRelativeEntryName(reader.FileInfo.FileName) Then
                  ' Each output stream is disposed right after its entry is copied, so the file is
                  ' closed before the next entry.
                  Using outputStream As System.IO.FileStream = Globals.Storage.CreateFileStream(reader.FileInfo.FileName)
                     reader.Read(outputStream)
                  End Using
               Else
                  ' Rejected entries are still read into Stream.Null so the reader moves past
                  ' their data to the next header.
                  reader.Read(System.IO.Stream.Null)
               End If

            Loop
         End Using
      End Using
      Me.DialogResult = Windows.Forms.DialogResult.OK
      cTaskDialog.MessageBox(Me, _
                                 My.Application.Info.ProductName, _
                                 "Backup Restored", _
                                 "1 file contained in the backup was unpacked.", _
                                 eTaskDialogButtons.OK, _
                                 eSysIcons.Information)
   End Sub

   ''' <summary>
   ''' Returns True only for a name that is not rooted, has no colon, and has no ".." segment when
   ''' split on either slash. For example, "data/a.xml" passes, while "../a.xml", "C:a.xml" and
   ''' "/a.xml" fail.
   ''' </summary>
   Private Shared Function IsRelativeEntryName(ByVal name As String) As Boolean
      If name Is Nothing Then
         Return False
      End If
      Try
         If System.IO.Path.IsPathRooted(name) OrElse name.Contains(":") Then
            Return False
         End If
      Catch ex As ArgumentException
         Return False
      End Try
      For Each part As String In name.Split("/"c, "\"c)
         If part = ".." Then
            Return False
         End If
      Next
      Return True
   End Function
End Class
