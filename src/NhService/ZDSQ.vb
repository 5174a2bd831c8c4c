' Carries two string values, falsemessage and zdid, which XmlSerializer writes as elements in that
' Order under the namespace given in XmlType. Each setter stores the value and raises
' PropertyChanged with its own property name.
Imports System.Xml.Serialization
Namespace NhService
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class ZDSQ
        Implements System.ComponentModel.INotifyPropertyChanged

        Private falsemessageField As String

        Private zdidField As String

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
        ''' zdid follows falsemessage at Order 1. A null zdid is omitted from the XML, and a missing
        ''' element on read leaves it Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property zdid() As String
            Get
                Return Me.zdidField
            End Get
            Set(value As String)
                Me.zdidField = value
                Me.RaisePropertyChanged("zdid")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The event is raised even when the value did not change, and with no handlers attached
        ''' RaiseEvent does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
