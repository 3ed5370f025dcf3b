Imports System.Runtime.InteropServices

''' <summary>
''' These values go straight to ShowWindow as its command. 2 and 9 are user32's SW_SHOWMINIMIZED and
''' SW_RESTORE.
''' </summary>
Friend Enum WindowCommand As Integer
    ShowMinimized = 2
    Restore = 9
End Enum

''' <summary>
''' Window messages through user32. Where there is no user32 (Mono on Linux) the calls do nothing.
''' </summary>
Friend NotInheritable Class WindowControl

    Private Sub New()
    End Sub

    <DllImport("user32.dll", EntryPoint:="SendMessage")>
    Private Shared Function SendMessageNative(ByVal hWnd As IntPtr, ByVal msg As UInteger, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
    End Function

    <DllImport("user32.dll", EntryPoint:="ShowWindow")>
    Private Shared Function ShowWindowNative(ByVal hWnd As IntPtr, ByVal cmd As Integer) As Boolean
    End Function

    ''' <summary>
    ''' Any platform not reported as Unix or MacOSX is taken to have user32. Both wrappers below
    ''' depend on this check.
    ''' </summary>
    Private Shared Function HasUser32() As Boolean
        Return Environment.OSVersion.Platform <> PlatformID.Unix AndAlso Environment.OSVersion.Platform <> PlatformID.MacOSX
    End Function

    ''' <summary>Sends a window message, for example WM_SETREDRAW (11).</summary>
    Friend Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal msg As UInteger, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
        ' Without user32 the message is dropped and zero is returned, so a caller cannot tell a
        ' skipped call from a zero reply.
        If Not HasUser32() Then Return IntPtr.Zero
        Return SendMessageNative(hWnd, msg, wParam, lParam)
    End Function

    Friend Shared Function ShowWindow(ByVal hWnd As IntPtr, ByVal cmd As WindowCommand) As Boolean
        ' ShowWindow returns whether the window was visible before the call. So False here can
        ' also mean a hidden window, not only a skipped call.
        If Not HasUser32() Then Return False
        Return ShowWindowNative(hWnd, cmd)
    End Function
End Class
