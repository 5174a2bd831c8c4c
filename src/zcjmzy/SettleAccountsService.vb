Option Strict On
Option Explicit On


Namespace zcjmzy
    
    ''' <summary>
    ''' Contract of this folder's SettleAccountsServiceClient: each operation sends one XML document
    ''' as xml_arg and returns the reply as a string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="zcjmzy.SettleAccountsService")>  _
    Public Interface SettleAccountsService
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function toSettleAccounts(ByVal xml_arg As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function correctDocument(ByVal xml_arg As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function undoDocument(ByVal xml_arg As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function printDocument(ByVal xml_arg As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function authValidate(ByVal xml_arg As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function preSettleAccounts(ByVal xml_arg As String) As String
    End Interface
End Namespace
