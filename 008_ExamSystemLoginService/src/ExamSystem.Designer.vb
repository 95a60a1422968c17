Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="UserList"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class UserList
    Inherits EntityObject
    <EdmScalarPropertyAttribute(IsNullable:=False), DataMemberAttribute()> _
    Public Property UserID() As Int32
        Get
            Return Me._UserID
        End Get
        Set(ByVal value As Int32)
            Me.ReportPropertyChanging("UserID")
            Me._UserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserID")
        End Set
    End Property
    Private _UserID As Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property Mailbox() As String
        Get
            Return Me._Mailbox
        End Get
        Set(ByVal value As String)
            If (Me._Mailbox <> value) Then
                Me.ReportPropertyChanging("Mailbox")
                Me._Mailbox = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("Mailbox")
            End If
        End Set
    End Property
    Private _Mailbox As String

    <EdmScalarPropertyAttribute(IsNullable:=False), DataMemberAttribute()> _
    Public Property FullName() As String
        Get
            Return Me._FullName
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("FullName")
            Me._FullName = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("FullName")
        End Set
    End Property
    Private _FullName As String

    <EdmScalarPropertyAttribute(IsNullable:=False), DataMemberAttribute()> _
    Public Property MailDir() As String
        Get
            Return Me._MailDir
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("MailDir")
            Me._MailDir = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("MailDir")
        End Set
    End Property
    Private _MailDir As String

    <EdmScalarPropertyAttribute(IsNullable:=False), DataMemberAttribute()> _
    Public Property Password() As String
        Get
            Return Me._Password
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Password")
            Me._Password = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("Password")
        End Set
    End Property
    Private _Password As String

    <EdmScalarPropertyAttribute(IsNullable:=False), DataMemberAttribute()> _
    Public Property AutoDecode() As Boolean
        Get
            Return Me._AutoDecode
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("AutoDecode")
            Me._AutoDecode = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AutoDecode")
        End Set
    End Property
    Private _AutoDecode As Boolean

    <EdmScalarPropertyAttribute(IsNullable:=False), DataMemberAttribute()> _
    Public Property IsForwarding() As Boolean
        Get
            Return Me._IsForwarding
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("IsForwarding")
            Me._IsForwarding = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("IsForwarding")
        End Set
    End Property
    Private _IsForwarding As Boolean

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMemberAttribute()> _
    Public Property AllowAccess() As Nullable(Of Int32)
        Get
            Return Me._AllowAccess
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.ReportPropertyChanging("AllowAccess")
            Me._AllowAccess = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AllowAccess")
        End Set
    End Property
    Private _AllowAccess As Nullable(Of Int32)

    <EdmScalarPropertyAttribute(IsNullable:=False), DataMemberAttribute()> _
    Public Property AllowChangeViaEmail() As Boolean
        Get
            Return Me._AllowChangeViaEmail
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("AllowChangeViaEmail")
            Me._AllowChangeViaEmail = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AllowChangeViaEmail")
        End Set
    End Property
    Private _AllowChangeViaEmail As Boolean

    <EdmScalarPropertyAttribute(IsNullable:=False), DataMemberAttribute()> _
    Public Property KeepForwardedMail() As Boolean
        Get
            Return Me._KeepForwardedMail
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("KeepForwardedMail")
            Me._KeepForwardedMail = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("KeepForwardedMail")
        End Set
    End Property
    Private _KeepForwardedMail As Boolean

    <EdmScalarPropertyAttribute(IsNullable:=False), DataMemberAttribute()> _
    Public Property HideFromEveryone() As Boolean
        Get
            Return Me._HideFromEveryone
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("HideFromEveryone")
            Me._HideFromEveryone = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HideFromEveryone")
        End Set
    End Property
    Private _HideFromEveryone As Boolean

    <EdmScalarPropertyAttribute(IsNullable:=False), DataMemberAttribute()> _
    Public Property EncryptMail() As Boolean
        Get
            Return Me._EncryptMail
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("EncryptMail")
            Me._EncryptMail = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EncryptMail")
        End Set
    End Property
    Private _EncryptMail As Boolean

    <EdmScalarPropertyAttribute(IsNullable:=False), DataMemberAttribute()> _
    Public Property ApplyQuotas() As Boolean
        Get
            Return Me._ApplyQuotas
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("ApplyQuotas")
            Me._ApplyQuotas = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ApplyQuotas")
        End Set
    End Property
    Private _ApplyQuotas As Boolean

    <EdmScalarPropertyAttribute(IsNullable:=False), DataMemberAttribute()> _
    Public Property EnableMultiPop() As Boolean
        Get
            Return Me._EnableMultiPop
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("EnableMultiPop")
            Me._EnableMultiPop = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EnableMultiPop")
        End Set
    End Property
    Private _EnableMultiPop As Boolean

    <EdmScalarPropertyAttribute(IsNullable:=False), DataMemberAttribute()> _
    Public Property CanModifyGAB() As Boolean
        Get
            Return Me._CanModifyGAB
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("CanModifyGAB")
            Me._CanModifyGAB = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CanModifyGAB")
        End Set
    End Property
    Private _CanModifyGAB As Boolean

    <EdmScalarPropertyAttribute(IsNullable:=False), DataMemberAttribute()> _
    Public Property CalendarOnly() As Boolean
        Get
            Return Me._CalendarOnly
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("CalendarOnly")
            Me._CalendarOnly = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CalendarOnly")
        End Set
    End Property
    Private _CalendarOnly As Boolean

    <EdmScalarPropertyAttribute(IsNullable:=False), DataMemberAttribute()> _
    Public Property MaxMessageCount() As Int32
        Get
            Return Me._MaxMessageCount
        End Get
        Set(ByVal value As Int32)
            Me.ReportPropertyChanging("MaxMessageCount")
            Me._MaxMessageCount = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("MaxMessageCount")
        End Set
    End Property
    Private _MaxMessageCount As Int32

    <EdmScalarPropertyAttribute(IsNullable:=False), DataMemberAttribute()> _
    Public Property MaxDiskSpace() As Int32
        Get
            Return Me._MaxDiskSpace
        End Get
        Set(ByVal value As Int32)
            Me.ReportPropertyChanging("MaxDiskSpace")
            Me._MaxDiskSpace = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("MaxDiskSpace")
        End Set
    End Property
    Private _MaxDiskSpace As Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property DomainID() As Int32
        Get
            Return Me._DomainID
        End Get
        Set(ByVal value As Int32)
            If (Me._DomainID <> value) Then
                Me.ReportPropertyChanging("DomainID")
                Me._DomainID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("DomainID")
            End If
        End Set
    End Property
    Private _DomainID As Int32

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户OneselfID() As String
        Get
            Return Me._用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("用户OneselfID")
            Me._用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户OneselfID")
        End Set
    End Property
    Private _用户OneselfID As String

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("ExamSystemModel", "FK__UserList__Domain__6A06A917", "Domains")> _
    Public Property Domains() As Domains
        Get
            Return CType(CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Domains)("ExamSystemModel.FK__UserList__Domain__6A06A917", "Domains").Value, Domains)
        End Get
        Set(ByVal value As Domains)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Domains)("ExamSystemModel.FK__UserList__Domain__6A06A917", "Domains").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property DomainsReference() As EntityReference(Of Domains)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Domains)("ExamSystemModel.FK__UserList__Domain__6A06A917", "Domains")
        End Get
        Set(ByVal value As EntityReference(Of Domains))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Domains)("ExamSystemModel.FK__UserList__Domain__6A06A917", "Domains", value)
            End If
        End Set
    End Property

    Public Shared Function CreateUserList(ByVal userID As Int32, ByVal mailbox As String, ByVal fullName As String, ByVal mailDir As String, ByVal password As String, ByVal autoDecode As Boolean, ByVal isForwarding As Boolean, ByVal allowChangeViaEmail As Boolean, ByVal keepForwardedMail As Boolean, ByVal hideFromEveryone As Boolean, ByVal encryptMail As Boolean, ByVal applyQuotas As Boolean, ByVal enableMultiPop As Boolean, ByVal canModifyGAB As Boolean, ByVal calendarOnly As Boolean, ByVal maxMessageCount As Int32, ByVal maxDiskSpace As Int32, ByVal domainID As Int32) As UserList
        Dim userList As UserList = New UserList()
        userList.UserID = userID
        userList.Mailbox = mailbox
        userList.FullName = fullName
        userList.MailDir = mailDir
        userList.Password = password
        userList.AutoDecode = autoDecode
        userList.IsForwarding = isForwarding
        userList.AllowChangeViaEmail = allowChangeViaEmail
        userList.KeepForwardedMail = keepForwardedMail
        userList.HideFromEveryone = hideFromEveryone
        userList.EncryptMail = encryptMail
        userList.ApplyQuotas = applyQuotas
        userList.EnableMultiPop = enableMultiPop
        userList.CanModifyGAB = canModifyGAB
        userList.CalendarOnly = calendarOnly
        userList.MaxMessageCount = maxMessageCount
        userList.MaxDiskSpace = maxDiskSpace
        userList.DomainID = domainID
        Return userList
    End Function

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="充值金额"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 充值金额
    Inherits EntityObject
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
            End If
        End Set
    End Property
    Private _OneselfID As String

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMemberAttribute()> _
    Public Property 金额() As Nullable(Of Decimal)
        Get
            Return Me._金额
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            Me.ReportPropertyChanging("金额")
            Me._金额 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("金额")
        End Set
    End Property
    Private _金额 As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMemberAttribute()> _
    Public Property 倍数() As Nullable(Of Int32)
        Get
            Return Me._倍数
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.ReportPropertyChanging("倍数")
            Me._倍数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("倍数")
        End Set
    End Property
    Private _倍数 As Nullable(Of Int32)

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMemberAttribute()> _
    Public Property 开始日期() As Nullable(Of Date)
        Get
            Return Me._开始日期
        End Get
        Set(ByVal value As Nullable(Of Date))
            Me.ReportPropertyChanging("开始日期")
            Me._开始日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("开始日期")
        End Set
    End Property
    Private _开始日期 As Nullable(Of Date)

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMemberAttribute()> _
    Public Property 终止日期() As Nullable(Of Date)
        Get
            Return Me._终止日期
        End Get
        Set(ByVal value As Nullable(Of Date))
            Me.ReportPropertyChanging("终止日期")
            Me._终止日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("终止日期")
        End Set
    End Property
    Private _终止日期 As Nullable(Of Date)

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMemberAttribute()> _
    Public Property 备注() As String
        Get
            Return Me._备注
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("备注")
            Me._备注 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("备注")
        End Set
    End Property
    Private _备注 As String

    Public Shared Function Create充值金额(ByVal oneselfID As String) As 充值金额
        Dim value As 充值金额 = New 充值金额()
        value.OneselfID = oneselfID
        Return value
    End Function

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="充值卡密"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 充值卡密
    Inherits EntityObject
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
            End If
        End Set
    End Property
    Private _OneselfID As String

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户OneselfID() As String
        Get
            Return Me._用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("用户OneselfID")
            Me._用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户OneselfID")
        End Set
    End Property
    Private _用户OneselfID As String

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMemberAttribute()> _
    Public Property 卡号() As String
        Get
            Return Me._卡号
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("卡号")
            Me._卡号 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("卡号")
        End Set
    End Property
    Private _卡号 As String

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMemberAttribute()> _
    Public Property 密码() As String
        Get
            Return Me._密码
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("密码")
            Me._密码 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("密码")
        End Set
    End Property
    Private _密码 As String

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMemberAttribute()> _
    Public Property 金额() As Nullable(Of Decimal)
        Get
            Return Me._金额
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            Me.ReportPropertyChanging("金额")
            Me._金额 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("金额")
        End Set
    End Property
    Private _金额 As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMemberAttribute()> _
    Public Property F币() As Nullable(Of Int32)
        Get
            Return Me._F币
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.ReportPropertyChanging("F币")
            Me._F币 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("F币")
        End Set
    End Property
    Private _F币 As Nullable(Of Int32)

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMemberAttribute()> _
    Public Property 锁定() As String
        Get
            Return Me._锁定
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("锁定")
            Me._锁定 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("锁定")
        End Set
    End Property
    Private _锁定 As String

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMemberAttribute()> _
    Public Property 状态() As String
        Get
            Return Me._状态
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("状态")
            Me._状态 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("状态")
        End Set
    End Property
    Private _状态 As String

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMemberAttribute()> _
    Public Property 充值用户OneselfID() As String
        Get
            Return Me._充值用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("充值用户OneselfID")
            Me._充值用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("充值用户OneselfID")
        End Set
    End Property
    Private _充值用户OneselfID As String

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMemberAttribute()> _
    Public Property 锁定用户OneselfID() As String
        Get
            Return Me._锁定用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("锁定用户OneselfID")
            Me._锁定用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("锁定用户OneselfID")
        End Set
    End Property
    Private _锁定用户OneselfID As String

    Public Shared Function Create充值卡密(ByVal oneselfID As String) As 充值卡密
        Dim value As 充值卡密 = New 充值卡密()
        value.OneselfID = oneselfID
        Return value
    End Function

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="分类省份"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 分类省份
    Inherits EntityObject
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
            End If
        End Set
    End Property
    Private _OneselfID As String

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMemberAttribute()> _
    Public Property 省份() As String
        Get
            Return Me._省份
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("省份")
            Me._省份 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("省份")
        End Set
    End Property
    Private _省份 As String

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of Date)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of Date))
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
        End Set
    End Property
    Private _日期 As Nullable(Of Date)

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("审核")
            Me._审核 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核")
        End Set
    End Property
    Private _审核 As String

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户OneselfID() As String
        Get
            Return Me._审核用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("审核用户OneselfID")
            Me._审核用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户OneselfID")
        End Set
    End Property
    Private _审核用户OneselfID As String

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
        End Set
    End Property
    Private _审核用户 As String

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核姓名() As String
        Get
            Return Me._审核姓名
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("审核姓名")
            Me._审核姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核姓名")
        End Set
    End Property
    Private _审核姓名 As String

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of Date)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of Date))
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
        End Set
    End Property
    Private _审核日期 As Nullable(Of Date)

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("添加OneselfID")
            Me._添加OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加OneselfID")
        End Set
    End Property
    Private _添加OneselfID As String

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
        End Set
    End Property
    Private _添加用户 As String

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加姓名() As String
        Get
            Return Me._添加姓名
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("添加姓名")
            Me._添加姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加姓名")
        End Set
    End Property
    Private _添加姓名 As String

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of Date)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of Date))
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
        End Set
    End Property
    Private _添加日期 As Nullable(Of Date)

    Public Shared Function Create分类省份(ByVal oneselfID As String) As 分类省份
        Dim value As 分类省份 = New 分类省份()
        value.OneselfID = oneselfID
        Return value
    End Function

End Class
