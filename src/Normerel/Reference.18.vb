Namespace Normerel

    ''' <summary>
    ''' IsWrapped puts all body members inside one element named by WrapperName in WrapperNamespace.
    ''' That name and namespace have to match the service operation exactly, or the call is not
    ''' dispatched.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="createClinicCalculate", WrapperNamespace:="http://webservice.cmis.example/", IsWrapped:=true)>  _
    Public Class createClinicCalculateRequest

        ''' <summary>
        ''' No ElementName is given, so the field name is the element name on the wire. Renaming
        ''' this field, even only its case, renames the element the service reads.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userPwd As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hosNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public clinicNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public redeemNo As String

        ''' <summary>
        ''' The amount is sent as text and nothing here parses or checks it. Whatever number format
        ''' the service expects must be produced by the caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public minusMoney As String

        ''' <summary>
        ''' obligateOne to obligateFive appear in every request type, always as the last five body
        ''' members. Keep them last and in this order when adding fields, because the service reads
        ''' them by position and name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateOne As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateTwo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateThree As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFour As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=10),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFive As String

        ''' <summary>
        ''' The parameterless constructor leaves every field Nothing. Deserialization needs it, so
        ''' it must stay public and must not take arguments.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Every parameter is a String and they are positional, so swapping two arguments (for
        ''' example hosNo and clinicNo) still compiles. Check call sites against the Order values.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal userPwd As String, ByVal hosNo As String, ByVal clinicNo As String, ByVal redeemNo As String, ByVal minusMoney As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
            MyBase.New
            Me.username = username
            Me.userPwd = userPwd
            Me.hosNo = hosNo
            Me.clinicNo = clinicNo
            Me.redeemNo = redeemNo
            Me.minusMoney = minusMoney
            Me.obligateOne = obligateOne
            Me.obligateTwo = obligateTwo
            Me.obligateThree = obligateThree
            Me.obligateFour = obligateFour
            Me.obligateFive = obligateFive
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="createClinicCalculateResponse", WrapperNamespace:="http://webservice.cmis.example/", IsWrapped:=true)>  _
    Public Class createClinicCalculateResponse

        ''' <summary>
        ''' The result type is spelled CreareClinicRedeemResult here, while the pay operation
        ''' returns ClinicRedeemResult. These are separate types, so code handling the results
        ''' cannot treat them as interchangeable.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As CreareClinicRedeemResult

        ''' <summary>
        ''' Without arguments the constructor leaves [return] as Nothing. Callers must not assume a
        ''' result object exists until the reply has been read into it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As CreareClinicRedeemResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' The body layout matches createClinicCalculateRequest field for field, with the same names,
    ''' the same Order values and the same username casing. Only the wrapper name and the response
    ''' type differ, so choosing the wrong class sends a different operation with identical data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="clinicCalculate", WrapperNamespace:="http://webservice.cmis.example/", IsWrapped:=true)>  _
    Public Class clinicCalculateRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userPwd As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hosNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public clinicNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public redeemNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public minusMoney As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateOne As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateTwo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateThree As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFour As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=10),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFive As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal username As String, ByVal userPwd As String, ByVal hosNo As String, ByVal clinicNo As String, ByVal redeemNo As String, ByVal minusMoney As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
            MyBase.New
            Me.username = username
            Me.userPwd = userPwd
            Me.hosNo = hosNo
            Me.clinicNo = clinicNo
            Me.redeemNo = redeemNo
            Me.minusMoney = minusMoney
            Me.obligateOne = obligateOne
            Me.obligateTwo = obligateTwo
            Me.obligateThree = obligateThree
            Me.obligateFour = obligateFour
            Me.obligateFive = obligateFive
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="clinicCalculateResponse", WrapperNamespace:="http://webservice.cmis.example/", IsWrapped:=true)>  _
    Public Class clinicCalculateResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As ClinicCalculateResult

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As ClinicCalculateResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Unlike the calculate and pay requests, this request has no redeemNo or minusMoney. The
    ''' redemption is identified only by hosNo and clinicNo, plus the credentials.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelClinicRedeem", WrapperNamespace:="http://webservice.cmis.example/", IsWrapped:=true)>  _
    Public Class cancelClinicRedeemRequest

        ''' <summary>
        ''' The XML element name is taken from the field name, so this one goes out as "userName"
        ''' with a capital N, while the calculate requests send "username". XML names are
        ''' case-sensitive, so aligning the spelling of either group changes what the service
        ''' receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userName As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userPwd As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hosNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public clinicNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateOne As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateTwo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateThree As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFour As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFive As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal userName As String, ByVal userPwd As String, ByVal hosNo As String, ByVal clinicNo As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
            MyBase.New
            Me.userName = userName
            Me.userPwd = userPwd
            Me.hosNo = hosNo
            Me.clinicNo = clinicNo
            Me.obligateOne = obligateOne
            Me.obligateTwo = obligateTwo
            Me.obligateThree = obligateThree
            Me.obligateFour = obligateFour
            Me.obligateFive = obligateFive
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelClinicRedeemResponse", WrapperNamespace:="http://webservice.cmis.example/", IsWrapped:=true)>  _
    Public Class cancelClinicRedeemResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As CancelClinicRedeemResult

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As CancelClinicRedeemResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="clinicPay", WrapperNamespace:="http://webservice.cmis.example/", IsWrapped:=true)>  _
    Public Class clinicPayRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userName As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userPwd As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hosNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public clinicNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public redeemNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public minusMoney As String

        ''' <summary>
        ''' familyAccountGeld, acceptMan, phone and invoiceNo sit at Order 6 to 9. This pushes the
        ''' obligate fields to 10 to 14 in this request only, so their Order values differ from the
        ''' calculate requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public familyAccountGeld As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public acceptMan As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public phone As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public invoiceNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=10),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateOne As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=11),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateTwo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=12),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateThree As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=13),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFour As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=14),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFive As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal userName As String, ByVal userPwd As String, ByVal hosNo As String, ByVal clinicNo As String, ByVal redeemNo As String, ByVal minusMoney As String, ByVal familyAccountGeld As String, ByVal acceptMan As String, ByVal phone As String, ByVal invoiceNo As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
            MyBase.New
            Me.userName = userName
            Me.userPwd = userPwd
            Me.hosNo = hosNo
            Me.clinicNo = clinicNo
            Me.redeemNo = redeemNo
            Me.minusMoney = minusMoney
            Me.familyAccountGeld = familyAccountGeld
            Me.acceptMan = acceptMan
            Me.phone = phone
            Me.invoiceNo = invoiceNo
            Me.obligateOne = obligateOne
            Me.obligateTwo = obligateTwo
            Me.obligateThree = obligateThree
            Me.obligateFour = obligateFour
            Me.obligateFive = obligateFive
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="clinicPayResponse", WrapperNamespace:="http://webservice.cmis.example/", IsWrapped:=true)>  _
    Public Class clinicPayResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As ClinicRedeemResult

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As ClinicRedeemResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' A payment cancel sends ten body elements at Order 0 to 9. The service matches them by
    ''' position and name, so the cancelCause slot cannot be dropped even when no cause is given.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelClinicPay", WrapperNamespace:="http://webservice.cmis.example/", IsWrapped:=true)>  _
    Public Class cancelClinicPayRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userName As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userPwd As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hosNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public clinicNo As String

        ''' <summary>
        ''' cancelCause takes the place at Order 4 that redeemNo holds in the pay request. A payment
        ''' cancel therefore carries the same hosNo and clinicNo pair as the pay call, with no
        ''' redeem number.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public cancelCause As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateOne As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateTwo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateThree As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFour As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFive As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal userName As String, ByVal userPwd As String, ByVal hosNo As String, ByVal clinicNo As String, ByVal cancelCause As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
            MyBase.New
            Me.userName = userName
            Me.userPwd = userPwd
            Me.hosNo = hosNo
            Me.clinicNo = clinicNo
            Me.cancelCause = cancelCause
            Me.obligateOne = obligateOne
            Me.obligateTwo = obligateTwo
            Me.obligateThree = obligateThree
            Me.obligateFour = obligateFour
            Me.obligateFive = obligateFive
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelClinicPayResponse", WrapperNamespace:="http://webservice.cmis.example/", IsWrapped:=true)>  _
    Public Class cancelClinicPayResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As CancelClinicPayResult

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As CancelClinicPayResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' This is the only request without username, userPwd or hosNo. It carries just PeopCode and
    ''' the obligate fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetChronicInfo", WrapperNamespace:="http://webservice.cmis.example/", IsWrapped:=true)>  _
    Public Class GetChronicInfoRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public PeopCode As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateOne As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateTwo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateThree As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFour As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFive As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal PeopCode As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
            MyBase.New
            Me.PeopCode = PeopCode
            Me.obligateOne = obligateOne
            Me.obligateTwo = obligateTwo
            Me.obligateThree = obligateThree
            Me.obligateFour = obligateFour
            Me.obligateFive = obligateFive
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetChronicInfoResponse", WrapperNamespace:="http://webservice.cmis.example/", IsWrapped:=true)>  _
    Public Class GetChronicInfoResponse

        ''' <summary>
        ''' The chronic-disease record comes back as a single String rather than a typed result. Any
        ''' structure inside it must be parsed by the caller, and nothing here checks it for Nothing
        ''' or empty.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=0),  _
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
End Namespace
