Option Strict On
Option Explicit On


Namespace Normerel
    
    ''' <summary>
    ''' Because the contract is wrapped, the body goes out as one GetChronicICD element in the
    ''' service namespace, with the members below as its children in Order sequence. Changing
    ''' WrapperName or WrapperNamespace changes the XML; renaming the class does not.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetChronicICD", WrapperNamespace:="http://webservice.cmis.vendor.example/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class GetChronicICDRequest
        
        ''' <summary>
        ''' Order fixes where this element sits inside the wrapper. The message is written in Order
        ''' sequence, so moving a field in source changes nothing, but changing its number moves it
        ''' in the XML. Numbers must stay unique within the class. Unqualified writes the child
        ''' element without a namespace even though the wrapper has one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userPwd As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hospCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public sYear As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateOne As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateTwo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateThree As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFour As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFive As String
        
        ''' <summary>
        ''' Leaves every field Nothing. A string field still Nothing when the message is written is
        ''' left out of the body rather than sent as an empty element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the Order sequence 0 to 8, and every one is a String. An argument
        ''' given in the wrong place still compiles and goes out under the wrong element name.
        ''' </summary>
        Public Sub New(ByVal userName As String, ByVal userPwd As String, ByVal hospCode As String, ByVal sYear As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
            MyBase.New
            Me.userName = userName
            Me.userPwd = userPwd
            Me.hospCode = hospCode
            Me.sYear = sYear
            Me.obligateOne = obligateOne
            Me.obligateTwo = obligateTwo
            Me.obligateThree = obligateThree
            Me.obligateFour = obligateFour
            Me.obligateFive = obligateFive
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetChronicICDResponse", WrapperNamespace:="http://webservice.cmis.vendor.example/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class GetChronicICDResponse
        
        ''' <summary>
        ''' [return] is bracketed because Return is a Visual Basic keyword; the element itself is
        ''' named "return". The reply is a single string, so any structure inside it is left to the
        ''' caller to parse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=0),  _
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TransferInfoUpdate", WrapperNamespace:="http://webservice.cmis.vendor.example/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class TransferInfoUpdateRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userPwd As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hospCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public RecCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public transferNO As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public transferDate As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateOne As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateTwo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateThree As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFour As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=10),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFive As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow Order 0 to 10, all Strings. RecCode, transferNO and transferDate sit
        ''' between hospCode and the obligate fields, so an argument list copied from GetChronicICD
        ''' shifts every obligate value two places.
        ''' </summary>
        Public Sub New(ByVal userName As String, ByVal userPwd As String, ByVal hospCode As String, ByVal RecCode As String, ByVal transferNO As String, ByVal transferDate As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
            MyBase.New
            Me.userName = userName
            Me.userPwd = userPwd
            Me.hospCode = hospCode
            Me.RecCode = RecCode
            Me.transferNO = transferNO
            Me.transferDate = transferDate
            Me.obligateOne = obligateOne
            Me.obligateTwo = obligateTwo
            Me.obligateThree = obligateThree
            Me.obligateFour = obligateFour
            Me.obligateFive = obligateFive
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TransferInfoUpdateResponse", WrapperNamespace:="http://webservice.cmis.vendor.example/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class TransferInfoUpdateResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=0),  _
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="uploadReferralsheet", WrapperNamespace:="http://webservice.cmis.vendor.example/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class uploadReferralsheetRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hoscode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public centerno As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public truncode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public stype As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public memberno As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public idcardno As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public name As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public sex As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public birthday As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public bookno As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=10),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public telphone As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=11),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public turntype As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=12),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public icdcode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=13),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public icdname As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=14),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public turndate As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=15),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public fromhospitalcode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=16),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public fromhospitalname As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=17),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public tohospitalcode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=18),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public tohospitalname As String
        
        ''' <summary>
        ''' tohospitallevel and tohospitalteclevel are separate elements at Order 19 and 20. Their
        ''' values are strings sent as given.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=19),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public tohospitallevel As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=20),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public tohospitalteclevel As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=21),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public leavedateoflasttime As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=22),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public outofficeoflasttime As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=23),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public icdcodeoflasttime As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=24),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public icdnameoflasttime As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=25),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public doctorname As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=26),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public remark As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=27),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateOne As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=28),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateTwo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=29),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateThree As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=30),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFour As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=31),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFive As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Thirty-two String parameters follow Order 0 to 31. Two swapped arguments, for example
        ''' fromhospitalcode and tohospitalcode, still compile and go out under each other's element
        ''' names. Named arguments, or setting fields after the parameterless constructor, keep them
        ''' in place.
        ''' </summary>
        Public Sub New(ByVal hoscode As String, ByVal centerno As String, ByVal truncode As String, ByVal stype As String, ByVal memberno As String, ByVal idcardno As String, ByVal name As String, ByVal sex As String, ByVal birthday As String, ByVal bookno As String, ByVal telphone As String, ByVal turntype As String, ByVal icdcode As String, ByVal icdname As String, ByVal turndate As String, ByVal fromhospitalcode As String, ByVal fromhospitalname As String, ByVal tohospitalcode As String, ByVal tohospitalname As String, ByVal tohospitallevel As String, ByVal tohospitalteclevel As String, ByVal leavedateoflasttime As String, ByVal outofficeoflasttime As String, ByVal icdcodeoflasttime As String, ByVal icdnameoflasttime As String, ByVal doctorname As String, ByVal remark As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
            MyBase.New
            Me.hoscode = hoscode
            Me.centerno = centerno
            Me.truncode = truncode
            Me.stype = stype
            Me.memberno = memberno
            Me.idcardno = idcardno
            Me.name = name
            Me.sex = sex
            Me.birthday = birthday
            Me.bookno = bookno
            Me.telphone = telphone
            Me.turntype = turntype
            Me.icdcode = icdcode
            Me.icdname = icdname
            Me.turndate = turndate
            Me.fromhospitalcode = fromhospitalcode
            Me.fromhospitalname = fromhospitalname
            Me.tohospitalcode = tohospitalcode
            Me.tohospitalname = tohospitalname
            Me.tohospitallevel = tohospitallevel
            Me.tohospitalteclevel = tohospitalteclevel
            Me.leavedateoflasttime = leavedateoflasttime
            Me.outofficeoflasttime = outofficeoflasttime
            Me.icdcodeoflasttime = icdcodeoflasttime
            Me.icdnameoflasttime = icdnameoflasttime
            Me.doctorname = doctorname
            Me.remark = remark
            Me.obligateOne = obligateOne
            Me.obligateTwo = obligateTwo
            Me.obligateThree = obligateThree
            Me.obligateFour = obligateFour
            Me.obligateFive = obligateFive
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="uploadReferralsheetResponse", WrapperNamespace:="http://webservice.cmis.vendor.example/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class uploadReferralsheetResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=0),  _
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
    ''' cancelReferralsheet takes only hoscode, centerno, truncode and memberno, in that order, with
    ''' no obligate fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelReferralsheet", WrapperNamespace:="http://webservice.cmis.vendor.example/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class cancelReferralsheetRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hoscode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public centerno As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public truncode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public memberno As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal hoscode As String, ByVal centerno As String, ByVal truncode As String, ByVal memberno As String)
            MyBase.New
            Me.hoscode = hoscode
            Me.centerno = centerno
            Me.truncode = truncode
            Me.memberno = memberno
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply wrapper has no body members, so this class carries no result value. Nothing beyond
    ''' the call finishing without a fault can be read from it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelReferralsheetResponse", WrapperNamespace:="http://webservice.cmis.vendor.example/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class cancelReferralsheetResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Here inorout takes Order 2 and pushes truncode to 3 and memberno to 4. In upload and cancel,
    ''' truncode is at 2 and memberno is at 4 in upload and 3 in cancel. Values meant for one
    ''' request cannot be passed positionally to another.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="downloadReferralsheet", WrapperNamespace:="http://webservice.cmis.vendor.example/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class downloadReferralsheetRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hoscode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public centerno As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public inorout As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public truncode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public memberno As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public startturndate As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public endturndate As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal hoscode As String, ByVal centerno As String, ByVal inorout As String, ByVal truncode As String, ByVal memberno As String, ByVal startturndate As String, ByVal endturndate As String)
            MyBase.New
            Me.hoscode = hoscode
            Me.centerno = centerno
            Me.inorout = inorout
            Me.truncode = truncode
            Me.memberno = memberno
            Me.startturndate = startturndate
            Me.endturndate = endturndate
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="downloadReferralsheetResponse", WrapperNamespace:="http://webservice.cmis.vendor.example/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class downloadReferralsheetResponse
        
        ''' <summary>
        ''' The array is written as a "return" element with no namespace, and each entry inside it
        ''' as a "list" element in the dto namespace, not the service namespace used by the wrapper.
        ''' If either name differs in the reply, those entries are not read into the array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=0),  _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("list", Namespace:="http://com.vendor.cmis.webservice.dto.ReferralList")>  _
        Public [return]() As ReferralResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assignment stores a reference to the array that was passed, so later changes to that
        ''' array show through this field.
        ''' </summary>
        Public Sub New(ByVal [return]() As ReferralResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' upRelationship sends no userName or userPwd and no obligate fields; its twelve members are
    ''' the whole body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="upRelationship", WrapperNamespace:="http://webservice.cmis.vendor.example/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class upRelationshipRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public centerNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hospitalSysno As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public code As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hisCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hisName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hisSpec As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hisUnit As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hisConf As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hisPrice As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public reviewresult As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=10),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public reviewpersion As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.vendor.example/", Order:=11),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public reviewdatetime As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow Order 0 to 11, all Strings. The his fields and the review fields are
        ''' neighbours with similar meanings, so misplaced arguments are easy to make and are not
        ''' caught when compiling.
        ''' </summary>
        Public Sub New(ByVal centerNo As String, ByVal hospitalSysno As String, ByVal code As String, ByVal hisCode As String, ByVal hisName As String, ByVal hisSpec As String, ByVal hisUnit As String, ByVal hisConf As String, ByVal hisPrice As String, ByVal reviewresult As String, ByVal reviewpersion As String, ByVal reviewdatetime As String)
            MyBase.New
            Me.centerNo = centerNo
            Me.hospitalSysno = hospitalSysno
            Me.code = code
            Me.hisCode = hisCode
            Me.hisName = hisName
            Me.hisSpec = hisSpec
            Me.hisUnit = hisUnit
            Me.hisConf = hisConf
            Me.hisPrice = hisPrice
            Me.reviewresult = reviewresult
            Me.reviewpersion = reviewpersion
            Me.reviewdatetime = reviewdatetime
        End Sub
    End Class
    
End Namespace
