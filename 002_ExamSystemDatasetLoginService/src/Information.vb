' Defines three client-side entity classes for a WCF Data Services data service, one for each of
' the entity sets 用户年级, 用户日志表 and 用户试卷. Each class is keyed by the string OneselfID and has a
' shared Create method that fills only that key. Every column is a public property backed by a
' private field. Each setter stores the new value and then calls the class's own OnPropertyChanged
' with the property name, which raises INotifyPropertyChanged.PropertyChanged for any subscribed
' listener, such as a binding or a change-tracking collection. The three classes share no fields,
' events or other state with one another.
Imports System.ComponentModel

#Region "ExamSystem"

''' <summary>
''' The attributes bind this class to the service entity set named 用户年级 and declare OneselfID as its
''' key, so the data service client identifies each instance by that property alone. The attribute
''' string must match the property name, so renaming OneselfID without updating it breaks that
''' mapping. Implementing INotifyPropertyChanged lets a collection that subscribes to
''' PropertyChanged notice edits without separate update calls.
''' </summary>
<Global.System.Data.Services.Common.EntitySet("用户年级"),  _
 Global.System.Data.Services.Common.DataServiceKeyAttribute("OneselfID")>  _
Public Class 用户年级
    Implements Global.System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Returns a new instance with only the key set. Every other String property stays Nothing, and
    ''' every Nullable property has no value until it is assigned. The key assignment goes through
    ''' the setter and calls OnPropertyChanged, but a newly built object has no handlers yet, so
    ''' nothing is raised. Nothing is accepted as oneselfID without any check.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function Create用户年级(ByVal oneselfID As String) As 用户年级
        Dim 用户年级 As 用户年级 = New 用户年级
        用户年级.OneselfID = oneselfID
        Return 用户年级
    End Function

    ''' <summary>
    ''' Backing store for the key. It is written only through OneselfID, so every change made
    ''' through the property is announced.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _OneselfID As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            ' The field is written before the notification. A handler that reads OneselfID back
            ' inside PropertyChanged therefore sees the new value; swapping these two lines would
            ' give listeners the old one.
            Me._OneselfID = value
            ' The literal must equal the property name exactly, because listeners identify the
            ' changed property by this string. If the property is renamed without this literal,
            ' bindings to the new name stay silent. No equality check comes first, so assigning
            ' the same value again still raises the event.
            Me.OnPropertyChanged("OneselfID")
        End Set
    End Property

    ''' <summary>
    ''' Plain string column with no validation here. Any text, an empty string or Nothing is stored
    ''' as given and announced under the name 校名OneselfID.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _校名OneselfID As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 校名OneselfID() As String
        Get
            Return Me._校名OneselfID
        End Get
        Set(ByVal value As String)
            Me._校名OneselfID = value
            Me.OnPropertyChanged("校名OneselfID")
        End Set
    End Property

    ''' <summary>
    ''' 年级 is a free String. It is kept separate from 校名OneselfID, and setting one never touches the
    ''' other.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _年级 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 年级() As String
        Get
            Return Me._年级
        End Get
        Set(ByVal value As String)
            Me._年级 = value
            Me.OnPropertyChanged("年级")
        End Set
    End Property

    ''' <summary>
    ''' Nullable(Of Integer) lets the column be absent rather than zero. After 排序 = 3, the getter
    ''' returns HasValue True and Value 3. After 排序 = Nothing, HasValue is False, which is not the
    ''' same state as 排序 = 0.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _排序 As Global.System.Nullable(Of Integer)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 排序() As Global.System.Nullable(Of Integer)
        Get
            Return Me._排序
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me._排序 = value
            Me.OnPropertyChanged("排序")
        End Set
    End Property

    ''' <summary>
    ''' An unset Date? means no date at all, not Date.MinValue. Callers must check HasValue before
    ''' reading Value, or an InvalidOperationException is thrown.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _日期 As Global.System.Nullable(Of Date)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me._日期 = value
            Me.OnPropertyChanged("日期")
        End Set
    End Property

    ''' <summary>
    ''' 审核 is held as a String, not a Boolean, so whatever text arrives is kept verbatim. No set of
    ''' allowed values is enforced in this class.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set(ByVal value As String)
            Me._审核 = value
            Me.OnPropertyChanged("审核")
        End Set
    End Property

    ''' <summary>
    ''' 审核用户OneselfID, 审核用户 and 审核姓名 are three independent strings. Setting one never updates the
    ''' others, so callers must keep them consistent themselves.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核用户OneselfID As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核用户OneselfID() As String
        Get
            Return Me._审核用户OneselfID
        End Get
        Set(ByVal value As String)
            Me._审核用户OneselfID = value
            Me.OnPropertyChanged("审核用户OneselfID")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核用户 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me._审核用户 = value
            Me.OnPropertyChanged("审核用户")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核姓名 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核姓名() As String
        Get
            Return Me._审核姓名
        End Get
        Set(ByVal value As String)
            Me._审核姓名 = value
            Me.OnPropertyChanged("审核姓名")
        End Set
    End Property

    ''' <summary>
    ''' 审核日期 has its own field. Nothing here fills it from 日期 or from the current time; it stays
    ''' unset until a caller assigns it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核日期 As Global.System.Nullable(Of Date)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me._审核日期 = value
            Me.OnPropertyChanged("审核日期")
        End Set
    End Property

    ''' <summary>
    ''' The 添加OneselfID, 添加用户 and 添加姓名 trio mirrors the 审核 trio above, with its own fields and its
    ''' own notification names.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加OneselfID As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set(ByVal value As String)
            Me._添加OneselfID = value
            Me.OnPropertyChanged("添加OneselfID")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加用户 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me._添加用户 = value
            Me.OnPropertyChanged("添加用户")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加姓名 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加姓名() As String
        Get
            Return Me._添加姓名
        End Get
        Set(ByVal value As String)
            Me._添加姓名 = value
            Me.OnPropertyChanged("添加姓名")
        End Set
    End Property

    ''' <summary>
    ''' 添加日期 behaves like the other Date? members: assigning Nothing clears it, and the change is
    ''' announced like any other assignment.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加日期 As Global.System.Nullable(Of Date)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me._添加日期 = value
            Me.OnPropertyChanged("添加日期")
        End Set
    End Property

    ''' <summary>
    ''' Declaring the event with Implements satisfies INotifyPropertyChanged. Visual Basic backs the
    ''' event with a hidden delegate field named PropertyChangedEvent, which OnPropertyChanged reads
    ''' below. Handlers attached with AddHandler or WithEvents receive the entity as sender.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Single funnel for all notifications in this class. Because it is Protected Overridable, a
    ''' subclass can override it to add work on each change, but it must call the base method if the
    ''' event should still be raised.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' PropertyChangedEvent is the implicit field behind the PropertyChanged event. When no
        ' handler is attached it is Nothing, and the method returns without allocating event
        ' arguments.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' A new PropertyChangedEventArgs is created on each call. It carries only the property
            ' name, not the old or new value, so listeners read the current value back from the
            ' sender.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub

End Class
''' <summary>
''' Second entity, bound to the 用户日志表 set and keyed by OneselfID in the same way. It follows the
''' same field-plus-notifying-property pattern as 用户年级, with its own columns and its own event, so
''' handlers on one class never see changes on another.
''' </summary>
<Global.System.Data.Services.Common.EntitySet("用户日志表"),  _
 Global.System.Data.Services.Common.DataServiceKeyAttribute("OneselfID")>  _
