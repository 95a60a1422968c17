Public Class LocalDataCacheSyncAgent
    Inherits Microsoft.Synchronization.SyncAgent

    Private _emailSyncTable As EmailSyncTable
    Private _emailQQ号段SyncTable As EmailQQ号段SyncTable
    Private _email标题关键字SyncTable As Email标题关键字SyncTable
    Private _email发件信息SyncTable As Email发件信息SyncTable
    Private _email接收服务器SyncTable As Email接收服务器SyncTable
    Private _email接收用户SyncTable As Email接收用户SyncTable
    Private _分类省份SyncTable As 分类省份SyncTable
    Private _分类市地区SyncTable As 分类市地区SyncTable
    Private _分类县份城区SyncTable As 分类县份城区SyncTable
    Private _个人收发信息SyncTable As 个人收发信息SyncTable
    Private _数据库升级SQLSyncTable As 数据库升级SQLSyncTable
    Private _系统版本SyncTable As 系统版本SyncTable
    Private _系统年级SyncTable As 系统年级SyncTable
    Private _系统信息SyncTable As 系统信息SyncTable
    Private _用户测试成绩SyncTable As 用户测试成绩SyncTable
    Private _用户测试答案SyncTable As 用户测试答案SyncTable
    Private _用户测试评测SyncTable As 用户测试评测SyncTable
    Private _用户分类SyncTable As 用户分类SyncTable
    Private _用户分组SyncTable As 用户分组SyncTable
    Private _用户复习重点SyncTable As 用户复习重点SyncTable
    Private _用户年级SyncTable As 用户年级SyncTable
    Private _用户日志表SyncTable As 用户日志表SyncTable
    Private _用户试卷SyncTable As 用户试卷SyncTable
    Private _用户试卷类别SyncTable As 用户试卷类别SyncTable
    Private _用户试卷年份SyncTable As 用户试卷年份SyncTable
    Private _用户试卷适用级别SyncTable As 用户试卷适用级别SyncTable
    Private _用户试题参考答案SyncTable As 用户试题参考答案SyncTable
    Private _用户试题参考答案c1SyncTable As 用户试题参考答案c1SyncTable
    Private _用户试题参考答案c2SyncTable As 用户试题参考答案c2SyncTable
    Private _用户试题参考答案c3SyncTable As 用户试题参考答案c3SyncTable
    Private _用户试题参考答案c4SyncTable As 用户试题参考答案c4SyncTable
    Private _用户试题参考答案c5SyncTable As 用户试题参考答案c5SyncTable
    Private _用户试题参考答案c6SyncTable As 用户试题参考答案c6SyncTable
    Private _用户试题参考答案c7SyncTable As 用户试题参考答案c7SyncTable
    Private _用户试题参考答案c8SyncTable As 用户试题参考答案c8SyncTable
    Private _用户试题参考答案c9SyncTable As 用户试题参考答案c9SyncTable
    Private _用户试题参考答案g1SyncTable As 用户试题参考答案g1SyncTable
    Private _用户试题参考答案g2SyncTable As 用户试题参考答案g2SyncTable
    Private _用户试题参考答案g3SyncTable As 用户试题参考答案g3SyncTable
    Private _用户试题参考答案gkSyncTable As 用户试题参考答案gkSyncTable
    Private _用户试题参考答案zkSyncTable As 用户试题参考答案zkSyncTable
    Private _用户试题错误表SyncTable As 用户试题错误表SyncTable
    Private _用户试题分类SyncTable As 用户试题分类SyncTable
    Private _用户试题库SyncTable As 用户试题库SyncTable
    Private _用户试题库c1SyncTable As 用户试题库c1SyncTable
    Private _用户试题库c2SyncTable As 用户试题库c2SyncTable
    Private _用户试题库c3SyncTable As 用户试题库c3SyncTable
    Private _用户试题库c4SyncTable As 用户试题库c4SyncTable
    Private _用户试题库c5SyncTable As 用户试题库c5SyncTable
    Private _用户试题库c6SyncTable As 用户试题库c6SyncTable
    Private _用户试题库c7SyncTable As 用户试题库c7SyncTable
    Private _用户试题库c8SyncTable As 用户试题库c8SyncTable
    Private _用户试题库c9SyncTable As 用户试题库c9SyncTable
    Private _用户试题库g1SyncTable As 用户试题库g1SyncTable
    Private _用户试题库g2SyncTable As 用户试题库g2SyncTable
    Private _用户试题库g3SyncTable As 用户试题库g3SyncTable
    Private _用户试题库gkSyncTable As 用户试题库gkSyncTable
    Private _用户试题库ZKSyncTable As 用户试题库ZKSyncTable
    Private _用户试题难度SyncTable As 用户试题难度SyncTable
    Private _用户所试题属试卷名SyncTable As 用户所试题属试卷名SyncTable
    Private _用户题型SyncTable As 用户题型SyncTable
    Private _用户校名SyncTable As 用户校名SyncTable
    Private _用户学户学习计划SyncTable As 用户学户学习计划SyncTable
    Private _用户学习测试SyncTable As 用户学习测试SyncTable
    Private _用户学习计划分类SyncTable As 用户学习计划分类SyncTable

    Public Sub New()
        MyBase.New()
        Me.InitializeSyncProviders()
        Me.InitializeSyncTables()
        Me.OnInitialized()
    End Sub

    Public Sub New(ByVal remoteSyncProviderProxy As Object)
        MyBase.New()
        Me.InitializeSyncProviders()
        Me.InitializeSyncTables()
        Me.OnInitialized()
        Me.RemoteProvider = New Microsoft.Synchronization.Data.ServerSyncProviderProxy(remoteSyncProviderProxy)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property Email() As EmailSyncTable
        Get
            Return Me._emailSyncTable
        End Get
        Set(ByVal value As EmailSyncTable)
            Me.Configuration.SyncTables.Remove(Me._emailSyncTable)
            Me._emailSyncTable = value
            Me.Configuration.SyncTables.Add(Me._emailSyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property EmailQQ号段() As EmailQQ号段SyncTable
        Get
            Return Me._emailQQ号段SyncTable
        End Get
        Set(ByVal value As EmailQQ号段SyncTable)
            Me.Configuration.SyncTables.Remove(Me._emailQQ号段SyncTable)
            Me._emailQQ号段SyncTable = value
            Me.Configuration.SyncTables.Add(Me._emailQQ号段SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property Email标题关键字() As Email标题关键字SyncTable
        Get
            Return Me._email标题关键字SyncTable
        End Get
        Set(ByVal value As Email标题关键字SyncTable)
            Me.Configuration.SyncTables.Remove(Me._email标题关键字SyncTable)
            Me._email标题关键字SyncTable = value
            Me.Configuration.SyncTables.Add(Me._email标题关键字SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property Email发件信息() As Email发件信息SyncTable
        Get
            Return Me._email发件信息SyncTable
        End Get
        Set(ByVal value As Email发件信息SyncTable)
            Me.Configuration.SyncTables.Remove(Me._email发件信息SyncTable)
            Me._email发件信息SyncTable = value
            Me.Configuration.SyncTables.Add(Me._email发件信息SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property Email接收服务器() As Email接收服务器SyncTable
        Get
            Return Me._email接收服务器SyncTable
        End Get
        Set(ByVal value As Email接收服务器SyncTable)
            Me.Configuration.SyncTables.Remove(Me._email接收服务器SyncTable)
            Me._email接收服务器SyncTable = value
            Me.Configuration.SyncTables.Add(Me._email接收服务器SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property Email接收用户() As Email接收用户SyncTable
        Get
            Return Me._email接收用户SyncTable
        End Get
        Set(ByVal value As Email接收用户SyncTable)
            Me.Configuration.SyncTables.Remove(Me._email接收用户SyncTable)
            Me._email接收用户SyncTable = value
            Me.Configuration.SyncTables.Add(Me._email接收用户SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 分类省份() As 分类省份SyncTable
        Get
            Return Me._分类省份SyncTable
        End Get
        Set(ByVal value As 分类省份SyncTable)
            Me.Configuration.SyncTables.Remove(Me._分类省份SyncTable)
            Me._分类省份SyncTable = value
            Me.Configuration.SyncTables.Add(Me._分类省份SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 分类市地区() As 分类市地区SyncTable
        Get
            Return Me._分类市地区SyncTable
        End Get
        Set(ByVal value As 分类市地区SyncTable)
            Me.Configuration.SyncTables.Remove(Me._分类市地区SyncTable)
            Me._分类市地区SyncTable = value
            Me.Configuration.SyncTables.Add(Me._分类市地区SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 分类县份城区() As 分类县份城区SyncTable
        Get
            Return Me._分类县份城区SyncTable
        End Get
        Set(ByVal value As 分类县份城区SyncTable)
            Me.Configuration.SyncTables.Remove(Me._分类县份城区SyncTable)
            Me._分类县份城区SyncTable = value
            Me.Configuration.SyncTables.Add(Me._分类县份城区SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 个人收发信息() As 个人收发信息SyncTable
        Get
            Return Me._个人收发信息SyncTable
        End Get
        Set(ByVal value As 个人收发信息SyncTable)
            Me.Configuration.SyncTables.Remove(Me._个人收发信息SyncTable)
            Me._个人收发信息SyncTable = value
            Me.Configuration.SyncTables.Add(Me._个人收发信息SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 数据库升级SQL() As 数据库升级SQLSyncTable
        Get
            Return Me._数据库升级SQLSyncTable
        End Get
        Set(ByVal value As 数据库升级SQLSyncTable)
            Me.Configuration.SyncTables.Remove(Me._数据库升级SQLSyncTable)
            Me._数据库升级SQLSyncTable = value
            Me.Configuration.SyncTables.Add(Me._数据库升级SQLSyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 系统版本() As 系统版本SyncTable
        Get
            Return Me._系统版本SyncTable
        End Get
        Set(ByVal value As 系统版本SyncTable)
            Me.Configuration.SyncTables.Remove(Me._系统版本SyncTable)
            Me._系统版本SyncTable = value
            Me.Configuration.SyncTables.Add(Me._系统版本SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 系统年级() As 系统年级SyncTable
        Get
            Return Me._系统年级SyncTable
        End Get
        Set(ByVal value As 系统年级SyncTable)
            Me.Configuration.SyncTables.Remove(Me._系统年级SyncTable)
            Me._系统年级SyncTable = value
            Me.Configuration.SyncTables.Add(Me._系统年级SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 系统信息() As 系统信息SyncTable
        Get
            Return Me._系统信息SyncTable
        End Get
        Set(ByVal value As 系统信息SyncTable)
            Me.Configuration.SyncTables.Remove(Me._系统信息SyncTable)
            Me._系统信息SyncTable = value
            Me.Configuration.SyncTables.Add(Me._系统信息SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户测试成绩() As 用户测试成绩SyncTable
        Get
            Return Me._用户测试成绩SyncTable
        End Get
        Set(ByVal value As 用户测试成绩SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户测试成绩SyncTable)
            Me._用户测试成绩SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户测试成绩SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户测试答案() As 用户测试答案SyncTable
        Get
            Return Me._用户测试答案SyncTable
        End Get
        Set(ByVal value As 用户测试答案SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户测试答案SyncTable)
            Me._用户测试答案SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户测试答案SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户测试评测() As 用户测试评测SyncTable
        Get
            Return Me._用户测试评测SyncTable
        End Get
        Set(ByVal value As 用户测试评测SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户测试评测SyncTable)
            Me._用户测试评测SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户测试评测SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户分类() As 用户分类SyncTable
        Get
            Return Me._用户分类SyncTable
        End Get
        Set(ByVal value As 用户分类SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户分类SyncTable)
            Me._用户分类SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户分类SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户分组() As 用户分组SyncTable
        Get
            Return Me._用户分组SyncTable
        End Get
        Set(ByVal value As 用户分组SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户分组SyncTable)
            Me._用户分组SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户分组SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户复习重点() As 用户复习重点SyncTable
        Get
            Return Me._用户复习重点SyncTable
        End Get
        Set(ByVal value As 用户复习重点SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户复习重点SyncTable)
            Me._用户复习重点SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户复习重点SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户年级() As 用户年级SyncTable
        Get
            Return Me._用户年级SyncTable
        End Get
        Set(ByVal value As 用户年级SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户年级SyncTable)
            Me._用户年级SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户年级SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户日志表() As 用户日志表SyncTable
        Get
            Return Me._用户日志表SyncTable
        End Get
        Set(ByVal value As 用户日志表SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户日志表SyncTable)
            Me._用户日志表SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户日志表SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试卷() As 用户试卷SyncTable
        Get
            Return Me._用户试卷SyncTable
        End Get
        Set(ByVal value As 用户试卷SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试卷SyncTable)
            Me._用户试卷SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试卷SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试卷类别() As 用户试卷类别SyncTable
        Get
            Return Me._用户试卷类别SyncTable
        End Get
        Set(ByVal value As 用户试卷类别SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试卷类别SyncTable)
            Me._用户试卷类别SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试卷类别SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试卷年份() As 用户试卷年份SyncTable
        Get
            Return Me._用户试卷年份SyncTable
        End Get
        Set(ByVal value As 用户试卷年份SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试卷年份SyncTable)
            Me._用户试卷年份SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试卷年份SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试卷适用级别() As 用户试卷适用级别SyncTable
        Get
            Return Me._用户试卷适用级别SyncTable
        End Get
        Set(ByVal value As 用户试卷适用级别SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试卷适用级别SyncTable)
            Me._用户试卷适用级别SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试卷适用级别SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试题参考答案() As 用户试题参考答案SyncTable
        Get
            Return Me._用户试题参考答案SyncTable
        End Get
        Set(ByVal value As 用户试题参考答案SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试题参考答案SyncTable)
            Me._用户试题参考答案SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试题参考答案SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试题参考答案c1() As 用户试题参考答案c1SyncTable
        Get
            Return Me._用户试题参考答案c1SyncTable
        End Get
        Set(ByVal value As 用户试题参考答案c1SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试题参考答案c1SyncTable)
            Me._用户试题参考答案c1SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试题参考答案c1SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试题参考答案c2() As 用户试题参考答案c2SyncTable
        Get
            Return Me._用户试题参考答案c2SyncTable
        End Get
        Set(ByVal value As 用户试题参考答案c2SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试题参考答案c2SyncTable)
            Me._用户试题参考答案c2SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试题参考答案c2SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试题参考答案c3() As 用户试题参考答案c3SyncTable
        Get
            Return Me._用户试题参考答案c3SyncTable
        End Get
        Set(ByVal value As 用户试题参考答案c3SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试题参考答案c3SyncTable)
            Me._用户试题参考答案c3SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试题参考答案c3SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试题参考答案c4() As 用户试题参考答案c4SyncTable
        Get
            Return Me._用户试题参考答案c4SyncTable
        End Get
        Set(ByVal value As 用户试题参考答案c4SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试题参考答案c4SyncTable)
            Me._用户试题参考答案c4SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试题参考答案c4SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试题参考答案c5() As 用户试题参考答案c5SyncTable
        Get
            Return Me._用户试题参考答案c5SyncTable
        End Get
        Set(ByVal value As 用户试题参考答案c5SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试题参考答案c5SyncTable)
            Me._用户试题参考答案c5SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试题参考答案c5SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试题参考答案c6() As 用户试题参考答案c6SyncTable
        Get
            Return Me._用户试题参考答案c6SyncTable
        End Get
        Set(ByVal value As 用户试题参考答案c6SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试题参考答案c6SyncTable)
            Me._用户试题参考答案c6SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试题参考答案c6SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试题参考答案c7() As 用户试题参考答案c7SyncTable
        Get
            Return Me._用户试题参考答案c7SyncTable
        End Get
        Set(ByVal value As 用户试题参考答案c7SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试题参考答案c7SyncTable)
            Me._用户试题参考答案c7SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试题参考答案c7SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试题参考答案c8() As 用户试题参考答案c8SyncTable
        Get
            Return Me._用户试题参考答案c8SyncTable
        End Get
        Set(ByVal value As 用户试题参考答案c8SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试题参考答案c8SyncTable)
            Me._用户试题参考答案c8SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试题参考答案c8SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试题参考答案c9() As 用户试题参考答案c9SyncTable
        Get
            Return Me._用户试题参考答案c9SyncTable
        End Get
        Set(ByVal value As 用户试题参考答案c9SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试题参考答案c9SyncTable)
            Me._用户试题参考答案c9SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试题参考答案c9SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试题参考答案g1() As 用户试题参考答案g1SyncTable
        Get
            Return Me._用户试题参考答案g1SyncTable
        End Get
        Set(ByVal value As 用户试题参考答案g1SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试题参考答案g1SyncTable)
            Me._用户试题参考答案g1SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试题参考答案g1SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试题参考答案g2() As 用户试题参考答案g2SyncTable
        Get
            Return Me._用户试题参考答案g2SyncTable
        End Get
        Set(ByVal value As 用户试题参考答案g2SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试题参考答案g2SyncTable)
            Me._用户试题参考答案g2SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试题参考答案g2SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试题参考答案g3() As 用户试题参考答案g3SyncTable
        Get
            Return Me._用户试题参考答案g3SyncTable
        End Get
        Set(ByVal value As 用户试题参考答案g3SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试题参考答案g3SyncTable)
            Me._用户试题参考答案g3SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试题参考答案g3SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试题参考答案gk() As 用户试题参考答案gkSyncTable
        Get
            Return Me._用户试题参考答案gkSyncTable
        End Get
        Set(ByVal value As 用户试题参考答案gkSyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试题参考答案gkSyncTable)
            Me._用户试题参考答案gkSyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试题参考答案gkSyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试题参考答案zk() As 用户试题参考答案zkSyncTable
        Get
            Return Me._用户试题参考答案zkSyncTable
        End Get
        Set(ByVal value As 用户试题参考答案zkSyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试题参考答案zkSyncTable)
            Me._用户试题参考答案zkSyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试题参考答案zkSyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试题错误表() As 用户试题错误表SyncTable
        Get
            Return Me._用户试题错误表SyncTable
        End Get
        Set(ByVal value As 用户试题错误表SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试题错误表SyncTable)
            Me._用户试题错误表SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试题错误表SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试题分类() As 用户试题分类SyncTable
        Get
            Return Me._用户试题分类SyncTable
        End Get
        Set(ByVal value As 用户试题分类SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试题分类SyncTable)
            Me._用户试题分类SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试题分类SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试题库() As 用户试题库SyncTable
        Get
            Return Me._用户试题库SyncTable
        End Get
        Set(ByVal value As 用户试题库SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试题库SyncTable)
            Me._用户试题库SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试题库SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试题库c1() As 用户试题库c1SyncTable
        Get
            Return Me._用户试题库c1SyncTable
        End Get
        Set(ByVal value As 用户试题库c1SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试题库c1SyncTable)
            Me._用户试题库c1SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试题库c1SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试题库c2() As 用户试题库c2SyncTable
        Get
            Return Me._用户试题库c2SyncTable
        End Get
        Set(ByVal value As 用户试题库c2SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试题库c2SyncTable)
            Me._用户试题库c2SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试题库c2SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试题库c3() As 用户试题库c3SyncTable
        Get
            Return Me._用户试题库c3SyncTable
        End Get
        Set(ByVal value As 用户试题库c3SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试题库c3SyncTable)
            Me._用户试题库c3SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试题库c3SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试题库c4() As 用户试题库c4SyncTable
        Get
            Return Me._用户试题库c4SyncTable
        End Get
        Set(ByVal value As 用户试题库c4SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试题库c4SyncTable)
            Me._用户试题库c4SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试题库c4SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试题库c5() As 用户试题库c5SyncTable
        Get
            Return Me._用户试题库c5SyncTable
        End Get
        Set(ByVal value As 用户试题库c5SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试题库c5SyncTable)
            Me._用户试题库c5SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试题库c5SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试题库c6() As 用户试题库c6SyncTable
        Get
            Return Me._用户试题库c6SyncTable
        End Get
        Set(ByVal value As 用户试题库c6SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试题库c6SyncTable)
            Me._用户试题库c6SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试题库c6SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试题库c7() As 用户试题库c7SyncTable
        Get
            Return Me._用户试题库c7SyncTable
        End Get
        Set(ByVal value As 用户试题库c7SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试题库c7SyncTable)
            Me._用户试题库c7SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试题库c7SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试题库c8() As 用户试题库c8SyncTable
        Get
            Return Me._用户试题库c8SyncTable
        End Get
        Set(ByVal value As 用户试题库c8SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试题库c8SyncTable)
            Me._用户试题库c8SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试题库c8SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试题库c9() As 用户试题库c9SyncTable
        Get
            Return Me._用户试题库c9SyncTable
        End Get
        Set(ByVal value As 用户试题库c9SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试题库c9SyncTable)
            Me._用户试题库c9SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试题库c9SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试题库g1() As 用户试题库g1SyncTable
        Get
            Return Me._用户试题库g1SyncTable
        End Get
        Set(ByVal value As 用户试题库g1SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试题库g1SyncTable)
            Me._用户试题库g1SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试题库g1SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试题库g2() As 用户试题库g2SyncTable
        Get
            Return Me._用户试题库g2SyncTable
        End Get
        Set(ByVal value As 用户试题库g2SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试题库g2SyncTable)
            Me._用户试题库g2SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试题库g2SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试题库g3() As 用户试题库g3SyncTable
        Get
            Return Me._用户试题库g3SyncTable
        End Get
        Set(ByVal value As 用户试题库g3SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试题库g3SyncTable)
            Me._用户试题库g3SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试题库g3SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试题库gk() As 用户试题库gkSyncTable
        Get
            Return Me._用户试题库gkSyncTable
        End Get
        Set(ByVal value As 用户试题库gkSyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试题库gkSyncTable)
            Me._用户试题库gkSyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试题库gkSyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试题库ZK() As 用户试题库ZKSyncTable
        Get
            Return Me._用户试题库ZKSyncTable
        End Get
        Set(ByVal value As 用户试题库ZKSyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试题库ZKSyncTable)
            Me._用户试题库ZKSyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试题库ZKSyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户试题难度() As 用户试题难度SyncTable
        Get
            Return Me._用户试题难度SyncTable
        End Get
        Set(ByVal value As 用户试题难度SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户试题难度SyncTable)
            Me._用户试题难度SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户试题难度SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户所试题属试卷名() As 用户所试题属试卷名SyncTable
        Get
            Return Me._用户所试题属试卷名SyncTable
        End Get
        Set(ByVal value As 用户所试题属试卷名SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户所试题属试卷名SyncTable)
            Me._用户所试题属试卷名SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户所试题属试卷名SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户题型() As 用户题型SyncTable
        Get
            Return Me._用户题型SyncTable
        End Get
        Set(ByVal value As 用户题型SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户题型SyncTable)
            Me._用户题型SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户题型SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户校名() As 用户校名SyncTable
        Get
            Return Me._用户校名SyncTable
        End Get
        Set(ByVal value As 用户校名SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户校名SyncTable)
            Me._用户校名SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户校名SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户学户学习计划() As 用户学户学习计划SyncTable
        Get
            Return Me._用户学户学习计划SyncTable
        End Get
        Set(ByVal value As 用户学户学习计划SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户学户学习计划SyncTable)
            Me._用户学户学习计划SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户学户学习计划SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户学习测试() As 用户学习测试SyncTable
        Get
            Return Me._用户学习测试SyncTable
        End Get
        Set(ByVal value As 用户学习测试SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户学习测试SyncTable)
            Me._用户学习测试SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户学习测试SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Property 用户学习计划分类() As 用户学习计划分类SyncTable
        Get
            Return Me._用户学习计划分类SyncTable
        End Get
        Set(ByVal value As 用户学习计划分类SyncTable)
            Me.Configuration.SyncTables.Remove(Me._用户学习计划分类SyncTable)
            Me._用户学习计划分类SyncTable = value
            Me.Configuration.SyncTables.Add(Me._用户学习计划分类SyncTable)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeSyncProviders()
        Me.LocalProvider = New LocalDataCacheClientSyncProvider()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeSyncTables()

        ' Instantiate SyncTable instances
        Me._emailSyncTable = New EmailSyncTable()
        Me._emailSyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("EmailSyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._emailSyncTable)

        Me._emailQQ号段SyncTable = New EmailQQ号段SyncTable()
        Me._emailQQ号段SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("EmailQQ号段SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._emailQQ号段SyncTable)

        Me._email标题关键字SyncTable = New Email标题关键字SyncTable()
        Me._email标题关键字SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("Email标题关键字SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._email标题关键字SyncTable)

        Me._email发件信息SyncTable = New Email发件信息SyncTable()
        Me._email发件信息SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("Email发件信息SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._email发件信息SyncTable)

        Me._email接收服务器SyncTable = New Email接收服务器SyncTable()
        Me._email接收服务器SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("Email接收服务器SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._email接收服务器SyncTable)

        Me._email接收用户SyncTable = New Email接收用户SyncTable()
        Me._email接收用户SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("Email接收用户SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._email接收用户SyncTable)

        Me._分类省份SyncTable = New 分类省份SyncTable()
        Me._分类省份SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("分类省份SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._分类省份SyncTable)

        Me._分类市地区SyncTable = New 分类市地区SyncTable()
        Me._分类市地区SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("分类市地区SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._分类市地区SyncTable)

        Me._分类县份城区SyncTable = New 分类县份城区SyncTable()
        Me._分类县份城区SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("分类县份城区SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._分类县份城区SyncTable)

        Me._个人收发信息SyncTable = New 个人收发信息SyncTable()
        Me._个人收发信息SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("个人收发信息SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._个人收发信息SyncTable)

        Me._数据库升级SQLSyncTable = New 数据库升级SQLSyncTable()
        Me._数据库升级SQLSyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("数据库升级SQLSyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._数据库升级SQLSyncTable)

        Me._系统版本SyncTable = New 系统版本SyncTable()
        Me._系统版本SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("系统版本SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._系统版本SyncTable)

        Me._系统年级SyncTable = New 系统年级SyncTable()
        Me._系统年级SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("系统年级SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._系统年级SyncTable)

        Me._系统信息SyncTable = New 系统信息SyncTable()
        Me._系统信息SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("系统信息SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._系统信息SyncTable)

        Me._用户测试成绩SyncTable = New 用户测试成绩SyncTable()
        Me._用户测试成绩SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户测试成绩SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户测试成绩SyncTable)

        Me._用户测试答案SyncTable = New 用户测试答案SyncTable()
        Me._用户测试答案SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户测试答案SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户测试答案SyncTable)

        Me._用户测试评测SyncTable = New 用户测试评测SyncTable()
        Me._用户测试评测SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户测试评测SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户测试评测SyncTable)

        Me._用户分类SyncTable = New 用户分类SyncTable()
        Me._用户分类SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户分类SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户分类SyncTable)

        Me._用户分组SyncTable = New 用户分组SyncTable()
        Me._用户分组SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户分组SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户分组SyncTable)

        Me._用户复习重点SyncTable = New 用户复习重点SyncTable()
        Me._用户复习重点SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户复习重点SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户复习重点SyncTable)

        Me._用户年级SyncTable = New 用户年级SyncTable()
        Me._用户年级SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户年级SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户年级SyncTable)

        Me._用户日志表SyncTable = New 用户日志表SyncTable()
        Me._用户日志表SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户日志表SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户日志表SyncTable)

        Me._用户试卷SyncTable = New 用户试卷SyncTable()
        Me._用户试卷SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试卷SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试卷SyncTable)

        Me._用户试卷类别SyncTable = New 用户试卷类别SyncTable()
        Me._用户试卷类别SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试卷类别SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试卷类别SyncTable)

        Me._用户试卷年份SyncTable = New 用户试卷年份SyncTable()
        Me._用户试卷年份SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试卷年份SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试卷年份SyncTable)

        Me._用户试卷适用级别SyncTable = New 用户试卷适用级别SyncTable()
        Me._用户试卷适用级别SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试卷适用级别SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试卷适用级别SyncTable)

        Me._用户试题参考答案SyncTable = New 用户试题参考答案SyncTable()
        Me._用户试题参考答案SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试题参考答案SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试题参考答案SyncTable)

        Me._用户试题参考答案c1SyncTable = New 用户试题参考答案c1SyncTable()
        Me._用户试题参考答案c1SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试题参考答案c1SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试题参考答案c1SyncTable)

        Me._用户试题参考答案c2SyncTable = New 用户试题参考答案c2SyncTable()
        Me._用户试题参考答案c2SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试题参考答案c2SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试题参考答案c2SyncTable)

        Me._用户试题参考答案c3SyncTable = New 用户试题参考答案c3SyncTable()
        Me._用户试题参考答案c3SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试题参考答案c3SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试题参考答案c3SyncTable)

        Me._用户试题参考答案c4SyncTable = New 用户试题参考答案c4SyncTable()
        Me._用户试题参考答案c4SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试题参考答案c4SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试题参考答案c4SyncTable)

        Me._用户试题参考答案c5SyncTable = New 用户试题参考答案c5SyncTable()
        Me._用户试题参考答案c5SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试题参考答案c5SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试题参考答案c5SyncTable)

        Me._用户试题参考答案c6SyncTable = New 用户试题参考答案c6SyncTable()
        Me._用户试题参考答案c6SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试题参考答案c6SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试题参考答案c6SyncTable)

        Me._用户试题参考答案c7SyncTable = New 用户试题参考答案c7SyncTable()
        Me._用户试题参考答案c7SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试题参考答案c7SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试题参考答案c7SyncTable)

        Me._用户试题参考答案c8SyncTable = New 用户试题参考答案c8SyncTable()
        Me._用户试题参考答案c8SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试题参考答案c8SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试题参考答案c8SyncTable)

        Me._用户试题参考答案c9SyncTable = New 用户试题参考答案c9SyncTable()
        Me._用户试题参考答案c9SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试题参考答案c9SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试题参考答案c9SyncTable)

        Me._用户试题参考答案g1SyncTable = New 用户试题参考答案g1SyncTable()
        Me._用户试题参考答案g1SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试题参考答案g1SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试题参考答案g1SyncTable)

        Me._用户试题参考答案g2SyncTable = New 用户试题参考答案g2SyncTable()
        Me._用户试题参考答案g2SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试题参考答案g2SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试题参考答案g2SyncTable)

        Me._用户试题参考答案g3SyncTable = New 用户试题参考答案g3SyncTable()
        Me._用户试题参考答案g3SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试题参考答案g3SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试题参考答案g3SyncTable)

        Me._用户试题参考答案gkSyncTable = New 用户试题参考答案gkSyncTable()
        Me._用户试题参考答案gkSyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试题参考答案gkSyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试题参考答案gkSyncTable)

        Me._用户试题参考答案zkSyncTable = New 用户试题参考答案zkSyncTable()
        Me._用户试题参考答案zkSyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试题参考答案zkSyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试题参考答案zkSyncTable)

        Me._用户试题错误表SyncTable = New 用户试题错误表SyncTable()
        Me._用户试题错误表SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试题错误表SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试题错误表SyncTable)

        Me._用户试题分类SyncTable = New 用户试题分类SyncTable()
        Me._用户试题分类SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试题分类SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试题分类SyncTable)

        Me._用户试题库SyncTable = New 用户试题库SyncTable()
        Me._用户试题库SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试题库SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试题库SyncTable)

        Me._用户试题库c1SyncTable = New 用户试题库c1SyncTable()
        Me._用户试题库c1SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试题库c1SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试题库c1SyncTable)

        Me._用户试题库c2SyncTable = New 用户试题库c2SyncTable()
        Me._用户试题库c2SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试题库c2SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试题库c2SyncTable)

        Me._用户试题库c3SyncTable = New 用户试题库c3SyncTable()
        Me._用户试题库c3SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试题库c3SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试题库c3SyncTable)

        Me._用户试题库c4SyncTable = New 用户试题库c4SyncTable()
        Me._用户试题库c4SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试题库c4SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试题库c4SyncTable)

        Me._用户试题库c5SyncTable = New 用户试题库c5SyncTable()
        Me._用户试题库c5SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试题库c5SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试题库c5SyncTable)

        Me._用户试题库c6SyncTable = New 用户试题库c6SyncTable()
        Me._用户试题库c6SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试题库c6SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试题库c6SyncTable)

        Me._用户试题库c7SyncTable = New 用户试题库c7SyncTable()
        Me._用户试题库c7SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试题库c7SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试题库c7SyncTable)

        Me._用户试题库c8SyncTable = New 用户试题库c8SyncTable()
        Me._用户试题库c8SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试题库c8SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试题库c8SyncTable)

        Me._用户试题库c9SyncTable = New 用户试题库c9SyncTable()
        Me._用户试题库c9SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试题库c9SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试题库c9SyncTable)

        Me._用户试题库g1SyncTable = New 用户试题库g1SyncTable()
        Me._用户试题库g1SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试题库g1SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试题库g1SyncTable)

        Me._用户试题库g2SyncTable = New 用户试题库g2SyncTable()
        Me._用户试题库g2SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试题库g2SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试题库g2SyncTable)

        Me._用户试题库g3SyncTable = New 用户试题库g3SyncTable()
        Me._用户试题库g3SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试题库g3SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试题库g3SyncTable)

        Me._用户试题库gkSyncTable = New 用户试题库gkSyncTable()
        Me._用户试题库gkSyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试题库gkSyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试题库gkSyncTable)

        Me._用户试题库ZKSyncTable = New 用户试题库ZKSyncTable()
        Me._用户试题库ZKSyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试题库ZKSyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试题库ZKSyncTable)

        Me._用户试题难度SyncTable = New 用户试题难度SyncTable()
        Me._用户试题难度SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户试题难度SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户试题难度SyncTable)

        Me._用户所试题属试卷名SyncTable = New 用户所试题属试卷名SyncTable()
        Me._用户所试题属试卷名SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户所试题属试卷名SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户所试题属试卷名SyncTable)

        Me._用户题型SyncTable = New 用户题型SyncTable()
        Me._用户题型SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户题型SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户题型SyncTable)

        Me._用户校名SyncTable = New 用户校名SyncTable()
        Me._用户校名SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户校名SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户校名SyncTable)

        Me._用户学户学习计划SyncTable = New 用户学户学习计划SyncTable()
        Me._用户学户学习计划SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户学户学习计划SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户学户学习计划SyncTable)

        Me._用户学习测试SyncTable = New 用户学习测试SyncTable()
        Me._用户学习测试SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户学习测试SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户学习测试SyncTable)

        Me._用户学习计划分类SyncTable = New 用户学习计划分类SyncTable()
        Me._用户学习计划分类SyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("用户学习计划分类SyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._用户学习计划分类SyncTable)

    End Sub

    Private Sub OnInitialized()
        Dim WcfProxy As New SynServiceExamSystem.LocalDataCacheSyncContractClient
        Me.RemoteProvider = New Microsoft.Synchronization.Data.ServerSyncProviderProxy(WcfProxy)
    End Sub

    Public Class EmailSyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "Email"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class EmailQQ号段SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "EmailQQ号段"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class Email标题关键字SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "Email标题关键字"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class Email发件信息SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "Email发件信息"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class Email接收服务器SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "Email接收服务器"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class Email接收用户SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "Email接收用户"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 分类省份SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "分类省份"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 分类市地区SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "分类市地区"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 分类县份城区SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "分类县份城区"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 个人收发信息SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "个人收发信息"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 数据库升级SQLSyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "数据库升级SQL"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 系统版本SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "系统版本"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 系统年级SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "系统年级"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 系统信息SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "系统信息"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户测试成绩SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户测试成绩"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户测试答案SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户测试答案"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户测试评测SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户测试评测"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户分类SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户分类"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户分组SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户分组"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户复习重点SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户复习重点"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户年级SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户年级"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户日志表SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户日志表"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试卷SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试卷"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试卷类别SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试卷类别"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试卷年份SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试卷年份"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试卷适用级别SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试卷适用级别"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试题参考答案SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试题参考答案"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试题参考答案c1SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试题参考答案c1"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试题参考答案c2SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试题参考答案c2"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试题参考答案c3SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试题参考答案c3"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试题参考答案c4SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试题参考答案c4"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试题参考答案c5SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试题参考答案c5"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试题参考答案c6SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试题参考答案c6"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试题参考答案c7SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试题参考答案c7"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试题参考答案c8SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试题参考答案c8"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试题参考答案c9SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试题参考答案c9"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试题参考答案g1SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试题参考答案g1"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试题参考答案g2SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试题参考答案g2"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试题参考答案g3SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试题参考答案g3"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试题参考答案gkSyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试题参考答案gk"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试题参考答案zkSyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试题参考答案zk"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试题错误表SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试题错误表"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试题分类SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试题分类"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试题库SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试题库"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试题库c1SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试题库c1"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试题库c2SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试题库c2"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试题库c3SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试题库c3"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试题库c4SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试题库c4"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试题库c5SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试题库c5"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试题库c6SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试题库c6"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试题库c7SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试题库c7"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试题库c8SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试题库c8"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试题库c9SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试题库c9"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试题库g1SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试题库g1"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试题库g2SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试题库g2"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试题库g3SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试题库g3"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试题库gkSyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试题库gk"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试题库ZKSyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试题库ZK"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户试题难度SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户试题难度"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户所试题属试卷名SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户所试题属试卷名"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户题型SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户题型"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户校名SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户校名"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户学户学习计划SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户学户学习计划"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户学习测试SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户学习测试"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

    Public Class 用户学习计划分类SyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable

        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeTableOptions()
            Me.TableName = "用户学习计划分类"
            MyBase.CreationOption = CType(3, Microsoft.Synchronization.Data.TableCreationOption)
        End Sub

    End Class

End Class
