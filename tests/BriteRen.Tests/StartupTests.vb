''' <summary>
''' The program's start: registration, password and the main window, as AppStartup2 runs them.
''' </summary>
<Collection("UI")>
Public Class StartupTests

    <Fact>
    Public Sub ReturningUserOpensTheMainWindowOnlyWithTheRightPassword()
        TestEnvironment.Reset()
        TestEnvironment.SetReturningUser()
        Using driver As New DialogDriver(), main As New FMain()
            driver.Answer(Of FPassword)(Sub(f)
                                            f.txtNew.Text = "wrong"
                                            f.OK_Button.PerformClick()
                                            Assert.True(f.Visible)
                                            f.txtNew.Text = TestEnvironment.Password
                                            f.OK_Button.PerformClick()
                                        End Sub)
            main.Show()
            Assert.Equal(0, driver.Pending)
            Assert.True(main.IsLoaded)
        End Using
    End Sub
End Class
