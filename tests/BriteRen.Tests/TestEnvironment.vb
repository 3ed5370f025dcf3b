Imports System.IO

''' <summary>
''' Puts the program's shared state where the program itself puts it at start: a file store in the
''' folder beside the executable that selects it, an opened key, the shipped default lists, a
''' session, and settings read from that (empty) store.
''' </summary>
Friend Module TestEnvironment

    Friend Const Password As String = "correct horse"
    Private key As KeyProtector

    Friend ReadOnly Property StoreFolder As String
        Get
            Return Path.Combine(Path.GetDirectoryName(GetType(FMain).Assembly.Location), R._11)
        End Get
    End Property

    Friend Sub Reset()
        ' Mono's file dialogs refuse to work while the desktop folder they start in is missing.
        Directory.CreateDirectory(Path.Combine(Environment.GetEnvironmentVariable("HOME"), "Desktop"))
        If Directory.Exists(StoreFolder) Then Directory.Delete(StoreFolder, True)
        Directory.CreateDirectory(StoreFolder)
        Globals.Storage = New FileSettingsStore()
        SettingsAccessor.GetSettings().Reload()
        If key Is Nothing Then key = New KeyProtector(String.Empty, Password, "BriteRen")
        Globals.Session = key
        Globals.StorageData = New StorageDataSet()
        DataTableLoader.FillRowsFromResource(Globals.StorageData.GetAttributeTypeTable(), IO.Path.ChangeExtension(Globals.StorageData.GetAttributeTypeTable().TableName, ResourceStrings.aap(618664502)))
        DataTableLoader.FillRowsFromResource(Globals.StorageData.GetItemTypeTable(), IO.Path.ChangeExtension(Globals.StorageData.GetItemTypeTable().TableName, ResourceStrings.aap(618664502)))
        DataTableLoader.RegisterTables()
        BriteRenApp.Session = New SessionInfo()
    End Sub

    ''' <summary>Stores the key as a returning user has it, so FMain asks for Password.</summary>
    Friend Sub SetReturningUser()
        SettingsAccessor.GetSettings().EKey = key.GetEncryptedKey()
        SettingsAccessor.GetSettings().Save()
    End Sub

    ''' <summary>Adds an item with attributes the way the editors save them; returns its id.</summary>
    Friend Function AddItem(ByVal kind As String, ByVal name As String, ParamArray attributes As String()) As Integer
        Dim id As Integer = CInt(Globals.StorageData.GetItemTable().LoadDataRow(New Object() {Nothing, name, kind}, True)(Globals.StorageData.GetItemTable().IdColumn))
        For i As Integer = 0 To attributes.Length - 2 Step 2
            Globals.StorageData.GetAttributeTable().LoadDataRow(New Object() {id, kind, attributes(i), attributes(i + 1)}, True)
        Next
        Globals.StorageData.AcceptChanges()
        Return id
    End Function

    ''' <summary>The first button or tool strip button, at any depth, whose text (without "&amp;") is text.</summary>
    Friend Function FindButton(ByVal parent As Control, ByVal text As String) As Object
        For Each c As Control In parent.Controls
            If TypeOf c Is ButtonBase AndAlso c.Text.Replace("&", "") = text Then Return c
            If TypeOf c Is ToolStrip Then
                For Each item As ToolStripItem In AllItems(CType(c, ToolStrip).Items)
                    If item.Text.Replace("&", "") = text Then Return item
                Next
            End If
            Dim found As Object = FindButton(c, text)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    Private Function AllItems(ByVal items As ToolStripItemCollection) As List(Of ToolStripItem)
        Dim list As New List(Of ToolStripItem)
        For Each item As ToolStripItem In items.Cast(Of ToolStripItem)().ToList()
            list.Add(item)
            If TypeOf item Is ToolStripDropDownItem AndAlso CType(item, ToolStripDropDownItem).HasDropDownItems Then list.AddRange(AllItems(CType(item, ToolStripDropDownItem).DropDownItems))
        Next
        Return list
    End Function

    ''' <summary>Lets the program run until condition holds, for at most milliseconds; fails if it never does.</summary>
    Friend Sub WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal milliseconds As Integer = 10000)
        Dim watch As Stopwatch = Stopwatch.StartNew()
        While Not condition() AndAlso watch.ElapsedMilliseconds < milliseconds
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Assert.True(condition())
    End Sub

    Friend Sub Click(ByVal parent As Control, ByVal text As String)
        Dim target As Object = FindButton(parent, text)
        Assert.True(target IsNot Nothing, "no button " & text)
        target.PerformClick()
    End Sub
End Module

''' <summary>
''' Answers the modal dialogs a handler opens, in order: each step waits for a shown dialog that it
''' matches and acts on it, as a user would (type into boxes, click a button). A dialog opened from
''' a dialog that a step answered is answered too; such a step posts (BeginInvoke) the click that
''' opens it, so that the step returns before that dialog's loop starts.
''' </summary>
Friend NotInheritable Class DialogDriver
    Implements IDisposable

    Private ReadOnly steps As New Queue(Of KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form)))
    Private ReadOnly ticker As New Timer()
    Private handled As Form
    Friend ReadOnly Seen As New List(Of String)

    Friend Sub New()
        ticker.Interval = 25
        AddHandler ticker.Tick, AddressOf OnTick
        ticker.Start()
    End Sub

    ''' <summary>Clicks the button named text in the next dialog that has one.</summary>
    Friend Function Click(ByVal text As String) As DialogDriver
        Return Answer(Function(f) FindButton(f, text) IsNot Nothing, Sub(f) TestEnvironment.Click(f, text))
    End Function

    ''' <summary>Types path into the focused file name box of the next (Mono) file dialog with the button, and clicks it.</summary>
    Friend Function FileDialog(ByVal path As String, ByVal button As String) As DialogDriver
        Return Answer(Function(f) f.GetType().Name = "DialogForm" AndAlso FindButton(f, button) IsNot Nothing,
                      Sub(f)
                          f.ActiveControl.Text = path
                          TestEnvironment.Click(f, button)
                      End Sub)
    End Function

    ''' <summary>Types the right password into the next password dialog, as a returning user.</summary>
    Friend Function EnterPassword() As DialogDriver
        Return Answer(Of FPassword)(Sub(f)
                                        f.txtNew.Text = TestEnvironment.Password
                                        f.OK_Button.PerformClick()
                                    End Sub)
    End Function

    Friend Function Answer(Of T As Form)(ByVal act As Action(Of T)) As DialogDriver
        Return Answer(Function(f) TypeOf f Is T, Sub(f) act(CType(f, T)))
    End Function

    Friend Function Answer(ByVal match As Func(Of Form, Boolean), ByVal act As Action(Of Form)) As DialogDriver
        steps.Enqueue(New KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))(match, act))
        Return Me
    End Function

    Friend ReadOnly Property Pending As Integer
        Get
            Return steps.Count
        End Get
    End Property

    Private Sub OnTick(ByVal sender As Object, ByVal e As EventArgs)
        CancelForgotten()
        If steps.Count = 0 Then Return
        Dim open As New List(Of Form)
        For Each f As Form In Application.OpenForms
            open.Add(f)
        Next
        For i As Integer = open.Count - 1 To 0 Step -1
            Dim f As Form = open(i)
            If f.Visible AndAlso f.Modal AndAlso f IsNot handled AndAlso steps.Peek().Key.Invoke(f) Then
                ' A dialog is answered from the tick after it is first seen, so not while its Load still runs.
                If seenOnce.Add(f) Then Exit For
                handled = f
                waiting(f) = Date.Now
                ' A dialog shown again (FPassword runs its steps in one instance) is a new step.
                AddHandler f.VisibleChanged, AddressOf OnHidden
                Seen.Add(f.GetType().Name & ": " & f.Text)
                steps.Dequeue().Value.Invoke(f)
                Exit For
            End If
        Next
    End Sub

    Private ReadOnly waiting As New Dictionary(Of Form, Date)
    Private ReadOnly seenOnce As New HashSet(Of Form)

    ''' <summary>A dialog still open 20 seconds after it was shown or answered is cancelled, so a test fails instead of hanging.</summary>
    Private Sub CancelForgotten()
        For Each f As Form In Application.OpenForms
            If f.Visible AndAlso f.Modal Then
                If Not waiting.ContainsKey(f) Then waiting(f) = Date.Now
                If (Date.Now - waiting(f)).TotalSeconds > 20 Then
                    Seen.Add("unanswered " & f.GetType().Name & ": " & f.Text)
                    waiting.Remove(f)
                    f.DialogResult = DialogResult.Cancel
                    Exit For
                End If
            End If
        Next
    End Sub

    Private Sub OnHidden(ByVal sender As Object, ByVal e As EventArgs)
        Dim f As Form = CType(sender, Form)
        If f.Visible Then Return
        RemoveHandler f.VisibleChanged, AddressOf OnHidden
        seenOnce.Remove(f)
        If handled Is f Then handled = Nothing
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ticker.Stop()
        ticker.Dispose()
    End Sub
End Class
