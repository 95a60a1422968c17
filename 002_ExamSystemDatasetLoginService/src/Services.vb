' Two client-side entity types, 用户试题参考答案c6 and 用户试题参考答案c7, have the same members and are mapped by
' the WCF Data Services client attributes to the entity sets of those names, each keyed by
' OneselfID. Each property is backed by one private field. Every setter writes its field and then
' calls OnPropertyChanged with the property's name as a literal string, which raises
' INotifyPropertyChanged.PropertyChanged for any listeners. The two byte-array properties return a
' copy when read but store the caller's own array when written. The shared Create function returns
' an instance with only its key assigned. The two types share no fields or events, so a change to
' an object of one type never notifies listeners of the other.
Imports System.Data.Services.Common
<Global.System.Data.Services.Common.EntitySetAttribute("用户试题参考答案c6"), Global.System.Data.Services.Common.DataServiceKeyAttribute("OneselfID")>  _
Partial Public Class 用户试题参考答案c6
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backs the key property. The DataServiceKeyAttribute on the class names OneselfID as the key,
    ''' so the data service client identifies each 用户试题参考答案c6 object by this value. Like every
    ''' string field here, it starts as Nothing until something assigns it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _OneselfID As String
    
    ''' <summary>
    ''' Each string field accepts any value, including Nothing and the empty string. No setter in
    ''' this type trims, validates or checks the value against another row.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _试题OneselfID As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _编号 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户答案 As String
    
    ''' <summary>
    ''' These bytes and the 用户分析文件名 and 用户分析文件类型 strings below are three independent fields. Setting
    ''' one never clears or updates the other two, so callers must keep them consistent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户分析() As Byte
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户分析文件名 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户分析文件类型 As String
    
    ''' <summary>
    ''' Dates and numbers are Nullable so that Nothing can mean "no value". On a fresh instance
    ''' HasValue is False for each of them, rather than holding DateTime.MinValue or zero.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户答题日期 As Global.System.Nullable(Of Date)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _参考答案 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _答案关键字 As String
    
    ''' <summary>
    ''' 正确得分比 holds a nullable Integer, while 分数 and 得分 hold nullable Doubles. No range is enforced,
    ''' so a negative value is stored as given.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _正确得分比 As Global.System.Nullable(Of Integer)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分数 As Global.System.Nullable(Of Double)
    
    ''' <summary>
    ''' Independent of _用户分析, even though it has the same shape and the same copy-on-read getter
    ''' below.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分析() As Byte
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分析文件名 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分析文件类型 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _知识点OneselfID As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _得分 As Global.System.Nullable(Of Double)
    
    ''' <summary>
    ''' 日期 and the other date fields are unrelated to each other in this type. No ordering between
    ''' them is checked when any of them is set.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _日期 As Global.System.Nullable(Of Date)
    
    ''' <summary>
    ''' 审核 and the three 审核用户 or 审核姓名 fields are set one at a time. Setting one does not fill or
    ''' clear the others.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核用户OneselfID As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核用户 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核姓名 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核日期 As Global.System.Nullable(Of Date)
    
    ''' <summary>
    ''' The 添加 fields work like the 审核 group. Each has its own setter and notification, and no field
    ''' is derived from another.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加OneselfID As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加用户 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加姓名 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加日期 As Global.System.Nullable(Of Date)
    
    ''' <summary>
    ''' Returns an entity whose OneselfID is set and whose other fields keep their defaults: Nothing
    ''' for strings and arrays, and no value for the nullables. A Nothing or repeated oneselfID is
    ''' not rejected here.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function Create用户试题参考答案c6(ByVal oneselfID As String) As 用户试题参考答案c6
        Dim ___用户试题参考答案c6 As 用户试题参考答案c6 = New 用户试题参考答案c6()
        ' The key is assigned through the property rather than the field, so OnPropertyChanged
        ' runs. On a brand-new object no handler is attached yet, so no event reaches anyone. An
        ' override of OnPropertyChanged in a derived class would still run for this assignment.
        ___用户试题参考答案c6.OneselfID = oneselfID
        Return ___用户试题参考答案c6
    End Function
    
    ''' <summary>
    ''' The setter lets the key change at any time and notifies just like the other properties.
    ''' Nothing here stops a caller from overwriting it after the object is in use.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set
            ' The field is written before the notification. That way a handler that reads
            ' OneselfID inside PropertyChanged sees the new value. If these two lines were
            ' swapped, handlers would read the old value.
            Me._OneselfID = value
            Me.OnPropertyChanged("OneselfID")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 试题OneselfID() As String
        Get
            Return Me._试题OneselfID
        End Get
        Set
            Me._试题OneselfID = value
            Me.OnPropertyChanged("试题OneselfID")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 编号() As String
        Get
            Return Me._编号
        End Get
        Set
            ' The setter does not compare the new value with the old one, so the event fires on
            ' every assignment. For example, setting 编号 to the same string twice raises two
            ' PropertyChanged events with the name 编号.
            Me._编号 = value
            Me.OnPropertyChanged("编号")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户答案() As String
        Get
            Return Me._用户答案
        End Get
        Set
            Me._用户答案 = value
            Me.OnPropertyChanged("用户答案")
        End Set
    End Property
    
    ''' <summary>
    ''' The getter hands out a copy so that callers cannot change the stored bytes through the
    ''' returned array.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户分析() As Byte()
        Get
            If (Not (Me._用户分析) Is Nothing) Then
                ' Clone on a Byte array makes a new array with the same bytes. Editing the
                ' returned array therefore leaves the entity unchanged and raises no event. Each
                ' read allocates a fresh copy: reading a 1,000,000-byte value ten times in a loop
                ' creates ten separate 1,000,000-byte arrays.
                Return CType(Me._用户分析.Clone,Byte())
            Else
                ' A stored Nothing reads back as Nothing, not as an empty array. A stored
                ' zero-length array reads back as a new zero-length array.
                Return Nothing
            End If
        End Get
        Set
            ' Unlike the getter, the setter keeps the caller's array itself without copying. If
            ' the caller later changes bytes in that array, the entity's data changes too, and no
            ' PropertyChanged event is raised.
            Me._用户分析 = value
            Me.OnPropertyChanged("用户分析")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户分析文件名() As String
        Get
            Return Me._用户分析文件名
        End Get
        Set
            Me._用户分析文件名 = value
            Me.OnPropertyChanged("用户分析文件名")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户分析文件类型() As String
        Get
            Return Me._用户分析文件类型
        End Get
        Set
            Me._用户分析文件类型 = value
            Me.OnPropertyChanged("用户分析文件类型")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户答题日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._用户答题日期
        End Get
        Set
            ' Assigning Nothing stores a Nullable with HasValue False. A Date is stored exactly as
            ' given, and its Kind is not converted.
            Me._用户答题日期 = value
            Me.OnPropertyChanged("用户答题日期")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 参考答案() As String
        Get
            Return Me._参考答案
        End Get
        Set
            Me._参考答案 = value
            Me.OnPropertyChanged("参考答案")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 答案关键字() As String
        Get
            Return Me._答案关键字
        End Get
        Set
            Me._答案关键字 = value
            Me.OnPropertyChanged("答案关键字")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 正确得分比() As Global.System.Nullable(Of Integer)
        Get
            Return Me._正确得分比
        End Get
        Set
            ' Any Integer is accepted, including negatives and zero. A notification follows even
            ' when the value is unchanged.
            Me._正确得分比 = value
            Me.OnPropertyChanged("正确得分比")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 分数() As Global.System.Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set
            ' 分数 and 得分 are each stored exactly as assigned. Neither is computed from the other or
            ' from 正确得分比 anywhere in this type, so updating one leaves the others stale unless the
            ' caller sets them too.
            Me._分数 = value
            Me.OnPropertyChanged("分数")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 分析() As Byte()
        Get
            ' This works the same way as 用户分析: a read returns a Clone, and a stored Nothing
            ' returns Nothing.
            If (Not (Me._分析) Is Nothing) Then
                Return CType(Me._分析.Clone,Byte())
            Else
                Return Nothing
            End If
        End Get
        Set
            ' The caller's array reference is kept as it is, so later edits made through that
            ' reference bypass PropertyChanged.
            Me._分析 = value
            Me.OnPropertyChanged("分析")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 分析文件名() As String
        Get
            Return Me._分析文件名
        End Get
        Set
            Me._分析文件名 = value
            Me.OnPropertyChanged("分析文件名")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 分析文件类型() As String
        Get
            Return Me._分析文件类型
        End Get
        Set
            Me._分析文件类型 = value
            Me.OnPropertyChanged("分析文件类型")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set
            ' The string is stored as given, and it is not checked against any key in another
            ' entity set.
            Me._知识点OneselfID = value
            Me.OnPropertyChanged("知识点OneselfID")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 得分() As Global.System.Nullable(Of Double)
        Get
            Return Me._得分
        End Get
        Set
            Me._得分 = value
            Me.OnPropertyChanged("得分")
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
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set
            ' Writing 审核 does not touch 审核日期 or the 审核用户 fields. Each one must be set separately
            ' and raises its own event.
            Me._审核 = value
            Me.OnPropertyChanged("审核")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核用户OneselfID() As String
        Get
            Return Me._审核用户OneselfID
        End Get
        Set
            Me._审核用户OneselfID = value
            Me.OnPropertyChanged("审核用户OneselfID")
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
    Public Property 审核姓名() As String
        Get
            Return Me._审核姓名
        End Get
        Set
            Me._审核姓名 = value
            Me.OnPropertyChanged("审核姓名")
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
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set
            Me._添加OneselfID = value
            Me.OnPropertyChanged("添加OneselfID")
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
    Public Property 添加姓名() As String
        Get
            Return Me._添加姓名
        End Get
        Set
            Me._添加姓名 = value
            Me.OnPropertyChanged("添加姓名")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._添加日期
        End Get
        Set
            ' This is the last property setter. It follows the same write-then-notify order as the
            ' others, so a handler sees the new 添加日期.
            Me._添加日期 = value
            Me.OnPropertyChanged("添加日期")
        End Set
    End Property
    
    ''' <summary>
    ''' Implements INotifyPropertyChanged. VB backs this event with a hidden delegate field named
    ''' PropertyChangedEvent, which OnPropertyChanged tests before raising.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises PropertyChanged with this object as the sender and the given name. Every setter
    ''' passes its own property name as a string literal. If a property is renamed and its literal
    ''' is not changed, listeners that match on the old name stop reacting. The method is
    ''' Overridable, so a derived class can add work on each change.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' With no subscribers the delegate field is Nothing, so nothing is raised. That is the
        ' state right after construction and during Create.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class

