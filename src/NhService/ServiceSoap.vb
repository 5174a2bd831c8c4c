' Declares the WCF service contract that a client uses to call a remote SOAP service. Each member
' is one request/reply operation, dispatched by its SOAP Action string. A channel or client proxy
' typed as ServiceSoap runs each call synchronously: it serializes the arguments with
' XmlSerializer, sends them, blocks until the reply arrives, and deserializes the reply into the
' declared return type. The interface keeps no state and imposes no order of calls. Most
' operations return small result types such as FalseOrTrue, or arrays and lists of record types
' declared elsewhere in the namespace.
Namespace NhService
    
    ''' <summary>
    ''' The GeneratedCode attribute marks the interface as tool-generated, so code-analysis tools
    ''' treat it that way. ConfigurationName is the exact string that a client endpoint's contract
    ''' setting must name; if one side changes without the other, WCF cannot find an endpoint for
    ''' this interface. Every operation pairs OperationContract with XmlSerializerFormat, so
    ''' XmlSerializer rules apply. Parameter names become request element names, and those names are
    ''' case-sensitive. Renaming a parameter therefore changes the wire format even when every
    ''' Visual Basic caller still compiles.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="NhService.ServiceSoap")>  _
    Public Interface ServiceSoap
        
        ''' <summary>
        ''' ASN is the one operation that does not declare the MZTCZMXInfo array as a known type; it
        ''' takes no arguments and returns a plain String. The service dispatches on the Action
        ''' string, so that string must stay identical even if the Visual Basic name changes.
        ''' ReplyAction is the wildcard, so no specific reply Action is fixed. SupportFaults makes
        ''' SOAP faults from the service go through XmlSerializer and reach the caller as fault
        ''' exceptions rather than as ordinary return values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASN", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ASN() As String
        
        ''' <summary>
        ''' Every operation from here on registers the MZTCZMXInfo array type as a known type for
        ''' serialization. CheckHosAccredit1 sends only HACCCODE. FalseOrTrue is a class, not a
        ''' Boolean, so callers read its members instead of testing the return value directly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CheckHosAccredit1", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CheckHosAccredit1(ByVal HACCCODE As String) As FalseOrTrue
        
        ''' <summary>
        ''' The request body writes UID before HACCCODE, because wrapped XmlSerializer messages emit
        ''' parameters in declaration order. Reordering these two String parameters still compiles,
        ''' but it changes the message and swaps the values at every positional call site.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CheckUser", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CheckUser(ByVal UID As String, ByVal HACCCODE As String) As FalseOrTrue
        
        ''' <summary>
        ''' CheckPersonCode has exactly the same shape as IsPatient1 and IsPatient2: one PERSONCODE
        ''' string in, FalseOrTrue out. Only the Action string tells the three apart, so copying an
        ''' attribute block between them silently reroutes the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CheckPersonCode", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CheckPersonCode(ByVal PERSONCODE As String) As FalseOrTrue
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IsPatient1", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function IsPatient1(ByVal PERSONCODE As String) As FalseOrTrue
        
        ''' <summary>
        ''' QueryPersoninfo and QueryPersoninfo1 have identical signatures and both return InfosP;
        ''' the Action string is the only difference. QUERYCONDITION comes before QUERYKEY, and
        ''' because both are Strings, swapped arguments compile without warning.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryPersoninfo", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QueryPersoninfo(ByVal QUERYCONDITION As String, ByVal QUERYKEY As String) As InfosP
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryPersoninfo1", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QueryPersoninfo1(ByVal QUERYCONDITION As String, ByVal QUERYKEY As String) As InfosP
        
        ''' <summary>
        ''' QueryUsersTable is keyed only by HACCCODE and returns InfosU.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryUsersTable", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QueryUsersTable(ByVal HACCCODE As String) As InfosU
        
        ''' <summary>
        ''' QueryMed and QueryMed1 take the same single HACCCODE argument but return different
        ''' types, InfosM and InfosM1. A caller switching between them must change how it reads the
        ''' result, not just the method name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryMed", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QueryMed(ByVal HACCCODE As String) As InfosM
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryMed1", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QueryMed1(ByVal HACCCODE As String) As InfosM1
        
        ''' <summary>
        ''' The lowercase parameter name lbcode is written as the element name exactly as it
        ''' appears, alongside the uppercase HACCCODE. Changing either name's case changes the XML
        ''' the service receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryMedJC", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QueryMedJC(ByVal lbcode As String, ByVal HACCCODE As String) As InfosMJC
        
        ''' <summary>
        ''' QuerySW and QuerySW1 follow the same pattern as QueryMed: the same HACCCODE input, but
        ''' distinct result types, InfosSW and InfosSW1.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QuerySW", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QuerySW(ByVal HACCCODE As String) As InfosSW
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QuerySW1", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QuerySW1(ByVal HACCCODE As String) As InfosSW1
        
        ''' <summary>
        ''' QueryItem is the HACCCODE-only member of a three-operation group; QueryItem1 adds paging
        ''' and QueryItem2 takes no input. Each returns its own result type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryItem", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QueryItem(ByVal HACCCODE As String) As InfosI
        
        ''' <summary>
        ''' pagenum is an Integer, serialized as xs:int. This contract does not say where numbering
        ''' starts or how many items a page holds; only the service's behaviour determines that.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryItem1", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QueryItem1(ByVal HACCCODE As String, ByVal pagenum As Integer) As InfosI1
        
        ''' <summary>
        ''' QueryItem2 takes no parameters, so its request carries only the Action and an empty
        ''' wrapper element. Its result type is InfosI2.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryItem2", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QueryItem2() As InfosI2
        
        ''' <summary>
        ''' WriteQD1, WriteQD2 and WriteQD3 all send a ValidateInfoClass together with a QDInfoClass
        ''' array. XmlSerializer writes an empty array as an empty element but omits the element
        ''' when the array is Nothing, so the service can see these two cases differently. WriteQD1
        ''' returns QDReturn1.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/WriteQD1", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function WriteQD1(ByVal vinfo As ValidateInfoClass, ByVal qdinfo() As QDInfoClass) As QDReturn1
        
        ''' <summary>
        ''' WriteQD2 returns the same QDReturn2 type as WriteQD3, so code that handles one result
        ''' can handle the other; only the Action string selects which remote operation runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/WriteQD2", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function WriteQD2(ByVal vinfo As ValidateInfoClass, ByVal qdinfo() As QDInfoClass) As QDReturn2
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/WriteQD3", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function WriteQD3(ByVal vinfo As ValidateInfoClass, ByVal qdinfo() As QDInfoClass) As QDReturn2
        
        ''' <summary>
        ''' Unlike the Write operations, ModifyQD1 takes a single QDInfoClass rather than an array,
        ''' so it sends one record per call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ModifyQD1", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ModifyQD1(ByVal vinfo As ValidateInfoClass, ByVal qdinfo As QDInfoClass) As FalseOrTrue
        
        ''' <summary>
        ''' ModifyQD2 and ModifyQD3 share a nine-parameter signature in which count and zfund are
        ''' both Decimal, and DLB, reason, doctor, UID and HACCCODE are all Strings. Arguments are
        ''' positional, so in ModifyQD2(5, 2D, 15.5D, ...) count is 2 and zfund is 15.5. Swapping
        ''' those two compiles silently and sends count 15.5 and zfund 2. Named arguments at the
        ''' call site avoid this.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ModifyQD2", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ModifyQD2(ByVal qdid As Integer, ByVal count As Decimal, ByVal zfund As Decimal, ByVal DLB As String, ByVal reason As String, ByVal xmid As Integer, ByVal doctor As String, ByVal UID As String, ByVal HACCCODE As String) As FalseOrTrue
        
        ''' <summary>
        ''' ModifyQD3 has exactly the same parameters and result as ModifyQD2; only its Action
        ''' differs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ModifyQD3", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ModifyQD3(ByVal qdid As Integer, ByVal count As Decimal, ByVal zfund As Decimal, ByVal DLB As String, ByVal reason As String, ByVal xmid As Integer, ByVal doctor As String, ByVal UID As String, ByVal HACCCODE As String) As FalseOrTrue
        
        ''' <summary>
        ''' DeleteQD1 puts its Integer id first and passes the ValidateInfoClass after it, which is
        ''' the reverse of the Write and Modify operations, where vinfo comes first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DeleteQD1", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteQD1(ByVal hqdid As Integer, ByVal vinfo As ValidateInfoClass) As FalseOrTrue
        
        ''' <summary>
        ''' DeleteQD2 identifies the caller with separate UID and HACCCODE strings instead of a
        ''' ValidateInfoClass. DeleteQD3 is its array form, and DeleteQD4 takes a zyid in place of a
        ''' qdid.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DeleteQD2", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteQD2(ByVal qdid As Integer, ByVal UID As String, ByVal HACCCODE As String) As FalseOrTrue
        
        ''' <summary>
        ''' Here HACCCODE precedes PERSONCODE, the reverse of the UID-then-HACCCODE order in
        ''' CheckUser. Call sites should be checked against this order, because both parameters are
        ''' Strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryQD", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QueryQD(ByVal HACCCODE As String, ByVal PERSONCODE As String) As QueryPatientQD
        
        ''' <summary>
        ''' BeginTime and EndTime are Dates and are written as xs:dateTime. XmlSerializer writes a
        ''' Utc value with a trailing Z, a Local value with the machine's offset and an Unspecified
        ''' value with no zone, so the Kind of each Date changes what the service parses. choose is
        ''' a plain Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryBC", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QueryBC(ByVal HACCCODE As String, ByVal BeginTime As Date, ByVal EndTime As Date, ByVal choose As Integer) As QueryHospitalBC
        
        ''' <summary>
        ''' CheckDB takes no arguments and returns FalseOrTrue, so a caller can invoke it without
        ''' any prior context.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CheckDB", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CheckDB() As FalseOrTrue
        
        ''' <summary>
        ''' ModifyRYTime and ModifyCYTime have identical signatures, a ValidateInfoClass and a Time.
        ''' Only the Action distinguishes them, so mixing the two up compiles and calls the other
        ''' operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ModifyRYTime", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ModifyRYTime(ByVal vinfo As ValidateInfoClass, ByVal intime As Time) As FalseOrTrue
        
        ''' <summary>
        ''' The result is a String, not a Date, so the caller must parse it; the format depends
        ''' entirely on what the service writes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QuerySystemTime", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QuerySystemTime() As String
        
        ''' <summary>
        ''' QueryJBBM and QueryJBBMDB both take only pagenum but return different types, InfosJB and
        ''' InfosJBDB.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryJBBM", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QueryJBBM(ByVal pagenum As Integer) As InfosJB
        
        ''' <summary>
        ''' QueryYYKS returns InfosKS for a single HACCCODE.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryYYKS", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QueryYYKS(ByVal HACCCODE As String) As InfosKS
        
        ''' <summary>
        ''' Here the parameter names are mixed case, personCode and HaccCode, whereas most
        ''' operations use PERSONCODE and HACCCODE. XML element names are case-sensitive, so each
        ''' operation must keep the exact spelling its service expects. The return type name
        ''' MZYERetrun is used as declared.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetJMYE", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetJMYE(ByVal personCode As String, ByVal UID As String, ByVal HaccCode As String) As MZYERetrun
        
        ''' <summary>
        ''' The first five parameters are the same in MZTCZLoginInt, MZTCZLoginIntPB and
        ''' MZTCZLoginIntNo: an info record, choose, hcmztczID as Decimal, personCode and HaccCode.
        ''' MZTCZLoginInt uses MZTCZInfo and returns MZQDRetrun.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/MZTCZLoginInt", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function MZTCZLoginInt(ByVal info As MZTCZInfo, ByVal choose As Integer, ByVal hcmztczID As Decimal, ByVal personCode As String, ByVal HaccCode As String) As MZQDRetrun
        
        ''' <summary>
        ''' The PB variant swaps both the input record type (MZTCZInfoPB) and the result type
        ''' (MZQDRetrunPB). Records built for MZTCZLoginInt cannot be passed here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/MZTCZLoginIntPB", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function MZTCZLoginIntPB(ByVal info As MZTCZInfoPB, ByVal choose As Integer, ByVal hcmztczID As Decimal, ByVal personCode As String, ByVal HaccCode As String) As MZQDRetrunPB
        
        ''' <summary>
        ''' This variant appends MztcGuidID as a System.Guid, which XmlSerializer writes as the
        ''' Guid's string form. Apart from that extra parameter, it matches MZTCZLoginInt and
        ''' returns the same MZQDRetrun type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/MZTCZLoginIntNo", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function MZTCZLoginIntNo(ByVal info As MZTCZInfo, ByVal choose As Integer, ByVal hcmztczID As Decimal, ByVal personCode As String, ByVal HaccCode As String, ByVal MztcGuidID As System.Guid) As MZQDRetrun
        
        ''' <summary>
        ''' MZTCZLoginInt1111 takes no input, yet it returns the same MZQDRetrun type as the
        ''' parameterised login operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/MZTCZLoginInt1111", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function MZTCZLoginInt1111() As MZQDRetrun
        
        ''' <summary>
        ''' MZTCZSureInt, MZTCZDeleteInt and MZTCZHCInt all take HaccCode, mztczID and userID in
        ''' that order. Note the names mztczID and userID here, compared with hcmztczID and UID
        ''' elsewhere; each element name is fixed per operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/MZTCZSureInt", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function MZTCZSureInt(ByVal HaccCode As String, ByVal mztczID As Decimal, ByVal userID As String) As FalseOrTrue
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/MZTCZDeleteInt", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function MZTCZDeleteInt(ByVal HaccCode As String, ByVal mztczID As Decimal, ByVal userID As String) As FalseOrTrue
        
        ''' <summary>
        ''' MZTCZHCInt adds a reason string as its final parameter; otherwise its shape matches the
        ''' other two.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/MZTCZHCInt", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function MZTCZHCInt(ByVal HaccCode As String, ByVal mztczID As Decimal, ByVal userID As String, ByVal reason As String) As FalseOrTrue
        
        ''' <summary>
        ''' QueryMZTCInfo1 through QueryMZTCInfo4 all return MZTCZInfo arrays. If the reply has no
        ''' array element, XmlSerializer yields Nothing rather than an empty array, so callers
        ''' should check for Nothing before iterating. QueryMZTCInfo1 is the only one of the four
        ''' that takes a Date range.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryMZTCInfo1", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QueryMZTCInfo1(ByVal personCode As String, ByVal HaccCode As String, ByVal status As String, ByVal beginTime As Date, ByVal endTime As Date) As MZTCZInfo()
        
        ''' <summary>
        ''' QueryMZTCInfo2 takes only HaccCode and status, with no person code and no dates.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryMZTCInfo2", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QueryMZTCInfo2(ByVal HaccCode As String, ByVal status As String) As MZTCZInfo()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryMZTCInfo3", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QueryMZTCInfo3(ByVal personCode As String, ByVal HaccCode As String, ByVal status As String) As MZTCZInfo()
        
        ''' <summary>
        ''' QueryMZTCInfo4 is keyed by mztcID as a Decimal rather than by a person code.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryMZTCInfo4", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QueryMZTCInfo4(ByVal mztcID As Decimal, ByVal HaccCode As String, ByVal status As String) As MZTCZInfo()
        
        ''' <summary>
        ''' RYHandle and ModifyRY send overlapping sets of String fields in different orders. Here
        ''' PERSONCODE, UID, ZYCODE and JZTYPE follow HACCCODE, and RYOPERATOR appears only in this
        ''' operation. Because nearly every parameter is a String, a call written for one
        ''' operation's order compiles against the other and sends misplaced values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/RYHandle", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RYHandle(ByVal HACCCODE As String, ByVal PERSONCODE As String, ByVal UID As String, ByVal ZYCODE As String, ByVal JZTYPE As String, ByVal RYKS As String, ByVal CWCODE As String, ByVal DOCTORNAME As String, ByVal RYSTATUS As String, ByVal RYOPERATOR As String, ByVal ERROID As String, ByVal jbbm() As jb) As FalseOrTrue
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ModifyCYTime", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ModifyCYTime(ByVal vinfo As ValidateInfoClass, ByVal intime As Time) As FalseOrTrue
        
        ''' <summary>
        ''' Here the jbBm codes are a plain String array, whereas RYHandle and ModifyRY take arrays
        ''' of jb records. Callers cannot reuse one array form for the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CYBL", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CYBL(ByVal HaccCode As String, ByVal zylshID As String, ByVal userID As String, ByVal cyZtbm As String, ByVal cyKs As String, ByVal jbBm() As String) As FalseOrTrue
        
        ''' <summary>
        ''' ModifyRY takes ZYID in place of PERSONCODE, puts UID third, and places JZTYPE before
        ''' ZYCODE, which is the reverse of RYHandle's order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ModifyRY", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ModifyRY(ByVal HACCCODE As String, ByVal ZYID As String, ByVal UID As String, ByVal JZTYPE As String, ByVal ZYCODE As String, ByVal RYSTATUS As String, ByVal RYKS As String, ByVal CWCODE As String, ByVal DOCTORNAME As String, ByVal ERROID As String, ByVal jbbm() As jb) As FalseOrTrue
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IsPatient2", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function IsPatient2(ByVal PERSONCODE As String) As FalseOrTrue
        
        ''' <summary>
        ''' ZYFYFuHeCheck, ZYFYFuHe and ZYFYFuHeTest all return FUHEReturn. The check operation
        ''' takes only HACCCODE, zyid and UID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ZYFYFuHeCheck", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZYFYFuHeCheck(ByVal HACCCODE As String, ByVal zyid As String, ByVal UID As String) As FUHEReturn
        
        ''' <summary>
        ''' The money values othermoney and ectsmoney are Strings, so callers format them, and the
        ''' format depends on culture: 12.5 becomes "12.5" under a period-decimal culture but "12,5"
        ''' under a comma-decimal one. TelePhone is a Decimal placed just before UID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ZYFYFuHe", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZYFYFuHe(ByVal HACCCODE As String, ByVal zyid As String, ByVal other As String, ByVal othermoney As String, ByVal isects As String, ByVal ectsbcxmid As String, ByVal ectsREMarke As String, ByVal ectsmoney As String, ByVal REMarke As String, ByVal TelePhone As Decimal, ByVal UID As String) As FUHEReturn
        
        ''' <summary>
        ''' This has the same parameter list as ZYFYFuHe except for TelePhone, so REMarke is
        ''' followed directly by UID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ZYFYFuHeTest", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZYFYFuHeTest(ByVal HACCCODE As String, ByVal zyid As String, ByVal other As String, ByVal othermoney As String, ByVal isects As String, ByVal ectsbcxmid As String, ByVal ectsREMarke As String, ByVal ectsmoney As String, ByVal REMarke As String, ByVal UID As String) As FUHEReturn
        
        ''' <summary>
        ''' Here zyid is an Integer. BCPZPrint and the ZD operations take zyid as a String, and
        ''' QueryQDNew takes zyID as a Decimal, so callers must convert the identifier to each
        ''' operation's type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DeleteQD4", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteQD4(ByVal zyid As Integer, ByVal UID As String, ByVal HACCCODE As String) As FalseOrTrue
        
        ''' <summary>
        ''' DeleteQD3 sends a whole array of Integer qdid values in one call. WCF dispatches by
        ''' Action, not by member order, so it does not matter that this operation is declared after
        ''' DeleteQD4.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DeleteQD3", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteQD3(ByVal qdid() As Integer, ByVal UID As String, ByVal HACCCODE As String) As FalseOrTrue
        
        ''' <summary>
        ''' DCTSBC takes no parameters and returns a dctblist array, which may be Nothing when the
        ''' reply carries no array element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DCTSBC", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DCTSBC() As dctblist()
        
        ''' <summary>
        ''' BCPZPrint, MZBCPZPrint, nhzffy and ZDBCPZPrint each take a String identifier followed by
        ''' HACCCODE, and each returns its own result type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/BCPZPrint", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BCPZPrint(ByVal zyid As String, ByVal HACCCODE As String) As BCPZ
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/MZBCPZPrint", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function MZBCPZPrint(ByVal mzid As String, ByVal HACCCODE As String) As MZPZ
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/nhzffy", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function nhzffy(ByVal zyid As String, ByVal HACCCODE As String) As nhzf
        
        ''' <summary>
        ''' The array parameter is named qdid but holds ZDQD records, not integer ids, and its
        ''' element name on the wire is qdid.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ZDListUpdate", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZDListUpdate(ByVal zyid As String, ByVal qdid() As ZDQD, ByVal UID As String, ByVal HACCCODE As String) As FalseOrTrue
        
        ''' <summary>
        ''' ZDZYFYFuHeTest and ZDZYFYFuHe both return ZDFUHEReturn. The non-test form inserts a
        ''' Decimal TelePhone between REMarke and HACCCODE, so the same positional arguments cannot
        ''' be passed to both.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ZDZYFYFuHeTest", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZDZYFYFuHeTest(ByVal zyid As String, ByVal UID As String, ByVal REMarke As String, ByVal HACCCODE As String) As ZDFUHEReturn
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ZDZYFYFuHe", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZDZYFYFuHe(ByVal zyid As String, ByVal UID As String, ByVal REMarke As String, ByVal TelePhone As Decimal, ByVal HACCCODE As String) As ZDFUHEReturn
        
        ''' <summary>
        ''' ZDCheckMZ takes only zyid, with no HACCCODE or UID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ZDCheckMZ", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZDCheckMZ(ByVal zyid As String) As ZDCMZ
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ZDBCPZPrint", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZDBCPZPrint(ByVal zyid As String, ByVal HACCCODE As String) As ZDBCPZ
        
        ''' <summary>
        ''' ZDJBSQ sends zyid, bfz and ids as Strings followed by UID and HACCCODE; the result type
        ''' is ZDSQ.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ZDJBSQ", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZDJBSQ(ByVal zyid As String, ByVal bfz As String, ByVal ids As String, ByVal UID As String, ByVal HACCCODE As String) As ZDSQ
        
        ''' <summary>
        ''' The return type name ZDSQ_QNmae is used exactly as declared.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ZDSQQName", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZDSQQName(ByVal HACCCODE As String) As ZDSQ_QNmae
        
        ''' <summary>
        ''' ZDSQ_QALL takes an id and an lx string before HACCCODE and returns ZDSQ_QAll, a name
        ''' that differs from the operation name only in letter case.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ZDSQ_QALL", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZDSQ_QALL(ByVal id As String, ByVal lx As String, ByVal HACCCODE As String) As ZDSQ_QAll
        
        ''' <summary>
        ''' ZDJBCX returns only FalseOrTrue, so no other data comes back from the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ZDJBCX", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZDJBCX(ByVal zdid As String, ByVal reason As String, ByVal UID As String, ByVal HACCCODE As String) As FalseOrTrue
        
        ''' <summary>
        ''' QryTYName and QryJX are keyed by a name string; QryTYName also takes lx.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QryTYName", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QryTYName(ByVal name As String, ByVal lx As String) As TYNAME
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QryJX", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QryJX(ByVal name As String) As JX
        
        ''' <summary>
        ''' outprice is sent as a String, so its numeric format is the caller's responsibility, and
        ''' MZTCGUID is written as a Guid string. Eight parameters are passed by position, six of
        ''' them Strings before the Guid.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/MedAdd", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function MedAdd(ByVal commodityname As String, ByVal id As String, ByVal jixing As String, ByVal guige As String, ByVal outprice As String, ByVal producer As String, ByVal MZTCGUID As System.Guid, ByVal HACCCODE As String) As addmed
        
        ''' <summary>
        ''' updateTime is a String rather than a Date, so the date format is fixed by whatever text
        ''' the caller sends. The same holds for QueryHospitalList.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryAreaPersoninfo", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QueryAreaPersoninfo(ByVal areaCode As String, ByVal updateTime As String) As PersonList
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryHospitalList", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QueryHospitalList(ByVal updateTime As String) As HospitalList
        
        ''' <summary>
        ''' islocal is sent as a String, not a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryHospitalDJ", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QueryHospitalDJ(ByVal islocal As String) As HospitalDJ
        
        ''' <summary>
        ''' QueryQDNew, QueryZYBCInfo, QueryZYHZInfo, QueryFYFL, QueryZYSHInfo, QueryZYSHInfo1,
        ''' QueryZYSHSum, QueryZYInfo and QueryZYSum all end with a passcode string. Here zyID is a
        ''' Decimal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryQDNew", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QueryQDNew(ByVal zyID As Decimal, ByVal passcode As String) As ZYQDList
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryZYBCInfo", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QueryZYBCInfo(ByVal zyID As Decimal, ByVal passcode As String) As ZYList
        
        ''' <summary>
        ''' beginTime and endTime are Strings here, unlike the Date parameters of QueryBC and
        ''' QueryMZTCInfo1. No xs:dateTime conversion happens, so the text is sent exactly as the
        ''' caller builds it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryZYHZInfo", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QueryZYHZInfo(ByVal hosID As String, ByVal areaCode As String, ByVal beginTime As String, ByVal endTime As String, ByVal passcode As String) As ZYList
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryFYFL", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QueryFYFL(ByVal zyID As Decimal, ByVal passcode As String) As FYFLList
        
        ''' <summary>
        ''' QueryJBBMDB returns InfosJBDB and takes no passcode, even though it is declared among
        ''' the passcode queries.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryJBBMDB", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QueryJBBMDB(ByVal pagenum As Integer) As InfosJBDB
        
        ''' <summary>
        ''' QueryCatalog is paged by an Integer pagenum and returns CatalogList.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryCatalog", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QueryCatalog(ByVal pagenum As Integer) As CatalogList
        
        ''' <summary>
        ''' QueryZYSHInfo and QueryZYInfo both return ZYSHList, and QueryZYSHInfo1 returns
        ''' ZYSHList1, so the 1 variant needs separate result handling.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryZYSHInfo", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QueryZYSHInfo(ByVal hosID As String, ByVal areaCode As String, ByVal beginTime As String, ByVal endTime As String, ByVal passcode As String) As ZYSHList
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryZYSHInfo1", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QueryZYSHInfo1(ByVal hosID As String, ByVal areaCode As String, ByVal beginTime As String, ByVal endTime As String, ByVal passcode As String) As ZYSHList1
        
        ''' <summary>
        ''' QueryZYSHSum and QueryZYSum both return ZYSHSum.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryZYSHSum", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QueryZYSHSum(ByVal hosID As String, ByVal areaCode As String, ByVal beginTime As String, ByVal endTime As String, ByVal passcode As String) As ZYSHSum
        
        ''' <summary>
        ''' QueryXZAreaCode takes no parameters and returns AreaList.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryXZAreaCode", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QueryXZAreaCode() As AreaList
        
        ''' <summary>
        ''' QueryZYInfo matches QueryZYSHInfo except for an extra type string after hosID, so
        ''' positional arguments shift by one between the two.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryZYInfo", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QueryZYInfo(ByVal hosID As String, ByVal type As String, ByVal areaCode As String, ByVal beginTime As String, ByVal endTime As String, ByVal passcode As String) As ZYSHList
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/QueryZYSum", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function QueryZYSum(ByVal hosID As String, ByVal type As String, ByVal areaCode As String, ByVal beginTime As String, ByVal endTime As String, ByVal passcode As String) As ZYSHSum
        
        ''' <summary>
        ''' testTime sends one String and returns one String, with no conversion on either side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/testTime", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(MZTCZMXInfo())),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function testTime(ByVal tt As String) As String
        
    End Interface
End Namespace
