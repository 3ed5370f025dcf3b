''' <summary>
''' Shown at the first start. OK goes on with the unregistered edition and Cancel quits; nothing here
''' registers or licenses anyone.
''' </summary>
Public Class FRegister

    Private Sub FRegister_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Me.Text = My.Application.Info.ProductName
    End Sub
End Class
