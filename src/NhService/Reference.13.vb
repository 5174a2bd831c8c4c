Option Strict On
Option Explicit On


Namespace NhService
    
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
    
End Namespace
