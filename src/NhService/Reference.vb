Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace NhService
    
    ''' <summary>
    ''' Plain data shape that XmlSerializer reads and writes, holding one failure text and one
    ''' success text. The XmlType namespace must match the service schema, or the elements will not
    ''' be matched when the XML is read.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class FalseOrTrue
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private falsemessageField As String
        
        Private truemessageField As String
        
        ''' <summary>
        ''' Order fixes where this element appears in the XML. Once one member of a type uses Order,
        ''' XmlSerializer requires it on every member, so a new property needs its own Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property falsemessage() As String
            Get
                Return Me.falsemessageField
            End Get
            Set
                ' The setter raises PropertyChanged on every assignment, even when the value is
                ' the same. Bound controls therefore refresh each time.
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' When no handler is attached, RaiseEvent does nothing, so this type also works
            ' outside data binding.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' One area entry inside AreaList.info. Code and name are plain strings, and nothing here
    ''' checks or trims them.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class AreaInfo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private areaCodeField As String
        
        Private areaNameField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property AreaCode() As String
            Get
                Return Me.areaCodeField
            End Get
            Set
                Me.areaCodeField = value
                Me.RaisePropertyChanged("AreaCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property AreaName() As String
            Get
                Return Me.areaNameField
            End Get
            Set
                Me.areaNameField = value
                Me.RaisePropertyChanged("AreaName")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class AreaList
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private falseMessageField As String
        
        Private infoField() As AreaInfo
        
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
        
        ''' <summary>
        ''' XmlArray wraps the AreaInfo items in a single info element. If that element is missing,
        ''' info stays Nothing rather than becoming an empty array, so check for Nothing before
        ''' looping.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property info() As AreaInfo()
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
    ''' Totals record. Missing elements leave cnt and the sums at their default of 0, so a zero
    ''' cannot be told apart from a value that was never sent.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ZYSHSum
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private falseMessageField As String
        
        Private cntField As Integer
        
        ''' <summary>
        ''' Decimal keeps exact cents. For example, 0.1 + 0.2 adds to exactly 0.3, with no binary
        ''' rounding.
        ''' </summary>
        Private zfySumField As Decimal
        
        Private dbbcSumField As Decimal
        
        Private dbshSumField As Decimal
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property cnt() As Integer
            Get
                Return Me.cntField
            End Get
            Set
                Me.cntField = value
                Me.RaisePropertyChanged("cnt")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property zfySum() As Decimal
            Get
                Return Me.zfySumField
            End Get
            Set
                Me.zfySumField = value
                Me.RaisePropertyChanged("zfySum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property dbbcSum() As Decimal
            Get
                Return Me.dbbcSumField
            End Get
            Set
                Me.dbbcSumField = value
                Me.RaisePropertyChanged("dbbcSum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property dbshSum() As Decimal
            Get
                Return Me.dbshSumField
            End Get
            Set
                Me.dbshSumField = value
                Me.RaisePropertyChanged("dbshSum")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ZYSHInfo1
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Fields carry no XML attributes. XmlSerializer reads and writes only the public
        ''' properties below, so any value that must reach the service needs a public property with
        ''' both Get and Set.
        ''' </summary>
        Private zyIDField As Decimal
        
        Private personCodeField As String
        
        Private personIDField As Decimal
        
        Private areaCodeField As String
        
        Private jzHosField As String
        
        Private jzHosLevelField As String
        
        Private jzHosDJField As String
        
        Private bcHosIDField As Decimal
        
        Private bcHosField As String
        
        Private isLocalField As String
        
        Private zyCodeField As String
        
        Private cwCodeField As String
        
        Private ryzdField As String
        
        Private cyzdField As String
        
        Private ryzdnameField As String
        
        Private cyzdnameField As String
        
        Private jzksField As String
        
        Private cyksField As String
        
        Private doctorField As String
        
        Private rystatusField As String
        
        Private cystatusField As String
        
        Private mkfField As String
        
        Private blField As String
        
        ''' <summary>
        ''' The four date values are plain strings. No date parsing or range check happens here, and
        ''' whatever text arrives is kept as is, so any conversion and its failure handling belong
        ''' to the caller.
        ''' </summary>
        Private ryDateField As String
        
        Private cyDateField As String
        
        Private fhDateField As String
        
        Private shDateField As String
        
        ''' <summary>
        ''' Every amount is a Decimal value type. When its element is missing from the XML the field
        ''' stays 0, so a zero amount and an absent one look the same after reading. On writing,
        ''' each amount is always emitted, and an unset one goes out as 0.
        ''' </summary>
        Private zfyField As Decimal
        
        Private fzffyField As Decimal
        
        Private bcfyField As Decimal
        
        Private dbBasicField As Decimal
        
        Private ybbcField As Decimal
        
        Private jytsField As Decimal
        
        Private otherField As Decimal
        
        Private shfzffyField As Decimal
        
        Private shbcfyField As Decimal
        
        Private shdbBasicField As Decimal
        
        Private shybbcField As Decimal
        
        Private shjytsField As Decimal
        
        Private shOtherField As Decimal
        
        Private dbbcField As Decimal
        
        Private dbshField As Decimal
        
        Private typeField As String
        
        Private nameField As String
        
        Private sexField As String
        
        Private obdField As String
        
        Private zTypeField As String
        
        Private znumberField As String
        
        Private sHcxField As String
        
        Private bankCodeField As String
        
        Private bankNameField As String
        
        Private bankSNField As String
        
        Private payTypeField As String
        
        Private bankPersonField As String
        
        Private isareaField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property zyID() As Decimal
            Get
                ' Order values 0 through 54 fix the element sequence on the wire, and incoming
                ' elements are expected in that sequence. XmlSerializer rejects the type if some
                ' serialized members have an Order and others do not, so any added property needs
                ' an Order as well.
                Return Me.zyIDField
            End Get
            Set
                ' Every setter stores the value first and raises afterwards, so a handler that
                ' reads the property back sees the new value. The event fires even when the value
                ' is unchanged. It also fires for each element while XmlSerializer fills a new
                ' instance, although handlers are seldom attached at that point.
                Me.zyIDField = value
                ' The name passed here must match the property name exactly, including case.
                ' Listeners that match by name would otherwise not refresh this property.
                Me.RaisePropertyChanged("zyID")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property personCode() As String
            Get
                Return Me.personCodeField
            End Get
            Set
                Me.personCodeField = value
                Me.RaisePropertyChanged("personCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property AreaCode() As String
            Get
                Return Me.areaCodeField
            End Get
            Set
                Me.areaCodeField = value
                ' The property is AreaCode while the field is areaCodeField. The XML element name
                ' is taken from the property, so renaming the property changes the element the
                ' service sees, and renaming the field does not.
                Me.RaisePropertyChanged("AreaCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property jzHos() As String
            Get
                Return Me.jzHosField
            End Get
            Set
                Me.jzHosField = value
                Me.RaisePropertyChanged("jzHos")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property jzHosLevel() As String
            Get
                Return Me.jzHosLevelField
            End Get
            Set
                Me.jzHosLevelField = value
                Me.RaisePropertyChanged("jzHosLevel")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property jzHosDJ() As String
            Get
                Return Me.jzHosDJField
            End Get
            Set
                Me.jzHosDJField = value
                Me.RaisePropertyChanged("jzHosDJ")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property bcHosID() As Decimal
            Get
                Return Me.bcHosIDField
            End Get
            Set
                Me.bcHosIDField = value
                Me.RaisePropertyChanged("bcHosID")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property bcHos() As String
            Get
                Return Me.bcHosField
            End Get
            Set
                Me.bcHosField = value
                Me.RaisePropertyChanged("bcHos")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property isLocal() As String
            Get
                Return Me.isLocalField
            End Get
            Set
                Me.isLocalField = value
                Me.RaisePropertyChanged("isLocal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property zyCode() As String
            Get
                Return Me.zyCodeField
            End Get
            Set
                Me.zyCodeField = value
                Me.RaisePropertyChanged("zyCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property cwCode() As String
            Get
                Return Me.cwCodeField
            End Get
            Set
                Me.cwCodeField = value
                Me.RaisePropertyChanged("cwCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property ryzd() As String
            Get
                Return Me.ryzdField
            End Get
            Set
                Me.ryzdField = value
                Me.RaisePropertyChanged("ryzd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property cyzd() As String
            Get
                Return Me.cyzdField
            End Get
            Set
                Me.cyzdField = value
                Me.RaisePropertyChanged("cyzd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property ryzdname() As String
            Get
                Return Me.ryzdnameField
            End Get
            Set
                Me.ryzdnameField = value
                Me.RaisePropertyChanged("ryzdname")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property cyzdname() As String
            Get
                Return Me.cyzdnameField
            End Get
            Set
                Me.cyzdnameField = value
                Me.RaisePropertyChanged("cyzdname")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property jzks() As String
            Get
                Return Me.jzksField
            End Get
            Set
                Me.jzksField = value
                Me.RaisePropertyChanged("jzks")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
        Public Property cyks() As String
            Get
                Return Me.cyksField
            End Get
            Set
                Me.cyksField = value
                Me.RaisePropertyChanged("cyks")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
        Public Property Doctor() As String
            Get
                Return Me.doctorField
            End Get
            Set
                Me.doctorField = value
                ' As with AreaCode, Doctor is capitalised and its field is not. The element name
                ' and the notification string both follow the property.
                Me.RaisePropertyChanged("Doctor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
        Public Property rystatus() As String
            Get
                Return Me.rystatusField
            End Get
            Set
                Me.rystatusField = value
                Me.RaisePropertyChanged("rystatus")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
        Public Property cystatus() As String
            Get
                Return Me.cystatusField
            End Get
            Set
                Me.cystatusField = value
                Me.RaisePropertyChanged("cystatus")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
        Public Property mkf() As String
            Get
                Return Me.mkfField
            End Get
            Set
                Me.mkfField = value
                Me.RaisePropertyChanged("mkf")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
        Public Property bl() As String
            Get
                Return Me.blField
            End Get
            Set
                Me.blField = value
                Me.RaisePropertyChanged("bl")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
        Public Property ryDate() As String
            Get
                Return Me.ryDateField
            End Get
            Set
                Me.ryDateField = value
                Me.RaisePropertyChanged("ryDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
        Public Property cyDate() As String
            Get
                Return Me.cyDateField
            End Get
            Set
                Me.cyDateField = value
                Me.RaisePropertyChanged("cyDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=25)>  _
        Public Property fhDate() As String
            Get
                Return Me.fhDateField
            End Get
            Set
                Me.fhDateField = value
                Me.RaisePropertyChanged("fhDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=26)>  _
        Public Property shDate() As String
            Get
                Return Me.shDateField
            End Get
            Set
                Me.shDateField = value
                Me.RaisePropertyChanged("shDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=27)>  _
        Public Property zfy() As Decimal
            Get
                Return Me.zfyField
            End Get
            Set
                Me.zfyField = value
                Me.RaisePropertyChanged("zfy")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=28)>  _
        Public Property fzffy() As Decimal
            Get
                Return Me.fzffyField
            End Get
            Set
                Me.fzffyField = value
                Me.RaisePropertyChanged("fzffy")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=29)>  _
        Public Property bcfy() As Decimal
            Get
                Return Me.bcfyField
            End Get
            Set
                Me.bcfyField = value
                Me.RaisePropertyChanged("bcfy")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=30)>  _
        Public Property dbBasic() As Decimal
            Get
                Return Me.dbBasicField
            End Get
            Set
                Me.dbBasicField = value
                Me.RaisePropertyChanged("dbBasic")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=31)>  _
        Public Property ybbc() As Decimal
            Get
                Return Me.ybbcField
            End Get
            Set
                Me.ybbcField = value
                Me.RaisePropertyChanged("ybbc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=32)>  _
        Public Property jyts() As Decimal
            Get
                Return Me.jytsField
            End Get
            Set
                Me.jytsField = value
                Me.RaisePropertyChanged("jyts")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=33)>  _
        Public Property Other() As Decimal
            Get
                Return Me.otherField
            End Get
            Set
                Me.otherField = value
                Me.RaisePropertyChanged("Other")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=34)>  _
        Public Property shfzffy() As Decimal
            Get
                Return Me.shfzffyField
            End Get
            Set
                Me.shfzffyField = value
                Me.RaisePropertyChanged("shfzffy")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=35)>  _
        Public Property shbcfy() As Decimal
            Get
                Return Me.shbcfyField
            End Get
            Set
                Me.shbcfyField = value
                Me.RaisePropertyChanged("shbcfy")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=36)>  _
        Public Property shdbBasic() As Decimal
            Get
                Return Me.shdbBasicField
            End Get
            Set
                Me.shdbBasicField = value
                Me.RaisePropertyChanged("shdbBasic")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=37)>  _
        Public Property shybbc() As Decimal
            Get
                Return Me.shybbcField
            End Get
            Set
                Me.shybbcField = value
                Me.RaisePropertyChanged("shybbc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=38)>  _
        Public Property shjyts() As Decimal
            Get
                Return Me.shjytsField
            End Get
            Set
                Me.shjytsField = value
                Me.RaisePropertyChanged("shjyts")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=39)>  _
        Public Property shOther() As Decimal
            Get
                Return Me.shOtherField
            End Get
            Set
                Me.shOtherField = value
                Me.RaisePropertyChanged("shOther")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=40)>  _
        Public Property dbbc() As Decimal
            Get
                Return Me.dbbcField
            End Get
            Set
                Me.dbbcField = value
                Me.RaisePropertyChanged("dbbc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=41)>  _
        Public Property dbsh() As Decimal
            Get
                Return Me.dbshField
            End Get
            Set
                Me.dbshField = value
                Me.RaisePropertyChanged("dbsh")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=42)>  _
        Public Property Type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
                Me.RaisePropertyChanged("Type")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=43)>  _
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                Me.RaisePropertyChanged("Name")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=44)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=45)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=46)>  _
        Public Property zType() As String
            Get
                Return Me.zTypeField
            End Get
            Set
                Me.zTypeField = value
                Me.RaisePropertyChanged("zType")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=47)>  _
        Public Property znumber() As String
            Get
                Return Me.znumberField
            End Get
            Set
                Me.znumberField = value
                Me.RaisePropertyChanged("znumber")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=48)>  _
        Public Property SHcx() As String
            Get
                Return Me.sHcxField
            End Get
            Set
                Me.sHcxField = value
                Me.RaisePropertyChanged("SHcx")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=49)>  _
        Public Property BankCode() As String
            Get
                Return Me.bankCodeField
            End Get
            Set
                Me.bankCodeField = value
                Me.RaisePropertyChanged("BankCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=50)>  _
        Public Property BankName() As String
            Get
                Return Me.bankNameField
            End Get
            Set
                Me.bankNameField = value
                Me.RaisePropertyChanged("BankName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=51)>  _
        Public Property BankSN() As String
            Get
                Return Me.bankSNField
            End Get
            Set
                Me.bankSNField = value
                Me.RaisePropertyChanged("BankSN")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=52)>  _
        Public Property PayType() As String
            Get
                Return Me.payTypeField
            End Get
            Set
                Me.payTypeField = value
                Me.RaisePropertyChanged("PayType")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=53)>  _
        Public Property BankPerson() As String
            Get
                Return Me.bankPersonField
            End Get
            Set
                Me.bankPersonField = value
                Me.RaisePropertyChanged("BankPerson")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=54)>  _
        Public Property Isarea() As String
            Get
                Return Me.isareaField
            End Get
            Set
                Me.isareaField = value
                Me.RaisePropertyChanged("Isarea")
            End Set
        End Property
        
        ''' <summary>
        ''' Lets Windows Forms data binding, or any other listener, react to individual property
        ''' changes. Handlers run synchronously on whatever thread calls the setter, so a record set
        ''' off the UI thread notifies off the UI thread.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise the same event for its own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work on an instance
            ' that nothing listens to. An exception thrown by a handler leaves the setter after
            ' the field has already been assigned.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ZYSHList1
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reply wrapper from the service: an error text plus the list of records. Order 0 places
        ''' falseMessage before the list in the XML.
        ''' </summary>
        Private falseMessageField As String
        
        ''' <summary>
        ''' Serialized through XmlArray as one wrapping info element, with one child per record.
        ''' Each child element is named after the ZYSHInfo1 type, because no item name is given. If
        ''' the info element is missing, this stays Nothing, while an empty info element gives an
        ''' empty array, so callers must handle both cases.
        ''' </summary>
        Private infoField() As ZYSHInfo1
        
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
        Public Property info() As ZYSHInfo1()
            Get
                ' Returns the stored array itself. Replacing an element of that array, or changing
                ' a record inside it, raises no "info" notification here. Changes to a record are
                ' reported only by that record's own PropertyChanged.
                Return Me.infoField
            End Get
            Set
                Me.infoField = value
                ' Raised only when a whole new array is assigned, including the single assignment
                ' made while the reply is read.
                Me.RaisePropertyChanged("info")
            End Set
        End Property
        
        ''' <summary>
        ''' Same notification contract as ZYSHInfo1: handlers run synchronously on the setting
        ''' thread and are called once per assignment.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' When nothing is subscribed this does nothing, as in ZYSHInfo1.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' One disease code record. XmlSerializer reads and writes its five elements in the sequence
    ''' set by Order 0 to 4. The XmlType namespace must match the one the service uses, or the
    ''' elements will not bind and the fields keep their defaults.
    ''' </summary>
    <Serializable(), _
     DebuggerStepThrough(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class JBBMDB
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each backing field is reached only through its property. The serializer sets the
        ''' property, so every value that is read in also goes through the setter.
        ''' </summary>
        Private codeField As String

        Private nameField As String

        ''' <summary>
        ''' An Integer has no "missing" state. If the element is absent, this stays 0, which looks
        ''' the same as a level the service sent as 0.
        ''' </summary>
        Private levelField As Integer

        ''' <summary>
        ''' beginTime and endTime are kept as text and are not parsed or checked here. A caller that
        ''' compares or orders them has to parse them first.
        ''' </summary>
        Private beginTimeField As String

        Private endTimeField As String

        ''' <summary>
        ''' Once one member carries Order, XmlSerializer requires every serialized member of the
        ''' class to carry one. A new property without Order makes the serializer throw when it is
        ''' built.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set(value As String)
                Me.codeField = value
                ' The event is raised on every assignment, even when the new value equals the old
                ' one.
                Me.RaisePropertyChanged("code")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set(value As String)
                Me.nameField = value
                Me.RaisePropertyChanged("name")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property level() As Integer
            Get
                Return Me.levelField
            End Get
            Set(value As Integer)
                Me.levelField = value
                Me.RaisePropertyChanged("level")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property beginTime() As String
            Get
                Return Me.beginTimeField
            End Get
            Set(value As String)
                Me.beginTimeField = value
                Me.RaisePropertyChanged("beginTime")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
        Public Property endTime() As String
            Get
                Return Me.endTimeField
            End Get
            Set(value As String)
                Me.endTimeField = value
                Me.RaisePropertyChanged("endTime")
            End Set
        End Property

        ''' <summary>
        ''' For this declaration VB creates the hidden field PropertyChangedEvent, which
        ''' RaisePropertyChanged reads.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The name passed must match the property name exactly. A misspelled name raises no error,
        ''' and binding just does not refresh that property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local first. If the last handler is removed on another
            ' thread between the test and the call, the invoke then uses the copy and not a null
            ' field.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Not binds looser than Is, so this reads as Not (handler Is Nothing).
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' One page of disease codes, together with the error text and the page count.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class InfosJBDB
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The element here is "falsemessage" with a lower-case m. FYFLList uses "falseMessage".
        ''' XML names are case-sensitive, so these are two different elements and must not be
        ''' unified.
        ''' </summary>
        Private falsemessageField As String

        ''' <summary>
        ''' If the info wrapper element is absent, this stays Nothing. An empty wrapper gives a
        ''' zero-length array. Callers must handle both.
        ''' </summary>
        Private infoField() As JBBMDB

        ''' <summary>
        ''' pagecount stays 0 when the element is absent.
        ''' </summary>
        Private pagecountField As Integer

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property falsemessage() As String
            Get
                Return Me.falsemessageField
            End Get
            Set(value As String)
                Me.falsemessageField = value
                Me.RaisePropertyChanged("falsemessage")
            End Set
        End Property

        ''' <summary>
        ''' XmlArray expects a wrapper element named info. With no XmlArrayItem attribute, each item
        ''' inside it is an element named JBBMDB, after the type.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)> _
        Public Property info() As JBBMDB()
            Get
                Return Me.infoField
            End Get
            Set(value As JBBMDB())
                Me.infoField = value
                Me.RaisePropertyChanged("info")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property pagecount() As Integer
            Get
                Return Me.pagecountField
            End Get
            Set(value As Integer)
                Me.pagecountField = value
                Me.RaisePropertyChanged("pagecount")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Per-stay fee breakdown. After zyID come 33 string elements in 11 groups of three, each group
    ''' written as X, HGX, SPHGX. For example, XYF, HGXYF and SPHGXYF are Order 1, 2 and 3, and CLF,
    ''' HGCLF and SPHGCLF are Order 31, 32 and 33. Inserting a member means renumbering everything
    ''' after it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class FYFLInfo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' zyID is a String here but a Decimal in ZYInfo. Matching a fee breakdown to a stay means
        ''' parsing this text, which fails on non-numeric content.
        ''' </summary>
        Private zyIDField As String

        ''' <summary>
        ''' All amounts are text and get no numeric check here. An absent element leaves Nothing and
        ''' an empty element gives "". Each value must be parsed before it is summed or compared.
        ''' </summary>
        Private xYFField As String

        Private hGXYFField As String

        Private sPHGXYFField As String

        Private zYFField As String

        Private hGZYFField As String

        Private sPHGZYFField As String

        Private zLFField As String

        Private hGZLFField As String

        Private sPHGZLFField As String

        Private jCFField As String

        Private hGJCFField As String

        Private sPHGJCFField As String

        Private hYFField As String

        Private hGHYFField As String

        Private sPHGHYFField As String

        Private zHILFField As String

        Private hGZHILFField As String

        Private sPHGZHILFField As String

        Private sSFField As String

        Private hGSSFField As String

        Private sPHGSSFField As String

        Private cWFField As String

        Private hGCWFField As String

        Private sPHGCWFField As String

        Private hLFField As String

        Private hGHLFField As String

        Private sPHGHLFField As String

        Private qTFField As String

        Private hGQTFField As String

        Private sPHGQTFField As String

        Private cLFField As String

        Private hGCLFField As String

        Private sPHGCLFField As String

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property zyID() As String
            Get
                Return Me.zyIDField
            End Get
            Set(value As String)
                Me.zyIDField = value
                Me.RaisePropertyChanged("zyID")
            End Set
        End Property

        ''' <summary>
        ''' The element name comes from the property name, here "XYF", and not from the field name
        ''' xYFField. Renaming the property changes the name expected on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property XYF() As String
            Get
                Return Me.xYFField
            End Get
            Set(value As String)
                Me.xYFField = value
                Me.RaisePropertyChanged("XYF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property HGXYF() As String
            Get
                Return Me.hGXYFField
            End Get
            Set(value As String)
                Me.hGXYFField = value
                Me.RaisePropertyChanged("HGXYF")
            End Set
        End Property

        ''' <summary>
        ''' The SP prefix comes before HG in every third member. The spelling must stay exactly as
        ''' written for each of the 11 groups.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property SPHGXYF() As String
            Get
                Return Me.sPHGXYFField
            End Get
            Set(value As String)
                Me.sPHGXYFField = value
                Me.RaisePropertyChanged("SPHGXYF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
        Public Property ZYF() As String
            Get
                Return Me.zYFField
            End Get
            Set(value As String)
                Me.zYFField = value
                Me.RaisePropertyChanged("ZYF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
        Public Property HGZYF() As String
            Get
                Return Me.hGZYFField
            End Get
            Set(value As String)
                Me.hGZYFField = value
                Me.RaisePropertyChanged("HGZYF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=6)> _
        Public Property SPHGZYF() As String
            Get
                Return Me.sPHGZYFField
            End Get
            Set(value As String)
                Me.sPHGZYFField = value
                Me.RaisePropertyChanged("SPHGZYF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=7)> _
        Public Property ZLF() As String
            Get
                Return Me.zLFField
            End Get
            Set(value As String)
                Me.zLFField = value
                Me.RaisePropertyChanged("ZLF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=8)> _
        Public Property HGZLF() As String
            Get
                Return Me.hGZLFField
            End Get
            Set(value As String)
                Me.hGZLFField = value
                Me.RaisePropertyChanged("HGZLF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=9)> _
        Public Property SPHGZLF() As String
            Get
                Return Me.sPHGZLFField
            End Get
            Set(value As String)
                Me.sPHGZLFField = value
                Me.RaisePropertyChanged("SPHGZLF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=10)> _
        Public Property JCF() As String
            Get
                Return Me.jCFField
            End Get
            Set(value As String)
                Me.jCFField = value
                Me.RaisePropertyChanged("JCF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=11)> _
        Public Property HGJCF() As String
            Get
                Return Me.hGJCFField
            End Get
            Set(value As String)
                Me.hGJCFField = value
                Me.RaisePropertyChanged("HGJCF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=12)> _
        Public Property SPHGJCF() As String
            Get
                Return Me.sPHGJCFField
            End Get
            Set(value As String)
                Me.sPHGJCFField = value
                Me.RaisePropertyChanged("SPHGJCF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=13)> _
        Public Property HYF() As String
            Get
                Return Me.hYFField
            End Get
            Set(value As String)
                Me.hYFField = value
                Me.RaisePropertyChanged("HYF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=14)> _
        Public Property HGHYF() As String
            Get
                Return Me.hGHYFField
            End Get
            Set(value As String)
                Me.hGHYFField = value
                Me.RaisePropertyChanged("HGHYF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=15)> _
        Public Property SPHGHYF() As String
            Get
                Return Me.sPHGHYFField
            End Get
            Set(value As String)
                Me.sPHGHYFField = value
                Me.RaisePropertyChanged("SPHGHYF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=16)> _
        Public Property ZHILF() As String
            Get
                Return Me.zHILFField
            End Get
            Set(value As String)
                Me.zHILFField = value
                Me.RaisePropertyChanged("ZHILF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=17)> _
        Public Property HGZHILF() As String
            Get
                Return Me.hGZHILFField
            End Get
            Set(value As String)
                Me.hGZHILFField = value
                Me.RaisePropertyChanged("HGZHILF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=18)> _
        Public Property SPHGZHILF() As String
            Get
                Return Me.sPHGZHILFField
            End Get
            Set(value As String)
                Me.sPHGZHILFField = value
                Me.RaisePropertyChanged("SPHGZHILF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=19)> _
        Public Property SSF() As String
            Get
                Return Me.sSFField
            End Get
            Set(value As String)
                Me.sSFField = value
                Me.RaisePropertyChanged("SSF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=20)> _
        Public Property HGSSF() As String
            Get
                Return Me.hGSSFField
            End Get
            Set(value As String)
                Me.hGSSFField = value
                Me.RaisePropertyChanged("HGSSF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=21)> _
        Public Property SPHGSSF() As String
            Get
                Return Me.sPHGSSFField
            End Get
            Set(value As String)
                Me.sPHGSSFField = value
                Me.RaisePropertyChanged("SPHGSSF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=22)> _
        Public Property CWF() As String
            Get
                Return Me.cWFField
            End Get
            Set(value As String)
                Me.cWFField = value
                Me.RaisePropertyChanged("CWF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=23)> _
        Public Property HGCWF() As String
            Get
                Return Me.hGCWFField
            End Get
            Set(value As String)
                Me.hGCWFField = value
                Me.RaisePropertyChanged("HGCWF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=24)> _
        Public Property SPHGCWF() As String
            Get
                Return Me.sPHGCWFField
            End Get
            Set(value As String)
                Me.sPHGCWFField = value
                Me.RaisePropertyChanged("SPHGCWF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=25)> _
        Public Property HLF() As String
            Get
                Return Me.hLFField
            End Get
            Set(value As String)
                Me.hLFField = value
                Me.RaisePropertyChanged("HLF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=26)> _
        Public Property HGHLF() As String
            Get
                Return Me.hGHLFField
            End Get
            Set(value As String)
                Me.hGHLFField = value
                Me.RaisePropertyChanged("HGHLF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=27)> _
        Public Property SPHGHLF() As String
            Get
                Return Me.sPHGHLFField
            End Get
            Set(value As String)
                Me.sPHGHLFField = value
                Me.RaisePropertyChanged("SPHGHLF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=28)> _
        Public Property QTF() As String
            Get
                Return Me.qTFField
            End Get
            Set(value As String)
                Me.qTFField = value
                Me.RaisePropertyChanged("QTF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=29)> _
        Public Property HGQTF() As String
            Get
                Return Me.hGQTFField
            End Get
            Set(value As String)
                Me.hGQTFField = value
                Me.RaisePropertyChanged("HGQTF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=30)> _
        Public Property SPHGQTF() As String
            Get
                Return Me.sPHGQTFField
            End Get
            Set(value As String)
                Me.sPHGQTFField = value
                Me.RaisePropertyChanged("SPHGQTF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=31)> _
        Public Property CLF() As String
            Get
                Return Me.cLFField
            End Get
            Set(value As String)
                Me.cLFField = value
                Me.RaisePropertyChanged("CLF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=32)> _
        Public Property HGCLF() As String
            Get
                Return Me.hGCLFField
            End Get
            Set(value As String)
                Me.hGCLFField = value
                Me.RaisePropertyChanged("HGCLF")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=33)> _
        Public Property SPHGCLF() As String
            Get
                Return Me.sPHGCLFField
            End Get
            Set(value As String)
                Me.sPHGCLFField = value
                Me.RaisePropertyChanged("SPHGCLF")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Response wrapper for fee breakdowns: error text plus the list of FYFLInfo entries. Unlike
    ''' InfosJBDB, it has no page count.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class FYFLList
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The element here is "falseMessage" with a capital M, which differs from InfosJBDB's
        ''' "falsemessage".
        ''' </summary>
        Private falseMessageField As String

        ''' <summary>
        ''' This stays Nothing when the info element is absent. An empty wrapper gives a zero-length
        ''' array.
        ''' </summary>
        Private infoField() As FYFLInfo

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property falseMessage() As String
            Get
                Return Me.falseMessageField
            End Get
            Set(value As String)
                Me.falseMessageField = value
                Me.RaisePropertyChanged("falseMessage")
            End Set
        End Property

        ''' <summary>
        ''' Items inside the info wrapper are elements named FYFLInfo, after the type, because no
        ''' XmlArrayItem name is given.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)> _
        Public Property info() As FYFLInfo()
            Get
                Return Me.infoField
            End Get
            Set(value As FYFLInfo())
                Me.infoField = value
                Me.RaisePropertyChanged("info")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' One hospital stay claim: who it is for, where treated, dates, review status and amounts, in
    ''' Order 0 to 21.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class ZYInfo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' zyID, personID and bcHosID are Decimal. Absent elements leave 0. Text that is not a
        ''' valid xs:decimal makes the whole deserialization throw, not just this field. The
        ''' serializer reads the number in XML format, with a period as the decimal point, whatever
        ''' the local culture is.
        ''' </summary>
        Private zyIDField As Decimal

        Private personCodeField As String

        ''' <summary>
        ''' personID is numeric and personCode is text. These are separate elements, and one is not
        ''' derived from the other here.
        ''' </summary>
        Private personIDField As Decimal

        Private jzHosField As String

        Private jzHosLevelField As String

        Private jzHosDJField As String

        ''' <summary>
        ''' bcHosID and bcHos are separate elements. Nothing here keeps the ID and the name
        ''' consistent with each other.
        ''' </summary>
        Private bcHosIDField As Decimal

        Private bcHosField As String

        ''' <summary>
        ''' isLocal is a String, not a Boolean, so whatever text the service sends is kept as it is
        ''' and nothing maps it to True or False here.
        ''' </summary>
        Private isLocalField As String

        Private zyzdField As String

        ''' <summary>
        ''' ryDate, cyDate, fhDate and shDate are all kept as text with no parsing or ordering
        ''' check. Nothing here ensures one date is not earlier than another.
        ''' </summary>
        Private ryDateField As String

        Private cyDateField As String

        Private fhDateField As String

        Private shDateField As String

        ''' <summary>
        ''' The element name is "shStatue" as spelled. Changing the spelling of the property breaks
        ''' binding to the service's element.
        ''' </summary>
        Private shStatueField As String

        ''' <summary>
        ''' zfy through dbsh are amounts carried as text. An absent element leaves Nothing and an
        ''' empty one gives "", so each must be parsed before arithmetic.
        ''' </summary>
        Private zfyField As String

        Private fzffyField As String

        Private bcfyField As String

        Private shfzffyField As String

        Private shbcfyField As String

        Private dbbcField As String

        Private dbshField As String

        ''' <summary>
        ''' zyID is the first element here, and it is numeric, unlike the string zyID in FYFLInfo.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property zyID() As Decimal
            Get
                Return Me.zyIDField
            End Get
            Set(value As Decimal)
                Me.zyIDField = value
                Me.RaisePropertyChanged("zyID")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property personCode() As String
            Get
                Return Me.personCodeField
            End Get
            Set(value As String)
                Me.personCodeField = value
                Me.RaisePropertyChanged("personCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property personID() As Decimal
            Get
                Return Me.personIDField
            End Get
            Set(value As Decimal)
                Me.personIDField = value
                Me.RaisePropertyChanged("personID")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property jzHos() As String
            Get
                Return Me.jzHosField
            End Get
            Set(value As String)
                Me.jzHosField = value
                Me.RaisePropertyChanged("jzHos")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
        Public Property jzHosLevel() As String
            Get
                Return Me.jzHosLevelField
            End Get
            Set(value As String)
                Me.jzHosLevelField = value
                Me.RaisePropertyChanged("jzHosLevel")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
        Public Property jzHosDJ() As String
            Get
                Return Me.jzHosDJField
            End Get
            Set(value As String)
                Me.jzHosDJField = value
                Me.RaisePropertyChanged("jzHosDJ")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=6)> _
        Public Property bcHosID() As Decimal
            Get
                Return Me.bcHosIDField
            End Get
            Set(value As Decimal)
                Me.bcHosIDField = value
                Me.RaisePropertyChanged("bcHosID")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=7)> _
        Public Property bcHos() As String
            Get
                Return Me.bcHosField
            End Get
            Set(value As String)
                Me.bcHosField = value
                Me.RaisePropertyChanged("bcHos")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=8)> _
        Public Property isLocal() As String
            Get
                Return Me.isLocalField
            End Get
            Set(value As String)
                Me.isLocalField = value
                Me.RaisePropertyChanged("isLocal")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=9)> _
        Public Property zyzd() As String
            Get
                Return Me.zyzdField
            End Get
            Set(value As String)
                Me.zyzdField = value
                Me.RaisePropertyChanged("zyzd")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=10)> _
        Public Property ryDate() As String
            Get
                Return Me.ryDateField
            End Get
            Set(value As String)
                Me.ryDateField = value
                Me.RaisePropertyChanged("ryDate")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=11)> _
        Public Property cyDate() As String
            Get
                Return Me.cyDateField
            End Get
            Set(value As String)
                Me.cyDateField = value
                Me.RaisePropertyChanged("cyDate")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=12)> _
        Public Property fhDate() As String
            Get
                Return Me.fhDateField
            End Get
            Set(value As String)
                Me.fhDateField = value
                Me.RaisePropertyChanged("fhDate")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=13)> _
        Public Property shDate() As String
            Get
                Return Me.shDateField
            End Get
            Set(value As String)
                Me.shDateField = value
                Me.RaisePropertyChanged("shDate")
            End Set
        End Property

        ''' <summary>
        ''' The status is free text here. Any mapping of its values to meanings happens outside this
        ''' class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)> _
        Public Property shStatue() As String
            Get
                Return Me.shStatueField
            End Get
            Set(value As String)
                Me.shStatueField = value
                Me.RaisePropertyChanged("shStatue")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=15)> _
        Public Property zfy() As String
            Get
                Return Me.zfyField
            End Get
            Set(value As String)
                Me.zfyField = value
                Me.RaisePropertyChanged("zfy")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=16)> _
        Public Property fzffy() As String
            Get
                Return Me.fzffyField
            End Get
            Set(value As String)
                Me.fzffyField = value
                Me.RaisePropertyChanged("fzffy")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=17)> _
        Public Property bcfy() As String
            Get
                Return Me.bcfyField
            End Get
            Set(value As String)
                Me.bcfyField = value
                Me.RaisePropertyChanged("bcfy")
            End Set
        End Property

        ''' <summary>
        ''' shfzffy and shbcfy sit next to fzffy and bcfy, but they are independent elements.
        ''' Nothing here derives one from another or checks that they add up.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)> _
        Public Property shfzffy() As String
            Get
                Return Me.shfzffyField
            End Get
            Set(value As String)
                Me.shfzffyField = value
                Me.RaisePropertyChanged("shfzffy")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=19)> _
        Public Property shbcfy() As String
            Get
                Return Me.shbcfyField
            End Get
            Set(value As String)
                Me.shbcfyField = value
                Me.RaisePropertyChanged("shbcfy")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=20)> _
        Public Property dbbc() As String
            Get
                Return Me.dbbcField
            End Get
            Set(value As String)
                Me.dbbcField = value
                Me.RaisePropertyChanged("dbbc")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=21)> _
        Public Property dbsh() As String
            Get
                Return Me.dbshField
            End Get
            Set(value As String)
                Me.dbshField = value
                Me.RaisePropertyChanged("dbsh")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    
    ''' <summary>
    ''' Result wrapper for the patient list: falseMessage carries error text and info the entries.
    ''' The XML type namespace must match the namespace of the incoming XML, or the elements are not
    ''' matched when read. DebuggerStepThrough makes the debugger step over these accessors instead
    ''' of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ZYList
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private falseMessageField As String
        
        Private infoField() As ZYInfo
        
        ''' <summary>
        ''' Once any member of a type sets Order, XmlSerializer requires every serialized member of
        ''' that type to set it. The numbers fix the element sequence, so falseMessage is written
        ''' before info and read back in that same order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property falseMessage() As String
            Get
                Return Me.falseMessageField
            End Get
            Set
                Me.falseMessageField = value
                ' Raised on every assignment, even when the new value equals the old one, so bound
                ' controls redraw on each set.
                Me.RaisePropertyChanged("falseMessage")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArray wraps the entries in an info element whose children are named after the ZYInfo
        ''' type. The field starts as Nothing, so readers must check info for Nothing as well as for
        ''' zero length.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property info() As ZYInfo()
            Get
                Return Me.infoField
            End Get
            Set
                Me.infoField = value
                ' Assigning a new array raises a change for info. Writing into an element of the
                ' existing array raises nothing, so bound screens only notice when the whole array
                ' is replaced.
                Me.RaisePropertyChanged("info")
            End Set
        End Property
        
        ''' <summary>
        ''' This event implements INotifyPropertyChanged, which Windows Forms binding subscribes to.
        ''' Its name and handler type must stay as declared for bound screens to keep updating.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The name passed must equal the public property name, not the backing field name. A
        ''' binding that listens for "BCMoney" does not refresh if "bCMoney" is sent. RaiseEvent
        ''' with no handlers attached raises nothing, so setting values before any screen binds has
        ''' no effect beyond storing them.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One inpatient billing line, returned inside ZYQDList.info. Its sixteen elements are read in
    ''' Order 0 to 15, so inserting a property in the middle means renumbering every later member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DBQDInfo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Decimal is a value type and starts at 0. If the ID element is absent, the record keeps 0
        ''' and cannot be told apart from one whose ID really is 0.
        ''' </summary>
        Private idField As Decimal
        
        Private allNumberField As String
        
        ''' <summary>
        ''' Amounts are held as the text received, and nothing here parses them. Adding "12.50" and
        ''' "3.00" therefore needs each string converted first, with Nothing or non-numeric text
        ''' handled by the caller.
        ''' </summary>
        Private allMoneyField As String
        
        Private bCMoneyField As String
        
        Private sPMoneyField As String
        
        ''' <summary>
        ''' This is text, not a date, and no format is imposed. Any date comparison must parse the
        ''' string first.
        ''' </summary>
        Private loginDateField As String
        
        Private reasonField As String
        
        Private dlbField As String
        
        Private xmNameField As String
        
        ''' <summary>
        ''' zyID follows the same rule: absent in the XML means 0, not Nothing.
        ''' </summary>
        Private zyIDField As Decimal
        
        Private doctorNameField As String
        
        Private zdjbField As String
        
        Private lbcodeField As String
        
        Private hisCodeField As String
        
        Private zFBLField As String
        
        Private xmIDField As String
        
        ''' <summary>
        ''' No ElementName is given, so the element name is the property name exactly as spelled
        ''' here. ID, BCMoney, SPMoney and ZFBL appear in the XML with that casing, and renaming a
        ''' property renames its element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property ID() As Decimal
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("ID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property allNumber() As String
            Get
                Return Me.allNumberField
            End Get
            Set
                Me.allNumberField = value
                Me.RaisePropertyChanged("allNumber")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property allMoney() As String
            Get
                Return Me.allMoneyField
            End Get
            Set
                Me.allMoneyField = value
                Me.RaisePropertyChanged("allMoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property BCMoney() As String
            Get
                Return Me.bCMoneyField
            End Get
            Set
                Me.bCMoneyField = value
                Me.RaisePropertyChanged("BCMoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
        Public Property SPMoney() As String
            Get
                Return Me.sPMoneyField
            End Get
            Set
                Me.sPMoneyField = value
                Me.RaisePropertyChanged("SPMoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
        Public Property loginDate() As String
            Get
                Return Me.loginDateField
            End Get
            Set
                Me.loginDateField = value
                Me.RaisePropertyChanged("loginDate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)> _
        Public Property reason() As String
            Get
                Return Me.reasonField
            End Get
            Set
                Me.reasonField = value
                Me.RaisePropertyChanged("reason")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)> _
        Public Property dlb() As String
            Get
                Return Me.dlbField
            End Get
            Set
                Me.dlbField = value
                Me.RaisePropertyChanged("dlb")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)> _
        Public Property xmName() As String
            Get
                Return Me.xmNameField
            End Get
            Set
                Me.xmNameField = value
                Me.RaisePropertyChanged("xmName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)> _
        Public Property zyID() As Decimal
            Get
                Return Me.zyIDField
            End Get
            Set
                Me.zyIDField = value
                Me.RaisePropertyChanged("zyID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)> _
        Public Property doctorName() As String
            Get
                Return Me.doctorNameField
            End Get
            Set
                Me.doctorNameField = value
                Me.RaisePropertyChanged("doctorName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)> _
        Public Property zdjb() As String
            Get
                Return Me.zdjbField
            End Get
            Set
                Me.zdjbField = value
                Me.RaisePropertyChanged("zdjb")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)> _
        Public Property lbcode() As String
            Get
                Return Me.lbcodeField
            End Get
            Set
                Me.lbcodeField = value
                Me.RaisePropertyChanged("lbcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)> _
        Public Property hisCode() As String
            Get
                Return Me.hisCodeField
            End Get
            Set
                Me.hisCodeField = value
                Me.RaisePropertyChanged("hisCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)> _
        Public Property ZFBL() As String
            Get
                Return Me.zFBLField
            End Get
            Set
                Me.zFBLField = value
                Me.RaisePropertyChanged("ZFBL")
            End Set
        End Property
        
        ''' <summary>
        ''' xmID is a String while zyID and ID are Decimal, so these identifiers cannot be compared
        ''' to one another without conversion.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)> _
        Public Property xmID() As String
            Get
                Return Me.xmIDField
            End Get
            Set
                Me.xmIDField = value
                Me.RaisePropertyChanged("xmID")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so only this class and subclasses raise the event. Every setter above passes
        ''' its own property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as ZYList, with info holding DBQDInfo entries. An empty result and an absent one
    ''' both need handling by callers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ZYQDList
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private falseMessageField As String
        
        Private infoField() As DBQDInfo
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property falseMessage() As String
            Get
                Return Me.falseMessageField
            End Get
            Set
                Me.falseMessageField = value
                Me.RaisePropertyChanged("falseMessage")
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapper element info contains one DBQDInfo child per billing line. The field stays
        ''' Nothing until set or read.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)> _
        Public Property info() As DBQDInfo()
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
    ''' Short hospital entry used by the grade list. Unlike HospitalInfo, its ID is a String, so a
    ''' missing ID reads back as Nothing rather than 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class HospitalDJInfo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private idField As String
        
        Private hospitalNameField As String
        
        Private hospitalDJField As String
        
        Private whetherDINGField As String
        
        Private areaCodeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property ID() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("ID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property hospitalName() As String
            Get
                Return Me.hospitalNameField
            End Get
            Set
                Me.hospitalNameField = value
                Me.RaisePropertyChanged("hospitalName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property hospitalDJ() As String
            Get
                Return Me.hospitalDJField
            End Get
            Set
                Me.hospitalDJField = value
                Me.RaisePropertyChanged("hospitalDJ")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property whetherDING() As String
            Get
                Return Me.whetherDINGField
            End Get
            Set
                Me.whetherDINGField = value
                Me.RaisePropertyChanged("whetherDING")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
        Public Property areaCode() As String
            Get
                Return Me.areaCodeField
            End Get
            Set
                Me.areaCodeField = value
                Me.RaisePropertyChanged("areaCode")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapper for the grade list: falseMessage first, then the HospitalDJInfo array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class HospitalDJ
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private falseMessageField As String
        
        Private infoField() As HospitalDJInfo
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property falseMessage() As String
            Get
                Return Me.falseMessageField
            End Get
            Set
                Me.falseMessageField = value
                Me.RaisePropertyChanged("falseMessage")
            End Set
        End Property
        
        ''' <summary>
        ''' Children of this element are HospitalDJInfo entries. Callers must allow for Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)> _
        Public Property info() As HospitalDJInfo()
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
    ''' Full hospital record with fourteen elements in Order 0 to 13. hospitalDJ and whetherDING sit
    ''' at positions 3 and 6 here but at 2 and 3 in HospitalDJInfo, so code copying between the two
    ''' types must go by property name, not by position.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class HospitalInfo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private idField As Decimal
        
        Private hospitalNameField As String
        
        Private hospitalLevelField As String
        
        Private hospitalDJField As String
        
        Private beginTimeField As String
        
        Private endTimeField As String
        
        Private whetherDINGField As String
        
        Private areaCodeField As String
        
        Private contactsField As String
        
        Private phoneField As String
        
        Private mobilephoneField As String
        
        Private addressField As String
        
        Private natureField As String
        
        Private profit_natureField As String
        
        ''' <summary>
        ''' An absent ID element leaves 0 here, while HospitalDJInfo.ID would be Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property ID() As Decimal
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("ID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property hospitalName() As String
            Get
                Return Me.hospitalNameField
            End Get
            Set
                Me.hospitalNameField = value
                Me.RaisePropertyChanged("hospitalName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property hospitalLevel() As String
            Get
                Return Me.hospitalLevelField
            End Get
            Set
                Me.hospitalLevelField = value
                Me.RaisePropertyChanged("hospitalLevel")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property hospitalDJ() As String
            Get
                Return Me.hospitalDJField
            End Get
            Set
                Me.hospitalDJField = value
                Me.RaisePropertyChanged("hospitalDJ")
            End Set
        End Property
        
        ''' <summary>
        ''' beginTime and endTime are plain strings. Nothing here checks their format or that one
        ''' precedes the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
        Public Property beginTime() As String
            Get
                Return Me.beginTimeField
            End Get
            Set
                Me.beginTimeField = value
                Me.RaisePropertyChanged("beginTime")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
        Public Property endTime() As String
            Get
                Return Me.endTimeField
            End Get
            Set
                Me.endTimeField = value
                Me.RaisePropertyChanged("endTime")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)> _
        Public Property whetherDING() As String
            Get
                Return Me.whetherDINGField
            End Get
            Set
                Me.whetherDINGField = value
                Me.RaisePropertyChanged("whetherDING")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)> _
        Public Property areaCode() As String
            Get
                Return Me.areaCodeField
            End Get
            Set
                Me.areaCodeField = value
                Me.RaisePropertyChanged("areaCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)> _
        Public Property contacts() As String
            Get
                Return Me.contactsField
            End Get
            Set
                Me.contactsField = value
                Me.RaisePropertyChanged("contacts")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)> _
        Public Property phone() As String
            Get
                Return Me.phoneField
            End Get
            Set
                Me.phoneField = value
                Me.RaisePropertyChanged("phone")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)> _
        Public Property mobilephone() As String
            Get
                Return Me.mobilephoneField
            End Get
            Set
                Me.mobilephoneField = value
                Me.RaisePropertyChanged("mobilephone")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)> _
        Public Property address() As String
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
                Me.RaisePropertyChanged("address")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)> _
        Public Property nature() As String
            Get
                Return Me.natureField
            End Get
            Set
                Me.natureField = value
                Me.RaisePropertyChanged("nature")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)> _
        Public Property profit_nature() As String
            Get
                Return Me.profit_natureField
            End Get
            Set
                Me.profit_natureField = value
                Me.RaisePropertyChanged("profit_nature")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapper for the hospital detail list: falseMessage first, then the HospitalInfo array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class HospitalList
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private falseMessageField As String
        
        Private infoField() As HospitalInfo
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property falseMessage() As String
            Get
                Return Me.falseMessageField
            End Get
            Set
                Me.falseMessageField = value
                Me.RaisePropertyChanged("falseMessage")
            End Set
        End Property
        
        ''' <summary>
        ''' Children of this element are HospitalInfo entries. Callers must allow for Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)> _
        Public Property info() As HospitalInfo()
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
    
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ZDCMZ
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private falsemessageField As String
        
        Private xeField As String
        
        Private ybcField As String
        
        ''' <summary>
        ''' XmlSerializer writes and reads these elements in Order sequence: falsemessage, xe, then
        ''' ybc. Once one member has an Order value, every serialized member must have one, or
        ''' XmlSerializer throws when it builds the serializer.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property falsemessage() As String
            Get
                Return Me.falsemessageField
            End Get
            Set
                Me.falsemessageField = value
                ' The string passed must match the property name exactly. Binding compares it by
                ' name, and a mismatch leaves the bound control stale.
                Me.RaisePropertyChanged("falsemessage")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property xe() As String
            Get
                Return Me.xeField
            End Get
            Set
                Me.xeField = value
                Me.RaisePropertyChanged("xe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property ybc() As String
            Get
                Return Me.ybcField
            End Get
            Set
                Me.ybcField = value
                Me.RaisePropertyChanged("ybc")
            End Set
        End Property
        
        ''' <summary>
        ''' During deserialization XmlSerializer fills the object through these setters. The event
        ''' fires then, but nothing is usually subscribed yet.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In Visual Basic, RaiseEvent does nothing when no handler is attached, so no null
            ' check is needed here.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Settlement result type. Each amount is carried as a String exactly as the service sends it.
    ''' Nothing here parses, rounds or checks it, so callers must handle empty, null or non-numeric
    ''' text themselves.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ZDFUHEReturn
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A null String is left out of the XML when serialized, because IsNullable is not set. On
        ''' read, a missing element leaves the field Nothing.
        ''' </summary>
        Private falsemessageField As String
        
        Private truemessageField As String
        
        Private zdzfyField As String
        
        Private zdbcfyField As String
        
        Private zdzffyField As String
        
        Private zfyField As String
        
        Private zyfzfField As String
        
        Private bcfyField As String
        
        Private zffyField As String
        
        ''' <summary>
        ''' Element order here is falsemessage, truemessage, zdzfy, zdbcfy, zdzffy, zfy, zyfzf,
        ''' bcfy, zffy. Inserting a member means renumbering the following Order values to keep the
        ''' sequence the service expects.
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
        
        ''' <summary>
        ''' Both falsemessage and truemessage can arrive. This class does not enforce that only one
        ''' is set.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property zdzfy() As String
            Get
                Return Me.zdzfyField
            End Get
            Set
                Me.zdzfyField = value
                Me.RaisePropertyChanged("zdzfy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property zdbcfy() As String
            Get
                Return Me.zdbcfyField
            End Get
            Set
                Me.zdbcfyField = value
                Me.RaisePropertyChanged("zdbcfy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property zdzffy() As String
            Get
                Return Me.zdzffyField
            End Get
            Set
                Me.zdzffyField = value
                Me.RaisePropertyChanged("zdzffy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property zfy() As String
            Get
                Return Me.zfyField
            End Get
            Set
                Me.zfyField = value
                Me.RaisePropertyChanged("zfy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property zyfzf() As String
            Get
                Return Me.zyfzfField
            End Get
            Set
                Me.zyfzfField = value
                Me.RaisePropertyChanged("zyfzf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property bcfy() As String
            Get
                Return Me.bcfyField
            End Get
            Set
                Me.bcfyField = value
                Me.RaisePropertyChanged("bcfy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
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
    ''' Selection-list entry. It is serialized as ID followed by choose.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ZDQD
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private idField As String
        
        Private chooseField As String
        
        ''' <summary>
        ''' The element name is "ID" in upper case while the backing field is idField. XML names are
        ''' case-sensitive, so the property name, not the field name, decides the match.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ID() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                ' This must stay "ID" to match the property name, not the field name.
                Me.RaisePropertyChanged("ID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property choose() As String
            Get
                Return Me.chooseField
            End Get
            Set
                Me.chooseField = value
                Me.RaisePropertyChanged("choose")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The zffy element here belongs only to nhzf. Its name being shared with ZDFUHEReturn.zffy
    ''' does not link the two types.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class nhzf
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private falsemessageField As String
        
        Private zffyField As String
        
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
    ''' This type carries fourteen ordered elements, from falsemessage at Order 0 to fhshiji at
    ''' Order 13. Every value, including the time fields lrshijian, jzshiji and fhshiji, is kept as
    ''' text.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class MZPZ
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' falsemessage comes first at Order 0 in every response type that has it, so it is read
        ''' before the data fields.
        ''' </summary>
        Private falsemessageField As String
        
        Private mzidField As String
        
        Private personcodeField As String
        
        Private personnameField As String
        
        Private mzzdField As String
        
        Private dizhiField As String
        
        Private lryyField As String
        
        Private zfyField As String
        
        Private fzffyField As String
        
        Private jtxzField As String
        
        Private lrshijianField As String
        
        Private bcjeField As String
        
        Private jzshijiField As String
        
        Private fhshijiField As String
        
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
        Public Property mzid() As String
            Get
                Return Me.mzidField
            End Get
            Set
                Me.mzidField = value
                Me.RaisePropertyChanged("mzid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property personcode() As String
            Get
                Return Me.personcodeField
            End Get
            Set
                Me.personcodeField = value
                Me.RaisePropertyChanged("personcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property personname() As String
            Get
                Return Me.personnameField
            End Get
            Set
                Me.personnameField = value
                Me.RaisePropertyChanged("personname")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property mzzd() As String
            Get
                Return Me.mzzdField
            End Get
            Set
                Me.mzzdField = value
                Me.RaisePropertyChanged("mzzd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property dizhi() As String
            Get
                Return Me.dizhiField
            End Get
            Set
                Me.dizhiField = value
                Me.RaisePropertyChanged("dizhi")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property lryy() As String
            Get
                Return Me.lryyField
            End Get
            Set
                Me.lryyField = value
                Me.RaisePropertyChanged("lryy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property zfy() As String
            Get
                Return Me.zfyField
            End Get
            Set
                Me.zfyField = value
                Me.RaisePropertyChanged("zfy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property fzffy() As String
            Get
                Return Me.fzffyField
            End Get
            Set
                Me.fzffyField = value
                Me.RaisePropertyChanged("fzffy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property jtxz() As String
            Get
                Return Me.jtxzField
            End Get
            Set
                Me.jtxzField = value
                Me.RaisePropertyChanged("jtxz")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property lrshijian() As String
            Get
                Return Me.lrshijianField
            End Get
            Set
                Me.lrshijianField = value
                Me.RaisePropertyChanged("lrshijian")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property bcje() As String
            Get
                Return Me.bcjeField
            End Get
            Set
                Me.bcjeField = value
                Me.RaisePropertyChanged("bcje")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property jzshiji() As String
            Get
                Return Me.jzshijiField
            End Get
            Set
                Me.jzshijiField = value
                Me.RaisePropertyChanged("jzshiji")
            End Set
        End Property
        
        ''' <summary>
        ''' fhshiji is the last element at Order 13. A new member must take Order 14 or later,
        ''' unless the service's sequence places it elsewhere.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property fhshiji() As String
            Get
                Return Me.fhshijiField
            End Get
            Set
                Me.fhshijiField = value
                Me.RaisePropertyChanged("fhshiji")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    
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
    
    
    ''' <summary>
    ''' Reply record whose error list holds MZQDErrorPB items. MZQDRetrun below has the same five
    ''' members in the same order but holds MZQDError items, so a change to one is not carried to
    ''' the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class MZQDRetrunPB
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private falsemessageField As String
        
        Private qderrorField() As MZQDErrorPB
        
        Private truemessageField As String
        
        Private bcFundField() As Decimal
        
        Private idField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Once any member has an Order, XmlSerializer requires every serialised member of the
        ''' class to have one. The numbers fix the element sequence in the XML, so a new member
        ''' needs its own number and the existing sequence must stay as it is.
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
        
        ''' <summary>
        ''' XmlArray writes a qderror wrapper with one child per item. A Nothing array omits the
        ''' wrapper, an empty array writes an empty wrapper, and an absent wrapper on reading leaves
        ''' this property Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property qderror() As MZQDErrorPB()
            Get
                Return Me.qderrorField
            End Get
            Set
                Me.qderrorField = value
                Me.RaisePropertyChanged("qderror")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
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
        ''' Each amount is written as its own child element under the bcFund wrapper. Changing an
        ''' item inside the array raises no PropertyChanged; only assigning a new array does.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=3)>  _
        Public Property bcFund() As Decimal()
            Get
                Return Me.bcFundField
            End Get
            Set
                Me.bcFundField = value
                Me.RaisePropertyChanged("bcFund")
            End Set
        End Property
        
        ''' <summary>
        ''' With IsNullable true, an id of Nothing is still written, as an empty element carrying
        ''' xsi:nil="true", rather than left out. A nil element reads back as Nothing, so callers
        ''' must test HasValue first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property id() As System.Nullable(Of Decimal)
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("id")
            End Set
        End Property
        
        ''' <summary>
        ''' The class is Serializable and the event's backing field is not excluded. Binary
        ''' serialisation therefore also tries to serialise every subscribed handler's target, and
        ''' throws if that target is not serializable. XmlSerializer ignores the event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter calls this even when the value is unchanged, so listeners get one
        ''' notification per assignment, including those XmlSerializer makes while reading a reply.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the backing delegate to a local first means a handler removed on another
            ' thread between the test and the call cannot cause a NullReferenceException.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Itemised line. Same members and order as MZTCZMXInfo except hisID, which is String here and
    ''' Object there.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class MZTCZMXInfoPB
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Decimal cannot be Nothing, so an unset amount or id is written as 0. A missing element
        ''' on reading also leaves 0, so 0 and absent cannot be told apart.
        ''' </summary>
        Private idField As Decimal
        
        Private hisIDField As String
        
        Private allNumberField As Decimal
        
        Private allPriceField As Decimal
        
        Private lbCodeField As String
        
        Private dlbField As String
        
        Private bcMoneyField As Decimal
        
        Private medIDField As Decimal
        
        Private itemIDField As Decimal
        
        Private wcIDField As Decimal
        
        Private reasonField As String
        
        ''' <summary>
        ''' The element is "ID" in capitals, while the reply records use lowercase "id". XML names
        ''' are case-sensitive, so changing either casing changes which element is read or written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ID() As Decimal
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                ' The string passed here must match the property name exactly, because listeners
                ' look the property up by this name after a rename.
                Me.RaisePropertyChanged("ID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property hisID() As String
            Get
                Return Me.hisIDField
            End Get
            Set
                Me.hisIDField = value
                Me.RaisePropertyChanged("hisID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property allNumber() As Decimal
            Get
                Return Me.allNumberField
            End Get
            Set
                Me.allNumberField = value
                Me.RaisePropertyChanged("allNumber")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property allPrice() As Decimal
            Get
                Return Me.allPriceField
            End Get
            Set
                Me.allPriceField = value
                Me.RaisePropertyChanged("allPrice")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property lbCode() As String
            Get
                Return Me.lbCodeField
            End Get
            Set
                Me.lbCodeField = value
                Me.RaisePropertyChanged("lbCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property dlb() As String
            Get
                Return Me.dlbField
            End Get
            Set
                Me.dlbField = value
                Me.RaisePropertyChanged("dlb")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property bcMoney() As Decimal
            Get
                Return Me.bcMoneyField
            End Get
            Set
                Me.bcMoneyField = value
                Me.RaisePropertyChanged("bcMoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property medID() As Decimal
            Get
                Return Me.medIDField
            End Get
            Set
                Me.medIDField = value
                Me.RaisePropertyChanged("medID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property itemID() As Decimal
            Get
                Return Me.itemIDField
            End Get
            Set
                Me.itemIDField = value
                Me.RaisePropertyChanged("itemID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property wcID() As Decimal
            Get
                Return Me.wcIDField
            End Get
            Set
                Me.wcIDField = value
                Me.RaisePropertyChanged("wcID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property reason() As String
            Get
                Return Me.reasonField
            End Get
            Set
                Me.reasonField = value
                Me.RaisePropertyChanged("reason")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Record with eighteen ordered members, the last being its MZTCZMXInfoPB lines. XML must use
    ''' the tempuri.org namespace or these members are not matched.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class MZTCZInfoPB
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like every Decimal below it, this is always written and defaults to 0 when unset or
        ''' missing from the XML.
        ''' </summary>
        Private idField As Decimal
        
        Private personIDField As Decimal
        
        Private personNameField As String
        
        Private jzTypeField As String
        
        Private jzHospitalIDField As Decimal
        
        Private ksIDField As Decimal
        
        Private doctorNameField As String
        
        ''' <summary>
        ''' Date is a value type, so an unset date is still written, as 0001-01-01T00:00:00. The
        ''' value's Kind decides whether a UTC marker or an offset appears in the XML.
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
        
        Private qdInfoField() As MZTCZMXInfoPB
        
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
        ''' The lines are written as child elements of a qdInfo wrapper. Editing a line already in
        ''' the array notifies only that line's listeners, not this record's.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=17)>  _
        Public Property qdInfo() As MZTCZMXInfoPB()
            Get
                Return Me.qdInfoField
            End Get
            Set
                Me.qdInfoField = value
                Me.RaisePropertyChanged("qdInfo")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Error entry used by MZQDRetrun. The bl value is a Decimal, so it reads 0 when the element is
    ''' absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class MZQDError
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Declared as Object, so the serialiser writes an xsi:type attribute naming the runtime
        ''' type. Assigning a type it cannot map makes serialisation throw
        ''' InvalidOperationException. On reading, an element without xsi:type comes back as an
        ''' XmlNode array, not a string.
        ''' </summary>
        Private hisQDIDField As Object
        
        Private errorField As String
        
        Private blField As Decimal
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property hisQDID() As Object
            Get
                Return Me.hisQDIDField
            End Get
            Set
                Me.hisQDIDField = value
                Me.RaisePropertyChanged("hisQDID")
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets let the VB keyword Error serve as a property name. The XML element and the
        ''' notification name stay lowercase "error".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property [error]() As String
            Get
                Return Me.errorField
            End Get
            Set
                Me.errorField = value
                Me.RaisePropertyChanged("error")
            End Set
        End Property
        
        ''' <summary>
        ''' Always written, since a Decimal has no Nothing; 0 is the value for an unset field.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property bl() As Decimal
            Get
                Return Me.blField
            End Get
            Set
                Me.blField = value
                Me.RaisePropertyChanged("bl")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Same five members and order as MZQDRetrunPB; only the error item type differs. Its elements
    ''' are read and written in the tempuri.org namespace, like every type here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class MZQDRetrun
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private falsemessageField As String
        
        Private qderrorField() As MZQDError
        
        Private truemessageField As String
        
        Private bcFundField() As Decimal
        
        Private idField As System.Nullable(Of Decimal)
        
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
        ''' Same wrapper rules as MZQDRetrunPB.qderror: Nothing omits the element, an empty array
        ''' writes an empty one. Items here are MZQDError, not MZQDErrorPB.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property qderror() As MZQDError()
            Get
                Return Me.qderrorField
            End Get
            Set
                Me.qderrorField = value
                Me.RaisePropertyChanged("qderror")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property truemessage() As String
            Get
                Return Me.truemessageField
            End Get
            Set
                Me.truemessageField = value
                Me.RaisePropertyChanged("truemessage")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=3)>  _
        Public Property bcFund() As Decimal()
            Get
                Return Me.bcFundField
            End Get
            Set
                Me.bcFundField = value
                Me.RaisePropertyChanged("bcFund")
            End Set
        End Property
        
        ''' <summary>
        ''' An id of Nothing is written as an xsi:nil element, not omitted. A nil or absent element
        ''' leaves Nothing, so check HasValue before reading the value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property id() As System.Nullable(Of Decimal)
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
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Itemised line matching MZTCZMXInfoPB except hisID, typed Object. Keep the Order numbers of
    ''' both classes in step if a member is added to either.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class MZTCZMXInfo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' As in MZTCZMXInfoPB, every Decimal member is always written and defaults to 0 when unset
        ''' or missing.
        ''' </summary>
        Private idField As Decimal
        
        ''' <summary>
        ''' Object here, while MZTCZMXInfoPB.hisID is String. The same xsi:type rules as
        ''' MZQDError.hisQDID apply, so this value's runtime type depends on the incoming XML.
        ''' </summary>
        Private hisIDField As Object
        
        Private allNumberField As Decimal
        
        Private allPriceField As Decimal
        
        Private lbCodeField As String
        
        Private dlbField As String
        
        Private bcMoneyField As Decimal
        
        Private medIDField As Decimal
        
        Private itemIDField As Decimal
        
        Private wcIDField As Decimal
        
        Private reasonField As String
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property hisID() As Object
            Get
                Return Me.hisIDField
            End Get
            Set
                Me.hisIDField = value
                Me.RaisePropertyChanged("hisID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property allNumber() As Decimal
            Get
                Return Me.allNumberField
            End Get
            Set
                Me.allNumberField = value
                Me.RaisePropertyChanged("allNumber")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property allPrice() As Decimal
            Get
                Return Me.allPriceField
            End Get
            Set
                Me.allPriceField = value
                Me.RaisePropertyChanged("allPrice")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property lbCode() As String
            Get
                Return Me.lbCodeField
            End Get
            Set
                Me.lbCodeField = value
                Me.RaisePropertyChanged("lbCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property dlb() As String
            Get
                Return Me.dlbField
            End Get
            Set
                Me.dlbField = value
                Me.RaisePropertyChanged("dlb")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property bcMoney() As Decimal
            Get
                Return Me.bcMoneyField
            End Get
            Set
                Me.bcMoneyField = value
                Me.RaisePropertyChanged("bcMoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property medID() As Decimal
            Get
                Return Me.medIDField
            End Get
            Set
                Me.medIDField = value
                Me.RaisePropertyChanged("medID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property itemID() As Decimal
            Get
                Return Me.itemIDField
            End Get
            Set
                Me.itemIDField = value
                Me.RaisePropertyChanged("itemID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property wcID() As Decimal
            Get
                Return Me.wcIDField
            End Get
            Set
                Me.wcIDField = value
                Me.RaisePropertyChanged("wcID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property reason() As String
            Get
                Return Me.reasonField
            End Get
            Set
                Me.reasonField = value
                Me.RaisePropertyChanged("reason")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    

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

    
    ''' <summary>
    ''' One reimbursement summary row as XmlSerializer reads it from the service. Element names come
    ''' straight from the property names, and their sequence comes from the Order values. Renaming
    ''' or renumbering a property therefore changes what the service must send. Hand edits here are
    ''' replaced whenever this service reference is regenerated.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BCInfo1
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' All amounts and dates are held as the text received. Nothing here parses or checks them,
        ''' so callers must convert them before adding or comparing amounts.
        ''' </summary>
        Private personcodeField As String
        
        Private personnameField As String
        
        Private shdateField As String
        
        Private zytotalmoneyField As String
        
        Private zffyField As String
        
        Private sqmoneyField As String
        
        Private spfzfField As String
        
        Private bcmoneyField As String
        
        Private zjreasonField As String
        
        ''' <summary>
        ''' Once any member carries an Order, XmlSerializer requires every serialized member to
        ''' carry one. A new property without Order makes the serializer throw when it is created.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property personcode() As String
            Get
                Return Me.personcodeField
            End Get
            Set
                Me.personcodeField = value
                ' The event fires on every set, even when the same value is assigned again. It
                ' also fires for each assignment made while deserializing.
                Me.RaisePropertyChanged("personcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property personname() As String
            Get
                Return Me.personnameField
            End Get
            Set
                Me.personnameField = value
                Me.RaisePropertyChanged("personname")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property shdate() As String
            Get
                Return Me.shdateField
            End Get
            Set
                Me.shdateField = value
                Me.RaisePropertyChanged("shdate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property zytotalmoney() As String
            Get
                Return Me.zytotalmoneyField
            End Get
            Set
                Me.zytotalmoneyField = value
                Me.RaisePropertyChanged("zytotalmoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property zffy() As String
            Get
                Return Me.zffyField
            End Get
            Set
                Me.zffyField = value
                Me.RaisePropertyChanged("zffy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property sqmoney() As String
            Get
                Return Me.sqmoneyField
            End Get
            Set
                Me.sqmoneyField = value
                Me.RaisePropertyChanged("sqmoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property spfzf() As String
            Get
                Return Me.spfzfField
            End Get
            Set
                Me.spfzfField = value
                Me.RaisePropertyChanged("spfzf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property bcmoney() As String
            Get
                Return Me.bcmoneyField
            End Get
            Set
                Me.bcmoneyField = value
                Me.RaisePropertyChanged("bcmoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property zjreason() As String
            Get
                Return Me.zjreasonField
            End Get
            Set
                Me.zjreasonField = value
                Me.RaisePropertyChanged("zjreason")
            End Set
        End Property
        
        ''' <summary>
        ''' The class is Serializable and this event's backing delegate is not marked NonSerialized.
        ''' Binary serialization therefore also tries to serialize every attached handler.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed. The
            ' name passed in must match the property name exactly, or bound controls will not
            ' refresh.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This shares personcode, personname, zytotalmoney, zffy and sqmoney with BCInfo1, but the two
    ''' types are not interchangeable. BCInfo0 carries fhdate and bcremark in place of shdate,
    ''' spfzf, bcmoney and zjreason, and its Order numbers run 0 to 6 instead of 0 to 8.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BCInfo0
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private personcodeField As String
        
        Private personnameField As String
        
        Private fhdateField As String
        
        Private zytotalmoneyField As String
        
        Private zffyField As String
        
        Private sqmoneyField As String
        
        Private bcremarkField As String
        
        ''' <summary>
        ''' Orders 0, 1, 3, 4 and 5 hold the same element names as in BCInfo1. Order 2 differs:
        ''' fhdate here, shdate there.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property personcode() As String
            Get
                Return Me.personcodeField
            End Get
            Set
                Me.personcodeField = value
                Me.RaisePropertyChanged("personcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property personname() As String
            Get
                Return Me.personnameField
            End Get
            Set
                Me.personnameField = value
                Me.RaisePropertyChanged("personname")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property fhdate() As String
            Get
                Return Me.fhdateField
            End Get
            Set
                Me.fhdateField = value
                Me.RaisePropertyChanged("fhdate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property zytotalmoney() As String
            Get
                Return Me.zytotalmoneyField
            End Get
            Set
                Me.zytotalmoneyField = value
                Me.RaisePropertyChanged("zytotalmoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property zffy() As String
            Get
                Return Me.zffyField
            End Get
            Set
                Me.zffyField = value
                Me.RaisePropertyChanged("zffy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property sqmoney() As String
            Get
                Return Me.sqmoneyField
            End Get
            Set
                Me.sqmoneyField = value
                Me.RaisePropertyChanged("sqmoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property bcremark() As String
            Get
                Return Me.bcremarkField
            End Get
            Set
                Me.bcremarkField = value
                Me.RaisePropertyChanged("bcremark")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for the reimbursement query. The falsemessage element comes first, then the
    ''' bci0 list, then the bci1 list. The service must send them in that sequence.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class QueryHospitalBC
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private falsemessageField As String
        
        Private bci0Field() As BCInfo0
        
        Private bci1Field() As BCInfo1
        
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
        ''' XmlArray wraps the items in a bci0 element, and each item is named BCInfo0 by default.
        ''' If the bci0 element is absent, the property stays Nothing rather than an empty array, so
        ''' check for Nothing before looping.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property bci0() As BCInfo0()
            Get
                Return Me.bci0Field
            End Get
            Set
                Me.bci0Field = value
                Me.RaisePropertyChanged("bci0")
            End Set
        End Property
        
        ''' <summary>
        ''' Same rules as bci0: the wrapper is bci1, the items are BCInfo1, and the property is
        ''' Nothing when the wrapper is missing.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=2)>  _
        Public Property bci1() As BCInfo1()
            Get
                Return Me.bci1Field
            End Get
            Set
                Me.bci1Field = value
                Me.RaisePropertyChanged("bci1")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One charge-list line with ten elements, Order 0 to 9. Counts and amounts arrive as text,
    ''' like every other field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class QDInfo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private idField As String
        
        Private allnumberField As String
        
        Private allmoneyField As String
        
        Private logindateField As String
        
        Private operateuseridField As String
        
        Private reasonField As String
        
        Private dlbField As String
        
        Private xmnameField As String
        
        Private onlyidField As String
        
        Private doctornameField As String
        
        ''' <summary>
        ''' The element and the notification are both named ID, after the property, not after
        ''' idField. Renaming the property changes the XML element name.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property allnumber() As String
            Get
                Return Me.allnumberField
            End Get
            Set
                Me.allnumberField = value
                Me.RaisePropertyChanged("allnumber")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property allmoney() As String
            Get
                Return Me.allmoneyField
            End Get
            Set
                Me.allmoneyField = value
                Me.RaisePropertyChanged("allmoney")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property logindate() As String
            Get
                Return Me.logindateField
            End Get
            Set
                Me.logindateField = value
                Me.RaisePropertyChanged("logindate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property operateuserid() As String
            Get
                Return Me.operateuseridField
            End Get
            Set
                Me.operateuseridField = value
                Me.RaisePropertyChanged("operateuserid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property reason() As String
            Get
                Return Me.reasonField
            End Get
            Set
                Me.reasonField = value
                Me.RaisePropertyChanged("reason")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property dlb() As String
            Get
                Return Me.dlbField
            End Get
            Set
                Me.dlbField = value
                Me.RaisePropertyChanged("dlb")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property xmname() As String
            Get
                Return Me.xmnameField
            End Get
            Set
                Me.xmnameField = value
                Me.RaisePropertyChanged("xmname")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property onlyid() As String
            Get
                Return Me.onlyidField
            End Get
            Set
                Me.onlyidField = value
                Me.RaisePropertyChanged("onlyid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property doctorname() As String
            Get
                Return Me.doctornameField
            End Get
            Set
                Me.doctornameField = value
                Me.RaisePropertyChanged("doctorname")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for a patient's charge-list query: falsemessage first, then the qdi list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class QueryPatientQD
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private falsemessageField As String
        
        Private qdiField() As QDInfo
        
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
        ''' Items sit inside a qdi element, each named QDInfo. A missing qdi element leaves this
        ''' Nothing, while an empty one gives a zero-length array.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property qdi() As QDInfo()
            Get
                Return Me.qdiField
            End Get
            Set
                Me.qdiField = value
                Me.RaisePropertyChanged("qdi")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the pair QDID and HQDID. The XML element names keep the property casing, QDID and
    ''' HQDID, even though the backing fields start in lowercase.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ToCode
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private qDIDField As String
        
        Private hQDIDField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property QDID() As String
            Get
                Return Me.qDIDField
            End Get
            Set
                Me.qDIDField = value
                Me.RaisePropertyChanged("QDID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property HQDID() As String
            Get
                Return Me.hQDIDField
            End Get
            Set
                Me.hQDIDField = value
                Me.RaisePropertyChanged("HQDID")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result of uploading charge lists. The elements come in this order: falsemessage, then the
    ''' qderror list, then the tocode list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class QDReturn2
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private falsemessageField As String
        
        Private qderrorField() As QDError
        
        Private tocodeField() As ToCode
        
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
        ''' Items sit inside a qderror element, each named QDError by default. The property is
        ''' Nothing when that element is absent.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property qderror() As QDError()
            Get
                Return Me.qderrorField
            End Get
            Set
                Me.qderrorField = value
                Me.RaisePropertyChanged("qderror")
            End Set
        End Property
        
        ''' <summary>
        ''' Items sit inside a tocode element, each named ToCode. The property is Nothing when that
        ''' element is absent, so check it before reading the pairs.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=2)>  _
        Public Property tocode() As ToCode()
            Get
                Return Me.tocodeField
            End Get
            Set
                Me.tocodeField = value
                Me.RaisePropertyChanged("tocode")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    
    ''' <summary>
    ''' The element names, their Order values and the tempuri.org namespace must all match the
    ''' service's XML exactly. Renaming a property or changing an Order value changes what is sent
    ''' and what is read back. Regenerating the web reference rewrites this file, so hand edits here
    ''' do not last.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class QDError
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private hQDIDField As String
        
        Private errorField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property HQDID() As String
            Get
                Return Me.hQDIDField
            End Get
            Set
                Me.hQDIDField = value
                ' Every assignment raises PropertyChanged, even when the new value equals the old
                ' one. The serializer also sets these properties while reading a reply, so
                ' handlers see one notice per element as an object is filled in.
                Me.RaisePropertyChanged("HQDID")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property [Error]() As String
            Get
                Return Me.errorField
            End Get
            Set
                ' The brackets are there only because Error is a Visual Basic keyword. The XML
                ' element and the change notice both use the bare name "Error".
                Me.errorField = value
                ' The notified name must match the property name exactly for bound controls to
                ' refresh. A misspelled name raises no error; the screen just shows stale data.
                Me.RaisePropertyChanged("Error")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no check for subscribers is
            ' needed before raising.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.SerializableAttribute()>  _
    Public Class QDReturn1
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' falsemessage and truemessage are plain strings. Each stays Nothing when its element is
        ''' missing from the reply, so test for Nothing as well as for empty text.
        ''' </summary>
        Private falsemessageField As String
        
        ''' <summary>
        ''' As an XmlArray, these errors travel inside a qderror wrapper element. A reply without
        ''' the wrapper leaves this Nothing, while an empty wrapper gives a zero-length array, so
        ''' callers must handle both cases.
        ''' </summary>
        Private qderrorField() As QDError
        
        Private truemessageField As String
        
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
        Public Property qderror() As QDError()
            Get
                Return Me.qderrorField
            End Get
            Set
                Me.qderrorField = value
                Me.RaisePropertyChanged("qderror")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class QDInfoClass
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private dLBField As String
        
        ''' <summary>
        ''' hqdid, xmid, count, zfund and happentime are value types. They are therefore always
        ''' written out, even when never set: an unset xmid is sent as 0. An element missing from a
        ''' reply leaves 0 or Date.MinValue, not an absent value.
        ''' </summary>
        Private hqdidField As Integer
        
        Private xmidField As Integer
        
        ''' <summary>
        ''' count and zfund are Decimal, so amounts keep exact decimal digits and avoid binary
        ''' floating-point rounding. For example, 0.10 plus 0.20 is exactly 0.30 here.
        ''' </summary>
        Private countField As Decimal
        
        Private zfundField As Decimal
        
        Private reasonField As String
        
        Private doctorField As String
        
        ''' <summary>
        ''' This Date is written in xs:dateTime text form, and its Kind decides the zone suffix. A
        ''' UTC value gets a Z, a local value gets an offset, and an unspecified value gets neither,
        ''' so the same clock time can be sent three different ways.
        ''' </summary>
        Private happentimeField As Date
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property DLB() As String
            Get
                Return Me.dLBField
            End Get
            Set
                Me.dLBField = value
                Me.RaisePropertyChanged("DLB")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property hqdid() As Integer
            Get
                Return Me.hqdidField
            End Get
            Set
                Me.hqdidField = value
                Me.RaisePropertyChanged("hqdid")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property xmid() As Integer
            Get
                Return Me.xmidField
            End Get
            Set
                Me.xmidField = value
                Me.RaisePropertyChanged("xmid")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property count() As Decimal
            Get
                Return Me.countField
            End Get
            Set
                Me.countField = value
                Me.RaisePropertyChanged("count")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property zfund() As Decimal
            Get
                Return Me.zfundField
            End Get
            Set
                Me.zfundField = value
                Me.RaisePropertyChanged("zfund")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property reason() As String
            Get
                Return Me.reasonField
            End Get
            Set
                Me.reasonField = value
                Me.RaisePropertyChanged("reason")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property doctor() As String
            Get
                Return Me.doctorField
            End Get
            Set
                Me.doctorField = value
                Me.RaisePropertyChanged("doctor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property happentime() As Date
            Get
                Return Me.happentimeField
            End Get
            Set
                Me.happentimeField = value
                Me.RaisePropertyChanged("happentime")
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ValidateInfoClass
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' All three identity values are strings. One left as Nothing is left out of the request
        ''' entirely rather than sent as an empty element.
        ''' </summary>
        Private hACCCODEField As String
        
        Private uIDField As String
        
        Private pERSONCODEField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property HACCCODE() As String
            Get
                Return Me.hACCCODEField
            End Get
            Set
                Me.hACCCODEField = value
                Me.RaisePropertyChanged("HACCCODE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property UID() As String
            Get
                Return Me.uIDField
            End Get
            Set
                Me.uIDField = value
                Me.RaisePropertyChanged("UID")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property PERSONCODE() As String
            Get
                Return Me.pERSONCODEField
            End Get
            Set
                Me.pERSONCODEField = value
                Me.RaisePropertyChanged("PERSONCODE")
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Items2
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private idField As String
        
        Private lBCODEField As String
        
        Private codesField As String
        
        Private xMMCField As String
        
        ''' <summary>
        ''' UPDATE_TIME is text rather than a Date, so it keeps whatever format the service sends
        ''' and is never parsed or checked here.
        ''' </summary>
        Private uPDATE_TIMEField As String
        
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
        Public Property LBCODE() As String
            Get
                Return Me.lBCODEField
            End Get
            Set
                Me.lBCODEField = value
                Me.RaisePropertyChanged("LBCODE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property codes() As String
            Get
                Return Me.codesField
            End Get
            Set
                Me.codesField = value
                Me.RaisePropertyChanged("codes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property XMMC() As String
            Get
                Return Me.xMMCField
            End Get
            Set
                Me.xMMCField = value
                Me.RaisePropertyChanged("XMMC")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property UPDATE_TIME() As String
            Get
                Return Me.uPDATE_TIMEField
            End Get
            Set
                Me.uPDATE_TIMEField = value
                Me.RaisePropertyChanged("UPDATE_TIME")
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
    Public Class InfosI2
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private falsemessageField As String
        
        ''' <summary>
        ''' This info array is also read from a wrapper element. It stays Nothing when the wrapper
        ''' is missing and becomes zero-length when the wrapper is empty.
        ''' </summary>
        Private infoField() As Items2
        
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
        Public Property info() As Items2()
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
    Public Class InfosI1
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private falsemessageField As String
        
        ''' <summary>
        ''' This info holds Items, not Items2, so InfosI1 and InfosI2 are different reply shapes
        ''' even though they share member names. Of the two, only InfosI1 carries pagecount.
        ''' </summary>
        Private infoField() As Items
        
        ''' <summary>
        ''' pagecount is an Integer, so a reply without this element leaves 0. That cannot be told
        ''' apart from a real count of 0.
        ''' </summary>
        Private pagecountField As Integer
        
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
        Public Property info() As Items()
            Get
                Return Me.infoField
            End Get
            Set
                Me.infoField = value
                Me.RaisePropertyChanged("info")
            End Set
        End Property
        
        '''<remarks/>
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
    
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Items
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each of the eleven values below travels as a string element, including price and
        ''' canmodify. Nothing here parses or validates them, so empty or malformed text reaches the
        ''' caller unchanged. The XML namespace in XmlType must match the service's namespace, or
        ''' incoming elements will not bind to this type. Because the class is Partial, added
        ''' members can go in another part of the class so this file can be replaced as a whole.
        ''' </summary>
        Private xmmcField As String
        
        Private idField As String
        
        Private codesField As String
        
        Private xmnhField As String
        
        Private cwnrField As String
        
        Private jjdwField As String
        
        Private remarkField As String
        
        Private lbField As String
        
        Private priceField As String
        
        Private canmodifyField As String
        
        Private blField As String
        
        ''' <summary>
        ''' Visual Basic backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Once any member of a type sets Order, XmlSerializer requires every serialized member to
        ''' set it. Orders 0 to 10 fix the sequence in which elements are written and expected.
        ''' Inserting or reordering a property means renumbering so the sequence still matches the
        ''' service schema.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property xmmc() As String
            Get
                Return Me.xmmcField
            End Get
            Set
                ' The setter has no equality check, so assigning the same value again still raises
                ' PropertyChanged.
                Me.xmmcField = value
                Me.RaisePropertyChanged("xmmc")
            End Set
        End Property
        
        ''' <summary>
        ''' The XML element name is the property name, compared case-sensitively. This one is "ID",
        ''' not "id", and renaming the property changes the element on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ID() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                ' This string must equal the property name exactly, including case. If it differs,
                ' bindings listening for "ID" are never told the value changed.
                Me.RaisePropertyChanged("ID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property codes() As String
            Get
                Return Me.codesField
            End Get
            Set
                Me.codesField = value
                Me.RaisePropertyChanged("codes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property xmnh() As String
            Get
                Return Me.xmnhField
            End Get
            Set
                Me.xmnhField = value
                Me.RaisePropertyChanged("xmnh")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property cwnr() As String
            Get
                Return Me.cwnrField
            End Get
            Set
                Me.cwnrField = value
                Me.RaisePropertyChanged("cwnr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property jjdw() As String
            Get
                Return Me.jjdwField
            End Get
            Set
                Me.jjdwField = value
                Me.RaisePropertyChanged("jjdw")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property remark() As String
            Get
                Return Me.remarkField
            End Get
            Set
                Me.remarkField = value
                Me.RaisePropertyChanged("remark")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property lb() As String
            Get
                Return Me.lbField
            End Get
            Set
                Me.lbField = value
                Me.RaisePropertyChanged("lb")
            End Set
        End Property
        
        ''' <summary>
        ''' Price stays text. A value such as "12.50" must be parsed by the caller with an explicit
        ''' culture, because a culture that uses a comma as its decimal separator reads it
        ''' differently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property price() As String
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
                Me.RaisePropertyChanged("price")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property canmodify() As String
            Get
                Return Me.canmodifyField
            End Get
            Set
                Me.canmodifyField = value
                Me.RaisePropertyChanged("canmodify")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property bl() As String
            Get
                Return Me.blField
            End Get
            Set
                Me.blField = value
                Me.RaisePropertyChanged("bl")
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local before the test. A handler removed on another
            ' thread between the check and the call then cannot cause a NullReferenceException.
            ' With no subscribers the copy is Nothing and nothing is raised.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class InfosI
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class pairs a message with a list of Items. Nothing here ties the two together:
        ''' either may be Nothing, or both may be set. Callers have to inspect both rather than
        ''' infer one from the other.
        ''' </summary>
        Private falsemessageField As String
        
        Private infoField() As Items
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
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
        ''' XmlArray writes a wrapper element named info with one child per entry, each named after
        ''' the element type. A Nothing array omits the wrapper entirely. On reading, a missing
        ''' wrapper leaves info as Nothing, while an empty wrapper yields a zero-length array. Loops
        ''' therefore need a Nothing check first.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property info() As Items()
            Get
                ' The stored array itself is returned. Changing one of its entries raises no
                ' PropertyChanged; only assigning a new array through the setter does.
                Return Me.infoField
            End Get
            Set
                Me.infoField = value
                Me.RaisePropertyChanged("info")
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class SW1
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Two string elements, ID at Order 0 and HisCode at Order 1. Neither is checked for empty
        ''' or duplicate values here.
        ''' </summary>
        Private idField As String
        
        Private hisCodeField As String
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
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
        
        ''' <summary>
        ''' The element name is case-sensitive, so this must stay "HisCode" to match the service.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property HisCode() As String
            Get
                Return Me.hisCodeField
            End Get
            Set
                Me.hisCodeField = value
                Me.RaisePropertyChanged("HisCode")
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class InfosSW1
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This has the same shape as InfosI, but entries are SW1 elements inside the info wrapper.
        ''' The same Nothing-versus-empty rule applies to info.
        ''' </summary>
        Private falsemessageField As String
        
        Private infoField() As SW1
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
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
        ''' A missing info wrapper deserializes as Nothing, not as an empty array.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property info() As SW1()
            Get
                Return Me.infoField
            End Get
            Set
                Me.infoField = value
                Me.RaisePropertyChanged("info")
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class SW
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Eight string elements at Orders 0 to 7. NAME and ID are uppercase element names and must
        ''' stay that way to bind.
        ''' </summary>
        Private nAMEField As String
        
        Private idField As String
        
        Private mlnameField As String
        
        Private dwField As String
        
        Private inpriceField As String
        
        Private outpriceField As String
        
        Private productorField As String
        
        Private blField As String
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property NAME() As String
            Get
                Return Me.nAMEField
            End Get
            Set
                Me.nAMEField = value
                Me.RaisePropertyChanged("NAME")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ID() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("ID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property mlname() As String
            Get
                Return Me.mlnameField
            End Get
            Set
                Me.mlnameField = value
                Me.RaisePropertyChanged("mlname")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property dw() As String
            Get
                Return Me.dwField
            End Get
            Set
                Me.dwField = value
                Me.RaisePropertyChanged("dw")
            End Set
        End Property
        
        ''' <summary>
        ''' Inprice and outprice are independent strings. No relationship between them, such as one
        ''' being lower than the other, is enforced here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property inprice() As String
            Get
                Return Me.inpriceField
            End Get
            Set
                Me.inpriceField = value
                Me.RaisePropertyChanged("inprice")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property outprice() As String
            Get
                Return Me.outpriceField
            End Get
            Set
                Me.outpriceField = value
                Me.RaisePropertyChanged("outprice")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property productor() As String
            Get
                Return Me.productorField
            End Get
            Set
                Me.productorField = value
                Me.RaisePropertyChanged("productor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property bl() As String
            Get
                Return Me.blField
            End Get
            Set
                Me.blField = value
                Me.RaisePropertyChanged("bl")
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class InfosSW
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This has the same shape as InfosI, with SW entries inside the info wrapper. Callers
        ''' check falsemessage and info separately.
        ''' </summary>
        Private falsemessageField As String
        
        Private infoField() As SW
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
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
        ''' As with the other lists, an absent wrapper leaves this Nothing after deserialization.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property info() As SW()
            Get
                Return Me.infoField
            End Get
            Set
                Me.infoField = value
                Me.RaisePropertyChanged("info")
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class MedJC
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Thirteen string elements at Orders 0 to 12, with code last at 12. All values are kept as
        ''' text, so a batch number "007" keeps its leading zeros, which converting it to a number
        ''' would drop.
        ''' </summary>
        Private commoditynameField As String
        
        Private medidField As String
        
        Private usualnameField As String
        
        Private jixingField As String
        
        Private guigeField As String
        
        Private inpriceField As String
        
        Private outpriceField As String
        
        Private producerField As String
        
        Private batchnumField As String
        
        Private sellertelField As String
        
        Private remarkField As String
        
        Private blField As String
        
        Private codeField As String
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property commodityname() As String
            Get
                Return Me.commoditynameField
            End Get
            Set
                Me.commoditynameField = value
                Me.RaisePropertyChanged("commodityname")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property medid() As String
            Get
                Return Me.medidField
            End Get
            Set
                Me.medidField = value
                Me.RaisePropertyChanged("medid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property usualname() As String
            Get
                Return Me.usualnameField
            End Get
            Set
                Me.usualnameField = value
                Me.RaisePropertyChanged("usualname")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property jixing() As String
            Get
                Return Me.jixingField
            End Get
            Set
                Me.jixingField = value
                Me.RaisePropertyChanged("jixing")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property guige() As String
            Get
                Return Me.guigeField
            End Get
            Set
                Me.guigeField = value
                Me.RaisePropertyChanged("guige")
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other price fields, this is unparsed text. Its culture and format are left to
        ''' the caller.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property inprice() As String
            Get
                Return Me.inpriceField
            End Get
            Set
                Me.inpriceField = value
                Me.RaisePropertyChanged("inprice")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property outprice() As String
            Get
                Return Me.outpriceField
            End Get
            Set
                Me.outpriceField = value
                Me.RaisePropertyChanged("outprice")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property producer() As String
            Get
                Return Me.producerField
            End Get
            Set
                Me.producerField = value
                Me.RaisePropertyChanged("producer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property batchnum() As String
            Get
                Return Me.batchnumField
            End Get
            Set
                Me.batchnumField = value
                Me.RaisePropertyChanged("batchnum")
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as text, so separators or a leading "+" pass through unchanged. No format is
        ''' enforced.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property sellertel() As String
            Get
                Return Me.sellertelField
            End Get
            Set
                Me.sellertelField = value
                Me.RaisePropertyChanged("sellertel")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property remark() As String
            Get
                Return Me.remarkField
            End Get
            Set
                Me.remarkField = value
                Me.RaisePropertyChanged("remark")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property bl() As String
            Get
                Return Me.blField
            End Get
            Set
                Me.blField = value
                Me.RaisePropertyChanged("bl")
            End Set
        End Property
        
        ''' <summary>
        ''' Code is placed last at Order 12. A new element added after it takes Order 13, while
        ''' inserting one earlier means renumbering every later member.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
                Me.RaisePropertyChanged("code")
            End Set
        End Property
        
        ''' <summary>
        ''' The local copy guards against a handler being removed on another thread between the test
        ''' and the call. When there are no subscribers, nothing is raised.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper holding the service's message text and an array of MedJC items. XmlSerializer
    ''' requires that once one member carries Order, every serialized member does, or it throws
    ''' InvalidOperationException. It also reads the elements in that sequence, so renumbering or
    ''' adding an unordered member breaks the exchange. The type namespace must match the service's
    ''' exactly, or elements go unmatched and stay Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class InfosMJC
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private falsemessageField As String
        
        Private infoField() As MedJC
        
        ''' <summary>
        ''' Order 0 puts the message element ahead of the item array in every reply wrapper here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property falsemessage() As String
            Get
                Return Me.falsemessageField
            End Get
            Set
                Me.falsemessageField = value
                ' The string must equal the property name exactly, or bound controls never
                ' refresh. The event fires on every set, even when the value is unchanged.
                Me.RaisePropertyChanged("falsemessage")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a wrapper element named info, with one child per item named after the item
        ''' type. If the element is absent on read, the property stays Nothing rather than becoming
        ''' an empty array, so callers must test for Nothing before looping.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property info() As MedJC()
            Get
                Return Me.infoField
            End Get
            Set
                Me.infoField = value
                Me.RaisePropertyChanged("info")
            End Set
        End Property
        
        ''' <summary>
        ''' The XmlSerializer fills this object through the property setters, so PropertyChanged
        ''' fires once per element read. With no handler attached yet, those events go nowhere.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so only this class or a subclass can raise the event. RaiseEvent with no
        ''' subscribers does nothing, so a record built before binding raises no error.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One code pair per record, medid first and hismedid second. Swapping the Order values changes
    ''' which wire element lands in which property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Med1
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private medidField As String
        
        Private hismedidField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property medid() As String
            Get
                Return Me.medidField
            End Get
            Set
                Me.medidField = value
                Me.RaisePropertyChanged("medid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property hismedid() As String
            Get
                Return Me.hismedidField
            End Get
            Set
                Me.hismedidField = value
                Me.RaisePropertyChanged("hismedid")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for Med1 items. It follows the same message-then-array layout and ordering
    ''' rules as InfosMJC.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class InfosM1
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private falsemessageField As String
        
        Private infoField() As Med1
        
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
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property info() As Med1()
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
    ''' Catalogue record with twelve text elements in a fixed sequence, 0 to 11. Inserting a field
    ''' means renumbering every later Order value to match the service's sequence.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Med
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private commoditynameField As String
        
        Private medidField As String
        
        Private usualnameField As String
        
        Private jixingField As String
        
        Private guigeField As String
        
        ''' <summary>
        ''' Prices travel as text and are not parsed here. An empty, missing or non-numeric price
        ''' arrives unchanged, and a missing element leaves Nothing.
        ''' </summary>
        Private inpriceField As String
        
        Private outpriceField As String
        
        Private producerField As String
        
        Private batchnumField As String
        
        Private sellertelField As String
        
        Private remarkField As String
        
        Private blField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property commodityname() As String
            Get
                Return Me.commoditynameField
            End Get
            Set
                Me.commoditynameField = value
                Me.RaisePropertyChanged("commodityname")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property medid() As String
            Get
                Return Me.medidField
            End Get
            Set
                Me.medidField = value
                Me.RaisePropertyChanged("medid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property usualname() As String
            Get
                Return Me.usualnameField
            End Get
            Set
                Me.usualnameField = value
                Me.RaisePropertyChanged("usualname")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property jixing() As String
            Get
                Return Me.jixingField
            End Get
            Set
                Me.jixingField = value
                Me.RaisePropertyChanged("jixing")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property guige() As String
            Get
                Return Me.guigeField
            End Get
            Set
                Me.guigeField = value
                Me.RaisePropertyChanged("guige")
            End Set
        End Property
        
        ''' <summary>
        ''' Any numeric conversion must be done by the caller, which needs to handle Nothing and
        ''' culture-specific decimal separators.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property inprice() As String
            Get
                Return Me.inpriceField
            End Get
            Set
                Me.inpriceField = value
                Me.RaisePropertyChanged("inprice")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property outprice() As String
            Get
                Return Me.outpriceField
            End Get
            Set
                Me.outpriceField = value
                Me.RaisePropertyChanged("outprice")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property producer() As String
            Get
                Return Me.producerField
            End Get
            Set
                Me.producerField = value
                Me.RaisePropertyChanged("producer")
            End Set
        End Property
        
        ''' <summary>
        ''' Batch number is kept as text, so leading zeros survive the round trip.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property batchnum() As String
            Get
                Return Me.batchnumField
            End Get
            Set
                Me.batchnumField = value
                Me.RaisePropertyChanged("batchnum")
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as plain text, with no format checked here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property sellertel() As String
            Get
                Return Me.sellertelField
            End Get
            Set
                Me.sellertelField = value
                Me.RaisePropertyChanged("sellertel")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property remark() As String
            Get
                Return Me.remarkField
            End Get
            Set
                Me.remarkField = value
                Me.RaisePropertyChanged("remark")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property bl() As String
            Get
                Return Me.blField
            End Get
            Set
                Me.blField = value
                Me.RaisePropertyChanged("bl")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for Med catalogue records, ordered the same way as the other wrappers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class InfosM
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private falsemessageField As String
        
        Private infoField() As Med
        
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
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property info() As Med()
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
    ''' User record with three text elements in the fixed order u_id, u_name, remark.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Users
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private u_idField As String
        
        Private u_nameField As String
        
        Private remarkField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property u_id() As String
            Get
                Return Me.u_idField
            End Get
            Set
                Me.u_idField = value
                Me.RaisePropertyChanged("u_id")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property u_name() As String
            Get
                Return Me.u_nameField
            End Get
            Set
                Me.u_nameField = value
                Me.RaisePropertyChanged("u_name")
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for Users records. An empty list serializes as an empty info element, while a
    ''' Nothing list writes no info element at all.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class InfosU
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds whatever message text accompanies the reply. Nothing here links its presence to
        ''' whether info is filled.
        ''' </summary>
        Private falsemessageField As String
        
        Private infoField() As Users
        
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
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property info() As Users()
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
    ''' XmlType binds this class to the tempuri.org namespace. Replies whose elements use another
    ''' namespace will not fill its properties. Changes here are overwritten when the service
    ''' reference is regenerated.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class InfosP
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private falsemessageField As String
        
        Private infoField() As PersonInfo
        
        ''' <summary>
        ''' Once one member of this class has an XmlElement Order, XmlSerializer requires an
        ''' explicit Order on every serialized member and throws InvalidOperationException
        ''' otherwise. Order 0 puts falsemessage before info, matching the schema sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property falsemessage() As String
            Get
                Return Me.falsemessageField
            End Get
            Set
                ' The setter raises PropertyChanged on every assignment, even when the new value
                ' equals the old one. Bound controls refresh each time. XmlSerializer also goes
                ' through these setters while reading a reply.
                Me.falsemessageField = value
                ' The string must match the property name exactly. A misspelt name leaves bindings
                ' on falsemessage stale without any error.
                Me.RaisePropertyChanged("falsemessage")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArray writes a wrapper element named info with one child per item. With no item name
        ''' given, each child is named PersonInfo. If the wrapper is absent from the reply, info
        ''' stays Nothing. If the wrapper is present but empty, info is a zero-length array. Handle
        ''' both.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property info() As PersonInfo()
            Get
                Return Me.infoField
            End Get
            Set
                Me.infoField = value
                Me.RaisePropertyChanged("info")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so no Nothing check is needed.
        ''' Handlers run synchronously on the thread that called the setter. When a setter runs off
        ''' the UI thread, a bound Windows Forms control is updated from that thread.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Every member is a String, so nothing here is parsed or range-checked on arrival. Any element
    ''' missing from the reply leaves its property as Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PersonInfo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private personcodeField As String
        
        Private personnameField As String
        
        Private certidField As String
        
        Private sexField As String
        
        Private obdField As String
        
        Private marriagestatusField As String
        
        Private nationField As String
        
        Private healthField As String
        
        Private relationField As String
        
        Private workcropField As String
        
        Private occupationField As String
        
        Private remarkField As String
        
        Private wenhuacodeField As String
        
        Private perattiributeField As String
        
        Private areanameField As String
        
        ''' <summary>
        ''' The 15 elements run from Order 0 (personcode) to Order 14 (areaname). They are written
        ''' in that sequence. Inserting a new property means giving it its own Order and keeping
        ''' every number unique, or XmlSerializer throws when it builds the serializer.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property personcode() As String
            Get
                Return Me.personcodeField
            End Get
            Set
                Me.personcodeField = value
                ' The name passed must equal the property name. Each of the 15 setters in this
                ' class repeats that rule with its own name.
                Me.RaisePropertyChanged("personcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property personname() As String
            Get
                Return Me.personnameField
            End Get
            Set
                Me.personnameField = value
                Me.RaisePropertyChanged("personname")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property certid() As String
            Get
                Return Me.certidField
            End Get
            Set
                Me.certidField = value
                Me.RaisePropertyChanged("certid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property sex() As String
            Get
                Return Me.sexField
            End Get
            Set
                Me.sexField = value
                Me.RaisePropertyChanged("sex")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property obd() As String
            Get
                Return Me.obdField
            End Get
            Set
                Me.obdField = value
                Me.RaisePropertyChanged("obd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property marriagestatus() As String
            Get
                Return Me.marriagestatusField
            End Get
            Set
                Me.marriagestatusField = value
                Me.RaisePropertyChanged("marriagestatus")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property nation() As String
            Get
                Return Me.nationField
            End Get
            Set
                Me.nationField = value
                Me.RaisePropertyChanged("nation")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property health() As String
            Get
                Return Me.healthField
            End Get
            Set
                Me.healthField = value
                Me.RaisePropertyChanged("health")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property relation() As String
            Get
                Return Me.relationField
            End Get
            Set
                Me.relationField = value
                Me.RaisePropertyChanged("relation")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property workcrop() As String
            Get
                Return Me.workcropField
            End Get
            Set
                Me.workcropField = value
                Me.RaisePropertyChanged("workcrop")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property occupation() As String
            Get
                Return Me.occupationField
            End Get
            Set
                Me.occupationField = value
                Me.RaisePropertyChanged("occupation")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property remark() As String
            Get
                Return Me.remarkField
            End Get
            Set
                Me.remarkField = value
                Me.RaisePropertyChanged("remark")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property wenhuacode() As String
            Get
                Return Me.wenhuacodeField
            End Get
            Set
                Me.wenhuacodeField = value
                Me.RaisePropertyChanged("wenhuacode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property perattiribute() As String
            Get
                Return Me.perattiributeField
            End Get
            Set
                Me.perattiributeField = value
                Me.RaisePropertyChanged("perattiribute")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property areaname() As String
            Get
                Return Me.areanameField
            End Get
            Set
                Me.areanameField = value
                Me.RaisePropertyChanged("areaname")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same rule as InfosP: handlers run synchronously on the setter's thread, and RaiseEvent
        ''' with no handlers is a no-op.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class


    ''' <summary>
    ''' Each method forwards to MyBase.Channel and blocks until the reply arrives or the binding's
    ''' timeout elapses. Called from a form's event handler, it freezes the window for that time.
    ''' After a communication failure the client enters the Faulted state and later calls throw.
    ''' Call Abort and create a new ServiceSoapClient rather than reusing it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ServiceSoapClient
        Inherits System.ServiceModel.ClientBase(Of NhInterface.NhService.ServiceSoap)
        Implements NhInterface.NhService.ServiceSoap
        
        ''' <summary>
        ''' This reads the single endpoint configured for the ServiceSoap contract in the
        ''' application configuration. ClientBase throws InvalidOperationException when there are no
        ''' matching endpoints or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' endpointConfigurationName must equal the name attribute of an endpoint element for this
        ''' contract in the configuration. Otherwise construction throws.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The binding and behaviours come from the named configuration endpoint. The address given
        ''' here replaces the configured address, so one configuration entry can point at different
        ''' servers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This overload needs no configuration file. The caller supplies the whole binding and
        ''' address, so settings such as timeouts and message size limits are whatever that binding
        ''' object holds.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The first call on a new client opens the channel. Connection and endpoint errors
        ''' therefore surface here, on the first service method, and not in the constructor.
        ''' </summary>
        Public Function ASN() As String Implements NhInterface.NhService.ServiceSoap.ASN
            Return MyBase.Channel.ASN
        End Function
        
        Public Function CheckHosAccredit1(ByVal HACCCODE As String) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.CheckHosAccredit1
            Return MyBase.Channel.CheckHosAccredit1(HACCCODE)
        End Function
        
        Public Function CheckUser(ByVal UID As String, ByVal HACCCODE As String) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.CheckUser
            Return MyBase.Channel.CheckUser(UID, HACCCODE)
        End Function
        
        Public Function CheckPersonCode(ByVal PERSONCODE As String) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.CheckPersonCode
            Return MyBase.Channel.CheckPersonCode(PERSONCODE)
        End Function
        
        Public Function IsPatient1(ByVal PERSONCODE As String) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.IsPatient1
            Return MyBase.Channel.IsPatient1(PERSONCODE)
        End Function
        
        Public Function QueryPersoninfo(ByVal QUERYCONDITION As String, ByVal QUERYKEY As String) As NhInterface.NhService.InfosP Implements NhInterface.NhService.ServiceSoap.QueryPersoninfo
            Return MyBase.Channel.QueryPersoninfo(QUERYCONDITION, QUERYKEY)
        End Function
        
        Public Function QueryPersoninfo1(ByVal QUERYCONDITION As String, ByVal QUERYKEY As String) As NhInterface.NhService.InfosP Implements NhInterface.NhService.ServiceSoap.QueryPersoninfo1
            Return MyBase.Channel.QueryPersoninfo1(QUERYCONDITION, QUERYKEY)
        End Function
        
        Public Function QueryUsersTable(ByVal HACCCODE As String) As NhInterface.NhService.InfosU Implements NhInterface.NhService.ServiceSoap.QueryUsersTable
            Return MyBase.Channel.QueryUsersTable(HACCCODE)
        End Function
        
        Public Function QueryMed(ByVal HACCCODE As String) As NhInterface.NhService.InfosM Implements NhInterface.NhService.ServiceSoap.QueryMed
            Return MyBase.Channel.QueryMed(HACCCODE)
        End Function
        
        Public Function QueryMed1(ByVal HACCCODE As String) As NhInterface.NhService.InfosM1 Implements NhInterface.NhService.ServiceSoap.QueryMed1
            Return MyBase.Channel.QueryMed1(HACCCODE)
        End Function
        
        Public Function QueryMedJC(ByVal lbcode As String, ByVal HACCCODE As String) As NhInterface.NhService.InfosMJC Implements NhInterface.NhService.ServiceSoap.QueryMedJC
            Return MyBase.Channel.QueryMedJC(lbcode, HACCCODE)
        End Function
        
        Public Function QuerySW(ByVal HACCCODE As String) As NhInterface.NhService.InfosSW Implements NhInterface.NhService.ServiceSoap.QuerySW
            Return MyBase.Channel.QuerySW(HACCCODE)
        End Function
        
        Public Function QuerySW1(ByVal HACCCODE As String) As NhInterface.NhService.InfosSW1 Implements NhInterface.NhService.ServiceSoap.QuerySW1
            Return MyBase.Channel.QuerySW1(HACCCODE)
        End Function
        
        Public Function QueryItem(ByVal HACCCODE As String) As NhInterface.NhService.InfosI Implements NhInterface.NhService.ServiceSoap.QueryItem
            Return MyBase.Channel.QueryItem(HACCCODE)
        End Function
        
        ''' <summary>
        ''' pagenum is passed through unchanged. The client neither validates it nor loops over
        ''' pages, so callers must request each page they need.
        ''' </summary>
        Public Function QueryItem1(ByVal HACCCODE As String, ByVal pagenum As Integer) As NhInterface.NhService.InfosI1 Implements NhInterface.NhService.ServiceSoap.QueryItem1
            Return MyBase.Channel.QueryItem1(HACCCODE, pagenum)
        End Function
        
        Public Function QueryItem2() As NhInterface.NhService.InfosI2 Implements NhInterface.NhService.ServiceSoap.QueryItem2
            Return MyBase.Channel.QueryItem2
        End Function
        
        ''' <summary>
        ''' qdinfo is sent as an array element. A Nothing array and a zero-length array may reach
        ''' the service differently, so pass an empty array when there are no items.
        ''' </summary>
        Public Function WriteQD1(ByVal vinfo As NhInterface.NhService.ValidateInfoClass, ByVal qdinfo() As NhInterface.NhService.QDInfoClass) As NhInterface.NhService.QDReturn1 Implements NhInterface.NhService.ServiceSoap.WriteQD1
            Return MyBase.Channel.WriteQD1(vinfo, qdinfo)
        End Function
        
        Public Function WriteQD2(ByVal vinfo As NhInterface.NhService.ValidateInfoClass, ByVal qdinfo() As NhInterface.NhService.QDInfoClass) As NhInterface.NhService.QDReturn2 Implements NhInterface.NhService.ServiceSoap.WriteQD2
            Return MyBase.Channel.WriteQD2(vinfo, qdinfo)
        End Function
        
        Public Function WriteQD3(ByVal vinfo As NhInterface.NhService.ValidateInfoClass, ByVal qdinfo() As NhInterface.NhService.QDInfoClass) As NhInterface.NhService.QDReturn2 Implements NhInterface.NhService.ServiceSoap.WriteQD3
            Return MyBase.Channel.WriteQD3(vinfo, qdinfo)
        End Function
        
        Public Function ModifyQD1(ByVal vinfo As NhInterface.NhService.ValidateInfoClass, ByVal qdinfo As NhInterface.NhService.QDInfoClass) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.ModifyQD1
            Return MyBase.Channel.ModifyQD1(vinfo, qdinfo)
        End Function
        
        Public Function ModifyQD2(ByVal qdid As Integer, ByVal count As Decimal, ByVal zfund As Decimal, ByVal DLB As String, ByVal reason As String, ByVal xmid As Integer, ByVal doctor As String, ByVal UID As String, ByVal HACCCODE As String) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.ModifyQD2
            Return MyBase.Channel.ModifyQD2(qdid, count, zfund, DLB, reason, xmid, doctor, UID, HACCCODE)
        End Function
        
        Public Function ModifyQD3(ByVal qdid As Integer, ByVal count As Decimal, ByVal zfund As Decimal, ByVal DLB As String, ByVal reason As String, ByVal xmid As Integer, ByVal doctor As String, ByVal UID As String, ByVal HACCCODE As String) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.ModifyQD3
            Return MyBase.Channel.ModifyQD3(qdid, count, zfund, DLB, reason, xmid, doctor, UID, HACCCODE)
        End Function
        
        Public Function DeleteQD1(ByVal hqdid As Integer, ByVal vinfo As NhInterface.NhService.ValidateInfoClass) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.DeleteQD1
            Return MyBase.Channel.DeleteQD1(hqdid, vinfo)
        End Function
        
        Public Function DeleteQD2(ByVal qdid As Integer, ByVal UID As String, ByVal HACCCODE As String) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.DeleteQD2
            Return MyBase.Channel.DeleteQD2(qdid, UID, HACCCODE)
        End Function
        
        Public Function QueryQD(ByVal HACCCODE As String, ByVal PERSONCODE As String) As NhInterface.NhService.QueryPatientQD Implements NhInterface.NhService.ServiceSoap.QueryQD
            Return MyBase.Channel.QueryQD(HACCCODE, PERSONCODE)
        End Function
        
        ''' <summary>
        ''' BeginTime and EndTime are sent as xs:dateTime values. The Kind of each Date affects
        ''' whether an offset is written, so keep both in the same Kind.
        ''' </summary>
        Public Function QueryBC(ByVal HACCCODE As String, ByVal BeginTime As Date, ByVal EndTime As Date, ByVal choose As Integer) As NhInterface.NhService.QueryHospitalBC Implements NhInterface.NhService.ServiceSoap.QueryBC
            Return MyBase.Channel.QueryBC(HACCCODE, BeginTime, EndTime, choose)
        End Function
        
        Public Function CheckDB() As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.CheckDB
            Return MyBase.Channel.CheckDB
        End Function
        
        Public Function ModifyRYTime(ByVal vinfo As NhInterface.NhService.ValidateInfoClass, ByVal intime As NhInterface.NhService.Time) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.ModifyRYTime
            Return MyBase.Channel.ModifyRYTime(vinfo, intime)
        End Function
        
        Public Function QuerySystemTime() As String Implements NhInterface.NhService.ServiceSoap.QuerySystemTime
            Return MyBase.Channel.QuerySystemTime
        End Function
        
        ''' <summary>
        ''' Same paging pattern as QueryItem1: one page per call, selected by pagenum.
        ''' </summary>
        Public Function QueryJBBM(ByVal pagenum As Integer) As NhInterface.NhService.InfosJB Implements NhInterface.NhService.ServiceSoap.QueryJBBM
            Return MyBase.Channel.QueryJBBM(pagenum)
        End Function
        
        Public Function QueryYYKS(ByVal HACCCODE As String) As NhInterface.NhService.InfosKS Implements NhInterface.NhService.ServiceSoap.QueryYYKS
            Return MyBase.Channel.QueryYYKS(HACCCODE)
        End Function
        
        Public Function GetJMYE(ByVal personCode As String, ByVal UID As String, ByVal HaccCode As String) As NhInterface.NhService.MZYERetrun Implements NhInterface.NhService.ServiceSoap.GetJMYE
            Return MyBase.Channel.GetJMYE(personCode, UID, HaccCode)
        End Function
        
        ''' <summary>
        ''' hcmztczID is a Decimal and crosses the wire as xs:decimal. Values are kept exactly, with
        ''' no rounding to floating point.
        ''' </summary>
        Public Function MZTCZLoginInt(ByVal info As NhInterface.NhService.MZTCZInfo, ByVal choose As Integer, ByVal hcmztczID As Decimal, ByVal personCode As String, ByVal HaccCode As String) As NhInterface.NhService.MZQDRetrun Implements NhInterface.NhService.ServiceSoap.MZTCZLoginInt
            Return MyBase.Channel.MZTCZLoginInt(info, choose, hcmztczID, personCode, HaccCode)
        End Function
        
        Public Function MZTCZLoginIntPB(ByVal info As NhInterface.NhService.MZTCZInfoPB, ByVal choose As Integer, ByVal hcmztczID As Decimal, ByVal personCode As String, ByVal HaccCode As String) As NhInterface.NhService.MZQDRetrunPB Implements NhInterface.NhService.ServiceSoap.MZTCZLoginIntPB
            Return MyBase.Channel.MZTCZLoginIntPB(info, choose, hcmztczID, personCode, HaccCode)
        End Function
        
        ''' <summary>
        ''' MztcGuidID is a value type, so it is always sent. Guid.Empty is transmitted like any
        ''' other value.
        ''' </summary>
        Public Function MZTCZLoginIntNo(ByVal info As NhInterface.NhService.MZTCZInfo, ByVal choose As Integer, ByVal hcmztczID As Decimal, ByVal personCode As String, ByVal HaccCode As String, ByVal MztcGuidID As System.Guid) As NhInterface.NhService.MZQDRetrun Implements NhInterface.NhService.ServiceSoap.MZTCZLoginIntNo
            Return MyBase.Channel.MZTCZLoginIntNo(info, choose, hcmztczID, personCode, HaccCode, MztcGuidID)
        End Function
        
        Public Function MZTCZLoginInt1111() As NhInterface.NhService.MZQDRetrun Implements NhInterface.NhService.ServiceSoap.MZTCZLoginInt1111
            Return MyBase.Channel.MZTCZLoginInt1111
        End Function
        
        Public Function MZTCZSureInt(ByVal HaccCode As String, ByVal mztczID As Decimal, ByVal userID As String) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.MZTCZSureInt
            Return MyBase.Channel.MZTCZSureInt(HaccCode, mztczID, userID)
        End Function
        
        Public Function MZTCZDeleteInt(ByVal HaccCode As String, ByVal mztczID As Decimal, ByVal userID As String) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.MZTCZDeleteInt
            Return MyBase.Channel.MZTCZDeleteInt(HaccCode, mztczID, userID)
        End Function
        
        Public Function MZTCZHCInt(ByVal HaccCode As String, ByVal mztczID As Decimal, ByVal userID As String, ByVal reason As String) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.MZTCZHCInt
            Return MyBase.Channel.MZTCZHCInt(HaccCode, mztczID, userID, reason)
        End Function
        
        ''' <summary>
        ''' The array in the reply may be Nothing when the service returns no matching items. Check
        ''' for Nothing before reading its Length.
        ''' </summary>
        Public Function QueryMZTCInfo1(ByVal personCode As String, ByVal HaccCode As String, ByVal status As String, ByVal beginTime As Date, ByVal endTime As Date) As NhInterface.NhService.MZTCZInfo() Implements NhInterface.NhService.ServiceSoap.QueryMZTCInfo1
            Return MyBase.Channel.QueryMZTCInfo1(personCode, HaccCode, status, beginTime, endTime)
        End Function
        
        Public Function QueryMZTCInfo2(ByVal HaccCode As String, ByVal status As String) As NhInterface.NhService.MZTCZInfo() Implements NhInterface.NhService.ServiceSoap.QueryMZTCInfo2
            Return MyBase.Channel.QueryMZTCInfo2(HaccCode, status)
        End Function
        
        Public Function QueryMZTCInfo3(ByVal personCode As String, ByVal HaccCode As String, ByVal status As String) As NhInterface.NhService.MZTCZInfo() Implements NhInterface.NhService.ServiceSoap.QueryMZTCInfo3
            Return MyBase.Channel.QueryMZTCInfo3(personCode, HaccCode, status)
        End Function
        
        Public Function QueryMZTCInfo4(ByVal mztcID As Decimal, ByVal HaccCode As String, ByVal status As String) As NhInterface.NhService.MZTCZInfo() Implements NhInterface.NhService.ServiceSoap.QueryMZTCInfo4
            Return MyBase.Channel.QueryMZTCInfo4(mztcID, HaccCode, status)
        End Function
        
        Public Function RYHandle(ByVal HACCCODE As String, ByVal PERSONCODE As String, ByVal UID As String, ByVal ZYCODE As String, ByVal JZTYPE As String, ByVal RYKS As String, ByVal CWCODE As String, ByVal DOCTORNAME As String, ByVal RYSTATUS As String, ByVal RYOPERATOR As String, ByVal ERROID As String, ByVal jbbm() As NhInterface.NhService.jb) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.RYHandle
            Return MyBase.Channel.RYHandle(HACCCODE, PERSONCODE, UID, ZYCODE, JZTYPE, RYKS, CWCODE, DOCTORNAME, RYSTATUS, RYOPERATOR, ERROID, jbbm)
        End Function
        
        Public Function ModifyCYTime(ByVal vinfo As NhInterface.NhService.ValidateInfoClass, ByVal intime As NhInterface.NhService.Time) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.ModifyCYTime
            Return MyBase.Channel.ModifyCYTime(vinfo, intime)
        End Function
        
        Public Function CYBL(ByVal HaccCode As String, ByVal zylshID As String, ByVal userID As String, ByVal cyZtbm As String, ByVal cyKs As String, ByVal jbBm() As String) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.CYBL
            Return MyBase.Channel.CYBL(HaccCode, zylshID, userID, cyZtbm, cyKs, jbBm)
        End Function
        
        Public Function ModifyRY(ByVal HACCCODE As String, ByVal ZYID As String, ByVal UID As String, ByVal JZTYPE As String, ByVal ZYCODE As String, ByVal RYSTATUS As String, ByVal RYKS As String, ByVal CWCODE As String, ByVal DOCTORNAME As String, ByVal ERROID As String, ByVal jbbm() As NhInterface.NhService.jb) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.ModifyRY
            Return MyBase.Channel.ModifyRY(HACCCODE, ZYID, UID, JZTYPE, ZYCODE, RYSTATUS, RYKS, CWCODE, DOCTORNAME, ERROID, jbbm)
        End Function
        
        Public Function IsPatient2(ByVal PERSONCODE As String) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.IsPatient2
            Return MyBase.Channel.IsPatient2(PERSONCODE)
        End Function
        
        Public Function ZYFYFuHeCheck(ByVal HACCCODE As String, ByVal zyid As String, ByVal UID As String) As NhInterface.NhService.FUHEReturn Implements NhInterface.NhService.ServiceSoap.ZYFYFuHeCheck
            Return MyBase.Channel.ZYFYFuHeCheck(HACCCODE, zyid, UID)
        End Function
        
        Public Function ZYFYFuHe(ByVal HACCCODE As String, ByVal zyid As String, ByVal other As String, ByVal othermoney As String, ByVal isects As String, ByVal ectsbcxmid As String, ByVal ectsREMarke As String, ByVal ectsmoney As String, ByVal REMarke As String, ByVal TelePhone As Decimal, ByVal UID As String) As NhInterface.NhService.FUHEReturn Implements NhInterface.NhService.ServiceSoap.ZYFYFuHe
            Return MyBase.Channel.ZYFYFuHe(HACCCODE, zyid, other, othermoney, isects, ectsbcxmid, ectsREMarke, ectsmoney, REMarke, TelePhone, UID)
        End Function
        
        Public Function ZYFYFuHeTest(ByVal HACCCODE As String, ByVal zyid As String, ByVal other As String, ByVal othermoney As String, ByVal isects As String, ByVal ectsbcxmid As String, ByVal ectsREMarke As String, ByVal ectsmoney As String, ByVal REMarke As String, ByVal UID As String) As NhInterface.NhService.FUHEReturn Implements NhInterface.NhService.ServiceSoap.ZYFYFuHeTest
            Return MyBase.Channel.ZYFYFuHeTest(HACCCODE, zyid, other, othermoney, isects, ectsbcxmid, ectsREMarke, ectsmoney, REMarke, UID)
        End Function
        
        Public Function DeleteQD4(ByVal zyid As Integer, ByVal UID As String, ByVal HACCCODE As String) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.DeleteQD4
            Return MyBase.Channel.DeleteQD4(zyid, UID, HACCCODE)
        End Function
        
        ''' <summary>
        ''' Every id in qdid goes to the service in one request, so the result covers the whole
        ''' array, not each id separately.
        ''' </summary>
        Public Function DeleteQD3(ByVal qdid() As Integer, ByVal UID As String, ByVal HACCCODE As String) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.DeleteQD3
            Return MyBase.Channel.DeleteQD3(qdid, UID, HACCCODE)
        End Function
        
        Public Function DCTSBC() As NhInterface.NhService.dctblist() Implements NhInterface.NhService.ServiceSoap.DCTSBC
            Return MyBase.Channel.DCTSBC
        End Function
        
        Public Function BCPZPrint(ByVal zyid As String, ByVal HACCCODE As String) As NhInterface.NhService.BCPZ Implements NhInterface.NhService.ServiceSoap.BCPZPrint
            Return MyBase.Channel.BCPZPrint(zyid, HACCCODE)
        End Function
        
        Public Function MZBCPZPrint(ByVal mzid As String, ByVal HACCCODE As String) As NhInterface.NhService.MZPZ Implements NhInterface.NhService.ServiceSoap.MZBCPZPrint
            Return MyBase.Channel.MZBCPZPrint(mzid, HACCCODE)
        End Function
        
        Public Function nhzffy(ByVal zyid As String, ByVal HACCCODE As String) As NhInterface.NhService.nhzf Implements NhInterface.NhService.ServiceSoap.nhzffy
            Return MyBase.Channel.nhzffy(zyid, HACCCODE)
        End Function
        
        Public Function ZDListUpdate(ByVal zyid As String, ByVal qdid() As NhInterface.NhService.ZDQD, ByVal UID As String, ByVal HACCCODE As String) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.ZDListUpdate
            Return MyBase.Channel.ZDListUpdate(zyid, qdid, UID, HACCCODE)
        End Function
        
        Public Function ZDZYFYFuHeTest(ByVal zyid As String, ByVal UID As String, ByVal REMarke As String, ByVal HACCCODE As String) As NhInterface.NhService.ZDFUHEReturn Implements NhInterface.NhService.ServiceSoap.ZDZYFYFuHeTest
            Return MyBase.Channel.ZDZYFYFuHeTest(zyid, UID, REMarke, HACCCODE)
        End Function
        
        Public Function ZDZYFYFuHe(ByVal zyid As String, ByVal UID As String, ByVal REMarke As String, ByVal TelePhone As Decimal, ByVal HACCCODE As String) As NhInterface.NhService.ZDFUHEReturn Implements NhInterface.NhService.ServiceSoap.ZDZYFYFuHe
            Return MyBase.Channel.ZDZYFYFuHe(zyid, UID, REMarke, TelePhone, HACCCODE)
        End Function
        
        Public Function ZDCheckMZ(ByVal zyid As String) As NhInterface.NhService.ZDCMZ Implements NhInterface.NhService.ServiceSoap.ZDCheckMZ
            Return MyBase.Channel.ZDCheckMZ(zyid)
        End Function
        
        Public Function ZDBCPZPrint(ByVal zyid As String, ByVal HACCCODE As String) As NhInterface.NhService.ZDBCPZ Implements NhInterface.NhService.ServiceSoap.ZDBCPZPrint
            Return MyBase.Channel.ZDBCPZPrint(zyid, HACCCODE)
        End Function
        
        Public Function ZDJBSQ(ByVal zyid As String, ByVal bfz As String, ByVal ids As String, ByVal UID As String, ByVal HACCCODE As String) As NhInterface.NhService.ZDSQ Implements NhInterface.NhService.ServiceSoap.ZDJBSQ
            Return MyBase.Channel.ZDJBSQ(zyid, bfz, ids, UID, HACCCODE)
        End Function
        
        Public Function ZDSQQName(ByVal HACCCODE As String) As NhInterface.NhService.ZDSQ_QNmae Implements NhInterface.NhService.ServiceSoap.ZDSQQName
            Return MyBase.Channel.ZDSQQName(HACCCODE)
        End Function
        
        Public Function ZDSQ_QALL(ByVal id As String, ByVal lx As String, ByVal HACCCODE As String) As NhInterface.NhService.ZDSQ_QAll Implements NhInterface.NhService.ServiceSoap.ZDSQ_QALL
            Return MyBase.Channel.ZDSQ_QALL(id, lx, HACCCODE)
        End Function
        
        Public Function ZDJBCX(ByVal zdid As String, ByVal reason As String, ByVal UID As String, ByVal HACCCODE As String) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.ZDJBCX
            Return MyBase.Channel.ZDJBCX(zdid, reason, UID, HACCCODE)
        End Function
        
        Public Function QryTYName(ByVal name As String, ByVal lx As String) As NhInterface.NhService.TYNAME Implements NhInterface.NhService.ServiceSoap.QryTYName
            Return MyBase.Channel.QryTYName(name, lx)
        End Function
        
        Public Function QryJX(ByVal name As String) As NhInterface.NhService.JX Implements NhInterface.NhService.ServiceSoap.QryJX
            Return MyBase.Channel.QryJX(name)
        End Function
        
        Public Function MedAdd(ByVal commodityname As String, ByVal id As String, ByVal jixing As String, ByVal guige As String, ByVal outprice As String, ByVal producer As String, ByVal MZTCGUID As System.Guid, ByVal HACCCODE As String) As NhInterface.NhService.addmed Implements NhInterface.NhService.ServiceSoap.MedAdd
            Return MyBase.Channel.MedAdd(commodityname, id, jixing, guige, outprice, producer, MZTCGUID, HACCCODE)
        End Function
        
        Public Function QueryAreaPersoninfo(ByVal areaCode As String, ByVal updateTime As String) As NhInterface.NhService.PersonList Implements NhInterface.NhService.ServiceSoap.QueryAreaPersoninfo
            Return MyBase.Channel.QueryAreaPersoninfo(areaCode, updateTime)
        End Function
        
        Public Function QueryHospitalList(ByVal updateTime As String) As NhInterface.NhService.HospitalList Implements NhInterface.NhService.ServiceSoap.QueryHospitalList
            Return MyBase.Channel.QueryHospitalList(updateTime)
        End Function
        
        Public Function QueryHospitalDJ(ByVal islocal As String) As NhInterface.NhService.HospitalDJ Implements NhInterface.NhService.ServiceSoap.QueryHospitalDJ
            Return MyBase.Channel.QueryHospitalDJ(islocal)
        End Function
        
        Public Function QueryQDNew(ByVal zyID As Decimal, ByVal passcode As String) As NhInterface.NhService.ZYQDList Implements NhInterface.NhService.ServiceSoap.QueryQDNew
            Return MyBase.Channel.QueryQDNew(zyID, passcode)
        End Function
        
        Public Function QueryZYBCInfo(ByVal zyID As Decimal, ByVal passcode As String) As NhInterface.NhService.ZYList Implements NhInterface.NhService.ServiceSoap.QueryZYBCInfo
            Return MyBase.Channel.QueryZYBCInfo(zyID, passcode)
        End Function
        
        Public Function QueryZYHZInfo(ByVal hosID As String, ByVal areaCode As String, ByVal beginTime As String, ByVal endTime As String, ByVal passcode As String) As NhInterface.NhService.ZYList Implements NhInterface.NhService.ServiceSoap.QueryZYHZInfo
            Return MyBase.Channel.QueryZYHZInfo(hosID, areaCode, beginTime, endTime, passcode)
        End Function
        
        Public Function QueryFYFL(ByVal zyID As Decimal, ByVal passcode As String) As NhInterface.NhService.FYFLList Implements NhInterface.NhService.ServiceSoap.QueryFYFL
            Return MyBase.Channel.QueryFYFL(zyID, passcode)
        End Function
        
        Public Function QueryJBBMDB(ByVal pagenum As Integer) As NhInterface.NhService.InfosJBDB Implements NhInterface.NhService.ServiceSoap.QueryJBBMDB
            Return MyBase.Channel.QueryJBBMDB(pagenum)
        End Function
        
        Public Function QueryCatalog(ByVal pagenum As Integer) As NhInterface.NhService.CatalogList Implements NhInterface.NhService.ServiceSoap.QueryCatalog
            Return MyBase.Channel.QueryCatalog(pagenum)
        End Function
        
        Public Function QueryZYSHInfo(ByVal hosID As String, ByVal areaCode As String, ByVal beginTime As String, ByVal endTime As String, ByVal passcode As String) As NhInterface.NhService.ZYSHList Implements NhInterface.NhService.ServiceSoap.QueryZYSHInfo
            Return MyBase.Channel.QueryZYSHInfo(hosID, areaCode, beginTime, endTime, passcode)
        End Function
        
        Public Function QueryZYSHInfo1(ByVal hosID As String, ByVal areaCode As String, ByVal beginTime As String, ByVal endTime As String, ByVal passcode As String) As NhInterface.NhService.ZYSHList1 Implements NhInterface.NhService.ServiceSoap.QueryZYSHInfo1
            Return MyBase.Channel.QueryZYSHInfo1(hosID, areaCode, beginTime, endTime, passcode)
        End Function
        
        Public Function QueryZYSHSum(ByVal hosID As String, ByVal areaCode As String, ByVal beginTime As String, ByVal endTime As String, ByVal passcode As String) As NhInterface.NhService.ZYSHSum Implements NhInterface.NhService.ServiceSoap.QueryZYSHSum
            Return MyBase.Channel.QueryZYSHSum(hosID, areaCode, beginTime, endTime, passcode)
        End Function
        
        Public Function QueryXZAreaCode() As NhInterface.NhService.AreaList Implements NhInterface.NhService.ServiceSoap.QueryXZAreaCode
            Return MyBase.Channel.QueryXZAreaCode
        End Function
        
        Public Function QueryZYInfo(ByVal hosID As String, ByVal type As String, ByVal areaCode As String, ByVal beginTime As String, ByVal endTime As String, ByVal passcode As String) As NhInterface.NhService.ZYSHList Implements NhInterface.NhService.ServiceSoap.QueryZYInfo
            Return MyBase.Channel.QueryZYInfo(hosID, type, areaCode, beginTime, endTime, passcode)
        End Function
        
        Public Function QueryZYSum(ByVal hosID As String, ByVal type As String, ByVal areaCode As String, ByVal beginTime As String, ByVal endTime As String, ByVal passcode As String) As NhInterface.NhService.ZYSHSum Implements NhInterface.NhService.ServiceSoap.QueryZYSum
            Return MyBase.Channel.QueryZYSum(hosID, type, areaCode, beginTime, endTime, passcode)
        End Function
        
        Public Function testTime(ByVal tt As String) As String Implements NhInterface.NhService.ServiceSoap.testTime
            Return MyBase.Channel.testTime(tt)
        End Function
    End Class
End Namespace

Namespace ServiceReference1
    
    ''' <summary>
    ''' IsWrapped:=false stops WCF from adding its own wrapper element. The single body member,
    ''' named after the operation, plays that role instead. Renaming the member's Name or Namespace
    ''' changes the request element the service must match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class HelloWorldRequest
        
        ''' <summary>
        ''' The element is written as "HelloWorld" in tempuri.org whatever the field is called. An
        ''' empty body still produces that element, and that element is what carries the operation
        ''' in the request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="HelloWorld", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As NhInterface.ServiceReference1.HelloWorldRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The body is stored by reference, not copied. Changes made to it before the call is sent
        ''' still reach the message.
        ''' </summary>
        Public Sub New(ByVal Body As NhInterface.ServiceReference1.HelloWorldRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' This DataContract sets no Namespace, so members added here would fall into the namespace
    ''' derived from the CLR namespace, not tempuri.org. It has no members now, so the omission
    ''' changes nothing on the wire. The element itself takes its name and namespace from the
    ''' MessageBodyMember on HelloWorldRequest.Body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute()>  _
    Public Class HelloWorldRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class HelloWorldResponse
        
        ''' <summary>
        ''' The reply is read by matching the element name "HelloWorldResponse" in tempuri.org. A
        ''' reply with any other root element leaves Body as Nothing or fails to deserialize.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="HelloWorldResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As NhInterface.ServiceReference1.HelloWorldResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As NhInterface.ServiceReference1.HelloWorldResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' HelloWorldResult is the only member. A reply carrying no such element leaves it Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class HelloWorldResponseBody
        
        ''' <summary>
        ''' With EmitDefaultValue:=false a Nothing result is left out of the message rather than
        ''' sent as nil. On the receiving side a missing element also deserializes to Nothing, so
        ''' check for Nothing before using the string.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public HelloWorldResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal HelloWorldResult As String)
            MyBase.New
            Me.HelloWorldResult = HelloWorldResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Together with SafeVerifyServerRequestBody, this builds a request that carries plainText and
    ''' cryptoText as separate elements in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class SafeVerifyServerRequest
        
        ''' <summary>
        ''' The request element name is "SafeVerifyServer" in tempuri.org. The field name Body has
        ''' no effect on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SafeVerifyServer", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As NhInterface.ServiceReference1.SafeVerifyServerRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As NhInterface.ServiceReference1.SafeVerifyServerRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' The Namespace here is what puts plainText and cryptoText in tempuri.org. Without it they
    ''' would fall into the CLR-derived namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SafeVerifyServerRequestBody
        
        ''' <summary>
        ''' The Order values fix the element sequence on the wire. Without them
        ''' DataContractSerializer sorts members alphabetically, so cryptoText would be written
        ''' before plainText. Order 0 and 1 keep plainText first, matching the sequence in the
        ''' SafeVerifyServer request body.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public plainText As String
        
        ''' <summary>
        ''' Same rule as plainText: a Nothing cryptoText is omitted from the message. Order 1 places
        ''' it after plainText.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public cryptoText As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both strings are stored as given. Nothing is checked here, and a Nothing argument is
        ''' simply omitted from the message because of EmitDefaultValue:=false.
        ''' </summary>
        Public Sub New(ByVal plainText As String, ByVal cryptoText As String)
            MyBase.New
            Me.plainText = plainText
            Me.cryptoText = cryptoText
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class SafeVerifyServerResponse
        
        ''' <summary>
        ''' Reading depends on the reply element being "SafeVerifyServerResponse" in tempuri.org.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SafeVerifyServerResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As NhInterface.ServiceReference1.SafeVerifyServerResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As NhInterface.ServiceReference1.SafeVerifyServerResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' The Namespace on this DataContract places SafeVerifyServerResult in tempuri.org. Removing it
    ''' would move the member into the CLR-derived namespace, and the reply value would no longer be
    ''' read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SafeVerifyServerResponseBody
        
        ''' <summary>
        ''' Unlike the string members in this namespace, this Integer has no
        ''' EmitDefaultValue:=false. A result of 0 is therefore always written and read back as 0.
        ''' It is never omitted, so callers cannot tell a missing element from a real 0 by looking
        ''' at this field.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public SafeVerifyServerResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SafeVerifyServerResult As Integer)
            MyBase.New
            Me.SafeVerifyServerResult = SafeVerifyServerResult
        End Sub
    End Class
End Namespace
