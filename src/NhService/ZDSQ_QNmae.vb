' Pairs two string values, falsemessage and ddlx, with an array of zdlist items, and XmlSerializer
' writes them in Order 0 to 2. Each setter stores its value and raises PropertyChanged. For list,
' that happens only when a whole array is assigned, not when its contents change.
Imports System.Xml.Serialization
Imports System.ComponentModel
Namespace NhService
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class ZDSQ_QNmae
        Implements System.ComponentModel.INotifyPropertyChanged

        Private falsemessageField As String

        Private ddlxField As String

        ''' <summary>
        ''' The array is held by reference exactly as assigned. A caller that keeps the same array
        ''' and later edits it changes this object's data without any notification.
        ''' </summary>
        Private listField() As zdlist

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

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property ddlx() As String
            Get
                Return Me.ddlxField
            End Get
            Set(value As String)
                Me.ddlxField = value
                Me.RaisePropertyChanged("ddlx")
            End Set
        End Property

        ''' <summary>
        ''' XmlArrayAttribute wraps the items in one list element, with a zdlist child for each
        ''' item. A null array omits the wrapper, while an empty array writes an empty one.
        ''' Replacing an element of the array in place does not go through this setter, so no list
        ''' notification is raised.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=2)> _
        Public Property list() As zdlist()
            Get
                Return Me.listField
            End Get
            Set(value() As zdlist)
                Me.listField = value
                Me.RaisePropertyChanged("list")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Only this object's own properties are announced here. Changes inside a zdlist item are
        ''' raised on that item instead.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class


End Namespace
