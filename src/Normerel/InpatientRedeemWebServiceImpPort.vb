Option Strict Off
Option Explicit On

Imports System.ServiceModel

Namespace Normerel
    
    ''' <summary>
    ''' Every request and reply element is read and written in this XML namespace, so it must equal
    ''' the service's target namespace. Elements in any other namespace are not matched to the
    ''' message fields. Client endpoint configuration selects this contract by the ConfigurationName
    ''' string, not by the VB interface name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://webservice.cmis.example/", ConfigurationName:="Normerel.InpatientRedeemWebServiceImpPort")>  _
    Public Interface InpatientRedeemWebServiceImpPort
        
        ''' <summary>
        ''' The Action text is sent as the SOAP action header and the server routes on it. In this
        ''' contract it is a bare operation name with no namespace prefix, so it must stay exactly
        ''' as written. ReplyAction "*" makes the client accept a reply whatever its action header
        ''' says. The XmlSerializer attribute serializes messages by XML schema shape instead of
        ''' data contracts. With SupportFaults set, fault details are read with the same serializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="connectTesting", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function connectTesting(ByVal request As connectTestingRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> connectTestingResponse
        
        ''' <summary>
        ''' Each operation takes one request wrapper type and returns one response wrapper type. A
        ''' field is added to a call by changing those wrapper types, not this method signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="getPersonInfo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getPersonInfo(ByVal request As getPersonInfoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getPersonInfoResponse
        
        ''' <summary>
        ''' This operation has its own action and its own request and response types, separate from
        ''' getPersonInfo. The two request shapes cannot be passed in place of each other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="getPersonInfo_P", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getPersonInfo_P(ByVal request As getPersonInfo_PRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getPersonInfo_PResponse
        
        ''' <summary>
        ''' getPoorPerson follows the pattern most operations here share: the action equals the
        ''' method name and the result part is named return. Renaming the VB method alone would not
        ''' change the action that is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="getPoorPerson", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getPoorPerson(ByVal request As getPoorPersonRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getPoorPersonResponse
        
        ''' <summary>
        ''' getHospitalInfo keeps its own request and response types. Editing them does not affect
        ''' getHospitalInfo_New further down, and editing that operation's types does not affect
        ''' this one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="getHospitalInfo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getHospitalInfo(ByVal request As getHospitalInfoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getHospitalInfoResponse
        
        ''' <summary>
        ''' cliRegister and clinicRegister further down are two operations with distinct actions and
        ''' distinct wrapper types. A request built for one cannot be passed to the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="cliRegister", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function cliRegister(ByVal request As cliRegisterRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> cliRegisterResponse
        
        ''' <summary>
        ''' Every call in this contract is synchronous. The calling thread waits until a reply
        ''' arrives, the channel times out, or a fault comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="cliDetailInput", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function cliDetailInput(ByVal request As cliDetailInputRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> cliDetailInputResponse
        
        ''' <summary>
        ''' With SupportFaults set, a SOAP fault returned for cliDetailSeek is read by the
        ''' XmlSerializer and raised at the call site as an exception, so no cliDetailSeekResponse
        ''' object is produced.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="cliDetailSeek", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function cliDetailSeek(ByVal request As cliDetailSeekRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> cliDetailSeekResponse
        
        ''' <summary>
        ''' Unlike most operations here, no name is given for the result part of the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="cliCancelFee", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function cliCancelFee(ByVal request As cliCancelFeeRequest) As cliCancelFeeResponse
        
        ''' <summary>
        ''' The action, the method and both wrapper type names all use the spelling
        ''' cliSingleCancleFee. The server routes on the action text, so that text must stay as
        ''' written even if the method is renamed. As with cliCancelFee, the result part is left
        ''' unnamed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="cliSingleCancleFee", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function cliSingleCancleFee(ByVal request As cliSingleCancleFeeRequest) As cliSingleCancleFeeResponse
        
        ''' <summary>
        ''' cliCalculate is one of several calculation operations, along with calculate,
        ''' inpatientCalculate, clinicCalculate and createClinicCalculate. The server tells them
        ''' apart only by the exact action text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="cliCalculate", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function cliCalculate(ByVal request As cliCalculateRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> cliCalculateResponse
        
        ''' <summary>
        ''' cliSeek and cliDetailSeek are separate operations with separate request types. Sharing a
        ''' prefix has no effect on routing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="cliSeek", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function cliSeek(ByVal request As cliSeekRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> cliSeekResponse
        
        ''' <summary>
        ''' cliSettlement names its result part return. cliCancelSettlement below leaves it unnamed,
        ''' so the two replies are declared differently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="cliSettlement", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function cliSettlement(ByVal request As cliSettlementRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> cliSettlementResponse
        
        ''' <summary>
        ''' Like cliCancelFee, cliCancelSettlement gives no MessageParameter name for its return
        ''' value. Adding a name changes the declared result part, which must stay matched to the
        ''' reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="cliCancelSettlement", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function cliCancelSettlement(ByVal request As cliCancelSettlementRequest) As cliCancelSettlementResponse
        
        ''' <summary>
        ''' cliAuditingSeek and auditingSeek below are distinct operations. The full action string
        ''' decides which one the server runs, not the shared suffix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="cliAuditingSeek", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function cliAuditingSeek(ByVal request As cliAuditingSeekRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> cliAuditingSeekResponse
        
        ''' <summary>
        ''' The result of isCashRedeem comes back inside the isCashRedeemResponse wrapper. No
        ''' operation in this contract returns a bare value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="isCashRedeem", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function isCashRedeem(ByVal request As isCashRedeemRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> isCashRedeemResponse
        
        ''' <summary>
        ''' cliBalance and cliStrikeBalance share a prefix but have separate actions, separate
        ''' request types and separate response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="cliBalance", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function cliBalance(ByVal request As cliBalanceRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> cliBalanceResponse
        
        ''' <summary>
        ''' Each Action value must be unique within one contract, and WCF rejects a contract in
        ''' which two operations declare the same one. Any new operation needs new action text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="cliStrikeBalance", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function cliStrikeBalance(ByVal request As cliStrikeBalanceRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> cliStrikeBalanceResponse
        
        ''' <summary>
        ''' inpRegister and inpatientRegister below are separate operations. Switching from one to
        ''' the other means building a different request type, because each method accepts only its
        ''' own wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="inpRegister", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function inpRegister(ByVal request As inpRegisterRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> inpRegisterResponse
        
        ''' <summary>
        ''' Fields for inpDetailInput are added in inpDetailInputRequest. Their element names must
        ''' match what the server expects in the contract's namespace.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="inpDetailInput", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function inpDetailInput(ByVal request As inpDetailInputRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> inpDetailInputResponse
        
        ''' <summary>
        ''' The action here is the plain word calculate with no prefix. Because routing uses the
        ''' exact text, it does not overlap cliCalculate, inpatientCalculate or clinicCalculate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="calculate", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function calculate(ByVal request As calculateRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> calculateResponse
        
        ''' <summary>
        ''' inpPay and inpatientPay are distinct operations with distinct actions. Each reply is
        ''' read only into its own response type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="inpPay", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function inpPay(ByVal request As inpPayRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> inpPayResponse
        
        ''' <summary>
        ''' Like inpCancelFee below, inpSingleCancelFee declares its return without a
        ''' MessageParameter name, whereas most operations name the result part return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="inpSingleCancelFee", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function inpSingleCancelFee(ByVal request As inpSingleCancelFeeRequest) As inpSingleCancelFeeResponse
        
        ''' <summary>
        ''' inpCancelFee leaves the result part unnamed, as do cliCancelFee and inpSingleCancelFee.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="inpCancelFee", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function inpCancelFee(ByVal request As inpCancelFeeRequest) As inpCancelFeeResponse
        
        ''' <summary>
        ''' inpDetailSeek, cliDetailSeek and the other Seek operations differ only in action text
        ''' and wrapper types. All of them use XmlSerializer formatting.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="inpDetailSeek", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function inpDetailSeek(ByVal request As inpDetailSeekRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> inpDetailSeekResponse
        
        ''' <summary>
        ''' The action auditingSeek has no prefix. The server tells it apart from cliAuditingSeek by
        ''' that exact string alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="auditingSeek", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function auditingSeek(ByVal request As auditingSeekRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> auditingSeekResponse
        
        ''' <summary>
        ''' The result part is named diseaseList here rather than return as in the other operations.
        ''' Keep this name matched to the element name in the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateDisease", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function updateDisease(ByVal request As updateDiseaseRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="diseaseList")> updateDiseaseResponse
        
        ''' <summary>
        ''' updateLeechdom names its result part return, while updateDisease above names it
        ''' diseaseList, so the two replies do not have the same shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateLeechdom", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function updateLeechdom(ByVal request As updateLeechdomRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> updateLeechdomResponse
        
        ''' <summary>
        ''' matchUpdate leaves its result part unnamed. matchSeek below names its result part
        ''' return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="matchUpdate", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function matchUpdate(ByVal request As matchUpdateRequest) As matchUpdateResponse
        
        ''' <summary>
        ''' matchSeek shares a prefix with matchUpdate, but nothing in the contract ties the two
        ''' together. Each call is sent and answered on its own.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="matchSeek", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function matchSeek(ByVal request As matchSeekRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> matchSeekResponse
        
        ''' <summary>
        ''' getInpatientGradeList, like every operation here, always sends a request wrapper
        ''' element. The request parameter is always a getInpatientGradeListRequest object, even
        ''' when it carries few fields.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="getInpatientGradeList", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getInpatientGradeList(ByVal request As getInpatientGradeListRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getInpatientGradeListResponse
        
        ''' <summary>
        ''' officeCodeDown, redeemTypeDown and feeClassDown share a naming pattern, but each has its
        ''' own action and its own wrapper types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="officeCodeDown", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function officeCodeDown(ByVal request As officeCodeDownRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> officeCodeDownResponse
        
        ''' <summary>
        ''' createRedeemInfo declares its return without a result part name, like the cancel
        ''' operations above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="createRedeemInfo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function createRedeemInfo(ByVal request As createRedeemInfoRequest) As createRedeemInfoResponse
        
        ''' <summary>
        ''' redeemTypeDown and redeemTypeDownLoad further down are two operations. The longer action
        ''' text is not an alias and reaches a different server operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="redeemTypeDown", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function redeemTypeDown(ByVal request As redeemTypeDownRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> redeemTypeDownResponse
        
        ''' <summary>
        ''' The channel rejects any reply larger than the client binding's MaxReceivedMessageSize
        ''' before the XmlSerializer reads it, whatever this contract declares. This holds for this
        ''' operation and for every other one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="uploadInpatientDetails", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function uploadInpatientDetails(ByVal request As uploadInpatientDetailsRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> uploadInpatientDetailsResponse
        
        ''' <summary>
        ''' updateDiseaseByPage has its own action and names its result part return, unlike
        ''' updateDisease, which uses diseaseList.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateDiseaseByPage", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function updateDiseaseByPage(ByVal request As updateDiseaseByPageRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> updateDiseaseByPageResponse
        
        ''' <summary>
        ''' updateLeechdomByPage and updateLeechdom are separate operations, and both name their
        ''' result part return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateLeechdomByPage", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function updateLeechdomByPage(ByVal request As updateLeechdomByPageRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> updateLeechdomByPageResponse
        
        ''' <summary>
        ''' On the wire, feeClassDown is defined only by its action text, its wrapper types and its
        ''' result part name. The VB method name plays no part.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="feeClassDown", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function feeClassDown(ByVal request As feeClassDownRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> feeClassDownResponse
        
        ''' <summary>
        ''' getInpatientInfo and getClinicInfo below look like a pair by name, but they are
        ''' independent operations with separate wrappers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="getInpatientInfo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getInpatientInfo(ByVal request As getInpatientInfoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getInpatientInfoResponse
        
        ''' <summary>
        ''' Each call builds a fresh request message from its wrapper object, and the contract keeps
        ''' no state between calls. Any required order of operations is kept by callers and the
        ''' server, not here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="getClinicInfo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getClinicInfo(ByVal request As getClinicInfoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getClinicInfoResponse
        
        ''' <summary>
        ''' inpatientRegister is distinct from inpRegister above, because the routing key is the
        ''' full action string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="inpatientRegister", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function inpatientRegister(ByVal request As inpatientRegisterRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> inpatientRegisterResponse
        
        ''' <summary>
        ''' The contract does not link cancelInpatientRegister to the inpatientRegister call it is
        ''' named after. Any link between the two travels only in the wrapper contents.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="cancelInpatientRegister", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function cancelInpatientRegister(ByVal request As cancelInpatientRegisterRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> cancelInpatientRegisterResponse
        
        ''' <summary>
        ''' The contract marks no operation as read-only or repeatable. Seek calls such as
        ''' inpatientRegisterSeek are declared exactly like calls that change data.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="inpatientRegisterSeek", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function inpatientRegisterSeek(ByVal request As inpatientRegisterSeekRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> inpatientRegisterSeekResponse
        
        ''' <summary>
        ''' Action text is case-sensitive. The action inpatientUpdate begins with a lower-case
        ''' letter, so it would not match a server operation spelled InpatientUpdate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="inpatientUpdate", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function inpatientUpdate(ByVal request As inpatientUpdateRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> inpatientUpdateResponse
        
        ''' <summary>
        ''' leaveInpatientRegister and cancelLeaveInpatientRegister below have distinct actions. At
        ''' the contract level, neither one is a variant of inpatientRegister.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="leaveInpatientRegister", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function leaveInpatientRegister(ByVal request As leaveInpatientRegisterRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> leaveInpatientRegisterResponse
        
        ''' <summary>
        ''' Because an explicit Action is given, WCF sends this text exactly as written. It does not
        ''' combine it with the contract namespace the way it builds a default action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="cancelLeaveInpatientRegister", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function cancelLeaveInpatientRegister(ByVal request As cancelLeaveInpatientRegisterRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> cancelLeaveInpatientRegisterResponse
        
        ''' <summary>
        ''' The server matches the Action text exactly as it is spelled here. Any change to its
        ''' spelling, or to its case, changes which operation is called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="creareInpatientRedeem", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function creareInpatientRedeem(ByVal request As creareInpatientRedeemRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> creareInpatientRedeemResponse
        
        ''' <summary>
        ''' The action cancelInpatientRedeem is spelled independently of creareInpatientRedeem
        ''' above, so changing one string has no effect on the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="cancelInpatientRedeem", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function cancelInpatientRedeem(ByVal request As cancelInpatientRedeemRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> cancelInpatientRedeemResponse
        
        ''' <summary>
        ''' inpatientPay and cancelInpatientPay below name their result part return, unlike the
        ''' earlier cancel operations that leave it unnamed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="inpatientPay", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function inpatientPay(ByVal request As inpatientPayRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> inpatientPayResponse
        
        ''' <summary>
        ''' cancelInpatientPay, like every cancel operation here, passes only its own request
        ''' wrapper. The contract defines no session or correlation value shared between calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="cancelInpatientPay", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function cancelInpatientPay(ByVal request As cancelInpatientPayRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> cancelInpatientPayResponse
        
        ''' <summary>
        ''' inpatientCalculate is routed only by its exact action text. No prefix or suffix makes a
        ''' group of operations that the server treats alike.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="inpatientCalculate", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function inpatientCalculate(ByVal request As inpatientCalculateRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> inpatientCalculateResponse
        
        ''' <summary>
        ''' redeemTypeDownLoad differs from redeemTypeDown only by its suffix. Even so, the server
        ''' sees a different action, and the reply is read into a different response type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="redeemTypeDownLoad", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function redeemTypeDownLoad(ByVal request As redeemTypeDownLoadRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> redeemTypeDownLoadResponse
        
        ''' <summary>
        ''' treatmentModeUpdate follows the common pattern: the action equals the method name and
        ''' the result part is named return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="treatmentModeUpdate", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function treatmentModeUpdate(ByVal request As treatmentModeUpdateRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> treatmentModeUpdateResponse
        
        ''' <summary>
        ''' clinicRegister begins the clinic group of operations: seek, update, cancel, calculate
        ''' and pay. Each is a separate call, and the contract enforces no order among them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="clinicRegister", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function clinicRegister(ByVal request As clinicRegisterRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> clinicRegisterResponse
        
        ''' <summary>
        ''' The result of clinicRegisterSeek is read through the clinicRegisterSeekResponse wrapper,
        ''' with its result part named return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="clinicRegisterSeek", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function clinicRegisterSeek(ByVal request As clinicRegisterSeekRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> clinicRegisterSeekResponse
        
        ''' <summary>
        ''' clinicUpdate, like inpatientUpdate, takes one request wrapper. The contract does not say
        ''' which fields the server changes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="clinicUpdate", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function clinicUpdate(ByVal request As clinicUpdateRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> clinicUpdateResponse
        
        ''' <summary>
        ''' cancelClinicRegister has an action of its own, separate from cancelInpatientRegister.
        ''' The two cannot be swapped, even if their wrappers hold similar fields.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="cancelClinicRegister", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function cancelClinicRegister(ByVal request As cancelClinicRegisterRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> cancelClinicRegisterResponse
        
        ''' <summary>
        ''' createClinicCalculate and clinicCalculate below are separate operations. The contract
        ''' does not require one to come before the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="createClinicCalculate", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function createClinicCalculate(ByVal request As createClinicCalculateRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> createClinicCalculateResponse
        
        ''' <summary>
        ''' clinicCalculate names its result part return, as createClinicCalculate does.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="clinicCalculate", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function clinicCalculate(ByVal request As clinicCalculateRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> clinicCalculateResponse
        
        ''' <summary>
        ''' cancelClinicRedeem and cancelInpatientRedeem are routed by different action strings and
        ''' use different wrapper types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="cancelClinicRedeem", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function cancelClinicRedeem(ByVal request As cancelClinicRedeemRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> cancelClinicRedeemResponse
        
        ''' <summary>
        ''' clinicPay and inpatientPay are distinct. The clinic and inpatient groups share no
        ''' wrapper types, so each request is built from its own type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="clinicPay", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function clinicPay(ByVal request As clinicPayRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> clinicPayResponse
        
        ''' <summary>
        ''' cancelClinicPay is the last lower-case action before GetChronicInfo, and it keeps the
        ''' common reply naming with a result part named return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="cancelClinicPay", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function cancelClinicPay(ByVal request As cancelClinicPayRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> cancelClinicPayResponse
        
        ''' <summary>
        ''' Action strings are case-sensitive. This one starts with a capital letter, while most
        ''' actions above are lower case, and it must keep that capital.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="GetChronicInfo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetChronicInfo(ByVal request As GetChronicInfoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> GetChronicInfoResponse
        
        ''' <summary>
        ''' GetChronicICD starts with a capital letter, like GetChronicInfo above, and uses its own
        ''' request and response wrappers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="GetChronicICD", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetChronicICD(ByVal request As GetChronicICDRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> GetChronicICDResponse
        
        ''' <summary>
        ''' This action also starts with a capital letter and must keep it, as must the ones for the
        ''' family, bank and insurance-continuity operations below.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="TransferInfoUpdate", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function TransferInfoUpdate(ByVal request As TransferInfoUpdateRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> TransferInfoUpdateResponse
        
        ''' <summary>
        ''' uploadReferralsheet starts with a lower-case letter again. The lower-case s in sheet is
        ''' part of the exact action text and of both wrapper type names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="uploadReferralsheet", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function uploadReferralsheet(ByVal request As uploadReferralsheetRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> uploadReferralsheetResponse
        
        ''' <summary>
        ''' cancelReferralsheet leaves its result part unnamed, while uploadReferralsheet and
        ''' downloadReferralsheet name theirs return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="cancelReferralsheet", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function cancelReferralsheet(ByVal request As cancelReferralsheetRequest) As cancelReferralsheetResponse
        
        ''' <summary>
        ''' The three referral operations are separate calls whose actions differ only in their
        ''' first word. The server never matches on part of a string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="downloadReferralsheet", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function downloadReferralsheet(ByVal request As downloadReferralsheetRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> downloadReferralsheetResponse
        
        ''' <summary>
        ''' upRelationship leaves its result part unnamed and is the last operation in the contract
        ''' to do so.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="upRelationship", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function upRelationship(ByVal request As upRelationshipRequest) As upRelationshipResponse
        
        ''' <summary>
        ''' This operation has its own action and its own request and response types, separate from
        ''' getHospitalInfo. A caller switching between the two must build a different request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="getHospitalInfo_New", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getHospitalInfo_New(ByVal request As getHospitalInfo_NewRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getHospitalInfo_NewResponse
        
        ''' <summary>
        ''' getAreaInfo follows the common pattern: a lower-case action and a result part named
        ''' return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="getAreaInfo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getAreaInfo(ByVal request As getAreaInfoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getAreaInfoResponse
        
        ''' <summary>
        ''' getExpectInsure and getInsureDetail below are separate operations with their own
        ''' wrappers. Only the action text chooses between them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="getExpectInsure", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getExpectInsure(ByVal request As getExpectInsureRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getExpectInsureResponse
        
        ''' <summary>
        ''' The whole result of getInsureDetail is read through getInsureDetailResponse, whose
        ''' result part is named return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="getInsureDetail", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getInsureDetail(ByVal request As getInsureDetailRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getInsureDetailResponse
        
        ''' <summary>
        ''' upInsureData sends its content through the upInsureDataRequest wrapper. Its action
        ''' starts with a lower-case letter, unlike the family operations that follow it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="upInsureData", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function upInsureData(ByVal request As upInsureDataRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> upInsureDataResponse
        
        ''' <summary>
        ''' GetFamilyInfo is the first of the capitalized family operations. Its wrappers are not
        ''' shared with any of the family calls after it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="GetFamilyInfo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFamilyInfo(ByVal request As GetFamilyInfoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> GetFamilyInfoResponse
        
        ''' <summary>
        ''' GetFamilyMemberInfo has request and response types separate from those of GetFamilyInfo,
        ''' so the data of the two calls is read through different types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="GetFamilyMemberInfo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFamilyMemberInfo(ByVal request As GetFamilyMemberInfoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> GetFamilyMemberInfoResponse
        
        ''' <summary>
        ''' GetFamilyPayInfo and GetFamilyPayInfoByPerson further down are distinct actions. The
        ''' longer one is not a form of this call with extra parameters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="GetFamilyPayInfo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFamilyPayInfo(ByVal request As GetFamilyPayInfoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> GetFamilyPayInfoResponse
        
        ''' <summary>
        ''' GetCliComInfo and GetHospComInfo below are parallel by name, but each has its own action
        ''' and its own wrappers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="GetCliComInfo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCliComInfo(ByVal request As GetCliComInfoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> GetCliComInfoResponse
        
        ''' <summary>
        ''' GetHospComInfo names its result part return and is routed only by its exact, capitalized
        ''' action text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="GetHospComInfo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetHospComInfo(ByVal request As GetHospComInfoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> GetHospComInfoResponse
        
        ''' <summary>
        ''' The server must receive the spelling GetIsContinousInInsurance exactly as written. The
        ''' same spelling is used in both wrapper type names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="GetIsContinousInInsurance", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetIsContinousInInsurance(ByVal request As GetIsContinousInInsuranceRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> GetIsContinousInInsuranceResponse
        
        ''' <summary>
        ''' GetFamilyPayInfoByPerson takes its own request wrapper. Code written for
        ''' GetFamilyPayInfo cannot reuse its request object here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="GetFamilyPayInfoByPerson", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFamilyPayInfoByPerson(ByVal request As GetFamilyPayInfoByPersonRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> GetFamilyPayInfoByPersonResponse
        
        ''' <summary>
        ''' SaveFamilyPayInfo shares no types with GetFamilyPayInfo. Data read by one has to be
        ''' copied into the other's wrapper before it can be sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="SaveFamilyPayInfo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveFamilyPayInfo(ByVal request As SaveFamilyPayInfoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SaveFamilyPayInfoResponse
        
        ''' <summary>
        ''' SetBankInfo is declared the same way as the read operations near it. The contract itself
        ''' does not distinguish calls that change data.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="SetBankInfo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SetBankInfo(ByVal request As SetBankInfoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> SetBankInfoResponse
        
        ''' <summary>
        ''' FeedbackPayInfo returns its result inside FeedbackPayInfoResponse with the part named
        ''' return, like the other capitalized operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="FeedbackPayInfo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FeedbackPayInfo(ByVal request As FeedbackPayInfoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> FeedbackPayInfoResponse
        
        ''' <summary>
        ''' The action GYBankSocket starts with two capital letters, and both are part of the exact
        ''' text the server matches. This is the last operation in the contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="GYBankSocket", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GYBankSocket(ByVal request As GYBankSocketRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> GYBankSocketResponse
        
    End Interface
    
End Namespace
