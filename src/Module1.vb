''' <summary>
''' Values the forms share between a call and the code that reads its reply: the request
''' parameters (strIn), the reply split into fields (strSCCS) and the chosen diagnosis code (strJBBM).
''' </summary>
Module Module1
    Public strSCCS() As String
    Public strIn As String = ""
    Public strJBBM As String = ""
End Module
