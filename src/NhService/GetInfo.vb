Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace NhService
    '门诊住院审核信息
    <Serializable(), DesignerCategory("code"), DebuggerStepThrough(), _
     CodeDom.Compiler.GeneratedCode("System.Xml", "4.0.30319.34209"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>
    Public Class ZYSHInfo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        '住院主表编码
        Private zyIDField As Decimal

        '个人编码
        Private personCodeField As String

        '个人信息编码
        Private personIDField As Decimal

        '参保统筹区
        Private areaCodeField As String

        '就诊医院
        Private jzHosField As String

        '当前就诊医院等级
        Private jzHosLevelField As String

        '当前就诊医院定级
        Private jzHosDJField As String

        '本次参保医院编码
        Private bcHosIDField As Decimal

        '本次参保医院
        Private bcHosField As String

        '是否为本地参保人员标志
        Private isLocalField As String

        '住院就诊号
        Private zyCodeField As String

        '床位号
        Private cwCodeField As String

        '入院诊断
        Private ryzdField As String

        '出院诊断
        Private cyzdField As String

        '就诊科室
        Private jzksField As String

        '出院科室
        Private cyksField As String

        '医生主管
        Private doctorField As String

        '在院状态
        Private rystatusField As String

        '结算状态
        Private cystatusField As String

        '门口费
        Private mkfField As String

        '补偿比例
        Private blField As String

        '入院日期
        Private ryDateField As String

        '出院日期
        Private cyDateField As String

        '复核时间
        Private fhDateField As String

        '上传时间
        Private shDateField As String

        '总费用
        Private zfyField As Decimal

        '符合政策规定费用
        Private fzffyField As Decimal

        '本次参保医院补偿金额
        Private bcfyField As Decimal

        '个人基本自负部分累计
        Private dbBasicField As Decimal

        '医保补偿起点以下
        Private ybbcField As Decimal

        ''' <summary>
        ''' Backing field for jyts, which is written as the jyts element at Order 30, between ybbc
        ''' and Other; being a Decimal it holds zero until set, so an unset value cannot be told
        ''' apart from an explicit zero.
        ''' </summary>
        Private jytsField As Decimal

        '起付线以上自负部分累计
        Private otherField As Decimal

        '审核符合政策规定费用
        Private shfzffyField As Decimal

        '审核本次参保医院补偿金额
        Private shbcfyField As Decimal

        '审核个人基本自负部分
        Private shdbBasicField As Decimal

        '审核医保补偿起点以下
        Private shybbcField As Decimal

        ''' <summary>
        ''' Backing field for shjyts, written at Order 36 between shybbc and shOther; it mirrors
        ''' jyts at Order 30, but nothing in this class relates the two values.
        ''' </summary>
        Private shjytsField As Decimal

        '审核起付线以上自负部分累计
        Private shOtherField As Decimal

        '当前补偿金额
        Private dbbcField As Decimal

        '审核个人补充参保补偿金
        Private dbshField As Decimal

        ''' <summary>
        ''' Backing field for the Type element at Order 40; it stays Nothing until assigned, and
        ''' XmlSerializer then leaves the element out of the output instead of writing an empty one.
        ''' </summary>
        Private typeField As String

        '病人姓名
        Private nameField As String

        '性别
        Private sexField As String

        '生日
        Private obdField As String

        '证件类型
        Private zTypeField As String

        '证件号码
        Private znumberField As String

        '上海残保参保类别
        Private sHcxField As String

        '银行编码
        Private bankCodeField As String

        '银行名称
        Private bankNameField As String

        '银行账号
        Private bankSNField As String

        '拨付方式
        Private payTypeField As String

        '银行开户人
        Private bankPersonField As String

        '患者所在城市
        Private isareaField As String

        ''' <summary>
        ''' Has no handlers until a consumer subscribes; VB's RaiseEvent does nothing when there are
        ''' no handlers, so setters called during deserialization or before binding cost little and
        ''' never fail on a missing subscriber.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' XmlSerializer requires that either all serialized members of a class carry an explicit
        ''' Order or none do, so any property added here needs its own unique Order; the values 0
        ''' through 52 set the element sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property zyID() As Decimal
            Get
                Return Me.zyIDField
            End Get
            Set(ByVal value As Decimal)
                ' The field is assigned before the event fires, so a handler that reads zyID back
                ' during the notification sees the new value.
                Me.zyIDField = value
                ' Fires on every assignment, even when the value is unchanged; a handler that
                ' writes back to zyID would therefore recurse without end.
                Me.RaisePropertyChanged("zyID")
            End Set
        End Property

        ''' <summary>
        ''' personCode is a String, while the similarly named personID at Order 2 is a Decimal; each
        ''' is serialized separately and nothing keeps them consistent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
        Public Property personCode() As String
            Get
                Return Me.personCodeField
            End Get
            Set(ByVal value As String)
                Me.personCodeField = value
                Me.RaisePropertyChanged("personCode")
            End Set
        End Property

        ''' <summary>
        ''' As a Decimal with no matching Specified member, personID is always written, so a record
        ''' that never set it sends 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>
        Public Property personID() As Decimal
            Get
                Return Me.personIDField
            End Get
            Set(ByVal value As Decimal)
                Me.personIDField = value
                Me.RaisePropertyChanged("personID")
            End Set
        End Property

        ''' <summary>
        ''' The element name comes from the property name, AreaCode, not from the lower-case field
        ''' areaCodeField; XML names are case-sensitive, so renaming this property changes the wire
        ''' format.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>
        Public Property AreaCode() As String
            Get
                Return Me.areaCodeField
            End Get
            Set(ByVal value As String)
                Me.areaCodeField = value
                ' The string passed here must match the property name exactly, including case, or
                ' data-bound consumers will not refresh this property.
                Me.RaisePropertyChanged("AreaCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>
        Public Property jzHos() As String
            Get
                Return Me.jzHosField
            End Get
            Set(ByVal value As String)
                Me.jzHosField = value
                Me.RaisePropertyChanged("jzHos")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>
        Public Property jzHosLevel() As String
            Get
                Return Me.jzHosLevelField
            End Get
            Set(ByVal value As String)
                Me.jzHosLevelField = value
                Me.RaisePropertyChanged("jzHosLevel")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>
        Public Property jzHosDJ() As String
            Get
                Return Me.jzHosDJField
            End Get
            Set(ByVal value As String)
                Me.jzHosDJField = value
                Me.RaisePropertyChanged("jzHosDJ")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>
        Public Property bcHosID() As Decimal
            Get
                Return Me.bcHosIDField
            End Get
            Set(ByVal value As Decimal)
                Me.bcHosIDField = value
                Me.RaisePropertyChanged("bcHosID")
            End Set
        End Property

        ''' <summary>
        ''' bcHos is the text counterpart of bcHosID at Order 7; they are stored independently, and
        ''' setting one does not update the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>
        Public Property bcHos() As String
            Get
                Return Me.bcHosField
            End Get
            Set(ByVal value As String)
                Me.bcHosField = value
                Me.RaisePropertyChanged("bcHos")
            End Set
        End Property

        ''' <summary>
        ''' isLocal is carried as free text; this class neither checks nor converts its value, so
        ''' any flag encoding is left to the producer and the consumer.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>
        Public Property isLocal() As String
            Get
                Return Me.isLocalField
            End Get
            Set(ByVal value As String)
                Me.isLocalField = value
                Me.RaisePropertyChanged("isLocal")
            End Set
        End Property

        ''' <summary>
        ''' zyCode is a String, separate from the Decimal zyID at Order 0; the code treats them as
        ''' unrelated values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>
        Public Property zyCode() As String
            Get
                Return Me.zyCodeField
            End Get
            Set(ByVal value As String)
                Me.zyCodeField = value
                Me.RaisePropertyChanged("zyCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>
        Public Property cwCode() As String
            Get
                Return Me.cwCodeField
            End Get
            Set(ByVal value As String)
                Me.cwCodeField = value
                Me.RaisePropertyChanged("cwCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>
        Public Property ryzd() As String
            Get
                Return Me.ryzdField
            End Get
            Set(ByVal value As String)
                Me.ryzdField = value
                Me.RaisePropertyChanged("ryzd")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>
        Public Property cyzd() As String
            Get
                Return Me.cyzdField
            End Get
            Set(ByVal value As String)
                Me.cyzdField = value
                Me.RaisePropertyChanged("cyzd")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>
        Public Property jzks() As String
            Get
                Return Me.jzksField
            End Get
            Set(ByVal value As String)
                Me.jzksField = value
                Me.RaisePropertyChanged("jzks")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>
        Public Property cyks() As String
            Get
                Return Me.cyksField
            End Get
            Set(ByVal value As String)
                Me.cyksField = value
                Me.RaisePropertyChanged("cyks")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>
        Public Property Doctor() As String
            Get
                Return Me.doctorField
            End Get
            Set(ByVal value As String)
                Me.doctorField = value
                Me.RaisePropertyChanged("Doctor")
            End Set
        End Property

        ''' <summary>
        ''' rystatus and cystatus at Order 18 are plain strings; no state transitions are enforced
        ''' here, so any value can be assigned in any order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>
        Public Property rystatus() As String
            Get
                Return Me.rystatusField
            End Get
            Set(ByVal value As String)
                Me.rystatusField = value
                Me.RaisePropertyChanged("rystatus")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>
        Public Property cystatus() As String
            Get
                Return Me.cystatusField
            End Get
            Set(ByVal value As String)
                Me.cystatusField = value
                Me.RaisePropertyChanged("cystatus")
            End Set
        End Property

        ''' <summary>
        ''' mkf is declared as a String even though the neighbouring amounts are Decimal, so
        ''' arithmetic on it needs parsing first, and non-numeric text will pass through
        ''' serialization unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=19)>
        Public Property mkf() As String
            Get
                Return Me.mkfField
            End Get
            Set(ByVal value As String)
                Me.mkfField = value
                Me.RaisePropertyChanged("mkf")
            End Set
        End Property

        ''' <summary>
        ''' bl is text as well; a ratio held here keeps whatever format the sender used, for example
        ''' a percent sign or a decimal fraction, because the class does no conversion.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=20)>
        Public Property bl() As String
            Get
                Return Me.blField
            End Get
            Set(ByVal value As String)
                Me.blField = value
                Me.RaisePropertyChanged("bl")
            End Set
        End Property

        ''' <summary>
        ''' All four dates, ryDate, cyDate, fhDate and shDate, are strings, so their format is
        ''' whatever the XML contains; comparing them as text orders them correctly only when every
        ''' value uses the same fixed-width layout.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=21)>
        Public Property ryDate() As String
            Get
                Return Me.ryDateField
            End Get
            Set(ByVal value As String)
                Me.ryDateField = value
                Me.RaisePropertyChanged("ryDate")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=22)>
        Public Property cyDate() As String
            Get
                Return Me.cyDateField
            End Get
            Set(ByVal value As String)
                Me.cyDateField = value
                Me.RaisePropertyChanged("cyDate")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=23)>
        Public Property fhDate() As String
            Get
                Return Me.fhDateField
            End Get
            Set(ByVal value As String)
                Me.fhDateField = value
                Me.RaisePropertyChanged("fhDate")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=24)>
        Public Property shDate() As String
            Get
                Return Me.shDateField
            End Get
            Set(ByVal value As String)
                Me.shDateField = value
                Me.RaisePropertyChanged("shDate")
            End Set
        End Property

        ''' <summary>
        ''' zfy begins the Decimal amount block that runs from Order 25 to Order 39; none of these
        ''' values is derived from another inside the class, so totals such as zfy are never checked
        ''' against their parts.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=25)>
        Public Property zfy() As Decimal
            Get
                Return Me.zfyField
            End Get
            Set(ByVal value As Decimal)
                Me.zfyField = value
                Me.RaisePropertyChanged("zfy")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=26)>
        Public Property fzffy() As Decimal
            Get
                Return Me.fzffyField
            End Get
            Set(ByVal value As Decimal)
                Me.fzffyField = value
                Me.RaisePropertyChanged("fzffy")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=27)>
        Public Property bcfy() As Decimal
            Get
                Return Me.bcfyField
            End Get
            Set(ByVal value As Decimal)
                Me.bcfyField = value
                Me.RaisePropertyChanged("bcfy")
            End Set
        End Property

        ''' <summary>
        ''' dbBasic, like every Decimal member, serializes as 0 when unset, since XmlSerializer
        ''' writes value types unless a Specified or ShouldSerialize member tells it otherwise, and
        ''' none is declared.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=28)>
        Public Property dbBasic() As Decimal
            Get
                Return Me.dbBasicField
            End Get
            Set(ByVal value As Decimal)
                Me.dbBasicField = value
                Me.RaisePropertyChanged("dbBasic")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=29)>
        Public Property ybbc() As Decimal
            Get
                Return Me.ybbcField
            End Get
            Set(ByVal value As Decimal)
                Me.ybbcField = value
                Me.RaisePropertyChanged("ybbc")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=30)>
        Public Property jyts() As Decimal
            Get
                Return Me.jytsField
            End Get
            Set(ByVal value As Decimal)
                Me.jytsField = value
                Me.RaisePropertyChanged("jyts")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=31)>
        Public Property Other() As Decimal
            Get
                Return Me.otherField
            End Get
            Set(ByVal value As Decimal)
                Me.otherField = value
                Me.RaisePropertyChanged("Other")
            End Set
        End Property

        ''' <summary>
        ''' The sh-prefixed amounts from Order 32 to Order 37 each repeat an earlier field, for
        ''' example shfzffy beside fzffy at Order 26; both are stored and sent, and setting one
        ''' leaves its partner unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=32)>
        Public Property shfzffy() As Decimal
            Get
                Return Me.shfzffyField
            End Get
            Set(ByVal value As Decimal)
                Me.shfzffyField = value
                Me.RaisePropertyChanged("shfzffy")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=33)>
        Public Property shbcfy() As Decimal
            Get
                Return Me.shbcfyField
            End Get
            Set(ByVal value As Decimal)
                Me.shbcfyField = value
                Me.RaisePropertyChanged("shbcfy")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=34)>
        Public Property shdbBasic() As Decimal
            Get
                Return Me.shdbBasicField
            End Get
            Set(ByVal value As Decimal)
                Me.shdbBasicField = value
                Me.RaisePropertyChanged("shdbBasic")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=35)>
        Public Property shybbc() As Decimal
            Get
                Return Me.shybbcField
            End Get
            Set(ByVal value As Decimal)
                Me.shybbcField = value
                Me.RaisePropertyChanged("shybbc")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=36)>
        Public Property shjyts() As Decimal
            Get
                Return Me.shjytsField
            End Get
            Set(ByVal value As Decimal)
                Me.shjytsField = value
                Me.RaisePropertyChanged("shjyts")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=37)>
        Public Property shOther() As Decimal
            Get
                Return Me.shOtherField
            End Get
            Set(ByVal value As Decimal)
                Me.shOtherField = value
                Me.RaisePropertyChanged("shOther")
            End Set
        End Property

        ''' <summary>
        ''' dbbc and dbsh at Order 39 close the amount block, and after them the members return to
        ''' strings from Order 40 onward.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=38)>
        Public Property dbbc() As Decimal
            Get
                Return Me.dbbcField
            End Get
            Set(ByVal value As Decimal)
                Me.dbbcField = value
                Me.RaisePropertyChanged("dbbc")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=39)>
        Public Property dbsh() As Decimal
            Get
                Return Me.dbshField
            End Get
            Set(ByVal value As Decimal)
                Me.dbshField = value
                Me.RaisePropertyChanged("dbsh")
            End Set
        End Property

        ''' <summary>
        ''' The property is named Type and is written as a &lt;Type&gt; element; the name is used as
        ''' it stands in both the XML and the notification string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=40)>
        Public Property Type() As String
            Get
                Return Me.typeField
            End Get
            Set(ByVal value As String)
                Me.typeField = value
                Me.RaisePropertyChanged("Type")
            End Set
        End Property

        ''' <summary>
        ''' Name is emitted as a &lt;Name&gt; element, capitalised, although its backing field is
        ''' nameField; only the property name matters for the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=41)>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
                Me.RaisePropertyChanged("Name")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=42)>
        Public Property sex() As String
            Get
                Return Me.sexField
            End Get
            Set(ByVal value As String)
                Me.sexField = value
                Me.RaisePropertyChanged("sex")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=43)>
        Public Property obd() As String
            Get
                Return Me.obdField
            End Get
            Set(ByVal value As String)
                Me.obdField = value
                Me.RaisePropertyChanged("obd")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=44)>
        Public Property zType() As String
            Get
                Return Me.zTypeField
            End Get
            Set(ByVal value As String)
                Me.zTypeField = value
                Me.RaisePropertyChanged("zType")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=45)>
        Public Property znumber() As String
            Get
                Return Me.znumberField
            End Get
            Set(ByVal value As String)
                Me.znumberField = value
                Me.RaisePropertyChanged("znumber")
            End Set
        End Property

        ''' <summary>
        ''' The property is SHcx and the field is sHcxField; the XML element and the change
        ''' notification both use SHcx.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=46)>
        Public Property SHcx() As String
            Get
                Return Me.sHcxField
            End Get
            Set(ByVal value As String)
                Me.sHcxField = value
                Me.RaisePropertyChanged("SHcx")
            End Set
        End Property

        ''' <summary>
        ''' The bank members at Orders 47 to 51 are independent strings; nothing ensures that
        ''' BankCode, BankName, BankSN and BankPerson describe the same account.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=47)>
        Public Property BankCode() As String
            Get
                Return Me.bankCodeField
            End Get
            Set(ByVal value As String)
                Me.bankCodeField = value
                Me.RaisePropertyChanged("BankCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=48)>
        Public Property BankName() As String
            Get
                Return Me.bankNameField
            End Get
            Set(ByVal value As String)
                Me.bankNameField = value
                Me.RaisePropertyChanged("BankName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=49)>
        Public Property BankSN() As String
            Get
                Return Me.bankSNField
            End Get
            Set(ByVal value As String)
                Me.bankSNField = value
                Me.RaisePropertyChanged("BankSN")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=50)>
        Public Property PayType() As String
            Get
                Return Me.payTypeField
            End Get
            Set(ByVal value As String)
                Me.payTypeField = value
                Me.RaisePropertyChanged("PayType")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=51)>
        Public Property BankPerson() As String
            Get
                Return Me.bankPersonField
            End Get
            Set(ByVal value As String)
                Me.bankPersonField = value
                Me.RaisePropertyChanged("BankPerson")
            End Set
        End Property

        ''' <summary>
        ''' Isarea is the last element, at Order 52, so a new member appended to this class would
        ''' need Order 53 or higher.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=52)>
        Public Property Isarea() As String
            Get
                Return Me.isareaField
            End Get
            Set(ByVal value As String)
                Me.isareaField = value
                Me.RaisePropertyChanged("Isarea")
            End Set
        End Property

        ''' <summary>
        ''' Every setter in ZYSHInfo routes through this method; it is Protected, so a derived class
        ''' can raise notifications for its own properties with the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is created on each call, even when no handler is
            ' attached.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '门诊住院审核目录
    <Serializable(), DesignerCategory("code"), System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34209"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class ZYSHList
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' falseMessage is written first, at Order 0, ahead of the records; the class does not tie
        ''' its value to whether info holds any entries.
        ''' </summary>
        Private falseMessageField As String

        ''' <summary>
        ''' Stays Nothing until assigned; XmlSerializer then omits the info wrapper entirely,
        ''' whereas an empty array produces an empty &lt;info/&gt; element, so consumers may see
        ''' either form.
        ''' </summary>
        Private infoField() As ZYSHInfo

        ''' <summary>
        ''' Declared separately from the one in ZYSHInfo, so subscribing to a list does not deliver
        ''' changes made inside its ZYSHInfo items; those must be subscribed to one by one.
        ''' </summary>
        Public Event PropertyChanged As _
                System.ComponentModel.PropertyChangedEventHandler Implements _
                    System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property falseMessage() As String
            Get
                Return Me.falseMessageField
            End Get
            Set(ByVal value As String)
                Me.falseMessageField = value
                Me.RaisePropertyChanged("falseMessage")
            End Set
        End Property

        ''' <summary>
        ''' XmlArray puts the items inside an &lt;info&gt; wrapper element instead of repeating
        ''' &lt;info&gt; for each record; each item takes the default element name ZYSHInfo, taken
        ''' from its type.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)> _
        Public Property info() As ZYSHInfo()
            Get
                ' Returns the stored array reference itself, so a caller that replaces an element
                ' in it changes this list without any PropertyChanged being raised.
                Return Me.infoField
            End Get
            Set(ByVal value As ZYSHInfo())
                ' Only assigning a whole new array raises the info notification; resizing or
                ' editing the existing array does not.
                Me.infoField = value
                Me.RaisePropertyChanged("info")
            End Set
        End Property

        ''' <summary>
        ''' This is separate from the method of the same name in ZYSHInfo and raises only this
        ''' list's own event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '目录库
    <Serializable()> _
    <DebuggerStepThrough()> _
    <CodeDom.Compiler.GeneratedCode("System.Xml", "4.0.30319.34209")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    <ComponentModel.DesignerCategory("code")> _
    Public Class CatalogInfo
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing field for xmid, the first CatalogInfo element; like every string member here it
        ''' is Nothing until set and is then left out of the output.
        ''' </summary>
        Private xmidField As String

        Private xmnameField As String

        ''' <summary>
        ''' tyname sits at Order 2 between xmname and dlb; this class does nothing with either name
        ''' beyond storing and notifying.
        ''' </summary>
        Private tynameField As String

        ''' <summary>
        ''' dlb is the only Integer in CatalogInfo; it reads 0 until assigned and is always
        ''' serialized, so 0 cannot mark a missing value.
        ''' </summary>
        Private dlbField As Integer

        Private aCCOUNTPERField As String

        ''' <summary>
        ''' This field has the same name as blField in ZYSHInfo, but here it backs BL, which is
        ''' written as &lt;BL&gt;; since XML names are case-sensitive, the two classes use different
        ''' element names.
        ''' </summary>
        Private blField As String

        Private danweiField As String

        Private guigeField As String

        Private jixingField As String

        ''' <summary>
        ''' CatalogInfo omits the explicit Inherits Object that the other classes state; it still
        ''' derives from Object implicitly, so nothing about the type differs.
        ''' </summary>
        Public Event PropertyChanged As _
                System.ComponentModel.PropertyChangedEventHandler Implements _
            System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property xmid() As String
            Get
                Return Me.xmidField
            End Get
            Set(ByVal value As String)
                Me.xmidField = value
                Me.RaisePropertyChanged("xmid")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property xmname() As String
            Get
                Return Me.xmnameField
            End Get
            Set(ByVal value As String)
                Me.xmnameField = value
                Me.RaisePropertyChanged("xmname")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property tyname() As String
            Get
                Return Me.tynameField
            End Get
            Set(ByVal value As String)
                Me.tynameField = value
                Me.RaisePropertyChanged("tyname")
            End Set
        End Property

        ''' <summary>
        ''' The Integer setter takes the same path as the string setters: it stores the value, then
        ''' notifies, even when the value is unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property dlb() As Integer
            Get
                Return Me.dlbField
            End Get
            Set(ByVal value As Integer)
                Me.dlbField = value
                Me.RaisePropertyChanged("dlb")
            End Set
        End Property

        ''' <summary>
        ''' The property is ACCOUNTPER and the field is aCCOUNTPERField; both the element name and
        ''' the notification use the upper-case property name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
        Public Property ACCOUNTPER() As String
            Get
                Return Me.aCCOUNTPERField
            End Get
            Set(ByVal value As String)
                Me.aCCOUNTPERField = value
                Me.RaisePropertyChanged("ACCOUNTPER")
            End Set
        End Property

        ''' <summary>
        ''' BL is text and is not parsed, so a value such as "0.8" or "80%" is carried exactly as
        ''' received.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
        Public Property BL() As String
            Get
                Return Me.blField
            End Get
            Set(ByVal value As String)
                Me.blField = value
                Me.RaisePropertyChanged("BL")
            End Set
        End Property

        ''' <summary>
        ''' Danwei, Guige and Jixing at Orders 6 to 8 are free-text strings with no validation; they
        ''' close the CatalogInfo element sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)> _
        Public Property Danwei() As String
            Get
                Return Me.danweiField
            End Get
            Set(ByVal value As String)
                Me.danweiField = value
                Me.RaisePropertyChanged("Danwei")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=7)> _
        Public Property Guige() As String
            Get
                Return Me.guigeField
            End Get
            Set(ByVal value As String)
                Me.guigeField = value
                Me.RaisePropertyChanged("Guige")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=8)> _
        Public Property Jixing() As String
            Get
                Return Me.jixingField
            End Get
            Set(ByVal value As String)
                Me.jixingField = value
                Me.RaisePropertyChanged("Jixing")
            End Set
        End Property

        ''' <summary>
        ''' This method is identical to the notifier in the other three classes and serves only
        ''' CatalogInfo's own setters.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '目录库
    <Serializable(), _
     DebuggerStepThrough(), _
     CodeDom.Compiler.GeneratedCode("System.Xml", "4.0.30319.34209"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
     ComponentModel.DesignerCategory("code")>
    Public Class CatalogList
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Like ZYSHList, CatalogList puts falseMessage first at Order 0, so readers meet any
        ''' message before the entries.
        ''' </summary>
        Private falseMessageField As String

        ''' <summary>
        ''' Stays Nothing until assigned; when null, XmlSerializer omits the whole &lt;info&gt;
        ''' wrapper rather than writing an empty one.
        ''' </summary>
        Private infoField() As CatalogInfo

        ''' <summary>
        ''' pagecount is an Integer that defaults to 0 and is written after the array at Order 2;
        ''' nothing checks it against the number of entries in info.
        ''' </summary>
        Private pagecountField As Integer

        Public Event PropertyChanged As _
                System.ComponentModel.PropertyChangedEventHandler _
                Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property falseMessage() As String
            Get
                Return Me.falseMessageField
            End Get
            Set(ByVal value As String)
                Me.falseMessageField = value
                Me.RaisePropertyChanged("falseMessage")
            End Set
        End Property

        ''' <summary>
        ''' Items are wrapped in an &lt;info&gt; element, each one named CatalogInfo from its type,
        ''' which matches the wrapper layout used by ZYSHList.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>
        Public Property info() As CatalogInfo()
            Get
                ' Hands back the live array, so any edits made through the returned reference are
                ' not reported by PropertyChanged.
                Return Me.infoField
            End Get
            Set(ByVal value As CatalogInfo())
                Me.infoField = value
                Me.RaisePropertyChanged("info")
            End Set
        End Property

        ''' <summary>
        ''' Because pagecount is an Integer, a value larger than Integer.MaxValue in the XML makes
        ''' deserialization fail instead of being truncated.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>
        Public Property pagecount() As Integer
            Get
                Return Me.pagecountField
            End Get
            Set(ByVal value As Integer)
                Me.pagecountField = value
                Me.RaisePropertyChanged("pagecount")
            End Set
        End Property

        ''' <summary>
        ''' Raises CatalogList's own event for falseMessage, info and pagecount; changes inside
        ''' individual CatalogInfo items are reported only by those items.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
