Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace NhService
    
    ''' <summary>
    ''' XmlType binds this class to the tempuri.org namespace. Replies whose elements use another
    ''' namespace will not fill its properties. Changes here are overwritten when the service
    ''' reference is regenerated.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class InfosP
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private falsemessageField As String
        
        Private infoField() As PersonInfo
        
        ''' <summary>
        ''' Once one member of this class has an XmlElement Order, XmlSerializer requires an
        ''' explicit Order on every serialized member and throws InvalidOperationException
        ''' otherwise. Order 0 puts falsemessage before info, matching the schema sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property falsemessage() As String
            Get
                Return Me.falsemessageField
            End Get
            Set
                ' The setter raises PropertyChanged on every assignment, even when the new value
                ' equals the old one. Bound controls refresh each time. XmlSerializer also goes
                ' through these setters while reading a reply.
                Me.falsemessageField = value
                ' The string must match the property name exactly. A misspelt name leaves bindings
                ' on falsemessage stale without any error.
                Me.RaisePropertyChanged("falsemessage")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArray writes a wrapper element named info with one child per item. With no item name
        ''' given, each child is named PersonInfo. If the wrapper is absent from the reply, info
        ''' stays Nothing. If the wrapper is present but empty, info is a zero-length array. Handle
        ''' both.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property info() As PersonInfo()
            Get
                Return Me.infoField
            End Get
            Set
                Me.infoField = value
                Me.RaisePropertyChanged("info")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so no Nothing check is needed.
        ''' Handlers run synchronously on the thread that called the setter. When a setter runs off
        ''' the UI thread, a bound Windows Forms control is updated from that thread.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Every member is a String, so nothing here is parsed or range-checked on arrival. Any element
    ''' missing from the reply leaves its property as Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PersonInfo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private personcodeField As String
        
        Private personnameField As String
        
        Private certidField As String
        
        Private sexField As String
        
        Private obdField As String
        
        Private marriagestatusField As String
        
        Private nationField As String
        
        Private healthField As String
        
        Private relationField As String
        
        Private workcropField As String
        
        Private occupationField As String
        
        Private remarkField As String
        
        Private wenhuacodeField As String
        
        Private perattiributeField As String
        
        Private areanameField As String
        
        ''' <summary>
        ''' The 15 elements run from Order 0 (personcode) to Order 14 (areaname). They are written
        ''' in that sequence. Inserting a new property means giving it its own Order and keeping
        ''' every number unique, or XmlSerializer throws when it builds the serializer.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property personcode() As String
            Get
                Return Me.personcodeField
            End Get
            Set
                Me.personcodeField = value
                ' The name passed must equal the property name. Each of the 15 setters in this
                ' class repeats that rule with its own name.
                Me.RaisePropertyChanged("personcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property personname() As String
            Get
                Return Me.personnameField
            End Get
            Set
                Me.personnameField = value
                Me.RaisePropertyChanged("personname")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property certid() As String
            Get
                Return Me.certidField
            End Get
            Set
                Me.certidField = value
                Me.RaisePropertyChanged("certid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property sex() As String
            Get
                Return Me.sexField
            End Get
            Set
                Me.sexField = value
                Me.RaisePropertyChanged("sex")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property obd() As String
            Get
                Return Me.obdField
            End Get
            Set
                Me.obdField = value
                Me.RaisePropertyChanged("obd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property marriagestatus() As String
            Get
                Return Me.marriagestatusField
            End Get
            Set
                Me.marriagestatusField = value
                Me.RaisePropertyChanged("marriagestatus")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property nation() As String
            Get
                Return Me.nationField
            End Get
            Set
                Me.nationField = value
                Me.RaisePropertyChanged("nation")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property health() As String
            Get
                Return Me.healthField
            End Get
            Set
                Me.healthField = value
                Me.RaisePropertyChanged("health")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property relation() As String
            Get
                Return Me.relationField
            End Get
            Set
                Me.relationField = value
                Me.RaisePropertyChanged("relation")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property workcrop() As String
            Get
                Return Me.workcropField
            End Get
            Set
                Me.workcropField = value
                Me.RaisePropertyChanged("workcrop")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property occupation() As String
            Get
                Return Me.occupationField
            End Get
            Set
                Me.occupationField = value
                Me.RaisePropertyChanged("occupation")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property remark() As String
            Get
                Return Me.remarkField
            End Get
            Set
                Me.remarkField = value
                Me.RaisePropertyChanged("remark")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property wenhuacode() As String
            Get
                Return Me.wenhuacodeField
            End Get
            Set
                Me.wenhuacodeField = value
                Me.RaisePropertyChanged("wenhuacode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property perattiribute() As String
            Get
                Return Me.perattiributeField
            End Get
            Set
                Me.perattiributeField = value
                Me.RaisePropertyChanged("perattiribute")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property areaname() As String
            Get
                Return Me.areanameField
            End Get
            Set
                Me.areanameField = value
                Me.RaisePropertyChanged("areaname")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same rule as InfosP: handlers run synchronously on the setter's thread, and RaiseEvent
        ''' with no handlers is a no-op.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class


    ''' <summary>
    ''' Each method forwards to MyBase.Channel and blocks until the reply arrives or the binding's
    ''' timeout elapses. Called from a form's event handler, it freezes the window for that time.
    ''' After a communication failure the client enters the Faulted state and later calls throw.
    ''' Call Abort and create a new ServiceSoapClient rather than reusing it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ServiceSoapClient
        Inherits System.ServiceModel.ClientBase(Of NhInterface.NhService.ServiceSoap)
        Implements NhInterface.NhService.ServiceSoap
        
        ''' <summary>
        ''' This reads the single endpoint configured for the ServiceSoap contract in the
        ''' application configuration. ClientBase throws InvalidOperationException when there are no
        ''' matching endpoints or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' endpointConfigurationName must equal the name attribute of an endpoint element for this
        ''' contract in the configuration. Otherwise construction throws.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The binding and behaviours come from the named configuration endpoint. The address given
        ''' here replaces the configured address, so one configuration entry can point at different
        ''' servers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This overload needs no configuration file. The caller supplies the whole binding and
        ''' address, so settings such as timeouts and message size limits are whatever that binding
        ''' object holds.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The first call on a new client opens the channel. Connection and endpoint errors
        ''' therefore surface here, on the first service method, and not in the constructor.
        ''' </summary>
        Public Function ASN() As String Implements NhInterface.NhService.ServiceSoap.ASN
            Return MyBase.Channel.ASN
        End Function
        
        Public Function CheckHosAccredit1(ByVal HACCCODE As String) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.CheckHosAccredit1
            Return MyBase.Channel.CheckHosAccredit1(HACCCODE)
        End Function
        
        Public Function CheckUser(ByVal UID As String, ByVal HACCCODE As String) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.CheckUser
            Return MyBase.Channel.CheckUser(UID, HACCCODE)
        End Function
        
        Public Function CheckPersonCode(ByVal PERSONCODE As String) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.CheckPersonCode
            Return MyBase.Channel.CheckPersonCode(PERSONCODE)
        End Function
        
        Public Function IsPatient1(ByVal PERSONCODE As String) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.IsPatient1
            Return MyBase.Channel.IsPatient1(PERSONCODE)
        End Function
        
        Public Function QueryPersoninfo(ByVal QUERYCONDITION As String, ByVal QUERYKEY As String) As NhInterface.NhService.InfosP Implements NhInterface.NhService.ServiceSoap.QueryPersoninfo
            Return MyBase.Channel.QueryPersoninfo(QUERYCONDITION, QUERYKEY)
        End Function
        
        Public Function QueryPersoninfo1(ByVal QUERYCONDITION As String, ByVal QUERYKEY As String) As NhInterface.NhService.InfosP Implements NhInterface.NhService.ServiceSoap.QueryPersoninfo1
            Return MyBase.Channel.QueryPersoninfo1(QUERYCONDITION, QUERYKEY)
        End Function
        
        Public Function QueryUsersTable(ByVal HACCCODE As String) As NhInterface.NhService.InfosU Implements NhInterface.NhService.ServiceSoap.QueryUsersTable
            Return MyBase.Channel.QueryUsersTable(HACCCODE)
        End Function
        
        Public Function QueryMed(ByVal HACCCODE As String) As NhInterface.NhService.InfosM Implements NhInterface.NhService.ServiceSoap.QueryMed
            Return MyBase.Channel.QueryMed(HACCCODE)
        End Function
        
        Public Function QueryMed1(ByVal HACCCODE As String) As NhInterface.NhService.InfosM1 Implements NhInterface.NhService.ServiceSoap.QueryMed1
            Return MyBase.Channel.QueryMed1(HACCCODE)
        End Function
        
        Public Function QueryMedJC(ByVal lbcode As String, ByVal HACCCODE As String) As NhInterface.NhService.InfosMJC Implements NhInterface.NhService.ServiceSoap.QueryMedJC
            Return MyBase.Channel.QueryMedJC(lbcode, HACCCODE)
        End Function
        
        Public Function QuerySW(ByVal HACCCODE As String) As NhInterface.NhService.InfosSW Implements NhInterface.NhService.ServiceSoap.QuerySW
            Return MyBase.Channel.QuerySW(HACCCODE)
        End Function
        
        Public Function QuerySW1(ByVal HACCCODE As String) As NhInterface.NhService.InfosSW1 Implements NhInterface.NhService.ServiceSoap.QuerySW1
            Return MyBase.Channel.QuerySW1(HACCCODE)
        End Function
        
        Public Function QueryItem(ByVal HACCCODE As String) As NhInterface.NhService.InfosI Implements NhInterface.NhService.ServiceSoap.QueryItem
            Return MyBase.Channel.QueryItem(HACCCODE)
        End Function
        
        ''' <summary>
        ''' pagenum is passed through unchanged. The client neither validates it nor loops over
        ''' pages, so callers must request each page they need.
        ''' </summary>
        Public Function QueryItem1(ByVal HACCCODE As String, ByVal pagenum As Integer) As NhInterface.NhService.InfosI1 Implements NhInterface.NhService.ServiceSoap.QueryItem1
            Return MyBase.Channel.QueryItem1(HACCCODE, pagenum)
        End Function
        
        Public Function QueryItem2() As NhInterface.NhService.InfosI2 Implements NhInterface.NhService.ServiceSoap.QueryItem2
            Return MyBase.Channel.QueryItem2
        End Function
        
        ''' <summary>
        ''' qdinfo is sent as an array element. A Nothing array and a zero-length array may reach
        ''' the service differently, so pass an empty array when there are no items.
        ''' </summary>
        Public Function WriteQD1(ByVal vinfo As NhInterface.NhService.ValidateInfoClass, ByVal qdinfo() As NhInterface.NhService.QDInfoClass) As NhInterface.NhService.QDReturn1 Implements NhInterface.NhService.ServiceSoap.WriteQD1
            Return MyBase.Channel.WriteQD1(vinfo, qdinfo)
        End Function
        
        Public Function WriteQD2(ByVal vinfo As NhInterface.NhService.ValidateInfoClass, ByVal qdinfo() As NhInterface.NhService.QDInfoClass) As NhInterface.NhService.QDReturn2 Implements NhInterface.NhService.ServiceSoap.WriteQD2
            Return MyBase.Channel.WriteQD2(vinfo, qdinfo)
        End Function
        
        Public Function WriteQD3(ByVal vinfo As NhInterface.NhService.ValidateInfoClass, ByVal qdinfo() As NhInterface.NhService.QDInfoClass) As NhInterface.NhService.QDReturn2 Implements NhInterface.NhService.ServiceSoap.WriteQD3
            Return MyBase.Channel.WriteQD3(vinfo, qdinfo)
        End Function
        
        Public Function ModifyQD1(ByVal vinfo As NhInterface.NhService.ValidateInfoClass, ByVal qdinfo As NhInterface.NhService.QDInfoClass) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.ModifyQD1
            Return MyBase.Channel.ModifyQD1(vinfo, qdinfo)
        End Function
        
        Public Function ModifyQD2(ByVal qdid As Integer, ByVal count As Decimal, ByVal zfund As Decimal, ByVal DLB As String, ByVal reason As String, ByVal xmid As Integer, ByVal doctor As String, ByVal UID As String, ByVal HACCCODE As String) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.ModifyQD2
            Return MyBase.Channel.ModifyQD2(qdid, count, zfund, DLB, reason, xmid, doctor, UID, HACCCODE)
        End Function
        
        Public Function ModifyQD3(ByVal qdid As Integer, ByVal count As Decimal, ByVal zfund As Decimal, ByVal DLB As String, ByVal reason As String, ByVal xmid As Integer, ByVal doctor As String, ByVal UID As String, ByVal HACCCODE As String) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.ModifyQD3
            Return MyBase.Channel.ModifyQD3(qdid, count, zfund, DLB, reason, xmid, doctor, UID, HACCCODE)
        End Function
        
        Public Function DeleteQD1(ByVal hqdid As Integer, ByVal vinfo As NhInterface.NhService.ValidateInfoClass) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.DeleteQD1
            Return MyBase.Channel.DeleteQD1(hqdid, vinfo)
        End Function
        
        Public Function DeleteQD2(ByVal qdid As Integer, ByVal UID As String, ByVal HACCCODE As String) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.DeleteQD2
            Return MyBase.Channel.DeleteQD2(qdid, UID, HACCCODE)
        End Function
        
        Public Function QueryQD(ByVal HACCCODE As String, ByVal PERSONCODE As String) As NhInterface.NhService.QueryPatientQD Implements NhInterface.NhService.ServiceSoap.QueryQD
            Return MyBase.Channel.QueryQD(HACCCODE, PERSONCODE)
        End Function
        
        ''' <summary>
        ''' BeginTime and EndTime are sent as xs:dateTime values. The Kind of each Date affects
        ''' whether an offset is written, so keep both in the same Kind.
        ''' </summary>
        Public Function QueryBC(ByVal HACCCODE As String, ByVal BeginTime As Date, ByVal EndTime As Date, ByVal choose As Integer) As NhInterface.NhService.QueryHospitalBC Implements NhInterface.NhService.ServiceSoap.QueryBC
            Return MyBase.Channel.QueryBC(HACCCODE, BeginTime, EndTime, choose)
        End Function
        
        Public Function CheckDB() As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.CheckDB
            Return MyBase.Channel.CheckDB
        End Function
        
        Public Function ModifyRYTime(ByVal vinfo As NhInterface.NhService.ValidateInfoClass, ByVal intime As NhInterface.NhService.Time) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.ModifyRYTime
            Return MyBase.Channel.ModifyRYTime(vinfo, intime)
        End Function
        
        Public Function QuerySystemTime() As String Implements NhInterface.NhService.ServiceSoap.QuerySystemTime
            Return MyBase.Channel.QuerySystemTime
        End Function
        
        ''' <summary>
        ''' Same paging pattern as QueryItem1: one page per call, selected by pagenum.
        ''' </summary>
        Public Function QueryJBBM(ByVal pagenum As Integer) As NhInterface.NhService.InfosJB Implements NhInterface.NhService.ServiceSoap.QueryJBBM
            Return MyBase.Channel.QueryJBBM(pagenum)
        End Function
        
        Public Function QueryYYKS(ByVal HACCCODE As String) As NhInterface.NhService.InfosKS Implements NhInterface.NhService.ServiceSoap.QueryYYKS
            Return MyBase.Channel.QueryYYKS(HACCCODE)
        End Function
        
        Public Function GetJMYE(ByVal personCode As String, ByVal UID As String, ByVal HaccCode As String) As NhInterface.NhService.MZYERetrun Implements NhInterface.NhService.ServiceSoap.GetJMYE
            Return MyBase.Channel.GetJMYE(personCode, UID, HaccCode)
        End Function
        
        ''' <summary>
        ''' hcmztczID is a Decimal and crosses the wire as xs:decimal. Values are kept exactly, with
        ''' no rounding to floating point.
        ''' </summary>
        Public Function MZTCZLoginInt(ByVal info As NhInterface.NhService.MZTCZInfo, ByVal choose As Integer, ByVal hcmztczID As Decimal, ByVal personCode As String, ByVal HaccCode As String) As NhInterface.NhService.MZQDRetrun Implements NhInterface.NhService.ServiceSoap.MZTCZLoginInt
            Return MyBase.Channel.MZTCZLoginInt(info, choose, hcmztczID, personCode, HaccCode)
        End Function
        
        Public Function MZTCZLoginIntPB(ByVal info As NhInterface.NhService.MZTCZInfoPB, ByVal choose As Integer, ByVal hcmztczID As Decimal, ByVal personCode As String, ByVal HaccCode As String) As NhInterface.NhService.MZQDRetrunPB Implements NhInterface.NhService.ServiceSoap.MZTCZLoginIntPB
            Return MyBase.Channel.MZTCZLoginIntPB(info, choose, hcmztczID, personCode, HaccCode)
        End Function
        
        ''' <summary>
        ''' MztcGuidID is a value type, so it is always sent. Guid.Empty is transmitted like any
        ''' other value.
        ''' </summary>
        Public Function MZTCZLoginIntNo(ByVal info As NhInterface.NhService.MZTCZInfo, ByVal choose As Integer, ByVal hcmztczID As Decimal, ByVal personCode As String, ByVal HaccCode As String, ByVal MztcGuidID As System.Guid) As NhInterface.NhService.MZQDRetrun Implements NhInterface.NhService.ServiceSoap.MZTCZLoginIntNo
            Return MyBase.Channel.MZTCZLoginIntNo(info, choose, hcmztczID, personCode, HaccCode, MztcGuidID)
        End Function
        
        Public Function MZTCZLoginInt1111() As NhInterface.NhService.MZQDRetrun Implements NhInterface.NhService.ServiceSoap.MZTCZLoginInt1111
            Return MyBase.Channel.MZTCZLoginInt1111
        End Function
        
        Public Function MZTCZSureInt(ByVal HaccCode As String, ByVal mztczID As Decimal, ByVal userID As String) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.MZTCZSureInt
            Return MyBase.Channel.MZTCZSureInt(HaccCode, mztczID, userID)
        End Function
        
        Public Function MZTCZDeleteInt(ByVal HaccCode As String, ByVal mztczID As Decimal, ByVal userID As String) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.MZTCZDeleteInt
            Return MyBase.Channel.MZTCZDeleteInt(HaccCode, mztczID, userID)
        End Function
        
        Public Function MZTCZHCInt(ByVal HaccCode As String, ByVal mztczID As Decimal, ByVal userID As String, ByVal reason As String) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.MZTCZHCInt
            Return MyBase.Channel.MZTCZHCInt(HaccCode, mztczID, userID, reason)
        End Function
        
        ''' <summary>
        ''' The array in the reply may be Nothing when the service returns no matching items. Check
        ''' for Nothing before reading its Length.
        ''' </summary>
        Public Function QueryMZTCInfo1(ByVal personCode As String, ByVal HaccCode As String, ByVal status As String, ByVal beginTime As Date, ByVal endTime As Date) As NhInterface.NhService.MZTCZInfo() Implements NhInterface.NhService.ServiceSoap.QueryMZTCInfo1
            Return MyBase.Channel.QueryMZTCInfo1(personCode, HaccCode, status, beginTime, endTime)
        End Function
        
        Public Function QueryMZTCInfo2(ByVal HaccCode As String, ByVal status As String) As NhInterface.NhService.MZTCZInfo() Implements NhInterface.NhService.ServiceSoap.QueryMZTCInfo2
            Return MyBase.Channel.QueryMZTCInfo2(HaccCode, status)
        End Function
        
        Public Function QueryMZTCInfo3(ByVal personCode As String, ByVal HaccCode As String, ByVal status As String) As NhInterface.NhService.MZTCZInfo() Implements NhInterface.NhService.ServiceSoap.QueryMZTCInfo3
            Return MyBase.Channel.QueryMZTCInfo3(personCode, HaccCode, status)
        End Function
        
        Public Function QueryMZTCInfo4(ByVal mztcID As Decimal, ByVal HaccCode As String, ByVal status As String) As NhInterface.NhService.MZTCZInfo() Implements NhInterface.NhService.ServiceSoap.QueryMZTCInfo4
            Return MyBase.Channel.QueryMZTCInfo4(mztcID, HaccCode, status)
        End Function
        
        Public Function RYHandle(ByVal HACCCODE As String, ByVal PERSONCODE As String, ByVal UID As String, ByVal ZYCODE As String, ByVal JZTYPE As String, ByVal RYKS As String, ByVal CWCODE As String, ByVal DOCTORNAME As String, ByVal RYSTATUS As String, ByVal RYOPERATOR As String, ByVal ERROID As String, ByVal jbbm() As NhInterface.NhService.jb) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.RYHandle
            Return MyBase.Channel.RYHandle(HACCCODE, PERSONCODE, UID, ZYCODE, JZTYPE, RYKS, CWCODE, DOCTORNAME, RYSTATUS, RYOPERATOR, ERROID, jbbm)
        End Function
        
        Public Function ModifyCYTime(ByVal vinfo As NhInterface.NhService.ValidateInfoClass, ByVal intime As NhInterface.NhService.Time) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.ModifyCYTime
            Return MyBase.Channel.ModifyCYTime(vinfo, intime)
        End Function
        
        Public Function CYBL(ByVal HaccCode As String, ByVal zylshID As String, ByVal userID As String, ByVal cyZtbm As String, ByVal cyKs As String, ByVal jbBm() As String) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.CYBL
            Return MyBase.Channel.CYBL(HaccCode, zylshID, userID, cyZtbm, cyKs, jbBm)
        End Function
        
        Public Function ModifyRY(ByVal HACCCODE As String, ByVal ZYID As String, ByVal UID As String, ByVal JZTYPE As String, ByVal ZYCODE As String, ByVal RYSTATUS As String, ByVal RYKS As String, ByVal CWCODE As String, ByVal DOCTORNAME As String, ByVal ERROID As String, ByVal jbbm() As NhInterface.NhService.jb) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.ModifyRY
            Return MyBase.Channel.ModifyRY(HACCCODE, ZYID, UID, JZTYPE, ZYCODE, RYSTATUS, RYKS, CWCODE, DOCTORNAME, ERROID, jbbm)
        End Function
        
        Public Function IsPatient2(ByVal PERSONCODE As String) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.IsPatient2
            Return MyBase.Channel.IsPatient2(PERSONCODE)
        End Function
        
        Public Function ZYFYFuHeCheck(ByVal HACCCODE As String, ByVal zyid As String, ByVal UID As String) As NhInterface.NhService.FUHEReturn Implements NhInterface.NhService.ServiceSoap.ZYFYFuHeCheck
            Return MyBase.Channel.ZYFYFuHeCheck(HACCCODE, zyid, UID)
        End Function
        
        Public Function ZYFYFuHe(ByVal HACCCODE As String, ByVal zyid As String, ByVal other As String, ByVal othermoney As String, ByVal isects As String, ByVal ectsbcxmid As String, ByVal ectsREMarke As String, ByVal ectsmoney As String, ByVal REMarke As String, ByVal TelePhone As Decimal, ByVal UID As String) As NhInterface.NhService.FUHEReturn Implements NhInterface.NhService.ServiceSoap.ZYFYFuHe
            Return MyBase.Channel.ZYFYFuHe(HACCCODE, zyid, other, othermoney, isects, ectsbcxmid, ectsREMarke, ectsmoney, REMarke, TelePhone, UID)
        End Function
        
        Public Function ZYFYFuHeTest(ByVal HACCCODE As String, ByVal zyid As String, ByVal other As String, ByVal othermoney As String, ByVal isects As String, ByVal ectsbcxmid As String, ByVal ectsREMarke As String, ByVal ectsmoney As String, ByVal REMarke As String, ByVal UID As String) As NhInterface.NhService.FUHEReturn Implements NhInterface.NhService.ServiceSoap.ZYFYFuHeTest
            Return MyBase.Channel.ZYFYFuHeTest(HACCCODE, zyid, other, othermoney, isects, ectsbcxmid, ectsREMarke, ectsmoney, REMarke, UID)
        End Function
        
        Public Function DeleteQD4(ByVal zyid As Integer, ByVal UID As String, ByVal HACCCODE As String) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.DeleteQD4
            Return MyBase.Channel.DeleteQD4(zyid, UID, HACCCODE)
        End Function
        
        ''' <summary>
        ''' Every id in qdid goes to the service in one request, so the result covers the whole
        ''' array, not each id separately.
        ''' </summary>
        Public Function DeleteQD3(ByVal qdid() As Integer, ByVal UID As String, ByVal HACCCODE As String) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.DeleteQD3
            Return MyBase.Channel.DeleteQD3(qdid, UID, HACCCODE)
        End Function
        
        Public Function DCTSBC() As NhInterface.NhService.dctblist() Implements NhInterface.NhService.ServiceSoap.DCTSBC
            Return MyBase.Channel.DCTSBC
        End Function
        
        Public Function BCPZPrint(ByVal zyid As String, ByVal HACCCODE As String) As NhInterface.NhService.BCPZ Implements NhInterface.NhService.ServiceSoap.BCPZPrint
            Return MyBase.Channel.BCPZPrint(zyid, HACCCODE)
        End Function
        
        Public Function MZBCPZPrint(ByVal mzid As String, ByVal HACCCODE As String) As NhInterface.NhService.MZPZ Implements NhInterface.NhService.ServiceSoap.MZBCPZPrint
            Return MyBase.Channel.MZBCPZPrint(mzid, HACCCODE)
        End Function
        
        Public Function nhzffy(ByVal zyid As String, ByVal HACCCODE As String) As NhInterface.NhService.nhzf Implements NhInterface.NhService.ServiceSoap.nhzffy
            Return MyBase.Channel.nhzffy(zyid, HACCCODE)
        End Function
        
        Public Function ZDListUpdate(ByVal zyid As String, ByVal qdid() As NhInterface.NhService.ZDQD, ByVal UID As String, ByVal HACCCODE As String) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.ZDListUpdate
            Return MyBase.Channel.ZDListUpdate(zyid, qdid, UID, HACCCODE)
        End Function
        
        Public Function ZDZYFYFuHeTest(ByVal zyid As String, ByVal UID As String, ByVal REMarke As String, ByVal HACCCODE As String) As NhInterface.NhService.ZDFUHEReturn Implements NhInterface.NhService.ServiceSoap.ZDZYFYFuHeTest
            Return MyBase.Channel.ZDZYFYFuHeTest(zyid, UID, REMarke, HACCCODE)
        End Function
        
        Public Function ZDZYFYFuHe(ByVal zyid As String, ByVal UID As String, ByVal REMarke As String, ByVal TelePhone As Decimal, ByVal HACCCODE As String) As NhInterface.NhService.ZDFUHEReturn Implements NhInterface.NhService.ServiceSoap.ZDZYFYFuHe
            Return MyBase.Channel.ZDZYFYFuHe(zyid, UID, REMarke, TelePhone, HACCCODE)
        End Function
        
        Public Function ZDCheckMZ(ByVal zyid As String) As NhInterface.NhService.ZDCMZ Implements NhInterface.NhService.ServiceSoap.ZDCheckMZ
            Return MyBase.Channel.ZDCheckMZ(zyid)
        End Function
        
        Public Function ZDBCPZPrint(ByVal zyid As String, ByVal HACCCODE As String) As NhInterface.NhService.ZDBCPZ Implements NhInterface.NhService.ServiceSoap.ZDBCPZPrint
            Return MyBase.Channel.ZDBCPZPrint(zyid, HACCCODE)
        End Function
        
        Public Function ZDJBSQ(ByVal zyid As String, ByVal bfz As String, ByVal ids As String, ByVal UID As String, ByVal HACCCODE As String) As NhInterface.NhService.ZDSQ Implements NhInterface.NhService.ServiceSoap.ZDJBSQ
            Return MyBase.Channel.ZDJBSQ(zyid, bfz, ids, UID, HACCCODE)
        End Function
        
        Public Function ZDSQQName(ByVal HACCCODE As String) As NhInterface.NhService.ZDSQ_QNmae Implements NhInterface.NhService.ServiceSoap.ZDSQQName
            Return MyBase.Channel.ZDSQQName(HACCCODE)
        End Function
        
        Public Function ZDSQ_QALL(ByVal id As String, ByVal lx As String, ByVal HACCCODE As String) As NhInterface.NhService.ZDSQ_QAll Implements NhInterface.NhService.ServiceSoap.ZDSQ_QALL
            Return MyBase.Channel.ZDSQ_QALL(id, lx, HACCCODE)
        End Function
        
        Public Function ZDJBCX(ByVal zdid As String, ByVal reason As String, ByVal UID As String, ByVal HACCCODE As String) As NhInterface.NhService.FalseOrTrue Implements NhInterface.NhService.ServiceSoap.ZDJBCX
            Return MyBase.Channel.ZDJBCX(zdid, reason, UID, HACCCODE)
        End Function
        
        Public Function QryTYName(ByVal name As String, ByVal lx As String) As NhInterface.NhService.TYNAME Implements NhInterface.NhService.ServiceSoap.QryTYName
            Return MyBase.Channel.QryTYName(name, lx)
        End Function
        
        Public Function QryJX(ByVal name As String) As NhInterface.NhService.JX Implements NhInterface.NhService.ServiceSoap.QryJX
            Return MyBase.Channel.QryJX(name)
        End Function
        
        Public Function MedAdd(ByVal commodityname As String, ByVal id As String, ByVal jixing As String, ByVal guige As String, ByVal outprice As String, ByVal producer As String, ByVal MZTCGUID As System.Guid, ByVal HACCCODE As String) As NhInterface.NhService.addmed Implements NhInterface.NhService.ServiceSoap.MedAdd
            Return MyBase.Channel.MedAdd(commodityname, id, jixing, guige, outprice, producer, MZTCGUID, HACCCODE)
        End Function
        
        Public Function QueryAreaPersoninfo(ByVal areaCode As String, ByVal updateTime As String) As NhInterface.NhService.PersonList Implements NhInterface.NhService.ServiceSoap.QueryAreaPersoninfo
            Return MyBase.Channel.QueryAreaPersoninfo(areaCode, updateTime)
        End Function
        
        Public Function QueryHospitalList(ByVal updateTime As String) As NhInterface.NhService.HospitalList Implements NhInterface.NhService.ServiceSoap.QueryHospitalList
            Return MyBase.Channel.QueryHospitalList(updateTime)
        End Function
        
        Public Function QueryHospitalDJ(ByVal islocal As String) As NhInterface.NhService.HospitalDJ Implements NhInterface.NhService.ServiceSoap.QueryHospitalDJ
            Return MyBase.Channel.QueryHospitalDJ(islocal)
        End Function
        
        Public Function QueryQDNew(ByVal zyID As Decimal, ByVal passcode As String) As NhInterface.NhService.ZYQDList Implements NhInterface.NhService.ServiceSoap.QueryQDNew
            Return MyBase.Channel.QueryQDNew(zyID, passcode)
        End Function
        
        Public Function QueryZYBCInfo(ByVal zyID As Decimal, ByVal passcode As String) As NhInterface.NhService.ZYList Implements NhInterface.NhService.ServiceSoap.QueryZYBCInfo
            Return MyBase.Channel.QueryZYBCInfo(zyID, passcode)
        End Function
        
        Public Function QueryZYHZInfo(ByVal hosID As String, ByVal areaCode As String, ByVal beginTime As String, ByVal endTime As String, ByVal passcode As String) As NhInterface.NhService.ZYList Implements NhInterface.NhService.ServiceSoap.QueryZYHZInfo
            Return MyBase.Channel.QueryZYHZInfo(hosID, areaCode, beginTime, endTime, passcode)
        End Function
        
        Public Function QueryFYFL(ByVal zyID As Decimal, ByVal passcode As String) As NhInterface.NhService.FYFLList Implements NhInterface.NhService.ServiceSoap.QueryFYFL
            Return MyBase.Channel.QueryFYFL(zyID, passcode)
        End Function
        
        Public Function QueryJBBMDB(ByVal pagenum As Integer) As NhInterface.NhService.InfosJBDB Implements NhInterface.NhService.ServiceSoap.QueryJBBMDB
            Return MyBase.Channel.QueryJBBMDB(pagenum)
        End Function
        
        Public Function QueryCatalog(ByVal pagenum As Integer) As NhInterface.NhService.CatalogList Implements NhInterface.NhService.ServiceSoap.QueryCatalog
            Return MyBase.Channel.QueryCatalog(pagenum)
        End Function
        
        Public Function QueryZYSHInfo(ByVal hosID As String, ByVal areaCode As String, ByVal beginTime As String, ByVal endTime As String, ByVal passcode As String) As NhInterface.NhService.ZYSHList Implements NhInterface.NhService.ServiceSoap.QueryZYSHInfo
            Return MyBase.Channel.QueryZYSHInfo(hosID, areaCode, beginTime, endTime, passcode)
        End Function
        
        Public Function QueryZYSHInfo1(ByVal hosID As String, ByVal areaCode As String, ByVal beginTime As String, ByVal endTime As String, ByVal passcode As String) As NhInterface.NhService.ZYSHList1 Implements NhInterface.NhService.ServiceSoap.QueryZYSHInfo1
            Return MyBase.Channel.QueryZYSHInfo1(hosID, areaCode, beginTime, endTime, passcode)
        End Function
        
        Public Function QueryZYSHSum(ByVal hosID As String, ByVal areaCode As String, ByVal beginTime As String, ByVal endTime As String, ByVal passcode As String) As NhInterface.NhService.ZYSHSum Implements NhInterface.NhService.ServiceSoap.QueryZYSHSum
            Return MyBase.Channel.QueryZYSHSum(hosID, areaCode, beginTime, endTime, passcode)
        End Function
        
        Public Function QueryXZAreaCode() As NhInterface.NhService.AreaList Implements NhInterface.NhService.ServiceSoap.QueryXZAreaCode
            Return MyBase.Channel.QueryXZAreaCode
        End Function
        
        Public Function QueryZYInfo(ByVal hosID As String, ByVal type As String, ByVal areaCode As String, ByVal beginTime As String, ByVal endTime As String, ByVal passcode As String) As NhInterface.NhService.ZYSHList Implements NhInterface.NhService.ServiceSoap.QueryZYInfo
            Return MyBase.Channel.QueryZYInfo(hosID, type, areaCode, beginTime, endTime, passcode)
        End Function
        
        Public Function QueryZYSum(ByVal hosID As String, ByVal type As String, ByVal areaCode As String, ByVal beginTime As String, ByVal endTime As String, ByVal passcode As String) As NhInterface.NhService.ZYSHSum Implements NhInterface.NhService.ServiceSoap.QueryZYSum
            Return MyBase.Channel.QueryZYSum(hosID, type, areaCode, beginTime, endTime, passcode)
        End Function
        
        Public Function testTime(ByVal tt As String) As String Implements NhInterface.NhService.ServiceSoap.testTime
            Return MyBase.Channel.testTime(tt)
        End Function
    End Class
End Namespace

Namespace ServiceReference1
    
    ''' <summary>
    ''' IsWrapped:=false stops WCF from adding its own wrapper element. The single body member,
    ''' named after the operation, plays that role instead. Renaming the member's Name or Namespace
    ''' changes the request element the service must match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class HelloWorldRequest
        
        ''' <summary>
        ''' The element is written as "HelloWorld" in tempuri.org whatever the field is called. An
        ''' empty body still produces that element, and that element is what carries the operation
        ''' in the request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="HelloWorld", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As NhInterface.ServiceReference1.HelloWorldRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The body is stored by reference, not copied. Changes made to it before the call is sent
        ''' still reach the message.
        ''' </summary>
        Public Sub New(ByVal Body As NhInterface.ServiceReference1.HelloWorldRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' This DataContract sets no Namespace, so members added here would fall into the namespace
    ''' derived from the CLR namespace, not tempuri.org. It has no members now, so the omission
    ''' changes nothing on the wire. The element itself takes its name and namespace from the
    ''' MessageBodyMember on HelloWorldRequest.Body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute()>  _
    Public Class HelloWorldRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class HelloWorldResponse
        
        ''' <summary>
        ''' The reply is read by matching the element name "HelloWorldResponse" in tempuri.org. A
        ''' reply with any other root element leaves Body as Nothing or fails to deserialize.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="HelloWorldResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As NhInterface.ServiceReference1.HelloWorldResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As NhInterface.ServiceReference1.HelloWorldResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' HelloWorldResult is the only member. A reply carrying no such element leaves it Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class HelloWorldResponseBody
        
        ''' <summary>
        ''' With EmitDefaultValue:=false a Nothing result is left out of the message rather than
        ''' sent as nil. On the receiving side a missing element also deserializes to Nothing, so
        ''' check for Nothing before using the string.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public HelloWorldResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal HelloWorldResult As String)
            MyBase.New
            Me.HelloWorldResult = HelloWorldResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Together with SafeVerifyServerRequestBody, this builds a request that carries plainText and
    ''' cryptoText as separate elements in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class SafeVerifyServerRequest
        
        ''' <summary>
        ''' The request element name is "SafeVerifyServer" in tempuri.org. The field name Body has
        ''' no effect on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SafeVerifyServer", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As NhInterface.ServiceReference1.SafeVerifyServerRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As NhInterface.ServiceReference1.SafeVerifyServerRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' The Namespace here is what puts plainText and cryptoText in tempuri.org. Without it they
    ''' would fall into the CLR-derived namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SafeVerifyServerRequestBody
        
        ''' <summary>
        ''' The Order values fix the element sequence on the wire. Without them
        ''' DataContractSerializer sorts members alphabetically, so cryptoText would be written
        ''' before plainText. Order 0 and 1 keep plainText first, matching the sequence in the
        ''' SafeVerifyServer request body.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public plainText As String
        
        ''' <summary>
        ''' Same rule as plainText: a Nothing cryptoText is omitted from the message. Order 1 places
        ''' it after plainText.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public cryptoText As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both strings are stored as given. Nothing is checked here, and a Nothing argument is
        ''' simply omitted from the message because of EmitDefaultValue:=false.
        ''' </summary>
        Public Sub New(ByVal plainText As String, ByVal cryptoText As String)
            MyBase.New
            Me.plainText = plainText
            Me.cryptoText = cryptoText
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class SafeVerifyServerResponse
        
        ''' <summary>
        ''' Reading depends on the reply element being "SafeVerifyServerResponse" in tempuri.org.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SafeVerifyServerResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As NhInterface.ServiceReference1.SafeVerifyServerResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As NhInterface.ServiceReference1.SafeVerifyServerResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' The Namespace on this DataContract places SafeVerifyServerResult in tempuri.org. Removing it
    ''' would move the member into the CLR-derived namespace, and the reply value would no longer be
    ''' read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SafeVerifyServerResponseBody
        
        ''' <summary>
        ''' Unlike the string members in this namespace, this Integer has no
        ''' EmitDefaultValue:=false. A result of 0 is therefore always written and read back as 0.
        ''' It is never omitted, so callers cannot tell a missing element from a real 0 by looking
        ''' at this field.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public SafeVerifyServerResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SafeVerifyServerResult As Integer)
            MyBase.New
            Me.SafeVerifyServerResult = SafeVerifyServerResult
        End Sub
    End Class
End Namespace
