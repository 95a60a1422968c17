Option Strict Off
Option Explicit On

Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization

' The entity types of ServiceExamSystemEntities that had no class here. Columns as the client classes
' (002) and the local DataSet tables (007) give them; Domains is known only by its key DomainID.

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="Domains"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class Domains
    Inherits EntityObject

    Public Shared Function CreateDomains(ByVal domainID As Int32) As Domains
        Dim domains As Domains = New Domains()
        domains.DomainID = domainID
        Return domains
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property DomainID() As Int32
        Get
            Return Me._DomainID
        End Get
        Set(ByVal value As Int32)
            If (Me._DomainID <> value) Then
                Me.OnDomainIDChanging(value)
                Me.ReportPropertyChanging("DomainID")
                Me._DomainID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("DomainID")
                Me.OnDomainIDChanged()
            End If
        End Set
    End Property
    Private _DomainID As Int32
    Partial Private Sub OnDomainIDChanging(ByVal value As Int32)
    End Sub
    Partial Private Sub OnDomainIDChanged()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="Email"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class Email
    Inherits EntityObject

    Public Shared Function CreateEmail(ByVal oneselfID As String) As Email
        Dim email As Email = New Email()
        email.OneselfID = oneselfID
        Return email
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户OneselfID() As String
        Get
            Return Me._用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.On用户OneselfIDChanging(value)
            Me.ReportPropertyChanging("用户OneselfID")
            Me._用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户OneselfID")
            Me.On用户OneselfIDChanged()
        End Set
    End Property
    Private _用户OneselfID As String
    Partial Private Sub On用户OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On用户OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 主题() As String
        Get
            Return Me._主题
        End Get
        Set(ByVal value As String)
            Me.On主题Changing(value)
            Me.ReportPropertyChanging("主题")
            Me._主题 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("主题")
            Me.On主题Changed()
        End Set
    End Property
    Private _主题 As String
    Partial Private Sub On主题Changing(ByVal value As String)
    End Sub
    Partial Private Sub On主题Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 发件人() As String
        Get
            Return Me._发件人
        End Get
        Set(ByVal value As String)
            Me.On发件人Changing(value)
            Me.ReportPropertyChanging("发件人")
            Me._发件人 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("发件人")
            Me.On发件人Changed()
        End Set
    End Property
    Private _发件人 As String
    Partial Private Sub On发件人Changing(ByVal value As String)
    End Sub
    Partial Private Sub On发件人Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 收件人() As String
        Get
            Return Me._收件人
        End Get
        Set(ByVal value As String)
            Me.On收件人Changing(value)
            Me.ReportPropertyChanging("收件人")
            Me._收件人 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("收件人")
            Me.On收件人Changed()
        End Set
    End Property
    Private _收件人 As String
    Partial Private Sub On收件人Changing(ByVal value As String)
    End Sub
    Partial Private Sub On收件人Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 内容() As String
        Get
            Return Me._内容
        End Get
        Set(ByVal value As String)
            Me.On内容Changing(value)
            Me.ReportPropertyChanging("内容")
            Me._内容 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("内容")
            Me.On内容Changed()
        End Set
    End Property
    Private _内容 As String
    Partial Private Sub On内容Changing(ByVal value As String)
    End Sub
    Partial Private Sub On内容Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 创建日期() As String
        Get
            Return Me._创建日期
        End Get
        Set(ByVal value As String)
            Me.On创建日期Changing(value)
            Me.ReportPropertyChanging("创建日期")
            Me._创建日期 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("创建日期")
            Me.On创建日期Changed()
        End Set
    End Property
    Private _创建日期 As String
    Partial Private Sub On创建日期Changing(ByVal value As String)
    End Sub
    Partial Private Sub On创建日期Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="EmailQQ号段"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class EmailQQ号段
    Inherits EntityObject

    Public Shared Function CreateEmailQQ号段(ByVal oneselfID As String) As EmailQQ号段
        Dim emailQQ号段 As EmailQQ号段 = New EmailQQ号段()
        emailQQ号段.OneselfID = oneselfID
        Return emailQQ号段
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户OneselfID() As String
        Get
            Return Me._用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.On用户OneselfIDChanging(value)
            Me.ReportPropertyChanging("用户OneselfID")
            Me._用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户OneselfID")
            Me.On用户OneselfIDChanged()
        End Set
    End Property
    Private _用户OneselfID As String
    Partial Private Sub On用户OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On用户OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 起始QQ号() As String
        Get
            Return Me._起始QQ号
        End Get
        Set(ByVal value As String)
            Me.On起始QQ号Changing(value)
            Me.ReportPropertyChanging("起始QQ号")
            Me._起始QQ号 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("起始QQ号")
            Me.On起始QQ号Changed()
        End Set
    End Property
    Private _起始QQ号 As String
    Partial Private Sub On起始QQ号Changing(ByVal value As String)
    End Sub
    Partial Private Sub On起始QQ号Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 终止QQ号() As String
        Get
            Return Me._终止QQ号
        End Get
        Set(ByVal value As String)
            Me.On终止QQ号Changing(value)
            Me.ReportPropertyChanging("终止QQ号")
            Me._终止QQ号 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("终止QQ号")
            Me.On终止QQ号Changed()
        End Set
    End Property
    Private _终止QQ号 As String
    Partial Private Sub On终止QQ号Changing(ByVal value As String)
    End Sub
    Partial Private Sub On终止QQ号Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="Email标题关键字"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class Email标题关键字
    Inherits EntityObject

    Public Shared Function CreateEmail标题关键字(ByVal oneselfID As String) As Email标题关键字
        Dim email标题关键字 As Email标题关键字 = New Email标题关键字()
        email标题关键字.OneselfID = oneselfID
        Return email标题关键字
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 邮件名称OneselfID() As String
        Get
            Return Me._邮件名称OneselfID
        End Get
        Set(ByVal value As String)
            Me.On邮件名称OneselfIDChanging(value)
            Me.ReportPropertyChanging("邮件名称OneselfID")
            Me._邮件名称OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("邮件名称OneselfID")
            Me.On邮件名称OneselfIDChanged()
        End Set
    End Property
    Private _邮件名称OneselfID As String
    Partial Private Sub On邮件名称OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On邮件名称OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 标题关键字() As String
        Get
            Return Me._标题关键字
        End Get
        Set(ByVal value As String)
            Me.On标题关键字Changing(value)
            Me.ReportPropertyChanging("标题关键字")
            Me._标题关键字 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("标题关键字")
            Me.On标题关键字Changed()
        End Set
    End Property
    Private _标题关键字 As String
    Partial Private Sub On标题关键字Changing(ByVal value As String)
    End Sub
    Partial Private Sub On标题关键字Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="Email发件信息"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class Email发件信息
    Inherits EntityObject

    Public Shared Function CreateEmail发件信息(ByVal oneselfID As String) As Email发件信息
        Dim email发件信息 As Email发件信息 = New Email发件信息()
        email发件信息.OneselfID = oneselfID
        Return email发件信息
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户OneselfID() As String
        Get
            Return Me._用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.On用户OneselfIDChanging(value)
            Me.ReportPropertyChanging("用户OneselfID")
            Me._用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户OneselfID")
            Me.On用户OneselfIDChanged()
        End Set
    End Property
    Private _用户OneselfID As String
    Partial Private Sub On用户OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On用户OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property Email() As String
        Get
            Return Me._Email
        End Get
        Set(ByVal value As String)
            Me.OnEmailChanging(value)
            Me.ReportPropertyChanging("Email")
            Me._Email = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Email")
            Me.OnEmailChanged()
        End Set
    End Property
    Private _Email As String
    Partial Private Sub OnEmailChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnEmailChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户名() As String
        Get
            Return Me._用户名
        End Get
        Set(ByVal value As String)
            Me.On用户名Changing(value)
            Me.ReportPropertyChanging("用户名")
            Me._用户名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户名")
            Me.On用户名Changed()
        End Set
    End Property
    Private _用户名 As String
    Partial Private Sub On用户名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 密码() As String
        Get
            Return Me._密码
        End Get
        Set(ByVal value As String)
            Me.On密码Changing(value)
            Me.ReportPropertyChanging("密码")
            Me._密码 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("密码")
            Me.On密码Changed()
        End Set
    End Property
    Private _密码 As String
    Partial Private Sub On密码Changing(ByVal value As String)
    End Sub
    Partial Private Sub On密码Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property smtp() As String
        Get
            Return Me._smtp
        End Get
        Set(ByVal value As String)
            Me.OnsmtpChanging(value)
            Me.ReportPropertyChanging("smtp")
            Me._smtp = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("smtp")
            Me.OnsmtpChanged()
        End Set
    End Property
    Private _smtp As String
    Partial Private Sub OnsmtpChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnsmtpChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property Pop3() As String
        Get
            Return Me._Pop3
        End Get
        Set(ByVal value As String)
            Me.OnPop3Changing(value)
            Me.ReportPropertyChanging("Pop3")
            Me._Pop3 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Pop3")
            Me.OnPop3Changed()
        End Set
    End Property
    Private _Pop3 As String
    Partial Private Sub OnPop3Changing(ByVal value As String)
    End Sub
    Partial Private Sub OnPop3Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property port() As String
        Get
            Return Me._port
        End Get
        Set(ByVal value As String)
            Me.OnportChanging(value)
            Me.ReportPropertyChanging("port")
            Me._port = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("port")
            Me.OnportChanged()
        End Set
    End Property
    Private _port As String
    Partial Private Sub OnportChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnportChanged()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="Email接收服务器"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class Email接收服务器
    Inherits EntityObject

    Public Shared Function CreateEmail接收服务器(ByVal oneselfID As String) As Email接收服务器
        Dim email接收服务器 As Email接收服务器 = New Email接收服务器()
        email接收服务器.OneselfID = oneselfID
        Return email接收服务器
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户OneselfID() As String
        Get
            Return Me._用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.On用户OneselfIDChanging(value)
            Me.ReportPropertyChanging("用户OneselfID")
            Me._用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户OneselfID")
            Me.On用户OneselfIDChanged()
        End Set
    End Property
    Private _用户OneselfID As String
    Partial Private Sub On用户OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On用户OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 接收服务器() As String
        Get
            Return Me._接收服务器
        End Get
        Set(ByVal value As String)
            Me.On接收服务器Changing(value)
            Me.ReportPropertyChanging("接收服务器")
            Me._接收服务器 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("接收服务器")
            Me.On接收服务器Changed()
        End Set
    End Property
    Private _接收服务器 As String
    Partial Private Sub On接收服务器Changing(ByVal value As String)
    End Sub
    Partial Private Sub On接收服务器Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="Email接收用户"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class Email接收用户
    Inherits EntityObject

    Public Shared Function CreateEmail接收用户(ByVal oneselfID As String) As Email接收用户
        Dim email接收用户 As Email接收用户 = New Email接收用户()
        email接收用户.OneselfID = oneselfID
        Return email接收用户
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 邮件接收用户() As String
        Get
            Return Me._邮件接收用户
        End Get
        Set(ByVal value As String)
            Me.On邮件接收用户Changing(value)
            Me.ReportPropertyChanging("邮件接收用户")
            Me._邮件接收用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("邮件接收用户")
            Me.On邮件接收用户Changed()
        End Set
    End Property
    Private _邮件接收用户 As String
    Partial Private Sub On邮件接收用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On邮件接收用户Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户测试成绩"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户测试成绩
    Inherits EntityObject

    Public Shared Function Create用户测试成绩(ByVal oneselfID As String) As 用户测试成绩
        Dim 用户测试成绩 As 用户测试成绩 = New 用户测试成绩()
        用户测试成绩.OneselfID = oneselfID
        Return 用户测试成绩
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户OneselfID() As String
        Get
            Return Me._用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.On用户OneselfIDChanging(value)
            Me.ReportPropertyChanging("用户OneselfID")
            Me._用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户OneselfID")
            Me.On用户OneselfIDChanged()
        End Set
    End Property
    Private _用户OneselfID As String
    Partial Private Sub On用户OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On用户OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户试卷OneselfID() As String
        Get
            Return Me._用户试卷OneselfID
        End Get
        Set(ByVal value As String)
            Me.On用户试卷OneselfIDChanging(value)
            Me.ReportPropertyChanging("用户试卷OneselfID")
            Me._用户试卷OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户试卷OneselfID")
            Me.On用户试卷OneselfIDChanged()
        End Set
    End Property
    Private _用户试卷OneselfID As String
    Partial Private Sub On用户试卷OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On用户试卷OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户试卷名() As String
        Get
            Return Me._用户试卷名
        End Get
        Set(ByVal value As String)
            Me.On用户试卷名Changing(value)
            Me.ReportPropertyChanging("用户试卷名")
            Me._用户试卷名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户试卷名")
            Me.On用户试卷名Changed()
        End Set
    End Property
    Private _用户试卷名 As String
    Partial Private Sub On用户试卷名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户试卷名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户名() As String
        Get
            Return Me._用户名
        End Get
        Set(ByVal value As String)
            Me.On用户名Changing(value)
            Me.ReportPropertyChanging("用户名")
            Me._用户名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户名")
            Me.On用户名Changed()
        End Set
    End Property
    Private _用户名 As String
    Partial Private Sub On用户名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 地区() As String
        Get
            Return Me._地区
        End Get
        Set(ByVal value As String)
            Me.On地区Changing(value)
            Me.ReportPropertyChanging("地区")
            Me._地区 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("地区")
            Me.On地区Changed()
        End Set
    End Property
    Private _地区 As String
    Partial Private Sub On地区Changing(ByVal value As String)
    End Sub
    Partial Private Sub On地区Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 校名() As String
        Get
            Return Me._校名
        End Get
        Set(ByVal value As String)
            Me.On校名Changing(value)
            Me.ReportPropertyChanging("校名")
            Me._校名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("校名")
            Me.On校名Changed()
        End Set
    End Property
    Private _校名 As String
    Partial Private Sub On校名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On校名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 姓名() As String
        Get
            Return Me._姓名
        End Get
        Set(ByVal value As String)
            Me.On姓名Changing(value)
            Me.ReportPropertyChanging("姓名")
            Me._姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("姓名")
            Me.On姓名Changed()
        End Set
    End Property
    Private _姓名 As String
    Partial Private Sub On姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 科目() As String
        Get
            Return Me._科目
        End Get
        Set(ByVal value As String)
            Me.On科目Changing(value)
            Me.ReportPropertyChanging("科目")
            Me._科目 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("科目")
            Me.On科目Changed()
        End Set
    End Property
    Private _科目 As String
    Partial Private Sub On科目Changing(ByVal value As String)
    End Sub
    Partial Private Sub On科目Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分数() As Nullable(Of Decimal)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            Me.On分数Changing(value)
            Me.ReportPropertyChanging("分数")
            Me._分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("分数")
            Me.On分数Changed()
        End Set
    End Property
    Private _分数 As Nullable(Of Decimal)
    Partial Private Sub On分数Changing(ByVal value As Nullable(Of Decimal))
    End Sub
    Partial Private Sub On分数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On日期Changing(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.On日期Changed()
        End Set
    End Property
    Private _日期 As Nullable(Of DateTime)
    Partial Private Sub On日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On日期Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户测试答案"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户测试答案
    Inherits EntityObject

    Public Shared Function Create用户测试答案(ByVal oneselfID As String) As 用户测试答案
        Dim 用户测试答案 As 用户测试答案 = New 用户测试答案()
        用户测试答案.OneselfID = oneselfID
        Return 用户测试答案
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题OneselfID() As String
        Get
            Return Me._试题OneselfID
        End Get
        Set(ByVal value As String)
            Me.On试题OneselfIDChanging(value)
            Me.ReportPropertyChanging("试题OneselfID")
            Me._试题OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题OneselfID")
            Me.On试题OneselfIDChanged()
        End Set
    End Property
    Private _试题OneselfID As String
    Partial Private Sub On试题OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On试题OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 编号() As String
        Get
            Return Me._编号
        End Get
        Set(ByVal value As String)
            Me.On编号Changing(value)
            Me.ReportPropertyChanging("编号")
            Me._编号 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("编号")
            Me.On编号Changed()
        End Set
    End Property
    Private _编号 As String
    Partial Private Sub On编号Changing(ByVal value As String)
    End Sub
    Partial Private Sub On编号Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户答案() As String
        Get
            Return Me._用户答案
        End Get
        Set(ByVal value As String)
            Me.On用户答案Changing(value)
            Me.ReportPropertyChanging("用户答案")
            Me._用户答案 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户答案")
            Me.On用户答案Changed()
        End Set
    End Property
    Private _用户答案 As String
    Partial Private Sub On用户答案Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户答案Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._用户分析)
        End Get
        Set(ByVal value As Byte())
            Me.On用户分析Changing(value)
            Me.ReportPropertyChanging("用户分析")
            Me._用户分析 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析")
            Me.On用户分析Changed()
        End Set
    End Property
    Private _用户分析 As Byte()
    Partial Private Sub On用户分析Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On用户分析Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析文件名() As String
        Get
            Return Me._用户分析文件名
        End Get
        Set(ByVal value As String)
            Me.On用户分析文件名Changing(value)
            Me.ReportPropertyChanging("用户分析文件名")
            Me._用户分析文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析文件名")
            Me.On用户分析文件名Changed()
        End Set
    End Property
    Private _用户分析文件名 As String
    Partial Private Sub On用户分析文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户分析文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户答题日期() As Nullable(Of DateTime)
        Get
            Return Me._用户答题日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On用户答题日期Changing(value)
            Me.ReportPropertyChanging("用户答题日期")
            Me._用户答题日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("用户答题日期")
            Me.On用户答题日期Changed()
        End Set
    End Property
    Private _用户答题日期 As Nullable(Of DateTime)
    Partial Private Sub On用户答题日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On用户答题日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 参考答案() As String
        Get
            Return Me._参考答案
        End Get
        Set(ByVal value As String)
            Me.On参考答案Changing(value)
            Me.ReportPropertyChanging("参考答案")
            Me._参考答案 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("参考答案")
            Me.On参考答案Changed()
        End Set
    End Property
    Private _参考答案 As String
    Partial Private Sub On参考答案Changing(ByVal value As String)
    End Sub
    Partial Private Sub On参考答案Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 答案关键字() As String
        Get
            Return Me._答案关键字
        End Get
        Set(ByVal value As String)
            Me.On答案关键字Changing(value)
            Me.ReportPropertyChanging("答案关键字")
            Me._答案关键字 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("答案关键字")
            Me.On答案关键字Changed()
        End Set
    End Property
    Private _答案关键字 As String
    Partial Private Sub On答案关键字Changing(ByVal value As String)
    End Sub
    Partial Private Sub On答案关键字Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 正确得分比() As Nullable(Of Int32)
        Get
            Return Me._正确得分比
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On正确得分比Changing(value)
            Me.ReportPropertyChanging("正确得分比")
            Me._正确得分比 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("正确得分比")
            Me.On正确得分比Changed()
        End Set
    End Property
    Private _正确得分比 As Nullable(Of Int32)
    Partial Private Sub On正确得分比Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On正确得分比Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分数() As Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On分数Changing(value)
            Me.ReportPropertyChanging("分数")
            Me._分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("分数")
            Me.On分数Changed()
        End Set
    End Property
    Private _分数 As Nullable(Of Double)
    Partial Private Sub On分数Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On分数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._分析)
        End Get
        Set(ByVal value As Byte())
            Me.On分析Changing(value)
            Me.ReportPropertyChanging("分析")
            Me._分析 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析")
            Me.On分析Changed()
        End Set
    End Property
    Private _分析 As Byte()
    Partial Private Sub On分析Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On分析Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析文件名() As String
        Get
            Return Me._分析文件名
        End Get
        Set(ByVal value As String)
            Me.On分析文件名Changing(value)
            Me.ReportPropertyChanging("分析文件名")
            Me._分析文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析文件名")
            Me.On分析文件名Changed()
        End Set
    End Property
    Private _分析文件名 As String
    Partial Private Sub On分析文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On分析文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me.On知识点OneselfIDChanging(value)
            Me.ReportPropertyChanging("知识点OneselfID")
            Me._知识点OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("知识点OneselfID")
            Me.On知识点OneselfIDChanged()
        End Set
    End Property
    Private _知识点OneselfID As String
    Partial Private Sub On知识点OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On知识点OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 得分() As Nullable(Of Double)
        Get
            Return Me._得分
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On得分Changing(value)
            Me.ReportPropertyChanging("得分")
            Me._得分 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("得分")
            Me.On得分Changed()
        End Set
    End Property
    Private _得分 As Nullable(Of Double)
    Partial Private Sub On得分Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On得分Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On日期Changing(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.On日期Changed()
        End Set
    End Property
    Private _日期 As Nullable(Of DateTime)
    Partial Private Sub On日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On日期Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户测试评测"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户测试评测
    Inherits EntityObject

    Public Shared Function Create用户测试评测(ByVal oneselfID As String) As 用户测试评测
        Dim 用户测试评测 As 用户测试评测 = New 用户测试评测()
        用户测试评测.OneselfID = oneselfID
        Return 用户测试评测
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户试卷OneselfID() As String
        Get
            Return Me._用户试卷OneselfID
        End Get
        Set(ByVal value As String)
            Me.On用户试卷OneselfIDChanging(value)
            Me.ReportPropertyChanging("用户试卷OneselfID")
            Me._用户试卷OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户试卷OneselfID")
            Me.On用户试卷OneselfIDChanged()
        End Set
    End Property
    Private _用户试卷OneselfID As String
    Partial Private Sub On用户试卷OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On用户试卷OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试卷名称() As String
        Get
            Return Me._试卷名称
        End Get
        Set(ByVal value As String)
            Me.On试卷名称Changing(value)
            Me.ReportPropertyChanging("试卷名称")
            Me._试卷名称 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试卷名称")
            Me.On试卷名称Changed()
        End Set
    End Property
    Private _试卷名称 As String
    Partial Private Sub On试卷名称Changing(ByVal value As String)
    End Sub
    Partial Private Sub On试卷名称Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 评测内容() As String
        Get
            Return Me._评测内容
        End Get
        Set(ByVal value As String)
            Me.On评测内容Changing(value)
            Me.ReportPropertyChanging("评测内容")
            Me._评测内容 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("评测内容")
            Me.On评测内容Changed()
        End Set
    End Property
    Private _评测内容 As String
    Partial Private Sub On评测内容Changing(ByVal value As String)
    End Sub
    Partial Private Sub On评测内容Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me.On知识点OneselfIDChanging(value)
            Me.ReportPropertyChanging("知识点OneselfID")
            Me._知识点OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("知识点OneselfID")
            Me.On知识点OneselfIDChanged()
        End Set
    End Property
    Private _知识点OneselfID As String
    Partial Private Sub On知识点OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On知识点OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On日期Changing(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.On日期Changed()
        End Set
    End Property
    Private _日期 As Nullable(Of DateTime)
    Partial Private Sub On日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On日期Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户登陆日志"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户登陆日志
    Inherits EntityObject

    Public Shared Function Create用户登陆日志(ByVal oneselfID As String) As 用户登陆日志
        Dim 用户登陆日志 As 用户登陆日志 = New 用户登陆日志()
        用户登陆日志.OneselfID = oneselfID
        Return 用户登陆日志
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户OneselfID() As String
        Get
            Return Me._用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.On用户OneselfIDChanging(value)
            Me.ReportPropertyChanging("用户OneselfID")
            Me._用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户OneselfID")
            Me.On用户OneselfIDChanged()
        End Set
    End Property
    Private _用户OneselfID As String
    Partial Private Sub On用户OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On用户OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 登陆iip() As String
        Get
            Return Me._登陆iip
        End Get
        Set(ByVal value As String)
            Me.On登陆iipChanging(value)
            Me.ReportPropertyChanging("登陆iip")
            Me._登陆iip = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("登陆iip")
            Me.On登陆iipChanged()
        End Set
    End Property
    Private _登陆iip As String
    Partial Private Sub On登陆iipChanging(ByVal value As String)
    End Sub
    Partial Private Sub On登陆iipChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 登陆时间() As Nullable(Of DateTime)
        Get
            Return Me._登陆时间
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On登陆时间Changing(value)
            Me.ReportPropertyChanging("登陆时间")
            Me._登陆时间 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("登陆时间")
            Me.On登陆时间Changed()
        End Set
    End Property
    Private _登陆时间 As Nullable(Of DateTime)
    Partial Private Sub On登陆时间Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On登陆时间Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 登陆地点() As String
        Get
            Return Me._登陆地点
        End Get
        Set(ByVal value As String)
            Me.On登陆地点Changing(value)
            Me.ReportPropertyChanging("登陆地点")
            Me._登陆地点 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("登陆地点")
            Me.On登陆地点Changed()
        End Set
    End Property
    Private _登陆地点 As String
    Partial Private Sub On登陆地点Changing(ByVal value As String)
    End Sub
    Partial Private Sub On登陆地点Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户分类"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户分类
    Inherits EntityObject

    Public Shared Function Create用户分类(ByVal oneselfID As String) As 用户分类
        Dim 用户分类 As 用户分类 = New 用户分类()
        用户分类.OneselfID = oneselfID
        Return 用户分类
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分类() As String
        Get
            Return Me._分类
        End Get
        Set(ByVal value As String)
            Me.On分类Changing(value)
            Me.ReportPropertyChanging("分类")
            Me._分类 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分类")
            Me.On分类Changed()
        End Set
    End Property
    Private _分类 As String
    Partial Private Sub On分类Changing(ByVal value As String)
    End Sub
    Partial Private Sub On分类Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 类别() As String
        Get
            Return Me._类别
        End Get
        Set(ByVal value As String)
            Me.On类别Changing(value)
            Me.ReportPropertyChanging("类别")
            Me._类别 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("类别")
            Me.On类别Changed()
        End Set
    End Property
    Private _类别 As String
    Partial Private Sub On类别Changing(ByVal value As String)
    End Sub
    Partial Private Sub On类别Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property FatherID() As String
        Get
            Return Me._FatherID
        End Get
        Set(ByVal value As String)
            Me.OnFatherIDChanging(value)
            Me.ReportPropertyChanging("FatherID")
            Me._FatherID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("FatherID")
            Me.OnFatherIDChanged()
        End Set
    End Property
    Private _FatherID As String
    Partial Private Sub OnFatherIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnFatherIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户OneselfID() As String
        Get
            Return Me._用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.On用户OneselfIDChanging(value)
            Me.ReportPropertyChanging("用户OneselfID")
            Me._用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户OneselfID")
            Me.On用户OneselfIDChanged()
        End Set
    End Property
    Private _用户OneselfID As String
    Partial Private Sub On用户OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On用户OneselfIDChanged()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户分组"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户分组
    Inherits EntityObject

    Public Shared Function Create用户分组(ByVal oneselfID As String) As 用户分组
        Dim 用户分组 As 用户分组 = New 用户分组()
        用户分组.OneselfID = oneselfID
        Return 用户分组
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户OneselfID() As String
        Get
            Return Me._用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.On用户OneselfIDChanging(value)
            Me.ReportPropertyChanging("用户OneselfID")
            Me._用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户OneselfID")
            Me.On用户OneselfIDChanged()
        End Set
    End Property
    Private _用户OneselfID As String
    Partial Private Sub On用户OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On用户OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 头像() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._头像)
        End Get
        Set(ByVal value As Byte())
            Me.On头像Changing(value)
            Me.ReportPropertyChanging("头像")
            Me._头像 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("头像")
            Me.On头像Changed()
        End Set
    End Property
    Private _头像 As Byte()
    Partial Private Sub On头像Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On头像Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户名() As String
        Get
            Return Me._用户名
        End Get
        Set(ByVal value As String)
            Me.On用户名Changing(value)
            Me.ReportPropertyChanging("用户名")
            Me._用户名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户名")
            Me.On用户名Changed()
        End Set
    End Property
    Private _用户名 As String
    Partial Private Sub On用户名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 姓名() As String
        Get
            Return Me._姓名
        End Get
        Set(ByVal value As String)
            Me.On姓名Changing(value)
            Me.ReportPropertyChanging("姓名")
            Me._姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("姓名")
            Me.On姓名Changed()
        End Set
    End Property
    Private _姓名 As String
    Partial Private Sub On姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 性别() As String
        Get
            Return Me._性别
        End Get
        Set(ByVal value As String)
            Me.On性别Changing(value)
            Me.ReportPropertyChanging("性别")
            Me._性别 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("性别")
            Me.On性别Changed()
        End Set
    End Property
    Private _性别 As String
    Partial Private Sub On性别Changing(ByVal value As String)
    End Sub
    Partial Private Sub On性别Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户性质() As String
        Get
            Return Me._用户性质
        End Get
        Set(ByVal value As String)
            Me.On用户性质Changing(value)
            Me.ReportPropertyChanging("用户性质")
            Me._用户性质 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户性质")
            Me.On用户性质Changed()
        End Set
    End Property
    Private _用户性质 As String
    Partial Private Sub On用户性质Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户性质Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 状态() As String
        Get
            Return Me._状态
        End Get
        Set(ByVal value As String)
            Me.On状态Changing(value)
            Me.ReportPropertyChanging("状态")
            Me._状态 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("状态")
            Me.On状态Changed()
        End Set
    End Property
    Private _状态 As String
    Partial Private Sub On状态Changing(ByVal value As String)
    End Sub
    Partial Private Sub On状态Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试卷适用级别"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户试卷适用级别
    Inherits EntityObject

    Public Shared Function Create用户试卷适用级别(ByVal oneselfID As String) As 用户试卷适用级别
        Dim 用户试卷适用级别 As 用户试卷适用级别 = New 用户试卷适用级别()
        用户试卷适用级别.oneselfID = oneselfID
        Return 用户试卷适用级别
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property oneselfID() As String
        Get
            Return Me._oneselfID
        End Get
        Set(ByVal value As String)
            If (Me._oneselfID <> value) Then
                Me.OnoneselfIDChanging(value)
                Me.ReportPropertyChanging("oneselfID")
                Me._oneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("oneselfID")
                Me.OnoneselfIDChanged()
            End If
        End Set
    End Property
    Private _oneselfID As String
    Partial Private Sub OnoneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnoneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 适用级别() As String
        Get
            Return Me._适用级别
        End Get
        Set(ByVal value As String)
            Me.On适用级别Changing(value)
            Me.ReportPropertyChanging("适用级别")
            Me._适用级别 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("适用级别")
            Me.On适用级别Changed()
        End Set
    End Property
    Private _适用级别 As String
    Partial Private Sub On适用级别Changing(ByVal value As String)
    End Sub
    Partial Private Sub On适用级别Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 排序() As Nullable(Of Int32)
        Get
            Return Me._排序
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On排序Changing(value)
            Me.ReportPropertyChanging("排序")
            Me._排序 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("排序")
            Me.On排序Changed()
        End Set
    End Property
    Private _排序 As Nullable(Of Int32)
    Partial Private Sub On排序Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On排序Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On日期Changing(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.On日期Changed()
        End Set
    End Property
    Private _日期 As Nullable(Of DateTime)
    Partial Private Sub On日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set(ByVal value As String)
            Me.On审核Changing(value)
            Me.ReportPropertyChanging("审核")
            Me._审核 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核")
            Me.On审核Changed()
        End Set
    End Property
    Private _审核 As String
    Partial Private Sub On审核Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户OneselfID() As String
        Get
            Return Me._审核用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核用户OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核用户OneselfID")
            Me._审核用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户OneselfID")
            Me.On审核用户OneselfIDChanged()
        End Set
    End Property
    Private _审核用户OneselfID As String
    Partial Private Sub On审核用户OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核姓名() As String
        Get
            Return Me._审核姓名
        End Get
        Set(ByVal value As String)
            Me.On审核姓名Changing(value)
            Me.ReportPropertyChanging("审核姓名")
            Me._审核姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核姓名")
            Me.On审核姓名Changed()
        End Set
    End Property
    Private _审核姓名 As String
    Partial Private Sub On审核姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加OneselfID")
            Me._添加OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加OneselfID")
            Me.On添加OneselfIDChanged()
        End Set
    End Property
    Private _添加OneselfID As String
    Partial Private Sub On添加OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加姓名() As String
        Get
            Return Me._添加姓名
        End Get
        Set(ByVal value As String)
            Me.On添加姓名Changing(value)
            Me.ReportPropertyChanging("添加姓名")
            Me._添加姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加姓名")
            Me.On添加姓名Changed()
        End Set
    End Property
    Private _添加姓名 As String
    Partial Private Sub On添加姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试题参考答案"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户试题参考答案
    Inherits EntityObject

    Public Shared Function Create用户试题参考答案(ByVal oneselfID As String) As 用户试题参考答案
        Dim 用户试题参考答案 As 用户试题参考答案 = New 用户试题参考答案()
        用户试题参考答案.OneselfID = oneselfID
        Return 用户试题参考答案
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题OneselfID() As String
        Get
            Return Me._试题OneselfID
        End Get
        Set(ByVal value As String)
            Me.On试题OneselfIDChanging(value)
            Me.ReportPropertyChanging("试题OneselfID")
            Me._试题OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题OneselfID")
            Me.On试题OneselfIDChanged()
        End Set
    End Property
    Private _试题OneselfID As String
    Partial Private Sub On试题OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On试题OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 编号() As String
        Get
            Return Me._编号
        End Get
        Set(ByVal value As String)
            Me.On编号Changing(value)
            Me.ReportPropertyChanging("编号")
            Me._编号 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("编号")
            Me.On编号Changed()
        End Set
    End Property
    Private _编号 As String
    Partial Private Sub On编号Changing(ByVal value As String)
    End Sub
    Partial Private Sub On编号Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户答案() As String
        Get
            Return Me._用户答案
        End Get
        Set(ByVal value As String)
            Me.On用户答案Changing(value)
            Me.ReportPropertyChanging("用户答案")
            Me._用户答案 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户答案")
            Me.On用户答案Changed()
        End Set
    End Property
    Private _用户答案 As String
    Partial Private Sub On用户答案Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户答案Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._用户分析)
        End Get
        Set(ByVal value As Byte())
            Me.On用户分析Changing(value)
            Me.ReportPropertyChanging("用户分析")
            Me._用户分析 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析")
            Me.On用户分析Changed()
        End Set
    End Property
    Private _用户分析 As Byte()
    Partial Private Sub On用户分析Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On用户分析Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析文件名() As String
        Get
            Return Me._用户分析文件名
        End Get
        Set(ByVal value As String)
            Me.On用户分析文件名Changing(value)
            Me.ReportPropertyChanging("用户分析文件名")
            Me._用户分析文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析文件名")
            Me.On用户分析文件名Changed()
        End Set
    End Property
    Private _用户分析文件名 As String
    Partial Private Sub On用户分析文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户分析文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析文件类型() As String
        Get
            Return Me._用户分析文件类型
        End Get
        Set(ByVal value As String)
            Me.On用户分析文件类型Changing(value)
            Me.ReportPropertyChanging("用户分析文件类型")
            Me._用户分析文件类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析文件类型")
            Me.On用户分析文件类型Changed()
        End Set
    End Property
    Private _用户分析文件类型 As String
    Partial Private Sub On用户分析文件类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户分析文件类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户答题日期() As Nullable(Of DateTime)
        Get
            Return Me._用户答题日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On用户答题日期Changing(value)
            Me.ReportPropertyChanging("用户答题日期")
            Me._用户答题日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("用户答题日期")
            Me.On用户答题日期Changed()
        End Set
    End Property
    Private _用户答题日期 As Nullable(Of DateTime)
    Partial Private Sub On用户答题日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On用户答题日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 参考答案() As String
        Get
            Return Me._参考答案
        End Get
        Set(ByVal value As String)
            Me.On参考答案Changing(value)
            Me.ReportPropertyChanging("参考答案")
            Me._参考答案 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("参考答案")
            Me.On参考答案Changed()
        End Set
    End Property
    Private _参考答案 As String
    Partial Private Sub On参考答案Changing(ByVal value As String)
    End Sub
    Partial Private Sub On参考答案Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 答案关键字() As String
        Get
            Return Me._答案关键字
        End Get
        Set(ByVal value As String)
            Me.On答案关键字Changing(value)
            Me.ReportPropertyChanging("答案关键字")
            Me._答案关键字 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("答案关键字")
            Me.On答案关键字Changed()
        End Set
    End Property
    Private _答案关键字 As String
    Partial Private Sub On答案关键字Changing(ByVal value As String)
    End Sub
    Partial Private Sub On答案关键字Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 正确得分比() As Nullable(Of Int32)
        Get
            Return Me._正确得分比
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On正确得分比Changing(value)
            Me.ReportPropertyChanging("正确得分比")
            Me._正确得分比 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("正确得分比")
            Me.On正确得分比Changed()
        End Set
    End Property
    Private _正确得分比 As Nullable(Of Int32)
    Partial Private Sub On正确得分比Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On正确得分比Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分数() As Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On分数Changing(value)
            Me.ReportPropertyChanging("分数")
            Me._分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("分数")
            Me.On分数Changed()
        End Set
    End Property
    Private _分数 As Nullable(Of Double)
    Partial Private Sub On分数Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On分数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._分析)
        End Get
        Set(ByVal value As Byte())
            Me.On分析Changing(value)
            Me.ReportPropertyChanging("分析")
            Me._分析 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析")
            Me.On分析Changed()
        End Set
    End Property
    Private _分析 As Byte()
    Partial Private Sub On分析Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On分析Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析文件名() As String
        Get
            Return Me._分析文件名
        End Get
        Set(ByVal value As String)
            Me.On分析文件名Changing(value)
            Me.ReportPropertyChanging("分析文件名")
            Me._分析文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析文件名")
            Me.On分析文件名Changed()
        End Set
    End Property
    Private _分析文件名 As String
    Partial Private Sub On分析文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On分析文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析文件类型() As String
        Get
            Return Me._分析文件类型
        End Get
        Set(ByVal value As String)
            Me.On分析文件类型Changing(value)
            Me.ReportPropertyChanging("分析文件类型")
            Me._分析文件类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析文件类型")
            Me.On分析文件类型Changed()
        End Set
    End Property
    Private _分析文件类型 As String
    Partial Private Sub On分析文件类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On分析文件类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me.On知识点OneselfIDChanging(value)
            Me.ReportPropertyChanging("知识点OneselfID")
            Me._知识点OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("知识点OneselfID")
            Me.On知识点OneselfIDChanged()
        End Set
    End Property
    Private _知识点OneselfID As String
    Partial Private Sub On知识点OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On知识点OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 得分() As Nullable(Of Double)
        Get
            Return Me._得分
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On得分Changing(value)
            Me.ReportPropertyChanging("得分")
            Me._得分 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("得分")
            Me.On得分Changed()
        End Set
    End Property
    Private _得分 As Nullable(Of Double)
    Partial Private Sub On得分Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On得分Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On日期Changing(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.On日期Changed()
        End Set
    End Property
    Private _日期 As Nullable(Of DateTime)
    Partial Private Sub On日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set(ByVal value As String)
            Me.On审核Changing(value)
            Me.ReportPropertyChanging("审核")
            Me._审核 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核")
            Me.On审核Changed()
        End Set
    End Property
    Private _审核 As String
    Partial Private Sub On审核Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户OneselfID() As String
        Get
            Return Me._审核用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核用户OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核用户OneselfID")
            Me._审核用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户OneselfID")
            Me.On审核用户OneselfIDChanged()
        End Set
    End Property
    Private _审核用户OneselfID As String
    Partial Private Sub On审核用户OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核姓名() As String
        Get
            Return Me._审核姓名
        End Get
        Set(ByVal value As String)
            Me.On审核姓名Changing(value)
            Me.ReportPropertyChanging("审核姓名")
            Me._审核姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核姓名")
            Me.On审核姓名Changed()
        End Set
    End Property
    Private _审核姓名 As String
    Partial Private Sub On审核姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加OneselfID")
            Me._添加OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加OneselfID")
            Me.On添加OneselfIDChanged()
        End Set
    End Property
    Private _添加OneselfID As String
    Partial Private Sub On添加OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加姓名() As String
        Get
            Return Me._添加姓名
        End Get
        Set(ByVal value As String)
            Me.On添加姓名Changing(value)
            Me.ReportPropertyChanging("添加姓名")
            Me._添加姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加姓名")
            Me.On添加姓名Changed()
        End Set
    End Property
    Private _添加姓名 As String
    Partial Private Sub On添加姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试题参考答案c1"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户试题参考答案c1
    Inherits EntityObject

    Public Shared Function Create用户试题参考答案c1(ByVal oneselfID As String) As 用户试题参考答案c1
        Dim 用户试题参考答案c1 As 用户试题参考答案c1 = New 用户试题参考答案c1()
        用户试题参考答案c1.OneselfID = oneselfID
        Return 用户试题参考答案c1
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题OneselfID() As String
        Get
            Return Me._试题OneselfID
        End Get
        Set(ByVal value As String)
            Me.On试题OneselfIDChanging(value)
            Me.ReportPropertyChanging("试题OneselfID")
            Me._试题OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题OneselfID")
            Me.On试题OneselfIDChanged()
        End Set
    End Property
    Private _试题OneselfID As String
    Partial Private Sub On试题OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On试题OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 编号() As String
        Get
            Return Me._编号
        End Get
        Set(ByVal value As String)
            Me.On编号Changing(value)
            Me.ReportPropertyChanging("编号")
            Me._编号 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("编号")
            Me.On编号Changed()
        End Set
    End Property
    Private _编号 As String
    Partial Private Sub On编号Changing(ByVal value As String)
    End Sub
    Partial Private Sub On编号Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户答案() As String
        Get
            Return Me._用户答案
        End Get
        Set(ByVal value As String)
            Me.On用户答案Changing(value)
            Me.ReportPropertyChanging("用户答案")
            Me._用户答案 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户答案")
            Me.On用户答案Changed()
        End Set
    End Property
    Private _用户答案 As String
    Partial Private Sub On用户答案Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户答案Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._用户分析)
        End Get
        Set(ByVal value As Byte())
            Me.On用户分析Changing(value)
            Me.ReportPropertyChanging("用户分析")
            Me._用户分析 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析")
            Me.On用户分析Changed()
        End Set
    End Property
    Private _用户分析 As Byte()
    Partial Private Sub On用户分析Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On用户分析Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析文件名() As String
        Get
            Return Me._用户分析文件名
        End Get
        Set(ByVal value As String)
            Me.On用户分析文件名Changing(value)
            Me.ReportPropertyChanging("用户分析文件名")
            Me._用户分析文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析文件名")
            Me.On用户分析文件名Changed()
        End Set
    End Property
    Private _用户分析文件名 As String
    Partial Private Sub On用户分析文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户分析文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析文件类型() As String
        Get
            Return Me._用户分析文件类型
        End Get
        Set(ByVal value As String)
            Me.On用户分析文件类型Changing(value)
            Me.ReportPropertyChanging("用户分析文件类型")
            Me._用户分析文件类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析文件类型")
            Me.On用户分析文件类型Changed()
        End Set
    End Property
    Private _用户分析文件类型 As String
    Partial Private Sub On用户分析文件类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户分析文件类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户答题日期() As Nullable(Of DateTime)
        Get
            Return Me._用户答题日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On用户答题日期Changing(value)
            Me.ReportPropertyChanging("用户答题日期")
            Me._用户答题日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("用户答题日期")
            Me.On用户答题日期Changed()
        End Set
    End Property
    Private _用户答题日期 As Nullable(Of DateTime)
    Partial Private Sub On用户答题日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On用户答题日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 参考答案() As String
        Get
            Return Me._参考答案
        End Get
        Set(ByVal value As String)
            Me.On参考答案Changing(value)
            Me.ReportPropertyChanging("参考答案")
            Me._参考答案 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("参考答案")
            Me.On参考答案Changed()
        End Set
    End Property
    Private _参考答案 As String
    Partial Private Sub On参考答案Changing(ByVal value As String)
    End Sub
    Partial Private Sub On参考答案Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 答案关键字() As String
        Get
            Return Me._答案关键字
        End Get
        Set(ByVal value As String)
            Me.On答案关键字Changing(value)
            Me.ReportPropertyChanging("答案关键字")
            Me._答案关键字 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("答案关键字")
            Me.On答案关键字Changed()
        End Set
    End Property
    Private _答案关键字 As String
    Partial Private Sub On答案关键字Changing(ByVal value As String)
    End Sub
    Partial Private Sub On答案关键字Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 正确得分比() As Nullable(Of Int32)
        Get
            Return Me._正确得分比
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On正确得分比Changing(value)
            Me.ReportPropertyChanging("正确得分比")
            Me._正确得分比 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("正确得分比")
            Me.On正确得分比Changed()
        End Set
    End Property
    Private _正确得分比 As Nullable(Of Int32)
    Partial Private Sub On正确得分比Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On正确得分比Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分数() As Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On分数Changing(value)
            Me.ReportPropertyChanging("分数")
            Me._分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("分数")
            Me.On分数Changed()
        End Set
    End Property
    Private _分数 As Nullable(Of Double)
    Partial Private Sub On分数Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On分数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._分析)
        End Get
        Set(ByVal value As Byte())
            Me.On分析Changing(value)
            Me.ReportPropertyChanging("分析")
            Me._分析 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析")
            Me.On分析Changed()
        End Set
    End Property
    Private _分析 As Byte()
    Partial Private Sub On分析Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On分析Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析文件名() As String
        Get
            Return Me._分析文件名
        End Get
        Set(ByVal value As String)
            Me.On分析文件名Changing(value)
            Me.ReportPropertyChanging("分析文件名")
            Me._分析文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析文件名")
            Me.On分析文件名Changed()
        End Set
    End Property
    Private _分析文件名 As String
    Partial Private Sub On分析文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On分析文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析文件类型() As String
        Get
            Return Me._分析文件类型
        End Get
        Set(ByVal value As String)
            Me.On分析文件类型Changing(value)
            Me.ReportPropertyChanging("分析文件类型")
            Me._分析文件类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析文件类型")
            Me.On分析文件类型Changed()
        End Set
    End Property
    Private _分析文件类型 As String
    Partial Private Sub On分析文件类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On分析文件类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me.On知识点OneselfIDChanging(value)
            Me.ReportPropertyChanging("知识点OneselfID")
            Me._知识点OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("知识点OneselfID")
            Me.On知识点OneselfIDChanged()
        End Set
    End Property
    Private _知识点OneselfID As String
    Partial Private Sub On知识点OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On知识点OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 得分() As Nullable(Of Double)
        Get
            Return Me._得分
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On得分Changing(value)
            Me.ReportPropertyChanging("得分")
            Me._得分 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("得分")
            Me.On得分Changed()
        End Set
    End Property
    Private _得分 As Nullable(Of Double)
    Partial Private Sub On得分Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On得分Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On日期Changing(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.On日期Changed()
        End Set
    End Property
    Private _日期 As Nullable(Of DateTime)
    Partial Private Sub On日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set(ByVal value As String)
            Me.On审核Changing(value)
            Me.ReportPropertyChanging("审核")
            Me._审核 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核")
            Me.On审核Changed()
        End Set
    End Property
    Private _审核 As String
    Partial Private Sub On审核Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户OneselfID() As String
        Get
            Return Me._审核用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核用户OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核用户OneselfID")
            Me._审核用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户OneselfID")
            Me.On审核用户OneselfIDChanged()
        End Set
    End Property
    Private _审核用户OneselfID As String
    Partial Private Sub On审核用户OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核姓名() As String
        Get
            Return Me._审核姓名
        End Get
        Set(ByVal value As String)
            Me.On审核姓名Changing(value)
            Me.ReportPropertyChanging("审核姓名")
            Me._审核姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核姓名")
            Me.On审核姓名Changed()
        End Set
    End Property
    Private _审核姓名 As String
    Partial Private Sub On审核姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加OneselfID")
            Me._添加OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加OneselfID")
            Me.On添加OneselfIDChanged()
        End Set
    End Property
    Private _添加OneselfID As String
    Partial Private Sub On添加OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加姓名() As String
        Get
            Return Me._添加姓名
        End Get
        Set(ByVal value As String)
            Me.On添加姓名Changing(value)
            Me.ReportPropertyChanging("添加姓名")
            Me._添加姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加姓名")
            Me.On添加姓名Changed()
        End Set
    End Property
    Private _添加姓名 As String
    Partial Private Sub On添加姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试题参考答案c2"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户试题参考答案c2
    Inherits EntityObject

    Public Shared Function Create用户试题参考答案c2(ByVal oneselfID As String) As 用户试题参考答案c2
        Dim 用户试题参考答案c2 As 用户试题参考答案c2 = New 用户试题参考答案c2()
        用户试题参考答案c2.OneselfID = oneselfID
        Return 用户试题参考答案c2
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题OneselfID() As String
        Get
            Return Me._试题OneselfID
        End Get
        Set(ByVal value As String)
            Me.On试题OneselfIDChanging(value)
            Me.ReportPropertyChanging("试题OneselfID")
            Me._试题OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题OneselfID")
            Me.On试题OneselfIDChanged()
        End Set
    End Property
    Private _试题OneselfID As String
    Partial Private Sub On试题OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On试题OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 编号() As String
        Get
            Return Me._编号
        End Get
        Set(ByVal value As String)
            Me.On编号Changing(value)
            Me.ReportPropertyChanging("编号")
            Me._编号 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("编号")
            Me.On编号Changed()
        End Set
    End Property
    Private _编号 As String
    Partial Private Sub On编号Changing(ByVal value As String)
    End Sub
    Partial Private Sub On编号Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户答案() As String
        Get
            Return Me._用户答案
        End Get
        Set(ByVal value As String)
            Me.On用户答案Changing(value)
            Me.ReportPropertyChanging("用户答案")
            Me._用户答案 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户答案")
            Me.On用户答案Changed()
        End Set
    End Property
    Private _用户答案 As String
    Partial Private Sub On用户答案Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户答案Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._用户分析)
        End Get
        Set(ByVal value As Byte())
            Me.On用户分析Changing(value)
            Me.ReportPropertyChanging("用户分析")
            Me._用户分析 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析")
            Me.On用户分析Changed()
        End Set
    End Property
    Private _用户分析 As Byte()
    Partial Private Sub On用户分析Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On用户分析Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析文件名() As String
        Get
            Return Me._用户分析文件名
        End Get
        Set(ByVal value As String)
            Me.On用户分析文件名Changing(value)
            Me.ReportPropertyChanging("用户分析文件名")
            Me._用户分析文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析文件名")
            Me.On用户分析文件名Changed()
        End Set
    End Property
    Private _用户分析文件名 As String
    Partial Private Sub On用户分析文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户分析文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析文件类型() As String
        Get
            Return Me._用户分析文件类型
        End Get
        Set(ByVal value As String)
            Me.On用户分析文件类型Changing(value)
            Me.ReportPropertyChanging("用户分析文件类型")
            Me._用户分析文件类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析文件类型")
            Me.On用户分析文件类型Changed()
        End Set
    End Property
    Private _用户分析文件类型 As String
    Partial Private Sub On用户分析文件类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户分析文件类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户答题日期() As Nullable(Of DateTime)
        Get
            Return Me._用户答题日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On用户答题日期Changing(value)
            Me.ReportPropertyChanging("用户答题日期")
            Me._用户答题日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("用户答题日期")
            Me.On用户答题日期Changed()
        End Set
    End Property
    Private _用户答题日期 As Nullable(Of DateTime)
    Partial Private Sub On用户答题日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On用户答题日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 参考答案() As String
        Get
            Return Me._参考答案
        End Get
        Set(ByVal value As String)
            Me.On参考答案Changing(value)
            Me.ReportPropertyChanging("参考答案")
            Me._参考答案 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("参考答案")
            Me.On参考答案Changed()
        End Set
    End Property
    Private _参考答案 As String
    Partial Private Sub On参考答案Changing(ByVal value As String)
    End Sub
    Partial Private Sub On参考答案Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 答案关键字() As String
        Get
            Return Me._答案关键字
        End Get
        Set(ByVal value As String)
            Me.On答案关键字Changing(value)
            Me.ReportPropertyChanging("答案关键字")
            Me._答案关键字 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("答案关键字")
            Me.On答案关键字Changed()
        End Set
    End Property
    Private _答案关键字 As String
    Partial Private Sub On答案关键字Changing(ByVal value As String)
    End Sub
    Partial Private Sub On答案关键字Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 正确得分比() As Nullable(Of Int32)
        Get
            Return Me._正确得分比
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On正确得分比Changing(value)
            Me.ReportPropertyChanging("正确得分比")
            Me._正确得分比 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("正确得分比")
            Me.On正确得分比Changed()
        End Set
    End Property
    Private _正确得分比 As Nullable(Of Int32)
    Partial Private Sub On正确得分比Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On正确得分比Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分数() As Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On分数Changing(value)
            Me.ReportPropertyChanging("分数")
            Me._分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("分数")
            Me.On分数Changed()
        End Set
    End Property
    Private _分数 As Nullable(Of Double)
    Partial Private Sub On分数Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On分数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._分析)
        End Get
        Set(ByVal value As Byte())
            Me.On分析Changing(value)
            Me.ReportPropertyChanging("分析")
            Me._分析 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析")
            Me.On分析Changed()
        End Set
    End Property
    Private _分析 As Byte()
    Partial Private Sub On分析Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On分析Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析文件名() As String
        Get
            Return Me._分析文件名
        End Get
        Set(ByVal value As String)
            Me.On分析文件名Changing(value)
            Me.ReportPropertyChanging("分析文件名")
            Me._分析文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析文件名")
            Me.On分析文件名Changed()
        End Set
    End Property
    Private _分析文件名 As String
    Partial Private Sub On分析文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On分析文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析文件类型() As String
        Get
            Return Me._分析文件类型
        End Get
        Set(ByVal value As String)
            Me.On分析文件类型Changing(value)
            Me.ReportPropertyChanging("分析文件类型")
            Me._分析文件类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析文件类型")
            Me.On分析文件类型Changed()
        End Set
    End Property
    Private _分析文件类型 As String
    Partial Private Sub On分析文件类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On分析文件类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me.On知识点OneselfIDChanging(value)
            Me.ReportPropertyChanging("知识点OneselfID")
            Me._知识点OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("知识点OneselfID")
            Me.On知识点OneselfIDChanged()
        End Set
    End Property
    Private _知识点OneselfID As String
    Partial Private Sub On知识点OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On知识点OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 得分() As Nullable(Of Double)
        Get
            Return Me._得分
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On得分Changing(value)
            Me.ReportPropertyChanging("得分")
            Me._得分 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("得分")
            Me.On得分Changed()
        End Set
    End Property
    Private _得分 As Nullable(Of Double)
    Partial Private Sub On得分Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On得分Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On日期Changing(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.On日期Changed()
        End Set
    End Property
    Private _日期 As Nullable(Of DateTime)
    Partial Private Sub On日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set(ByVal value As String)
            Me.On审核Changing(value)
            Me.ReportPropertyChanging("审核")
            Me._审核 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核")
            Me.On审核Changed()
        End Set
    End Property
    Private _审核 As String
    Partial Private Sub On审核Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户OneselfID() As String
        Get
            Return Me._审核用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核用户OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核用户OneselfID")
            Me._审核用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户OneselfID")
            Me.On审核用户OneselfIDChanged()
        End Set
    End Property
    Private _审核用户OneselfID As String
    Partial Private Sub On审核用户OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核姓名() As String
        Get
            Return Me._审核姓名
        End Get
        Set(ByVal value As String)
            Me.On审核姓名Changing(value)
            Me.ReportPropertyChanging("审核姓名")
            Me._审核姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核姓名")
            Me.On审核姓名Changed()
        End Set
    End Property
    Private _审核姓名 As String
    Partial Private Sub On审核姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加OneselfID")
            Me._添加OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加OneselfID")
            Me.On添加OneselfIDChanged()
        End Set
    End Property
    Private _添加OneselfID As String
    Partial Private Sub On添加OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加姓名() As String
        Get
            Return Me._添加姓名
        End Get
        Set(ByVal value As String)
            Me.On添加姓名Changing(value)
            Me.ReportPropertyChanging("添加姓名")
            Me._添加姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加姓名")
            Me.On添加姓名Changed()
        End Set
    End Property
    Private _添加姓名 As String
    Partial Private Sub On添加姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试题参考答案c3"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户试题参考答案c3
    Inherits EntityObject

    Public Shared Function Create用户试题参考答案c3(ByVal oneselfID As String) As 用户试题参考答案c3
        Dim 用户试题参考答案c3 As 用户试题参考答案c3 = New 用户试题参考答案c3()
        用户试题参考答案c3.OneselfID = oneselfID
        Return 用户试题参考答案c3
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题OneselfID() As String
        Get
            Return Me._试题OneselfID
        End Get
        Set(ByVal value As String)
            Me.On试题OneselfIDChanging(value)
            Me.ReportPropertyChanging("试题OneselfID")
            Me._试题OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题OneselfID")
            Me.On试题OneselfIDChanged()
        End Set
    End Property
    Private _试题OneselfID As String
    Partial Private Sub On试题OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On试题OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 编号() As String
        Get
            Return Me._编号
        End Get
        Set(ByVal value As String)
            Me.On编号Changing(value)
            Me.ReportPropertyChanging("编号")
            Me._编号 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("编号")
            Me.On编号Changed()
        End Set
    End Property
    Private _编号 As String
    Partial Private Sub On编号Changing(ByVal value As String)
    End Sub
    Partial Private Sub On编号Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户答案() As String
        Get
            Return Me._用户答案
        End Get
        Set(ByVal value As String)
            Me.On用户答案Changing(value)
            Me.ReportPropertyChanging("用户答案")
            Me._用户答案 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户答案")
            Me.On用户答案Changed()
        End Set
    End Property
    Private _用户答案 As String
    Partial Private Sub On用户答案Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户答案Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._用户分析)
        End Get
        Set(ByVal value As Byte())
            Me.On用户分析Changing(value)
            Me.ReportPropertyChanging("用户分析")
            Me._用户分析 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析")
            Me.On用户分析Changed()
        End Set
    End Property
    Private _用户分析 As Byte()
    Partial Private Sub On用户分析Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On用户分析Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析文件名() As String
        Get
            Return Me._用户分析文件名
        End Get
        Set(ByVal value As String)
            Me.On用户分析文件名Changing(value)
            Me.ReportPropertyChanging("用户分析文件名")
            Me._用户分析文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析文件名")
            Me.On用户分析文件名Changed()
        End Set
    End Property
    Private _用户分析文件名 As String
    Partial Private Sub On用户分析文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户分析文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析文件类型() As String
        Get
            Return Me._用户分析文件类型
        End Get
        Set(ByVal value As String)
            Me.On用户分析文件类型Changing(value)
            Me.ReportPropertyChanging("用户分析文件类型")
            Me._用户分析文件类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析文件类型")
            Me.On用户分析文件类型Changed()
        End Set
    End Property
    Private _用户分析文件类型 As String
    Partial Private Sub On用户分析文件类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户分析文件类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户答题日期() As Nullable(Of DateTime)
        Get
            Return Me._用户答题日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On用户答题日期Changing(value)
            Me.ReportPropertyChanging("用户答题日期")
            Me._用户答题日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("用户答题日期")
            Me.On用户答题日期Changed()
        End Set
    End Property
    Private _用户答题日期 As Nullable(Of DateTime)
    Partial Private Sub On用户答题日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On用户答题日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 参考答案() As String
        Get
            Return Me._参考答案
        End Get
        Set(ByVal value As String)
            Me.On参考答案Changing(value)
            Me.ReportPropertyChanging("参考答案")
            Me._参考答案 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("参考答案")
            Me.On参考答案Changed()
        End Set
    End Property
    Private _参考答案 As String
    Partial Private Sub On参考答案Changing(ByVal value As String)
    End Sub
    Partial Private Sub On参考答案Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 答案关键字() As String
        Get
            Return Me._答案关键字
        End Get
        Set(ByVal value As String)
            Me.On答案关键字Changing(value)
            Me.ReportPropertyChanging("答案关键字")
            Me._答案关键字 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("答案关键字")
            Me.On答案关键字Changed()
        End Set
    End Property
    Private _答案关键字 As String
    Partial Private Sub On答案关键字Changing(ByVal value As String)
    End Sub
    Partial Private Sub On答案关键字Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 正确得分比() As Nullable(Of Int32)
        Get
            Return Me._正确得分比
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On正确得分比Changing(value)
            Me.ReportPropertyChanging("正确得分比")
            Me._正确得分比 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("正确得分比")
            Me.On正确得分比Changed()
        End Set
    End Property
    Private _正确得分比 As Nullable(Of Int32)
    Partial Private Sub On正确得分比Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On正确得分比Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分数() As Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On分数Changing(value)
            Me.ReportPropertyChanging("分数")
            Me._分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("分数")
            Me.On分数Changed()
        End Set
    End Property
    Private _分数 As Nullable(Of Double)
    Partial Private Sub On分数Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On分数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._分析)
        End Get
        Set(ByVal value As Byte())
            Me.On分析Changing(value)
            Me.ReportPropertyChanging("分析")
            Me._分析 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析")
            Me.On分析Changed()
        End Set
    End Property
    Private _分析 As Byte()
    Partial Private Sub On分析Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On分析Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析文件名() As String
        Get
            Return Me._分析文件名
        End Get
        Set(ByVal value As String)
            Me.On分析文件名Changing(value)
            Me.ReportPropertyChanging("分析文件名")
            Me._分析文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析文件名")
            Me.On分析文件名Changed()
        End Set
    End Property
    Private _分析文件名 As String
    Partial Private Sub On分析文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On分析文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析文件类型() As String
        Get
            Return Me._分析文件类型
        End Get
        Set(ByVal value As String)
            Me.On分析文件类型Changing(value)
            Me.ReportPropertyChanging("分析文件类型")
            Me._分析文件类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析文件类型")
            Me.On分析文件类型Changed()
        End Set
    End Property
    Private _分析文件类型 As String
    Partial Private Sub On分析文件类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On分析文件类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me.On知识点OneselfIDChanging(value)
            Me.ReportPropertyChanging("知识点OneselfID")
            Me._知识点OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("知识点OneselfID")
            Me.On知识点OneselfIDChanged()
        End Set
    End Property
    Private _知识点OneselfID As String
    Partial Private Sub On知识点OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On知识点OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 得分() As Nullable(Of Double)
        Get
            Return Me._得分
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On得分Changing(value)
            Me.ReportPropertyChanging("得分")
            Me._得分 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("得分")
            Me.On得分Changed()
        End Set
    End Property
    Private _得分 As Nullable(Of Double)
    Partial Private Sub On得分Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On得分Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On日期Changing(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.On日期Changed()
        End Set
    End Property
    Private _日期 As Nullable(Of DateTime)
    Partial Private Sub On日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set(ByVal value As String)
            Me.On审核Changing(value)
            Me.ReportPropertyChanging("审核")
            Me._审核 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核")
            Me.On审核Changed()
        End Set
    End Property
    Private _审核 As String
    Partial Private Sub On审核Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户OneselfID() As String
        Get
            Return Me._审核用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核用户OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核用户OneselfID")
            Me._审核用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户OneselfID")
            Me.On审核用户OneselfIDChanged()
        End Set
    End Property
    Private _审核用户OneselfID As String
    Partial Private Sub On审核用户OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核姓名() As String
        Get
            Return Me._审核姓名
        End Get
        Set(ByVal value As String)
            Me.On审核姓名Changing(value)
            Me.ReportPropertyChanging("审核姓名")
            Me._审核姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核姓名")
            Me.On审核姓名Changed()
        End Set
    End Property
    Private _审核姓名 As String
    Partial Private Sub On审核姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加OneselfID")
            Me._添加OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加OneselfID")
            Me.On添加OneselfIDChanged()
        End Set
    End Property
    Private _添加OneselfID As String
    Partial Private Sub On添加OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加姓名() As String
        Get
            Return Me._添加姓名
        End Get
        Set(ByVal value As String)
            Me.On添加姓名Changing(value)
            Me.ReportPropertyChanging("添加姓名")
            Me._添加姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加姓名")
            Me.On添加姓名Changed()
        End Set
    End Property
    Private _添加姓名 As String
    Partial Private Sub On添加姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试题参考答案c4"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户试题参考答案c4
    Inherits EntityObject

    Public Shared Function Create用户试题参考答案c4(ByVal oneselfID As String) As 用户试题参考答案c4
        Dim 用户试题参考答案c4 As 用户试题参考答案c4 = New 用户试题参考答案c4()
        用户试题参考答案c4.OneselfID = oneselfID
        Return 用户试题参考答案c4
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题OneselfID() As String
        Get
            Return Me._试题OneselfID
        End Get
        Set(ByVal value As String)
            Me.On试题OneselfIDChanging(value)
            Me.ReportPropertyChanging("试题OneselfID")
            Me._试题OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题OneselfID")
            Me.On试题OneselfIDChanged()
        End Set
    End Property
    Private _试题OneselfID As String
    Partial Private Sub On试题OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On试题OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 编号() As String
        Get
            Return Me._编号
        End Get
        Set(ByVal value As String)
            Me.On编号Changing(value)
            Me.ReportPropertyChanging("编号")
            Me._编号 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("编号")
            Me.On编号Changed()
        End Set
    End Property
    Private _编号 As String
    Partial Private Sub On编号Changing(ByVal value As String)
    End Sub
    Partial Private Sub On编号Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户答案() As String
        Get
            Return Me._用户答案
        End Get
        Set(ByVal value As String)
            Me.On用户答案Changing(value)
            Me.ReportPropertyChanging("用户答案")
            Me._用户答案 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户答案")
            Me.On用户答案Changed()
        End Set
    End Property
    Private _用户答案 As String
    Partial Private Sub On用户答案Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户答案Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._用户分析)
        End Get
        Set(ByVal value As Byte())
            Me.On用户分析Changing(value)
            Me.ReportPropertyChanging("用户分析")
            Me._用户分析 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析")
            Me.On用户分析Changed()
        End Set
    End Property
    Private _用户分析 As Byte()
    Partial Private Sub On用户分析Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On用户分析Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析文件名() As String
        Get
            Return Me._用户分析文件名
        End Get
        Set(ByVal value As String)
            Me.On用户分析文件名Changing(value)
            Me.ReportPropertyChanging("用户分析文件名")
            Me._用户分析文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析文件名")
            Me.On用户分析文件名Changed()
        End Set
    End Property
    Private _用户分析文件名 As String
    Partial Private Sub On用户分析文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户分析文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析文件类型() As String
        Get
            Return Me._用户分析文件类型
        End Get
        Set(ByVal value As String)
            Me.On用户分析文件类型Changing(value)
            Me.ReportPropertyChanging("用户分析文件类型")
            Me._用户分析文件类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析文件类型")
            Me.On用户分析文件类型Changed()
        End Set
    End Property
    Private _用户分析文件类型 As String
    Partial Private Sub On用户分析文件类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户分析文件类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户答题日期() As Nullable(Of DateTime)
        Get
            Return Me._用户答题日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On用户答题日期Changing(value)
            Me.ReportPropertyChanging("用户答题日期")
            Me._用户答题日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("用户答题日期")
            Me.On用户答题日期Changed()
        End Set
    End Property
    Private _用户答题日期 As Nullable(Of DateTime)
    Partial Private Sub On用户答题日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On用户答题日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 参考答案() As String
        Get
            Return Me._参考答案
        End Get
        Set(ByVal value As String)
            Me.On参考答案Changing(value)
            Me.ReportPropertyChanging("参考答案")
            Me._参考答案 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("参考答案")
            Me.On参考答案Changed()
        End Set
    End Property
    Private _参考答案 As String
    Partial Private Sub On参考答案Changing(ByVal value As String)
    End Sub
    Partial Private Sub On参考答案Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 答案关键字() As String
        Get
            Return Me._答案关键字
        End Get
        Set(ByVal value As String)
            Me.On答案关键字Changing(value)
            Me.ReportPropertyChanging("答案关键字")
            Me._答案关键字 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("答案关键字")
            Me.On答案关键字Changed()
        End Set
    End Property
    Private _答案关键字 As String
    Partial Private Sub On答案关键字Changing(ByVal value As String)
    End Sub
    Partial Private Sub On答案关键字Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 正确得分比() As Nullable(Of Int32)
        Get
            Return Me._正确得分比
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On正确得分比Changing(value)
            Me.ReportPropertyChanging("正确得分比")
            Me._正确得分比 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("正确得分比")
            Me.On正确得分比Changed()
        End Set
    End Property
    Private _正确得分比 As Nullable(Of Int32)
    Partial Private Sub On正确得分比Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On正确得分比Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分数() As Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On分数Changing(value)
            Me.ReportPropertyChanging("分数")
            Me._分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("分数")
            Me.On分数Changed()
        End Set
    End Property
    Private _分数 As Nullable(Of Double)
    Partial Private Sub On分数Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On分数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._分析)
        End Get
        Set(ByVal value As Byte())
            Me.On分析Changing(value)
            Me.ReportPropertyChanging("分析")
            Me._分析 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析")
            Me.On分析Changed()
        End Set
    End Property
    Private _分析 As Byte()
    Partial Private Sub On分析Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On分析Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析文件名() As String
        Get
            Return Me._分析文件名
        End Get
        Set(ByVal value As String)
            Me.On分析文件名Changing(value)
            Me.ReportPropertyChanging("分析文件名")
            Me._分析文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析文件名")
            Me.On分析文件名Changed()
        End Set
    End Property
    Private _分析文件名 As String
    Partial Private Sub On分析文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On分析文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析文件类型() As String
        Get
            Return Me._分析文件类型
        End Get
        Set(ByVal value As String)
            Me.On分析文件类型Changing(value)
            Me.ReportPropertyChanging("分析文件类型")
            Me._分析文件类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析文件类型")
            Me.On分析文件类型Changed()
        End Set
    End Property
    Private _分析文件类型 As String
    Partial Private Sub On分析文件类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On分析文件类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me.On知识点OneselfIDChanging(value)
            Me.ReportPropertyChanging("知识点OneselfID")
            Me._知识点OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("知识点OneselfID")
            Me.On知识点OneselfIDChanged()
        End Set
    End Property
    Private _知识点OneselfID As String
    Partial Private Sub On知识点OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On知识点OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 得分() As Nullable(Of Double)
        Get
            Return Me._得分
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On得分Changing(value)
            Me.ReportPropertyChanging("得分")
            Me._得分 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("得分")
            Me.On得分Changed()
        End Set
    End Property
    Private _得分 As Nullable(Of Double)
    Partial Private Sub On得分Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On得分Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On日期Changing(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.On日期Changed()
        End Set
    End Property
    Private _日期 As Nullable(Of DateTime)
    Partial Private Sub On日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set(ByVal value As String)
            Me.On审核Changing(value)
            Me.ReportPropertyChanging("审核")
            Me._审核 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核")
            Me.On审核Changed()
        End Set
    End Property
    Private _审核 As String
    Partial Private Sub On审核Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户OneselfID() As String
        Get
            Return Me._审核用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核用户OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核用户OneselfID")
            Me._审核用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户OneselfID")
            Me.On审核用户OneselfIDChanged()
        End Set
    End Property
    Private _审核用户OneselfID As String
    Partial Private Sub On审核用户OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核姓名() As String
        Get
            Return Me._审核姓名
        End Get
        Set(ByVal value As String)
            Me.On审核姓名Changing(value)
            Me.ReportPropertyChanging("审核姓名")
            Me._审核姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核姓名")
            Me.On审核姓名Changed()
        End Set
    End Property
    Private _审核姓名 As String
    Partial Private Sub On审核姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加OneselfID")
            Me._添加OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加OneselfID")
            Me.On添加OneselfIDChanged()
        End Set
    End Property
    Private _添加OneselfID As String
    Partial Private Sub On添加OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加姓名() As String
        Get
            Return Me._添加姓名
        End Get
        Set(ByVal value As String)
            Me.On添加姓名Changing(value)
            Me.ReportPropertyChanging("添加姓名")
            Me._添加姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加姓名")
            Me.On添加姓名Changed()
        End Set
    End Property
    Private _添加姓名 As String
    Partial Private Sub On添加姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试题参考答案c5"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户试题参考答案c5
    Inherits EntityObject

    Public Shared Function Create用户试题参考答案c5(ByVal oneselfID As String) As 用户试题参考答案c5
        Dim 用户试题参考答案c5 As 用户试题参考答案c5 = New 用户试题参考答案c5()
        用户试题参考答案c5.OneselfID = oneselfID
        Return 用户试题参考答案c5
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题OneselfID() As String
        Get
            Return Me._试题OneselfID
        End Get
        Set(ByVal value As String)
            Me.On试题OneselfIDChanging(value)
            Me.ReportPropertyChanging("试题OneselfID")
            Me._试题OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题OneselfID")
            Me.On试题OneselfIDChanged()
        End Set
    End Property
    Private _试题OneselfID As String
    Partial Private Sub On试题OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On试题OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 编号() As String
        Get
            Return Me._编号
        End Get
        Set(ByVal value As String)
            Me.On编号Changing(value)
            Me.ReportPropertyChanging("编号")
            Me._编号 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("编号")
            Me.On编号Changed()
        End Set
    End Property
    Private _编号 As String
    Partial Private Sub On编号Changing(ByVal value As String)
    End Sub
    Partial Private Sub On编号Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户答案() As String
        Get
            Return Me._用户答案
        End Get
        Set(ByVal value As String)
            Me.On用户答案Changing(value)
            Me.ReportPropertyChanging("用户答案")
            Me._用户答案 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户答案")
            Me.On用户答案Changed()
        End Set
    End Property
    Private _用户答案 As String
    Partial Private Sub On用户答案Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户答案Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._用户分析)
        End Get
        Set(ByVal value As Byte())
            Me.On用户分析Changing(value)
            Me.ReportPropertyChanging("用户分析")
            Me._用户分析 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析")
            Me.On用户分析Changed()
        End Set
    End Property
    Private _用户分析 As Byte()
    Partial Private Sub On用户分析Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On用户分析Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析文件名() As String
        Get
            Return Me._用户分析文件名
        End Get
        Set(ByVal value As String)
            Me.On用户分析文件名Changing(value)
            Me.ReportPropertyChanging("用户分析文件名")
            Me._用户分析文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析文件名")
            Me.On用户分析文件名Changed()
        End Set
    End Property
    Private _用户分析文件名 As String
    Partial Private Sub On用户分析文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户分析文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析文件类型() As String
        Get
            Return Me._用户分析文件类型
        End Get
        Set(ByVal value As String)
            Me.On用户分析文件类型Changing(value)
            Me.ReportPropertyChanging("用户分析文件类型")
            Me._用户分析文件类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析文件类型")
            Me.On用户分析文件类型Changed()
        End Set
    End Property
    Private _用户分析文件类型 As String
    Partial Private Sub On用户分析文件类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户分析文件类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户答题日期() As Nullable(Of DateTime)
        Get
            Return Me._用户答题日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On用户答题日期Changing(value)
            Me.ReportPropertyChanging("用户答题日期")
            Me._用户答题日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("用户答题日期")
            Me.On用户答题日期Changed()
        End Set
    End Property
    Private _用户答题日期 As Nullable(Of DateTime)
    Partial Private Sub On用户答题日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On用户答题日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 参考答案() As String
        Get
            Return Me._参考答案
        End Get
        Set(ByVal value As String)
            Me.On参考答案Changing(value)
            Me.ReportPropertyChanging("参考答案")
            Me._参考答案 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("参考答案")
            Me.On参考答案Changed()
        End Set
    End Property
    Private _参考答案 As String
    Partial Private Sub On参考答案Changing(ByVal value As String)
    End Sub
    Partial Private Sub On参考答案Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 答案关键字() As String
        Get
            Return Me._答案关键字
        End Get
        Set(ByVal value As String)
            Me.On答案关键字Changing(value)
            Me.ReportPropertyChanging("答案关键字")
            Me._答案关键字 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("答案关键字")
            Me.On答案关键字Changed()
        End Set
    End Property
    Private _答案关键字 As String
    Partial Private Sub On答案关键字Changing(ByVal value As String)
    End Sub
    Partial Private Sub On答案关键字Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 正确得分比() As Nullable(Of Int32)
        Get
            Return Me._正确得分比
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On正确得分比Changing(value)
            Me.ReportPropertyChanging("正确得分比")
            Me._正确得分比 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("正确得分比")
            Me.On正确得分比Changed()
        End Set
    End Property
    Private _正确得分比 As Nullable(Of Int32)
    Partial Private Sub On正确得分比Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On正确得分比Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分数() As Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On分数Changing(value)
            Me.ReportPropertyChanging("分数")
            Me._分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("分数")
            Me.On分数Changed()
        End Set
    End Property
    Private _分数 As Nullable(Of Double)
    Partial Private Sub On分数Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On分数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._分析)
        End Get
        Set(ByVal value As Byte())
            Me.On分析Changing(value)
            Me.ReportPropertyChanging("分析")
            Me._分析 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析")
            Me.On分析Changed()
        End Set
    End Property
    Private _分析 As Byte()
    Partial Private Sub On分析Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On分析Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析文件名() As String
        Get
            Return Me._分析文件名
        End Get
        Set(ByVal value As String)
            Me.On分析文件名Changing(value)
            Me.ReportPropertyChanging("分析文件名")
            Me._分析文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析文件名")
            Me.On分析文件名Changed()
        End Set
    End Property
    Private _分析文件名 As String
    Partial Private Sub On分析文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On分析文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析文件类型() As String
        Get
            Return Me._分析文件类型
        End Get
        Set(ByVal value As String)
            Me.On分析文件类型Changing(value)
            Me.ReportPropertyChanging("分析文件类型")
            Me._分析文件类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析文件类型")
            Me.On分析文件类型Changed()
        End Set
    End Property
    Private _分析文件类型 As String
    Partial Private Sub On分析文件类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On分析文件类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me.On知识点OneselfIDChanging(value)
            Me.ReportPropertyChanging("知识点OneselfID")
            Me._知识点OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("知识点OneselfID")
            Me.On知识点OneselfIDChanged()
        End Set
    End Property
    Private _知识点OneselfID As String
    Partial Private Sub On知识点OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On知识点OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 得分() As Nullable(Of Double)
        Get
            Return Me._得分
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On得分Changing(value)
            Me.ReportPropertyChanging("得分")
            Me._得分 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("得分")
            Me.On得分Changed()
        End Set
    End Property
    Private _得分 As Nullable(Of Double)
    Partial Private Sub On得分Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On得分Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On日期Changing(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.On日期Changed()
        End Set
    End Property
    Private _日期 As Nullable(Of DateTime)
    Partial Private Sub On日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set(ByVal value As String)
            Me.On审核Changing(value)
            Me.ReportPropertyChanging("审核")
            Me._审核 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核")
            Me.On审核Changed()
        End Set
    End Property
    Private _审核 As String
    Partial Private Sub On审核Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户OneselfID() As String
        Get
            Return Me._审核用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核用户OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核用户OneselfID")
            Me._审核用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户OneselfID")
            Me.On审核用户OneselfIDChanged()
        End Set
    End Property
    Private _审核用户OneselfID As String
    Partial Private Sub On审核用户OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核姓名() As String
        Get
            Return Me._审核姓名
        End Get
        Set(ByVal value As String)
            Me.On审核姓名Changing(value)
            Me.ReportPropertyChanging("审核姓名")
            Me._审核姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核姓名")
            Me.On审核姓名Changed()
        End Set
    End Property
    Private _审核姓名 As String
    Partial Private Sub On审核姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加OneselfID")
            Me._添加OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加OneselfID")
            Me.On添加OneselfIDChanged()
        End Set
    End Property
    Private _添加OneselfID As String
    Partial Private Sub On添加OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加姓名() As String
        Get
            Return Me._添加姓名
        End Get
        Set(ByVal value As String)
            Me.On添加姓名Changing(value)
            Me.ReportPropertyChanging("添加姓名")
            Me._添加姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加姓名")
            Me.On添加姓名Changed()
        End Set
    End Property
    Private _添加姓名 As String
    Partial Private Sub On添加姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试题参考答案c6"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户试题参考答案c6
    Inherits EntityObject

    Public Shared Function Create用户试题参考答案c6(ByVal oneselfID As String) As 用户试题参考答案c6
        Dim 用户试题参考答案c6 As 用户试题参考答案c6 = New 用户试题参考答案c6()
        用户试题参考答案c6.OneselfID = oneselfID
        Return 用户试题参考答案c6
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题OneselfID() As String
        Get
            Return Me._试题OneselfID
        End Get
        Set(ByVal value As String)
            Me.On试题OneselfIDChanging(value)
            Me.ReportPropertyChanging("试题OneselfID")
            Me._试题OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题OneselfID")
            Me.On试题OneselfIDChanged()
        End Set
    End Property
    Private _试题OneselfID As String
    Partial Private Sub On试题OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On试题OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 编号() As String
        Get
            Return Me._编号
        End Get
        Set(ByVal value As String)
            Me.On编号Changing(value)
            Me.ReportPropertyChanging("编号")
            Me._编号 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("编号")
            Me.On编号Changed()
        End Set
    End Property
    Private _编号 As String
    Partial Private Sub On编号Changing(ByVal value As String)
    End Sub
    Partial Private Sub On编号Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户答案() As String
        Get
            Return Me._用户答案
        End Get
        Set(ByVal value As String)
            Me.On用户答案Changing(value)
            Me.ReportPropertyChanging("用户答案")
            Me._用户答案 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户答案")
            Me.On用户答案Changed()
        End Set
    End Property
    Private _用户答案 As String
    Partial Private Sub On用户答案Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户答案Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._用户分析)
        End Get
        Set(ByVal value As Byte())
            Me.On用户分析Changing(value)
            Me.ReportPropertyChanging("用户分析")
            Me._用户分析 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析")
            Me.On用户分析Changed()
        End Set
    End Property
    Private _用户分析 As Byte()
    Partial Private Sub On用户分析Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On用户分析Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析文件名() As String
        Get
            Return Me._用户分析文件名
        End Get
        Set(ByVal value As String)
            Me.On用户分析文件名Changing(value)
            Me.ReportPropertyChanging("用户分析文件名")
            Me._用户分析文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析文件名")
            Me.On用户分析文件名Changed()
        End Set
    End Property
    Private _用户分析文件名 As String
    Partial Private Sub On用户分析文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户分析文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析文件类型() As String
        Get
            Return Me._用户分析文件类型
        End Get
        Set(ByVal value As String)
            Me.On用户分析文件类型Changing(value)
            Me.ReportPropertyChanging("用户分析文件类型")
            Me._用户分析文件类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析文件类型")
            Me.On用户分析文件类型Changed()
        End Set
    End Property
    Private _用户分析文件类型 As String
    Partial Private Sub On用户分析文件类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户分析文件类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户答题日期() As Nullable(Of DateTime)
        Get
            Return Me._用户答题日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On用户答题日期Changing(value)
            Me.ReportPropertyChanging("用户答题日期")
            Me._用户答题日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("用户答题日期")
            Me.On用户答题日期Changed()
        End Set
    End Property
    Private _用户答题日期 As Nullable(Of DateTime)
    Partial Private Sub On用户答题日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On用户答题日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 参考答案() As String
        Get
            Return Me._参考答案
        End Get
        Set(ByVal value As String)
            Me.On参考答案Changing(value)
            Me.ReportPropertyChanging("参考答案")
            Me._参考答案 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("参考答案")
            Me.On参考答案Changed()
        End Set
    End Property
    Private _参考答案 As String
    Partial Private Sub On参考答案Changing(ByVal value As String)
    End Sub
    Partial Private Sub On参考答案Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 答案关键字() As String
        Get
            Return Me._答案关键字
        End Get
        Set(ByVal value As String)
            Me.On答案关键字Changing(value)
            Me.ReportPropertyChanging("答案关键字")
            Me._答案关键字 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("答案关键字")
            Me.On答案关键字Changed()
        End Set
    End Property
    Private _答案关键字 As String
    Partial Private Sub On答案关键字Changing(ByVal value As String)
    End Sub
    Partial Private Sub On答案关键字Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 正确得分比() As Nullable(Of Int32)
        Get
            Return Me._正确得分比
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On正确得分比Changing(value)
            Me.ReportPropertyChanging("正确得分比")
            Me._正确得分比 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("正确得分比")
            Me.On正确得分比Changed()
        End Set
    End Property
    Private _正确得分比 As Nullable(Of Int32)
    Partial Private Sub On正确得分比Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On正确得分比Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分数() As Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On分数Changing(value)
            Me.ReportPropertyChanging("分数")
            Me._分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("分数")
            Me.On分数Changed()
        End Set
    End Property
    Private _分数 As Nullable(Of Double)
    Partial Private Sub On分数Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On分数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._分析)
        End Get
        Set(ByVal value As Byte())
            Me.On分析Changing(value)
            Me.ReportPropertyChanging("分析")
            Me._分析 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析")
            Me.On分析Changed()
        End Set
    End Property
    Private _分析 As Byte()
    Partial Private Sub On分析Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On分析Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析文件名() As String
        Get
            Return Me._分析文件名
        End Get
        Set(ByVal value As String)
            Me.On分析文件名Changing(value)
            Me.ReportPropertyChanging("分析文件名")
            Me._分析文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析文件名")
            Me.On分析文件名Changed()
        End Set
    End Property
    Private _分析文件名 As String
    Partial Private Sub On分析文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On分析文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析文件类型() As String
        Get
            Return Me._分析文件类型
        End Get
        Set(ByVal value As String)
            Me.On分析文件类型Changing(value)
            Me.ReportPropertyChanging("分析文件类型")
            Me._分析文件类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析文件类型")
            Me.On分析文件类型Changed()
        End Set
    End Property
    Private _分析文件类型 As String
    Partial Private Sub On分析文件类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On分析文件类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me.On知识点OneselfIDChanging(value)
            Me.ReportPropertyChanging("知识点OneselfID")
            Me._知识点OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("知识点OneselfID")
            Me.On知识点OneselfIDChanged()
        End Set
    End Property
    Private _知识点OneselfID As String
    Partial Private Sub On知识点OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On知识点OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 得分() As Nullable(Of Double)
        Get
            Return Me._得分
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On得分Changing(value)
            Me.ReportPropertyChanging("得分")
            Me._得分 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("得分")
            Me.On得分Changed()
        End Set
    End Property
    Private _得分 As Nullable(Of Double)
    Partial Private Sub On得分Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On得分Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On日期Changing(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.On日期Changed()
        End Set
    End Property
    Private _日期 As Nullable(Of DateTime)
    Partial Private Sub On日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set(ByVal value As String)
            Me.On审核Changing(value)
            Me.ReportPropertyChanging("审核")
            Me._审核 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核")
            Me.On审核Changed()
        End Set
    End Property
    Private _审核 As String
    Partial Private Sub On审核Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户OneselfID() As String
        Get
            Return Me._审核用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核用户OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核用户OneselfID")
            Me._审核用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户OneselfID")
            Me.On审核用户OneselfIDChanged()
        End Set
    End Property
    Private _审核用户OneselfID As String
    Partial Private Sub On审核用户OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核姓名() As String
        Get
            Return Me._审核姓名
        End Get
        Set(ByVal value As String)
            Me.On审核姓名Changing(value)
            Me.ReportPropertyChanging("审核姓名")
            Me._审核姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核姓名")
            Me.On审核姓名Changed()
        End Set
    End Property
    Private _审核姓名 As String
    Partial Private Sub On审核姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加OneselfID")
            Me._添加OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加OneselfID")
            Me.On添加OneselfIDChanged()
        End Set
    End Property
    Private _添加OneselfID As String
    Partial Private Sub On添加OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加姓名() As String
        Get
            Return Me._添加姓名
        End Get
        Set(ByVal value As String)
            Me.On添加姓名Changing(value)
            Me.ReportPropertyChanging("添加姓名")
            Me._添加姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加姓名")
            Me.On添加姓名Changed()
        End Set
    End Property
    Private _添加姓名 As String
    Partial Private Sub On添加姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试题参考答案c7"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户试题参考答案c7
    Inherits EntityObject

    Public Shared Function Create用户试题参考答案c7(ByVal oneselfID As String) As 用户试题参考答案c7
        Dim 用户试题参考答案c7 As 用户试题参考答案c7 = New 用户试题参考答案c7()
        用户试题参考答案c7.OneselfID = oneselfID
        Return 用户试题参考答案c7
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题OneselfID() As String
        Get
            Return Me._试题OneselfID
        End Get
        Set(ByVal value As String)
            Me.On试题OneselfIDChanging(value)
            Me.ReportPropertyChanging("试题OneselfID")
            Me._试题OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题OneselfID")
            Me.On试题OneselfIDChanged()
        End Set
    End Property
    Private _试题OneselfID As String
    Partial Private Sub On试题OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On试题OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 编号() As String
        Get
            Return Me._编号
        End Get
        Set(ByVal value As String)
            Me.On编号Changing(value)
            Me.ReportPropertyChanging("编号")
            Me._编号 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("编号")
            Me.On编号Changed()
        End Set
    End Property
    Private _编号 As String
    Partial Private Sub On编号Changing(ByVal value As String)
    End Sub
    Partial Private Sub On编号Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户答案() As String
        Get
            Return Me._用户答案
        End Get
        Set(ByVal value As String)
            Me.On用户答案Changing(value)
            Me.ReportPropertyChanging("用户答案")
            Me._用户答案 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户答案")
            Me.On用户答案Changed()
        End Set
    End Property
    Private _用户答案 As String
    Partial Private Sub On用户答案Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户答案Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._用户分析)
        End Get
        Set(ByVal value As Byte())
            Me.On用户分析Changing(value)
            Me.ReportPropertyChanging("用户分析")
            Me._用户分析 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析")
            Me.On用户分析Changed()
        End Set
    End Property
    Private _用户分析 As Byte()
    Partial Private Sub On用户分析Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On用户分析Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析文件名() As String
        Get
            Return Me._用户分析文件名
        End Get
        Set(ByVal value As String)
            Me.On用户分析文件名Changing(value)
            Me.ReportPropertyChanging("用户分析文件名")
            Me._用户分析文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析文件名")
            Me.On用户分析文件名Changed()
        End Set
    End Property
    Private _用户分析文件名 As String
    Partial Private Sub On用户分析文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户分析文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析文件类型() As String
        Get
            Return Me._用户分析文件类型
        End Get
        Set(ByVal value As String)
            Me.On用户分析文件类型Changing(value)
            Me.ReportPropertyChanging("用户分析文件类型")
            Me._用户分析文件类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析文件类型")
            Me.On用户分析文件类型Changed()
        End Set
    End Property
    Private _用户分析文件类型 As String
    Partial Private Sub On用户分析文件类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户分析文件类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户答题日期() As Nullable(Of DateTime)
        Get
            Return Me._用户答题日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On用户答题日期Changing(value)
            Me.ReportPropertyChanging("用户答题日期")
            Me._用户答题日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("用户答题日期")
            Me.On用户答题日期Changed()
        End Set
    End Property
    Private _用户答题日期 As Nullable(Of DateTime)
    Partial Private Sub On用户答题日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On用户答题日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 参考答案() As String
        Get
            Return Me._参考答案
        End Get
        Set(ByVal value As String)
            Me.On参考答案Changing(value)
            Me.ReportPropertyChanging("参考答案")
            Me._参考答案 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("参考答案")
            Me.On参考答案Changed()
        End Set
    End Property
    Private _参考答案 As String
    Partial Private Sub On参考答案Changing(ByVal value As String)
    End Sub
    Partial Private Sub On参考答案Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 答案关键字() As String
        Get
            Return Me._答案关键字
        End Get
        Set(ByVal value As String)
            Me.On答案关键字Changing(value)
            Me.ReportPropertyChanging("答案关键字")
            Me._答案关键字 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("答案关键字")
            Me.On答案关键字Changed()
        End Set
    End Property
    Private _答案关键字 As String
    Partial Private Sub On答案关键字Changing(ByVal value As String)
    End Sub
    Partial Private Sub On答案关键字Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 正确得分比() As Nullable(Of Int32)
        Get
            Return Me._正确得分比
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On正确得分比Changing(value)
            Me.ReportPropertyChanging("正确得分比")
            Me._正确得分比 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("正确得分比")
            Me.On正确得分比Changed()
        End Set
    End Property
    Private _正确得分比 As Nullable(Of Int32)
    Partial Private Sub On正确得分比Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On正确得分比Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分数() As Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On分数Changing(value)
            Me.ReportPropertyChanging("分数")
            Me._分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("分数")
            Me.On分数Changed()
        End Set
    End Property
    Private _分数 As Nullable(Of Double)
    Partial Private Sub On分数Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On分数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._分析)
        End Get
        Set(ByVal value As Byte())
            Me.On分析Changing(value)
            Me.ReportPropertyChanging("分析")
            Me._分析 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析")
            Me.On分析Changed()
        End Set
    End Property
    Private _分析 As Byte()
    Partial Private Sub On分析Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On分析Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析文件名() As String
        Get
            Return Me._分析文件名
        End Get
        Set(ByVal value As String)
            Me.On分析文件名Changing(value)
            Me.ReportPropertyChanging("分析文件名")
            Me._分析文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析文件名")
            Me.On分析文件名Changed()
        End Set
    End Property
    Private _分析文件名 As String
    Partial Private Sub On分析文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On分析文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析文件类型() As String
        Get
            Return Me._分析文件类型
        End Get
        Set(ByVal value As String)
            Me.On分析文件类型Changing(value)
            Me.ReportPropertyChanging("分析文件类型")
            Me._分析文件类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析文件类型")
            Me.On分析文件类型Changed()
        End Set
    End Property
    Private _分析文件类型 As String
    Partial Private Sub On分析文件类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On分析文件类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me.On知识点OneselfIDChanging(value)
            Me.ReportPropertyChanging("知识点OneselfID")
            Me._知识点OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("知识点OneselfID")
            Me.On知识点OneselfIDChanged()
        End Set
    End Property
    Private _知识点OneselfID As String
    Partial Private Sub On知识点OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On知识点OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 得分() As Nullable(Of Double)
        Get
            Return Me._得分
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On得分Changing(value)
            Me.ReportPropertyChanging("得分")
            Me._得分 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("得分")
            Me.On得分Changed()
        End Set
    End Property
    Private _得分 As Nullable(Of Double)
    Partial Private Sub On得分Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On得分Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On日期Changing(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.On日期Changed()
        End Set
    End Property
    Private _日期 As Nullable(Of DateTime)
    Partial Private Sub On日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set(ByVal value As String)
            Me.On审核Changing(value)
            Me.ReportPropertyChanging("审核")
            Me._审核 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核")
            Me.On审核Changed()
        End Set
    End Property
    Private _审核 As String
    Partial Private Sub On审核Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户OneselfID() As String
        Get
            Return Me._审核用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核用户OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核用户OneselfID")
            Me._审核用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户OneselfID")
            Me.On审核用户OneselfIDChanged()
        End Set
    End Property
    Private _审核用户OneselfID As String
    Partial Private Sub On审核用户OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核姓名() As String
        Get
            Return Me._审核姓名
        End Get
        Set(ByVal value As String)
            Me.On审核姓名Changing(value)
            Me.ReportPropertyChanging("审核姓名")
            Me._审核姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核姓名")
            Me.On审核姓名Changed()
        End Set
    End Property
    Private _审核姓名 As String
    Partial Private Sub On审核姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加OneselfID")
            Me._添加OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加OneselfID")
            Me.On添加OneselfIDChanged()
        End Set
    End Property
    Private _添加OneselfID As String
    Partial Private Sub On添加OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加姓名() As String
        Get
            Return Me._添加姓名
        End Get
        Set(ByVal value As String)
            Me.On添加姓名Changing(value)
            Me.ReportPropertyChanging("添加姓名")
            Me._添加姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加姓名")
            Me.On添加姓名Changed()
        End Set
    End Property
    Private _添加姓名 As String
    Partial Private Sub On添加姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试题参考答案c8"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户试题参考答案c8
    Inherits EntityObject

    Public Shared Function Create用户试题参考答案c8(ByVal oneselfID As String) As 用户试题参考答案c8
        Dim 用户试题参考答案c8 As 用户试题参考答案c8 = New 用户试题参考答案c8()
        用户试题参考答案c8.OneselfID = oneselfID
        Return 用户试题参考答案c8
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题OneselfID() As String
        Get
            Return Me._试题OneselfID
        End Get
        Set(ByVal value As String)
            Me.On试题OneselfIDChanging(value)
            Me.ReportPropertyChanging("试题OneselfID")
            Me._试题OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题OneselfID")
            Me.On试题OneselfIDChanged()
        End Set
    End Property
    Private _试题OneselfID As String
    Partial Private Sub On试题OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On试题OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 编号() As String
        Get
            Return Me._编号
        End Get
        Set(ByVal value As String)
            Me.On编号Changing(value)
            Me.ReportPropertyChanging("编号")
            Me._编号 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("编号")
            Me.On编号Changed()
        End Set
    End Property
    Private _编号 As String
    Partial Private Sub On编号Changing(ByVal value As String)
    End Sub
    Partial Private Sub On编号Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户答案() As String
        Get
            Return Me._用户答案
        End Get
        Set(ByVal value As String)
            Me.On用户答案Changing(value)
            Me.ReportPropertyChanging("用户答案")
            Me._用户答案 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户答案")
            Me.On用户答案Changed()
        End Set
    End Property
    Private _用户答案 As String
    Partial Private Sub On用户答案Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户答案Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._用户分析)
        End Get
        Set(ByVal value As Byte())
            Me.On用户分析Changing(value)
            Me.ReportPropertyChanging("用户分析")
            Me._用户分析 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析")
            Me.On用户分析Changed()
        End Set
    End Property
    Private _用户分析 As Byte()
    Partial Private Sub On用户分析Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On用户分析Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析文件名() As String
        Get
            Return Me._用户分析文件名
        End Get
        Set(ByVal value As String)
            Me.On用户分析文件名Changing(value)
            Me.ReportPropertyChanging("用户分析文件名")
            Me._用户分析文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析文件名")
            Me.On用户分析文件名Changed()
        End Set
    End Property
    Private _用户分析文件名 As String
    Partial Private Sub On用户分析文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户分析文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析文件类型() As String
        Get
            Return Me._用户分析文件类型
        End Get
        Set(ByVal value As String)
            Me.On用户分析文件类型Changing(value)
            Me.ReportPropertyChanging("用户分析文件类型")
            Me._用户分析文件类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析文件类型")
            Me.On用户分析文件类型Changed()
        End Set
    End Property
    Private _用户分析文件类型 As String
    Partial Private Sub On用户分析文件类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户分析文件类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户答题日期() As Nullable(Of DateTime)
        Get
            Return Me._用户答题日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On用户答题日期Changing(value)
            Me.ReportPropertyChanging("用户答题日期")
            Me._用户答题日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("用户答题日期")
            Me.On用户答题日期Changed()
        End Set
    End Property
    Private _用户答题日期 As Nullable(Of DateTime)
    Partial Private Sub On用户答题日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On用户答题日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 参考答案() As String
        Get
            Return Me._参考答案
        End Get
        Set(ByVal value As String)
            Me.On参考答案Changing(value)
            Me.ReportPropertyChanging("参考答案")
            Me._参考答案 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("参考答案")
            Me.On参考答案Changed()
        End Set
    End Property
    Private _参考答案 As String
    Partial Private Sub On参考答案Changing(ByVal value As String)
    End Sub
    Partial Private Sub On参考答案Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 答案关键字() As String
        Get
            Return Me._答案关键字
        End Get
        Set(ByVal value As String)
            Me.On答案关键字Changing(value)
            Me.ReportPropertyChanging("答案关键字")
            Me._答案关键字 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("答案关键字")
            Me.On答案关键字Changed()
        End Set
    End Property
    Private _答案关键字 As String
    Partial Private Sub On答案关键字Changing(ByVal value As String)
    End Sub
    Partial Private Sub On答案关键字Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 正确得分比() As Nullable(Of Int32)
        Get
            Return Me._正确得分比
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On正确得分比Changing(value)
            Me.ReportPropertyChanging("正确得分比")
            Me._正确得分比 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("正确得分比")
            Me.On正确得分比Changed()
        End Set
    End Property
    Private _正确得分比 As Nullable(Of Int32)
    Partial Private Sub On正确得分比Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On正确得分比Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分数() As Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On分数Changing(value)
            Me.ReportPropertyChanging("分数")
            Me._分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("分数")
            Me.On分数Changed()
        End Set
    End Property
    Private _分数 As Nullable(Of Double)
    Partial Private Sub On分数Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On分数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._分析)
        End Get
        Set(ByVal value As Byte())
            Me.On分析Changing(value)
            Me.ReportPropertyChanging("分析")
            Me._分析 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析")
            Me.On分析Changed()
        End Set
    End Property
    Private _分析 As Byte()
    Partial Private Sub On分析Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On分析Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析文件名() As String
        Get
            Return Me._分析文件名
        End Get
        Set(ByVal value As String)
            Me.On分析文件名Changing(value)
            Me.ReportPropertyChanging("分析文件名")
            Me._分析文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析文件名")
            Me.On分析文件名Changed()
        End Set
    End Property
    Private _分析文件名 As String
    Partial Private Sub On分析文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On分析文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析文件类型() As String
        Get
            Return Me._分析文件类型
        End Get
        Set(ByVal value As String)
            Me.On分析文件类型Changing(value)
            Me.ReportPropertyChanging("分析文件类型")
            Me._分析文件类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析文件类型")
            Me.On分析文件类型Changed()
        End Set
    End Property
    Private _分析文件类型 As String
    Partial Private Sub On分析文件类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On分析文件类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me.On知识点OneselfIDChanging(value)
            Me.ReportPropertyChanging("知识点OneselfID")
            Me._知识点OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("知识点OneselfID")
            Me.On知识点OneselfIDChanged()
        End Set
    End Property
    Private _知识点OneselfID As String
    Partial Private Sub On知识点OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On知识点OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 得分() As Nullable(Of Double)
        Get
            Return Me._得分
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On得分Changing(value)
            Me.ReportPropertyChanging("得分")
            Me._得分 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("得分")
            Me.On得分Changed()
        End Set
    End Property
    Private _得分 As Nullable(Of Double)
    Partial Private Sub On得分Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On得分Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On日期Changing(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.On日期Changed()
        End Set
    End Property
    Private _日期 As Nullable(Of DateTime)
    Partial Private Sub On日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set(ByVal value As String)
            Me.On审核Changing(value)
            Me.ReportPropertyChanging("审核")
            Me._审核 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核")
            Me.On审核Changed()
        End Set
    End Property
    Private _审核 As String
    Partial Private Sub On审核Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户OneselfID() As String
        Get
            Return Me._审核用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核用户OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核用户OneselfID")
            Me._审核用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户OneselfID")
            Me.On审核用户OneselfIDChanged()
        End Set
    End Property
    Private _审核用户OneselfID As String
    Partial Private Sub On审核用户OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核姓名() As String
        Get
            Return Me._审核姓名
        End Get
        Set(ByVal value As String)
            Me.On审核姓名Changing(value)
            Me.ReportPropertyChanging("审核姓名")
            Me._审核姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核姓名")
            Me.On审核姓名Changed()
        End Set
    End Property
    Private _审核姓名 As String
    Partial Private Sub On审核姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加OneselfID")
            Me._添加OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加OneselfID")
            Me.On添加OneselfIDChanged()
        End Set
    End Property
    Private _添加OneselfID As String
    Partial Private Sub On添加OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加姓名() As String
        Get
            Return Me._添加姓名
        End Get
        Set(ByVal value As String)
            Me.On添加姓名Changing(value)
            Me.ReportPropertyChanging("添加姓名")
            Me._添加姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加姓名")
            Me.On添加姓名Changed()
        End Set
    End Property
    Private _添加姓名 As String
    Partial Private Sub On添加姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试题参考答案c9"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户试题参考答案c9
    Inherits EntityObject

    Public Shared Function Create用户试题参考答案c9(ByVal oneselfID As String) As 用户试题参考答案c9
        Dim 用户试题参考答案c9 As 用户试题参考答案c9 = New 用户试题参考答案c9()
        用户试题参考答案c9.OneselfID = oneselfID
        Return 用户试题参考答案c9
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题OneselfID() As String
        Get
            Return Me._试题OneselfID
        End Get
        Set(ByVal value As String)
            Me.On试题OneselfIDChanging(value)
            Me.ReportPropertyChanging("试题OneselfID")
            Me._试题OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题OneselfID")
            Me.On试题OneselfIDChanged()
        End Set
    End Property
    Private _试题OneselfID As String
    Partial Private Sub On试题OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On试题OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 编号() As String
        Get
            Return Me._编号
        End Get
        Set(ByVal value As String)
            Me.On编号Changing(value)
            Me.ReportPropertyChanging("编号")
            Me._编号 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("编号")
            Me.On编号Changed()
        End Set
    End Property
    Private _编号 As String
    Partial Private Sub On编号Changing(ByVal value As String)
    End Sub
    Partial Private Sub On编号Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户答案() As String
        Get
            Return Me._用户答案
        End Get
        Set(ByVal value As String)
            Me.On用户答案Changing(value)
            Me.ReportPropertyChanging("用户答案")
            Me._用户答案 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户答案")
            Me.On用户答案Changed()
        End Set
    End Property
    Private _用户答案 As String
    Partial Private Sub On用户答案Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户答案Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._用户分析)
        End Get
        Set(ByVal value As Byte())
            Me.On用户分析Changing(value)
            Me.ReportPropertyChanging("用户分析")
            Me._用户分析 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析")
            Me.On用户分析Changed()
        End Set
    End Property
    Private _用户分析 As Byte()
    Partial Private Sub On用户分析Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On用户分析Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析文件名() As String
        Get
            Return Me._用户分析文件名
        End Get
        Set(ByVal value As String)
            Me.On用户分析文件名Changing(value)
            Me.ReportPropertyChanging("用户分析文件名")
            Me._用户分析文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析文件名")
            Me.On用户分析文件名Changed()
        End Set
    End Property
    Private _用户分析文件名 As String
    Partial Private Sub On用户分析文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户分析文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析文件类型() As String
        Get
            Return Me._用户分析文件类型
        End Get
        Set(ByVal value As String)
            Me.On用户分析文件类型Changing(value)
            Me.ReportPropertyChanging("用户分析文件类型")
            Me._用户分析文件类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析文件类型")
            Me.On用户分析文件类型Changed()
        End Set
    End Property
    Private _用户分析文件类型 As String
    Partial Private Sub On用户分析文件类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户分析文件类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户答题日期() As Nullable(Of DateTime)
        Get
            Return Me._用户答题日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On用户答题日期Changing(value)
            Me.ReportPropertyChanging("用户答题日期")
            Me._用户答题日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("用户答题日期")
            Me.On用户答题日期Changed()
        End Set
    End Property
    Private _用户答题日期 As Nullable(Of DateTime)
    Partial Private Sub On用户答题日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On用户答题日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 参考答案() As String
        Get
            Return Me._参考答案
        End Get
        Set(ByVal value As String)
            Me.On参考答案Changing(value)
            Me.ReportPropertyChanging("参考答案")
            Me._参考答案 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("参考答案")
            Me.On参考答案Changed()
        End Set
    End Property
    Private _参考答案 As String
    Partial Private Sub On参考答案Changing(ByVal value As String)
    End Sub
    Partial Private Sub On参考答案Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 答案关键字() As String
        Get
            Return Me._答案关键字
        End Get
        Set(ByVal value As String)
            Me.On答案关键字Changing(value)
            Me.ReportPropertyChanging("答案关键字")
            Me._答案关键字 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("答案关键字")
            Me.On答案关键字Changed()
        End Set
    End Property
    Private _答案关键字 As String
    Partial Private Sub On答案关键字Changing(ByVal value As String)
    End Sub
    Partial Private Sub On答案关键字Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 正确得分比() As Nullable(Of Int32)
        Get
            Return Me._正确得分比
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On正确得分比Changing(value)
            Me.ReportPropertyChanging("正确得分比")
            Me._正确得分比 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("正确得分比")
            Me.On正确得分比Changed()
        End Set
    End Property
    Private _正确得分比 As Nullable(Of Int32)
    Partial Private Sub On正确得分比Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On正确得分比Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分数() As Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On分数Changing(value)
            Me.ReportPropertyChanging("分数")
            Me._分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("分数")
            Me.On分数Changed()
        End Set
    End Property
    Private _分数 As Nullable(Of Double)
    Partial Private Sub On分数Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On分数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._分析)
        End Get
        Set(ByVal value As Byte())
            Me.On分析Changing(value)
            Me.ReportPropertyChanging("分析")
            Me._分析 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析")
            Me.On分析Changed()
        End Set
    End Property
    Private _分析 As Byte()
    Partial Private Sub On分析Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On分析Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析文件名() As String
        Get
            Return Me._分析文件名
        End Get
        Set(ByVal value As String)
            Me.On分析文件名Changing(value)
            Me.ReportPropertyChanging("分析文件名")
            Me._分析文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析文件名")
            Me.On分析文件名Changed()
        End Set
    End Property
    Private _分析文件名 As String
    Partial Private Sub On分析文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On分析文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析文件类型() As String
        Get
            Return Me._分析文件类型
        End Get
        Set(ByVal value As String)
            Me.On分析文件类型Changing(value)
            Me.ReportPropertyChanging("分析文件类型")
            Me._分析文件类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析文件类型")
            Me.On分析文件类型Changed()
        End Set
    End Property
    Private _分析文件类型 As String
    Partial Private Sub On分析文件类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On分析文件类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me.On知识点OneselfIDChanging(value)
            Me.ReportPropertyChanging("知识点OneselfID")
            Me._知识点OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("知识点OneselfID")
            Me.On知识点OneselfIDChanged()
        End Set
    End Property
    Private _知识点OneselfID As String
    Partial Private Sub On知识点OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On知识点OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 得分() As Nullable(Of Double)
        Get
            Return Me._得分
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On得分Changing(value)
            Me.ReportPropertyChanging("得分")
            Me._得分 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("得分")
            Me.On得分Changed()
        End Set
    End Property
    Private _得分 As Nullable(Of Double)
    Partial Private Sub On得分Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On得分Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On日期Changing(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.On日期Changed()
        End Set
    End Property
    Private _日期 As Nullable(Of DateTime)
    Partial Private Sub On日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set(ByVal value As String)
            Me.On审核Changing(value)
            Me.ReportPropertyChanging("审核")
            Me._审核 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核")
            Me.On审核Changed()
        End Set
    End Property
    Private _审核 As String
    Partial Private Sub On审核Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户OneselfID() As String
        Get
            Return Me._审核用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核用户OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核用户OneselfID")
            Me._审核用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户OneselfID")
            Me.On审核用户OneselfIDChanged()
        End Set
    End Property
    Private _审核用户OneselfID As String
    Partial Private Sub On审核用户OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核姓名() As String
        Get
            Return Me._审核姓名
        End Get
        Set(ByVal value As String)
            Me.On审核姓名Changing(value)
            Me.ReportPropertyChanging("审核姓名")
            Me._审核姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核姓名")
            Me.On审核姓名Changed()
        End Set
    End Property
    Private _审核姓名 As String
    Partial Private Sub On审核姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加OneselfID")
            Me._添加OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加OneselfID")
            Me.On添加OneselfIDChanged()
        End Set
    End Property
    Private _添加OneselfID As String
    Partial Private Sub On添加OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加姓名() As String
        Get
            Return Me._添加姓名
        End Get
        Set(ByVal value As String)
            Me.On添加姓名Changing(value)
            Me.ReportPropertyChanging("添加姓名")
            Me._添加姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加姓名")
            Me.On添加姓名Changed()
        End Set
    End Property
    Private _添加姓名 As String
    Partial Private Sub On添加姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试题参考答案g1"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户试题参考答案g1
    Inherits EntityObject

    Public Shared Function Create用户试题参考答案g1(ByVal oneselfID As String) As 用户试题参考答案g1
        Dim 用户试题参考答案g1 As 用户试题参考答案g1 = New 用户试题参考答案g1()
        用户试题参考答案g1.OneselfID = oneselfID
        Return 用户试题参考答案g1
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题OneselfID() As String
        Get
            Return Me._试题OneselfID
        End Get
        Set(ByVal value As String)
            Me.On试题OneselfIDChanging(value)
            Me.ReportPropertyChanging("试题OneselfID")
            Me._试题OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题OneselfID")
            Me.On试题OneselfIDChanged()
        End Set
    End Property
    Private _试题OneselfID As String
    Partial Private Sub On试题OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On试题OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 编号() As String
        Get
            Return Me._编号
        End Get
        Set(ByVal value As String)
            Me.On编号Changing(value)
            Me.ReportPropertyChanging("编号")
            Me._编号 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("编号")
            Me.On编号Changed()
        End Set
    End Property
    Private _编号 As String
    Partial Private Sub On编号Changing(ByVal value As String)
    End Sub
    Partial Private Sub On编号Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户答案() As String
        Get
            Return Me._用户答案
        End Get
        Set(ByVal value As String)
            Me.On用户答案Changing(value)
            Me.ReportPropertyChanging("用户答案")
            Me._用户答案 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户答案")
            Me.On用户答案Changed()
        End Set
    End Property
    Private _用户答案 As String
    Partial Private Sub On用户答案Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户答案Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._用户分析)
        End Get
        Set(ByVal value As Byte())
            Me.On用户分析Changing(value)
            Me.ReportPropertyChanging("用户分析")
            Me._用户分析 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析")
            Me.On用户分析Changed()
        End Set
    End Property
    Private _用户分析 As Byte()
    Partial Private Sub On用户分析Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On用户分析Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析文件名() As String
        Get
            Return Me._用户分析文件名
        End Get
        Set(ByVal value As String)
            Me.On用户分析文件名Changing(value)
            Me.ReportPropertyChanging("用户分析文件名")
            Me._用户分析文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析文件名")
            Me.On用户分析文件名Changed()
        End Set
    End Property
    Private _用户分析文件名 As String
    Partial Private Sub On用户分析文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户分析文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析文件类型() As String
        Get
            Return Me._用户分析文件类型
        End Get
        Set(ByVal value As String)
            Me.On用户分析文件类型Changing(value)
            Me.ReportPropertyChanging("用户分析文件类型")
            Me._用户分析文件类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析文件类型")
            Me.On用户分析文件类型Changed()
        End Set
    End Property
    Private _用户分析文件类型 As String
    Partial Private Sub On用户分析文件类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户分析文件类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户答题日期() As Nullable(Of DateTime)
        Get
            Return Me._用户答题日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On用户答题日期Changing(value)
            Me.ReportPropertyChanging("用户答题日期")
            Me._用户答题日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("用户答题日期")
            Me.On用户答题日期Changed()
        End Set
    End Property
    Private _用户答题日期 As Nullable(Of DateTime)
    Partial Private Sub On用户答题日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On用户答题日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 参考答案() As String
        Get
            Return Me._参考答案
        End Get
        Set(ByVal value As String)
            Me.On参考答案Changing(value)
            Me.ReportPropertyChanging("参考答案")
            Me._参考答案 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("参考答案")
            Me.On参考答案Changed()
        End Set
    End Property
    Private _参考答案 As String
    Partial Private Sub On参考答案Changing(ByVal value As String)
    End Sub
    Partial Private Sub On参考答案Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 答案关键字() As String
        Get
            Return Me._答案关键字
        End Get
        Set(ByVal value As String)
            Me.On答案关键字Changing(value)
            Me.ReportPropertyChanging("答案关键字")
            Me._答案关键字 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("答案关键字")
            Me.On答案关键字Changed()
        End Set
    End Property
    Private _答案关键字 As String
    Partial Private Sub On答案关键字Changing(ByVal value As String)
    End Sub
    Partial Private Sub On答案关键字Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 正确得分比() As Nullable(Of Int32)
        Get
            Return Me._正确得分比
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On正确得分比Changing(value)
            Me.ReportPropertyChanging("正确得分比")
            Me._正确得分比 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("正确得分比")
            Me.On正确得分比Changed()
        End Set
    End Property
    Private _正确得分比 As Nullable(Of Int32)
    Partial Private Sub On正确得分比Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On正确得分比Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分数() As Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On分数Changing(value)
            Me.ReportPropertyChanging("分数")
            Me._分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("分数")
            Me.On分数Changed()
        End Set
    End Property
    Private _分数 As Nullable(Of Double)
    Partial Private Sub On分数Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On分数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._分析)
        End Get
        Set(ByVal value As Byte())
            Me.On分析Changing(value)
            Me.ReportPropertyChanging("分析")
            Me._分析 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析")
            Me.On分析Changed()
        End Set
    End Property
    Private _分析 As Byte()
    Partial Private Sub On分析Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On分析Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析文件名() As String
        Get
            Return Me._分析文件名
        End Get
        Set(ByVal value As String)
            Me.On分析文件名Changing(value)
            Me.ReportPropertyChanging("分析文件名")
            Me._分析文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析文件名")
            Me.On分析文件名Changed()
        End Set
    End Property
    Private _分析文件名 As String
    Partial Private Sub On分析文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On分析文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析文件类型() As String
        Get
            Return Me._分析文件类型
        End Get
        Set(ByVal value As String)
            Me.On分析文件类型Changing(value)
            Me.ReportPropertyChanging("分析文件类型")
            Me._分析文件类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析文件类型")
            Me.On分析文件类型Changed()
        End Set
    End Property
    Private _分析文件类型 As String
    Partial Private Sub On分析文件类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On分析文件类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me.On知识点OneselfIDChanging(value)
            Me.ReportPropertyChanging("知识点OneselfID")
            Me._知识点OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("知识点OneselfID")
            Me.On知识点OneselfIDChanged()
        End Set
    End Property
    Private _知识点OneselfID As String
    Partial Private Sub On知识点OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On知识点OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 得分() As Nullable(Of Double)
        Get
            Return Me._得分
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On得分Changing(value)
            Me.ReportPropertyChanging("得分")
            Me._得分 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("得分")
            Me.On得分Changed()
        End Set
    End Property
    Private _得分 As Nullable(Of Double)
    Partial Private Sub On得分Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On得分Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On日期Changing(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.On日期Changed()
        End Set
    End Property
    Private _日期 As Nullable(Of DateTime)
    Partial Private Sub On日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set(ByVal value As String)
            Me.On审核Changing(value)
            Me.ReportPropertyChanging("审核")
            Me._审核 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核")
            Me.On审核Changed()
        End Set
    End Property
    Private _审核 As String
    Partial Private Sub On审核Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户OneselfID() As String
        Get
            Return Me._审核用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核用户OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核用户OneselfID")
            Me._审核用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户OneselfID")
            Me.On审核用户OneselfIDChanged()
        End Set
    End Property
    Private _审核用户OneselfID As String
    Partial Private Sub On审核用户OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核姓名() As String
        Get
            Return Me._审核姓名
        End Get
        Set(ByVal value As String)
            Me.On审核姓名Changing(value)
            Me.ReportPropertyChanging("审核姓名")
            Me._审核姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核姓名")
            Me.On审核姓名Changed()
        End Set
    End Property
    Private _审核姓名 As String
    Partial Private Sub On审核姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加OneselfID")
            Me._添加OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加OneselfID")
            Me.On添加OneselfIDChanged()
        End Set
    End Property
    Private _添加OneselfID As String
    Partial Private Sub On添加OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加姓名() As String
        Get
            Return Me._添加姓名
        End Get
        Set(ByVal value As String)
            Me.On添加姓名Changing(value)
            Me.ReportPropertyChanging("添加姓名")
            Me._添加姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加姓名")
            Me.On添加姓名Changed()
        End Set
    End Property
    Private _添加姓名 As String
    Partial Private Sub On添加姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试题参考答案g2"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户试题参考答案g2
    Inherits EntityObject

    Public Shared Function Create用户试题参考答案g2(ByVal oneselfID As String) As 用户试题参考答案g2
        Dim 用户试题参考答案g2 As 用户试题参考答案g2 = New 用户试题参考答案g2()
        用户试题参考答案g2.OneselfID = oneselfID
        Return 用户试题参考答案g2
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题OneselfID() As String
        Get
            Return Me._试题OneselfID
        End Get
        Set(ByVal value As String)
            Me.On试题OneselfIDChanging(value)
            Me.ReportPropertyChanging("试题OneselfID")
            Me._试题OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题OneselfID")
            Me.On试题OneselfIDChanged()
        End Set
    End Property
    Private _试题OneselfID As String
    Partial Private Sub On试题OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On试题OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 编号() As String
        Get
            Return Me._编号
        End Get
        Set(ByVal value As String)
            Me.On编号Changing(value)
            Me.ReportPropertyChanging("编号")
            Me._编号 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("编号")
            Me.On编号Changed()
        End Set
    End Property
    Private _编号 As String
    Partial Private Sub On编号Changing(ByVal value As String)
    End Sub
    Partial Private Sub On编号Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户答案() As String
        Get
            Return Me._用户答案
        End Get
        Set(ByVal value As String)
            Me.On用户答案Changing(value)
            Me.ReportPropertyChanging("用户答案")
            Me._用户答案 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户答案")
            Me.On用户答案Changed()
        End Set
    End Property
    Private _用户答案 As String
    Partial Private Sub On用户答案Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户答案Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._用户分析)
        End Get
        Set(ByVal value As Byte())
            Me.On用户分析Changing(value)
            Me.ReportPropertyChanging("用户分析")
            Me._用户分析 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析")
            Me.On用户分析Changed()
        End Set
    End Property
    Private _用户分析 As Byte()
    Partial Private Sub On用户分析Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On用户分析Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析文件名() As String
        Get
            Return Me._用户分析文件名
        End Get
        Set(ByVal value As String)
            Me.On用户分析文件名Changing(value)
            Me.ReportPropertyChanging("用户分析文件名")
            Me._用户分析文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析文件名")
            Me.On用户分析文件名Changed()
        End Set
    End Property
    Private _用户分析文件名 As String
    Partial Private Sub On用户分析文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户分析文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析文件类型() As String
        Get
            Return Me._用户分析文件类型
        End Get
        Set(ByVal value As String)
            Me.On用户分析文件类型Changing(value)
            Me.ReportPropertyChanging("用户分析文件类型")
            Me._用户分析文件类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析文件类型")
            Me.On用户分析文件类型Changed()
        End Set
    End Property
    Private _用户分析文件类型 As String
    Partial Private Sub On用户分析文件类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户分析文件类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户答题日期() As Nullable(Of DateTime)
        Get
            Return Me._用户答题日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On用户答题日期Changing(value)
            Me.ReportPropertyChanging("用户答题日期")
            Me._用户答题日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("用户答题日期")
            Me.On用户答题日期Changed()
        End Set
    End Property
    Private _用户答题日期 As Nullable(Of DateTime)
    Partial Private Sub On用户答题日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On用户答题日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 参考答案() As String
        Get
            Return Me._参考答案
        End Get
        Set(ByVal value As String)
            Me.On参考答案Changing(value)
            Me.ReportPropertyChanging("参考答案")
            Me._参考答案 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("参考答案")
            Me.On参考答案Changed()
        End Set
    End Property
    Private _参考答案 As String
    Partial Private Sub On参考答案Changing(ByVal value As String)
    End Sub
    Partial Private Sub On参考答案Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 答案关键字() As String
        Get
            Return Me._答案关键字
        End Get
        Set(ByVal value As String)
            Me.On答案关键字Changing(value)
            Me.ReportPropertyChanging("答案关键字")
            Me._答案关键字 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("答案关键字")
            Me.On答案关键字Changed()
        End Set
    End Property
    Private _答案关键字 As String
    Partial Private Sub On答案关键字Changing(ByVal value As String)
    End Sub
    Partial Private Sub On答案关键字Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 正确得分比() As Nullable(Of Int32)
        Get
            Return Me._正确得分比
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On正确得分比Changing(value)
            Me.ReportPropertyChanging("正确得分比")
            Me._正确得分比 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("正确得分比")
            Me.On正确得分比Changed()
        End Set
    End Property
    Private _正确得分比 As Nullable(Of Int32)
    Partial Private Sub On正确得分比Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On正确得分比Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分数() As Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On分数Changing(value)
            Me.ReportPropertyChanging("分数")
            Me._分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("分数")
            Me.On分数Changed()
        End Set
    End Property
    Private _分数 As Nullable(Of Double)
    Partial Private Sub On分数Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On分数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._分析)
        End Get
        Set(ByVal value As Byte())
            Me.On分析Changing(value)
            Me.ReportPropertyChanging("分析")
            Me._分析 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析")
            Me.On分析Changed()
        End Set
    End Property
    Private _分析 As Byte()
    Partial Private Sub On分析Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On分析Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析文件名() As String
        Get
            Return Me._分析文件名
        End Get
        Set(ByVal value As String)
            Me.On分析文件名Changing(value)
            Me.ReportPropertyChanging("分析文件名")
            Me._分析文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析文件名")
            Me.On分析文件名Changed()
        End Set
    End Property
    Private _分析文件名 As String
    Partial Private Sub On分析文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On分析文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析文件类型() As String
        Get
            Return Me._分析文件类型
        End Get
        Set(ByVal value As String)
            Me.On分析文件类型Changing(value)
            Me.ReportPropertyChanging("分析文件类型")
            Me._分析文件类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析文件类型")
            Me.On分析文件类型Changed()
        End Set
    End Property
    Private _分析文件类型 As String
    Partial Private Sub On分析文件类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On分析文件类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me.On知识点OneselfIDChanging(value)
            Me.ReportPropertyChanging("知识点OneselfID")
            Me._知识点OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("知识点OneselfID")
            Me.On知识点OneselfIDChanged()
        End Set
    End Property
    Private _知识点OneselfID As String
    Partial Private Sub On知识点OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On知识点OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 得分() As Nullable(Of Double)
        Get
            Return Me._得分
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On得分Changing(value)
            Me.ReportPropertyChanging("得分")
            Me._得分 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("得分")
            Me.On得分Changed()
        End Set
    End Property
    Private _得分 As Nullable(Of Double)
    Partial Private Sub On得分Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On得分Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On日期Changing(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.On日期Changed()
        End Set
    End Property
    Private _日期 As Nullable(Of DateTime)
    Partial Private Sub On日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set(ByVal value As String)
            Me.On审核Changing(value)
            Me.ReportPropertyChanging("审核")
            Me._审核 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核")
            Me.On审核Changed()
        End Set
    End Property
    Private _审核 As String
    Partial Private Sub On审核Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户OneselfID() As String
        Get
            Return Me._审核用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核用户OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核用户OneselfID")
            Me._审核用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户OneselfID")
            Me.On审核用户OneselfIDChanged()
        End Set
    End Property
    Private _审核用户OneselfID As String
    Partial Private Sub On审核用户OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核姓名() As String
        Get
            Return Me._审核姓名
        End Get
        Set(ByVal value As String)
            Me.On审核姓名Changing(value)
            Me.ReportPropertyChanging("审核姓名")
            Me._审核姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核姓名")
            Me.On审核姓名Changed()
        End Set
    End Property
    Private _审核姓名 As String
    Partial Private Sub On审核姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加OneselfID")
            Me._添加OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加OneselfID")
            Me.On添加OneselfIDChanged()
        End Set
    End Property
    Private _添加OneselfID As String
    Partial Private Sub On添加OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加姓名() As String
        Get
            Return Me._添加姓名
        End Get
        Set(ByVal value As String)
            Me.On添加姓名Changing(value)
            Me.ReportPropertyChanging("添加姓名")
            Me._添加姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加姓名")
            Me.On添加姓名Changed()
        End Set
    End Property
    Private _添加姓名 As String
    Partial Private Sub On添加姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试题参考答案g3"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户试题参考答案g3
    Inherits EntityObject

    Public Shared Function Create用户试题参考答案g3(ByVal oneselfID As String) As 用户试题参考答案g3
        Dim 用户试题参考答案g3 As 用户试题参考答案g3 = New 用户试题参考答案g3()
        用户试题参考答案g3.OneselfID = oneselfID
        Return 用户试题参考答案g3
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题OneselfID() As String
        Get
            Return Me._试题OneselfID
        End Get
        Set(ByVal value As String)
            Me.On试题OneselfIDChanging(value)
            Me.ReportPropertyChanging("试题OneselfID")
            Me._试题OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题OneselfID")
            Me.On试题OneselfIDChanged()
        End Set
    End Property
    Private _试题OneselfID As String
    Partial Private Sub On试题OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On试题OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 编号() As String
        Get
            Return Me._编号
        End Get
        Set(ByVal value As String)
            Me.On编号Changing(value)
            Me.ReportPropertyChanging("编号")
            Me._编号 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("编号")
            Me.On编号Changed()
        End Set
    End Property
    Private _编号 As String
    Partial Private Sub On编号Changing(ByVal value As String)
    End Sub
    Partial Private Sub On编号Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户答案() As String
        Get
            Return Me._用户答案
        End Get
        Set(ByVal value As String)
            Me.On用户答案Changing(value)
            Me.ReportPropertyChanging("用户答案")
            Me._用户答案 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户答案")
            Me.On用户答案Changed()
        End Set
    End Property
    Private _用户答案 As String
    Partial Private Sub On用户答案Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户答案Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._用户分析)
        End Get
        Set(ByVal value As Byte())
            Me.On用户分析Changing(value)
            Me.ReportPropertyChanging("用户分析")
            Me._用户分析 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析")
            Me.On用户分析Changed()
        End Set
    End Property
    Private _用户分析 As Byte()
    Partial Private Sub On用户分析Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On用户分析Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析文件名() As String
        Get
            Return Me._用户分析文件名
        End Get
        Set(ByVal value As String)
            Me.On用户分析文件名Changing(value)
            Me.ReportPropertyChanging("用户分析文件名")
            Me._用户分析文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析文件名")
            Me.On用户分析文件名Changed()
        End Set
    End Property
    Private _用户分析文件名 As String
    Partial Private Sub On用户分析文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户分析文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析文件类型() As String
        Get
            Return Me._用户分析文件类型
        End Get
        Set(ByVal value As String)
            Me.On用户分析文件类型Changing(value)
            Me.ReportPropertyChanging("用户分析文件类型")
            Me._用户分析文件类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析文件类型")
            Me.On用户分析文件类型Changed()
        End Set
    End Property
    Private _用户分析文件类型 As String
    Partial Private Sub On用户分析文件类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户分析文件类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户答题日期() As Nullable(Of DateTime)
        Get
            Return Me._用户答题日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On用户答题日期Changing(value)
            Me.ReportPropertyChanging("用户答题日期")
            Me._用户答题日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("用户答题日期")
            Me.On用户答题日期Changed()
        End Set
    End Property
    Private _用户答题日期 As Nullable(Of DateTime)
    Partial Private Sub On用户答题日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On用户答题日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 参考答案() As String
        Get
            Return Me._参考答案
        End Get
        Set(ByVal value As String)
            Me.On参考答案Changing(value)
            Me.ReportPropertyChanging("参考答案")
            Me._参考答案 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("参考答案")
            Me.On参考答案Changed()
        End Set
    End Property
    Private _参考答案 As String
    Partial Private Sub On参考答案Changing(ByVal value As String)
    End Sub
    Partial Private Sub On参考答案Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 答案关键字() As String
        Get
            Return Me._答案关键字
        End Get
        Set(ByVal value As String)
            Me.On答案关键字Changing(value)
            Me.ReportPropertyChanging("答案关键字")
            Me._答案关键字 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("答案关键字")
            Me.On答案关键字Changed()
        End Set
    End Property
    Private _答案关键字 As String
    Partial Private Sub On答案关键字Changing(ByVal value As String)
    End Sub
    Partial Private Sub On答案关键字Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 正确得分比() As Nullable(Of Int32)
        Get
            Return Me._正确得分比
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On正确得分比Changing(value)
            Me.ReportPropertyChanging("正确得分比")
            Me._正确得分比 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("正确得分比")
            Me.On正确得分比Changed()
        End Set
    End Property
    Private _正确得分比 As Nullable(Of Int32)
    Partial Private Sub On正确得分比Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On正确得分比Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分数() As Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On分数Changing(value)
            Me.ReportPropertyChanging("分数")
            Me._分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("分数")
            Me.On分数Changed()
        End Set
    End Property
    Private _分数 As Nullable(Of Double)
    Partial Private Sub On分数Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On分数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._分析)
        End Get
        Set(ByVal value As Byte())
            Me.On分析Changing(value)
            Me.ReportPropertyChanging("分析")
            Me._分析 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析")
            Me.On分析Changed()
        End Set
    End Property
    Private _分析 As Byte()
    Partial Private Sub On分析Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On分析Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析文件名() As String
        Get
            Return Me._分析文件名
        End Get
        Set(ByVal value As String)
            Me.On分析文件名Changing(value)
            Me.ReportPropertyChanging("分析文件名")
            Me._分析文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析文件名")
            Me.On分析文件名Changed()
        End Set
    End Property
    Private _分析文件名 As String
    Partial Private Sub On分析文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On分析文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析文件类型() As String
        Get
            Return Me._分析文件类型
        End Get
        Set(ByVal value As String)
            Me.On分析文件类型Changing(value)
            Me.ReportPropertyChanging("分析文件类型")
            Me._分析文件类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析文件类型")
            Me.On分析文件类型Changed()
        End Set
    End Property
    Private _分析文件类型 As String
    Partial Private Sub On分析文件类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On分析文件类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me.On知识点OneselfIDChanging(value)
            Me.ReportPropertyChanging("知识点OneselfID")
            Me._知识点OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("知识点OneselfID")
            Me.On知识点OneselfIDChanged()
        End Set
    End Property
    Private _知识点OneselfID As String
    Partial Private Sub On知识点OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On知识点OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 得分() As Nullable(Of Double)
        Get
            Return Me._得分
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On得分Changing(value)
            Me.ReportPropertyChanging("得分")
            Me._得分 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("得分")
            Me.On得分Changed()
        End Set
    End Property
    Private _得分 As Nullable(Of Double)
    Partial Private Sub On得分Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On得分Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On日期Changing(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.On日期Changed()
        End Set
    End Property
    Private _日期 As Nullable(Of DateTime)
    Partial Private Sub On日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set(ByVal value As String)
            Me.On审核Changing(value)
            Me.ReportPropertyChanging("审核")
            Me._审核 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核")
            Me.On审核Changed()
        End Set
    End Property
    Private _审核 As String
    Partial Private Sub On审核Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户OneselfID() As String
        Get
            Return Me._审核用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核用户OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核用户OneselfID")
            Me._审核用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户OneselfID")
            Me.On审核用户OneselfIDChanged()
        End Set
    End Property
    Private _审核用户OneselfID As String
    Partial Private Sub On审核用户OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核姓名() As String
        Get
            Return Me._审核姓名
        End Get
        Set(ByVal value As String)
            Me.On审核姓名Changing(value)
            Me.ReportPropertyChanging("审核姓名")
            Me._审核姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核姓名")
            Me.On审核姓名Changed()
        End Set
    End Property
    Private _审核姓名 As String
    Partial Private Sub On审核姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加OneselfID")
            Me._添加OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加OneselfID")
            Me.On添加OneselfIDChanged()
        End Set
    End Property
    Private _添加OneselfID As String
    Partial Private Sub On添加OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加姓名() As String
        Get
            Return Me._添加姓名
        End Get
        Set(ByVal value As String)
            Me.On添加姓名Changing(value)
            Me.ReportPropertyChanging("添加姓名")
            Me._添加姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加姓名")
            Me.On添加姓名Changed()
        End Set
    End Property
    Private _添加姓名 As String
    Partial Private Sub On添加姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试题参考答案gk"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户试题参考答案gk
    Inherits EntityObject

    Public Shared Function Create用户试题参考答案gk(ByVal oneselfID As String) As 用户试题参考答案gk
        Dim 用户试题参考答案gk As 用户试题参考答案gk = New 用户试题参考答案gk()
        用户试题参考答案gk.OneselfID = oneselfID
        Return 用户试题参考答案gk
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题OneselfID() As String
        Get
            Return Me._试题OneselfID
        End Get
        Set(ByVal value As String)
            Me.On试题OneselfIDChanging(value)
            Me.ReportPropertyChanging("试题OneselfID")
            Me._试题OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题OneselfID")
            Me.On试题OneselfIDChanged()
        End Set
    End Property
    Private _试题OneselfID As String
    Partial Private Sub On试题OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On试题OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 编号() As String
        Get
            Return Me._编号
        End Get
        Set(ByVal value As String)
            Me.On编号Changing(value)
            Me.ReportPropertyChanging("编号")
            Me._编号 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("编号")
            Me.On编号Changed()
        End Set
    End Property
    Private _编号 As String
    Partial Private Sub On编号Changing(ByVal value As String)
    End Sub
    Partial Private Sub On编号Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户答案() As String
        Get
            Return Me._用户答案
        End Get
        Set(ByVal value As String)
            Me.On用户答案Changing(value)
            Me.ReportPropertyChanging("用户答案")
            Me._用户答案 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户答案")
            Me.On用户答案Changed()
        End Set
    End Property
    Private _用户答案 As String
    Partial Private Sub On用户答案Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户答案Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._用户分析)
        End Get
        Set(ByVal value As Byte())
            Me.On用户分析Changing(value)
            Me.ReportPropertyChanging("用户分析")
            Me._用户分析 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析")
            Me.On用户分析Changed()
        End Set
    End Property
    Private _用户分析 As Byte()
    Partial Private Sub On用户分析Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On用户分析Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析文件名() As String
        Get
            Return Me._用户分析文件名
        End Get
        Set(ByVal value As String)
            Me.On用户分析文件名Changing(value)
            Me.ReportPropertyChanging("用户分析文件名")
            Me._用户分析文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析文件名")
            Me.On用户分析文件名Changed()
        End Set
    End Property
    Private _用户分析文件名 As String
    Partial Private Sub On用户分析文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户分析文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析文件类型() As String
        Get
            Return Me._用户分析文件类型
        End Get
        Set(ByVal value As String)
            Me.On用户分析文件类型Changing(value)
            Me.ReportPropertyChanging("用户分析文件类型")
            Me._用户分析文件类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析文件类型")
            Me.On用户分析文件类型Changed()
        End Set
    End Property
    Private _用户分析文件类型 As String
    Partial Private Sub On用户分析文件类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户分析文件类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户答题日期() As Nullable(Of DateTime)
        Get
            Return Me._用户答题日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On用户答题日期Changing(value)
            Me.ReportPropertyChanging("用户答题日期")
            Me._用户答题日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("用户答题日期")
            Me.On用户答题日期Changed()
        End Set
    End Property
    Private _用户答题日期 As Nullable(Of DateTime)
    Partial Private Sub On用户答题日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On用户答题日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 参考答案() As String
        Get
            Return Me._参考答案
        End Get
        Set(ByVal value As String)
            Me.On参考答案Changing(value)
            Me.ReportPropertyChanging("参考答案")
            Me._参考答案 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("参考答案")
            Me.On参考答案Changed()
        End Set
    End Property
    Private _参考答案 As String
    Partial Private Sub On参考答案Changing(ByVal value As String)
    End Sub
    Partial Private Sub On参考答案Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 答案关键字() As String
        Get
            Return Me._答案关键字
        End Get
        Set(ByVal value As String)
            Me.On答案关键字Changing(value)
            Me.ReportPropertyChanging("答案关键字")
            Me._答案关键字 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("答案关键字")
            Me.On答案关键字Changed()
        End Set
    End Property
    Private _答案关键字 As String
    Partial Private Sub On答案关键字Changing(ByVal value As String)
    End Sub
    Partial Private Sub On答案关键字Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 正确得分比() As Nullable(Of Int32)
        Get
            Return Me._正确得分比
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On正确得分比Changing(value)
            Me.ReportPropertyChanging("正确得分比")
            Me._正确得分比 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("正确得分比")
            Me.On正确得分比Changed()
        End Set
    End Property
    Private _正确得分比 As Nullable(Of Int32)
    Partial Private Sub On正确得分比Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On正确得分比Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分数() As Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On分数Changing(value)
            Me.ReportPropertyChanging("分数")
            Me._分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("分数")
            Me.On分数Changed()
        End Set
    End Property
    Private _分数 As Nullable(Of Double)
    Partial Private Sub On分数Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On分数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._分析)
        End Get
        Set(ByVal value As Byte())
            Me.On分析Changing(value)
            Me.ReportPropertyChanging("分析")
            Me._分析 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析")
            Me.On分析Changed()
        End Set
    End Property
    Private _分析 As Byte()
    Partial Private Sub On分析Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On分析Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析文件名() As String
        Get
            Return Me._分析文件名
        End Get
        Set(ByVal value As String)
            Me.On分析文件名Changing(value)
            Me.ReportPropertyChanging("分析文件名")
            Me._分析文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析文件名")
            Me.On分析文件名Changed()
        End Set
    End Property
    Private _分析文件名 As String
    Partial Private Sub On分析文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On分析文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析文件类型() As String
        Get
            Return Me._分析文件类型
        End Get
        Set(ByVal value As String)
            Me.On分析文件类型Changing(value)
            Me.ReportPropertyChanging("分析文件类型")
            Me._分析文件类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析文件类型")
            Me.On分析文件类型Changed()
        End Set
    End Property
    Private _分析文件类型 As String
    Partial Private Sub On分析文件类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On分析文件类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me.On知识点OneselfIDChanging(value)
            Me.ReportPropertyChanging("知识点OneselfID")
            Me._知识点OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("知识点OneselfID")
            Me.On知识点OneselfIDChanged()
        End Set
    End Property
    Private _知识点OneselfID As String
    Partial Private Sub On知识点OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On知识点OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 得分() As Nullable(Of Double)
        Get
            Return Me._得分
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On得分Changing(value)
            Me.ReportPropertyChanging("得分")
            Me._得分 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("得分")
            Me.On得分Changed()
        End Set
    End Property
    Private _得分 As Nullable(Of Double)
    Partial Private Sub On得分Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On得分Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On日期Changing(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.On日期Changed()
        End Set
    End Property
    Private _日期 As Nullable(Of DateTime)
    Partial Private Sub On日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set(ByVal value As String)
            Me.On审核Changing(value)
            Me.ReportPropertyChanging("审核")
            Me._审核 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核")
            Me.On审核Changed()
        End Set
    End Property
    Private _审核 As String
    Partial Private Sub On审核Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户OneselfID() As String
        Get
            Return Me._审核用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核用户OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核用户OneselfID")
            Me._审核用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户OneselfID")
            Me.On审核用户OneselfIDChanged()
        End Set
    End Property
    Private _审核用户OneselfID As String
    Partial Private Sub On审核用户OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核姓名() As String
        Get
            Return Me._审核姓名
        End Get
        Set(ByVal value As String)
            Me.On审核姓名Changing(value)
            Me.ReportPropertyChanging("审核姓名")
            Me._审核姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核姓名")
            Me.On审核姓名Changed()
        End Set
    End Property
    Private _审核姓名 As String
    Partial Private Sub On审核姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加OneselfID")
            Me._添加OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加OneselfID")
            Me.On添加OneselfIDChanged()
        End Set
    End Property
    Private _添加OneselfID As String
    Partial Private Sub On添加OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加姓名() As String
        Get
            Return Me._添加姓名
        End Get
        Set(ByVal value As String)
            Me.On添加姓名Changing(value)
            Me.ReportPropertyChanging("添加姓名")
            Me._添加姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加姓名")
            Me.On添加姓名Changed()
        End Set
    End Property
    Private _添加姓名 As String
    Partial Private Sub On添加姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试题参考答案zk"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户试题参考答案zk
    Inherits EntityObject

    Public Shared Function Create用户试题参考答案zk(ByVal oneselfID As String) As 用户试题参考答案zk
        Dim 用户试题参考答案zk As 用户试题参考答案zk = New 用户试题参考答案zk()
        用户试题参考答案zk.OneselfID = oneselfID
        Return 用户试题参考答案zk
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题OneselfID() As String
        Get
            Return Me._试题OneselfID
        End Get
        Set(ByVal value As String)
            Me.On试题OneselfIDChanging(value)
            Me.ReportPropertyChanging("试题OneselfID")
            Me._试题OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题OneselfID")
            Me.On试题OneselfIDChanged()
        End Set
    End Property
    Private _试题OneselfID As String
    Partial Private Sub On试题OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On试题OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 编号() As String
        Get
            Return Me._编号
        End Get
        Set(ByVal value As String)
            Me.On编号Changing(value)
            Me.ReportPropertyChanging("编号")
            Me._编号 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("编号")
            Me.On编号Changed()
        End Set
    End Property
    Private _编号 As String
    Partial Private Sub On编号Changing(ByVal value As String)
    End Sub
    Partial Private Sub On编号Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户答案() As String
        Get
            Return Me._用户答案
        End Get
        Set(ByVal value As String)
            Me.On用户答案Changing(value)
            Me.ReportPropertyChanging("用户答案")
            Me._用户答案 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户答案")
            Me.On用户答案Changed()
        End Set
    End Property
    Private _用户答案 As String
    Partial Private Sub On用户答案Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户答案Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._用户分析)
        End Get
        Set(ByVal value As Byte())
            Me.On用户分析Changing(value)
            Me.ReportPropertyChanging("用户分析")
            Me._用户分析 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析")
            Me.On用户分析Changed()
        End Set
    End Property
    Private _用户分析 As Byte()
    Partial Private Sub On用户分析Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On用户分析Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析文件名() As String
        Get
            Return Me._用户分析文件名
        End Get
        Set(ByVal value As String)
            Me.On用户分析文件名Changing(value)
            Me.ReportPropertyChanging("用户分析文件名")
            Me._用户分析文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析文件名")
            Me.On用户分析文件名Changed()
        End Set
    End Property
    Private _用户分析文件名 As String
    Partial Private Sub On用户分析文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户分析文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户分析文件类型() As String
        Get
            Return Me._用户分析文件类型
        End Get
        Set(ByVal value As String)
            Me.On用户分析文件类型Changing(value)
            Me.ReportPropertyChanging("用户分析文件类型")
            Me._用户分析文件类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户分析文件类型")
            Me.On用户分析文件类型Changed()
        End Set
    End Property
    Private _用户分析文件类型 As String
    Partial Private Sub On用户分析文件类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On用户分析文件类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户答题日期() As Nullable(Of DateTime)
        Get
            Return Me._用户答题日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On用户答题日期Changing(value)
            Me.ReportPropertyChanging("用户答题日期")
            Me._用户答题日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("用户答题日期")
            Me.On用户答题日期Changed()
        End Set
    End Property
    Private _用户答题日期 As Nullable(Of DateTime)
    Partial Private Sub On用户答题日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On用户答题日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 参考答案() As String
        Get
            Return Me._参考答案
        End Get
        Set(ByVal value As String)
            Me.On参考答案Changing(value)
            Me.ReportPropertyChanging("参考答案")
            Me._参考答案 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("参考答案")
            Me.On参考答案Changed()
        End Set
    End Property
    Private _参考答案 As String
    Partial Private Sub On参考答案Changing(ByVal value As String)
    End Sub
    Partial Private Sub On参考答案Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 答案关键字() As String
        Get
            Return Me._答案关键字
        End Get
        Set(ByVal value As String)
            Me.On答案关键字Changing(value)
            Me.ReportPropertyChanging("答案关键字")
            Me._答案关键字 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("答案关键字")
            Me.On答案关键字Changed()
        End Set
    End Property
    Private _答案关键字 As String
    Partial Private Sub On答案关键字Changing(ByVal value As String)
    End Sub
    Partial Private Sub On答案关键字Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 正确得分比() As Nullable(Of Int32)
        Get
            Return Me._正确得分比
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On正确得分比Changing(value)
            Me.ReportPropertyChanging("正确得分比")
            Me._正确得分比 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("正确得分比")
            Me.On正确得分比Changed()
        End Set
    End Property
    Private _正确得分比 As Nullable(Of Int32)
    Partial Private Sub On正确得分比Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On正确得分比Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分数() As Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On分数Changing(value)
            Me.ReportPropertyChanging("分数")
            Me._分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("分数")
            Me.On分数Changed()
        End Set
    End Property
    Private _分数 As Nullable(Of Double)
    Partial Private Sub On分数Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On分数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._分析)
        End Get
        Set(ByVal value As Byte())
            Me.On分析Changing(value)
            Me.ReportPropertyChanging("分析")
            Me._分析 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析")
            Me.On分析Changed()
        End Set
    End Property
    Private _分析 As Byte()
    Partial Private Sub On分析Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On分析Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析文件名() As String
        Get
            Return Me._分析文件名
        End Get
        Set(ByVal value As String)
            Me.On分析文件名Changing(value)
            Me.ReportPropertyChanging("分析文件名")
            Me._分析文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析文件名")
            Me.On分析文件名Changed()
        End Set
    End Property
    Private _分析文件名 As String
    Partial Private Sub On分析文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On分析文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分析文件类型() As String
        Get
            Return Me._分析文件类型
        End Get
        Set(ByVal value As String)
            Me.On分析文件类型Changing(value)
            Me.ReportPropertyChanging("分析文件类型")
            Me._分析文件类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分析文件类型")
            Me.On分析文件类型Changed()
        End Set
    End Property
    Private _分析文件类型 As String
    Partial Private Sub On分析文件类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On分析文件类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me.On知识点OneselfIDChanging(value)
            Me.ReportPropertyChanging("知识点OneselfID")
            Me._知识点OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("知识点OneselfID")
            Me.On知识点OneselfIDChanged()
        End Set
    End Property
    Private _知识点OneselfID As String
    Partial Private Sub On知识点OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On知识点OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 得分() As Nullable(Of Double)
        Get
            Return Me._得分
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On得分Changing(value)
            Me.ReportPropertyChanging("得分")
            Me._得分 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("得分")
            Me.On得分Changed()
        End Set
    End Property
    Private _得分 As Nullable(Of Double)
    Partial Private Sub On得分Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On得分Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On日期Changing(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.On日期Changed()
        End Set
    End Property
    Private _日期 As Nullable(Of DateTime)
    Partial Private Sub On日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set(ByVal value As String)
            Me.On审核Changing(value)
            Me.ReportPropertyChanging("审核")
            Me._审核 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核")
            Me.On审核Changed()
        End Set
    End Property
    Private _审核 As String
    Partial Private Sub On审核Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户OneselfID() As String
        Get
            Return Me._审核用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核用户OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核用户OneselfID")
            Me._审核用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户OneselfID")
            Me.On审核用户OneselfIDChanged()
        End Set
    End Property
    Private _审核用户OneselfID As String
    Partial Private Sub On审核用户OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核姓名() As String
        Get
            Return Me._审核姓名
        End Get
        Set(ByVal value As String)
            Me.On审核姓名Changing(value)
            Me.ReportPropertyChanging("审核姓名")
            Me._审核姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核姓名")
            Me.On审核姓名Changed()
        End Set
    End Property
    Private _审核姓名 As String
    Partial Private Sub On审核姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加OneselfID")
            Me._添加OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加OneselfID")
            Me.On添加OneselfIDChanged()
        End Set
    End Property
    Private _添加OneselfID As String
    Partial Private Sub On添加OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加姓名() As String
        Get
            Return Me._添加姓名
        End Get
        Set(ByVal value As String)
            Me.On添加姓名Changing(value)
            Me.ReportPropertyChanging("添加姓名")
            Me._添加姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加姓名")
            Me.On添加姓名Changed()
        End Set
    End Property
    Private _添加姓名 As String
    Partial Private Sub On添加姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试题库c1"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户试题库c1
    Inherits EntityObject

    Public Shared Function Create用户试题库c1(ByVal oneselfID As String) As 用户试题库c1
        Dim 用户试题库c1 As 用户试题库c1 = New 用户试题库c1()
        用户试题库c1.OneselfID = oneselfID
        Return 用户试题库c1
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题分类OneselfID() As String
        Get
            Return Me._试题分类OneselfID
        End Get
        Set(ByVal value As String)
            Me.On试题分类OneselfIDChanging(value)
            Me.ReportPropertyChanging("试题分类OneselfID")
            Me._试题分类OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题分类OneselfID")
            Me.On试题分类OneselfIDChanged()
        End Set
    End Property
    Private _试题分类OneselfID As String
    Partial Private Sub On试题分类OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On试题分类OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加人OneselfID() As String
        Get
            Return Me._添加人OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加人OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加人OneselfID")
            Me._添加人OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加人OneselfID")
            Me.On添加人OneselfIDChanged()
        End Set
    End Property
    Private _添加人OneselfID As String
    Partial Private Sub On添加人OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加人OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 题型() As String
        Get
            Return Me._题型
        End Get
        Set(ByVal value As String)
            Me.On题型Changing(value)
            Me.ReportPropertyChanging("题型")
            Me._题型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("题型")
            Me.On题型Changed()
        End Set
    End Property
    Private _题型 As String
    Partial Private Sub On题型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On题型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 难度() As String
        Get
            Return Me._难度
        End Get
        Set(ByVal value As String)
            Me.On难度Changing(value)
            Me.ReportPropertyChanging("难度")
            Me._难度 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("难度")
            Me.On难度Changed()
        End Set
    End Property
    Private _难度 As String
    Partial Private Sub On难度Changing(ByVal value As String)
    End Sub
    Partial Private Sub On难度Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 适用级别() As String
        Get
            Return Me._适用级别
        End Get
        Set(ByVal value As String)
            Me.On适用级别Changing(value)
            Me.ReportPropertyChanging("适用级别")
            Me._适用级别 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("适用级别")
            Me.On适用级别Changed()
        End Set
    End Property
    Private _适用级别 As String
    Partial Private Sub On适用级别Changing(ByVal value As String)
    End Sub
    Partial Private Sub On适用级别Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加人姓名() As String
        Get
            Return Me._添加人姓名
        End Get
        Set(ByVal value As String)
            Me.On添加人姓名Changing(value)
            Me.ReportPropertyChanging("添加人姓名")
            Me._添加人姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加人姓名")
            Me.On添加人姓名Changed()
        End Set
    End Property
    Private _添加人姓名 As String
    Partial Private Sub On添加人姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加人姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 标题() As String
        Get
            Return Me._标题
        End Get
        Set(ByVal value As String)
            Me.On标题Changing(value)
            Me.ReportPropertyChanging("标题")
            Me._标题 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("标题")
            Me.On标题Changed()
        End Set
    End Property
    Private _标题 As String
    Partial Private Sub On标题Changing(ByVal value As String)
    End Sub
    Partial Private Sub On标题Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题内容预览() As String
        Get
            Return Me._试题内容预览
        End Get
        Set(ByVal value As String)
            Me.On试题内容预览Changing(value)
            Me.ReportPropertyChanging("试题内容预览")
            Me._试题内容预览 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题内容预览")
            Me.On试题内容预览Changed()
        End Set
    End Property
    Private _试题内容预览 As String
    Partial Private Sub On试题内容预览Changing(ByVal value As String)
    End Sub
    Partial Private Sub On试题内容预览Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文理() As String
        Get
            Return Me._文理
        End Get
        Set(ByVal value As String)
            Me.On文理Changing(value)
            Me.ReportPropertyChanging("文理")
            Me._文理 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文理")
            Me.On文理Changed()
        End Set
    End Property
    Private _文理 As String
    Partial Private Sub On文理Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文理Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题内容() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._试题内容)
        End Get
        Set(ByVal value As Byte())
            Me.On试题内容Changing(value)
            Me.ReportPropertyChanging("试题内容")
            Me._试题内容 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题内容")
            Me.On试题内容Changed()
        End Set
    End Property
    Private _试题内容 As Byte()
    Partial Private Sub On试题内容Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On试题内容Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文件名() As String
        Get
            Return Me._文件名
        End Get
        Set(ByVal value As String)
            Me.On文件名Changing(value)
            Me.ReportPropertyChanging("文件名")
            Me._文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文件名")
            Me.On文件名Changed()
        End Set
    End Property
    Private _文件名 As String
    Partial Private Sub On文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文件名类型() As String
        Get
            Return Me._文件名类型
        End Get
        Set(ByVal value As String)
            Me.On文件名类型Changing(value)
            Me.ReportPropertyChanging("文件名类型")
            Me._文件名类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文件名类型")
            Me.On文件名类型Changed()
        End Set
    End Property
    Private _文件名类型 As String
    Partial Private Sub On文件名类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文件名类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分数() As Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On分数Changing(value)
            Me.ReportPropertyChanging("分数")
            Me._分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("分数")
            Me.On分数Changed()
        End Set
    End Property
    Private _分数 As Nullable(Of Double)
    Partial Private Sub On分数Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On分数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 所属试卷名() As String
        Get
            Return Me._所属试卷名
        End Get
        Set(ByVal value As String)
            Me.On所属试卷名Changing(value)
            Me.ReportPropertyChanging("所属试卷名")
            Me._所属试卷名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("所属试卷名")
            Me.On所属试卷名Changed()
        End Set
    End Property
    Private _所属试卷名 As String
    Partial Private Sub On所属试卷名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On所属试卷名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 提取次数() As Nullable(Of Int32)
        Get
            Return Me._提取次数
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On提取次数Changing(value)
            Me.ReportPropertyChanging("提取次数")
            Me._提取次数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("提取次数")
            Me.On提取次数Changed()
        End Set
    End Property
    Private _提取次数 As Nullable(Of Int32)
    Partial Private Sub On提取次数Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On提取次数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 提取日期() As Nullable(Of DateTime)
        Get
            Return Me._提取日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On提取日期Changing(value)
            Me.ReportPropertyChanging("提取日期")
            Me._提取日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("提取日期")
            Me.On提取日期Changed()
        End Set
    End Property
    Private _提取日期 As Nullable(Of DateTime)
    Partial Private Sub On提取日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On提取日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核OneselfID() As String
        Get
            Return Me._审核OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核OneselfID")
            Me._审核OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核OneselfID")
            Me.On审核OneselfIDChanged()
        End Set
    End Property
    Private _审核OneselfID As String
    Partial Private Sub On审核OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核人姓名() As String
        Get
            Return Me._审核人姓名
        End Get
        Set(ByVal value As String)
            Me.On审核人姓名Changing(value)
            Me.ReportPropertyChanging("审核人姓名")
            Me._审核人姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核人姓名")
            Me.On审核人姓名Changed()
        End Set
    End Property
    Private _审核人姓名 As String
    Partial Private Sub On审核人姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核人姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 推荐程度() As Nullable(Of Int32)
        Get
            Return Me._推荐程度
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On推荐程度Changing(value)
            Me.ReportPropertyChanging("推荐程度")
            Me._推荐程度 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("推荐程度")
            Me.On推荐程度Changed()
        End Set
    End Property
    Private _推荐程度 As Nullable(Of Int32)
    Partial Private Sub On推荐程度Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On推荐程度Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 选取标志() As Nullable(Of Int32)
        Get
            Return Me._选取标志
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On选取标志Changing(value)
            Me.ReportPropertyChanging("选取标志")
            Me._选取标志 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("选取标志")
            Me.On选取标志Changed()
        End Set
    End Property
    Private _选取标志 As Nullable(Of Int32)
    Partial Private Sub On选取标志Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On选取标志Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 屏蔽标志() As Nullable(Of Int32)
        Get
            Return Me._屏蔽标志
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On屏蔽标志Changing(value)
            Me.ReportPropertyChanging("屏蔽标志")
            Me._屏蔽标志 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("屏蔽标志")
            Me.On屏蔽标志Changed()
        End Set
    End Property
    Private _屏蔽标志 As Nullable(Of Int32)
    Partial Private Sub On屏蔽标志Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On屏蔽标志Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On日期Changing(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.On日期Changed()
        End Set
    End Property
    Private _日期 As Nullable(Of DateTime)
    Partial Private Sub On日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题资料() As String
        Get
            Return Me._试题资料
        End Get
        Set(ByVal value As String)
            Me.On试题资料Changing(value)
            Me.ReportPropertyChanging("试题资料")
            Me._试题资料 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题资料")
            Me.On试题资料Changed()
        End Set
    End Property
    Private _试题资料 As String
    Partial Private Sub On试题资料Changing(ByVal value As String)
    End Sub
    Partial Private Sub On试题资料Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me.On知识点OneselfIDChanging(value)
            Me.ReportPropertyChanging("知识点OneselfID")
            Me._知识点OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("知识点OneselfID")
            Me.On知识点OneselfIDChanged()
        End Set
    End Property
    Private _知识点OneselfID As String
    Partial Private Sub On知识点OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On知识点OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 状态() As String
        Get
            Return Me._状态
        End Get
        Set(ByVal value As String)
            Me.On状态Changing(value)
            Me.ReportPropertyChanging("状态")
            Me._状态 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("状态")
            Me.On状态Changed()
        End Set
    End Property
    Private _状态 As String
    Partial Private Sub On状态Changing(ByVal value As String)
    End Sub
    Partial Private Sub On状态Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 是否免费() As String
        Get
            Return Me._是否免费
        End Get
        Set(ByVal value As String)
            Me.On是否免费Changing(value)
            Me.ReportPropertyChanging("是否免费")
            Me._是否免费 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("是否免费")
            Me.On是否免费Changed()
        End Set
    End Property
    Private _是否免费 As String
    Partial Private Sub On是否免费Changing(ByVal value As String)
    End Sub
    Partial Private Sub On是否免费Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 出售价格() As Nullable(Of Int32)
        Get
            Return Me._出售价格
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On出售价格Changing(value)
            Me.ReportPropertyChanging("出售价格")
            Me._出售价格 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("出售价格")
            Me.On出售价格Changed()
        End Set
    End Property
    Private _出售价格 As Nullable(Of Int32)
    Partial Private Sub On出售价格Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On出售价格Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试题库c2"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户试题库c2
    Inherits EntityObject

    Public Shared Function Create用户试题库c2(ByVal oneselfID As String, ByVal 试题分类OneselfID As String) As 用户试题库c2
        Dim 用户试题库c2 As 用户试题库c2 = New 用户试题库c2()
        用户试题库c2.OneselfID = oneselfID
        用户试题库c2.试题分类OneselfID = 试题分类OneselfID
        Return 用户试题库c2
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property 试题分类OneselfID() As String
        Get
            Return Me._试题分类OneselfID
        End Get
        Set(ByVal value As String)
            Me.On试题分类OneselfIDChanging(value)
            Me.ReportPropertyChanging("试题分类OneselfID")
            Me._试题分类OneselfID = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("试题分类OneselfID")
            Me.On试题分类OneselfIDChanged()
        End Set
    End Property
    Private _试题分类OneselfID As String
    Partial Private Sub On试题分类OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On试题分类OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加人OneselfID() As String
        Get
            Return Me._添加人OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加人OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加人OneselfID")
            Me._添加人OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加人OneselfID")
            Me.On添加人OneselfIDChanged()
        End Set
    End Property
    Private _添加人OneselfID As String
    Partial Private Sub On添加人OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加人OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 题型() As String
        Get
            Return Me._题型
        End Get
        Set(ByVal value As String)
            Me.On题型Changing(value)
            Me.ReportPropertyChanging("题型")
            Me._题型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("题型")
            Me.On题型Changed()
        End Set
    End Property
    Private _题型 As String
    Partial Private Sub On题型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On题型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 难度() As String
        Get
            Return Me._难度
        End Get
        Set(ByVal value As String)
            Me.On难度Changing(value)
            Me.ReportPropertyChanging("难度")
            Me._难度 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("难度")
            Me.On难度Changed()
        End Set
    End Property
    Private _难度 As String
    Partial Private Sub On难度Changing(ByVal value As String)
    End Sub
    Partial Private Sub On难度Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 适用级别() As String
        Get
            Return Me._适用级别
        End Get
        Set(ByVal value As String)
            Me.On适用级别Changing(value)
            Me.ReportPropertyChanging("适用级别")
            Me._适用级别 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("适用级别")
            Me.On适用级别Changed()
        End Set
    End Property
    Private _适用级别 As String
    Partial Private Sub On适用级别Changing(ByVal value As String)
    End Sub
    Partial Private Sub On适用级别Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加人姓名() As String
        Get
            Return Me._添加人姓名
        End Get
        Set(ByVal value As String)
            Me.On添加人姓名Changing(value)
            Me.ReportPropertyChanging("添加人姓名")
            Me._添加人姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加人姓名")
            Me.On添加人姓名Changed()
        End Set
    End Property
    Private _添加人姓名 As String
    Partial Private Sub On添加人姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加人姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 标题() As String
        Get
            Return Me._标题
        End Get
        Set(ByVal value As String)
            Me.On标题Changing(value)
            Me.ReportPropertyChanging("标题")
            Me._标题 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("标题")
            Me.On标题Changed()
        End Set
    End Property
    Private _标题 As String
    Partial Private Sub On标题Changing(ByVal value As String)
    End Sub
    Partial Private Sub On标题Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题内容预览() As String
        Get
            Return Me._试题内容预览
        End Get
        Set(ByVal value As String)
            Me.On试题内容预览Changing(value)
            Me.ReportPropertyChanging("试题内容预览")
            Me._试题内容预览 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题内容预览")
            Me.On试题内容预览Changed()
        End Set
    End Property
    Private _试题内容预览 As String
    Partial Private Sub On试题内容预览Changing(ByVal value As String)
    End Sub
    Partial Private Sub On试题内容预览Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文理() As String
        Get
            Return Me._文理
        End Get
        Set(ByVal value As String)
            Me.On文理Changing(value)
            Me.ReportPropertyChanging("文理")
            Me._文理 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文理")
            Me.On文理Changed()
        End Set
    End Property
    Private _文理 As String
    Partial Private Sub On文理Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文理Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题内容() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._试题内容)
        End Get
        Set(ByVal value As Byte())
            Me.On试题内容Changing(value)
            Me.ReportPropertyChanging("试题内容")
            Me._试题内容 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题内容")
            Me.On试题内容Changed()
        End Set
    End Property
    Private _试题内容 As Byte()
    Partial Private Sub On试题内容Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On试题内容Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文件名() As String
        Get
            Return Me._文件名
        End Get
        Set(ByVal value As String)
            Me.On文件名Changing(value)
            Me.ReportPropertyChanging("文件名")
            Me._文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文件名")
            Me.On文件名Changed()
        End Set
    End Property
    Private _文件名 As String
    Partial Private Sub On文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文件名类型() As String
        Get
            Return Me._文件名类型
        End Get
        Set(ByVal value As String)
            Me.On文件名类型Changing(value)
            Me.ReportPropertyChanging("文件名类型")
            Me._文件名类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文件名类型")
            Me.On文件名类型Changed()
        End Set
    End Property
    Private _文件名类型 As String
    Partial Private Sub On文件名类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文件名类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分数() As Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On分数Changing(value)
            Me.ReportPropertyChanging("分数")
            Me._分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("分数")
            Me.On分数Changed()
        End Set
    End Property
    Private _分数 As Nullable(Of Double)
    Partial Private Sub On分数Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On分数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 所属试卷名() As String
        Get
            Return Me._所属试卷名
        End Get
        Set(ByVal value As String)
            Me.On所属试卷名Changing(value)
            Me.ReportPropertyChanging("所属试卷名")
            Me._所属试卷名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("所属试卷名")
            Me.On所属试卷名Changed()
        End Set
    End Property
    Private _所属试卷名 As String
    Partial Private Sub On所属试卷名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On所属试卷名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 提取次数() As Nullable(Of Int32)
        Get
            Return Me._提取次数
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On提取次数Changing(value)
            Me.ReportPropertyChanging("提取次数")
            Me._提取次数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("提取次数")
            Me.On提取次数Changed()
        End Set
    End Property
    Private _提取次数 As Nullable(Of Int32)
    Partial Private Sub On提取次数Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On提取次数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 提取日期() As Nullable(Of DateTime)
        Get
            Return Me._提取日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On提取日期Changing(value)
            Me.ReportPropertyChanging("提取日期")
            Me._提取日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("提取日期")
            Me.On提取日期Changed()
        End Set
    End Property
    Private _提取日期 As Nullable(Of DateTime)
    Partial Private Sub On提取日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On提取日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核OneselfID() As String
        Get
            Return Me._审核OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核OneselfID")
            Me._审核OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核OneselfID")
            Me.On审核OneselfIDChanged()
        End Set
    End Property
    Private _审核OneselfID As String
    Partial Private Sub On审核OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核人姓名() As String
        Get
            Return Me._审核人姓名
        End Get
        Set(ByVal value As String)
            Me.On审核人姓名Changing(value)
            Me.ReportPropertyChanging("审核人姓名")
            Me._审核人姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核人姓名")
            Me.On审核人姓名Changed()
        End Set
    End Property
    Private _审核人姓名 As String
    Partial Private Sub On审核人姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核人姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 推荐程度() As Nullable(Of Int32)
        Get
            Return Me._推荐程度
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On推荐程度Changing(value)
            Me.ReportPropertyChanging("推荐程度")
            Me._推荐程度 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("推荐程度")
            Me.On推荐程度Changed()
        End Set
    End Property
    Private _推荐程度 As Nullable(Of Int32)
    Partial Private Sub On推荐程度Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On推荐程度Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 选取标志() As Nullable(Of Int32)
        Get
            Return Me._选取标志
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On选取标志Changing(value)
            Me.ReportPropertyChanging("选取标志")
            Me._选取标志 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("选取标志")
            Me.On选取标志Changed()
        End Set
    End Property
    Private _选取标志 As Nullable(Of Int32)
    Partial Private Sub On选取标志Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On选取标志Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 屏蔽标志() As Nullable(Of Int32)
        Get
            Return Me._屏蔽标志
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On屏蔽标志Changing(value)
            Me.ReportPropertyChanging("屏蔽标志")
            Me._屏蔽标志 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("屏蔽标志")
            Me.On屏蔽标志Changed()
        End Set
    End Property
    Private _屏蔽标志 As Nullable(Of Int32)
    Partial Private Sub On屏蔽标志Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On屏蔽标志Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On日期Changing(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.On日期Changed()
        End Set
    End Property
    Private _日期 As Nullable(Of DateTime)
    Partial Private Sub On日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题资料() As String
        Get
            Return Me._试题资料
        End Get
        Set(ByVal value As String)
            Me.On试题资料Changing(value)
            Me.ReportPropertyChanging("试题资料")
            Me._试题资料 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题资料")
            Me.On试题资料Changed()
        End Set
    End Property
    Private _试题资料 As String
    Partial Private Sub On试题资料Changing(ByVal value As String)
    End Sub
    Partial Private Sub On试题资料Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me.On知识点OneselfIDChanging(value)
            Me.ReportPropertyChanging("知识点OneselfID")
            Me._知识点OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("知识点OneselfID")
            Me.On知识点OneselfIDChanged()
        End Set
    End Property
    Private _知识点OneselfID As String
    Partial Private Sub On知识点OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On知识点OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 状态() As String
        Get
            Return Me._状态
        End Get
        Set(ByVal value As String)
            Me.On状态Changing(value)
            Me.ReportPropertyChanging("状态")
            Me._状态 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("状态")
            Me.On状态Changed()
        End Set
    End Property
    Private _状态 As String
    Partial Private Sub On状态Changing(ByVal value As String)
    End Sub
    Partial Private Sub On状态Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 是否免费() As String
        Get
            Return Me._是否免费
        End Get
        Set(ByVal value As String)
            Me.On是否免费Changing(value)
            Me.ReportPropertyChanging("是否免费")
            Me._是否免费 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("是否免费")
            Me.On是否免费Changed()
        End Set
    End Property
    Private _是否免费 As String
    Partial Private Sub On是否免费Changing(ByVal value As String)
    End Sub
    Partial Private Sub On是否免费Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 出售价格() As Nullable(Of Int32)
        Get
            Return Me._出售价格
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On出售价格Changing(value)
            Me.ReportPropertyChanging("出售价格")
            Me._出售价格 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("出售价格")
            Me.On出售价格Changed()
        End Set
    End Property
    Private _出售价格 As Nullable(Of Int32)
    Partial Private Sub On出售价格Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On出售价格Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试题库c3"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户试题库c3
    Inherits EntityObject

    Public Shared Function Create用户试题库c3(ByVal oneselfID As String, ByVal 试题分类OneselfID As String) As 用户试题库c3
        Dim 用户试题库c3 As 用户试题库c3 = New 用户试题库c3()
        用户试题库c3.OneselfID = oneselfID
        用户试题库c3.试题分类OneselfID = 试题分类OneselfID
        Return 用户试题库c3
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property 试题分类OneselfID() As String
        Get
            Return Me._试题分类OneselfID
        End Get
        Set(ByVal value As String)
            Me.On试题分类OneselfIDChanging(value)
            Me.ReportPropertyChanging("试题分类OneselfID")
            Me._试题分类OneselfID = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("试题分类OneselfID")
            Me.On试题分类OneselfIDChanged()
        End Set
    End Property
    Private _试题分类OneselfID As String
    Partial Private Sub On试题分类OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On试题分类OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加人OneselfID() As String
        Get
            Return Me._添加人OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加人OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加人OneselfID")
            Me._添加人OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加人OneselfID")
            Me.On添加人OneselfIDChanged()
        End Set
    End Property
    Private _添加人OneselfID As String
    Partial Private Sub On添加人OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加人OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 题型() As String
        Get
            Return Me._题型
        End Get
        Set(ByVal value As String)
            Me.On题型Changing(value)
            Me.ReportPropertyChanging("题型")
            Me._题型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("题型")
            Me.On题型Changed()
        End Set
    End Property
    Private _题型 As String
    Partial Private Sub On题型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On题型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 难度() As String
        Get
            Return Me._难度
        End Get
        Set(ByVal value As String)
            Me.On难度Changing(value)
            Me.ReportPropertyChanging("难度")
            Me._难度 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("难度")
            Me.On难度Changed()
        End Set
    End Property
    Private _难度 As String
    Partial Private Sub On难度Changing(ByVal value As String)
    End Sub
    Partial Private Sub On难度Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 适用级别() As String
        Get
            Return Me._适用级别
        End Get
        Set(ByVal value As String)
            Me.On适用级别Changing(value)
            Me.ReportPropertyChanging("适用级别")
            Me._适用级别 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("适用级别")
            Me.On适用级别Changed()
        End Set
    End Property
    Private _适用级别 As String
    Partial Private Sub On适用级别Changing(ByVal value As String)
    End Sub
    Partial Private Sub On适用级别Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加人姓名() As String
        Get
            Return Me._添加人姓名
        End Get
        Set(ByVal value As String)
            Me.On添加人姓名Changing(value)
            Me.ReportPropertyChanging("添加人姓名")
            Me._添加人姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加人姓名")
            Me.On添加人姓名Changed()
        End Set
    End Property
    Private _添加人姓名 As String
    Partial Private Sub On添加人姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加人姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 标题() As String
        Get
            Return Me._标题
        End Get
        Set(ByVal value As String)
            Me.On标题Changing(value)
            Me.ReportPropertyChanging("标题")
            Me._标题 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("标题")
            Me.On标题Changed()
        End Set
    End Property
    Private _标题 As String
    Partial Private Sub On标题Changing(ByVal value As String)
    End Sub
    Partial Private Sub On标题Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题内容预览() As String
        Get
            Return Me._试题内容预览
        End Get
        Set(ByVal value As String)
            Me.On试题内容预览Changing(value)
            Me.ReportPropertyChanging("试题内容预览")
            Me._试题内容预览 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题内容预览")
            Me.On试题内容预览Changed()
        End Set
    End Property
    Private _试题内容预览 As String
    Partial Private Sub On试题内容预览Changing(ByVal value As String)
    End Sub
    Partial Private Sub On试题内容预览Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文理() As String
        Get
            Return Me._文理
        End Get
        Set(ByVal value As String)
            Me.On文理Changing(value)
            Me.ReportPropertyChanging("文理")
            Me._文理 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文理")
            Me.On文理Changed()
        End Set
    End Property
    Private _文理 As String
    Partial Private Sub On文理Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文理Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题内容() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._试题内容)
        End Get
        Set(ByVal value As Byte())
            Me.On试题内容Changing(value)
            Me.ReportPropertyChanging("试题内容")
            Me._试题内容 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题内容")
            Me.On试题内容Changed()
        End Set
    End Property
    Private _试题内容 As Byte()
    Partial Private Sub On试题内容Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On试题内容Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文件名() As String
        Get
            Return Me._文件名
        End Get
        Set(ByVal value As String)
            Me.On文件名Changing(value)
            Me.ReportPropertyChanging("文件名")
            Me._文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文件名")
            Me.On文件名Changed()
        End Set
    End Property
    Private _文件名 As String
    Partial Private Sub On文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文件名类型() As String
        Get
            Return Me._文件名类型
        End Get
        Set(ByVal value As String)
            Me.On文件名类型Changing(value)
            Me.ReportPropertyChanging("文件名类型")
            Me._文件名类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文件名类型")
            Me.On文件名类型Changed()
        End Set
    End Property
    Private _文件名类型 As String
    Partial Private Sub On文件名类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文件名类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分数() As Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On分数Changing(value)
            Me.ReportPropertyChanging("分数")
            Me._分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("分数")
            Me.On分数Changed()
        End Set
    End Property
    Private _分数 As Nullable(Of Double)
    Partial Private Sub On分数Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On分数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 所属试卷名() As String
        Get
            Return Me._所属试卷名
        End Get
        Set(ByVal value As String)
            Me.On所属试卷名Changing(value)
            Me.ReportPropertyChanging("所属试卷名")
            Me._所属试卷名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("所属试卷名")
            Me.On所属试卷名Changed()
        End Set
    End Property
    Private _所属试卷名 As String
    Partial Private Sub On所属试卷名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On所属试卷名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 提取次数() As Nullable(Of Int32)
        Get
            Return Me._提取次数
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On提取次数Changing(value)
            Me.ReportPropertyChanging("提取次数")
            Me._提取次数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("提取次数")
            Me.On提取次数Changed()
        End Set
    End Property
    Private _提取次数 As Nullable(Of Int32)
    Partial Private Sub On提取次数Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On提取次数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 提取日期() As Nullable(Of DateTime)
        Get
            Return Me._提取日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On提取日期Changing(value)
            Me.ReportPropertyChanging("提取日期")
            Me._提取日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("提取日期")
            Me.On提取日期Changed()
        End Set
    End Property
    Private _提取日期 As Nullable(Of DateTime)
    Partial Private Sub On提取日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On提取日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核OneselfID() As String
        Get
            Return Me._审核OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核OneselfID")
            Me._审核OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核OneselfID")
            Me.On审核OneselfIDChanged()
        End Set
    End Property
    Private _审核OneselfID As String
    Partial Private Sub On审核OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核人姓名() As String
        Get
            Return Me._审核人姓名
        End Get
        Set(ByVal value As String)
            Me.On审核人姓名Changing(value)
            Me.ReportPropertyChanging("审核人姓名")
            Me._审核人姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核人姓名")
            Me.On审核人姓名Changed()
        End Set
    End Property
    Private _审核人姓名 As String
    Partial Private Sub On审核人姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核人姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 推荐程度() As Nullable(Of Int32)
        Get
            Return Me._推荐程度
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On推荐程度Changing(value)
            Me.ReportPropertyChanging("推荐程度")
            Me._推荐程度 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("推荐程度")
            Me.On推荐程度Changed()
        End Set
    End Property
    Private _推荐程度 As Nullable(Of Int32)
    Partial Private Sub On推荐程度Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On推荐程度Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 选取标志() As Nullable(Of Int32)
        Get
            Return Me._选取标志
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On选取标志Changing(value)
            Me.ReportPropertyChanging("选取标志")
            Me._选取标志 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("选取标志")
            Me.On选取标志Changed()
        End Set
    End Property
    Private _选取标志 As Nullable(Of Int32)
    Partial Private Sub On选取标志Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On选取标志Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 屏蔽标志() As Nullable(Of Int32)
        Get
            Return Me._屏蔽标志
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On屏蔽标志Changing(value)
            Me.ReportPropertyChanging("屏蔽标志")
            Me._屏蔽标志 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("屏蔽标志")
            Me.On屏蔽标志Changed()
        End Set
    End Property
    Private _屏蔽标志 As Nullable(Of Int32)
    Partial Private Sub On屏蔽标志Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On屏蔽标志Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On日期Changing(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.On日期Changed()
        End Set
    End Property
    Private _日期 As Nullable(Of DateTime)
    Partial Private Sub On日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题资料() As String
        Get
            Return Me._试题资料
        End Get
        Set(ByVal value As String)
            Me.On试题资料Changing(value)
            Me.ReportPropertyChanging("试题资料")
            Me._试题资料 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题资料")
            Me.On试题资料Changed()
        End Set
    End Property
    Private _试题资料 As String
    Partial Private Sub On试题资料Changing(ByVal value As String)
    End Sub
    Partial Private Sub On试题资料Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me.On知识点OneselfIDChanging(value)
            Me.ReportPropertyChanging("知识点OneselfID")
            Me._知识点OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("知识点OneselfID")
            Me.On知识点OneselfIDChanged()
        End Set
    End Property
    Private _知识点OneselfID As String
    Partial Private Sub On知识点OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On知识点OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 状态() As String
        Get
            Return Me._状态
        End Get
        Set(ByVal value As String)
            Me.On状态Changing(value)
            Me.ReportPropertyChanging("状态")
            Me._状态 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("状态")
            Me.On状态Changed()
        End Set
    End Property
    Private _状态 As String
    Partial Private Sub On状态Changing(ByVal value As String)
    End Sub
    Partial Private Sub On状态Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 是否免费() As String
        Get
            Return Me._是否免费
        End Get
        Set(ByVal value As String)
            Me.On是否免费Changing(value)
            Me.ReportPropertyChanging("是否免费")
            Me._是否免费 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("是否免费")
            Me.On是否免费Changed()
        End Set
    End Property
    Private _是否免费 As String
    Partial Private Sub On是否免费Changing(ByVal value As String)
    End Sub
    Partial Private Sub On是否免费Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 出售价格() As Nullable(Of Int32)
        Get
            Return Me._出售价格
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On出售价格Changing(value)
            Me.ReportPropertyChanging("出售价格")
            Me._出售价格 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("出售价格")
            Me.On出售价格Changed()
        End Set
    End Property
    Private _出售价格 As Nullable(Of Int32)
    Partial Private Sub On出售价格Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On出售价格Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试题库c4"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户试题库c4
    Inherits EntityObject

    Public Shared Function Create用户试题库c4(ByVal oneselfID As String, ByVal 试题分类OneselfID As String) As 用户试题库c4
        Dim 用户试题库c4 As 用户试题库c4 = New 用户试题库c4()
        用户试题库c4.OneselfID = oneselfID
        用户试题库c4.试题分类OneselfID = 试题分类OneselfID
        Return 用户试题库c4
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property 试题分类OneselfID() As String
        Get
            Return Me._试题分类OneselfID
        End Get
        Set(ByVal value As String)
            Me.On试题分类OneselfIDChanging(value)
            Me.ReportPropertyChanging("试题分类OneselfID")
            Me._试题分类OneselfID = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("试题分类OneselfID")
            Me.On试题分类OneselfIDChanged()
        End Set
    End Property
    Private _试题分类OneselfID As String
    Partial Private Sub On试题分类OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On试题分类OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加人OneselfID() As String
        Get
            Return Me._添加人OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加人OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加人OneselfID")
            Me._添加人OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加人OneselfID")
            Me.On添加人OneselfIDChanged()
        End Set
    End Property
    Private _添加人OneselfID As String
    Partial Private Sub On添加人OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加人OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 题型() As String
        Get
            Return Me._题型
        End Get
        Set(ByVal value As String)
            Me.On题型Changing(value)
            Me.ReportPropertyChanging("题型")
            Me._题型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("题型")
            Me.On题型Changed()
        End Set
    End Property
    Private _题型 As String
    Partial Private Sub On题型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On题型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 难度() As String
        Get
            Return Me._难度
        End Get
        Set(ByVal value As String)
            Me.On难度Changing(value)
            Me.ReportPropertyChanging("难度")
            Me._难度 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("难度")
            Me.On难度Changed()
        End Set
    End Property
    Private _难度 As String
    Partial Private Sub On难度Changing(ByVal value As String)
    End Sub
    Partial Private Sub On难度Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 适用级别() As String
        Get
            Return Me._适用级别
        End Get
        Set(ByVal value As String)
            Me.On适用级别Changing(value)
            Me.ReportPropertyChanging("适用级别")
            Me._适用级别 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("适用级别")
            Me.On适用级别Changed()
        End Set
    End Property
    Private _适用级别 As String
    Partial Private Sub On适用级别Changing(ByVal value As String)
    End Sub
    Partial Private Sub On适用级别Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加人姓名() As String
        Get
            Return Me._添加人姓名
        End Get
        Set(ByVal value As String)
            Me.On添加人姓名Changing(value)
            Me.ReportPropertyChanging("添加人姓名")
            Me._添加人姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加人姓名")
            Me.On添加人姓名Changed()
        End Set
    End Property
    Private _添加人姓名 As String
    Partial Private Sub On添加人姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加人姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 标题() As String
        Get
            Return Me._标题
        End Get
        Set(ByVal value As String)
            Me.On标题Changing(value)
            Me.ReportPropertyChanging("标题")
            Me._标题 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("标题")
            Me.On标题Changed()
        End Set
    End Property
    Private _标题 As String
    Partial Private Sub On标题Changing(ByVal value As String)
    End Sub
    Partial Private Sub On标题Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题内容预览() As String
        Get
            Return Me._试题内容预览
        End Get
        Set(ByVal value As String)
            Me.On试题内容预览Changing(value)
            Me.ReportPropertyChanging("试题内容预览")
            Me._试题内容预览 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题内容预览")
            Me.On试题内容预览Changed()
        End Set
    End Property
    Private _试题内容预览 As String
    Partial Private Sub On试题内容预览Changing(ByVal value As String)
    End Sub
    Partial Private Sub On试题内容预览Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文理() As String
        Get
            Return Me._文理
        End Get
        Set(ByVal value As String)
            Me.On文理Changing(value)
            Me.ReportPropertyChanging("文理")
            Me._文理 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文理")
            Me.On文理Changed()
        End Set
    End Property
    Private _文理 As String
    Partial Private Sub On文理Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文理Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题内容() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._试题内容)
        End Get
        Set(ByVal value As Byte())
            Me.On试题内容Changing(value)
            Me.ReportPropertyChanging("试题内容")
            Me._试题内容 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题内容")
            Me.On试题内容Changed()
        End Set
    End Property
    Private _试题内容 As Byte()
    Partial Private Sub On试题内容Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On试题内容Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文件名() As String
        Get
            Return Me._文件名
        End Get
        Set(ByVal value As String)
            Me.On文件名Changing(value)
            Me.ReportPropertyChanging("文件名")
            Me._文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文件名")
            Me.On文件名Changed()
        End Set
    End Property
    Private _文件名 As String
    Partial Private Sub On文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文件名类型() As String
        Get
            Return Me._文件名类型
        End Get
        Set(ByVal value As String)
            Me.On文件名类型Changing(value)
            Me.ReportPropertyChanging("文件名类型")
            Me._文件名类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文件名类型")
            Me.On文件名类型Changed()
        End Set
    End Property
    Private _文件名类型 As String
    Partial Private Sub On文件名类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文件名类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分数() As Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On分数Changing(value)
            Me.ReportPropertyChanging("分数")
            Me._分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("分数")
            Me.On分数Changed()
        End Set
    End Property
    Private _分数 As Nullable(Of Double)
    Partial Private Sub On分数Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On分数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 所属试卷名() As String
        Get
            Return Me._所属试卷名
        End Get
        Set(ByVal value As String)
            Me.On所属试卷名Changing(value)
            Me.ReportPropertyChanging("所属试卷名")
            Me._所属试卷名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("所属试卷名")
            Me.On所属试卷名Changed()
        End Set
    End Property
    Private _所属试卷名 As String
    Partial Private Sub On所属试卷名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On所属试卷名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 提取次数() As Nullable(Of Int32)
        Get
            Return Me._提取次数
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On提取次数Changing(value)
            Me.ReportPropertyChanging("提取次数")
            Me._提取次数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("提取次数")
            Me.On提取次数Changed()
        End Set
    End Property
    Private _提取次数 As Nullable(Of Int32)
    Partial Private Sub On提取次数Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On提取次数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 提取日期() As Nullable(Of DateTime)
        Get
            Return Me._提取日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On提取日期Changing(value)
            Me.ReportPropertyChanging("提取日期")
            Me._提取日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("提取日期")
            Me.On提取日期Changed()
        End Set
    End Property
    Private _提取日期 As Nullable(Of DateTime)
    Partial Private Sub On提取日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On提取日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核OneselfID() As String
        Get
            Return Me._审核OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核OneselfID")
            Me._审核OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核OneselfID")
            Me.On审核OneselfIDChanged()
        End Set
    End Property
    Private _审核OneselfID As String
    Partial Private Sub On审核OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核人姓名() As String
        Get
            Return Me._审核人姓名
        End Get
        Set(ByVal value As String)
            Me.On审核人姓名Changing(value)
            Me.ReportPropertyChanging("审核人姓名")
            Me._审核人姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核人姓名")
            Me.On审核人姓名Changed()
        End Set
    End Property
    Private _审核人姓名 As String
    Partial Private Sub On审核人姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核人姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 推荐程度() As Nullable(Of Int32)
        Get
            Return Me._推荐程度
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On推荐程度Changing(value)
            Me.ReportPropertyChanging("推荐程度")
            Me._推荐程度 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("推荐程度")
            Me.On推荐程度Changed()
        End Set
    End Property
    Private _推荐程度 As Nullable(Of Int32)
    Partial Private Sub On推荐程度Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On推荐程度Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 选取标志() As Nullable(Of Int32)
        Get
            Return Me._选取标志
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On选取标志Changing(value)
            Me.ReportPropertyChanging("选取标志")
            Me._选取标志 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("选取标志")
            Me.On选取标志Changed()
        End Set
    End Property
    Private _选取标志 As Nullable(Of Int32)
    Partial Private Sub On选取标志Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On选取标志Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 屏蔽标志() As Nullable(Of Int32)
        Get
            Return Me._屏蔽标志
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On屏蔽标志Changing(value)
            Me.ReportPropertyChanging("屏蔽标志")
            Me._屏蔽标志 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("屏蔽标志")
            Me.On屏蔽标志Changed()
        End Set
    End Property
    Private _屏蔽标志 As Nullable(Of Int32)
    Partial Private Sub On屏蔽标志Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On屏蔽标志Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On日期Changing(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.On日期Changed()
        End Set
    End Property
    Private _日期 As Nullable(Of DateTime)
    Partial Private Sub On日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题资料() As String
        Get
            Return Me._试题资料
        End Get
        Set(ByVal value As String)
            Me.On试题资料Changing(value)
            Me.ReportPropertyChanging("试题资料")
            Me._试题资料 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题资料")
            Me.On试题资料Changed()
        End Set
    End Property
    Private _试题资料 As String
    Partial Private Sub On试题资料Changing(ByVal value As String)
    End Sub
    Partial Private Sub On试题资料Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me.On知识点OneselfIDChanging(value)
            Me.ReportPropertyChanging("知识点OneselfID")
            Me._知识点OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("知识点OneselfID")
            Me.On知识点OneselfIDChanged()
        End Set
    End Property
    Private _知识点OneselfID As String
    Partial Private Sub On知识点OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On知识点OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 状态() As String
        Get
            Return Me._状态
        End Get
        Set(ByVal value As String)
            Me.On状态Changing(value)
            Me.ReportPropertyChanging("状态")
            Me._状态 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("状态")
            Me.On状态Changed()
        End Set
    End Property
    Private _状态 As String
    Partial Private Sub On状态Changing(ByVal value As String)
    End Sub
    Partial Private Sub On状态Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 是否免费() As String
        Get
            Return Me._是否免费
        End Get
        Set(ByVal value As String)
            Me.On是否免费Changing(value)
            Me.ReportPropertyChanging("是否免费")
            Me._是否免费 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("是否免费")
            Me.On是否免费Changed()
        End Set
    End Property
    Private _是否免费 As String
    Partial Private Sub On是否免费Changing(ByVal value As String)
    End Sub
    Partial Private Sub On是否免费Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 出售价格() As Nullable(Of Int32)
        Get
            Return Me._出售价格
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On出售价格Changing(value)
            Me.ReportPropertyChanging("出售价格")
            Me._出售价格 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("出售价格")
            Me.On出售价格Changed()
        End Set
    End Property
    Private _出售价格 As Nullable(Of Int32)
    Partial Private Sub On出售价格Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On出售价格Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试题库c5"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户试题库c5
    Inherits EntityObject

    Public Shared Function Create用户试题库c5(ByVal oneselfID As String) As 用户试题库c5
        Dim 用户试题库c5 As 用户试题库c5 = New 用户试题库c5()
        用户试题库c5.OneselfID = oneselfID
        Return 用户试题库c5
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题分类OneselfID() As String
        Get
            Return Me._试题分类OneselfID
        End Get
        Set(ByVal value As String)
            Me.On试题分类OneselfIDChanging(value)
            Me.ReportPropertyChanging("试题分类OneselfID")
            Me._试题分类OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题分类OneselfID")
            Me.On试题分类OneselfIDChanged()
        End Set
    End Property
    Private _试题分类OneselfID As String
    Partial Private Sub On试题分类OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On试题分类OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加人OneselfID() As String
        Get
            Return Me._添加人OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加人OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加人OneselfID")
            Me._添加人OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加人OneselfID")
            Me.On添加人OneselfIDChanged()
        End Set
    End Property
    Private _添加人OneselfID As String
    Partial Private Sub On添加人OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加人OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 题型() As String
        Get
            Return Me._题型
        End Get
        Set(ByVal value As String)
            Me.On题型Changing(value)
            Me.ReportPropertyChanging("题型")
            Me._题型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("题型")
            Me.On题型Changed()
        End Set
    End Property
    Private _题型 As String
    Partial Private Sub On题型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On题型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 难度() As String
        Get
            Return Me._难度
        End Get
        Set(ByVal value As String)
            Me.On难度Changing(value)
            Me.ReportPropertyChanging("难度")
            Me._难度 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("难度")
            Me.On难度Changed()
        End Set
    End Property
    Private _难度 As String
    Partial Private Sub On难度Changing(ByVal value As String)
    End Sub
    Partial Private Sub On难度Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 适用级别() As String
        Get
            Return Me._适用级别
        End Get
        Set(ByVal value As String)
            Me.On适用级别Changing(value)
            Me.ReportPropertyChanging("适用级别")
            Me._适用级别 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("适用级别")
            Me.On适用级别Changed()
        End Set
    End Property
    Private _适用级别 As String
    Partial Private Sub On适用级别Changing(ByVal value As String)
    End Sub
    Partial Private Sub On适用级别Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加人姓名() As String
        Get
            Return Me._添加人姓名
        End Get
        Set(ByVal value As String)
            Me.On添加人姓名Changing(value)
            Me.ReportPropertyChanging("添加人姓名")
            Me._添加人姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加人姓名")
            Me.On添加人姓名Changed()
        End Set
    End Property
    Private _添加人姓名 As String
    Partial Private Sub On添加人姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加人姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 标题() As String
        Get
            Return Me._标题
        End Get
        Set(ByVal value As String)
            Me.On标题Changing(value)
            Me.ReportPropertyChanging("标题")
            Me._标题 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("标题")
            Me.On标题Changed()
        End Set
    End Property
    Private _标题 As String
    Partial Private Sub On标题Changing(ByVal value As String)
    End Sub
    Partial Private Sub On标题Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题内容预览() As String
        Get
            Return Me._试题内容预览
        End Get
        Set(ByVal value As String)
            Me.On试题内容预览Changing(value)
            Me.ReportPropertyChanging("试题内容预览")
            Me._试题内容预览 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题内容预览")
            Me.On试题内容预览Changed()
        End Set
    End Property
    Private _试题内容预览 As String
    Partial Private Sub On试题内容预览Changing(ByVal value As String)
    End Sub
    Partial Private Sub On试题内容预览Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文理() As String
        Get
            Return Me._文理
        End Get
        Set(ByVal value As String)
            Me.On文理Changing(value)
            Me.ReportPropertyChanging("文理")
            Me._文理 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文理")
            Me.On文理Changed()
        End Set
    End Property
    Private _文理 As String
    Partial Private Sub On文理Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文理Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题内容() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._试题内容)
        End Get
        Set(ByVal value As Byte())
            Me.On试题内容Changing(value)
            Me.ReportPropertyChanging("试题内容")
            Me._试题内容 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题内容")
            Me.On试题内容Changed()
        End Set
    End Property
    Private _试题内容 As Byte()
    Partial Private Sub On试题内容Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On试题内容Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文件名() As String
        Get
            Return Me._文件名
        End Get
        Set(ByVal value As String)
            Me.On文件名Changing(value)
            Me.ReportPropertyChanging("文件名")
            Me._文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文件名")
            Me.On文件名Changed()
        End Set
    End Property
    Private _文件名 As String
    Partial Private Sub On文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文件名类型() As String
        Get
            Return Me._文件名类型
        End Get
        Set(ByVal value As String)
            Me.On文件名类型Changing(value)
            Me.ReportPropertyChanging("文件名类型")
            Me._文件名类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文件名类型")
            Me.On文件名类型Changed()
        End Set
    End Property
    Private _文件名类型 As String
    Partial Private Sub On文件名类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文件名类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分数() As Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On分数Changing(value)
            Me.ReportPropertyChanging("分数")
            Me._分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("分数")
            Me.On分数Changed()
        End Set
    End Property
    Private _分数 As Nullable(Of Double)
    Partial Private Sub On分数Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On分数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 所属试卷名() As String
        Get
            Return Me._所属试卷名
        End Get
        Set(ByVal value As String)
            Me.On所属试卷名Changing(value)
            Me.ReportPropertyChanging("所属试卷名")
            Me._所属试卷名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("所属试卷名")
            Me.On所属试卷名Changed()
        End Set
    End Property
    Private _所属试卷名 As String
    Partial Private Sub On所属试卷名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On所属试卷名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 提取次数() As Nullable(Of Int32)
        Get
            Return Me._提取次数
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On提取次数Changing(value)
            Me.ReportPropertyChanging("提取次数")
            Me._提取次数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("提取次数")
            Me.On提取次数Changed()
        End Set
    End Property
    Private _提取次数 As Nullable(Of Int32)
    Partial Private Sub On提取次数Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On提取次数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 提取日期() As Nullable(Of DateTime)
        Get
            Return Me._提取日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On提取日期Changing(value)
            Me.ReportPropertyChanging("提取日期")
            Me._提取日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("提取日期")
            Me.On提取日期Changed()
        End Set
    End Property
    Private _提取日期 As Nullable(Of DateTime)
    Partial Private Sub On提取日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On提取日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核OneselfID() As String
        Get
            Return Me._审核OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核OneselfID")
            Me._审核OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核OneselfID")
            Me.On审核OneselfIDChanged()
        End Set
    End Property
    Private _审核OneselfID As String
    Partial Private Sub On审核OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核人姓名() As String
        Get
            Return Me._审核人姓名
        End Get
        Set(ByVal value As String)
            Me.On审核人姓名Changing(value)
            Me.ReportPropertyChanging("审核人姓名")
            Me._审核人姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核人姓名")
            Me.On审核人姓名Changed()
        End Set
    End Property
    Private _审核人姓名 As String
    Partial Private Sub On审核人姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核人姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 推荐程度() As Nullable(Of Int32)
        Get
            Return Me._推荐程度
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On推荐程度Changing(value)
            Me.ReportPropertyChanging("推荐程度")
            Me._推荐程度 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("推荐程度")
            Me.On推荐程度Changed()
        End Set
    End Property
    Private _推荐程度 As Nullable(Of Int32)
    Partial Private Sub On推荐程度Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On推荐程度Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 选取标志() As Nullable(Of Int32)
        Get
            Return Me._选取标志
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On选取标志Changing(value)
            Me.ReportPropertyChanging("选取标志")
            Me._选取标志 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("选取标志")
            Me.On选取标志Changed()
        End Set
    End Property
    Private _选取标志 As Nullable(Of Int32)
    Partial Private Sub On选取标志Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On选取标志Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 屏蔽标志() As Nullable(Of Int32)
        Get
            Return Me._屏蔽标志
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On屏蔽标志Changing(value)
            Me.ReportPropertyChanging("屏蔽标志")
            Me._屏蔽标志 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("屏蔽标志")
            Me.On屏蔽标志Changed()
        End Set
    End Property
    Private _屏蔽标志 As Nullable(Of Int32)
    Partial Private Sub On屏蔽标志Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On屏蔽标志Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On日期Changing(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.On日期Changed()
        End Set
    End Property
    Private _日期 As Nullable(Of DateTime)
    Partial Private Sub On日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题资料() As String
        Get
            Return Me._试题资料
        End Get
        Set(ByVal value As String)
            Me.On试题资料Changing(value)
            Me.ReportPropertyChanging("试题资料")
            Me._试题资料 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题资料")
            Me.On试题资料Changed()
        End Set
    End Property
    Private _试题资料 As String
    Partial Private Sub On试题资料Changing(ByVal value As String)
    End Sub
    Partial Private Sub On试题资料Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me.On知识点OneselfIDChanging(value)
            Me.ReportPropertyChanging("知识点OneselfID")
            Me._知识点OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("知识点OneselfID")
            Me.On知识点OneselfIDChanged()
        End Set
    End Property
    Private _知识点OneselfID As String
    Partial Private Sub On知识点OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On知识点OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 状态() As String
        Get
            Return Me._状态
        End Get
        Set(ByVal value As String)
            Me.On状态Changing(value)
            Me.ReportPropertyChanging("状态")
            Me._状态 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("状态")
            Me.On状态Changed()
        End Set
    End Property
    Private _状态 As String
    Partial Private Sub On状态Changing(ByVal value As String)
    End Sub
    Partial Private Sub On状态Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 是否免费() As String
        Get
            Return Me._是否免费
        End Get
        Set(ByVal value As String)
            Me.On是否免费Changing(value)
            Me.ReportPropertyChanging("是否免费")
            Me._是否免费 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("是否免费")
            Me.On是否免费Changed()
        End Set
    End Property
    Private _是否免费 As String
    Partial Private Sub On是否免费Changing(ByVal value As String)
    End Sub
    Partial Private Sub On是否免费Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 出售价格() As Nullable(Of Int32)
        Get
            Return Me._出售价格
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On出售价格Changing(value)
            Me.ReportPropertyChanging("出售价格")
            Me._出售价格 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("出售价格")
            Me.On出售价格Changed()
        End Set
    End Property
    Private _出售价格 As Nullable(Of Int32)
    Partial Private Sub On出售价格Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On出售价格Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试题库c6"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户试题库c6
    Inherits EntityObject

    Public Shared Function Create用户试题库c6(ByVal oneselfID As String, ByVal 试题分类OneselfID As String) As 用户试题库c6
        Dim 用户试题库c6 As 用户试题库c6 = New 用户试题库c6()
        用户试题库c6.OneselfID = oneselfID
        用户试题库c6.试题分类OneselfID = 试题分类OneselfID
        Return 用户试题库c6
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property 试题分类OneselfID() As String
        Get
            Return Me._试题分类OneselfID
        End Get
        Set(ByVal value As String)
            Me.On试题分类OneselfIDChanging(value)
            Me.ReportPropertyChanging("试题分类OneselfID")
            Me._试题分类OneselfID = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("试题分类OneselfID")
            Me.On试题分类OneselfIDChanged()
        End Set
    End Property
    Private _试题分类OneselfID As String
    Partial Private Sub On试题分类OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On试题分类OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加人OneselfID() As String
        Get
            Return Me._添加人OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加人OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加人OneselfID")
            Me._添加人OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加人OneselfID")
            Me.On添加人OneselfIDChanged()
        End Set
    End Property
    Private _添加人OneselfID As String
    Partial Private Sub On添加人OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加人OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 题型() As String
        Get
            Return Me._题型
        End Get
        Set(ByVal value As String)
            Me.On题型Changing(value)
            Me.ReportPropertyChanging("题型")
            Me._题型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("题型")
            Me.On题型Changed()
        End Set
    End Property
    Private _题型 As String
    Partial Private Sub On题型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On题型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 难度() As String
        Get
            Return Me._难度
        End Get
        Set(ByVal value As String)
            Me.On难度Changing(value)
            Me.ReportPropertyChanging("难度")
            Me._难度 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("难度")
            Me.On难度Changed()
        End Set
    End Property
    Private _难度 As String
    Partial Private Sub On难度Changing(ByVal value As String)
    End Sub
    Partial Private Sub On难度Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 适用级别() As String
        Get
            Return Me._适用级别
        End Get
        Set(ByVal value As String)
            Me.On适用级别Changing(value)
            Me.ReportPropertyChanging("适用级别")
            Me._适用级别 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("适用级别")
            Me.On适用级别Changed()
        End Set
    End Property
    Private _适用级别 As String
    Partial Private Sub On适用级别Changing(ByVal value As String)
    End Sub
    Partial Private Sub On适用级别Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加人姓名() As String
        Get
            Return Me._添加人姓名
        End Get
        Set(ByVal value As String)
            Me.On添加人姓名Changing(value)
            Me.ReportPropertyChanging("添加人姓名")
            Me._添加人姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加人姓名")
            Me.On添加人姓名Changed()
        End Set
    End Property
    Private _添加人姓名 As String
    Partial Private Sub On添加人姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加人姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 标题() As String
        Get
            Return Me._标题
        End Get
        Set(ByVal value As String)
            Me.On标题Changing(value)
            Me.ReportPropertyChanging("标题")
            Me._标题 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("标题")
            Me.On标题Changed()
        End Set
    End Property
    Private _标题 As String
    Partial Private Sub On标题Changing(ByVal value As String)
    End Sub
    Partial Private Sub On标题Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题内容预览() As String
        Get
            Return Me._试题内容预览
        End Get
        Set(ByVal value As String)
            Me.On试题内容预览Changing(value)
            Me.ReportPropertyChanging("试题内容预览")
            Me._试题内容预览 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题内容预览")
            Me.On试题内容预览Changed()
        End Set
    End Property
    Private _试题内容预览 As String
    Partial Private Sub On试题内容预览Changing(ByVal value As String)
    End Sub
    Partial Private Sub On试题内容预览Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文理() As String
        Get
            Return Me._文理
        End Get
        Set(ByVal value As String)
            Me.On文理Changing(value)
            Me.ReportPropertyChanging("文理")
            Me._文理 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文理")
            Me.On文理Changed()
        End Set
    End Property
    Private _文理 As String
    Partial Private Sub On文理Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文理Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题内容() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._试题内容)
        End Get
        Set(ByVal value As Byte())
            Me.On试题内容Changing(value)
            Me.ReportPropertyChanging("试题内容")
            Me._试题内容 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题内容")
            Me.On试题内容Changed()
        End Set
    End Property
    Private _试题内容 As Byte()
    Partial Private Sub On试题内容Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On试题内容Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文件名() As String
        Get
            Return Me._文件名
        End Get
        Set(ByVal value As String)
            Me.On文件名Changing(value)
            Me.ReportPropertyChanging("文件名")
            Me._文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文件名")
            Me.On文件名Changed()
        End Set
    End Property
    Private _文件名 As String
    Partial Private Sub On文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文件名类型() As String
        Get
            Return Me._文件名类型
        End Get
        Set(ByVal value As String)
            Me.On文件名类型Changing(value)
            Me.ReportPropertyChanging("文件名类型")
            Me._文件名类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文件名类型")
            Me.On文件名类型Changed()
        End Set
    End Property
    Private _文件名类型 As String
    Partial Private Sub On文件名类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文件名类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分数() As Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On分数Changing(value)
            Me.ReportPropertyChanging("分数")
            Me._分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("分数")
            Me.On分数Changed()
        End Set
    End Property
    Private _分数 As Nullable(Of Double)
    Partial Private Sub On分数Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On分数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 所属试卷名() As String
        Get
            Return Me._所属试卷名
        End Get
        Set(ByVal value As String)
            Me.On所属试卷名Changing(value)
            Me.ReportPropertyChanging("所属试卷名")
            Me._所属试卷名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("所属试卷名")
            Me.On所属试卷名Changed()
        End Set
    End Property
    Private _所属试卷名 As String
    Partial Private Sub On所属试卷名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On所属试卷名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 提取次数() As Nullable(Of Int32)
        Get
            Return Me._提取次数
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On提取次数Changing(value)
            Me.ReportPropertyChanging("提取次数")
            Me._提取次数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("提取次数")
            Me.On提取次数Changed()
        End Set
    End Property
    Private _提取次数 As Nullable(Of Int32)
    Partial Private Sub On提取次数Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On提取次数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 提取日期() As Nullable(Of DateTime)
        Get
            Return Me._提取日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On提取日期Changing(value)
            Me.ReportPropertyChanging("提取日期")
            Me._提取日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("提取日期")
            Me.On提取日期Changed()
        End Set
    End Property
    Private _提取日期 As Nullable(Of DateTime)
    Partial Private Sub On提取日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On提取日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核OneselfID() As String
        Get
            Return Me._审核OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核OneselfID")
            Me._审核OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核OneselfID")
            Me.On审核OneselfIDChanged()
        End Set
    End Property
    Private _审核OneselfID As String
    Partial Private Sub On审核OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核人姓名() As String
        Get
            Return Me._审核人姓名
        End Get
        Set(ByVal value As String)
            Me.On审核人姓名Changing(value)
            Me.ReportPropertyChanging("审核人姓名")
            Me._审核人姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核人姓名")
            Me.On审核人姓名Changed()
        End Set
    End Property
    Private _审核人姓名 As String
    Partial Private Sub On审核人姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核人姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 推荐程度() As Nullable(Of Int32)
        Get
            Return Me._推荐程度
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On推荐程度Changing(value)
            Me.ReportPropertyChanging("推荐程度")
            Me._推荐程度 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("推荐程度")
            Me.On推荐程度Changed()
        End Set
    End Property
    Private _推荐程度 As Nullable(Of Int32)
    Partial Private Sub On推荐程度Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On推荐程度Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 选取标志() As Nullable(Of Int32)
        Get
            Return Me._选取标志
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On选取标志Changing(value)
            Me.ReportPropertyChanging("选取标志")
            Me._选取标志 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("选取标志")
            Me.On选取标志Changed()
        End Set
    End Property
    Private _选取标志 As Nullable(Of Int32)
    Partial Private Sub On选取标志Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On选取标志Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 屏蔽标志() As Nullable(Of Int32)
        Get
            Return Me._屏蔽标志
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On屏蔽标志Changing(value)
            Me.ReportPropertyChanging("屏蔽标志")
            Me._屏蔽标志 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("屏蔽标志")
            Me.On屏蔽标志Changed()
        End Set
    End Property
    Private _屏蔽标志 As Nullable(Of Int32)
    Partial Private Sub On屏蔽标志Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On屏蔽标志Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On日期Changing(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.On日期Changed()
        End Set
    End Property
    Private _日期 As Nullable(Of DateTime)
    Partial Private Sub On日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题资料() As String
        Get
            Return Me._试题资料
        End Get
        Set(ByVal value As String)
            Me.On试题资料Changing(value)
            Me.ReportPropertyChanging("试题资料")
            Me._试题资料 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题资料")
            Me.On试题资料Changed()
        End Set
    End Property
    Private _试题资料 As String
    Partial Private Sub On试题资料Changing(ByVal value As String)
    End Sub
    Partial Private Sub On试题资料Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me.On知识点OneselfIDChanging(value)
            Me.ReportPropertyChanging("知识点OneselfID")
            Me._知识点OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("知识点OneselfID")
            Me.On知识点OneselfIDChanged()
        End Set
    End Property
    Private _知识点OneselfID As String
    Partial Private Sub On知识点OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On知识点OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 状态() As String
        Get
            Return Me._状态
        End Get
        Set(ByVal value As String)
            Me.On状态Changing(value)
            Me.ReportPropertyChanging("状态")
            Me._状态 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("状态")
            Me.On状态Changed()
        End Set
    End Property
    Private _状态 As String
    Partial Private Sub On状态Changing(ByVal value As String)
    End Sub
    Partial Private Sub On状态Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 是否免费() As String
        Get
            Return Me._是否免费
        End Get
        Set(ByVal value As String)
            Me.On是否免费Changing(value)
            Me.ReportPropertyChanging("是否免费")
            Me._是否免费 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("是否免费")
            Me.On是否免费Changed()
        End Set
    End Property
    Private _是否免费 As String
    Partial Private Sub On是否免费Changing(ByVal value As String)
    End Sub
    Partial Private Sub On是否免费Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 出售价格() As Nullable(Of Int32)
        Get
            Return Me._出售价格
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On出售价格Changing(value)
            Me.ReportPropertyChanging("出售价格")
            Me._出售价格 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("出售价格")
            Me.On出售价格Changed()
        End Set
    End Property
    Private _出售价格 As Nullable(Of Int32)
    Partial Private Sub On出售价格Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On出售价格Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试题库c7"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户试题库c7
    Inherits EntityObject

    Public Shared Function Create用户试题库c7(ByVal oneselfID As String, ByVal 试题分类OneselfID As String) As 用户试题库c7
        Dim 用户试题库c7 As 用户试题库c7 = New 用户试题库c7()
        用户试题库c7.OneselfID = oneselfID
        用户试题库c7.试题分类OneselfID = 试题分类OneselfID
        Return 用户试题库c7
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property 试题分类OneselfID() As String
        Get
            Return Me._试题分类OneselfID
        End Get
        Set(ByVal value As String)
            Me.On试题分类OneselfIDChanging(value)
            Me.ReportPropertyChanging("试题分类OneselfID")
            Me._试题分类OneselfID = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("试题分类OneselfID")
            Me.On试题分类OneselfIDChanged()
        End Set
    End Property
    Private _试题分类OneselfID As String
    Partial Private Sub On试题分类OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On试题分类OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加人OneselfID() As String
        Get
            Return Me._添加人OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加人OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加人OneselfID")
            Me._添加人OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加人OneselfID")
            Me.On添加人OneselfIDChanged()
        End Set
    End Property
    Private _添加人OneselfID As String
    Partial Private Sub On添加人OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加人OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 题型() As String
        Get
            Return Me._题型
        End Get
        Set(ByVal value As String)
            Me.On题型Changing(value)
            Me.ReportPropertyChanging("题型")
            Me._题型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("题型")
            Me.On题型Changed()
        End Set
    End Property
    Private _题型 As String
    Partial Private Sub On题型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On题型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 难度() As String
        Get
            Return Me._难度
        End Get
        Set(ByVal value As String)
            Me.On难度Changing(value)
            Me.ReportPropertyChanging("难度")
            Me._难度 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("难度")
            Me.On难度Changed()
        End Set
    End Property
    Private _难度 As String
    Partial Private Sub On难度Changing(ByVal value As String)
    End Sub
    Partial Private Sub On难度Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 适用级别() As String
        Get
            Return Me._适用级别
        End Get
        Set(ByVal value As String)
            Me.On适用级别Changing(value)
            Me.ReportPropertyChanging("适用级别")
            Me._适用级别 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("适用级别")
            Me.On适用级别Changed()
        End Set
    End Property
    Private _适用级别 As String
    Partial Private Sub On适用级别Changing(ByVal value As String)
    End Sub
    Partial Private Sub On适用级别Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加人姓名() As String
        Get
            Return Me._添加人姓名
        End Get
        Set(ByVal value As String)
            Me.On添加人姓名Changing(value)
            Me.ReportPropertyChanging("添加人姓名")
            Me._添加人姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加人姓名")
            Me.On添加人姓名Changed()
        End Set
    End Property
    Private _添加人姓名 As String
    Partial Private Sub On添加人姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加人姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 标题() As String
        Get
            Return Me._标题
        End Get
        Set(ByVal value As String)
            Me.On标题Changing(value)
            Me.ReportPropertyChanging("标题")
            Me._标题 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("标题")
            Me.On标题Changed()
        End Set
    End Property
    Private _标题 As String
    Partial Private Sub On标题Changing(ByVal value As String)
    End Sub
    Partial Private Sub On标题Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题内容预览() As String
        Get
            Return Me._试题内容预览
        End Get
        Set(ByVal value As String)
            Me.On试题内容预览Changing(value)
            Me.ReportPropertyChanging("试题内容预览")
            Me._试题内容预览 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题内容预览")
            Me.On试题内容预览Changed()
        End Set
    End Property
    Private _试题内容预览 As String
    Partial Private Sub On试题内容预览Changing(ByVal value As String)
    End Sub
    Partial Private Sub On试题内容预览Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文理() As String
        Get
            Return Me._文理
        End Get
        Set(ByVal value As String)
            Me.On文理Changing(value)
            Me.ReportPropertyChanging("文理")
            Me._文理 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文理")
            Me.On文理Changed()
        End Set
    End Property
    Private _文理 As String
    Partial Private Sub On文理Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文理Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题内容() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._试题内容)
        End Get
        Set(ByVal value As Byte())
            Me.On试题内容Changing(value)
            Me.ReportPropertyChanging("试题内容")
            Me._试题内容 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题内容")
            Me.On试题内容Changed()
        End Set
    End Property
    Private _试题内容 As Byte()
    Partial Private Sub On试题内容Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On试题内容Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文件名() As String
        Get
            Return Me._文件名
        End Get
        Set(ByVal value As String)
            Me.On文件名Changing(value)
            Me.ReportPropertyChanging("文件名")
            Me._文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文件名")
            Me.On文件名Changed()
        End Set
    End Property
    Private _文件名 As String
    Partial Private Sub On文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文件名类型() As String
        Get
            Return Me._文件名类型
        End Get
        Set(ByVal value As String)
            Me.On文件名类型Changing(value)
            Me.ReportPropertyChanging("文件名类型")
            Me._文件名类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文件名类型")
            Me.On文件名类型Changed()
        End Set
    End Property
    Private _文件名类型 As String
    Partial Private Sub On文件名类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文件名类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分数() As Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On分数Changing(value)
            Me.ReportPropertyChanging("分数")
            Me._分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("分数")
            Me.On分数Changed()
        End Set
    End Property
    Private _分数 As Nullable(Of Double)
    Partial Private Sub On分数Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On分数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 所属试卷名() As String
        Get
            Return Me._所属试卷名
        End Get
        Set(ByVal value As String)
            Me.On所属试卷名Changing(value)
            Me.ReportPropertyChanging("所属试卷名")
            Me._所属试卷名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("所属试卷名")
            Me.On所属试卷名Changed()
        End Set
    End Property
    Private _所属试卷名 As String
    Partial Private Sub On所属试卷名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On所属试卷名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 提取次数() As Nullable(Of Int32)
        Get
            Return Me._提取次数
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On提取次数Changing(value)
            Me.ReportPropertyChanging("提取次数")
            Me._提取次数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("提取次数")
            Me.On提取次数Changed()
        End Set
    End Property
    Private _提取次数 As Nullable(Of Int32)
    Partial Private Sub On提取次数Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On提取次数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 提取日期() As Nullable(Of DateTime)
        Get
            Return Me._提取日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On提取日期Changing(value)
            Me.ReportPropertyChanging("提取日期")
            Me._提取日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("提取日期")
            Me.On提取日期Changed()
        End Set
    End Property
    Private _提取日期 As Nullable(Of DateTime)
    Partial Private Sub On提取日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On提取日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核OneselfID() As String
        Get
            Return Me._审核OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核OneselfID")
            Me._审核OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核OneselfID")
            Me.On审核OneselfIDChanged()
        End Set
    End Property
    Private _审核OneselfID As String
    Partial Private Sub On审核OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核人姓名() As String
        Get
            Return Me._审核人姓名
        End Get
        Set(ByVal value As String)
            Me.On审核人姓名Changing(value)
            Me.ReportPropertyChanging("审核人姓名")
            Me._审核人姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核人姓名")
            Me.On审核人姓名Changed()
        End Set
    End Property
    Private _审核人姓名 As String
    Partial Private Sub On审核人姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核人姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 推荐程度() As Nullable(Of Int32)
        Get
            Return Me._推荐程度
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On推荐程度Changing(value)
            Me.ReportPropertyChanging("推荐程度")
            Me._推荐程度 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("推荐程度")
            Me.On推荐程度Changed()
        End Set
    End Property
    Private _推荐程度 As Nullable(Of Int32)
    Partial Private Sub On推荐程度Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On推荐程度Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 选取标志() As Nullable(Of Int32)
        Get
            Return Me._选取标志
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On选取标志Changing(value)
            Me.ReportPropertyChanging("选取标志")
            Me._选取标志 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("选取标志")
            Me.On选取标志Changed()
        End Set
    End Property
    Private _选取标志 As Nullable(Of Int32)
    Partial Private Sub On选取标志Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On选取标志Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 屏蔽标志() As Nullable(Of Int32)
        Get
            Return Me._屏蔽标志
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On屏蔽标志Changing(value)
            Me.ReportPropertyChanging("屏蔽标志")
            Me._屏蔽标志 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("屏蔽标志")
            Me.On屏蔽标志Changed()
        End Set
    End Property
    Private _屏蔽标志 As Nullable(Of Int32)
    Partial Private Sub On屏蔽标志Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On屏蔽标志Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On日期Changing(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.On日期Changed()
        End Set
    End Property
    Private _日期 As Nullable(Of DateTime)
    Partial Private Sub On日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题资料() As String
        Get
            Return Me._试题资料
        End Get
        Set(ByVal value As String)
            Me.On试题资料Changing(value)
            Me.ReportPropertyChanging("试题资料")
            Me._试题资料 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题资料")
            Me.On试题资料Changed()
        End Set
    End Property
    Private _试题资料 As String
    Partial Private Sub On试题资料Changing(ByVal value As String)
    End Sub
    Partial Private Sub On试题资料Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me.On知识点OneselfIDChanging(value)
            Me.ReportPropertyChanging("知识点OneselfID")
            Me._知识点OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("知识点OneselfID")
            Me.On知识点OneselfIDChanged()
        End Set
    End Property
    Private _知识点OneselfID As String
    Partial Private Sub On知识点OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On知识点OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 状态() As String
        Get
            Return Me._状态
        End Get
        Set(ByVal value As String)
            Me.On状态Changing(value)
            Me.ReportPropertyChanging("状态")
            Me._状态 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("状态")
            Me.On状态Changed()
        End Set
    End Property
    Private _状态 As String
    Partial Private Sub On状态Changing(ByVal value As String)
    End Sub
    Partial Private Sub On状态Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 是否免费() As String
        Get
            Return Me._是否免费
        End Get
        Set(ByVal value As String)
            Me.On是否免费Changing(value)
            Me.ReportPropertyChanging("是否免费")
            Me._是否免费 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("是否免费")
            Me.On是否免费Changed()
        End Set
    End Property
    Private _是否免费 As String
    Partial Private Sub On是否免费Changing(ByVal value As String)
    End Sub
    Partial Private Sub On是否免费Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 出售价格() As Nullable(Of Int32)
        Get
            Return Me._出售价格
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On出售价格Changing(value)
            Me.ReportPropertyChanging("出售价格")
            Me._出售价格 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("出售价格")
            Me.On出售价格Changed()
        End Set
    End Property
    Private _出售价格 As Nullable(Of Int32)
    Partial Private Sub On出售价格Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On出售价格Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试题库c8"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户试题库c8
    Inherits EntityObject

    Public Shared Function Create用户试题库c8(ByVal oneselfID As String) As 用户试题库c8
        Dim 用户试题库c8 As 用户试题库c8 = New 用户试题库c8()
        用户试题库c8.OneselfID = oneselfID
        Return 用户试题库c8
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题分类OneselfID() As String
        Get
            Return Me._试题分类OneselfID
        End Get
        Set(ByVal value As String)
            Me.On试题分类OneselfIDChanging(value)
            Me.ReportPropertyChanging("试题分类OneselfID")
            Me._试题分类OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题分类OneselfID")
            Me.On试题分类OneselfIDChanged()
        End Set
    End Property
    Private _试题分类OneselfID As String
    Partial Private Sub On试题分类OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On试题分类OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加人OneselfID() As String
        Get
            Return Me._添加人OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加人OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加人OneselfID")
            Me._添加人OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加人OneselfID")
            Me.On添加人OneselfIDChanged()
        End Set
    End Property
    Private _添加人OneselfID As String
    Partial Private Sub On添加人OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加人OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 题型() As String
        Get
            Return Me._题型
        End Get
        Set(ByVal value As String)
            Me.On题型Changing(value)
            Me.ReportPropertyChanging("题型")
            Me._题型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("题型")
            Me.On题型Changed()
        End Set
    End Property
    Private _题型 As String
    Partial Private Sub On题型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On题型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 难度() As String
        Get
            Return Me._难度
        End Get
        Set(ByVal value As String)
            Me.On难度Changing(value)
            Me.ReportPropertyChanging("难度")
            Me._难度 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("难度")
            Me.On难度Changed()
        End Set
    End Property
    Private _难度 As String
    Partial Private Sub On难度Changing(ByVal value As String)
    End Sub
    Partial Private Sub On难度Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 适用级别() As String
        Get
            Return Me._适用级别
        End Get
        Set(ByVal value As String)
            Me.On适用级别Changing(value)
            Me.ReportPropertyChanging("适用级别")
            Me._适用级别 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("适用级别")
            Me.On适用级别Changed()
        End Set
    End Property
    Private _适用级别 As String
    Partial Private Sub On适用级别Changing(ByVal value As String)
    End Sub
    Partial Private Sub On适用级别Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加人姓名() As String
        Get
            Return Me._添加人姓名
        End Get
        Set(ByVal value As String)
            Me.On添加人姓名Changing(value)
            Me.ReportPropertyChanging("添加人姓名")
            Me._添加人姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加人姓名")
            Me.On添加人姓名Changed()
        End Set
    End Property
    Private _添加人姓名 As String
    Partial Private Sub On添加人姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加人姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 标题() As String
        Get
            Return Me._标题
        End Get
        Set(ByVal value As String)
            Me.On标题Changing(value)
            Me.ReportPropertyChanging("标题")
            Me._标题 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("标题")
            Me.On标题Changed()
        End Set
    End Property
    Private _标题 As String
    Partial Private Sub On标题Changing(ByVal value As String)
    End Sub
    Partial Private Sub On标题Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题内容预览() As String
        Get
            Return Me._试题内容预览
        End Get
        Set(ByVal value As String)
            Me.On试题内容预览Changing(value)
            Me.ReportPropertyChanging("试题内容预览")
            Me._试题内容预览 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题内容预览")
            Me.On试题内容预览Changed()
        End Set
    End Property
    Private _试题内容预览 As String
    Partial Private Sub On试题内容预览Changing(ByVal value As String)
    End Sub
    Partial Private Sub On试题内容预览Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文理() As String
        Get
            Return Me._文理
        End Get
        Set(ByVal value As String)
            Me.On文理Changing(value)
            Me.ReportPropertyChanging("文理")
            Me._文理 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文理")
            Me.On文理Changed()
        End Set
    End Property
    Private _文理 As String
    Partial Private Sub On文理Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文理Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题内容() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._试题内容)
        End Get
        Set(ByVal value As Byte())
            Me.On试题内容Changing(value)
            Me.ReportPropertyChanging("试题内容")
            Me._试题内容 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题内容")
            Me.On试题内容Changed()
        End Set
    End Property
    Private _试题内容 As Byte()
    Partial Private Sub On试题内容Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On试题内容Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文件名() As String
        Get
            Return Me._文件名
        End Get
        Set(ByVal value As String)
            Me.On文件名Changing(value)
            Me.ReportPropertyChanging("文件名")
            Me._文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文件名")
            Me.On文件名Changed()
        End Set
    End Property
    Private _文件名 As String
    Partial Private Sub On文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文件名类型() As String
        Get
            Return Me._文件名类型
        End Get
        Set(ByVal value As String)
            Me.On文件名类型Changing(value)
            Me.ReportPropertyChanging("文件名类型")
            Me._文件名类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文件名类型")
            Me.On文件名类型Changed()
        End Set
    End Property
    Private _文件名类型 As String
    Partial Private Sub On文件名类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文件名类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分数() As Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On分数Changing(value)
            Me.ReportPropertyChanging("分数")
            Me._分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("分数")
            Me.On分数Changed()
        End Set
    End Property
    Private _分数 As Nullable(Of Double)
    Partial Private Sub On分数Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On分数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 所属试卷名() As String
        Get
            Return Me._所属试卷名
        End Get
        Set(ByVal value As String)
            Me.On所属试卷名Changing(value)
            Me.ReportPropertyChanging("所属试卷名")
            Me._所属试卷名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("所属试卷名")
            Me.On所属试卷名Changed()
        End Set
    End Property
    Private _所属试卷名 As String
    Partial Private Sub On所属试卷名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On所属试卷名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 提取次数() As Nullable(Of Int32)
        Get
            Return Me._提取次数
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On提取次数Changing(value)
            Me.ReportPropertyChanging("提取次数")
            Me._提取次数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("提取次数")
            Me.On提取次数Changed()
        End Set
    End Property
    Private _提取次数 As Nullable(Of Int32)
    Partial Private Sub On提取次数Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On提取次数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 提取日期() As Nullable(Of DateTime)
        Get
            Return Me._提取日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On提取日期Changing(value)
            Me.ReportPropertyChanging("提取日期")
            Me._提取日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("提取日期")
            Me.On提取日期Changed()
        End Set
    End Property
    Private _提取日期 As Nullable(Of DateTime)
    Partial Private Sub On提取日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On提取日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核OneselfID() As String
        Get
            Return Me._审核OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核OneselfID")
            Me._审核OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核OneselfID")
            Me.On审核OneselfIDChanged()
        End Set
    End Property
    Private _审核OneselfID As String
    Partial Private Sub On审核OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核人姓名() As String
        Get
            Return Me._审核人姓名
        End Get
        Set(ByVal value As String)
            Me.On审核人姓名Changing(value)
            Me.ReportPropertyChanging("审核人姓名")
            Me._审核人姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核人姓名")
            Me.On审核人姓名Changed()
        End Set
    End Property
    Private _审核人姓名 As String
    Partial Private Sub On审核人姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核人姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 推荐程度() As Nullable(Of Int32)
        Get
            Return Me._推荐程度
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On推荐程度Changing(value)
            Me.ReportPropertyChanging("推荐程度")
            Me._推荐程度 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("推荐程度")
            Me.On推荐程度Changed()
        End Set
    End Property
    Private _推荐程度 As Nullable(Of Int32)
    Partial Private Sub On推荐程度Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On推荐程度Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 选取标志() As Nullable(Of Int32)
        Get
            Return Me._选取标志
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On选取标志Changing(value)
            Me.ReportPropertyChanging("选取标志")
            Me._选取标志 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("选取标志")
            Me.On选取标志Changed()
        End Set
    End Property
    Private _选取标志 As Nullable(Of Int32)
    Partial Private Sub On选取标志Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On选取标志Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 屏蔽标志() As Nullable(Of Int32)
        Get
            Return Me._屏蔽标志
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On屏蔽标志Changing(value)
            Me.ReportPropertyChanging("屏蔽标志")
            Me._屏蔽标志 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("屏蔽标志")
            Me.On屏蔽标志Changed()
        End Set
    End Property
    Private _屏蔽标志 As Nullable(Of Int32)
    Partial Private Sub On屏蔽标志Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On屏蔽标志Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On日期Changing(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.On日期Changed()
        End Set
    End Property
    Private _日期 As Nullable(Of DateTime)
    Partial Private Sub On日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题资料() As String
        Get
            Return Me._试题资料
        End Get
        Set(ByVal value As String)
            Me.On试题资料Changing(value)
            Me.ReportPropertyChanging("试题资料")
            Me._试题资料 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题资料")
            Me.On试题资料Changed()
        End Set
    End Property
    Private _试题资料 As String
    Partial Private Sub On试题资料Changing(ByVal value As String)
    End Sub
    Partial Private Sub On试题资料Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me.On知识点OneselfIDChanging(value)
            Me.ReportPropertyChanging("知识点OneselfID")
            Me._知识点OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("知识点OneselfID")
            Me.On知识点OneselfIDChanged()
        End Set
    End Property
    Private _知识点OneselfID As String
    Partial Private Sub On知识点OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On知识点OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 状态() As String
        Get
            Return Me._状态
        End Get
        Set(ByVal value As String)
            Me.On状态Changing(value)
            Me.ReportPropertyChanging("状态")
            Me._状态 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("状态")
            Me.On状态Changed()
        End Set
    End Property
    Private _状态 As String
    Partial Private Sub On状态Changing(ByVal value As String)
    End Sub
    Partial Private Sub On状态Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 是否免费() As String
        Get
            Return Me._是否免费
        End Get
        Set(ByVal value As String)
            Me.On是否免费Changing(value)
            Me.ReportPropertyChanging("是否免费")
            Me._是否免费 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("是否免费")
            Me.On是否免费Changed()
        End Set
    End Property
    Private _是否免费 As String
    Partial Private Sub On是否免费Changing(ByVal value As String)
    End Sub
    Partial Private Sub On是否免费Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 出售价格() As Nullable(Of Int32)
        Get
            Return Me._出售价格
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On出售价格Changing(value)
            Me.ReportPropertyChanging("出售价格")
            Me._出售价格 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("出售价格")
            Me.On出售价格Changed()
        End Set
    End Property
    Private _出售价格 As Nullable(Of Int32)
    Partial Private Sub On出售价格Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On出售价格Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试题库c9"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户试题库c9
    Inherits EntityObject

    Public Shared Function Create用户试题库c9(ByVal oneselfID As String) As 用户试题库c9
        Dim 用户试题库c9 As 用户试题库c9 = New 用户试题库c9()
        用户试题库c9.OneselfID = oneselfID
        Return 用户试题库c9
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题分类OneselfID() As String
        Get
            Return Me._试题分类OneselfID
        End Get
        Set(ByVal value As String)
            Me.On试题分类OneselfIDChanging(value)
            Me.ReportPropertyChanging("试题分类OneselfID")
            Me._试题分类OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题分类OneselfID")
            Me.On试题分类OneselfIDChanged()
        End Set
    End Property
    Private _试题分类OneselfID As String
    Partial Private Sub On试题分类OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On试题分类OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加人OneselfID() As String
        Get
            Return Me._添加人OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加人OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加人OneselfID")
            Me._添加人OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加人OneselfID")
            Me.On添加人OneselfIDChanged()
        End Set
    End Property
    Private _添加人OneselfID As String
    Partial Private Sub On添加人OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加人OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 题型() As String
        Get
            Return Me._题型
        End Get
        Set(ByVal value As String)
            Me.On题型Changing(value)
            Me.ReportPropertyChanging("题型")
            Me._题型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("题型")
            Me.On题型Changed()
        End Set
    End Property
    Private _题型 As String
    Partial Private Sub On题型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On题型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 难度() As String
        Get
            Return Me._难度
        End Get
        Set(ByVal value As String)
            Me.On难度Changing(value)
            Me.ReportPropertyChanging("难度")
            Me._难度 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("难度")
            Me.On难度Changed()
        End Set
    End Property
    Private _难度 As String
    Partial Private Sub On难度Changing(ByVal value As String)
    End Sub
    Partial Private Sub On难度Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 适用级别() As String
        Get
            Return Me._适用级别
        End Get
        Set(ByVal value As String)
            Me.On适用级别Changing(value)
            Me.ReportPropertyChanging("适用级别")
            Me._适用级别 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("适用级别")
            Me.On适用级别Changed()
        End Set
    End Property
    Private _适用级别 As String
    Partial Private Sub On适用级别Changing(ByVal value As String)
    End Sub
    Partial Private Sub On适用级别Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加人姓名() As String
        Get
            Return Me._添加人姓名
        End Get
        Set(ByVal value As String)
            Me.On添加人姓名Changing(value)
            Me.ReportPropertyChanging("添加人姓名")
            Me._添加人姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加人姓名")
            Me.On添加人姓名Changed()
        End Set
    End Property
    Private _添加人姓名 As String
    Partial Private Sub On添加人姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加人姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 标题() As String
        Get
            Return Me._标题
        End Get
        Set(ByVal value As String)
            Me.On标题Changing(value)
            Me.ReportPropertyChanging("标题")
            Me._标题 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("标题")
            Me.On标题Changed()
        End Set
    End Property
    Private _标题 As String
    Partial Private Sub On标题Changing(ByVal value As String)
    End Sub
    Partial Private Sub On标题Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题内容预览() As String
        Get
            Return Me._试题内容预览
        End Get
        Set(ByVal value As String)
            Me.On试题内容预览Changing(value)
            Me.ReportPropertyChanging("试题内容预览")
            Me._试题内容预览 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题内容预览")
            Me.On试题内容预览Changed()
        End Set
    End Property
    Private _试题内容预览 As String
    Partial Private Sub On试题内容预览Changing(ByVal value As String)
    End Sub
    Partial Private Sub On试题内容预览Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文理() As String
        Get
            Return Me._文理
        End Get
        Set(ByVal value As String)
            Me.On文理Changing(value)
            Me.ReportPropertyChanging("文理")
            Me._文理 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文理")
            Me.On文理Changed()
        End Set
    End Property
    Private _文理 As String
    Partial Private Sub On文理Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文理Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题内容() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._试题内容)
        End Get
        Set(ByVal value As Byte())
            Me.On试题内容Changing(value)
            Me.ReportPropertyChanging("试题内容")
            Me._试题内容 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题内容")
            Me.On试题内容Changed()
        End Set
    End Property
    Private _试题内容 As Byte()
    Partial Private Sub On试题内容Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On试题内容Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文件名() As String
        Get
            Return Me._文件名
        End Get
        Set(ByVal value As String)
            Me.On文件名Changing(value)
            Me.ReportPropertyChanging("文件名")
            Me._文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文件名")
            Me.On文件名Changed()
        End Set
    End Property
    Private _文件名 As String
    Partial Private Sub On文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文件名类型() As String
        Get
            Return Me._文件名类型
        End Get
        Set(ByVal value As String)
            Me.On文件名类型Changing(value)
            Me.ReportPropertyChanging("文件名类型")
            Me._文件名类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文件名类型")
            Me.On文件名类型Changed()
        End Set
    End Property
    Private _文件名类型 As String
    Partial Private Sub On文件名类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文件名类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分数() As Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On分数Changing(value)
            Me.ReportPropertyChanging("分数")
            Me._分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("分数")
            Me.On分数Changed()
        End Set
    End Property
    Private _分数 As Nullable(Of Double)
    Partial Private Sub On分数Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On分数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 所属试卷名() As String
        Get
            Return Me._所属试卷名
        End Get
        Set(ByVal value As String)
            Me.On所属试卷名Changing(value)
            Me.ReportPropertyChanging("所属试卷名")
            Me._所属试卷名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("所属试卷名")
            Me.On所属试卷名Changed()
        End Set
    End Property
    Private _所属试卷名 As String
    Partial Private Sub On所属试卷名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On所属试卷名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 提取次数() As Nullable(Of Int32)
        Get
            Return Me._提取次数
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On提取次数Changing(value)
            Me.ReportPropertyChanging("提取次数")
            Me._提取次数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("提取次数")
            Me.On提取次数Changed()
        End Set
    End Property
    Private _提取次数 As Nullable(Of Int32)
    Partial Private Sub On提取次数Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On提取次数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 提取日期() As Nullable(Of DateTime)
        Get
            Return Me._提取日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On提取日期Changing(value)
            Me.ReportPropertyChanging("提取日期")
            Me._提取日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("提取日期")
            Me.On提取日期Changed()
        End Set
    End Property
    Private _提取日期 As Nullable(Of DateTime)
    Partial Private Sub On提取日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On提取日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核OneselfID() As String
        Get
            Return Me._审核OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核OneselfID")
            Me._审核OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核OneselfID")
            Me.On审核OneselfIDChanged()
        End Set
    End Property
    Private _审核OneselfID As String
    Partial Private Sub On审核OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核人姓名() As String
        Get
            Return Me._审核人姓名
        End Get
        Set(ByVal value As String)
            Me.On审核人姓名Changing(value)
            Me.ReportPropertyChanging("审核人姓名")
            Me._审核人姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核人姓名")
            Me.On审核人姓名Changed()
        End Set
    End Property
    Private _审核人姓名 As String
    Partial Private Sub On审核人姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核人姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 推荐程度() As Nullable(Of Int32)
        Get
            Return Me._推荐程度
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On推荐程度Changing(value)
            Me.ReportPropertyChanging("推荐程度")
            Me._推荐程度 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("推荐程度")
            Me.On推荐程度Changed()
        End Set
    End Property
    Private _推荐程度 As Nullable(Of Int32)
    Partial Private Sub On推荐程度Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On推荐程度Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 选取标志() As Nullable(Of Int32)
        Get
            Return Me._选取标志
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On选取标志Changing(value)
            Me.ReportPropertyChanging("选取标志")
            Me._选取标志 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("选取标志")
            Me.On选取标志Changed()
        End Set
    End Property
    Private _选取标志 As Nullable(Of Int32)
    Partial Private Sub On选取标志Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On选取标志Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 屏蔽标志() As Nullable(Of Int32)
        Get
            Return Me._屏蔽标志
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On屏蔽标志Changing(value)
            Me.ReportPropertyChanging("屏蔽标志")
            Me._屏蔽标志 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("屏蔽标志")
            Me.On屏蔽标志Changed()
        End Set
    End Property
    Private _屏蔽标志 As Nullable(Of Int32)
    Partial Private Sub On屏蔽标志Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On屏蔽标志Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On日期Changing(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.On日期Changed()
        End Set
    End Property
    Private _日期 As Nullable(Of DateTime)
    Partial Private Sub On日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题资料() As String
        Get
            Return Me._试题资料
        End Get
        Set(ByVal value As String)
            Me.On试题资料Changing(value)
            Me.ReportPropertyChanging("试题资料")
            Me._试题资料 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题资料")
            Me.On试题资料Changed()
        End Set
    End Property
    Private _试题资料 As String
    Partial Private Sub On试题资料Changing(ByVal value As String)
    End Sub
    Partial Private Sub On试题资料Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me.On知识点OneselfIDChanging(value)
            Me.ReportPropertyChanging("知识点OneselfID")
            Me._知识点OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("知识点OneselfID")
            Me.On知识点OneselfIDChanged()
        End Set
    End Property
    Private _知识点OneselfID As String
    Partial Private Sub On知识点OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On知识点OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 状态() As String
        Get
            Return Me._状态
        End Get
        Set(ByVal value As String)
            Me.On状态Changing(value)
            Me.ReportPropertyChanging("状态")
            Me._状态 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("状态")
            Me.On状态Changed()
        End Set
    End Property
    Private _状态 As String
    Partial Private Sub On状态Changing(ByVal value As String)
    End Sub
    Partial Private Sub On状态Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 是否免费() As String
        Get
            Return Me._是否免费
        End Get
        Set(ByVal value As String)
            Me.On是否免费Changing(value)
            Me.ReportPropertyChanging("是否免费")
            Me._是否免费 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("是否免费")
            Me.On是否免费Changed()
        End Set
    End Property
    Private _是否免费 As String
    Partial Private Sub On是否免费Changing(ByVal value As String)
    End Sub
    Partial Private Sub On是否免费Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 出售价格() As Nullable(Of Int32)
        Get
            Return Me._出售价格
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On出售价格Changing(value)
            Me.ReportPropertyChanging("出售价格")
            Me._出售价格 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("出售价格")
            Me.On出售价格Changed()
        End Set
    End Property
    Private _出售价格 As Nullable(Of Int32)
    Partial Private Sub On出售价格Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On出售价格Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试题库g1"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户试题库g1
    Inherits EntityObject

    Public Shared Function Create用户试题库g1(ByVal oneselfID As String) As 用户试题库g1
        Dim 用户试题库g1 As 用户试题库g1 = New 用户试题库g1()
        用户试题库g1.OneselfID = oneselfID
        Return 用户试题库g1
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题分类OneselfID() As String
        Get
            Return Me._试题分类OneselfID
        End Get
        Set(ByVal value As String)
            Me.On试题分类OneselfIDChanging(value)
            Me.ReportPropertyChanging("试题分类OneselfID")
            Me._试题分类OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题分类OneselfID")
            Me.On试题分类OneselfIDChanged()
        End Set
    End Property
    Private _试题分类OneselfID As String
    Partial Private Sub On试题分类OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On试题分类OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加人OneselfID() As String
        Get
            Return Me._添加人OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加人OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加人OneselfID")
            Me._添加人OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加人OneselfID")
            Me.On添加人OneselfIDChanged()
        End Set
    End Property
    Private _添加人OneselfID As String
    Partial Private Sub On添加人OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加人OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 题型() As String
        Get
            Return Me._题型
        End Get
        Set(ByVal value As String)
            Me.On题型Changing(value)
            Me.ReportPropertyChanging("题型")
            Me._题型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("题型")
            Me.On题型Changed()
        End Set
    End Property
    Private _题型 As String
    Partial Private Sub On题型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On题型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 难度() As String
        Get
            Return Me._难度
        End Get
        Set(ByVal value As String)
            Me.On难度Changing(value)
            Me.ReportPropertyChanging("难度")
            Me._难度 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("难度")
            Me.On难度Changed()
        End Set
    End Property
    Private _难度 As String
    Partial Private Sub On难度Changing(ByVal value As String)
    End Sub
    Partial Private Sub On难度Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 适用级别() As String
        Get
            Return Me._适用级别
        End Get
        Set(ByVal value As String)
            Me.On适用级别Changing(value)
            Me.ReportPropertyChanging("适用级别")
            Me._适用级别 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("适用级别")
            Me.On适用级别Changed()
        End Set
    End Property
    Private _适用级别 As String
    Partial Private Sub On适用级别Changing(ByVal value As String)
    End Sub
    Partial Private Sub On适用级别Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加人姓名() As String
        Get
            Return Me._添加人姓名
        End Get
        Set(ByVal value As String)
            Me.On添加人姓名Changing(value)
            Me.ReportPropertyChanging("添加人姓名")
            Me._添加人姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加人姓名")
            Me.On添加人姓名Changed()
        End Set
    End Property
    Private _添加人姓名 As String
    Partial Private Sub On添加人姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加人姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 标题() As String
        Get
            Return Me._标题
        End Get
        Set(ByVal value As String)
            Me.On标题Changing(value)
            Me.ReportPropertyChanging("标题")
            Me._标题 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("标题")
            Me.On标题Changed()
        End Set
    End Property
    Private _标题 As String
    Partial Private Sub On标题Changing(ByVal value As String)
    End Sub
    Partial Private Sub On标题Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题内容预览() As String
        Get
            Return Me._试题内容预览
        End Get
        Set(ByVal value As String)
            Me.On试题内容预览Changing(value)
            Me.ReportPropertyChanging("试题内容预览")
            Me._试题内容预览 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题内容预览")
            Me.On试题内容预览Changed()
        End Set
    End Property
    Private _试题内容预览 As String
    Partial Private Sub On试题内容预览Changing(ByVal value As String)
    End Sub
    Partial Private Sub On试题内容预览Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文理() As String
        Get
            Return Me._文理
        End Get
        Set(ByVal value As String)
            Me.On文理Changing(value)
            Me.ReportPropertyChanging("文理")
            Me._文理 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文理")
            Me.On文理Changed()
        End Set
    End Property
    Private _文理 As String
    Partial Private Sub On文理Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文理Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题内容() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._试题内容)
        End Get
        Set(ByVal value As Byte())
            Me.On试题内容Changing(value)
            Me.ReportPropertyChanging("试题内容")
            Me._试题内容 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题内容")
            Me.On试题内容Changed()
        End Set
    End Property
    Private _试题内容 As Byte()
    Partial Private Sub On试题内容Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On试题内容Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文件名() As String
        Get
            Return Me._文件名
        End Get
        Set(ByVal value As String)
            Me.On文件名Changing(value)
            Me.ReportPropertyChanging("文件名")
            Me._文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文件名")
            Me.On文件名Changed()
        End Set
    End Property
    Private _文件名 As String
    Partial Private Sub On文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文件名类型() As String
        Get
            Return Me._文件名类型
        End Get
        Set(ByVal value As String)
            Me.On文件名类型Changing(value)
            Me.ReportPropertyChanging("文件名类型")
            Me._文件名类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文件名类型")
            Me.On文件名类型Changed()
        End Set
    End Property
    Private _文件名类型 As String
    Partial Private Sub On文件名类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文件名类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分数() As Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On分数Changing(value)
            Me.ReportPropertyChanging("分数")
            Me._分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("分数")
            Me.On分数Changed()
        End Set
    End Property
    Private _分数 As Nullable(Of Double)
    Partial Private Sub On分数Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On分数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 所属试卷名() As String
        Get
            Return Me._所属试卷名
        End Get
        Set(ByVal value As String)
            Me.On所属试卷名Changing(value)
            Me.ReportPropertyChanging("所属试卷名")
            Me._所属试卷名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("所属试卷名")
            Me.On所属试卷名Changed()
        End Set
    End Property
    Private _所属试卷名 As String
    Partial Private Sub On所属试卷名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On所属试卷名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 提取次数() As Nullable(Of Int32)
        Get
            Return Me._提取次数
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On提取次数Changing(value)
            Me.ReportPropertyChanging("提取次数")
            Me._提取次数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("提取次数")
            Me.On提取次数Changed()
        End Set
    End Property
    Private _提取次数 As Nullable(Of Int32)
    Partial Private Sub On提取次数Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On提取次数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 提取日期() As Nullable(Of DateTime)
        Get
            Return Me._提取日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On提取日期Changing(value)
            Me.ReportPropertyChanging("提取日期")
            Me._提取日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("提取日期")
            Me.On提取日期Changed()
        End Set
    End Property
    Private _提取日期 As Nullable(Of DateTime)
    Partial Private Sub On提取日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On提取日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核OneselfID() As String
        Get
            Return Me._审核OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核OneselfID")
            Me._审核OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核OneselfID")
            Me.On审核OneselfIDChanged()
        End Set
    End Property
    Private _审核OneselfID As String
    Partial Private Sub On审核OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核人姓名() As String
        Get
            Return Me._审核人姓名
        End Get
        Set(ByVal value As String)
            Me.On审核人姓名Changing(value)
            Me.ReportPropertyChanging("审核人姓名")
            Me._审核人姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核人姓名")
            Me.On审核人姓名Changed()
        End Set
    End Property
    Private _审核人姓名 As String
    Partial Private Sub On审核人姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核人姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 推荐程度() As Nullable(Of Int32)
        Get
            Return Me._推荐程度
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On推荐程度Changing(value)
            Me.ReportPropertyChanging("推荐程度")
            Me._推荐程度 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("推荐程度")
            Me.On推荐程度Changed()
        End Set
    End Property
    Private _推荐程度 As Nullable(Of Int32)
    Partial Private Sub On推荐程度Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On推荐程度Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 选取标志() As Nullable(Of Int32)
        Get
            Return Me._选取标志
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On选取标志Changing(value)
            Me.ReportPropertyChanging("选取标志")
            Me._选取标志 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("选取标志")
            Me.On选取标志Changed()
        End Set
    End Property
    Private _选取标志 As Nullable(Of Int32)
    Partial Private Sub On选取标志Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On选取标志Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 屏蔽标志() As Nullable(Of Int32)
        Get
            Return Me._屏蔽标志
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On屏蔽标志Changing(value)
            Me.ReportPropertyChanging("屏蔽标志")
            Me._屏蔽标志 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("屏蔽标志")
            Me.On屏蔽标志Changed()
        End Set
    End Property
    Private _屏蔽标志 As Nullable(Of Int32)
    Partial Private Sub On屏蔽标志Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On屏蔽标志Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On日期Changing(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.On日期Changed()
        End Set
    End Property
    Private _日期 As Nullable(Of DateTime)
    Partial Private Sub On日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题资料() As String
        Get
            Return Me._试题资料
        End Get
        Set(ByVal value As String)
            Me.On试题资料Changing(value)
            Me.ReportPropertyChanging("试题资料")
            Me._试题资料 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题资料")
            Me.On试题资料Changed()
        End Set
    End Property
    Private _试题资料 As String
    Partial Private Sub On试题资料Changing(ByVal value As String)
    End Sub
    Partial Private Sub On试题资料Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me.On知识点OneselfIDChanging(value)
            Me.ReportPropertyChanging("知识点OneselfID")
            Me._知识点OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("知识点OneselfID")
            Me.On知识点OneselfIDChanged()
        End Set
    End Property
    Private _知识点OneselfID As String
    Partial Private Sub On知识点OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On知识点OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 状态() As String
        Get
            Return Me._状态
        End Get
        Set(ByVal value As String)
            Me.On状态Changing(value)
            Me.ReportPropertyChanging("状态")
            Me._状态 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("状态")
            Me.On状态Changed()
        End Set
    End Property
    Private _状态 As String
    Partial Private Sub On状态Changing(ByVal value As String)
    End Sub
    Partial Private Sub On状态Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 是否免费() As String
        Get
            Return Me._是否免费
        End Get
        Set(ByVal value As String)
            Me.On是否免费Changing(value)
            Me.ReportPropertyChanging("是否免费")
            Me._是否免费 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("是否免费")
            Me.On是否免费Changed()
        End Set
    End Property
    Private _是否免费 As String
    Partial Private Sub On是否免费Changing(ByVal value As String)
    End Sub
    Partial Private Sub On是否免费Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 出售价格() As Nullable(Of Int32)
        Get
            Return Me._出售价格
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On出售价格Changing(value)
            Me.ReportPropertyChanging("出售价格")
            Me._出售价格 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("出售价格")
            Me.On出售价格Changed()
        End Set
    End Property
    Private _出售价格 As Nullable(Of Int32)
    Partial Private Sub On出售价格Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On出售价格Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试题库g2"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户试题库g2
    Inherits EntityObject

    Public Shared Function Create用户试题库g2(ByVal oneselfID As String) As 用户试题库g2
        Dim 用户试题库g2 As 用户试题库g2 = New 用户试题库g2()
        用户试题库g2.OneselfID = oneselfID
        Return 用户试题库g2
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题分类OneselfID() As String
        Get
            Return Me._试题分类OneselfID
        End Get
        Set(ByVal value As String)
            Me.On试题分类OneselfIDChanging(value)
            Me.ReportPropertyChanging("试题分类OneselfID")
            Me._试题分类OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题分类OneselfID")
            Me.On试题分类OneselfIDChanged()
        End Set
    End Property
    Private _试题分类OneselfID As String
    Partial Private Sub On试题分类OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On试题分类OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加人OneselfID() As String
        Get
            Return Me._添加人OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加人OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加人OneselfID")
            Me._添加人OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加人OneselfID")
            Me.On添加人OneselfIDChanged()
        End Set
    End Property
    Private _添加人OneselfID As String
    Partial Private Sub On添加人OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加人OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 题型() As String
        Get
            Return Me._题型
        End Get
        Set(ByVal value As String)
            Me.On题型Changing(value)
            Me.ReportPropertyChanging("题型")
            Me._题型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("题型")
            Me.On题型Changed()
        End Set
    End Property
    Private _题型 As String
    Partial Private Sub On题型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On题型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 难度() As String
        Get
            Return Me._难度
        End Get
        Set(ByVal value As String)
            Me.On难度Changing(value)
            Me.ReportPropertyChanging("难度")
            Me._难度 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("难度")
            Me.On难度Changed()
        End Set
    End Property
    Private _难度 As String
    Partial Private Sub On难度Changing(ByVal value As String)
    End Sub
    Partial Private Sub On难度Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 适用级别() As String
        Get
            Return Me._适用级别
        End Get
        Set(ByVal value As String)
            Me.On适用级别Changing(value)
            Me.ReportPropertyChanging("适用级别")
            Me._适用级别 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("适用级别")
            Me.On适用级别Changed()
        End Set
    End Property
    Private _适用级别 As String
    Partial Private Sub On适用级别Changing(ByVal value As String)
    End Sub
    Partial Private Sub On适用级别Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加人姓名() As String
        Get
            Return Me._添加人姓名
        End Get
        Set(ByVal value As String)
            Me.On添加人姓名Changing(value)
            Me.ReportPropertyChanging("添加人姓名")
            Me._添加人姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加人姓名")
            Me.On添加人姓名Changed()
        End Set
    End Property
    Private _添加人姓名 As String
    Partial Private Sub On添加人姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加人姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 标题() As String
        Get
            Return Me._标题
        End Get
        Set(ByVal value As String)
            Me.On标题Changing(value)
            Me.ReportPropertyChanging("标题")
            Me._标题 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("标题")
            Me.On标题Changed()
        End Set
    End Property
    Private _标题 As String
    Partial Private Sub On标题Changing(ByVal value As String)
    End Sub
    Partial Private Sub On标题Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题内容预览() As String
        Get
            Return Me._试题内容预览
        End Get
        Set(ByVal value As String)
            Me.On试题内容预览Changing(value)
            Me.ReportPropertyChanging("试题内容预览")
            Me._试题内容预览 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题内容预览")
            Me.On试题内容预览Changed()
        End Set
    End Property
    Private _试题内容预览 As String
    Partial Private Sub On试题内容预览Changing(ByVal value As String)
    End Sub
    Partial Private Sub On试题内容预览Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文理() As String
        Get
            Return Me._文理
        End Get
        Set(ByVal value As String)
            Me.On文理Changing(value)
            Me.ReportPropertyChanging("文理")
            Me._文理 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文理")
            Me.On文理Changed()
        End Set
    End Property
    Private _文理 As String
    Partial Private Sub On文理Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文理Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题内容() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._试题内容)
        End Get
        Set(ByVal value As Byte())
            Me.On试题内容Changing(value)
            Me.ReportPropertyChanging("试题内容")
            Me._试题内容 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题内容")
            Me.On试题内容Changed()
        End Set
    End Property
    Private _试题内容 As Byte()
    Partial Private Sub On试题内容Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On试题内容Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文件名() As String
        Get
            Return Me._文件名
        End Get
        Set(ByVal value As String)
            Me.On文件名Changing(value)
            Me.ReportPropertyChanging("文件名")
            Me._文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文件名")
            Me.On文件名Changed()
        End Set
    End Property
    Private _文件名 As String
    Partial Private Sub On文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文件名类型() As String
        Get
            Return Me._文件名类型
        End Get
        Set(ByVal value As String)
            Me.On文件名类型Changing(value)
            Me.ReportPropertyChanging("文件名类型")
            Me._文件名类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文件名类型")
            Me.On文件名类型Changed()
        End Set
    End Property
    Private _文件名类型 As String
    Partial Private Sub On文件名类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文件名类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分数() As Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On分数Changing(value)
            Me.ReportPropertyChanging("分数")
            Me._分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("分数")
            Me.On分数Changed()
        End Set
    End Property
    Private _分数 As Nullable(Of Double)
    Partial Private Sub On分数Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On分数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 所属试卷名() As String
        Get
            Return Me._所属试卷名
        End Get
        Set(ByVal value As String)
            Me.On所属试卷名Changing(value)
            Me.ReportPropertyChanging("所属试卷名")
            Me._所属试卷名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("所属试卷名")
            Me.On所属试卷名Changed()
        End Set
    End Property
    Private _所属试卷名 As String
    Partial Private Sub On所属试卷名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On所属试卷名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 提取次数() As Nullable(Of Int32)
        Get
            Return Me._提取次数
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On提取次数Changing(value)
            Me.ReportPropertyChanging("提取次数")
            Me._提取次数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("提取次数")
            Me.On提取次数Changed()
        End Set
    End Property
    Private _提取次数 As Nullable(Of Int32)
    Partial Private Sub On提取次数Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On提取次数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 提取日期() As Nullable(Of DateTime)
        Get
            Return Me._提取日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On提取日期Changing(value)
            Me.ReportPropertyChanging("提取日期")
            Me._提取日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("提取日期")
            Me.On提取日期Changed()
        End Set
    End Property
    Private _提取日期 As Nullable(Of DateTime)
    Partial Private Sub On提取日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On提取日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核OneselfID() As String
        Get
            Return Me._审核OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核OneselfID")
            Me._审核OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核OneselfID")
            Me.On审核OneselfIDChanged()
        End Set
    End Property
    Private _审核OneselfID As String
    Partial Private Sub On审核OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核人姓名() As String
        Get
            Return Me._审核人姓名
        End Get
        Set(ByVal value As String)
            Me.On审核人姓名Changing(value)
            Me.ReportPropertyChanging("审核人姓名")
            Me._审核人姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核人姓名")
            Me.On审核人姓名Changed()
        End Set
    End Property
    Private _审核人姓名 As String
    Partial Private Sub On审核人姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核人姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 推荐程度() As Nullable(Of Int32)
        Get
            Return Me._推荐程度
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On推荐程度Changing(value)
            Me.ReportPropertyChanging("推荐程度")
            Me._推荐程度 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("推荐程度")
            Me.On推荐程度Changed()
        End Set
    End Property
    Private _推荐程度 As Nullable(Of Int32)
    Partial Private Sub On推荐程度Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On推荐程度Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 选取标志() As Nullable(Of Int32)
        Get
            Return Me._选取标志
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On选取标志Changing(value)
            Me.ReportPropertyChanging("选取标志")
            Me._选取标志 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("选取标志")
            Me.On选取标志Changed()
        End Set
    End Property
    Private _选取标志 As Nullable(Of Int32)
    Partial Private Sub On选取标志Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On选取标志Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 屏蔽标志() As Nullable(Of Int32)
        Get
            Return Me._屏蔽标志
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On屏蔽标志Changing(value)
            Me.ReportPropertyChanging("屏蔽标志")
            Me._屏蔽标志 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("屏蔽标志")
            Me.On屏蔽标志Changed()
        End Set
    End Property
    Private _屏蔽标志 As Nullable(Of Int32)
    Partial Private Sub On屏蔽标志Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On屏蔽标志Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On日期Changing(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.On日期Changed()
        End Set
    End Property
    Private _日期 As Nullable(Of DateTime)
    Partial Private Sub On日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题资料() As String
        Get
            Return Me._试题资料
        End Get
        Set(ByVal value As String)
            Me.On试题资料Changing(value)
            Me.ReportPropertyChanging("试题资料")
            Me._试题资料 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题资料")
            Me.On试题资料Changed()
        End Set
    End Property
    Private _试题资料 As String
    Partial Private Sub On试题资料Changing(ByVal value As String)
    End Sub
    Partial Private Sub On试题资料Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me.On知识点OneselfIDChanging(value)
            Me.ReportPropertyChanging("知识点OneselfID")
            Me._知识点OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("知识点OneselfID")
            Me.On知识点OneselfIDChanged()
        End Set
    End Property
    Private _知识点OneselfID As String
    Partial Private Sub On知识点OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On知识点OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 状态() As String
        Get
            Return Me._状态
        End Get
        Set(ByVal value As String)
            Me.On状态Changing(value)
            Me.ReportPropertyChanging("状态")
            Me._状态 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("状态")
            Me.On状态Changed()
        End Set
    End Property
    Private _状态 As String
    Partial Private Sub On状态Changing(ByVal value As String)
    End Sub
    Partial Private Sub On状态Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 是否免费() As String
        Get
            Return Me._是否免费
        End Get
        Set(ByVal value As String)
            Me.On是否免费Changing(value)
            Me.ReportPropertyChanging("是否免费")
            Me._是否免费 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("是否免费")
            Me.On是否免费Changed()
        End Set
    End Property
    Private _是否免费 As String
    Partial Private Sub On是否免费Changing(ByVal value As String)
    End Sub
    Partial Private Sub On是否免费Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 出售价格() As Nullable(Of Int32)
        Get
            Return Me._出售价格
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On出售价格Changing(value)
            Me.ReportPropertyChanging("出售价格")
            Me._出售价格 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("出售价格")
            Me.On出售价格Changed()
        End Set
    End Property
    Private _出售价格 As Nullable(Of Int32)
    Partial Private Sub On出售价格Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On出售价格Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试题库g3"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户试题库g3
    Inherits EntityObject

    Public Shared Function Create用户试题库g3(ByVal oneselfID As String) As 用户试题库g3
        Dim 用户试题库g3 As 用户试题库g3 = New 用户试题库g3()
        用户试题库g3.OneselfID = oneselfID
        Return 用户试题库g3
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题分类OneselfID() As String
        Get
            Return Me._试题分类OneselfID
        End Get
        Set(ByVal value As String)
            Me.On试题分类OneselfIDChanging(value)
            Me.ReportPropertyChanging("试题分类OneselfID")
            Me._试题分类OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题分类OneselfID")
            Me.On试题分类OneselfIDChanged()
        End Set
    End Property
    Private _试题分类OneselfID As String
    Partial Private Sub On试题分类OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On试题分类OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加人OneselfID() As String
        Get
            Return Me._添加人OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加人OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加人OneselfID")
            Me._添加人OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加人OneselfID")
            Me.On添加人OneselfIDChanged()
        End Set
    End Property
    Private _添加人OneselfID As String
    Partial Private Sub On添加人OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加人OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 题型() As String
        Get
            Return Me._题型
        End Get
        Set(ByVal value As String)
            Me.On题型Changing(value)
            Me.ReportPropertyChanging("题型")
            Me._题型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("题型")
            Me.On题型Changed()
        End Set
    End Property
    Private _题型 As String
    Partial Private Sub On题型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On题型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 难度() As String
        Get
            Return Me._难度
        End Get
        Set(ByVal value As String)
            Me.On难度Changing(value)
            Me.ReportPropertyChanging("难度")
            Me._难度 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("难度")
            Me.On难度Changed()
        End Set
    End Property
    Private _难度 As String
    Partial Private Sub On难度Changing(ByVal value As String)
    End Sub
    Partial Private Sub On难度Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 适用级别() As String
        Get
            Return Me._适用级别
        End Get
        Set(ByVal value As String)
            Me.On适用级别Changing(value)
            Me.ReportPropertyChanging("适用级别")
            Me._适用级别 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("适用级别")
            Me.On适用级别Changed()
        End Set
    End Property
    Private _适用级别 As String
    Partial Private Sub On适用级别Changing(ByVal value As String)
    End Sub
    Partial Private Sub On适用级别Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加人姓名() As String
        Get
            Return Me._添加人姓名
        End Get
        Set(ByVal value As String)
            Me.On添加人姓名Changing(value)
            Me.ReportPropertyChanging("添加人姓名")
            Me._添加人姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加人姓名")
            Me.On添加人姓名Changed()
        End Set
    End Property
    Private _添加人姓名 As String
    Partial Private Sub On添加人姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加人姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 标题() As String
        Get
            Return Me._标题
        End Get
        Set(ByVal value As String)
            Me.On标题Changing(value)
            Me.ReportPropertyChanging("标题")
            Me._标题 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("标题")
            Me.On标题Changed()
        End Set
    End Property
    Private _标题 As String
    Partial Private Sub On标题Changing(ByVal value As String)
    End Sub
    Partial Private Sub On标题Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题内容预览() As String
        Get
            Return Me._试题内容预览
        End Get
        Set(ByVal value As String)
            Me.On试题内容预览Changing(value)
            Me.ReportPropertyChanging("试题内容预览")
            Me._试题内容预览 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题内容预览")
            Me.On试题内容预览Changed()
        End Set
    End Property
    Private _试题内容预览 As String
    Partial Private Sub On试题内容预览Changing(ByVal value As String)
    End Sub
    Partial Private Sub On试题内容预览Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文理() As String
        Get
            Return Me._文理
        End Get
        Set(ByVal value As String)
            Me.On文理Changing(value)
            Me.ReportPropertyChanging("文理")
            Me._文理 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文理")
            Me.On文理Changed()
        End Set
    End Property
    Private _文理 As String
    Partial Private Sub On文理Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文理Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题内容() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._试题内容)
        End Get
        Set(ByVal value As Byte())
            Me.On试题内容Changing(value)
            Me.ReportPropertyChanging("试题内容")
            Me._试题内容 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题内容")
            Me.On试题内容Changed()
        End Set
    End Property
    Private _试题内容 As Byte()
    Partial Private Sub On试题内容Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On试题内容Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文件名() As String
        Get
            Return Me._文件名
        End Get
        Set(ByVal value As String)
            Me.On文件名Changing(value)
            Me.ReportPropertyChanging("文件名")
            Me._文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文件名")
            Me.On文件名Changed()
        End Set
    End Property
    Private _文件名 As String
    Partial Private Sub On文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文件名类型() As String
        Get
            Return Me._文件名类型
        End Get
        Set(ByVal value As String)
            Me.On文件名类型Changing(value)
            Me.ReportPropertyChanging("文件名类型")
            Me._文件名类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文件名类型")
            Me.On文件名类型Changed()
        End Set
    End Property
    Private _文件名类型 As String
    Partial Private Sub On文件名类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文件名类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分数() As Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On分数Changing(value)
            Me.ReportPropertyChanging("分数")
            Me._分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("分数")
            Me.On分数Changed()
        End Set
    End Property
    Private _分数 As Nullable(Of Double)
    Partial Private Sub On分数Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On分数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 所属试卷名() As String
        Get
            Return Me._所属试卷名
        End Get
        Set(ByVal value As String)
            Me.On所属试卷名Changing(value)
            Me.ReportPropertyChanging("所属试卷名")
            Me._所属试卷名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("所属试卷名")
            Me.On所属试卷名Changed()
        End Set
    End Property
    Private _所属试卷名 As String
    Partial Private Sub On所属试卷名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On所属试卷名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 提取次数() As Nullable(Of Int32)
        Get
            Return Me._提取次数
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On提取次数Changing(value)
            Me.ReportPropertyChanging("提取次数")
            Me._提取次数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("提取次数")
            Me.On提取次数Changed()
        End Set
    End Property
    Private _提取次数 As Nullable(Of Int32)
    Partial Private Sub On提取次数Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On提取次数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 提取日期() As Nullable(Of DateTime)
        Get
            Return Me._提取日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On提取日期Changing(value)
            Me.ReportPropertyChanging("提取日期")
            Me._提取日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("提取日期")
            Me.On提取日期Changed()
        End Set
    End Property
    Private _提取日期 As Nullable(Of DateTime)
    Partial Private Sub On提取日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On提取日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核OneselfID() As String
        Get
            Return Me._审核OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核OneselfID")
            Me._审核OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核OneselfID")
            Me.On审核OneselfIDChanged()
        End Set
    End Property
    Private _审核OneselfID As String
    Partial Private Sub On审核OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核人姓名() As String
        Get
            Return Me._审核人姓名
        End Get
        Set(ByVal value As String)
            Me.On审核人姓名Changing(value)
            Me.ReportPropertyChanging("审核人姓名")
            Me._审核人姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核人姓名")
            Me.On审核人姓名Changed()
        End Set
    End Property
    Private _审核人姓名 As String
    Partial Private Sub On审核人姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核人姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 推荐程度() As Nullable(Of Int32)
        Get
            Return Me._推荐程度
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On推荐程度Changing(value)
            Me.ReportPropertyChanging("推荐程度")
            Me._推荐程度 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("推荐程度")
            Me.On推荐程度Changed()
        End Set
    End Property
    Private _推荐程度 As Nullable(Of Int32)
    Partial Private Sub On推荐程度Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On推荐程度Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 选取标志() As Nullable(Of Int32)
        Get
            Return Me._选取标志
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On选取标志Changing(value)
            Me.ReportPropertyChanging("选取标志")
            Me._选取标志 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("选取标志")
            Me.On选取标志Changed()
        End Set
    End Property
    Private _选取标志 As Nullable(Of Int32)
    Partial Private Sub On选取标志Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On选取标志Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 屏蔽标志() As Nullable(Of Int32)
        Get
            Return Me._屏蔽标志
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On屏蔽标志Changing(value)
            Me.ReportPropertyChanging("屏蔽标志")
            Me._屏蔽标志 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("屏蔽标志")
            Me.On屏蔽标志Changed()
        End Set
    End Property
    Private _屏蔽标志 As Nullable(Of Int32)
    Partial Private Sub On屏蔽标志Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On屏蔽标志Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On日期Changing(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.On日期Changed()
        End Set
    End Property
    Private _日期 As Nullable(Of DateTime)
    Partial Private Sub On日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题资料() As String
        Get
            Return Me._试题资料
        End Get
        Set(ByVal value As String)
            Me.On试题资料Changing(value)
            Me.ReportPropertyChanging("试题资料")
            Me._试题资料 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题资料")
            Me.On试题资料Changed()
        End Set
    End Property
    Private _试题资料 As String
    Partial Private Sub On试题资料Changing(ByVal value As String)
    End Sub
    Partial Private Sub On试题资料Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me.On知识点OneselfIDChanging(value)
            Me.ReportPropertyChanging("知识点OneselfID")
            Me._知识点OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("知识点OneselfID")
            Me.On知识点OneselfIDChanged()
        End Set
    End Property
    Private _知识点OneselfID As String
    Partial Private Sub On知识点OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On知识点OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 状态() As String
        Get
            Return Me._状态
        End Get
        Set(ByVal value As String)
            Me.On状态Changing(value)
            Me.ReportPropertyChanging("状态")
            Me._状态 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("状态")
            Me.On状态Changed()
        End Set
    End Property
    Private _状态 As String
    Partial Private Sub On状态Changing(ByVal value As String)
    End Sub
    Partial Private Sub On状态Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 是否免费() As String
        Get
            Return Me._是否免费
        End Get
        Set(ByVal value As String)
            Me.On是否免费Changing(value)
            Me.ReportPropertyChanging("是否免费")
            Me._是否免费 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("是否免费")
            Me.On是否免费Changed()
        End Set
    End Property
    Private _是否免费 As String
    Partial Private Sub On是否免费Changing(ByVal value As String)
    End Sub
    Partial Private Sub On是否免费Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 出售价格() As Nullable(Of Int32)
        Get
            Return Me._出售价格
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On出售价格Changing(value)
            Me.ReportPropertyChanging("出售价格")
            Me._出售价格 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("出售价格")
            Me.On出售价格Changed()
        End Set
    End Property
    Private _出售价格 As Nullable(Of Int32)
    Partial Private Sub On出售价格Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On出售价格Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试题库gk"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户试题库gk
    Inherits EntityObject

    Public Shared Function Create用户试题库gk(ByVal oneselfID As String) As 用户试题库gk
        Dim 用户试题库gk As 用户试题库gk = New 用户试题库gk()
        用户试题库gk.OneselfID = oneselfID
        Return 用户试题库gk
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题分类OneselfID() As String
        Get
            Return Me._试题分类OneselfID
        End Get
        Set(ByVal value As String)
            Me.On试题分类OneselfIDChanging(value)
            Me.ReportPropertyChanging("试题分类OneselfID")
            Me._试题分类OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题分类OneselfID")
            Me.On试题分类OneselfIDChanged()
        End Set
    End Property
    Private _试题分类OneselfID As String
    Partial Private Sub On试题分类OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On试题分类OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加人OneselfID() As String
        Get
            Return Me._添加人OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加人OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加人OneselfID")
            Me._添加人OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加人OneselfID")
            Me.On添加人OneselfIDChanged()
        End Set
    End Property
    Private _添加人OneselfID As String
    Partial Private Sub On添加人OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加人OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 题型() As String
        Get
            Return Me._题型
        End Get
        Set(ByVal value As String)
            Me.On题型Changing(value)
            Me.ReportPropertyChanging("题型")
            Me._题型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("题型")
            Me.On题型Changed()
        End Set
    End Property
    Private _题型 As String
    Partial Private Sub On题型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On题型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 难度() As String
        Get
            Return Me._难度
        End Get
        Set(ByVal value As String)
            Me.On难度Changing(value)
            Me.ReportPropertyChanging("难度")
            Me._难度 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("难度")
            Me.On难度Changed()
        End Set
    End Property
    Private _难度 As String
    Partial Private Sub On难度Changing(ByVal value As String)
    End Sub
    Partial Private Sub On难度Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 适用级别() As String
        Get
            Return Me._适用级别
        End Get
        Set(ByVal value As String)
            Me.On适用级别Changing(value)
            Me.ReportPropertyChanging("适用级别")
            Me._适用级别 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("适用级别")
            Me.On适用级别Changed()
        End Set
    End Property
    Private _适用级别 As String
    Partial Private Sub On适用级别Changing(ByVal value As String)
    End Sub
    Partial Private Sub On适用级别Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加人姓名() As String
        Get
            Return Me._添加人姓名
        End Get
        Set(ByVal value As String)
            Me.On添加人姓名Changing(value)
            Me.ReportPropertyChanging("添加人姓名")
            Me._添加人姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加人姓名")
            Me.On添加人姓名Changed()
        End Set
    End Property
    Private _添加人姓名 As String
    Partial Private Sub On添加人姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加人姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 标题() As String
        Get
            Return Me._标题
        End Get
        Set(ByVal value As String)
            Me.On标题Changing(value)
            Me.ReportPropertyChanging("标题")
            Me._标题 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("标题")
            Me.On标题Changed()
        End Set
    End Property
    Private _标题 As String
    Partial Private Sub On标题Changing(ByVal value As String)
    End Sub
    Partial Private Sub On标题Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题内容预览() As String
        Get
            Return Me._试题内容预览
        End Get
        Set(ByVal value As String)
            Me.On试题内容预览Changing(value)
            Me.ReportPropertyChanging("试题内容预览")
            Me._试题内容预览 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题内容预览")
            Me.On试题内容预览Changed()
        End Set
    End Property
    Private _试题内容预览 As String
    Partial Private Sub On试题内容预览Changing(ByVal value As String)
    End Sub
    Partial Private Sub On试题内容预览Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文理() As String
        Get
            Return Me._文理
        End Get
        Set(ByVal value As String)
            Me.On文理Changing(value)
            Me.ReportPropertyChanging("文理")
            Me._文理 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文理")
            Me.On文理Changed()
        End Set
    End Property
    Private _文理 As String
    Partial Private Sub On文理Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文理Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题内容() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._试题内容)
        End Get
        Set(ByVal value As Byte())
            Me.On试题内容Changing(value)
            Me.ReportPropertyChanging("试题内容")
            Me._试题内容 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题内容")
            Me.On试题内容Changed()
        End Set
    End Property
    Private _试题内容 As Byte()
    Partial Private Sub On试题内容Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On试题内容Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文件名() As String
        Get
            Return Me._文件名
        End Get
        Set(ByVal value As String)
            Me.On文件名Changing(value)
            Me.ReportPropertyChanging("文件名")
            Me._文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文件名")
            Me.On文件名Changed()
        End Set
    End Property
    Private _文件名 As String
    Partial Private Sub On文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文件名类型() As String
        Get
            Return Me._文件名类型
        End Get
        Set(ByVal value As String)
            Me.On文件名类型Changing(value)
            Me.ReportPropertyChanging("文件名类型")
            Me._文件名类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文件名类型")
            Me.On文件名类型Changed()
        End Set
    End Property
    Private _文件名类型 As String
    Partial Private Sub On文件名类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文件名类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分数() As Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On分数Changing(value)
            Me.ReportPropertyChanging("分数")
            Me._分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("分数")
            Me.On分数Changed()
        End Set
    End Property
    Private _分数 As Nullable(Of Double)
    Partial Private Sub On分数Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On分数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 所属试卷名() As String
        Get
            Return Me._所属试卷名
        End Get
        Set(ByVal value As String)
            Me.On所属试卷名Changing(value)
            Me.ReportPropertyChanging("所属试卷名")
            Me._所属试卷名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("所属试卷名")
            Me.On所属试卷名Changed()
        End Set
    End Property
    Private _所属试卷名 As String
    Partial Private Sub On所属试卷名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On所属试卷名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 提取次数() As Nullable(Of Int32)
        Get
            Return Me._提取次数
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On提取次数Changing(value)
            Me.ReportPropertyChanging("提取次数")
            Me._提取次数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("提取次数")
            Me.On提取次数Changed()
        End Set
    End Property
    Private _提取次数 As Nullable(Of Int32)
    Partial Private Sub On提取次数Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On提取次数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 提取日期() As Nullable(Of DateTime)
        Get
            Return Me._提取日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On提取日期Changing(value)
            Me.ReportPropertyChanging("提取日期")
            Me._提取日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("提取日期")
            Me.On提取日期Changed()
        End Set
    End Property
    Private _提取日期 As Nullable(Of DateTime)
    Partial Private Sub On提取日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On提取日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核OneselfID() As String
        Get
            Return Me._审核OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核OneselfID")
            Me._审核OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核OneselfID")
            Me.On审核OneselfIDChanged()
        End Set
    End Property
    Private _审核OneselfID As String
    Partial Private Sub On审核OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核人姓名() As String
        Get
            Return Me._审核人姓名
        End Get
        Set(ByVal value As String)
            Me.On审核人姓名Changing(value)
            Me.ReportPropertyChanging("审核人姓名")
            Me._审核人姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核人姓名")
            Me.On审核人姓名Changed()
        End Set
    End Property
    Private _审核人姓名 As String
    Partial Private Sub On审核人姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核人姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 推荐程度() As Nullable(Of Int32)
        Get
            Return Me._推荐程度
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On推荐程度Changing(value)
            Me.ReportPropertyChanging("推荐程度")
            Me._推荐程度 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("推荐程度")
            Me.On推荐程度Changed()
        End Set
    End Property
    Private _推荐程度 As Nullable(Of Int32)
    Partial Private Sub On推荐程度Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On推荐程度Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 选取标志() As Nullable(Of Int32)
        Get
            Return Me._选取标志
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On选取标志Changing(value)
            Me.ReportPropertyChanging("选取标志")
            Me._选取标志 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("选取标志")
            Me.On选取标志Changed()
        End Set
    End Property
    Private _选取标志 As Nullable(Of Int32)
    Partial Private Sub On选取标志Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On选取标志Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 屏蔽标志() As Nullable(Of Int32)
        Get
            Return Me._屏蔽标志
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On屏蔽标志Changing(value)
            Me.ReportPropertyChanging("屏蔽标志")
            Me._屏蔽标志 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("屏蔽标志")
            Me.On屏蔽标志Changed()
        End Set
    End Property
    Private _屏蔽标志 As Nullable(Of Int32)
    Partial Private Sub On屏蔽标志Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On屏蔽标志Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On日期Changing(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.On日期Changed()
        End Set
    End Property
    Private _日期 As Nullable(Of DateTime)
    Partial Private Sub On日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题资料() As String
        Get
            Return Me._试题资料
        End Get
        Set(ByVal value As String)
            Me.On试题资料Changing(value)
            Me.ReportPropertyChanging("试题资料")
            Me._试题资料 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题资料")
            Me.On试题资料Changed()
        End Set
    End Property
    Private _试题资料 As String
    Partial Private Sub On试题资料Changing(ByVal value As String)
    End Sub
    Partial Private Sub On试题资料Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me.On知识点OneselfIDChanging(value)
            Me.ReportPropertyChanging("知识点OneselfID")
            Me._知识点OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("知识点OneselfID")
            Me.On知识点OneselfIDChanged()
        End Set
    End Property
    Private _知识点OneselfID As String
    Partial Private Sub On知识点OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On知识点OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 状态() As String
        Get
            Return Me._状态
        End Get
        Set(ByVal value As String)
            Me.On状态Changing(value)
            Me.ReportPropertyChanging("状态")
            Me._状态 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("状态")
            Me.On状态Changed()
        End Set
    End Property
    Private _状态 As String
    Partial Private Sub On状态Changing(ByVal value As String)
    End Sub
    Partial Private Sub On状态Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 是否免费() As String
        Get
            Return Me._是否免费
        End Get
        Set(ByVal value As String)
            Me.On是否免费Changing(value)
            Me.ReportPropertyChanging("是否免费")
            Me._是否免费 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("是否免费")
            Me.On是否免费Changed()
        End Set
    End Property
    Private _是否免费 As String
    Partial Private Sub On是否免费Changing(ByVal value As String)
    End Sub
    Partial Private Sub On是否免费Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 出售价格() As Nullable(Of Int32)
        Get
            Return Me._出售价格
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On出售价格Changing(value)
            Me.ReportPropertyChanging("出售价格")
            Me._出售价格 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("出售价格")
            Me.On出售价格Changed()
        End Set
    End Property
    Private _出售价格 As Nullable(Of Int32)
    Partial Private Sub On出售价格Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On出售价格Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试题库ZK"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户试题库ZK
    Inherits EntityObject

    Public Shared Function Create用户试题库ZK(ByVal oneselfID As String) As 用户试题库ZK
        Dim 用户试题库ZK As 用户试题库ZK = New 用户试题库ZK()
        用户试题库ZK.OneselfID = oneselfID
        Return 用户试题库ZK
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题分类OneselfID() As String
        Get
            Return Me._试题分类OneselfID
        End Get
        Set(ByVal value As String)
            Me.On试题分类OneselfIDChanging(value)
            Me.ReportPropertyChanging("试题分类OneselfID")
            Me._试题分类OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题分类OneselfID")
            Me.On试题分类OneselfIDChanged()
        End Set
    End Property
    Private _试题分类OneselfID As String
    Partial Private Sub On试题分类OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On试题分类OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加人OneselfID() As String
        Get
            Return Me._添加人OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加人OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加人OneselfID")
            Me._添加人OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加人OneselfID")
            Me.On添加人OneselfIDChanged()
        End Set
    End Property
    Private _添加人OneselfID As String
    Partial Private Sub On添加人OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加人OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 题型() As String
        Get
            Return Me._题型
        End Get
        Set(ByVal value As String)
            Me.On题型Changing(value)
            Me.ReportPropertyChanging("题型")
            Me._题型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("题型")
            Me.On题型Changed()
        End Set
    End Property
    Private _题型 As String
    Partial Private Sub On题型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On题型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 难度() As String
        Get
            Return Me._难度
        End Get
        Set(ByVal value As String)
            Me.On难度Changing(value)
            Me.ReportPropertyChanging("难度")
            Me._难度 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("难度")
            Me.On难度Changed()
        End Set
    End Property
    Private _难度 As String
    Partial Private Sub On难度Changing(ByVal value As String)
    End Sub
    Partial Private Sub On难度Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 适用级别() As String
        Get
            Return Me._适用级别
        End Get
        Set(ByVal value As String)
            Me.On适用级别Changing(value)
            Me.ReportPropertyChanging("适用级别")
            Me._适用级别 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("适用级别")
            Me.On适用级别Changed()
        End Set
    End Property
    Private _适用级别 As String
    Partial Private Sub On适用级别Changing(ByVal value As String)
    End Sub
    Partial Private Sub On适用级别Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加人姓名() As String
        Get
            Return Me._添加人姓名
        End Get
        Set(ByVal value As String)
            Me.On添加人姓名Changing(value)
            Me.ReportPropertyChanging("添加人姓名")
            Me._添加人姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加人姓名")
            Me.On添加人姓名Changed()
        End Set
    End Property
    Private _添加人姓名 As String
    Partial Private Sub On添加人姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加人姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 标题() As String
        Get
            Return Me._标题
        End Get
        Set(ByVal value As String)
            Me.On标题Changing(value)
            Me.ReportPropertyChanging("标题")
            Me._标题 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("标题")
            Me.On标题Changed()
        End Set
    End Property
    Private _标题 As String
    Partial Private Sub On标题Changing(ByVal value As String)
    End Sub
    Partial Private Sub On标题Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题内容预览() As String
        Get
            Return Me._试题内容预览
        End Get
        Set(ByVal value As String)
            Me.On试题内容预览Changing(value)
            Me.ReportPropertyChanging("试题内容预览")
            Me._试题内容预览 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题内容预览")
            Me.On试题内容预览Changed()
        End Set
    End Property
    Private _试题内容预览 As String
    Partial Private Sub On试题内容预览Changing(ByVal value As String)
    End Sub
    Partial Private Sub On试题内容预览Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文理() As String
        Get
            Return Me._文理
        End Get
        Set(ByVal value As String)
            Me.On文理Changing(value)
            Me.ReportPropertyChanging("文理")
            Me._文理 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文理")
            Me.On文理Changed()
        End Set
    End Property
    Private _文理 As String
    Partial Private Sub On文理Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文理Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题内容() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._试题内容)
        End Get
        Set(ByVal value As Byte())
            Me.On试题内容Changing(value)
            Me.ReportPropertyChanging("试题内容")
            Me._试题内容 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题内容")
            Me.On试题内容Changed()
        End Set
    End Property
    Private _试题内容 As Byte()
    Partial Private Sub On试题内容Changing(ByVal value As Byte())
    End Sub
    Partial Private Sub On试题内容Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文件名() As String
        Get
            Return Me._文件名
        End Get
        Set(ByVal value As String)
            Me.On文件名Changing(value)
            Me.ReportPropertyChanging("文件名")
            Me._文件名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文件名")
            Me.On文件名Changed()
        End Set
    End Property
    Private _文件名 As String
    Partial Private Sub On文件名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文件名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 文件名类型() As String
        Get
            Return Me._文件名类型
        End Get
        Set(ByVal value As String)
            Me.On文件名类型Changing(value)
            Me.ReportPropertyChanging("文件名类型")
            Me._文件名类型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("文件名类型")
            Me.On文件名类型Changed()
        End Set
    End Property
    Private _文件名类型 As String
    Partial Private Sub On文件名类型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On文件名类型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分数() As Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.On分数Changing(value)
            Me.ReportPropertyChanging("分数")
            Me._分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("分数")
            Me.On分数Changed()
        End Set
    End Property
    Private _分数 As Nullable(Of Double)
    Partial Private Sub On分数Changing(ByVal value As Nullable(Of Double))
    End Sub
    Partial Private Sub On分数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 所属试卷名() As String
        Get
            Return Me._所属试卷名
        End Get
        Set(ByVal value As String)
            Me.On所属试卷名Changing(value)
            Me.ReportPropertyChanging("所属试卷名")
            Me._所属试卷名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("所属试卷名")
            Me.On所属试卷名Changed()
        End Set
    End Property
    Private _所属试卷名 As String
    Partial Private Sub On所属试卷名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On所属试卷名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 提取次数() As Nullable(Of Int32)
        Get
            Return Me._提取次数
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On提取次数Changing(value)
            Me.ReportPropertyChanging("提取次数")
            Me._提取次数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("提取次数")
            Me.On提取次数Changed()
        End Set
    End Property
    Private _提取次数 As Nullable(Of Int32)
    Partial Private Sub On提取次数Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On提取次数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 提取日期() As Nullable(Of DateTime)
        Get
            Return Me._提取日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On提取日期Changing(value)
            Me.ReportPropertyChanging("提取日期")
            Me._提取日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("提取日期")
            Me.On提取日期Changed()
        End Set
    End Property
    Private _提取日期 As Nullable(Of DateTime)
    Partial Private Sub On提取日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On提取日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核OneselfID() As String
        Get
            Return Me._审核OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核OneselfID")
            Me._审核OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核OneselfID")
            Me.On审核OneselfIDChanged()
        End Set
    End Property
    Private _审核OneselfID As String
    Partial Private Sub On审核OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核人姓名() As String
        Get
            Return Me._审核人姓名
        End Get
        Set(ByVal value As String)
            Me.On审核人姓名Changing(value)
            Me.ReportPropertyChanging("审核人姓名")
            Me._审核人姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核人姓名")
            Me.On审核人姓名Changed()
        End Set
    End Property
    Private _审核人姓名 As String
    Partial Private Sub On审核人姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核人姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 推荐程度() As Nullable(Of Int32)
        Get
            Return Me._推荐程度
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On推荐程度Changing(value)
            Me.ReportPropertyChanging("推荐程度")
            Me._推荐程度 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("推荐程度")
            Me.On推荐程度Changed()
        End Set
    End Property
    Private _推荐程度 As Nullable(Of Int32)
    Partial Private Sub On推荐程度Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On推荐程度Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 选取标志() As Nullable(Of Int32)
        Get
            Return Me._选取标志
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On选取标志Changing(value)
            Me.ReportPropertyChanging("选取标志")
            Me._选取标志 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("选取标志")
            Me.On选取标志Changed()
        End Set
    End Property
    Private _选取标志 As Nullable(Of Int32)
    Partial Private Sub On选取标志Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On选取标志Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 屏蔽标志() As Nullable(Of Int32)
        Get
            Return Me._屏蔽标志
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On屏蔽标志Changing(value)
            Me.ReportPropertyChanging("屏蔽标志")
            Me._屏蔽标志 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("屏蔽标志")
            Me.On屏蔽标志Changed()
        End Set
    End Property
    Private _屏蔽标志 As Nullable(Of Int32)
    Partial Private Sub On屏蔽标志Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On屏蔽标志Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 日期() As Nullable(Of DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On日期Changing(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.On日期Changed()
        End Set
    End Property
    Private _日期 As Nullable(Of DateTime)
    Partial Private Sub On日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题资料() As String
        Get
            Return Me._试题资料
        End Get
        Set(ByVal value As String)
            Me.On试题资料Changing(value)
            Me.ReportPropertyChanging("试题资料")
            Me._试题资料 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题资料")
            Me.On试题资料Changed()
        End Set
    End Property
    Private _试题资料 As String
    Partial Private Sub On试题资料Changing(ByVal value As String)
    End Sub
    Partial Private Sub On试题资料Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me.On知识点OneselfIDChanging(value)
            Me.ReportPropertyChanging("知识点OneselfID")
            Me._知识点OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("知识点OneselfID")
            Me.On知识点OneselfIDChanged()
        End Set
    End Property
    Private _知识点OneselfID As String
    Partial Private Sub On知识点OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On知识点OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 状态() As String
        Get
            Return Me._状态
        End Get
        Set(ByVal value As String)
            Me.On状态Changing(value)
            Me.ReportPropertyChanging("状态")
            Me._状态 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("状态")
            Me.On状态Changed()
        End Set
    End Property
    Private _状态 As String
    Partial Private Sub On状态Changing(ByVal value As String)
    End Sub
    Partial Private Sub On状态Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 是否免费() As String
        Get
            Return Me._是否免费
        End Get
        Set(ByVal value As String)
            Me.On是否免费Changing(value)
            Me.ReportPropertyChanging("是否免费")
            Me._是否免费 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("是否免费")
            Me.On是否免费Changed()
        End Set
    End Property
    Private _是否免费 As String
    Partial Private Sub On是否免费Changing(ByVal value As String)
    End Sub
    Partial Private Sub On是否免费Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 出售价格() As Nullable(Of Int32)
        Get
            Return Me._出售价格
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On出售价格Changing(value)
            Me.ReportPropertyChanging("出售价格")
            Me._出售价格 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("出售价格")
            Me.On出售价格Changed()
        End Set
    End Property
    Private _出售价格 As Nullable(Of Int32)
    Partial Private Sub On出售价格Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On出售价格Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试题难度"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户试题难度
    Inherits EntityObject

    Public Shared Function Create用户试题难度(ByVal oneselfID As String) As 用户试题难度
        Dim 用户试题难度 As 用户试题难度 = New 用户试题难度()
        用户试题难度.OneselfID = oneselfID
        Return 用户试题难度
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题难度() As String
        Get
            Return Me._试题难度
        End Get
        Set(ByVal value As String)
            Me.On试题难度Changing(value)
            Me.ReportPropertyChanging("试题难度")
            Me._试题难度 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题难度")
            Me.On试题难度Changed()
        End Set
    End Property
    Private _试题难度 As String
    Partial Private Sub On试题难度Changing(ByVal value As String)
    End Sub
    Partial Private Sub On试题难度Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set(ByVal value As String)
            Me.On审核Changing(value)
            Me.ReportPropertyChanging("审核")
            Me._审核 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核")
            Me.On审核Changed()
        End Set
    End Property
    Private _审核 As String
    Partial Private Sub On审核Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户OneselfID() As String
        Get
            Return Me._审核用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核用户OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核用户OneselfID")
            Me._审核用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户OneselfID")
            Me.On审核用户OneselfIDChanged()
        End Set
    End Property
    Private _审核用户OneselfID As String
    Partial Private Sub On审核用户OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核姓名() As String
        Get
            Return Me._审核姓名
        End Get
        Set(ByVal value As String)
            Me.On审核姓名Changing(value)
            Me.ReportPropertyChanging("审核姓名")
            Me._审核姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核姓名")
            Me.On审核姓名Changed()
        End Set
    End Property
    Private _审核姓名 As String
    Partial Private Sub On审核姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加OneselfID")
            Me._添加OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加OneselfID")
            Me.On添加OneselfIDChanged()
        End Set
    End Property
    Private _添加OneselfID As String
    Partial Private Sub On添加OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加姓名() As String
        Get
            Return Me._添加姓名
        End Get
        Set(ByVal value As String)
            Me.On添加姓名Changing(value)
            Me.ReportPropertyChanging("添加姓名")
            Me._添加姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加姓名")
            Me.On添加姓名Changed()
        End Set
    End Property
    Private _添加姓名 As String
    Partial Private Sub On添加姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 排序() As Nullable(Of Int32)
        Get
            Return Me._排序
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On排序Changing(value)
            Me.ReportPropertyChanging("排序")
            Me._排序 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("排序")
            Me.On排序Changed()
        End Set
    End Property
    Private _排序 As Nullable(Of Int32)
    Partial Private Sub On排序Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On排序Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户所试题属试卷名"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户所试题属试卷名
    Inherits EntityObject

    Public Shared Function Create用户所试题属试卷名(ByVal oneselfID As String) As 用户所试题属试卷名
        Dim 用户所试题属试卷名 As 用户所试题属试卷名 = New 用户所试题属试卷名()
        用户所试题属试卷名.oneselfID = oneselfID
        Return 用户所试题属试卷名
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property oneselfID() As String
        Get
            Return Me._oneselfID
        End Get
        Set(ByVal value As String)
            If (Me._oneselfID <> value) Then
                Me.OnoneselfIDChanging(value)
                Me.ReportPropertyChanging("oneselfID")
                Me._oneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("oneselfID")
                Me.OnoneselfIDChanged()
            End If
        End Set
    End Property
    Private _oneselfID As String
    Partial Private Sub OnoneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnoneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试题分类oneselfID() As String
        Get
            Return Me._试题分类oneselfID
        End Get
        Set(ByVal value As String)
            Me.On试题分类oneselfIDChanging(value)
            Me.ReportPropertyChanging("试题分类oneselfID")
            Me._试题分类oneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试题分类oneselfID")
            Me.On试题分类oneselfIDChanged()
        End Set
    End Property
    Private _试题分类oneselfID As String
    Partial Private Sub On试题分类oneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On试题分类oneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 所属试卷名() As String
        Get
            Return Me._所属试卷名
        End Get
        Set(ByVal value As String)
            Me.On所属试卷名Changing(value)
            Me.ReportPropertyChanging("所属试卷名")
            Me._所属试卷名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("所属试卷名")
            Me.On所属试卷名Changed()
        End Set
    End Property
    Private _所属试卷名 As String
    Partial Private Sub On所属试卷名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On所属试卷名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set(ByVal value As String)
            Me.On审核Changing(value)
            Me.ReportPropertyChanging("审核")
            Me._审核 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核")
            Me.On审核Changed()
        End Set
    End Property
    Private _审核 As String
    Partial Private Sub On审核Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户OneselfID() As String
        Get
            Return Me._审核用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核用户OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核用户OneselfID")
            Me._审核用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户OneselfID")
            Me.On审核用户OneselfIDChanged()
        End Set
    End Property
    Private _审核用户OneselfID As String
    Partial Private Sub On审核用户OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核姓名() As String
        Get
            Return Me._审核姓名
        End Get
        Set(ByVal value As String)
            Me.On审核姓名Changing(value)
            Me.ReportPropertyChanging("审核姓名")
            Me._审核姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核姓名")
            Me.On审核姓名Changed()
        End Set
    End Property
    Private _审核姓名 As String
    Partial Private Sub On审核姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加OneselfID")
            Me._添加OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加OneselfID")
            Me.On添加OneselfIDChanged()
        End Set
    End Property
    Private _添加OneselfID As String
    Partial Private Sub On添加OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加姓名() As String
        Get
            Return Me._添加姓名
        End Get
        Set(ByVal value As String)
            Me.On添加姓名Changing(value)
            Me.ReportPropertyChanging("添加姓名")
            Me._添加姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加姓名")
            Me.On添加姓名Changed()
        End Set
    End Property
    Private _添加姓名 As String
    Partial Private Sub On添加姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 排序() As Nullable(Of Int32)
        Get
            Return Me._排序
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On排序Changing(value)
            Me.ReportPropertyChanging("排序")
            Me._排序 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("排序")
            Me.On排序Changed()
        End Set
    End Property
    Private _排序 As Nullable(Of Int32)
    Partial Private Sub On排序Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On排序Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户题型"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户题型
    Inherits EntityObject

    Public Shared Function Create用户题型(ByVal oneSelfID As String) As 用户题型
        Dim 用户题型 As 用户题型 = New 用户题型()
        用户题型.OneSelfID = oneSelfID
        Return 用户题型
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneSelfID() As String
        Get
            Return Me._OneSelfID
        End Get
        Set(ByVal value As String)
            If (Me._OneSelfID <> value) Then
                Me.OnOneSelfIDChanging(value)
                Me.ReportPropertyChanging("OneSelfID")
                Me._OneSelfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneSelfID")
                Me.OnOneSelfIDChanged()
            End If
        End Set
    End Property
    Private _OneSelfID As String
    Partial Private Sub OnOneSelfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneSelfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 题型() As String
        Get
            Return Me._题型
        End Get
        Set(ByVal value As String)
            Me.On题型Changing(value)
            Me.ReportPropertyChanging("题型")
            Me._题型 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("题型")
            Me.On题型Changed()
        End Set
    End Property
    Private _题型 As String
    Partial Private Sub On题型Changing(ByVal value As String)
    End Sub
    Partial Private Sub On题型Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set(ByVal value As String)
            Me.On审核Changing(value)
            Me.ReportPropertyChanging("审核")
            Me._审核 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核")
            Me.On审核Changed()
        End Set
    End Property
    Private _审核 As String
    Partial Private Sub On审核Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户OneselfID() As String
        Get
            Return Me._审核用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核用户OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核用户OneselfID")
            Me._审核用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户OneselfID")
            Me.On审核用户OneselfIDChanged()
        End Set
    End Property
    Private _审核用户OneselfID As String
    Partial Private Sub On审核用户OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核姓名() As String
        Get
            Return Me._审核姓名
        End Get
        Set(ByVal value As String)
            Me.On审核姓名Changing(value)
            Me.ReportPropertyChanging("审核姓名")
            Me._审核姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核姓名")
            Me.On审核姓名Changed()
        End Set
    End Property
    Private _审核姓名 As String
    Partial Private Sub On审核姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加OneselfID")
            Me._添加OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加OneselfID")
            Me.On添加OneselfIDChanged()
        End Set
    End Property
    Private _添加OneselfID As String
    Partial Private Sub On添加OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加姓名() As String
        Get
            Return Me._添加姓名
        End Get
        Set(ByVal value As String)
            Me.On添加姓名Changing(value)
            Me.ReportPropertyChanging("添加姓名")
            Me._添加姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加姓名")
            Me.On添加姓名Changed()
        End Set
    End Property
    Private _添加姓名 As String
    Partial Private Sub On添加姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 排序() As Nullable(Of Int32)
        Get
            Return Me._排序
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On排序Changing(value)
            Me.ReportPropertyChanging("排序")
            Me._排序 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("排序")
            Me.On排序Changed()
        End Set
    End Property
    Private _排序 As Nullable(Of Int32)
    Partial Private Sub On排序Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On排序Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户校名"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户校名
    Inherits EntityObject

    Public Shared Function Create用户校名(ByVal oneselfID As String, ByVal 排序 As Int32) As 用户校名
        Dim 用户校名 As 用户校名 = New 用户校名()
        用户校名.OneselfID = oneselfID
        用户校名.排序 = 排序
        Return 用户校名
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分类县份城区OneselfID() As String
        Get
            Return Me._分类县份城区OneselfID
        End Get
        Set(ByVal value As String)
            Me.On分类县份城区OneselfIDChanging(value)
            Me.ReportPropertyChanging("分类县份城区OneselfID")
            Me._分类县份城区OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分类县份城区OneselfID")
            Me.On分类县份城区OneselfIDChanged()
        End Set
    End Property
    Private _分类县份城区OneselfID As String
    Partial Private Sub On分类县份城区OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On分类县份城区OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 校名() As String
        Get
            Return Me._校名
        End Get
        Set(ByVal value As String)
            Me.On校名Changing(value)
            Me.ReportPropertyChanging("校名")
            Me._校名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("校名")
            Me.On校名Changed()
        End Set
    End Property
    Private _校名 As String
    Partial Private Sub On校名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On校名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 详细地址() As String
        Get
            Return Me._详细地址
        End Get
        Set(ByVal value As String)
            Me.On详细地址Changing(value)
            Me.ReportPropertyChanging("详细地址")
            Me._详细地址 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("详细地址")
            Me.On详细地址Changed()
        End Set
    End Property
    Private _详细地址 As String
    Partial Private Sub On详细地址Changing(ByVal value As String)
    End Sub
    Partial Private Sub On详细地址Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 校办电话() As String
        Get
            Return Me._校办电话
        End Get
        Set(ByVal value As String)
            Me.On校办电话Changing(value)
            Me.ReportPropertyChanging("校办电话")
            Me._校办电话 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("校办电话")
            Me.On校办电话Changed()
        End Set
    End Property
    Private _校办电话 As String
    Partial Private Sub On校办电话Changing(ByVal value As String)
    End Sub
    Partial Private Sub On校办电话Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 联系人() As String
        Get
            Return Me._联系人
        End Get
        Set(ByVal value As String)
            Me.On联系人Changing(value)
            Me.ReportPropertyChanging("联系人")
            Me._联系人 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("联系人")
            Me.On联系人Changed()
        End Set
    End Property
    Private _联系人 As String
    Partial Private Sub On联系人Changing(ByVal value As String)
    End Sub
    Partial Private Sub On联系人Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set(ByVal value As String)
            Me.On审核Changing(value)
            Me.ReportPropertyChanging("审核")
            Me._审核 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核")
            Me.On审核Changed()
        End Set
    End Property
    Private _审核 As String
    Partial Private Sub On审核Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户OneselfID() As String
        Get
            Return Me._审核用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.On审核用户OneselfIDChanging(value)
            Me.ReportPropertyChanging("审核用户OneselfID")
            Me._审核用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户OneselfID")
            Me.On审核用户OneselfIDChanged()
        End Set
    End Property
    Private _审核用户OneselfID As String
    Partial Private Sub On审核用户OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me.On审核用户Changing(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核用户")
            Me.On审核用户Changed()
        End Set
    End Property
    Private _审核用户 As String
    Partial Private Sub On审核用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核姓名() As String
        Get
            Return Me._审核姓名
        End Get
        Set(ByVal value As String)
            Me.On审核姓名Changing(value)
            Me.ReportPropertyChanging("审核姓名")
            Me._审核姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("审核姓名")
            Me.On审核姓名Changed()
        End Set
    End Property
    Private _审核姓名 As String
    Partial Private Sub On审核姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On审核姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 审核日期() As Nullable(Of DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On审核日期Changing(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.On审核日期Changed()
        End Set
    End Property
    Private _审核日期 As Nullable(Of DateTime)
    Partial Private Sub On审核日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On审核日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加OneselfID")
            Me._添加OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加OneselfID")
            Me.On添加OneselfIDChanged()
        End Set
    End Property
    Private _添加OneselfID As String
    Partial Private Sub On添加OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加姓名() As String
        Get
            Return Me._添加姓名
        End Get
        Set(ByVal value As String)
            Me.On添加姓名Changing(value)
            Me.ReportPropertyChanging("添加姓名")
            Me._添加姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加姓名")
            Me.On添加姓名Changed()
        End Set
    End Property
    Private _添加姓名 As String
    Partial Private Sub On添加姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property 排序() As Int32
        Get
            Return Me._排序
        End Get
        Set(ByVal value As Int32)
            Me.On排序Changing(value)
            Me.ReportPropertyChanging("排序")
            Me._排序 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("排序")
            Me.On排序Changed()
        End Set
    End Property
    Private _排序 As Int32
    Partial Private Sub On排序Changing(ByVal value As Int32)
    End Sub
    Partial Private Sub On排序Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户学户学习计划"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户学户学习计划
    Inherits EntityObject

    Public Shared Function Create用户学户学习计划(ByVal oneselfID As String) As 用户学户学习计划
        Dim 用户学户学习计划 As 用户学户学习计划 = New 用户学户学习计划()
        用户学户学习计划.OneselfID = oneselfID
        Return 用户学户学习计划
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 计划分类OneselfID() As String
        Get
            Return Me._计划分类OneselfID
        End Get
        Set(ByVal value As String)
            Me.On计划分类OneselfIDChanging(value)
            Me.ReportPropertyChanging("计划分类OneselfID")
            Me._计划分类OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("计划分类OneselfID")
            Me.On计划分类OneselfIDChanged()
        End Set
    End Property
    Private _计划分类OneselfID As String
    Partial Private Sub On计划分类OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On计划分类OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 目标() As String
        Get
            Return Me._目标
        End Get
        Set(ByVal value As String)
            Me.On目标Changing(value)
            Me.ReportPropertyChanging("目标")
            Me._目标 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("目标")
            Me.On目标Changed()
        End Set
    End Property
    Private _目标 As String
    Partial Private Sub On目标Changing(ByVal value As String)
    End Sub
    Partial Private Sub On目标Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 题数() As Nullable(Of Int32)
        Get
            Return Me._题数
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On题数Changing(value)
            Me.ReportPropertyChanging("题数")
            Me._题数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("题数")
            Me.On题数Changed()
        End Set
    End Property
    Private _题数 As Nullable(Of Int32)
    Partial Private Sub On题数Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On题数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 难度() As String
        Get
            Return Me._难度
        End Get
        Set(ByVal value As String)
            Me.On难度Changing(value)
            Me.ReportPropertyChanging("难度")
            Me._难度 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("难度")
            Me.On难度Changed()
        End Set
    End Property
    Private _难度 As String
    Partial Private Sub On难度Changing(ByVal value As String)
    End Sub
    Partial Private Sub On难度Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 单元() As String
        Get
            Return Me._单元
        End Get
        Set(ByVal value As String)
            Me.On单元Changing(value)
            Me.ReportPropertyChanging("单元")
            Me._单元 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("单元")
            Me.On单元Changed()
        End Set
    End Property
    Private _单元 As String
    Partial Private Sub On单元Changing(ByVal value As String)
    End Sub
    Partial Private Sub On单元Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 起始日期() As Nullable(Of DateTime)
        Get
            Return Me._起始日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On起始日期Changing(value)
            Me.ReportPropertyChanging("起始日期")
            Me._起始日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("起始日期")
            Me.On起始日期Changed()
        End Set
    End Property
    Private _起始日期 As Nullable(Of DateTime)
    Partial Private Sub On起始日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On起始日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 终止日期() As String
        Get
            Return Me._终止日期
        End Get
        Set(ByVal value As String)
            Me.On终止日期Changing(value)
            Me.ReportPropertyChanging("终止日期")
            Me._终止日期 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("终止日期")
            Me.On终止日期Changed()
        End Set
    End Property
    Private _终止日期 As String
    Partial Private Sub On终止日期Changing(ByVal value As String)
    End Sub
    Partial Private Sub On终止日期Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 测试分数() As Nullable(Of Decimal)
        Get
            Return Me._测试分数
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            Me.On测试分数Changing(value)
            Me.ReportPropertyChanging("测试分数")
            Me._测试分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("测试分数")
            Me.On测试分数Changed()
        End Set
    End Property
    Private _测试分数 As Nullable(Of Decimal)
    Partial Private Sub On测试分数Changing(ByVal value As Nullable(Of Decimal))
    End Sub
    Partial Private Sub On测试分数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 达标分数() As Nullable(Of Decimal)
        Get
            Return Me._达标分数
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            Me.On达标分数Changing(value)
            Me.ReportPropertyChanging("达标分数")
            Me._达标分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("达标分数")
            Me.On达标分数Changed()
        End Set
    End Property
    Private _达标分数 As Nullable(Of Decimal)
    Partial Private Sub On达标分数Changing(ByVal value As Nullable(Of Decimal))
    End Sub
    Partial Private Sub On达标分数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 是否达标() As String
        Get
            Return Me._是否达标
        End Get
        Set(ByVal value As String)
            Me.On是否达标Changing(value)
            Me.ReportPropertyChanging("是否达标")
            Me._是否达标 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("是否达标")
            Me.On是否达标Changed()
        End Set
    End Property
    Private _是否达标 As String
    Partial Private Sub On是否达标Changing(ByVal value As String)
    End Sub
    Partial Private Sub On是否达标Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加姓名() As String
        Get
            Return Me._添加姓名
        End Get
        Set(ByVal value As String)
            Me.On添加姓名Changing(value)
            Me.ReportPropertyChanging("添加姓名")
            Me._添加姓名 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加姓名")
            Me.On添加姓名Changed()
        End Set
    End Property
    Private _添加姓名 As String
    Partial Private Sub On添加姓名Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加姓名Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me.On添加用户Changing(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户")
            Me.On添加用户Changed()
        End Set
    End Property
    Private _添加用户 As String
    Partial Private Sub On添加用户Changing(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加用户OneselfID() As String
        Get
            Return Me._添加用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.On添加用户OneselfIDChanging(value)
            Me.ReportPropertyChanging("添加用户OneselfID")
            Me._添加用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("添加用户OneselfID")
            Me.On添加用户OneselfIDChanged()
        End Set
    End Property
    Private _添加用户OneselfID As String
    Partial Private Sub On添加用户OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On添加用户OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 添加日期() As Nullable(Of DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On添加日期Changing(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.On添加日期Changed()
        End Set
    End Property
    Private _添加日期 As Nullable(Of DateTime)
    Partial Private Sub On添加日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On添加日期Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户学习测试"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户学习测试
    Inherits EntityObject

    Public Shared Function Create用户学习测试(ByVal oneselfID As String) As 用户学习测试
        Dim 用户学习测试 As 用户学习测试 = New 用户学习测试()
        用户学习测试.OneselfID = oneselfID
        Return 用户学习测试
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 学习计划OneselfID() As String
        Get
            Return Me._学习计划OneselfID
        End Get
        Set(ByVal value As String)
            Me.On学习计划OneselfIDChanging(value)
            Me.ReportPropertyChanging("学习计划OneselfID")
            Me._学习计划OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("学习计划OneselfID")
            Me.On学习计划OneselfIDChanged()
        End Set
    End Property
    Private _学习计划OneselfID As String
    Partial Private Sub On学习计划OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On学习计划OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试卷名称() As String
        Get
            Return Me._试卷名称
        End Get
        Set(ByVal value As String)
            Me.On试卷名称Changing(value)
            Me.ReportPropertyChanging("试卷名称")
            Me._试卷名称 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("试卷名称")
            Me.On试卷名称Changed()
        End Set
    End Property
    Private _试卷名称 As String
    Partial Private Sub On试卷名称Changing(ByVal value As String)
    End Sub
    Partial Private Sub On试卷名称Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 试卷题数() As Nullable(Of Int32)
        Get
            Return Me._试卷题数
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On试卷题数Changing(value)
            Me.ReportPropertyChanging("试卷题数")
            Me._试卷题数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("试卷题数")
            Me.On试卷题数Changed()
        End Set
    End Property
    Private _试卷题数 As Nullable(Of Int32)
    Partial Private Sub On试卷题数Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On试卷题数Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property ID列表() As String
        Get
            Return Me._ID列表
        End Get
        Set(ByVal value As String)
            Me.OnID列表Changing(value)
            Me.ReportPropertyChanging("ID列表")
            Me._ID列表 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ID列表")
            Me.OnID列表Changed()
        End Set
    End Property
    Private _ID列表 As String
    Partial Private Sub OnID列表Changing(ByVal value As String)
    End Sub
    Partial Private Sub OnID列表Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 测试时间() As Nullable(Of Int32)
        Get
            Return Me._测试时间
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.On测试时间Changing(value)
            Me.ReportPropertyChanging("测试时间")
            Me._测试时间 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("测试时间")
            Me.On测试时间Changed()
        End Set
    End Property
    Private _测试时间 As Nullable(Of Int32)
    Partial Private Sub On测试时间Changing(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub On测试时间Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 出题日期() As Nullable(Of DateTime)
        Get
            Return Me._出题日期
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.On出题日期Changing(value)
            Me.ReportPropertyChanging("出题日期")
            Me._出题日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("出题日期")
            Me.On出题日期Changed()
        End Set
    End Property
    Private _出题日期 As Nullable(Of DateTime)
    Partial Private Sub On出题日期Changing(ByVal value As Nullable(Of DateTime))
    End Sub
    Partial Private Sub On出题日期Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户学习计划分类"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class 用户学习计划分类
    Inherits EntityObject

    Public Shared Function Create用户学习计划分类(ByVal oneselfID As String) As 用户学习计划分类
        Dim 用户学习计划分类 As 用户学习计划分类 = New 用户学习计划分类()
        用户学习计划分类.OneselfID = oneselfID
        Return 用户学习计划分类
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 名称() As String
        Get
            Return Me._名称
        End Get
        Set(ByVal value As String)
            Me.On名称Changing(value)
            Me.ReportPropertyChanging("名称")
            Me._名称 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("名称")
            Me.On名称Changed()
        End Set
    End Property
    Private _名称 As String
    Partial Private Sub On名称Changing(ByVal value As String)
    End Sub
    Partial Private Sub On名称Changed()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 用户OneselfID() As String
        Get
            Return Me._用户OneselfID
        End Get
        Set(ByVal value As String)
            Me.On用户OneselfIDChanging(value)
            Me.ReportPropertyChanging("用户OneselfID")
            Me._用户OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("用户OneselfID")
            Me.On用户OneselfIDChanged()
        End Set
    End Property
    Private _用户OneselfID As String
    Partial Private Sub On用户OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On用户OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 分类OneselfID() As String
        Get
            Return Me._分类OneselfID
        End Get
        Set(ByVal value As String)
            Me.On分类OneselfIDChanging(value)
            Me.ReportPropertyChanging("分类OneselfID")
            Me._分类OneselfID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("分类OneselfID")
            Me.On分类OneselfIDChanged()
        End Set
    End Property
    Private _分类OneselfID As String
    Partial Private Sub On分类OneselfIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub On分类OneselfIDChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property 备注() As String
        Get
            Return Me._备注
        End Get
        Set(ByVal value As String)
            Me.On备注Changing(value)
            Me.ReportPropertyChanging("备注")
            Me._备注 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("备注")
            Me.On备注Changed()
        End Set
    End Property
    Private _备注 As String
    Partial Private Sub On备注Changing(ByVal value As String)
    End Sub
    Partial Private Sub On备注Changed()
    End Sub

End Class

<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="Systime"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class Systime
    Inherits EntityObject

    Public Shared Function CreateSystime(ByVal now As DateTime) As Systime
        Dim systime As Systime = New Systime()
        systime.Now = now
        Return systime
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property Now() As DateTime
        Get
            Return Me._Now
        End Get
        Set(ByVal value As DateTime)
            If (Me._Now <> value) Then
                Me.OnNowChanging(value)
                Me.ReportPropertyChanging("Now")
                Me._Now = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("Now")
                Me.OnNowChanged()
            End If
        End Set
    End Property
    Private _Now As DateTime
    Partial Private Sub OnNowChanging(ByVal value As DateTime)
    End Sub
    Partial Private Sub OnNowChanged()
    End Sub

End Class
