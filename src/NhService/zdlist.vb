' Describes one item of the list array in ZDSQ_QNmae, made up of an id and a name, both strings,
' written in that Order inside each zdlist element. It raises PropertyChanged on itself, so a
' listener on the owning ZDSQ_QNmae hears nothing when an item's id or name changes; to see those
' changes, a listener must subscribe to each item.
Imports System.Xml.Serialization
Namespace NhService
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class zdlist
        Implements System.ComponentModel.INotifyPropertyChanged

        Private idField As String

        Private nameField As String

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set(value As String)
                Me.idField = value
                Me.RaisePropertyChanged("id")
            End Set
        End Property

        ''' <summary>
        ''' name follows id at Order 1. A null name is omitted, leaving a zdlist element that holds
        ''' only id.
        ''' </summary>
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

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The sender is the item itself, which lets one handler attached to many items tell them
        ''' apart.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
