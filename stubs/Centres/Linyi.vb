' Stand-in for the insurance centres: placeholder, written by its own part.
Module Linyi
    Public Function Answer(request As HttpListenerRequest, body As String) As String
        Throw New NotImplementedException("Linyi")
    End Function
End Module
