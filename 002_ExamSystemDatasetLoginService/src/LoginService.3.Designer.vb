Option Strict On
Option Explicit On

<Global.System.Data.Services.Common.DataServiceKeyAttribute("OneselfID"), _
 Global.System.Data.Services.Common.EntitySetAttribute("用户学户学习计划")> _
Public Class 用户学户学习计划
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _OneselfID As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _计划分类OneselfID As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _目标 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _题数 As Global.System.Nullable(Of Integer)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _难度 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _单元 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _起始日期 As Global.System.Nullable(Of Date)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _终止日期 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _测试分数 As Global.System.Nullable(Of Decimal)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _达标分数 As Global.System.Nullable(Of Decimal)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _是否达标 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _添加姓名 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _添加用户 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _添加用户OneselfID As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _添加日期 As Global.System.Nullable(Of Date)

    '''<summary>
    '''Create a new 用户学户学习计划 object.
    '''</summary>
    '''<param name="oneselfID">Initial value of OneselfID.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Shared Function Create用户学户学习计划(ByVal oneselfID As String) As 用户学户学习计划
        Dim i2用户学户学习计划 As New 用户学户学习计划
        i2用户学户学习计划.OneselfID = oneselfID
        Return i2用户学户学习计划
    End Function

    '''<summary>
    '''There are no comments for Property OneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            Me._OneselfID = value
            Me.OnPropertyChanged("OneselfID")
        End Set
    End Property

    '''<summary>
    '''There are no comments for Property 计划分类OneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 计划分类OneselfID() As String
        Get
            Return Me._计划分类OneselfID
        End Get
        Set(ByVal value As String)
            Me._计划分类OneselfID = value
            Me.OnPropertyChanged("计划分类OneselfID")
        End Set
    End Property

    '''<summary>
    '''There are no comments for Property 目标 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 目标() As String
        Get
            Return Me._目标
        End Get
        Set(ByVal value As String)
            Me._目标 = value
            Me.OnPropertyChanged("目标")
        End Set
    End Property

    '''<summary>
    '''There are no comments for Property 题数 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 题数() As Global.System.Nullable(Of Integer)
        Get
            Return Me._题数
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me._题数 = value
            Me.OnPropertyChanged("题数")
        End Set
    End Property

    '''<summary>
    '''There are no comments for Property 难度 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 难度() As String
        Get
            Return Me._难度
        End Get
        Set(ByVal value As String)
            Me._难度 = value
            Me.OnPropertyChanged("难度")
        End Set
    End Property

    '''<summary>
    '''There are no comments for Property 单元 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 单元() As String
        Get
            Return Me._单元
        End Get
        Set(ByVal value As String)
            Me._单元 = value
            Me.OnPropertyChanged("单元")
        End Set
    End Property

    '''<summary>
    '''There are no comments for Property 起始日期 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 起始日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._起始日期
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me._起始日期 = value
            Me.OnPropertyChanged("起始日期")
        End Set
    End Property

    '''<summary>
    '''There are no comments for Property 终止日期 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 终止日期() As String
        Get
            Return Me._终止日期
        End Get
        Set(ByVal value As String)
            Me._终止日期 = value
            Me.OnPropertyChanged("终止日期")
        End Set
    End Property

    '''<summary>
    '''There are no comments for Property 测试分数 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 测试分数() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._测试分数
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            Me._测试分数 = value
            Me.OnPropertyChanged("测试分数")
        End Set
    End Property

    '''<summary>
    '''There are no comments for Property 达标分数 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 达标分数() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._达标分数
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            Me._达标分数 = value
            Me.OnPropertyChanged("达标分数")
        End Set
    End Property

    '''<summary>
    '''There are no comments for Property 是否达标 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 是否达标() As String
        Get
            Return Me._是否达标
        End Get
        Set(ByVal value As String)
            Me._是否达标 = value
            Me.OnPropertyChanged("是否达标")
        End Set
    End Property

    '''<summary>
    '''There are no comments for Property 添加姓名 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 添加姓名() As String
        Get
            Return Me._添加姓名
        End Get
        Set(ByVal value As String)
            Me._添加姓名 = value
            Me.OnPropertyChanged("添加姓名")
        End Set
    End Property

    '''<summary>
    '''There are no comments for Property 添加用户 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me._添加用户 = value
            Me.OnPropertyChanged("添加用户")
        End Set
    End Property

    '''<summary>
    '''There are no comments for Property 添加用户OneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 添加用户OneselfID() As String
        Get
            Return Me._添加用户OneselfID
        End Get
        Set(ByVal value As String)
            Me._添加用户OneselfID = value
            Me.OnPropertyChanged("添加用户OneselfID")
        End Set
    End Property

    '''<summary>
    '''There are no comments for Property 添加日期 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 添加日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me._添加日期 = value
            Me.OnPropertyChanged("添加日期")
        End Set
    End Property


    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub

End Class

<Global.System.Data.Services.Common.DataServiceKeyAttribute("OneselfID"), _
 Global.System.Data.Services.Common.EntitySetAttribute("用户学习测试")> _
