Option Strict On
Option Explicit On


Namespace NhService
    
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
    
End Namespace
