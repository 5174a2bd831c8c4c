' Stand-in for the Linyi social insurance vendor's interface DLL (LySiDll): BUSINESS_HANDLE passes
' each request on to the Linyi centre stand-in (stubs/Centres) and returns its answer.
Namespace LySiDll
    Public Class Business
        Public Function BUSINESS_HANDLE(ByVal strIn As String, ByVal strOut As StringBuilder) As Integer
            Throw New NotImplementedException()
        End Function
    End Class
End Namespace
