' Holds one record of eight string values that XmlSerializer maps to elements in Order 0 to 7,
' starting with falsemessage and ending with ZDJB_TYPE. Each property wraps a private field, and
' its setter stores the value and then raises PropertyChanged with the property's exact name, so
' bindings stay current. No value is parsed or checked, so numbers and codes travel as text.
' Elements absent from the incoming XML leave their property Nothing, and null properties are
' omitted when writing.
Imports System.Xml.Serialization
Namespace NhService
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class ZDSQ_QAll
        Implements System.ComponentModel.INotifyPropertyChanged

        Private falsemessageField As String

        Private idField As String

        Private zcidField As String

        Private JB_NAMEField As String

        Private HOSPITAL_LEVELField As String

        Private BLField As String

        Private DEJEField As String

        Private ZDJB_TYPEField As String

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
        ''' id and zcid are separate strings. Setting either one changes and announces only that
        ''' one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set(value As String)
                Me.idField = value
                Me.RaisePropertyChanged("id")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property zcid() As String
            Get
                Return Me.zcidField
            End Get
            Set(value As String)
                Me.zcidField = value
                Me.RaisePropertyChanged("zcid")
            End Set
        End Property

        ''' <summary>
        ''' The last five properties use upper-case names with underscores. Because
        ''' XmlElementAttribute sets no ElementName, the XML elements carry the same casing, and
        ''' since XML names are case sensitive, an element spelled jb_name would not bind to
        ''' JB_NAME.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property JB_NAME() As String
            Get
                Return Me.JB_NAMEField
            End Get
            Set(value As String)
                Me.JB_NAMEField = value
                Me.RaisePropertyChanged("JB_NAME")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
        Public Property HOSPITAL_LEVEL() As String
            Get
                Return Me.HOSPITAL_LEVELField
            End Get
            Set(value As String)
                Me.HOSPITAL_LEVELField = value
                Me.RaisePropertyChanged("HOSPITAL_LEVEL")
            End Set
        End Property

        ''' <summary>
        ''' BL and DEJE are strings, so any number in them is sent and received as text; for
        ''' example, "0.5" and "0,5" both pass through unchanged, and the caller must convert them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
        Public Property BL() As String
            Get
                Return Me.BLField
            End Get
            Set(value As String)
                Me.BLField = value
                Me.RaisePropertyChanged("BL")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=6)> _
        Public Property DEJE() As String
            Get
                Return Me.DEJEField
            End Get
            Set(value As String)
                Me.DEJEField = value
                Me.RaisePropertyChanged("DEJE")
            End Set
        End Property

        ''' <summary>
        ''' ZDJB_TYPE holds the highest Order, 7, so any further property would need Order 8 to keep
        ''' XmlSerializer's sequencing consistent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)> _
        Public Property ZDJB_TYPE() As String
            Get
                Return Me.ZDJB_TYPEField
            End Get
            Set(value As String)
                Me.ZDJB_TYPEField = value
                Me.RaisePropertyChanged("ZDJB_TYPE")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This method builds new event arguments for each call and sends Me as the sender. Since
        ''' setters have no equality check, a repeated assignment still notifies.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
