Namespace Normerel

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

End Namespace