Public Class 用户日志表
    Implements Global.System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Same factory shape as Create用户年级: only the key is set and the rest stay empty. Two calls
    ''' with the same oneselfID return two distinct objects, and duplicate keys are not detected
    ''' here.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function Create用户日志表(ByVal oneselfID As String) As 用户日志表
        Dim 用户日志表 As 用户日志表 = New 用户日志表
        用户日志表.OneselfID = oneselfID
        Return 用户日志表
    End Function

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _OneselfID As String

    ''' <summary>
    ''' Visual Basic's implicit line continuation after an attribute lets this attribute omit the
    ''' trailing underscore. It still applies to the property below, exactly as in the other two
    ''' classes.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            Me._OneselfID = value
            Me.OnPropertyChanged("OneselfID")
        End Set
    End Property

    ''' <summary>
    ''' 用户OneselfID is stored as given. No lookup or format check happens in this class.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户OneselfID As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 用户OneselfID() As String
        Get
            Return Me._用户OneselfID
        End Get
        Set(ByVal value As String)
            Me._用户OneselfID = value
            Me.OnPropertyChanged("用户OneselfID")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _操作名称 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 操作名称() As String
        Get
            Return Me._操作名称
        End Get
        Set(ByVal value As String)
            Me._操作名称 = value
            Me.OnPropertyChanged("操作名称")
        End Set
    End Property

    ''' <summary>
    ''' 表名 and 表OneselfID are two independent strings. Setting one raises a notification only for
    ''' that one.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _表名 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 表名() As String
        Get
            Return Me._表名
        End Get
        Set(ByVal value As String)
            Me._表名 = value
            Me.OnPropertyChanged("表名")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _表OneselfID As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property 表OneselfID() As String
        Get
            Return Me._表OneselfID
        End Get
        Set(ByVal value As String)
            Me._表OneselfID = value
            Me.OnPropertyChanged("表OneselfID")
        End Set
    End Property

    ''' <summary>
    ''' 分数 uses Nullable(Of Double), so an unset score (HasValue False) is distinct from 0.0. A
    ''' fractional value such as 87.5 is kept as Double stores it, and no range is enforced.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分数 As Global.System.Nullable(Of Double)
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

    ''' <summary>
    ''' 状态 is free text here. No set of allowed values is checked, and an empty string is kept as an
    ''' empty string rather than turned into Nothing.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _状态 As String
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

    ''' <summary>
    ''' 日期 in this class is independent of the 日期 members of the other two classes, even though they
    ''' share a name and a type.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _日期 As Global.System.Nullable(Of Date)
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

    ''' <summary>
    ''' This event belongs to 用户日志表 instances only. Each class declares its own, so a handler must
    ''' be attached to each object it wants to watch.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' Same handler check as in 用户年级. With no subscriber, nothing is raised, and the setter
        ' still completes normally.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub

End Class
''' <summary>
''' Third entity, bound to the 用户试卷 set with the same OneselfID key. It has the most columns of the
''' three, mixing String, Nullable(Of Integer) and Nullable(Of Date), and it repeats the 审核 and 添加
''' groups found in 用户年级.
''' </summary>
<Global.System.Data.Services.Common.EntitySet("用户试卷"),  _
 Global.System.Data.Services.Common.DataServiceKeyAttribute("OneselfID")>  _
