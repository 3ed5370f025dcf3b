''' <summary>
''' The password steps FMain and ConfigurePassword run, and the encrypted data they protect.
''' </summary>
<Collection("UI")>
Public Class PasswordTests

    ''' <summary>
    ''' Fills the old, new and confirm boxes and presses OK, so the dialog's own checks decide
    ''' whether it closes. Callers read f.Visible afterwards: True means the entry was refused and
    ''' the same dialog is still waiting.
    ''' </summary>
    Private Shared Sub Enter(ByVal dialog As FPassword, ByVal old As String, ByVal password As String, ByVal again As String)
        dialog.txtOld.Text = old
        dialog.txtNew.Text = password
        dialog.txtConfirm.Text = again
        dialog.OK_Button.PerformClick()
    End Sub

    <Fact>
    Public Sub FirstStartCreatesTheKeyAndAsksForItAgain()
        TestEnvironment.Reset()
        Using driver As New DialogDriver(), main As New FMain()
            driver.Click("Continue")
            ' The first password dialog is answered twice. The mismatched confirmation "other"
            ' must leave it open, and only the matching second entry lets it close.
            driver.Answer(Of FPassword)(Sub(f)
                                            Enter(f, "", "first", "other")
                                            Assert.True(f.Visible)
                                            Enter(f, "", "first", "first")
                                        End Sub)
            ' The next prompt asks for the password just set. Its confirmation box is left empty,
            ' and the test expects that entry to be accepted.
            driver.Answer(Of FPassword)(Sub(f) Enter(f, "", "first", ""))
            main.Show()
            ' A Pending count of zero shows that both queued answers were used, so FMain showed
            ' both password dialogs before it finished loading.
            Assert.Equal(0, driver.Pending)
            Assert.True(main.IsLoaded)
        End Using
        Dim key As String = SettingsAccessor.GetSettings().EKey
        Assert.NotEqual(String.Empty, key)
        ' The saved EKey opens only with the password chosen above. A KeyProtector built with any
        ' other password throws, and these tests use that to tell which password a key belongs to.
        Assert.NotNull(New KeyProtector(key, "first", "BriteRen"))
        Assert.ThrowsAny(Of Exception)(Function() New KeyProtector(key, "other", "BriteRen"))
    End Sub

    <Fact>
    Public Sub CancelledRegistrationClosesWithoutAskingForAPassword()
        TestEnvironment.Reset()
        Using driver As New DialogDriver(), main As New FMain()
            driver.Click("Quit")
            main.Show()
            ' DoEvents handles waiting window messages before the test checks that the form did
            ' not stay loaded.
            Application.DoEvents()
            Assert.False(main.IsLoaded)
            ' Only the registration prompt answered with "Quit" was shown, and EKey stays empty,
            ' so no key was ever made.
            Assert.Equal(1, driver.Seen.Count)
            Assert.Equal(String.Empty, SettingsAccessor.GetSettings().EKey)
        End Using
    End Sub

    <Fact>
    Public Sub ChangedPasswordOpensTheSameData()
        TestEnvironment.Reset()
        TestEnvironment.SetReturningUser()
        TestEnvironment.AddItem("firearm", "Rifle", "Caliber", "308")
        ' The encrypted item data is written into the settings before FMain starts, so a password
        ' change has stored data to carry over.
        SettingsAccessor.GetSettings().Data = DataSetXmlHelper.GetDataSetXml(Globals.StorageData)
        Using driver As New DialogDriver(), main As New FMain()
            driver.Answer(Of FPassword)(Sub(f) Enter(f, "", TestEnvironment.Password, ""))
            main.Show()
            ' The change dialog first gets a wrong old password, which must keep it open. The real
            ' old password then closes it.
            driver.Answer(Of FPassword)(Sub(f)
                                            Enter(f, "wrong", "new one", "new one")
                                            Assert.True(f.Visible)
                                            Enter(f, TestEnvironment.Password, "new one", "new one")
                                        End Sub)
            ' The two OK answers are queued for two more message boxes that follow the change.
            ' They are queued before the menu command runs, so they are waiting when those boxes
            ' open.
            driver.Click("OK")
            driver.Click("OK")
            Click(main, "Change Password")
            Assert.Equal(0, driver.Pending)
        End Using
        Dim reopened As New KeyProtector(SettingsAccessor.GetSettings().EKey, "new one", "BriteRen")
        ' Setting the session to the key opened with the new password lets LoadDataSetXml decrypt
        ' the data saved before the change. The old password no longer opens EKey.
        Globals.Session = reopened
        Dim data As New StorageDataSet()
        DataSetXmlHelper.LoadDataSetXml(data, SettingsAccessor.GetSettings().Data)
        Assert.Equal("Rifle", data.GetItemTable().FindByID(1).Name)
        Assert.ThrowsAny(Of Exception)(Function() New KeyProtector(SettingsAccessor.GetSettings().EKey, TestEnvironment.Password, "BriteRen"))
    End Sub

    <Fact>
    Public Sub DataIsStoredEncryptedAndOnlyTheRightKeyReadsIt()
        TestEnvironment.Reset()
        TestEnvironment.AddItem("firearm", "Blue rifle", "Serial Number", "XY-1234")
        Dim xml As String = DataSetXmlHelper.GetDataSetXml(Globals.StorageData)
        Assert.DoesNotContain("XY-1234", xml)
        Assert.DoesNotContain("Blue rifle", xml)

        Dim data As New StorageDataSet()
        DataSetXmlHelper.LoadDataSetXml(data, xml)
        Assert.Equal("XY-1234", data.GetAttributeTable().FindAttributeRow(1, "firearm", "Serial Number").Value)

        ' A session built with a different password must fail with a CryptographicException when
        ' it decrypts this XML. The item table must also stay empty, so a failed load adds no
        ' partial rows.
        Globals.Session = New KeyProtector(String.Empty, "someone else", "BriteRen")
        Dim other As New StorageDataSet()
        Assert.ThrowsAny(Of Security.Cryptography.CryptographicException)(Sub() DataSetXmlHelper.LoadDataSetXml(other, xml))
        Assert.Equal(0, other.GetItemTable().Rows.Count)
    End Sub
End Class
