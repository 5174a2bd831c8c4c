Option Strict On
Option Explicit On


Namespace gsNh
    
    ''' <summary>
    ''' Serialized as an ArrayOfString element with one string element per item, in the
    ''' Data_Update.sjpt namespace. Changing Name, Namespace or ItemName stops the service from
    ''' recognising the list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfString", [Namespace]:="http://Data_Update.sjpt", ItemName:="string")>  _
    Public Class ArrayOfString
        Inherits System.Collections.Generic.List(Of String)
    End Class
    
    ''' <summary>
    ''' Each call is synchronous and blocks the calling thread until the reply arrives or the
    ''' binding times out. On the Windows Forms UI thread, the form stops responding meanwhile.
    ''' After a communication fault the channel is faulted, so Abort it and create a new client.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Data_Update_IPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of NhInterface.gsNh.Data_Update_IPortType)
        Implements NhInterface.gsNh.Data_Update_IPortType
        
        ''' <summary>
        ''' Uses the endpoint configured for this contract. This fails when the config file has
        ''' none, or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' remoteAddress replaces the address of the named endpoint, while the binding still comes
        ''' from config.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Reads nothing from the config file, so the caller supplies every setting.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        Public Function Check_Ylzh_Bulsh(ByVal in0 As String, ByVal in1 As String) As String Implements NhInterface.gsNh.Data_Update_IPortType.Check_Ylzh_Bulsh
            ' Every operation returns a raw string. Parsing it and detecting errors are left to
            ' the caller.
            Return MyBase.Channel.Check_Ylzh_Bulsh(in0, in1)
        End Function
        
        Public Function Get_Is_Sk(ByVal in0 As String, ByVal in1 As String) As String Implements NhInterface.gsNh.Data_Update_IPortType.Get_Is_Sk
            Return MyBase.Channel.Get_Is_Sk(in0, in1)
        End Function
        
        Public Function Get_Member(ByVal in0 As String, ByVal in1 As String) As String Implements NhInterface.gsNh.Data_Update_IPortType.Get_Member
            Return MyBase.Channel.Get_Member(in0, in1)
        End Function
        
        Public Function Get_New_Ylzh(ByVal in0 As String, ByVal in1 As String) As String Implements NhInterface.gsNh.Data_Update_IPortType.Get_New_Ylzh
            Return MyBase.Channel.Get_New_Ylzh(in0, in1)
        End Function
        
        Public Function Get_Is_Hops_Sk(ByVal in0 As String, ByVal in1 As String) As String Implements NhInterface.gsNh.Data_Update_IPortType.Get_Is_Hops_Sk
            Return MyBase.Channel.Get_Is_Hops_Sk(in0, in1)
        End Function
        
        Public Function Zyh_Check(ByVal in0 As String, ByVal in1 As String, ByVal in2 As String) As String Implements NhInterface.gsNh.Data_Update_IPortType.Zyh_Check
            Return MyBase.Channel.Zyh_Check(in0, in1, in2)
        End Function
        
        Public Function Execute_Sql(ByVal in0 As String, ByVal in1 As String, ByVal in2 As String) As String Implements NhInterface.gsNh.Data_Update_IPortType.Execute_Sql
            Return MyBase.Channel.Execute_Sql(in0, in1, in2)
        End Function
        
        Public Function Update_Data(ByVal in0 As String, ByVal in1 As String, ByVal in2 As String) As String Implements NhInterface.gsNh.Data_Update_IPortType.Update_Data
            Return MyBase.Channel.Update_Data(in0, in1, in2)
        End Function
        
        Public Function Update_Data_String(ByVal in0 As String, ByVal in1 As String, ByVal in2 As String) As String Implements NhInterface.gsNh.Data_Update_IPortType.Update_Data_String
            Return MyBase.Channel.Update_Data_String(in0, in1, in2)
        End Function
        
        Public Function Diagnosis_Check(ByVal in0 As String, ByVal in1 As String, ByVal in2 As String) As String Implements NhInterface.gsNh.Data_Update_IPortType.Diagnosis_Check
            Return MyBase.Channel.Diagnosis_Check(in0, in1, in2)
        End Function
        
        Public Function Update_Data1(ByVal in0 As String, ByVal in1 As String, ByVal in2 As String) As String Implements NhInterface.gsNh.Data_Update_IPortType.Update_Data1
            Return MyBase.Channel.Update_Data1(in0, in1, in2)
        End Function
        
        Public Function GetYljgjb(ByVal in0 As String, ByVal in1 As String) As String Implements NhInterface.gsNh.Data_Update_IPortType.GetYljgjb
            Return MyBase.Channel.GetYljgjb(in0, in1)
        End Function
        
        ''' <summary>
        ''' ArrayOfString is a List(Of String), so callers add items to it directly before the call.
        ''' </summary>
        Public Function Find_Member1(ByVal in0 As NhInterface.gsNh.ArrayOfString, ByVal in1 As String) As String Implements NhInterface.gsNh.Data_Update_IPortType.Find_Member1
            Return MyBase.Channel.Find_Member1(in0, in1)
        End Function
    End Class
End Namespace
