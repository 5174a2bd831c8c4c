' Stand-in for the insurance centres: placeholder, written by its own part.
Module NhCentre
    Public Function Answer(request As HttpListenerRequest, body As String) As String
        Throw New NotImplementedException("NhCentre")
    End Function
End Module
