Namespace Normerel
    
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
    
End Namespace
