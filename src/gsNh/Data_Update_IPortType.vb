Option Strict On
Option Explicit On


Namespace gsNh
    
    ''' <summary>
    ''' Contract of Data_Update_IPortTypeClient. Each operation is wrapped in an element named after
    ''' it in the http://Data_Update.sjpt namespace, with arguments in0, in1, in2 and the reply in out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://Data_Update.sjpt", ConfigurationName:="gsNh.Data_Update_IPortType")>  _
    Public Interface Data_Update_IPortType
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function Check_Ylzh_Bulsh(ByVal in0 As String, ByVal in1 As String) As <System.ServiceModel.MessageParameterAttribute(Name:="out")> String
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function Get_Is_Sk(ByVal in0 As String, ByVal in1 As String) As <System.ServiceModel.MessageParameterAttribute(Name:="out")> String
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function Get_Member(ByVal in0 As String, ByVal in1 As String) As <System.ServiceModel.MessageParameterAttribute(Name:="out")> String
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function Get_New_Ylzh(ByVal in0 As String, ByVal in1 As String) As <System.ServiceModel.MessageParameterAttribute(Name:="out")> String
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function Get_Is_Hops_Sk(ByVal in0 As String, ByVal in1 As String) As <System.ServiceModel.MessageParameterAttribute(Name:="out")> String
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function Zyh_Check(ByVal in0 As String, ByVal in1 As String, ByVal in2 As String) As <System.ServiceModel.MessageParameterAttribute(Name:="out")> String
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function Execute_Sql(ByVal in0 As String, ByVal in1 As String, ByVal in2 As String) As <System.ServiceModel.MessageParameterAttribute(Name:="out")> String
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function Update_Data(ByVal in0 As String, ByVal in1 As String, ByVal in2 As String) As <System.ServiceModel.MessageParameterAttribute(Name:="out")> String
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function Update_Data_String(ByVal in0 As String, ByVal in1 As String, ByVal in2 As String) As <System.ServiceModel.MessageParameterAttribute(Name:="out")> String
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function Diagnosis_Check(ByVal in0 As String, ByVal in1 As String, ByVal in2 As String) As <System.ServiceModel.MessageParameterAttribute(Name:="out")> String
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function Update_Data1(ByVal in0 As String, ByVal in1 As String, ByVal in2 As String) As <System.ServiceModel.MessageParameterAttribute(Name:="out")> String
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function GetYljgjb(ByVal in0 As String, ByVal in1 As String) As <System.ServiceModel.MessageParameterAttribute(Name:="out")> String
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function Find_Member1(ByVal in0 As NhInterface.gsNh.ArrayOfString, ByVal in1 As String) As <System.ServiceModel.MessageParameterAttribute(Name:="out")> String
    End Interface
End Namespace
