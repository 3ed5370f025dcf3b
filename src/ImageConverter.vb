Imports System.Runtime.InteropServices

''' <summary>
''' The icon the system shows for a kind of file, found by the file's name alone. Where the system
''' offers none (Mono on Linux), a plain placeholder icon stands in.
''' </summary>
Friend NotInheritable Class ImageConverter

    Friend Enum ConvertOption
        None
        Large
    End Enum

    Private Sub New()
    End Sub

    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Auto)>
    Private Structure SHFILEINFO
        Public hIcon As IntPtr
        Public iIcon As Integer
        Public dwAttributes As UInteger
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=260)> Public szDisplayName As String
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=80)> Public szTypeName As String
    End Structure

    <DllImport("shell32.dll", CharSet:=CharSet.Auto)>
    Private Shared Function SHGetFileInfo(ByVal pszPath As String, ByVal dwFileAttributes As UInteger, ByRef psfi As SHFILEINFO, ByVal cbFileInfo As UInteger, ByVal uFlags As UInteger) As IntPtr
    End Function

    <DllImport("user32.dll")>
    Private Shared Function DestroyIcon(ByVal hIcon As IntPtr) As Boolean
    End Function

    ''' <summary>The icon for files named like fileName; the last argument is not used.</summary>
    Friend Shared Function GetFileIcon(ByVal fileName As String, ByVal options As ConvertOption, ByVal unused As String) As Icon
        If Environment.OSVersion.Platform = PlatformID.Win32NT Then
            Const SHGFI_ICON As UInteger = &H100, SHGFI_SMALLICON As UInteger = &H1, SHGFI_USEFILEATTRIBUTES As UInteger = &H10, FILE_ATTRIBUTE_NORMAL As UInteger = &H80
            Dim info As New SHFILEINFO()
            Dim flags As UInteger = SHGFI_ICON Or SHGFI_USEFILEATTRIBUTES Or If(options = ConvertOption.Large, 0UI, SHGFI_SMALLICON)
            If SHGetFileInfo(fileName, FILE_ATTRIBUTE_NORMAL, info, CUInt(Marshal.SizeOf(info)), flags) <> IntPtr.Zero AndAlso info.hIcon <> IntPtr.Zero Then
                Dim icon As Icon = CType(Icon.FromHandle(info.hIcon).Clone(), Icon)
                DestroyIcon(info.hIcon)
                Return icon
            End If
        End If
        Return SystemIcons.WinLogo
    End Function
End Class
