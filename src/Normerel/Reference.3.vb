Namespace Normerel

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

End Namespace
