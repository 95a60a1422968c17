' Holds one record of the 用户试题库c8 entity set as a client-side data object for a data service feed,
' with OneselfID as its key. Each field sits behind a public property. Each setter stores the new
' value and then calls OnPropertyChanged with the property's own name, which raises
' PropertyChanged, so a binding collection or UI can pick up edits as they happen. Create用户试题库c8
' builds an instance with only the key set. The byte-array property 试题内容 returns a copy on read
' but keeps the caller's array on write, so it behaves unlike every other property.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Services.Common


''' <summary>
''' DataServiceKeyAttribute names OneselfID as the entity key, so the client context identifies this
''' object by that value. EntitySetAttribute names the set that new instances are sent to when added
''' through the context. Renaming the OneselfID property without updating this attribute breaks that
''' mapping.
''' </summary>
<System.Data.Services.Common.DataServiceKeyAttribute("OneselfID"),  _
 System.Data.Services.Common.EntitySetAttribute("用户试题库c8")>  _
Public Class 用户试题库c8
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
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
    
    ''' <summary>
    ''' Factory that sets only the key. Every other field stays Nothing until assigned, so a record
    ''' built here has no 题型, 难度 or dates until the caller fills them in.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function Create用户试题库c8(ByVal oneselfID As String) As 用户试题库c8
        Dim 用户试题库c8 As 用户试题库c8 = New 用户试题库c8()
        用户试题库c8.OneselfID = oneselfID
        Return 用户试题库c8
    End Function
    
    ''' <summary>
    ''' Key property. The setter does not compare old and new values, so assigning the same key
    ''' again still raises a notification.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set
            ' The field is written before the notification is raised. A handler that reads
            ' OneselfID inside PropertyChanged therefore sees the new value, not the old one.
            Me._OneselfID = value
            Me.OnPropertyChanged("OneselfID")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 试题分类OneselfID() As String
        Get
            Return Me._试题分类OneselfID
        End Get
        Set
            ' Like every string setter here, this accepts Nothing and empty strings without
            ' checks. They are stored as given and stay distinct values.
            Me._试题分类OneselfID = value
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
    ''' Content property. Unlike the others, its getter and setter treat the array differently, as
    ''' the notes below explain.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 试题内容() As Byte()
        Get
            ' A stored Nothing returns Nothing instead of calling Clone, which would throw on a
            ' null reference.
            If (Not (Me._试题内容) Is Nothing) Then
                ' Clone returns a new array on every read. Changing bytes in the returned array
                ' never alters the stored content and never raises PropertyChanged. Two reads
                ' return different array objects, so comparing them with Is gives False. Each read
                ' also copies the whole buffer: a 2,000,000-byte file is copied once per access.
                Return CType(Me._试题内容.Clone,Byte())
            Else
                Return Nothing
            End If
        End Get
        Set
            ' The incoming array is stored by reference without copying. If the caller later
            ' writes into that same array, the stored content changes silently, with no
            ' notification. To change the content visibly, assign a new array.
            Me._试题内容 = value
            ' The notification fires once per assignment, including when the same array is
            ' assigned again. Observers that re-read the value receive a fresh clone.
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
    ''' Event that observers subscribe to. It is raised only from OnPropertyChanged, once per setter
    ''' call, with the changed property's name.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Overridable, so a derived class can add work, such as validation or logging, on every
    ''' property change. An override should still call this base method, or PropertyChanged stops
    ''' firing.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' PropertyChangedEvent is the hidden delegate field that Visual Basic creates for the
        ' event. It is Nothing when no handler is attached, in which case no event arguments
        ' object is allocated.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' Handlers run synchronously on the thread that called the setter. An exception thrown
            ' by a handler therefore surfaces from the property assignment, after the field has
            ' already been updated.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class
