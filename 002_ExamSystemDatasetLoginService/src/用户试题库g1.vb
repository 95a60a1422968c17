'''<summary>
'''用户试题库g1
'''</summary>
<System.Data.Services.Common.EntitySetAttribute("用户试题库g1"),  _
 System.Data.Services.Common.DataServiceKeyAttribute("OneselfID")>  _
Public Class 用户试题库g1
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each private field backs the public property of the same name without the leading
    ''' underscore. The class-level DataServiceKey attribute makes OneselfID the entity key, so this
    ''' field is what identifies an instance within the "用户试题库g1" entity set. Create用户试题库g1 is the
    ''' member here that fills it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _OneselfID As String
    
    ''' <summary>
    ''' String fields start as Nothing and stay that way until assigned. No setter in this class
    ''' trims, validates or rejects Nothing or empty text, so any such rule has to be applied by the
    ''' caller before assignment.
    ''' </summary>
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
    
    ''' <summary>
    ''' Date fields are Nullable(Of Date), so an unset value is Nothing rather than Date.MinValue.
    ''' Readers must test HasValue or call GetValueOrDefault before using the date.
    ''' </summary>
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
    ''' This is the only field whose contents can change in place. Its property getter hands out
    ''' copies, so the array object held here is exactly the one last passed to the setter.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _试题内容() As Byte
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _文件名 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _文件名类型 As String
    
    ''' <summary>
    ''' Nullable(Of Double) keeps fractional values such as 2.5 and tells an unset value (Nothing)
    ''' apart from an explicit 0.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分数 As Global.System.Nullable(Of Double)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _所属试卷名 As String
    
    ''' <summary>
    ''' In VB, arithmetic on a Nothing nullable is lifted. For example, Nothing + 1 yields Nothing,
    ''' not 1, and a comparison with Nothing yields Nothing, which an If treats as False. Callers
    ''' incrementing this count should start from GetValueOrDefault.
    ''' </summary>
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
    
    ''' <summary>
    ''' Held as free text rather than a Boolean. Nothing in this class restricts which strings may
    ''' be stored.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _是否免费 As String
    
    ''' <summary>
    ''' Whole-number nullable like the other Integer fields. A value of 0 and Nothing are distinct
    ''' states, and the class does not convert one into the other.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _出售价格 As Global.System.Nullable(Of Integer)
    
    '''<summary>
    '''创建一个新的 "用户试题库g1" 对象。
    '''</summary>
    '''<param name="oneselfID">OneselfID 的初始值。</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function Create用户试题库g1(ByVal oneselfID As String) As 用户试题库g1
        ' Built through the parameterless constructor, so every field except the key remains
        ' Nothing (or an empty nullable) until the caller assigns it.
        Dim 用户试题库g1 As 用户试题库g1 = New 用户试题库g1()
        用户试题库g1.OneselfID = oneselfID
        ' The returned object carries only the key. It is up to the caller to fill the remaining
        ' properties before saving.
        Return 用户试题库g1
    End Function
    
    ''' <summary>
    ''' Every property below follows this shape: the getter returns the field directly, and the
    ''' setter stores the value and then announces the change by name. The byte-array property is
    ''' the one exception to the getter's behaviour.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set
            ' The field is written before the notification so that a handler reading OneselfID
            ' inside its callback already sees the new value. Reversing the two lines would show
            ' listeners the old value.
            Me._OneselfID = value
            ' The string must match the property name exactly, because listeners match on it.
            ' Renaming the property without changing this text leaves subscribers watching a name
            ' that is never raised. There is also no equality check: assigning "A" twice raises
            ' two events.
            Me.OnPropertyChanged("OneselfID")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 试题分类OneselfID() As String
        Get
            Return Me._试题分类OneselfID
        End Get
        Set
            Me._试题分类OneselfID = value
            ' The same write-then-notify order applies here and in every setter that follows. Any
            ' new property added to this class needs both steps to stay visible to listeners.
            Me.OnPropertyChanged("试题分类OneselfID")
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' Assigning Nothing clears the date and still raises the change event, so listeners must cope
    ''' with a property that has gone from a value back to empty.
    ''' </summary>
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
    
    ''' <summary>
    ''' Reads return a fresh copy of the stored bytes. Editing the returned array therefore changes
    ''' neither this object nor raises any event; to change the content, assign a whole new array.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 试题内容() As Byte()
        Get
            ' A content that was never assigned, or was set to Nothing, is returned as Nothing
            ' rather than an empty array. Callers must check for Nothing before reading Length.
            If (Not (Me._试题内容) Is Nothing) Then
                ' Clone returns Object, so CType converts it back to Byte(). Every read copies the
                ' full array; with 100 KB of content, three reads in a loop allocate 300 KB. Keep
                ' the result in a local variable when it is used more than once.
                Return CType(Me._试题内容.Clone,Byte())
            Else
                Return Nothing
            End If
        End Get
        Set
            ' Unlike the getter, the setter keeps the caller's array reference as is. Later
            ' changes the caller makes to that same array will appear in subsequent reads, and no
            ' PropertyChanged is raised for them.
            Me._试题内容 = value
            Me.OnPropertyChanged("试题内容")
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' Returned by value, so the caller gets its own Nullable(Of Double). Changing the result does
    ''' not touch the field until it is assigned back through this setter.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 分数() As Global.System.Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set
            Me._分数 = value
            Me.OnPropertyChanged("分数")
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' Counters stored here are only changed by assigning a new value. Reading, adding one and
    ''' writing back is two separate steps with no locking, and each write raises its own change
    ''' event.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 提取次数() As Global.System.Nullable(Of Integer)
        Get
            Return Me._提取次数
        End Get
        Set
            Me._提取次数 = value
            Me.OnPropertyChanged("提取次数")
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' Typed as Nullable(Of Integer) rather than Boolean. Any integer, or Nothing, is accepted, and
    ''' the class gives no meaning to particular values.
    ''' </summary>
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
    
    ''' <summary>
    ''' Stored as plain text. The class enforces no list of allowed states and no order of
    ''' transitions between them.
    ''' </summary>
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
    
    ''' <summary>
    ''' The last property follows the same pattern. A price of Nothing and a price of 0 are
    ''' different stored values, and both raise the change event when assigned.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 出售价格() As Global.System.Nullable(Of Integer)
        Get
            Return Me._出售价格
        End Get
        Set
            Me._出售价格 = value
            Me.OnPropertyChanged("出售价格")
        End Set
    End Property
    
    ''' <summary>
    ''' Declaring the event makes VB create a hidden PropertyChangedEvent delegate field.
    ''' OnPropertyChanged reads that field, and it holds every attached handler.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter routes through this single method, so a derived class can override it to
    ''' observe or suppress all property notifications in one place. An override that skips the base
    ''' call stops listeners from hearing any change.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' When nothing is subscribed the delegate field is Nothing. This test then skips building
        ' the event arguments, so a setter on an unwatched object does no work beyond storing its
        ' value.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' Sender is this instance and the argument carries the property name. Handlers run
            ' synchronously inside the setter, so an exception thrown by a handler escapes from
            ' the property assignment after the field has already been updated.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class
