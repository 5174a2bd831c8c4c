Namespace Normerel
    
    ''' <summary>
    ''' This message is wrapped: the serializer writes an inpatientUpdate element in the service
    ''' namespace and puts every body member inside it, in the sequence of its Order value, 0 to 29.
    ''' The service reads the elements by that name and sequence, so changing the WrapperName, an
    ''' Order number or a field name changes what is sent. Each member is also marked Unqualified,
    ''' so the child elements carry no namespace even though the wrapper does. The debugger steps
    ''' over this class's code, and editors hide it from member lists by default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inpatientUpdate", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class inpatientUpdateRequest
        
        '''<summary>
        '''用户名
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userName As String
        
        '''<summary>
        '''密码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userPwd As String
        
        '''<summary>
        '''住院信息序列号
        '''(inpatientTransact接口返回的值)
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public inpatientSn As String
        
        '''<summary>
        '''医疗机构代码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hosOrgno As String
        
        '''<summary>
        '''住院号码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public inpatientNo As String
        
        '''<summary>
        '''身高
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public stature As String
        
        '''<summary>
        '''体重 单位kg
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public weight As String
        
        '''<summary>
        '''所有诊断编码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public icdAllNo As String
        
        '''<summary>
        '''第二诊断编码
        '''(其他诊断，以&#39;|&#39;
        '''分割)
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public secondIcdNo As String
        
        '''<summary>
        '''手术编码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public opsId As String
        
        '''<summary>
        '''治疗方式编码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=10),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public treatCode As String
        
        '''<summary>
        '''入院科室编码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=11),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public inOfficeId As String
        
        '''<summary>
        '''入科时间
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=12),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public officeDate As String
        
        '''<summary>
        '''治疗结果编码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=13),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public cureId As String
        
        '''<summary>
        '''并发症
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=14),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public complication As String
        
        '''<summary>
        '''转院(入)医院Idorgno
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=15),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public inHosId As String
        
        ''' <summary>
        ''' cureDoctor is sent at Order 16, between inHosId and bedNo. That Order value, not its
        ''' place among the declarations, decides where it appears in the message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=16),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public cureDoctor As String
        
        '''<summary>
        '''床号
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=17),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public bedNo As String
        
        '''<summary>
        '''病区编码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=18),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public sectionNo As String
        
        '''<summary>
        '''转科方式
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=19),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public turnMode As String
        
        '''<summary>
        '''转科科室
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=20),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public turnCode As String
        
        '''<summary>
        '''转科时间
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=21),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public turnDate As String
        
        '''<summary>
        '''发票号
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=22),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public ticketNo As String
        
        '''<summary>
        '''是否伤残知情
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=23),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public ministerNotice As String
        
        '''<summary>
        '''生育知情
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=24),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public procreateNotice As String
        
        '''<summary>
        '''预留字段1
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=25),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateOne As String
        
        '''<summary>
        '''预留字段2
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=26),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateTwo As String
        
        '''<summary>
        '''预留字段3
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=27),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateThree As String
        
        '''<summary>
        '''预留字段4
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=28),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFour As String
        
        '''<summary>
        '''预留字段5
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=29),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFive As String
        
        ''' <summary>
        ''' Lets the caller fill the fields one at a time. Any field that is not set stays Nothing
        ''' and is left out of the message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow the Order values exactly, from 0 for userName through 29 for
        ''' obligateFive. All 30 are Strings, so two swapped arguments still compile and silently
        ''' send each value under the other's element. Passing named arguments makes such a swap
        ''' visible.
        ''' </summary>
        Public Sub New(ByVal userName As String, ByVal userPwd As String, ByVal inpatientSn As String, ByVal hosOrgno As String, ByVal inpatientNo As String, ByVal stature As String, ByVal weight As String, ByVal icdAllNo As String, ByVal secondIcdNo As String, ByVal opsId As String, ByVal treatCode As String, ByVal inOfficeId As String, ByVal officeDate As String, ByVal cureId As String, ByVal complication As String, ByVal inHosId As String, ByVal cureDoctor As String, ByVal bedNo As String, ByVal sectionNo As String, ByVal turnMode As String, ByVal turnCode As String, ByVal turnDate As String, ByVal ticketNo As String, ByVal ministerNotice As String, ByVal procreateNotice As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
            MyBase.New
            Me.userName = userName
            Me.userPwd = userPwd
            Me.inpatientSn = inpatientSn
            Me.hosOrgno = hosOrgno
            Me.inpatientNo = inpatientNo
            Me.stature = stature
            Me.weight = weight
            Me.icdAllNo = icdAllNo
            Me.secondIcdNo = secondIcdNo
            Me.opsId = opsId
            Me.treatCode = treatCode
            Me.inOfficeId = inOfficeId
            Me.officeDate = officeDate
            Me.cureId = cureId
            Me.complication = complication
            Me.inHosId = inHosId
            Me.cureDoctor = cureDoctor
            Me.bedNo = bedNo
            Me.sectionNo = sectionNo
            Me.turnMode = turnMode
            Me.turnCode = turnCode
            Me.turnDate = turnDate
            Me.ticketNo = ticketNo
            Me.ministerNotice = ministerNotice
            Me.procreateNotice = procreateNotice
            Me.obligateOne = obligateOne
            Me.obligateTwo = obligateTwo
            Me.obligateThree = obligateThree
            Me.obligateFour = obligateFour
            Me.obligateFive = obligateFive
        End Sub
    End Class
    
    ''' <summary>
    ''' The answer comes back wrapped in an inpatientUpdateResponse element that holds a single
    ''' return element. It uses the inpatientRegisterResult type, so any change to that type also
    ''' changes how this answer is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inpatientUpdateResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class inpatientUpdateResponse
        
        ''' <summary>
        ''' Return is a Visual Basic keyword, so the field name is bracketed; the element in the
        ''' message is named return. If the answer has no return element, this stays Nothing, so
        ''' callers must check it before reading the result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As inpatientRegisterResult
        
        ''' <summary>
        ''' The serializer needs this parameterless constructor to create the response before it
        ''' fills return from the received message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds a response around an existing result; no message is read here.
        ''' </summary>
        Public Sub New(ByVal [return] As inpatientRegisterResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' This request follows the same wrapping rules as inpatientUpdateRequest, with the wrapper
    ''' leaveInpatientRegister and 17 members at Order 0 to 16. It names the hospital element
    ''' hospCode, where inpatientUpdate uses hosOrgno. Each name must match its own operation, so
    ''' the two requests cannot share one field name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="leaveInpatientRegister", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class leaveInpatientRegisterRequest
        
        '''<summary>
        '''用户名
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userName As String
        
        '''<summary>
        '''密码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userPwd As String
        
        '''<summary>
        '''医院编码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hospCode As String
        
        '''<summary>
        '''出院挂号序列号
        '''(inpatientTransact接口返回的值)
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public inpatientSn As String
        
        '''<summary>
        '''出院时间
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public leaveDate As String
        
        '''<summary>
        '''出院科室编码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public outOfficeId As String
        
        '''<summary>
        '''(转院)出院医院Idorgno
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public outHosId As String
        
        '''<summary>
        '''所有诊断编码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public icdAllNo As String
        
        '''<summary>
        '''治疗方式编码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public treatCode As String
        
        '''<summary>
        '''转科方式
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public turnMode As String
        
        '''<summary>
        '''转科代码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=10),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public turnCode As String
        
        '''<summary>
        '''转科时间
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=11),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public turnDate As String
        
        '''<summary>
        '''预留字段1
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=12),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateOne As String
        
        '''<summary>
        '''预留字段2
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=13),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateTwo As String
        
        '''<summary>
        '''预留字段3
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=14),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateThree As String
        
        '''<summary>
        '''预留字段4
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=15),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFour As String
        
        '''<summary>
        '''预留字段5
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=16),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFive As String
        
        ''' <summary>
        ''' Lets the caller fill the fields one at a time. Any field that is not set stays Nothing
        ''' and is left out of the message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow the Order values, from 0 for userName through 16 for obligateFive.
        ''' All 17 are Strings, so a swapped pair, such as turnCode and turnDate, still compiles and
        ''' sends each value under the wrong element.
        ''' </summary>
        Public Sub New(ByVal userName As String, ByVal userPwd As String, ByVal hospCode As String, ByVal inpatientSn As String, ByVal leaveDate As String, ByVal outOfficeId As String, ByVal outHosId As String, ByVal icdAllNo As String, ByVal treatCode As String, ByVal turnMode As String, ByVal turnCode As String, ByVal turnDate As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
            MyBase.New
            Me.userName = userName
            Me.userPwd = userPwd
            Me.hospCode = hospCode
            Me.inpatientSn = inpatientSn
            Me.leaveDate = leaveDate
            Me.outOfficeId = outOfficeId
            Me.outHosId = outHosId
            Me.icdAllNo = icdAllNo
            Me.treatCode = treatCode
            Me.turnMode = turnMode
            Me.turnCode = turnCode
            Me.turnDate = turnDate
            Me.obligateOne = obligateOne
            Me.obligateTwo = obligateTwo
            Me.obligateThree = obligateThree
            Me.obligateFour = obligateFour
            Me.obligateFive = obligateFive
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the answer to leaveInpatientRegister. It is wrapped in
    ''' leaveInpatientRegisterResponse, with a single return element of type
    ''' leaveInpatientRegisterResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="leaveInpatientRegisterResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class leaveInpatientRegisterResponse
        
        ''' <summary>
        ''' The field is bracketed because Return is a keyword. It stays Nothing when the answer
        ''' carries no return element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As leaveInpatientRegisterResult
        
        ''' <summary>
        ''' The serializer needs this constructor to create the response before filling it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As leaveInpatientRegisterResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' This request is wrapped in cancelLeaveInpatientRegister, with nine members at Order 0 to 8.
    ''' Besides the credentials, hospCode and the five reserved fields, the only record reference it
    ''' sends is inpatientSn.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelLeaveInpatientRegister", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cancelLeaveInpatientRegisterRequest
        
        '''<summary>
        '''用户名
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userName As String
        
        '''<summary>
        '''密码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userPwd As String
        
        '''<summary>
        '''医院编码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hospCode As String
        
        '''<summary>
        '''出院挂号序列号
        '''自动生成，去regOnlineOpt返回值
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public inpatientSn As String
        
        '''<summary>
        '''预留字段1
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateOne As String
        
        '''<summary>
        '''预留字段2
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateTwo As String
        
        '''<summary>
        '''预留字段3
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateThree As String
        
        '''<summary>
        '''预留字段4
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFour As String
        
        '''<summary>
        '''预留字段5
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFive As String
        
        ''' <summary>
        ''' Lets the caller fill the fields one at a time; any field left as Nothing is omitted from
        ''' the message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow Order 0 to 8. This signature has the same nine String parameters,
        ''' under the same names, as the cancelInpatientRedeemRequest constructor. A call meant for
        ''' one of them therefore compiles unchanged against the other, so check which class is
        ''' being built.
        ''' </summary>
        Public Sub New(ByVal userName As String, ByVal userPwd As String, ByVal hospCode As String, ByVal inpatientSn As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
            MyBase.New
            Me.userName = userName
            Me.userPwd = userPwd
            Me.hospCode = hospCode
            Me.inpatientSn = inpatientSn
            Me.obligateOne = obligateOne
            Me.obligateTwo = obligateTwo
            Me.obligateThree = obligateThree
            Me.obligateFour = obligateFour
            Me.obligateFive = obligateFive
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the answer to cancelLeaveInpatientRegister, wrapped in
    ''' cancelLeaveInpatientRegisterResponse with one return element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelLeaveInpatientRegisterResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cancelLeaveInpatientRegisterResponse
        
        ''' <summary>
        ''' The field is bracketed because Return is a keyword. It stays Nothing when the answer
        ''' carries no return element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As cancelLeaveInpatientRegisterResult
        
        ''' <summary>
        ''' The serializer needs this constructor to create the response before filling it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As cancelLeaveInpatientRegisterResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' This request is wrapped in creareInpatientRedeem, with 11 members at Order 0 to 10. This
    ''' wrapper name and the one on the response must match the service's element names letter for
    ''' letter as written. Renaming either one, even to a similar spelling, makes the messages no
    ''' longer match the operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="creareInpatientRedeem", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class creareInpatientRedeemRequest
        
        '''<summary>
        '''用户名
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userName As String
        
        '''<summary>
        '''密码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userPwd As String
        
        '''<summary>
        '''医院编码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hospCode As String
        
        '''<summary>
        '''住院序列号
        '''自动生成，去inpatientTransact返回值
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public inpatientSn As String
        
        '''<summary>
        '''退款票据号
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public redeemNo As String
        
        '''<summary>
        '''退款金额
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public minusMoney As String
        
        '''<summary>
        '''预留字段1
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateOne As String
        
        '''<summary>
        '''预留字段2
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateTwo As String
        
        '''<summary>
        '''预留字段3
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateThree As String
        
        '''<summary>
        '''预留字段4
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFour As String
        
        '''<summary>
        '''预留字段5
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=10),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFive As String
        
        ''' <summary>
        ''' Lets the caller fill the fields one at a time; any field left as Nothing is omitted from
        ''' the message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow Order 0 to 10. minusMoney is a String and is sent as the caller's
        ''' exact text, so 12.5 and 12.50 go out as two different strings. Nothing here rejects a
        ''' negative, empty or non-numeric amount. redeemNo and minusMoney are neighbouring String
        ''' parameters, so swapping them still compiles.
        ''' </summary>
        Public Sub New(ByVal userName As String, ByVal userPwd As String, ByVal hospCode As String, ByVal inpatientSn As String, ByVal redeemNo As String, ByVal minusMoney As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
            MyBase.New
            Me.userName = userName
            Me.userPwd = userPwd
            Me.hospCode = hospCode
            Me.inpatientSn = inpatientSn
            Me.redeemNo = redeemNo
            Me.minusMoney = minusMoney
            Me.obligateOne = obligateOne
            Me.obligateTwo = obligateTwo
            Me.obligateThree = obligateThree
            Me.obligateFour = obligateFour
            Me.obligateFive = obligateFive
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the answer to creareInpatientRedeem. Its wrapper name must match the service's
    ''' element exactly as written, just as on the request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="creareInpatientRedeemResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class creareInpatientRedeemResponse
        
        ''' <summary>
        ''' The field is bracketed because Return is a keyword. It stays Nothing when the answer
        ''' carries no return element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As creareInpatientRedeemResult
        
        ''' <summary>
        ''' The serializer needs this constructor to create the response before filling it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As creareInpatientRedeemResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' This request is wrapped in cancelInpatientRedeem, with nine members at Order 0 to 8. Unlike
    ''' creareInpatientRedeemRequest, it sends no redeemNo and no amount. Its only record reference
    ''' is inpatientSn.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelInpatientRedeem", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cancelInpatientRedeemRequest
        
        '''<summary>
        '''用户名
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userName As String
        
        '''<summary>
        '''密码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userPwd As String
        
        '''<summary>
        '''医院编码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hospCode As String
        
        '''<summary>
        '''住院序列号
        '''自动生成，去inpatientTransact返回值
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public inpatientSn As String
        
        '''<summary>
        '''预留字段1
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateOne As String
        
        '''<summary>
        '''预留字段2
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateTwo As String
        
        '''<summary>
        '''预留字段3
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateThree As String
        
        '''<summary>
        '''预留字段4
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFour As String
        
        '''<summary>
        '''预留字段5
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFive As String
        
        ''' <summary>
        ''' Lets the caller fill the fields one at a time; any field left as Nothing is omitted from
        ''' the message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow Order 0 to 8. This signature has the same shape and names as the
        ''' cancelLeaveInpatientRegisterRequest constructor, so a call meant for one compiles
        ''' against the other. The two differ only in the wrapper they send.
        ''' </summary>
        Public Sub New(ByVal userName As String, ByVal userPwd As String, ByVal hospCode As String, ByVal inpatientSn As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
            MyBase.New
            Me.userName = userName
            Me.userPwd = userPwd
            Me.hospCode = hospCode
            Me.inpatientSn = inpatientSn
            Me.obligateOne = obligateOne
            Me.obligateTwo = obligateTwo
            Me.obligateThree = obligateThree
            Me.obligateFour = obligateFour
            Me.obligateFive = obligateFive
        End Sub
    End Class
End Namespace
