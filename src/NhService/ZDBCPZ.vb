' Holds one flat record of 51 string values that XmlSerializer reads from and writes to XML. Every
' value stays text: nothing here parses, checks or computes it. Each public property wraps a
' private backing field, and its setter stores the value and then calls RaisePropertyChanged so
' listeners such as data bindings learn of each change. The Order numbers fix the sequence of
' child elements, from falsemessage at 0 to telephone at 50. Callers may set or read properties in
' any order, because the serializer alone decides where each element goes.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace NhService
    ''' <summary>
    ''' Serializable lets runtime formatters copy the private fields, and DebuggerStepThrough makes
    ''' the debugger step over these accessors. DesignerCategory("code") keeps the class from
    ''' opening in a visual designer. XmlType places the elements in the namespace named in the
    ''' attribute, so elements that arrive under another namespace are not bound to these properties
    ''' and stay Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class ZDBCPZ
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' There is one backing field per property, declared in the same sequence as the Order
        ''' numbers. Each starts as Nothing, so any element missing from incoming XML leaves its
        ''' property Nothing rather than an empty string.
        ''' </summary>
        Private falsemessageField As String

        Private yljgField As String

        Private jbField As String

        Private zyhField As String

        Private teleField As String

        Private nameField As String

        Private sexField As String

        Private ageField As String

        Private cidField As String

        Private personcdoeField As String

        Private sxField As String

        Private cyzdField As String

        Private ssmcField As String

        Private rydateField As String

        Private cydateField As String

        Private zytsField As String

        Private zzpzjgField As String

        Private zznoField As String

        Private cwfField As String

        Private hlfField As String

        Private xyfField As String

        Private zyfField As String

        Private hyfField As String

        Private zlfField As String

        Private ssfField As String

        Private jcfField As String

        Private otherField As String

        Private hjField As String

        Private fcwfField As String

        Private fhlfField As String

        Private fxyfField As String

        Private fzyfField As String

        Private fhyfField As String

        Private fzlfField As String

        Private fssfField As String

        Private fjcfField As String

        Private fotherField As String

        Private fhjField As String

        Private bfzzfyField As String

        Private bfzfzfField As String

        Private bfzzcbcField As String

        Private bfzjyzjeField As String

        Private bfzjybcField As String

        Private hsjgField As String

        Private hsbcField As String

        Private zffyField As String

        Private ljybcField As String

        Private zdzfyField As String

        Private zdbcfyField As String

        Private remarkField As String

        Private telephoneField As String

        ''' <summary>
        ''' Every property uses XmlElementAttribute with only Order set, so the element name is the
        ''' property name exactly as spelled, and renaming a property changes the XML it reads and
        ''' writes. Once any member has an Order, XmlSerializer requires every serialized member to
        ''' have one, so a new property needs the next free number, 51, or building the serializer
        ''' throws.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property falsemessage() As String
            Get
                Return Me.falsemessageField
            End Get
            Set(value As String)
                ' The field is assigned before the event is raised, so a handler that reads the
                ' property back sees the new value. No comparison with the old value is made, so
                ' assigning the same string again still raises the event.
                Me.falsemessageField = value
                ' This string must match the property name character for character, because
                ' handlers that filter on PropertyName, such as bindings, silently ignore a
                ' misspelled one.
                Me.RaisePropertyChanged("falsemessage")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property yljg() As String
            Get
                Return Me.yljgField
            End Get
            Set(value As String)
                Me.yljgField = value
                Me.RaisePropertyChanged("yljg")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property jb() As String
            Get
                Return Me.jbField
            End Get
            Set(value As String)
                Me.jbField = value
                Me.RaisePropertyChanged("jb")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property zyh() As String
            Get
                Return Me.zyhField
            End Get
            Set(value As String)
                Me.zyhField = value
                Me.RaisePropertyChanged("zyh")
            End Set
        End Property

        ''' <summary>
        ''' tele and telephone at Order 50 are separate fields. Setting one never changes the other,
        ''' and each raises its own notification.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
        Public Property tele() As String
            Get
                Return Me.teleField
            End Get
            Set(value As String)
                Me.teleField = value
                Me.RaisePropertyChanged("tele")
            End Set
        End Property

        ''' <summary>
        ''' As with every string property here, a null value is left out of the output entirely,
        ''' because XmlSerializer omits null members when IsNullable is not set. An empty string
        ''' instead produces an empty name element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set(value As String)
                Me.nameField = value
                Me.RaisePropertyChanged("name")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=6)> _
        Public Property sex() As String
            Get
                Return Me.sexField
            End Get
            Set(value As String)
                Me.sexField = value
                Me.RaisePropertyChanged("sex")
            End Set
        End Property

        ''' <summary>
        ''' age is text like every other field, so a value such as "45" or "45y" is stored and sent
        ''' unchanged; any numeric check has to be done by the caller.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)> _
        Public Property age() As String
            Get
                Return Me.ageField
            End Get
            Set(value As String)
                Me.ageField = value
                Me.RaisePropertyChanged("age")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=8)> _
        Public Property cid() As String
            Get
                Return Me.cidField
            End Get
            Set(value As String)
                Me.cidField = value
                Me.RaisePropertyChanged("cid")
            End Set
        End Property

        ''' <summary>
        ''' The property is spelled personcdoe, and that spelling is also its XML element name.
        ''' Changing it would stop the existing element from being read or written under the name
        ''' the other side uses.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)> _
        Public Property personcdoe() As String
            Get
                Return Me.personcdoeField
            End Get
            Set(value As String)
                Me.personcdoeField = value
                Me.RaisePropertyChanged("personcdoe")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=10)> _
        Public Property sx() As String
            Get
                Return Me.sxField
            End Get
            Set(value As String)
                Me.sxField = value
                Me.RaisePropertyChanged("sx")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=11)> _
        Public Property cyzd() As String
            Get
                Return Me.cyzdField
            End Get
            Set(value As String)
                Me.cyzdField = value
                Me.RaisePropertyChanged("cyzd")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=12)> _
        Public Property ssmc() As String
            Get
                Return Me.ssmcField
            End Get
            Set(value As String)
                Me.ssmcField = value
                Me.RaisePropertyChanged("ssmc")
            End Set
        End Property

        ''' <summary>
        ''' rydate and cydate are plain strings, so any text format passes through unparsed, and no
        ''' ordering between the two values is checked.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)> _
        Public Property rydate() As String
            Get
                Return Me.rydateField
            End Get
            Set(value As String)
                Me.rydateField = value
                Me.RaisePropertyChanged("rydate")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=14)> _
        Public Property cydate() As String
            Get
                Return Me.cydateField
            End Get
            Set(value As String)
                Me.cydateField = value
                Me.RaisePropertyChanged("cydate")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=15)> _
        Public Property zyts() As String
            Get
                Return Me.zytsField
            End Get
            Set(value As String)
                Me.zytsField = value
                Me.RaisePropertyChanged("zyts")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=16)> _
        Public Property zzpzjg() As String
            Get
                Return Me.zzpzjgField
            End Get
            Set(value As String)
                Me.zzpzjgField = value
                Me.RaisePropertyChanged("zzpzjg")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=17)> _
        Public Property zzno() As String
            Get
                Return Me.zznoField
            End Get
            Set(value As String)
                Me.zznoField = value
                Me.RaisePropertyChanged("zzno")
            End Set
        End Property

        ''' <summary>
        ''' Orders 18 to 27 hold cwf through hj. The next ten properties, Orders 28 to 37, repeat
        ''' these names one for one with an f prefix, in the same sequence. Nothing here links a
        ''' name to its f-prefixed partner, so keeping the pairs consistent is left entirely to
        ''' callers.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)> _
        Public Property cwf() As String
            Get
                Return Me.cwfField
            End Get
            Set(value As String)
                Me.cwfField = value
                Me.RaisePropertyChanged("cwf")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=19)> _
        Public Property hlf() As String
            Get
                Return Me.hlfField
            End Get
            Set(value As String)
                Me.hlfField = value
                Me.RaisePropertyChanged("hlf")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=20)> _
        Public Property xyf() As String
            Get
                Return Me.xyfField
            End Get
            Set(value As String)
                Me.xyfField = value
                Me.RaisePropertyChanged("xyf")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=21)> _
        Public Property zyf() As String
            Get
                Return Me.zyfField
            End Get
            Set(value As String)
                Me.zyfField = value
                Me.RaisePropertyChanged("zyf")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=22)> _
        Public Property hyf() As String
            Get
                Return Me.hyfField
            End Get
            Set(value As String)
                Me.hyfField = value
                Me.RaisePropertyChanged("hyf")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=23)> _
        Public Property zlf() As String
            Get
                Return Me.zlfField
            End Get
            Set(value As String)
                Me.zlfField = value
                Me.RaisePropertyChanged("zlf")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=24)> _
        Public Property ssf() As String
            Get
                Return Me.ssfField
            End Get
            Set(value As String)
                Me.ssfField = value
                Me.RaisePropertyChanged("ssf")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=25)> _
        Public Property jcf() As String
            Get
                Return Me.jcfField
            End Get
            Set(value As String)
                Me.jcfField = value
                Me.RaisePropertyChanged("jcf")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=26)> _
        Public Property other() As String
            Get
                Return Me.otherField
            End Get
            Set(value As String)
                Me.otherField = value
                Me.RaisePropertyChanged("other")
            End Set
        End Property

        ''' <summary>
        ''' hj is stored exactly as set and is not calculated from the properties before it, so it
        ''' can disagree with them if a caller sets them separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=27)> _
        Public Property hj() As String
            Get
                Return Me.hjField
            End Get
            Set(value As String)
                Me.hjField = value
                Me.RaisePropertyChanged("hj")
            End Set
        End Property

        ''' <summary>
        ''' This is the first of the f-prefixed run. As with the earlier run, each value is
        ''' independent text, and setting one raises only its own notification.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=28)> _
        Public Property fcwf() As String
            Get
                Return Me.fcwfField
            End Get
            Set(value As String)
                Me.fcwfField = value
                Me.RaisePropertyChanged("fcwf")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=29)> _
        Public Property fhlf() As String
            Get
                Return Me.fhlfField
            End Get
            Set(value As String)
                Me.fhlfField = value
                Me.RaisePropertyChanged("fhlf")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=30)> _
        Public Property fxyf() As String
            Get
                Return Me.fxyfField
            End Get
            Set(value As String)
                Me.fxyfField = value
                Me.RaisePropertyChanged("fxyf")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=31)> _
        Public Property fzyf() As String
            Get
                Return Me.fzyfField
            End Get
            Set(value As String)
                Me.fzyfField = value
                Me.RaisePropertyChanged("fzyf")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=32)> _
        Public Property fhyf() As String
            Get
                Return Me.fhyfField
            End Get
            Set(value As String)
                Me.fhyfField = value
                Me.RaisePropertyChanged("fhyf")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=33)> _
        Public Property fzlf() As String
            Get
                Return Me.fzlfField
            End Get
            Set(value As String)
                Me.fzlfField = value
                Me.RaisePropertyChanged("fzlf")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=34)> _
        Public Property fssf() As String
            Get
                Return Me.fssfField
            End Get
            Set(value As String)
                Me.fssfField = value
                Me.RaisePropertyChanged("fssf")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=35)> _
        Public Property fjcf() As String
            Get
                Return Me.fjcfField
            End Get
            Set(value As String)
                Me.fjcfField = value
                Me.RaisePropertyChanged("fjcf")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=36)> _
        Public Property fother() As String
            Get
                Return Me.fotherField
            End Get
            Set(value As String)
                Me.fotherField = value
                Me.RaisePropertyChanged("fother")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=37)> _
        Public Property fhj() As String
            Get
                Return Me.fhjField
            End Get
            Set(value As String)
                Me.fhjField = value
                Me.RaisePropertyChanged("fhj")
            End Set
        End Property

        ''' <summary>
        ''' Orders 38 to 42 form a run of names beginning with bfz. Like every field here, they hold
        ''' text only and are never derived from one another or from the runs above.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=38)> _
        Public Property bfzzfy() As String
            Get
                Return Me.bfzzfyField
            End Get
            Set(value As String)
                Me.bfzzfyField = value
                Me.RaisePropertyChanged("bfzzfy")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=39)> _
        Public Property bfzfzf() As String
            Get
                Return Me.bfzfzfField
            End Get
            Set(value As String)
                Me.bfzfzfField = value
                Me.RaisePropertyChanged("bfzfzf")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=40)> _
        Public Property bfzzcbc() As String
            Get
                Return Me.bfzzcbcField
            End Get
            Set(value As String)
                Me.bfzzcbcField = value
                Me.RaisePropertyChanged("bfzzcbc")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=41)> _
        Public Property bfzjyzje() As String
            Get
                Return Me.bfzjyzjeField
            End Get
            Set(value As String)
                Me.bfzjyzjeField = value
                Me.RaisePropertyChanged("bfzjyzje")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=42)> _
        Public Property bfzjybc() As String
            Get
                Return Me.bfzjybcField
            End Get
            Set(value As String)
                Me.bfzjybcField = value
                Me.RaisePropertyChanged("bfzjybc")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=43)> _
        Public Property hsjg() As String
            Get
                Return Me.hsjgField
            End Get
            Set(value As String)
                Me.hsjgField = value
                Me.RaisePropertyChanged("hsjg")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=44)> _
        Public Property hsbc() As String
            Get
                Return Me.hsbcField
            End Get
            Set(value As String)
                Me.hsbcField = value
                Me.RaisePropertyChanged("hsbc")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=45)> _
        Public Property zffy() As String
            Get
                Return Me.zffyField
            End Get
            Set(value As String)
                Me.zffyField = value
                Me.RaisePropertyChanged("zffy")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=46)> _
        Public Property ljybc() As String
            Get
                Return Me.ljybcField
            End Get
            Set(value As String)
                Me.ljybcField = value
                Me.RaisePropertyChanged("ljybc")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=47)> _
        Public Property zdzfy() As String
            Get
                Return Me.zdzfyField
            End Get
            Set(value As String)
                Me.zdzfyField = value
                Me.RaisePropertyChanged("zdzfy")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=48)> _
        Public Property zdbcfy() As String
            Get
                Return Me.zdbcfyField
            End Get
            Set(value As String)
                Me.zdbcfyField = value
                Me.RaisePropertyChanged("zdbcfy")
            End Set
        End Property

        ''' <summary>
        ''' For example, if a fresh instance has only remark set to "x", serializing it yields a
        ''' single remark element, because the other 50 properties are Nothing and are omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=49)> _
        Public Property remark() As String
            Get
                Return Me.remarkField
            End Get
            Set(value As String)
                Me.remarkField = value
                Me.RaisePropertyChanged("remark")
            End Set
        End Property

        ''' <summary>
        ''' telephone holds the highest Order, 50, so it is always written last when it is not
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=50)> _
        Public Property telephone() As String
            Get
                Return Me.telephoneField
            End Get
            Set(value As String)
                Me.telephoneField = value
                Me.RaisePropertyChanged("telephone")
            End Set
        End Property

        ''' <summary>
        ''' VB's RaiseEvent checks for subscribers itself, so raising this event with no handlers
        ''' attached does nothing instead of failing. XmlSerializer ignores events and writes only
        ''' the public properties.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This method is Protected so a derived class can raise notifications for members it adds.
        ''' It builds a new PropertyChangedEventArgs on each call and passes Me as the sender. When
        ''' XmlSerializer fills a fresh instance through the setters, this runs once per element
        ''' read, but nothing can be subscribed yet on that new object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
