Option Strict On
Option Explicit On

Imports System.Xml.Serialization

Namespace NhService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class PersonInfoDB
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each public property maps to one XML element in the namespace given on the class. The
        ''' Order values fix the element sequence, and XmlSerializer requires every serialized
        ''' member to carry an Order once any member does. The sequence must match what the service
        ''' sends, so a new property needs the next free Order rather than a renumbering.
        ''' </summary>
        Private personCodeField As String
        
        ''' <summary>
        ''' Decimal is a value type, so a missing personID element leaves 0. A stored zero and an
        ''' absent value cannot be told apart.
        ''' </summary>
        Private personIDField As Decimal
        
        Private personNameField As String
        
        Private certIDField As String
        
        Private sexField As String
        
        Private obdField As String
        
        Private marriageStatusField As String
        
        Private nationField As String
        
        Private healthField As String
        
        Private relationField As String
        
        Private workcropField As String
        
        Private occupationField As String
        
        Private remarkField As String
        
        Private wenhuaCodeField As String
        
        Private perattiributeField As String
        
        Private areaNameField As String
        
        Private propertyField As String
        
        ''' <summary>
        ''' The time is kept as the raw string from the service. No date parsing or validation
        ''' happens here, so comparing or sorting it is left to the caller.
        ''' </summary>
        Private changeTimeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property personCode() As String
            Get
                Return Me.personCodeField
            End Get
            Set
                ' The event fires on every assignment, even when the new value equals the old one.
                ' Bound controls refresh each time, and a handler that writes the same property
                ' back will loop.
                Me.personCodeField = value
                Me.RaisePropertyChanged("personCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property personID() As Decimal
            Get
                Return Me.personIDField
            End Get
            Set
                Me.personIDField = value
                Me.RaisePropertyChanged("personID")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property personName() As String
            Get
                Return Me.personNameField
            End Get
            Set
                Me.personNameField = value
                Me.RaisePropertyChanged("personName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property certID() As String
            Get
                Return Me.certIDField
            End Get
            Set
                Me.certIDField = value
                Me.RaisePropertyChanged("certID")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property sex() As String
            Get
                Return Me.sexField
            End Get
            Set
                Me.sexField = value
                Me.RaisePropertyChanged("sex")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property obd() As String
            Get
                Return Me.obdField
            End Get
            Set
                Me.obdField = value
                Me.RaisePropertyChanged("obd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property marriageStatus() As String
            Get
                Return Me.marriageStatusField
            End Get
            Set
                Me.marriageStatusField = value
                Me.RaisePropertyChanged("marriageStatus")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property nation() As String
            Get
                Return Me.nationField
            End Get
            Set
                Me.nationField = value
                Me.RaisePropertyChanged("nation")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property health() As String
            Get
                Return Me.healthField
            End Get
            Set
                Me.healthField = value
                Me.RaisePropertyChanged("health")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property relation() As String
            Get
                Return Me.relationField
            End Get
            Set
                Me.relationField = value
                Me.RaisePropertyChanged("relation")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property workcrop() As String
            Get
                Return Me.workcropField
            End Get
            Set
                Me.workcropField = value
                Me.RaisePropertyChanged("workcrop")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property occupation() As String
            Get
                Return Me.occupationField
            End Get
            Set
                Me.occupationField = value
                Me.RaisePropertyChanged("occupation")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property wenhuaCode() As String
            Get
                Return Me.wenhuaCodeField
            End Get
            Set
                Me.wenhuaCodeField = value
                Me.RaisePropertyChanged("wenhuaCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property perattiribute() As String
            Get
                Return Me.perattiributeField
            End Get
            Set
                Me.perattiributeField = value
                Me.RaisePropertyChanged("perattiribute")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property areaName() As String
            Get
                Return Me.areaNameField
            End Get
            Set
                Me.areaNameField = value
                Me.RaisePropertyChanged("areaName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property [property]() As String
            Get
                Return Me.propertyField
            End Get
            Set
                ' The property is named with the reserved word in brackets, but the notification
                ' below must carry the bare name "property". That is the name binding sees.
                Me.propertyField = value
                Me.RaisePropertyChanged("property")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
        Public Property changeTime() As String
            Get
                Return Me.changeTimeField
            End Get
            Set
                Me.changeTimeField = value
                Me.RaisePropertyChanged("changeTime")
            End Set
        End Property
        
        ''' <summary>
        ''' The class is marked Serializable, so binary serialization also walks this event's
        ''' backing field. Any attached listener then gets serialized and must itself be
        ''' serializable. XmlSerializer ignores events.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached. XmlSerializer sets properties on a
        ''' freshly created object with no subscribers, so deserializing raises no visible
        ''' notifications. Handlers run synchronously on the thread that assigns the property. A
        ''' Windows Forms binding updated from a worker thread therefore receives the change off the
        ''' UI thread.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The name passed in must equal the public property name exactly, including case, or
            ' bindings keyed on that name miss the change.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class PersonList
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This element is spelled falseMessage, while addmed, JX and TYNAME use falsemessage. XML
        ''' element names are case-sensitive, so each spelling must stay as the service emits it.
        ''' </summary>
        Private falseMessageField As String
        
        ''' <summary>
        ''' The array serializes as a wrapper element named info, with one child per entry named
        ''' after the item type. A null array is omitted. An empty array becomes an empty wrapper.
        ''' </summary>
        Private infoField() As PersonInfoDB
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property falseMessage() As String
            Get
                Return Me.falseMessageField
            End Get
            Set
                Me.falseMessageField = value
                Me.RaisePropertyChanged("falseMessage")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property info() As PersonInfoDB()
            Get
                ' When the info element is absent from the reply, this stays Nothing rather than
                ' an empty array, so callers must check for Nothing before reading Length.
                Return Me.infoField
            End Get
            Set
                ' Only replacing the whole array raises a notification. Changing an element inside
                ' it, or a property of a PersonInfoDB it holds, is not reported as a change to
                ' info.
                Me.infoField = value
                Me.RaisePropertyChanged("info")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class addmed
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Both values are plain strings. Any element missing from the reply is left as Nothing.
        ''' </summary>
        Private falsemessageField As String
        
        Private idField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property falsemessage() As String
            Get
                Return Me.falsemessageField
            End Get
            Set
                Me.falsemessageField = value
                Me.RaisePropertyChanged("falsemessage")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("id")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class JXINFO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A code and name pair. The code arrives as a string, so leading zeros and non-numeric
        ''' codes are kept exactly as sent.
        ''' </summary>
        Private codeField As String
        
        Private nameField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
                Me.RaisePropertyChanged("code")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                Me.RaisePropertyChanged("name")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class JX
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private falsemessageField As String
        
        ''' <summary>
        ''' Same shape as PersonList.info: absent means Nothing, an empty wrapper means a
        ''' zero-length array, and only reassigning the array raises info.
        ''' </summary>
        Private infoField() As JXINFO
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property falsemessage() As String
            Get
                Return Me.falsemessageField
            End Get
            Set
                Me.falsemessageField = value
                Me.RaisePropertyChanged("falsemessage")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property info() As JXINFO()
            Get
                Return Me.infoField
            End Get
            Set
                Me.infoField = value
                Me.RaisePropertyChanged("info")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class TYINFO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The property is exposed as ID while the field is idField. The notification string "ID"
        ''' must follow the property name, not the field.
        ''' </summary>
        Private idField As String
        
        Private uSUALNAMEField As String
        
        Private sPELLCODEField As String
        
        ''' <summary>
        ''' ACCOUNTPER and ACCOUNTRATE are carried as strings with no numeric check. Text that is
        ''' not a number passes through unchanged, and turning it into a number is left to the
        ''' caller.
        ''' </summary>
        Private aCCOUNTPERField As String
        
        Private aCCOUNTRATEField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ID() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("ID")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property USUALNAME() As String
            Get
                Return Me.uSUALNAMEField
            End Get
            Set
                Me.uSUALNAMEField = value
                Me.RaisePropertyChanged("USUALNAME")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property SPELLCODE() As String
            Get
                Return Me.sPELLCODEField
            End Get
            Set
                Me.sPELLCODEField = value
                Me.RaisePropertyChanged("SPELLCODE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property ACCOUNTPER() As String
            Get
                Return Me.aCCOUNTPERField
            End Get
            Set
                Me.aCCOUNTPERField = value
                Me.RaisePropertyChanged("ACCOUNTPER")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property ACCOUNTRATE() As String
            Get
                Return Me.aCCOUNTRATEField
            End Get
            Set
                Me.aCCOUNTRATEField = value
                Me.RaisePropertyChanged("ACCOUNTRATE")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class TYNAME
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The item list and falsemessage arrive in one reply, in that order. Either can be absent,
        ''' leaving Nothing.
        ''' </summary>
        Private falsemessageField As String
        
        ''' <summary>
        ''' Serialized under an info wrapper with one TYINFO child per entry.
        ''' </summary>
        Private infoField() As TYINFO
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property falsemessage() As String
            Get
                Return Me.falsemessageField
            End Get
            Set
                Me.falsemessageField = value
                Me.RaisePropertyChanged("falsemessage")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property info() As TYINFO()
            Get
                Return Me.infoField
            End Get
            Set
                Me.infoField = value
                Me.RaisePropertyChanged("info")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
