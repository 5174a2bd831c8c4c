' Stand-in for the Linyi social insurance vendor's interface DLL (LySiDll): BUSINESS_HANDLE passes each
' request on to the Linyi centre stand-in (stubs/Centres) over HTTP; strOut gets the centre's reply
' ("code^message^data") and the result is its first field, 0 on success. The centre's address is the
' appSettings key LySiCentre of the program's config.
Namespace LySiDll
    Public Class Business
        Public Function BUSINESS_HANDLE(ByVal strIn As String, ByVal strOut As StringBuilder) As Integer
            Dim url = Configuration.ConfigurationManager.AppSettings("LySiCentre")
            Using web As New Net.WebClient With {.Encoding = Encoding.UTF8}
                strOut.Length = 0
                strOut.Append(web.UploadString(url, strIn))
            End Using
            Return CInt(strOut.ToString.Split("^"c)(0))
        End Function
    End Class
End Namespace
