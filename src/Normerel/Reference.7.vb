Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Normerel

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

End Namespace
