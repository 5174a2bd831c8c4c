Option Strict On
Option Explicit On

Imports System

Namespace NhService
    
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
End Namespace
