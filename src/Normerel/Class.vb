' Two data classes describe the records a web service returns, and XmlSerializer maps each one to
' and from XML through its public properties. ClinicBasicResult holds one member's details
' together with yearly and family counts and money totals. InpatientRedeemGradeResult holds one
' row of five text values. Both classes use the same setter pattern: store the value in a private
' field, then raise PropertyChanged with the property's name. Objects bound to either class
' therefore see every assignment, whether it comes from the serializer while reading a response or
' from application code.
Namespace Normerel
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.gartalor.cmis.webservice.dto.ClinicBasicResult")>  _
Public Class ClinicBasicResult
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each public property reads and writes exactly one of these backing fields. String fields
    ''' start as Nothing and stay Nothing when the matching element is missing from the XML being
    ''' read.
    ''' </summary>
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
    ''' The two Integer count fields (this one and currFamilyRedeemCountField) start at 0. So does
    ''' every Double field below. An absent element therefore reads as 0, and a reader cannot tell
    ''' it apart from an element that held an explicit zero.
    ''' </summary>
    Private currYearRedeemCountField As Integer
    
    ''' <summary>
    ''' The money fields are Double, so sums of decimal amounts can pick up binary rounding error;
    ''' for example, 0.1 + 0.2 gives 0.30000000000000004. Any comparison or display of these values
    ''' has to allow for that.
    ''' </summary>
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
    
    Private phonecodeField As String
    
    Private anlagernMoneyField As Double
    
    Private reservationOneField As String
    
    Private reservationTwoField As String
    
    ''' <summary>
    ''' Order fixes where the element sits in the XML sequence. This class runs from memberNo at
    ''' Order 0 to reservationTwo at Order 30, which is 31 elements. XmlSerializer requires Order on
    ''' every serialized member once any member uses it, so a new property needs its own unused
    ''' Order value. Unqualified means the element name is written without a namespace prefix.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property memberNo() As String
        Get
            Return Me.memberNoField
        End Get
        Set
            ' The field is assigned before the event is raised, so a handler that reads the
            ' property sees the new value. For example, setting memberNo to "A1" stores "A1"
            ' first, so a handler reading sender.memberNo gets "A1".
            Me.memberNoField = value
            ' The string passed here must match the property name exactly. Binding code uses it to
            ' decide which property to refresh, and a wrong spelling would leave bound views
            ' stale.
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
    ''' Integer holds counts up to 2,147,483,647. A larger number in the XML fails to deserialize
    ''' instead of being truncated.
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
    ''' XmlSerializer writes Double with invariant formatting, so 12.5 appears as "12.5" whatever
    ''' the current culture is.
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
            ' The event fires even when the new value equals the old one. Assigning 0 twice raises
            ' two notifications.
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
    ''' The capital R carries into the XML element name, which defaults to the property name. The
    ''' element is therefore "RedeemTypeName", and XML element names are case-sensitive. The event
    ''' string on the setter matches this spelling.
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
            ' redeemDate is kept as text and is not parsed. Whatever string the XML holds is
            ' stored as is, and callers that need a date must convert it themselves.
            Me.redeemDateField = value
            Me.RaisePropertyChanged("redeemDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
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
    ''' anlagernMoney follows the same Double rules as the other money fields: it reads 0 when
    ''' absent and is written with invariant formatting.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
    Public Property anlagernMoney() As Double
        Get
            Return Me.anlagernMoneyField
        End Get
        Set
            Me.anlagernMoneyField = value
            Me.RaisePropertyChanged("anlagernMoney")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
    Public Property reservationOne() As String
        Get
            Return Me.reservationOneField
        End Get
        Set
            Me.reservationOneField = value
            Me.RaisePropertyChanged("reservationOne")
        End Set
    End Property
    
    ''' <summary>
    ''' reservationTwo holds the last sequence position, 30, in this type. A property added after it
    ''' would take Order 31.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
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
    ''' This event satisfies INotifyPropertyChanged. Each setter in the class raises it through
    ''' RaisePropertyChanged, always with the class instance as sender.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter routes through this method, so changes to how notifications are built happen in
    ''' one place. Because it is Protected, a derived class can raise notifications for its own
    ''' properties with the same event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' With no handlers attached, VB's RaiseEvent does nothing, so setters work on objects that
        ' nothing is bound to, such as objects the serializer is still filling in. A new
        ' PropertyChangedEventArgs is created on every call.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The XmlType namespace ties this type to its own schema namespace, separate from
''' ClinicBasicResult. DebuggerStepThrough makes the debugger step over these accessors instead of
''' into them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.gartalor.cmis.webservice.dto.InpatientRedeemGradeResult")>  _
Public Class InpatientRedeemGradeResult
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' All five fields in this class are String, including the money and ratio values. Nothing here
    ''' checks that they hold numbers, so "100" and "abc" are stored alike.
    ''' </summary>
    Private inpatientSnField As String
    
    ''' <summary>
    ''' startMoney and redeemMoney also appear on ClinicBasicResult, but as Double there and String
    ''' here. Code that copies between the two classes has to convert the values explicitly.
    ''' </summary>
    Private startMoneyField As String
    
    Private endMoneyField As String
    
    Private ratioField As String
    
    Private redeemMoneyField As String
    
    ''' <summary>
    ''' Order runs from 0 (inpatientSn) to 4 (redeemMoney), so a new property here would take Order
    ''' 5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property inpatientSn() As String
        Get
            Return Me.inpatientSnField
        End Get
        Set
            ' The setter keeps the same store-then-notify order as in ClinicBasicResult, so
            ' handlers see the updated inpatientSn.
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
            ' The text is stored as received. A value such as "1000.00" keeps its trailing zeros,
            ' which would be lost if it were stored as a Double.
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
            ' The ratio is held as text, so whether it looks like "0.8" or "80%" depends only on
            ' what the service sends. Callers parse it themselves before doing any arithmetic.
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
    
    ''' <summary>
    ''' This class declares its own event separately from ClinicBasicResult. A handler attached to
    ''' one object only hears changes to that object.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The event name strings from this class's setters pass through here unchanged. Renaming a
    ''' property without updating its string breaks notifications for that property only.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
