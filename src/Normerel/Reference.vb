Option Strict On
Option Explicit On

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
    
End Namespace
