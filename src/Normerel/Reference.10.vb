Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace Normerel
    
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
    
End Namespace
