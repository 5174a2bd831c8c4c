Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace NhService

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

End Namespace
