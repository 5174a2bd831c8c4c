Option Strict On
Option Explicit On


Namespace Normerel
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="inpRegister", WrapperNamespace:="http://webservice.cmis.gartalor.com/")>  _
    Public Class inpRegisterRequest
        
        ''' <summary>
        ''' Order values 0 to 34 fix the sequence of the child elements in the request body.
        ''' Changing one Order value, or giving two fields the same value, reorders the XML the
        ''' service receives. Unqualified form writes each child without a namespace, while the
        ''' wrapper keeps its namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public opType As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public inpatientSn As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hosOrgno As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public inpatientNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public centerNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public memberName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public familySysno As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public memberSysno As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public countryTeamCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public sexId As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=10),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public idcardNo As String
        
        ''' <summary>
        ''' Every field is String, including numeric ones such as age and days, so nothing here
        ''' checks or formats numbers or dates. The caller's text is sent exactly as given, so an
        ''' age of 45 goes out as the element text "45".
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=11),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public age As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=12),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public bookno As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=13),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public cardNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=14),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public icdAllNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=15),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public opsId As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=16),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public inOfficeId As String
        
        ''' <summary>
        ''' Like leaveDate and turnDate, this date is plain text; no date type or format is enforced
        ''' by this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=17),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public officeDate As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=18),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public cureId As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=19),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public inHosId As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=20),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public cureDoctor As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=21),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public bedNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=22),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public sectionNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=23),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public leaveDate As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=24),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public days As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=25),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public outOfficeId As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=26),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public outHosId As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=27),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public turnOp As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=28),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public turnOrgNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=29),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public turnDate As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=30),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public ticketNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=31),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public ministerNotice As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=32),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public procreateNotice As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=33),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public operateEmpSysno As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=34),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hosLevelId As String
        
        ''' <summary>
        ''' The parameterless constructor leaves every field Nothing. Because no XmlElement here
        ''' sets IsNullable, the XmlSerializer omits a Nothing field from the XML rather than
        ''' sending an empty or nil element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The 35 parameters are positional and all String, in the same order as the Order values.
        ''' Option Strict cannot catch two arguments passed in swapped positions, so a mix-up
        ''' compiles and sends values in the wrong elements.
        ''' </summary>
        Public Sub New(ByVal opType As String, ByVal inpatientSn As String, ByVal hosOrgno As String, ByVal inpatientNo As String, ByVal centerNo As String, ByVal memberName As String, ByVal familySysno As String, ByVal memberSysno As String, ByVal countryTeamCode As String, ByVal sexId As String, ByVal idcardNo As String, ByVal age As String, ByVal bookno As String, ByVal cardNo As String, ByVal icdAllNo As String, ByVal opsId As String, ByVal inOfficeId As String, ByVal officeDate As String, ByVal cureId As String, ByVal inHosId As String, ByVal cureDoctor As String, ByVal bedNo As String, ByVal sectionNo As String, ByVal leaveDate As String, ByVal days As String, ByVal outOfficeId As String, ByVal outHosId As String, ByVal turnOp As String, ByVal turnOrgNo As String, ByVal turnDate As String, ByVal ticketNo As String, ByVal ministerNotice As String, ByVal procreateNotice As String, ByVal operateEmpSysno As String, ByVal hosLevelId As String)
            MyBase.New
            Me.opType = opType
            Me.inpatientSn = inpatientSn
            Me.hosOrgno = hosOrgno
            Me.inpatientNo = inpatientNo
            Me.centerNo = centerNo
            Me.memberName = memberName
            Me.familySysno = familySysno
            Me.memberSysno = memberSysno
            Me.countryTeamCode = countryTeamCode
            Me.sexId = sexId
            Me.idcardNo = idcardNo
            Me.age = age
            Me.bookno = bookno
            Me.cardNo = cardNo
            Me.icdAllNo = icdAllNo
            Me.opsId = opsId
            Me.inOfficeId = inOfficeId
            Me.officeDate = officeDate
            Me.cureId = cureId
            Me.inHosId = inHosId
            Me.cureDoctor = cureDoctor
            Me.bedNo = bedNo
            Me.sectionNo = sectionNo
            Me.leaveDate = leaveDate
            Me.days = days
            Me.outOfficeId = outOfficeId
            Me.outHosId = outHosId
            Me.turnOp = turnOp
            Me.turnOrgNo = turnOrgNo
            Me.turnDate = turnDate
            Me.ticketNo = ticketNo
            Me.ministerNotice = ministerNotice
            Me.procreateNotice = procreateNotice
            Me.operateEmpSysno = operateEmpSysno
            Me.hosLevelId = hosLevelId
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply is read from an inpRegisterResponse wrapper in the same namespace. Its single
    ''' child element is named return.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="inpRegisterResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/")>  _
    Public Class inpRegisterResponse
        
        ''' <summary>
        ''' The brackets are needed because return is a reserved word in Visual Basic. The XML
        ''' element name stays "return". If the reply lacks that element, this field stays Nothing,
        ''' so callers should test for Nothing before parsing the text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single reply field; the parameterless constructor above leaves it Nothing.
        ''' </summary>
        Public Sub New(ByVal [return] As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries one fee detail line per call as 19 scalar fields under an inpDetailInput wrapper.
    ''' Sending several lines means building and sending several of these requests.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="inpDetailInput", WrapperNamespace:="http://webservice.cmis.gartalor.com/")>  _
    Public Class inpDetailInputRequest
        
        ''' <summary>
        ''' Order values 0 to 18 set the element sequence, and unqualified form is used as in
        ''' inpRegisterRequest. Renumbering changes the XML the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public opType As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public inpatientSn As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public centerNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public inpatientRxno As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public detailId As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hiscode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public insureId As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public classId As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public name As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public spec As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=10),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public unit As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=11),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public conf As String
        
        ''' <summary>
        ''' price, quantity, money and factMoney are independent strings. This class does not derive
        ''' money from price and quantity or check them against each other; each value is sent as
        ''' the caller set it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=12),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public price As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=13),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public quantity As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=14),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public money As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=15),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public factMoney As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=16),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public useDate As String
        
        ''' <summary>
        ''' enableRatio and enableMoney are also plain text, with no numeric range or format applied
        ''' here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=17),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public enableRatio As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=18),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public enableMoney As String
        
        ''' <summary>
        ''' A request built with this constructor sends only the fields that are assigned afterward;
        ''' any field left Nothing is omitted from the XML.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The 19 positional String parameters follow the Order sequence. Swapped arguments compile
        ''' silently because every parameter has the same type.
        ''' </summary>
        Public Sub New(ByVal opType As String, ByVal inpatientSn As String, ByVal centerNo As String, ByVal inpatientRxno As String, ByVal detailId As String, ByVal hiscode As String, ByVal insureId As String, ByVal classId As String, ByVal name As String, ByVal spec As String, ByVal unit As String, ByVal conf As String, ByVal price As String, ByVal quantity As String, ByVal money As String, ByVal factMoney As String, ByVal useDate As String, ByVal enableRatio As String, ByVal enableMoney As String)
            MyBase.New
            Me.opType = opType
            Me.inpatientSn = inpatientSn
            Me.centerNo = centerNo
            Me.inpatientRxno = inpatientRxno
            Me.detailId = detailId
            Me.hiscode = hiscode
            Me.insureId = insureId
            Me.classId = classId
            Me.name = name
            Me.spec = spec
            Me.unit = unit
            Me.conf = conf
            Me.price = price
            Me.quantity = quantity
            Me.money = money
            Me.factMoney = factMoney
            Me.useDate = useDate
            Me.enableRatio = enableRatio
            Me.enableMoney = enableMoney
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply wrapper is inpDetailInputResponse with a single string child named return.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="inpDetailInputResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/")>  _
    Public Class inpDetailInputResponse
        
        ''' <summary>
        ''' The reply text is returned unparsed; any meaning inside it is left to the caller. It
        ''' stays Nothing if the element is absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapped as calculate, with three children in Order 0 to 2: inpatientSn, centerNo, redeemId.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="calculate", WrapperNamespace:="http://webservice.cmis.gartalor.com/")>  _
    Public Class calculateRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public inpatientSn As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public centerNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public redeemId As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order matches the Order values: inpatientSn, centerNo, redeemId.
        ''' </summary>
        Public Sub New(ByVal inpatientSn As String, ByVal centerNo As String, ByVal redeemId As String)
            MyBase.New
            Me.inpatientSn = inpatientSn
            Me.centerNo = centerNo
            Me.redeemId = redeemId
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapped as inpPay. Unlike the other requests, this one identifies its target with the field
    ''' named no, not inpatientSn. A caller cannot reuse an inpatientSn-based builder without
    ''' mapping that value to no.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="inpPay", WrapperNamespace:="http://webservice.cmis.gartalor.com/")>  _
    Public Class inpPayRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public no As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public centerNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public redeemId As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public redeemEmpsysno As String
        
        ''' <summary>
        ''' redeemDate and acceptDate are plain strings, so no date format is enforced on the client
        ''' side.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public redeemDate As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public acceptMan As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public acceptDate As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public redeemOrgno As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Eight positional String parameters in Order sequence 0 to 7; swapping redeemDate and
        ''' acceptDate, for example, still compiles.
        ''' </summary>
        Public Sub New(ByVal no As String, ByVal centerNo As String, ByVal redeemId As String, ByVal redeemEmpsysno As String, ByVal redeemDate As String, ByVal acceptMan As String, ByVal acceptDate As String, ByVal redeemOrgno As String)
            MyBase.New
            Me.no = no
            Me.centerNo = centerNo
            Me.redeemId = redeemId
            Me.redeemEmpsysno = redeemEmpsysno
            Me.redeemDate = redeemDate
            Me.acceptMan = acceptMan
            Me.acceptDate = acceptDate
            Me.redeemOrgno = redeemOrgno
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply wrapper is inpPayResponse with one child, return.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="inpPayResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/")>  _
    Public Class inpPayResponse
        
        ''' <summary>
        ''' Unlike the other replies, return here is the complex type inpatientPayResult, not a
        ''' string. It is deserialized from the return element and stays Nothing if that element is
        ''' missing, so read its members only after checking it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As inpatientPayResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given result reference directly.
        ''' </summary>
        Public Sub New(ByVal [return] As inpatientPayResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Declares no body members, so the reply is the bare inpSingleCancelFeeResponse wrapper and
    ''' carries no data back. A call that returns without a fault is the only outcome a caller can
    ''' observe.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="inpSingleCancelFeeResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/")>  _
    Public Class inpSingleCancelFeeResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as inpSingleCancelFeeResponse: an empty inpCancelFeeResponse wrapper, so a
    ''' successful call yields nothing to inspect.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="inpCancelFeeResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/")>  _
    Public Class inpCancelFeeResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapped as inpDetailSeek with two children, inpatientSn at Order 0 and centerNo at Order 1.
    ''' Leaving either Nothing omits that element from the request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=true, WrapperName:="inpDetailSeek", WrapperNamespace:="http://webservice.cmis.gartalor.com/")>  _
    Public Class inpDetailSeekRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public inpatientSn As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public centerNo As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order is inpatientSn then centerNo; both are String, so swapping them is not
        ''' caught at compile time.
        ''' </summary>
        Public Sub New(ByVal inpatientSn As String, ByVal centerNo As String)
            MyBase.New
            Me.inpatientSn = inpatientSn
            Me.centerNo = centerNo
        End Sub
    End Class
    
End Namespace
