Option Strict On
Option Explicit On


Namespace NhService

    ''' <summary>
    ''' One claim with its item lines in qdInfo. Edits to this file are lost when the web reference
    ''' is updated. Serialization writes elements in Order sequence. Once any member has Order,
    ''' XmlSerializer requires it on every serialized member. A new property therefore needs the
    ''' next free number (18), or creating the serializer throws InvalidOperationException.
    ''' Renumbering changes the element sequence the service expects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class MZTCZInfo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Decimal and Date fields are value types, so they are always written. An absent element
        ''' reads back as 0 or Date.MinValue, so a zero amount cannot be told apart from a missing
        ''' one.
        ''' </summary>
        Private idField As Decimal

        Private personIDField As Decimal

        Private personNameField As String

        Private jzTypeField As String

        Private jzHospitalIDField As Decimal

        Private ksIDField As Decimal

        Private doctorNameField As String

        ''' <summary>
        ''' Written as xs:dateTime. A value never set is sent as Date.MinValue rather than left out.
        ''' </summary>
        Private jzDateField As Date

        Private jbbmField As String

        Private zfyField As Decimal

        Private fzffyField As Decimal

        Private bcfyField As Decimal

        Private mzbcfyField As Decimal

        Private ryStatusField As String

        Private loginUserIDField As String

        Private remarkField As String

        Private bcpzField As String

        ''' <summary>
        ''' Holds a reference to the caller's array. Later changes through either reference show in
        ''' both.
        ''' </summary>
        Private qdInfoField() As MZTCZMXInfo

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ID() As Decimal
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("ID")
            End Set
        End Property

        ''' <summary>
        ''' Element order and exact case come from the attribute order and the property name.
        ''' Renaming a property changes the element name on the wire.
        ''' </summary>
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property jzType() As String
            Get
                Return Me.jzTypeField
            End Get
            Set
                Me.jzTypeField = value
                Me.RaisePropertyChanged("jzType")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property jzHospitalID() As Decimal
            Get
                Return Me.jzHospitalIDField
            End Get
            Set
                Me.jzHospitalIDField = value
                Me.RaisePropertyChanged("jzHospitalID")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property ksID() As Decimal
            Get
                Return Me.ksIDField
            End Get
            Set
                Me.ksIDField = value
                Me.RaisePropertyChanged("ksID")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property doctorName() As String
            Get
                Return Me.doctorNameField
            End Get
            Set
                Me.doctorNameField = value
                Me.RaisePropertyChanged("doctorName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property jzDate() As Date
            Get
                Return Me.jzDateField
            End Get
            Set
                Me.jzDateField = value
                Me.RaisePropertyChanged("jzDate")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property jbbm() As String
            Get
                Return Me.jbbmField
            End Get
            Set
                Me.jbbmField = value
                Me.RaisePropertyChanged("jbbm")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property zfy() As Decimal
            Get
                Return Me.zfyField
            End Get
            Set
                Me.zfyField = value
                Me.RaisePropertyChanged("zfy")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property fzffy() As Decimal
            Get
                Return Me.fzffyField
            End Get
            Set
                Me.fzffyField = value
                Me.RaisePropertyChanged("fzffy")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property bcfy() As Decimal
            Get
                Return Me.bcfyField
            End Get
            Set
                Me.bcfyField = value
                Me.RaisePropertyChanged("bcfy")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property mzbcfy() As Decimal
            Get
                Return Me.mzbcfyField
            End Get
            Set
                Me.mzbcfyField = value
                Me.RaisePropertyChanged("mzbcfy")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property ryStatus() As String
            Get
                Return Me.ryStatusField
            End Get
            Set
                Me.ryStatusField = value
                Me.RaisePropertyChanged("ryStatus")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property loginUserID() As String
            Get
                Return Me.loginUserIDField
            End Get
            Set
                Me.loginUserIDField = value
                Me.RaisePropertyChanged("loginUserID")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property remark() As String
            Get
                Return Me.remarkField
            End Get
            Set
                Me.remarkField = value
                Me.RaisePropertyChanged("remark")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property bcpz() As String
            Get
                Return Me.bcpzField
            End Get
            Set
                Me.bcpzField = value
                Me.RaisePropertyChanged("bcpz")
            End Set
        End Property

        ''' <summary>
        ''' Written as one wrapper element with a child per item. Nothing leaves the wrapper out,
        ''' and a missing wrapper reads back as Nothing. An empty wrapper gives a zero-length array,
        ''' so test for Nothing before using Length. Changing an item inside the array raises
        ''' nothing here; only assigning a new array does.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=17)>  _
        Public Property qdInfo() As MZTCZMXInfo()
            Get
                Return Me.qdInfoField
            End Get
            Set
                Me.qdInfoField = value
                Me.RaisePropertyChanged("qdInfo")
            End Set
        End Property

        ''' <summary>
        ''' The class is Serializable and VB cannot mark this event's backing field NonSerialized.
        ''' Binary serialization of an instance therefore tries to serialize every attached
        ''' listener, and throws SerializationException if one is not serializable.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raised on every set, even when the new value equals the old one, so listeners may see
        ''' repeated notifications. The name passed must match the property name exactly, including
        ''' case, or Windows Forms bindings ignore it. The event fires synchronously on the setting
        ''' thread, so bound controls must only see sets made on the UI thread. During
        ''' deserialization the setters run on a new instance that has no listeners yet, so nothing
        ''' hears those calls.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' The class name is used as the XML type name because XmlType gives no TypeName. Renaming the
    ''' class, even to correct its spelling, changes the type the service schema expects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class MZYERetrun
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Strings read back as Nothing when their element is absent. Check for Nothing before
        ''' comparing or trimming.
        ''' </summary>
        Private falsemessageField As String

        Private jtyeField As Decimal

        Private mztcyeField As Decimal

        Private truemessageField As String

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

        ''' <summary>
        ''' Reads 0 when the element is absent, the same as a real zero balance.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property jtye() As Decimal
            Get
                Return Me.jtyeField
            End Get
            Set
                Me.jtyeField = value
                Me.RaisePropertyChanged("jtye")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property mztcye() As Decimal
            Get
                Return Me.mztcyeField
            End Get
            Set
                Me.mztcyeField = value
                Me.RaisePropertyChanged("mztcye")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property truemessage() As String
            Get
                Return Me.truemessageField
            End Get
            Set
                Me.truemessageField = value
                Me.RaisePropertyChanged("truemessage")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Both fields are strings and either may be Nothing if the service omits it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class YYKS
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private codeField As String

        Private nameField As String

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

    ''' <summary>
    ''' falsemessage and info are independent elements. A reply may carry either, both or neither,
    ''' so check each one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class InfosKS
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private falsemessageField As String

        Private infoField() As YYKS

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

        ''' <summary>
        ''' A missing wrapper gives Nothing and an empty one gives a zero-length array. Loops over
        ''' info must handle both.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property info() As YYKS()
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

    ''' <summary>
    ''' level is an Integer, so a missing element reads as 0 rather than Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class JBBM
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private codeField As String

        Private nameField As String

        Private levelField As Integer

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

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property level() As Integer
            Get
                Return Me.levelField
            End Get
            Set
                Me.levelField = value
                Me.RaisePropertyChanged("level")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' info and pagecount arrive as separate elements with nothing tying their values together.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class InfosJB
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private falsemessageField As String

        Private infoField() As JBBM

        Private pagecountField As Integer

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

        ''' <summary>
        ''' Same wrapper rule as the other arrays: a missing element gives Nothing, an empty one
        ''' gives a zero-length array.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property info() As JBBM()
            Get
                Return Me.infoField
            End Get
            Set
                Me.infoField = value
                Me.RaisePropertyChanged("info")
            End Set
        End Property

        ''' <summary>
        ''' Reads 0 when absent. Guard before dividing by it or using it as a loop bound.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property pagecount() As Integer
            Get
                Return Me.pagecountField
            End Get
            Set
                Me.pagecountField = value
                Me.RaisePropertyChanged("pagecount")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Six separate integers with no range checks. Building a Date from them throws
    ''' ArgumentOutOfRangeException when any part is out of range, for example month 0 or day 31 in
    ''' a 30-day month. An empty reply leaves all six at 0, which also throws.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Time
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private yearField As Integer

        Private monthField As Integer

        Private dayField As Integer

        Private hourField As Integer

        Private minuteField As Integer

        Private secondField As Integer

        ''' <summary>
        ''' year through second are written in this fixed order. Assigning one part raises its own
        ''' notification, so listeners can see a half-updated time between sets.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property year() As Integer
            Get
                Return Me.yearField
            End Get
            Set
                Me.yearField = value
                Me.RaisePropertyChanged("year")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property month() As Integer
            Get
                Return Me.monthField
            End Get
            Set
                Me.monthField = value
                Me.RaisePropertyChanged("month")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property day() As Integer
            Get
                Return Me.dayField
            End Get
            Set
                Me.dayField = value
                Me.RaisePropertyChanged("day")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property hour() As Integer
            Get
                Return Me.hourField
            End Get
            Set
                Me.hourField = value
                Me.RaisePropertyChanged("hour")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property minute() As Integer
            Get
                Return Me.minuteField
            End Get
            Set
                Me.minuteField = value
                Me.RaisePropertyChanged("minute")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property second() As Integer
            Get
                Return Me.secondField
            End Get
            Set
                Me.secondField = value
                Me.RaisePropertyChanged("second")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
