''' <summary>
''' Single-threaded apartment entry point that hands control to BriteRenApp.Main.
''' </summary>
Friend Module AppStartup
    <System.STAThread()> _
    Private Sub StartApplication()
        BriteRenApp.Main()
    End Sub
End Module
