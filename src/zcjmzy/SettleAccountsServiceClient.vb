' Provides a WCF client for the zcjmzy settlement contract, where each of six operations takes one
' XML string and returns one string. Every method hands its argument straight to the ClientBase
' channel, without building, parsing or checking the XML, so the format of each payload is fixed
' entirely by the service. The constructors only choose how the endpoint is found: from
' configuration by name, with an overriding address, or from an explicit binding.
Option Strict On
Option Explicit On


Namespace zcjmzy
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class SettleAccountsServiceClient
        Inherits System.ServiceModel.ClientBase(Of NhInterface.zcjmzy.SettleAccountsService)
        Implements NhInterface.zcjmzy.SettleAccountsService
        
        ''' <summary>
        ''' Uses the single endpoint configured for this contract. ClientBase fails if none matches
        ''' or if several do.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The string address overrides the address in the named configuration entry.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Bypasses configuration, so the binding must match what the service expects.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The first call opens the channel if Open was not called. If the call leaves the client
        ''' Faulted, later calls on this instance fail and a new client is needed.
        ''' </summary>
        Public Function toSettleAccounts(ByVal xml_arg As String) As String Implements NhInterface.zcjmzy.SettleAccountsService.toSettleAccounts
            Return MyBase.Channel.toSettleAccounts(xml_arg)
        End Function
        
        Public Function correctDocument(ByVal xml_arg As String) As String Implements NhInterface.zcjmzy.SettleAccountsService.correctDocument
            Return MyBase.Channel.correctDocument(xml_arg)
        End Function
        
        ''' <summary>
        ''' Passes the XML text unchanged. A null argument is handed to the channel as it is, with
        ''' no local check.
        ''' </summary>
        Public Function undoDocument(ByVal xml_arg As String) As String Implements NhInterface.zcjmzy.SettleAccountsService.undoDocument
            Return MyBase.Channel.undoDocument(xml_arg)
        End Function
        
        Public Function printDocument(ByVal xml_arg As String) As String Implements NhInterface.zcjmzy.SettleAccountsService.printDocument
            Return MyBase.Channel.printDocument(xml_arg)
        End Function
        
        Public Function authValidate(ByVal xml_arg As String) As String Implements NhInterface.zcjmzy.SettleAccountsService.authValidate
            Return MyBase.Channel.authValidate(xml_arg)
        End Function
        
        ''' <summary>
        ''' Like the others, returns the service's reply string unchanged, so any success or error
        ''' code inside it must be parsed by the caller.
        ''' </summary>
        Public Function preSettleAccounts(ByVal xml_arg As String) As String Implements NhInterface.zcjmzy.SettleAccountsService.preSettleAccounts
            Return MyBase.Channel.preSettleAccounts(xml_arg)
        End Function
    End Class
End Namespace
