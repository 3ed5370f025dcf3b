Friend Module AppStartup
    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on the startup thread.
    ''' </summary>
    <System.STAThread()> _
    Private Sub StartApplication()
        AppStartup2.Main()
    End Sub
End Module
