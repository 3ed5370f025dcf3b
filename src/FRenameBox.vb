Imports System.IO

''' <summary>
''' Renames one stored file (FileName is its storage handle, "page/name.ext") and its thumbnail
''' cache; the extension stays.
''' </summary>
Public Class FRenameBox

    Public Property FileName As String

    Private Sub FRenameBox_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Me.Text = My.Application.Info.ProductName
        ' Only the base name is offered for editing; OK adds the original extension back, so the
        ' user cannot change the file type.
        txtName.Text = Path.GetFileNameWithoutExtension(FileName)
    End Sub

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK_Button.Click
        Dim page As String = Path.GetDirectoryName(FileName)
        ' For example, FileName "3/photo.jpg" with the box holding " front " gives "front.jpg".
        Dim newName As String = txtName.Text.Trim() & Path.GetExtension(FileName)
        Dim siblings As List(Of String) = Globals.Storage.ListFiles(page)
        ' The comparison is case-sensitive, so changing only the letter case goes on to the
        ' rename.
        If newName = Path.GetFileName(FileName) Then
            ' The name was left as it was: nothing to rename.
            Me.DialogResult = DialogResult.Cancel
        ElseIf txtName.Text.Trim().Length = 0 OrElse newName.IndexOfAny(Path.GetInvalidFileNameChars()) >= 0 OrElse newName.Contains("\") Then
            lblMessage.Text = "Enter a name that can be used for a file."
        ElseIf siblings.Contains(newName) Then
            lblMessage.Text = "Another file already has that name."
        Else
            Globals.Storage.RenameFile(FileName, newName)
            ' The thumbnail cache sits beside the file as its full name plus ".thumb". It is
            ' renamed after the file, and only when it exists.
            If siblings.Contains(Path.GetFileName(FileName) & ".thumb") Then
                Globals.Storage.RenameFile(FileName & ".thumb", newName & ".thumb")
            End If
            Me.DialogResult = DialogResult.OK
        End If
    End Sub
End Class
