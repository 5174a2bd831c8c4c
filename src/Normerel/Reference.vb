Option Strict On
Option Explicit On

Imports System.Xml.Serialization
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.CodeDom.Compiler
Imports System
Imports System.ComponentModel

Namespace Normerel
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.gartalor.cmis.webservice.dto.ClinicRedeemResult")>  _
    Partial Public Class ClinicRedeemResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' ClinicRedeemResult holds one outpatient claim result. Every member except
        ''' familyAccountMoney is a String, so counts, amounts and dates arrive as text. Nothing
        ''' here parses or checks them, and any element missing from the reply leaves its field
        ''' Nothing.
        ''' </summary>
        Private signField As String
        
        Private clinicRedeemNoField As String
        
        Private memberNoField As String
        
        Private nameField As String
        
        Private bookNoField As String
        
        Private sexNameField As String
        
        Private birthdayField As String
        
        Private masterNameField As String
        
        Private relationNameField As String
        
        Private identityNameField As String
        
        Private idCardField As String
        
        Private currYearRedeemCountField As String
        
        Private currYearTotalField As String
        
        Private currYearEnableMoneyField As String
        
        Private currYearReddemMoneyField As String
        
        Private familyNoField As String
        
        Private addressField As String
        
        Private doorPropNameField As String
        
        Private joinPropNameField As String
        
        Private currFamilyRedeemCountField As String
        
        Private currFamilyTotalField As String
        
        Private currFamilyEnableMoneyField As String
        
        Private currFamilyReddemMoneyField As String
        
        Private totalCostsField As String
        
        Private enableMoneyField As String
        
        Private essentialMedicineMoneyField As String
        
        Private provinceMedicineMoneyField As String
        
        Private startMoneyField As String
        
        Private redeemMoneyField As String
        
        Private redeemTypeNameField As String
        
        Private redeemDateField As String
        
        Private isSpecialField As String
        
        Private isPaulField As String
        
        Private phoneCodeField As String
        
        ''' <summary>
        ''' The fee items and grade bands are arrays with no initializer. They stay Nothing until a
        ''' setter or the serializer assigns them, so callers must handle both Nothing and a
        ''' zero-length array.
        ''' </summary>
        Private feeListField() As ClinicFeeResult
        
        Private gradeListField() As ClinicGradeResult
        
        Private anlagernMoneyField As String
        
        Private fundPayMoneyField As String
        
        Private hospAssumeMoneyField As String
        
        Private personalPayMoneyField As String
        
        Private civilRedeemMoneyField As String
        
        Private materialMoneyField As String
        
        ''' <summary>
        ''' This is the only numeric member. As a Double it cannot be Nothing, so an absent element
        ''' reads as 0.0. Only familyAccountMoneySpecified tells a real zero from a missing value.
        ''' </summary>
        Private familyAccountMoneyField As Double
        
        ''' <summary>
        ''' This backs the Specified flag that XmlSerializer pairs with familyAccountMoney by the
        ''' name pattern "&lt;member&gt;Specified".
        ''' </summary>
        Private familyAccountMoneyFieldSpecified As Boolean
        
        Private obligateOneField As String
        
        Private obligateTwoField As String
        
        Private obligateThreeField As String
        
        Private obligateFourField As String
        
        Private obligateFiveField As String
        
        ''' <summary>
        ''' XmlSerializer requires an Order on every serialized member once any member has one.
        ''' Elements are written in ascending Order, and a reply is read expecting the same
        ''' sequence. For example, phoneCode is 33, so the feeList wrapper at 34 must follow it.
        ''' Inserting a member means renumbering everything after it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property sign() As String
            Get
                Return Me.signField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads the
                ' property sees the new value.
                Me.signField = value
                ' The event fires on every set, even when the value is unchanged. Data binding
                ' matches the string to a property by name, so it must equal the property name
                ' exactly.
                Me.RaisePropertyChanged("sign")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property clinicRedeemNo() As String
            Get
                Return Me.clinicRedeemNoField
            End Get
            Set
                Me.clinicRedeemNoField = value
                Me.RaisePropertyChanged("clinicRedeemNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property memberNo() As String
            Get
                Return Me.memberNoField
            End Get
            Set
                Me.memberNoField = value
                Me.RaisePropertyChanged("memberNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                Me.RaisePropertyChanged("name")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property bookNo() As String
            Get
                Return Me.bookNoField
            End Get
            Set
                Me.bookNoField = value
                Me.RaisePropertyChanged("bookNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property sexName() As String
            Get
                Return Me.sexNameField
            End Get
            Set
                Me.sexNameField = value
                Me.RaisePropertyChanged("sexName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property birthday() As String
            Get
                Return Me.birthdayField
            End Get
            Set
                Me.birthdayField = value
                Me.RaisePropertyChanged("birthday")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property masterName() As String
            Get
                Return Me.masterNameField
            End Get
            Set
                Me.masterNameField = value
                Me.RaisePropertyChanged("masterName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property relationName() As String
            Get
                Return Me.relationNameField
            End Get
            Set
                Me.relationNameField = value
                Me.RaisePropertyChanged("relationName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property identityName() As String
            Get
                Return Me.identityNameField
            End Get
            Set
                Me.identityNameField = value
                Me.RaisePropertyChanged("identityName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property idCard() As String
            Get
                Return Me.idCardField
            End Get
            Set
                Me.idCardField = value
                Me.RaisePropertyChanged("idCard")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property currYearRedeemCount() As String
            Get
                Return Me.currYearRedeemCountField
            End Get
            Set
                Me.currYearRedeemCountField = value
                Me.RaisePropertyChanged("currYearRedeemCount")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property currYearTotal() As String
            Get
                Return Me.currYearTotalField
            End Get
            Set
                Me.currYearTotalField = value
                Me.RaisePropertyChanged("currYearTotal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property currYearEnableMoney() As String
            Get
                Return Me.currYearEnableMoneyField
            End Get
            Set
                Me.currYearEnableMoneyField = value
                Me.RaisePropertyChanged("currYearEnableMoney")
            End Set
        End Property
        
        ''' <summary>
        ''' This spelling is the element name the service sends. Changing the property name stops
        ''' the value from being read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property currYearReddemMoney() As String
            Get
                Return Me.currYearReddemMoneyField
            End Get
            Set
                Me.currYearReddemMoneyField = value
                Me.RaisePropertyChanged("currYearReddemMoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property familyNo() As String
            Get
                Return Me.familyNoField
            End Get
            Set
                Me.familyNoField = value
                Me.RaisePropertyChanged("familyNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property address() As String
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
                Me.RaisePropertyChanged("address")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property doorPropName() As String
            Get
                Return Me.doorPropNameField
            End Get
            Set
                Me.doorPropNameField = value
                Me.RaisePropertyChanged("doorPropName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property joinPropName() As String
            Get
                Return Me.joinPropNameField
            End Get
            Set
                Me.joinPropNameField = value
                Me.RaisePropertyChanged("joinPropName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property currFamilyRedeemCount() As String
            Get
                Return Me.currFamilyRedeemCountField
            End Get
            Set
                Me.currFamilyRedeemCountField = value
                Me.RaisePropertyChanged("currFamilyRedeemCount")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property currFamilyTotal() As String
            Get
                Return Me.currFamilyTotalField
            End Get
            Set
                Me.currFamilyTotalField = value
                Me.RaisePropertyChanged("currFamilyTotal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property currFamilyEnableMoney() As String
            Get
                Return Me.currFamilyEnableMoneyField
            End Get
            Set
                Me.currFamilyEnableMoneyField = value
                Me.RaisePropertyChanged("currFamilyEnableMoney")
            End Set
        End Property
        
        ''' <summary>
        ''' This keeps the same spelling as currYearReddemMoney, for the same reason.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property currFamilyReddemMoney() As String
            Get
                Return Me.currFamilyReddemMoneyField
            End Get
            Set
                Me.currFamilyReddemMoneyField = value
                Me.RaisePropertyChanged("currFamilyReddemMoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property totalCosts() As String
            Get
                Return Me.totalCostsField
            End Get
            Set
                Me.totalCostsField = value
                Me.RaisePropertyChanged("totalCosts")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property enableMoney() As String
            Get
                Return Me.enableMoneyField
            End Get
            Set
                Me.enableMoneyField = value
                Me.RaisePropertyChanged("enableMoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property essentialMedicineMoney() As String
            Get
                Return Me.essentialMedicineMoneyField
            End Get
            Set
                Me.essentialMedicineMoneyField = value
                Me.RaisePropertyChanged("essentialMedicineMoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property provinceMedicineMoney() As String
            Get
                Return Me.provinceMedicineMoneyField
            End Get
            Set
                Me.provinceMedicineMoneyField = value
                Me.RaisePropertyChanged("provinceMedicineMoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property startMoney() As String
            Get
                Return Me.startMoneyField
            End Get
            Set
                Me.startMoneyField = value
                Me.RaisePropertyChanged("startMoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property redeemMoney() As String
            Get
                Return Me.redeemMoneyField
            End Get
            Set
                Me.redeemMoneyField = value
                Me.RaisePropertyChanged("redeemMoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property redeemTypeName() As String
            Get
                Return Me.redeemTypeNameField
            End Get
            Set
                Me.redeemTypeNameField = value
                Me.RaisePropertyChanged("redeemTypeName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property redeemDate() As String
            Get
                Return Me.redeemDateField
            End Get
            Set
                Me.redeemDateField = value
                Me.RaisePropertyChanged("redeemDate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property isSpecial() As String
            Get
                Return Me.isSpecialField
            End Get
            Set
                Me.isSpecialField = value
                Me.RaisePropertyChanged("isSpecial")
            End Set
        End Property
        
        ''' <summary>
        ''' isPaul is text rather than Boolean, so no conversion happens here. Its values are
        ''' whatever the service sends.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property isPaul() As String
            Get
                Return Me.isPaulField
            End Get
            Set
                Me.isPaulField = value
                Me.RaisePropertyChanged("isPaul")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property phoneCode() As String
            Get
                Return Me.phoneCodeField
            End Get
            Set
                Me.phoneCodeField = value
                Me.RaisePropertyChanged("phoneCode")
            End Set
        End Property
        
        ''' <summary>
        ''' The wrapper element feeList is in the CreareClinicRedeemResult namespace, and each item
        ''' inside it is an element named "list" in the ClinicFeeList namespace. Both namespace
        ''' strings must match the reply character for character, or the items are skipped. A
        ''' Nothing array writes no wrapper; an empty array writes an empty one.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute([Namespace]:="http://com.gartalor.cmis.webservice.dto.CreareClinicRedeemResult", Order:=34),  _
         System.Xml.Serialization.XmlArrayItemAttribute("list", [Namespace]:="http://com.gartalor.cmis.webservice.dto.ClinicFeeList")>  _
        Public Property feeList() As ClinicFeeResult()
            Get
                Return Me.feeListField
            End Get
            Set
                Me.feeListField = value
                Me.RaisePropertyChanged("feeList")
            End Set
        End Property
        
        ''' <summary>
        ''' This follows the same layout as feeList, with item elements named "list" in the
        ''' ClinicGradeList namespace. At Order 35 it sits between feeList (34) and anlagernMoney
        ''' (36).
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute([Namespace]:="http://com.gartalor.cmis.webservice.dto.CreareClinicRedeemResult", Order:=35),  _
         System.Xml.Serialization.XmlArrayItemAttribute("list", [Namespace]:="http://com.gartalor.cmis.webservice.dto.ClinicGradeList")>  _
        Public Property gradeList() As ClinicGradeResult()
            Get
                Return Me.gradeListField
            End Get
            Set
                Me.gradeListField = value
                Me.RaisePropertyChanged("gradeList")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the first plain element after the two arrays. Its Order of 36 must stay above
        ''' gradeList's 35.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
        Public Property anlagernMoney() As String
            Get
                Return Me.anlagernMoneyField
            End Get
            Set
                Me.anlagernMoneyField = value
                Me.RaisePropertyChanged("anlagernMoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property fundPayMoney() As String
            Get
                Return Me.fundPayMoneyField
            End Get
            Set
                Me.fundPayMoneyField = value
                Me.RaisePropertyChanged("fundPayMoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property hospAssumeMoney() As String
            Get
                Return Me.hospAssumeMoneyField
            End Get
            Set
                Me.hospAssumeMoneyField = value
                Me.RaisePropertyChanged("hospAssumeMoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
        Public Property personalPayMoney() As String
            Get
                Return Me.personalPayMoneyField
            End Get
            Set
                Me.personalPayMoneyField = value
                Me.RaisePropertyChanged("personalPayMoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
        Public Property civilRedeemMoney() As String
            Get
                Return Me.civilRedeemMoneyField
            End Get
            Set
                Me.civilRedeemMoneyField = value
                Me.RaisePropertyChanged("civilRedeemMoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
        Public Property materialMoney() As String
            Get
                Return Me.materialMoneyField
            End Get
            Set
                Me.materialMoneyField = value
                Me.RaisePropertyChanged("materialMoney")
            End Set
        End Property
        
        ''' <summary>
        ''' On writing, this element is emitted only when familyAccountMoneySpecified is True. On
        ''' reading, the serializer sets that flag to True only if the element was present. Check
        ''' the flag before treating 0.0 as a real amount.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)>  _
        Public Property familyAccountMoney() As Double
            Get
                Return Me.familyAccountMoneyField
            End Get
            Set
                Me.familyAccountMoneyField = value
                Me.RaisePropertyChanged("familyAccountMoney")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself off the wire. The serializer finds it by its name, so
        ''' renaming either this property or familyAccountMoney breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property familyAccountMoneySpecified() As Boolean
            Get
                Return Me.familyAccountMoneyFieldSpecified
            End Get
            Set
                ' Changing the flag raises its own change event, separate from the one for
                ' familyAccountMoney.
                Me.familyAccountMoneyFieldSpecified = value
                Me.RaisePropertyChanged("familyAccountMoneySpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The five obligate members carry no meaning in this code. They are plain text elements at
        ''' Orders 43 to 47, after familyAccountMoney at 42.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)>  _
        Public Property obligateOne() As String
            Get
                Return Me.obligateOneField
            End Get
            Set
                Me.obligateOneField = value
                Me.RaisePropertyChanged("obligateOne")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=44)>  _
        Public Property obligateTwo() As String
            Get
                Return Me.obligateTwoField
            End Get
            Set
                Me.obligateTwoField = value
                Me.RaisePropertyChanged("obligateTwo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=45)>  _
        Public Property obligateThree() As String
            Get
                Return Me.obligateThreeField
            End Get
            Set
                Me.obligateThreeField = value
                Me.RaisePropertyChanged("obligateThree")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=46)>  _
        Public Property obligateFour() As String
            Get
                Return Me.obligateFourField
            End Get
            Set
                Me.obligateFourField = value
                Me.RaisePropertyChanged("obligateFour")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=47)>  _
        Public Property obligateFive() As String
            Get
                Return Me.obligateFiveField
            End Get
            Set
                Me.obligateFiveField = value
                Me.RaisePropertyChanged("obligateFive")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class in this file declares its own event and raise method, with no shared base. A
        ''' change to one must be repeated in the others.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is Protected, so another part of the partial class or a subclass can raise the
        ''' event. Handlers run synchronously on whatever thread calls the setter. Windows Forms
        ''' controls bound to these objects must therefore be updated from the UI thread.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed.
            ' Objects built by the serializer fire these events with nobody listening.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.gartalor.cmis.webservice.dto.ClinicFeeResult")>  _
    Partial Public Class ClinicFeeResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' ClinicFeeResult holds one fee item from feeList. All amounts are text, with no check
        ''' here that enableMoney or auditMoney stays within totalCosts.
        ''' </summary>
        Private clinicNoField As String
        
        Private feeCodeField As String
        
        Private feeNameField As String
        
        Private totalCostsField As String
        
        Private enableMoneyField As String
        
        Private basicTotalMoneyField As String
        
        Private auditMoneyField As String
        
        ''' <summary>
        ''' Orders run 0 to 6 in declaration order. Adding an element means placing it in that
        ''' sequence as the service sends it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property clinicNo() As String
            Get
                ' The getter returns the field as stored, and Nothing when the element was absent.
                Return Me.clinicNoField
            End Get
            Set
                Me.clinicNoField = value
                Me.RaisePropertyChanged("clinicNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property feeCode() As String
            Get
                Return Me.feeCodeField
            End Get
            Set
                Me.feeCodeField = value
                Me.RaisePropertyChanged("feeCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property feeName() As String
            Get
                Return Me.feeNameField
            End Get
            Set
                Me.feeNameField = value
                Me.RaisePropertyChanged("feeName")
            End Set
        End Property
        
        ''' <summary>
        ''' This shares a name with ClinicRedeemResult.totalCosts but belongs to a separate type in
        ''' another XML namespace. The two are not linked by anything in this file.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property totalCosts() As String
            Get
                Return Me.totalCostsField
            End Get
            Set
                Me.totalCostsField = value
                Me.RaisePropertyChanged("totalCosts")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property enableMoney() As String
            Get
                Return Me.enableMoneyField
            End Get
            Set
                Me.enableMoneyField = value
                Me.RaisePropertyChanged("enableMoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property basicTotalMoney() As String
            Get
                Return Me.basicTotalMoneyField
            End Get
            Set
                Me.basicTotalMoneyField = value
                Me.RaisePropertyChanged("basicTotalMoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property auditMoney() As String
            Get
                Return Me.auditMoneyField
            End Get
            Set
                Me.auditMoneyField = value
                Me.RaisePropertyChanged("auditMoney")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the same event pattern as ClinicRedeemResult. Listeners on the parent claim are
        ''' not told when an item inside feeList changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Property names passed here must match the declared properties so that binding picks up
        ''' the change.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.gartalor.cmis.webservice.dto.ClinicGradeResult")>  _
    Partial Public Class ClinicGradeResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' ClinicGradeResult holds one reimbursement band from gradeList. Nothing here parses
        ''' startMoney, endMoney or ratio, orders the bands, or checks that startMoney does not
        ''' exceed endMoney.
        ''' </summary>
        Private clinicNoField As String
        
        Private startMoneyField As String
        
        Private endMoneyField As String
        
        Private ratioField As String
        
        Private redeemMoneyField As String
        
        ''' <summary>
        ''' Orders run 0 to 4 in declaration order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property clinicNo() As String
            Get
                Return Me.clinicNoField
            End Get
            Set
                Me.clinicNoField = value
                Me.RaisePropertyChanged("clinicNo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property startMoney() As String
            Get
                Return Me.startMoneyField
            End Get
            Set
                Me.startMoneyField = value
                Me.RaisePropertyChanged("startMoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property endMoney() As String
            Get
                Return Me.endMoneyField
            End Get
            Set
                Me.endMoneyField = value
                Me.RaisePropertyChanged("endMoney")
            End Set
        End Property
        
        ''' <summary>
        ''' ratio is kept as text, so its format is whatever the service sends. Convert it
        ''' explicitly before doing any arithmetic with it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ratio() As String
            Get
                Return Me.ratioField
            End Get
            Set
                Me.ratioField = value
                Me.RaisePropertyChanged("ratio")
            End Set
        End Property
        
        ''' <summary>
        ''' This band amount is separate from ClinicRedeemResult.redeemMoney. Nothing in this file
        ''' relates the two or sums the bands.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property redeemMoney() As String
            Get
                Return Me.redeemMoneyField
            End Get
            Set
                Me.redeemMoneyField = value
                Me.RaisePropertyChanged("redeemMoney")
            End Set
        End Property
        
        ''' <summary>
        ''' Changes to a band raise events only on that band object, not on the claim that holds the
        ''' gradeList.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each raise allocates new PropertyChangedEventArgs, and nothing is cached between calls.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    

    ''' <summary>
    ''' Response of the cancel-claim call. The XML namespace must match the one the service writes,
    ''' character for character. If it differs, the XmlSerializer does not match the elements and
    ''' every property stays Nothing; no error is raised.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.taiyang.cmis.webservice.dto.CancelClinicRedeemResult")> _
    Public Class CancelClinicRedeemResult
        Implements Global.System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each field starts as Nothing. It stays Nothing when the response omits the matching
        ''' element, so callers must check before using the value.
        ''' </summary>
        Private signField As String

        Private obligateOneField As String

        Private obligateTwoField As String

        Private obligateThreeField As String

        Private obligateFourField As String

        Private obligateFiveField As String

        ''' <summary>
        ''' Once one member carries an Order, the XmlSerializer requires Order on every serialized
        ''' member of the class. The numbers must follow the element sequence the service sends.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property sign() As String
            Get
                Return Me.signField
            End Get
            Set(value As String)
                Me.signField = value
                ' This string must equal the property name exactly. A binding that listens for
                ' "sign" misses the change if the property is renamed and the string is not.
                Me.RaisePropertyChanged("sign")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property obligateOne() As String
            Get
                Return Me.obligateOneField
            End Get
            Set(value As String)
                Me.obligateOneField = value
                Me.RaisePropertyChanged("obligateOne")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property obligateTwo() As String
            Get
                Return Me.obligateTwoField
            End Get
            Set(value As String)
                Me.obligateTwoField = value
                Me.RaisePropertyChanged("obligateTwo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property obligateThree() As String
            Get
                Return Me.obligateThreeField
            End Get
            Set(value As String)
                Me.obligateThreeField = value
                Me.RaisePropertyChanged("obligateThree")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property obligateFour() As String
            Get
                Return Me.obligateFourField
            End Get
            Set(value As String)
                Me.obligateFourField = value
                Me.RaisePropertyChanged("obligateFour")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property obligateFive() As String
            Get
                Return Me.obligateFiveField
            End Get
            Set(value As String)
                Me.obligateFiveField = value
                Me.RaisePropertyChanged("obligateFive")
            End Set
        End Property

        ''' <summary>
        ''' The deserializer assigns properties through these setters, so events fire while a
        ''' response is read. No handler can be attached to the new object before that point, so
        ''' none receives them.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every setter calls this, even when the new value equals the old one. Listeners may
        ''' therefore see repeated notifications for unchanged values.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In VB, RaiseEvent with no subscribers does nothing, so no null check is needed.
            ' Handlers run synchronously on the thread that called the setter.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Response of the claim-calculation call. Amounts, counts and dates all arrive as strings,
    ''' except familyAccountMoney. Callers must parse them and handle Nothing or empty text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.taiyang.cmis.webservice.dto.ClinicCalculateResult")> _
    Public Class ClinicCalculateResult
        Implements Global.System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' All String fields are Nothing when their element is absent from the response.
        ''' </summary>
        Private signField As String

        Private clinicRedeemNoField As String

        Private memberNoField As String

        Private nameField As String

        Private bookNoField As String

        Private sexNameField As String

        Private birthdayField As String

        Private masterNameField As String

        Private relationNameField As String

        Private identityNameField As String

        Private idCardField As String

        ''' <summary>
        ''' The yearly and family counts are strings. Parse them before any arithmetic;
        ''' concatenating two of them gives "12" from "1" and "2", not 3.
        ''' </summary>
        Private currYearRedeemCountField As String

        Private currYearTotalField As String

        Private currYearEnableMoneyField As String

        ''' <summary>
        ''' The element name on the wire is taken from the property name. The spelling of
        ''' currYearReddemMoney must therefore stay as it is, or the value no longer deserializes.
        ''' </summary>
        Private currYearReddemMoneyField As String

        Private familyNoField As String

        Private addressField As String

        Private doorPropNameField As String

        Private joinPropNameField As String

        Private currFamilyRedeemCountField As String

        Private currFamilyTotalField As String

        Private currFamilyEnableMoneyField As String

        Private currFamilyReddemMoneyField As String

        ''' <summary>
        ''' Monetary amounts are text as sent. Parse them with a fixed culture such as
        ''' InvariantCulture. A decimal-comma culture would read "12.50" wrongly or fail.
        ''' </summary>
        Private totalCostsField As String

        Private enableMoneyField As String

        Private essentialMedicineMoneyField As String

        Private provinceMedicineMoneyField As String

        Private startMoneyField As String

        Private redeemTypeNameField As String

        Private checkDateField As String

        Private isSpecialField As String

        Private isPaulField As String

        Private isAduitField As String

        ''' <summary>
        ''' The field stays Nothing when the wrapper element is missing. An empty wrapper gives a
        ''' zero-length array. Loops over the list need to handle both.
        ''' </summary>
        Private feeListField() As ClinicFeeResult

        Private gradeListField() As ClinicGradeResult

        Private anlagernMoneyField As String

        Private fundPayMoneyField As String

        Private hospAssumeMoneyField As String

        Private personalPayMoneyField As String

        Private civilRedeemMoneyField As String

        Private calculateMoneyField As String

        Private materialMoneyField As String

        ''' <summary>
        ''' Double defaults to 0. A missing element and a real zero cannot be told apart from this
        ''' field alone.
        ''' </summary>
        Private familyAccountMoneyField As Double

        ''' <summary>
        ''' XmlSerializer pairs this flag with familyAccountMoney by its name pattern (member name
        ''' plus "Specified"). It is set True only when the element was present in the response.
        ''' </summary>
        Private familyAccountMoneyFieldSpecified As Boolean

        Private obligateOneField As String

        Private obligateTwoField As String

        Private obligateThreeField As String

        Private obligateFourField As String

        Private obligateFiveField As String

        ''' <summary>
        ''' Order runs 0 to 47 across all members except the Specified flag. Inserting an element
        ''' means renumbering every member after it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property sign() As String
            Get
                Return Me.signField
            End Get
            Set(value As String)
                Me.signField = value
                Me.RaisePropertyChanged("sign")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property clinicRedeemNo() As String
            Get
                Return Me.clinicRedeemNoField
            End Get
            Set(value As String)
                Me.clinicRedeemNoField = value
                Me.RaisePropertyChanged("clinicRedeemNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property memberNo() As String
            Get
                Return Me.memberNoField
            End Get
            Set(value As String)
                Me.memberNoField = value
                Me.RaisePropertyChanged("memberNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set(value As String)
                Me.nameField = value
                Me.RaisePropertyChanged("name")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property bookNo() As String
            Get
                Return Me.bookNoField
            End Get
            Set(value As String)
                Me.bookNoField = value
                Me.RaisePropertyChanged("bookNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property sexName() As String
            Get
                Return Me.sexNameField
            End Get
            Set(value As String)
                Me.sexNameField = value
                Me.RaisePropertyChanged("sexName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property birthday() As String
            Get
                Return Me.birthdayField
            End Get
            Set(value As String)
                Me.birthdayField = value
                Me.RaisePropertyChanged("birthday")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property masterName() As String
            Get
                Return Me.masterNameField
            End Get
            Set(value As String)
                Me.masterNameField = value
                Me.RaisePropertyChanged("masterName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property relationName() As String
            Get
                Return Me.relationNameField
            End Get
            Set(value As String)
                Me.relationNameField = value
                Me.RaisePropertyChanged("relationName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property identityName() As String
            Get
                Return Me.identityNameField
            End Get
            Set(value As String)
                Me.identityNameField = value
                Me.RaisePropertyChanged("identityName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property idCard() As String
            Get
                Return Me.idCardField
            End Get
            Set(value As String)
                Me.idCardField = value
                Me.RaisePropertyChanged("idCard")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property currYearRedeemCount() As String
            Get
                Return Me.currYearRedeemCountField
            End Get
            Set(value As String)
                Me.currYearRedeemCountField = value
                Me.RaisePropertyChanged("currYearRedeemCount")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property currYearTotal() As String
            Get
                Return Me.currYearTotalField
            End Get
            Set(value As String)
                Me.currYearTotalField = value
                Me.RaisePropertyChanged("currYearTotal")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
        Public Property currYearEnableMoney() As String
            Get
                Return Me.currYearEnableMoneyField
            End Get
            Set(value As String)
                Me.currYearEnableMoneyField = value
                Me.RaisePropertyChanged("currYearEnableMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
        Public Property currYearReddemMoney() As String
            Get
                Return Me.currYearReddemMoneyField
            End Get
            Set(value As String)
                Me.currYearReddemMoneyField = value
                Me.RaisePropertyChanged("currYearReddemMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)> _
        Public Property familyNo() As String
            Get
                Return Me.familyNoField
            End Get
            Set(value As String)
                Me.familyNoField = value
                Me.RaisePropertyChanged("familyNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)> _
        Public Property address() As String
            Get
                Return Me.addressField
            End Get
            Set(value As String)
                Me.addressField = value
                Me.RaisePropertyChanged("address")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)> _
        Public Property doorPropName() As String
            Get
                Return Me.doorPropNameField
            End Get
            Set(value As String)
                Me.doorPropNameField = value
                Me.RaisePropertyChanged("doorPropName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)> _
        Public Property joinPropName() As String
            Get
                Return Me.joinPropNameField
            End Get
            Set(value As String)
                Me.joinPropNameField = value
                Me.RaisePropertyChanged("joinPropName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)> _
        Public Property currFamilyRedeemCount() As String
            Get
                Return Me.currFamilyRedeemCountField
            End Get
            Set(value As String)
                Me.currFamilyRedeemCountField = value
                Me.RaisePropertyChanged("currFamilyRedeemCount")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)> _
        Public Property currFamilyTotal() As String
            Get
                Return Me.currFamilyTotalField
            End Get
            Set(value As String)
                Me.currFamilyTotalField = value
                Me.RaisePropertyChanged("currFamilyTotal")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)> _
        Public Property currFamilyEnableMoney() As String
            Get
                Return Me.currFamilyEnableMoneyField
            End Get
            Set(value As String)
                Me.currFamilyEnableMoneyField = value
                Me.RaisePropertyChanged("currFamilyEnableMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)> _
        Public Property currFamilyReddemMoney() As String
            Get
                Return Me.currFamilyReddemMoneyField
            End Get
            Set(value As String)
                Me.currFamilyReddemMoneyField = value
                Me.RaisePropertyChanged("currFamilyReddemMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)> _
        Public Property totalCosts() As String
            Get
                Return Me.totalCostsField
            End Get
            Set(value As String)
                Me.totalCostsField = value
                Me.RaisePropertyChanged("totalCosts")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)> _
        Public Property enableMoney() As String
            Get
                Return Me.enableMoneyField
            End Get
            Set(value As String)
                Me.enableMoneyField = value
                Me.RaisePropertyChanged("enableMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)> _
        Public Property essentialMedicineMoney() As String
            Get
                Return Me.essentialMedicineMoneyField
            End Get
            Set(value As String)
                Me.essentialMedicineMoneyField = value
                Me.RaisePropertyChanged("essentialMedicineMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)> _
        Public Property provinceMedicineMoney() As String
            Get
                Return Me.provinceMedicineMoneyField
            End Get
            Set(value As String)
                Me.provinceMedicineMoneyField = value
                Me.RaisePropertyChanged("provinceMedicineMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)> _
        Public Property startMoney() As String
            Get
                Return Me.startMoneyField
            End Get
            Set(value As String)
                Me.startMoneyField = value
                Me.RaisePropertyChanged("startMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)> _
        Public Property redeemTypeName() As String
            Get
                Return Me.redeemTypeNameField
            End Get
            Set(value As String)
                Me.redeemTypeNameField = value
                Me.RaisePropertyChanged("redeemTypeName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)> _
        Public Property checkDate() As String
            Get
                Return Me.checkDateField
            End Get
            Set(value As String)
                Me.checkDateField = value
                Me.RaisePropertyChanged("checkDate")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)> _
        Public Property isSpecial() As String
            Get
                Return Me.isSpecialField
            End Get
            Set(value As String)
                Me.isSpecialField = value
                Me.RaisePropertyChanged("isSpecial")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)> _
        Public Property isPaul() As String
            Get
                Return Me.isPaulField
            End Get
            Set(value As String)
                Me.isPaulField = value
                Me.RaisePropertyChanged("isPaul")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)> _
        Public Property isAduit() As String
            Get
                Return Me.isAduitField
            End Get
            Set(value As String)
                Me.isAduitField = value
                Me.RaisePropertyChanged("isAduit")
            End Set
        End Property

        ''' <summary>
        ''' The wrapper element uses a namespace that is different from the class namespace. Each
        ''' item is a "list" element in a namespace of its own. All three names must match the
        ''' response exactly, or the array comes back Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute([Namespace]:="http://com.taiyang.cmis.webservice.dto.CreareClinicRedeemResult", Order:=33), _
         System.Xml.Serialization.XmlArrayItemAttribute("list", [Namespace]:="http://com.taiyang.cmis.webservice.dto.ClinicFeeList")> _
        Public Property feeList() As ClinicFeeResult()
            Get
                Return Me.feeListField
            End Get
            Set(value As ClinicFeeResult())
                Me.feeListField = value
                Me.RaisePropertyChanged("feeList")
            End Set
        End Property

        ''' <summary>
        ''' Same wrapper namespace as feeList, but the items use their own namespace. Keep the two
        ''' lists' item namespaces distinct as written.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute([Namespace]:="http://com.taiyang.cmis.webservice.dto.CreareClinicRedeemResult", Order:=34), _
         System.Xml.Serialization.XmlArrayItemAttribute("list", [Namespace]:="http://com.taiyang.cmis.webservice.dto.ClinicGradeList")> _
        Public Property gradeList() As ClinicGradeResult()
            Get
                Return Me.gradeListField
            End Get
            Set(value As ClinicGradeResult())
                Me.gradeListField = value
                Me.RaisePropertyChanged("gradeList")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)> _
        Public Property anlagernMoney() As String
            Get
                Return Me.anlagernMoneyField
            End Get
            Set(value As String)
                Me.anlagernMoneyField = value
                Me.RaisePropertyChanged("anlagernMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)> _
        Public Property fundPayMoney() As String
            Get
                Return Me.fundPayMoneyField
            End Get
            Set(value As String)
                Me.fundPayMoneyField = value
                Me.RaisePropertyChanged("fundPayMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)> _
        Public Property hospAssumeMoney() As String
            Get
                Return Me.hospAssumeMoneyField
            End Get
            Set(value As String)
                Me.hospAssumeMoneyField = value
                Me.RaisePropertyChanged("hospAssumeMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)> _
        Public Property personalPayMoney() As String
            Get
                Return Me.personalPayMoneyField
            End Get
            Set(value As String)
                Me.personalPayMoneyField = value
                Me.RaisePropertyChanged("personalPayMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)> _
        Public Property civilRedeemMoney() As String
            Get
                Return Me.civilRedeemMoneyField
            End Get
            Set(value As String)
                Me.civilRedeemMoneyField = value
                Me.RaisePropertyChanged("civilRedeemMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)> _
        Public Property calculateMoney() As String
            Get
                Return Me.calculateMoneyField
            End Get
            Set(value As String)
                Me.calculateMoneyField = value
                Me.RaisePropertyChanged("calculateMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)> _
        Public Property materialMoney() As String
            Get
                Return Me.materialMoneyField
            End Get
            Set(value As String)
                Me.materialMoneyField = value
                Me.RaisePropertyChanged("materialMoney")
            End Set
        End Property

        ''' <summary>
        ''' Read this value only when familyAccountMoneySpecified is True. Otherwise the 0 returned
        ''' here means the element was absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)> _
        Public Property familyAccountMoney() As Double
            Get
                Return Me.familyAccountMoneyField
            End Get
            Set(value As Double)
                Me.familyAccountMoneyField = value
                Me.RaisePropertyChanged("familyAccountMoney")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag from being written as an element of its own. The serializer
        ''' still uses it to decide whether familyAccountMoney was present, and on output whether to
        ''' emit it. If it is False when sending, the amount is left out even if it is non-zero.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property familyAccountMoneySpecified() As Boolean
            Get
                Return Me.familyAccountMoneyFieldSpecified
            End Get
            Set(value As Boolean)
                ' This raises a separate notification from familyAccountMoney. Listeners that care
                ' about presence must watch both names.
                Me.familyAccountMoneyFieldSpecified = value
                Me.RaisePropertyChanged("familyAccountMoneySpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)> _
        Public Property obligateOne() As String
            Get
                Return Me.obligateOneField
            End Get
            Set(value As String)
                Me.obligateOneField = value
                Me.RaisePropertyChanged("obligateOne")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=44)> _
        Public Property obligateTwo() As String
            Get
                Return Me.obligateTwoField
            End Get
            Set(value As String)
                Me.obligateTwoField = value
                Me.RaisePropertyChanged("obligateTwo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=45)> _
        Public Property obligateThree() As String
            Get
                Return Me.obligateThreeField
            End Get
            Set(value As String)
                Me.obligateThreeField = value
                Me.RaisePropertyChanged("obligateThree")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=46)> _
        Public Property obligateFour() As String
            Get
                Return Me.obligateFourField
            End Get
            Set(value As String)
                Me.obligateFourField = value
                Me.RaisePropertyChanged("obligateFour")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=47)> _
        Public Property obligateFive() As String
            Get
                Return Me.obligateFiveField
            End Get
            Set(value As String)
                Me.obligateFiveField = value
                Me.RaisePropertyChanged("obligateFive")
            End Set
        End Property

        ''' <summary>
        ''' Subscribers hold no reference from this object beyond the event delegate. A long-lived
        ''' result therefore keeps its handlers' owners alive until they unsubscribe.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Each class has its own copy of this helper. The event belongs to this class, and a
        ''' derived class cannot raise it directly.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class


    ''' <summary>
    ''' Reply type for the outpatient reimbursement call. Each property maps to one unqualified
    ''' child element named after the property. Renaming a property, or changing its case, stops
    ''' that element from matching the service's XML. The XML serialization proxy generator produced
    ''' this class, so hand edits are replaced whenever the web reference is updated.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://com.gartalor.cmis.webservice.dto.CreareClinicRedeemResult")>  _
    Public Class CreareClinicRedeemResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Every amount, count, date and flag here except familyAccountMoney is held as the text
        ''' received. Nothing in this class parses or checks them. Callers must convert the values
        ''' themselves and must handle Nothing, which is what a field holds when its element is
        ''' absent from the reply.
        ''' </summary>
        Private signField As String

        Private clinicRedeemNoField As String

        Private memberNoField As String

        Private nameField As String

        Private bookNoField As String

        Private sexNameField As String

        Private birthdayField As String

        Private masterNameField As String

        Private relationNameField As String

        Private identityNameField As String

        Private idCardField As String

        Private currYearRedeemCountField As String

        Private currYearTotalField As String

        Private currYearEnableMoneyField As String

        Private currYearReddemMoneyField As String

        Private familyNoField As String

        Private addressField As String

        Private doorPropNameField As String

        Private joinPropNameField As String

        Private currFamilyRedeemCountField As String

        Private currFamilyTotalField As String

        Private currFamilyEnableMoneyField As String

        Private currFamilyReddemMoneyField As String

        Private totalCostsField As String

        Private enableMoneyField As String

        Private essentialMedicineMoneyField As String

        Private provinceMedicineMoneyField As String

        Private startMoneyField As String

        Private checkMoneyField As String

        Private redeemTypeNameField As String

        Private checkDateField As String

        Private isSpecialField As String

        Private isPaulField As String

        Private isAduitField As String

        ''' <summary>
        ''' feeList stays Nothing when the reply has no feeList wrapper element. An empty wrapper
        ''' gives a zero-length array instead, so callers need to handle both before looping.
        ''' </summary>
        Private feeListField() As ClinicFeeResult

        ''' <summary>
        ''' gradeList follows the same rule: Nothing when its wrapper is missing, and a zero-length
        ''' array when the wrapper is empty.
        ''' </summary>
        Private gradeListField() As ClinicGradeResult

        Private anlagernMoneyField As String

        Private fundPayMoneyField As String

        Private hospAssumeMoneyField As String

        Private personalPayMoneyField As String

        Private civilRedeemMoneyField As String

        Private materialMoneyField As String

        ''' <summary>
        ''' This is the only numeric field in the class. A Double cannot be Nothing, so a missing
        ''' element leaves it at 0. Only familyAccountMoneyFieldSpecified tells a real 0 apart from
        ''' an absent value.
        ''' </summary>
        Private familyAccountMoneyField As Double

        Private familyAccountMoneyFieldSpecified As Boolean

        Private obligateOneField As String

        Private obligateTwoField As String

        Private obligateThreeField As String

        Private obligateFourField As String

        Private obligateFiveField As String

        ''' <summary>
        ''' The Order values fix the sequence in which the serializer reads and writes elements.
        ''' Once any member of a class carries Order, XmlSerializer requires it on every serialized
        ''' member. A new property therefore needs its own number, placed where it matches the
        ''' service's element sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property sign() As String
            Get
                Return Me.signField
            End Get
            Set
                Me.signField = value
                ' The event fires on every assignment, including when the value is unchanged and
                ' while the serializer fills a new object, because there is no equality check. The
                ' field is set before the event fires, so handlers reading the property see the
                ' new value. The string passed must equal the property name exactly, or bound
                ' controls will not refresh. The same holds for every setter in these three
                ' classes.
                Me.RaisePropertyChanged("sign")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property clinicRedeemNo() As String
            Get
                Return Me.clinicRedeemNoField
            End Get
            Set
                Me.clinicRedeemNoField = value
                Me.RaisePropertyChanged("clinicRedeemNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property memberNo() As String
            Get
                Return Me.memberNoField
            End Get
            Set
                Me.memberNoField = value
                Me.RaisePropertyChanged("memberNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                Me.RaisePropertyChanged("name")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property bookNo() As String
            Get
                Return Me.bookNoField
            End Get
            Set
                Me.bookNoField = value
                Me.RaisePropertyChanged("bookNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property sexName() As String
            Get
                Return Me.sexNameField
            End Get
            Set
                Me.sexNameField = value
                Me.RaisePropertyChanged("sexName")
            End Set
        End Property

        ''' <summary>
        ''' birthday and checkDate are plain text in whatever format the service sends. No DateTime
        ''' conversion happens here, so comparing or sorting them as strings only works if the
        ''' format is fixed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property birthday() As String
            Get
                Return Me.birthdayField
            End Get
            Set
                Me.birthdayField = value
                Me.RaisePropertyChanged("birthday")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property masterName() As String
            Get
                Return Me.masterNameField
            End Get
            Set
                Me.masterNameField = value
                Me.RaisePropertyChanged("masterName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property relationName() As String
            Get
                Return Me.relationNameField
            End Get
            Set
                Me.relationNameField = value
                Me.RaisePropertyChanged("relationName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property identityName() As String
            Get
                Return Me.identityNameField
            End Get
            Set
                Me.identityNameField = value
                Me.RaisePropertyChanged("identityName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property idCard() As String
            Get
                Return Me.idCardField
            End Get
            Set
                Me.idCardField = value
                Me.RaisePropertyChanged("idCard")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property currYearRedeemCount() As String
            Get
                ' The yearly figures (currYearRedeemCount to currYearReddemMoney) and the family
                ' figures (currFamilyRedeemCount to currFamilyReddemMoney) come as separate
                ' elements. Nothing in this class keeps them consistent with each other or with
                ' the per-visit amounts.
                Return Me.currYearRedeemCountField
            End Get
            Set
                Me.currYearRedeemCountField = value
                Me.RaisePropertyChanged("currYearRedeemCount")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property currYearTotal() As String
            Get
                Return Me.currYearTotalField
            End Get
            Set
                Me.currYearTotalField = value
                Me.RaisePropertyChanged("currYearTotal")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property currYearEnableMoney() As String
            Get
                Return Me.currYearEnableMoneyField
            End Get
            Set
                Me.currYearEnableMoneyField = value
                Me.RaisePropertyChanged("currYearEnableMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property currYearReddemMoney() As String
            Get
                Return Me.currYearReddemMoneyField
            End Get
            Set
                Me.currYearReddemMoneyField = value
                Me.RaisePropertyChanged("currYearReddemMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property familyNo() As String
            Get
                Return Me.familyNoField
            End Get
            Set
                Me.familyNoField = value
                Me.RaisePropertyChanged("familyNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property address() As String
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
                Me.RaisePropertyChanged("address")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property doorPropName() As String
            Get
                Return Me.doorPropNameField
            End Get
            Set
                Me.doorPropNameField = value
                Me.RaisePropertyChanged("doorPropName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property joinPropName() As String
            Get
                Return Me.joinPropNameField
            End Get
            Set
                Me.joinPropNameField = value
                Me.RaisePropertyChanged("joinPropName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property currFamilyRedeemCount() As String
            Get
                Return Me.currFamilyRedeemCountField
            End Get
            Set
                Me.currFamilyRedeemCountField = value
                Me.RaisePropertyChanged("currFamilyRedeemCount")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property currFamilyTotal() As String
            Get
                Return Me.currFamilyTotalField
            End Get
            Set
                Me.currFamilyTotalField = value
                Me.RaisePropertyChanged("currFamilyTotal")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property currFamilyEnableMoney() As String
            Get
                Return Me.currFamilyEnableMoneyField
            End Get
            Set
                Me.currFamilyEnableMoneyField = value
                Me.RaisePropertyChanged("currFamilyEnableMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property currFamilyReddemMoney() As String
            Get
                Return Me.currFamilyReddemMoneyField
            End Get
            Set
                Me.currFamilyReddemMoneyField = value
                Me.RaisePropertyChanged("currFamilyReddemMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property totalCosts() As String
            Get
                Return Me.totalCostsField
            End Get
            Set
                Me.totalCostsField = value
                Me.RaisePropertyChanged("totalCosts")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property enableMoney() As String
            Get
                Return Me.enableMoneyField
            End Get
            Set
                Me.enableMoneyField = value
                Me.RaisePropertyChanged("enableMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property essentialMedicineMoney() As String
            Get
                Return Me.essentialMedicineMoneyField
            End Get
            Set
                Me.essentialMedicineMoneyField = value
                Me.RaisePropertyChanged("essentialMedicineMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property provinceMedicineMoney() As String
            Get
                Return Me.provinceMedicineMoneyField
            End Get
            Set
                Me.provinceMedicineMoneyField = value
                Me.RaisePropertyChanged("provinceMedicineMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property startMoney() As String
            Get
                Return Me.startMoneyField
            End Get
            Set
                Me.startMoneyField = value
                Me.RaisePropertyChanged("startMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property checkMoney() As String
            Get
                Return Me.checkMoneyField
            End Get
            Set
                Me.checkMoneyField = value
                Me.RaisePropertyChanged("checkMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property redeemTypeName() As String
            Get
                Return Me.redeemTypeNameField
            End Get
            Set
                Me.redeemTypeNameField = value
                Me.RaisePropertyChanged("redeemTypeName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property checkDate() As String
            Get
                Return Me.checkDateField
            End Get
            Set
                Me.checkDateField = value
                Me.RaisePropertyChanged("checkDate")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property isSpecial() As String
            Get
                Return Me.isSpecialField
            End Get
            Set
                Me.isSpecialField = value
                Me.RaisePropertyChanged("isSpecial")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property isPaul() As String
            Get
                Return Me.isPaulField
            End Get
            Set
                Me.isPaulField = value
                Me.RaisePropertyChanged("isPaul")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property isAduit() As String
            Get
                Return Me.isAduitField
            End Get
            Set
                Me.isAduitField = value
                Me.RaisePropertyChanged("isAduit")
            End Set
        End Property

        ''' <summary>
        ''' The feeList wrapper holds repeated "list" items in the fee-list namespace, not in this
        ''' class's namespace. Both the item name and the namespace must stay as they are, or the
        ''' items are skipped on reading and the array comes back empty or Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=34),  _
         System.Xml.Serialization.XmlArrayItemAttribute("list", Namespace:="http://com.gartalor.cmis.webservice.dto.ClinicFeeList")>  _
        Public Property feeList() As ClinicFeeResult()
            Get
                Return Me.feeListField
            End Get
            Set
                Me.feeListField = value
                Me.RaisePropertyChanged("feeList")
            End Set
        End Property

        ''' <summary>
        ''' gradeList uses the same "list" item name under a separate grade-list namespace. The
        ''' namespace is the only thing telling the two arrays' items apart in the schema.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=35),  _
         System.Xml.Serialization.XmlArrayItemAttribute("list", Namespace:="http://com.gartalor.cmis.webservice.dto.ClinicGradeList")>  _
        Public Property gradeList() As ClinicGradeResult()
            Get
                Return Me.gradeListField
            End Get
            Set
                Me.gradeListField = value
                Me.RaisePropertyChanged("gradeList")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
        Public Property anlagernMoney() As String
            Get
                Return Me.anlagernMoneyField
            End Get
            Set
                Me.anlagernMoneyField = value
                Me.RaisePropertyChanged("anlagernMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property fundPayMoney() As String
            Get
                Return Me.fundPayMoneyField
            End Get
            Set
                Me.fundPayMoneyField = value
                Me.RaisePropertyChanged("fundPayMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property hospAssumeMoney() As String
            Get
                Return Me.hospAssumeMoneyField
            End Get
            Set
                Me.hospAssumeMoneyField = value
                Me.RaisePropertyChanged("hospAssumeMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
        Public Property personalPayMoney() As String
            Get
                Return Me.personalPayMoneyField
            End Get
            Set
                Me.personalPayMoneyField = value
                Me.RaisePropertyChanged("personalPayMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
        Public Property civilRedeemMoney() As String
            Get
                Return Me.civilRedeemMoneyField
            End Get
            Set
                Me.civilRedeemMoneyField = value
                Me.RaisePropertyChanged("civilRedeemMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
        Public Property materialMoney() As String
            Get
                Return Me.materialMoneyField
            End Get
            Set
                Me.materialMoneyField = value
                Me.RaisePropertyChanged("materialMoney")
            End Set
        End Property

        ''' <summary>
        ''' When serializing, this element is written only if familyAccountMoneySpecified is True.
        ''' When deserializing, the serializer sets that flag to True if the element is present.
        ''' Assigning familyAccountMoney alone does not set the flag, so code that builds this
        ''' object by hand must set both.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)>  _
        Public Property familyAccountMoney() As Double
            Get
                Return Me.familyAccountMoneyField
            End Get
            Set
                Me.familyAccountMoneyField = value
                Me.RaisePropertyChanged("familyAccountMoney")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. The serializer finds it through the "Specified"
        ''' suffix on the property name, so it must stay named familyAccountMoney plus "Specified".
        ''' Because it is not an element, it takes no Order: familyAccountMoney is 42 and
        ''' obligateOne is 43.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property familyAccountMoneySpecified() As Boolean
            Get
                Return Me.familyAccountMoneyFieldSpecified
            End Get
            Set
                Me.familyAccountMoneyFieldSpecified = value
                Me.RaisePropertyChanged("familyAccountMoneySpecified")
            End Set
        End Property

        ''' <summary>
        ''' obligateOne to obligateFive come last in all three classes and are passed through as
        ''' plain text. No code in these classes reads or fills them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)>  _
        Public Property obligateOne() As String
            Get
                Return Me.obligateOneField
            End Get
            Set
                Me.obligateOneField = value
                Me.RaisePropertyChanged("obligateOne")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=44)>  _
        Public Property obligateTwo() As String
            Get
                Return Me.obligateTwoField
            End Get
            Set
                Me.obligateTwoField = value
                Me.RaisePropertyChanged("obligateTwo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=45)>  _
        Public Property obligateThree() As String
            Get
                Return Me.obligateThreeField
            End Get
            Set
                Me.obligateThreeField = value
                Me.RaisePropertyChanged("obligateThree")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=46)>  _
        Public Property obligateFour() As String
            Get
                Return Me.obligateFourField
            End Get
            Set
                Me.obligateFourField = value
                Me.RaisePropertyChanged("obligateFour")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=47)>  _
        Public Property obligateFive() As String
            Get
                Return Me.obligateFiveField
            End Get
            Set
                Me.obligateFiveField = value
                Me.RaisePropertyChanged("obligateFive")
            End Set
        End Property

        ''' <summary>
        ''' Implementing INotifyPropertyChanged lets bound Windows Forms controls refresh when a
        ''' property is set.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setting properties on an unbound
        ''' object only costs the allocation of the event arguments. Handlers run synchronously on
        ''' the thread that performs the set, so an object bound to controls should be updated on
        ''' the UI thread. The method is Protected so a derived class can raise notices for its own
        ''' members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request type for cancelling an outpatient registration. sign is element 0 and the five
    ''' obligate fields follow as elements 1 to 5. Any new field needs an Order value that fits the
    ''' service's element sequence.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://com.gartalor.cmis.webservice.dto.CancelClinicRegister")>  _
    Public Class CancelClinicRegister
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' sign is written first because of its Order of 0. When it is Nothing, the serializer
        ''' leaves the element out rather than sending it empty.
        ''' </summary>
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
    ''' Result type for a registration lookup. Its fields come from their own schema namespace and
    ''' share no base type with CreareClinicRedeemResult, even though the obligate fields look
    ''' alike. Values have to be copied across by name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://com.gartalor.cmis.webservice.dto.ClinicRegisterSeekResult")>  _
    Public Class ClinicRegisterSeekResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' clinicNo, familySysNo and memberSysNo are kept as strings, so leading zeros survive.
        ''' They should be compared as text, not converted to numbers.
        ''' </summary>
        Private clinicNoField As String

        Private familySysNoField As String

        Private memberSysNoField As String

        Private memberNameField As String

        ''' <summary>
        ''' firstIcdNo is held exactly as received. Nothing here checks its format or looks it up.
        ''' </summary>
        Private firstIcdNoField As String

        Private clinicDateField As String

        Private obligateOneField As String

        Private obligateTwoField As String

        Private obligateThreeField As String

        Private obligateFourField As String

        Private obligateFiveField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property clinicNo() As String
            Get
                Return Me.clinicNoField
            End Get
            Set
                Me.clinicNoField = value
                Me.RaisePropertyChanged("clinicNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property familySysNo() As String
            Get
                Return Me.familySysNoField
            End Get
            Set
                Me.familySysNoField = value
                Me.RaisePropertyChanged("familySysNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property memberSysNo() As String
            Get
                Return Me.memberSysNoField
            End Get
            Set
                Me.memberSysNoField = value
                Me.RaisePropertyChanged("memberSysNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property memberName() As String
            Get
                Return Me.memberNameField
            End Get
            Set
                Me.memberNameField = value
                Me.RaisePropertyChanged("memberName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property firstIcdNo() As String
            Get
                Return Me.firstIcdNoField
            End Get
            Set
                Me.firstIcdNoField = value
                Me.RaisePropertyChanged("firstIcdNo")
            End Set
        End Property

        ''' <summary>
        ''' clinicDate is text in the service's own format, and this class does no date conversion.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property clinicDate() As String
            Get
                Return Me.clinicDateField
            End Get
            Set
                Me.clinicDateField = value
                Me.RaisePropertyChanged("clinicDate")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property obligateOne() As String
            Get
                Return Me.obligateOneField
            End Get
            Set
                Me.obligateOneField = value
                Me.RaisePropertyChanged("obligateOne")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property obligateTwo() As String
            Get
                Return Me.obligateTwoField
            End Get
            Set
                Me.obligateTwoField = value
                Me.RaisePropertyChanged("obligateTwo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property obligateThree() As String
            Get
                Return Me.obligateThreeField
            End Get
            Set
                Me.obligateThreeField = value
                Me.RaisePropertyChanged("obligateThree")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property obligateFour() As String
            Get
                Return Me.obligateFourField
            End Get
            Set
                Me.obligateFourField = value
                Me.RaisePropertyChanged("obligateFour")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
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
	''' One clinic registration result. Every serialized member carries an Order, and the
	''' XmlSerializer requires that once any member has one, all of them must. A new property
	''' therefore needs its own Order, or serialization of the type fails.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.gartalor.cmis.webservice.dto.ClinicRegisterResult"),  _
	 Serializable()>  _
	Public Class ClinicRegisterResult
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanged

		Private clinicNoField As String

		''' <summary>
		''' The five obligate fields are reserved spare values. They keep their place in the
		''' sequence even when empty, so later fields keep their order.
		''' </summary>
		Private obligateOneField As String

		Private obligateTwoField As String

		Private obligateThreeField As String

		Private obligateFourField As String

		Private obligateFiveField As String

		''' <summary>
		''' Order fixes where each element appears in the XML sequence. Renumbering or swapping
		''' values changes the element order on the wire, so it no longer matches what the service
		''' sends.
		''' </summary>
		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
		Public Property clinicNo() As String
			Get
				Return Me.clinicNoField
			End Get
			Set
				Me.clinicNoField = value
				' The event is raised after the field is assigned, so a handler that reads the
				' property sees the new value. It also fires when the new value equals the old
				' one.
				Me.RaisePropertyChanged("clinicNo")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
		Public Property obligateOne() As String
			Get
				Return Me.obligateOneField
			End Get
			Set
				Me.obligateOneField = value
				Me.RaisePropertyChanged("obligateOne")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
		Public Property obligateTwo() As String
			Get
				Return Me.obligateTwoField
			End Get
			Set
				Me.obligateTwoField = value
				Me.RaisePropertyChanged("obligateTwo")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
		Public Property obligateThree() As String
			Get
				Return Me.obligateThreeField
			End Get
			Set
				Me.obligateThreeField = value
				Me.RaisePropertyChanged("obligateThree")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
		Public Property obligateFour() As String
			Get
				Return Me.obligateFourField
			End Get
			Set
				Me.obligateFourField = value
				Me.RaisePropertyChanged("obligateFour")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
		Public Property obligateFive() As String
			Get
				Return Me.obligateFiveField
			End Get
			Set
				Me.obligateFiveField = value
				Me.RaisePropertyChanged("obligateFive")
			End Set
		End Property

		''' <summary>
		''' This is the single event that INotifyPropertyChanged requires. Binding code subscribes
		''' to it to refresh any screen showing this record.
		''' </summary>
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

		''' <summary>
		''' Each record raises its own event, because an event can only be raised from inside the
		''' class that declares it.
		''' </summary>
		Protected Sub RaisePropertyChanged(ByVal propertyName As String)
			' RaiseEvent does nothing when no handler is attached, so records built by the
			' serializer work without listeners. The name passed in must match the property name
			' exactly, or bound screens will miss the change.
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End Sub
	End Class

	''' <summary>
	''' One disease linked to a treatment mode. It is the item type of
	''' treatmentModeResult.diseaseList, and its members are numbered from zero in the same way.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.gartalor.cmis.webservice.dto.treatmentDiseaseResult"),  _
	 Serializable()>  _
	Public Class treatmentDiseaseResult
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanged

		Private treatCodeField As String

		Private diseaseCodeField As String

		Private diseaseNameField As String

		Private obligateOneField As String

		Private obligateTwoField As String

		Private obligateThreeField As String

		Private obligateFourField As String

		Private obligateFiveField As String

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
		Public Property treatCode() As String
			Get
				Return Me.treatCodeField
			End Get
			Set
				Me.treatCodeField = value
				Me.RaisePropertyChanged("treatCode")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
		Public Property diseaseCode() As String
			Get
				Return Me.diseaseCodeField
			End Get
			Set
				Me.diseaseCodeField = value
				Me.RaisePropertyChanged("diseaseCode")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
		Public Property diseaseName() As String
			Get
				Return Me.diseaseNameField
			End Get
			Set
				Me.diseaseNameField = value
				Me.RaisePropertyChanged("diseaseName")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
		Public Property obligateOne() As String
			Get
				Return Me.obligateOneField
			End Get
			Set
				Me.obligateOneField = value
				Me.RaisePropertyChanged("obligateOne")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
		Public Property obligateTwo() As String
			Get
				Return Me.obligateTwoField
			End Get
			Set
				Me.obligateTwoField = value
				Me.RaisePropertyChanged("obligateTwo")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
		Public Property obligateThree() As String
			Get
				Return Me.obligateThreeField
			End Get
			Set
				Me.obligateThreeField = value
				Me.RaisePropertyChanged("obligateThree")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
		Public Property obligateFour() As String
			Get
				Return Me.obligateFourField
			End Get
			Set
				Me.obligateFourField = value
				Me.RaisePropertyChanged("obligateFour")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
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
	''' One treatment mode. It nests its linked diseases as an array, so reading one record can
	''' build many treatmentDiseaseResult objects.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.gartalor.cmis.webservice.dto.treatmentModeResult"),  _
	 Serializable()>  _
	Public Class treatmentModeResult
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanged

		Private codeField As String

		Private nameField As String

		Private isDiseaseAppointedField As String

		''' <summary>
		''' The field holds whatever array was last assigned, not a copy.
		''' </summary>
		Private diseaseListField() As treatmentDiseaseResult

		Private remarkField As String

		Private otherField As String

		Private obligateOneField As String

		Private obligateTwoField As String

		Private obligateThreeField As String

		Private obligateFourField As String

		Private obligateFiveField As String

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
		Public Property code() As String
			Get
				Return Me.codeField
			End Get
			Set
				Me.codeField = value
				Me.RaisePropertyChanged("code")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
		Public Property name() As String
			Get
				Return Me.nameField
			End Get
			Set
				Me.nameField = value
				Me.RaisePropertyChanged("name")
			End Set
		End Property

		''' <summary>
		''' The value is text, not a Boolean. Callers compare strings, and a missing element leaves
		''' it Nothing.
		''' </summary>
		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
		Public Property isDiseaseAppointed() As String
			Get
				Return Me.isDiseaseAppointedField
			End Get
			Set
				Me.isDiseaseAppointedField = value
				Me.RaisePropertyChanged("isDiseaseAppointed")
			End Set
		End Property

		''' <summary>
		''' The array is wrapped in a diseaseList element. Each item is written as an element named
		''' list, in a namespace of its own rather than the namespace of the treatmentDiseaseResult
		''' type. If the service renames either, the items are not read.
		''' </summary>
		<XmlArray(Order:=3),  _
		 XmlArrayItem("list", [Namespace]:="http://com.gartalor.cmis.webservice.dto.treatmentDiseaseList")>  _
		Public Property diseaseList() As treatmentDiseaseResult()
			Get
				' If the diseaseList element is absent, this stays Nothing rather than becoming an
				' empty array, so check for Nothing before looping.
				Return Me.diseaseListField
			End Get
			Set
				' Only replacing the whole array raises the event. Changing an item inside the
				' array, or one of that item's properties, does not notify listeners of this
				' record.
				Me.diseaseListField = value
				Me.RaisePropertyChanged("diseaseList")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
		Public Property remark() As String
			Get
				Return Me.remarkField
			End Get
			Set
				Me.remarkField = value
				Me.RaisePropertyChanged("remark")
			End Set
		End Property

		''' <summary>
		''' other and remark are free text placed before the spare fields. Their Order values 4 and
		''' 5 must stay below 6 so the obligate fields stay last.
		''' </summary>
		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
		Public Property other() As String
			Get
				Return Me.otherField
			End Get
			Set
				Me.otherField = value
				Me.RaisePropertyChanged("other")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
		Public Property obligateOne() As String
			Get
				Return Me.obligateOneField
			End Get
			Set
				Me.obligateOneField = value
				Me.RaisePropertyChanged("obligateOne")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
		Public Property obligateTwo() As String
			Get
				Return Me.obligateTwoField
			End Get
			Set
				Me.obligateTwoField = value
				Me.RaisePropertyChanged("obligateTwo")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
		Public Property obligateThree() As String
			Get
				Return Me.obligateThreeField
			End Get
			Set
				Me.obligateThreeField = value
				Me.RaisePropertyChanged("obligateThree")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
		Public Property obligateFour() As String
			Get
				Return Me.obligateFourField
			End Get
			Set
				Me.obligateFourField = value
				Me.RaisePropertyChanged("obligateFour")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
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
	''' One reimbursement type. Its members follow the same zero-based Order numbering as the other
	''' records, with the spare fields last.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.gartalor.cmis.webservice.dto.redeemTypeDownLoadResult"),  _
	 Serializable()>  _
	Public Class redeemTypeDownLoadResult
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanged

		Private codeField As String

		Private nameField As String

		Private otherParamField As String

		Private commentField As String

		Private accountTypeField As String

		Private isRedemImmediateField As String

		Private obligateOneField As String

		Private obligateTwoField As String

		Private obligateThreeField As String

		Private obligateFourField As String

		Private obligateFiveField As String

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
		Public Property code() As String
			Get
				Return Me.codeField
			End Get
			Set
				Me.codeField = value
				Me.RaisePropertyChanged("code")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
		Public Property name() As String
			Get
				Return Me.nameField
			End Get
			Set
				Me.nameField = value
				Me.RaisePropertyChanged("name")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
		Public Property otherParam() As String
			Get
				Return Me.otherParamField
			End Get
			Set
				Me.otherParamField = value
				Me.RaisePropertyChanged("otherParam")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
		Public Property comment() As String
			Get
				Return Me.commentField
			End Get
			Set
				Me.commentField = value
				Me.RaisePropertyChanged("comment")
			End Set
		End Property

		''' <summary>
		''' accountType is kept as a string even when it holds a code, so leading zeros or letters
		''' survive the round trip.
		''' </summary>
		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
		Public Property accountType() As String
			Get
				Return Me.accountTypeField
			End Get
			Set
				Me.accountTypeField = value
				Me.RaisePropertyChanged("accountType")
			End Set
		End Property

		''' <summary>
		''' The value is text like the other flags. Its meaning comes from the service, so match it
		''' as a string.
		''' </summary>
		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
		Public Property isRedemImmediate() As String
			Get
				Return Me.isRedemImmediateField
			End Get
			Set
				Me.isRedemImmediateField = value
				Me.RaisePropertyChanged("isRedemImmediate")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
		Public Property obligateOne() As String
			Get
				Return Me.obligateOneField
			End Get
			Set
				Me.obligateOneField = value
				Me.RaisePropertyChanged("obligateOne")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
		Public Property obligateTwo() As String
			Get
				Return Me.obligateTwoField
			End Get
			Set
				Me.obligateTwoField = value
				Me.RaisePropertyChanged("obligateTwo")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
		Public Property obligateThree() As String
			Get
				Return Me.obligateThreeField
			End Get
			Set
				Me.obligateThreeField = value
				Me.RaisePropertyChanged("obligateThree")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
		Public Property obligateFour() As String
			Get
				Return Me.obligateFourField
			End Get
			Set
				Me.obligateFourField = value
				Me.RaisePropertyChanged("obligateFour")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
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
    ''' Serializable also allows binary serialization of the object. DebuggerStepThrough makes the
    ''' debugger step over these accessors. DesignerCategory "code" opens the file in the code
    ''' editor instead of a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.taiyang.cmis.webservice.dto.inpatientCalculateResult")>  _
    Public Class inpatientCalculateResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private signField As String

        Private memberNoField As String

        Private nameField As String

        Private bookNoField As String

        Private sexNameField As String

        Private birthdayField As String

        Private masterNameField As String

        Private relationNameField As String

        Private identityNameField As String

        Private idCardField As String

        ''' <summary>
        ''' A count kept as text. It must be parsed before use and may be Nothing when the reply
        ''' omits it.
        ''' </summary>
        Private currYearRedeemCountField As String

        Private currYearTotalField As String

        Private currYearEnableMoneyField As String

        Private currYearReddemMoneyField As String

        Private familyNoField As String

        Private addressField As String

        Private doorPropNameField As String

        Private joinPropNameField As String

        Private currFamilyRedeemCountField As String

        Private currFamilyTotalField As String

        Private currFamilyEnableMoneyField As String

        Private currFamilyReddemMoneyField As String

        ''' <summary>
        ''' Total for this settlement, as text. The per-category amounts in feeList are Double, so
        ''' comparing the two needs parsing first.
        ''' </summary>
        Private totalCostsField As String

        Private enableMoneyField As String

        Private essentialMedicineMoneyField As String

        Private provinceMedicineMoneyField As String

        Private startMoneyField As String

        Private calculateMoneyField As String

        Private redeemTypeNameField As String

        ''' <summary>
        ''' A flag kept as text. Which values count as true is not fixed by this class, so callers
        ''' have to compare against the exact string the service sends.
        ''' </summary>
        Private isSpecialField As String

        Private isPaulField As String

        ''' <summary>
        ''' Nothing when the reply has no feeList element at all. An empty wrapper element gives an
        ''' array of length zero instead. A loop over it therefore needs a Nothing check first.
        ''' </summary>
        Private feeListField() As InpatientFeeResult

        ''' <summary>
        ''' Nothing when the reply has no gradeList element. An empty wrapper gives a zero-length
        ''' array.
        ''' </summary>
        Private gradeListField() As inpatientGradeResult

        Private anlagernMoneyField As String

        Private fundPayMoneyField As String

        Private hospAssumeMoneyField As String

        Private personalPayMoneyField As String

        Private civilRedeemMoneyField As String

        Private materialMoneyField As String

        ''' <summary>
        ''' Read and written like the other fields. It raises PropertyChanged like the rest, and its
        ''' element must keep its position in the sequence.
        ''' </summary>
        Private obligateOneField As String

        Private obligateTwoField As String

        Private obligateThreeField As String

        Private obligateFourField As String

        Private obligateFiveField As String

        ''' <summary>
        ''' Order fixes where this element sits in the sequence, and the reader expects that
        ''' sequence. An element that arrives out of place is not read into its property. Once one
        ''' member carries Order, every serialized member of the class must carry it, or building
        ''' the serializer throws. A new member needs the next unused number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property sign() As String
            Get
                Return Me.signField
            End Get
            Set
                Me.signField = value
                ' Raised after the field is written, so a handler that reads sign sees the new
                ' value.
                Me.RaisePropertyChanged("sign")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property memberNo() As String
            Get
                Return Me.memberNoField
            End Get
            Set
                Me.memberNoField = value
                Me.RaisePropertyChanged("memberNo")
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
        Public Property bookNo() As String
            Get
                Return Me.bookNoField
            End Get
            Set
                Me.bookNoField = value
                Me.RaisePropertyChanged("bookNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property sexName() As String
            Get
                Return Me.sexNameField
            End Get
            Set
                Me.sexNameField = value
                Me.RaisePropertyChanged("sexName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property birthday() As String
            Get
                Return Me.birthdayField
            End Get
            Set
                Me.birthdayField = value
                Me.RaisePropertyChanged("birthday")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property masterName() As String
            Get
                Return Me.masterNameField
            End Get
            Set
                Me.masterNameField = value
                Me.RaisePropertyChanged("masterName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property relationName() As String
            Get
                Return Me.relationNameField
            End Get
            Set
                Me.relationNameField = value
                Me.RaisePropertyChanged("relationName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property identityName() As String
            Get
                Return Me.identityNameField
            End Get
            Set
                Me.identityNameField = value
                Me.RaisePropertyChanged("identityName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property idCard() As String
            Get
                Return Me.idCardField
            End Get
            Set
                Me.idCardField = value
                Me.RaisePropertyChanged("idCard")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property currYearRedeemCount() As String
            Get
                Return Me.currYearRedeemCountField
            End Get
            Set
                Me.currYearRedeemCountField = value
                Me.RaisePropertyChanged("currYearRedeemCount")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property currYearTotal() As String
            Get
                Return Me.currYearTotalField
            End Get
            Set
                Me.currYearTotalField = value
                Me.RaisePropertyChanged("currYearTotal")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property currYearEnableMoney() As String
            Get
                Return Me.currYearEnableMoneyField
            End Get
            Set
                Me.currYearEnableMoneyField = value
                Me.RaisePropertyChanged("currYearEnableMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property currYearReddemMoney() As String
            Get
                Return Me.currYearReddemMoneyField
            End Get
            Set
                Me.currYearReddemMoneyField = value
                Me.RaisePropertyChanged("currYearReddemMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property familyNo() As String
            Get
                Return Me.familyNoField
            End Get
            Set
                Me.familyNoField = value
                Me.RaisePropertyChanged("familyNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property address() As String
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
                Me.RaisePropertyChanged("address")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property doorPropName() As String
            Get
                Return Me.doorPropNameField
            End Get
            Set
                Me.doorPropNameField = value
                Me.RaisePropertyChanged("doorPropName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property joinPropName() As String
            Get
                Return Me.joinPropNameField
            End Get
            Set
                Me.joinPropNameField = value
                Me.RaisePropertyChanged("joinPropName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property currFamilyRedeemCount() As String
            Get
                Return Me.currFamilyRedeemCountField
            End Get
            Set
                Me.currFamilyRedeemCountField = value
                Me.RaisePropertyChanged("currFamilyRedeemCount")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property currFamilyTotal() As String
            Get
                Return Me.currFamilyTotalField
            End Get
            Set
                Me.currFamilyTotalField = value
                Me.RaisePropertyChanged("currFamilyTotal")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property currFamilyEnableMoney() As String
            Get
                Return Me.currFamilyEnableMoneyField
            End Get
            Set
                Me.currFamilyEnableMoneyField = value
                Me.RaisePropertyChanged("currFamilyEnableMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property currFamilyReddemMoney() As String
            Get
                Return Me.currFamilyReddemMoneyField
            End Get
            Set
                Me.currFamilyReddemMoneyField = value
                Me.RaisePropertyChanged("currFamilyReddemMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property totalCosts() As String
            Get
                Return Me.totalCostsField
            End Get
            Set
                Me.totalCostsField = value
                Me.RaisePropertyChanged("totalCosts")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property enableMoney() As String
            Get
                Return Me.enableMoneyField
            End Get
            Set
                Me.enableMoneyField = value
                Me.RaisePropertyChanged("enableMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property essentialMedicineMoney() As String
            Get
                Return Me.essentialMedicineMoneyField
            End Get
            Set
                Me.essentialMedicineMoneyField = value
                Me.RaisePropertyChanged("essentialMedicineMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property provinceMedicineMoney() As String
            Get
                Return Me.provinceMedicineMoneyField
            End Get
            Set
                Me.provinceMedicineMoneyField = value
                Me.RaisePropertyChanged("provinceMedicineMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property startMoney() As String
            Get
                Return Me.startMoneyField
            End Get
            Set
                Me.startMoneyField = value
                Me.RaisePropertyChanged("startMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property calculateMoney() As String
            Get
                Return Me.calculateMoneyField
            End Get
            Set
                Me.calculateMoneyField = value
                Me.RaisePropertyChanged("calculateMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property redeemTypeName() As String
            Get
                Return Me.redeemTypeNameField
            End Get
            Set
                Me.redeemTypeNameField = value
                Me.RaisePropertyChanged("redeemTypeName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property isSpecial() As String
            Get
                Return Me.isSpecialField
            End Get
            Set
                Me.isSpecialField = value
                Me.RaisePropertyChanged("isSpecial")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property isPaul() As String
            Get
                Return Me.isPaulField
            End Get
            Set
                Me.isPaulField = value
                Me.RaisePropertyChanged("isPaul")
            End Set
        End Property

        ''' <summary>
        ''' Each fee is read from a "list" element inside a feeList wrapper. The item namespace here
        ''' is not the namespace declared on InpatientFeeResult, and items are matched by this one.
        ''' If the name or namespace does not match the reply, the items are skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=31),  _
         System.Xml.Serialization.XmlArrayItemAttribute("list", [Namespace]:="http://com.taiyang.cmis.webservice.dto.InpatientFeeList")>  _
        Public Property feeList() As InpatientFeeResult()
            Get
                Return Me.feeListField
            End Get
            Set
                ' Only assigning a whole new array raises the event. Changing an element in place,
                ' or a value inside an element, notifies no listener of this object.
                Me.feeListField = value
                Me.RaisePropertyChanged("feeList")
            End Set
        End Property

        ''' <summary>
        ''' Grades are also read from "list" elements, here in the same namespace that
        ''' inpatientGradeResult declares. As with feeList, a missing wrapper leaves the property
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=32),  _
         System.Xml.Serialization.XmlArrayItemAttribute("list", [Namespace]:="http://com.taiyang.cmis.webservice.dto.inpatientGradeList")>  _
        Public Property gradeList() As inpatientGradeResult()
            Get
                Return Me.gradeListField
            End Get
            Set
                Me.gradeListField = value
                Me.RaisePropertyChanged("gradeList")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property anlagernMoney() As String
            Get
                Return Me.anlagernMoneyField
            End Get
            Set
                Me.anlagernMoneyField = value
                Me.RaisePropertyChanged("anlagernMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property fundPayMoney() As String
            Get
                Return Me.fundPayMoneyField
            End Get
            Set
                Me.fundPayMoneyField = value
                Me.RaisePropertyChanged("fundPayMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
        Public Property hospAssumeMoney() As String
            Get
                Return Me.hospAssumeMoneyField
            End Get
            Set
                Me.hospAssumeMoneyField = value
                Me.RaisePropertyChanged("hospAssumeMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
        Public Property personalPayMoney() As String
            Get
                Return Me.personalPayMoneyField
            End Get
            Set
                Me.personalPayMoneyField = value
                Me.RaisePropertyChanged("personalPayMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property civilRedeemMoney() As String
            Get
                Return Me.civilRedeemMoneyField
            End Get
            Set
                Me.civilRedeemMoneyField = value
                Me.RaisePropertyChanged("civilRedeemMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property materialMoney() As String
            Get
                Return Me.materialMoneyField
            End Get
            Set
                Me.materialMoneyField = value
                Me.RaisePropertyChanged("materialMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
        Public Property obligateOne() As String
            Get
                Return Me.obligateOneField
            End Get
            Set
                Me.obligateOneField = value
                Me.RaisePropertyChanged("obligateOne")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
        Public Property obligateTwo() As String
            Get
                Return Me.obligateTwoField
            End Get
            Set
                Me.obligateTwoField = value
                Me.RaisePropertyChanged("obligateTwo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
        Public Property obligateThree() As String
            Get
                Return Me.obligateThreeField
            End Get
            Set
                Me.obligateThreeField = value
                Me.RaisePropertyChanged("obligateThree")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)>  _
        Public Property obligateFour() As String
            Get
                Return Me.obligateFourField
            End Get
            Set
                Me.obligateFourField = value
                Me.RaisePropertyChanged("obligateFour")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)>  _
        Public Property obligateFive() As String
            Get
                Return Me.obligateFiveField
            End Get
            Set
                Me.obligateFiveField = value
                Me.RaisePropertyChanged("obligateFive")
            End Set
        End Property

        ''' <summary>
        ''' The serializer creates the object and sets its properties before returning it. Handlers
        ''' can only attach after that, so events raised during the read reach no one.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so a derived class can raise the event for its own properties. RaiseEvent does
        ''' nothing when no handler is attached, so no null check is needed. The name passed must
        ''' equal the property name exactly, because bound controls look the property up by that
        ''' string.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.taiyang.cmis.webservice.dto.InpatientFeeResult")>  _
    Public Class InpatientFeeResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Text code of the fee category. It is not checked for uniqueness, so the array may hold
        ''' two entries with the same code.
        ''' </summary>
        Private feeCodeField As String

        Private feeNameField As String

        ''' <summary>
        ''' Double holds binary fractions, so amounts such as 0.1 are not exact. For example, 0.1 +
        ''' 0.2 gives 0.30000000000000004, so sums need rounding before they are compared or shown.
        ''' </summary>
        Private totalCostsField As Double

        Private enableMoneyField As Double

        Private basicTotalMoneyField As Double

        Private auditMoneyField As Double

        Private checkMoneyField As Double

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property feeCode() As String
            Get
                Return Me.feeCodeField
            End Get
            Set
                Me.feeCodeField = value
                Me.RaisePropertyChanged("feeCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property feeName() As String
            Get
                Return Me.feeNameField
            End Get
            Set
                Me.feeNameField = value
                Me.RaisePropertyChanged("feeName")
            End Set
        End Property

        ''' <summary>
        ''' Reads as 0 when the reply omits the element. Per-category sums therefore treat a missing
        ''' amount as zero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property totalCosts() As Double
            Get
                Return Me.totalCostsField
            End Get
            Set
                ' Raised on every assignment, including assignment of the same value, so a handler
                ' may run more than once per read-back.
                Me.totalCostsField = value
                Me.RaisePropertyChanged("totalCosts")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property enableMoney() As Double
            Get
                Return Me.enableMoneyField
            End Get
            Set
                Me.enableMoneyField = value
                Me.RaisePropertyChanged("enableMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property basicTotalMoney() As Double
            Get
                Return Me.basicTotalMoneyField
            End Get
            Set
                Me.basicTotalMoneyField = value
                Me.RaisePropertyChanged("basicTotalMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property auditMoney() As Double
            Get
                Return Me.auditMoneyField
            End Get
            Set
                Me.auditMoneyField = value
                Me.RaisePropertyChanged("auditMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property checkMoney() As Double
            Get
                Return Me.checkMoneyField
            End Get
            Set
                Me.checkMoneyField = value
                Me.RaisePropertyChanged("checkMoney")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.taiyang.cmis.webservice.dto.inpatientGradeList")>  _
    Public Class inpatientGradeResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private inpatientSnField As String

        ''' <summary>
        ''' Nothing when the reply omits the element. Parsing needs a check for both Nothing and
        ''' empty text.
        ''' </summary>
        Private startMoneyField As String

        Private endMoneyField As String

        ''' <summary>
        ''' The ratio is text. Its scale, a fraction or a percentage, is not fixed here, so
        ''' redeemMoney cannot be checked against it without knowing that.
        ''' </summary>
        Private ratioField As String

        Private redeemMoneyField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property inpatientSn() As String
            Get
                Return Me.inpatientSnField
            End Get
            Set
                Me.inpatientSnField = value
                Me.RaisePropertyChanged("inpatientSn")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property startMoney() As String
            Get
                Return Me.startMoneyField
            End Get
            Set
                Me.startMoneyField = value
                Me.RaisePropertyChanged("startMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property endMoney() As String
            Get
                Return Me.endMoneyField
            End Get
            Set
                Me.endMoneyField = value
                Me.RaisePropertyChanged("endMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ratio() As String
            Get
                Return Me.ratioField
            End Get
            Set
                Me.ratioField = value
                Me.RaisePropertyChanged("ratio")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property redeemMoney() As String
            Get
                Return Me.redeemMoneyField
            End Get
            Set
                Me.redeemMoneyField = value
                Me.RaisePropertyChanged("redeemMoney")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Regenerating the service reference rewrites this file, so hand edits made here are lost on
    ''' the next update. Every element property carries an explicit Order. XmlSerializer then
    ''' expects the child elements in exactly that sequence, and an element that arrives out of
    ''' place is not bound to its property. Any member added here needs an Order as well, because
    ''' the serializer refuses a type that mixes ordered and unordered members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.taiyang.cmis.webservice.dto.creareInpatientRedeemResult")>  _
    Public Class creareInpatientRedeemResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A field stays Nothing until the deserializer meets its element. An absent element leaves
        ''' the property Nothing, while an empty element such as &lt;sign/&gt; gives an empty
        ''' string, so callers must treat both cases.
        ''' </summary>
        Private signField As String
        
        Private redeemnoField As String
        
        Private memberNoField As String
        
        Private nameField As String
        
        Private bookNoField As String
        
        Private sexNameField As String
        
        ''' <summary>
        ''' Dates such as birthday and checkDate are plain strings, and no date format is checked or
        ''' applied here.
        ''' </summary>
        Private birthdayField As String
        
        Private masterNameField As String
        
        Private relationNameField As String
        
        Private identityNameField As String
        
        Private idCardField As String
        
        ''' <summary>
        ''' Counts are strings as well, so code that does arithmetic with them must convert them
        ''' first.
        ''' </summary>
        Private currYearRedeemCountField As String
        
        ''' <summary>
        ''' Amounts and totals arrive as text, and nothing here checks that they are numeric. Any
        ''' parsing happens in the caller, which must cope with Nothing, empty and non-numeric
        ''' values.
        ''' </summary>
        Private currYearTotalField As String
        
        Private currYearEnableMoneyField As String
        
        ''' <summary>
        ''' With no ElementName given, the XML element name is the property name. Spellings such as
        ''' currYearReddemMoney must therefore stay exactly as they are, or the value is no longer
        ''' read from the response.
        ''' </summary>
        Private currYearReddemMoneyField As String
        
        Private familyNoField As String
        
        Private addressField As String
        
        Private doorPropNameField As String
        
        Private joinPropNameField As String
        
        Private currFamilyRedeemCountField As String
        
        Private currFamilyTotalField As String
        
        Private currFamilyEnableMoneyField As String
        
        ''' <summary>
        ''' currFamilyReddemMoney is matched to its element by this exact spelling.
        ''' </summary>
        Private currFamilyReddemMoneyField As String
        
        ''' <summary>
        ''' Like the other amounts, totalCosts is kept as received. No relation between it and the
        ''' fund, hospital and personal shares is enforced in this class.
        ''' </summary>
        Private totalCostsField As String
        
        Private enableMoneyField As String
        
        Private essentialMedicineMoneyField As String
        
        Private provinceMedicineMoneyField As String
        
        Private startMoneyField As String
        
        Private checkMoneyField As String
        
        Private redeemTypeNameField As String
        
        Private checkDateField As String
        
        Private isSpecialField As String
        
        ''' <summary>
        ''' Flags such as isSpecial, isPaul and isAduit are strings, not Booleans. Their values are
        ''' whatever text the service sends.
        ''' </summary>
        Private isPaulField As String
        
        ''' <summary>
        ''' isAduit is matched to its element by this exact spelling, like every other property
        ''' here.
        ''' </summary>
        Private isAduitField As String
        
        ''' <summary>
        ''' For feeList and gradeList, a missing wrapper element leaves Nothing, and a wrapper with
        ''' no "list" children gives a zero-length array. Code that loops over either list has to
        ''' check for Nothing first.
        ''' </summary>
        Private feeListField() As InpatientFeeResult
        
        ''' <summary>
        ''' gradeList items are elements named "list" in their own namespace, separate from the
        ''' feeList item namespace. An item in any other namespace is not read into the array.
        ''' </summary>
        Private gradeListField() As inpatientGradeResult
        
        ''' <summary>
        ''' anlagernMoney is matched by exact spelling. Renaming it stops the element from binding.
        ''' </summary>
        Private anlagernMoneyField As String
        
        Private fundPayMoneyField As String
        
        Private hospAssumeMoneyField As String
        
        Private personalPayMoneyField As String
        
        Private civilRedeemMoneyField As String
        
        Private materialMoneyField As String
        
        ''' <summary>
        ''' obligateOne to obligateFive hold orders 42 to 46 and must stay last in that sequence.
        ''' </summary>
        Private obligateOneField As String
        
        Private obligateTwoField As String
        
        Private obligateThreeField As String
        
        Private obligateFourField As String
        
        Private obligateFiveField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property sign() As String
            Get
                Return Me.signField
            End Get
            Set
                Me.signField = value
                ' PropertyChanged is raised on every assignment, including one that stores the
                ' value already held, and during deserialization, since XmlSerializer fills the
                ' object through these setters. Handlers can therefore see repeated notifications
                ' for the same value.
                Me.RaisePropertyChanged("sign")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property redeemno() As String
            Get
                Return Me.redeemnoField
            End Get
            Set
                Me.redeemnoField = value
                Me.RaisePropertyChanged("redeemno")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property memberNo() As String
            Get
                Return Me.memberNoField
            End Get
            Set
                Me.memberNoField = value
                Me.RaisePropertyChanged("memberNo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                Me.RaisePropertyChanged("name")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property bookNo() As String
            Get
                Return Me.bookNoField
            End Get
            Set
                Me.bookNoField = value
                Me.RaisePropertyChanged("bookNo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property sexName() As String
            Get
                Return Me.sexNameField
            End Get
            Set
                Me.sexNameField = value
                Me.RaisePropertyChanged("sexName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property birthday() As String
            Get
                Return Me.birthdayField
            End Get
            Set
                Me.birthdayField = value
                Me.RaisePropertyChanged("birthday")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property masterName() As String
            Get
                Return Me.masterNameField
            End Get
            Set
                Me.masterNameField = value
                Me.RaisePropertyChanged("masterName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property relationName() As String
            Get
                Return Me.relationNameField
            End Get
            Set
                Me.relationNameField = value
                Me.RaisePropertyChanged("relationName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property identityName() As String
            Get
                Return Me.identityNameField
            End Get
            Set
                Me.identityNameField = value
                Me.RaisePropertyChanged("identityName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property idCard() As String
            Get
                Return Me.idCardField
            End Get
            Set
                Me.idCardField = value
                Me.RaisePropertyChanged("idCard")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property currYearRedeemCount() As String
            Get
                Return Me.currYearRedeemCountField
            End Get
            Set
                Me.currYearRedeemCountField = value
                Me.RaisePropertyChanged("currYearRedeemCount")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property currYearTotal() As String
            Get
                Return Me.currYearTotalField
            End Get
            Set
                Me.currYearTotalField = value
                Me.RaisePropertyChanged("currYearTotal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property currYearEnableMoney() As String
            Get
                Return Me.currYearEnableMoneyField
            End Get
            Set
                Me.currYearEnableMoneyField = value
                Me.RaisePropertyChanged("currYearEnableMoney")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property currYearReddemMoney() As String
            Get
                Return Me.currYearReddemMoneyField
            End Get
            Set
                Me.currYearReddemMoneyField = value
                Me.RaisePropertyChanged("currYearReddemMoney")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property familyNo() As String
            Get
                Return Me.familyNoField
            End Get
            Set
                Me.familyNoField = value
                Me.RaisePropertyChanged("familyNo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property address() As String
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
                Me.RaisePropertyChanged("address")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property doorPropName() As String
            Get
                Return Me.doorPropNameField
            End Get
            Set
                Me.doorPropNameField = value
                Me.RaisePropertyChanged("doorPropName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property joinPropName() As String
            Get
                Return Me.joinPropNameField
            End Get
            Set
                Me.joinPropNameField = value
                Me.RaisePropertyChanged("joinPropName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property currFamilyRedeemCount() As String
            Get
                Return Me.currFamilyRedeemCountField
            End Get
            Set
                Me.currFamilyRedeemCountField = value
                Me.RaisePropertyChanged("currFamilyRedeemCount")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property currFamilyTotal() As String
            Get
                Return Me.currFamilyTotalField
            End Get
            Set
                Me.currFamilyTotalField = value
                Me.RaisePropertyChanged("currFamilyTotal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property currFamilyEnableMoney() As String
            Get
                Return Me.currFamilyEnableMoneyField
            End Get
            Set
                Me.currFamilyEnableMoneyField = value
                Me.RaisePropertyChanged("currFamilyEnableMoney")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property currFamilyReddemMoney() As String
            Get
                Return Me.currFamilyReddemMoneyField
            End Get
            Set
                Me.currFamilyReddemMoneyField = value
                Me.RaisePropertyChanged("currFamilyReddemMoney")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property totalCosts() As String
            Get
                Return Me.totalCostsField
            End Get
            Set
                Me.totalCostsField = value
                Me.RaisePropertyChanged("totalCosts")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property enableMoney() As String
            Get
                Return Me.enableMoneyField
            End Get
            Set
                Me.enableMoneyField = value
                Me.RaisePropertyChanged("enableMoney")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property essentialMedicineMoney() As String
            Get
                Return Me.essentialMedicineMoneyField
            End Get
            Set
                Me.essentialMedicineMoneyField = value
                Me.RaisePropertyChanged("essentialMedicineMoney")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property provinceMedicineMoney() As String
            Get
                Return Me.provinceMedicineMoneyField
            End Get
            Set
                Me.provinceMedicineMoneyField = value
                Me.RaisePropertyChanged("provinceMedicineMoney")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property startMoney() As String
            Get
                Return Me.startMoneyField
            End Get
            Set
                Me.startMoneyField = value
                Me.RaisePropertyChanged("startMoney")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property checkMoney() As String
            Get
                Return Me.checkMoneyField
            End Get
            Set
                Me.checkMoneyField = value
                Me.RaisePropertyChanged("checkMoney")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property redeemTypeName() As String
            Get
                Return Me.redeemTypeNameField
            End Get
            Set
                Me.redeemTypeNameField = value
                Me.RaisePropertyChanged("redeemTypeName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property checkDate() As String
            Get
                Return Me.checkDateField
            End Get
            Set
                Me.checkDateField = value
                Me.RaisePropertyChanged("checkDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property isSpecial() As String
            Get
                Return Me.isSpecialField
            End Get
            Set
                Me.isSpecialField = value
                Me.RaisePropertyChanged("isSpecial")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property isPaul() As String
            Get
                Return Me.isPaulField
            End Get
            Set
                Me.isPaulField = value
                Me.RaisePropertyChanged("isPaul")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property isAduit() As String
            Get
                Return Me.isAduitField
            End Get
            Set
                Me.isAduitField = value
                Me.RaisePropertyChanged("isAduit")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("list", [Namespace]:="http://com.taiyang.cmis.webservice.dto.InpatientFeeList"),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=34)>  _
        Public Property feeList() As InpatientFeeResult()
            Get
                ' The stored array itself is returned, so changing its elements through this
                ' reference alters the object without raising PropertyChanged. Only assigning a
                ' new array notifies.
                Return Me.feeListField
            End Get
            Set
                ' Assigning replaces the whole array reference and raises one notification.
                ' Neither the old nor the new array is copied.
                Me.feeListField = value
                Me.RaisePropertyChanged("feeList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=35),  _
         System.Xml.Serialization.XmlArrayItemAttribute("list", [Namespace]:="http://com.taiyang.cmis.webservice.dto.inpatientGradeList")>  _
        Public Property gradeList() As inpatientGradeResult()
            Get
                Return Me.gradeListField
            End Get
            Set
                Me.gradeListField = value
                Me.RaisePropertyChanged("gradeList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
        Public Property anlagernMoney() As String
            Get
                Return Me.anlagernMoneyField
            End Get
            Set
                Me.anlagernMoneyField = value
                Me.RaisePropertyChanged("anlagernMoney")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property fundPayMoney() As String
            Get
                Return Me.fundPayMoneyField
            End Get
            Set
                Me.fundPayMoneyField = value
                Me.RaisePropertyChanged("fundPayMoney")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property hospAssumeMoney() As String
            Get
                Return Me.hospAssumeMoneyField
            End Get
            Set
                Me.hospAssumeMoneyField = value
                Me.RaisePropertyChanged("hospAssumeMoney")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
        Public Property personalPayMoney() As String
            Get
                Return Me.personalPayMoneyField
            End Get
            Set
                Me.personalPayMoneyField = value
                Me.RaisePropertyChanged("personalPayMoney")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
        Public Property civilRedeemMoney() As String
            Get
                Return Me.civilRedeemMoneyField
            End Get
            Set
                Me.civilRedeemMoneyField = value
                Me.RaisePropertyChanged("civilRedeemMoney")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
        Public Property materialMoney() As String
            Get
                Return Me.materialMoneyField
            End Get
            Set
                Me.materialMoneyField = value
                Me.RaisePropertyChanged("materialMoney")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)>  _
        Public Property obligateOne() As String
            Get
                Return Me.obligateOneField
            End Get
            Set
                Me.obligateOneField = value
                Me.RaisePropertyChanged("obligateOne")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)>  _
        Public Property obligateTwo() As String
            Get
                Return Me.obligateTwoField
            End Get
            Set
                Me.obligateTwoField = value
                Me.RaisePropertyChanged("obligateTwo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=44)>  _
        Public Property obligateThree() As String
            Get
                Return Me.obligateThreeField
            End Get
            Set
                Me.obligateThreeField = value
                Me.RaisePropertyChanged("obligateThree")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=45)>  _
        Public Property obligateFour() As String
            Get
                Return Me.obligateFourField
            End Get
            Set
                Me.obligateFourField = value
                Me.RaisePropertyChanged("obligateFour")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=46)>  _
        Public Property obligateFive() As String
            Get
                Return Me.obligateFiveField
            End Get
            Set
                Me.obligateFiveField = value
                Me.RaisePropertyChanged("obligateFive")
            End Set
        End Property
        
        ''' <summary>
        ''' Because the class is marked Serializable, binary or SOAP formatting also serializes this
        ''' event's backing delegate and every subscriber it holds. A subscriber that is not
        ''' serializable makes that serialization throw.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each setter passes its property name as a string literal. Renaming a property without
        ''' changing that literal leaves bindings listening for a name that is never raised.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In Visual Basic, RaiseEvent does nothing when no handler is attached. That lets the
            ' setters run before anyone subscribes, for example while the response is being read.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This result carries only sign and the five obligate fields. Its Order numbering restarts at
    ''' 0 and is independent of the class above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.taiyang.cmis.webservice.dto.cancelLeaveInpatientRegisterResult")>  _
    Public Class cancelLeaveInpatientRegisterResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The member names match the first class, but the type namespace differs. An instance of
        ''' one result cannot be read as the other.
        ''' </summary>
        Private signField As String
        
        ''' <summary>
        ''' Like every element in this class, obligateOne is unqualified and must appear at its
        ''' Order position, 1 here, to be read.
        ''' </summary>
        Private obligateOneField As String
        
        Private obligateTwoField As String
        
        Private obligateThreeField As String
        
        Private obligateFourField As String
        
        Private obligateFiveField As String
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
    ''' leaveInpatientRegisterResult carries the discharge result: a sign, nine amount fields and
    ''' five obligate fields, in that element sequence. The XmlType attribute names the type's XML
    ''' namespace, while every child element is written unqualified, with no namespace of its own.
    ''' DebuggerStepThrough makes the debugger step over these accessors rather than into them.
    ''' </summary>
    <  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.taiyang.cmis.webservice.dto.leaveInpatientRegisterResult")>  _
    Public Class leaveInpatientRegisterResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private signField As String

        ''' <summary>
        ''' Every amount is kept as a String. Nothing in this class parses, trims or range-checks
        ''' it. An element missing from the response leaves the property Nothing, and
        ''' Decimal.Parse(Nothing) throws ArgumentNullException.
        ''' </summary>
        Private totalCostsField As String

        ''' <summary>
        ''' Parsing these strings depends on culture. Decimal.Parse uses the current culture by
        ''' default, so under a culture whose group separator is "." and decimal separator is ",",
        ''' the text "12.50" parses as 1250, not 12.5. Passing CultureInfo.InvariantCulture gives
        ''' 12.5.
        ''' </summary>
        Private enableMoneyField As String

        Private medicineCostsField As String

        Private enableMedicineMoneyField As String

        Private essentialMedicineMoneyField As String

        Private provinceMedicineMoneyField As String

        Private cureCostsField As String

        Private operationCostsField As String

        Private materialCostsField As String

        Private obligateOneField As String

        Private obligateTwoField As String

        Private obligateThreeField As String

        Private obligateFourField As String

        Private obligateFiveField As String

        ''' <summary>
        ''' Every serialized member here has an Order value. XmlSerializer throws
        ''' InvalidOperationException when it builds a serializer for a type where only some members
        ''' set Order. The values 0 to 14 fix the element sequence from sign to obligateFive. A new
        ''' element needs Order 15, or a renumbering that matches the service's sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property sign() As String
            Get
                Return Me.signField
            End Get
            Set(ByVal value As String)
                ' The field is assigned before the event is raised, so a handler that reads the
                ' property back sees the new value.
                Me.signField = value
                ' The event fires on every set, even when the value is unchanged. During XML
                ' deserialization it also fires once for each element that is present. The string
                ' must equal the property name exactly. Data binding matches on that name, so
                ' renaming the property without this literal leaves bound controls showing the old
                ' value.
                Me.RaisePropertyChanged("sign")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property totalCosts() As String
            Get
                Return Me.totalCostsField
            End Get
            Set(ByVal value As String)
                Me.totalCostsField = value
                Me.RaisePropertyChanged("totalCosts")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property enableMoney() As String
            Get
                Return Me.enableMoneyField
            End Get
            Set(ByVal value As String)
                Me.enableMoneyField = value
                Me.RaisePropertyChanged("enableMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property medicineCosts() As String
            Get
                Return Me.medicineCostsField
            End Get
            Set(ByVal value As String)
                Me.medicineCostsField = value
                Me.RaisePropertyChanged("medicineCosts")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property enableMedicineMoney() As String
            Get
                Return Me.enableMedicineMoneyField
            End Get
            Set(ByVal value As String)
                Me.enableMedicineMoneyField = value
                Me.RaisePropertyChanged("enableMedicineMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property essentialMedicineMoney() As String
            Get
                Return Me.essentialMedicineMoneyField
            End Get
            Set(ByVal value As String)
                Me.essentialMedicineMoneyField = value
                Me.RaisePropertyChanged("essentialMedicineMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property provinceMedicineMoney() As String
            Get
                Return Me.provinceMedicineMoneyField
            End Get
            Set(ByVal value As String)
                Me.provinceMedicineMoneyField = value
                Me.RaisePropertyChanged("provinceMedicineMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property cureCosts() As String
            Get
                Return Me.cureCostsField
            End Get
            Set(ByVal value As String)
                Me.cureCostsField = value
                Me.RaisePropertyChanged("cureCosts")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property operationCosts() As String
            Get
                Return Me.operationCostsField
            End Get
            Set(ByVal value As String)
                Me.operationCostsField = value
                Me.RaisePropertyChanged("operationCosts")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property materialCosts() As String
            Get
                Return Me.materialCostsField
            End Get
            Set(ByVal value As String)
                Me.materialCostsField = value
                Me.RaisePropertyChanged("materialCosts")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property obligateOne() As String
            Get
                Return Me.obligateOneField
            End Get
            Set(ByVal value As String)
                Me.obligateOneField = value
                Me.RaisePropertyChanged("obligateOne")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property obligateTwo() As String
            Get
                Return Me.obligateTwoField
            End Get
            Set(ByVal value As String)
                Me.obligateTwoField = value
                Me.RaisePropertyChanged("obligateTwo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property obligateThree() As String
            Get
                Return Me.obligateThreeField
            End Get
            Set(ByVal value As String)
                Me.obligateThreeField = value
                Me.RaisePropertyChanged("obligateThree")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property obligateFour() As String
            Get
                Return Me.obligateFourField
            End Get
            Set(ByVal value As String)
                Me.obligateFourField = value
                Me.RaisePropertyChanged("obligateFour")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property obligateFive() As String
            Get
                Return Me.obligateFiveField
            End Get
            Set(ByVal value As String)
                Me.obligateFiveField = value
                Me.RaisePropertyChanged("obligateFive")
            End Set
        End Property

        ''' <summary>
        ''' This class declares its own event. None of the four result classes shares a base type,
        ''' so each one repeats the event and its raiser.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This method is Protected so that a derived class can raise the event for properties it
        ''' adds.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setting properties on a
            ' fresh or deserialized instance needs no subscriber. A new PropertyChangedEventArgs
            ' is built on each call, with this instance as the sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' inpatientRegisterSeekResult carries the lookup result: the inpatient serial, family and
    ''' member numbers, the member name, an ICD field and officeDate, followed by the five obligate
    ''' fields.
    ''' </summary>
    <  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.taiyang.cmis.webservice.dto.inpatientRegisterSeekResult")>  _
    Public Class inpatientRegisterSeekResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' inpatientSn holds the same element name, also at Order 0, as the value returned by
        ''' registration, so a registration result and a lookup result can be matched on it.
        ''' </summary>
        Private inpatientSnField As String

        Private familySysnoField As String

        Private memberSysnoField As String

        Private memberNameField As String

        Private icdAllNoField As String

        ''' <summary>
        ''' officeDate stays text and is not converted to a date here. Its format is whatever the
        ''' response contains, so any parsing has to happen where the value is used.
        ''' </summary>
        Private officeDateField As String

        ''' <summary>
        ''' The obligate fields come after the named fields in every class. Their Order numbers
        ''' start right after the last named field, so adding a named field shifts them all.
        ''' </summary>
        Private obligateOneField As String

        Private obligateTwoField As String

        Private obligateThreeField As String

        Private obligateFourField As String

        Private obligateFiveField As String

        ''' <summary>
        ''' The Order values run from 0 to 10. The rule that either all serialized members or none
        ''' set Order applies to this class too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property inpatientSn() As String
            Get
                Return Me.inpatientSnField
            End Get
            Set(ByVal value As String)
                Me.inpatientSnField = value
                Me.RaisePropertyChanged("inpatientSn")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property familySysno() As String
            Get
                Return Me.familySysnoField
            End Get
            Set(ByVal value As String)
                Me.familySysnoField = value
                Me.RaisePropertyChanged("familySysno")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property memberSysno() As String
            Get
                Return Me.memberSysnoField
            End Get
            Set(ByVal value As String)
                Me.memberSysnoField = value
                Me.RaisePropertyChanged("memberSysno")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property memberName() As String
            Get
                Return Me.memberNameField
            End Get
            Set(ByVal value As String)
                Me.memberNameField = value
                Me.RaisePropertyChanged("memberName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property icdAllNo() As String
            Get
                Return Me.icdAllNoField
            End Get
            Set(ByVal value As String)
                Me.icdAllNoField = value
                Me.RaisePropertyChanged("icdAllNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property officeDate() As String
            Get
                Return Me.officeDateField
            End Get
            Set(ByVal value As String)
                Me.officeDateField = value
                Me.RaisePropertyChanged("officeDate")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property obligateOne() As String
            Get
                Return Me.obligateOneField
            End Get
            Set(ByVal value As String)
                Me.obligateOneField = value
                Me.RaisePropertyChanged("obligateOne")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property obligateTwo() As String
            Get
                Return Me.obligateTwoField
            End Get
            Set(ByVal value As String)
                Me.obligateTwoField = value
                Me.RaisePropertyChanged("obligateTwo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property obligateThree() As String
            Get
                Return Me.obligateThreeField
            End Get
            Set(ByVal value As String)
                Me.obligateThreeField = value
                Me.RaisePropertyChanged("obligateThree")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property obligateFour() As String
            Get
                Return Me.obligateFourField
            End Get
            Set(ByVal value As String)
                Me.obligateFourField = value
                Me.RaisePropertyChanged("obligateFour")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property obligateFive() As String
            Get
                Return Me.obligateFiveField
            End Get
            Set(ByVal value As String)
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
    ''' cancelInpatientRegisterResult carries only a sign and the five obligate fields. No amounts
    ''' or identifiers come back for a cancellation.
    ''' </summary>
    <  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.taiyang.cmis.webservice.dto.cancelInpatientRegisterResult")>  _
    Public Class cancelInpatientRegisterResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' sign is a String with no fixed set of values checked here. A caller comparing it needs
        ''' to handle Nothing as well as empty text.
        ''' </summary>
        Private signField As String

        Private obligateOneField As String

        Private obligateTwoField As String

        Private obligateThreeField As String

        Private obligateFourField As String

        Private obligateFiveField As String

        ''' <summary>
        ''' Order runs from 0 to 5 here, with sign first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property sign() As String
            Get
                Return Me.signField
            End Get
            Set(ByVal value As String)
                Me.signField = value
                Me.RaisePropertyChanged("sign")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property obligateOne() As String
            Get
                Return Me.obligateOneField
            End Get
            Set(ByVal value As String)
                Me.obligateOneField = value
                Me.RaisePropertyChanged("obligateOne")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property obligateTwo() As String
            Get
                Return Me.obligateTwoField
            End Get
            Set(ByVal value As String)
                Me.obligateTwoField = value
                Me.RaisePropertyChanged("obligateTwo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property obligateThree() As String
            Get
                Return Me.obligateThreeField
            End Get
            Set(ByVal value As String)
                Me.obligateThreeField = value
                Me.RaisePropertyChanged("obligateThree")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property obligateFour() As String
            Get
                Return Me.obligateFourField
            End Get
            Set(ByVal value As String)
                Me.obligateFourField = value
                Me.RaisePropertyChanged("obligateFour")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property obligateFive() As String
            Get
                Return Me.obligateFiveField
            End Get
            Set(ByVal value As String)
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
    ''' inpatientRegisterResult carries the registration result: the assigned inpatientSn and the
    ''' five obligate fields.
    ''' </summary>
    <  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.taiyang.cmis.webservice.dto.inpatientRegisterResult")>  _
    Public Class inpatientRegisterResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This class exposes no status field such as sign. Only inpatientSn reports the outcome,
        ''' so Nothing or empty text here is the only sign of a missing serial.
        ''' </summary>
        Private inpatientSnField As String

        Private obligateOneField As String

        Private obligateTwoField As String

        Private obligateThreeField As String

        Private obligateFourField As String

        Private obligateFiveField As String

        ''' <summary>
        ''' Order runs from 0 to 5. The element name inpatientSn must stay the same as in
        ''' inpatientRegisterSeekResult for the two results to line up.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property inpatientSn() As String
            Get
                Return Me.inpatientSnField
            End Get
            Set(ByVal value As String)
                Me.inpatientSnField = value
                Me.RaisePropertyChanged("inpatientSn")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property obligateOne() As String
            Get
                Return Me.obligateOneField
            End Get
            Set(ByVal value As String)
                Me.obligateOneField = value
                Me.RaisePropertyChanged("obligateOne")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property obligateTwo() As String
            Get
                Return Me.obligateTwoField
            End Get
            Set(ByVal value As String)
                Me.obligateTwoField = value
                Me.RaisePropertyChanged("obligateTwo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property obligateThree() As String
            Get
                Return Me.obligateThreeField
            End Get
            Set(ByVal value As String)
                Me.obligateThreeField = value
                Me.RaisePropertyChanged("obligateThree")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property obligateFour() As String
            Get
                Return Me.obligateFourField
            End Get
            Set(ByVal value As String)
                Me.obligateFourField = value
                Me.RaisePropertyChanged("obligateFour")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property obligateFive() As String
            Get
                Return Me.obligateFiveField
            End Get
            Set(ByVal value As String)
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
    ''' Each type is bound to its own XML namespace through XmlTypeAttribute, and deserialization
    ''' matches on it exactly. Changing the namespace text makes the serializer stop recognising the
    ''' incoming type. The attributes mark the class as tool-generated, so edits here are replaced
    ''' when the service reference is updated.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.gartalor.cmis.webservice.dto.InpatientBasicResult")>  _
    Public Class InpatientBasicResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private memberNoField As String

        Private nameField As String

        Private bookNoField As String

        Private sexNameField As String

        Private birthdayField As String

        Private masterNameField As String

        Private relationNameField As String

        Private identityNameField As String

        Private idCardField As String

        Private currYearRedeemCountField As Integer

        Private currYearTotalField As Double

        Private currYearEnableMoneyField As Double

        Private currYearReddemMoneyField As Double

        Private familyNoField As String

        Private addressField As String

        Private doorPropNameField As String

        Private joinPropNameField As String

        Private currFamilyRedeemCountField As Integer

        Private currFamilyTotalField As Double

        Private currFamilyEnableMoneyField As Double

        Private currFamilyReddemMoneyField As Double

        Private totalCostsField As Double

        Private enableMoneyField As Double

        Private startMoneyField As Double

        Private redeemMoneyField As Double

        Private redeemTypeNameField As String

        Private redeemDateField As String

        Private isSpecialField As String

        Private isPaulField As String

        Private phonecodeField As String

        Private feeListField() As InpatientFeeResult

        Private gradeListField() As InpatientRedeemGradeResult

        Private anlagernMoneyField As Double

        Private reservationOneField As String

        Private reservationTwoField As String

        ''' <summary>
        ''' Every element carries an Order value, and XmlSerializer requires that once one member
        ''' has Order, all of them do. Elements are read and written in this numeric order (0 to
        ''' 34), so inserting a member means renumbering the ones after it to match the service's
        ''' sequence. Form Unqualified writes each child element with no namespace prefix, even
        ''' though the type itself is namespaced.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property memberNo() As String
            Get
                Return Me.memberNoField
            End Get
            Set
                ' The field is assigned before the event is raised, so a listener reading the
                ' property inside its handler sees the new value. Reversing these two lines would
                ' hand listeners the old value.
                Me.memberNoField = value
                ' The string passed here must match the property name exactly, because binding
                ' code looks listeners up by that text. No equality check is made, so setting the
                ' same value again still raises the event.
                Me.RaisePropertyChanged("memberNo")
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
        Public Property bookNo() As String
            Get
                Return Me.bookNoField
            End Get
            Set
                Me.bookNoField = value
                Me.RaisePropertyChanged("bookNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property sexName() As String
            Get
                Return Me.sexNameField
            End Get
            Set
                Me.sexNameField = value
                Me.RaisePropertyChanged("sexName")
            End Set
        End Property

        ''' <summary>
        ''' Birthday is kept as raw text. No date parsing happens in this class, so whatever format
        ''' the service sends reaches callers unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property birthday() As String
            Get
                Return Me.birthdayField
            End Get
            Set
                Me.birthdayField = value
                Me.RaisePropertyChanged("birthday")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property masterName() As String
            Get
                Return Me.masterNameField
            End Get
            Set
                Me.masterNameField = value
                Me.RaisePropertyChanged("masterName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property relationName() As String
            Get
                Return Me.relationNameField
            End Get
            Set
                Me.relationNameField = value
                Me.RaisePropertyChanged("relationName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property identityName() As String
            Get
                Return Me.identityNameField
            End Get
            Set
                Me.identityNameField = value
                Me.RaisePropertyChanged("identityName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property idCard() As String
            Get
                Return Me.idCardField
            End Get
            Set
                Me.idCardField = value
                Me.RaisePropertyChanged("idCard")
            End Set
        End Property

        ''' <summary>
        ''' This is a value type with no matching "Specified" member. A missing element therefore
        ''' leaves it at 0, indistinguishable from a count the service really sent as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property currYearRedeemCount() As Integer
            Get
                Return Me.currYearRedeemCountField
            End Get
            Set
                Me.currYearRedeemCountField = value
                Me.RaisePropertyChanged("currYearRedeemCount")
            End Set
        End Property

        ''' <summary>
        ''' A missing element leaves this at 0.0, exactly like the other Double members, so an
        ''' absent amount and a zero amount look the same to callers.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property currYearTotal() As Double
            Get
                Return Me.currYearTotalField
            End Get
            Set
                Me.currYearTotalField = value
                Me.RaisePropertyChanged("currYearTotal")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property currYearEnableMoney() As Double
            Get
                Return Me.currYearEnableMoneyField
            End Get
            Set
                Me.currYearEnableMoneyField = value
                Me.RaisePropertyChanged("currYearEnableMoney")
            End Set
        End Property

        ''' <summary>
        ''' No element name is given, so the property name itself is the wire element name. It must
        ''' stay spelled exactly as currYearReddemMoney, and the same applies to
        ''' currFamilyReddemMoney.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property currYearReddemMoney() As Double
            Get
                Return Me.currYearReddemMoneyField
            End Get
            Set
                Me.currYearReddemMoneyField = value
                Me.RaisePropertyChanged("currYearReddemMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property familyNo() As String
            Get
                Return Me.familyNoField
            End Get
            Set
                Me.familyNoField = value
                Me.RaisePropertyChanged("familyNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property address() As String
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
                Me.RaisePropertyChanged("address")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property doorPropName() As String
            Get
                Return Me.doorPropNameField
            End Get
            Set
                Me.doorPropNameField = value
                Me.RaisePropertyChanged("doorPropName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property joinPropName() As String
            Get
                Return Me.joinPropNameField
            End Get
            Set
                Me.joinPropNameField = value
                Me.RaisePropertyChanged("joinPropName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property currFamilyRedeemCount() As Integer
            Get
                Return Me.currFamilyRedeemCountField
            End Get
            Set
                Me.currFamilyRedeemCountField = value
                Me.RaisePropertyChanged("currFamilyRedeemCount")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property currFamilyTotal() As Double
            Get
                Return Me.currFamilyTotalField
            End Get
            Set
                Me.currFamilyTotalField = value
                Me.RaisePropertyChanged("currFamilyTotal")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property currFamilyEnableMoney() As Double
            Get
                Return Me.currFamilyEnableMoneyField
            End Get
            Set
                Me.currFamilyEnableMoneyField = value
                Me.RaisePropertyChanged("currFamilyEnableMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property currFamilyReddemMoney() As Double
            Get
                Return Me.currFamilyReddemMoneyField
            End Get
            Set
                Me.currFamilyReddemMoneyField = value
                Me.RaisePropertyChanged("currFamilyReddemMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property totalCosts() As Double
            Get
                Return Me.totalCostsField
            End Get
            Set
                Me.totalCostsField = value
                Me.RaisePropertyChanged("totalCosts")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property enableMoney() As Double
            Get
                Return Me.enableMoneyField
            End Get
            Set
                Me.enableMoneyField = value
                Me.RaisePropertyChanged("enableMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property startMoney() As Double
            Get
                Return Me.startMoneyField
            End Get
            Set
                Me.startMoneyField = value
                Me.RaisePropertyChanged("startMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property redeemMoney() As Double
            Get
                Return Me.redeemMoneyField
            End Get
            Set
                Me.redeemMoneyField = value
                Me.RaisePropertyChanged("redeemMoney")
            End Set
        End Property

        ''' <summary>
        ''' Unlike its neighbours, this property starts with a capital letter. Because the element
        ''' name is taken from the property name, the XML element is "RedeemTypeName" with that
        ''' casing, and the change notification uses the same casing. Renaming it alters both.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property RedeemTypeName() As String
            Get
                Return Me.redeemTypeNameField
            End Get
            Set
                Me.redeemTypeNameField = value
                Me.RaisePropertyChanged("RedeemTypeName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property redeemDate() As String
            Get
                Return Me.redeemDateField
            End Get
            Set
                Me.redeemDateField = value
                Me.RaisePropertyChanged("redeemDate")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property isSpecial() As String
            Get
                Return Me.isSpecialField
            End Get
            Set
                Me.isSpecialField = value
                Me.RaisePropertyChanged("isSpecial")
            End Set
        End Property

        ''' <summary>
        ''' The element name comes from the property name and must stay as written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property isPaul() As String
            Get
                Return Me.isPaulField
            End Get
            Set
                Me.isPaulField = value
                Me.RaisePropertyChanged("isPaul")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property phonecode() As String
            Get
                Return Me.phonecodeField
            End Get
            Set
                Me.phonecodeField = value
                Me.RaisePropertyChanged("phonecode")
            End Set
        End Property

        ''' <summary>
        ''' XmlElementAttribute on an array writes each fee as a repeated "feeList" element directly
        ''' inside this record, with no wrapping list element. IsNullable allows an individual entry
        ''' to be sent as xsi:nil, so elements of the array can be Nothing. The array field starts
        ''' as Nothing, so check both the array and its items before iterating.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("feeList", IsNullable:=True, Order:=30)>  _
        Public Property feeList() As InpatientFeeResult()
            Get
                Return Me.feeListField
            End Get
            Set
                ' Replacing the whole array raises the notification, but changing an element
                ' inside the existing array does not. Listeners only hear about changes made by
                ' assigning a new array.
                Me.feeListField = value
                Me.RaisePropertyChanged("feeList")
            End Set
        End Property

        ''' <summary>
        ''' Grades follow the same flattened, nil-capable layout as feeList: repeated "gradeList"
        ''' elements with no wrapper. Both the array and its entries may be Nothing. Order 31 places
        ''' them after the fees on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("gradeList", IsNullable:=True, Order:=31)>  _
        Public Property gradeList() As InpatientRedeemGradeResult()
            Get
                Return Me.gradeListField
            End Get
            Set
                Me.gradeListField = value
                Me.RaisePropertyChanged("gradeList")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property anlagernMoney() As Double
            Get
                Return Me.anlagernMoneyField
            End Get
            Set
                Me.anlagernMoneyField = value
                Me.RaisePropertyChanged("anlagernMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property reservationOne() As String
            Get
                Return Me.reservationOneField
            End Get
            Set
                Me.reservationOneField = value
                Me.RaisePropertyChanged("reservationOne")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property reservationTwo() As String
            Get
                Return Me.reservationTwoField
            End Get
            Set
                Me.reservationTwoField = value
                Me.RaisePropertyChanged("reservationTwo")
            End Set
        End Property

        ''' <summary>
        ''' This is the only change signal the record offers. The field-only Private members above
        ''' bypass it, so code inside the class that writes a field directly notifies no one.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected rather than Private so a derived class can raise notifications for its own
        ''' members. RaiseEvent does nothing when no listener is attached, so setters can be called
        ''' freely during deserialization.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' A fee category record bound to its own namespace, separate from the inpatient record's
    ''' namespace. It follows the same rules: fixed element order, unqualified child elements, and a
    ''' notification on every set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.gartalor.cmis.webservice.dto.feeclass")>  _
    Public Class FeeClass
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private codeField As String

        Private descriptionField As String

        Private inputCodeField As String

        Private invoiceSignField As String

        Private nameField As String

        Private parentCodeField As String

        Private systemSignField As String

        ''' <summary>
        ''' Order runs 0 to 6 and must stay contiguous with the service's sequence. All members are
        ''' strings, so a missing element leaves Nothing rather than an empty string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
                Me.RaisePropertyChanged("code")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property inputCode() As String
            Get
                Return Me.inputCodeField
            End Get
            Set
                Me.inputCodeField = value
                Me.RaisePropertyChanged("inputCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property invoiceSign() As String
            Get
                Return Me.invoiceSignField
            End Get
            Set
                Me.invoiceSignField = value
                Me.RaisePropertyChanged("invoiceSign")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                Me.RaisePropertyChanged("name")
            End Set
        End Property

        ''' <summary>
        ''' The code-to-parent relation is carried only as text. Nothing in this class checks that
        ''' the parent exists or that the chain ends.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property parentCode() As String
            Get
                Return Me.parentCodeField
            End Get
            Set
                Me.parentCodeField = value
                Me.RaisePropertyChanged("parentCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property systemSign() As String
            Get
                Return Me.systemSignField
            End Get
            Set
                Me.systemSignField = value
                Me.RaisePropertyChanged("systemSign")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' One page of drug detail records. The page count and the item list arrive as two independent
    ''' elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.gartalor.cmis.webservice.dto.leechdomListPage")>  _
    Public Class leechdomListPage
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This value is carried separately from list. Nothing in this class ties it to
        ''' list.Length, so the two can disagree, and a missing element leaves it at 0.
        ''' </summary>
        Private rowsField As Integer

        Private listField() As leechdomDetailResult

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property rows() As Integer
            Get
                Return Me.rowsField
            End Get
            Set
                Me.rowsField = value
                Me.RaisePropertyChanged("rows")
            End Set
        End Property

        ''' <summary>
        ''' As with feeList, the items arrive as repeated "list" elements with no wrapper, and
        ''' entries may be nil. An empty page can leave the array as Nothing rather than
        ''' zero-length, so guard before reading Length.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("list", IsNullable:=True, Order:=1)>  _
        Public Property list() As leechdomDetailResult()
            Get
                Return Me.listField
            End Get
            Set
                ' Assigning a new array raises "list", but rows is not updated or notified with
                ' it. Callers that change one must set the other themselves if both are shown.
                Me.listField = value
                Me.RaisePropertyChanged("list")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    
    ''' <summary>
    ''' One drug catalogue entry. Every field is a String, including price, everyMoney, ratio, the
    ''' approve price bounds and updateTime. The text is kept exactly as received, and parsing it is
    ''' left to the caller, who must handle empty or malformed values. A field whose element is
    ''' absent stays Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.gartalor.cmis.webservice.dto.LeechdomDetailResult")>  _
    Public Class leechdomDetailResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Elements are read and written in the sequence given by each property's Order value, 0
        ''' through 17 here. XmlSerializer expects them in that sequence. Once any member has an
        ''' Order, every serialized member must have one, so an added property needs the next unused
        ''' number. Form Unqualified means the child elements carry no namespace, even though the
        ''' type itself has one.
        ''' </summary>
        Private insureIdField As String
        
        Private nameField As String
        
        Private specField As String
        
        Private unitField As String
        
        Private confField As String
        
        Private priceField As String
        
        Private everyMoneyField As String
        
        Private ratioField As String
        
        Private adminLevelField As String
        
        Private isClinicField As String
        
        Private remarkField As String
        
        Private inputPyCodeField As String
        
        Private inputWbCodeField As String
        
        Private approveMinPriceField As String
        
        Private approveMaxPriceField As String
        
        Private gradeField As String
        
        Private updateTimeField As String
        
        Private classNoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property insureId() As String
            Get
                Return Me.insureIdField
            End Get
            Set
                Me.insureIdField = value
                ' This string must match the property name exactly, because a binding listens for
                ' that name. If a rename misses the string, the screen keeps showing the old value
                ' and no error is raised. The event fires on every assignment, even one that
                ' stores the same value. It also fires while XmlSerializer fills a freshly created
                ' object, but nothing can be subscribed at that point.
                Me.RaisePropertyChanged("insureId")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property spec() As String
            Get
                Return Me.specField
            End Get
            Set
                Me.specField = value
                Me.RaisePropertyChanged("spec")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property unit() As String
            Get
                Return Me.unitField
            End Get
            Set
                Me.unitField = value
                Me.RaisePropertyChanged("unit")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property conf() As String
            Get
                Return Me.confField
            End Get
            Set
                Me.confField = value
                Me.RaisePropertyChanged("conf")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property price() As String
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
                Me.RaisePropertyChanged("price")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property everyMoney() As String
            Get
                Return Me.everyMoneyField
            End Get
            Set
                Me.everyMoneyField = value
                Me.RaisePropertyChanged("everyMoney")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property ratio() As String
            Get
                Return Me.ratioField
            End Get
            Set
                Me.ratioField = value
                Me.RaisePropertyChanged("ratio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property adminLevel() As String
            Get
                Return Me.adminLevelField
            End Get
            Set
                Me.adminLevelField = value
                Me.RaisePropertyChanged("adminLevel")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property isClinic() As String
            Get
                Return Me.isClinicField
            End Get
            Set
                Me.isClinicField = value
                Me.RaisePropertyChanged("isClinic")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property remark() As String
            Get
                Return Me.remarkField
            End Get
            Set
                Me.remarkField = value
                Me.RaisePropertyChanged("remark")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property inputPyCode() As String
            Get
                Return Me.inputPyCodeField
            End Get
            Set
                Me.inputPyCodeField = value
                Me.RaisePropertyChanged("inputPyCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property inputWbCode() As String
            Get
                Return Me.inputWbCodeField
            End Get
            Set
                Me.inputWbCodeField = value
                Me.RaisePropertyChanged("inputWbCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property approveMinPrice() As String
            Get
                Return Me.approveMinPriceField
            End Get
            Set
                Me.approveMinPriceField = value
                Me.RaisePropertyChanged("approveMinPrice")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property approveMaxPrice() As String
            Get
                Return Me.approveMaxPriceField
            End Get
            Set
                Me.approveMaxPriceField = value
                Me.RaisePropertyChanged("approveMaxPrice")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property grade() As String
            Get
                Return Me.gradeField
            End Get
            Set
                Me.gradeField = value
                Me.RaisePropertyChanged("grade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property updateTime() As String
            Get
                Return Me.updateTimeField
            End Get
            Set
                Me.updateTimeField = value
                Me.RaisePropertyChanged("updateTime")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property classNo() As String
            Get
                Return Me.classNoField
            End Get
            Set
                Me.classNoField = value
                Me.RaisePropertyChanged("classNo")
            End Set
        End Property
        
        ''' <summary>
        ''' The class is marked Serializable, so binary serialization also writes the delegates
        ''' attached to this event. Every subscriber must then be serializable as well, or that
        ''' serialization throws. XML serialization ignores events and writes only the public
        ''' properties.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is Protected so a derived class can raise the same notification for properties it
        ''' adds. The name passed in is not checked against any real property, so a misspelt name
        ''' reaches handlers unchanged.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed.
            ' Handlers run synchronously on whichever thread called the setter. Setting a bound
            ' record from a worker thread therefore runs the screen's binding handlers on that
            ' worker thread, not the UI thread.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.gartalor.cmis.webservice.dto.diseaseListPage"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class DiseaseListPage
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' One page of diagnosis records. rows is the only numeric field in these records. A
        ''' missing rows element leaves it at 0. Text that is not a valid Integer makes
        ''' deserialization of the whole page fail rather than yielding a partial page.
        ''' </summary>
        Private rowsField As Integer
        
        ''' <summary>
        ''' There is no wrapper element, so each diseaseResult arrives as its own repeated "list"
        ''' element. IsNullable means an element marked xsi:nil is read as a Nothing entry, so code
        ''' walking the array must check every item. A Nothing entry is written back out as a nil
        ''' element. Nothing in this class ties rows to the array length, because each is set on its
        ''' own.
        ''' </summary>
        Private listField() As diseaseResult
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property rows() As Integer
            Get
                Return Me.rowsField
            End Get
            Set
                ' Setting rows never touches list, and setting list never updates rows. A screen
                ' showing both must be given both values.
                Me.rowsField = value
                Me.RaisePropertyChanged("rows")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("list", IsNullable:=true, Order:=1)>  _
        Public Property list() As diseaseResult()
            Get
                Return Me.listField
            End Get
            Set
                ' Assigning a new array raises "list", but changing an item inside the existing
                ' array raises nothing. A bound screen therefore refreshes only when a whole new
                ' array is assigned.
                Me.listField = value
                Me.RaisePropertyChanged("list")
            End Set
        End Property
        
        ''' <summary>
        ''' Same event and serialization rule as in leechdomDetailResult: the handlers on this event
        ''' are part of what binary serialization writes.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.gartalor.cmis.webservice.dto.DiseaseResult"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class diseaseResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' One diagnosis code. As in the drug entry, createTime, updateTime, sexLimited,
        ''' chronicFlag, state and useFrequency are plain strings with no parsing or range check.
        ''' Order values 0 through 15 fix the element sequence.
        ''' </summary>
        Private icdAllnoField As String
        
        Private icdNameField As String
        
        Private scienceNameField As String
        
        Private enNameField As String
        
        Private descriptionField As String
        
        Private icdTypeField As String
        
        Private icdFlagField As String
        
        Private sexLimitedField As String
        
        Private createTimeField As String
        
        Private updateTimeField As String
        
        Private inputcodePyField As String
        
        Private inputcodeWbField As String
        
        Private chronicFlagField As String
        
        Private stateField As String
        
        Private remarkField As String
        
        Private useFrequencyField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property icdAllno() As String
            Get
                Return Me.icdAllnoField
            End Get
            Set
                Me.icdAllnoField = value
                ' As in the other setters, the string passed must equal the property name, or
                ' bound controls will not refresh for this field.
                Me.RaisePropertyChanged("icdAllno")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property icdName() As String
            Get
                Return Me.icdNameField
            End Get
            Set
                Me.icdNameField = value
                Me.RaisePropertyChanged("icdName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property scienceName() As String
            Get
                Return Me.scienceNameField
            End Get
            Set
                Me.scienceNameField = value
                Me.RaisePropertyChanged("scienceName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property enName() As String
            Get
                Return Me.enNameField
            End Get
            Set
                Me.enNameField = value
                Me.RaisePropertyChanged("enName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property icdType() As String
            Get
                Return Me.icdTypeField
            End Get
            Set
                Me.icdTypeField = value
                Me.RaisePropertyChanged("icdType")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property icdFlag() As String
            Get
                Return Me.icdFlagField
            End Get
            Set
                Me.icdFlagField = value
                Me.RaisePropertyChanged("icdFlag")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property sexLimited() As String
            Get
                Return Me.sexLimitedField
            End Get
            Set
                Me.sexLimitedField = value
                Me.RaisePropertyChanged("sexLimited")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property createTime() As String
            Get
                Return Me.createTimeField
            End Get
            Set
                Me.createTimeField = value
                Me.RaisePropertyChanged("createTime")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property updateTime() As String
            Get
                Return Me.updateTimeField
            End Get
            Set
                Me.updateTimeField = value
                Me.RaisePropertyChanged("updateTime")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property inputcodePy() As String
            Get
                Return Me.inputcodePyField
            End Get
            Set
                Me.inputcodePyField = value
                Me.RaisePropertyChanged("inputcodePy")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property inputcodeWb() As String
            Get
                Return Me.inputcodeWbField
            End Get
            Set
                Me.inputcodeWbField = value
                Me.RaisePropertyChanged("inputcodeWb")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property chronicFlag() As String
            Get
                Return Me.chronicFlagField
            End Get
            Set
                Me.chronicFlagField = value
                Me.RaisePropertyChanged("chronicFlag")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property state() As String
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
                Me.RaisePropertyChanged("state")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property remark() As String
            Get
                Return Me.remarkField
            End Get
            Set
                Me.remarkField = value
                Me.RaisePropertyChanged("remark")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property useFrequency() As String
            Get
                Return Me.useFrequencyField
            End Get
            Set
                Me.useFrequencyField = value
                Me.RaisePropertyChanged("useFrequency")
            End Set
        End Property
        
        ''' <summary>
        ''' Same event and serialization rule as in leechdomDetailResult: the handlers on this event
        ''' are part of what binary serialization writes.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.gartalor.cmis.webservice.dto.redeemType"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class redeemTypeResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' One reimbursement type. It has the same fields as officeResult plus accountType. The two
        ''' classes map to different XML type namespaces, so one cannot be read in place of the
        ''' other, and merging them would change the XML they map to.
        ''' </summary>
        Private codeField As String
        
        Private nameField As String
        
        Private otherParamField As String
        
        Private commentField As String
        
        Private accountTypeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
                ' As in the other setters, the string passed must equal the property name, or
                ' bound controls will not refresh for this field.
                Me.RaisePropertyChanged("code")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property otherParam() As String
            Get
                Return Me.otherParamField
            End Get
            Set
                Me.otherParamField = value
                Me.RaisePropertyChanged("otherParam")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property comment() As String
            Get
                Return Me.commentField
            End Get
            Set
                Me.commentField = value
                Me.RaisePropertyChanged("comment")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property accountType() As String
            Get
                Return Me.accountTypeField
            End Get
            Set
                Me.accountTypeField = value
                Me.RaisePropertyChanged("accountType")
            End Set
        End Property
        
        ''' <summary>
        ''' Same event and serialization rule as in leechdomDetailResult: the handlers on this event
        ''' are part of what binary serialization writes.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.gartalor.cmis.webservice.dto.office")>  _
    Public Class officeResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' One office, with code, name, otherParam and comment in that element order. Property
        ''' names match those in redeemTypeResult, but the two types are unrelated, so a value of
        ''' one cannot be assigned to the other.
        ''' </summary>
        Private codeField As String
        
        Private nameField As String
        
        Private otherParamField As String
        
        Private commentField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
                ' As in the other setters, the string passed must equal the property name, or
                ' bound controls will not refresh for this field.
                Me.RaisePropertyChanged("code")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property otherParam() As String
            Get
                Return Me.otherParamField
            End Get
            Set
                Me.otherParamField = value
                Me.RaisePropertyChanged("otherParam")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property comment() As String
            Get
                Return Me.commentField
            End Get
            Set
                Me.commentField = value
                Me.RaisePropertyChanged("comment")
            End Set
        End Property
        
        ''' <summary>
        ''' Same event and serialization rule as in leechdomDetailResult: the handlers on this event
        ''' are part of what binary serialization writes.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    
    ''' <summary>
    ''' One itemised charge line of an inpatient stay, as the web service returns it. Every value
    ''' arrives as text, amounts and dates included. Callers must parse before doing arithmetic. A
    ''' value is Nothing when its element is absent from the reply, or an empty string when the
    ''' element is present but empty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.gartalor.cmis.webservice.dto.inpatientDetailList")>  _
    Public Class inpatientDetailResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The backing fields hold exactly what the serializer read or a caller assigned. Nothing
        ''' in this class validates, trims or converts them.
        ''' </summary>
        Private detailIdField As String
        
        Private inpatientSnField As String
        
        Private inpatientRxnoField As String
        
        Private insureIdField As String
        
        Private nameField As String
        
        Private specField As String
        
        Private unitField As String
        
        Private confField As String
        
        Private priceField As String
        
        Private quantityField As String
        
        Private useDateField As String
        
        Private everyMoneyField As String
        
        Private ratioField As String
        
        Private adminLevelField As String
        
        Private isClinicField As String
        
        Private remarkField As String
        
        Private inputPyCodeField As String
        
        Private inputWbCodeField As String
        
        Private approveMinPriceField As String
        
        Private approveMaxPriceField As String
        
        Private gradeField As String
        
        Private updateTimeField As String
        
        Private factMoneyField As String
        
        Private enableRationField As String
        
        Private enableMoneyField As String
        
        Private classNoField As String
        
        Private moneyField As String
        
        ''' <summary>
        ''' Order fixes the element sequence. Once any member carries Order, XmlSerializer requires
        ''' it on every serialized member of the class, or it fails when the serializer is built. A
        ''' new property here would need Order:=27 and must sit where the service's schema puts it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property detailId() As String
            Get
                Return Me.detailIdField
            End Get
            Set
                ' Deserialization assigns through this setter. An element missing from the reply
                ' never reaches it, so the field stays Nothing and no event is raised for it.
                Me.detailIdField = value
                ' The string must match the property name exactly. A name that matches no property
                ' raises no error, so the change simply goes unnoticed by anything bound to it.
                Me.RaisePropertyChanged("detailId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property inpatientSn() As String
            Get
                Return Me.inpatientSnField
            End Get
            Set
                Me.inpatientSnField = value
                Me.RaisePropertyChanged("inpatientSn")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property inpatientRxno() As String
            Get
                Return Me.inpatientRxnoField
            End Get
            Set
                Me.inpatientRxnoField = value
                Me.RaisePropertyChanged("inpatientRxno")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property insureId() As String
            Get
                Return Me.insureIdField
            End Get
            Set
                Me.insureIdField = value
                Me.RaisePropertyChanged("insureId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                Me.RaisePropertyChanged("name")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property spec() As String
            Get
                Return Me.specField
            End Get
            Set
                Me.specField = value
                Me.RaisePropertyChanged("spec")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property unit() As String
            Get
                Return Me.unitField
            End Get
            Set
                Me.unitField = value
                Me.RaisePropertyChanged("unit")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property conf() As String
            Get
                Return Me.confField
            End Get
            Set
                Me.confField = value
                Me.RaisePropertyChanged("conf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property price() As String
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
                Me.RaisePropertyChanged("price")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property quantity() As String
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
                Me.RaisePropertyChanged("quantity")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property useDate() As String
            Get
                Return Me.useDateField
            End Get
            Set
                Me.useDateField = value
                Me.RaisePropertyChanged("useDate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property everyMoney() As String
            Get
                Return Me.everyMoneyField
            End Get
            Set
                Me.everyMoneyField = value
                Me.RaisePropertyChanged("everyMoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property ratio() As String
            Get
                Return Me.ratioField
            End Get
            Set
                Me.ratioField = value
                Me.RaisePropertyChanged("ratio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property adminLevel() As String
            Get
                Return Me.adminLevelField
            End Get
            Set
                Me.adminLevelField = value
                Me.RaisePropertyChanged("adminLevel")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property isClinic() As String
            Get
                Return Me.isClinicField
            End Get
            Set
                Me.isClinicField = value
                Me.RaisePropertyChanged("isClinic")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property remark() As String
            Get
                Return Me.remarkField
            End Get
            Set
                Me.remarkField = value
                Me.RaisePropertyChanged("remark")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property inputPyCode() As String
            Get
                Return Me.inputPyCodeField
            End Get
            Set
                Me.inputPyCodeField = value
                Me.RaisePropertyChanged("inputPyCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property inputWbCode() As String
            Get
                Return Me.inputWbCodeField
            End Get
            Set
                Me.inputWbCodeField = value
                Me.RaisePropertyChanged("inputWbCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property approveMinPrice() As String
            Get
                Return Me.approveMinPriceField
            End Get
            Set
                Me.approveMinPriceField = value
                Me.RaisePropertyChanged("approveMinPrice")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property approveMaxPrice() As String
            Get
                Return Me.approveMaxPriceField
            End Get
            Set
                Me.approveMaxPriceField = value
                Me.RaisePropertyChanged("approveMaxPrice")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property grade() As String
            Get
                Return Me.gradeField
            End Get
            Set
                Me.gradeField = value
                Me.RaisePropertyChanged("grade")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property updateTime() As String
            Get
                Return Me.updateTimeField
            End Get
            Set
                Me.updateTimeField = value
                Me.RaisePropertyChanged("updateTime")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property factMoney() As String
            Get
                Return Me.factMoneyField
            End Get
            Set
                Me.factMoneyField = value
                Me.RaisePropertyChanged("factMoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property enableRation() As String
            Get
                Return Me.enableRationField
            End Get
            Set
                Me.enableRationField = value
                Me.RaisePropertyChanged("enableRation")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property enableMoney() As String
            Get
                Return Me.enableMoneyField
            End Get
            Set
                Me.enableMoneyField = value
                Me.RaisePropertyChanged("enableMoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property classNo() As String
            Get
                Return Me.classNoField
            End Get
            Set
                Me.classNoField = value
                Me.RaisePropertyChanged("classNo")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element of the sequence at Order 26. The 27 properties run Order 0 to 26 without
        ''' gaps.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property money() As String
            Get
                Return Me.moneyField
            End Get
            Set
                Me.moneyField = value
                Me.RaisePropertyChanged("money")
            End Set
        End Property
        
        ''' <summary>
        ''' Any code that binds to these objects and wants to see updates listens here. The event
        ''' fires on every assignment, including ones that leave the value unchanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so no null check is needed. An
        ''' object the serializer has just built raised its events before any outside handler could
        ''' be attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result of the final inpatient settlement. Its shape nearly matches inpatientCaculateResult,
    ''' but it has redeemMoney where that type has factRedeemMoney, and an extra inpatientRedeemno.
    ''' Because of that one extra element, familyAccountPayMoney is Order 7 here but Order 6 there.
    ''' Order numbers must not be copied between the two types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.gartalor.cmis.webservice.dto.InpatientPayResult")>  _
    Public Class inpatientPayResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' All amounts and counts are strings. totalRedeemCount must be parsed before it can be
        ''' compared or added to.
        ''' </summary>
        Private totalCostsField As String
        
        Private enableMoneyField As String
        
        Private redeemMoneyField As String
        
        Private startMoneyField As String
        
        Private totalRedeemMoneyField As String
        
        Private totalRedeemCountField As String
        
        Private inpatientRedeemnoField As String
        
        Private familyAccountPayMoneyField As String
        
        ''' <summary>
        ''' Unqualified means the child element is read and written with no namespace, even though
        ''' the type has one. Switching to Qualified would make the serializer expect the type
        ''' namespace on each element, and it would no longer match the reply.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property totalCosts() As String
            Get
                Return Me.totalCostsField
            End Get
            Set
                Me.totalCostsField = value
                Me.RaisePropertyChanged("totalCosts")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property enableMoney() As String
            Get
                Return Me.enableMoneyField
            End Get
            Set
                Me.enableMoneyField = value
                Me.RaisePropertyChanged("enableMoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property redeemMoney() As String
            Get
                Return Me.redeemMoneyField
            End Get
            Set
                Me.redeemMoneyField = value
                Me.RaisePropertyChanged("redeemMoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property startMoney() As String
            Get
                Return Me.startMoneyField
            End Get
            Set
                Me.startMoneyField = value
                Me.RaisePropertyChanged("startMoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property totalRedeemMoney() As String
            Get
                Return Me.totalRedeemMoneyField
            End Get
            Set
                Me.totalRedeemMoneyField = value
                Me.RaisePropertyChanged("totalRedeemMoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property totalRedeemCount() As String
            Get
                Return Me.totalRedeemCountField
            End Get
            Set
                Me.totalRedeemCountField = value
                Me.RaisePropertyChanged("totalRedeemCount")
            End Set
        End Property
        
        ''' <summary>
        ''' Only this type and not inpatientCaculateResult carries this element. Code shared between
        ''' the two result types cannot rely on it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property inpatientRedeemno() As String
            Get
                Return Me.inpatientRedeemnoField
            End Get
            Set
                Me.inpatientRedeemnoField = value
                Me.RaisePropertyChanged("inpatientRedeemno")
            End Set
        End Property
        
        ''' <summary>
        ''' At Order 7 this is the last element. A new property would take Order 8 to keep every
        ''' member numbered.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property familyAccountPayMoney() As String
            Get
                Return Me.familyAccountPayMoneyField
            End Get
            Set
                Me.familyAccountPayMoneyField = value
                Me.RaisePropertyChanged("familyAccountPayMoney")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same pattern as in inpatientDetailResult. Each class declares its own event and raiser
        ''' because none shares a base type beyond Object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result of a trial settlement. It has no inpatientRedeemno element, so it carries no
    ''' settlement number to refer back to. The XmlType namespace is compared case-sensitively and
    ''' must stay character for character as the service publishes it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.gartalor.cmis.webservice.dto.InpatientCaculateResult")>  _
    Public Class inpatientCaculateResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private totalCostsField As String
        
        Private enableMoneyField As String
        
        Private factRedeemMoneyField As String
        
        Private startMoneyField As String
        
        Private totalRedeemMoneyField As String
        
        Private totalRedeemCountField As String
        
        Private familyAccountPayMoneyField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property totalCosts() As String
            Get
                Return Me.totalCostsField
            End Get
            Set
                Me.totalCostsField = value
                Me.RaisePropertyChanged("totalCosts")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property enableMoney() As String
            Get
                Return Me.enableMoneyField
            End Get
            Set
                Me.enableMoneyField = value
                Me.RaisePropertyChanged("enableMoney")
            End Set
        End Property
        
        ''' <summary>
        ''' This sits at Order 2, the slot that redeemMoney occupies in inpatientPayResult. Code
        ''' that reads both types has to name each property separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property factRedeemMoney() As String
            Get
                Return Me.factRedeemMoneyField
            End Get
            Set
                Me.factRedeemMoneyField = value
                Me.RaisePropertyChanged("factRedeemMoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property startMoney() As String
            Get
                Return Me.startMoneyField
            End Get
            Set
                Me.startMoneyField = value
                Me.RaisePropertyChanged("startMoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property totalRedeemMoney() As String
            Get
                Return Me.totalRedeemMoneyField
            End Get
            Set
                Me.totalRedeemMoneyField = value
                Me.RaisePropertyChanged("totalRedeemMoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property totalRedeemCount() As String
            Get
                Return Me.totalRedeemCountField
            End Get
            Set
                Me.totalRedeemCountField = value
                Me.RaisePropertyChanged("totalRedeemCount")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6 here, one lower than the same property in inpatientPayResult, because this type
        ''' has no inpatientRedeemno.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property familyAccountPayMoney() As String
            Get
                Return Me.familyAccountPayMoneyField
            End Get
            Set
                Me.familyAccountPayMoneyField = value
                Me.RaisePropertyChanged("familyAccountPayMoney")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raised for every setter call, including the calls made while the object is deserialized.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Outpatient settlement result. It carries twelve elements at Order 0 to 11, and all of them
    ''' are strings, including the cost breakdown and the redeemed amount.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.gartalor.cmis.webservice.dto.ClinicBanlanceResult")>  _
    Public Class clinicBanlanceResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The cost parts are delivered separately from totalCosts. This type keeps no rule that
        ''' they add up to it, so any such check belongs to the caller.
        ''' </summary>
        Private totalCostsField As String
        
        Private medicineChineseCostsField As String
        
        Private medicineWesternCostsField As String
        
        Private checkCostsField As String
        
        Private cureCostsField As String
        
        Private enableMedicineSumField As String
        
        Private enableSumField As String
        
        Private checkRedeemField As String
        
        Private redeemAccounttypeField As String
        
        Private redeemIdField As String
        
        Private redeemOrgnoField As String
        
        Private redeemMoneyField As String
        
        ''' <summary>
        ''' totalCosts is Order 0 in all three settlement types. Only that position is shared, and
        ''' the later elements differ from type to type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property totalCosts() As String
            Get
                Return Me.totalCostsField
            End Get
            Set
                Me.totalCostsField = value
                Me.RaisePropertyChanged("totalCosts")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property medicineChineseCosts() As String
            Get
                Return Me.medicineChineseCostsField
            End Get
            Set
                Me.medicineChineseCostsField = value
                Me.RaisePropertyChanged("medicineChineseCosts")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property medicineWesternCosts() As String
            Get
                Return Me.medicineWesternCostsField
            End Get
            Set
                Me.medicineWesternCostsField = value
                Me.RaisePropertyChanged("medicineWesternCosts")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property checkCosts() As String
            Get
                Return Me.checkCostsField
            End Get
            Set
                Me.checkCostsField = value
                Me.RaisePropertyChanged("checkCosts")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property cureCosts() As String
            Get
                Return Me.cureCostsField
            End Get
            Set
                Me.cureCostsField = value
                Me.RaisePropertyChanged("cureCosts")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property enableMedicineSum() As String
            Get
                Return Me.enableMedicineSumField
            End Get
            Set
                Me.enableMedicineSumField = value
                Me.RaisePropertyChanged("enableMedicineSum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property enableSum() As String
            Get
                Return Me.enableSumField
            End Get
            Set
                Me.enableSumField = value
                Me.RaisePropertyChanged("enableSum")
            End Set
        End Property
        
        ''' <summary>
        ''' checkRedeem and the redeem fields that follow are kept as text. Their values are not
        ''' interpreted here, so their meaning depends on the service.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property checkRedeem() As String
            Get
                Return Me.checkRedeemField
            End Get
            Set
                Me.checkRedeemField = value
                Me.RaisePropertyChanged("checkRedeem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property redeemAccounttype() As String
            Get
                Return Me.redeemAccounttypeField
            End Get
            Set
                Me.redeemAccounttypeField = value
                Me.RaisePropertyChanged("redeemAccounttype")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property redeemId() As String
            Get
                Return Me.redeemIdField
            End Get
            Set
                Me.redeemIdField = value
                Me.RaisePropertyChanged("redeemId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property redeemOrgno() As String
            Get
                Return Me.redeemOrgnoField
            End Get
            Set
                Me.redeemOrgnoField = value
                Me.RaisePropertyChanged("redeemOrgno")
            End Set
        End Property
        
        ''' <summary>
        ''' At Order 11 this is the last element. Inserting a property earlier in the sequence means
        ''' renumbering every later Order value to match the schema.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property redeemMoney() As String
            Get
                Return Me.redeemMoneyField
            End Get
            Set
                Me.redeemMoneyField = value
                Me.RaisePropertyChanged("redeemMoney")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' As in the other result types, a property renamed without changing its string here stops
        ''' notifying anything bound to it, and no error is reported.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.gartalor.cmis.webservice.dto.ClinicCaculateResult")>  _
    Partial Public Class clinicCaculateResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' One outpatient settlement result from the service. Every total and redemption count or
        ''' amount is held as a string, so this class does no parsing, rounding or range checking. A
        ''' missing element leaves its property Nothing, and callers must convert and handle that
        ''' themselves. No constructor is declared, which keeps the implicit public parameterless
        ''' one that XmlSerializer needs to create instances; adding only a parameterized
        ''' constructor would stop deserialization.
        ''' </summary>
        Private totalMoneyField As String

        Private enableTotalField As String

        Private checkMoneyField As String

        Private familyAccountMoneyField As String

        Private doorRedeemNumberField As String

        Private doorRedeemMoneyField As String

        Private memberRedeemNumberField As String

        Private memberRedeemMoneyField As String

        ''' <summary>
        ''' Order fixes where this element appears in the sequence on the wire. XmlSerializer
        ''' requires every element member of a class to carry Order once any of them does, so a new
        ''' property needs its own Order value, and renumbering changes the sequence the service
        ''' receives. Unqualified form writes child elements without the type's namespace. With no
        ''' ElementName given, the element is named after the property, so renaming the property
        ''' renames the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property totalMoney() As String
            Get
                Return Me.totalMoneyField
            End Get
            Set
                ' The field is assigned before the event is raised, so handlers that read
                ' totalMoney back already see the new value.
                Me.totalMoneyField = value
                ' This fires on every set, even when the value is unchanged, and also while
                ' XmlSerializer fills the object during deserialization, because it goes through
                ' these setters.
                Me.RaisePropertyChanged("totalMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property enableTotal() As String
            Get
                Return Me.enableTotalField
            End Get
            Set
                Me.enableTotalField = value
                Me.RaisePropertyChanged("enableTotal")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property checkMoney() As String
            Get
                Return Me.checkMoneyField
            End Get
            Set
                Me.checkMoneyField = value
                Me.RaisePropertyChanged("checkMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property familyAccountMoney() As String
            Get
                Return Me.familyAccountMoneyField
            End Get
            Set
                Me.familyAccountMoneyField = value
                Me.RaisePropertyChanged("familyAccountMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property doorRedeemNumber() As String
            Get
                Return Me.doorRedeemNumberField
            End Get
            Set
                Me.doorRedeemNumberField = value
                Me.RaisePropertyChanged("doorRedeemNumber")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property doorRedeemMoney() As String
            Get
                Return Me.doorRedeemMoneyField
            End Get
            Set
                Me.doorRedeemMoneyField = value
                Me.RaisePropertyChanged("doorRedeemMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property memberRedeemNumber() As String
            Get
                Return Me.memberRedeemNumberField
            End Get
            Set
                Me.memberRedeemNumberField = value
                Me.RaisePropertyChanged("memberRedeemNumber")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property memberRedeemMoney() As String
            Get
                Return Me.memberRedeemMoneyField
            End Get
            Set
                Me.memberRedeemMoneyField = value
                Me.RaisePropertyChanged("memberRedeemMoney")
            End Set
        End Property

        ''' <summary>
        ''' Handlers attached here are referenced by the object through the event's backing delegate
        ''' field. Under SerializableAttribute, binary serialization includes that field, so a
        ''' subscriber that is not serializable makes binary serialization of this object throw.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so a further partial part of the class or a derived class can raise change
        ''' notice for members it adds.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent with no handlers attached does nothing, so properties can be set before
            ' anyone subscribes. The name passed in must match the property name exactly for data
            ' binding to refresh the right member.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.gartalor.cmis.webservice.dto.clinicDetailList")>  _
    Partial Public Class clinicDetailResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' One prescription line item. The XML namespace ends in clinicDetailList although the
        ''' class is named clinicDetailResult; the serializer matches on the namespace string, not
        ''' the class name, so that string has to match what the service sends. price, quantity,
        ''' factMoney, enableMoney and money are all plain strings, and nothing here enforces any
        ''' arithmetic relation between them.
        ''' </summary>
        Private detailIdField As String

        Private clinicNoField As String

        Private clinicRxnoField As String

        Private insureIdField As String

        Private nameField As String

        Private specField As String

        Private unitField As String

        Private confField As String

        Private priceField As String

        Private quantityField As String

        Private useDateField As String

        Private factMoneyField As String

        Private enableRationField As String

        Private enableMoneyField As String

        Private classNoField As String

        Private moneyField As String

        ''' <summary>
        ''' detailId is Order 0, and the sixteen members run 0 to 15 without gaps; a member inserted
        ''' in the middle means renumbering the ones after it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property detailId() As String
            Get
                Return Me.detailIdField
            End Get
            Set
                Me.detailIdField = value
                Me.RaisePropertyChanged("detailId")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property clinicNo() As String
            Get
                Return Me.clinicNoField
            End Get
            Set
                Me.clinicNoField = value
                Me.RaisePropertyChanged("clinicNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property clinicRxno() As String
            Get
                Return Me.clinicRxnoField
            End Get
            Set
                Me.clinicRxnoField = value
                Me.RaisePropertyChanged("clinicRxno")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property insureId() As String
            Get
                Return Me.insureIdField
            End Get
            Set
                Me.insureIdField = value
                Me.RaisePropertyChanged("insureId")
            End Set
        End Property

        ''' <summary>
        ''' This name element is a separate member from the name on Member_P1; each class keeps its
        ''' own field and raises its own event.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                Me.RaisePropertyChanged("name")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property spec() As String
            Get
                Return Me.specField
            End Get
            Set
                Me.specField = value
                Me.RaisePropertyChanged("spec")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property unit() As String
            Get
                Return Me.unitField
            End Get
            Set
                Me.unitField = value
                Me.RaisePropertyChanged("unit")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property conf() As String
            Get
                Return Me.confField
            End Get
            Set
                Me.confField = value
                Me.RaisePropertyChanged("conf")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property price() As String
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
                Me.RaisePropertyChanged("price")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property quantity() As String
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
                Me.RaisePropertyChanged("quantity")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property useDate() As String
            Get
                Return Me.useDateField
            End Get
            Set
                Me.useDateField = value
                Me.RaisePropertyChanged("useDate")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property factMoney() As String
            Get
                Return Me.factMoneyField
            End Get
            Set
                Me.factMoneyField = value
                Me.RaisePropertyChanged("factMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property enableRation() As String
            Get
                Return Me.enableRationField
            End Get
            Set
                Me.enableRationField = value
                Me.RaisePropertyChanged("enableRation")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property enableMoney() As String
            Get
                Return Me.enableMoneyField
            End Get
            Set
                Me.enableMoneyField = value
                Me.RaisePropertyChanged("enableMoney")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property classNo() As String
            Get
                Return Me.classNoField
            End Get
            Set
                Me.classNoField = value
                Me.RaisePropertyChanged("classNo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property money() As String
            Get
                Return Me.moneyField
            End Get
            Set
                Me.moneyField = value
                Me.RaisePropertyChanged("money")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.gartalor.cmis.webservice.dto.hospital")>  _
    Partial Public Class hospitalResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Hospital details: code, level, name and center number, all strings with no format checks
        ''' here, at Order 0 to 3.
        ''' </summary>
        Private hospCodeField As String

        Private hospLevelField As String

        Private hospNameField As String

        Private centerNoField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property hospCode() As String
            Get
                Return Me.hospCodeField
            End Get
            Set
                Me.hospCodeField = value
                Me.RaisePropertyChanged("hospCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property hospLevel() As String
            Get
                Return Me.hospLevelField
            End Get
            Set
                Me.hospLevelField = value
                Me.RaisePropertyChanged("hospLevel")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property hospName() As String
            Get
                Return Me.hospNameField
            End Get
            Set
                Me.hospNameField = value
                Me.RaisePropertyChanged("hospName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="Member_P", [Namespace]:="http://webservice.cmis.gartalor.com/")>  _
    Partial Public Class Member_P1
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' One insured family member. TypeName sets the XML type name to Member_P whatever the
        ''' class is called, so renaming the class leaves the wire format unchanged, while changing
        ''' TypeName does not. It shares its namespace with Member_PList. age and birthday are
        ''' separate strings, and nothing here keeps them consistent.
        ''' </summary>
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

        Private sPoorCodeField As String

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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property sPoorCode() As String
            Get
                Return Me.sPoorCodeField
            End Get
            Set
                Me.sPoorCodeField = value
                Me.RaisePropertyChanged("sPoorCode")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservice.cmis.gartalor.com/")>  _
    Partial Public Class Member_PList
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' One page of family members. rows is an Integer: an absent rows element leaves 0, and a
        ''' value that is not a valid integer makes deserialization throw. Nothing in this class
        ''' ties rows to the length of list, so rows should not be used as an index bound into list.
        ''' </summary>
        Private rowsField As Integer

        Private listField() As Member_P1

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property rows() As Integer
            Get
                Return Me.rowsField
            End Get
            Set
                Me.rowsField = value
                Me.RaisePropertyChanged("rows")
            End Set
        End Property

        ''' <summary>
        ''' With XmlElement rather than XmlArray, each member is written as a repeated list element
        ''' directly under Member_PList, with no wrapper element. IsNullable true writes a Nothing
        ''' entry as a list element marked xsi:nil, and such an element comes back as a Nothing
        ''' entry, so callers should check both the array and each entry for Nothing before reading
        ''' members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("list", IsNullable:=true, Order:=1)>  _
        Public Property list() As Member_P1()
            Get
                Return Me.listField
            End Get
            Set
                ' Assigning a new array raises the list notice. Changing an entry inside the
                ' existing array does not go through this setter, so no event is raised for it.
                Me.listField = value
                Me.RaisePropertyChanged("list")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    
    ''' <summary>
    ''' Generated by the service reference tool, so hand edits here are lost when the reference is
    ''' updated. IsWrapped:=true puts the body inside one element named by WrapperName in
    ''' WrapperNamespace. The service matches the operation on that name and namespace, so both must
    ''' stay exactly as the service declares them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cliDetailSeek", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cliDetailSeekRequest
        
        ''' <summary>
        ''' Order fixes this member's place inside the wrapper element. With one member it is 0, and
        ''' any added member needs the position the service's sequence gives it. Form Unqualified
        ''' writes clinicNo with no namespace, even though the body member names one. Changing the
        ''' Form changes the qualified name the service has to match.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public clinicNo As String
        
        ''' <summary>
        ''' The parameterless constructor lets the serializer create the object before filling its
        ''' fields. Keep it even if every caller uses the other overload.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The value is sent as given. Nothing leaves the clinicNo element out of the message, and
        ''' an empty string sends an empty element.
        ''' </summary>
        Public Sub New(clinicNo As String)
            MyBase.New
            Me.clinicNo = clinicNo
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cliDetailSeekResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cliDetailSeekResponse
        
        ''' <summary>
        ''' The array is read as a "return" element holding one "list" element per item. The items
        ''' are in the dto namespace, not the service namespace, so both namespaces must match for
        ''' the items to be read. If the service omits "return", the field stays Nothing. An empty
        ''' "return" element gives an empty array, so callers must handle both cases.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("list", Namespace:="http://com.gartalor.cmis.webservice.dto.clinicDetailList")>  _
        Public [return]() As clinicDetailResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New([return]() As clinicDetailResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cliCancelFee", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cliCancelFeeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public clinicNo As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(clinicNo As String)
            MyBase.New
            Me.clinicNo = clinicNo
        End Sub
    End Class
    
    ''' <summary>
    ''' WrapperName is the literal element name the service declares. Keep it character for
    ''' character, even if the class is renamed.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cliSingleCancleFee", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cliSingleCancleFeeRequest
        
        ''' <summary>
        ''' Unlike cliCancelFee, this request carries detailNo rather than clinicNo.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public detailNo As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(detailNo As String)
            MyBase.New
            Me.detailNo = detailNo
        End Sub
    End Class
    
    ''' <summary>
    ''' This type has no body members, so the reply gives the caller no value to read, only an empty
    ''' object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cliSingleCancleFeeResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cliSingleCancleFeeResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cliCalculate", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cliCalculateRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public clinicNo As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(clinicNo As String)
            MyBase.New
            Me.clinicNo = clinicNo
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cliCalculateResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cliCalculateResponse
        
        ''' <summary>
        ''' The result is a single element, not an array. A missing element leaves [return] as
        ''' Nothing, so check it before reading its fields.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As clinicCaculateResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New([return] As clinicCaculateResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cliSeekResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cliSeekResponse
        
        ''' <summary>
        ''' The result comes back as a plain string. Any structure inside it is left to the caller
        ''' to parse, and a missing element leaves it Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New([return] As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cliSettlementResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cliSettlementResponse
        
        ''' <summary>
        ''' The reply is a plain string, as in cliSeekResponse. An absent element gives Nothing
        ''' rather than an empty string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New([return] As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cliCancelSettlement", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cliCancelSettlementRequest
        
        ''' <summary>
        ''' settlementNo is sent unqualified, like the other request fields. Nothing omits the
        ''' element from the request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public settlementNo As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(settlementNo As String)
            MyBase.New
            Me.settlementNo = settlementNo
        End Sub
    End Class
    
    ''' <summary>
    ''' This type has no body members, so the reply gives the caller no value to read.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cliCancelSettlementResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cliCancelSettlementResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cliAuditingSeek", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cliAuditingSeekRequest
        
        ''' <summary>
        ''' The audit lookup is keyed by settlementNo, not clinicNo. Pass the settlement number the
        ''' service issued.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public settlementNo As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(settlementNo As String)
            MyBase.New
            Me.settlementNo = settlementNo
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cliAuditingSeekResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cliAuditingSeekResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New([return] As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapper name has no "cli" prefix. It is still matched exactly against the service, so do
    ''' not rename it to match the others.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="isCashRedeem", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class isCashRedeemRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public settlementNo As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(settlementNo As String)
            MyBase.New
            Me.settlementNo = settlementNo
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="isCashRedeemResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class isCashRedeemResponse
        
        ''' <summary>
        ''' The answer arrives as a string, not a Boolean. Callers must compare its text themselves,
        ''' and must also handle Nothing when the element is missing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New([return] As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cliStrikeBalance", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cliStrikeBalanceRequest
        
        ''' <summary>
        ''' This request is keyed by settlementNo, like the cancel, audit and cash checks. The same
        ''' value can be reused across these requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public settlementNo As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(settlementNo As String)
            MyBase.New
            Me.settlementNo = settlementNo
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cliStrikeBalanceResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cliStrikeBalanceResponse
        
        ''' <summary>
        ''' The result is a plain string that is Nothing when the element is absent. Its content is
        ''' not checked here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New([return] As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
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
    
    ''' <summary>
    ''' This message is wrapped: the serializer writes an inpatientUpdate element in the service
    ''' namespace and puts every body member inside it, in the sequence of its Order value, 0 to 29.
    ''' The service reads the elements by that name and sequence, so changing the WrapperName, an
    ''' Order number or a field name changes what is sent. Each member is also marked Unqualified,
    ''' so the child elements carry no namespace even though the wrapper does. The debugger steps
    ''' over this class's code, and editors hide it from member lists by default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inpatientUpdate", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class inpatientUpdateRequest
        
        '''<summary>
        '''用户名
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userName As String
        
        '''<summary>
        '''密码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userPwd As String
        
        '''<summary>
        '''住院信息序列号
        '''(inpatientTransact接口返回的值)
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public inpatientSn As String
        
        '''<summary>
        '''医疗机构代码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hosOrgno As String
        
        '''<summary>
        '''住院号码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public inpatientNo As String
        
        '''<summary>
        '''身高
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public stature As String
        
        '''<summary>
        '''体重 单位kg
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public weight As String
        
        '''<summary>
        '''所有诊断编码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public icdAllNo As String
        
        '''<summary>
        '''第二诊断编码
        '''(其他诊断，以&#39;|&#39;
        '''分割)
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public secondIcdNo As String
        
        '''<summary>
        '''手术编码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public opsId As String
        
        '''<summary>
        '''治疗方式编码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=10),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public treatCode As String
        
        '''<summary>
        '''入院科室编码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=11),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public inOfficeId As String
        
        '''<summary>
        '''入科时间
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=12),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public officeDate As String
        
        '''<summary>
        '''治疗结果编码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=13),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public cureId As String
        
        '''<summary>
        '''并发症
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=14),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public complication As String
        
        '''<summary>
        '''转院(入)医院Idorgno
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=15),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public inHosId As String
        
        ''' <summary>
        ''' cureDoctor is sent at Order 16, between inHosId and bedNo. That Order value, not its
        ''' place among the declarations, decides where it appears in the message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=16),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public cureDoctor As String
        
        '''<summary>
        '''床号
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=17),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public bedNo As String
        
        '''<summary>
        '''病区编码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=18),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public sectionNo As String
        
        '''<summary>
        '''转科方式
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=19),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public turnMode As String
        
        '''<summary>
        '''转科科室
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=20),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public turnCode As String
        
        '''<summary>
        '''转科时间
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=21),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public turnDate As String
        
        '''<summary>
        '''发票号
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=22),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public ticketNo As String
        
        '''<summary>
        '''是否伤残知情
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=23),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public ministerNotice As String
        
        '''<summary>
        '''生育知情
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=24),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public procreateNotice As String
        
        '''<summary>
        '''预留字段1
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=25),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateOne As String
        
        '''<summary>
        '''预留字段2
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=26),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateTwo As String
        
        '''<summary>
        '''预留字段3
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=27),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateThree As String
        
        '''<summary>
        '''预留字段4
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=28),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFour As String
        
        '''<summary>
        '''预留字段5
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=29),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFive As String
        
        ''' <summary>
        ''' Lets the caller fill the fields one at a time. Any field that is not set stays Nothing
        ''' and is left out of the message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow the Order values exactly, from 0 for userName through 29 for
        ''' obligateFive. All 30 are Strings, so two swapped arguments still compile and silently
        ''' send each value under the other's element. Passing named arguments makes such a swap
        ''' visible.
        ''' </summary>
        Public Sub New(ByVal userName As String, ByVal userPwd As String, ByVal inpatientSn As String, ByVal hosOrgno As String, ByVal inpatientNo As String, ByVal stature As String, ByVal weight As String, ByVal icdAllNo As String, ByVal secondIcdNo As String, ByVal opsId As String, ByVal treatCode As String, ByVal inOfficeId As String, ByVal officeDate As String, ByVal cureId As String, ByVal complication As String, ByVal inHosId As String, ByVal cureDoctor As String, ByVal bedNo As String, ByVal sectionNo As String, ByVal turnMode As String, ByVal turnCode As String, ByVal turnDate As String, ByVal ticketNo As String, ByVal ministerNotice As String, ByVal procreateNotice As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
            MyBase.New
            Me.userName = userName
            Me.userPwd = userPwd
            Me.inpatientSn = inpatientSn
            Me.hosOrgno = hosOrgno
            Me.inpatientNo = inpatientNo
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
            Me.obligateFive = obligateFive
        End Sub
    End Class
    
    ''' <summary>
    ''' The answer comes back wrapped in an inpatientUpdateResponse element that holds a single
    ''' return element. It uses the inpatientRegisterResult type, so any change to that type also
    ''' changes how this answer is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inpatientUpdateResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class inpatientUpdateResponse
        
        ''' <summary>
        ''' Return is a Visual Basic keyword, so the field name is bracketed; the element in the
        ''' message is named return. If the answer has no return element, this stays Nothing, so
        ''' callers must check it before reading the result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As inpatientRegisterResult
        
        ''' <summary>
        ''' The serializer needs this parameterless constructor to create the response before it
        ''' fills return from the received message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds a response around an existing result; no message is read here.
        ''' </summary>
        Public Sub New(ByVal [return] As inpatientRegisterResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' This request follows the same wrapping rules as inpatientUpdateRequest, with the wrapper
    ''' leaveInpatientRegister and 17 members at Order 0 to 16. It names the hospital element
    ''' hospCode, where inpatientUpdate uses hosOrgno. Each name must match its own operation, so
    ''' the two requests cannot share one field name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="leaveInpatientRegister", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class leaveInpatientRegisterRequest
        
        '''<summary>
        '''用户名
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userName As String
        
        '''<summary>
        '''密码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userPwd As String
        
        '''<summary>
        '''医院编码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hospCode As String
        
        '''<summary>
        '''出院挂号序列号
        '''(inpatientTransact接口返回的值)
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public inpatientSn As String
        
        '''<summary>
        '''出院时间
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public leaveDate As String
        
        '''<summary>
        '''出院科室编码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public outOfficeId As String
        
        '''<summary>
        '''(转院)出院医院Idorgno
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public outHosId As String
        
        '''<summary>
        '''所有诊断编码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public icdAllNo As String
        
        '''<summary>
        '''治疗方式编码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public treatCode As String
        
        '''<summary>
        '''转科方式
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public turnMode As String
        
        '''<summary>
        '''转科代码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=10),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public turnCode As String
        
        '''<summary>
        '''转科时间
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=11),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public turnDate As String
        
        '''<summary>
        '''预留字段1
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=12),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateOne As String
        
        '''<summary>
        '''预留字段2
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=13),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateTwo As String
        
        '''<summary>
        '''预留字段3
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=14),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateThree As String
        
        '''<summary>
        '''预留字段4
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=15),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFour As String
        
        '''<summary>
        '''预留字段5
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=16),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFive As String
        
        ''' <summary>
        ''' Lets the caller fill the fields one at a time. Any field that is not set stays Nothing
        ''' and is left out of the message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow the Order values, from 0 for userName through 16 for obligateFive.
        ''' All 17 are Strings, so a swapped pair, such as turnCode and turnDate, still compiles and
        ''' sends each value under the wrong element.
        ''' </summary>
        Public Sub New(ByVal userName As String, ByVal userPwd As String, ByVal hospCode As String, ByVal inpatientSn As String, ByVal leaveDate As String, ByVal outOfficeId As String, ByVal outHosId As String, ByVal icdAllNo As String, ByVal treatCode As String, ByVal turnMode As String, ByVal turnCode As String, ByVal turnDate As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
            MyBase.New
            Me.userName = userName
            Me.userPwd = userPwd
            Me.hospCode = hospCode
            Me.inpatientSn = inpatientSn
            Me.leaveDate = leaveDate
            Me.outOfficeId = outOfficeId
            Me.outHosId = outHosId
            Me.icdAllNo = icdAllNo
            Me.treatCode = treatCode
            Me.turnMode = turnMode
            Me.turnCode = turnCode
            Me.turnDate = turnDate
            Me.obligateOne = obligateOne
            Me.obligateTwo = obligateTwo
            Me.obligateThree = obligateThree
            Me.obligateFour = obligateFour
            Me.obligateFive = obligateFive
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the answer to leaveInpatientRegister. It is wrapped in
    ''' leaveInpatientRegisterResponse, with a single return element of type
    ''' leaveInpatientRegisterResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="leaveInpatientRegisterResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class leaveInpatientRegisterResponse
        
        ''' <summary>
        ''' The field is bracketed because Return is a keyword. It stays Nothing when the answer
        ''' carries no return element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As leaveInpatientRegisterResult
        
        ''' <summary>
        ''' The serializer needs this constructor to create the response before filling it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As leaveInpatientRegisterResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' This request is wrapped in cancelLeaveInpatientRegister, with nine members at Order 0 to 8.
    ''' Besides the credentials, hospCode and the five reserved fields, the only record reference it
    ''' sends is inpatientSn.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelLeaveInpatientRegister", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cancelLeaveInpatientRegisterRequest
        
        '''<summary>
        '''用户名
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userName As String
        
        '''<summary>
        '''密码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userPwd As String
        
        '''<summary>
        '''医院编码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hospCode As String
        
        '''<summary>
        '''出院挂号序列号
        '''自动生成，去regOnlineOpt返回值
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public inpatientSn As String
        
        '''<summary>
        '''预留字段1
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateOne As String
        
        '''<summary>
        '''预留字段2
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateTwo As String
        
        '''<summary>
        '''预留字段3
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateThree As String
        
        '''<summary>
        '''预留字段4
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFour As String
        
        '''<summary>
        '''预留字段5
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFive As String
        
        ''' <summary>
        ''' Lets the caller fill the fields one at a time; any field left as Nothing is omitted from
        ''' the message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow Order 0 to 8. This signature has the same nine String parameters,
        ''' under the same names, as the cancelInpatientRedeemRequest constructor. A call meant for
        ''' one of them therefore compiles unchanged against the other, so check which class is
        ''' being built.
        ''' </summary>
        Public Sub New(ByVal userName As String, ByVal userPwd As String, ByVal hospCode As String, ByVal inpatientSn As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
            MyBase.New
            Me.userName = userName
            Me.userPwd = userPwd
            Me.hospCode = hospCode
            Me.inpatientSn = inpatientSn
            Me.obligateOne = obligateOne
            Me.obligateTwo = obligateTwo
            Me.obligateThree = obligateThree
            Me.obligateFour = obligateFour
            Me.obligateFive = obligateFive
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the answer to cancelLeaveInpatientRegister, wrapped in
    ''' cancelLeaveInpatientRegisterResponse with one return element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelLeaveInpatientRegisterResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cancelLeaveInpatientRegisterResponse
        
        ''' <summary>
        ''' The field is bracketed because Return is a keyword. It stays Nothing when the answer
        ''' carries no return element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As cancelLeaveInpatientRegisterResult
        
        ''' <summary>
        ''' The serializer needs this constructor to create the response before filling it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As cancelLeaveInpatientRegisterResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' This request is wrapped in creareInpatientRedeem, with 11 members at Order 0 to 10. This
    ''' wrapper name and the one on the response must match the service's element names letter for
    ''' letter as written. Renaming either one, even to a similar spelling, makes the messages no
    ''' longer match the operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="creareInpatientRedeem", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class creareInpatientRedeemRequest
        
        '''<summary>
        '''用户名
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userName As String
        
        '''<summary>
        '''密码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userPwd As String
        
        '''<summary>
        '''医院编码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hospCode As String
        
        '''<summary>
        '''住院序列号
        '''自动生成，去inpatientTransact返回值
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public inpatientSn As String
        
        '''<summary>
        '''退款票据号
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public redeemNo As String
        
        '''<summary>
        '''退款金额
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public minusMoney As String
        
        '''<summary>
        '''预留字段1
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateOne As String
        
        '''<summary>
        '''预留字段2
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateTwo As String
        
        '''<summary>
        '''预留字段3
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateThree As String
        
        '''<summary>
        '''预留字段4
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFour As String
        
        '''<summary>
        '''预留字段5
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=10),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFive As String
        
        ''' <summary>
        ''' Lets the caller fill the fields one at a time; any field left as Nothing is omitted from
        ''' the message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow Order 0 to 10. minusMoney is a String and is sent as the caller's
        ''' exact text, so 12.5 and 12.50 go out as two different strings. Nothing here rejects a
        ''' negative, empty or non-numeric amount. redeemNo and minusMoney are neighbouring String
        ''' parameters, so swapping them still compiles.
        ''' </summary>
        Public Sub New(ByVal userName As String, ByVal userPwd As String, ByVal hospCode As String, ByVal inpatientSn As String, ByVal redeemNo As String, ByVal minusMoney As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
            MyBase.New
            Me.userName = userName
            Me.userPwd = userPwd
            Me.hospCode = hospCode
            Me.inpatientSn = inpatientSn
            Me.redeemNo = redeemNo
            Me.minusMoney = minusMoney
            Me.obligateOne = obligateOne
            Me.obligateTwo = obligateTwo
            Me.obligateThree = obligateThree
            Me.obligateFour = obligateFour
            Me.obligateFive = obligateFive
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the answer to creareInpatientRedeem. Its wrapper name must match the service's
    ''' element exactly as written, just as on the request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="creareInpatientRedeemResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class creareInpatientRedeemResponse
        
        ''' <summary>
        ''' The field is bracketed because Return is a keyword. It stays Nothing when the answer
        ''' carries no return element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As creareInpatientRedeemResult
        
        ''' <summary>
        ''' The serializer needs this constructor to create the response before filling it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As creareInpatientRedeemResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' This request is wrapped in cancelInpatientRedeem, with nine members at Order 0 to 8. Unlike
    ''' creareInpatientRedeemRequest, it sends no redeemNo and no amount. Its only record reference
    ''' is inpatientSn.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelInpatientRedeem", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cancelInpatientRedeemRequest
        
        '''<summary>
        '''用户名
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userName As String
        
        '''<summary>
        '''密码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public userPwd As String
        
        '''<summary>
        '''医院编码
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public hospCode As String
        
        '''<summary>
        '''住院序列号
        '''自动生成，去inpatientTransact返回值
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public inpatientSn As String
        
        '''<summary>
        '''预留字段1
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateOne As String
        
        '''<summary>
        '''预留字段2
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateTwo As String
        
        '''<summary>
        '''预留字段3
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateThree As String
        
        '''<summary>
        '''预留字段4
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFour As String
        
        '''<summary>
        '''预留字段5
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservice.cmis.gartalor.com/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public obligateFive As String
        
        ''' <summary>
        ''' Lets the caller fill the fields one at a time; any field left as Nothing is omitted from
        ''' the message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow Order 0 to 8. This signature has the same shape and names as the
        ''' cancelLeaveInpatientRegisterRequest constructor, so a call meant for one compiles
        ''' against the other. The two differ only in the wrapper they send.
        ''' </summary>
        Public Sub New(ByVal userName As String, ByVal userPwd As String, ByVal hospCode As String, ByVal inpatientSn As String, ByVal obligateOne As String, ByVal obligateTwo As String, ByVal obligateThree As String, ByVal obligateFour As String, ByVal obligateFive As String)
            MyBase.New
            Me.userName = userName
            Me.userPwd = userPwd
            Me.hospCode = hospCode
            Me.inpatientSn = inpatientSn
            Me.obligateOne = obligateOne
            Me.obligateTwo = obligateTwo
            Me.obligateThree = obligateThree
            Me.obligateFour = obligateFour
            Me.obligateFive = obligateFive
        End Sub
    End Class
    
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
