' Defines the wrapped SOAP message contracts that a WCF client sends and receives for several
' inpatient and fee-class operations. Each request class's public fields become child elements of
' one wrapper element named by its contract, and they are written in ascending Order value. Each
' response class wraps a single element named return that holds the operation's result. The
' parameterless constructors let the serializer create instances when it reads a message, and the
' parameterized ones let a caller fill every field in one call, in Order sequence. The classes
' share no state and do no validation of their own.
Imports System.CodeDom.Compiler
Imports System.ServiceModel

Namespace Normerel

''' <summary>
''' Response wrapper for the fee class download call. Because IsWrapped is true, its body member is
''' read from inside a wrapper element named feeClassDownResponse, not from the top of the SOAP
''' body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="feeClassDownResponse",  _
    WrapperNamespace:="http://webservice.cmis.taiyang.com/", IsWrapped:=true)>  _
Public Class feeClassDownResponse
    
    ''' <summary>
    ''' The array is read from an element named return, since XmlArray gives no element name, and
    ''' each FeeClass item comes from a child element named list in the item namespace. If the
    ''' return element is missing, the field stays Nothing. An empty return element gives an array
    ''' with no items, so callers should handle both cases.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=0),  _
     System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute("list", [Namespace]:="http://com.taiyang.cmis.webservice.dto.feeClassList")>  _
    Public [return]() As FeeClass
    
    ''' <summary>
    ''' The serializer needs this public parameterless constructor to create the instance before it
    ''' fills the field from the incoming message.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The caller's array reference is stored as is. Later changes to that array's items therefore
    ''' show up in this message object.
    ''' </summary>
    Public Sub New(ByVal [return]() As FeeClass)
        MyBase.New
        Me.[return] = [return]
    End Sub
End Class

''' <summary>
''' Request body for the inpatient info lookup. Unlike the register, cancel and seek requests, it
''' carries hosCode and loginName and has no password field.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getInpatientInfo",  _
    WrapperNamespace:="http://webservice.cmis.taiyang.com/", IsWrapped:=true)>  _
Public Class getInpatientInfoRequest
    
    ''' <summary>
    ''' Order 0 puts hosCode first inside the getInpatientInfo wrapper. The field name is also the
    ''' element name, so renaming the field changes what goes on the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public hosCode As String
    
    ''' <summary>
    ''' Order 1 means this element always follows hosCode, whatever order the fields are assigned
    ''' in.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public loginName As String
    
    ''' <summary>
    ''' If inpatientNo is Nothing, the XmlSerializer omits the element, because the attribute does
    ''' not set IsNullable. The service then sees no element at all, not an empty one.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=2),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public inpatientNo As String
    
    ''' <summary>
    ''' Used when the object is created for deserialization. All three fields start as Nothing until
    ''' the message or the caller sets them.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameter order matches the Order values 0, 1 and 2, so positional arguments line up
    ''' with the element sequence.
    ''' </summary>
    Public Sub New(ByVal hosCode As String, ByVal loginName As String, ByVal inpatientNo As String)
        MyBase.New
        Me.hosCode = hosCode
        Me.loginName = loginName
        Me.inpatientNo = inpatientNo
    End Sub
End Class

''' <summary>
''' Registration request with 32 string body members, Order 0 through 31. Every value, including
''' height, weight and dates, is sent as text exactly as given, with no formatting or parsing here.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="inpatientRegister",  _
    WrapperNamespace:="http://webservice.cmis.taiyang.com/", IsWrapped:=true)>  _
