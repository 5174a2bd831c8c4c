Namespace Normerel

    ''' <summary>
    ''' This response has no body members, so it reads as just the empty upRelationshipResponse
    ''' wrapper element and carries no value for the caller to inspect.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="upRelationshipResponse", WrapperNamespace:="http://webservice.cmis.example/", IsWrapped:=true)>  _
    Public Class upRelationshipResponse

        ''' <summary>
        ''' The parameterless constructor leaves nothing set. Every message class here keeps one
        ''' beside its positional constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class

    ''' <summary>
    ''' With IsWrapped set, the body members travel inside one element named by WrapperName in
    ''' WrapperNamespace. So the element on the wire is getHospitalInfo_New, not the class name. XML
    ''' names are case-sensitive, so the wrapper name and namespace must match what the service
    ''' expects character for character.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getHospitalInfo_New", WrapperNamespace:="http://webservice.cmis.example/", IsWrapped:=true)>  _
    Public Class getHospitalInfo_NewRequest

        ''' <summary>
        ''' The Order values decide the sequence of child elements inside the wrapper, whatever
        ''' order the fields are declared in. Keep each number unique within the class and in the
        ''' sequence the service expects. Renumbering one member moves it on the wire even though
        ''' the code still compiles.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public LastTime As String

        ''' <summary>
        ''' The field name becomes the element name. This request spells it centerNo while the other
        ''' requests use centerno, and in XML those are two different elements, so the casing must
        ''' not be made uniform. Form Unqualified writes the child elements without a namespace,
        ''' even though the body member names one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=1), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public centerNo As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=2), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hosNo As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' All three parameters are String and are assigned in the same order as their Order
        ''' numbers. A call that swaps two arguments still compiles and sends each value under the
        ''' other element's name.
        ''' </summary>
        Public Sub New(ByVal LastTime As String, ByVal centerNo As String, ByVal hosNo As String)
            MyBase.New
            Me.LastTime = LastTime
            Me.centerNo = centerNo
            Me.hosNo = hosNo
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getHospitalInfo_NewResponse", WrapperNamespace:="http://webservice.cmis.example/", IsWrapped:=true)>  _
    Public Class getHospitalInfo_NewResponse

        ''' <summary>
        ''' The brackets escape the Visual Basic keyword, so the element read from the response is
        ''' named return. The reply arrives as one String, and any structure inside it is left to
        ''' the caller to parse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getExpectInsure", WrapperNamespace:="http://webservice.cmis.example/", IsWrapped:=true)>  _
    Public Class getExpectInsureRequest

        ''' <summary>
        ''' userName and userPwd come first in every request that carries them (Order 0 and 1),
        ''' followed by centerno and unitid. Code that fills several of these requests can rely on
        ''' that shared prefix only up to unitid.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userName As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=1), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userPwd As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=2), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public centerno As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=3), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public unitid As String

        ''' <summary>
        ''' Dates go out as plain text, exactly as given. This class does not check them, so the
        ''' caller chooses the date format and whether startDate comes before endDate.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=4), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public startDate As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=5), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public endDate As String

        ''' <summary>
        ''' obligateOne through obligateFive are reserved fields and appear at the end of each
        ''' request that carries them. A reserved field left as Nothing is left out of the body
        ''' rather than sent as an empty element, because the XmlElement attribute does not set
        ''' IsNullable. Pass an empty string if the element must be present.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=6), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateOne As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=7), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateTwo As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=8), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateThree As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=9), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFour As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=10), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFive As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Eleven String parameters in Order sequence, 0 to 10. Because every parameter has the
        ''' same type, a misplaced argument is not caught at compile time.
        ''' </summary>
        Public Sub New(ByVal userName As String, ByVal userPwd As String, ByVal centerno As String, ByVal unitid As String, ByVal startDate As String, ByVal endDate As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
            MyBase.New
            Me.userName = userName
            Me.userPwd = userPwd
            Me.centerno = centerno
            Me.unitid = unitid
            Me.startDate = startDate
            Me.endDate = endDate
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
     System.ServiceModel.MessageContractAttribute(WrapperName:="getExpectInsureResponse", WrapperNamespace:="http://webservice.cmis.example/", IsWrapped:=true)>  _
    Public Class getExpectInsureResponse

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getInsureDetail", WrapperNamespace:="http://webservice.cmis.example/", IsWrapped:=true)>  _
    Public Class getInsureDetailRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userName As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=1), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userPwd As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=2), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public centerno As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=3), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public unitid As String

        ''' <summary>
        ''' After unitid this request identifies the person by cardno, personalno and IDNo, at Order
        ''' 4 to 6, before the date range. Any of them left as Nothing is omitted from the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=4), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public cardno As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=5), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public personalno As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=6), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public IDNo As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=7), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public startDate As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=8), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public endDate As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=9), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateOne As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=10), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateTwo As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=11), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateThree As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=12), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFour As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=13), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFive As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Fourteen String parameters follow Order 0 to 13. The date range sits after the three
        ''' identifiers here, whereas in getExpectInsureRequest it follows unitid directly.
        ''' Positional calls cannot be copied between the two constructors.
        ''' </summary>
        Public Sub New(ByVal userName As String, ByVal userPwd As String, ByVal centerno As String, ByVal unitid As String, ByVal cardno As String, ByVal personalno As String, ByVal IDNo As String, ByVal startDate As String, ByVal endDate As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
            MyBase.New
            Me.userName = userName
            Me.userPwd = userPwd
            Me.centerno = centerno
            Me.unitid = unitid
            Me.cardno = cardno
            Me.personalno = personalno
            Me.IDNo = IDNo
            Me.startDate = startDate
            Me.endDate = endDate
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
     System.ServiceModel.MessageContractAttribute(WrapperName:="upInsureData", WrapperNamespace:="http://webservice.cmis.example/", IsWrapped:=true)>  _
    Public Class upInsureDataRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userName As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=1), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userPwd As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=2), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public centerno As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=3), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public unitid As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=4), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public cardno As String

        ''' <summary>
        ''' year is placed at Order 5, between cardno and personalno, so personalno and IDNo sit one
        ''' position later than in getInsureDetailRequest. Code that builds both messages from one
        ''' set of values must map each field by name, not by position.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=5), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public year As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=6), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public personalno As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=7), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public IDNo As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=8), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public InsureNo As String

        ''' <summary>
        ''' InsureNo and RedeemDate are free text to this class. No format or length is enforced
        ''' before sending.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=9), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public RedeemDate As String

        ''' <summary>
        ''' The cost and reimbursed amounts are sent as strings exactly as supplied. Nothing here
        ''' parses them or checks how they relate to each other, so number formatting, such as the
        ''' decimal separator under the current culture, is settled by the code that fills them in.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=10), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public totalCost As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=11), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public totalpersonalPayMoney As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=12), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public CIIEligiblecosts As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=13), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public CIIstartMoney As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=14), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public CIIRedeemMoney As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=15), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateOne As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=16), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateTwo As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=17), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateThree As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=18), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFour As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=19), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFive As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Twenty String parameters follow Order 0 to 19, with year sixth and the five amounts at
        ''' positions 11 to 15. A swapped pair of amounts compiles and uploads each value under the
        ''' wrong name.
        ''' </summary>
        Public Sub New(ByVal userName As String, ByVal userPwd As String, ByVal centerno As String, ByVal unitid As String, ByVal cardno As String, ByVal year As String, ByVal personalno As String, ByVal IDNo As String, ByVal InsureNo As String, ByVal RedeemDate As String, ByVal totalCost As String, ByVal totalpersonalPayMoney As String, ByVal CIIEligiblecosts As String, ByVal CIIstartMoney As String, ByVal CIIRedeemMoney As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
            MyBase.New
            Me.userName = userName
            Me.userPwd = userPwd
            Me.centerno = centerno
            Me.unitid = unitid
            Me.cardno = cardno
            Me.year = year
            Me.personalno = personalno
            Me.IDNo = IDNo
            Me.InsureNo = InsureNo
            Me.RedeemDate = RedeemDate
            Me.totalCost = totalCost
            Me.totalpersonalPayMoney = totalpersonalPayMoney
            Me.CIIEligiblecosts = CIIEligiblecosts
            Me.CIIstartMoney = CIIstartMoney
            Me.CIIRedeemMoney = CIIRedeemMoney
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
     System.ServiceModel.MessageContractAttribute(WrapperName:="upInsureDataResponse", WrapperNamespace:="http://webservice.cmis.example/", IsWrapped:=true)>  _
    Public Class upInsureDataResponse

        ''' <summary>
        ''' The upload result comes back as a single String in the return element. Any status it
        ''' carries has to be read by the caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
    ''' This wrapper name starts with a capital G while the earlier operations start in lower case.
    ''' Each must match the service's element name exactly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFamilyInfoResponse", WrapperNamespace:="http://webservice.cmis.example/", IsWrapped:=true)>  _
    Public Class GetFamilyInfoResponse

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFamilyMemberInfo", WrapperNamespace:="http://webservice.cmis.example/", IsWrapped:=true)>  _
    Public Class GetFamilyMemberInfoRequest

        ''' <summary>
        ''' xmlParamater keeps its spelling because the field name is the element name the service
        ''' reads. Markup placed in this string is escaped as text when serialized, so it arrives as
        ''' one text node rather than as child elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public xmlParamater As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal xmlParamater As String)
            MyBase.New
            Me.xmlParamater = xmlParamater
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFamilyMemberInfoResponse", WrapperNamespace:="http://webservice.cmis.example/", IsWrapped:=true)>  _
    Public Class GetFamilyMemberInfoResponse

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFamilyPayInfo", WrapperNamespace:="http://webservice.cmis.example/", IsWrapped:=true)>  _
    Public Class GetFamilyPayInfoRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public xmlParamater As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' The whole query travels in this one string, so whatever it needs must be written into
        ''' the XML the caller builds.
        ''' </summary>
        Public Sub New(ByVal xmlParamater As String)
            MyBase.New
            Me.xmlParamater = xmlParamater
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFamilyPayInfoResponse", WrapperNamespace:="http://webservice.cmis.example/", IsWrapped:=true)>  _
    Public Class GetFamilyPayInfoResponse

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
    ''' Like the family requests, this message sends a single xmlParamater element inside the
    ''' GetCliComInfo wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCliComInfo", WrapperNamespace:="http://webservice.cmis.example/", IsWrapped:=true)>  _
    Public Class GetCliComInfoRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.example/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public xmlParamater As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal xmlParamater As String)
            MyBase.New
            Me.xmlParamater = xmlParamater
        End Sub
    End Class
End Namespace
