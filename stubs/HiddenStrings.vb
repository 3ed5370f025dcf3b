' Stand-in for the runtime of the tool that hid this program's strings (outside code that
' can't be had). It holds no texts and decodes nothing: every key gives a token made from the
' key itself (a number N gives its decimal text, R._N gives "_N"). The only exceptions are keys
' whose callers cannot run on a token; they get the neutral value of their kind, computed here.
Imports System.Globalization

Namespace Global

    Public Class ResourceStrings

        Public Shared Function aap(ByVal id As Integer) As String
            Select Case id
                Case 618662871 ' XPath of the element DataSetXmlHelper encrypts: the document element
                    Return "/*"
                Case 618663953 ' line separators in DataTableLoader
                    Return vbCrLf
                Case 618663950
                    Return vbLf
                Case 618663942
                    Return vbCr
                Case 618683063, 618683234 ' file dialog filters (FReport): a token is no filter, so none
                    Return String.Empty
            End Select
            Return id.ToString(CultureInfo.InvariantCulture)
        End Function

        Public Shared Function GetString(ByVal id As Integer) As String
            Return aap(id)
        End Function
    End Class

    Public NotInheritable Class StringTable
        Inherits ResourceStrings
    End Class

End Namespace

Namespace Global.BriteRen

    Public NotInheritable Class ResourceLookup
        Inherits Global.ResourceStrings
    End Class

    Public NotInheritable Class R
        Private Shared Function Token(ByVal n As Integer) As String
            Return "_" & n.ToString(CultureInfo.InvariantCulture)
        End Function

        ' The folder searched at start: the program's own folder.
        Public Shared ReadOnly Property _0 As String
            Get
                Return AppDomain.CurrentDomain.BaseDirectory
            End Get
        End Property
        Public Shared ReadOnly Property _1 As String
            Get
                Return Token(1)
            End Get
        End Property
        Public Shared ReadOnly Property _2 As String
            Get
                Return Token(2)
            End Get
        End Property
        Public Shared ReadOnly Property _3 As String
            Get
                Return Token(3)
            End Get
        End Property
        Public Shared ReadOnly Property _4 As String
            Get
                Return Token(4)
            End Get
        End Property
        Public Shared ReadOnly Property _5 As String
            Get
                Return Token(5)
            End Get
        End Property
        Public Shared ReadOnly Property _6 As String
            Get
                Return Token(6)
            End Get
        End Property
        Public Shared ReadOnly Property _7 As String
            Get
                Return Token(7)
            End Get
        End Property
        Public Shared ReadOnly Property _8 As String
            Get
                Return Token(8)
            End Get
        End Property
        ' Short date pattern and date separator: the invariant culture's.
        Public Shared ReadOnly Property _9 As String
            Get
                Return CultureInfo.InvariantCulture.DateTimeFormat.ShortDatePattern
            End Get
        End Property
        Public Shared ReadOnly Property _10 As String
            Get
                Return CultureInfo.InvariantCulture.DateTimeFormat.DateSeparator
            End Get
        End Property
        Public Shared ReadOnly Property _11 As String
            Get
                Return Token(11)
            End Get
        End Property
        Public Shared ReadOnly Property _12 As String
            Get
                Return Token(12)
            End Get
        End Property
        Public Shared ReadOnly Property _13 As String
            Get
                Return Token(13)
            End Get
        End Property
        Public Shared ReadOnly Property _14 As String
            Get
                Return Token(14)
            End Get
        End Property
        Public Shared ReadOnly Property _15 As String
            Get
                Return Token(15)
            End Get
        End Property
        Public Shared ReadOnly Property _16 As String
            Get
                Return Token(16)
            End Get
        End Property
        Public Shared ReadOnly Property _17 As String
            Get
                Return Token(17)
            End Get
        End Property
        Public Shared ReadOnly Property _18 As String
            Get
                Return Token(18)
            End Get
        End Property
        Public Shared ReadOnly Property _19 As String
            Get
                Return Token(19)
            End Get
        End Property
        Public Shared ReadOnly Property _20 As String
            Get
                Return Token(20)
            End Get
        End Property
    End Class

End Namespace