Public Class inpatientRegisterRequest
    
    ''' <summary>
    ''' userName and userPwd travel as ordinary body elements at Order 0 and 1, and each call
    ''' carries them again.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public userName As String
    
    ''' <summary>
    ''' The password is written into the message body as plain element text. This class does not
    ''' encode or transform it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public userPwd As String
    
    ''' <summary>
    ''' This member is named hosOrgno, while the cancel and seek requests use hospCode for their
    ''' third element. Each name must match what the service expects for that operation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=2),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public hosOrgno As String
    
    ''' <summary>
    ''' Same element name as in getInpatientInfoRequest, but here it sits at Order 3 inside the
    ''' inpatientRegister wrapper instead of at Order 2.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=3),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public inpatientNo As String
    
    ''' <summary>
    ''' centerNo comes right after inpatientNo at Order 4. The seek request places centerNo before
    ''' inpatientNo, so the two contracts must not be assumed to share a layout.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=4),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public centerNo As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=5),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public familySysno As String
    
    ''' <summary>
    ''' The element name is memberSysno, with a lowercase n. XML element names are case-sensitive,
    ''' so this is a different name from memberSysNo in the seek request.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=6),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public memberSysno As String
    
    ''' <summary>
    ''' stature and weight are strings, so units and number format are up to the caller. For
    ''' example, a value of "170" is sent as the text 170, unchanged.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=7),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public stature As String
    
    ''' <summary>
    ''' Order 8 places weight directly after stature (Order 7). Inserting a new member means
    ''' renumbering every later Order value to keep the sequence the service expects.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=8),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public weight As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=9),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public icdAllNo As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=10),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public secondIcdNo As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=11),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public opsId As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=12),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public treatCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=13),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public inOfficeId As String
    
    ''' <summary>
    ''' officeDate is a plain string, so the date text goes out in whatever format the caller
    ''' supplies. No DateTime conversion takes place.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=14),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public officeDate As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=15),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public cureId As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=16),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public complication As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=17),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public inHosId As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=18),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public cureDoctor As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=19),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public bedNo As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=20),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public sectionNo As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=21),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public turnMode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=22),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public turnCode As String
    
    ''' <summary>
    ''' turnDate, like officeDate, is passed through untouched as text.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=23),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public turnDate As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=24),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public ticketNo As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=25),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public ministerNotice As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=26),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public procreateNotice As String
    
    ''' <summary>
    ''' obligateOne through obligateFive take Order 27 to 31 at the end of the body. Leaving them
    ''' Nothing drops their elements from the message.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=27),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public obligateOne As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=28),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public obligateTwo As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=29),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public obligateThree As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=30),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public obligateFour As String
    
    ''' <summary>
    ''' Order 31 is the highest value in this contract, so obligateFive is always the last element
    ''' inside the inpatientRegister wrapper.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=31),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public obligateFive As String
    
    ''' <summary>
    ''' Needed by the serializer. With it, a caller can also set only the fields it needs and leave
    ''' the others Nothing, so they are omitted.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The 32 parameters appear in Order sequence, so the Nth argument fills the element with Order
    ''' N-1. Every parameter is a String, so swapped arguments still compile but send the values
    ''' under the wrong element names.
    ''' </summary>
    Public Sub New(ByVal userName As String, ByVal userPwd As String, ByVal hosOrgno As String, ByVal inpatientNo As String, ByVal centerNo As String, ByVal familySysno As String, ByVal memberSysno As String, ByVal stature As String, ByVal weight As String, ByVal icdAllNo As String, ByVal secondIcdNo As String, ByVal opsId As String, ByVal treatCode As String, ByVal inOfficeId As String, ByVal officeDate As String, ByVal cureId As String, ByVal complication As String, ByVal inHosId As String, ByVal cureDoctor As String, ByVal bedNo As String, ByVal sectionNo As String, ByVal turnMode As String, ByVal turnCode As String, ByVal turnDate As String, ByVal ticketNo As String, ByVal ministerNotice As String, ByVal procreateNotice As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
        MyBase.New
        ' Each assignment copies one argument into the field of the same name. A Nothing argument
        ' leaves that field Nothing, and its element is then omitted.
        Me.userName = userName
        Me.userPwd = userPwd
        Me.hosOrgno = hosOrgno
        Me.inpatientNo = inpatientNo
        Me.centerNo = centerNo
        Me.familySysno = familySysno
        Me.memberSysno = memberSysno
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
        ' Assignment order has no effect on the wire, because the Order values on the fields
        ' decide element sequence.
        Me.obligateFive = obligateFive
    End Sub
End Class

''' <summary>
''' Response wrapper for inpatientRegister. It exposes the result through a single return member
''' read from inside the inpatientRegisterResponse wrapper.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="inpatientRegisterResponse",  _
    WrapperNamespace:="http://webservice.cmis.taiyang.com/", IsWrapped:=true)>  _
Public Class inpatientRegisterResponse
    
    ''' <summary>
    ''' The element name is return because the VB keyword is escaped with brackets. If the element
    ''' is missing from the reply, the field stays Nothing, so callers should check it before
    ''' reading any members.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public [return] As inpatientRegisterResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given result object directly. No copy is made here.
    ''' </summary>
    Public Sub New(ByVal [return] As inpatientRegisterResult)
        MyBase.New
        Me.[return] = [return]
    End Sub
End Class

''' <summary>
''' Cancellation request. It names the registration by hospCode and inpatientSn, not by the
''' inpatientNo used in the register request.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="cancelInpatientRegister",  _
    WrapperNamespace:="http://webservice.cmis.taiyang.com/", IsWrapped:=true)>  _
