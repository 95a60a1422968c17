Option Strict On
Option Explicit On



<System.Data.Services.Common.EntitySetAttribute("用户试题库gk"),  _
 System.Data.Services.Common.DataServiceKeyAttribute("OneselfID")>  _
Partial Public Class 用户试题库gk
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The GeneratedCodeAttribute on this and every member marks the class as emitted by the
    ''' data service design tool. The entity set name and key in the class attributes must match
    ''' the service for queries and updates to map onto this type.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _OneselfID As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _试题分类OneselfID As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加人OneselfID As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _题型 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _难度 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _适用级别 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加日期 As Global.System.Nullable(Of Date)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加用户 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加人姓名 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _标题 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _试题内容预览 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _文理 As String
    
    ''' <summary>
    ''' This array holds the question content. Outside the class it is reached only through the
    ''' 试题内容 property, which copies on read but not on write.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _试题内容() As Byte
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _文件名 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _文件名类型 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分数 As Global.System.Nullable(Of Double)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _所属试卷名 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _提取次数 As Global.System.Nullable(Of Integer)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _提取日期 As Global.System.Nullable(Of Date)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核OneselfID As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核用户 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核人姓名 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核日期 As Global.System.Nullable(Of Date)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _推荐程度 As Global.System.Nullable(Of Integer)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _选取标志 As Global.System.Nullable(Of Integer)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _屏蔽标志 As Global.System.Nullable(Of Integer)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _日期 As Global.System.Nullable(Of Date)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _试题资料 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _知识点OneselfID As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _状态 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _是否免费 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _出售价格 As Global.System.Nullable(Of Integer)
    
    '''<summary>
    '''Create a new 用户试题库gk object.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function Create用户试题库gk(ByVal oneselfID As String) As 用户试题库gk
        ' Only the key is set here. Every other string, date, number and the content array
        ' starts as Nothing. Nullable fields read as having no value, not as zero or the
        ' minimum date.
        Dim 用户试题库gk As 用户试题库gk = New 用户试题库gk()
        用户试题库gk.OneselfID = oneselfID
        ' Setting OneselfID above already called OnPropertyChanged. On a new object no handler
        ' can be attached yet, so no event reaches anyone during creation.
        Return 用户试题库gk
    End Function
    
    '''<summary>
    '''There are no comments for OneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property OneselfID() As String
        Get
            ' Getters for strings, dates and numbers return the stored value as is. Only the
            ' byte array property copies on read.
            Return Me._OneselfID
        End Get
        Set
            ' OneselfID is the key named in DataServiceKeyAttribute on the class. The setter
            ' accepts Nothing, empty or duplicate values without any check.
            Me._OneselfID = value
            ' The string passed to OnPropertyChanged must match the property name exactly,
            ' including the Chinese characters. Listeners find the changed property by this
            ' name, so renaming a property without changing its string leaves bound screens
            ' stale. This holds for every setter in the class.
            Me.OnPropertyChanged("OneselfID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 试题分类OneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 试题分类OneselfID() As String
        Get
            Return Me._试题分类OneselfID
        End Get
        Set
            ' Like every setter here, this one stores the value first and then raises the
            ' event. Handlers that read the property back therefore see the new value. The
            ' event fires even when the new value equals the old one, so every assignment
            ' reaches listeners.
            Me._试题分类OneselfID = value
            Me.OnPropertyChanged("试题分类OneselfID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 添加人OneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加人OneselfID() As String
        Get
            Return Me._添加人OneselfID
        End Get
        Set
            Me._添加人OneselfID = value
            Me.OnPropertyChanged("添加人OneselfID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 题型 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 题型() As String
        Get
            Return Me._题型
        End Get
        Set
            Me._题型 = value
            Me.OnPropertyChanged("题型")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 难度 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 难度() As String
        Get
            Return Me._难度
        End Get
        Set
            Me._难度 = value
            Me.OnPropertyChanged("难度")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 适用级别 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 适用级别() As String
        Get
            Return Me._适用级别
        End Get
        Set
            Me._适用级别 = value
            Me.OnPropertyChanged("适用级别")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 添加日期 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._添加日期
        End Get
        Set
            Me._添加日期 = value
            Me.OnPropertyChanged("添加日期")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 添加用户 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set
            Me._添加用户 = value
            Me.OnPropertyChanged("添加用户")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 添加人姓名 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加人姓名() As String
        Get
            Return Me._添加人姓名
        End Get
        Set
            Me._添加人姓名 = value
            Me.OnPropertyChanged("添加人姓名")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 标题 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 标题() As String
        Get
            Return Me._标题
        End Get
        Set
            Me._标题 = value
            Me.OnPropertyChanged("标题")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 试题内容预览 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 试题内容预览() As String
        Get
            Return Me._试题内容预览
        End Get
        Set
            Me._试题内容预览 = value
            Me.OnPropertyChanged("试题内容预览")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 文理 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 文理() As String
        Get
            Return Me._文理
        End Get
        Set
            Me._文理 = value
            Me.OnPropertyChanged("文理")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 试题内容 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 试题内容() As Byte()
        Get
            ' The getter hands back a copy of the array, never the stored one. A caller that
            ' edits the returned bytes leaves the stored content unchanged, and no change
            ' event fires. Every read allocates a new copy, so read once into a local when the
            ' content is large.
            If (Not (Me._试题内容) Is Nothing) Then
                ' Clone makes a shallow copy, which for a Byte array is a full copy of the
                ' bytes. The CType is needed because Clone returns Object and Option Strict On
                ' forbids the implicit cast.
                Return CType(Me._试题内容.Clone, Byte())
            Else
                ' When no content has been loaded or assigned, callers get Nothing, not an
                ' empty array. Check for Nothing before reading Length.
                Return Nothing
            End If
        End Get
        Set
            ' Unlike the getter, the setter keeps the caller's array reference without copying
            ' it. Bytes changed in that array after assignment change the stored content, and
            ' no further PropertyChanged is raised. Assign a new array to get a notification.
            Me._试题内容 = value
            Me.OnPropertyChanged("试题内容")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 文件名 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 文件名() As String
        Get
            Return Me._文件名
        End Get
        Set
            Me._文件名 = value
            Me.OnPropertyChanged("文件名")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 文件名类型 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 文件名类型() As String
        Get
            Return Me._文件名类型
        End Get
        Set
            Me._文件名类型 = value
            Me.OnPropertyChanged("文件名类型")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 分数 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 分数() As Global.System.Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set
            ' Nothing and 0 are different states for this field: assigning Nothing clears the
            ' score, while 0 is kept as a real score. No range check is made, so negative
            ' values are stored as given.
            Me._分数 = value
            Me.OnPropertyChanged("分数")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 所属试卷名 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 所属试卷名() As String
        Get
            Return Me._所属试卷名
        End Get
        Set
            Me._所属试卷名 = value
            Me.OnPropertyChanged("所属试卷名")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 提取次数 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 提取次数() As Global.System.Nullable(Of Integer)
        Get
            Return Me._提取次数
        End Get
        Set
            ' No range check is made. Zero, negative or very large counts are stored
            ' unchanged, and Nothing clears the count.
            Me._提取次数 = value
            Me.OnPropertyChanged("提取次数")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 提取日期 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 提取日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._提取日期
        End Get
        Set
            Me._提取日期 = value
            Me.OnPropertyChanged("提取日期")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 审核OneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核OneselfID() As String
        Get
            Return Me._审核OneselfID
        End Get
        Set
            Me._审核OneselfID = value
            Me.OnPropertyChanged("审核OneselfID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 审核用户 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set
            Me._审核用户 = value
            Me.OnPropertyChanged("审核用户")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 审核人姓名 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核人姓名() As String
        Get
            Return Me._审核人姓名
        End Get
        Set
            Me._审核人姓名 = value
            Me.OnPropertyChanged("审核人姓名")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 审核日期 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._审核日期
        End Get
        Set
            Me._审核日期 = value
            Me.OnPropertyChanged("审核日期")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 推荐程度 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 推荐程度() As Global.System.Nullable(Of Integer)
        Get
            Return Me._推荐程度
        End Get
        Set
            Me._推荐程度 = value
            Me.OnPropertyChanged("推荐程度")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 选取标志 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 选取标志() As Global.System.Nullable(Of Integer)
        Get
            Return Me._选取标志
        End Get
        Set
            Me._选取标志 = value
            Me.OnPropertyChanged("选取标志")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 屏蔽标志 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 屏蔽标志() As Global.System.Nullable(Of Integer)
        Get
            Return Me._屏蔽标志
        End Get
        Set
            Me._屏蔽标志 = value
            Me.OnPropertyChanged("屏蔽标志")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 日期 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._日期
        End Get
        Set
            Me._日期 = value
            Me.OnPropertyChanged("日期")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 试题资料 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 试题资料() As String
        Get
            Return Me._试题资料
        End Get
        Set
            Me._试题资料 = value
            Me.OnPropertyChanged("试题资料")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 知识点OneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set
            Me._知识点OneselfID = value
            Me.OnPropertyChanged("知识点OneselfID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 状态 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 状态() As String
        Get
            Return Me._状态
        End Get
        Set
            Me._状态 = value
            Me.OnPropertyChanged("状态")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 是否免费 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 是否免费() As String
        Get
            Return Me._是否免费
        End Get
        Set
            Me._是否免费 = value
            Me.OnPropertyChanged("是否免费")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 出售价格 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 出售价格() As Global.System.Nullable(Of Integer)
        Get
            Return Me._出售价格
        End Get
        Set
            ' Stored exactly as given, with no check against 是否免费. A price can be set while
            ' that field says anything, and Nothing clears the price.
            Me._出售价格 = value
            Me.OnPropertyChanged("出售价格")
        End Set
    End Property
    
    ''' <summary>
    ''' This event is the only way changes leave the object. There is no other change list, so a
    ''' listener attached after an assignment never learns of it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<summary>
    '''This property changed handler raises the property changed event for all of the type's properties.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' PropertyChangedEvent is the delegate field Visual Basic creates behind the
        ' PropertyChanged event. It stays Nothing until a handler is attached, so when no one
        ' listens, no event args object is created.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' Handlers run synchronously on the thread that called the setter, before the
            ' setter returns. An exception thrown by a handler reaches the code that assigned
            ' the property, after the new value is already stored.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
    
End Class
