Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Normerel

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

End Namespace
