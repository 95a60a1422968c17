'------------------------------------------------------------------------------
' The client context of the data service LoginService/ServiceExamSystem.svc, in the pattern that
' Add Service Reference (System.Data.Services.Design, .NET 4) writes. The service names its entity
' types "ExamSystemModel.<name>" and its container ServiceExamSystemEntities; the entity classes
' beside this file (namespace ExamSystem.Dataset.LoginService) carry the same names.
'------------------------------------------------------------------------------
Partial Public Class ServiceExamSystemEntities
    Inherits Global.System.Data.Services.Client.DataServiceContext
    '''<summary>
    '''Initialize a new ServiceExamSystemEntities object.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub New(ByVal serviceRoot As Global.System.Uri)
        MyBase.New(serviceRoot)
        Me.ResolveName = AddressOf Me.ResolveNameFromType
        Me.ResolveType = AddressOf Me.ResolveTypeFromName
        Me.OnContextCreated
    End Sub
    Partial Private Sub OnContextCreated()
    End Sub
    '''<summary>
    '''Since the namespace configured for this service reference
    '''in Visual Studio is different from the one indicated in the
    '''server schema, use type-mappers to map between the two.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Function ResolveTypeFromName(ByVal typeName As String) As Global.System.Type
        If typeName.StartsWith("ExamSystemModel", Global.System.StringComparison.Ordinal) Then
            Return Me.GetType.Assembly.GetType(String.Concat("ExamSystem.Dataset.LoginService", typeName.Substring(15)), false)
        End If
        Return Nothing
    End Function
    '''<summary>
    '''Since the namespace configured for this service reference
    '''in Visual Studio is different from the one indicated in the
    '''server schema, use type-mappers to map between the two.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Function ResolveNameFromType(ByVal clientType As Global.System.Type) As String
        If clientType.Namespace.Equals("ExamSystem.Dataset.LoginService", Global.System.StringComparison.Ordinal) Then
            Return String.Concat("ExamSystemModel.", clientType.Name)
        End If
        Return Nothing
    End Function
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property Email发件信息() As Global.System.Data.Services.Client.DataServiceQuery(Of Email发件信息)
        Get
            If (Me._Email发件信息 Is Nothing) Then
                Me._Email发件信息 = MyBase.CreateQuery(Of Email发件信息)("Email发件信息")
            End If
            Return Me._Email发件信息
        End Get
    End Property
    Private _Email发件信息 As Global.System.Data.Services.Client.DataServiceQuery(Of Email发件信息)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property UserList() As Global.System.Data.Services.Client.DataServiceQuery(Of UserList)
        Get
            If (Me._UserList Is Nothing) Then
                Me._UserList = MyBase.CreateQuery(Of UserList)("UserList")
            End If
            Return Me._UserList
        End Get
    End Property
    Private _UserList As Global.System.Data.Services.Client.DataServiceQuery(Of UserList)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 充值金额() As Global.System.Data.Services.Client.DataServiceQuery(Of 充值金额)
        Get
            If (Me._充值金额 Is Nothing) Then
                Me._充值金额 = MyBase.CreateQuery(Of 充值金额)("充值金额")
            End If
            Return Me._充值金额
        End Get
    End Property
    Private _充值金额 As Global.System.Data.Services.Client.DataServiceQuery(Of 充值金额)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 充值卡密() As Global.System.Data.Services.Client.DataServiceQuery(Of 充值卡密)
        Get
            If (Me._充值卡密 Is Nothing) Then
                Me._充值卡密 = MyBase.CreateQuery(Of 充值卡密)("充值卡密")
            End If
            Return Me._充值卡密
        End Get
    End Property
    Private _充值卡密 As Global.System.Data.Services.Client.DataServiceQuery(Of 充值卡密)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 分类省份() As Global.System.Data.Services.Client.DataServiceQuery(Of 分类省份)
        Get
            If (Me._分类省份 Is Nothing) Then
                Me._分类省份 = MyBase.CreateQuery(Of 分类省份)("分类省份")
            End If
            Return Me._分类省份
        End Get
    End Property
    Private _分类省份 As Global.System.Data.Services.Client.DataServiceQuery(Of 分类省份)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 分类市地区() As Global.System.Data.Services.Client.DataServiceQuery(Of 分类市地区)
        Get
            If (Me._分类市地区 Is Nothing) Then
                Me._分类市地区 = MyBase.CreateQuery(Of 分类市地区)("分类市地区")
            End If
            Return Me._分类市地区
        End Get
    End Property
    Private _分类市地区 As Global.System.Data.Services.Client.DataServiceQuery(Of 分类市地区)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 分类县份城区() As Global.System.Data.Services.Client.DataServiceQuery(Of 分类县份城区)
        Get
            If (Me._分类县份城区 Is Nothing) Then
                Me._分类县份城区 = MyBase.CreateQuery(Of 分类县份城区)("分类县份城区")
            End If
            Return Me._分类县份城区
        End Get
    End Property
    Private _分类县份城区 As Global.System.Data.Services.Client.DataServiceQuery(Of 分类县份城区)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 个人收发信息() As Global.System.Data.Services.Client.DataServiceQuery(Of 个人收发信息)
        Get
            If (Me._个人收发信息 Is Nothing) Then
                Me._个人收发信息 = MyBase.CreateQuery(Of 个人收发信息)("个人收发信息")
            End If
            Return Me._个人收发信息
        End Get
    End Property
    Private _个人收发信息 As Global.System.Data.Services.Client.DataServiceQuery(Of 个人收发信息)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 系统版本信息() As Global.System.Data.Services.Client.DataServiceQuery(Of 系统版本信息)
        Get
            If (Me._系统版本信息 Is Nothing) Then
                Me._系统版本信息 = MyBase.CreateQuery(Of 系统版本信息)("系统版本信息")
            End If
            Return Me._系统版本信息
        End Get
    End Property
    Private _系统版本信息 As Global.System.Data.Services.Client.DataServiceQuery(Of 系统版本信息)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 系统年级() As Global.System.Data.Services.Client.DataServiceQuery(Of 系统年级)
        Get
            If (Me._系统年级 Is Nothing) Then
                Me._系统年级 = MyBase.CreateQuery(Of 系统年级)("系统年级")
            End If
            Return Me._系统年级
        End Get
    End Property
    Private _系统年级 As Global.System.Data.Services.Client.DataServiceQuery(Of 系统年级)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户表() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户表)
        Get
            If (Me._用户表 Is Nothing) Then
                Me._用户表 = MyBase.CreateQuery(Of 用户表)("用户表")
            End If
            Return Me._用户表
        End Get
    End Property
    Private _用户表 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户表)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户分类() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户分类)
        Get
            If (Me._用户分类 Is Nothing) Then
                Me._用户分类 = MyBase.CreateQuery(Of 用户分类)("用户分类")
            End If
            Return Me._用户分类
        End Get
    End Property
    Private _用户分类 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户分类)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户购买模块() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户购买模块)
        Get
            If (Me._用户购买模块 Is Nothing) Then
                Me._用户购买模块 = MyBase.CreateQuery(Of 用户购买模块)("用户购买模块")
            End If
            Return Me._用户购买模块
        End Get
    End Property
    Private _用户购买模块 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户购买模块)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户年级() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户年级)
        Get
            If (Me._用户年级 Is Nothing) Then
                Me._用户年级 = MyBase.CreateQuery(Of 用户年级)("用户年级")
            End If
            Return Me._用户年级
        End Get
    End Property
    Private _用户年级 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户年级)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试卷() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试卷)
        Get
            If (Me._用户试卷 Is Nothing) Then
                Me._用户试卷 = MyBase.CreateQuery(Of 用户试卷)("用户试卷")
            End If
            Return Me._用户试卷
        End Get
    End Property
    Private _用户试卷 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试卷)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试卷类别() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试卷类别)
        Get
            If (Me._用户试卷类别 Is Nothing) Then
                Me._用户试卷类别 = MyBase.CreateQuery(Of 用户试卷类别)("用户试卷类别")
            End If
            Return Me._用户试卷类别
        End Get
    End Property
    Private _用户试卷类别 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试卷类别)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试卷年份() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试卷年份)
        Get
            If (Me._用户试卷年份 Is Nothing) Then
                Me._用户试卷年份 = MyBase.CreateQuery(Of 用户试卷年份)("用户试卷年份")
            End If
            Return Me._用户试卷年份
        End Get
    End Property
    Private _用户试卷年份 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试卷年份)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试卷适用级别() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试卷适用级别)
        Get
            If (Me._用户试卷适用级别 Is Nothing) Then
                Me._用户试卷适用级别 = MyBase.CreateQuery(Of 用户试卷适用级别)("用户试卷适用级别")
            End If
            Return Me._用户试卷适用级别
        End Get
    End Property
    Private _用户试卷适用级别 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试卷适用级别)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试题参考答案() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题参考答案)
        Get
            If (Me._用户试题参考答案 Is Nothing) Then
                Me._用户试题参考答案 = MyBase.CreateQuery(Of 用户试题参考答案)("用户试题参考答案")
            End If
            Return Me._用户试题参考答案
        End Get
    End Property
    Private _用户试题参考答案 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题参考答案)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试题参考答案c1() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题参考答案c1)
        Get
            If (Me._用户试题参考答案c1 Is Nothing) Then
                Me._用户试题参考答案c1 = MyBase.CreateQuery(Of 用户试题参考答案c1)("用户试题参考答案c1")
            End If
            Return Me._用户试题参考答案c1
        End Get
    End Property
    Private _用户试题参考答案c1 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题参考答案c1)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试题参考答案c2() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题参考答案c2)
        Get
            If (Me._用户试题参考答案c2 Is Nothing) Then
                Me._用户试题参考答案c2 = MyBase.CreateQuery(Of 用户试题参考答案c2)("用户试题参考答案c2")
            End If
            Return Me._用户试题参考答案c2
        End Get
    End Property
    Private _用户试题参考答案c2 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题参考答案c2)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试题参考答案c3() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题参考答案c3)
        Get
            If (Me._用户试题参考答案c3 Is Nothing) Then
                Me._用户试题参考答案c3 = MyBase.CreateQuery(Of 用户试题参考答案c3)("用户试题参考答案c3")
            End If
            Return Me._用户试题参考答案c3
        End Get
    End Property
    Private _用户试题参考答案c3 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题参考答案c3)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试题参考答案c4() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题参考答案c4)
        Get
            If (Me._用户试题参考答案c4 Is Nothing) Then
                Me._用户试题参考答案c4 = MyBase.CreateQuery(Of 用户试题参考答案c4)("用户试题参考答案c4")
            End If
            Return Me._用户试题参考答案c4
        End Get
    End Property
    Private _用户试题参考答案c4 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题参考答案c4)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试题参考答案c5() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题参考答案c5)
        Get
            If (Me._用户试题参考答案c5 Is Nothing) Then
                Me._用户试题参考答案c5 = MyBase.CreateQuery(Of 用户试题参考答案c5)("用户试题参考答案c5")
            End If
            Return Me._用户试题参考答案c5
        End Get
    End Property
    Private _用户试题参考答案c5 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题参考答案c5)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试题参考答案c6() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题参考答案c6)
        Get
            If (Me._用户试题参考答案c6 Is Nothing) Then
                Me._用户试题参考答案c6 = MyBase.CreateQuery(Of 用户试题参考答案c6)("用户试题参考答案c6")
            End If
            Return Me._用户试题参考答案c6
        End Get
    End Property
    Private _用户试题参考答案c6 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题参考答案c6)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试题参考答案c7() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题参考答案c7)
        Get
            If (Me._用户试题参考答案c7 Is Nothing) Then
                Me._用户试题参考答案c7 = MyBase.CreateQuery(Of 用户试题参考答案c7)("用户试题参考答案c7")
            End If
            Return Me._用户试题参考答案c7
        End Get
    End Property
    Private _用户试题参考答案c7 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题参考答案c7)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试题参考答案c8() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题参考答案c8)
        Get
            If (Me._用户试题参考答案c8 Is Nothing) Then
                Me._用户试题参考答案c8 = MyBase.CreateQuery(Of 用户试题参考答案c8)("用户试题参考答案c8")
            End If
            Return Me._用户试题参考答案c8
        End Get
    End Property
    Private _用户试题参考答案c8 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题参考答案c8)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试题参考答案c9() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题参考答案c9)
        Get
            If (Me._用户试题参考答案c9 Is Nothing) Then
                Me._用户试题参考答案c9 = MyBase.CreateQuery(Of 用户试题参考答案c9)("用户试题参考答案c9")
            End If
            Return Me._用户试题参考答案c9
        End Get
    End Property
    Private _用户试题参考答案c9 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题参考答案c9)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试题参考答案g1() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题参考答案g1)
        Get
            If (Me._用户试题参考答案g1 Is Nothing) Then
                Me._用户试题参考答案g1 = MyBase.CreateQuery(Of 用户试题参考答案g1)("用户试题参考答案g1")
            End If
            Return Me._用户试题参考答案g1
        End Get
    End Property
    Private _用户试题参考答案g1 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题参考答案g1)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试题参考答案g2() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题参考答案g2)
        Get
            If (Me._用户试题参考答案g2 Is Nothing) Then
                Me._用户试题参考答案g2 = MyBase.CreateQuery(Of 用户试题参考答案g2)("用户试题参考答案g2")
            End If
            Return Me._用户试题参考答案g2
        End Get
    End Property
    Private _用户试题参考答案g2 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题参考答案g2)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试题参考答案g3() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题参考答案g3)
        Get
            If (Me._用户试题参考答案g3 Is Nothing) Then
                Me._用户试题参考答案g3 = MyBase.CreateQuery(Of 用户试题参考答案g3)("用户试题参考答案g3")
            End If
            Return Me._用户试题参考答案g3
        End Get
    End Property
    Private _用户试题参考答案g3 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题参考答案g3)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试题参考答案gk() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题参考答案gk)
        Get
            If (Me._用户试题参考答案gk Is Nothing) Then
                Me._用户试题参考答案gk = MyBase.CreateQuery(Of 用户试题参考答案gk)("用户试题参考答案gk")
            End If
            Return Me._用户试题参考答案gk
        End Get
    End Property
    Private _用户试题参考答案gk As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题参考答案gk)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试题参考答案zk() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题参考答案zk)
        Get
            If (Me._用户试题参考答案zk Is Nothing) Then
                Me._用户试题参考答案zk = MyBase.CreateQuery(Of 用户试题参考答案zk)("用户试题参考答案zk")
            End If
            Return Me._用户试题参考答案zk
        End Get
    End Property
    Private _用户试题参考答案zk As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题参考答案zk)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试题分类() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题分类)
        Get
            If (Me._用户试题分类 Is Nothing) Then
                Me._用户试题分类 = MyBase.CreateQuery(Of 用户试题分类)("用户试题分类")
            End If
            Return Me._用户试题分类
        End Get
    End Property
    Private _用户试题分类 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题分类)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试题库c1() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题库c1)
        Get
            If (Me._用户试题库c1 Is Nothing) Then
                Me._用户试题库c1 = MyBase.CreateQuery(Of 用户试题库c1)("用户试题库c1")
            End If
            Return Me._用户试题库c1
        End Get
    End Property
    Private _用户试题库c1 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题库c1)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试题库c2() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题库c2)
        Get
            If (Me._用户试题库c2 Is Nothing) Then
                Me._用户试题库c2 = MyBase.CreateQuery(Of 用户试题库c2)("用户试题库c2")
            End If
            Return Me._用户试题库c2
        End Get
    End Property
    Private _用户试题库c2 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题库c2)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试题库c3() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题库c3)
        Get
            If (Me._用户试题库c3 Is Nothing) Then
                Me._用户试题库c3 = MyBase.CreateQuery(Of 用户试题库c3)("用户试题库c3")
            End If
            Return Me._用户试题库c3
        End Get
    End Property
    Private _用户试题库c3 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题库c3)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试题库c4() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题库c4)
        Get
            If (Me._用户试题库c4 Is Nothing) Then
                Me._用户试题库c4 = MyBase.CreateQuery(Of 用户试题库c4)("用户试题库c4")
            End If
            Return Me._用户试题库c4
        End Get
    End Property
    Private _用户试题库c4 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题库c4)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试题库c5() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题库c5)
        Get
            If (Me._用户试题库c5 Is Nothing) Then
                Me._用户试题库c5 = MyBase.CreateQuery(Of 用户试题库c5)("用户试题库c5")
            End If
            Return Me._用户试题库c5
        End Get
    End Property
    Private _用户试题库c5 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题库c5)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试题库c6() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题库c6)
        Get
            If (Me._用户试题库c6 Is Nothing) Then
                Me._用户试题库c6 = MyBase.CreateQuery(Of 用户试题库c6)("用户试题库c6")
            End If
            Return Me._用户试题库c6
        End Get
    End Property
    Private _用户试题库c6 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题库c6)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试题库c7() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题库c7)
        Get
            If (Me._用户试题库c7 Is Nothing) Then
                Me._用户试题库c7 = MyBase.CreateQuery(Of 用户试题库c7)("用户试题库c7")
            End If
            Return Me._用户试题库c7
        End Get
    End Property
    Private _用户试题库c7 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题库c7)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试题库c8() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题库c8)
        Get
            If (Me._用户试题库c8 Is Nothing) Then
                Me._用户试题库c8 = MyBase.CreateQuery(Of 用户试题库c8)("用户试题库c8")
            End If
            Return Me._用户试题库c8
        End Get
    End Property
    Private _用户试题库c8 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题库c8)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试题库c9() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题库c9)
        Get
            If (Me._用户试题库c9 Is Nothing) Then
                Me._用户试题库c9 = MyBase.CreateQuery(Of 用户试题库c9)("用户试题库c9")
            End If
            Return Me._用户试题库c9
        End Get
    End Property
    Private _用户试题库c9 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题库c9)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试题库g1() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题库g1)
        Get
            If (Me._用户试题库g1 Is Nothing) Then
                Me._用户试题库g1 = MyBase.CreateQuery(Of 用户试题库g1)("用户试题库g1")
            End If
            Return Me._用户试题库g1
        End Get
    End Property
    Private _用户试题库g1 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题库g1)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试题库g2() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题库g2)
        Get
            If (Me._用户试题库g2 Is Nothing) Then
                Me._用户试题库g2 = MyBase.CreateQuery(Of 用户试题库g2)("用户试题库g2")
            End If
            Return Me._用户试题库g2
        End Get
    End Property
    Private _用户试题库g2 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题库g2)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试题库g3() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题库g3)
        Get
            If (Me._用户试题库g3 Is Nothing) Then
                Me._用户试题库g3 = MyBase.CreateQuery(Of 用户试题库g3)("用户试题库g3")
            End If
            Return Me._用户试题库g3
        End Get
    End Property
    Private _用户试题库g3 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题库g3)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试题库gk() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题库gk)
        Get
            If (Me._用户试题库gk Is Nothing) Then
                Me._用户试题库gk = MyBase.CreateQuery(Of 用户试题库gk)("用户试题库gk")
            End If
            Return Me._用户试题库gk
        End Get
    End Property
    Private _用户试题库gk As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题库gk)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试题库ZK() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题库ZK)
        Get
            If (Me._用户试题库ZK Is Nothing) Then
                Me._用户试题库ZK = MyBase.CreateQuery(Of 用户试题库ZK)("用户试题库ZK")
            End If
            Return Me._用户试题库ZK
        End Get
    End Property
    Private _用户试题库ZK As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题库ZK)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户试题难度() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题难度)
        Get
            If (Me._用户试题难度 Is Nothing) Then
                Me._用户试题难度 = MyBase.CreateQuery(Of 用户试题难度)("用户试题难度")
            End If
            Return Me._用户试题难度
        End Get
    End Property
    Private _用户试题难度 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户试题难度)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户所试题属试卷名() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户所试题属试卷名)
        Get
            If (Me._用户所试题属试卷名 Is Nothing) Then
                Me._用户所试题属试卷名 = MyBase.CreateQuery(Of 用户所试题属试卷名)("用户所试题属试卷名")
            End If
            Return Me._用户所试题属试卷名
        End Get
    End Property
    Private _用户所试题属试卷名 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户所试题属试卷名)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户题型() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户题型)
        Get
            If (Me._用户题型 Is Nothing) Then
                Me._用户题型 = MyBase.CreateQuery(Of 用户题型)("用户题型")
            End If
            Return Me._用户题型
        End Get
    End Property
    Private _用户题型 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户题型)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property 用户校名() As Global.System.Data.Services.Client.DataServiceQuery(Of 用户校名)
        Get
            If (Me._用户校名 Is Nothing) Then
                Me._用户校名 = MyBase.CreateQuery(Of 用户校名)("用户校名")
            End If
            Return Me._用户校名
        End Get
    End Property
    Private _用户校名 As Global.System.Data.Services.Client.DataServiceQuery(Of 用户校名)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property Systime() As Global.System.Data.Services.Client.DataServiceQuery(Of Systime)
        Get
            If (Me._Systime Is Nothing) Then
                Me._Systime = MyBase.CreateQuery(Of Systime)("Systime")
            End If
            Return Me._Systime
        End Get
    End Property
    Private _Systime As Global.System.Data.Services.Client.DataServiceQuery(Of Systime)
End Class