Public Class 用户试卷
    Implements Global.System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Builds a 用户试卷 with only OneselfID filled. 试卷题数, 测试时间 and 出售价格 start with no value rather
    ''' than 0.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function Create用户试卷(ByVal oneselfID As String) As 用户试卷
        Dim 用户试卷 As 用户试卷 = New 用户试卷
        用户试卷.OneselfID = oneselfID
        Return 用户试卷
    End Function

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _OneselfID As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            Me._OneselfID = value
            Me.OnPropertyChanged("OneselfID")
        End Set
    End Property

    ''' <summary>
    ''' 分类OneselfID and 年级OneselfID are plain strings stored next to the text in 年级. The class never
    ''' derives one from another, so changing 年级OneselfID leaves 年级 as it was.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分类OneselfID As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 分类OneselfID() As String
        Get
            Return Me._分类OneselfID
        End Get
        Set(ByVal value As String)
            Me._分类OneselfID = value
            Me.OnPropertyChanged("分类OneselfID")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _年级OneselfID As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 年级OneselfID() As String
        Get
            Return Me._年级OneselfID
        End Get
        Set(ByVal value As String)
            Me._年级OneselfID = value
            Me.OnPropertyChanged("年级OneselfID")
        End Set
    End Property

    ''' <summary>
    ''' 年份 is typed as String, not a number. It is not parsed, compared numerically or range-checked
    ''' here.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _年份 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 年份() As String
        Get
            Return Me._年份
        End Get
        Set(ByVal value As String)
            Me._年份 = value
            Me.OnPropertyChanged("年份")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _年级 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 年级() As String
        Get
            Return Me._年级
        End Get
        Set(ByVal value As String)
            Me._年级 = value
            Me.OnPropertyChanged("年级")
        End Set
    End Property

    ''' <summary>
    ''' 试卷名称, 测试目标 and 试卷类别 each have their own field and notification. None of them is required by
    ''' Create用户试卷, so all may stay Nothing.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _试卷名称 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 试卷名称() As String
        Get
            Return Me._试卷名称
        End Get
        Set(ByVal value As String)
            Me._试卷名称 = value
            Me.OnPropertyChanged("试卷名称")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _测试目标 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 测试目标() As String
        Get
            Return Me._测试目标
        End Get
        Set(ByVal value As String)
            Me._测试目标 = value
            Me.OnPropertyChanged("测试目标")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _试卷类别 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 试卷类别() As String
        Get
            Return Me._试卷类别
        End Get
        Set(ByVal value As String)
            Me._试卷类别 = value
            Me.OnPropertyChanged("试卷类别")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _命题人 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 命题人() As String
        Get
            Return Me._命题人
        End Get
        Set(ByVal value As String)
            Me._命题人 = value
            Me.OnPropertyChanged("命题人")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _状态 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 状态() As String
        Get
            Return Me._状态
        End Get
        Set(ByVal value As String)
            Me._状态 = value
            Me.OnPropertyChanged("状态")
        End Set
    End Property

    ''' <summary>
    ''' 试卷题数 is an optional Integer. Nothing here ties it to the content of ID列表, so the two can
    ''' disagree unless callers keep them in step.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _试卷题数 As Global.System.Nullable(Of Integer)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 试卷题数() As Global.System.Nullable(Of Integer)
        Get
            Return Me._试卷题数
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me._试卷题数 = value
            Me.OnPropertyChanged("试卷题数")
        End Set
    End Property

    ''' <summary>
    ''' ID列表 is a single String rather than a collection. Any separator or ordering inside it is not
    ''' interpreted by this class, which stores and announces the text unchanged.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _ID列表 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property ID列表() As String
        Get
            Return Me._ID列表
        End Get
        Set(ByVal value As String)
            Me._ID列表 = value
            Me.OnPropertyChanged("ID列表")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户OneselfID As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户OneselfID() As String
        Get
            Return Me._用户OneselfID
        End Get
        Set(ByVal value As String)
            Me._用户OneselfID = value
            Me.OnPropertyChanged("用户OneselfID")
        End Set
    End Property

    ''' <summary>
    ''' 考试标记 is a String, so any marker text is kept exactly as assigned, with no conversion to a
    ''' Boolean.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _考试标记 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 考试标记() As String
        Get
            Return Me._考试标记
        End Get
        Set(ByVal value As String)
            Me._考试标记 = value
            Me.OnPropertyChanged("考试标记")
        End Set
    End Property

    ''' <summary>
    ''' 测试时间 is an optional Integer with no unit or bound enforced here. Negative numbers and
    ''' Nothing are both accepted.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _测试时间 As Global.System.Nullable(Of Integer)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 测试时间() As Global.System.Nullable(Of Integer)
        Get
            Return Me._测试时间
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me._测试时间 = value
            Me.OnPropertyChanged("测试时间")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _出题日期 As Global.System.Nullable(Of Date)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 出题日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._出题日期
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me._出题日期 = value
            Me.OnPropertyChanged("出题日期")
        End Set
    End Property

    ''' <summary>
    ''' 新试卷 and 是否免费 are Strings, not Booleans, so any text is stored as sent and compared by
    ''' callers as text.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _新试卷 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 新试卷() As String
        Get
            Return Me._新试卷
        End Get
        Set(ByVal value As String)
            Me._新试卷 = value
            Me.OnPropertyChanged("新试卷")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _日期 As Global.System.Nullable(Of Date)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me._日期 = value
            Me.OnPropertyChanged("日期")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _是否免费 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 是否免费() As String
        Get
            Return Me._是否免费
        End Get
        Set(ByVal value As String)
            Me._是否免费 = value
            Me.OnPropertyChanged("是否免费")
        End Set
    End Property

    ''' <summary>
    ''' 出售价格 holds whole numbers only and may be unset. A 出售价格 with no value is a separate state
    ''' from 0, so readers must test HasValue.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _出售价格 As Global.System.Nullable(Of Integer)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 出售价格() As Global.System.Nullable(Of Integer)
        Get
            Return Me._出售价格
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me._出售价格 = value
            Me.OnPropertyChanged("出售价格")
        End Set
    End Property

    ''' <summary>
    ''' The 审核 group here has the same shape as in 用户年级, but its fields belong to this class alone.
    ''' Setting them on a 用户试卷 affects only that object.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set(ByVal value As String)
            Me._审核 = value
            Me.OnPropertyChanged("审核")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核用户OneselfID As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核用户OneselfID() As String
        Get
            Return Me._审核用户OneselfID
        End Get
        Set(ByVal value As String)
            Me._审核用户OneselfID = value
            Me.OnPropertyChanged("审核用户OneselfID")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核用户 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set(ByVal value As String)
            Me._审核用户 = value
            Me.OnPropertyChanged("审核用户")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核姓名 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核姓名() As String
        Get
            Return Me._审核姓名
        End Get
        Set(ByVal value As String)
            Me._审核姓名 = value
            Me.OnPropertyChanged("审核姓名")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核日期 As Global.System.Nullable(Of Date)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me._审核日期 = value
            Me.OnPropertyChanged("审核日期")
        End Set
    End Property

    ''' <summary>
    ''' The 添加 group repeats the same pattern. Each of its four properties announces only its own
    ''' name when set.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加OneselfID As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set(ByVal value As String)
            Me._添加OneselfID = value
            Me.OnPropertyChanged("添加OneselfID")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加用户 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set(ByVal value As String)
            Me._添加用户 = value
            Me.OnPropertyChanged("添加用户")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加姓名 As String
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加姓名() As String
        Get
            Return Me._添加姓名
        End Get
        Set(ByVal value As String)
            Me._添加姓名 = value
            Me.OnPropertyChanged("添加姓名")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加日期 As Global.System.Nullable(Of Date)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me._添加日期 = value
            Me.OnPropertyChanged("添加日期")
        End Set
    End Property

    ''' <summary>
    ''' Event for 用户试卷 instances. Its subscribers are separate from those of the other two classes.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' The event is raised synchronously on the thread that called the setter. A slow or
        ' throwing handler therefore delays, or propagates an exception out of, the property
        ' assignment that triggered it.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub

End Class

#End Region
