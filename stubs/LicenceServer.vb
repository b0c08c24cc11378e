' Stand-in for the licence server, which can't be had here: it refuses every key.
Public Class LicenceServer

    ''' <summary>Sends the key for activation; True when the server accepts it.</summary>
    Public Shared Function Activate(ByVal key As String) As Boolean
        Return False
    End Function

End Class
