''' <summary>
''' Fills an About dialog from the assembly's metadata when the form loads, and handles its OK
''' button and link label. The window title falls back to the assembly name when the assembly title
''' is empty. The version shown is the assembly version unless DeployedVersion prefixes it with the
''' deployment version. That call sits inside a Try, so a TypeLoadException keeps the plain assembly
''' version. The registration label shows the customer name from BriteRenApp.Session, or "Not
''' Registered".
''' </summary>
Public NotInheritable Class FAboutBox

    Private Sub FAboutBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim debug As Boolean = True

        ' Set the title of the form.
        Dim applicationTitle As String
        If (My.Application.Info.Title <> "") Then
            applicationTitle = My.Application.Info.Title
        Else
            applicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = String.Format(System.Globalization.CultureInfo.CurrentCulture, "About {0}", applicationTitle)
        ' Initialize all of the text displayed on the About Box.
        Me.LabelProductName.Text = My.Application.Info.ProductName
        Dim version As String = My.Application.Info.Version.ToString()
        Try
            version = DeployedVersion(version)
        Catch ex As TypeLoadException
            ' Mono's System.Deployment has no ApplicationDeployment; the assembly version stands.
        End Try
        Me.LabelVersion.Text = String.Format(System.Globalization.CultureInfo.CurrentCulture, "Version {0}", version)
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.TextBoxDescription.Text = My.Application.Info.Description
        ' This text is only what the label displays; a click opens Globals.WebsiteUri instead.
        Me.LinkLabel1.Text = "www.photo-tool.example"

        Dim registered As Boolean = BriteRenApp.Session.IsRegistered()
        Select Case registered

            Case True
                If registered = debug Then
                    Me.lblRegistration.Text = "Registered to: " + BriteRenApp.Session.CustomerName()
                End If

            Case False
                Me.lblRegistration.Text = "Not Registered"

        End Select
    End Sub

    ''' <summary>
    ''' Kept out of Load, so a runtime without ApplicationDeployment fails only this call.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Private Shared Function DeployedVersion(ByVal version As String) As String
        If (System.Deployment.Application.ApplicationDeployment.IsNetworkDeployed) Then
            version = System.Deployment.Application.ApplicationDeployment.CurrentDeployment.CurrentVersion.ToString() + ".Beta  ; Build: " + version
        End If
        Return version
    End Function

    Private Sub OKButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Hands the absolute URI to Process.Start, which opens it outside this application.
        System.Diagnostics.Process.Start(Globals.WebsiteUri.AbsoluteUri)
    End Sub
End Class
