''' <summary>
''' Helpers of the Anhui scheme: the centre takes and returns every value as Base64 of its UTF-8
''' text, and dates as yyyy-MM-dd HH:mm:ss.
''' </summary>
Module ModuleAH

    Public Function ToBase64String(ByVal strText As String) As String
        Return Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(If(strText, "")))
    End Function

    ''' <summary>
    ''' Text that is not Base64 (such as an exception message) comes back as it is.
    ''' </summary>
    Public Function FromBase64String(ByVal strBase64 As String) As String
        Try
            Return System.Text.Encoding.UTF8.GetString(Convert.FromBase64String(If(strBase64, "")))
        Catch ex As FormatException
            Return strBase64
        End Try
    End Function

    Public Function GetDateTime(ByVal dtDate As Date) As String
        Return dtDate.ToString("yyyy-MM-dd HH:mm:ss")
    End Function

End Module
