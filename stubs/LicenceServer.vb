' Stand-in for the licence server, which checks a licence key against the authentication code it
' was bought for. That server can't be reached from here, so this stand-in refuses every key.
Public Module LicenceServer

    Public Function Check(ByVal authenticationCode As String, ByVal licenceKey As String) As Boolean
        Return False
    End Function
End Module
