Option Strict On
Option Explicit On


Namespace Normerel
    
    ''' <summary>
    ''' SOAP client. The same ClientBase rules apply: calls are synchronous, and a faulted instance
    ''' must be replaced.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class inpatientRedeemWebServiceSoapClient
        Inherits System.ServiceModel.ClientBase(Of NhInterface.Normerel.inpatientRedeemWebServiceSoap)
        Implements NhInterface.Normerel.inpatientRedeemWebServiceSoap
        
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
        ''' All parameters are positional strings. Swapping two of them still compiles and only
        ''' shows up as a wrong answer from the service. The obligate values are sent unchanged.
        ''' </summary>
        Public Function queryContractServiceData(ByVal userName As String, ByVal userPwd As String, ByVal hospCode As String, ByVal centerNo As String, ByVal redeemno As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As NhInterface.Normerel.QueryContractServiceDataResult Implements NhInterface.Normerel.inpatientRedeemWebServiceSoap.queryContractServiceData
            Return MyBase.Channel.queryContractServiceData(userName, userPwd, hospCode, centerNo, redeemno, obligateOne, obligateTwo, obligateThree, obligateFour, obligateFive)
        End Function
        
        Public Function GetHospitalsInfo(ByVal sZHPT_Code As String, ByVal ObligateOne As String, ByVal ObligateTwo As String, ByVal ObligateThree As String, ByVal ObligateFour As String, ByVal ObligateFive As String) As NhInterface.Normerel.tHospitalsInfo Implements NhInterface.Normerel.inpatientRedeemWebServiceSoap.GetHospitalsInfo
            Return MyBase.Channel.GetHospitalsInfo(sZHPT_Code, ObligateOne, ObligateTwo, ObligateThree, ObligateFour, ObligateFive)
        End Function
        
        ''' <summary>
        ''' Takes no input, so it can be used to check that the endpoint answers.
        ''' </summary>
        Public Function HelloWorld() As String Implements NhInterface.Normerel.inpatientRedeemWebServiceSoap.HelloWorld
            Return MyBase.Channel.HelloWorld
        End Function
        
        ''' <summary>
        ''' Returns a plain string, unlike the query, upload and cancel calls, which return result
        ''' objects.
        ''' </summary>
        Public Function SubmitAudit(ByVal hospCode As String, ByVal inpatientSn As String, ByVal redeemNo As String) As String Implements NhInterface.Normerel.inpatientRedeemWebServiceSoap.SubmitAudit
            Return MyBase.Channel.SubmitAudit(hospCode, inpatientSn, redeemNo)
        End Function
        
        ''' <summary>
        ''' Twenty-two positional parameters. Amounts and dates travel as strings, so their format
        ''' is set by the caller. servicePackageList is sent as given, including Nothing.
        ''' </summary>
        Public Function upContractServiceData(ByVal userName As String, ByVal userPwd As String, ByVal hosOrgno As String, ByVal centerNo As String, ByVal familySysno As String, ByVal memberSysno As String, ByVal idCardNo As String, ByVal Name As String, ByVal redeemId As String, ByVal redeemDate As String, ByVal totalCost As String, ByVal redeemMoney As String, ByVal personpayMoney As String, ByVal registerStartDate As String, ByVal registerEndDate As String, ByVal servicePackageList() As NhInterface.Normerel.servicePackage, ByVal Phone As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As NhInterface.Normerel.upContractServiceDataResult Implements NhInterface.Normerel.inpatientRedeemWebServiceSoap.upContractServiceData
            Return MyBase.Channel.upContractServiceData(userName, userPwd, hosOrgno, centerNo, familySysno, memberSysno, idCardNo, Name, redeemId, redeemDate, totalCost, redeemMoney, personpayMoney, registerStartDate, registerEndDate, servicePackageList, Phone, obligateOne, obligateTwo, obligateThree, obligateFour, obligateFive)
        End Function
        
        ''' <summary>
        ''' Identifies the record by redeemno. Nothing here checks that a matching upload was ever
        ''' made.
        ''' </summary>
        Public Function cancelContractServiceData(ByVal userName As String, ByVal userPwd As String, ByVal hosOrgno As String, ByVal centerNo As String, ByVal redeemno As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As NhInterface.Normerel.cancelContractServiceDataResult Implements NhInterface.Normerel.inpatientRedeemWebServiceSoap.cancelContractServiceData
            Return MyBase.Channel.cancelContractServiceData(userName, userPwd, hosOrgno, centerNo, redeemno, obligateOne, obligateTwo, obligateThree, obligateFour, obligateFive)
        End Function
    End Class
End Namespace
