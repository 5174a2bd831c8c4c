' Stand-in for the insurance centres: placeholder, written by its own part.
Module Gansu
    Public Function Answer(request As HttpListenerRequest, body As String) As String
        Throw New NotImplementedException("Gansu")
    End Function
End Module