Public Class 用户学习测试
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _OneselfID As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _学习计划OneselfID As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _试卷名称 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _试卷题数 As Global.System.Nullable(Of Integer)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _ID列表 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _测试时间 As Global.System.Nullable(Of Integer)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _出题日期 As Global.System.Nullable(Of Date)

    '''<summary>
    '''Create a new 用户学习测试 object.
    '''</summary>
    '''<param name="oneselfID">Initial value of OneselfID.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Shared Function Create用户学习测试(ByVal oneselfID As String) As 用户学习测试
        Dim i2用户学习测试 As New 用户学习测试
        i2用户学习测试.OneselfID = oneselfID
        Return i2用户学习测试
    End Function

    '''<summary>
    '''There are no comments for Property OneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            Me._OneselfID = value
            Me.OnPropertyChanged("OneselfID")
        End Set
    End Property

    '''<summary>
    '''There are no comments for Property 学习计划OneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 学习计划OneselfID() As String
        Get
            Return Me._学习计划OneselfID
        End Get
        Set(ByVal value As String)
            Me._学习计划OneselfID = value
            Me.OnPropertyChanged("学习计划OneselfID")
        End Set
    End Property

    '''<summary>
    '''There are no comments for Property 试卷名称 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 试卷名称() As String
        Get
            Return Me._试卷名称
        End Get
        Set(ByVal value As String)
            Me._试卷名称 = value
            Me.OnPropertyChanged("试卷名称")
        End Set
    End Property

    '''<summary>
    '''There are no comments for Property 试卷题数 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 试卷题数() As Global.System.Nullable(Of Integer)
        Get
            Return Me._试卷题数
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me._试卷题数 = value
            Me.OnPropertyChanged("试卷题数")
        End Set
    End Property

    '''<summary>
    '''There are no comments for Property ID列表 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property ID列表() As String
        Get
            Return Me._ID列表
        End Get
        Set(ByVal value As String)
            Me._ID列表 = value
            Me.OnPropertyChanged("ID列表")
        End Set
    End Property

    '''<summary>
    '''There are no comments for Property 测试时间 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 测试时间() As Global.System.Nullable(Of Integer)
        Get
            Return Me._测试时间
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me._测试时间 = value
            Me.OnPropertyChanged("测试时间")
        End Set
    End Property

    '''<summary>
    '''There are no comments for Property 出题日期 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 出题日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._出题日期
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me._出题日期 = value
            Me.OnPropertyChanged("出题日期")
        End Set
    End Property


    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub

End Class

<Global.System.Data.Services.Common.DataServiceKeyAttribute("OneselfID"), _
 Global.System.Data.Services.Common.EntitySetAttribute("用户学习计划分类")> _
Public Class 用户学习计划分类
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _OneselfID As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _名称 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _用户OneselfID As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _分类OneselfID As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _备注 As String

    '''<summary>
    '''Create a new 用户学习计划分类 object.
    '''</summary>
    '''<param name="oneselfID">Initial value of OneselfID.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Shared Function Create用户学习计划分类(ByVal oneselfID As String) As 用户学习计划分类
        Dim i2用户学习计划分类 As New 用户学习计划分类
        i2用户学习计划分类.OneselfID = oneselfID
        Return i2用户学习计划分类
    End Function

    '''<summary>
    '''There are no comments for Property OneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            Me._OneselfID = value
            Me.OnPropertyChanged("OneselfID")
        End Set
    End Property

    '''<summary>
    '''There are no comments for Property 名称 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 名称() As String
        Get
            Return Me._名称
        End Get
        Set(ByVal value As String)
            Me._名称 = value
            Me.OnPropertyChanged("名称")
        End Set
    End Property

    '''<summary>
    '''There are no comments for Property 用户OneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 用户OneselfID() As String
        Get
            Return Me._用户OneselfID
        End Get
        Set(ByVal value As String)
            Me._用户OneselfID = value
            Me.OnPropertyChanged("用户OneselfID")
        End Set
    End Property

    '''<summary>
    '''There are no comments for Property 分类OneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 分类OneselfID() As String
        Get
            Return Me._分类OneselfID
        End Get
        Set(ByVal value As String)
            Me._分类OneselfID = value
            Me.OnPropertyChanged("分类OneselfID")
        End Set
    End Property

    '''<summary>
    '''There are no comments for Property 备注 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 备注() As String
        Get
            Return Me._备注
        End Get
        Set(ByVal value As String)
            Me._备注 = value
            Me.OnPropertyChanged("备注")
        End Set
    End Property


    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub

End Class

<Global.System.Data.Services.Common.DataServiceKeyAttribute("Now"), _
 Global.System.Data.Services.Common.EntitySetAttribute("Systime")> _
Public Class Systime
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Now As Date

    '''<summary>
    '''Create a new Systime object.
    '''</summary>
    '''<param name="now">Initial value of Now.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Shared Function CreateSystime(ByVal now As Date) As Systime
        Dim isystime As New Systime
        isystime.Now = now
        Return isystime
    End Function

    '''<summary>
    '''There are no comments for Property Now in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Now() As Date
        Get
            Return Me._Now
        End Get
        Set(ByVal value As Date)
            Me._Now = value
            Me.OnPropertyChanged("Now")
        End Set
    End Property


    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub

End Class
