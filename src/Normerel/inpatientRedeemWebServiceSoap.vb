' Declares the client-side WCF service contract for a SOAP web service, from which a proxy or
' channel factory builds calls. Each method maps to one SOAP action URI under the contract
' namespace and uses XmlSerializer, so parameter names and types define the XML element names and
' shapes on the wire. The ConfigurationName ties this contract to an endpoint entry in the
' application configuration.
Option Strict Off
Option Explicit On

Imports System.ServiceModel


Namespace Normerel
    
    ''' <summary>
    ''' A ReplyAction of * lets each operation accept a reply carrying any action header. Renaming a
    ''' parameter here changes the element name the service receives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://webservice.cmis.example/", ConfigurationName:="Normerel.inpatientRedeemWebServiceSoap")>  _
    Public Interface inpatientRedeemWebServiceSoap
        
        ''' <summary>
        ''' Credentials travel as plain string arguments on every call, and the five trailing
        ''' obligate parameters are sent with each request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://webservice.cmis.example/queryContractServiceData", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function queryContractServiceData(ByVal userName As String, ByVal userPwd As String, ByVal hospCode As String, ByVal centerNo As String, ByVal redeemno As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As QueryContractServiceDataResult
        
        ''' <summary>
        ''' Unlike the contract-data operations, this one takes no user name or password.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://webservice.cmis.example/GetHospitalsInfo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetHospitalsInfo(ByVal sZHPT_Code As String, ByVal ObligateOne As String, ByVal ObligateTwo As String, ByVal ObligateThree As String, ByVal ObligateFour As String, ByVal ObligateFive As String) As tHospitalsInfo
        
        ''' <summary>
        ''' The only operation with no parameters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://webservice.cmis.example/HelloWorld", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function HelloWorld() As String
        
        ''' <summary>
        ''' Returns a bare String rather than a result type, so the caller must interpret the text
        ''' itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://webservice.cmis.example/SubmitAudit", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SubmitAudit(ByVal hospCode As String, ByVal inpatientSn As String, ByVal redeemNo As String) As String
        
        ''' <summary>
        ''' Amounts and dates are all typed as String, so the caller chooses their format, and
        ''' XmlSerializer writes servicePackageList as repeated servicePackage elements.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://webservice.cmis.example/upContractServiceData", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function upContractServiceData(ByVal userName As String, ByVal userPwd As String, ByVal hosOrgno As String, ByVal centerNo As String, ByVal familySysno As String, ByVal memberSysno As String, ByVal idCardNo As String, ByVal Name As String, ByVal redeemId As String, ByVal redeemDate As String, ByVal totalCost As String, ByVal redeemMoney As String, ByVal personpayMoney As String, ByVal registerStartDate As String, ByVal registerEndDate As String, ByVal servicePackageList() As servicePackage, ByVal Phone As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As upContractServiceDataResult
        
        ''' <summary>
        ''' Identifies the hospital by hosOrgno, as upContractServiceData does, not by the hospCode
        ''' that queryContractServiceData uses.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://webservice.cmis.example/cancelContractServiceData", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function cancelContractServiceData(ByVal userName As String, ByVal userPwd As String, ByVal hosOrgno As String, ByVal centerNo As String, ByVal redeemno As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As cancelContractServiceDataResult
        
    End Interface
    
End Namespace
