Option Strict On
Option Explicit On


Namespace Normerel
    
    ' Message and data classes of the two Normerel contracts that the client classes and the forms
    ' use and Reference.vb does not declare. Each message class takes the WrapperNamespace of the
    ' other half of its operation (or, where both halves are here, of the neighbouring operations).
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="connectTestingResponse", WrapperNamespace:="http://webservice.cmis.example/", IsWrapped:=true)>  _
    Public Class connectTestingResponse
        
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cliDetailInputResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cliDetailInputResponse
        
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cliCancelFeeResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cliCancelFeeResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cliSeek", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cliSeekRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public memberNo As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal memberNo As String)
            MyBase.New
            Me.memberNo = memberNo
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cliSettlement", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cliSettlementRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public clinicNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userNo As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal clinicNo As String, ByVal userNo As String)
            MyBase.New
            Me.clinicNo = clinicNo
            Me.userNo = userNo
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cliBalance", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cliBalanceRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public settlementNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public familyAccountGeld As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userNo As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal settlementNo As String, ByVal familyAccountGeld As String, ByVal userNo As String)
            MyBase.New
            Me.settlementNo = settlementNo
            Me.familyAccountGeld = familyAccountGeld
            Me.userNo = userNo
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cliBalanceResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cliBalanceResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As clinicBanlanceResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As clinicBanlanceResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="calculateResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class calculateResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As inpatientCaculateResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As inpatientCaculateResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inpSingleCancelFee", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class inpSingleCancelFeeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public detailId As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public centerNo As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal detailId As String, ByVal centerNo As String)
            MyBase.New
            Me.detailId = detailId
            Me.centerNo = centerNo
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inpCancelFee", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class inpCancelFeeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public no As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public centerNo As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal no As String, ByVal centerNo As String)
            MyBase.New
            Me.no = no
            Me.centerNo = centerNo
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="updateDisease", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class updateDiseaseRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public lastTime As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public centerNo As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal lastTime As String, ByVal centerNo As String)
            MyBase.New
            Me.lastTime = lastTime
            Me.centerNo = centerNo
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="createRedeemInfo", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class createRedeemInfoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public inpatientSn As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public operateEmpSysno As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public redeemId As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal inpatientSn As String, ByVal operateEmpSysno As String, ByVal redeemId As String)
            MyBase.New
            Me.inpatientSn = inpatientSn
            Me.operateEmpSysno = operateEmpSysno
            Me.redeemId = redeemId
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="uploadInpatientDetailsResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class uploadInpatientDetailsResponse
        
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="updateDiseaseByPageResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class updateDiseaseByPageResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As DiseaseListPage
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As DiseaseListPage)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="feeClassDown", WrapperNamespace:="http://webservice.cmis.taiyang.com/", IsWrapped:=true)>  _
    Public Class feeClassDownRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getInpatientInfoResponse", WrapperNamespace:="http://webservice.cmis.taiyang.com/", IsWrapped:=true)>  _
    Public Class getInpatientInfoResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.taiyang.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As InpatientBasicResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As InpatientBasicResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getClinicInfo", WrapperNamespace:="http://webservice.cmis.taiyang.com/", IsWrapped:=true)>  _
    Public Class getClinicInfoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.taiyang.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hosCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.taiyang.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public loginName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.taiyang.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public redeemNo As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal hosCode As String, ByVal loginName As String, ByVal redeemNo As String)
            MyBase.New
            Me.hosCode = hosCode
            Me.loginName = loginName
            Me.redeemNo = redeemNo
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getClinicInfoResponse", WrapperNamespace:="http://webservice.cmis.taiyang.com/", IsWrapped:=true)>  _
    Public Class getClinicInfoResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.taiyang.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As ClinicBasicResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As ClinicBasicResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inpatientPayResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class inpatientPayResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As inpatientRedeemResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As inpatientRedeemResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelInpatientPay", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cancelInpatientPayRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userPwd As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hospCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public inpatientSn As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public cancelCause As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateOne As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateTwo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateThree As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFour As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFive As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getAreaInfo", WrapperNamespace:="http://webservice.cmis.example/", IsWrapped:=true)>  _
    Public Class getAreaInfoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public LastTime As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public centerNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hosNo As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LastTime As String, ByVal centerNo As String, ByVal hosNo As String)
            MyBase.New
            Me.LastTime = LastTime
            Me.centerNo = centerNo
            Me.hosNo = hosNo
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getAreaInfoResponse", WrapperNamespace:="http://webservice.cmis.example/", IsWrapped:=true)>  _
    Public Class getAreaInfoResponse
        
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getInsureDetailResponse", WrapperNamespace:="http://webservice.cmis.example/", IsWrapped:=true)>  _
    Public Class getInsureDetailResponse
        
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFamilyInfo", WrapperNamespace:="http://webservice.cmis.example/", IsWrapped:=true)>  _
    Public Class GetFamilyInfoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.example/", Order:=0),  _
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCliComInfoResponse", WrapperNamespace:="http://webservice.cmis.example/", IsWrapped:=true)>  _
    Public Class GetCliComInfoResponse
        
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
    
    ''' <summary>
    ''' One member as getPersonInfo returns it: the members of Member_P without sPoorCode. Every value is a
    ''' string, Base64 as the service sends it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.gartalor.cmis.webservice.dto.MemberList")>  _
    Public Class Member
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private memberNOField As String
        
        Private nameField As String
        
        Private countryTeamCodeField As String
        
        Private familySysnoField As String
        
        Private sexIdField As String
        
        Private idcardNoField As String
        
        Private ageField As String
        
        Private birthdayField As String
        
        Private bookNoField As String
        
        Private cardNoField As String
        
        Private familyAddressField As String
        
        Private telField As String
        
        Private ideNameField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property memberNO() As String
            Get
                Return Me.memberNOField
            End Get
            Set
                Me.memberNOField = value
                Me.RaisePropertyChanged("memberNO")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                Me.RaisePropertyChanged("name")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property countryTeamCode() As String
            Get
                Return Me.countryTeamCodeField
            End Get
            Set
                Me.countryTeamCodeField = value
                Me.RaisePropertyChanged("countryTeamCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property familySysno() As String
            Get
                Return Me.familySysnoField
            End Get
            Set
                Me.familySysnoField = value
                Me.RaisePropertyChanged("familySysno")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property sexId() As String
            Get
                Return Me.sexIdField
            End Get
            Set
                Me.sexIdField = value
                Me.RaisePropertyChanged("sexId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property idcardNo() As String
            Get
                Return Me.idcardNoField
            End Get
            Set
                Me.idcardNoField = value
                Me.RaisePropertyChanged("idcardNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property age() As String
            Get
                Return Me.ageField
            End Get
            Set
                Me.ageField = value
                Me.RaisePropertyChanged("age")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property birthday() As String
            Get
                Return Me.birthdayField
            End Get
            Set
                Me.birthdayField = value
                Me.RaisePropertyChanged("birthday")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property bookNo() As String
            Get
                Return Me.bookNoField
            End Get
            Set
                Me.bookNoField = value
                Me.RaisePropertyChanged("bookNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property cardNo() As String
            Get
                Return Me.cardNoField
            End Get
            Set
                Me.cardNoField = value
                Me.RaisePropertyChanged("cardNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property familyAddress() As String
            Get
                Return Me.familyAddressField
            End Get
            Set
                Me.familyAddressField = value
                Me.RaisePropertyChanged("familyAddress")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property tel() As String
            Get
                Return Me.telField
            End Get
            Set
                Me.telField = value
                Me.RaisePropertyChanged("tel")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property ideName() As String
            Get
                Return Me.ideNameField
            End Get
            Set
                Me.ideNameField = value
                Me.RaisePropertyChanged("ideName")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to cancelClinicPay, the same layout as cancelInpatientPayResult: sign (0 failure, 1 success,
    ''' 9 not found) and the obligate fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.taiyang.cmis.webservice.dto.CancelClinicPayResult")>  _
    Public Class CancelClinicPayResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private signField As String
        
        Private obligateOneField As String
        
        Private obligateTwoField As String
        
        Private obligateThreeField As String
        
        Private obligateFourField As String
        
        Private obligateFiveField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property sign() As String
            Get
                Return Me.signField
            End Get
            Set
                Me.signField = value
                Me.RaisePropertyChanged("sign")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property obligateOne() As String
            Get
                Return Me.obligateOneField
            End Get
            Set
                Me.obligateOneField = value
                Me.RaisePropertyChanged("obligateOne")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property obligateTwo() As String
            Get
                Return Me.obligateTwoField
            End Get
            Set
                Me.obligateTwoField = value
                Me.RaisePropertyChanged("obligateTwo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property obligateThree() As String
            Get
                Return Me.obligateThreeField
            End Get
            Set
                Me.obligateThreeField = value
                Me.RaisePropertyChanged("obligateThree")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property obligateFour() As String
            Get
                Return Me.obligateFourField
            End Get
            Set
                Me.obligateFourField = value
                Me.RaisePropertyChanged("obligateFour")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property obligateFive() As String
            Get
                Return Me.obligateFiveField
            End Get
            Set
                Me.obligateFiveField = value
                Me.RaisePropertyChanged("obligateFive")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One referral sheet as downloadReferralsheet returns it, with the sheet fields of
    ''' uploadReferralsheetRequest that identify and describe it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.vendor.cmis.webservice.dto.ReferralList")>  _
    Public Class ReferralResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private truncodeField As String
        
        Private membernoField As String
        
        Private nameField As String
        
        Private turntypeField As String
        
        Private icdcodeField As String
        
        Private icdnameField As String
        
        Private turndateField As String
        
        Private fromhospitalcodeField As String
        
        Private fromhospitalnameField As String
        
        Private tohospitalcodeField As String
        
        Private tohospitalnameField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property truncode() As String
            Get
                Return Me.truncodeField
            End Get
            Set
                Me.truncodeField = value
                Me.RaisePropertyChanged("truncode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property memberno() As String
            Get
                Return Me.membernoField
            End Get
            Set
                Me.membernoField = value
                Me.RaisePropertyChanged("memberno")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                Me.RaisePropertyChanged("name")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property turntype() As String
            Get
                Return Me.turntypeField
            End Get
            Set
                Me.turntypeField = value
                Me.RaisePropertyChanged("turntype")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property icdcode() As String
            Get
                Return Me.icdcodeField
            End Get
            Set
                Me.icdcodeField = value
                Me.RaisePropertyChanged("icdcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property icdname() As String
            Get
                Return Me.icdnameField
            End Get
            Set
                Me.icdnameField = value
                Me.RaisePropertyChanged("icdname")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property turndate() As String
            Get
                Return Me.turndateField
            End Get
            Set
                Me.turndateField = value
                Me.RaisePropertyChanged("turndate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property fromhospitalcode() As String
            Get
                Return Me.fromhospitalcodeField
            End Get
            Set
                Me.fromhospitalcodeField = value
                Me.RaisePropertyChanged("fromhospitalcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property fromhospitalname() As String
            Get
                Return Me.fromhospitalnameField
            End Get
            Set
                Me.fromhospitalnameField = value
                Me.RaisePropertyChanged("fromhospitalname")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property tohospitalcode() As String
            Get
                Return Me.tohospitalcodeField
            End Get
            Set
                Me.tohospitalcodeField = value
                Me.RaisePropertyChanged("tohospitalcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property tohospitalname() As String
            Get
                Return Me.tohospitalnameField
            End Get
            Set
                Me.tohospitalnameField = value
                Me.RaisePropertyChanged("tohospitalname")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result of queryContractServiceData (inpatientRedeemWebServiceSoap). That contract's types take
    ''' the service namespace, and their elements are qualified in it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservice.cmis.example/")>  _
    Public Class QueryContractServiceDataResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private signField As String
        
        Private obligateOneField As String
        
        Private obligateTwoField As String
        
        Private obligateThreeField As String
        
        Private obligateFourField As String
        
        Private obligateFiveField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property sign() As String
            Get
                Return Me.signField
            End Get
            Set
                Me.signField = value
                Me.RaisePropertyChanged("sign")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property obligateOne() As String
            Get
                Return Me.obligateOneField
            End Get
            Set
                Me.obligateOneField = value
                Me.RaisePropertyChanged("obligateOne")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property obligateTwo() As String
            Get
                Return Me.obligateTwoField
            End Get
            Set
                Me.obligateTwoField = value
                Me.RaisePropertyChanged("obligateTwo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property obligateThree() As String
            Get
                Return Me.obligateThreeField
            End Get
            Set
                Me.obligateThreeField = value
                Me.RaisePropertyChanged("obligateThree")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property obligateFour() As String
            Get
                Return Me.obligateFourField
            End Get
            Set
                Me.obligateFourField = value
                Me.RaisePropertyChanged("obligateFour")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property obligateFive() As String
            Get
                Return Me.obligateFiveField
            End Get
            Set
                Me.obligateFiveField = value
                Me.RaisePropertyChanged("obligateFive")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result of upContractServiceData.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservice.cmis.example/")>  _
    Public Class upContractServiceDataResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private signField As String
        
        Private obligateOneField As String
        
        Private obligateTwoField As String
        
        Private obligateThreeField As String
        
        Private obligateFourField As String
        
        Private obligateFiveField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property sign() As String
            Get
                Return Me.signField
            End Get
            Set
                Me.signField = value
                Me.RaisePropertyChanged("sign")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property obligateOne() As String
            Get
                Return Me.obligateOneField
            End Get
            Set
                Me.obligateOneField = value
                Me.RaisePropertyChanged("obligateOne")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property obligateTwo() As String
            Get
                Return Me.obligateTwoField
            End Get
            Set
                Me.obligateTwoField = value
                Me.RaisePropertyChanged("obligateTwo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property obligateThree() As String
            Get
                Return Me.obligateThreeField
            End Get
            Set
                Me.obligateThreeField = value
                Me.RaisePropertyChanged("obligateThree")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property obligateFour() As String
            Get
                Return Me.obligateFourField
            End Get
            Set
                Me.obligateFourField = value
                Me.RaisePropertyChanged("obligateFour")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property obligateFive() As String
            Get
                Return Me.obligateFiveField
            End Get
            Set
                Me.obligateFiveField = value
                Me.RaisePropertyChanged("obligateFive")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result of cancelContractServiceData.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservice.cmis.example/")>  _
    Public Class cancelContractServiceDataResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private signField As String
        
        Private obligateOneField As String
        
        Private obligateTwoField As String
        
        Private obligateThreeField As String
        
        Private obligateFourField As String
        
        Private obligateFiveField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property sign() As String
            Get
                Return Me.signField
            End Get
            Set
                Me.signField = value
                Me.RaisePropertyChanged("sign")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property obligateOne() As String
            Get
                Return Me.obligateOneField
            End Get
            Set
                Me.obligateOneField = value
                Me.RaisePropertyChanged("obligateOne")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property obligateTwo() As String
            Get
                Return Me.obligateTwoField
            End Get
            Set
                Me.obligateTwoField = value
                Me.RaisePropertyChanged("obligateTwo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property obligateThree() As String
            Get
                Return Me.obligateThreeField
            End Get
            Set
                Me.obligateThreeField = value
                Me.RaisePropertyChanged("obligateThree")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property obligateFour() As String
            Get
                Return Me.obligateFourField
            End Get
            Set
                Me.obligateFourField = value
                Me.RaisePropertyChanged("obligateFour")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property obligateFive() As String
            Get
                Return Me.obligateFiveField
            End Get
            Set
                Me.obligateFiveField = value
                Me.RaisePropertyChanged("obligateFive")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result of GetHospitalsInfo, with the members of hospitalResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservice.cmis.example/")>  _
    Public Class tHospitalsInfo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private hospCodeField As String
        
        Private hospLevelField As String
        
        Private hospNameField As String
        
        Private centerNoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property hospCode() As String
            Get
                Return Me.hospCodeField
            End Get
            Set
                Me.hospCodeField = value
                Me.RaisePropertyChanged("hospCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property hospLevel() As String
            Get
                Return Me.hospLevelField
            End Get
            Set
                Me.hospLevelField = value
                Me.RaisePropertyChanged("hospLevel")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property hospName() As String
            Get
                Return Me.hospNameField
            End Get
            Set
                Me.hospNameField = value
                Me.RaisePropertyChanged("hospName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property centerNo() As String
            Get
                Return Me.centerNoField
            End Get
            Set
                Me.centerNoField = value
                Me.RaisePropertyChanged("centerNo")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One service package in the servicePackageList of upContractServiceData.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservice.cmis.example/")>  _
    Public Class servicePackage
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private packageCodeField As String
        
        Private packageNameField As String
        
        Private packageMoneyField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property packageCode() As String
            Get
                Return Me.packageCodeField
            End Get
            Set
                Me.packageCodeField = value
                Me.RaisePropertyChanged("packageCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property packageName() As String
            Get
                Return Me.packageNameField
            End Get
            Set
                Me.packageNameField = value
                Me.RaisePropertyChanged("packageName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property packageMoney() As String
            Get
                Return Me.packageMoneyField
            End Get
            Set
                Me.packageMoneyField = value
                Me.RaisePropertyChanged("packageMoney")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
