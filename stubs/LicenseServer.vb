' Stand-in for the licence server, which can't be had here. It refuses every request: it grants no
' licence and fills in no registration, so the program runs as the unlicensed edition.
Namespace Global.BriteRen

    Friend NotInheritable Class LicenseServer

        Private Sub New()
        End Sub

        ''' <summary>
        ''' Asks for the licence of a session; a granted licence fills registration with the customer's
        ''' details. Returns whether it was granted.
        ''' </summary>
        Friend Shared Function RequestLicense(ByVal sessionId As String, ByVal registration As License) As Boolean
            Return False
        End Function
    End Class

End Namespace
