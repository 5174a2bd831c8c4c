Option Strict On
Option Explicit On


Namespace NhService
    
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
    
End Namespace
