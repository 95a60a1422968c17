Imports System.ComponentModel
Imports System.Data.Services.Client

''' <summary>
''' The entity set name must match the set the service exposes. OneselfID is the key the data
''' service client uses to address and identify this entry, so renaming the set string or the
''' OneselfID property breaks that mapping.
''' </summary>
<Global.System.Data.Services.Common.EntitySetAttribute("用户试题库c6"), _
 Global.System.Data.Services.Common.DataServiceKeyAttribute("OneselfID")> _
Public Class 用户试题库c6
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' The backing fields start at their type defaults. String and Byte() fields start as Nothing,
    ''' and Nullable fields start with HasValue False. Only Create or a property setter changes
    ''' them, and the class holds no second copy of any value.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _OneselfID As String
    ''' <summary>
    ''' Besides the key, this is the only field that Create fills in. An object built by Create
    ''' therefore has exactly these two values set, and every other field stays at its default.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _试题分类OneselfID As String
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _添加人OneselfID As String
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _题型 As String
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _难度 As String
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _适用级别 As String
    ''' <summary>
    ''' As a Nullable(Of Date), a missing date reads back with HasValue False. Reading .Value on it
    ''' throws InvalidOperationException, so callers test HasValue or use GetValueOrDefault first.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _添加日期 As Global.System.Nullable(Of Date)
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _添加用户 As String
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _添加人姓名 As String
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _标题 As String
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _试题内容预览 As String
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _文理 As String
    ''' <summary>
    ''' This is the only field that holds a mutable reference type. That is why its property copies
    ''' on read and the others do not.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _试题内容() As Byte
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _文件名 As String
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _文件名类型 As String
    ''' <summary>
    ''' Nullable(Of Double) keeps "no value" apart from 0.0. The Nullable integer and date fields
    ''' keep a missing value apart from 0 or a default date in the same way.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _分数 As Global.System.Nullable(Of Double)
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _所属试卷名 As String
    ''' <summary>
    ''' Like every field here, this count changes only through its setter. Nothing in this class
    ''' increments it or sets it as a side effect of another property.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _提取次数 As Global.System.Nullable(Of Integer)
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _提取日期 As Global.System.Nullable(Of Date)
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _审核OneselfID As String
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _审核用户 As String
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _审核人姓名 As String
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _审核日期 As Global.System.Nullable(Of Date)
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _推荐程度 As Global.System.Nullable(Of Integer)
    ''' <summary>
    ''' Both flag fields are Nullable(Of Integer), so each can be without a value, 0, or any other
    ''' integer. The class does not restrict them to a set of values.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _选取标志 As Global.System.Nullable(Of Integer)
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _屏蔽标志 As Global.System.Nullable(Of Integer)
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _日期 As Global.System.Nullable(Of Date)
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _试题资料 As String
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _知识点OneselfID As String
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _状态 As String
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _是否免费 As String
    ''' <summary>
    ''' Nothing here means no price is set, which is distinct from a price of 0.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _出售价格 As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' Create assigns through the two properties, so each assignment calls OnPropertyChanged. On an
    ''' object that was just built, no handler can be attached yet, so PropertyChangedEvent is
    ''' Nothing and neither call raises anything. Neither argument is checked: Nothing or an empty
    ''' string is stored as given.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Shared Function Create用户试题库c6(ByVal oneselfID As String, ByVal 试题分类OneselfID As String) As 用户试题库c6
        ' The local variable has the same name as the class. Inside this function that name refers
        ' to the local, so the next two lines set instance properties on the new object rather
        ' than reaching any Shared member.
        Dim 用户试题库c6 As 用户试题库c6 = New 用户试题库c6()
        用户试题库c6.OneselfID = oneselfID
        用户试题库c6.试题分类OneselfID = 试题分类OneselfID
        ' Worked trace: Create用户试题库c6("A1", "K7") returns an object with OneselfID "A1" and
        ' 试题分类OneselfID "K7". Its 试题内容 is Nothing, and 出售价格 and every other Nullable property have
        ' HasValue False.
        Return 用户试题库c6
    End Function

    ''' <summary>
    ''' DataServiceKeyAttribute names this property, so the client takes the entry's identity from
    ''' its value. The setter accepts any string, including Nothing, and does not compare it with
    ''' the key it replaces.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property OneselfID() As String
        Get
            ' Strings are immutable, so returning the field itself lets no caller alter the stored
            ' key through the returned value. That is why only the byte array property needs a
            ' copy.
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            Me._OneselfID = value
            ' Every setter stores the field before raising the event, so handlers that read
            ' the property back see the new value. The event is raised even when the new value
            ' equals the old one.
            Me.OnPropertyChanged("OneselfID")
        End Set
    End Property

    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 试题分类OneselfID() As String
        Get
            ' The getter returns whatever the last setter or Create stored, with no fallback. An
            ' object made with New and never assigned returns Nothing here.
            Return Me._试题分类OneselfID
        End Get
        Set(ByVal value As String)
            Me._试题分类OneselfID = value
            Me.OnPropertyChanged("试题分类OneselfID")
        End Set
    End Property

    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 添加人OneselfID() As String
        Get
            Return Me._添加人OneselfID
        End Get
        Set(ByVal value As String)
            Me._添加人OneselfID = value
            Me.OnPropertyChanged("添加人OneselfID")
        End Set
    End Property

    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 题型() As String
        Get
            Return Me._题型
        End Get
        Set(ByVal value As String)
            ' The value is stored exactly as passed in. It is not trimmed, its case is not
            ' changed, and it is not checked against a list of allowed entries, so any text or
            ' Nothing is kept.
            Me._题型 = value
            Me.OnPropertyChanged("题型")
        End Set
    End Property

    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 难度() As String
        Get
            Return Me._难度
        End Get
        Set(ByVal value As String)
            Me._难度 = value
            Me.OnPropertyChanged("难度")
        End Set
    End Property

    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 适用级别() As String
        Get
            Return Me._适用级别
        End Get
        Set(ByVal value As String)
            Me._适用级别 = value
            Me.OnPropertyChanged("适用级别")
        End Set
    End Property

    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 添加日期() As Global.System.Nullable(Of Date)
        Get
            ' Nullable(Of Date) is a structure, so the getter hands back a copy. Changing the
            ' returned value does not touch the stored field; only a call to the setter does.
            Return Me._添加日期
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ' Assigning Nothing clears the date, leaving HasValue False. The event still fires
            ' with the name "添加日期" afterwards, so listeners also see a clearing as a change.
            Me._添加日期 = value
            Me.OnPropertyChanged("添加日期")
        End Set
    End Property

    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me._添加用户 = value
            Me.OnPropertyChanged("添加用户")
        End Set
    End Property

    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 添加人姓名() As String
        Get
            Return Me._添加人姓名
        End Get
        Set(ByVal value As String)
            Me._添加人姓名 = value
            Me.OnPropertyChanged("添加人姓名")
        End Set
    End Property

    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 标题() As String
        Get
            Return Me._标题
        End Get
        Set(ByVal value As String)
            Me._标题 = value
            Me.OnPropertyChanged("标题")
        End Set
    End Property

    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 试题内容预览() As String
        Get
            Return Me._试题内容预览
        End Get
        Set(ByVal value As String)
            Me._试题内容预览 = value
            Me.OnPropertyChanged("试题内容预览")
        End Set
    End Property

    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 文理() As String
        Get
            Return Me._文理
        End Get
        Set(ByVal value As String)
            Me._文理 = value
            Me.OnPropertyChanged("文理")
        End Set
    End Property

    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 试题内容() As Byte()
        Get
            ' The getter returns a copy made by Clone, so a caller that edits the returned
            ' array does not change the stored content. Each read allocates a new array as
            ' long as the content: 2 MB of content means 2 MB copied on every read.
            If (Me._试题内容 IsNot Nothing) Then
                ' Clone returns Object, so CType converts the result back to Byte(). Because Byte
                ' is a value type, the shallow copy that Clone makes is a complete copy. Example:
                ' with {1, 2, 3} stored, a caller sets element 0 of the returned array to 9, and
                ' the next read still returns {1, 2, 3}.
                Return CType(Me._试题内容.Clone, Byte())
            Else
                ' Missing content stays Nothing rather than becoming an empty array, so
                ' callers must check for Nothing before reading Length.
                Return Nothing
            End If
        End Get
        Set(ByVal value As Byte())
            ' The setter keeps the passed array itself, not a copy. Later writes into that
            ' array by the caller change the stored content, and no PropertyChanged is raised
            ' for them.
            Me._试题内容 = value
            ' The new reference is not compared with the old one before raising. Passing in the
            ' very same array again still raises PropertyChanged for 试题内容, and so does passing
            ' Nothing to clear the content.
            Me.OnPropertyChanged("试题内容")
        End Set
    End Property

    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 文件名() As String
        Get
            Return Me._文件名
        End Get
        Set(ByVal value As String)
            Me._文件名 = value
            ' 文件名 and 文件名类型 are separate strings with separate setters. Setting one does not
            ' change or check the other, so they can disagree until both are assigned.
            Me.OnPropertyChanged("文件名")
        End Set
    End Property

    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 文件名类型() As String
        Get
            Return Me._文件名类型
        End Get
        Set(ByVal value As String)
            Me._文件名类型 = value
            Me.OnPropertyChanged("文件名类型")
        End Set
    End Property

    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 分数() As Global.System.Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Global.System.Nullable(Of Double))
            ' The Double is stored as given, with no rounding and no range check. A negative value
            ' or a fractional value such as 2.5 is accepted and read back unchanged.
            Me._分数 = value
            Me.OnPropertyChanged("分数")
        End Set
    End Property

    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 所属试卷名() As String
        Get
            Return Me._所属试卷名
        End Get
        Set(ByVal value As String)
            Me._所属试卷名 = value
            Me.OnPropertyChanged("所属试卷名")
        End Set
    End Property

    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 提取次数() As Global.System.Nullable(Of Integer)
        Get
            Return Me._提取次数
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ' Setting Nothing and setting 0 leave different stored states: HasValue False in the
            ' first case, and HasValue True with value 0 in the second. Both raise the same event
            ' name, so a handler must read the property to tell them apart.
            Me._提取次数 = value
            Me.OnPropertyChanged("提取次数")
        End Set
    End Property

    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 提取日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._提取日期
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me._提取日期 = value
            Me.OnPropertyChanged("提取日期")
        End Set
    End Property

    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 审核OneselfID() As String
        Get
            Return Me._审核OneselfID
        End Get
        Set(ByVal value As String)
            Me._审核OneselfID = value
            ' The 审核 properties each have their own setter, and none of them sets the others.
            ' Assigning 审核OneselfID leaves 审核用户, 审核人姓名 and 审核日期 as they were.
            Me.OnPropertyChanged("审核OneselfID")
        End Set
    End Property

    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me._审核用户 = value
            Me.OnPropertyChanged("审核用户")
        End Set
    End Property

    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 审核人姓名() As String
        Get
            Return Me._审核人姓名
        End Get
        Set(ByVal value As String)
            Me._审核人姓名 = value
            Me.OnPropertyChanged("审核人姓名")
        End Set
    End Property

    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 审核日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me._审核日期 = value
            Me.OnPropertyChanged("审核日期")
        End Set
    End Property

    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 推荐程度() As Global.System.Nullable(Of Integer)
        Get
            Return Me._推荐程度
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ' Any Integer from Integer.MinValue to Integer.MaxValue is accepted. The class applies
            ' no scale or bound to this value.
            Me._推荐程度 = value
            Me.OnPropertyChanged("推荐程度")
        End Set
    End Property

    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 选取标志() As Global.System.Nullable(Of Integer)
        Get
            Return Me._选取标志
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me._选取标志 = value
            Me.OnPropertyChanged("选取标志")
        End Set
    End Property

    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 屏蔽标志() As Global.System.Nullable(Of Integer)
        Get
            Return Me._屏蔽标志
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me._屏蔽标志 = value
            Me.OnPropertyChanged("屏蔽标志")
        End Set
    End Property

    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ' This date is independent of 添加日期, 提取日期 and 审核日期. Setting it updates none of them,
            ' and none of their setters updates it.
            Me._日期 = value
            Me.OnPropertyChanged("日期")
        End Set
    End Property

    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 试题资料() As String
        Get
            Return Me._试题资料
        End Get
        Set(ByVal value As String)
            Me._试题资料 = value
            Me.OnPropertyChanged("试题资料")
        End Set
    End Property

    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me._知识点OneselfID = value
            Me.OnPropertyChanged("知识点OneselfID")
        End Set
    End Property

    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 状态() As String
        Get
            Return Me._状态
        End Get
        Set(ByVal value As String)
            ' 状态 is free text. The class keeps no list of allowed states and enforces no order in
            ' which states may follow one another.
            Me._状态 = value
            Me.OnPropertyChanged("状态")
        End Set
    End Property

    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 是否免费() As String
        Get
            Return Me._是否免费
        End Get
        Set(ByVal value As String)
            Me._是否免费 = value
            ' 是否免费 is a String, not a Boolean, so any text is accepted. The class does not link it
            ' to 出售价格, and either can be set without the other changing.
            Me.OnPropertyChanged("是否免费")
        End Set
    End Property

    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property 出售价格() As Global.System.Nullable(Of Integer)
        Get
            Return Me._出售价格
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ' After this assignment, New Nullable(Of Integer)() or Nothing leaves HasValue False,
            ' while 0 leaves HasValue True with value 0. Each assignment raises PropertyChanged
            ' with the name "出售价格".
            Me._出售价格 = value
            Me.OnPropertyChanged("出售价格")
        End Set
    End Property

    ''' <summary>
    ''' Listeners such as a DataServiceCollection rely on this event to learn that a value
    ''' changed. A property whose setter skipped OnPropertyChanged would change without any
    ''' listener noticing.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' 引发 PropertyChanged 事件。
    ''' </summary>
    ''' <param name="property">已更改的属性的名称。</param>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' PropertyChangedEvent is the field VB declares behind the PropertyChanged event. It
        ' is Nothing while no handler is attached, and then no event args object is allocated.
        If PropertyChangedEvent IsNot Nothing Then
            ' Handlers receive the name passed in by the setter, so each setter's string must
            ' stay equal to its property name. After a rename that leaves the string behind, a
            ' handler that looks up a property by this name finds nothing.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
        End If
    End Sub

End Class
