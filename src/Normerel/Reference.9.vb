Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace Normerel
    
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
    
End Namespace
