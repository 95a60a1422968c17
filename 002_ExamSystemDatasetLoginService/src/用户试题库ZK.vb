Imports System.ComponentModel
Imports System.Data.Services.Common


''' <summary>
''' There are no comments for 用户试题库ZK in the schema.
''' </summary>
<EntitySet("用户试题库ZK"), DataServiceKey("OneselfID")>
Public Class 用户试题库ZK
    Implements INotifyPropertyChanged

#Region "Factory Method"

    ''' <summary>
    ''' Create a new 用户试题库ZK object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Shared Function Create用户试题库ZK(ByVal oneselfID As String) As 用户试题库ZK
        Dim v用户试题库ZK As New 用户试题库ZK
        ' Only the key is set, and it goes through the property, so PropertyChanged fires. No
        ' handler can be attached yet, so nothing observes it. Every other field starts as
        ' Nothing, or as an empty Nullable for dates and numbers, and the factory accepts a
        ' Nothing or empty key unchanged.
        v用户试题库ZK.OneselfID = oneselfID
        Return v用户试题库ZK
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' There are no comments for Property OneselfID in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            ' The field is assigned before the event is raised, so a handler that reads
            ' OneselfID sees the new value. Every assignment raises the event, even one that
            ' stores the value already held. There is no null or empty check, although
            ' DataServiceKey names this property as the key.
            Me._OneselfID = value
            Me.OnPropertyChanged("OneselfID")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _OneselfID As String

    ''' <summary>
    ''' There are no comments for Property 试题分类OneselfID in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 试题分类OneselfID() As String
        Get
            Return Me._试题分类OneselfID
        End Get
        Set(ByVal value As String)
            Me._试题分类OneselfID = value
            Me.OnPropertyChanged("试题分类OneselfID")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _试题分类OneselfID As String

    ''' <summary>
    ''' There are no comments for Property 添加人OneselfID in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 添加人OneselfID() As String
        Get
            Return Me._添加人OneselfID
        End Get
        Set(ByVal value As String)
            Me._添加人OneselfID = value
            Me.OnPropertyChanged("添加人OneselfID")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _添加人OneselfID As String

    ''' <summary>
    ''' There are no comments for Property 题型 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 题型() As String
        Get
            Return Me._题型
        End Get
        Set(ByVal value As String)
            Me._题型 = value
            Me.OnPropertyChanged("题型")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _题型 As String

    ''' <summary>
    ''' There are no comments for Property 难度 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 难度() As String
        Get
            Return Me._难度
        End Get
        Set(ByVal value As String)
            Me._难度 = value
            Me.OnPropertyChanged("难度")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _难度 As String

    ''' <summary>
    ''' There are no comments for Property 适用级别 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 适用级别() As String
        Get
            Return Me._适用级别
        End Get
        Set(ByVal value As String)
            Me._适用级别 = value
            Me.OnPropertyChanged("适用级别")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _适用级别 As String

    ''' <summary>
    ''' There are no comments for Property 添加日期 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 添加日期() As Nullable(Of System.DateTime)
        Get
            ' Nothing here means the date was never set. It is not a default date, so callers
            ' must test HasValue before reading Value.
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of System.DateTime))
            Me._添加日期 = value
            Me.OnPropertyChanged("添加日期")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _添加日期 As Nullable(Of System.DateTime)

    ''' <summary>
    ''' There are no comments for Property 添加用户 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me._添加用户 = value
            Me.OnPropertyChanged("添加用户")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _添加用户 As String

    ''' <summary>
    ''' There are no comments for Property 添加人姓名 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 添加人姓名() As String
        Get
            Return Me._添加人姓名
        End Get
        Set(ByVal value As String)
            Me._添加人姓名 = value
            Me.OnPropertyChanged("添加人姓名")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _添加人姓名 As String

    ''' <summary>
    ''' There are no comments for Property 标题 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 标题() As String
        Get
            Return Me._标题
        End Get
        Set(ByVal value As String)
            Me._标题 = value
            Me.OnPropertyChanged("标题")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _标题 As String

    ''' <summary>
    ''' There are no comments for Property 试题内容预览 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 试题内容预览() As String
        Get
            Return Me._试题内容预览
        End Get
        Set(ByVal value As String)
            Me._试题内容预览 = value
            Me.OnPropertyChanged("试题内容预览")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _试题内容预览 As String

    ''' <summary>
    ''' There are no comments for Property 文理 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 文理() As String
        Get
            Return Me._文理
        End Get
        Set(ByVal value As String)
            Me._文理 = value
            Me.OnPropertyChanged("文理")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _文理 As String

    ''' <summary>
    ''' There are no comments for Property 试题内容 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 试题内容() As Byte()
        Get
            ' The getter hands out a copy of the stored array, so a caller that edits the
            ' returned bytes leaves the entity's content unchanged and raises no
            ' PropertyChanged. Each read allocates a new array: two reads never compare equal
            ' by reference, and reading inside a loop copies the whole content every time.
            If (Me._试题内容 Is Nothing) Then
                Return Nothing
            Else
                ' Clone on an array produces a new array with the same bytes. Because Byte is
                ' a value type, that copy is complete, and the cast only restores the array
                ' type from the Object that Clone returns.
                Return CType(Me._试题内容.Clone, Byte())
            End If
        End Get
        Set(ByVal value As Byte())
            ' The setter keeps the array it is given rather than a copy. Later edits to that
            ' same array change this entity's content without any PropertyChanged notice.
            ' Assigning Nothing clears the content, and the getter then returns Nothing.
            Me._试题内容 = value
            Me.OnPropertyChanged("试题内容")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _试题内容() As Byte

    ''' <summary>
    ''' There are no comments for Property 文件名 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 文件名() As String
        Get
            Return Me._文件名
        End Get
        Set(ByVal value As String)
            Me._文件名 = value
            Me.OnPropertyChanged("文件名")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _文件名 As String

    ''' <summary>
    ''' There are no comments for Property 文件名类型 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 文件名类型() As String
        Get
            Return Me._文件名类型
        End Get
        Set(ByVal value As String)
            Me._文件名类型 = value
            Me.OnPropertyChanged("文件名类型")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _文件名类型 As String

    ''' <summary>
    ''' There are no comments for Property 分数 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 分数() As Nullable(Of Double)
        Get
            ' The score is a nullable Double. An empty value means no score was recorded,
            ' which is different from a score of 0.0.
            Return Me._分数
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me._分数 = value
            Me.OnPropertyChanged("分数")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _分数 As Nullable(Of Double)

    ''' <summary>
    ''' There are no comments for Property 所属试卷名 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 所属试卷名() As String
        Get
            Return Me._所属试卷名
        End Get
        Set(ByVal value As String)
            Me._所属试卷名 = value
            Me.OnPropertyChanged("所属试卷名")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _所属试卷名 As String

    ''' <summary>
    ''' There are no comments for Property 提取次数 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 提取次数() As Nullable(Of Integer)
        Get
            ' An empty value means no count has been recorded, which is not the same as zero.
            ' Nothing in this class increments it; it changes only when a caller assigns it.
            Return Me._提取次数
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me._提取次数 = value
            Me.OnPropertyChanged("提取次数")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _提取次数 As Nullable(Of Integer)

    ''' <summary>
    ''' There are no comments for Property 提取日期 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 提取日期() As Nullable(Of System.DateTime)
        Get
            Return Me._提取日期
        End Get
        Set(ByVal value As Nullable(Of System.DateTime))
            Me._提取日期 = value
            Me.OnPropertyChanged("提取日期")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _提取日期 As Nullable(Of System.DateTime)

    ''' <summary>
    ''' There are no comments for Property 审核OneselfID in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 审核OneselfID() As String
        Get
            Return Me._审核OneselfID
        End Get
        Set(ByVal value As String)
            Me._审核OneselfID = value
            Me.OnPropertyChanged("审核OneselfID")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _审核OneselfID As String

    ''' <summary>
    ''' There are no comments for Property 审核用户 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me._审核用户 = value
            Me.OnPropertyChanged("审核用户")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _审核用户 As String

    ''' <summary>
    ''' There are no comments for Property 审核人姓名 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 审核人姓名() As String
        Get
            Return Me._审核人姓名
        End Get
        Set(ByVal value As String)
            Me._审核人姓名 = value
            Me.OnPropertyChanged("审核人姓名")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _审核人姓名 As String

    ''' <summary>
    ''' There are no comments for Property 审核日期 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 审核日期() As Nullable(Of System.DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of System.DateTime))
            Me._审核日期 = value
            Me.OnPropertyChanged("审核日期")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _审核日期 As Nullable(Of System.DateTime)

    ''' <summary>
    ''' There are no comments for Property 推荐程度 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 推荐程度() As Nullable(Of Integer)
        Get
            ' No range is enforced on this value. Any Integer, negative numbers included, is
            ' stored and reported as assigned.
            Return Me._推荐程度
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me._推荐程度 = value
            Me.OnPropertyChanged("推荐程度")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _推荐程度 As Nullable(Of Integer)

    ''' <summary>
    ''' There are no comments for Property 选取标志 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 选取标志() As Nullable(Of Integer)
        Get
            Return Me._选取标志
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me._选取标志 = value
            Me.OnPropertyChanged("选取标志")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _选取标志 As Nullable(Of Integer)

    ''' <summary>
    ''' There are no comments for Property 屏蔽标志 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 屏蔽标志() As Nullable(Of Integer)
        Get
            Return Me._屏蔽标志
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me._屏蔽标志 = value
            Me.OnPropertyChanged("屏蔽标志")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _屏蔽标志 As Nullable(Of Integer)

    ''' <summary>
    ''' There are no comments for Property 日期 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 日期() As Nullable(Of System.DateTime)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Nullable(Of System.DateTime))
            Me._日期 = value
            Me.OnPropertyChanged("日期")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _日期 As Nullable(Of System.DateTime)

    ''' <summary>
    ''' There are no comments for Property 试题资料 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 试题资料() As String
        Get
            Return Me._试题资料
        End Get
        Set(ByVal value As String)
            Me._试题资料 = value
            Me.OnPropertyChanged("试题资料")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _试题资料 As String

    ''' <summary>
    ''' There are no comments for Property 知识点OneselfID in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me._知识点OneselfID = value
            Me.OnPropertyChanged("知识点OneselfID")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _知识点OneselfID As String

    ''' <summary>
    ''' There are no comments for Property 状态 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 状态() As String
        Get
            Return Me._状态
        End Get
        Set(ByVal value As String)
            Me._状态 = value
            Me.OnPropertyChanged("状态")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _状态 As String

    ''' <summary>
    ''' There are no comments for Property 是否免费 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 是否免费() As String
        Get
            Return Me._是否免费
        End Get
        Set(ByVal value As String)
            Me._是否免费 = value
            Me.OnPropertyChanged("是否免费")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _是否免费 As String

    ''' <summary>
    ''' There are no comments for Property 出售价格 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 出售价格() As Nullable(Of Integer)
        Get
            ' The price is stored as a nullable Integer with no range check. Whether it agrees
            ' with 是否免费 is not checked here; the two are set independently.
            Return Me._出售价格
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me._出售价格 = value
            Me.OnPropertyChanged("出售价格")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _出售价格 As Nullable(Of Integer)

#End Region

    ''' <summary>
    ''' Occurs when a property value changes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raises the PropertyChanged event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' RaiseEvent does nothing when no handler is attached, so entities built outside a
        ' tracking context or binding need no null check here. The name passed in must match a
        ' public property name exactly, because binding and change tracking look the property
        ' up by that string. If a property is renamed without its string, its changes go
        ' unreported.
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
    End Sub
End Class
''' <summary>
''' There are no comments for 用户试题难度 in the schema.
''' </summary>
<EntitySet("用户试题难度"), DataServiceKey("OneselfID")>
Public Class 用户试题难度
    Implements INotifyPropertyChanged

