' Defines the SOAP message types and a WCF client for a service contract with three operations: a
' no-argument text call, an integer-returning check and a string-returning check. Each message
' class holds a single Body member, and because IsWrapped is false that body object becomes the
' SOAP body element itself. The client exposes each operation twice. One form passes a prebuilt
' request message straight to the base channel. The other builds the request and its body from
' plain arguments, calls through the contract interface, and unwraps the single result field.
Option Strict On
Option Explicit On


Namespace ServiceReference1
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SafeVerifyServerWithDnRetRequest
        
        ''' <summary>
        ''' The Name given here becomes the element name inside the SOAP body, and Order 0 puts it
        ''' first. It is the only body member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SafeVerifyServerWithDnRet", Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Body As SafeVerifyServerWithDnRetRequestBody
        
        ''' <summary>
        ''' Leaves Body as Nothing, so a caller using this constructor must set Body before sending,
        ''' as the plain-argument overload below does.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given body without checking it, so Nothing is accepted and would be sent as
        ''' an empty request.
        ''' </summary>
        Public Sub New(ByVal Body As SafeVerifyServerWithDnRetRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SafeVerifyServerWithDnRetResponse
        
        ''' <summary>
        ''' This element name is the one the response body must carry for deserialization to fill
        ''' Body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SafeVerifyServerWithDnRetResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Body As SafeVerifyServerWithDnRetResponseBody
        
        ''' <summary>
        ''' Leaves Body as Nothing until the serializer or a caller assigns it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SafeVerifyServerWithDnRetResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ' HelloWorldResponseBody and SafeVerifyServerResponseBody are declared in full in NhService/Reference.vb
    ' (same namespace ServiceReference1); these partial copies would merge into them twice over.
#If False Then
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class HelloWorldResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal HelloWorldResult As String)
            MyBase.New
            Me.HelloWorldResult = HelloWorldResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class SafeVerifyServerResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public SafeVerifyServerResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SafeVerifyServerResult As Integer)
            MyBase.New
            Me.SafeVerifyServerResult = SafeVerifyServerResult
        End Sub
    End Class
#End If
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class SafeVerifyServerWithDnRetResponseBody
        
        ''' <summary>
        ''' With EmitDefaultValue false, a Nothing result is left out of the XML instead of being
        ''' written as nil. When a reply lacks the element, the field stays Nothing after reading.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public SafeVerifyServerWithDnRetResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps an already-known result, for example when building a reply by hand in a test.
        ''' </summary>
        Public Sub New(ByVal SafeVerifyServerWithDnRetResult As String)
            MyBase.New
            Me.SafeVerifyServerWithDnRetResult = SafeVerifyServerWithDnRetResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class Service1SoapClient
        Inherits System.ServiceModel.ClientBase(Of NhInterface.ServiceReference1.Service1Soap)
        Implements NhInterface.ServiceReference1.Service1Soap
        
        ''' <summary>
        ''' Reads the endpoint for this contract from the application configuration. ClientBase
        ''' fails here if the configuration does not resolve to exactly one endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The remote address replaces the address in the named configuration entry, while binding
        ''' and behaviors still come from that entry.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Uses no configuration file at all, so the caller supplies everything the channel needs.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Hidden from IntelliSense by default so that callers see the simpler overload first. It
        ''' sends the caller's message unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HelloWorld(ByVal request As NhInterface.ServiceReference1.HelloWorldRequest) As NhInterface.ServiceReference1.HelloWorldResponse Implements NhInterface.ServiceReference1.Service1Soap.HelloWorld
            Return MyBase.Channel.HelloWorld(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request body because the operation takes no inputs.
        ''' </summary>
        Public Function HelloWorld() As String
            Dim inValue As NhInterface.ServiceReference1.HelloWorldRequest = New NhInterface.ServiceReference1.HelloWorldRequest()
            inValue.Body = New NhInterface.ServiceReference1.HelloWorldRequestBody()
            ' The cast routes the call to the contract method above, which forwards it to the
            ' channel.
            Dim retVal As NhInterface.ServiceReference1.HelloWorldResponse = CType(Me,NhInterface.ServiceReference1.Service1Soap).HelloWorld(inValue)
            ' If the reply has no body, Body is Nothing and this line throws
            ' NullReferenceException.
            Return retVal.Body.HelloWorldResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SafeVerifyServer(ByVal request As NhInterface.ServiceReference1.SafeVerifyServerRequest) As NhInterface.ServiceReference1.SafeVerifyServerResponse Implements NhInterface.ServiceReference1.Service1Soap.SafeVerifyServer
            Return MyBase.Channel.SafeVerifyServer(request)
        End Function
        
        ''' <summary>
        ''' Copies both strings into the request body unchanged and returns the integer result. How
        ''' that number is interpreted is left to the caller.
        ''' </summary>
        Public Function SafeVerifyServer(ByVal plainText As String, ByVal cryptoText As String) As Integer
            Dim inValue As NhInterface.ServiceReference1.SafeVerifyServerRequest = New NhInterface.ServiceReference1.SafeVerifyServerRequest()
            inValue.Body = New NhInterface.ServiceReference1.SafeVerifyServerRequestBody()
            inValue.Body.plainText = plainText
            inValue.Body.cryptoText = cryptoText
            Dim retVal As NhInterface.ServiceReference1.SafeVerifyServerResponse = CType(Me,NhInterface.ServiceReference1.Service1Soap).SafeVerifyServer(inValue)
            Return retVal.Body.SafeVerifyServerResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SafeVerifyServerWithDnRet(ByVal request As NhInterface.ServiceReference1.SafeVerifyServerWithDnRetRequest) As NhInterface.ServiceReference1.SafeVerifyServerWithDnRetResponse Implements NhInterface.ServiceReference1.Service1Soap.SafeVerifyServerWithDnRet
            Return MyBase.Channel.SafeVerifyServerWithDnRet(request)
        End Function
        
        ''' <summary>
        ''' Takes the same two inputs as SafeVerifyServer but returns a string instead of an
        ''' integer.
        ''' </summary>
        Public Function SafeVerifyServerWithDnRet(ByVal plainText As String, ByVal cryptoText As String) As String
            Dim inValue As NhInterface.ServiceReference1.SafeVerifyServerWithDnRetRequest = New NhInterface.ServiceReference1.SafeVerifyServerWithDnRetRequest()
            inValue.Body = New NhInterface.ServiceReference1.SafeVerifyServerWithDnRetRequestBody()
            inValue.Body.plainText = plainText
            inValue.Body.cryptoText = cryptoText
            Dim retVal As NhInterface.ServiceReference1.SafeVerifyServerWithDnRetResponse = CType(Me,NhInterface.ServiceReference1.Service1Soap).SafeVerifyServerWithDnRet(inValue)
            ' Because the result member omits default values, a reply without the element yields
            ' Nothing here rather than an empty string.
            Return retVal.Body.SafeVerifyServerWithDnRetResult
        End Function
    End Class
End Namespace
