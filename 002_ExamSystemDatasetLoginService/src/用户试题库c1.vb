' Defines a client-side data service entity for the 用户试题库c1 entity set, keyed on OneselfID. Each
' public property wraps one private backing field. Every setter first stores the value and then
' calls OnPropertyChanged with the property's own name, which raises PropertyChanged so that
' listeners, such as a data service context or data bindings, learn which field changed.
' Create用户试题库c1 builds an instance with only the key filled in. 试题内容 differs from the other
' properties because its getter hands out a copy of the stored byte array.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Services.Common
Imports System.Data.Services.Client
Imports System.Linq.Expressions
Imports System.Xml.Serialization



''' <summary>
''' EntitySet names the server-side set this type maps to, and DataServiceKey marks OneselfID as the
''' identity. The client uses that key to tell instances apart, so the key string must match an
''' existing property name exactly, and renaming OneselfID without updating this attribute breaks
''' entity identity.
''' </summary>
<EntitySet("用户试题库c1"),  _
 DataServiceKey("OneselfID")>  _
Public Class 用户试题库c1
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function Create用户试题库c1(ByVal oneselfID As String) As 用户试题库c1
        Dim 用户试题库c1 As 用户试题库c1 = New 用户试题库c1
        用户试题库c1.OneselfID = oneselfID
        Return 用户试题库c1
    End Function
    
    ''' <summary>
    ''' Backing store for the key property. A null or duplicate key is not rejected here, because no
    ''' setter in this type validates its input.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _OneselfID As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property OneselfID() As String 
        Get
            Return _OneselfID
        End Get
        Set
            ' The field is written before the event is raised, so a handler that reads OneselfID
            ' during the event already sees the new value. Reversing these two lines would show
            ' handlers the old value.
            _OneselfID = value
            ' The literal must equal the property name character for character, because listeners
            ' look the property up by this string; a mismatch makes notifications point at a
            ' non-existent member.
            OnPropertyChanged("OneselfID")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _试题分类OneselfID As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 试题分类OneselfID() As String 
        Get
            Return _试题分类OneselfID
        End Get
        Set
            ' Same pattern as OneselfID: store, then notify. No check compares old and new values,
            ' so assigning the same string again still raises PropertyChanged.
            _试题分类OneselfID = value
            OnPropertyChanged("试题分类OneselfID")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加人OneselfID As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加人OneselfID() As String 
        Get
            Return _添加人OneselfID
        End Get
        Set
            _添加人OneselfID = value
            OnPropertyChanged("添加人OneselfID")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _题型 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 题型() As String 
        Get
            Return _题型
        End Get
        Set
            _题型 = value
            OnPropertyChanged("题型")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _难度 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 难度() As String 
        Get
            Return _难度
        End Get
        Set
            _难度 = value
            OnPropertyChanged("难度")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _适用级别 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 适用级别() As String 
        Get
            Return _适用级别
        End Get
        Set
            _适用级别 = value
            OnPropertyChanged("适用级别")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加日期 As Global.System.Nullable(Of Global.System.DateTime)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加日期() As Global.System.Nullable(Of Global.System.DateTime) 
        Get
            Return _添加日期
        End Get
        Set
            _添加日期 = value
            OnPropertyChanged("添加日期")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加用户 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加用户() As String 
        Get
            Return _添加用户
        End Get
        Set
            _添加用户 = value
            OnPropertyChanged("添加用户")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加人姓名 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加人姓名() As String 
        Get
            Return _添加人姓名
        End Get
        Set
            _添加人姓名 = value
            OnPropertyChanged("添加人姓名")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _标题 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 标题() As String 
        Get
            Return _标题
        End Get
        Set
            _标题 = value
            OnPropertyChanged("标题")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _试题内容预览 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 试题内容预览() As String 
        Get
            Return _试题内容预览
        End Get
        Set
            ' Stored as given: there is no length limit or trimming, so whatever string is
            ' assigned is what later reads return.
            _试题内容预览 = value
            OnPropertyChanged("试题内容预览")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _文理 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 文理() As String 
        Get
            Return _文理
        End Get
        Set
            _文理 = value
            OnPropertyChanged("文理")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _试题内容 As Byte()
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 试题内容() As Byte() 
        Get
            ' A null field is returned as Nothing directly, because calling Clone on it would
            ' throw a NullReferenceException.
            If (Not (Me._试题内容) Is Nothing) Then
                ' Each read returns a fresh copy. For example, with a 1,000-byte field, two reads
                ' allocate two separate 1,000-byte arrays that are not the same object, and
                ' writing into either one leaves the stored content unchanged. To change the
                ' content, the caller must assign a whole new array.
                Return CType(Me._试题内容.Clone,Byte())
            Else
                Return Nothing
            End If
        End Get
        Set
            ' Unlike the getter, the setter keeps the caller's array reference without copying it.
            ' If the caller later edits that same array, the stored content changes with no
            ' PropertyChanged event being raised.
            _试题内容 = value
            ' The event fires once per assignment, not per byte, so only replacing the array is
            ' observable to listeners.
            OnPropertyChanged("试题内容")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _文件名 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 文件名() As String 
        Get
            Return _文件名
        End Get
        Set
            _文件名 = value
            OnPropertyChanged("文件名")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _文件名类型 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 文件名类型() As String 
        Get
            Return _文件名类型
        End Get
        Set
            _文件名类型 = value
            OnPropertyChanged("文件名类型")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分数 As Global.System.Nullable(Of Double)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 分数() As Global.System.Nullable(Of Double) 
        Get
            Return _分数
        End Get
        Set
            _分数 = value
            OnPropertyChanged("分数")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _所属试卷名 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 所属试卷名() As String 
        Get
            Return _所属试卷名
        End Get
        Set
            _所属试卷名 = value
            OnPropertyChanged("所属试卷名")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _提取次数 As Global.System.Nullable(Of Integer)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 提取次数() As Global.System.Nullable(Of Integer) 
        Get
            Return _提取次数
        End Get
        Set
            _提取次数 = value
            OnPropertyChanged("提取次数")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _提取日期 As Global.System.Nullable(Of Global.System.DateTime)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 提取日期() As Global.System.Nullable(Of Global.System.DateTime) 
        Get
            Return _提取日期
        End Get
        Set
            _提取日期 = value
            OnPropertyChanged("提取日期")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核OneselfID As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核OneselfID() As String 
        Get
            Return _审核OneselfID
        End Get
        Set
            _审核OneselfID = value
            OnPropertyChanged("审核OneselfID")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核用户 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核用户() As String 
        Get
            Return _审核用户
        End Get
        Set
            _审核用户 = value
            OnPropertyChanged("审核用户")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核人姓名 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核人姓名() As String 
        Get
            Return _审核人姓名
        End Get
        Set
            _审核人姓名 = value
            OnPropertyChanged("审核人姓名")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核日期 As Global.System.Nullable(Of Global.System.DateTime)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核日期() As Global.System.Nullable(Of Global.System.DateTime) 
        Get
            Return _审核日期
        End Get
        Set
            _审核日期 = value
            OnPropertyChanged("审核日期")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _推荐程度 As Global.System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Like the other Nullable Integer fields, 推荐程度 accepts any Integer, including zero and
    ''' negatives. Any meaning given to particular numbers lives outside this type.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 推荐程度() As Global.System.Nullable(Of Integer) 
        Get
            Return _推荐程度
        End Get
        Set
            _推荐程度 = value
            OnPropertyChanged("推荐程度")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _选取标志 As Global.System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Stored as Nullable Integer rather than Boolean, so a flag can hold Nothing, 0, 1 or any
    ''' other value. Code reading it should not assume only two states.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 选取标志() As Global.System.Nullable(Of Integer) 
        Get
            Return _选取标志
        End Get
        Set
            _选取标志 = value
            OnPropertyChanged("选取标志")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _屏蔽标志 As Global.System.Nullable(Of Integer)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 屏蔽标志() As Global.System.Nullable(Of Integer) 
        Get
            Return _屏蔽标志
        End Get
        Set
            _屏蔽标志 = value
            OnPropertyChanged("屏蔽标志")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _日期 As Global.System.Nullable(Of Global.System.DateTime)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 日期() As Global.System.Nullable(Of Global.System.DateTime) 
        Get
            Return _日期
        End Get
        Set
            ' Store-then-notify ordering again. Because change detection depends only on the
            ' event, writing _日期 directly from inside this class would update the value silently.
            _日期 = value
            OnPropertyChanged("日期")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _试题资料 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 试题资料() As String 
        Get
            Return _试题资料
        End Get
        Set
            _试题资料 = value
            OnPropertyChanged("试题资料")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _知识点OneselfID As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 知识点OneselfID() As String 
        Get
            Return _知识点OneselfID
        End Get
        Set
            _知识点OneselfID = value
            OnPropertyChanged("知识点OneselfID")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _状态 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 状态() As String 
        Get
            Return _状态
        End Get
        Set
            _状态 = value
            OnPropertyChanged("状态")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _是否免费 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 是否免费() As String 
        Get
            Return _是否免费
        End Get
        Set
            _是否免费 = value
            OnPropertyChanged("是否免费")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _出售价格 As Global.System.Nullable(Of Integer)
    
    ''' <summary>
    ''' 出售价格 is a Nullable Integer, so fractional prices cannot be stored. Assigning a Double under
    ''' Option Strict Off would be converted implicitly, with rounding.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 出售价格() As Global.System.Nullable(Of Integer) 
        Get
            Return _出售价格
        End Get
        Set
            _出售价格 = value
            OnPropertyChanged("出售价格")
        End Set
    End Property
    
    ''' <summary>
    ''' The event required by INotifyPropertyChanged. Handlers receive this instance as sender and
    ''' the changed property's name in the event arguments.
    ''' </summary>
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' RaiseEvent does nothing when no handler is attached, so setters on an unobserved
        ' instance cost only the allocation of the event arguments. A new PropertyChangedEventArgs
        ' is created on every call.
        RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
    End Sub
End Class