#Region "Factory Method"

    ''' <summary>
    ''' Create a new 用户试题难度 object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Shared Function Create用户试题难度(ByVal oneselfID As String) As 用户试题难度
        Dim v用户试题难度 As New 用户试题难度
        ' As in the other entity, only the key is set. The remaining fields stay Nothing or
        ' empty until assigned, and the key value is not checked.
        v用户试题难度.OneselfID = oneselfID
        Return v用户试题难度
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' There are no comments for Property OneselfID in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            Me._OneselfID = value
            Me.OnPropertyChanged("OneselfID")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _OneselfID As String

    ''' <summary>
    ''' There are no comments for Property 试题难度 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 试题难度() As String
        Get
            Return Me._试题难度
        End Get
        Set(ByVal value As String)
            Me._试题难度 = value
            Me.OnPropertyChanged("试题难度")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _试题难度 As String

    ''' <summary>
    ''' There are no comments for Property 审核 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set(ByVal value As String)
            Me._审核 = value
            Me.OnPropertyChanged("审核")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _审核 As String

    ''' <summary>
    ''' There are no comments for Property 审核用户OneselfID in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 审核用户OneselfID() As String
        Get
            Return Me._审核用户OneselfID
        End Get
        Set(ByVal value As String)
            Me._审核用户OneselfID = value
            Me.OnPropertyChanged("审核用户OneselfID")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _审核用户OneselfID As String

    ''' <summary>
    ''' There are no comments for Property 审核用户 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me._审核用户 = value
            Me.OnPropertyChanged("审核用户")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _审核用户 As String

    ''' <summary>
    ''' There are no comments for Property 审核姓名 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 审核姓名() As String
        Get
            Return Me._审核姓名
        End Get
        Set(ByVal value As String)
            Me._审核姓名 = value
            Me.OnPropertyChanged("审核姓名")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _审核姓名 As String

    ''' <summary>
    ''' There are no comments for Property 审核日期 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 审核日期() As Nullable(Of System.DateTime)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Nullable(Of System.DateTime))
            Me._审核日期 = value
            ' An empty review date is kept as an empty Nullable. Assigning it still raises
            ' PropertyChanged, just like assigning a real date.
            Me.OnPropertyChanged("审核日期")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _审核日期 As Nullable(Of System.DateTime)

    ''' <summary>
    ''' There are no comments for Property 添加OneselfID in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set(ByVal value As String)
            Me._添加OneselfID = value
            Me.OnPropertyChanged("添加OneselfID")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _添加OneselfID As String

    ''' <summary>
    ''' There are no comments for Property 添加用户 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me._添加用户 = value
            Me.OnPropertyChanged("添加用户")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _添加用户 As String

    ''' <summary>
    ''' There are no comments for Property 添加姓名 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 添加姓名() As String
        Get
            Return Me._添加姓名
        End Get
        Set(ByVal value As String)
            Me._添加姓名 = value
            Me.OnPropertyChanged("添加姓名")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _添加姓名 As String

    ''' <summary>
    ''' There are no comments for Property 添加日期 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 添加日期() As Nullable(Of System.DateTime)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Nullable(Of System.DateTime))
            Me._添加日期 = value
            Me.OnPropertyChanged("添加日期")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _添加日期 As Nullable(Of System.DateTime)

    ''' <summary>
    ''' There are no comments for Property 排序 in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 排序() As Nullable(Of Integer)
        Get
            ' Sort order is only stored. This class neither keeps values unique nor orders
            ' anything itself, so duplicates and empty values pass through as assigned.
            Return Me._排序
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me._排序 = value
            Me.OnPropertyChanged("排序")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _排序 As Nullable(Of Integer)

#End Region

    ''' <summary>
    ''' Occurs when a property value changes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raises the PropertyChanged event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' Same rule as the other entity class: RaiseEvent with no handlers is a no-op. Each
        ' property name string must stay identical to the property it belongs to.
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
    End Sub
End Class
