' Defines the XML shapes a WCF client uses to call a SOAP web service: one record type, Member_P,
' and wrapped request and response message contracts for getPersonInfo, getPersonInfo_P,
' getPoorPerson, getHospitalInfo and cliRegister, plus a request contract for cliDetailInput. A
' caller fills a request object, usually through its positional constructor. WCF then serializes
' the public fields with XmlSerializer into a wrapper element named after the operation, in the
' sequence set by each Order value. The reply is read back into the matching response class, whose
' single return member holds a string, one list object or an array of records. Member_P is the
' only type with behavior: each property setter stores its value and then raises PropertyChanged,
' so subscribers hear of every change, whether code or deserialization made it. No member
' validates, converts or computes anything, and every scalar field apart from start and skip is a
' String passed through exactly as supplied.
Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports System.Xml.Serialization

Namespace Normerel
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.gartalor.cmis.webservice.dto.Member_pList"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Member_P
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for memberNO. Like every field below it, it starts as Nothing and is
        ''' touched only by its own property in this class, so code that assigned a field directly
        ''' would bypass the PropertyChanged notification.
        ''' </summary>
        Private memberNOField As String
        
        Private nameField As String
        
        ''' <summary>
        ''' Kept as text, like every field here, so a code with leading zeros survives the round
        ''' trip through XML unchanged.
        ''' </summary>
        Private countryTeamCodeField As String
        
        Private familySysnoField As String
        
        Private sexIdField As String
        
        Private idcardNoField As String
        
        ''' <summary>
        ''' Age is held as a String rather than a number, so any arithmetic on it needs an explicit
        ''' parse, which fails on empty or non-numeric text.
        ''' </summary>
        Private ageField As String
        
        ''' <summary>
        ''' Stored as raw text. Nothing in this class parses it as a date, so its format is whatever
        ''' the service sends.
        ''' </summary>
        Private birthdayField As String
        
        Private bookNoField As String
        
        Private cardNoField As String
        
        Private familyAddressField As String
        
        Private telField As String
        
        Private ideNameField As String
        
        Private sPoorCodeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property memberNO() As String
            Get
                ' Returns the stored value untouched. It is Nothing until a setter or the
                ' deserializer has assigned it.
                Return Me.memberNOField
            End Get
            Set
                ' The field is updated before the event is raised, so a PropertyChanged handler
                ' that reads memberNO already sees the new value.
                Me.memberNOField = value
                ' The literal must match the property name exactly, because listeners identify the
                ' changed property by this string. Renaming the property without the literal would
                ' send notifications under a name nobody recognises. The event fires on every set,
                ' even when the new value equals the old one.
                Me.RaisePropertyChanged("memberNO")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                ' XmlSerializer fills a record through these public setters, so deserializing a
                ' Member_P raises one PropertyChanged per element it reads.
                Me.RaisePropertyChanged("name")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property countryTeamCode() As String
            Get
                Return Me.countryTeamCodeField
            End Get
            Set
                Me.countryTeamCodeField = value
                ' Raised after the assignment, like every setter in this class, so ordering is the
                ' same for all fourteen properties.
                Me.RaisePropertyChanged("countryTeamCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property familySysno() As String
            Get
                Return Me.familySysnoField
            End Get
            Set
                Me.familySysnoField = value
                Me.RaisePropertyChanged("familySysno")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property sexId() As String
            Get
                Return Me.sexIdField
            End Get
            Set
                ' The sex code is kept as the raw string; no mapping to a readable label happens
                ' here.
                Me.sexIdField = value
                Me.RaisePropertyChanged("sexId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property idcardNo() As String
            Get
                Return Me.idcardNoField
            End Get
            Set
                Me.idcardNoField = value
                Me.RaisePropertyChanged("idcardNo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property age() As String
            Get
                Return Me.ageField
            End Get
            Set
                ' Any string is accepted, including an empty one, because there is no range or
                ' format check on age.
                Me.ageField = value
                Me.RaisePropertyChanged("age")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property birthday() As String
            Get
                Return Me.birthdayField
            End Get
            Set
                ' The value is stored as given; a malformed birthday is not rejected here and only
                ' fails later, if some caller parses it.
                Me.birthdayField = value
                Me.RaisePropertyChanged("birthday")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property bookNo() As String
            Get
                ' Serialized as element bookNo with a capital N, while the getPersonInfo and
                ' getPersonInfo_P requests send bookno. XML names are case-sensitive, so the two
                ' spellings do not match each other.
                Return Me.bookNoField
            End Get
            Set
                Me.bookNoField = value
                Me.RaisePropertyChanged("bookNo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property cardNo() As String
            Get
                Return Me.cardNoField
            End Get
            Set
                Me.cardNoField = value
                Me.RaisePropertyChanged("cardNo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property familyAddress() As String
            Get
                Return Me.familyAddressField
            End Get
            Set
                Me.familyAddressField = value
                Me.RaisePropertyChanged("familyAddress")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property tel() As String
            Get
                Return Me.telField
            End Get
            Set
                ' The telephone text is stored verbatim, without normalising spaces or separators.
                Me.telField = value
                Me.RaisePropertyChanged("tel")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property ideName() As String
            Get
                Return Me.ideNameField
            End Get
            Set
                ' Follows the same store-then-notify sequence as the other setters.
                Me.ideNameField = value
                Me.RaisePropertyChanged("ideName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property sPoorCode() As String
            Get
                Return Me.sPoorCodeField
            End Get
            Set
                ' sPoorCode carries the highest Order, 13. XmlSerializer writes and expects
                ' elements in Order sequence, so a property added to this class would need Order
                ' 14 to keep the sequence valid.
                Me.sPoorCodeField = value
                Me.RaisePropertyChanged("sPoorCode")
            End Set
        End Property
        
        ''' <summary>
        ''' The INotifyPropertyChanged event. When no handler is attached, RaiseEvent does nothing,
        ''' so setters work normally on a record that nobody listens to.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a derived class can raise notifications for its own properties. Every
        ''' setter in this class funnels through here with its own name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously on the thread that called the setter, before the setter
            ' returns. Me is passed as sender, so one handler can serve many records.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getPersonInfo", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class getPersonInfoRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=0)>  _
        Public bookno As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=1)>  _
        Public [operator] As String
        
        '''<remarks/>
        Public Sub New()
            ' Leaves bookno and operator as Nothing. XML deserialization needs a parameterless
            ' constructor, and callers may also use it and then set fields by name.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal bookno As String, ByVal [operator] As String)
            MyBase.New
            ' The parameter shadows the field of the same name, so Me. is what directs the value
            ' into the field; without it the parameter would just be assigned to itself.
            Me.bookno = bookno
            ' Operator is a Visual Basic keyword, hence the brackets. They are not part of the
            ' name, so the value is sent as an element named operator.
            Me.[operator] = [operator]
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getPersonInfoResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class getPersonInfoResponse
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("list", [Namespace]:="http://com.gartalor.cmis.webservice.dto.MemberList"),  _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=0)>  _
        Public [return]() As Member
        
        '''<remarks/>
        Public Sub New()
            ' Leaves return as Nothing, which is also what a reader sees if the reply carried no
            ' return element.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return]() As Member)
            MyBase.New
            ' Stores the array reference, not a copy, so later changes the caller makes to the
            ' array's items show up in this response too.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getPersonInfo_P", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class getPersonInfo_PRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=0)>  _
        Public sYear As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=1)>  _
        Public bookno As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=2)>  _
        Public [operator] As String
        
        '''<remarks/>
        Public Sub New()
            ' All three fields start as Nothing when this constructor is used.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal sYear As String, ByVal bookno As String, ByVal [operator] As String)
            MyBase.New
            ' sYear leads the body at Order 0, ahead of bookno and operator. The constructor takes
            ' them in the same order, and because all three are strings, a swapped argument still
            ' compiles and is sent under the wrong element.
            Me.sYear = sYear
            Me.bookno = bookno
            Me.[operator] = [operator]
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getPersonInfo_PResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class getPersonInfo_PResponse
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("list", [Namespace]:="http://com.gartalor.cmis.webservice.dto.Member_pList"),  _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=0)>  _
        Public [return]() As Member_P
        
        '''<remarks/>
        Public Sub New()
            ' Leaves return as Nothing, so code reading a reply should check it before indexing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return]() As Member_P)
            ' Each item is an element named list in the same XML namespace that Member_P declares
            ' for its type, which is how every item is read into a Member_P.
            MyBase.New
            ' Shares the caller's array rather than copying it, so later changes to the array are
            ' seen by this response.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getPoorPerson", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class getPoorPersonRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=0)>  _
        Public sYear As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=1)>  _
        Public start As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=2)>  _
        Public skip As Integer
        
        '''<remarks/>
        Public Sub New()
            ' With this constructor, start and skip default to 0. As value types they are always
            ' present with a number, while sYear stays Nothing until set.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal sYear As String, ByVal start As Integer, ByVal skip As Integer)
            MyBase.New
            Me.sYear = sYear
            ' start and skip are passed through as given, with no check that either is
            ' non-negative or that one relates to the other. For example, start 20 and skip 10 go
            ' out exactly as 20 and 10.
            Me.start = start
            Me.skip = skip
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getPoorPersonResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class getPoorPersonResponse
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=0)>  _
        Public [return] As Member_PList
        
        '''<remarks/>
        Public Sub New()
            ' return stays Nothing until set or deserialized.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As Member_PList)
            ' Unlike the other list-returning responses, return here is a single Member_PList
            ' element rather than an array of list items, so its contents are reached through that
            ' type's own members.
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getHospitalInfo", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class getHospitalInfoRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=0)>  _
        Public name As String
        
        '''<remarks/>
        Public Sub New()
            ' Leaves name as Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal name As String)
            MyBase.New
            ' name is the only body member, so the wrapper element carries just this one child.
            Me.name = name
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getHospitalInfoResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class getHospitalInfoResponse
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("list", [Namespace]:="http://com.gartalor.cmis.webservice.dto.HospitalList"),  _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=0)>  _
        Public [return]() As hospitalResult
        
        '''<remarks/>
        Public Sub New()
            ' Leaves return as Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return]() As hospitalResult)
            ' Items arrive as elements named list in a namespace of their own, and each is read
            ' into a hospitalResult.
            MyBase.New
            ' Keeps a reference to the array passed in.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cliRegister", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cliRegisterRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=0)>  _
        Public regType As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=1)>  _
        Public clinicNo As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=2)>  _
        Public centerNo As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=3)>  _
        Public hisClinicNo As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=4)>  _
        Public familyNo As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=5)>  _
        Public memberNo As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=6)>  _
        Public countryNo As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=7)>  _
        Public memberName As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=8)>  _
        Public sexCode As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=9)>  _
        Public idCard As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=10)>  _
        Public age As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=11)>  _
        Public bookNo As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=12)>  _
        Public cardNo As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=13)>  _
        Public hosNo As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=14)>  _
        Public hosLevel As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=15)>  _
        Public firstIcdNo As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=16)>  _
        Public secondIcdNo As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=17)>  _
        Public inOfficeNo As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=18)>  _
        Public clinicDate As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=19)>  _
        Public clinicDoctor As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=20)>  _
        Public cureCode As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=21)>  _
        Public inHosId As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=22)>  _
        Public [operator] As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=23)>  _
        Public turnLevel As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=24)>  _
        Public turnHosNo As String
        
        '''<remarks/>
        Public Sub New()
            ' Leaves all 25 fields as Nothing. This suits callers that know only some values and
            ' prefer setting fields by name to the long positional constructor.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal regType As String, ByVal clinicNo As String, ByVal centerNo As String, ByVal hisClinicNo As String, ByVal familyNo As String, ByVal memberNo As String, ByVal countryNo As String, ByVal memberName As String, ByVal sexCode As String, ByVal idCard As String, ByVal age As String, ByVal bookNo As String, ByVal cardNo As String, ByVal hosNo As String, ByVal hosLevel As String, ByVal firstIcdNo As String, ByVal secondIcdNo As String, ByVal inOfficeNo As String, ByVal clinicDate As String, ByVal clinicDoctor As String, ByVal cureCode As String, ByVal inHosId As String, ByVal [operator] As String, ByVal turnLevel As String, ByVal turnHosNo As String)
            MyBase.New
            ' The 25 assignments mirror the parameter list one to one, in the same order as Order
            ' 0 to 24. Because every parameter is a String, an argument passed in the wrong slot,
            ' such as clinicNo where centerNo belongs, compiles and is sent under the wrong
            ' element.
            Me.regType = regType
            Me.clinicNo = clinicNo
            Me.centerNo = centerNo
            Me.hisClinicNo = hisClinicNo
            Me.familyNo = familyNo
            Me.memberNo = memberNo
            Me.countryNo = countryNo
            Me.memberName = memberName
            Me.sexCode = sexCode
            Me.idCard = idCard
            ' Age is a String here as in Member_P, so a value read from Member_P.age can be passed
            ' straight through without conversion.
            Me.age = age
            ' Here the element is bookNo with a capital N, unlike bookno in the getPersonInfo and
            ' getPersonInfo_P requests.
            Me.bookNo = bookNo
            Me.cardNo = cardNo
            Me.hosNo = hosNo
            Me.hosLevel = hosLevel
            ' The first and second ICD numbers are separate fields at Order 15 and 16, and neither
            ' is checked against the other.
            Me.firstIcdNo = firstIcdNo
            Me.secondIcdNo = secondIcdNo
            Me.inOfficeNo = inOfficeNo
            ' The clinic date is sent as text, and no format is imposed here; the caller chooses
            ' it.
            Me.clinicDate = clinicDate
            Me.clinicDoctor = clinicDoctor
            Me.cureCode = cureCode
            Me.inHosId = inHosId
            ' operator sits at Order 22, between inHosId and turnLevel, and is written as an
            ' element named operator because the brackets only escape the keyword.
            Me.[operator] = [operator]
            Me.turnLevel = turnLevel
            ' turnHosNo is the last member at Order 24, so anything added to this contract would
            ' need Order 25 and a matching parameter at the end of the constructor.
            Me.turnHosNo = turnHosNo
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cliRegisterResponse", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cliRegisterResponse
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=0)>  _
        Public [return] As String
        
        '''<remarks/>
        Public Sub New()
            ' Leaves return as Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As String)
            MyBase.New
            ' return is a plain String. This class gives its content no meaning, so interpreting
            ' what the service replied is up to the caller.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cliDetailInput", WrapperNamespace:="http://webservice.cmis.gartalor.com/", IsWrapped:=true)>  _
    Public Class cliDetailInputRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=0)>  _
        Public type As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=1)>  _
        Public no As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=2)>  _
        Public clinicRxNo As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=3)>  _
        Public detailNo As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=4)>  _
        Public code As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=5)>  _
        Public classId As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=6)>  _
        Public name As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=7)>  _
        Public spec As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=8)>  _
        Public unit As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=9)>  _
        Public conf As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=10)>  _
        Public price As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=11)>  _
        Public quantity As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=12)>  _
        Public money As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=13)>  _
        Public factMoney As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=14)>  _
        Public useDate As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=15)>  _
        Public enableRatio As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=16)>  _
        Public enableMoney As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://webservice.cmis.gartalor.com/", Order:=17)>  _
        Public hisLeechdomCode As String
        
        '''<remarks/>
        Public Sub New()
            ' Leaves all 18 fields as Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal type As String, ByVal no As String, ByVal clinicRxNo As String, ByVal detailNo As String, ByVal code As String, ByVal classId As String, ByVal name As String, ByVal spec As String, ByVal unit As String, ByVal conf As String, ByVal price As String, ByVal quantity As String, ByVal money As String, ByVal factMoney As String, ByVal useDate As String, ByVal enableRatio As String, ByVal enableMoney As String, ByVal hisLeechdomCode As String)
            MyBase.New
            ' type and no open the body at Order 0 and 1, and the remaining assignments follow the
            ' Order values 2 to 17 in sequence.
            Me.type = type
            Me.no = no
            Me.clinicRxNo = clinicRxNo
            Me.detailNo = detailNo
            Me.code = code
            Me.classId = classId
            Me.name = name
            Me.spec = spec
            Me.unit = unit
            Me.conf = conf
            ' price, quantity and money travel as separate strings and are never checked against
            ' each other. A caller sending price 2.50 and quantity 4 must supply money itself, for
            ' example 10.00, since nothing here multiplies them.
            Me.price = price
            Me.quantity = quantity
            Me.money = money
            ' factMoney is likewise passed through as the caller wrote it, with no relation to
            ' money enforced.
            Me.factMoney = factMoney
            Me.useDate = useDate
            ' enableRatio and enableMoney are plain strings, and no computation links either to
            ' money or factMoney here.
            Me.enableRatio = enableRatio
            Me.enableMoney = enableMoney
            ' hisLeechdomCode holds the highest Order, 17, so it is the last element inside the
            ' cliDetailInput wrapper.
            Me.hisLeechdomCode = hisLeechdomCode
        End Sub
    End Class
    
End Namespace
