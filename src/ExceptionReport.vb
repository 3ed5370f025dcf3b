''' <summary>
''' What HandleError saves to the desktop when the user agrees to send an error report.
''' </summary>
Public Class ExceptionReport
    Public Property Message As String
    Public Property StackTrace As String
    Public Property OS As String
    Public Property DataType As String
    Public Property ISOPath As String
    Public Property Version As String
    Public Property AppLocation As String
End Class
