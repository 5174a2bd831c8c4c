Option Strict On
Option Explicit On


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
End Namespace
