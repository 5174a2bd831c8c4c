' Stand-in for the insurance centres: placeholder, written by its own part.
Module Anhui
    Public Function Answer(request As HttpListenerRequest, body As String) As String
        Throw New NotImplementedException("Anhui")
    End Function
End Module
