Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace Normerel
    
    ''' <summary>
    ''' IsWrapped puts the whole body inside one element, named by WrapperName in the given
    ''' namespace. The wire name comes from WrapperName, not the class name, so the class can be
    ''' renamed but WrapperName and WrapperNamespace must not change.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="GetHospComInfo", WrapperNamespace:="http://webservice.cmis.vendor.example/", IsWrapped:=True)>  _
    Public Class GetHospComInfoRequest
        
        ''' <summary>
        ''' The element name on the wire comes from this field name, so the spelling xmlParamater
        ''' must stay as it is. Renaming the field changes the element the service receives. Form
        ''' Unqualified writes the element with no namespace, even though the wrapper around it is
        ''' namespaced.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=0), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public xmlParamater As String
        
        ''' <summary>
        ''' The serializer needs this parameterless constructor to create an instance. Every field
        ''' starts as Nothing until it is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal xmlParamater As String)
            MyBase.New
            ' The value is stored as given, and Nothing stays Nothing, so the element is omitted
            ' from the message.
            Me.xmlParamater = xmlParamater
        End Sub
    End Class
    
    ''' <summary>
    ''' A reply is read into this type only when its wrapper element has this name and namespace.
    ''' The single return string is all the content it carries.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="GetHospComInfoResponse", WrapperNamespace:="http://webservice.cmis.vendor.example/", IsWrapped:=True)>  _
    Public Class GetHospComInfoResponse
        
        ''' <summary>
        ''' The brackets are needed because return is a Visual Basic keyword. The element itself is
        ''' named return, with no namespace.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=0), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
    ''' This has the same single-string shape as GetHospComInfoRequest. Only the wrapper name tells
    ''' the two operations apart on the wire.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="GetIsContinousInInsurance", WrapperNamespace:="http://webservice.cmis.vendor.example/", IsWrapped:=True)>  _
    Public Class GetIsContinousInInsuranceRequest
        
        ''' <summary>
        ''' As in the other requests, the field name xmlParamater is the element name, so it must
        ''' keep this spelling.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=0), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public xmlParamater As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal xmlParamater As String)
            MyBase.New
            Me.xmlParamater = xmlParamater
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapper name must match the reply element exactly, spelling included, for the return
    ''' value to be read.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="GetIsContinousInInsuranceResponse", WrapperNamespace:="http://webservice.cmis.vendor.example/", IsWrapped:=True)>  _
    Public Class GetIsContinousInInsuranceResponse
        
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=0), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
    ''' This uses one XML string parameter, like the other query requests. Its content is not
    ''' checked here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="GetFamilyPayInfoByPerson", WrapperNamespace:="http://webservice.cmis.vendor.example/", IsWrapped:=True)>  _
    Public Class GetFamilyPayInfoByPersonRequest
        
        ''' <summary>
        ''' The field name is the element name and must keep this spelling.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=0), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public xmlParamater As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal xmlParamater As String)
            MyBase.New
            Me.xmlParamater = xmlParamater
        End Sub
    End Class
    
    ''' <summary>
    ''' A reply is read into this type only when its wrapper name and namespace match.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="GetFamilyPayInfoByPersonResponse", WrapperNamespace:="http://webservice.cmis.vendor.example/", IsWrapped:=True)>  _
    Public Class GetFamilyPayInfoByPersonResponse
        
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=0), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
    ''' The family payment record is passed as a single XML string, not as separate typed fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="SaveFamilyPayInfo", WrapperNamespace:="http://webservice.cmis.vendor.example/", IsWrapped:=True)>  _
    Public Class SaveFamilyPayInfoRequest
        
        ''' <summary>
        ''' The field name is the element name and must keep this spelling.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=0), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public xmlParamater As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal xmlParamater As String)
            MyBase.New
            Me.xmlParamater = xmlParamater
        End Sub
    End Class
    
    ''' <summary>
    ''' The outcome of the save comes back only as the return string.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="SaveFamilyPayInfoResponse", WrapperNamespace:="http://webservice.cmis.vendor.example/", IsWrapped:=True)>  _
    Public Class SaveFamilyPayInfoResponse
        
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=0), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
    ''' Unlike the XML-string requests, this sends eleven separate elements. The user ID, password
    ''' and sWDBH come first.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="SetBankInfo", WrapperNamespace:="http://webservice.cmis.vendor.example/", IsWrapped:=True)>  _
    Public Class SetBankInfoRequest
        
        ''' <summary>
        ''' The Order values fix the sequence of elements inside the wrapper. Changing a number or
        ''' inserting a member changes the message that is sent.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=0), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public sUsrID As String
        
        ''' <summary>
        ''' sPwd is written as an ordinary body element next to sUsrID, and nothing in this type
        ''' encodes or transforms it.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=1), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public sPwd As String
        
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=2), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public sWDBH As String
        
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=3), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Inpatient_sn As String
        
        ''' <summary>
        ''' The card number is a string, so leading zeros and length are kept exactly as supplied.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=4), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public sBankCardNo As String
        
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=5), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public sBankCardName As String
        
        ''' <summary>
        ''' The five obligate fields are sent in slots 6 through 10 whatever they hold. Callers with
        ''' nothing to send for a slot can pass Nothing, and that element is then left out.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=6), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateOne As String
        
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=7), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateTwo As String
        
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=8), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateThree As String
        
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=9), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFour As String
        
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=10), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFive As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' All eleven parameters are strings, so swapping any two still compiles and sends the
        ''' values under the wrong element names. The argument order matches Order 0 through 10
        ''' below.
        ''' </summary>
        Public Sub New(ByVal sUsrID As String, ByVal sPwd As String, ByVal sWDBH As String, ByVal Inpatient_sn As String, ByVal sBankCardNo As String, ByVal sBankCardName As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
            MyBase.New
            Me.sUsrID = sUsrID
            Me.sPwd = sPwd
            Me.sWDBH = sWDBH
            Me.Inpatient_sn = Inpatient_sn
            Me.sBankCardNo = sBankCardNo
            Me.sBankCardName = sBankCardName
            Me.obligateOne = obligateOne
            Me.obligateTwo = obligateTwo
            Me.obligateThree = obligateThree
            Me.obligateFour = obligateFour
            Me.obligateFive = obligateFive
        End Sub
    End Class
    
    ''' <summary>
    ''' This reply has the same single-return shape as the others, and only the wrapper name
    ''' distinguishes it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="SetBankInfoResponse", WrapperNamespace:="http://webservice.cmis.vendor.example/", IsWrapped:=True)>  _
    Public Class SetBankInfoResponse
        
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=0), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
    ''' This has the same eleven-slot layout as SetBankInfoRequest, with the payment flag and amount
    ''' in slots 4 and 5.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="FeedbackPayInfo", WrapperNamespace:="http://webservice.cmis.vendor.example/", IsWrapped:=True)>  _
    Public Class FeedbackPayInfoRequest
        
        ''' <summary>
        ''' Slots 0 to 3 and 6 to 10 have the same names and order as SetBankInfoRequest. Only slots
        ''' 4 and 5 differ, so an argument list copied from the other constructor must have those
        ''' two positions changed.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=0), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public sUsrID As String
        
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=1), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public sPwd As String
        
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=2), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public sWDBH As String
        
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=3), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Inpatient_sn As String
        
        ''' <summary>
        ''' ISPay is also a string, so its allowed values are not limited by this type.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=4), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public ISPay As String
        
        ''' <summary>
        ''' The amount is a string, so whatever text the caller supplies is sent unchanged. No
        ''' parsing, format or range check happens in this type.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=5), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public sBankPayMoney As String
        
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=6), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateOne As String
        
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=7), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateTwo As String
        
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=8), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateThree As String
        
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=9), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFour As String
        
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=10), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFive As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments follow wire Order 0 through 10, with ISPay fourth from zero and
        ''' sBankPayMoney fifth.
        ''' </summary>
        Public Sub New(ByVal sUsrID As String, ByVal sPwd As String, ByVal sWDBH As String, ByVal Inpatient_sn As String, ByVal ISPay As String, ByVal sBankPayMoney As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
            MyBase.New
            Me.sUsrID = sUsrID
            Me.sPwd = sPwd
            Me.sWDBH = sWDBH
            Me.Inpatient_sn = Inpatient_sn
            Me.ISPay = ISPay
            Me.sBankPayMoney = sBankPayMoney
            Me.obligateOne = obligateOne
            Me.obligateTwo = obligateTwo
            Me.obligateThree = obligateThree
            Me.obligateFour = obligateFour
            Me.obligateFive = obligateFive
        End Sub
    End Class
    
    ''' <summary>
    ''' The result comes back as one string under the element return.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="FeedbackPayInfoResponse", WrapperNamespace:="http://webservice.cmis.vendor.example/", IsWrapped:=True)>  _
    Public Class FeedbackPayInfoResponse
        
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=0), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
    ''' This type only carries a host, a port and a text to the service. It opens no connection
    ''' itself.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="GYBankSocket", WrapperNamespace:="http://webservice.cmis.vendor.example/", IsWrapped:=True)>  _
    Public Class GYBankSocketRequest
        
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=0), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public SocketHost As String
        
        ''' <summary>
        ''' iSocketPort is an Integer, so it is always written to the message. After the
        ''' parameterless constructor it goes out as 0, while string fields left as Nothing are left
        ''' out of the message.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=1), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public iSocketPort As Integer
        
        ''' <summary>
        ''' The text is sent as a single string element, and its content is not checked here.
        ''' </summary>
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=2), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public sSocketStr As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments follow wire Order 0, 1 and 2.
        ''' </summary>
        Public Sub New(ByVal SocketHost As String, ByVal iSocketPort As Integer, ByVal sSocketStr As String)
            MyBase.New
            Me.SocketHost = SocketHost
            Me.iSocketPort = iSocketPort
            Me.sSocketStr = sSocketStr
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply text comes back in return, or stays Nothing when that element is absent.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="GYBankSocketResponse", WrapperNamespace:="http://webservice.cmis.vendor.example/", IsWrapped:=True)>  _
    Public Class GYBankSocketResponse
        
        <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=0), _
         Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
End Namespace