<Global.System.Data.Services.Common.EntitySetAttribute("用户试题参考答案c7"), Global.System.Data.Services.Common.DataServiceKeyAttribute("OneselfID")>  _
Partial Public Class 用户试题参考答案c7
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' 用户试题参考答案c7 has the same field layout as 用户试题参考答案c6 but maps to its own entity set. Nothing
    ''' in either type copies values from one to the other.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _OneselfID As String
    
    ''' <summary>
    ''' These are foreign-looking string fields, but they are plain strings with no check that the
    ''' target row exists, just as in the c6 type.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _试题OneselfID As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _编号 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户答案 As String
    
    ''' <summary>
    ''' These bytes and the two 用户分析 file strings below are separate fields. A caller that replaces
    ''' the bytes must update the name and type strings separately.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户分析() As Byte
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户分析文件名 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户分析文件类型 As String
    
    ''' <summary>
    ''' A fresh c7 object has no value in any Nullable field. Reading .Value before assigning one
    ''' throws InvalidOperationException, so callers should test HasValue first.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户答题日期 As Global.System.Nullable(Of Date)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _参考答案 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _答案关键字 As String
    
    ''' <summary>
    ''' The Integer and Double kinds match the c6 fields exactly. No limits are applied on
    ''' assignment.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _正确得分比 As Global.System.Nullable(Of Integer)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分数 As Global.System.Nullable(Of Double)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分析() As Byte
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分析文件名 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分析文件类型 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _知识点OneselfID As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _得分 As Global.System.Nullable(Of Double)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _日期 As Global.System.Nullable(Of Date)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核用户OneselfID As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核用户 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核姓名 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核日期 As Global.System.Nullable(Of Date)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加OneselfID As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加用户 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加姓名 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加日期 As Global.System.Nullable(Of Date)
    
    ''' <summary>
    ''' Builds a c7 entity with only its key filled in. Because no handler exists yet, the
    ''' notification raised by the OneselfID setter goes nowhere.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function Create用户试题参考答案c7(ByVal oneselfID As String) As 用户试题参考答案c7
        Dim ___用户试题参考答案c7 As 用户试题参考答案c7 = New 用户试题参考答案c7()
        ' The key is set through the property rather than the field, so an OnPropertyChanged
        ' override in a derived class still sees it.
        ___用户试题参考答案c7.OneselfID = oneselfID
        Return ___用户试题参考答案c7
    End Function
    
    ''' <summary>
    ''' Key property of the c7 entity set. Reassigning it is allowed and notifies like any other
    ''' property.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set
            ' The value is written first and the event is raised second, so handlers read the
            ' updated key.
            Me._OneselfID = value
            Me.OnPropertyChanged("OneselfID")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 试题OneselfID() As String
        Get
            Return Me._试题OneselfID
        End Get
        Set
            Me._试题OneselfID = value
            Me.OnPropertyChanged("试题OneselfID")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 编号() As String
        Get
            Return Me._编号
        End Get
        Set
            ' There is no equality check, so repeating an assignment produces another
            ' notification.
            Me._编号 = value
            Me.OnPropertyChanged("编号")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户答案() As String
        Get
            Return Me._用户答案
        End Get
        Set
            Me._用户答案 = value
            Me.OnPropertyChanged("用户答案")
        End Set
    End Property
    
    ''' <summary>
    ''' Copy-on-read and keep-on-write, as in the c6 type. A caller that needs an independent stored
    ''' copy must pass in an array it no longer modifies.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户分析() As Byte()
        Get
            If (Not (Me._用户分析) Is Nothing) Then
                ' Each read allocates a new array of the stored length. For example, 500 stored
                ' bytes produce a new 500-byte array on every get.
                Return CType(Me._用户分析.Clone,Byte())
            Else
                ' A stored Nothing gives back Nothing, so callers must test for it before reading
                ' Length.
                Return Nothing
            End If
        End Get
        Set
            ' The given reference is stored directly. Later changes to that array are visible
            ' through the getter without any event.
            Me._用户分析 = value
            Me.OnPropertyChanged("用户分析")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户分析文件名() As String
        Get
            Return Me._用户分析文件名
        End Get
        Set
            Me._用户分析文件名 = value
            Me.OnPropertyChanged("用户分析文件名")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户分析文件类型() As String
        Get
            Return Me._用户分析文件类型
        End Get
        Set
            Me._用户分析文件类型 = value
            Me.OnPropertyChanged("用户分析文件类型")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户答题日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._用户答题日期
        End Get
        Set
            ' Nothing clears the date. Otherwise the Date is kept exactly as supplied.
            Me._用户答题日期 = value
            Me.OnPropertyChanged("用户答题日期")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 参考答案() As String
        Get
            Return Me._参考答案
        End Get
        Set
            Me._参考答案 = value
            Me.OnPropertyChanged("参考答案")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 答案关键字() As String
        Get
            Return Me._答案关键字
        End Get
        Set
            Me._答案关键字 = value
            Me.OnPropertyChanged("答案关键字")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 正确得分比() As Global.System.Nullable(Of Integer)
        Get
            Return Me._正确得分比
        End Get
        Set
            ' The Integer is stored unchanged. The setter applies no range or rounding.
            Me._正确得分比 = value
            Me.OnPropertyChanged("正确得分比")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 分数() As Global.System.Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set
            ' It is not linked to 得分 or 正确得分比. Each of the three keeps only what was last assigned
            ' to it.
            Me._分数 = value
            Me.OnPropertyChanged("分数")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 分析() As Byte()
        Get
            If (Not (Me._分析) Is Nothing) Then
                ' The returned array is a fresh copy, so editing it does not alter 分析 in the
                ' entity.
                Return CType(Me._分析.Clone,Byte())
            Else
                Return Nothing
            End If
        End Get
        Set
            ' The caller's array is kept by reference, exactly as the 用户分析 setter does.
            Me._分析 = value
            Me.OnPropertyChanged("分析")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 分析文件名() As String
        Get
            Return Me._分析文件名
        End Get
        Set
            Me._分析文件名 = value
            Me.OnPropertyChanged("分析文件名")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 分析文件类型() As String
        Get
            Return Me._分析文件类型
        End Get
        Set
            Me._分析文件类型 = value
            Me.OnPropertyChanged("分析文件类型")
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
    Public Property 得分() As Global.System.Nullable(Of Double)
        Get
            Return Me._得分
        End Get
        Set
            Me._得分 = value
            Me.OnPropertyChanged("得分")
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
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set
            ' Setting 审核 leaves the other 审核 fields as they were. Each raises its own event when
            ' set.
            Me._审核 = value
            Me.OnPropertyChanged("审核")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核用户OneselfID() As String
        Get
            Return Me._审核用户OneselfID
        End Get
        Set
            Me._审核用户OneselfID = value
            Me.OnPropertyChanged("审核用户OneselfID")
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
    Public Property 审核姓名() As String
        Get
            Return Me._审核姓名
        End Get
        Set
            Me._审核姓名 = value
            Me.OnPropertyChanged("审核姓名")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._审核日期
        End Get
        Set
            ' No ordering against 日期 or 添加日期 is enforced.
            Me._审核日期 = value
            Me.OnPropertyChanged("审核日期")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set
            Me._添加OneselfID = value
            Me.OnPropertyChanged("添加OneselfID")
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
    Public Property 添加姓名() As String
        Get
            Return Me._添加姓名
        End Get
        Set
            Me._添加姓名 = value
            Me.OnPropertyChanged("添加姓名")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._添加日期
        End Get
        Set
            ' This last setter, like every other, notifies after storing the value.
            Me._添加日期 = value
            Me.OnPropertyChanged("添加日期")
        End Set
    End Property
    
    ''' <summary>
    ''' This event belongs to c7 objects only. Subscribing on a c6 object does not deliver c7
    ''' changes.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The sender is this c7 object and the name is the literal passed by the setter. A listener
    ''' that filters on property names depends on those literals staying in step with the property
    ''' names.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' When nothing is subscribed the delegate field is Nothing, so the call returns without
        ' raising anything.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class