Public Class cancelInpatientRegisterRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public userName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public userPwd As String
    
    ''' <summary>
    ''' hospCode is the third element here. In the register request, hosOrgno holds that position.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=2),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public hospCode As String
    
    ''' <summary>
    ''' inpatientSn identifies the registration to cancel. The class accepts any string, including
    ''' Nothing, which leaves the element out entirely.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=3),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public inpatientSn As String
    
    ''' <summary>
    ''' cancelCause at Order 4 comes right before the five obligate elements at Order 5 to 9.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=4),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public cancelCause As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=5),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public obligateOne As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=6),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public obligateTwo As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=7),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public obligateThree As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=8),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public obligateFour As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=9),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public obligateFive As String
    
    ''' <summary>
    ''' Parameterless constructor for the serializer. Every field starts as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The ten parameters follow Order 0 to 9. As in the register request, all are strings, so
    ''' argument position is the only thing that ties a value to its element.
    ''' </summary>
    Public Sub New(ByVal userName As String, ByVal userPwd As String, ByVal hospCode As String, ByVal inpatientSn As String, ByVal cancelCause As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
        MyBase.New
        Me.userName = userName
        Me.userPwd = userPwd
        Me.hospCode = hospCode
        Me.inpatientSn = inpatientSn
        Me.cancelCause = cancelCause
        Me.obligateOne = obligateOne
        Me.obligateTwo = obligateTwo
        Me.obligateThree = obligateThree
        Me.obligateFour = obligateFour
        Me.obligateFive = obligateFive
    End Sub
End Class

''' <summary>
''' Response wrapper for cancelInpatientRegister. It has the same shape as the other responses but a
''' different result type.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="cancelInpatientRegisterResponse",  _
    WrapperNamespace:="http://webservice.cmis.taiyang.com/", IsWrapped:=true)>  _
Public Class cancelInpatientRegisterResponse
    
    ''' <summary>
    ''' A missing return element leaves this field Nothing rather than raising an error here.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public [return] As cancelInpatientRegisterResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given result reference as is.
    ''' </summary>
    Public Sub New(ByVal [return] As cancelInpatientRegisterResult)
        MyBase.New
        Me.[return] = [return]
    End Sub
End Class

''' <summary>
''' Registration lookup request. It identifies the registration by memberSysNo, centerNo and
''' inpatientNo, after the same credentials used for the register and cancel calls.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="inpatientRegisterSeek",  _
    WrapperNamespace:="http://webservice.cmis.taiyang.com/", IsWrapped:=true)>  _
Public Class inpatientRegisterSeekRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public userName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public userPwd As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=2),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public hospCode As String
    
    ''' <summary>
    ''' memberSysNo has an uppercase N, unlike memberSysno in the register request. Changing either
    ''' spelling changes the element name the service receives.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=3),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public memberSysNo As String
    
    ''' <summary>
    ''' Here centerNo is at Order 4, before inpatientNo at Order 5. This is the reverse of their
    ''' order in the register request.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=4),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public centerNo As String
    
    ''' <summary>
    ''' inpatientNo is the sixth element. Leaving it Nothing omits it, so the service gets only the
    ''' other identifiers.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=5),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public inpatientNo As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=6),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public obligateOne As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=7),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public obligateTwo As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=8),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public obligateThree As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=9),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public obligateFour As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=10),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public obligateFive As String
    
    ''' <summary>
    ''' Parameterless constructor required to build the object when a message is read.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Eleven parameters in Order sequence 0 to 10. memberSysNo comes fourth and inpatientNo sixth,
    ''' matching their Order values.
    ''' </summary>
    Public Sub New(ByVal userName As String, ByVal userPwd As String, ByVal hospCode As String, ByVal memberSysNo As String, ByVal centerNo As String, ByVal inpatientNo As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
        MyBase.New
        Me.userName = userName
        Me.userPwd = userPwd
        Me.hospCode = hospCode
        Me.memberSysNo = memberSysNo
        Me.centerNo = centerNo
        Me.inpatientNo = inpatientNo
        Me.obligateOne = obligateOne
        Me.obligateTwo = obligateTwo
        Me.obligateThree = obligateThree
        Me.obligateFour = obligateFour
        Me.obligateFive = obligateFive
    End Sub
End Class

''' <summary>
''' Response wrapper for inpatientRegisterSeek. Its single return member is read from inside the
''' inpatientRegisterSeekResponse wrapper.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="inpatientRegisterSeekResponse",  _
    WrapperNamespace:="http://webservice.cmis.taiyang.com/", IsWrapped:=true)>  _
Public Class inpatientRegisterSeekResponse
    
    ''' <summary>
    ''' Holds the lookup result. If the reply has no return element, this stays Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.taiyang.com/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public [return] As inpatientRegisterSeekResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given result reference directly to the return field.
    ''' </summary>
    Public Sub New(ByVal [return] As inpatientRegisterSeekResult)
        MyBase.New
        Me.[return] = [return]
    End Sub
End Class
End Namespace
