''' <summary>
''' The release notes of the version that is running.
''' </summary>
Public Class FWhatsNew

    Private Sub FWhatsNew_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Me.Text = String.Format(Globalization.CultureInfo.CurrentCulture, "What's New in {0} {1}", My.Application.Info.ProductName, My.Application.Info.Version)
        Me.NotesTextBox.Text = My.Application.Info.Description
    End Sub
End Class
