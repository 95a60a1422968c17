Option Strict On
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Data.Services.Common


'''<summary>
'''There are no comments for 用户试题参考答案c4 in the schema.
'''</summary>
<EntitySet("用户试题参考答案c4"),  _
 DataServiceKey("OneselfID")>  _
Public Class 用户试题参考答案c4
    Inherits Object
    Implements INotifyPropertyChanged
    
    ''' <summary>
    ''' Client record for the 用户试题参考答案c4 entity set, keyed by OneselfID. Each public setter
    ''' first stores the value, then raises PropertyChanged with the property's own name, so
    ''' bound controls and change tracking see every assignment. Strings and arrays start as
    ''' Nothing, and every Nullable field starts without a value until it is set or loaded.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _OneselfID As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _试题OneselfID As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _编号 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户答案 As String
    
    ''' <summary>
    ''' The whole analysis file is held in memory as one array. It is only ever handed out to
    ''' callers as a copy.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户分析 As  _
        Byte()
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户分析文件名 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户分析文件类型 As String
    
    ''' <summary>
    ''' Nothing means no date was recorded. The Date fields in this class are all Nullable in
    ''' the same way.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户答题日期 As System.Nullable(Of Date)
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _参考答案 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _答案关键字 As String
    
    ''' <summary>
    ''' Holds any Int32 or no value. Neither this field nor its setter applies a range check, so
    ''' negative or very large values pass through unchanged.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _正确得分比 As System.Nullable(Of Global.System.Int32)
    
    ''' <summary>
    ''' 分数 and 得分 are Double with no rounding or range check. Nothing means no score, which is
    ''' distinct from a score of 0.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分数 As System.Nullable(Of Double)
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分析 As  _
        Byte()
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分析文件名 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分析文件类型 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _知识点OneselfID As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _得分 As System.Nullable(Of Double)
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _日期 As System.Nullable(Of Date)
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核用户OneselfID As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核用户 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核姓名 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核日期 As System.Nullable(Of Date)
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加OneselfID As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加用户 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加姓名 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加日期 As System.Nullable(Of Date)
    
    '''<summary>
    '''Create a new 用户试题参考答案c4 object.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function Create用户试题参考答案c4(ByVal oneselfID As String) As 用户试题参考答案c4
        ' Only the key is set; every other property stays Nothing or without a value. The
        ' OneselfID setter calls OnPropertyChanged, but a new object has no listeners yet, so
        ' nothing fires. The key is not validated, so Nothing or an empty string is accepted.
        Dim 用户试题参考答案c4 As 用户试题参考答案c4 = New 用户试题参考答案c4
        用户试题参考答案c4.OneselfID = oneselfID
        Return 用户试题参考答案c4
    End Function
    
    '''<summary>
    '''There are no comments for OneselfID in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set
            ' The field is written before the event, so handlers that read OneselfID see the
            ' new key. No check is made for Nothing, empty or duplicate keys here.
            Me._OneselfID = value
            ' This literal must equal the property name exactly, because listeners match
            ' changes by name. If the property is renamed and this string is not, listeners
            ' are still called but refresh nothing.
            Me.OnPropertyChanged("OneselfID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 试题OneselfID in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 试题OneselfID() As String
        Get
            Return Me._试题OneselfID
        End Get
        Set
            Me._试题OneselfID = value
            Me.OnPropertyChanged("试题OneselfID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 编号 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 编号() As String
        Get
            Return Me._编号
        End Get
        Set
            Me._编号 = value
            Me.OnPropertyChanged("编号")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 用户答案 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户答案() As String
        Get
            Return Me._用户答案
        End Get
        Set
            Me._用户答案 = value
            Me.OnPropertyChanged("用户答案")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 用户分析 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户分析() As  _
        Byte()
        Get
            ' Nothing is tested first because calling Clone on Nothing would throw
            ' NullReferenceException. A record without the file therefore reads back as
            ' Nothing rather than failing.
            If (Not (Me._用户分析) Is Nothing) Then
                ' Array.Clone returns a new array, so callers get a copy, not the stored
                ' bytes. Editing it leaves the record unchanged and raises no PropertyChanged.
                ' To change the content, assign a whole new array. For example, after b =
                ' r.用户分析 and b(0) = 7, r.用户分析(0) still holds its old value. CType is required
                ' because Clone returns Object and Option Strict forbids the implicit
                ' narrowing.
                Return CType(Me._用户分析.Clone,Byte())
            Else
                Return Nothing
            End If
        End Get
        Set
            ' The setter keeps the array it is given, not a copy. If the caller later writes
            ' into that same array, the stored bytes change without PropertyChanged firing.
            ' The getter's copy does not guard against this.
            Me._用户分析 = value
            Me.OnPropertyChanged("用户分析")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 用户分析文件名 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户分析文件名() As String
        Get
            Return Me._用户分析文件名
        End Get
        Set
            Me._用户分析文件名 = value
            Me.OnPropertyChanged("用户分析文件名")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 用户分析文件类型 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户分析文件类型() As String
        Get
            Return Me._用户分析文件类型
        End Get
        Set
            Me._用户分析文件类型 = value
            Me.OnPropertyChanged("用户分析文件类型")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 用户答题日期 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户答题日期() As System.Nullable(Of Date)
        Get
            Return Me._用户答题日期
        End Get
        Set
            Me._用户答题日期 = value
            Me.OnPropertyChanged("用户答题日期")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 参考答案 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 参考答案() As String
        Get
            Return Me._参考答案
        End Get
        Set
            Me._参考答案 = value
            Me.OnPropertyChanged("参考答案")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 答案关键字 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 答案关键字() As String
        Get
            Return Me._答案关键字
        End Get
        Set
            Me._答案关键字 = value
            Me.OnPropertyChanged("答案关键字")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 正确得分比 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 正确得分比() As System.Nullable(Of Global.System.Int32)
        Get
            Return Me._正确得分比
        End Get
        Set
            ' The event fires on every assignment, even when the new value equals the old one.
            ' A tracking collection listening here may therefore mark the record as modified
            ' although nothing differs.
            Me._正确得分比 = value
            Me.OnPropertyChanged("正确得分比")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 分数 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 分数() As System.Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set
            Me._分数 = value
            Me.OnPropertyChanged("分数")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 分析 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 分析() As  _
        Byte()
        Get
            If (Not (Me._分析) Is Nothing) Then
                ' Returns a copy, the same as 用户分析. Each read allocates a new array the size
                ' of the whole file, so read it once into a local rather than inside a loop.
                Return CType(Me._分析.Clone,Byte())
            Else
                Return Nothing
            End If
        End Get
        Set
            ' Stores the caller's array directly. Later writes through that reference change
            ' 分析 with no notification.
            Me._分析 = value
            Me.OnPropertyChanged("分析")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 分析文件名 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 分析文件名() As String
        Get
            Return Me._分析文件名
        End Get
        Set
            Me._分析文件名 = value
            Me.OnPropertyChanged("分析文件名")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 分析文件类型 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 分析文件类型() As String
        Get
            Return Me._分析文件类型
        End Get
        Set
            Me._分析文件类型 = value
            Me.OnPropertyChanged("分析文件类型")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 知识点OneselfID in the schema.
    '''</summary>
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
    
    '''<summary>
    '''There are no comments for 得分 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 得分() As System.Nullable(Of Double)
        Get
            Return Me._得分
        End Get
        Set
            Me._得分 = value
            Me.OnPropertyChanged("得分")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 日期 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 日期() As System.Nullable(Of Date)
        Get
            Return Me._日期
        End Get
        Set
            Me._日期 = value
            Me.OnPropertyChanged("日期")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 审核 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set
            Me._审核 = value
            Me.OnPropertyChanged("审核")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 审核用户OneselfID in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核用户OneselfID() As String
        Get
            Return Me._审核用户OneselfID
        End Get
        Set
            Me._审核用户OneselfID = value
            Me.OnPropertyChanged("审核用户OneselfID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 审核用户 in the schema.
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
    '''There are no comments for 审核姓名 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核姓名() As String
        Get
            Return Me._审核姓名
        End Get
        Set
            Me._审核姓名 = value
            Me.OnPropertyChanged("审核姓名")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 审核日期 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核日期() As System.Nullable(Of Date)
        Get
            Return Me._审核日期
        End Get
        Set
            Me._审核日期 = value
            Me.OnPropertyChanged("审核日期")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 添加OneselfID in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set
            Me._添加OneselfID = value
            Me.OnPropertyChanged("添加OneselfID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 添加用户 in the schema.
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
    '''There are no comments for 添加姓名 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加姓名() As String
        Get
            Return Me._添加姓名
        End Get
        Set
            Me._添加姓名 = value
            Me.OnPropertyChanged("添加姓名")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 添加日期 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加日期() As System.Nullable(Of Date)
        Get
            Return Me._添加日期
        End Get
        Set
            Me._添加日期 = value
            Me.OnPropertyChanged("添加日期")
        End Set
    End Property
    
    ''' <summary>
    ''' Handlers attached here receive the record as sender and the changed property's name in
    ''' PropertyChangedEventArgs.PropertyName.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    '''<summary>
    '''Raises the PropertyChanged event.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' PropertyChangedEvent is the backing delegate Visual Basic creates for the
        ' PropertyChanged event. It is Nothing while no handler is attached, and in that case
        ' no PropertyChangedEventArgs is allocated.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' Handlers run synchronously on the thread that called the setter, before the
            ' setter returns. If a handler throws, the exception leaves the setter with the
            ' field already changed.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class

'''<summary>
'''There are no comments for 用户试题参考答案c5 in the schema.
'''</summary>
<EntitySet("用户试题参考答案c5"),  _
 DataServiceKey("OneselfID")>  _
Public Class 用户试题参考答案c5
    Inherits Object
    Implements INotifyPropertyChanged
    
    ''' <summary>
    ''' Client record for the 用户试题参考答案c5 entity set, keyed by OneselfID. Its members and
    ''' behaviour match the c4 class, but the two types share no base and map to different sets.
    ''' A change made to one is not carried over to the other, and instances of one cannot stand
    ''' in for the other.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _OneselfID As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _试题OneselfID As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _编号 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户答案 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户分析 As  _
        Byte()
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户分析文件名 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户分析文件类型 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户答题日期 As System.Nullable(Of Date)
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _参考答案 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _答案关键字 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _正确得分比 As System.Nullable(Of Global.System.Int32)
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分数 As System.Nullable(Of Double)
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分析 As  _
        Byte()
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分析文件名 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分析文件类型 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _知识点OneselfID As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _得分 As System.Nullable(Of Double)
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _日期 As System.Nullable(Of Date)
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核用户OneselfID As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核用户 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核姓名 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核日期 As System.Nullable(Of Date)
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加OneselfID As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加用户 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加姓名 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加日期 As System.Nullable(Of Date)
    
    '''<summary>
    '''Create a new 用户试题参考答案c5 object.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function Create用户试题参考答案c5(ByVal oneselfID As String) As 用户试题参考答案c5
        ' Only OneselfID is assigned. No listener can be attached yet, so the setter's
        ' PropertyChanged call reaches nobody.
        Dim 用户试题参考答案c5 As 用户试题参考答案c5 = New 用户试题参考答案c5
        用户试题参考答案c5.OneselfID = oneselfID
        Return 用户试题参考答案c5
    End Function
    
    '''<summary>
    '''There are no comments for OneselfID in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set
            Me._OneselfID = value
            ' Must match the property name exactly for listeners that match changes by name.
            ' The field is already updated when the event is raised.
            Me.OnPropertyChanged("OneselfID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 试题OneselfID in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 试题OneselfID() As String
        Get
            Return Me._试题OneselfID
        End Get
        Set
            Me._试题OneselfID = value
            Me.OnPropertyChanged("试题OneselfID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 编号 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 编号() As String
        Get
            Return Me._编号
        End Get
        Set
            Me._编号 = value
            Me.OnPropertyChanged("编号")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 用户答案 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户答案() As String
        Get
            Return Me._用户答案
        End Get
        Set
            Me._用户答案 = value
            Me.OnPropertyChanged("用户答案")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 用户分析 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户分析() As  _
        Byte()
        Get
            ' This guard keeps Clone from being called on Nothing. An absent file reads back
            ' as Nothing.
            If (Not (Me._用户分析) Is Nothing) Then
                ' Returns a copy, so editing the result never reaches this record. Assign a
                ' new array to change the content. CType is needed because Clone returns
                ' Object under Option Strict.
                Return CType(Me._用户分析.Clone,Byte())
            Else
                Return Nothing
            End If
        End Get
        Set
            ' The caller's array is kept as is. Writes made through it afterwards change the
            ' stored bytes without raising PropertyChanged.
            Me._用户分析 = value
            Me.OnPropertyChanged("用户分析")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 用户分析文件名 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户分析文件名() As String
        Get
            Return Me._用户分析文件名
        End Get
        Set
            Me._用户分析文件名 = value
            Me.OnPropertyChanged("用户分析文件名")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 用户分析文件类型 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户分析文件类型() As String
        Get
            Return Me._用户分析文件类型
        End Get
        Set
            Me._用户分析文件类型 = value
            Me.OnPropertyChanged("用户分析文件类型")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 用户答题日期 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户答题日期() As System.Nullable(Of Date)
        Get
            Return Me._用户答题日期
        End Get
        Set
            Me._用户答题日期 = value
            Me.OnPropertyChanged("用户答题日期")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 参考答案 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 参考答案() As String
        Get
            Return Me._参考答案
        End Get
        Set
            Me._参考答案 = value
            Me.OnPropertyChanged("参考答案")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 答案关键字 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 答案关键字() As String
        Get
            Return Me._答案关键字
        End Get
        Set
            Me._答案关键字 = value
            Me.OnPropertyChanged("答案关键字")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 正确得分比 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 正确得分比() As System.Nullable(Of Global.System.Int32)
        Get
            Return Me._正确得分比
        End Get
        Set
            ' Like every setter here, this raises PropertyChanged even when the value is
            ' unchanged.
            Me._正确得分比 = value
            Me.OnPropertyChanged("正确得分比")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 分数 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 分数() As System.Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set
            Me._分数 = value
            Me.OnPropertyChanged("分数")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 分析 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 分析() As  _
        Byte()
        Get
            If (Not (Me._分析) Is Nothing) Then
                ' Returns a copy, the same as 分析 in the c4 class. A Nothing field returns
                ' Nothing instead of calling Clone on it.
                Return CType(Me._分析.Clone,Byte())
            Else
                Return Nothing
            End If
        End Get
        Set
            ' Stores the given array without copying it, so it remains shared with the caller.
            Me._分析 = value
            Me.OnPropertyChanged("分析")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 分析文件名 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 分析文件名() As String
        Get
            Return Me._分析文件名
        End Get
        Set
            Me._分析文件名 = value
            Me.OnPropertyChanged("分析文件名")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 分析文件类型 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 分析文件类型() As String
        Get
            Return Me._分析文件类型
        End Get
        Set
            Me._分析文件类型 = value
            Me.OnPropertyChanged("分析文件类型")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 知识点OneselfID in the schema.
    '''</summary>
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
    
    '''<summary>
    '''There are no comments for 得分 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 得分() As System.Nullable(Of Double)
        Get
            Return Me._得分
        End Get
        Set
            Me._得分 = value
            Me.OnPropertyChanged("得分")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 日期 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 日期() As System.Nullable(Of Date)
        Get
            Return Me._日期
        End Get
        Set
            Me._日期 = value
            Me.OnPropertyChanged("日期")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 审核 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set
            Me._审核 = value
            Me.OnPropertyChanged("审核")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 审核用户OneselfID in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核用户OneselfID() As String
        Get
            Return Me._审核用户OneselfID
        End Get
        Set
            Me._审核用户OneselfID = value
            Me.OnPropertyChanged("审核用户OneselfID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 审核用户 in the schema.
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
    '''There are no comments for 审核姓名 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核姓名() As String
        Get
            Return Me._审核姓名
        End Get
        Set
            Me._审核姓名 = value
            Me.OnPropertyChanged("审核姓名")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 审核日期 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核日期() As System.Nullable(Of Date)
        Get
            Return Me._审核日期
        End Get
        Set
            Me._审核日期 = value
            Me.OnPropertyChanged("审核日期")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 添加OneselfID in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set
            Me._添加OneselfID = value
            Me.OnPropertyChanged("添加OneselfID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 添加用户 in the schema.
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
    '''There are no comments for 添加姓名 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加姓名() As String
        Get
            Return Me._添加姓名
        End Get
        Set
            Me._添加姓名 = value
            Me.OnPropertyChanged("添加姓名")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for 添加日期 in the schema.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加日期() As System.Nullable(Of Date)
        Get
            Return Me._添加日期
        End Get
        Set
            Me._添加日期 = value
            Me.OnPropertyChanged("添加日期")
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    '''<summary>
    '''Raises the PropertyChanged event.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' No PropertyChangedEventArgs is created while no handler is attached.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' Handlers run inside the setter on the caller's thread. An exception in one
            ' propagates out of the setter after the field has changed.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class
