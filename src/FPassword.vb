''' <summary>
''' Asks for the password that protects the data key (settings EKey) and opens Globals.Session with
''' it. One instance may be shown several times, one step after another; each showing starts with
''' empty boxes.
''' </summary>
Public Class FPassword

    Public Enum PasswordStep
        ''' <summary>Enter the password; opens the key stored in EKey. The step a new dialog starts with.</summary>
        Reload
        ''' <summary>Choose the first password; creates the key and stores it in EKey.</summary>
        Initialize
        ''' <summary>Enter the current password (when required) and choose a new one.</summary>
        Temp
        ''' <summary>Protect the data key with the new password chosen in Temp.</summary>
        Data
        ''' <summary>The last step of a change; nothing else here is keyed with the password.</summary>
        GunBrokerReporting
    End Enum

    ''' <summary>The key is protected with the password and this salt, so it must never change.</summary>
    Private Const KeySalt As String = "BriteRen"

    Private currentStep As PasswordStep = PasswordStep.Reload
    Private oldRequired As Boolean = False
    Private newPassword As String = String.Empty

    Public Property PasswordMode As PasswordStep
        Get
            Return currentStep
        End Get
        Set(ByVal value As PasswordStep)
            currentStep = value
        End Set
    End Property

    Friend Sub SetStep(ByVal value As PasswordStep)
        PasswordMode = value
    End Sub

    Friend Sub SetOldRequired(ByVal value As Boolean)
        oldRequired = value
    End Sub

    Private Sub FPassword_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        Me.Text = My.Application.Info.ProductName
        txtOld.Text = String.Empty
        txtNew.Text = String.Empty
        txtConfirm.Text = String.Empty
        Dim showOld As Boolean = currentStep = PasswordStep.Temp AndAlso oldRequired
        Dim showNew As Boolean = currentStep = PasswordStep.Reload OrElse currentStep = PasswordStep.Initialize OrElse currentStep = PasswordStep.Temp
        Dim showConfirm As Boolean = showNew AndAlso currentStep <> PasswordStep.Reload
        lblOld.Visible = showOld
        txtOld.Visible = showOld
        lblNew.Visible = showNew
        txtNew.Visible = showNew
        lblConfirm.Visible = showConfirm
        txtConfirm.Visible = showConfirm
        Cancel_Button.Visible = currentStep <> PasswordStep.GunBrokerReporting
        lblNew.Text = If(currentStep = PasswordStep.Reload, "Password", "New password")
        Select Case currentStep
            Case PasswordStep.Reload
                lblMessage.Text = "Enter your password."
            Case PasswordStep.Initialize
                lblMessage.Text = "Choose the password that protects your data."
            Case PasswordStep.Temp
                lblMessage.Text = "Choose a new password."
            Case PasswordStep.Data
                lblMessage.Text = "Protect your data with the new password now?"
            Case PasswordStep.GunBrokerReporting
                lblMessage.Text = "Your password has been changed."
        End Select
        If showOld Then
            txtOld.Select()
        ElseIf showNew Then
            txtNew.Select()
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK_Button.Click
        Dim settings As My.MySettings = SettingsAccessor.GetSettings()
        Select Case currentStep
            Case PasswordStep.Reload
                Try
                    Globals.Session = New KeyProtector(settings.EKey, txtNew.Text, KeySalt)
                Catch ex As Exception
                    Refuse(txtNew, "The password is not correct.")
                    Exit Sub
                End Try
            Case PasswordStep.Initialize, PasswordStep.Temp
                If oldRequired AndAlso currentStep = PasswordStep.Temp AndAlso Not IsCurrentPassword(txtOld.Text) Then
                    Refuse(txtOld, "The current password is not correct.")
                    Exit Sub
                End If
                If txtNew.Text.Length = 0 OrElse txtNew.Text <> txtConfirm.Text Then
                    Refuse(txtNew, "Enter the same new password twice.")
                    Exit Sub
                End If
                If currentStep = PasswordStep.Temp Then
                    newPassword = txtNew.Text
                Else
                    Globals.Session = New KeyProtector(String.Empty, txtNew.Text, KeySalt)
                    settings.EKey = Globals.Session.GetEncryptedKey()
                    settings.Save()
                End If
            Case PasswordStep.Data
                Globals.Session.SetPassword(newPassword)
                settings.EKey = Globals.Session.GetEncryptedKey()
                settings.Save()
        End Select
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Shared Function IsCurrentPassword(ByVal password As String) As Boolean
        Try
            Using New KeyProtector(SettingsAccessor.GetSettings().EKey, password, KeySalt)
            End Using
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Sub Refuse(ByVal box As TextBox, ByVal message As String)
        lblMessage.Text = message
        box.SelectAll()
        box.Select()
    End Sub
End Class
