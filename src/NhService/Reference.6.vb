Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace NhService
    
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
    
End Namespace
