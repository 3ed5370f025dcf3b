''' <summary>
''' The program's start: registration, password and the main window, as BriteRenApp runs them.
''' </summary>
<Collection("UI")>
Public Class StartupTests

    <Fact>
    Public Sub ReturningUserOpensTheMainWindowOnlyWithTheRightPassword()
        TestEnvironment.Reset()
        TestEnvironment.SetReturningUser()
        ' The FPassword step is queued before Show, which opens the dialog; the driver answers it
        ' while Show waits.
        Using driver As New DialogDriver(), main As New FMain()
            driver.Answer(Of FPassword)(Sub(f)
                                            f.txtNew.Text = "wrong"
                                            f.OK_Button.PerformClick()
                                            ' A wrong password leaves the dialog open, and the
                                            ' same instance then takes the right one within the
                                            ' same step.
                                            Assert.True(f.Visible)
                                            f.txtNew.Text = TestEnvironment.Password
                                            f.OK_Button.PerformClick()
                                        End Sub)
            main.Show()
            Assert.Equal(0, driver.Pending)
            ' The window finishes loading only after the right password.
            Assert.True(main.IsLoaded)
        End Using
    End Sub

    <Fact>
    Public Sub ItemsSavedOnCloseAreEncryptedAndShownAfterTheNextStart()
        TestEnvironment.Reset()
        TestEnvironment.SetReturningUser()
        Using driver As New DialogDriver(), main As New FMain()
            driver.EnterPassword()
            main.Show()
            TestEnvironment.AddItem("firearm", "Carbine", "Serial Number", "C-77")
            main.Close()
        End Using
        ' Closing saved the data, and the stored text must not hold the item name in readable
        ' form.
        Assert.DoesNotContain("Carbine", Globals.Storage.ReadText("Data~!~"))

        ' A new data set and settings reloaded from the store act as the next start of the
        ' program.
        Globals.StorageData = New StorageDataSet()
        SettingsAccessor.GetSettings().Reload()
        Using driver As New DialogDriver(), main As New FMain()
            driver.EnterPassword()
            main.Show()
            ' After the password the grid holds exactly one row, the carbine added before the
            ' close.
            Assert.Equal({"Carbine"}, main.dataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("Name").Value.ToString()).ToArray())
        End Using
    End Sub
End Class
