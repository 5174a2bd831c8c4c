Option Strict On
Option Explicit On


Namespace lqjm
    
    ''' <summary>
    ''' This class has the same name as the client in cljmgw, and only the namespace tells them
    ''' apart. Each is typed to its own contract, so one cannot be passed where the other is
    ''' expected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SettleAccountsServiceClient
        Inherits System.ServiceModel.ClientBase(Of NhInterface.lqjm.SettleAccountsService)
        Implements NhInterface.lqjm.SettleAccountsService
        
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
        ''' Each operation sends one XML document as a string and returns a string. The XML is built
        ''' and parsed by callers; nothing here checks it.
        ''' </summary>
        Public Function toSettleAccounts(ByVal xml_arg As String) As String Implements NhInterface.lqjm.SettleAccountsService.toSettleAccounts
            Return MyBase.Channel.toSettleAccounts(xml_arg)
        End Function
        
        Public Function correctDocument(ByVal xml_arg As String) As String Implements NhInterface.lqjm.SettleAccountsService.correctDocument
            Return MyBase.Channel.correctDocument(xml_arg)
        End Function
        
        Public Function undoDocument(ByVal xml_arg As String) As String Implements NhInterface.lqjm.SettleAccountsService.undoDocument
            Return MyBase.Channel.undoDocument(xml_arg)
        End Function
        
        Public Function printDocument(ByVal xml_arg As String) As String Implements NhInterface.lqjm.SettleAccountsService.printDocument
            Return MyBase.Channel.printDocument(xml_arg)
        End Function
        
        Public Function authValidate(ByVal xml_arg As String) As String Implements NhInterface.lqjm.SettleAccountsService.authValidate
            Return MyBase.Channel.authValidate(xml_arg)
        End Function
        
        ''' <summary>
        ''' The call blocks until the reply or the binding's timeout. A fault leaves this client
        ''' unusable, so a new one is needed.
        ''' </summary>
        Public Function preSettleAccounts(ByVal xml_arg As String) As String Implements NhInterface.lqjm.SettleAccountsService.preSettleAccounts
            Return MyBase.Channel.preSettleAccounts(xml_arg)
        End Function
    End Class
End Namespace
