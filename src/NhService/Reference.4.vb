Option Strict On
Option Explicit On


Namespace NhService
    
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
    
End Namespace
