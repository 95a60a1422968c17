' Represents one row of the data service entity set 用户试题库c9 on the client side, keyed by
' OneselfID, as a plain object whose private fields hold the values and whose public properties
' expose them. Each property setter stores the new value and then calls OnPropertyChanged with the
' property's own name, which raises PropertyChanged only when something has subscribed. Objects
' are made either with the empty constructor or with Create用户试题库c9, which sets only the key. Only
' 试题内容 copies its data on the way out: its getter hands back a clone of the stored byte array.
Option Strict On
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Data.Services.Common


'''<summary>
'''试题库
'''</summary>
<EntitySet("用户试题库c9"),  _
 DataServiceKey("OneselfID")>  _
Public Class 用户试题库c9
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing value of the key property named in the DataServiceKey attribute above. The class
    ''' does not check it, so it may be Nothing or empty until a caller sets it.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _OneselfID As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _试题分类OneselfID As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加人OneselfID As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _题型 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _难度 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _适用级别 As String
    
    ''' <summary>
    ''' Nullable dates like this one stay without a value until assigned, so readers must check
    ''' HasValue before using Value or they get an InvalidOperationException.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加日期 As Global.System.Nullable(Of Date)
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加用户 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加人姓名 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _标题 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _试题内容预览 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _文理 As String
    
    ''' <summary>
    ''' Raw bytes of the question content, read and written only through the 试题内容 property below,
    ''' whose getter copies the array.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _试题内容() As Byte
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _文件名 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _文件名类型 As String
    
    ''' <summary>
    ''' A score kept as Nullable Double so that a missing score (no value) is distinct from a score
    ''' of 0.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分数 As Global.System.Nullable(Of Double)
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _所属试卷名 As String
    
    ''' <summary>
    ''' Integer fields here are nullable too. No range is enforced anywhere in the class, so
    ''' negative or very large counts are stored as given.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _提取次数 As Global.System.Nullable(Of Integer)
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _提取日期 As Global.System.Nullable(Of Date)
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核OneselfID As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核用户 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核人姓名 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核日期 As Global.System.Nullable(Of Date)
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _推荐程度 As Global.System.Nullable(Of Integer)
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _选取标志 As Global.System.Nullable(Of Integer)
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _屏蔽标志 As Global.System.Nullable(Of Integer)
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _日期 As Global.System.Nullable(Of Date)
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _试题资料 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _知识点OneselfID As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _状态 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _是否免费 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _出售价格 As Global.System.Nullable(Of Integer)
    
    '''<summary>
    '''没有创建新属性的默认构造函数
    '''</summary>
    Public Sub New()
        ' Leaves every field at its default: strings and the byte array are Nothing, and every
        ' Nullable field has no value. No PropertyChanged is raised, because no property setter
        ' runs.
        MyBase.New
    End Sub
    
    '''<summary>
    '''创建新的“用户试题库c9”对象。
    '''</summary>
    '''<param name="oneselfID">OneselfID 的初始值。</param>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function Create用户试题库c9(ByVal oneselfID As String) As 用户试题库c9
        ' Builds an empty entity and then assigns the key through the property rather than the
        ' field. The setter therefore calls OnPropertyChanged, but nothing can have subscribed to
        ' a fresh object yet, so no event reaches anyone.
        Dim 用户试题库c9 As 用户试题库c9 = New 用户试题库c9()
        用户试题库c9.OneselfID = oneselfID
        ' For example, Create用户试题库c9("A1") returns an object whose OneselfID is "A1" and whose
        ' other properties are all Nothing or without value.
        Return 用户试题库c9
    End Function
    
    ''' <summary>
    ''' Key property. Its setter follows the same store-then-notify pattern as every other property
    ''' and does not refuse Nothing, an empty string or a duplicate key.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set
            Me._OneselfID = value
            ' The string passed must match the property name exactly, because listeners pick out
            ' which property changed by this name. A misspelt name would leave bound listeners
            ' refreshing the wrong property or none.
            Me.OnPropertyChanged("OneselfID")
        End Set
    End Property
    
    '''<summary>
    '''试题分类oid
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 试题分类OneselfID() As String
        Get
            Return Me._试题分类OneselfID
        End Get
        Set
            ' There is no comparison with the old value, so assigning the same value again still
            ' raises PropertyChanged. Listeners must tolerate repeated notifications.
            Me._试题分类OneselfID = value
            Me.OnPropertyChanged("试题分类OneselfID")
        End Set
    End Property
    
    '''<summary>
    '''添加人oid
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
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
    '''题型：单选题、多选题、不定项选择、填空题、判断题、
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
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
    '''难度
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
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
    '''适用级别
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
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
    '''添加日期
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加日期() As Global.System.Nullable(Of Date)
        Get
            ' Assigning Nothing clears the date to no value and still raises a change notification
            ' for 添加日期.
            Return Me._添加日期
        End Get
        Set
            Me._添加日期 = value
            Me.OnPropertyChanged("添加日期")
        End Set
    End Property
    
    '''<summary>
    '''添加用户
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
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
    '''添加人姓名
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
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
    '''标题
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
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
    '''试题内容预览
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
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
    '''文理科？
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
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
    ''' Byte-array property: unlike the string and Nullable properties, its getter and setter treat
    ''' the array differently, as the lines below show.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 试题内容() As Byte()
        Get
            ' A stored Nothing is returned as Nothing, so the Clone call below never runs on a
            ' null reference.
            If (Not (Me._试题内容) Is Nothing) Then
                ' Array.Clone returns a new array with the same bytes, so a caller that edits the
                ' returned array, such as setting element 0 to 255, leaves the stored content
                ' unchanged. Each read allocates a new copy, which matters for large content read
                ' in a loop.
                Return CType(Me._试题内容.Clone,Byte())
            Else
                Return Nothing
            End If
        End Get
        Set
            ' The setter keeps the array reference it is given without copying it. Changes the
            ' caller makes to that same array afterwards are visible through this property but
            ' raise no PropertyChanged.
            Me._试题内容 = value
            Me.OnPropertyChanged("试题内容")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 文件名() As String
        Get
            Return Me._文件名
        End Get
        Set
            Me._文件名 = value
            Me.OnPropertyChanged("文件名")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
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
    '''分数
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 分数() As Global.System.Nullable(Of Double)
        Get
            ' Returns the nullable score as stored: an unset score comes back without a value, not
            ' as 0.
            Return Me._分数
        End Get
        Set
            Me._分数 = value
            Me.OnPropertyChanged("分数")
        End Set
    End Property
    
    '''<summary>
    '''所属试卷名，在选题时按组卷拆分后取部分题目入库时生成这个字段（适用于组卷将所有选择的题目入库时用不生成试卷的方式）
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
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
    '''提取次数
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 提取次数() As Global.System.Nullable(Of Integer)
        Get
            ' The getter only returns the stored count. Nothing in this class increments it, so
            ' any count changes come from callers assigning a new value.
            Return Me._提取次数
        End Get
        Set
            Me._提取次数 = value
            Me.OnPropertyChanged("提取次数")
        End Set
    End Property
    
    '''<summary>
    '''提取日期
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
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
    '''审核人oid
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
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
    '''审核用户
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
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
    '''审核人姓名
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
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
    '''审核日期
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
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
    '''推荐程度
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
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
    '''试题库共享时被选取的标志
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 选取标志() As Global.System.Nullable(Of Integer)
        Get
            ' Selection flag held as a nullable integer. No particular values are enforced, so any
            ' integer, or no value, can be stored.
            Return Me._选取标志
        End Get
        Set
            Me._选取标志 = value
            Me.OnPropertyChanged("选取标志")
        End Set
    End Property
    
    '''<summary>
    '''试题库共享时被屏蔽的标志
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 屏蔽标志() As Global.System.Nullable(Of Integer)
        Get
            ' Blocking flag with the same rules as 选取标志: any integer or no value is accepted and
            ' every assignment raises a notification.
            Return Me._屏蔽标志
        End Get
        Set
            Me._屏蔽标志 = value
            Me.OnPropertyChanged("屏蔽标志")
        End Set
    End Property
    
    '''<summary>
    '''系统自动生成日期
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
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
    '''试题资料
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 试题资料() As String
        Get
            Return Me._试题资料
        End Get
        Set
            Me._试题资料 = value
            Me.OnPropertyChanged("试题资料")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set
            Me._知识点OneselfID = value
            Me.OnPropertyChanged("知识点OneselfID")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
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
    '''是否免费
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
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
    '''出售价格
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 出售价格() As Global.System.Nullable(Of Integer)
        Get
            ' Price held as a nullable integer, so fractional amounts cannot be stored here. The
            ' class does not relate it to 是否免费 in any way.
            Return Me._出售价格
        End Get
        Set
            Me._出售价格 = value
            Me.OnPropertyChanged("出售价格")
        End Set
    End Property
    
    ''' <summary>
    ''' Event that every property setter reaches through OnPropertyChanged. It is declared to
    ''' implement INotifyPropertyChanged, so binding code and other listeners can observe edits to
    ''' any property.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Overridable and Protected, so a derived class can change or extend how notifications are
    ''' sent. Every setter in this class routes through it.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' PropertyChangedEvent is the event's hidden delegate field. It is Nothing while there are
        ' no handlers, so with no subscribers this method does nothing.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' Passes this entity as sender and the property name in the event arguments, one
            ' notification per call.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class
