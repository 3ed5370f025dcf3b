Imports System.Diagnostics, System.Threading, System.IO, System.Globalization, System.Net

Module BriteRenApp
    ''' <summary>
    ''' Path of the help file extracted from embedded resources, built once per run; ShowHelp writes
    ''' it on first use, and Main deletes it both before the main form opens and after it closes, so
    ''' each run extracts a fresh copy.
    ''' </summary>
    Private s_tempHelpFilePath As String = Path.Combine(Path.GetTempPath(), R._1)
    Friend Session As SessionInfo
    ''' <summary>
    ''' DateCulture is a copy of the startup culture whose date pattern and separator Main
    ''' overrides, then installs as the UI thread's culture; BackupCulture is an unmodified copy of
    ''' the same startup culture.
    ''' </summary>
    Friend DateCulture As CultureInfo = DirectCast(Thread.CurrentThread.CurrentCulture.Clone(), CultureInfo)
    Friend BackupCulture As CultureInfo = DirectCast(Thread.CurrentThread.CurrentCulture.Clone(), CultureInfo)
    <STAThread()> _
    Public Sub Main()

        ' Tracing is switched on only when the folder named by R._0 holds at least one file
        ' matching R._2; otherwise the LogMessage calls below write to no added listener.
        If Directory.GetFiles(R._0, R._2, SearchOption.TopDirectoryOnly).GetLength(0) > 0 Then
            Trace.AutoFlush = True
            Trace.Listeners.Add(New TextWriterTraceListener(Path.Combine(System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop), R._3)))
        End If

        LogMessage(R._4)
        LogMessage(R._5, Global.BriteRen.My.Application.Info.DirectoryPath)
        LogMessage(R._6, Global.BriteRen.My.Computer.Info.AvailablePhysicalMemory.ToString(), R._7, Global.BriteRen.My.Computer.Info.TotalPhysicalMemory.ToString())
        LogMessage(R._8, Global.BriteRen.My.Computer.Info.OSFullName, Global.BriteRen.My.Computer.Info.OSVersion.ToString())

        AddHandler Application.ThreadException, AddressOf UIThreadHandler
        ' Routes exceptions thrown on the UI thread to the ThreadException handler above instead
        ' of the default dialog; this must run before any form is created.
        Application.SetUnhandledExceptionMode(UnhandledExceptionMode.CatchException)
        AddHandler AppDomain.CurrentDomain.UnhandledException, AddressOf NonUIThreadHandler
        ' Single-instance check: if another process has this process's name, its main window is
        ' minimized and then restored to bring it forward, and this instance returns without
        ' opening a form.
        Dim processes As Process() = System.Diagnostics.Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)
        If (processes.Length > 1) Then
            Try
                For Each p As Process In processes
                    If p.Id <> Process.GetCurrentProcess.Id Then
                        WindowControl.ShowWindow(p.MainWindowHandle, WindowCommand.ShowMinimized)
                        WindowControl.ShowWindow(p.MainWindowHandle, WindowCommand.Restore)
                    End If
                Next
            Catch ex As Exception
            End Try
            Return
        End If
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)

        Try
            If IO.File.Exists(s_tempHelpFilePath) Then
                My.Computer.FileSystem.DeleteFile(s_tempHelpFilePath)
            End If
        Catch ex As Exception
        End Try

        ' Setting these before the main form runs makes every date the UI parses or formats on
        ' this thread use the overridden pattern.
        DateCulture.DateTimeFormat.ShortDatePattern = R._9
        DateCulture.DateTimeFormat.DateSeparator = R._10
        Thread.CurrentThread.CurrentCulture = DateCulture

        Try
            ' A settings folder beside the executable selects file-based storage; otherwise
            ' isolated storage is used, and its root is logged so its location can be found.
            If My.Computer.FileSystem.DirectoryExists(IO.Path.Combine(My.Application.Info.DirectoryPath, R._11)) Then
                Globals.Storage = New FileSettingsStore
            Else
                Globals.Storage = New IsolatedFileStore
            End If
            If TypeOf Globals.Storage Is IsolatedFileStore Then
                LogMessage(R._12, DirectCast(Globals.Storage, IsolatedFileStore).GetRootDirectory())
            End If
        Catch ex As Exception
            ' Any failure while choosing or creating the store ends startup with this exception,
            ' before the session or main form exist.
            Throw New ApplicationException(R._13)
        End Try
        Session = New SessionInfo()
        LogMessage(R._14 & Session.GetID())

        ' Blocks until the main form closes; the cleanup below runs only after that.
        Application.Run(My.Forms.FMain)

        RemoveHandler Application.ThreadException, AddressOf UIThreadHandler
        RemoveHandler AppDomain.CurrentDomain.UnhandledException, AddressOf NonUIThreadHandler
        Try

            If IO.File.Exists(s_tempHelpFilePath) Then
                My.Computer.FileSystem.DeleteFile(s_tempHelpFilePath)
            End If
        Catch ex As Exception
        End Try

        LogMessage(R._15)
    End Sub

    Private Sub UIThreadHandler(ByVal sender As Object, ByVal t As ThreadExceptionEventArgs)
        HandleError(t.Exception)
        ' Clears the form's loaded flag before exiting, so that code checking IsLoaded does not
        ' treat the form as live while the application shuts down.
        My.Forms.FMain.IsLoaded = False
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Exceptions on non-UI threads only get logged and reported here; the handler does not stop
    ''' the runtime from ending the process afterwards.
    ''' </summary>
    Private Sub NonUIThreadHandler(ByVal sender As Object, ByVal t As UnhandledExceptionEventArgs)
        HandleError(CType(t.ExceptionObject, Exception))
    End Sub

    Private Sub HandleError(ByVal ex As Exception)

        Dim st As New StackTrace(ex, True)
        LogMessage(R._16, ex.Message, ex.Source, st.ToString)

        Dim response As MsgBoxResult

        ' The yes/no answer decides whether an XML report of the error is written to the desktop;
        ' a failure while writing it is shown in a second message box instead of being rethrown.
        response = MsgBox(R._17 & ex.Message, _
            MsgBoxStyle.YesNo, _
            String.Empty)
        If response = MsgBoxResult.Yes Then

            Try
                Dim er As New BriteRen.ExceptionReport()
                er.Message = ex.Message
                er.StackTrace = st.ToString()
                er.OS = My.Computer.Info.OSFullName
                ' Records which store is in use, plus its root directory when it is isolated
                ' storage, since the storage location differs between the two kinds.
                er.DataType = Globals.Storage.ToString()
                If TypeOf Globals.Storage Is IsolatedFileStore Then
                    er.ISOPath = DirectCast(Globals.Storage, IsolatedFileStore).GetRootDirectory()
                End If
                er.Version = My.Application.Info.Version.ToString()
                er.AppLocation = My.Application.Info.DirectoryPath
                XmlSerializationHelper.SaveToFile(IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.Desktop, R._18), er)
                MsgBox(R._19, MsgBoxStyle.OkOnly)
            Catch newEx As Exception
                MsgBox(R._20 & newEx.Message, MsgBoxStyle.OkOnly)
            End Try
        End If

    End Sub

    Friend Sub ShowHelp(ByVal owner As System.Windows.Forms.Form, ByVal param As String)
        If Not IO.File.Exists(s_tempHelpFilePath) Then
            Using stream As New IO.FileStream(s_tempHelpFilePath, IO.FileMode.Create)
                CopyStream(EmbeddedResources.GetResourceStream(R._1), stream)
            End Using
        End If
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            ' Mono's Help.ShowHelp only starts a CHM viewer (chmsee, or $MONO_HELP_VIEWER) with
            ' "file::/topic". The help file is one HTML page with an anchor per topic, so the
            ' desktop's opener shows it in the browser; browsers take a local page as HTML by its
            ' extension, hence the .html copy.
            Try
                ' Overwrites any earlier .html copy, so it always matches the extracted help file.
                IO.File.Copy(s_tempHelpFilePath, s_tempHelpFilePath & ".html", True)
                ' The file URI plus "#" and the topic opens the page at that anchor; the whole
                ' argument is quoted so a path with spaces stays one argument to xdg-open.
                Process.Start("xdg-open", """" & New Uri(s_tempHelpFilePath & ".html").AbsoluteUri & "#" & param & """")
            Catch ex As Exception
                MessageBox.Show(owner, ex.Message, My.Application.Info.ProductName)
            End Try
            Return
        End If
        ' On other platforms the topic string is handed to the standard help viewer as the
        ' keyword.
        Help.ShowHelp(owner, s_tempHelpFilePath, param)
    End Sub

    ''' <summary>
    ''' Copies the whole input into the output in 256-byte chunks and then closes both streams, so
    ''' callers must not use either stream afterwards; the input must be seekable because its
    ''' position is reset to the start first.
    ''' </summary>
    Friend Sub CopyStream(ByVal inputStream As IO.Stream, ByVal outputStream As IO.Stream)

        inputStream.Position = 0
        Dim size As Integer = &H100
        Dim buffer(size - 1) As Byte
        ' A 600-byte input is read as 256, 256 and 88 bytes, and the fourth read returns 0, which
        ' ends the loop.
        Dim count As Integer = inputStream.Read(buffer, 0, size)
        While count > 0
            outputStream.Write(buffer, 0, count)
            count = inputStream.Read(buffer, 0, size)
        End While
        inputStream.Close()
        outputStream.Close()
    End Sub

    ''' <summary>
    ''' Joins all arguments with the same separator string that Main sets as the date separator, and
    ''' writes them as one trace line.
    ''' </summary>
    Friend Sub LogMessage(ByVal ParamArray args As String())
        Trace.WriteLine(String.Join(R._10, args))
    End Sub
End Module

'Passes mouse clicks on only when they fall on an item
Public NotInheritable Class ItemClickListBox
    Inherits System.Windows.Forms.CheckedListBox

    <System.Security.Permissions.SecurityPermission(System.Security.Permissions.SecurityAction.LinkDemand, Flags:=System.Security.Permissions.SecurityPermissionFlag.UnmanagedCode)> _
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Select Case m.Msg
            ' These are the left-button down, up and double-click messages; any other message is
            ' passed on unchanged.
            Case &H201, &H202, &H203
                Dim pos As Point = Me.PointToClient(Cursor.Position)
                Dim i As Integer = 0
                ' A click is forwarded only when the cursor lies within the rectangle of some item
                ' from the first visible one on; a click on empty space below the items is
                ' dropped, so it neither selects nor checks anything.
                For i = TopIndex To Items.Count() - 1
                    If GetItemRectangle(i).Contains(pos) Then
                        MyBase.WndProc(m)
                        Exit Sub
                    End If
                Next
            Case Else
                MyBase.WndProc(m)
        End Select
    End Sub
End Class

Public NotInheritable Class WebTextDownloader
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Reads the whole response into memory and decodes it as UTF-8 whatever charset the server
    ''' declares; any request or network failure is thrown to the caller.
    ''' </summary>
    Friend Shared Function Download(ByVal url As Uri) As String
        ' WebRequest, not HttpWebRequest, so a file: address (a site kept in a folder) works too.
        Dim request As WebRequest = WebRequest.Create(url)
        request.Method = "GET"

        Dim response As WebResponse = request.GetResponse
        Dim responseStream As IO.Stream = response.GetResponseStream
        ' The response is read in chunks of about 8 KB until a read returns 0, so the length of
        ' the body need not be known beforehand.
        Dim bufferSize As Integer = &H2000
        Dim buffer(bufferSize) As Byte
        Using o As New IO.MemoryStream()
            Dim count As Integer = responseStream.Read(buffer, 0, bufferSize)
            While count > 0
                o.Write(buffer, 0, count)
                count = responseStream.Read(buffer, 0, bufferSize)
            End While
            ' The buffer is replaced by the exact collected bytes, so the decode below sees only
            ' the data that was received.
            buffer = o.ToArray()
            responseStream.Close()
            response.Close()
        End Using
        Return System.Text.Encoding.UTF8.GetString(buffer)
    End Function
End Class
