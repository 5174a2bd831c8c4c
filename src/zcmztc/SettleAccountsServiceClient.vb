' Provides a WCF client for the zcmztc settlement contract, with the same six single-string XML
' operations as the zcjmzy client but bound to its own contract type. Because of that,
' configuration entries and channels for the two are kept separate. Each method forwards its XML
' argument unchanged through the ClientBase channel and returns the reply unchanged. The
' constructors decide only where the endpoint and binding come from.
Option Strict On
Option Explicit On


Namespace zcmztc
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class SettleAccountsServiceClient
        Inherits System.ServiceModel.ClientBase(Of NhInterface.zcmztc.SettleAccountsService)
        Implements NhInterface.zcmztc.SettleAccountsService
        
        ''' <summary>
        ''' Resolves the endpoint for the zcmztc contract from configuration. It fails if the
        ''' configuration does not provide exactly one matching endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviors from the named entry but sends to the given address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the channel purely from the arguments, without reading configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The channel opens on first use. A faulted client cannot be reused for later calls.
        ''' </summary>
        Public Function toSettleAccounts(ByVal xml_arg As String) As String Implements NhInterface.zcmztc.SettleAccountsService.toSettleAccounts
            Return MyBase.Channel.toSettleAccounts(xml_arg)
        End Function
        
        Public Function correctDocument(ByVal xml_arg As String) As String Implements NhInterface.zcmztc.SettleAccountsService.correctDocument
            Return MyBase.Channel.correctDocument(xml_arg)
        End Function
        
        ''' <summary>
        ''' No local validation happens here, so malformed XML is reported only by the service's
        ''' reply or fault.
        ''' </summary>
        Public Function undoDocument(ByVal xml_arg As String) As String Implements NhInterface.zcmztc.SettleAccountsService.undoDocument
            Return MyBase.Channel.undoDocument(xml_arg)
        End Function
        
        Public Function printDocument(ByVal xml_arg As String) As String Implements NhInterface.zcmztc.SettleAccountsService.printDocument
            Return MyBase.Channel.printDocument(xml_arg)
        End Function
        
        Public Function authValidate(ByVal xml_arg As String) As String Implements NhInterface.zcmztc.SettleAccountsService.authValidate
            Return MyBase.Channel.authValidate(xml_arg)
        End Function
        
        ''' <summary>
        ''' Returns the raw reply string, leaving any parsing of its content to the caller.
        ''' </summary>
        Public Function preSettleAccounts(ByVal xml_arg As String) As String Implements NhInterface.zcmztc.SettleAccountsService.preSettleAccounts
            Return MyBase.Channel.preSettleAccounts(xml_arg)
        End Function
    End Class
End Namespace
