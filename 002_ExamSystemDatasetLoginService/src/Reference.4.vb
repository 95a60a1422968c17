' Defines a client-side record for one entry of the 用户试题库c2 entity set, keyed by OneselfID,
' holding strings, nullable dates and numbers, and one byte array. Every property setter stores
' its value in a private field and then calls OnPropertyChanged with the property's own name,
' which raises PropertyChanged so that binding code or a change tracker can tell which member was
' assigned. Create用户试题库c2 builds an instance with only the two ID properties set and leaves every
' other field at Nothing. The private fields and the event's handler list are the only shared
' state, and no method needs another to be called first.
Option Strict On
Option Explicit On



''' <summary>
''' The key attribute names OneselfID as the property that identifies an instance, so that property
''' must keep exactly that name. The entity set attribute names the set the instances belong to.
''' </summary>
<Global.System.Data.Services.Common.DataServiceKeyAttribute("OneselfID"),  _
 Global.System.Data.Services.Common.EntitySetAttribute("用户试题库c2")>  _
Public Class 用户试题库c2
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    #Region "Primitive Properties"
    
    ''' <summary>
    ''' This is the key value named by the class's key attribute. Like every setter here, assigning
    ''' it raises PropertyChanged even when the new value equals the old one, so assigning "A" twice
    ''' raises two events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property OneselfID() As String
        Get
            ' Returns the stored reference as is. Strings are immutable, so no copy is needed,
            ' unlike the byte array property further down.
            Return Me._OneselfID
        End Get
        Set
            Me._OneselfID = value
            ' The literal must equal the property name exactly, because listeners read
            ' PropertyChangedEventArgs.PropertyName to find the member. If the property is renamed
            ' and this literal is not, listeners react to a name that no longer exists.
            Me.OnPropertyChanged("OneselfID")
        End Set
    End Property
    
    ''' <summary>
    ''' This is the backing field for OneselfID. Writing it directly skips the notification, so
    ''' listeners see no change.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _OneselfID As String
    
    ''' <summary>
    ''' This is the second value the factory method takes. It is stored as a plain string with no
    ''' check against any other record.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 试题分类OneselfID() As String
        Get
            Return Me._试题分类OneselfID
        End Get
        Set
            Me._试题分类OneselfID = value
            Me.OnPropertyChanged("试题分类OneselfID")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _试题分类OneselfID As String
    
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
    Private _添加人OneselfID As String
    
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
    Private _题型 As String
    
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
    Private _难度 As String
    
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _适用级别 As String
    
    ''' <summary>
    ''' In Nullable(Of Date), Nothing means no date was set and HasValue is False. The same holds
    ''' for every Nullable property below, and none of them defaults to zero or to a minimum date.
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
    Private _添加日期 As Global.System.Nullable(Of Date)
    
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
    Private _添加用户 As String
    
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
    Private _添加人姓名 As String
    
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
    Private _标题 As String
    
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
    Private _试题内容预览 As String
    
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _文理 As String
    
    ''' <summary>
    ''' This is the only property that copies on read. The getter returns a fresh array each time,
    ''' while the setter keeps the caller's array as is.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 试题内容() As Byte()
        Get
            ' When the field is Nothing, the getter returns Nothing instead of calling Clone on
            ' it, which would throw NullReferenceException.
            If (Not (Me._试题内容) Is Nothing) Then
                ' Array.Clone returns Object, and Option Strict On forbids the implicit narrowing
                ' to Byte(), hence the CType. For bytes a shallow clone is a full copy, so
                ' changing element 0 of the returned array leaves the stored array unchanged, and
                ' two reads give two distinct arrays.
                Return CType(Me._试题内容.Clone,Byte())
            Else
                Return Nothing
            End If
        End Get
        Set
            ' No copy is made here. A caller who keeps the array it assigned and later edits it
            ' changes this object's content without raising PropertyChanged, so assign a new array
            ' to have the change announced.
            Me._试题内容 = value
            Me.OnPropertyChanged("试题内容")
        End Set
    End Property
    
    ''' <summary>
    ''' Holds whatever array was last assigned, or Nothing.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _试题内容 As Byte()
    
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
    Private _文件名 As String
    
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _文件名类型 As String
    
    ''' <summary>
    ''' Nullable(Of Double) holds a number that may be absent. Reading .Value while HasValue is
    ''' False throws InvalidOperationException, so check HasValue or use GetValueOrDefault.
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
    Private _分数 As Global.System.Nullable(Of Double)
    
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _所属试卷名 As String
    
    ''' <summary>
    ''' VB arithmetic on a Nullable(Of Integer) yields Nothing when the operand is Nothing. For
    ''' example, adding 1 to an unset count gives Nothing rather than 1, so code that increments
    ''' this must handle the unset case first.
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
    Private _提取次数 As Global.System.Nullable(Of Integer)
    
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
    Private _提取日期 As Global.System.Nullable(Of Date)
    
    ''' <summary>
    ''' Stored exactly as given, with no check that it agrees with 审核用户 or any other field.
    ''' </summary>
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
    Private _审核OneselfID As String
    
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
    Private _审核用户 As String
    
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
    Private _审核人姓名 As String
    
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
    Private _审核日期 As Global.System.Nullable(Of Date)
    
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
    Private _推荐程度 As Global.System.Nullable(Of Integer)
    
    ''' <summary>
    ''' This Integer can also be Nothing, which gives three states. In VB, If x = 1 with x being
    ''' Nothing evaluates as False, so an unset flag behaves like "not 1" in such tests but not in
    ''' tests such as If x &lt;&gt; 1, which are also False.
    ''' </summary>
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _选取标志 As Global.System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Same three-state behaviour as the flag above: Nothing, and any Integer value the caller
    ''' assigns, with no range enforced here.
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
    Private _屏蔽标志 As Global.System.Nullable(Of Integer)
    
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
    Private _日期 As Global.System.Nullable(Of Date)
    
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
    Private _试题资料 As String
    
    ''' <summary>
    ''' Another ID kept as a plain string; nothing in this class loads or checks the record it
    ''' refers to.
    ''' </summary>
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _知识点OneselfID As String
    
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
    Private _状态 As String
    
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _是否免费 As String
    
    ''' <summary>
    ''' Only whole numbers can be held, and Nothing means the value is unset rather than zero.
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _出售价格 As Global.System.Nullable(Of Integer)
    
    #End Region
    
    #Region "Factory Method"
    
    ''' <summary>
    ''' Builds an instance with the two values passed in. Every other property stays Nothing, so the
    ''' nullable numbers and dates read as unset rather than zero.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function Create用户试题库c2(ByVal oneselfID As String, ByVal 试题分类OneselfID As String) As 用户试题库c2
        ' Uses the public parameterless constructor, so callers can also create an empty instance
        ' directly and leave both IDs at Nothing.
        Dim _用户试题库c2 As New 用户试题库c2()
        ' Assigning through the properties raises PropertyChanged, but no handler can be attached
        ' yet to a new object, so these events go unheard.
        _用户试题库c2.OneselfID = oneselfID
        _用户试题库c2.试题分类OneselfID = 试题分类OneselfID
        Return _用户试题库c2
    End Function
    
    #End Region
    
    #Region "INotifyPropertyChanged Members"
    
    ''' <summary>
    ''' Handlers attached here receive the instance as sender and the property name in the event
    ''' args. VB keeps the handler list in the hidden PropertyChangedEvent field read below.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This method is Protected Overridable so a subclass can add behaviour. An override must still
    ''' call this base method, or no PropertyChanged event reaches listeners.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' PropertyChangedEvent stays Nothing until the first handler is added, so with no
        ' listeners nothing is raised.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' A new PropertyChangedEventArgs is built on each call. Handlers run synchronously on
            ' the calling thread before the setter returns, so an exception in a handler surfaces
            ' from the property assignment.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
    
    #End Region
    
End Class
