' Stand-in for the PSTaskDialog library (a task-dialog wrapper with a Windows Forms emulation),
' which isn't served here: a small Windows Forms dialog that shows the caption, the texts and the
' buttons it is given. Command buttons are split on "|" and ";"; a line feed inside one starts its
' note line. ShowCommandBox returns the index of the command chosen, or -1 when cancelled.
Namespace Global.PSTaskDialog

    Public Enum eTaskDialogButtons
        OK
        Close
    End Enum

    Public Enum eSysIcons
        Information
        Warning
        [Error]
        Shield
    End Enum

    Public NotInheritable Class cTaskDialog

        Private Sub New()
        End Sub

        ''' <summary>There is no native task dialog here, so every dialog is the emulated one.</summary>
        Public Shared Property ForceEmulationMode As Boolean = True

        Public Shared Function MessageBox(ByVal owner As IWin32Window, ByVal title As String, ByVal mainInstruction As String, ByVal content As String, ByVal buttons As eTaskDialogButtons, ByVal mainIcon As eSysIcons) As DialogResult
            Dim result As DialogResult = If(buttons = eTaskDialogButtons.OK, DialogResult.OK, DialogResult.Cancel)
            Dim chosen As Integer = Show(owner, title, mainInstruction, content, New String() {buttons.ToString()}, mainIcon, 0)
            If chosen < 0 Then Return DialogResult.Cancel
            Return result
        End Function

        Public Shared Function MessageBox(ByVal title As String, ByVal mainInstruction As String, ByVal content As String, ByVal buttons As eTaskDialogButtons, ByVal mainIcon As eSysIcons) As DialogResult
            Return MessageBox(Nothing, title, mainInstruction, content, buttons, mainIcon)
        End Function

        Public Shared Function ShowCommandBox(ByVal owner As IWin32Window, ByVal title As String, ByVal mainInstruction As String, ByVal content As String, ByVal expandedInfo As String, ByVal footer As String, ByVal verificationText As String, ByVal commandButtons As String, ByVal showCancelButton As Boolean, ByVal mainIcon As eSysIcons, ByVal footerIcon As eSysIcons, ByVal defaultIndex As Integer) As Integer
            Dim commands As New List(Of String)(If(commandButtons, String.Empty).Split(New Char() {"|"c, ";"c}, StringSplitOptions.RemoveEmptyEntries))
            If showCancelButton Then commands.Add("Cancel")
            ' The footer is appended to the content text, and expandedInfo, verificationText and
            ' footerIcon are ignored. The library shows these as separate parts of the dialog.
            Dim chosen As Integer = Show(owner, title, mainInstruction, content & If(String.IsNullOrEmpty(footer), String.Empty, vbCrLf & footer), commands.ToArray(), mainIcon, defaultIndex)
            If showCancelButton AndAlso chosen = commands.Count - 1 Then Return -1
            Return chosen
        End Function

        Public Shared Function ShowCommandBox(ByVal owner As IWin32Window, ByVal title As String, ByVal mainInstruction As String, ByVal content As String, ByVal commandButtons As String, ByVal showCancelButton As Boolean, ByVal defaultIndex As Integer) As Integer
            Return ShowCommandBox(owner, title, mainInstruction, content, Nothing, Nothing, Nothing, commandButtons, showCancelButton, eSysIcons.Information, eSysIcons.Information, defaultIndex)
        End Function

        Public Shared Function ShowCommandBox(ByVal owner As IWin32Window, ByVal title As String, ByVal mainInstruction As String, ByVal content As String, ByVal commandButtons As String, ByVal showCancelButton As Boolean) As Integer
            Return ShowCommandBox(owner, title, mainInstruction, content, commandButtons, showCancelButton, 0)
        End Function

        ''' <summary>Shows the texts with one button per entry, Enter choosing the default one; returns the index clicked, or -1.</summary>
        Private Shared Function Show(ByVal owner As IWin32Window, ByVal title As String, ByVal mainInstruction As String, ByVal content As String, ByVal buttons As String(), ByVal icon As eSysIcons, ByVal defaultIndex As Integer) As Integer
            Dim chosen As Integer = -1
            Using dialog As New Form()
                dialog.Text = title
                dialog.FormBorderStyle = FormBorderStyle.FixedDialog
                dialog.StartPosition = FormStartPosition.CenterParent
                dialog.MinimizeBox = False
                dialog.MaximizeBox = False
                dialog.ShowInTaskbar = False
                dialog.AutoSize = True
                dialog.AutoSizeMode = AutoSizeMode.GrowAndShrink
                Dim layout As New FlowLayoutPanel()
                layout.FlowDirection = FlowDirection.TopDown
                layout.AutoSize = True
                layout.Padding = New Padding(10)
                Dim main As New Label()
                main.AutoSize = True
                main.MaximumSize = New Size(420, 0)
                main.Font = New Font(main.Font, FontStyle.Bold)
                ' The icon appears only as its enum name in front of the main instruction, such as
                ' "Warning: ...". The library draws a system icon instead.
                main.Text = icon.ToString() & ": " & mainInstruction
                layout.Controls.Add(main)
                If Not String.IsNullOrEmpty(content) Then
                    Dim text As New Label()
                    text.AutoSize = True
                    text.MaximumSize = New Size(420, 0)
                    text.Text = content
                    layout.Controls.Add(text)
                End If
                dialog.Controls.Add(layout)
                For i As Integer = 0 To buttons.Length - 1
                    Dim button As New Button()
                    button.AutoSize = True
                    button.Text = buttons(i).Trim()
                    button.Tag = i
                    AddHandler button.Click, Sub(sender As Object, e As EventArgs)
                                                 chosen = CInt(CType(sender, Button).Tag)
                                                 dialog.DialogResult = DialogResult.OK
                                             End Sub
                    layout.Controls.Add(button)
                    If i = defaultIndex Then
                        dialog.AcceptButton = button
                        dialog.ActiveControl = button
                    End If
                Next
                dialog.ShowDialog(owner)
            End Using
            Return chosen
        End Function
    End Class

End Namespace
