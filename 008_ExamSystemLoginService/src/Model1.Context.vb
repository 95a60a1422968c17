' Exposes the ServiceExamSystemEntities model as an Entity Framework ObjectContext, with three
' constructors, one cached ObjectSet property per entity set and one AddTo method per entity set.
' Every constructor binds the context to the default container ServiceExamSystemEntities and turns
' lazy loading on. Each set property builds its ObjectSet on first read and keeps it in a private
' field, so later reads return that same instance. An AddTo method and the matching set property
' carry separate string literals, and both must equal the entity set name in the model. Entities
' queued through either path are written only when SaveChanges runs on this context.
Option Strict On
Option Explicit On

Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Data.EntityClient
Imports System.ComponentModel
Imports System.Xml.Serialization

''' <summary>
''' Deriving from ObjectContext gives this class the connection, metadata and change tracking that
''' every property and AddTo method below rely on. ObjectContext is disposable. Entities read
''' through it can only lazy-load their related data while the context has not been disposed.
''' </summary>
Public Class ServiceExamSystemEntities
    Inherits ObjectContext

    #Region "Context 构造函数"

    ''' <summary>
    ''' The parameterless form is for callers that keep the connection details in the application
    ''' configuration file rather than in code.
    ''' </summary>
    Public Sub New()
        ' The "name=" prefix makes Entity Framework look up a connection string of that name in
        ' the configuration file. If the entry is missing, construction fails. The second argument
        ' sets the default container, which lets the unqualified set names used throughout this
        ' class resolve.
        MyBase.New("name=ServiceExamSystemEntities", "ServiceExamSystemEntities")
        ' Each constructor chains to a different base constructor, so this setting cannot be
        ' shared through a call to another overload and is repeated in each one. A new overload
        ' added without this line would give a context that does not lazy-load navigation
        ' properties.
        Me.ContextOptions.LazyLoadingEnabled = true
    End Sub

    ''' <summary>
    ''' The string is handed straight to the base class. It must be a full entity connection string
    ''' carrying metadata, provider and provider connection string, or a "name=" reference to one in
    ''' configuration.
    ''' </summary>
    Public Sub New(ByVal connectionString As String)
        ' The default container is fixed here just as in the parameterless constructor. The string
        ' literals in the properties and AddTo methods therefore resolve against the same
        ' container whatever connection string is supplied.
        MyBase.New(connectionString, "ServiceExamSystemEntities")
        ' Lazy loading is switched on for this overload as well, so all three constructors yield
        ' contexts that behave alike when navigation properties are read.
        Me.ContextOptions.LazyLoadingEnabled = true
    End Sub

    ''' <summary>
    ''' This overload lets a caller supply an EntityConnection that is already built, for example
    ''' one created with its own metadata workspace.
    ''' </summary>
    Public Sub New(ByVal connection As EntityConnection)
        ' The default container name is still given explicitly, so the supplied connection's
        ' metadata must contain a container called ServiceExamSystemEntities.
        MyBase.New(connection, "ServiceExamSystemEntities")
        ' Without this line, contexts built from an existing connection would differ from the
        ' other two constructors in whether related entities load on access.
        Me.ContextOptions.LazyLoadingEnabled = true
    End Sub

    #End Region

    #Region "ObjectSet 属性"

    ''' <summary>
    ''' Queries composed on this set are deferred. The database is hit only when the query is
    ''' enumerated, and the results are tracked by this context.
    ''' </summary>
    Public ReadOnly Property Domains() As ObjectSet(Of Domains)
        Get
            ' The Nothing check gives create-on-first-read behaviour. For example, the first read
            ' of Domains builds the set and stores it, and a second read finds the field filled
            ' and returns it unchanged.
            If _Domains Is Nothing Then
                ' CreateObjectSet looks up the name in the default container's metadata. A name
                ' that does not match an entity set of type Domains makes the first read of this
                ' property throw, not the constructor.
                _Domains = MyBase.CreateObjectSet(Of Domains)("Domains")
            End If
            Return _Domains
        End Get
    End Property
    ''' <summary>
    ''' The backing field stays Nothing until the property is first read. Code inside the class
    ''' should go through the property rather than this field.
    ''' </summary>
    Private _Domains As ObjectSet(Of Domains)

    Public ReadOnly Property Email() As ObjectSet(Of Email)
        Get
            If _Email Is Nothing Then
                ' The property name, this literal and the string in AddToEmail all have to agree
                ' with the model. Renaming the set in the model means changing all three.
                _Email = MyBase.CreateObjectSet(Of Email)("Email")
            End If
            Return _Email
        End Get
    End Property
    Private _Email As ObjectSet(Of Email)

    ''' <summary>
    ''' Type names that mix Latin letters and Chinese characters are ordinary VB identifiers. The
    ''' entity set name in the literal below must match them character for character.
    ''' </summary>
    Public ReadOnly Property EmailQQ号段() As ObjectSet(Of EmailQQ号段)
        Get
            If _EmailQQ号段 Is Nothing Then
                _EmailQQ号段 = MyBase.CreateObjectSet(Of EmailQQ号段)("EmailQQ号段")
            End If
            Return _EmailQQ号段
        End Get
    End Property
    Private _EmailQQ号段 As ObjectSet(Of EmailQQ号段)

    Public ReadOnly Property Email标题关键字() As ObjectSet(Of Email标题关键字)
        Get
            If _Email标题关键字 Is Nothing Then
                ' Each set property on this context works on one shared change tracker. An entity
                ' added through this set and one added through any other set are saved together by
                ' a single SaveChanges call.
                _Email标题关键字 = MyBase.CreateObjectSet(Of Email标题关键字)("Email标题关键字")
            End If
            Return _Email标题关键字
        End Get
    End Property
    Private _Email标题关键字 As ObjectSet(Of Email标题关键字)

    Public ReadOnly Property Email发件信息() As ObjectSet(Of Email发件信息)
        Get
            If _Email发件信息 Is Nothing Then
                _Email发件信息 = MyBase.CreateObjectSet(Of Email发件信息)("Email发件信息")
            End If
            Return _Email发件信息
        End Get
    End Property
    Private _Email发件信息 As ObjectSet(Of Email发件信息)

    ''' <summary>
    ''' Objects read through this set stay attached to the context. Changes made to their properties
    ''' are picked up by the next SaveChanges without calling any method here.
    ''' </summary>
    Public ReadOnly Property Email接收服务器() As ObjectSet(Of Email接收服务器)
        Get
            If _Email接收服务器 Is Nothing Then
                _Email接收服务器 = MyBase.CreateObjectSet(Of Email接收服务器)("Email接收服务器")
            End If
            Return _Email接收服务器
        End Get
    End Property
    Private _Email接收服务器 As ObjectSet(Of Email接收服务器)

    Public ReadOnly Property Email接收用户() As ObjectSet(Of Email接收用户)
        Get
            If _Email接收用户 Is Nothing Then
                _Email接收用户 = MyBase.CreateObjectSet(Of Email接收用户)("Email接收用户")
            End If
            Return _Email接收用户
        End Get
    End Property
    Private _Email接收用户 As ObjectSet(Of Email接收用户)

    ''' <summary>
    ''' UserList and 用户表 are separate entity sets with separate types. A record added through one is
    ''' not visible through the other.
    ''' </summary>
    Public ReadOnly Property UserList() As ObjectSet(Of UserList)
        Get
            If _UserList Is Nothing Then
                _UserList = MyBase.CreateObjectSet(Of UserList)("UserList")
            End If
            Return _UserList
        End Get
    End Property
    Private _UserList As ObjectSet(Of UserList)

    ''' <summary>
    ''' Each entity set is reached through exactly one property, and the property returns the cached
    ''' instance. Holding the returned ObjectSet in a variable is therefore the same as reading the
    ''' property again.
    ''' </summary>
    Public ReadOnly Property 充值金额() As ObjectSet(Of 充值金额)
        Get
            If _充值金额 Is Nothing Then
                _充值金额 = MyBase.CreateObjectSet(Of 充值金额)("充值金额")
            End If
            Return _充值金额
        End Get
    End Property
    Private _充值金额 As ObjectSet(Of 充值金额)

    Public ReadOnly Property 充值卡密() As ObjectSet(Of 充值卡密)
        Get
            If _充值卡密 Is Nothing Then
                _充值卡密 = MyBase.CreateObjectSet(Of 充值卡密)("充值卡密")
            End If
            Return _充值卡密
        End Get
    End Property
    Private _充值卡密 As ObjectSet(Of 充值卡密)

    ''' <summary>
    ''' Because lazy loading is on, navigation properties on entities from this set, if the model
    ''' defines any, issue their own queries the first time they are read.
    ''' </summary>
    Public ReadOnly Property 分类省份() As ObjectSet(Of 分类省份)
        Get
            If _分类省份 Is Nothing Then
                _分类省份 = MyBase.CreateObjectSet(Of 分类省份)("分类省份")
            End If
            Return _分类省份
        End Get
    End Property
    Private _分类省份 As ObjectSet(Of 分类省份)

    Public ReadOnly Property 分类市地区() As ObjectSet(Of 分类市地区)
        Get
            If _分类市地区 Is Nothing Then
                _分类市地区 = MyBase.CreateObjectSet(Of 分类市地区)("分类市地区")
            End If
            Return _分类市地区
        End Get
    End Property
    Private _分类市地区 As ObjectSet(Of 分类市地区)

    Public ReadOnly Property 分类县份城区() As ObjectSet(Of 分类县份城区)
        Get
            If _分类县份城区 Is Nothing Then
                _分类县份城区 = MyBase.CreateObjectSet(Of 分类县份城区)("分类县份城区")
            End If
            Return _分类县份城区
        End Get
    End Property
    Private _分类县份城区 As ObjectSet(Of 分类县份城区)

    Public ReadOnly Property 个人收发信息() As ObjectSet(Of 个人收发信息)
        Get
            If _个人收发信息 Is Nothing Then
                _个人收发信息 = MyBase.CreateObjectSet(Of 个人收发信息)("个人收发信息")
            End If
            Return _个人收发信息
        End Get
    End Property
    Private _个人收发信息 As ObjectSet(Of 个人收发信息)

    ''' <summary>
    ''' The set is created on demand like every other one. Merely constructing the context does not
    ''' touch this set or the database table behind it.
    ''' </summary>
    Public ReadOnly Property 数据库升级SQL() As ObjectSet(Of 数据库升级SQL)
        Get
            If _数据库升级SQL Is Nothing Then
                _数据库升级SQL = MyBase.CreateObjectSet(Of 数据库升级SQL)("数据库升级SQL")
            End If
            Return _数据库升级SQL
        End Get
    End Property
    Private _数据库升级SQL As ObjectSet(Of 数据库升级SQL)

    ''' <summary>
    ''' 系统版本 and 系统版本信息 are distinct sets with distinct entity types, each backed by its own field
    ''' and its own literal name.
    ''' </summary>
    Public ReadOnly Property 系统版本() As ObjectSet(Of 系统版本)
        Get
            If _系统版本 Is Nothing Then
                _系统版本 = MyBase.CreateObjectSet(Of 系统版本)("系统版本")
            End If
            Return _系统版本
        End Get
    End Property
    Private _系统版本 As ObjectSet(Of 系统版本)

    Public ReadOnly Property 系统版本信息() As ObjectSet(Of 系统版本信息)
        Get
            If _系统版本信息 Is Nothing Then
                _系统版本信息 = MyBase.CreateObjectSet(Of 系统版本信息)("系统版本信息")
            End If
            Return _系统版本信息
        End Get
    End Property
    Private _系统版本信息 As ObjectSet(Of 系统版本信息)

    Public ReadOnly Property 系统年级() As ObjectSet(Of 系统年级)
        Get
            If _系统年级 Is Nothing Then
                _系统年级 = MyBase.CreateObjectSet(Of 系统年级)("系统年级")
            End If
            Return _系统年级
        End Get
    End Property
    Private _系统年级 As ObjectSet(Of 系统年级)

    Public ReadOnly Property 系统信息() As ObjectSet(Of 系统信息)
        Get
            If _系统信息 Is Nothing Then
                _系统信息 = MyBase.CreateObjectSet(Of 系统信息)("系统信息")
            End If
            Return _系统信息
        End Get
    End Property
    Private _系统信息 As ObjectSet(Of 系统信息)

    ''' <summary>
    ''' Entities loaded from this set are tracked by identity. Reading the same key twice through
    ''' this context yields the same object rather than a second copy.
    ''' </summary>
    Public ReadOnly Property 用户表() As ObjectSet(Of 用户表)
        Get
            If _用户表 Is Nothing Then
                _用户表 = MyBase.CreateObjectSet(Of 用户表)("用户表")
            End If
            Return _用户表
        End Get
    End Property
    Private _用户表 As ObjectSet(Of 用户表)

    Public ReadOnly Property 用户测试成绩() As ObjectSet(Of 用户测试成绩)
        Get
            If _用户测试成绩 Is Nothing Then
                _用户测试成绩 = MyBase.CreateObjectSet(Of 用户测试成绩)("用户测试成绩")
            End If
            Return _用户测试成绩
        End Get
    End Property
    Private _用户测试成绩 As ObjectSet(Of 用户测试成绩)

    Public ReadOnly Property 用户测试答案() As ObjectSet(Of 用户测试答案)
        Get
            If _用户测试答案 Is Nothing Then
                _用户测试答案 = MyBase.CreateObjectSet(Of 用户测试答案)("用户测试答案")
            End If
            Return _用户测试答案
        End Get
    End Property
    Private _用户测试答案 As ObjectSet(Of 用户测试答案)

    Public ReadOnly Property 用户测试评测() As ObjectSet(Of 用户测试评测)
        Get
            If _用户测试评测 Is Nothing Then
                _用户测试评测 = MyBase.CreateObjectSet(Of 用户测试评测)("用户测试评测")
            End If
            Return _用户测试评测
        End Get
    End Property
    Private _用户测试评测 As ObjectSet(Of 用户测试评测)

    ''' <summary>
    ''' Rows added here are only inserted at SaveChanges. If the context is disposed before that
    ''' call, the queued entries are discarded.
    ''' </summary>
    Public ReadOnly Property 用户登陆日志() As ObjectSet(Of 用户登陆日志)
        Get
            If _用户登陆日志 Is Nothing Then
                _用户登陆日志 = MyBase.CreateObjectSet(Of 用户登陆日志)("用户登陆日志")
            End If
            Return _用户登陆日志
        End Get
    End Property
    Private _用户登陆日志 As ObjectSet(Of 用户登陆日志)

    Public ReadOnly Property 用户分类() As ObjectSet(Of 用户分类)
        Get
            If _用户分类 Is Nothing Then
                _用户分类 = MyBase.CreateObjectSet(Of 用户分类)("用户分类")
            End If
            Return _用户分类
        End Get
    End Property
    Private _用户分类 As ObjectSet(Of 用户分类)

    Public ReadOnly Property 用户分组() As ObjectSet(Of 用户分组)
        Get
            If _用户分组 Is Nothing Then
                _用户分组 = MyBase.CreateObjectSet(Of 用户分组)("用户分组")
            End If
            Return _用户分组
        End Get
    End Property
    Private _用户分组 As ObjectSet(Of 用户分组)

    Public ReadOnly Property 用户复习重点() As ObjectSet(Of 用户复习重点)
        Get
            If _用户复习重点 Is Nothing Then
                _用户复习重点 = MyBase.CreateObjectSet(Of 用户复习重点)("用户复习重点")
            End If
            Return _用户复习重点
        End Get
    End Property
    Private _用户复习重点 As ObjectSet(Of 用户复习重点)

    Public ReadOnly Property 用户购买模块() As ObjectSet(Of 用户购买模块)
        Get
            If _用户购买模块 Is Nothing Then
                _用户购买模块 = MyBase.CreateObjectSet(Of 用户购买模块)("用户购买模块")
            End If
            Return _用户购买模块
        End Get
    End Property
    Private _用户购买模块 As ObjectSet(Of 用户购买模块)

    Public ReadOnly Property 用户年级() As ObjectSet(Of 用户年级)
        Get
            If _用户年级 Is Nothing Then
                _用户年级 = MyBase.CreateObjectSet(Of 用户年级)("用户年级")
            End If
            Return _用户年级
        End Get
    End Property
    Private _用户年级 As ObjectSet(Of 用户年级)

    Public ReadOnly Property 用户日志表() As ObjectSet(Of 用户日志表)
        Get
            If _用户日志表 Is Nothing Then
                _用户日志表 = MyBase.CreateObjectSet(Of 用户日志表)("用户日志表")
            End If
            Return _用户日志表
        End Get
    End Property
    Private _用户日志表 As ObjectSet(Of 用户日志表)

    Public ReadOnly Property 用户试卷() As ObjectSet(Of 用户试卷)
        Get
            If _用户试卷 Is Nothing Then
                _用户试卷 = MyBase.CreateObjectSet(Of 用户试卷)("用户试卷")
            End If
            Return _用户试卷
        End Get
    End Property
    Private _用户试卷 As ObjectSet(Of 用户试卷)

    Public ReadOnly Property 用户试卷类别() As ObjectSet(Of 用户试卷类别)
        Get
            If _用户试卷类别 Is Nothing Then
                _用户试卷类别 = MyBase.CreateObjectSet(Of 用户试卷类别)("用户试卷类别")
            End If
            Return _用户试卷类别
        End Get
    End Property
    Private _用户试卷类别 As ObjectSet(Of 用户试卷类别)

    Public ReadOnly Property 用户试卷年份() As ObjectSet(Of 用户试卷年份)
        Get
            If _用户试卷年份 Is Nothing Then
                _用户试卷年份 = MyBase.CreateObjectSet(Of 用户试卷年份)("用户试卷年份")
            End If
            Return _用户试卷年份
        End Get
    End Property
    Private _用户试卷年份 As ObjectSet(Of 用户试卷年份)

    Public ReadOnly Property 用户试卷适用级别() As ObjectSet(Of 用户试卷适用级别)
        Get
            If _用户试卷适用级别 Is Nothing Then
                _用户试卷适用级别 = MyBase.CreateObjectSet(Of 用户试卷适用级别)("用户试卷适用级别")
            End If
            Return _用户试卷适用级别
        End Get
    End Property
    Private _用户试卷适用级别 As ObjectSet(Of 用户试卷适用级别)

    Public ReadOnly Property 用户试题参考答案() As ObjectSet(Of 用户试题参考答案)
        Get
            If _用户试题参考答案 Is Nothing Then
                _用户试题参考答案 = MyBase.CreateObjectSet(Of 用户试题参考答案)("用户试题参考答案")
            End If
            Return _用户试题参考答案
        End Get
    End Property
    Private _用户试题参考答案 As ObjectSet(Of 用户试题参考答案)

    ''' <summary>
    ''' The 用户试题参考答案 family has one set per suffix, c1 through c9, g1 through g3, gk and zk, each
    ''' with its own type. A suffix cannot be chosen at run time through these properties; each is a
    ''' fixed, separate member.
    ''' </summary>
    Public ReadOnly Property 用户试题参考答案c1() As ObjectSet(Of 用户试题参考答案c1)
        Get
            If _用户试题参考答案c1 Is Nothing Then
                ' The suffix is part of the entity set name, so this literal differs from the
                ' unsuffixed 用户试题参考答案 set. Mixing up the two names would target a different set or
                ' fail the metadata lookup.
                _用户试题参考答案c1 = MyBase.CreateObjectSet(Of 用户试题参考答案c1)("用户试题参考答案c1")
            End If
            Return _用户试题参考答案c1
        End Get
    End Property
    Private _用户试题参考答案c1 As ObjectSet(Of 用户试题参考答案c1)

    Public ReadOnly Property 用户试题参考答案c2() As ObjectSet(Of 用户试题参考答案c2)
        Get
            If _用户试题参考答案c2 Is Nothing Then
                _用户试题参考答案c2 = MyBase.CreateObjectSet(Of 用户试题参考答案c2)("用户试题参考答案c2")
            End If
            Return _用户试题参考答案c2
        End Get
    End Property
    Private _用户试题参考答案c2 As ObjectSet(Of 用户试题参考答案c2)

    Public ReadOnly Property 用户试题参考答案c3() As ObjectSet(Of 用户试题参考答案c3)
        Get
            If _用户试题参考答案c3 Is Nothing Then
                _用户试题参考答案c3 = MyBase.CreateObjectSet(Of 用户试题参考答案c3)("用户试题参考答案c3")
            End If
            Return _用户试题参考答案c3
        End Get
    End Property
    Private _用户试题参考答案c3 As ObjectSet(Of 用户试题参考答案c3)

    Public ReadOnly Property 用户试题参考答案c4() As ObjectSet(Of 用户试题参考答案c4)
        Get
            If _用户试题参考答案c4 Is Nothing Then
                _用户试题参考答案c4 = MyBase.CreateObjectSet(Of 用户试题参考答案c4)("用户试题参考答案c4")
            End If
            Return _用户试题参考答案c4
        End Get
    End Property
    Private _用户试题参考答案c4 As ObjectSet(Of 用户试题参考答案c4)

    Public ReadOnly Property 用户试题参考答案c5() As ObjectSet(Of 用户试题参考答案c5)
        Get
            If _用户试题参考答案c5 Is Nothing Then
                _用户试题参考答案c5 = MyBase.CreateObjectSet(Of 用户试题参考答案c5)("用户试题参考答案c5")
            End If
            Return _用户试题参考答案c5
        End Get
    End Property
    Private _用户试题参考答案c5 As ObjectSet(Of 用户试题参考答案c5)

    Public ReadOnly Property 用户试题参考答案c6() As ObjectSet(Of 用户试题参考答案c6)
        Get
            If _用户试题参考答案c6 Is Nothing Then
                _用户试题参考答案c6 = MyBase.CreateObjectSet(Of 用户试题参考答案c6)("用户试题参考答案c6")
            End If
            Return _用户试题参考答案c6
        End Get
    End Property
    Private _用户试题参考答案c6 As ObjectSet(Of 用户试题参考答案c6)

    Public ReadOnly Property 用户试题参考答案c7() As ObjectSet(Of 用户试题参考答案c7)
        Get
            If _用户试题参考答案c7 Is Nothing Then
                _用户试题参考答案c7 = MyBase.CreateObjectSet(Of 用户试题参考答案c7)("用户试题参考答案c7")
            End If
            Return _用户试题参考答案c7
        End Get
    End Property
    Private _用户试题参考答案c7 As ObjectSet(Of 用户试题参考答案c7)

    Public ReadOnly Property 用户试题参考答案c8() As ObjectSet(Of 用户试题参考答案c8)
        Get
            If _用户试题参考答案c8 Is Nothing Then
                _用户试题参考答案c8 = MyBase.CreateObjectSet(Of 用户试题参考答案c8)("用户试题参考答案c8")
            End If
            Return _用户试题参考答案c8
        End Get
    End Property
    Private _用户试题参考答案c8 As ObjectSet(Of 用户试题参考答案c8)

    Public ReadOnly Property 用户试题参考答案c9() As ObjectSet(Of 用户试题参考答案c9)
        Get
            If _用户试题参考答案c9 Is Nothing Then
                _用户试题参考答案c9 = MyBase.CreateObjectSet(Of 用户试题参考答案c9)("用户试题参考答案c9")
            End If
            Return _用户试题参考答案c9
        End Get
    End Property
    Private _用户试题参考答案c9 As ObjectSet(Of 用户试题参考答案c9)

    ''' <summary>
    ''' The g-suffixed sets follow the same pattern as the c-suffixed ones: a separate field, a
    ''' separate type and a separate literal for each.
    ''' </summary>
    Public ReadOnly Property 用户试题参考答案g1() As ObjectSet(Of 用户试题参考答案g1)
        Get
            If _用户试题参考答案g1 Is Nothing Then
                _用户试题参考答案g1 = MyBase.CreateObjectSet(Of 用户试题参考答案g1)("用户试题参考答案g1")
            End If
            Return _用户试题参考答案g1
        End Get
    End Property
    Private _用户试题参考答案g1 As ObjectSet(Of 用户试题参考答案g1)

    Public ReadOnly Property 用户试题参考答案g2() As ObjectSet(Of 用户试题参考答案g2)
        Get
            If _用户试题参考答案g2 Is Nothing Then
                _用户试题参考答案g2 = MyBase.CreateObjectSet(Of 用户试题参考答案g2)("用户试题参考答案g2")
            End If
            Return _用户试题参考答案g2
        End Get
    End Property
    Private _用户试题参考答案g2 As ObjectSet(Of 用户试题参考答案g2)

    Public ReadOnly Property 用户试题参考答案g3() As ObjectSet(Of 用户试题参考答案g3)
        Get
            If _用户试题参考答案g3 Is Nothing Then
                _用户试题参考答案g3 = MyBase.CreateObjectSet(Of 用户试题参考答案g3)("用户试题参考答案g3")
            End If
            Return _用户试题参考答案g3
        End Get
    End Property
    Private _用户试题参考答案g3 As ObjectSet(Of 用户试题参考答案g3)

    Public ReadOnly Property 用户试题参考答案gk() As ObjectSet(Of 用户试题参考答案gk)
        Get
            If _用户试题参考答案gk Is Nothing Then
                _用户试题参考答案gk = MyBase.CreateObjectSet(Of 用户试题参考答案gk)("用户试题参考答案gk")
            End If
            Return _用户试题参考答案gk
        End Get
    End Property
    Private _用户试题参考答案gk As ObjectSet(Of 用户试题参考答案gk)

    ''' <summary>
    ''' This set name ends in lowercase zk, while the matching question bank set below is 用户试题库ZK in
    ''' uppercase. Entity set names are matched exactly, so neither literal may be changed to make
    ''' the two consistent.
    ''' </summary>
    Public ReadOnly Property 用户试题参考答案zk() As ObjectSet(Of 用户试题参考答案zk)
        Get
            If _用户试题参考答案zk Is Nothing Then
                ' The literal here must stay lowercase to match this set's name, unlike the
                ' uppercase ZK literal used for the question bank set.
                _用户试题参考答案zk = MyBase.CreateObjectSet(Of 用户试题参考答案zk)("用户试题参考答案zk")
            End If
            Return _用户试题参考答案zk
        End Get
    End Property
    Private _用户试题参考答案zk As ObjectSet(Of 用户试题参考答案zk)

    Public ReadOnly Property 用户试题错误表() As ObjectSet(Of 用户试题错误表)
        Get
            If _用户试题错误表 Is Nothing Then
                _用户试题错误表 = MyBase.CreateObjectSet(Of 用户试题错误表)("用户试题错误表")
            End If
            Return _用户试题错误表
        End Get
    End Property
    Private _用户试题错误表 As ObjectSet(Of 用户试题错误表)

    Public ReadOnly Property 用户试题分类() As ObjectSet(Of 用户试题分类)
        Get
            If _用户试题分类 Is Nothing Then
                _用户试题分类 = MyBase.CreateObjectSet(Of 用户试题分类)("用户试题分类")
            End If
            Return _用户试题分类
        End Get
    End Property
    Private _用户试题分类 As ObjectSet(Of 用户试题分类)

    Public ReadOnly Property 用户试题库() As ObjectSet(Of 用户试题库)
        Get
            If _用户试题库 Is Nothing Then
                _用户试题库 = MyBase.CreateObjectSet(Of 用户试题库)("用户试题库")
            End If
            Return _用户试题库
        End Get
    End Property
    Private _用户试题库 As ObjectSet(Of 用户试题库)

    ''' <summary>
    ''' The 用户试题库 family mirrors the 用户试题参考答案 family suffix for suffix, c1 to c9, g1 to g3, gk and
    ''' ZK. Each is again its own set, type and field.
    ''' </summary>
    Public ReadOnly Property 用户试题库c1() As ObjectSet(Of 用户试题库c1)
        Get
            If _用户试题库c1 Is Nothing Then
                _用户试题库c1 = MyBase.CreateObjectSet(Of 用户试题库c1)("用户试题库c1")
            End If
            Return _用户试题库c1
        End Get
    End Property
    Private _用户试题库c1 As ObjectSet(Of 用户试题库c1)

    Public ReadOnly Property 用户试题库c2() As ObjectSet(Of 用户试题库c2)
        Get
            If _用户试题库c2 Is Nothing Then
                _用户试题库c2 = MyBase.CreateObjectSet(Of 用户试题库c2)("用户试题库c2")
            End If
            Return _用户试题库c2
        End Get
    End Property
    Private _用户试题库c2 As ObjectSet(Of 用户试题库c2)

    Public ReadOnly Property 用户试题库c3() As ObjectSet(Of 用户试题库c3)
        Get
            If _用户试题库c3 Is Nothing Then
                _用户试题库c3 = MyBase.CreateObjectSet(Of 用户试题库c3)("用户试题库c3")
            End If
            Return _用户试题库c3
        End Get
    End Property
    Private _用户试题库c3 As ObjectSet(Of 用户试题库c3)

    Public ReadOnly Property 用户试题库c4() As ObjectSet(Of 用户试题库c4)
        Get
            If _用户试题库c4 Is Nothing Then
                _用户试题库c4 = MyBase.CreateObjectSet(Of 用户试题库c4)("用户试题库c4")
            End If
            Return _用户试题库c4
        End Get
    End Property
    Private _用户试题库c4 As ObjectSet(Of 用户试题库c4)

    Public ReadOnly Property 用户试题库c5() As ObjectSet(Of 用户试题库c5)
        Get
            If _用户试题库c5 Is Nothing Then
                _用户试题库c5 = MyBase.CreateObjectSet(Of 用户试题库c5)("用户试题库c5")
            End If
            Return _用户试题库c5
        End Get
    End Property
    Private _用户试题库c5 As ObjectSet(Of 用户试题库c5)

    Public ReadOnly Property 用户试题库c6() As ObjectSet(Of 用户试题库c6)
        Get
            If _用户试题库c6 Is Nothing Then
                _用户试题库c6 = MyBase.CreateObjectSet(Of 用户试题库c6)("用户试题库c6")
            End If
            Return _用户试题库c6
        End Get
    End Property
    Private _用户试题库c6 As ObjectSet(Of 用户试题库c6)

    Public ReadOnly Property 用户试题库c7() As ObjectSet(Of 用户试题库c7)
        Get
            If _用户试题库c7 Is Nothing Then
                _用户试题库c7 = MyBase.CreateObjectSet(Of 用户试题库c7)("用户试题库c7")
            End If
            Return _用户试题库c7
        End Get
    End Property
    Private _用户试题库c7 As ObjectSet(Of 用户试题库c7)

    Public ReadOnly Property 用户试题库c8() As ObjectSet(Of 用户试题库c8)
        Get
            If _用户试题库c8 Is Nothing Then
                _用户试题库c8 = MyBase.CreateObjectSet(Of 用户试题库c8)("用户试题库c8")
            End If
            Return _用户试题库c8
        End Get
    End Property
    Private _用户试题库c8 As ObjectSet(Of 用户试题库c8)

    Public ReadOnly Property 用户试题库c9() As ObjectSet(Of 用户试题库c9)
        Get
            If _用户试题库c9 Is Nothing Then
                _用户试题库c9 = MyBase.CreateObjectSet(Of 用户试题库c9)("用户试题库c9")
            End If
            Return _用户试题库c9
        End Get
    End Property
    Private _用户试题库c9 As ObjectSet(Of 用户试题库c9)

    Public ReadOnly Property 用户试题库g1() As ObjectSet(Of 用户试题库g1)
        Get
            If _用户试题库g1 Is Nothing Then
                _用户试题库g1 = MyBase.CreateObjectSet(Of 用户试题库g1)("用户试题库g1")
            End If
            Return _用户试题库g1
        End Get
    End Property
    Private _用户试题库g1 As ObjectSet(Of 用户试题库g1)

    Public ReadOnly Property 用户试题库g2() As ObjectSet(Of 用户试题库g2)
        Get
            If _用户试题库g2 Is Nothing Then
                _用户试题库g2 = MyBase.CreateObjectSet(Of 用户试题库g2)("用户试题库g2")
            End If
            Return _用户试题库g2
        End Get
    End Property
    Private _用户试题库g2 As ObjectSet(Of 用户试题库g2)

    Public ReadOnly Property 用户试题库g3() As ObjectSet(Of 用户试题库g3)
        Get
            If _用户试题库g3 Is Nothing Then
                _用户试题库g3 = MyBase.CreateObjectSet(Of 用户试题库g3)("用户试题库g3")
            End If
            Return _用户试题库g3
        End Get
    End Property
    Private _用户试题库g3 As ObjectSet(Of 用户试题库g3)

    Public ReadOnly Property 用户试题库gk() As ObjectSet(Of 用户试题库gk)
        Get
            If _用户试题库gk Is Nothing Then
                _用户试题库gk = MyBase.CreateObjectSet(Of 用户试题库gk)("用户试题库gk")
            End If
            Return _用户试题库gk
        End Get
    End Property
    Private _用户试题库gk As ObjectSet(Of 用户试题库gk)

    ''' <summary>
    ''' This is the only suffix written in uppercase. The property, field, type and literal all use
    ''' ZK, and the AddTo method further down repeats the same spelling.
    ''' </summary>
    Public ReadOnly Property 用户试题库ZK() As ObjectSet(Of 用户试题库ZK)
        Get
            If _用户试题库ZK Is Nothing Then
                ' The lookup uses the uppercase name exactly as given. A query written against a
                ' lowercase variant would not reach this set.
                _用户试题库ZK = MyBase.CreateObjectSet(Of 用户试题库ZK)("用户试题库ZK")
            End If
            Return _用户试题库ZK
        End Get
    End Property
    Private _用户试题库ZK As ObjectSet(Of 用户试题库ZK)

    Public ReadOnly Property 用户试题难度() As ObjectSet(Of 用户试题难度)
        Get
            If _用户试题难度 Is Nothing Then
                _用户试题难度 = MyBase.CreateObjectSet(Of 用户试题难度)("用户试题难度")
            End If
            Return _用户试题难度
        End Get
    End Property
    Private _用户试题难度 As ObjectSet(Of 用户试题难度)

    Public ReadOnly Property 用户所试题属试卷名() As ObjectSet(Of 用户所试题属试卷名)
        Get
            If _用户所试题属试卷名 Is Nothing Then
                _用户所试题属试卷名 = MyBase.CreateObjectSet(Of 用户所试题属试卷名)("用户所试题属试卷名")
            End If
            Return _用户所试题属试卷名
        End Get
    End Property
    Private _用户所试题属试卷名 As ObjectSet(Of 用户所试题属试卷名)

    Public ReadOnly Property 用户题型() As ObjectSet(Of 用户题型)
        Get
            If _用户题型 Is Nothing Then
                _用户题型 = MyBase.CreateObjectSet(Of 用户题型)("用户题型")
            End If
            Return _用户题型
        End Get
    End Property
    Private _用户题型 As ObjectSet(Of 用户题型)

    Public ReadOnly Property 用户校名() As ObjectSet(Of 用户校名)
        Get
            If _用户校名 Is Nothing Then
                _用户校名 = MyBase.CreateObjectSet(Of 用户校名)("用户校名")
            End If
            Return _用户校名
        End Get
    End Property
    Private _用户校名 As ObjectSet(Of 用户校名)

    Public ReadOnly Property 用户学户学习计划() As ObjectSet(Of 用户学户学习计划)
        Get
            If _用户学户学习计划 Is Nothing Then
                _用户学户学习计划 = MyBase.CreateObjectSet(Of 用户学户学习计划)("用户学户学习计划")
            End If
            Return _用户学户学习计划
        End Get
    End Property
    Private _用户学户学习计划 As ObjectSet(Of 用户学户学习计划)

    Public ReadOnly Property 用户学习测试() As ObjectSet(Of 用户学习测试)
        Get
            If _用户学习测试 Is Nothing Then
                _用户学习测试 = MyBase.CreateObjectSet(Of 用户学习测试)("用户学习测试")
            End If
            Return _用户学习测试
        End Get
    End Property
    Private _用户学习测试 As ObjectSet(Of 用户学习测试)

    Public ReadOnly Property 用户学习计划分类() As ObjectSet(Of 用户学习计划分类)
        Get
            If _用户学习计划分类 Is Nothing Then
                _用户学习计划分类 = MyBase.CreateObjectSet(Of 用户学习计划分类)("用户学习计划分类")
            End If
            Return _用户学习计划分类
        End Get
    End Property
    Private _用户学习计划分类 As ObjectSet(Of 用户学习计划分类)

    ''' <summary>
    ''' Systime is the last set exposed. Like the others, it gets its ObjectSet lazily and keeps it
    ''' in the field below for the life of the context.
    ''' </summary>
    Public ReadOnly Property Systime() As ObjectSet(Of Systime)
        Get
            If _Systime Is Nothing Then
                _Systime = MyBase.CreateObjectSet(Of Systime)("Systime")
            End If
            Return _Systime
        End Get
    End Property
    Private _Systime As ObjectSet(Of Systime)

    #End Region

    #Region "AddTo 方法"

    '''<summary>
    ''' 用于将新对象添加到 Domains EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddToDomains(ByVal domains As Domains)
        ' AddObject with an explicit set name puts the entity into the Added state in this
        ' context, the same state ObjectSet.AddObject on the Domains property would produce. An
        ' INSERT is issued only at SaveChanges.
        MyBase.AddObject("Domains", domains)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 Email EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddToEmail(ByVal email As Email)
        ' The string here is a separate literal from the one in the Email property. Both must name
        ' the same entity set, or the two ways of adding records will disagree.
        MyBase.AddObject("Email", email)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 EmailQQ号段 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddToEmailQQ号段(ByVal emailQQ号段 As EmailQQ号段)
        MyBase.AddObject("EmailQQ号段", emailQQ号段)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 Email标题关键字 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddToEmail标题关键字(ByVal email标题关键字 As Email标题关键字)
        MyBase.AddObject("Email标题关键字", email标题关键字)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 Email发件信息 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddToEmail发件信息(ByVal email发件信息 As Email发件信息)
        MyBase.AddObject("Email发件信息", email发件信息)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 Email接收服务器 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddToEmail接收服务器(ByVal email接收服务器 As Email接收服务器)
        MyBase.AddObject("Email接收服务器", email接收服务器)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 Email接收用户 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddToEmail接收用户(ByVal email接收用户 As Email接收用户)
        MyBase.AddObject("Email接收用户", email接收用户)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 UserList EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddToUserList(ByVal userList As UserList)
        ' The parameter name shadows the UserList property inside this method. The argument is
        ' passed on unchanged to AddObject, which finds the set by the string alone.
        MyBase.AddObject("UserList", userList)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 充值金额 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo充值金额(ByVal 充值金额 As 充值金额)
        MyBase.AddObject("充值金额", 充值金额)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 充值卡密 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo充值卡密(ByVal 充值卡密 As 充值卡密)
        MyBase.AddObject("充值卡密", 充值卡密)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 分类省份 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo分类省份(ByVal 分类省份 As 分类省份)
        MyBase.AddObject("分类省份", 分类省份)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 分类市地区 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo分类市地区(ByVal 分类市地区 As 分类市地区)
        MyBase.AddObject("分类市地区", 分类市地区)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 分类县份城区 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo分类县份城区(ByVal 分类县份城区 As 分类县份城区)
        MyBase.AddObject("分类县份城区", 分类县份城区)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 个人收发信息 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo个人收发信息(ByVal 个人收发信息 As 个人收发信息)
        MyBase.AddObject("个人收发信息", 个人收发信息)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 数据库升级SQL EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo数据库升级SQL(ByVal 数据库升级SQL As 数据库升级SQL)
        MyBase.AddObject("数据库升级SQL", 数据库升级SQL)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 系统版本 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo系统版本(ByVal 系统版本 As 系统版本)
        MyBase.AddObject("系统版本", 系统版本)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 系统版本信息 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo系统版本信息(ByVal 系统版本信息 As 系统版本信息)
        MyBase.AddObject("系统版本信息", 系统版本信息)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 系统年级 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo系统年级(ByVal 系统年级 As 系统年级)
        MyBase.AddObject("系统年级", 系统年级)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 系统信息 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo系统信息(ByVal 系统信息 As 系统信息)
        MyBase.AddObject("系统信息", 系统信息)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户表 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户表(ByVal 用户表 As 用户表)
        ' An entity added here and then read back through the 用户表 property before saving is
        ' already tracked by the context. It does not have a database-generated key until
        ' SaveChanges has run.
        MyBase.AddObject("用户表", 用户表)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户测试成绩 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户测试成绩(ByVal 用户测试成绩 As 用户测试成绩)
        MyBase.AddObject("用户测试成绩", 用户测试成绩)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户测试答案 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户测试答案(ByVal 用户测试答案 As 用户测试答案)
        MyBase.AddObject("用户测试答案", 用户测试答案)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户测试评测 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户测试评测(ByVal 用户测试评测 As 用户测试评测)
        MyBase.AddObject("用户测试评测", 用户测试评测)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户登陆日志 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户登陆日志(ByVal 用户登陆日志 As 用户登陆日志)
        ' Because all AddTo methods share one context, several rows queued in different sets, for
        ' example a user and a log entry, are sent in the same SaveChanges call.
        MyBase.AddObject("用户登陆日志", 用户登陆日志)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户分类 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户分类(ByVal 用户分类 As 用户分类)
        MyBase.AddObject("用户分类", 用户分类)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户分组 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户分组(ByVal 用户分组 As 用户分组)
        MyBase.AddObject("用户分组", 用户分组)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户复习重点 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户复习重点(ByVal 用户复习重点 As 用户复习重点)
        MyBase.AddObject("用户复习重点", 用户复习重点)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户购买模块 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户购买模块(ByVal 用户购买模块 As 用户购买模块)
        MyBase.AddObject("用户购买模块", 用户购买模块)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户年级 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户年级(ByVal 用户年级 As 用户年级)
        MyBase.AddObject("用户年级", 用户年级)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户日志表 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户日志表(ByVal 用户日志表 As 用户日志表)
        MyBase.AddObject("用户日志表", 用户日志表)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试卷 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试卷(ByVal 用户试卷 As 用户试卷)
        MyBase.AddObject("用户试卷", 用户试卷)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试卷类别 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试卷类别(ByVal 用户试卷类别 As 用户试卷类别)
        MyBase.AddObject("用户试卷类别", 用户试卷类别)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试卷年份 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试卷年份(ByVal 用户试卷年份 As 用户试卷年份)
        MyBase.AddObject("用户试卷年份", 用户试卷年份)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试卷适用级别 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试卷适用级别(ByVal 用户试卷适用级别 As 用户试卷适用级别)
        MyBase.AddObject("用户试卷适用级别", 用户试卷适用级别)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试题参考答案 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试题参考答案(ByVal 用户试题参考答案 As 用户试题参考答案)
        MyBase.AddObject("用户试题参考答案", 用户试题参考答案)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试题参考答案c1 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试题参考答案c1(ByVal 用户试题参考答案c1 As 用户试题参考答案c1)
        ' Each suffixed answer set has its own AddTo method with a matching literal. Passing an
        ' entity to the wrong method is prevented at compile time, because the parameter type is
        ' the suffixed type.
        MyBase.AddObject("用户试题参考答案c1", 用户试题参考答案c1)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试题参考答案c2 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试题参考答案c2(ByVal 用户试题参考答案c2 As 用户试题参考答案c2)
        MyBase.AddObject("用户试题参考答案c2", 用户试题参考答案c2)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试题参考答案c3 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试题参考答案c3(ByVal 用户试题参考答案c3 As 用户试题参考答案c3)
        MyBase.AddObject("用户试题参考答案c3", 用户试题参考答案c3)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试题参考答案c4 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试题参考答案c4(ByVal 用户试题参考答案c4 As 用户试题参考答案c4)
        MyBase.AddObject("用户试题参考答案c4", 用户试题参考答案c4)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试题参考答案c5 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试题参考答案c5(ByVal 用户试题参考答案c5 As 用户试题参考答案c5)
        MyBase.AddObject("用户试题参考答案c5", 用户试题参考答案c5)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试题参考答案c6 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试题参考答案c6(ByVal 用户试题参考答案c6 As 用户试题参考答案c6)
        MyBase.AddObject("用户试题参考答案c6", 用户试题参考答案c6)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试题参考答案c7 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试题参考答案c7(ByVal 用户试题参考答案c7 As 用户试题参考答案c7)
        MyBase.AddObject("用户试题参考答案c7", 用户试题参考答案c7)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试题参考答案c8 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试题参考答案c8(ByVal 用户试题参考答案c8 As 用户试题参考答案c8)
        MyBase.AddObject("用户试题参考答案c8", 用户试题参考答案c8)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试题参考答案c9 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试题参考答案c9(ByVal 用户试题参考答案c9 As 用户试题参考答案c9)
        MyBase.AddObject("用户试题参考答案c9", 用户试题参考答案c9)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试题参考答案g1 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试题参考答案g1(ByVal 用户试题参考答案g1 As 用户试题参考答案g1)
        MyBase.AddObject("用户试题参考答案g1", 用户试题参考答案g1)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试题参考答案g2 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试题参考答案g2(ByVal 用户试题参考答案g2 As 用户试题参考答案g2)
        MyBase.AddObject("用户试题参考答案g2", 用户试题参考答案g2)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试题参考答案g3 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试题参考答案g3(ByVal 用户试题参考答案g3 As 用户试题参考答案g3)
        MyBase.AddObject("用户试题参考答案g3", 用户试题参考答案g3)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试题参考答案gk EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试题参考答案gk(ByVal 用户试题参考答案gk As 用户试题参考答案gk)
        MyBase.AddObject("用户试题参考答案gk", 用户试题参考答案gk)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试题参考答案zk EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试题参考答案zk(ByVal 用户试题参考答案zk As 用户试题参考答案zk)
        ' The literal keeps the lowercase zk to match the entity set name used by the 用户试题参考答案zk
        ' property.
        MyBase.AddObject("用户试题参考答案zk", 用户试题参考答案zk)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试题错误表 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试题错误表(ByVal 用户试题错误表 As 用户试题错误表)
        MyBase.AddObject("用户试题错误表", 用户试题错误表)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试题分类 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试题分类(ByVal 用户试题分类 As 用户试题分类)
        MyBase.AddObject("用户试题分类", 用户试题分类)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试题库 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试题库(ByVal 用户试题库 As 用户试题库)
        MyBase.AddObject("用户试题库", 用户试题库)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试题库c1 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试题库c1(ByVal 用户试题库c1 As 用户试题库c1)
        MyBase.AddObject("用户试题库c1", 用户试题库c1)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试题库c2 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试题库c2(ByVal 用户试题库c2 As 用户试题库c2)
        MyBase.AddObject("用户试题库c2", 用户试题库c2)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试题库c3 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试题库c3(ByVal 用户试题库c3 As 用户试题库c3)
        MyBase.AddObject("用户试题库c3", 用户试题库c3)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试题库c4 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试题库c4(ByVal 用户试题库c4 As 用户试题库c4)
        MyBase.AddObject("用户试题库c4", 用户试题库c4)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试题库c5 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试题库c5(ByVal 用户试题库c5 As 用户试题库c5)
        MyBase.AddObject("用户试题库c5", 用户试题库c5)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试题库c6 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试题库c6(ByVal 用户试题库c6 As 用户试题库c6)
        MyBase.AddObject("用户试题库c6", 用户试题库c6)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试题库c7 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试题库c7(ByVal 用户试题库c7 As 用户试题库c7)
        MyBase.AddObject("用户试题库c7", 用户试题库c7)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试题库c8 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试题库c8(ByVal 用户试题库c8 As 用户试题库c8)
        MyBase.AddObject("用户试题库c8", 用户试题库c8)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试题库c9 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试题库c9(ByVal 用户试题库c9 As 用户试题库c9)
        MyBase.AddObject("用户试题库c9", 用户试题库c9)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试题库g1 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试题库g1(ByVal 用户试题库g1 As 用户试题库g1)
        MyBase.AddObject("用户试题库g1", 用户试题库g1)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试题库g2 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试题库g2(ByVal 用户试题库g2 As 用户试题库g2)
        MyBase.AddObject("用户试题库g2", 用户试题库g2)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试题库g3 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试题库g3(ByVal 用户试题库g3 As 用户试题库g3)
        MyBase.AddObject("用户试题库g3", 用户试题库g3)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试题库gk EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试题库gk(ByVal 用户试题库gk As 用户试题库gk)
        MyBase.AddObject("用户试题库gk", 用户试题库gk)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试题库ZK EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试题库ZK(ByVal 用户试题库ZK As 用户试题库ZK)
        ' The literal keeps the uppercase ZK, in step with the 用户试题库ZK property. Both strings must
        ' change together if the model's set is renamed.
        MyBase.AddObject("用户试题库ZK", 用户试题库ZK)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户试题难度 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户试题难度(ByVal 用户试题难度 As 用户试题难度)
        MyBase.AddObject("用户试题难度", 用户试题难度)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户所试题属试卷名 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户所试题属试卷名(ByVal 用户所试题属试卷名 As 用户所试题属试卷名)
        MyBase.AddObject("用户所试题属试卷名", 用户所试题属试卷名)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户题型 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户题型(ByVal 用户题型 As 用户题型)
        MyBase.AddObject("用户题型", 用户题型)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户校名 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户校名(ByVal 用户校名 As 用户校名)
        MyBase.AddObject("用户校名", 用户校名)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户学户学习计划 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户学户学习计划(ByVal 用户学户学习计划 As 用户学户学习计划)
        MyBase.AddObject("用户学户学习计划", 用户学户学习计划)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户学习测试 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户学习测试(ByVal 用户学习测试 As 用户学习测试)
        MyBase.AddObject("用户学习测试", 用户学习测试)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 用户学习计划分类 EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddTo用户学习计划分类(ByVal 用户学习计划分类 As 用户学习计划分类)
        MyBase.AddObject("用户学习计划分类", 用户学习计划分类)
    End Sub

    '''<summary>
    ''' 用于将新对象添加到 Systime EntitySet 的废弃方法。请考虑改用关联的 ObjectSet&lt;T&gt; 属性的 .Add 方法。
    '''</summary>
    Public Sub AddToSystime(ByVal systime As Systime)
        ' This is the last AddTo method. As with every method in this region, nothing reaches the
        ' database until SaveChanges is called on the same context instance.
        MyBase.AddObject("Systime", systime)
    End Sub

    #End Region

End Class
