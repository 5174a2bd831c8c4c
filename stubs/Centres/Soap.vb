' Stand-in for the insurance centres: reading the SOAP 1.1 requests that the program's WCF clients
' send and writing the replies they read back.
Module Soap
    Public ReadOnly Env As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"

    ''' <summary>The first element inside the request's Body.</summary>
    Public Function BodyElement(body As String) As XElement
        Return XDocument.Parse(body).Root.Element(Env + "Body").Elements().First()
    End Function

    ''' <summary>The text of the child with this local name (any namespace), or "".</summary>
    Public Function Arg(op As XElement, name As String) As String
        Dim e = op.Elements().FirstOrDefault(Function(x) x.Name.LocalName = name)
        Return If(e Is Nothing, "", e.Value)
    End Function

    Public Function Envelope(content As XElement) As String
        Return New XElement(Env + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Env.NamespaceName),
                            New XElement(Env + "Body", content)).ToString(SaveOptions.DisableFormatting)
    End Function

    Public Function Fault(message As String) As String
        Return Envelope(New XElement(Env + "Fault", New XElement("faultcode", "soap:Server"), New XElement("faultstring", message)))
    End Function
End Module
