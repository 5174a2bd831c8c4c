Option Strict On
Option Explicit On


Namespace NhService
    
    ''' <summary>
    ''' The type is marked as produced by the XML tooling, so hand edits to this file are lost when
    ''' the service reference is updated. BCPZ carries fifty elements, Order 0 to 49, and every one
    ''' is a String. That includes values that look numeric or like dates, so callers must parse
    ''' them. Any element absent from the message leaves its property Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BCPZ
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' XmlSerializer never touches the private fields directly. Only the public properties
        ''' below reach the wire.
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
        
        ''' <summary>
        ''' With no ElementName given, the element name is the property name, so the spelling
        ''' personcdoe has to stay as it is to match the XML.
        ''' </summary>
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
        
        Private zcbcField As String
        
        Private jyzjeField As String
        
        Private jybcField As String
        
        Private hsjgField As String
        
        Private hsbcField As String
        
        Private zffyField As String
        
        Private ljybcField As String
        
        Private mzbceField As String
        
        Private tbreasonField As String
        
        Private tbbcField As String
        
        Private remarkField As String
        
        Private telephoneField As String
        
        ''' <summary>
        ''' XmlSerializer requires Order either on every element of a type or on none. The reader
        ''' expects the elements in this sequence, so any reordering here must match what the
        ''' service sends.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property falsemessage() As String
            Get
                Return Me.falsemessageField
            End Get
            Set
                ' The field is assigned before the event is raised, so handlers that read the
                ' property see the new value.
                Me.falsemessageField = value
                ' The event is raised on every assignment, even when the value is unchanged. That
                ' includes each element set while a reply is being deserialized.
                Me.RaisePropertyChanged("falsemessage")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property yljg() As String
            Get
                Return Me.yljgField
            End Get
            Set
                Me.yljgField = value
                Me.RaisePropertyChanged("yljg")
            End Set
        End Property
        
        ''' <summary>
        ''' This property named jb is a different thing from the class jb further down. Inside BCPZ
        ''' the bare name jb resolves to this property, so the class needs the namespace qualifier
        ''' there.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property jb() As String
            Get
                Return Me.jbField
            End Get
            Set
                Me.jbField = value
                Me.RaisePropertyChanged("jb")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property zyh() As String
            Get
                Return Me.zyhField
            End Get
            Set
                Me.zyhField = value
                Me.RaisePropertyChanged("zyh")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property tele() As String
            Get
                Return Me.teleField
            End Get
            Set
                Me.teleField = value
                Me.RaisePropertyChanged("tele")
            End Set
        End Property
        
        ''' <summary>
        ''' The element is written as lower-case name, exactly as the property is spelled. XML
        ''' matching is case-sensitive.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                Me.RaisePropertyChanged("name")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property sex() As String
            Get
                Return Me.sexField
            End Get
            Set
                Me.sexField = value
                Me.RaisePropertyChanged("sex")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property age() As String
            Get
                Return Me.ageField
            End Get
            Set
                Me.ageField = value
                Me.RaisePropertyChanged("age")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property cid() As String
            Get
                Return Me.cidField
            End Get
            Set
                Me.cidField = value
                Me.RaisePropertyChanged("cid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property personcdoe() As String
            Get
                Return Me.personcdoeField
            End Get
            Set
                Me.personcdoeField = value
                Me.RaisePropertyChanged("personcdoe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property sx() As String
            Get
                Return Me.sxField
            End Get
            Set
                Me.sxField = value
                Me.RaisePropertyChanged("sx")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property cyzd() As String
            Get
                Return Me.cyzdField
            End Get
            Set
                Me.cyzdField = value
                Me.RaisePropertyChanged("cyzd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property ssmc() As String
            Get
                Return Me.ssmcField
            End Get
            Set
                Me.ssmcField = value
                Me.RaisePropertyChanged("ssmc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property rydate() As String
            Get
                Return Me.rydateField
            End Get
            Set
                Me.rydateField = value
                Me.RaisePropertyChanged("rydate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property cydate() As String
            Get
                Return Me.cydateField
            End Get
            Set
                Me.cydateField = value
                Me.RaisePropertyChanged("cydate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property zyts() As String
            Get
                Return Me.zytsField
            End Get
            Set
                Me.zytsField = value
                Me.RaisePropertyChanged("zyts")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property zzpzjg() As String
            Get
                Return Me.zzpzjgField
            End Get
            Set
                Me.zzpzjgField = value
                Me.RaisePropertyChanged("zzpzjg")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
        Public Property zzno() As String
            Get
                Return Me.zznoField
            End Get
            Set
                Me.zznoField = value
                Me.RaisePropertyChanged("zzno")
            End Set
        End Property
        
        ''' <summary>
        ''' cwf through hj take Orders 18 to 27, one element each.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
        Public Property cwf() As String
            Get
                Return Me.cwfField
            End Get
            Set
                Me.cwfField = value
                Me.RaisePropertyChanged("cwf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
        Public Property hlf() As String
            Get
                Return Me.hlfField
            End Get
            Set
                Me.hlfField = value
                Me.RaisePropertyChanged("hlf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
        Public Property xyf() As String
            Get
                Return Me.xyfField
            End Get
            Set
                Me.xyfField = value
                Me.RaisePropertyChanged("xyf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
        Public Property zyf() As String
            Get
                Return Me.zyfField
            End Get
            Set
                Me.zyfField = value
                Me.RaisePropertyChanged("zyf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
        Public Property hyf() As String
            Get
                Return Me.hyfField
            End Get
            Set
                Me.hyfField = value
                Me.RaisePropertyChanged("hyf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
        Public Property zlf() As String
            Get
                Return Me.zlfField
            End Get
            Set
                Me.zlfField = value
                Me.RaisePropertyChanged("zlf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
        Public Property ssf() As String
            Get
                Return Me.ssfField
            End Get
            Set
                Me.ssfField = value
                Me.RaisePropertyChanged("ssf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=25)>  _
        Public Property jcf() As String
            Get
                Return Me.jcfField
            End Get
            Set
                Me.jcfField = value
                Me.RaisePropertyChanged("jcf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=26)>  _
        Public Property other() As String
            Get
                Return Me.otherField
            End Get
            Set
                Me.otherField = value
                Me.RaisePropertyChanged("other")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=27)>  _
        Public Property hj() As String
            Get
                Return Me.hjField
            End Get
            Set
                Me.hjField = value
                Me.RaisePropertyChanged("hj")
            End Set
        End Property
        
        ''' <summary>
        ''' fcwf through fhj, Orders 28 to 37, repeat the names at Orders 18 to 27 with an f prefix.
        ''' Each pair stays in separate elements and nothing here links their values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=28)>  _
        Public Property fcwf() As String
            Get
                Return Me.fcwfField
            End Get
            Set
                Me.fcwfField = value
                Me.RaisePropertyChanged("fcwf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=29)>  _
        Public Property fhlf() As String
            Get
                Return Me.fhlfField
            End Get
            Set
                Me.fhlfField = value
                Me.RaisePropertyChanged("fhlf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=30)>  _
        Public Property fxyf() As String
            Get
                Return Me.fxyfField
            End Get
            Set
                Me.fxyfField = value
                Me.RaisePropertyChanged("fxyf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=31)>  _
        Public Property fzyf() As String
            Get
                Return Me.fzyfField
            End Get
            Set
                Me.fzyfField = value
                Me.RaisePropertyChanged("fzyf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=32)>  _
        Public Property fhyf() As String
            Get
                Return Me.fhyfField
            End Get
            Set
                Me.fhyfField = value
                Me.RaisePropertyChanged("fhyf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=33)>  _
        Public Property fzlf() As String
            Get
                Return Me.fzlfField
            End Get
            Set
                Me.fzlfField = value
                Me.RaisePropertyChanged("fzlf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=34)>  _
        Public Property fssf() As String
            Get
                Return Me.fssfField
            End Get
            Set
                Me.fssfField = value
                Me.RaisePropertyChanged("fssf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=35)>  _
        Public Property fjcf() As String
            Get
                Return Me.fjcfField
            End Get
            Set
                Me.fjcfField = value
                Me.RaisePropertyChanged("fjcf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=36)>  _
        Public Property fother() As String
            Get
                Return Me.fotherField
            End Get
            Set
                Me.fotherField = value
                Me.RaisePropertyChanged("fother")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=37)>  _
        Public Property fhj() As String
            Get
                Return Me.fhjField
            End Get
            Set
                Me.fhjField = value
                Me.RaisePropertyChanged("fhj")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=38)>  _
        Public Property zcbc() As String
            Get
                Return Me.zcbcField
            End Get
            Set
                Me.zcbcField = value
                Me.RaisePropertyChanged("zcbc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=39)>  _
        Public Property jyzje() As String
            Get
                Return Me.jyzjeField
            End Get
            Set
                Me.jyzjeField = value
                Me.RaisePropertyChanged("jyzje")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=40)>  _
        Public Property jybc() As String
            Get
                Return Me.jybcField
            End Get
            Set
                Me.jybcField = value
                Me.RaisePropertyChanged("jybc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=41)>  _
        Public Property hsjg() As String
            Get
                Return Me.hsjgField
            End Get
            Set
                Me.hsjgField = value
                Me.RaisePropertyChanged("hsjg")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=42)>  _
        Public Property hsbc() As String
            Get
                Return Me.hsbcField
            End Get
            Set
                Me.hsbcField = value
                Me.RaisePropertyChanged("hsbc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=43)>  _
        Public Property zffy() As String
            Get
                Return Me.zffyField
            End Get
            Set
                Me.zffyField = value
                Me.RaisePropertyChanged("zffy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=44)>  _
        Public Property ljybc() As String
            Get
                Return Me.ljybcField
            End Get
            Set
                Me.ljybcField = value
                Me.RaisePropertyChanged("ljybc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=45)>  _
        Public Property mzbce() As String
            Get
                Return Me.mzbceField
            End Get
            Set
                Me.mzbceField = value
                Me.RaisePropertyChanged("mzbce")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=46)>  _
        Public Property tbreason() As String
            Get
                Return Me.tbreasonField
            End Get
            Set
                Me.tbreasonField = value
                Me.RaisePropertyChanged("tbreason")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=47)>  _
        Public Property tbbc() As String
            Get
                Return Me.tbbcField
            End Get
            Set
                Me.tbbcField = value
                Me.RaisePropertyChanged("tbbc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=48)>  _
        Public Property remark() As String
            Get
                Return Me.remarkField
            End Get
            Set
                Me.remarkField = value
                Me.RaisePropertyChanged("remark")
            End Set
        End Property
        
        ''' <summary>
        ''' telephone is the last element at Order 49, so a new element added after it would take
        ''' Order 50. tele at Order 4 is a separate element and is not kept in step with this one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=49)>  _
        Public Property telephone() As String
            Get
                Return Me.telephoneField
            End Get
            Set
                Me.telephoneField = value
                Me.RaisePropertyChanged("telephone")
            End Set
        End Property
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so records created outside bound
        ''' screens pay only for the event arguments.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived types can announce their own changes through the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' propertyName must match the public property name exactly, including case. Otherwise
            ' bound controls listening for that property will not refresh. Each call allocates new
            ' event arguments.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' dctblist carries three string elements, id, classname and remark, at Orders 0 to 2. The same
    ''' namespace and Order rules apply as for BCPZ.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class dctblist
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private idField As String
        
        Private classnameField As String
        
        Private remarkField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("id")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property classname() As String
            Get
                Return Me.classnameField
            End Get
            Set
                Me.classnameField = value
                Me.RaisePropertyChanged("classname")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property remark() As String
            Get
                Return Me.remarkField
            End Get
            Set
                Me.remarkField = value
                Me.RaisePropertyChanged("remark")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event and raiser, so a handler attached to one record never
        ''' hears changes on another.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' FUHEReturn carries four string elements. falsemessage and truemessage are independent
    ''' properties, and nothing here stops both being set or both being Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class FUHEReturn
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private falsemessageField As String
        
        Private truemessageField As String
        
        Private bcfyField As String
        
        Private zffyField As String
        
        ''' <summary>
        ''' falsemessage sits at Order 0 here, as in BCPZ, but the two types are serialized
        ''' separately and share no state.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property truemessage() As String
            Get
                Return Me.truemessageField
            End Get
            Set
                Me.truemessageField = value
                Me.RaisePropertyChanged("truemessage")
            End Set
        End Property
        
        ''' <summary>
        ''' bcfy and zffy arrive as text like the BCPZ amounts. Callers parse them before any
        ''' arithmetic.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property bcfy() As String
            Get
                Return Me.bcfyField
            End Get
            Set
                Me.bcfyField = value
                Me.RaisePropertyChanged("bcfy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property zffy() As String
            Get
                Return Me.zffyField
            End Get
            Set
                Me.zffyField = value
                Me.RaisePropertyChanged("zffy")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The class jb has one element, jbbm, at Order 0. Within BCPZ, refer to the class as
    ''' NhInterface.NhService.jb to avoid the property of the same name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class jb
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private jbbmField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property jbbm() As String
            Get
                Return Me.jbbmField
            End Get
            Set
                Me.jbbmField = value
                Me.RaisePropertyChanged("jbbm")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' MZQDErrorPB mixes two String elements with one Decimal. Unlike the strings, the Decimal is
    ''' never Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class MZQDErrorPB
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private hisQDIDField As String
        
        Private errorField As String
        
        Private blField As Decimal
        
        ''' <summary>
        ''' hisQDID keeps its mixed case on the wire, so renaming the property changes the element
        ''' name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property hisQDID() As String
            Get
                Return Me.hisQDIDField
            End Get
            Set
                Me.hisQDIDField = value
                Me.RaisePropertyChanged("hisQDID")
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets only escape the Visual Basic keyword Error. Both the element name and the
        ''' raised property name are plain "error".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property [error]() As String
            Get
                Return Me.errorField
            End Get
            Set
                Me.errorField = value
                ' This string must stay "error" without brackets, or bindings to the property will
                ' not refresh.
                Me.RaisePropertyChanged("error")
            End Set
        End Property
        
        ''' <summary>
        ''' As a value type, bl is always written, even when it is 0. An absent element on reading
        ''' leaves 0, which cannot be told apart from a sent zero. The text must be an xs:decimal
        ''' with a dot separator: "12.50" reads as 12.5, while "12,50" makes deserialization fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property bl() As Decimal
            Get
                Return Me.blField
            End Get
            Set
                ' The Decimal setter raises the event just like the string setters, so assigning 0
                ' over 0 still notifies bound screens.
                Me.blField = value
                Me.RaisePropertyChanged("bl")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
