''' <summary>
''' Shows a wait cursor on a form and sends its handle message 11 with argument 0. Dispose sends
''' argument 1 and restores the default cursor, so the scope belongs in a Using block.
''' </summary>
Friend NotInheritable Class WaitCursorScope
    Implements IDisposable

    Private windowHandle As IntPtr
    Private targetForm As Form
    Private disposed As Boolean

    Friend Sub New(ByVal owner As Form)
        disposed = False
        owner.Cursor = Cursors.WaitCursor
        ' DoEvents lets the new cursor show before the caller's work begins.
        Application.DoEvents()
        targetForm = owner
        windowHandle = owner.Handle
        WindowControl.SendMessage(windowHandle, 11UI, New IntPtr(0), IntPtr.Zero)
    End Sub

    Protected Sub Dispose(ByVal disposing As Boolean)
        If Not disposed Then
            WindowControl.SendMessage(windowHandle, 11UI, New IntPtr(1), IntPtr.Zero)
            targetForm.Cursor = Cursors.Default
        End If
        ' Only the first Dispose call acts, and later calls do nothing.
        disposed = True
    End Sub

    Friend Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
End Class
