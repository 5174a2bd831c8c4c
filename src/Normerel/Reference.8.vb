Namespace Normerel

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

End Namespace
