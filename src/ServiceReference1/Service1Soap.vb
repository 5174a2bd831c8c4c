Option Strict On
Option Explicit On


Namespace ServiceReference1
    
    ''' <summary>
    ''' Contract of Service1SoapClient. The message classes of HelloWorld and SafeVerifyServer are
    ''' in NhService/Reference.vb (namespace ServiceReference1), those of SafeVerifyServerWithDnRet
    ''' in Reference.vb here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="ServiceReference1.Service1Soap")>  _
    Public Interface Service1Soap
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/HelloWorld", ReplyAction:="*")>  _
        Function HelloWorld(ByVal request As NhInterface.ServiceReference1.HelloWorldRequest) As NhInterface.ServiceReference1.HelloWorldResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SafeVerifyServer", ReplyAction:="*")>  _
        Function SafeVerifyServer(ByVal request As NhInterface.ServiceReference1.SafeVerifyServerRequest) As NhInterface.ServiceReference1.SafeVerifyServerResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SafeVerifyServerWithDnRet", ReplyAction:="*")>  _
        Function SafeVerifyServerWithDnRet(ByVal request As NhInterface.ServiceReference1.SafeVerifyServerWithDnRetRequest) As NhInterface.ServiceReference1.SafeVerifyServerWithDnRetResponse
    End Interface
    
    ''' <summary>
    ''' Same members as SafeVerifyServerRequestBody: plainText then cryptoText, in tempuri.org.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class SafeVerifyServerWithDnRetRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public plainText As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public cryptoText As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal plainText As String, ByVal cryptoText As String)
            MyBase.New
            Me.plainText = plainText
            Me.cryptoText = cryptoText
        End Sub
    End Class
End Namespace
