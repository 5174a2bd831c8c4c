Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace Normerel

    ''' <summary>
    ''' IsWrapped places the body inside an element named by WrapperName in the given namespace.
    ''' That name is what goes on the wire, not the class name, so the class can be renamed but
    ''' WrapperName and WrapperNamespace cannot change without changing the message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inpDetailSeekResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=True)>  _
    Public Class inpDetailSeekResponse

        ''' <summary>
        ''' Each array entry is written as an element named list in the DTO namespace, while the
        ''' enclosing return element is unqualified. If a reply has no return element, this field
        ''' stays Nothing, so check it before looping.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("list", Namespace:="http://com.gartalor.cmis.webservice.dto.inpatientDetailList")>  _
        Public [return]() As inpatientDetailResult

        ''' <summary>
        ''' The serializer needs this public parameterless constructor to create the object before
        ''' it fills the fields from a reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' The array is stored by reference, so later changes to the caller's array show through
        ''' this object.
        ''' </summary>
        Public Sub New(ByVal [return]() As inpatientDetailResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Request wrappers use the bare operation name and reply wrappers add Response; the Request
    ''' suffix exists only on the class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="auditingSeek", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=True)>  _
    Public Class auditingSeekRequest

        ''' <summary>
        ''' Order fixes each element's position inside the wrapper; renumbering changes the message
        ''' even when the field names stay the same. Unqualified form writes the element without a
        ''' namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public no As String

        ''' <summary>
        ''' A string field left as Nothing is omitted from the message rather than sent as an empty
        ''' element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public centerNo As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Parameters follow the Order values: no first, centerNo second.
        ''' </summary>
        Public Sub New(ByVal no As String, ByVal centerNo As String)
            MyBase.New
            Me.no = no
            Me.centerNo = centerNo
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="auditingSeekResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=True)>  _
    Public Class auditingSeekResponse

        ''' <summary>
        ''' Brackets escape the Return keyword; the element is named return. The reply is one string
        ''' and nothing here parses its contents.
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="updateDiseaseResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=True)>  _
    Public Class updateDiseaseResponse

        ''' <summary>
        ''' This reply names its array diseaseList instead of return, so the element read from the
        ''' wire is diseaseList; code handling the other download replies cannot assume the same
        ''' member name here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("list", Namespace:="http://com.gartalor.cmis.webservice.dto.DiseaseList")>  _
        Public diseaseList() As diseaseResult

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal diseaseList() As diseaseResult)
            MyBase.New
            Me.diseaseList = diseaseList
        End Sub
    End Class

    ''' <summary>
    ''' Drug download request; it sends hosNo in addition to the lastTime and centerNo used by the
    ''' disease download, in the order lastTime, centerNo, hosNo.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="updateLeechdom", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=True)>  _
    Public Class updateLeechdomRequest

        ''' <summary>
        ''' lastTime is a String, so no date formatting is applied here; the text goes out exactly
        ''' as the caller builds it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public lastTime As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public centerNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hosNo As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Arguments follow Order 0 to 2; all three are strings, so a swapped pair compiles.
        ''' </summary>
        Public Sub New(ByVal lastTime As String, ByVal centerNo As String, ByVal hosNo As String)
            MyBase.New
            Me.lastTime = lastTime
            Me.centerNo = centerNo
            Me.hosNo = hosNo
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="updateLeechdomResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=True)>  _
    Public Class updateLeechdomResponse

        ''' <summary>
        ''' Items must be list elements in the leechdomDetailList namespace; list elements in
        ''' another namespace are not read as items, which can leave the array empty.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("list", Namespace:="http://com.gartalor.cmis.webservice.dto.leechdomDetailList")>  _
        Public [return]() As leechdomDetailResult

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return]() As leechdomDetailResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="matchUpdate", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=True)>  _
    Public Class matchUpdateRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public centerNo As String

        ''' <summary>
        ''' hospitalSysno is second here but last in matchSeekRequest, so positional arguments
        ''' copied between the two constructors put values into the wrong elements without any
        ''' compile error, since every parameter is a String.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hospitalSysno As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public code As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hisCode As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hisName As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hisSpec As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hisUnit As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hisConf As String

        ''' <summary>
        ''' The price is sent as text exactly as given; no numeric conversion happens here, so the
        ''' caller chooses the format and decimal separator.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hisPrice As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Nine strings with no checks; any argument passed as Nothing drops that element from the
        ''' request.
        ''' </summary>
        Public Sub New(ByVal centerNo As String, ByVal hospitalSysno As String, ByVal code As String, ByVal hisCode As String, ByVal hisName As String, ByVal hisSpec As String, ByVal hisUnit As String, ByVal hisConf As String, ByVal hisPrice As String)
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
        End Sub
    End Class

    ''' <summary>
    ''' The reply has no body members, so an instance carries no data beyond the empty wrapper
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="matchUpdateResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=True)>  _
    Public Class matchUpdateResponse

        Public Sub New()
            MyBase.New
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getInpatientGradeList", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=True)>  _
    Public Class getInpatientGradeListRequest

        ''' <summary>
        ''' inpatientSn is the only input for the grade lookup.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public inpatientSn As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal inpatientSn As String)
            MyBase.New
            Me.inpatientSn = inpatientSn
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getInpatientGradeListResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=True)>  _
    Public Class getInpatientGradeListResponse

        ''' <summary>
        ''' Items are list elements in the inpatientGradeList namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("list", Namespace:="http://com.gartalor.cmis.webservice.dto.inpatientGradeList")>  _
        Public [return]() As inpatientGradeResult

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return]() As inpatientGradeResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="matchSeek", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=True)>  _
    Public Class matchSeekRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public centerNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public code As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hisCode As String

        ''' <summary>
        ''' hospitalSysno comes fourth here, after hisCode, whereas matchUpdateRequest sends it
        ''' second; keep the Order values and the constructor parameters in step when editing either
        ''' class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hospitalSysno As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Arguments follow Order 0 to 3, which differs from the matchUpdateRequest constructor
        ''' even though both share four of these names.
        ''' </summary>
        Public Sub New(ByVal centerNo As String, ByVal code As String, ByVal hisCode As String, ByVal hospitalSysno As String)
            MyBase.New
            Me.centerNo = centerNo
            Me.code = code
            Me.hisCode = hisCode
            Me.hospitalSysno = hospitalSysno
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="matchSeekResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=True)>  _
    Public Class matchSeekResponse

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
    ''' officeCodeDown and redeemTypeDown take the same hosCode and loginName pair, while the
    ''' catalogue downloads take centerNo instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="officeCodeDown", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=True)>  _
    Public Class officeCodeDownRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hosCode As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public loginName As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Arguments follow Order: hosCode first, loginName second.
        ''' </summary>
        Public Sub New(ByVal hosCode As String, ByVal loginName As String)
            MyBase.New
            Me.hosCode = hosCode
            Me.loginName = loginName
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="officeCodeDownResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=True)>  _
    Public Class officeCodeDownResponse

        ''' <summary>
        ''' Items are list elements in the office namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("list", Namespace:="http://com.gartalor.cmis.webservice.dto.office")>  _
        Public [return]() As officeResult

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return]() As officeResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Like matchUpdateResponse, this reply has no body members and returns no data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="createRedeemInfoResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=True)>  _
    Public Class createRedeemInfoResponse

        Public Sub New()
            MyBase.New
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="redeemTypeDown", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=True)>  _
    Public Class redeemTypeDownRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hosCode As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public loginName As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal hosCode As String, ByVal loginName As String)
            MyBase.New
            Me.hosCode = hosCode
            Me.loginName = loginName
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="redeemTypeDownResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=True)>  _
    Public Class redeemTypeDownResponse

        ''' <summary>
        ''' Items are list elements in the redeemType namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("list", Namespace:="http://com.gartalor.cmis.webservice.dto.redeemType")>  _
        Public [return]() As redeemTypeResult

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return]() As redeemTypeResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="uploadInpatientDetails", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=True)>  _
    Public Class uploadInpatientDetailsRequest

        ''' <summary>
        ''' The field name becomes the element name on the wire, so it must stay spelled as it is.
        ''' The XML document travels as element text and the serializer escapes its markup
        ''' characters, so pass the raw document, not text that is already escaped.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
    ''' Paged form of the disease download; lastTime and centerNo keep the first two positions and
    ''' start and skip follow.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="updateDiseaseByPage", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=True)>  _
    Public Class updateDiseaseByPageRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public lastTime As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public centerNo As String

        ''' <summary>
        ''' start and skip are value types, so they are always written; an instance built with the
        ''' parameterless constructor sends 0 for both instead of leaving them out the way an unset
        ''' string is left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public start As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public skip As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' start and skip are both Integer, so passing them in swapped order compiles and sends the
        ''' wrong values.
        ''' </summary>
        Public Sub New(ByVal lastTime As String, ByVal centerNo As String, ByVal start As Integer, ByVal skip As Integer)
            MyBase.New
            Me.lastTime = lastTime
            Me.centerNo = centerNo
            Me.start = start
            Me.skip = skip
        End Sub
    End Class

    ''' <summary>
    ''' Paged form of updateLeechdomRequest; its first three elements match that request and start
    ''' and skip follow.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="updateLeechdomByPage", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=True)>  _
    Public Class updateLeechdomByPageRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public lastTime As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public centerNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hosNo As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public start As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public skip As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Arguments follow Order 0 to 4; swapping start and skip compiles because both are
        ''' Integer.
        ''' </summary>
        Public Sub New(ByVal lastTime As String, ByVal centerNo As String, ByVal hosNo As String, ByVal start As Integer, ByVal skip As Integer)
            MyBase.New
            Me.lastTime = lastTime
            Me.centerNo = centerNo
            Me.hosNo = hosNo
            Me.start = start
            Me.skip = skip
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="updateLeechdomByPageResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=True)>  _
    Public Class updateLeechdomByPageResponse

        ''' <summary>
        ''' Unlike updateLeechdomResponse, the paged reply holds one leechdomListPage object rather
        ''' than an array of leechdomDetailResult, so callers reach the items through that object.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As leechdomListPage

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As leechdomListPage)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
End Namespace
