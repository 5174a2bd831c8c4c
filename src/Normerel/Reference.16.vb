Imports System.Xml.Serialization
Imports System.ComponentModel
Imports System.ServiceModel


Namespace Normerel
    
    '''<summary>
    '''撤销出院确认接口
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelInpatientRedeemResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cancelInpatientRedeemResponse
        
        '''<summary>
        '''return
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As cancelInpatientRedeemResult
        
        ''' <summary>
        ''' Deserialization creates the response through this parameterless constructor before
        ''' filling return. Removing it or changing its signature stops replies from being read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''使用所有必需的参数初始化 cancelInpatientRedeemResponse 类的新实例。
        '''</summary>
        Public Sub New(ByVal [return] As cancelInpatientRedeemResult)
            MyBase.New
            ' The field name is bracketed because Return is a Visual Basic keyword. The element on
            ' the wire is still named return, and the result object is shared with the caller, not
            ' copied.
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the wrapped request for the inpatientPay operation. The body is a single
    ''' inpatientPay element in the service namespace, with the fields below inside it in Order
    ''' sequence. Because Form is Unqualified, those child elements carry no namespace of their own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inpatientPay", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class inpatientPayRequest
        
        '''<summary>
        '''userName
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userName As String
        
        '''<summary>
        '''password
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userPwd As String
        
        '''<summary>
        '''hospCode
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hospCode As String
        
        '''<summary>
        '''inpatientSn
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public inpatientSn As String
        
        '''<summary>
        '''redeemNo
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public redeemNo As String
        
        '''<summary>
        '''minusMoney
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public minusMoney As String
        
        '''<summary>
        '''acceptMan
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public acceptMan As String
        
        '''<summary>
        '''phone
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public phone As String
        
        '''<summary>
        '''invoiceNo
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public invoiceNo As String
        
        '''<summary>
        '''obligateOne
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateOne As String
        
        '''<summary>
        '''obligateTwo
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=10),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateTwo As String
        
        '''<summary>
        '''obligateThree
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=11),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateThree As String
        
        '''<summary>
        '''obligateFour
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=12),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFour As String
        
        '''<summary>
        '''obligateFive
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=13),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFive As String
        
        ''' <summary>
        ''' With this constructor, callers can set the fields one at a time. Any field never set
        ''' stays Nothing and is left out of the message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''使用所有必需的参数初始化 inpatientPayRequest 类的新实例。
        '''</summary>
        Public Sub New(ByVal userName As String, ByVal userPwd As String, ByVal hospCode As String, ByVal inpatientSn As String, ByVal redeemNo As String, ByVal minusMoney As String, ByVal acceptMan As String, ByVal phone As String, ByVal invoiceNo As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
            ' The fourteen String parameters follow the same sequence as the Order values 0 to 13.
            ' Passing two of them in the wrong order compiles without complaint and sends each
            ' value under the other's name.
            MyBase.New
            Me.userName = userName
            Me.userPwd = userPwd
            Me.hospCode = hospCode
            Me.inpatientSn = inpatientSn
            Me.redeemNo = redeemNo
            ' The amount travels as text. Nothing here parses, rounds or range-checks it, so the
            ' service receives exactly the string that is passed.
            Me.minusMoney = minusMoney
            Me.acceptMan = acceptMan
            Me.phone = phone
            ' acceptMan, phone and invoiceNo take Order 6 to 8, which moves the five obligate
            ' fields to Order 9 to 13. inpatientCalculateRequest shares the first six fields but
            ' puts its obligate fields at 6 to 10, so the two argument lists cannot be reused for
            ' each other past minusMoney.
            Me.invoiceNo = invoiceNo
            ' A field left as Nothing is omitted from the message by XmlSerializer, while an empty
            ' string is sent as an empty element. The service can therefore see these two cases
            ' differently.
            Me.obligateOne = obligateOne
            Me.obligateTwo = obligateTwo
            Me.obligateThree = obligateThree
            Me.obligateFour = obligateFour
            Me.obligateFive = obligateFive
        End Sub
    End Class
    
    '''<summary>
    '''撤销住院结算返回信息
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelInpatientPayResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cancelInpatientPayResponse
        
        '''<summary>
        '''return
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As cancelInpatientPayResult
        
        ''' <summary>
        ''' Deserialization builds the response through this parameterless constructor, so it must
        ''' remain public and take no arguments.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''使用所有必需的参数初始化 cancelInpatientPayResponse 类的新实例。
        '''</summary>
        Public Sub New(ByVal [return] As cancelInpatientPayResult)
            MyBase.New
            ' The result object is kept by reference, so the caller and this response share the
            ' same instance.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<summary>
    '''住院预算接口
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inpatientCalculate", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class inpatientCalculateRequest
        
        '''<summary>
        '''userName
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userName As String
        
        '''<summary>
        '''password
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userPwd As String
        
        '''<summary>
        '''hospCode
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hospCode As String
        
        '''<summary>
        '''inpatientSn
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public inpatientSn As String
        
        '''<summary>
        '''redeemNo
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public redeemNo As String
        
        '''<summary>
        '''minusMoney
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public minusMoney As String
        
        '''<summary>
        '''obligateOne
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateOne As String
        
        '''<summary>
        '''obligateTwo
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateTwo As String
        
        '''<summary>
        '''obligateThree
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateThree As String
        
        '''<summary>
        '''obligateFour
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFour As String
        
        '''<summary>
        '''obligateFive
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=10),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFive As String
        
        ''' <summary>
        ''' Fields not assigned after this constructor remain Nothing, and XmlSerializer leaves them
        ''' out of the message instead of sending empty elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''使用所有必需的参数初始化 inpatientCalculateRequest 类的新实例。
        '''</summary>
        Public Sub New(ByVal userName As String, ByVal userPwd As String, ByVal hospCode As String, ByVal inpatientSn As String, ByVal redeemNo As String, ByVal minusMoney As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
            ' The eleven String parameters follow the Order values 0 to 10. Swapping two arguments
            ' compiles without complaint and puts each value under the other element's name.
            MyBase.New
            Me.userName = userName
            Me.userPwd = userPwd
            Me.hospCode = hospCode
            Me.inpatientSn = inpatientSn
            Me.redeemNo = redeemNo
            ' As in inpatientPayRequest, the amount is sent as the given text, with no parsing or
            ' range check.
            Me.minusMoney = minusMoney
            ' Here the obligate fields sit at Order 6 to 10 because this request has no acceptMan,
            ' phone or invoiceNo.
            Me.obligateOne = obligateOne
            Me.obligateTwo = obligateTwo
            Me.obligateThree = obligateThree
            Me.obligateFour = obligateFour
            Me.obligateFive = obligateFive
        End Sub
    End Class
    
    '''<summary>
    '''住院预算返回信息
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inpatientCalculateResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class inpatientCalculateResponse
        
        '''<summary>
        '''return
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As inpatientCalculateResult
        
        ''' <summary>
        ''' Deserialization builds the response through this parameterless constructor, so it must
        ''' remain public and take no arguments.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''使用所有必需的参数初始化 inpatientCalculateResponse 类的新实例。
        '''</summary>
        Public Sub New(ByVal [return] As inpatientCalculateResult)
            MyBase.New
            ' The result object is kept by reference, so the caller and this response share the
            ' same instance.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<summary>
    '''异地核报类型参数下载接口
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="redeemTypeDownLoad", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class redeemTypeDownLoadRequest
        
        '''<summary>
        '''hospCode
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hospCode As String
        
        '''<summary>
        '''loginName
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public loginName As String
        
        '''<summary>
        '''runYear
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public runYear As String
        
        '''<summary>
        '''obligateOne
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateOne As String
        
        '''<summary>
        '''obligateTwo
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateTwo As String
        
        '''<summary>
        '''obligateThree
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateThree As String
        
        '''<summary>
        '''obligateFour
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFour As String
        
        '''<summary>
        '''obligateFive
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFive As String
        
        ''' <summary>
        ''' Fields not assigned after this constructor stay Nothing and are omitted from the
        ''' request. That includes loginName, which is the only login field this request has.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''使用所有必需的参数初始化 redeemTypeDownLoadRequest 类的新实例。
        '''</summary>
        Public Sub New(ByVal hospCode As String, ByVal loginName As String, ByVal runYear As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
            ' Unlike the other requests, this one begins with hospCode and carries loginName with
            ' no password field. Every parameter is a String, so swapping two arguments still
            ' compiles but sends each value under the wrong element name.
            MyBase.New
            Me.hospCode = hospCode
            Me.loginName = loginName
            ' runYear is a String, so no year format or range is enforced. The value is written
            ' out as given.
            Me.runYear = runYear
            Me.obligateOne = obligateOne
            Me.obligateTwo = obligateTwo
            Me.obligateThree = obligateThree
            Me.obligateFour = obligateFour
            Me.obligateFive = obligateFive
        End Sub
    End Class
    
    '''<summary>
    '''异地核报类型参数下载返回结果
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="redeemTypeDownLoadResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class redeemTypeDownLoadResponse
        
        '''<summary>
        '''return
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("list", [Namespace]:="http://com.gartalor.cmis.webservice.dto.redeemTypeDownLoadList")>  _
        Public [return]() As redeemTypeDownLoadResult
        
        ''' <summary>
        ''' When a reply is read, the serializer first builds an empty instance through this
        ''' parameterless constructor and then fills the fields. The constructor must stay public
        ''' and parameterless.
        ''' </summary>
        Public Sub New()
            ' If the reply has no return element, the array stays Nothing. Items are read only
            ' from list elements in the namespace named by XmlArrayItem, and list elements in any
            ' other namespace are not put in the array.
            MyBase.New
        End Sub
        
        '''<summary>
        '''使用所有必需的参数初始化 redeemTypeDownLoadResponse 类的新实例。
        '''</summary>
        Public Sub New(ByVal [return]() As redeemTypeDownLoadResult)
            MyBase.New
            ' The array reference is stored, not copied. Later changes to the caller's array
            ' therefore show up in this response.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<summary>
    '''待遇类型参数下载接口
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="treatmentModeUpdate", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class treatmentModeUpdateRequest
        
        '''<summary>
        '''userName
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userName As String
        
        '''<summary>
        '''password
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userPwd As String
        
        '''<summary>
        '''hospCode
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hospCode As String
        
        '''<summary>
        '''runYear
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public runYear As String
        
        '''<summary>
        '''obligateOne
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateOne As String
        
        '''<summary>
        '''obligateTwo
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateTwo As String
        
        '''<summary>
        '''obligateThree
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateThree As String
        
        '''<summary>
        '''obligateFour
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFour As String
        
        '''<summary>
        '''obligateFive
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFive As String
        
        ''' <summary>
        ''' Fields not assigned after this constructor stay Nothing and are omitted from the
        ''' request. That includes runYear.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''使用所有必需的参数初始化 treatmentModeUpdateRequest 类的新实例。
        '''</summary>
        Public Sub New(ByVal userName As String, ByVal userPwd As String, ByVal hospCode As String, ByVal runYear As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
            ' The nine String parameters follow the Order values 0 to 8. Passing two of them in
            ' the wrong order compiles but sends each value under the other's name.
            MyBase.New
            ' userName, userPwd and hospCode take Order 0 to 2, the same as in the inpatient
            ' requests. The obligate fields therefore start at Order 4 in this request.
            Me.userName = userName
            Me.userPwd = userPwd
            Me.hospCode = hospCode
            ' runYear is text and takes Order 3, right after hospCode. No format or range check
            ' happens here.
            Me.runYear = runYear
            Me.obligateOne = obligateOne
            Me.obligateTwo = obligateTwo
            Me.obligateThree = obligateThree
            Me.obligateFour = obligateFour
            Me.obligateFive = obligateFive
        End Sub
    End Class
    
    '''<summary>
    '''待遇类型参数下载返回结果
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="treatmentModeUpdateResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class treatmentModeUpdateResponse
        
        '''<summary>
        '''return
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("list", [Namespace]:="http://com.gartalor.cmis.webservice.dto.treatmentModeList")>  _
        Public [return]() As treatmentModeResult
        
        ''' <summary>
        ''' As with redeemTypeDownLoadResponse, return stays Nothing when the reply has no such
        ''' element. Items must arrive as list elements in the treatmentModeList namespace to be
        ''' read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''使用所有必需的参数初始化 treatmentModeUpdateResponse 类的新实例。
        '''</summary>
        Public Sub New(ByVal [return]() As treatmentModeResult)
            MyBase.New
            ' The array reference is stored, not copied. Changes the caller makes to the array
            ' afterwards are visible through this field.
            Me.[return] = [return]
        End Sub
    End Class
    
End Namespace
