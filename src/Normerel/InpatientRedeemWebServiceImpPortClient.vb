Namespace Normerel
    
    ''' <summary>
    ''' Typed client for the InpatientRedeemWebServiceImpPort contract. Every operation appears
    ''' twice. One member takes and returns the whole request and response objects, implements the
    ''' interface, and is hidden from IntelliSense as Advanced. The other is a convenience overload
    ''' that takes loose parameters, fills a new request object, calls through the interface and
    ''' hands back a single member of the response. No value is validated, trimmed, defaulted or
    ''' converted on the way, so each argument reaches the request exactly as passed, Nothing
    ''' included. One instance owns one channel. Once that channel is Faulted, Close (and therefore
    ''' Dispose) throws, so call Abort instead and build a new client. Edits made here are lost if
    ''' the file is regenerated from the service description.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class InpatientRedeemWebServiceImpPortClient
        Inherits System.ServiceModel.ClientBase(Of NhInterface.Normerel.InpatientRedeemWebServiceImpPort)
        Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort
        
        ''' <summary>
        ''' Reads the endpoint for this contract from the application configuration. ClientBase
        ''' throws when the configuration has no endpoint for the contract, or has more than one and
        ''' no name is given. Once a second endpoint is configured, switch to the named overload.
        ''' </summary>
        Public Sub New()
            ' The base constructor resolves the endpoint from configuration immediately, so a
            ' missing or ambiguous endpoint throws from this New expression and not from the first
            ' operation call. Code that must handle that case has to wrap the construction itself.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the endpoint element whose name attribute matches this string exactly. Binding,
        ''' address and behaviors all come from that element.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' The string is compared only with the name attributes of configured endpoint
            ' elements. It is neither a URL nor a contract name, so passing an address here
            ' matches nothing and throws just as an unknown name does.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Works like the named-endpoint constructor, but this string replaces the configured
        ''' address while binding and behaviors still come from configuration. The string must be a
        ''' valid absolute URI, or constructing the address throws.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' One configured binding can serve several hosts this way. The same endpoint name with
            ' two different address strings gives two clients that differ only in where their
            ' messages are sent.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Takes a ready EndpointAddress, so any identity or headers already set on it travel with
        ''' the address. The binding still comes from the named configuration element.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' The EndpointAddress object is handed straight to ClientBase. This class never reads
            ' or changes its URI, identity or headers.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration at all. Limits such as message size and timeouts must be set on
        ''' the binding object before it is passed in here.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' No configuration file is read on this path, so endpoint behaviors that configuration
            ' would attach are absent. Add them to this instance's Endpoint.Behaviors before the
            ' first call opens the channel.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The Advanced state only changes how editors list the member. It stays public and
        ''' callable, and interface dispatch lands on it, so code written against the contract still
        ''' reaches it while IntelliSense hides it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function connectTesting(ByVal request As NhInterface.Normerel.connectTestingRequest) As NhInterface.Normerel.connectTestingResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.connectTesting
            ' ClientBase creates the channel on first access and opens it on the first call. Each
            ' call is one synchronous round trip that blocks until the reply arrives or the
            ' binding's send timeout expires.
            Return MyBase.Channel.connectTesting(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request and returns the response's return string. An unreachable service
        ''' shows up as an exception from the channel call, not as a special value.
        ''' </summary>
        Public Function connectTesting() As String
            ' No field of this request is set before sending, so the service receives only the
            ' defaults that the request type's constructor gives. The call therefore tests the
            ' endpoint, binding and service, not any argument handling.
            Dim inValue As NhInterface.Normerel.connectTestingRequest = New NhInterface.Normerel.connectTestingRequest()
            ' Going through the interface instead of calling MyBase.Channel directly keeps a
            ' single path per operation. The convenience overload always runs through the Advanced
            ' member, so anything added there also applies here.
            Dim retVal As NhInterface.Normerel.connectTestingResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).connectTesting(inValue)
            ' return is a Visual Basic keyword, so the brackets are needed to read the response
            ' member of that name as a plain identifier. Every wrapper below that returns
            ' retVal.[return] uses the same escape.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level getPersonInfo. Use it when a getPersonInfoRequest already exists, or when
        ''' the whole getPersonInfoResponse is wanted and not just its array.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getPersonInfo(ByVal request As NhInterface.Normerel.getPersonInfoRequest) As NhInterface.Normerel.getPersonInfoResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.getPersonInfo
            ' Nothing around this line catches exceptions. A SOAP fault, timeout or communication
            ' failure from the channel therefore reaches the caller of either getPersonInfo
            ' overload unchanged.
            Return MyBase.Channel.getPersonInfo(request)
        End Function
        
        ''' <summary>
        ''' The array is returned as deserialized. Nothing here checks it for Nothing or for zero
        ''' length, so callers that index into it must do their own checks.
        ''' </summary>
        Public Function getPersonInfo(ByVal bookno As String, ByVal [operator] As String) As NhInterface.Normerel.Member()
            ' A new request is built on every call, so no field carries over between calls on the
            ' same client. Two calls with different bookno values never see each other's data.
            Dim inValue As NhInterface.Normerel.getPersonInfoRequest = New NhInterface.Normerel.getPersonInfoRequest()
            inValue.bookno = bookno
            ' operator is a Visual Basic keyword, so both the parameter and the request member are
            ' written in brackets. The brackets name the same member as the plain spelling would.
            inValue.[operator] = [operator]
            Dim retVal As NhInterface.Normerel.getPersonInfoResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).getPersonInfo(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' The _P suffix runs through the request, the response and the element type Member_P.
        ''' Results of getPersonInfo and getPersonInfo_P are therefore declared as different array
        ''' types.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getPersonInfo_P(ByVal request As NhInterface.Normerel.getPersonInfo_PRequest) As NhInterface.Normerel.getPersonInfo_PResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.getPersonInfo_P
            Return MyBase.Channel.getPersonInfo_P(request)
        End Function
        
        ''' <summary>
        ''' All three parameters are strings, so swapping sYear and bookno compiles without warning.
        ''' The array result is not checked for Nothing or emptiness.
        ''' </summary>
        Public Function getPersonInfo_P(ByVal sYear As String, ByVal bookno As String, ByVal [operator] As String) As NhInterface.Normerel.Member_P()
            Dim inValue As NhInterface.Normerel.getPersonInfo_PRequest = New NhInterface.Normerel.getPersonInfo_PRequest()
            ' The three fields are copied in parameter order. getPersonInfo_P(a, b, c) sends a as
            ' sYear, b as bookno and c as operator, so putting the book number first sends it as
            ' the year.
            inValue.sYear = sYear
            inValue.bookno = bookno
            inValue.[operator] = [operator]
            Dim retVal As NhInterface.Normerel.getPersonInfo_PResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).getPersonInfo_P(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' getPoorPerson returns a Member_PList, one list object, whereas getPersonInfo_P returns a
        ''' Member_P array. Code that moves between the two calls must change how it reads the
        ''' result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getPoorPerson(ByVal request As NhInterface.Normerel.getPoorPersonRequest) As NhInterface.Normerel.getPoorPersonResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.getPoorPerson
            Return MyBase.Channel.getPoorPerson(request)
        End Function
        
        ''' <summary>
        ''' start and skip are sent unchanged, with no default and no range check here. sYear is
        ''' text, so the year format is the caller's.
        ''' </summary>
        Public Function getPoorPerson(ByVal sYear As String, ByVal start As Integer, ByVal skip As Integer) As NhInterface.Normerel.Member_PList
            ' sYear is text, but start and skip are typed Integer fields. A non-numeric paging
            ' value is caught by the compiler here instead of being sent as a string.
            Dim inValue As NhInterface.Normerel.getPoorPersonRequest = New NhInterface.Normerel.getPoorPersonRequest()
            inValue.sYear = sYear
            ' Integer values can never be Nothing, so a paging variable the caller never assigned
            ' is sent as 0. getPoorPerson(y, 40, 20) sends start 40 and skip 20 exactly as given.
            inValue.start = start
            inValue.skip = skip
            Dim retVal As NhInterface.Normerel.getPoorPersonResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).getPoorPerson(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' This implementation carries a prefixed public name, so on this class getHospitalInfo
        ''' names only the convenience overload. Code that needs the raw response must call this
        ''' prefixed member or go through the interface. The link to the contract comes from the
        ''' Implements clause, so renaming the method does not change what it implements, but it
        ''' does break callers that use the current name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Normerel_InpatientRedeemWebServiceImpPort_getHospitalInfo(ByVal request As NhInterface.Normerel.getHospitalInfoRequest) As NhInterface.Normerel.getHospitalInfoResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.getHospitalInfo
            ' The channel member keeps the plain contract name getHospitalInfo. Only the member on
            ' this class carries the prefix, and this line is where the two names meet.
            Return MyBase.Channel.getHospitalInfo(request)
        End Function
        
        ''' <summary>
        ''' On this class the plain name exists only as this String overload. getHospitalInfo("x")
        ''' on the class and getHospitalInfo(request) on the interface reach different members, and
        ''' both end in the same channel call.
        ''' </summary>
        Public Function getHospitalInfo(ByVal name As String) As NhInterface.Normerel.hospitalResult()
            Dim inValue As NhInterface.Normerel.getHospitalInfoRequest = New NhInterface.Normerel.getHospitalInfoRequest()
            ' name is the only field set. An empty string and Nothing are both forwarded as given,
            ' and what the service makes of either is decided on the service side.
            inValue.name = name
            ' The interface call dispatches to the prefixed member
            ' Normerel_InpatientRedeemWebServiceImpPort_getHospitalInfo, not back into this overload.
            ' On this class the name getHospitalInfo only exists with a String parameter, so
            ' calling Me.getHospitalInfo(inValue) would not reach the request overload. That is
            ' why the cast to the interface is required here.
            Dim retVal As NhInterface.Normerel.getHospitalInfoResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).getHospitalInfo(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level cliRegister. Calling it with a cliRegisterRequest whose fields are set by
        ''' name avoids the twenty-five positional arguments of the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function cliRegister(ByVal request As NhInterface.Normerel.cliRegisterRequest) As NhInterface.Normerel.cliRegisterResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.cliRegister
            Return MyBase.Channel.cliRegister(request)
        End Function
        
        ''' <summary>
        ''' Twenty-five positional String parameters means the compiler cannot catch two swapped
        ''' arguments, for example memberNo and familyNo. Named arguments such as regType:=... are
        ''' the practical guard. age and clinicDate are text, so their format is whatever the caller
        ''' supplies. The bare return string is handed back unparsed, and the caller must interpret
        ''' any status inside it.
        ''' </summary>
        Public Function cliRegister(ByVal regType As String, ByVal clinicNo As String, ByVal centerNo As String, ByVal hisClinicNo As String, ByVal familyNo As String, ByVal memberNo As String, ByVal countryNo As String, ByVal memberName As String, ByVal sexCode As String, ByVal idCard As String, ByVal age As String, ByVal bookNo As String, ByVal cardNo As String, ByVal hosNo As String, ByVal hosLevel As String, ByVal firstIcdNo As String, ByVal secondIcdNo As String, ByVal inOfficeNo As String, ByVal clinicDate As String, ByVal clinicDoctor As String, ByVal cureCode As String, ByVal inHosId As String, ByVal [operator] As String, ByVal turnLevel As String, ByVal turnHosNo As String) As String
            ' Each of the twenty-five assignments that follow pairs a parameter with the request
            ' member of the same name, in parameter order. After any edit, compare the parameter
            ' list with these lines one by one.
            Dim inValue As NhInterface.Normerel.cliRegisterRequest = New NhInterface.Normerel.cliRegisterRequest()
            inValue.regType = regType
            inValue.clinicNo = clinicNo
            inValue.centerNo = centerNo
            inValue.hisClinicNo = hisClinicNo
            inValue.familyNo = familyNo
            inValue.memberNo = memberNo
            inValue.countryNo = countryNo
            inValue.memberName = memberName
            inValue.sexCode = sexCode
            inValue.idCard = idCard
            inValue.age = age
            ' Visual Basic identifiers are not case sensitive, so bookNo here and bookno in
            ' getPersonInfo compile the same way in source. The names used on the wire come from
            ' each request class's own declarations, not from the casing written in this file.
            inValue.bookNo = bookNo
            inValue.cardNo = cardNo
            inValue.hosNo = hosNo
            inValue.hosLevel = hosLevel
            inValue.firstIcdNo = firstIcdNo
            inValue.secondIcdNo = secondIcdNo
            inValue.inOfficeNo = inOfficeNo
            inValue.clinicDate = clinicDate
            inValue.clinicDoctor = clinicDoctor
            inValue.cureCode = cureCode
            inValue.inHosId = inHosId
            inValue.[operator] = [operator]
            inValue.turnLevel = turnLevel
            inValue.turnHosNo = turnHosNo
            ' A TimeoutException or communication error thrown here leaves it unknown whether the
            ' service applied the registration. Check its state with a lookup call before sending
            ' the same registration again.
            Dim retVal As NhInterface.Normerel.cliRegisterResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).cliRegister(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level cliDetailInput. The request members mirror the eighteen parameters of the
        ''' overload below one for one.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function cliDetailInput(ByVal request As NhInterface.Normerel.cliDetailInputRequest) As NhInterface.Normerel.cliDetailInputResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.cliDetailInput
            Return MyBase.Channel.cliDetailInput(request)
        End Function
        
        ''' <summary>
        ''' Price, quantity, money and factMoney are all strings, so the caller decides the decimal
        ''' format. Nothing here ties them together arithmetically. For example, price "2.50" with
        ''' quantity "4" is sent beside whatever money value is passed, even if that value is not
        ''' "10.00".
        ''' </summary>
        Public Function cliDetailInput(ByVal type As String, ByVal no As String, ByVal clinicRxNo As String, ByVal detailNo As String, ByVal code As String, ByVal classId As String, ByVal name As String, ByVal spec As String, ByVal unit As String, ByVal conf As String, ByVal price As String, ByVal quantity As String, ByVal money As String, ByVal factMoney As String, ByVal useDate As String, ByVal enableRatio As String, ByVal enableMoney As String, ByVal hisLeechdomCode As String) As String
            ' The assignments follow the parameter order: type, no, clinicRxNo and detailNo first,
            ' then the item description fields, then price, quantity, money and factMoney, and
            ' last useDate, enableRatio, enableMoney and hisLeechdomCode.
            Dim inValue As NhInterface.Normerel.cliDetailInputRequest = New NhInterface.Normerel.cliDetailInputRequest()
            inValue.type = type
            inValue.no = no
            inValue.clinicRxNo = clinicRxNo
            inValue.detailNo = detailNo
            inValue.code = code
            inValue.classId = classId
            inValue.name = name
            inValue.spec = spec
            inValue.unit = unit
            inValue.conf = conf
            inValue.price = price
            inValue.quantity = quantity
            inValue.money = money
            inValue.factMoney = factMoney
            inValue.useDate = useDate
            inValue.enableRatio = enableRatio
            inValue.enableMoney = enableMoney
            inValue.hisLeechdomCode = hisLeechdomCode
            ' One call sends one detail line. Entering several lines takes one round trip each,
            ' and each round trip can fail on its own, so an exception partway through a batch
            ' leaves the earlier lines already sent.
            Dim retVal As NhInterface.Normerel.cliDetailInputResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).cliDetailInput(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Prefixed implementation name. Reach it through the interface or by this full name,
        ''' because cliDetailSeek on the class is the String overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Normerel_InpatientRedeemWebServiceImpPort_cliDetailSeek(ByVal request As NhInterface.Normerel.cliDetailSeekRequest) As NhInterface.Normerel.cliDetailSeekResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.cliDetailSeek
            ' Returns the whole cliDetailSeekResponse. The convenience overload keeps only its
            ' return array.
            Return MyBase.Channel.cliDetailSeek(request)
        End Function
        
        ''' <summary>
        ''' clinicNo is also the key of cliCancelFee, cliCalculate and cliSettlement in this class.
        ''' The same value is passed to each as a separate call, and the class keeps no link between
        ''' them.
        ''' </summary>
        Public Function cliDetailSeek(ByVal clinicNo As String) As NhInterface.Normerel.clinicDetailResult()
            Dim inValue As NhInterface.Normerel.cliDetailSeekRequest = New NhInterface.Normerel.cliDetailSeekRequest()
            inValue.clinicNo = clinicNo
            Dim retVal As NhInterface.Normerel.cliDetailSeekResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).cliDetailSeek(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Prefixed implementation name. On the class, cliCancelFee is the Sub that discards this
        ''' response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Normerel_InpatientRedeemWebServiceImpPort_cliCancelFee(ByVal request As NhInterface.Normerel.cliCancelFeeRequest) As NhInterface.Normerel.cliCancelFeeResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.cliCancelFee
            Return MyBase.Channel.cliCancelFee(request)
        End Function
        
        ''' <summary>
        ''' This is a Sub: the response object is received and then discarded. A fault or transport
        ''' failure still throws from the interface call, so returning without an exception is the
        ''' only success signal this overload gives.
        ''' </summary>
        Public Sub cliCancelFee(ByVal clinicNo As String)
            ' The two clinic cancel calls take different keys. cliCancelFee takes clinicNo, while
            ' cliSingleCancleFee takes detailNo, and neither call checks the other's key.
            Dim inValue As NhInterface.Normerel.cliCancelFeeRequest = New NhInterface.Normerel.cliCancelFeeRequest()
            inValue.clinicNo = clinicNo
            ' The interface call is synchronous and blocks until the reply or a fault arrives.
            ' When this Sub returns normally, the service has answered without a fault.
            Dim retVal As NhInterface.Normerel.cliCancelFeeResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).cliCancelFee(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Normerel_InpatientRedeemWebServiceImpPort_cliSingleCancleFee(ByVal request As NhInterface.Normerel.cliSingleCancleFeeRequest) As NhInterface.Normerel.cliSingleCancleFeeResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.cliSingleCancleFee
            Return MyBase.Channel.cliSingleCancleFee(request)
        End Function
        
        ''' <summary>
        ''' Keyed by one detailNo only. As a Sub it discards the response, so completing without an
        ''' exception is the only success signal.
        ''' </summary>
        Public Sub cliSingleCancleFee(ByVal detailNo As String)
            Dim inValue As NhInterface.Normerel.cliSingleCancleFeeRequest = New NhInterface.Normerel.cliSingleCancleFeeRequest()
            inValue.detailNo = detailNo
            ' There is no value to test afterward. Wrap the call in Try when a failed cancellation
            ' must be reported to the user.
            Dim retVal As NhInterface.Normerel.cliSingleCancleFeeResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).cliSingleCancleFee(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed implementation name. This member is the only way to reach the full response
        ''' without casting to the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Normerel_InpatientRedeemWebServiceImpPort_cliCalculate(ByVal request As NhInterface.Normerel.cliCalculateRequest) As NhInterface.Normerel.cliCalculateResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.cliCalculate
            Return MyBase.Channel.cliCalculate(request)
        End Function
        
        ''' <summary>
        ''' Returns the single result object unchanged. No check for Nothing is made here.
        ''' </summary>
        Public Function cliCalculate(ByVal clinicNo As String) As NhInterface.Normerel.clinicCaculateResult
            ' Only clinicNo goes into the request. Any detail lines entered earlier through
            ' cliDetailInput are not sent again by this call.
            Dim inValue As NhInterface.Normerel.cliCalculateRequest = New NhInterface.Normerel.cliCalculateRequest()
            inValue.clinicNo = clinicNo
            Dim retVal As NhInterface.Normerel.cliCalculateResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).cliCalculate(inValue)
            ' cliCalculate returns clinicCaculateResult, while calculate further down returns
            ' inpatientCaculateResult. The two are separate types, so result handling cannot be
            ' shared between them unless the caller converts.
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Normerel_InpatientRedeemWebServiceImpPort_cliSeek(ByVal request As NhInterface.Normerel.cliSeekRequest) As NhInterface.Normerel.cliSeekResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.cliSeek
            Return MyBase.Channel.cliSeek(request)
        End Function
        
        ''' <summary>
        ''' The returned string is passed through raw, and parsing it is left to the caller.
        ''' </summary>
        Public Function cliSeek(ByVal memberNo As String) As String
            ' Among the cli-prefixed calls, this is the only one keyed by memberNo alone. The
            ' others take clinicNo, detailNo or settlementNo.
            Dim inValue As NhInterface.Normerel.cliSeekRequest = New NhInterface.Normerel.cliSeekRequest()
            inValue.memberNo = memberNo
            Dim retVal As NhInterface.Normerel.cliSeekResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).cliSeek(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level cliSettlement. It returns the full cliSettlementResponse, not just the
        ''' string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function cliSettlement(ByVal request As NhInterface.Normerel.cliSettlementRequest) As NhInterface.Normerel.cliSettlementResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.cliSettlement
            Return MyBase.Channel.cliSettlement(request)
        End Function
        
        ''' <summary>
        ''' This client enforces no order among the register, detail, calculate and settlement
        ''' calls. Any required sequence is up to the caller and the service. userNo is sent only
        ''' with this call.
        ''' </summary>
        Public Function cliSettlement(ByVal clinicNo As String, ByVal userNo As String) As String
            Dim inValue As NhInterface.Normerel.cliSettlementRequest = New NhInterface.Normerel.cliSettlementRequest()
            inValue.clinicNo = clinicNo
            ' cliBalance also sends a userNo, there beside settlementNo. Here it is paired with
            ' clinicNo, so the two calls share the userNo field but not their key.
            inValue.userNo = userNo
            Dim retVal As NhInterface.Normerel.cliSettlementResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).cliSettlement(inValue)
            ' cliCancelSettlement, cliAuditingSeek, isCashRedeem, cliBalance and cliStrikeBalance
            ' all take a settlementNo. Nothing in this class connects them to this string result,
            ' so the caller must find and keep any settlement number it needs.
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Normerel_InpatientRedeemWebServiceImpPort_cliCancelSettlement(ByVal request As NhInterface.Normerel.cliCancelSettlementRequest) As NhInterface.Normerel.cliCancelSettlementResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.cliCancelSettlement
            Return MyBase.Channel.cliCancelSettlement(request)
        End Function
        
        ''' <summary>
        ''' Sub: the response is dropped, and only an exception signals failure.
        ''' </summary>
        Public Sub cliCancelSettlement(ByVal settlementNo As String)
            Dim inValue As NhInterface.Normerel.cliCancelSettlementRequest = New NhInterface.Normerel.cliCancelSettlementRequest()
            inValue.settlementNo = settlementNo
            ' The call blocks until the service replies. A normal return means the service sent no
            ' fault.
            Dim retVal As NhInterface.Normerel.cliCancelSettlementResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).cliCancelSettlement(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Normerel_InpatientRedeemWebServiceImpPort_cliAuditingSeek(ByVal request As NhInterface.Normerel.cliAuditingSeekRequest) As NhInterface.Normerel.cliAuditingSeekResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.cliAuditingSeek
            Return MyBase.Channel.cliAuditingSeek(request)
        End Function
        
        ''' <summary>
        ''' Returns the raw string for the given settlementNo, and the caller interprets it.
        ''' </summary>
        Public Function cliAuditingSeek(ByVal settlementNo As String) As String
            ' cliAuditingSeek and auditingSeek are separate operations. This one takes
            ' settlementNo, while auditingSeek takes no and centerNo, and both hand back raw
            ' strings.
            Dim inValue As NhInterface.Normerel.cliAuditingSeekRequest = New NhInterface.Normerel.cliAuditingSeekRequest()
            inValue.settlementNo = settlementNo
            Dim retVal As NhInterface.Normerel.cliAuditingSeekResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).cliAuditingSeek(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Normerel_InpatientRedeemWebServiceImpPort_isCashRedeem(ByVal request As NhInterface.Normerel.isCashRedeemRequest) As NhInterface.Normerel.isCashRedeemResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.isCashRedeem
            Return MyBase.Channel.isCashRedeem(request)
        End Function
        
        ''' <summary>
        ''' The answer comes back as a string, not a Boolean, and the caller parses it.
        ''' </summary>
        Public Function isCashRedeem(ByVal settlementNo As String) As String
            Dim inValue As NhInterface.Normerel.isCashRedeemRequest = New NhInterface.Normerel.isCashRedeemRequest()
            inValue.settlementNo = settlementNo
            Dim retVal As NhInterface.Normerel.isCashRedeemResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).isCashRedeem(inValue)
            ' The result is a String. Under Option Strict Off, using it directly in an If makes
            ' Visual Basic try a String-to-Boolean conversion, which throws InvalidCastException
            ' for text it cannot convert, so compare or parse explicitly.
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function cliBalance(ByVal request As NhInterface.Normerel.cliBalanceRequest) As NhInterface.Normerel.cliBalanceResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.cliBalance
            Return MyBase.Channel.cliBalance(request)
        End Function
        
        ''' <summary>
        ''' familyAccountGeld is a string, so an amount such as "12.30" reaches the service exactly
        ''' as the caller formatted it. The result object is returned without a check for Nothing.
        ''' </summary>
        Public Function cliBalance(ByVal settlementNo As String, ByVal familyAccountGeld As String, ByVal userNo As String) As NhInterface.Normerel.clinicBanlanceResult
            ' cliBalance returns a clinicBanlanceResult object, while cliStrikeBalance returns a
            ' plain String for the same settlementNo key. Code that handles both must read them
            ' differently.
            Dim inValue As NhInterface.Normerel.cliBalanceRequest = New NhInterface.Normerel.cliBalanceRequest()
            inValue.settlementNo = settlementNo
            ' familyAccountGeld is the only amount in this request and is assigned as text. A
            ' value such as "12.3" and one such as "12.30" reach the service as different strings.
            inValue.familyAccountGeld = familyAccountGeld
            inValue.userNo = userNo
            Dim retVal As NhInterface.Normerel.cliBalanceResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).cliBalance(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Normerel_InpatientRedeemWebServiceImpPort_cliStrikeBalance(ByVal request As NhInterface.Normerel.cliStrikeBalanceRequest) As NhInterface.Normerel.cliStrikeBalanceResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.cliStrikeBalance
            Return MyBase.Channel.cliStrikeBalance(request)
        End Function
        
        ''' <summary>
        ''' Returns the raw string result unparsed.
        ''' </summary>
        Public Function cliStrikeBalance(ByVal settlementNo As String) As String
            ' Only settlementNo is sent. Unlike cliBalance, this call carries neither userNo nor
            ' any amount.
            Dim inValue As NhInterface.Normerel.cliStrikeBalanceRequest = New NhInterface.Normerel.cliStrikeBalanceRequest()
            inValue.settlementNo = settlementNo
            Dim retVal As NhInterface.Normerel.cliStrikeBalanceResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).cliStrikeBalance(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level inpRegister. Building an inpRegisterRequest and calling this member lets
        ''' each of the thirty-five fields be set by name instead of by position.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function inpRegister(ByVal request As NhInterface.Normerel.inpRegisterRequest) As NhInterface.Normerel.inpRegisterResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.inpRegister
            Return MyBase.Channel.inpRegister(request)
        End Function
        
        ''' <summary>
        ''' Thirty-five strings are passed in a fixed order, and a transposition compiles silently.
        ''' officeDate, leaveDate and days are independent text fields with no consistency check
        ''' between them here. For example, days "5" is sent even when the two dates are three days
        ''' apart.
        ''' </summary>
        Public Function inpRegister(ByVal opType As String, ByVal inpatientSn As String, ByVal hosOrgno As String, ByVal inpatientNo As String, ByVal centerNo As String, ByVal memberName As String, ByVal familySysno As String, ByVal memberSysno As String, ByVal countryTeamCode As String, ByVal sexId As String, ByVal idcardNo As String, ByVal age As String, ByVal bookno As String, ByVal cardNo As String, ByVal icdAllNo As String, ByVal opsId As String, ByVal inOfficeId As String, ByVal officeDate As String, ByVal cureId As String, ByVal inHosId As String, ByVal cureDoctor As String, ByVal bedNo As String, ByVal sectionNo As String, ByVal leaveDate As String, ByVal days As String, ByVal outOfficeId As String, ByVal outHosId As String, ByVal turnOp As String, ByVal turnOrgNo As String, ByVal turnDate As String, ByVal ticketNo As String, ByVal ministerNotice As String, ByVal procreateNotice As String, ByVal operateEmpSysno As String, ByVal hosLevelId As String) As String
            ' Every assignment below copies a parameter into the request member of the same name,
            ' in parameter order. A new parameter added to the signature needs its own assignment
            ' here, or it is never sent.
            Dim inValue As NhInterface.Normerel.inpRegisterRequest = New NhInterface.Normerel.inpRegisterRequest()
            inValue.opType = opType
            inValue.inpatientSn = inpatientSn
            inValue.hosOrgno = hosOrgno
            inValue.inpatientNo = inpatientNo
            inValue.centerNo = centerNo
            inValue.memberName = memberName
            inValue.familySysno = familySysno
            inValue.memberSysno = memberSysno
            inValue.countryTeamCode = countryTeamCode
            inValue.sexId = sexId
            inValue.idcardNo = idcardNo
            ' age is a string in this request, so a numeric age must be formatted by the caller;
            ' the number 35 is sent as "35".
            inValue.age = age
            inValue.bookno = bookno
            inValue.cardNo = cardNo
            inValue.icdAllNo = icdAllNo
            inValue.opsId = opsId
            inValue.inOfficeId = inOfficeId
            inValue.officeDate = officeDate
            inValue.cureId = cureId
            inValue.inHosId = inHosId
            inValue.cureDoctor = cureDoctor
            inValue.bedNo = bedNo
            inValue.sectionNo = sectionNo
            inValue.leaveDate = leaveDate
            inValue.days = days
            inValue.outOfficeId = outOfficeId
            inValue.outHosId = outHosId
            inValue.turnOp = turnOp
            inValue.turnOrgNo = turnOrgNo
            inValue.turnDate = turnDate
            inValue.ticketNo = ticketNo
            inValue.ministerNotice = ministerNotice
            inValue.procreateNotice = procreateNotice
            inValue.operateEmpSysno = operateEmpSysno
            inValue.hosLevelId = hosLevelId
            ' inpRegister and inpatientRegister are separate operations with different parameters
            ' and result types. This one returns a String and takes no credentials, while
            ' inpatientRegister carries userName and userPwd and returns inpatientRegisterResult.
            Dim retVal As NhInterface.Normerel.inpRegisterResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).inpRegister(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level inpDetailInput. It returns the whole inpDetailInputResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function inpDetailInput(ByVal request As NhInterface.Normerel.inpDetailInputRequest) As NhInterface.Normerel.inpDetailInputResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.inpDetailInput
            Return MyBase.Channel.inpDetailInput(request)
        End Function
        
        ''' <summary>
        ''' This has the same idea as cliDetailInput but a different parameter list. It adds opType,
        ''' inpatientSn, centerNo, hiscode and insureId and drops hisLeechdomCode. Code that serves
        ''' both paths cannot pass arguments in the same positions.
        ''' </summary>
        Public Function inpDetailInput(ByVal opType As String, ByVal inpatientSn As String, ByVal centerNo As String, ByVal inpatientRxno As String, ByVal detailId As String, ByVal hiscode As String, ByVal insureId As String, ByVal classId As String, ByVal name As String, ByVal spec As String, ByVal unit As String, ByVal conf As String, ByVal price As String, ByVal quantity As String, ByVal money As String, ByVal factMoney As String, ByVal useDate As String, ByVal enableRatio As String, ByVal enableMoney As String) As String
            Dim inValue As NhInterface.Normerel.inpDetailInputRequest = New NhInterface.Normerel.inpDetailInputRequest()
            inValue.opType = opType
            inValue.inpatientSn = inpatientSn
            inValue.centerNo = centerNo
            inValue.inpatientRxno = inpatientRxno
            inValue.detailId = detailId
            inValue.hiscode = hiscode
            inValue.insureId = insureId
            inValue.classId = classId
            inValue.name = name
            inValue.spec = spec
            inValue.unit = unit
            inValue.conf = conf
            inValue.price = price
            inValue.quantity = quantity
            inValue.money = money
            inValue.factMoney = factMoney
            inValue.useDate = useDate
            inValue.enableRatio = enableRatio
            inValue.enableMoney = enableMoney
            ' As with cliDetailInput, one call sends one detail line. A batch needs a loop in the
            ' caller, and an exception midway leaves the earlier lines already submitted.
            Dim retVal As NhInterface.Normerel.inpDetailInputResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).inpDetailInput(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level calculate. The contract member has this plain name, and its request is
        ''' keyed by inpatientSn, centerNo and redeemId.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function calculate(ByVal request As NhInterface.Normerel.calculateRequest) As NhInterface.Normerel.calculateResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.calculate
            Return MyBase.Channel.calculate(request)
        End Function
        
        ''' <summary>
        ''' None of inpatientSn, centerNo or redeemId is checked here for empty or Nothing.
        ''' </summary>
        Public Function calculate(ByVal inpatientSn As String, ByVal centerNo As String, ByVal redeemId As String) As NhInterface.Normerel.inpatientCaculateResult
            ' redeemId also appears in inpPay and createRedeemInfo. This class passes each value
            ' as given and does not check that the same redeemId is used across those calls.
            Dim inValue As NhInterface.Normerel.calculateRequest = New NhInterface.Normerel.calculateRequest()
            inValue.inpatientSn = inpatientSn
            inValue.centerNo = centerNo
            inValue.redeemId = redeemId
            Dim retVal As NhInterface.Normerel.calculateResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).calculate(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level inpPay. It returns the full inpPayResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function inpPay(ByVal request As NhInterface.Normerel.inpPayRequest) As NhInterface.Normerel.inpPayResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.inpPay
            Return MyBase.Channel.inpPay(request)
        End Function
        
        ''' <summary>
        ''' redeemDate and acceptDate are text, so their format is the caller's. The typed pay
        ''' result is returned as received.
        ''' </summary>
        Public Function inpPay(ByVal no As String, ByVal centerNo As String, ByVal redeemId As String, ByVal redeemEmpsysno As String, ByVal redeemDate As String, ByVal acceptMan As String, ByVal acceptDate As String, ByVal redeemOrgno As String) As NhInterface.Normerel.inpatientPayResult
            Dim inValue As NhInterface.Normerel.inpPayRequest = New NhInterface.Normerel.inpPayRequest()
            ' no and centerNo are the same pair that inpCancelFee and auditingSeek take. Passing
            ' the arguments in a different order is not detected.
            inValue.no = no
            inValue.centerNo = centerNo
            inValue.redeemId = redeemId
            inValue.redeemEmpsysno = redeemEmpsysno
            ' redeemDate and acceptDate are separate text fields. Nothing here orders them or
            ' checks that they agree.
            inValue.redeemDate = redeemDate
            inValue.acceptMan = acceptMan
            inValue.acceptDate = acceptDate
            inValue.redeemOrgno = redeemOrgno
            Dim retVal As NhInterface.Normerel.inpPayResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).inpPay(inValue)
            ' Returns inpatientPayResult. inpatientPay further down returns inpatientRedeemResult,
            ' so the two pay calls differ in both parameters and result type.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level inpSingleCancelFee. Unlike cliSingleCancleFee, which takes detailNo alone,
        ''' this request also needs centerNo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function inpSingleCancelFee(ByVal request As NhInterface.Normerel.inpSingleCancelFeeRequest) As NhInterface.Normerel.inpSingleCancelFeeResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.inpSingleCancelFee
            Return MyBase.Channel.inpSingleCancelFee(request)
        End Function
        
        ''' <summary>
        ''' Sub keyed by detailId and centerNo. The response is discarded, and only an exception
        ''' signals failure.
        ''' </summary>
        Public Sub inpSingleCancelFee(ByVal detailId As String, ByVal centerNo As String)
            Dim inValue As NhInterface.Normerel.inpSingleCancelFeeRequest = New NhInterface.Normerel.inpSingleCancelFeeRequest()
            inValue.detailId = detailId
            inValue.centerNo = centerNo
            ' The call blocks for the reply, and the Sub ends without a value. A caller that must
            ' confirm the cancellation can query afterwards, for example with inpDetailSeek using
            ' the same centerNo.
            Dim retVal As NhInterface.Normerel.inpSingleCancelFeeResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).inpSingleCancelFee(inValue)
        End Sub
        
        ''' <summary>
        ''' Request-level inpCancelFee. It is keyed by no and centerNo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function inpCancelFee(ByVal request As NhInterface.Normerel.inpCancelFeeRequest) As NhInterface.Normerel.inpCancelFeeResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.inpCancelFee
            Return MyBase.Channel.inpCancelFee(request)
        End Function
        
        ''' <summary>
        ''' Sub keyed by no and centerNo. The response is discarded, and only an exception signals
        ''' failure.
        ''' </summary>
        Public Sub inpCancelFee(ByVal no As String, ByVal centerNo As String)
            Dim inValue As NhInterface.Normerel.inpCancelFeeRequest = New NhInterface.Normerel.inpCancelFeeRequest()
            inValue.no = no
            inValue.centerNo = centerNo
            ' The call blocks until the service answers. A normal return means no fault was sent
            ' for this no and centerNo.
            Dim retVal As NhInterface.Normerel.inpCancelFeeResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).inpCancelFee(inValue)
        End Sub
        
        ''' <summary>
        ''' Request-level inpDetailSeek. It returns the full response object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function inpDetailSeek(ByVal request As NhInterface.Normerel.inpDetailSeekRequest) As NhInterface.Normerel.inpDetailSeekResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.inpDetailSeek
            Return MyBase.Channel.inpDetailSeek(request)
        End Function
        
        ''' <summary>
        ''' The array is returned without a check for Nothing or zero length.
        ''' </summary>
        Public Function inpDetailSeek(ByVal inpatientSn As String, ByVal centerNo As String) As NhInterface.Normerel.inpatientDetailResult()
            Dim inValue As NhInterface.Normerel.inpDetailSeekRequest = New NhInterface.Normerel.inpDetailSeekRequest()
            ' inpatientSn and centerNo are also the first two fields of calculate. The class does
            ' not check that both calls receive the same pair.
            inValue.inpatientSn = inpatientSn
            inValue.centerNo = centerNo
            Dim retVal As NhInterface.Normerel.inpDetailSeekResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).inpDetailSeek(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level auditingSeek. It is keyed by no and centerNo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function auditingSeek(ByVal request As NhInterface.Normerel.auditingSeekRequest) As NhInterface.Normerel.auditingSeekResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.auditingSeek
            Return MyBase.Channel.auditingSeek(request)
        End Function
        
        ''' <summary>
        ''' Returns the raw string for no and centerNo, and the caller interprets it.
        ''' </summary>
        Public Function auditingSeek(ByVal no As String, ByVal centerNo As String) As String
            Dim inValue As NhInterface.Normerel.auditingSeekRequest = New NhInterface.Normerel.auditingSeekRequest()
            inValue.no = no
            inValue.centerNo = centerNo
            Dim retVal As NhInterface.Normerel.auditingSeekResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).auditingSeek(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level updateDisease. Its response exposes the list under diseaseList, and this
        ''' member returns that response whole.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function updateDisease(ByVal request As NhInterface.Normerel.updateDiseaseRequest) As NhInterface.Normerel.updateDiseaseResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.updateDisease
            Return MyBase.Channel.updateDisease(request)
        End Function
        
        Public Function updateDisease(ByVal lastTime As String, ByVal centerNo As String) As NhInterface.Normerel.diseaseResult()
            Dim inValue As NhInterface.Normerel.updateDiseaseRequest = New NhInterface.Normerel.updateDiseaseRequest()
            ' lastTime is a string, so its format is whatever the caller passes. This class builds
            ' no timestamp of its own and keeps none between calls.
            inValue.lastTime = lastTime
            inValue.centerNo = centerNo
            Dim retVal As NhInterface.Normerel.updateDiseaseResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).updateDisease(inValue)
            ' Unlike every other wrapper, this one returns retVal.diseaseList rather than
            ' retVal.[return], because that is the name under which the response exposes its list.
            ' Copying the usual pattern onto this line would not compile.
            Return retVal.diseaseList
        End Function
        
        ''' <summary>
        ''' Request-level updateLeechdom. It returns the whole updateLeechdomResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function updateLeechdom(ByVal request As NhInterface.Normerel.updateLeechdomRequest) As NhInterface.Normerel.updateLeechdomResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.updateLeechdom
            Return MyBase.Channel.updateLeechdom(request)
        End Function
        
        ''' <summary>
        ''' Returns the whole code list in one response. A large list can exceed the binding's
        ''' maximum received message size and throw, and the ByPage variants below split the same
        ''' data into pages. lastTime is a string, so its format is the caller's choice.
        ''' </summary>
        Public Function updateLeechdom(ByVal lastTime As String, ByVal centerNo As String, ByVal hosNo As String) As NhInterface.Normerel.leechdomDetailResult()
            Dim inValue As NhInterface.Normerel.updateLeechdomRequest = New NhInterface.Normerel.updateLeechdomRequest()
            inValue.lastTime = lastTime
            ' updateLeechdom takes hosNo in addition to the lastTime and centerNo that
            ' updateDisease takes. A caller that refreshes both lists must supply the extra field
            ' here.
            inValue.centerNo = centerNo
            inValue.hosNo = hosNo
            Dim retVal As NhInterface.Normerel.updateLeechdomResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).updateLeechdom(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level matchUpdate. It returns the matchUpdateResponse that the Sub of the plain
        ''' name drops.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function matchUpdate(ByVal request As NhInterface.Normerel.matchUpdateRequest) As NhInterface.Normerel.matchUpdateResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.matchUpdate
            Return MyBase.Channel.matchUpdate(request)
        End Function
        
        ''' <summary>
        ''' Nine strings, hisPrice among them as text. It is a Sub, so the response is dropped and
        ''' only an exception signals failure.
        ''' </summary>
        Public Sub matchUpdate(ByVal centerNo As String, ByVal hospitalSysno As String, ByVal code As String, ByVal hisCode As String, ByVal hisName As String, ByVal hisSpec As String, ByVal hisUnit As String, ByVal hisConf As String, ByVal hisPrice As String)
            Dim inValue As NhInterface.Normerel.matchUpdateRequest = New NhInterface.Normerel.matchUpdateRequest()
            ' The first nine field assignments here also open upRelationship, in the same order. A
            ' change to one list should be checked against the other.
            inValue.centerNo = centerNo
            inValue.hospitalSysno = hospitalSysno
            inValue.code = code
            inValue.hisCode = hisCode
            inValue.hisName = hisName
            inValue.hisSpec = hisSpec
            inValue.hisUnit = hisUnit
            inValue.hisConf = hisConf
            ' hisPrice is text, so a price formatted "3.5" and one formatted "3.50" are sent as
            ' different strings.
            inValue.hisPrice = hisPrice
            Dim retVal As NhInterface.Normerel.matchUpdateResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).matchUpdate(inValue)
        End Sub
        
        ''' <summary>
        ''' Request-level matchSeek. It returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function matchSeek(ByVal request As NhInterface.Normerel.matchSeekRequest) As NhInterface.Normerel.matchSeekResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.matchSeek
            Return MyBase.Channel.matchSeek(request)
        End Function
        
        ''' <summary>
        ''' Returns the raw string, which the caller must interpret.
        ''' </summary>
        Public Function matchSeek(ByVal centerNo As String, ByVal code As String, ByVal hisCode As String, ByVal hospitalSysno As String) As String
            Dim inValue As NhInterface.Normerel.matchSeekRequest = New NhInterface.Normerel.matchSeekRequest()
            ' The field order here differs from matchUpdate. hospitalSysno comes last in this call
            ' but second in matchUpdate, so reusing one positional argument list for both
            ' transposes fields silently.
            inValue.centerNo = centerNo
            inValue.code = code
            inValue.hisCode = hisCode
            inValue.hospitalSysno = hospitalSysno
            Dim retVal As NhInterface.Normerel.matchSeekResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).matchSeek(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' The prefixed name keeps this request member apart from the String overload
        ''' getInpatientGradeList. Reach it by this name or through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Normerel_InpatientRedeemWebServiceImpPort_getInpatientGradeList(ByVal request As NhInterface.Normerel.getInpatientGradeListRequest) As NhInterface.Normerel.getInpatientGradeListResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.getInpatientGradeList
            Return MyBase.Channel.getInpatientGradeList(request)
        End Function
        
        ''' <summary>
        ''' The array is returned as received, with no check for Nothing or emptiness.
        ''' </summary>
        Public Function getInpatientGradeList(ByVal inpatientSn As String) As NhInterface.Normerel.inpatientGradeResult()
            Dim inValue As NhInterface.Normerel.getInpatientGradeListRequest = New NhInterface.Normerel.getInpatientGradeListRequest()
            ' inpatientSn is the only field sent, so the grade list is requested for that single
            ' value with no paging.
            inValue.inpatientSn = inpatientSn
            Dim retVal As NhInterface.Normerel.getInpatientGradeListResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).getInpatientGradeList(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level officeCodeDown. It returns the whole response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function officeCodeDown(ByVal request As NhInterface.Normerel.officeCodeDownRequest) As NhInterface.Normerel.officeCodeDownResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.officeCodeDown
            Return MyBase.Channel.officeCodeDown(request)
        End Function
        
        ''' <summary>
        ''' Shares the (hosCode, loginName) parameter pair with redeemTypeDown. The array is
        ''' returned without a check for Nothing.
        ''' </summary>
        Public Function officeCodeDown(ByVal hosCode As String, ByVal loginName As String) As NhInterface.Normerel.officeResult()
            ' hosCode and loginName are copied as given. Nothing here checks them against the
            ' hospCode or hosNo fields that other calls in this class use.
            Dim inValue As NhInterface.Normerel.officeCodeDownRequest = New NhInterface.Normerel.officeCodeDownRequest()
            inValue.hosCode = hosCode
            inValue.loginName = loginName
            Dim retVal As NhInterface.Normerel.officeCodeDownResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).officeCodeDown(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level createRedeemInfo. Its response object is returned only from here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function createRedeemInfo(ByVal request As NhInterface.Normerel.createRedeemInfoRequest) As NhInterface.Normerel.createRedeemInfoResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.createRedeemInfo
            Return MyBase.Channel.createRedeemInfo(request)
        End Function
        
        ''' <summary>
        ''' Sub: the response is discarded, so an exception is the only failure signal.
        ''' </summary>
        Public Sub createRedeemInfo(ByVal inpatientSn As String, ByVal operateEmpSysno As String, ByVal redeemId As String)
            Dim inValue As NhInterface.Normerel.createRedeemInfoRequest = New NhInterface.Normerel.createRedeemInfoRequest()
            ' inpatientSn, operateEmpSysno and redeemId are assigned in parameter order.
            ' operateEmpSysno is also the last-but-one field of inpRegister.
            inValue.inpatientSn = inpatientSn
            inValue.operateEmpSysno = operateEmpSysno
            inValue.redeemId = redeemId
            ' The call blocks until the reply arrives. A normal return means the service raised no
            ' fault.
            Dim retVal As NhInterface.Normerel.createRedeemInfoResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).createRedeemInfo(inValue)
        End Sub
        
        ''' <summary>
        ''' Request-level redeemTypeDown. Note that redeemTypeDownLoad further down is a different
        ''' operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function redeemTypeDown(ByVal request As NhInterface.Normerel.redeemTypeDownRequest) As NhInterface.Normerel.redeemTypeDownResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.redeemTypeDown
            Return MyBase.Channel.redeemTypeDown(request)
        End Function
        
        ''' <summary>
        ''' Same parameter pair as officeCodeDown. The array is returned unchecked.
        ''' </summary>
        Public Function redeemTypeDown(ByVal hosCode As String, ByVal loginName As String) As NhInterface.Normerel.redeemTypeResult()
            Dim inValue As NhInterface.Normerel.redeemTypeDownRequest = New NhInterface.Normerel.redeemTypeDownRequest()
            ' redeemTypeDownLoad is a separate call. It takes hospCode instead of hosCode and adds
            ' runYear and the obligate fields, and the two return different array types.
            inValue.hosCode = hosCode
            inValue.loginName = loginName
            Dim retVal As NhInterface.Normerel.redeemTypeDownResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).redeemTypeDown(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' The prefixed name keeps this request member apart from the String overload
        ''' uploadInpatientDetails.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Normerel_InpatientRedeemWebServiceImpPort_uploadInpatientDetails(ByVal request As NhInterface.Normerel.uploadInpatientDetailsRequest) As NhInterface.Normerel.uploadInpatientDetailsResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.uploadInpatientDetails
            Return MyBase.Channel.uploadInpatientDetails(request)
        End Function
        
        ''' <summary>
        ''' The XML text goes as one string field. The serializer therefore escapes its angle
        ''' brackets as character data instead of nesting them as elements. The caller supplies the
        ''' complete document, and this method neither parses nor validates it. The reply is also a
        ''' plain string for the caller to parse.
        ''' </summary>
        Public Function uploadInpatientDetails(ByVal xmlParamater As String) As String
            Dim inValue As NhInterface.Normerel.uploadInpatientDetailsRequest = New NhInterface.Normerel.uploadInpatientDetailsRequest()
            ' xmlParamater is assigned unchanged. Text that is not well-formed XML still
            ' serializes as a string, so malformed input can only be rejected by the service.
            inValue.xmlParamater = xmlParamater
            Dim retVal As NhInterface.Normerel.uploadInpatientDetailsResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).uploadInpatientDetails(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level updateDiseaseByPage. It returns the whole updateDiseaseByPageResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function updateDiseaseByPage(ByVal request As NhInterface.Normerel.updateDiseaseByPageRequest) As NhInterface.Normerel.updateDiseaseByPageResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.updateDiseaseByPage
            Return MyBase.Channel.updateDiseaseByPage(request)
        End Function
        
        ''' <summary>
        ''' Paged form of updateDisease. start and skip are passed unchanged, with no check here for
        ''' zero or negative values. Each call makes exactly one request and returns one page
        ''' object, so any loop over pages belongs to the caller.
        ''' </summary>
        Public Function updateDiseaseByPage(ByVal lastTime As String, ByVal centerNo As String, ByVal start As Integer, ByVal skip As Integer) As NhInterface.Normerel.DiseaseListPage
            Dim inValue As NhInterface.Normerel.updateDiseaseByPageRequest = New NhInterface.Normerel.updateDiseaseByPageRequest()
            inValue.lastTime = lastTime
            inValue.centerNo = centerNo
            ' start and skip are copied without change. updateDiseaseByPage(t, c, 100, 50) sends
            ' start 100 and skip 50, and the next page's values must be computed by the caller.
            inValue.start = start
            inValue.skip = skip
            Dim retVal As NhInterface.Normerel.updateDiseaseByPageResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).updateDiseaseByPage(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level updateLeechdomByPage. It returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function updateLeechdomByPage(ByVal request As NhInterface.Normerel.updateLeechdomByPageRequest) As NhInterface.Normerel.updateLeechdomByPageResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.updateLeechdomByPage
            Return MyBase.Channel.updateLeechdomByPage(request)
        End Function
        
        ''' <summary>
        ''' Paged form of updateLeechdom with the same rules as updateDiseaseByPage. This method
        ''' makes one request per call, and start and skip are not adjusted.
        ''' </summary>
        Public Function updateLeechdomByPage(ByVal lastTime As String, ByVal centerNo As String, ByVal hosNo As String, ByVal start As Integer, ByVal skip As Integer) As NhInterface.Normerel.leechdomListPage
            Dim inValue As NhInterface.Normerel.updateLeechdomByPageRequest = New NhInterface.Normerel.updateLeechdomByPageRequest()
            inValue.lastTime = lastTime
            inValue.centerNo = centerNo
            ' hosNo sits third, between centerNo and the paging pair, so the two Integer arguments
            ' come fourth and fifth here, where updateDiseaseByPage has them third and fourth.
            inValue.hosNo = hosNo
            inValue.start = start
            inValue.skip = skip
            Dim retVal As NhInterface.Normerel.updateLeechdomByPageResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).updateLeechdomByPage(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level feeClassDown. It takes a request with no fields set.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function feeClassDown(ByVal request As NhInterface.Normerel.feeClassDownRequest) As NhInterface.Normerel.feeClassDownResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.feeClassDown
            Return MyBase.Channel.feeClassDown(request)
        End Function
        
        ''' <summary>
        ''' Takes no input. Nothing is cached here, so every call is a fresh round trip.
        ''' </summary>
        Public Function feeClassDown() As NhInterface.Normerel.FeeClass()
            ' The request has no fields. Every call sends an identical message and relies on the
            ' service to return the current fee classes.
            Dim inValue As NhInterface.Normerel.feeClassDownRequest = New NhInterface.Normerel.feeClassDownRequest()
            Dim retVal As NhInterface.Normerel.feeClassDownResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).feeClassDown(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level getInpatientInfo. It returns the whole response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getInpatientInfo(ByVal request As NhInterface.Normerel.getInpatientInfoRequest) As NhInterface.Normerel.getInpatientInfoResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.getInpatientInfo
            Return MyBase.Channel.getInpatientInfo(request)
        End Function
        
        ''' <summary>
        ''' hosCode and loginName identify the caller, and the result object is returned unchecked.
        ''' </summary>
        Public Function getInpatientInfo(ByVal hosCode As String, ByVal loginName As String, ByVal inpatientNo As String) As NhInterface.Normerel.InpatientBasicResult
            Dim inValue As NhInterface.Normerel.getInpatientInfoRequest = New NhInterface.Normerel.getInpatientInfoRequest()
            inValue.hosCode = hosCode
            inValue.loginName = loginName
            ' inpatientNo is the key here, not inpatientSn. The two are distinct fields across
            ' this class, and passing one where the other is expected is not detected.
            inValue.inpatientNo = inpatientNo
            Dim retVal As NhInterface.Normerel.getInpatientInfoResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).getInpatientInfo(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level getClinicInfo. It returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getClinicInfo(ByVal request As NhInterface.Normerel.getClinicInfoRequest) As NhInterface.Normerel.getClinicInfoResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.getClinicInfo
            Return MyBase.Channel.getClinicInfo(request)
        End Function
        
        ''' <summary>
        ''' Same identity pair as getInpatientInfo, keyed here by redeemNo.
        ''' </summary>
        Public Function getClinicInfo(ByVal hosCode As String, ByVal loginName As String, ByVal redeemNo As String) As NhInterface.Normerel.ClinicBasicResult
            Dim inValue As NhInterface.Normerel.getClinicInfoRequest = New NhInterface.Normerel.getClinicInfoRequest()
            inValue.hosCode = hosCode
            inValue.loginName = loginName
            ' redeemNo also appears in the clinic and inpatient redeem calls further down. This
            ' call only copies it into the request.
            inValue.redeemNo = redeemNo
            Dim retVal As NhInterface.Normerel.getClinicInfoResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).getClinicInfo(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level inpatientRegister. Building the request by name avoids the thirty-two
        ''' positional strings below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function inpatientRegister(ByVal request As NhInterface.Normerel.inpatientRegisterRequest) As NhInterface.Normerel.inpatientRegisterResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.inpatientRegister
            Return MyBase.Channel.inpatientRegister(request)
        End Function
        
        ''' <summary>
        ''' Credentials travel inside the request body as userName and userPwd, not through
        ''' ClientCredentials. Every call in this group must be given them, and this class keeps no
        ''' copy between calls. obligateOne to obligateFive are sent as given, whether "" or
        ''' Nothing. Thirty-two strings follow one fixed order, so named arguments protect against
        ''' silent swaps.
        ''' </summary>
        Public Function inpatientRegister(ByVal userName As String, ByVal userPwd As String, ByVal hosOrgno As String, ByVal inpatientNo As String, ByVal centerNo As String, ByVal familySysno As String, ByVal memberSysno As String, ByVal stature As String, ByVal weight As String, ByVal icdAllNo As String, ByVal secondIcdNo As String, ByVal opsId As String, ByVal treatCode As String, ByVal inOfficeId As String, ByVal officeDate As String, ByVal cureId As String, ByVal complication As String, ByVal inHosId As String, ByVal cureDoctor As String, ByVal bedNo As String, ByVal sectionNo As String, ByVal turnMode As String, ByVal turnCode As String, ByVal turnDate As String, ByVal ticketNo As String, ByVal ministerNotice As String, ByVal procreateNotice As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As NhInterface.Normerel.inpatientRegisterResult
            Dim inValue As NhInterface.Normerel.inpatientRegisterRequest = New NhInterface.Normerel.inpatientRegisterRequest()
            inValue.userName = userName
            inValue.userPwd = userPwd
            ' inpatientRegister and inpatientUpdate take hosOrgno, while the other calls in the
            ' inpatient group take hospCode. Code that fills the group from one hospital setting
            ' must assign the right name for each call.
            inValue.hosOrgno = hosOrgno
            ' inpatientRegister takes no inpatientSn, but every other call in this group does.
            ' This class never supplies that value, so the caller has to obtain it and carry it
            ' from call to call.
            inValue.inpatientNo = inpatientNo
            inValue.centerNo = centerNo
            inValue.familySysno = familySysno
            inValue.memberSysno = memberSysno
            inValue.stature = stature
            inValue.weight = weight
            inValue.icdAllNo = icdAllNo
            inValue.secondIcdNo = secondIcdNo
            inValue.opsId = opsId
            inValue.treatCode = treatCode
            inValue.inOfficeId = inOfficeId
            inValue.officeDate = officeDate
            inValue.cureId = cureId
            inValue.complication = complication
            inValue.inHosId = inHosId
            inValue.cureDoctor = cureDoctor
            inValue.bedNo = bedNo
            inValue.sectionNo = sectionNo
            inValue.turnMode = turnMode
            inValue.turnCode = turnCode
            inValue.turnDate = turnDate
            inValue.ticketNo = ticketNo
            inValue.ministerNotice = ministerNotice
            inValue.procreateNotice = procreateNotice
            ' The five obligate fields appear at the end of most calls from here on, always in the
            ' order One to Five. Each is assigned individually, so one missing line would leave
            ' that field at the request's default.
            inValue.obligateOne = obligateOne
            inValue.obligateTwo = obligateTwo
            inValue.obligateThree = obligateThree
            inValue.obligateFour = obligateFour
            inValue.obligateFive = obligateFive
            Dim retVal As NhInterface.Normerel.inpatientRegisterResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).inpatientRegister(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level cancelInpatientRegister. It returns the whole response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function cancelInpatientRegister(ByVal request As NhInterface.Normerel.cancelInpatientRegisterRequest) As NhInterface.Normerel.cancelInpatientRegisterResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.cancelInpatientRegister
            Return MyBase.Channel.cancelInpatientRegister(request)
        End Function
        
        ''' <summary>
        ''' cancelCause is free text sent as given. The typed result is returned unchecked.
        ''' </summary>
        Public Function cancelInpatientRegister(ByVal userName As String, ByVal userPwd As String, ByVal hospCode As String, ByVal inpatientSn As String, ByVal cancelCause As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As NhInterface.Normerel.cancelInpatientRegisterResult
            Dim inValue As NhInterface.Normerel.cancelInpatientRegisterRequest = New NhInterface.Normerel.cancelInpatientRegisterRequest()
            inValue.userName = userName
            inValue.userPwd = userPwd
            ' hospCode and inpatientSn identify the record to cancel. cancelCause follows as free
            ' text.
            inValue.hospCode = hospCode
            inValue.inpatientSn = inpatientSn
            inValue.cancelCause = cancelCause
            inValue.obligateOne = obligateOne
            inValue.obligateTwo = obligateTwo
            inValue.obligateThree = obligateThree
            inValue.obligateFour = obligateFour
            inValue.obligateFive = obligateFive
            Dim retVal As NhInterface.Normerel.cancelInpatientRegisterResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).cancelInpatientRegister(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level inpatientRegisterSeek. It returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function inpatientRegisterSeek(ByVal request As NhInterface.Normerel.inpatientRegisterSeekRequest) As NhInterface.Normerel.inpatientRegisterSeekResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.inpatientRegisterSeek
            Return MyBase.Channel.inpatientRegisterSeek(request)
        End Function
        
        ''' <summary>
        ''' memberSysNo, centerNo and inpatientNo are all sent, and this method does not require any
        ''' of them to be non-empty.
        ''' </summary>
        Public Function inpatientRegisterSeek(ByVal userName As String, ByVal userPwd As String, ByVal hospCode As String, ByVal memberSysNo As String, ByVal centerNo As String, ByVal inpatientNo As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As NhInterface.Normerel.inpatientRegisterSeekResult
            Dim inValue As NhInterface.Normerel.inpatientRegisterSeekRequest = New NhInterface.Normerel.inpatientRegisterSeekRequest()
            inValue.userName = userName
            inValue.userPwd = userPwd
            inValue.hospCode = hospCode
            ' memberSysNo here is spelled with a capital N, while inpatientRegister uses
            ' memberSysno. Visual Basic source accepts either casing, but each request class
            ' serializes under its own declared name.
            inValue.memberSysNo = memberSysNo
            inValue.centerNo = centerNo
            inValue.inpatientNo = inpatientNo
            inValue.obligateOne = obligateOne
            inValue.obligateTwo = obligateTwo
            inValue.obligateThree = obligateThree
            inValue.obligateFour = obligateFour
            inValue.obligateFive = obligateFive
            Dim retVal As NhInterface.Normerel.inpatientRegisterSeekResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).inpatientRegisterSeek(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level inpatientUpdate. It returns the whole response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function inpatientUpdate(ByVal request As NhInterface.Normerel.inpatientUpdateRequest) As NhInterface.Normerel.inpatientUpdateResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.inpatientUpdate
            Return MyBase.Channel.inpatientUpdate(request)
        End Function
        
        ''' <summary>
        ''' Returns the same inpatientRegisterResult type as inpatientRegister, so one handler can
        ''' read both. Unlike the register call, it takes inpatientSn and has no centerNo,
        ''' familySysno or memberSysno.
        ''' </summary>
        Public Function inpatientUpdate(ByVal userName As String, ByVal userPwd As String, ByVal inpatientSn As String, ByVal hosOrgno As String, ByVal inpatientNo As String, ByVal stature As String, ByVal weight As String, ByVal icdAllNo As String, ByVal secondIcdNo As String, ByVal opsId As String, ByVal treatCode As String, ByVal inOfficeId As String, ByVal officeDate As String, ByVal cureId As String, ByVal complication As String, ByVal inHosId As String, ByVal cureDoctor As String, ByVal bedNo As String, ByVal sectionNo As String, ByVal turnMode As String, ByVal turnCode As String, ByVal turnDate As String, ByVal ticketNo As String, ByVal ministerNotice As String, ByVal procreateNotice As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As NhInterface.Normerel.inpatientRegisterResult
            Dim inValue As NhInterface.Normerel.inpatientUpdateRequest = New NhInterface.Normerel.inpatientUpdateRequest()
            inValue.userName = userName
            inValue.userPwd = userPwd
            ' inpatientSn comes third here, directly after the credentials, while hosOrgno moves
            ' to fourth. Arguments copied positionally from an inpatientRegister call shift by
            ' one.
            inValue.inpatientSn = inpatientSn
            inValue.hosOrgno = hosOrgno
            inValue.inpatientNo = inpatientNo
            inValue.stature = stature
            inValue.weight = weight
            inValue.icdAllNo = icdAllNo
            inValue.secondIcdNo = secondIcdNo
            inValue.opsId = opsId
            inValue.treatCode = treatCode
            inValue.inOfficeId = inOfficeId
            inValue.officeDate = officeDate
            inValue.cureId = cureId
            inValue.complication = complication
            inValue.inHosId = inHosId
            inValue.cureDoctor = cureDoctor
            inValue.bedNo = bedNo
            inValue.sectionNo = sectionNo
            inValue.turnMode = turnMode
            inValue.turnCode = turnCode
            inValue.turnDate = turnDate
            inValue.ticketNo = ticketNo
            inValue.ministerNotice = ministerNotice
            inValue.procreateNotice = procreateNotice
            inValue.obligateOne = obligateOne
            inValue.obligateTwo = obligateTwo
            inValue.obligateThree = obligateThree
            inValue.obligateFour = obligateFour
            inValue.obligateFive = obligateFive
            Dim retVal As NhInterface.Normerel.inpatientUpdateResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).inpatientUpdate(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level leaveInpatientRegister. It returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function leaveInpatientRegister(ByVal request As NhInterface.Normerel.leaveInpatientRegisterRequest) As NhInterface.Normerel.leaveInpatientRegisterResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.leaveInpatientRegister
            Return MyBase.Channel.leaveInpatientRegister(request)
        End Function
        
        ''' <summary>
        ''' leaveDate and turnDate are text. Nothing here compares them with the dates sent at
        ''' registration.
        ''' </summary>
        Public Function leaveInpatientRegister(ByVal userName As String, ByVal userPwd As String, ByVal hospCode As String, ByVal inpatientSn As String, ByVal leaveDate As String, ByVal outOfficeId As String, ByVal outHosId As String, ByVal icdAllNo As String, ByVal treatCode As String, ByVal turnMode As String, ByVal turnCode As String, ByVal turnDate As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As NhInterface.Normerel.leaveInpatientRegisterResult
            Dim inValue As NhInterface.Normerel.leaveInpatientRegisterRequest = New NhInterface.Normerel.leaveInpatientRegisterRequest()
            inValue.userName = userName
            inValue.userPwd = userPwd
            inValue.hospCode = hospCode
            inValue.inpatientSn = inpatientSn
            inValue.leaveDate = leaveDate
            ' outOfficeId and outHosId are the discharge counterparts of the inOfficeId and
            ' inHosId sent at registration. Both pairs are plain strings, and this class relates
            ' neither to the other.
            inValue.outOfficeId = outOfficeId
            inValue.outHosId = outHosId
            inValue.icdAllNo = icdAllNo
            inValue.treatCode = treatCode
            inValue.turnMode = turnMode
            inValue.turnCode = turnCode
            inValue.turnDate = turnDate
            inValue.obligateOne = obligateOne
            inValue.obligateTwo = obligateTwo
            inValue.obligateThree = obligateThree
            inValue.obligateFour = obligateFour
            inValue.obligateFive = obligateFive
            Dim retVal As NhInterface.Normerel.leaveInpatientRegisterResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).leaveInpatientRegister(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level cancelLeaveInpatientRegister. It returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function cancelLeaveInpatientRegister(ByVal request As NhInterface.Normerel.cancelLeaveInpatientRegisterRequest) As NhInterface.Normerel.cancelLeaveInpatientRegisterResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.cancelLeaveInpatientRegister
            Return MyBase.Channel.cancelLeaveInpatientRegister(request)
        End Function
        
        ''' <summary>
        ''' Takes only credentials, hospCode and inpatientSn, plus the obligate fields.
        ''' </summary>
        Public Function cancelLeaveInpatientRegister(ByVal userName As String, ByVal userPwd As String, ByVal hospCode As String, ByVal inpatientSn As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As NhInterface.Normerel.cancelLeaveInpatientRegisterResult
            Dim inValue As NhInterface.Normerel.cancelLeaveInpatientRegisterRequest = New NhInterface.Normerel.cancelLeaveInpatientRegisterRequest()
            inValue.userName = userName
            inValue.userPwd = userPwd
            inValue.hospCode = hospCode
            ' The key is hospCode plus inpatientSn, the same pair leaveInpatientRegister took.
            ' Nothing checks that a leave registration was sent earlier on this client.
            inValue.inpatientSn = inpatientSn
            inValue.obligateOne = obligateOne
            inValue.obligateTwo = obligateTwo
            inValue.obligateThree = obligateThree
            inValue.obligateFour = obligateFour
            inValue.obligateFive = obligateFive
            Dim retVal As NhInterface.Normerel.cancelLeaveInpatientRegisterResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).cancelLeaveInpatientRegister(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level creareInpatientRedeem. It returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function creareInpatientRedeem(ByVal request As NhInterface.Normerel.creareInpatientRedeemRequest) As NhInterface.Normerel.creareInpatientRedeemResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.creareInpatientRedeem
            Return MyBase.Channel.creareInpatientRedeem(request)
        End Function
        
        ''' <summary>
        ''' minusMoney is text, so its decimal format is the caller's.
        ''' </summary>
        Public Function creareInpatientRedeem(ByVal userName As String, ByVal userPwd As String, ByVal hospCode As String, ByVal inpatientSn As String, ByVal redeemNo As String, ByVal minusMoney As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As NhInterface.Normerel.creareInpatientRedeemResult
            Dim inValue As NhInterface.Normerel.creareInpatientRedeemRequest = New NhInterface.Normerel.creareInpatientRedeemRequest()
            inValue.userName = userName
            inValue.userPwd = userPwd
            inValue.hospCode = hospCode
            inValue.inpatientSn = inpatientSn
            inValue.redeemNo = redeemNo
            ' minusMoney is text. An amount of 10 can be sent as "10" or "10.00", and this class
            ' converts neither.
            inValue.minusMoney = minusMoney
            inValue.obligateOne = obligateOne
            inValue.obligateTwo = obligateTwo
            inValue.obligateThree = obligateThree
            inValue.obligateFour = obligateFour
            inValue.obligateFive = obligateFive
            Dim retVal As NhInterface.Normerel.creareInpatientRedeemResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).creareInpatientRedeem(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level cancelInpatientRedeem. It returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function cancelInpatientRedeem(ByVal request As NhInterface.Normerel.cancelInpatientRedeemRequest) As NhInterface.Normerel.cancelInpatientRedeemResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.cancelInpatientRedeem
            Return MyBase.Channel.cancelInpatientRedeem(request)
        End Function
        
        ''' <summary>
        ''' Takes the same identifying fields as cancelLeaveInpatientRegister, but it returns a
        ''' different result type.
        ''' </summary>
        Public Function cancelInpatientRedeem(ByVal userName As String, ByVal userPwd As String, ByVal hospCode As String, ByVal inpatientSn As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As NhInterface.Normerel.cancelInpatientRedeemResult
            Dim inValue As NhInterface.Normerel.cancelInpatientRedeemRequest = New NhInterface.Normerel.cancelInpatientRedeemRequest()
            inValue.userName = userName
            inValue.userPwd = userPwd
            inValue.hospCode = hospCode
            ' Only hospCode and inpatientSn identify the redeem to cancel. redeemNo is not part of
            ' this request even though creareInpatientRedeem sent one.
            inValue.inpatientSn = inpatientSn
            inValue.obligateOne = obligateOne
            inValue.obligateTwo = obligateTwo
            inValue.obligateThree = obligateThree
            inValue.obligateFour = obligateFour
            inValue.obligateFive = obligateFive
            Dim retVal As NhInterface.Normerel.cancelInpatientRedeemResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).cancelInpatientRedeem(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level inpatientPay. It returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function inpatientPay(ByVal request As NhInterface.Normerel.inpatientPayRequest) As NhInterface.Normerel.inpatientPayResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.inpatientPay
            Return MyBase.Channel.inpatientPay(request)
        End Function
        
        ''' <summary>
        ''' minusMoney, phone and invoiceNo are text and are sent unchecked.
        ''' </summary>
        Public Function inpatientPay(ByVal userName As String, ByVal userPwd As String, ByVal hospCode As String, ByVal inpatientSn As String, ByVal redeemNo As String, ByVal minusMoney As String, ByVal acceptMan As String, ByVal phone As String, ByVal invoiceNo As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As NhInterface.Normerel.inpatientRedeemResult
            Dim inValue As NhInterface.Normerel.inpatientPayRequest = New NhInterface.Normerel.inpatientPayRequest()
            inValue.userName = userName
            inValue.userPwd = userPwd
            inValue.hospCode = hospCode
            inValue.inpatientSn = inpatientSn
            inValue.redeemNo = redeemNo
            ' minusMoney here and the one given to creareInpatientRedeem are independent
            ' arguments. Nothing here checks that they match.
            inValue.minusMoney = minusMoney
            inValue.acceptMan = acceptMan
            inValue.phone = phone
            inValue.invoiceNo = invoiceNo
            inValue.obligateOne = obligateOne
            inValue.obligateTwo = obligateTwo
            inValue.obligateThree = obligateThree
            inValue.obligateFour = obligateFour
            inValue.obligateFive = obligateFive
            Dim retVal As NhInterface.Normerel.inpatientPayResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).inpatientPay(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level cancelInpatientPay. It returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function cancelInpatientPay(ByVal request As NhInterface.Normerel.cancelInpatientPayRequest) As NhInterface.Normerel.cancelInpatientPayResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.cancelInpatientPay
            Return MyBase.Channel.cancelInpatientPay(request)
        End Function
        
        ''' <summary>
        ''' cancelCause is free text, and the typed result is returned as received.
        ''' </summary>
        Public Function cancelInpatientPay(ByVal userName As String, ByVal userPwd As String, ByVal hospCode As String, ByVal inpatientSn As String, ByVal cancelCause As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As NhInterface.Normerel.cancelInpatientPayResult
            Dim inValue As NhInterface.Normerel.cancelInpatientPayRequest = New NhInterface.Normerel.cancelInpatientPayRequest()
            inValue.userName = userName
            inValue.userPwd = userPwd
            inValue.hospCode = hospCode
            ' hospCode and inpatientSn are the key, and cancelCause follows as text. This is the
            ' same shape as cancelInpatientRegister, told apart only by operation name and result
            ' type.
            inValue.inpatientSn = inpatientSn
            inValue.cancelCause = cancelCause
            inValue.obligateOne = obligateOne
            inValue.obligateTwo = obligateTwo
            inValue.obligateThree = obligateThree
            inValue.obligateFour = obligateFour
            inValue.obligateFive = obligateFive
            Dim retVal As NhInterface.Normerel.cancelInpatientPayResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).cancelInpatientPay(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level inpatientCalculate. It returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function inpatientCalculate(ByVal request As NhInterface.Normerel.inpatientCalculateRequest) As NhInterface.Normerel.inpatientCalculateResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.inpatientCalculate
            Return MyBase.Channel.inpatientCalculate(request)
        End Function
        
        ''' <summary>
        ''' This has the same parameter list as creareInpatientRedeem but returns
        ''' inpatientCalculateResult, so the two are told apart by name and result type.
        ''' </summary>
        Public Function inpatientCalculate(ByVal userName As String, ByVal userPwd As String, ByVal hospCode As String, ByVal inpatientSn As String, ByVal redeemNo As String, ByVal minusMoney As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As NhInterface.Normerel.inpatientCalculateResult
            Dim inValue As NhInterface.Normerel.inpatientCalculateRequest = New NhInterface.Normerel.inpatientCalculateRequest()
            inValue.userName = userName
            inValue.userPwd = userPwd
            inValue.hospCode = hospCode
            inValue.inpatientSn = inpatientSn
            ' redeemNo and minusMoney sit in the same fifth and sixth positions as in
            ' creareInpatientRedeem. That makes the argument lists interchangeable by accident.
            inValue.redeemNo = redeemNo
            inValue.minusMoney = minusMoney
            inValue.obligateOne = obligateOne
            inValue.obligateTwo = obligateTwo
            inValue.obligateThree = obligateThree
            inValue.obligateFour = obligateFour
            inValue.obligateFive = obligateFive
            Dim retVal As NhInterface.Normerel.inpatientCalculateResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).inpatientCalculate(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level redeemTypeDownLoad. It returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function redeemTypeDownLoad(ByVal request As NhInterface.Normerel.redeemTypeDownLoadRequest) As NhInterface.Normerel.redeemTypeDownLoadResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.redeemTypeDownLoad
            Return MyBase.Channel.redeemTypeDownLoad(request)
        End Function
        
        ''' <summary>
        ''' runYear is text. The array is returned without a check for Nothing.
        ''' </summary>
        Public Function redeemTypeDownLoad(ByVal hospCode As String, ByVal loginName As String, ByVal runYear As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As NhInterface.Normerel.redeemTypeDownLoadResult()
            Dim inValue As NhInterface.Normerel.redeemTypeDownLoadRequest = New NhInterface.Normerel.redeemTypeDownLoadRequest()
            inValue.hospCode = hospCode
            ' This call sends loginName but no userPwd. The credential fields differ from the
            ' calls that send userName and userPwd.
            inValue.loginName = loginName
            inValue.runYear = runYear
            inValue.obligateOne = obligateOne
            inValue.obligateTwo = obligateTwo
            inValue.obligateThree = obligateThree
            inValue.obligateFour = obligateFour
            inValue.obligateFive = obligateFive
            Dim retVal As NhInterface.Normerel.redeemTypeDownLoadResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).redeemTypeDownLoad(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level treatmentModeUpdate. It returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function treatmentModeUpdate(ByVal request As NhInterface.Normerel.treatmentModeUpdateRequest) As NhInterface.Normerel.treatmentModeUpdateResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.treatmentModeUpdate
            Return MyBase.Channel.treatmentModeUpdate(request)
        End Function
        
        ''' <summary>
        ''' Credentials are sent in the body. runYear is text, and the array is returned unchecked.
        ''' </summary>
        Public Function treatmentModeUpdate(ByVal userName As String, ByVal userPwd As String, ByVal hospCode As String, ByVal runYear As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As NhInterface.Normerel.treatmentModeResult()
            Dim inValue As NhInterface.Normerel.treatmentModeUpdateRequest = New NhInterface.Normerel.treatmentModeUpdateRequest()
            inValue.userName = userName
            inValue.userPwd = userPwd
            inValue.hospCode = hospCode
            ' runYear is the only selector besides hospCode. As text, it is sent in whatever form
            ' the caller gives.
            inValue.runYear = runYear
            inValue.obligateOne = obligateOne
            inValue.obligateTwo = obligateTwo
            inValue.obligateThree = obligateThree
            inValue.obligateFour = obligateFour
            inValue.obligateFive = obligateFive
            Dim retVal As NhInterface.Normerel.treatmentModeUpdateResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).treatmentModeUpdate(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level clinicRegister. It returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function clinicRegister(ByVal request As NhInterface.Normerel.clinicRegisterRequest) As NhInterface.Normerel.clinicRegisterResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.clinicRegister
            Return MyBase.Channel.clinicRegister(request)
        End Function
        
        ''' <summary>
        ''' DRGS appears in this call but not in clinicUpdate. Code that builds both calls from one
        ''' record must leave it out of the update.
        ''' </summary>
        Public Function clinicRegister(ByVal username As String, ByVal userPwd As String, ByVal hosNo As String, ByVal centerNo As String, ByVal hisClinicNo As String, ByVal familyNo As String, ByVal memberNo As String, ByVal stature As String, ByVal weight As String, ByVal firstIcdNo As String, ByVal secondIcdNo As String, ByVal inOfficeNo As String, ByVal treatCode As String, ByVal clinicDate As String, ByVal clinicDoctor As String, ByVal cureCode As String, ByVal inHosId As String, ByVal [operator] As String, ByVal DRGS As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As NhInterface.Normerel.ClinicRegisterResult
            Dim inValue As NhInterface.Normerel.clinicRegisterRequest = New NhInterface.Normerel.clinicRegisterRequest()
            ' username is lower case here and in the other clinic register, seek, update and
            ' calculate calls, while cancelClinicRegister, cancelClinicRedeem, clinicPay and
            ' cancelClinicPay use userName. Each request class declares its own member name.
            inValue.username = username
            inValue.userPwd = userPwd
            inValue.hosNo = hosNo
            inValue.centerNo = centerNo
            ' clinicRegister takes hisClinicNo but no clinicNo. The later clinic calls need a
            ' clinicNo, which the caller must supply, since this class keeps none.
            inValue.hisClinicNo = hisClinicNo
            inValue.familyNo = familyNo
            inValue.memberNo = memberNo
            inValue.stature = stature
            inValue.weight = weight
            inValue.firstIcdNo = firstIcdNo
            inValue.secondIcdNo = secondIcdNo
            inValue.inOfficeNo = inOfficeNo
            inValue.treatCode = treatCode
            inValue.clinicDate = clinicDate
            inValue.clinicDoctor = clinicDoctor
            inValue.cureCode = cureCode
            inValue.inHosId = inHosId
            inValue.[operator] = [operator]
            inValue.DRGS = DRGS
            inValue.obligateOne = obligateOne
            inValue.obligateTwo = obligateTwo
            inValue.obligateThree = obligateThree
            inValue.obligateFour = obligateFour
            inValue.obligateFive = obligateFive
            Dim retVal As NhInterface.Normerel.clinicRegisterResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).clinicRegister(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level clinicRegisterSeek. It returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function clinicRegisterSeek(ByVal request As NhInterface.Normerel.clinicRegisterSeekRequest) As NhInterface.Normerel.clinicRegisterSeekResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.clinicRegisterSeek
            Return MyBase.Channel.clinicRegisterSeek(request)
        End Function
        
        ''' <summary>
        ''' clinicNo and memberSysNo are both sent, and neither is required here to be non-empty.
        ''' </summary>
        Public Function clinicRegisterSeek(ByVal username As String, ByVal userPwd As String, ByVal hospCode As String, ByVal memberSysNo As String, ByVal centerNo As String, ByVal clinicNo As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As NhInterface.Normerel.ClinicRegisterSeekResult
            Dim inValue As NhInterface.Normerel.clinicRegisterSeekRequest = New NhInterface.Normerel.clinicRegisterSeekRequest()
            inValue.username = username
            inValue.userPwd = userPwd
            ' This seek takes hospCode, while clinicRegister and clinicUpdate take hosNo. The
            ' hospital field name changes between calls of the same group.
            inValue.hospCode = hospCode
            inValue.memberSysNo = memberSysNo
            inValue.centerNo = centerNo
            inValue.clinicNo = clinicNo
            inValue.obligateOne = obligateOne
            inValue.obligateTwo = obligateTwo
            inValue.obligateThree = obligateThree
            inValue.obligateFour = obligateFour
            inValue.obligateFive = obligateFive
            Dim retVal As NhInterface.Normerel.clinicRegisterSeekResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).clinicRegisterSeek(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level clinicUpdate. It returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function clinicUpdate(ByVal request As NhInterface.Normerel.clinicUpdateRequest) As NhInterface.Normerel.clinicUpdateResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.clinicUpdate
            Return MyBase.Channel.clinicUpdate(request)
        End Function
        
        ''' <summary>
        ''' Returns ClinicRegisterResult like clinicRegister, so result handling can be shared. It
        ''' adds clinicNo at the third position, which shifts every later argument compared with the
        ''' register call.
        ''' </summary>
        Public Function clinicUpdate(ByVal username As String, ByVal userPwd As String, ByVal clinicNo As String, ByVal hosNo As String, ByVal centerNo As String, ByVal hisClinicNo As String, ByVal familyNo As String, ByVal memberNo As String, ByVal stature As String, ByVal weight As String, ByVal firstIcdNo As String, ByVal secondIcdNo As String, ByVal inOfficeNo As String, ByVal treatCode As String, ByVal clinicDate As String, ByVal clinicDoctor As String, ByVal cureCode As String, ByVal inHosId As String, ByVal [operator] As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As NhInterface.Normerel.ClinicRegisterResult
            Dim inValue As NhInterface.Normerel.clinicUpdateRequest = New NhInterface.Normerel.clinicUpdateRequest()
            inValue.username = username
            inValue.userPwd = userPwd
            ' clinicNo is inserted after the credentials. Every field from hosNo onward therefore
            ' sits one position later than in clinicRegister.
            inValue.clinicNo = clinicNo
            inValue.hosNo = hosNo
            inValue.centerNo = centerNo
            inValue.hisClinicNo = hisClinicNo
            inValue.familyNo = familyNo
            inValue.memberNo = memberNo
            inValue.stature = stature
            inValue.weight = weight
            inValue.firstIcdNo = firstIcdNo
            inValue.secondIcdNo = secondIcdNo
            inValue.inOfficeNo = inOfficeNo
            inValue.treatCode = treatCode
            inValue.clinicDate = clinicDate
            inValue.clinicDoctor = clinicDoctor
            inValue.cureCode = cureCode
            inValue.inHosId = inHosId
            inValue.[operator] = [operator]
            inValue.obligateOne = obligateOne
            inValue.obligateTwo = obligateTwo
            inValue.obligateThree = obligateThree
            inValue.obligateFour = obligateFour
            inValue.obligateFive = obligateFive
            Dim retVal As NhInterface.Normerel.clinicUpdateResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).clinicUpdate(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level cancelClinicRegister. It returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function cancelClinicRegister(ByVal request As NhInterface.Normerel.cancelClinicRegisterRequest) As NhInterface.Normerel.cancelClinicRegisterResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.cancelClinicRegister
            Return MyBase.Channel.cancelClinicRegister(request)
        End Function
        
        ''' <summary>
        ''' cancelCause is free text, and the result is returned unchecked.
        ''' </summary>
        Public Function cancelClinicRegister(ByVal userName As String, ByVal userPwd As String, ByVal hosNo As String, ByVal clinicNo As String, ByVal cancelCause As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As NhInterface.Normerel.CancelClinicRegister
            Dim inValue As NhInterface.Normerel.cancelClinicRegisterRequest = New NhInterface.Normerel.cancelClinicRegisterRequest()
            inValue.userName = userName
            inValue.userPwd = userPwd
            inValue.hosNo = hosNo
            ' hosNo and clinicNo form the key. The result type is named CancelClinicRegister, the
            ' same as the operation but for its first letter.
            inValue.clinicNo = clinicNo
            inValue.cancelCause = cancelCause
            inValue.obligateOne = obligateOne
            inValue.obligateTwo = obligateTwo
            inValue.obligateThree = obligateThree
            inValue.obligateFour = obligateFour
            inValue.obligateFive = obligateFive
            Dim retVal As NhInterface.Normerel.cancelClinicRegisterResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).cancelClinicRegister(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level createClinicCalculate. It returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function createClinicCalculate(ByVal request As NhInterface.Normerel.createClinicCalculateRequest) As NhInterface.Normerel.createClinicCalculateResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.createClinicCalculate
            Return MyBase.Channel.createClinicCalculate(request)
        End Function
        
        ''' <summary>
        ''' This takes exactly the same eleven parameters as clinicCalculate but returns
        ''' CreareClinicRedeemResult. The two are told apart only by name and result type, so a
        ''' mixed-up call surfaces first at the result assignment.
        ''' </summary>
        Public Function createClinicCalculate(ByVal username As String, ByVal userPwd As String, ByVal hosNo As String, ByVal clinicNo As String, ByVal redeemNo As String, ByVal minusMoney As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As NhInterface.Normerel.CreareClinicRedeemResult
            Dim inValue As NhInterface.Normerel.createClinicCalculateRequest = New NhInterface.Normerel.createClinicCalculateRequest()
            inValue.username = username
            inValue.userPwd = userPwd
            inValue.hosNo = hosNo
            ' clinicNo, redeemNo and minusMoney fill the same positions as in clinicCalculate.
            ' Swapping which method is called changes the operation without any compiler error
            ' until the result is assigned.
            inValue.clinicNo = clinicNo
            inValue.redeemNo = redeemNo
            inValue.minusMoney = minusMoney
            inValue.obligateOne = obligateOne
            inValue.obligateTwo = obligateTwo
            inValue.obligateThree = obligateThree
            inValue.obligateFour = obligateFour
            inValue.obligateFive = obligateFive
            Dim retVal As NhInterface.Normerel.createClinicCalculateResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).createClinicCalculate(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level clinicCalculate. It returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function clinicCalculate(ByVal request As NhInterface.Normerel.clinicCalculateRequest) As NhInterface.Normerel.clinicCalculateResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.clinicCalculate
            Return MyBase.Channel.clinicCalculate(request)
        End Function
        
        ''' <summary>
        ''' This has the same parameter list as createClinicCalculate, but it returns
        ''' ClinicCalculateResult and sends a different operation.
        ''' </summary>
        Public Function clinicCalculate(ByVal username As String, ByVal userPwd As String, ByVal hosNo As String, ByVal clinicNo As String, ByVal redeemNo As String, ByVal minusMoney As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As NhInterface.Normerel.ClinicCalculateResult
            Dim inValue As NhInterface.Normerel.clinicCalculateRequest = New NhInterface.Normerel.clinicCalculateRequest()
            inValue.username = username
            inValue.userPwd = userPwd
            inValue.hosNo = hosNo
            inValue.clinicNo = clinicNo
            inValue.redeemNo = redeemNo
            inValue.minusMoney = minusMoney
            inValue.obligateOne = obligateOne
            inValue.obligateTwo = obligateTwo
            inValue.obligateThree = obligateThree
            inValue.obligateFour = obligateFour
            inValue.obligateFive = obligateFive
            Dim retVal As NhInterface.Normerel.clinicCalculateResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).clinicCalculate(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level cancelClinicRedeem. It returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function cancelClinicRedeem(ByVal request As NhInterface.Normerel.cancelClinicRedeemRequest) As NhInterface.Normerel.cancelClinicRedeemResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.cancelClinicRedeem
            Return MyBase.Channel.cancelClinicRedeem(request)
        End Function
        
        ''' <summary>
        ''' Takes only credentials, hosNo and clinicNo, plus the obligate fields.
        ''' </summary>
        Public Function cancelClinicRedeem(ByVal userName As String, ByVal userPwd As String, ByVal hosNo As String, ByVal clinicNo As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As NhInterface.Normerel.CancelClinicRedeemResult
            Dim inValue As NhInterface.Normerel.cancelClinicRedeemRequest = New NhInterface.Normerel.cancelClinicRedeemRequest()
            inValue.userName = userName
            inValue.userPwd = userPwd
            inValue.hosNo = hosNo
            ' Only hosNo and clinicNo identify the record. No redeemNo is sent.
            inValue.clinicNo = clinicNo
            inValue.obligateOne = obligateOne
            inValue.obligateTwo = obligateTwo
            inValue.obligateThree = obligateThree
            inValue.obligateFour = obligateFour
            inValue.obligateFive = obligateFive
            Dim retVal As NhInterface.Normerel.cancelClinicRedeemResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).cancelClinicRedeem(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level clinicPay. It returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function clinicPay(ByVal request As NhInterface.Normerel.clinicPayRequest) As NhInterface.Normerel.clinicPayResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.clinicPay
            Return MyBase.Channel.clinicPay(request)
        End Function
        
        ''' <summary>
        ''' minusMoney and familyAccountGeld are both text amounts, and they are not compared here.
        ''' </summary>
        Public Function clinicPay(ByVal userName As String, ByVal userPwd As String, ByVal hosNo As String, ByVal clinicNo As String, ByVal redeemNo As String, ByVal minusMoney As String, ByVal familyAccountGeld As String, ByVal acceptMan As String, ByVal phone As String, ByVal invoiceNo As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As NhInterface.Normerel.ClinicRedeemResult
            Dim inValue As NhInterface.Normerel.clinicPayRequest = New NhInterface.Normerel.clinicPayRequest()
            inValue.userName = userName
            inValue.userPwd = userPwd
            inValue.hosNo = hosNo
            inValue.clinicNo = clinicNo
            inValue.redeemNo = redeemNo
            inValue.minusMoney = minusMoney
            ' familyAccountGeld is the only field that clinicPay has beyond the inpatientPay field
            ' set, apart from the hospital and record key names. It is also text.
            inValue.familyAccountGeld = familyAccountGeld
            inValue.acceptMan = acceptMan
            inValue.phone = phone
            inValue.invoiceNo = invoiceNo
            inValue.obligateOne = obligateOne
            inValue.obligateTwo = obligateTwo
            inValue.obligateThree = obligateThree
            inValue.obligateFour = obligateFour
            inValue.obligateFive = obligateFive
            Dim retVal As NhInterface.Normerel.clinicPayResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).clinicPay(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level cancelClinicPay. It returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function cancelClinicPay(ByVal request As NhInterface.Normerel.cancelClinicPayRequest) As NhInterface.Normerel.cancelClinicPayResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.cancelClinicPay
            Return MyBase.Channel.cancelClinicPay(request)
        End Function
        
        ''' <summary>
        ''' cancelCause is free text, and the typed result is returned as received.
        ''' </summary>
        Public Function cancelClinicPay(ByVal userName As String, ByVal userPwd As String, ByVal hosNo As String, ByVal clinicNo As String, ByVal cancelCause As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As NhInterface.Normerel.CancelClinicPayResult
            Dim inValue As NhInterface.Normerel.cancelClinicPayRequest = New NhInterface.Normerel.cancelClinicPayRequest()
            inValue.userName = userName
            inValue.userPwd = userPwd
            inValue.hosNo = hosNo
            ' hosNo and clinicNo are the key, and cancelCause is the free-text reason, just as
            ' cancelInpatientPay uses hospCode and inpatientSn.
            inValue.clinicNo = clinicNo
            inValue.cancelCause = cancelCause
            inValue.obligateOne = obligateOne
            inValue.obligateTwo = obligateTwo
            inValue.obligateThree = obligateThree
            inValue.obligateFour = obligateFour
            inValue.obligateFive = obligateFive
            Dim retVal As NhInterface.Normerel.cancelClinicPayResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).cancelClinicPay(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level GetChronicInfo. It returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetChronicInfo(ByVal request As NhInterface.Normerel.GetChronicInfoRequest) As NhInterface.Normerel.GetChronicInfoResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.GetChronicInfo
            Return MyBase.Channel.GetChronicInfo(request)
        End Function
        
        ''' <summary>
        ''' Unlike its neighbours, this call takes no credentials, only PeopCode and the obligate
        ''' fields. The raw string is returned.
        ''' </summary>
        Public Function GetChronicInfo(ByVal PeopCode As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As String
            Dim inValue As NhInterface.Normerel.GetChronicInfoRequest = New NhInterface.Normerel.GetChronicInfoRequest()
            ' PeopCode is the only identifying field. No hospital code and no credentials are set
            ' on this request.
            inValue.PeopCode = PeopCode
            inValue.obligateOne = obligateOne
            inValue.obligateTwo = obligateTwo
            inValue.obligateThree = obligateThree
            inValue.obligateFour = obligateFour
            inValue.obligateFive = obligateFive
            Dim retVal As NhInterface.Normerel.GetChronicInfoResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).GetChronicInfo(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level GetChronicICD. It returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetChronicICD(ByVal request As NhInterface.Normerel.GetChronicICDRequest) As NhInterface.Normerel.GetChronicICDResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.GetChronicICD
            Return MyBase.Channel.GetChronicICD(request)
        End Function
        
        ''' <summary>
        ''' sYear is text, and the raw string reply is returned unparsed.
        ''' </summary>
        Public Function GetChronicICD(ByVal userName As String, ByVal userPwd As String, ByVal hospCode As String, ByVal sYear As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As String
            Dim inValue As NhInterface.Normerel.GetChronicICDRequest = New NhInterface.Normerel.GetChronicICDRequest()
            inValue.userName = userName
            inValue.userPwd = userPwd
            inValue.hospCode = hospCode
            ' sYear here is the same kind of text selector as the sYear of getPersonInfo_P, but it
            ' travels with credentials and hospCode.
            inValue.sYear = sYear
            inValue.obligateOne = obligateOne
            inValue.obligateTwo = obligateTwo
            inValue.obligateThree = obligateThree
            inValue.obligateFour = obligateFour
            inValue.obligateFive = obligateFive
            Dim retVal As NhInterface.Normerel.GetChronicICDResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).GetChronicICD(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level TransferInfoUpdate. It returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function TransferInfoUpdate(ByVal request As NhInterface.Normerel.TransferInfoUpdateRequest) As NhInterface.Normerel.TransferInfoUpdateResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.TransferInfoUpdate
            Return MyBase.Channel.TransferInfoUpdate(request)
        End Function
        
        ''' <summary>
        ''' transferDate is text in the caller's format, and the string reply is returned unparsed.
        ''' </summary>
        Public Function TransferInfoUpdate(ByVal userName As String, ByVal userPwd As String, ByVal hospCode As String, ByVal RecCode As String, ByVal transferNO As String, ByVal transferDate As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As String
            Dim inValue As NhInterface.Normerel.TransferInfoUpdateRequest = New NhInterface.Normerel.TransferInfoUpdateRequest()
            inValue.userName = userName
            inValue.userPwd = userPwd
            inValue.hospCode = hospCode
            ' RecCode and transferNO are passed unchanged, with the casing these request members
            ' carry.
            inValue.RecCode = RecCode
            inValue.transferNO = transferNO
            inValue.transferDate = transferDate
            inValue.obligateOne = obligateOne
            inValue.obligateTwo = obligateTwo
            inValue.obligateThree = obligateThree
            inValue.obligateFour = obligateFour
            inValue.obligateFive = obligateFive
            Dim retVal As NhInterface.Normerel.TransferInfoUpdateResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).TransferInfoUpdate(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level uploadReferralsheet. Setting its fields by name is the practical way to
        ''' avoid the thirty-two positional strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function uploadReferralsheet(ByVal request As NhInterface.Normerel.uploadReferralsheetRequest) As NhInterface.Normerel.uploadReferralsheetResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.uploadReferralsheet
            Return MyBase.Channel.uploadReferralsheet(request)
        End Function
        
        ''' <summary>
        ''' Thirty-two strings in a fixed order, including birthday and turndate as text. Named
        ''' arguments guard against silent swaps among the many hospital code and name pairs.
        ''' </summary>
        Public Function uploadReferralsheet(ByVal hoscode As String, ByVal centerno As String, ByVal truncode As String, ByVal stype As String, ByVal memberno As String, ByVal idcardno As String, ByVal name As String, ByVal sex As String, ByVal birthday As String, ByVal bookno As String, ByVal telphone As String, ByVal turntype As String, ByVal icdcode As String, ByVal icdname As String, ByVal turndate As String, ByVal fromhospitalcode As String, ByVal fromhospitalname As String, ByVal tohospitalcode As String, ByVal tohospitalname As String, ByVal tohospitallevel As String, ByVal tohospitalteclevel As String, ByVal leavedateoflasttime As String, ByVal outofficeoflasttime As String, ByVal icdcodeoflasttime As String, ByVal icdnameoflasttime As String, ByVal doctorname As String, ByVal remark As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As String
            Dim inValue As NhInterface.Normerel.uploadReferralsheetRequest = New NhInterface.Normerel.uploadReferralsheetRequest()
            ' All field names in this request are lower case, for example hoscode, centerno and
            ' memberno. Visual Basic source would accept other casings, but the request class
            ' declares these.
            inValue.hoscode = hoscode
            inValue.centerno = centerno
            inValue.truncode = truncode
            inValue.stype = stype
            inValue.memberno = memberno
            inValue.idcardno = idcardno
            inValue.name = name
            inValue.sex = sex
            inValue.birthday = birthday
            inValue.bookno = bookno
            inValue.telphone = telphone
            inValue.turntype = turntype
            inValue.icdcode = icdcode
            inValue.icdname = icdname
            inValue.turndate = turndate
            ' The from and to hospital fields come as code-and-name pairs. Swapping
            ' fromhospitalcode and tohospitalcode compiles and sends the referral in the opposite
            ' direction.
            inValue.fromhospitalcode = fromhospitalcode
            inValue.fromhospitalname = fromhospitalname
            inValue.tohospitalcode = tohospitalcode
            inValue.tohospitalname = tohospitalname
            inValue.tohospitallevel = tohospitallevel
            inValue.tohospitalteclevel = tohospitalteclevel
            inValue.leavedateoflasttime = leavedateoflasttime
            inValue.outofficeoflasttime = outofficeoflasttime
            inValue.icdcodeoflasttime = icdcodeoflasttime
            inValue.icdnameoflasttime = icdnameoflasttime
            inValue.doctorname = doctorname
            inValue.remark = remark
            inValue.obligateOne = obligateOne
            inValue.obligateTwo = obligateTwo
            inValue.obligateThree = obligateThree
            inValue.obligateFour = obligateFour
            inValue.obligateFive = obligateFive
            Dim retVal As NhInterface.Normerel.uploadReferralsheetResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).uploadReferralsheet(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level cancelReferralsheet. It returns the response that the Sub drops.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function cancelReferralsheet(ByVal request As NhInterface.Normerel.cancelReferralsheetRequest) As NhInterface.Normerel.cancelReferralsheetResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.cancelReferralsheet
            Return MyBase.Channel.cancelReferralsheet(request)
        End Function
        
        ''' <summary>
        ''' Sub with four key fields. The response is discarded, so only an exception signals
        ''' failure.
        ''' </summary>
        Public Sub cancelReferralsheet(ByVal hoscode As String, ByVal centerno As String, ByVal truncode As String, ByVal memberno As String)
            Dim inValue As NhInterface.Normerel.cancelReferralsheetRequest = New NhInterface.Normerel.cancelReferralsheetRequest()
            inValue.hoscode = hoscode
            inValue.centerno = centerno
            ' truncode and memberno, with hoscode and centerno, are the same four fields that
            ' uploadReferralsheet sends first and fifth. The cancel call needs the values used at
            ' upload.
            inValue.truncode = truncode
            inValue.memberno = memberno
            ' The call blocks for the reply. A normal return means the service raised no fault for
            ' this key.
            Dim retVal As NhInterface.Normerel.cancelReferralsheetResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).cancelReferralsheet(inValue)
        End Sub
        
        ''' <summary>
        ''' Request-level downloadReferralsheet. It returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function downloadReferralsheet(ByVal request As NhInterface.Normerel.downloadReferralsheetRequest) As NhInterface.Normerel.downloadReferralsheetResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.downloadReferralsheet
            Return MyBase.Channel.downloadReferralsheet(request)
        End Function
        
        ''' <summary>
        ''' startturndate and endturndate are independent text fields. Nothing here checks that the
        ''' start date precedes the end date. The array is returned without a check for Nothing or
        ''' zero length.
        ''' </summary>
        Public Function downloadReferralsheet(ByVal hoscode As String, ByVal centerno As String, ByVal inorout As String, ByVal truncode As String, ByVal memberno As String, ByVal startturndate As String, ByVal endturndate As String) As NhInterface.Normerel.ReferralResult()
            Dim inValue As NhInterface.Normerel.downloadReferralsheetRequest = New NhInterface.Normerel.downloadReferralsheetRequest()
            inValue.hoscode = hoscode
            inValue.centerno = centerno
            ' inorout is passed through as text. Its accepted values are defined by the service,
            ' not checked here.
            inValue.inorout = inorout
            inValue.truncode = truncode
            inValue.memberno = memberno
            inValue.startturndate = startturndate
            inValue.endturndate = endturndate
            Dim retVal As NhInterface.Normerel.downloadReferralsheetResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).downloadReferralsheet(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level upRelationship. It returns the response that the Sub drops.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function upRelationship(ByVal request As NhInterface.Normerel.upRelationshipRequest) As NhInterface.Normerel.upRelationshipResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.upRelationship
            Return MyBase.Channel.upRelationship(request)
        End Function
        
        ''' <summary>
        ''' Carries matchUpdate's nine fields plus three review fields in the same leading order. It
        ''' is a Sub, so success is known only by the absence of an exception.
        ''' </summary>
        Public Sub upRelationship(ByVal centerNo As String, ByVal hospitalSysno As String, ByVal code As String, ByVal hisCode As String, ByVal hisName As String, ByVal hisSpec As String, ByVal hisUnit As String, ByVal hisConf As String, ByVal hisPrice As String, ByVal reviewresult As String, ByVal reviewpersion As String, ByVal reviewdatetime As String)
            Dim inValue As NhInterface.Normerel.upRelationshipRequest = New NhInterface.Normerel.upRelationshipRequest()
            inValue.centerNo = centerNo
            inValue.hospitalSysno = hospitalSysno
            inValue.code = code
            inValue.hisCode = hisCode
            inValue.hisName = hisName
            inValue.hisSpec = hisSpec
            inValue.hisUnit = hisUnit
            inValue.hisConf = hisConf
            inValue.hisPrice = hisPrice
            ' The three review fields are the only additions to the matchUpdate field set.
            ' reviewdatetime is text in the caller's format.
            inValue.reviewresult = reviewresult
            inValue.reviewpersion = reviewpersion
            inValue.reviewdatetime = reviewdatetime
            ' The call blocks until the service replies. A normal return is the only indication
            ' that the relationship was accepted.
            Dim retVal As NhInterface.Normerel.upRelationshipResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).upRelationship(inValue)
        End Sub
        
        ''' <summary>
        ''' Request-level getHospitalInfo_New. This operation is unrelated to getHospitalInfo, which
        ''' takes only a name and returns a typed array.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getHospitalInfo_New(ByVal request As NhInterface.Normerel.getHospitalInfo_NewRequest) As NhInterface.Normerel.getHospitalInfo_NewResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.getHospitalInfo_New
            Return MyBase.Channel.getHospitalInfo_New(request)
        End Function
        
        ''' <summary>
        ''' Has the same three parameters as getAreaInfo. Both return a raw string for the caller to
        ''' parse.
        ''' </summary>
        Public Function getHospitalInfo_New(ByVal LastTime As String, ByVal centerNo As String, ByVal hosNo As String) As String
            Dim inValue As NhInterface.Normerel.getHospitalInfo_NewRequest = New NhInterface.Normerel.getHospitalInfo_NewRequest()
            ' LastTime is capitalised here, while updateDisease and updateLeechdom use lastTime.
            ' Each request declares its own member name.
            inValue.LastTime = LastTime
            inValue.centerNo = centerNo
            inValue.hosNo = hosNo
            Dim retVal As NhInterface.Normerel.getHospitalInfo_NewResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).getHospitalInfo_New(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level getAreaInfo. It returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getAreaInfo(ByVal request As NhInterface.Normerel.getAreaInfoRequest) As NhInterface.Normerel.getAreaInfoResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.getAreaInfo
            Return MyBase.Channel.getAreaInfo(request)
        End Function
        
        ''' <summary>
        ''' The parameters are identical to getHospitalInfo_New. Only the method name chooses the
        ''' operation, so a copy between the two changes what is sent without a compiler error.
        ''' </summary>
        Public Function getAreaInfo(ByVal LastTime As String, ByVal centerNo As String, ByVal hosNo As String) As String
            Dim inValue As NhInterface.Normerel.getAreaInfoRequest = New NhInterface.Normerel.getAreaInfoRequest()
            inValue.LastTime = LastTime
            inValue.centerNo = centerNo
            inValue.hosNo = hosNo
            Dim retVal As NhInterface.Normerel.getAreaInfoResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).getAreaInfo(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level getExpectInsure. It returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getExpectInsure(ByVal request As NhInterface.Normerel.getExpectInsureRequest) As NhInterface.Normerel.getExpectInsureResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.getExpectInsure
            Return MyBase.Channel.getExpectInsure(request)
        End Function
        
        ''' <summary>
        ''' startDate and endDate are text, and no order between them is checked here.
        ''' </summary>
        Public Function getExpectInsure(ByVal userName As String, ByVal userPwd As String, ByVal centerno As String, ByVal unitid As String, ByVal startDate As String, ByVal endDate As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As String
            Dim inValue As NhInterface.Normerel.getExpectInsureRequest = New NhInterface.Normerel.getExpectInsureRequest()
            inValue.userName = userName
            inValue.userPwd = userPwd
            ' The insure calls use centerno and unitid in lower case after the credentials, in the
            ' same positions across getExpectInsure, getInsureDetail and upInsureData.
            inValue.centerno = centerno
            inValue.unitid = unitid
            inValue.startDate = startDate
            inValue.endDate = endDate
            inValue.obligateOne = obligateOne
            inValue.obligateTwo = obligateTwo
            inValue.obligateThree = obligateThree
            inValue.obligateFour = obligateFour
            inValue.obligateFive = obligateFive
            Dim retVal As NhInterface.Normerel.getExpectInsureResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).getExpectInsure(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level getInsureDetail. It returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getInsureDetail(ByVal request As NhInterface.Normerel.getInsureDetailRequest) As NhInterface.Normerel.getInsureDetailResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.getInsureDetail
            Return MyBase.Channel.getInsureDetail(request)
        End Function
        
        ''' <summary>
        ''' cardno, personalno and IDNo are all sent, and none is required here to be non-empty.
        ''' </summary>
        Public Function getInsureDetail(ByVal userName As String, ByVal userPwd As String, ByVal centerno As String, ByVal unitid As String, ByVal cardno As String, ByVal personalno As String, ByVal IDNo As String, ByVal startDate As String, ByVal endDate As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As String
            Dim inValue As NhInterface.Normerel.getInsureDetailRequest = New NhInterface.Normerel.getInsureDetailRequest()
            inValue.userName = userName
            inValue.userPwd = userPwd
            inValue.centerno = centerno
            inValue.unitid = unitid
            ' cardno, personalno and IDNo come in that order, before the date range. Swapping two
            ' of them sends a value under the wrong identifier.
            inValue.cardno = cardno
            inValue.personalno = personalno
            inValue.IDNo = IDNo
            inValue.startDate = startDate
            inValue.endDate = endDate
            inValue.obligateOne = obligateOne
            inValue.obligateTwo = obligateTwo
            inValue.obligateThree = obligateThree
            inValue.obligateFour = obligateFour
            inValue.obligateFive = obligateFive
            Dim retVal As NhInterface.Normerel.getInsureDetailResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).getInsureDetail(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level upInsureData. It returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function upInsureData(ByVal request As NhInterface.Normerel.upInsureDataRequest) As NhInterface.Normerel.upInsureDataResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.upInsureData
            Return MyBase.Channel.upInsureData(request)
        End Function
        
        ''' <summary>
        ''' Twenty strings, five of them amounts. No amount is compared with another here, and each
        ''' is sent in the caller's format. year and RedeemDate are text as well.
        ''' </summary>
        Public Function upInsureData(ByVal userName As String, ByVal userPwd As String, ByVal centerno As String, ByVal unitid As String, ByVal cardno As String, ByVal year As String, ByVal personalno As String, ByVal IDNo As String, ByVal InsureNo As String, ByVal RedeemDate As String, ByVal totalCost As String, ByVal totalpersonalPayMoney As String, ByVal CIIEligiblecosts As String, ByVal CIIstartMoney As String, ByVal CIIRedeemMoney As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As String
            Dim inValue As NhInterface.Normerel.upInsureDataRequest = New NhInterface.Normerel.upInsureDataRequest()
            inValue.userName = userName
            inValue.userPwd = userPwd
            inValue.centerno = centerno
            inValue.unitid = unitid
            inValue.cardno = cardno
            inValue.year = year
            inValue.personalno = personalno
            inValue.IDNo = IDNo
            inValue.InsureNo = InsureNo
            inValue.RedeemDate = RedeemDate
            ' The five amounts totalCost, totalpersonalPayMoney, CIIEligiblecosts, CIIstartMoney
            ' and CIIRedeemMoney are consecutive strings. A transposed pair changes which total
            ' the service receives, with no compiler warning.
            inValue.totalCost = totalCost
            inValue.totalpersonalPayMoney = totalpersonalPayMoney
            inValue.CIIEligiblecosts = CIIEligiblecosts
            inValue.CIIstartMoney = CIIstartMoney
            inValue.CIIRedeemMoney = CIIRedeemMoney
            inValue.obligateOne = obligateOne
            inValue.obligateTwo = obligateTwo
            inValue.obligateThree = obligateThree
            inValue.obligateFour = obligateFour
            inValue.obligateFive = obligateFive
            Dim retVal As NhInterface.Normerel.upInsureDataResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).upInsureData(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Prefixed implementation name, as in the other xmlParamater operations below. Each
        ''' convenience overload sends one escaped XML string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Normerel_InpatientRedeemWebServiceImpPort_GetFamilyInfo(ByVal request As NhInterface.Normerel.GetFamilyInfoRequest) As NhInterface.Normerel.GetFamilyInfoResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.GetFamilyInfo
            Return MyBase.Channel.GetFamilyInfo(request)
        End Function
        
        ''' <summary>
        ''' This has the same single-string shape as uploadInpatientDetails. The XML text goes out
        ''' unchanged as xmlParamater, and the reply string comes back as is.
        ''' </summary>
        Public Function GetFamilyInfo(ByVal xmlParamater As String) As String
            Dim inValue As NhInterface.Normerel.GetFamilyInfoRequest = New NhInterface.Normerel.GetFamilyInfoRequest()
            inValue.xmlParamater = xmlParamater
            Dim retVal As NhInterface.Normerel.GetFamilyInfoResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).GetFamilyInfo(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' The prefixed name keeps this request member apart from the String overload
        ''' GetFamilyMemberInfo below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Normerel_InpatientRedeemWebServiceImpPort_GetFamilyMemberInfo(ByVal request As NhInterface.Normerel.GetFamilyMemberInfoRequest) As NhInterface.Normerel.GetFamilyMemberInfoResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.GetFamilyMemberInfo
            Return MyBase.Channel.GetFamilyMemberInfo(request)
        End Function
        
        ''' <summary>
        ''' The argument is the whole XML text for this operation. This method builds none of it.
        ''' </summary>
        Public Function GetFamilyMemberInfo(ByVal xmlParamater As String) As String
            Dim inValue As NhInterface.Normerel.GetFamilyMemberInfoRequest = New NhInterface.Normerel.GetFamilyMemberInfoRequest()
            inValue.xmlParamater = xmlParamater
            Dim retVal As NhInterface.Normerel.GetFamilyMemberInfoResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).GetFamilyMemberInfo(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' The prefixed name keeps this request member apart from the String overload
        ''' GetFamilyPayInfo below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Normerel_InpatientRedeemWebServiceImpPort_GetFamilyPayInfo(ByVal request As NhInterface.Normerel.GetFamilyPayInfoRequest) As NhInterface.Normerel.GetFamilyPayInfoResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.GetFamilyPayInfo
            Return MyBase.Channel.GetFamilyPayInfo(request)
        End Function
        
        ''' <summary>
        ''' GetFamilyPayInfo and GetFamilyPayInfoByPerson have identical signatures. Only the member
        ''' name decides which operation is sent, so a copy-paste between them switches operations
        ''' silently.
        ''' </summary>
        Public Function GetFamilyPayInfo(ByVal xmlParamater As String) As String
            Dim inValue As NhInterface.Normerel.GetFamilyPayInfoRequest = New NhInterface.Normerel.GetFamilyPayInfoRequest()
            inValue.xmlParamater = xmlParamater
            Dim retVal As NhInterface.Normerel.GetFamilyPayInfoResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).GetFamilyPayInfo(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' The prefixed name keeps this request member apart from the String overload GetCliComInfo
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Normerel_InpatientRedeemWebServiceImpPort_GetCliComInfo(ByVal request As NhInterface.Normerel.GetCliComInfoRequest) As NhInterface.Normerel.GetCliComInfoResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.GetCliComInfo
            Return MyBase.Channel.GetCliComInfo(request)
        End Function
        
        ''' <summary>
        ''' One XML string in, one string out. Any structure inside either is the caller's to build
        ''' and read.
        ''' </summary>
        Public Function GetCliComInfo(ByVal xmlParamater As String) As String
            Dim inValue As NhInterface.Normerel.GetCliComInfoRequest = New NhInterface.Normerel.GetCliComInfoRequest()
            inValue.xmlParamater = xmlParamater
            Dim retVal As NhInterface.Normerel.GetCliComInfoResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).GetCliComInfo(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' The prefixed name keeps this request member apart from the String overload
        ''' GetHospComInfo below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Normerel_InpatientRedeemWebServiceImpPort_GetHospComInfo(ByVal request As NhInterface.Normerel.GetHospComInfoRequest) As NhInterface.Normerel.GetHospComInfoResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.GetHospComInfo
            Return MyBase.Channel.GetHospComInfo(request)
        End Function
        
        ''' <summary>
        ''' Same shape as GetCliComInfo. The two differ only in the operation they send.
        ''' </summary>
        Public Function GetHospComInfo(ByVal xmlParamater As String) As String
            Dim inValue As NhInterface.Normerel.GetHospComInfoRequest = New NhInterface.Normerel.GetHospComInfoRequest()
            inValue.xmlParamater = xmlParamater
            Dim retVal As NhInterface.Normerel.GetHospComInfoResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).GetHospComInfo(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' The prefixed name keeps this request member apart from the String overload
        ''' GetIsContinousInInsurance below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Normerel_InpatientRedeemWebServiceImpPort_GetIsContinousInInsurance(ByVal request As NhInterface.Normerel.GetIsContinousInInsuranceRequest) As NhInterface.Normerel.GetIsContinousInInsuranceResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.GetIsContinousInInsurance
            Return MyBase.Channel.GetIsContinousInInsurance(request)
        End Function
        
        ''' <summary>
        ''' The answer is a String, not a Boolean. Test it with an explicit comparison or parse,
        ''' since an implicit conversion throws on text it cannot read.
        ''' </summary>
        Public Function GetIsContinousInInsurance(ByVal xmlParamater As String) As String
            Dim inValue As NhInterface.Normerel.GetIsContinousInInsuranceRequest = New NhInterface.Normerel.GetIsContinousInInsuranceRequest()
            inValue.xmlParamater = xmlParamater
            Dim retVal As NhInterface.Normerel.GetIsContinousInInsuranceResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).GetIsContinousInInsurance(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' The prefixed name keeps this request member apart from the String overload
        ''' GetFamilyPayInfoByPerson below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Normerel_InpatientRedeemWebServiceImpPort_GetFamilyPayInfoByPerson(ByVal request As NhInterface.Normerel.GetFamilyPayInfoByPersonRequest) As NhInterface.Normerel.GetFamilyPayInfoByPersonResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.GetFamilyPayInfoByPerson
            Return MyBase.Channel.GetFamilyPayInfoByPerson(request)
        End Function
        
        Public Function GetFamilyPayInfoByPerson(ByVal xmlParamater As String) As String
            Dim inValue As NhInterface.Normerel.GetFamilyPayInfoByPersonRequest = New NhInterface.Normerel.GetFamilyPayInfoByPersonRequest()
            inValue.xmlParamater = xmlParamater
            Dim retVal As NhInterface.Normerel.GetFamilyPayInfoByPersonResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).GetFamilyPayInfoByPerson(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' The prefixed name keeps this request member apart from the String overload
        ''' SaveFamilyPayInfo below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Normerel_InpatientRedeemWebServiceImpPort_SaveFamilyPayInfo(ByVal request As NhInterface.Normerel.SaveFamilyPayInfoRequest) As NhInterface.Normerel.SaveFamilyPayInfoResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.SaveFamilyPayInfo
            Return MyBase.Channel.SaveFamilyPayInfo(request)
        End Function
        
        ''' <summary>
        ''' The XML text is passed as one escaped string, and the reply string is returned unparsed.
        ''' </summary>
        Public Function SaveFamilyPayInfo(ByVal xmlParamater As String) As String
            Dim inValue As NhInterface.Normerel.SaveFamilyPayInfoRequest = New NhInterface.Normerel.SaveFamilyPayInfoRequest()
            inValue.xmlParamater = xmlParamater
            Dim retVal As NhInterface.Normerel.SaveFamilyPayInfoResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).SaveFamilyPayInfo(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level SetBankInfo. It returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SetBankInfo(ByVal request As NhInterface.Normerel.SetBankInfoRequest) As NhInterface.Normerel.SetBankInfoResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.SetBankInfo
            Return MyBase.Channel.SetBankInfo(request)
        End Function
        
        ''' <summary>
        ''' Credentials here are named sUsrID and sPwd, not userName and userPwd. Inpatient_sn is
        ''' the identifier field. sBankCardNo is a string, so leading zeros and long digit runs
        ''' survive unchanged, which a numeric type would not preserve.
        ''' </summary>
        Public Function SetBankInfo(ByVal sUsrID As String, ByVal sPwd As String, ByVal sWDBH As String, ByVal Inpatient_sn As String, ByVal sBankCardNo As String, ByVal sBankCardName As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As String
            Dim inValue As NhInterface.Normerel.SetBankInfoRequest = New NhInterface.Normerel.SetBankInfoRequest()
            inValue.sUsrID = sUsrID
            inValue.sPwd = sPwd
            ' sWDBH and Inpatient_sn follow the credentials in the same third and fourth positions
            ' as in FeedbackPayInfo, so the two calls share their leading four fields.
            inValue.sWDBH = sWDBH
            inValue.Inpatient_sn = Inpatient_sn
            inValue.sBankCardNo = sBankCardNo
            inValue.sBankCardName = sBankCardName
            inValue.obligateOne = obligateOne
            inValue.obligateTwo = obligateTwo
            inValue.obligateThree = obligateThree
            inValue.obligateFour = obligateFour
            inValue.obligateFive = obligateFive
            Dim retVal As NhInterface.Normerel.SetBankInfoResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).SetBankInfo(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level FeedbackPayInfo. It returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FeedbackPayInfo(ByVal request As NhInterface.Normerel.FeedbackPayInfoRequest) As NhInterface.Normerel.FeedbackPayInfoResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.FeedbackPayInfo
            Return MyBase.Channel.FeedbackPayInfo(request)
        End Function
        
        ''' <summary>
        ''' ISPay and sBankPayMoney are text. The amount is sent in the caller's format, and no
        ''' relation between the two fields is checked here.
        ''' </summary>
        Public Function FeedbackPayInfo(ByVal sUsrID As String, ByVal sPwd As String, ByVal sWDBH As String, ByVal Inpatient_sn As String, ByVal ISPay As String, ByVal sBankPayMoney As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String) As String
            Dim inValue As NhInterface.Normerel.FeedbackPayInfoRequest = New NhInterface.Normerel.FeedbackPayInfoRequest()
            inValue.sUsrID = sUsrID
            inValue.sPwd = sPwd
            inValue.sWDBH = sWDBH
            inValue.Inpatient_sn = Inpatient_sn
            ' ISPay is text, not Boolean. Whatever flag value the caller passes is sent unchanged.
            inValue.ISPay = ISPay
            inValue.sBankPayMoney = sBankPayMoney
            inValue.obligateOne = obligateOne
            inValue.obligateTwo = obligateTwo
            inValue.obligateThree = obligateThree
            inValue.obligateFour = obligateFour
            inValue.obligateFive = obligateFive
            Dim retVal As NhInterface.Normerel.FeedbackPayInfoResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).FeedbackPayInfo(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-level GYBankSocket. It returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GYBankSocket(ByVal request As NhInterface.Normerel.GYBankSocketRequest) As NhInterface.Normerel.GYBankSocketResponse Implements NhInterface.Normerel.InpatientRedeemWebServiceImpPort.GYBankSocket
            Return MyBase.Channel.GYBankSocket(request)
        End Function
        
        ''' <summary>
        ''' iSocketPort is the only Integer here and is not range-checked. This client opens no
        ''' socket itself. Host, port and text are only fields of the web service request, and the
        ''' returned string comes from the service reply.
        ''' </summary>
        Public Function GYBankSocket(ByVal SocketHost As String, ByVal iSocketPort As Integer, ByVal sSocketStr As String) As String
            Dim inValue As NhInterface.Normerel.GYBankSocketRequest = New NhInterface.Normerel.GYBankSocketRequest()
            inValue.SocketHost = SocketHost
            ' iSocketPort is copied as is, so a value outside the usual port range, such as 70000,
            ' is sent as 70000 for the service to handle.
            inValue.iSocketPort = iSocketPort
            inValue.sSocketStr = sSocketStr
            Dim retVal As NhInterface.Normerel.GYBankSocketResponse = CType(Me,NhInterface.Normerel.InpatientRedeemWebServiceImpPort).GYBankSocket(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
