Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace NhService
    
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
    
End Namespace
