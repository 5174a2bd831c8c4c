Namespace Normerel

    ''' <summary>
    ''' Wrapped request for the clinicRegister operation. The body members are written as children
    ''' of one clinicRegister element in the WrapperNamespace. The wrapper name and namespace must
    ''' match what the service expects, so renaming the class is harmless but changing WrapperName
    ''' is not. The GeneratedCode attribute marks this file as produced from the service
    ''' description, so hand edits are lost when the reference is regenerated.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="clinicRegister", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class clinicRegisterRequest

        ''' <summary>
        ''' Order fixes where each element sits inside the wrapper, here 0 through 23 with no gaps.
        ''' Reordering fields in source has no effect on the wire, but changing an Order value moves
        ''' the element in the message. The XmlElement attribute takes effect only under
        ''' XmlSerializer, and Unqualified writes the child element with no namespace prefix even
        ''' though MessageBodyMember names one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public username As String

        ''' <summary>
        ''' The password travels as an ordinary body element next to username, so whatever the
        ''' binding does to the body applies to it too.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public userPwd As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=2), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public hosNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=3), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public centerNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=4), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public hisClinicNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=5), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public familyNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=6), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public memberNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=7), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public stature As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=8), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public weight As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=9), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public firstIcdNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=10), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public secondIcdNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=11), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public inOfficeNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=12), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public treatCode As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=13), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public clinicDate As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=14), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public clinicDoctor As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=15), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public cureCode As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=16), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public inHosId As String

        ''' <summary>
        ''' Brackets escape the Visual Basic keyword, while the element on the wire is still named
        ''' operator.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=17), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public [operator] As String

        ''' <summary>
        ''' DRGS appears only in the register request. The update request has the same clinical
        ''' fields but no DRGS slot, so a value set here has no counterpart when updating.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=18), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public DRGS As String

        ''' <summary>
        ''' The five obligate fields end every request in this file, and here they take Order 19 to
        ''' 23. They are plain strings like the rest, so any value put in them is sent as is.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=19), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public obligateOne As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=20), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public obligateTwo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=21), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public obligateThree As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=22), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public obligateFour As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=23), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public obligateFive As String

        ''' <summary>
        ''' The parameterless constructor leaves every field Nothing. XmlSerializer drops an element
        ''' whose string is Nothing instead of sending it empty, so unset fields are missing from
        ''' the message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Parameters follow the same sequence as the Order values, 0 to 23, and each one is copied
        ''' straight into its field. Every argument is a String, so passing two of them in swapped
        ''' positions still compiles but sends the values under the wrong element names.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal userPwd As String, ByVal hosNo As String, ByVal centerNo As String, ByVal hisClinicNo As String, ByVal familyNo As String, ByVal memberNo As String, ByVal stature As String, ByVal weight As String, ByVal firstIcdNo As String, ByVal secondIcdNo As String, ByVal inOfficeNo As String, ByVal treatCode As String, ByVal clinicDate As String, ByVal clinicDoctor As String, ByVal cureCode As String, ByVal inHosId As String, ByVal [operator] As String, ByVal DRGS As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
            MyBase.New
            Me.username = username
            Me.userPwd = userPwd
            Me.hosNo = hosNo
            Me.centerNo = centerNo
            Me.hisClinicNo = hisClinicNo
            Me.familyNo = familyNo
            Me.memberNo = memberNo
            Me.stature = stature
            Me.weight = weight
            Me.firstIcdNo = firstIcdNo
            Me.secondIcdNo = secondIcdNo
            Me.inOfficeNo = inOfficeNo
            Me.treatCode = treatCode
            Me.clinicDate = clinicDate
            Me.clinicDoctor = clinicDoctor
            Me.cureCode = cureCode
            Me.inHosId = inHosId
            Me.[operator] = [operator]
            Me.DRGS = DRGS
            Me.obligateOne = obligateOne
            Me.obligateTwo = obligateTwo
            Me.obligateThree = obligateThree
            Me.obligateFour = obligateFour
            Me.obligateFive = obligateFive
        End Sub
    End Class

    ''' <summary>
    ''' Wrapped reply to clinicRegister. Its single child element is named return and is read into a
    ''' ClinicRegisterResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="clinicRegisterResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class clinicRegisterResponse

        ''' <summary>
        ''' A reply with no return element leaves this field Nothing, so callers have to check it
        ''' before reading the result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public [return] As ClinicRegisterResult

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Convenience constructor that just wraps an existing result object without copying it.
        ''' </summary>
        Public Sub New(ByVal [return] As ClinicRegisterResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Wrapped request for clinicRegisterSeek, the lookup operation. It has 11 body members, Order
    ''' 0 to 10.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="clinicRegisterSeek", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class clinicRegisterSeekRequest

        ''' <summary>
        ''' Credentials come first here as in every request, at Order 0 and 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public username As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public userPwd As String

        ''' <summary>
        ''' The lookup names the hospital element hospCode, while register, update and cancel use
        ''' hosNo. XML element names must match exactly, so the two cannot be merged into one shared
        ''' field name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=2), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public hospCode As String

        ''' <summary>
        ''' memberSysNo is a separate element from the memberNo and familyNo sent on register, so a
        ''' value meant for one is not read as the other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=3), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public memberSysNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=4), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public centerNo As String

        ''' <summary>
        ''' clinicNo is the only visit identifier in the lookup. The hisClinicNo element sent on
        ''' register does not appear here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=5), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public clinicNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=6), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public obligateOne As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=7), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public obligateTwo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=8), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public obligateThree As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=9), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public obligateFour As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=10), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public obligateFive As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Argument order follows Order 0 to 10. Note that hospCode comes before memberSysNo and
        ''' centerNo, unlike the register constructor.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal userPwd As String, ByVal hospCode As String, ByVal memberSysNo As String, ByVal centerNo As String, ByVal clinicNo As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
            MyBase.New
            Me.username = username
            Me.userPwd = userPwd
            Me.hospCode = hospCode
            Me.memberSysNo = memberSysNo
            Me.centerNo = centerNo
            Me.clinicNo = clinicNo
            Me.obligateOne = obligateOne
            Me.obligateTwo = obligateTwo
            Me.obligateThree = obligateThree
            Me.obligateFour = obligateFour
            Me.obligateFive = obligateFive
        End Sub
    End Class

    ''' <summary>
    ''' Wrapped reply to clinicRegisterSeek, carrying a ClinicRegisterSeekResult rather than the
    ''' ClinicRegisterResult used by register and update.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="clinicRegisterSeekResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class clinicRegisterSeekResponse

        ''' <summary>
        ''' Stays Nothing when the reply has no return element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public [return] As ClinicRegisterSeekResult

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As ClinicRegisterSeekResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Wrapped request for clinicUpdate. It carries almost the same fields as clinicRegister, but
    ''' with clinicNo added and DRGS left out, and so it is a separate class with its own Order
    ''' numbering.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="clinicUpdate", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class clinicUpdateRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public username As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public userPwd As String

        ''' <summary>
        ''' clinicNo sits at Order 2, ahead of hosNo, which pushes every later field one slot
        ''' further than its Order in clinicRegisterRequest. For example, operator is 17 there and
        ''' 18 here. Order values cannot be copied between the two classes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=2), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public clinicNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=3), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public hosNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=4), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public centerNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=5), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public hisClinicNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=6), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public familyNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=7), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public memberNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=8), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public stature As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=9), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public weight As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=10), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public firstIcdNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=11), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public secondIcdNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=12), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public inOfficeNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=13), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public treatCode As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=14), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public clinicDate As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=15), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public clinicDoctor As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=16), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public cureCode As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=17), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public inHosId As String

        ''' <summary>
        ''' Escaped keyword, as in the register request. Here it is the last named field before the
        ''' obligate block, because there is no DRGS.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=18), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public [operator] As String

        ''' <summary>
        ''' In this request the obligate fields take Order 19 to 23, the same slots they have in the
        ''' register request. They stay level because clinicNo was added and DRGS was taken out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=19), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public obligateOne As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=20), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public obligateTwo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=21), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public obligateThree As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=22), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public obligateFour As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=23), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public obligateFive As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Same 24 string parameters as the register constructor but in a different sequence.
        ''' clinicNo is third and there is no DRGS, so a call written for the register constructor
        ''' still compiles here and shifts every value by one element.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal userPwd As String, ByVal clinicNo As String, ByVal hosNo As String, ByVal centerNo As String, ByVal hisClinicNo As String, ByVal familyNo As String, ByVal memberNo As String, ByVal stature As String, ByVal weight As String, ByVal firstIcdNo As String, ByVal secondIcdNo As String, ByVal inOfficeNo As String, ByVal treatCode As String, ByVal clinicDate As String, ByVal clinicDoctor As String, ByVal cureCode As String, ByVal inHosId As String, ByVal [operator] As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
            MyBase.New
            Me.username = username
            Me.userPwd = userPwd
            Me.clinicNo = clinicNo
            Me.hosNo = hosNo
            Me.centerNo = centerNo
            Me.hisClinicNo = hisClinicNo
            Me.familyNo = familyNo
            Me.memberNo = memberNo
            Me.stature = stature
            Me.weight = weight
            Me.firstIcdNo = firstIcdNo
            Me.secondIcdNo = secondIcdNo
            Me.inOfficeNo = inOfficeNo
            Me.treatCode = treatCode
            Me.clinicDate = clinicDate
            Me.clinicDoctor = clinicDoctor
            Me.cureCode = cureCode
            Me.inHosId = inHosId
            Me.[operator] = [operator]
            Me.obligateOne = obligateOne
            Me.obligateTwo = obligateTwo
            Me.obligateThree = obligateThree
            Me.obligateFour = obligateFour
            Me.obligateFive = obligateFive
        End Sub
    End Class

    ''' <summary>
    ''' Wrapped reply to clinicUpdate. It reuses ClinicRegisterResult, so code that reads a register
    ''' result can also read an update result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="clinicUpdateResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class clinicUpdateResponse

        ''' <summary>
        ''' Stays Nothing when the reply has no return element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public [return] As ClinicRegisterResult

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As ClinicRegisterResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Wrapped request for cancelClinicRegister, with 10 body members, Order 0 to 9.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelClinicRegister", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cancelClinicRegisterRequest

        ''' <summary>
        ''' This element is userName with a capital N, while the other requests send username. XML
        ''' names are case sensitive, so renaming this field to match the others would change the
        ''' element the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public userName As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public userPwd As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=2), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public hosNo As String

        ''' <summary>
        ''' The cancel request identifies the visit by hosNo and clinicNo only. No center or member
        ''' numbers are sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=3), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public clinicNo As String

        ''' <summary>
        ''' cancelCause goes out as free text at Order 4, right before the obligate block.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=4), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public cancelCause As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=5), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public obligateOne As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=6), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public obligateTwo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=7), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public obligateThree As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=8), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public obligateFour As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=9), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public obligateFive As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Arguments follow Order 0 to 9. The first parameter keeps the userName casing of its
        ''' field.
        ''' </summary>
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

    ''' <summary>
    ''' Wrapped reply to cancelClinicRegister. Its return element is read into a
    ''' CancelClinicRegister object, not one of the Result classes used by the other replies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelClinicRegisterResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cancelClinicRegisterResponse

        ''' <summary>
        ''' Stays Nothing when the reply has no return element, so it must be checked before use.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public [return] As CancelClinicRegister

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the given object reference in the field without copying it.
        ''' </summary>
        Public Sub New(ByVal [return] As CancelClinicRegister)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

End Namespace
