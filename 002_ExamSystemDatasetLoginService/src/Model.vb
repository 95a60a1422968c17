' Represents one record of the 用户试题库g3 entity set as a client-side object for a WCF Data Services
' (OData) feed, keyed by OneselfID. Callers get an instance from Create用户试题库g3, or from the data
' service client when it materialises query results, and then read and write its properties. Every
' property setter writes its private backing field first and then calls OnPropertyChanged with the
' property's own name. That call raises PropertyChanged for any subscriber, such as a binding or a
' change-tracking collection. Nullable value types let empty columns come back as Nothing, and the
' byte-array property returns a fresh copy on every read.
Imports System.Data.Services.Common
Imports System.ComponentModel
''' <summary>
''' EntitySetAttribute names the service entity set this type maps to, and DataServiceKeyAttribute
''' marks OneselfID as the identity the client uses to tell instances apart. Both strings must stay
''' in step with the service's entity set name and with the key property's name here.
''' </summary>
<Global.System.Data.Services.Common.EntitySetAttribute("用户试题库g3"),
 Global.System.Data.Services.Common.DataServiceKeyAttribute("OneselfID")>
Public Class 用户试题库g3
    Implements Global.System.ComponentModel.INotifyPropertyChanged

#Region "Factory Method"
    ''' <summary>
    ''' Create a new 用户试题库g3 object.
    ''' </summary>
    ''' <param name="oneselfID">Initial value of OneselfID.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Shared Function Create用户试题库g3(ByVal oneselfID As String) As 用户试题库g3
        ' The type is built through its fully qualified name, so this class must resolve to
        ' ExamSystem.Dataset.LoginService for the factory to compile. Every property other than
        ' OneselfID keeps its default of Nothing.
        Dim 用户试题库g3 As 用户试题库g3 = New ExamSystem.Dataset.LoginService.用户试题库g3()
        用户试题库g3.OneselfID = oneselfID
        Return 用户试题库g3
    End Function

#End Region

#Region "Primitive Properites"

    ''' <summary>
    ''' This property carries the entity key named in DataServiceKeyAttribute. Changing it on an
    ''' object the client already tracks changes the identity the client associates with that
    ''' object.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            ' No comparison with the old value is made, so assigning the same value again still
            ' raises a change notification. The same holds for every setter in this class.
            Me._OneselfID = value
            ' The literal must match the property name exactly, because listeners use it to decide
            ' which value to refresh. A mismatch would leave bound views or tracked state out of
            ' date without any error.
            Me.OnPropertyChanged("OneselfID")
        End Set
    End Property
    ''' <summary>
    ''' This is the backing store for OneselfID. Code inside the class that writes the field
    ''' directly skips the notification that the setter sends.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _OneselfID As String

    ''' <summary>
    ''' This is a plain string column with a notifying setter. It holds Nothing until assigned or
    ''' filled from the service.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 试题分类OneselfID() As String
        Get
            Return Me._试题分类OneselfID
        End Get
        Set(ByVal value As String)
            Me._试题分类OneselfID = value
            Me.OnPropertyChanged("试题分类OneselfID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _试题分类OneselfID As String

    ''' <summary>
    ''' Like the other string properties, this one stores the value as given, without trimming or
    ''' validation.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 添加人OneselfID() As String
        Get
            Return Me._添加人OneselfID
        End Get
        Set(ByVal value As String)
            Me._添加人OneselfID = value
            Me.OnPropertyChanged("添加人OneselfID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _添加人OneselfID As String

    ''' <summary>
    ''' Every string property in this class follows the same store-then-notify pattern. Adding a new
    ''' column means adding a property, a backing field and a matching name literal.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 题型() As String
        Get
            Return Me._题型
        End Get
        Set(ByVal value As String)
            Me._题型 = value
            Me.OnPropertyChanged("题型")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _题型 As String

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 难度() As String
        Get
            Return Me._难度
        End Get
        Set(ByVal value As String)
            Me._难度 = value
            Me.OnPropertyChanged("难度")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _难度 As String

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 适用级别() As String
        Get
            Return Me._适用级别
        End Get
        Set(ByVal value As String)
            Me._适用级别 = value
            Me.OnPropertyChanged("适用级别")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _适用级别 As String

    ''' <summary>
    ''' Nullable(Of Date) lets an empty column arrive as Nothing. Reading .Value while HasValue is
    ''' False throws InvalidOperationException, so callers should test HasValue or use
    ''' GetValueOrDefault.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 添加日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me._添加日期 = value
            Me.OnPropertyChanged("添加日期")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _添加日期 As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' This string property follows the same pattern of storing the value and then raising
    ''' PropertyChanged with its literal name.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me._添加用户 = value
            Me.OnPropertyChanged("添加用户")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _添加用户 As String

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 添加人姓名() As String
        Get
            Return Me._添加人姓名
        End Get
        Set(ByVal value As String)
            Me._添加人姓名 = value
            Me.OnPropertyChanged("添加人姓名")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _添加人姓名 As String

    ''' <summary>
    ''' This is a plain string column with no length limit enforced on the client side.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 标题() As String
        Get
            Return Me._标题
        End Get
        Set(ByVal value As String)
            Me._标题 = value
            Me.OnPropertyChanged("标题")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _标题 As String

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 试题内容预览() As String
        Get
            Return Me._试题内容预览
        End Get
        Set(ByVal value As String)
            Me._试题内容预览 = value
            Me.OnPropertyChanged("试题内容预览")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _试题内容预览 As String

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 文理() As String
        Get
            Return Me._文理
        End Get
        Set(ByVal value As String)
            Me._文理 = value
            Me.OnPropertyChanged("文理")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _文理 As String

    ''' <summary>
    ''' This is the one reference-type array in the class, so it gets different treatment on read
    ''' than the other properties.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 试题内容() As Byte()
        Get
            ' A Nothing field is passed through as Nothing rather than as an empty array, so
            ' callers must check for Nothing before using Length.
            If (Not (Me._试题内容) Is Nothing) Then
                ' Clone returns a new array on each read, so changing the returned bytes never
                ' alters the stored content. Each Get allocates a copy, so repeated reads inside a
                ' loop should be hoisted into a local.
                Return CType(Me._试题内容.Clone(), Byte())
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As Byte())
            ' The setter stores the caller's array reference as is, with no copy. Later changes
            ' the caller makes to that same array are visible through this object and raise no
            ' PropertyChanged.
            Me._试题内容 = value
            Me.OnPropertyChanged("试题内容")
        End Set
    End Property
    ''' <summary>
    ''' This is the backing array for 试题内容. Code inside the class can read it without the copy the
    ''' getter makes.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _试题内容 As Byte()

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 文件名() As String
        Get
            Return Me._文件名
        End Get
        Set(ByVal value As String)
            Me._文件名 = value
            Me.OnPropertyChanged("文件名")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _文件名 As String

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 文件名类型() As String
        Get
            Return Me._文件名类型
        End Get
        Set(ByVal value As String)
            Me._文件名类型 = value
            Me.OnPropertyChanged("文件名类型")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _文件名类型 As String

    ''' <summary>
    ''' Nullable(Of Double) keeps "no value" (Nothing) separate from 0.0. For example, HasValue is
    ''' False for an empty column but True for an explicit 0.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 分数() As Global.System.Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Global.System.Nullable(Of Double))
            Me._分数 = value
            Me.OnPropertyChanged("分数")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _分数 As Global.System.Nullable(Of Double)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 所属试卷名() As String
        Get
            Return Me._所属试卷名
        End Get
        Set(ByVal value As String)
            Me._所属试卷名 = value
            Me.OnPropertyChanged("所属试卷名")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _所属试卷名 As String

    ''' <summary>
    ''' Nullable(Of Integer) lets an empty column stay Nothing instead of becoming 0. Arithmetic
    ''' such as x + 1 on a Nothing value gives Nothing, not 1.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 提取次数() As Global.System.Nullable(Of Integer)
        Get
            Return Me._提取次数
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me._提取次数 = value
            Me.OnPropertyChanged("提取次数")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _提取次数 As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' This date column is nullable in the same way as 添加日期, with the same HasValue check required
    ''' before reading Value.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 提取日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._提取日期
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me._提取日期 = value
            Me.OnPropertyChanged("提取日期")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _提取日期 As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' This string property follows the same store-then-notify pattern as OneselfID, but the class
    ''' does not mark it as a key.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 审核OneselfID() As String
        Get
            Return Me._审核OneselfID
        End Get
        Set(ByVal value As String)
            Me._审核OneselfID = value
            Me.OnPropertyChanged("审核OneselfID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _审核OneselfID As String

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me._审核用户 = value
            Me.OnPropertyChanged("审核用户")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _审核用户 As String

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 审核人姓名() As String
        Get
            Return Me._审核人姓名
        End Get
        Set(ByVal value As String)
            Me._审核人姓名 = value
            Me.OnPropertyChanged("审核人姓名")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _审核人姓名 As String

    ''' <summary>
    ''' This is a nullable date with the same Nothing handling as the other Date properties in this
    ''' class.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 审核日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me._审核日期 = value
            Me.OnPropertyChanged("审核日期")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _审核日期 As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' This nullable integer has no range check in the setter, so any Integer value, including
    ''' negatives, is accepted and stored.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 推荐程度() As Global.System.Nullable(Of Integer)
        Get
            Return Me._推荐程度
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me._推荐程度 = value
            Me.OnPropertyChanged("推荐程度")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _推荐程度 As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' Like 屏蔽标志 below, this nullable integer is stored exactly as assigned. The class does not
    ''' restrict it to particular values.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 选取标志() As Global.System.Nullable(Of Integer)
        Get
            Return Me._选取标志
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me._选取标志 = value
            Me.OnPropertyChanged("选取标志")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _选取标志 As Global.System.Nullable(Of Integer)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 屏蔽标志() As Global.System.Nullable(Of Integer)
        Get
            Return Me._屏蔽标志
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me._屏蔽标志 = value
            Me.OnPropertyChanged("屏蔽标志")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _屏蔽标志 As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' This is a nullable date following the same pattern. Nothing means the column had no value.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me._日期 = value
            Me.OnPropertyChanged("日期")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _日期 As Global.System.Nullable(Of Date)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 试题资料() As String
        Get
            Return Me._试题资料
        End Get
        Set(ByVal value As String)
            Me._试题资料 = value
            Me.OnPropertyChanged("试题资料")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _试题资料 As String

    ''' <summary>
    ''' This is a plain string column, stored without validation and followed by a change
    ''' notification.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me._知识点OneselfID = value
            Me.OnPropertyChanged("知识点OneselfID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _知识点OneselfID As String

    ''' <summary>
    ''' Any string, including Nothing or an empty string, is accepted here without checks.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 状态() As String
        Get
            Return Me._状态
        End Get
        Set(ByVal value As String)
            Me._状态 = value
            Me.OnPropertyChanged("状态")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _状态 As String

    ''' <summary>
    ''' Despite holding a yes/no style value, this property is typed as String. Comparisons
    ''' therefore need a string match rather than a Boolean test.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 是否免费() As String
        Get
            Return Me._是否免费
        End Get
        Set(ByVal value As String)
            Me._是否免费 = value
            Me.OnPropertyChanged("是否免费")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _是否免费 As String

    ''' <summary>
    ''' This nullable integer is the last column property. Nothing stays distinct from 0 in the same
    ''' way as for the other nullable integers.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 出售价格() As Global.System.Nullable(Of Integer)
        Get
            Return Me._出售价格
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me._出售价格 = value
            Me.OnPropertyChanged("出售价格")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _出售价格 As Global.System.Nullable(Of Integer)

#End Region

#Region "INotifyPropertyChanged"

    ''' <summary>
    ''' This event implements INotifyPropertyChanged. Subscribers receive this object as the sender
    ''' and the changed property's name in PropertyChangedEventArgs.PropertyName.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler _
        Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Every property setter routes its notification through this method. Being Protected
    ''' Overridable, it lets a subclass intercept or add to notifications for all properties in one
    ''' place.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' PropertyChangedEvent is the hidden delegate field Visual Basic generates for the event.
        ' Testing it first means no event arguments are allocated when nothing has subscribed.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' Handlers run synchronously on the thread that called the setter. An exception thrown
            ' by a handler therefore propagates back out of the property assignment.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub

#End Region

End Class
