Option Strict On
Option Explicit On


Namespace cljmgw
    
    ''' <summary>
    ''' Separate client with the same operation names as the one in lqjm. Its endpoint comes from
    ''' its own contract's configuration entry, so the two can point at different services.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SettleAccountsServiceClient
        Inherits System.ServiceModel.ClientBase(Of NhInterface.cljmgw.SettleAccountsService)
        Implements NhInterface.cljmgw.SettleAccountsService
        
        ''' <summary>
        ''' Takes the single endpoint configured for this contract, and throws when there is none or
        ''' more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The XML argument is passed on unchanged. Malformed input is only rejected by the
        ''' service, as a fault or an error string.
        ''' </summary>
        Public Function toSettleAccounts(ByVal xml_arg As String) As String Implements NhInterface.cljmgw.SettleAccountsService.toSettleAccounts
            Return MyBase.Channel.toSettleAccounts(xml_arg)
        End Function
        
        Public Function correctDocument(ByVal xml_arg As String) As String Implements NhInterface.cljmgw.SettleAccountsService.correctDocument
            Return MyBase.Channel.correctDocument(xml_arg)
        End Function
        
        Public Function undoDocument(ByVal xml_arg As String) As String Implements NhInterface.cljmgw.SettleAccountsService.undoDocument
            Return MyBase.Channel.undoDocument(xml_arg)
        End Function
        
        Public Function printDocument(ByVal xml_arg As String) As String Implements NhInterface.cljmgw.SettleAccountsService.printDocument
            Return MyBase.Channel.printDocument(xml_arg)
        End Function
        
        Public Function authValidate(ByVal xml_arg As String) As String Implements NhInterface.cljmgw.SettleAccountsService.authValidate
            Return MyBase.Channel.authValidate(xml_arg)
        End Function
        
        Public Function preSettleAccounts(ByVal xml_arg As String) As String Implements NhInterface.cljmgw.SettleAccountsService.preSettleAccounts
            Return MyBase.Channel.preSettleAccounts(xml_arg)
        End Function
    End Class
End Namespace
