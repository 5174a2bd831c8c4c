Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace NhService
    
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
End Namespace
