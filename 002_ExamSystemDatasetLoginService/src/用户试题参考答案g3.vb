'''<summary>
'''The EntityType explicitly defined in the data source.
'''</summary>
<Global.System.Data.Services.Common.EntitySetAttribute("用户试题参考答案g3"),  _
 Global.System.Data.Services.Common.DataServiceKeyAttribute("OneselfID")>  _
Partial Public Class 用户试题参考答案g3
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the entity key. The class's DataServiceKeyAttribute names OneselfID, so this value
    ''' identifies an instance within the 用户试题参考答案g3 entity set. It stays Nothing until
    ''' Create用户试题参考答案g3 or the OneselfID setter assigns it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _OneselfID As String
    
    ''' <summary>
    ''' Like every String field in this class, it starts as Nothing rather than an empty string, so
    ''' code that reads 试题OneselfID on a fresh instance must allow for Nothing.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _试题OneselfID As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _编号 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户答案 As String
    
    ''' <summary>
    ''' Backing array for 用户分析. The setter stores whatever reference it is given, while the getter
    ''' hands out copies, so this field is shared with the last caller that assigned it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户分析 As Byte()
    
    ''' <summary>
    ''' Kept apart from _用户分析 and _用户分析文件类型. Nothing in this class keeps the bytes, name and type
    ''' consistent, so setting one leaves the other two unchanged.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户分析文件名 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户分析文件类型 As String
    
    ''' <summary>
    ''' On a fresh instance this Nullable(Of Date) has HasValue False, which is distinct from any
    ''' real date, Date.MinValue included.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户答题日期 As Global.System.Nullable(Of Date)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _参考答案 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _答案关键字 As String
    
    ''' <summary>
    ''' This is the only Integer-typed value field. Assigning 0 gives HasValue True with Value 0,
    ''' which differs from the unset state, where HasValue is False.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _正确得分比 As Global.System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Typed Nullable(Of Double), so a fraction such as 2.5 is kept as assigned. No rounding or
    ''' range check happens in this class.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分数 As Global.System.Nullable(Of Double)
    
    ''' <summary>
    ''' Second byte array in the entity. It follows the same rule as _用户分析: copies are returned on
    ''' read, and the caller's reference is stored on write.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分析 As Byte()
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分析文件名 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分析文件类型 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _知识点OneselfID As String
    
    ''' <summary>
    ''' Held separately from _分数 and _正确得分比. This class derives none of these from the others, so
    ''' each must be assigned on its own.
    ''' </summary>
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
    
    '''<summary>
    '''Create a new 用户试题参考答案g3 object.
    '''</summary>
    '''<param name="oneselfID">Initial value of the OneselfID property.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function Create用户试题参考答案g3(ByVal oneselfID As String) As 用户试题参考答案g3
        ' Uses the parameterless constructor, so every field starts at its default (Nothing for
        ' strings, arrays and Nullable values), and then only the key is assigned. The key goes
        ' through the OneselfID setter, which calls OnPropertyChanged. On a brand-new object no
        ' handler can be attached yet, so no event actually fires. oneselfID is not checked:
        ' Nothing, or a key already used by another instance, is accepted here.
        Dim 用户试题参考答案g3 As 用户试题参考答案g3 = New 用户试题参考答案g3()
        用户试题参考答案g3.OneselfID = oneselfID
        ' Returns the same instance it built. Callers fill the remaining properties afterwards,
        ' and each assignment raises PropertyChanged once handlers are attached.
        Return 用户试题参考答案g3
    End Function
    
    ''' <summary>
    ''' The setter has no equality check, so assigning the key it already holds still raises
    ''' PropertyChanged.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            ' The field is written before the notification, so a handler that reads OneselfID sees
            ' the new key.
            Me._OneselfID = value
            ' The literal must match the property name exactly. Listeners use it to decide which
            ' property to re-read, so renaming the property without this string would leave them
            ' refreshing a name that no longer exists.
            Me.OnPropertyChanged("OneselfID")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 试题OneselfID() As String
        Get
            Return Me._试题OneselfID
        End Get
        Set(ByVal value As String)
            Me._试题OneselfID = value
            ' Same write-then-notify order as every setter here: a handler reading 试题OneselfID
            ' during the event already gets the assigned value.
            Me.OnPropertyChanged("试题OneselfID")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 编号() As String
        Get
            Return Me._编号
        End Get
        Set(ByVal value As String)
            Me._编号 = value
            Me.OnPropertyChanged("编号")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户答案() As String
        Get
            Return Me._用户答案
        End Get
        Set(ByVal value As String)
            ' Assigning Nothing is allowed and still raises the event. The getter then returns
            ' Nothing.
            Me._用户答案 = value
            Me.OnPropertyChanged("用户答案")
        End Set
    End Property

    ''' <summary>
    ''' Copy-on-read property. Each read returns a private copy of the bytes, while a write keeps
    ''' the caller's array itself.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户分析() As Byte()
        Get
            ' A Nothing field yields Nothing, not an empty array, so callers must check before
            ' reading Length or indexing.
            If (Not (Me._用户分析) Is Nothing) Then
                ' Array.Clone returns Object, hence the CType back to Byte(). For bytes the
                ' shallow clone is a full copy. If the field holds {1, 2, 3} and the caller sets
                ' element 0 of the result to 9, the field still holds {1, 2, 3}. Every read
                ' allocates a new array, so two reads are never the same reference, and a large
                ' payload is copied on each access.
                Return CType(Me._用户分析.Clone,Byte())
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As Byte())
            ' The incoming array is stored without copying. If the caller later changes that
            ' array, later reads return the changed bytes, and no PropertyChanged is raised for
            ' such an in-place change.
            Me._用户分析 = value
            ' Notifies only on assignment of a new reference. Mutating the stored array's elements
            ' never reaches this line.
            Me.OnPropertyChanged("用户分析")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户分析文件名() As String
        Get
            Return Me._用户分析文件名
        End Get
        Set(ByVal value As String)
            Me._用户分析文件名 = value
            ' Changing the file name raises its own event only. Listeners for 用户分析 are not told,
            ' even when the name and bytes belong together.
            Me.OnPropertyChanged("用户分析文件名")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户分析文件类型() As String
        Get
            Return Me._用户分析文件类型
        End Get
        Set(ByVal value As String)
            Me._用户分析文件类型 = value
            Me.OnPropertyChanged("用户分析文件类型")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户答题日期() As Global.System.Nullable(Of Date)
        Get
            ' Returns the Nullable as stored. A caller must test HasValue before using Value, or
            ' an InvalidOperationException follows on an unset date.
            Return Me._用户答题日期
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me._用户答题日期 = value
            Me.OnPropertyChanged("用户答题日期")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 参考答案() As String
        Get
            Return Me._参考答案
        End Get
        Set(ByVal value As String)
            Me._参考答案 = value
            Me.OnPropertyChanged("参考答案")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 答案关键字() As String
        Get
            Return Me._答案关键字
        End Get
        Set(ByVal value As String)
            Me._答案关键字 = value
            Me.OnPropertyChanged("答案关键字")
        End Set
    End Property

    ''' <summary>
    ''' Exposes an Integer-only value. There is no check that it lies in any range, so negative
    ''' numbers or values above 100 are stored unchanged.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 正确得分比() As Global.System.Nullable(Of Integer)
        Get
            Return Me._正确得分比
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ' Stored as given, then reported. Setting Nothing clears the value and still raises
            ' the event.
            Me._正确得分比 = value
            Me.OnPropertyChanged("正确得分比")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 分数() As Global.System.Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Global.System.Nullable(Of Double))
            ' No link to 得分 or 正确得分比 exists in this setter. Changing 分数 does not recompute or
            ' notify for either.
            Me._分数 = value
            Me.OnPropertyChanged("分数")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 分析() As Byte()
        Get
            ' Same copy-on-read rule as 用户分析: Nothing stays Nothing, otherwise a fresh copy is
            ' returned.
            If (Not (Me._分析) Is Nothing) Then
                ' The cast is needed because Clone is typed Object. A 1,000-byte field means 1,000
                ' bytes copied per read.
                Return CType(Me._分析.Clone,Byte())
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As Byte())
            ' Keeps the caller's array reference, so ownership of the bytes is shared with the
            ' caller after this assignment.
            Me._分析 = value
            Me.OnPropertyChanged("分析")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 分析文件名() As String
        Get
            Return Me._分析文件名
        End Get
        Set(ByVal value As String)
            Me._分析文件名 = value
            ' As with 用户分析文件名, only this property's name is reported. The 分析 bytes and 分析文件类型 are
            ' untouched.
            Me.OnPropertyChanged("分析文件名")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 分析文件类型() As String
        Get
            Return Me._分析文件类型
        End Get
        Set(ByVal value As String)
            Me._分析文件类型 = value
            Me.OnPropertyChanged("分析文件类型")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me._知识点OneselfID = value
            Me.OnPropertyChanged("知识点OneselfID")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 得分() As Global.System.Nullable(Of Double)
        Get
            Return Me._得分
        End Get
        Set(ByVal value As Global.System.Nullable(Of Double))
            ' Writes then notifies. Nothing clears 得分, and a handler sees HasValue False.
            Me._得分 = value
            Me.OnPropertyChanged("得分")
        End Set
    End Property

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
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set(ByVal value As String)
            ' Plain String with no allowed set of values enforced. Any text or Nothing is stored.
            Me._审核 = value
            Me.OnPropertyChanged("审核")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核用户OneselfID() As String
        Get
            Return Me._审核用户OneselfID
        End Get
        Set(ByVal value As String)
            ' Only the field is changed. The related 审核用户 and 审核姓名 values are not updated or
            ' notified alongside it.
            Me._审核用户OneselfID = value
            Me.OnPropertyChanged("审核用户OneselfID")
        End Set
    End Property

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
    Public Property 审核日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ' Like the other Nullable(Of Date) setters, it accepts Nothing to clear the date and
            ' raises the event in either case.
            Me._审核日期 = value
            Me.OnPropertyChanged("审核日期")
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set(ByVal value As String)
            ' Independent of 添加用户 and 添加姓名. Each of the three setters raises only its own property
            ' name.
            Me._添加OneselfID = value
            Me.OnPropertyChanged("添加OneselfID")
        End Set
    End Property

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
    Public Property 添加日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ' Last setter of the class. Like all the others, it routes through OnPropertyChanged
            ' with its exact property name.
            Me._添加日期 = value
            Me.OnPropertyChanged("添加日期")
        End Set
    End Property

    ''' <summary>
    ''' Implements INotifyPropertyChanged.PropertyChanged. Every setter in this class reports
    ''' through it, and binding clients such as a DataServiceCollection subscribe to it to learn
    ''' which property changed.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Central raise point shared by all setters. Because it is Protected Overridable, a derived
    ''' class can override it, and an override that never calls this version silences every property
    ''' notification.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' PropertyChangedEvent is the hidden delegate field Visual Basic creates for the
        ' PropertyChanged event. It is Nothing while no handler is attached, and this check skips
        ' allocating the event arguments in that case.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' The sender is Me, and the arguments carry only the property name, not the old or new
            ' value. Handlers must read the property back to get the current value.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class
'''<summary>
'''The EntityType explicitly defined in the data source.
'''</summary>
<Global.System.Data.Services.Common.DataServiceKeyAttribute("OneselfID"),  _
 Global.System.Data.Services.Common.EntitySetAttribute("用户试题参考答案gk")>  _
Partial Public Class 用户试题参考答案gk
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Key field for the 用户试题参考答案gk entity set, named by this class's DataServiceKeyAttribute. The
    ''' class repeats the shape of 用户试题参考答案g3 but shares no base type or code with it, so changing
    ''' one leaves the other as it was.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _OneselfID As String
    
    ''' <summary>
    ''' Starts as Nothing, as do all String fields here, until a setter assigns it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _试题OneselfID As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _编号 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户答案 As String
    
    ''' <summary>
    ''' Shared with the last caller of the 用户分析 setter, since that setter stores the array reference
    ''' without copying it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户分析 As Byte()
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户分析文件名 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户分析文件类型 As String
    
    ''' <summary>
    ''' Unset means HasValue False, which is distinguishable from every actual Date value.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户答题日期 As Global.System.Nullable(Of Date)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _参考答案 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _答案关键字 As String
    
    ''' <summary>
    ''' Nullable(Of Integer), unlike the Double-typed _分数 and _得分. Assigning 0 gives HasValue True,
    ''' so zero and unset stay different.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _正确得分比 As Global.System.Nullable(Of Integer)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分数 As Global.System.Nullable(Of Double)
    
    ''' <summary>
    ''' Holds the 分析 bytes by reference. The property getter returns copies of it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分析 As Byte()
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分析文件名 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分析文件类型 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _知识点OneselfID As String
    
    ''' <summary>
    ''' Set independently of _分数 and _正确得分比. No member of this class computes one from the others.
    ''' </summary>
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
    
    '''<summary>
    '''Create a new 用户试题参考答案gk object.
    '''</summary>
    '''<param name="oneselfID">Initial value of the OneselfID property.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function Create用户试题参考答案gk(ByVal oneselfID As String) As 用户试题参考答案gk
        ' The parameterless constructor leaves every field at its default, and then only the key
        ' is assigned through the OneselfID setter. That setter calls OnPropertyChanged, but no
        ' handler exists on a just-built object, so nothing fires. No check is made on oneselfID,
        ' so Nothing or a repeated key is accepted.
        Dim 用户试题参考答案gk As 用户试题参考答案gk = New 用户试题参考答案gk()
        用户试题参考答案gk.OneselfID = oneselfID
        ' Hands back the new instance with only OneselfID set. Everything else remains Nothing
        ' until assigned.
        Return 用户试题参考答案gk
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            ' Assigning the current key again still reaches OnPropertyChanged, since no comparison
            ' is made first.
            Me._OneselfID = value
            ' The property name literal must stay in step with the property's actual name for
            ' listeners to re-read the right member.
            Me.OnPropertyChanged("OneselfID")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 试题OneselfID() As String
        Get
            Return Me._试题OneselfID
        End Get
        Set(ByVal value As String)
            Me._试题OneselfID = value
            Me.OnPropertyChanged("试题OneselfID")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 编号() As String
        Get
            Return Me._编号
        End Get
        Set(ByVal value As String)
            Me._编号 = value
            Me.OnPropertyChanged("编号")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户答案() As String
        Get
            Return Me._用户答案
        End Get
        Set(ByVal value As String)
            Me._用户答案 = value
            Me.OnPropertyChanged("用户答案")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户分析() As Byte()
        Get
            ' Returns Nothing when the field is Nothing, instead of an empty array.
            If (Not (Me._用户分析) Is Nothing) Then
                ' CType is needed because Clone returns Object. The copy is complete for bytes:
                ' writing 9 into element 0 of a returned {1, 2, 3} leaves the stored array as {1,
                ' 2, 3}. Each read allocates a new array.
                Return CType(Me._用户分析.Clone,Byte())
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As Byte())
            ' Stores the caller's array itself. Later edits through that reference show up in
            ' subsequent reads without any PropertyChanged being raised.
            Me._用户分析 = value
            Me.OnPropertyChanged("用户分析")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户分析文件名() As String
        Get
            Return Me._用户分析文件名
        End Get
        Set(ByVal value As String)
            Me._用户分析文件名 = value
            ' Notifies for the file name alone. The bytes and file type are neither checked nor
            ' notified.
            Me.OnPropertyChanged("用户分析文件名")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户分析文件类型() As String
        Get
            Return Me._用户分析文件类型
        End Get
        Set(ByVal value As String)
            Me._用户分析文件类型 = value
            Me.OnPropertyChanged("用户分析文件类型")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户答题日期() As Global.System.Nullable(Of Date)
        Get
            ' Callers must check HasValue before reading Value, because an unset date throws on
            ' Value.
            Return Me._用户答题日期
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me._用户答题日期 = value
            Me.OnPropertyChanged("用户答题日期")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 参考答案() As String
        Get
            Return Me._参考答案
        End Get
        Set(ByVal value As String)
            Me._参考答案 = value
            Me.OnPropertyChanged("参考答案")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 答案关键字() As String
        Get
            Return Me._答案关键字
        End Get
        Set(ByVal value As String)
            Me._答案关键字 = value
            Me.OnPropertyChanged("答案关键字")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 正确得分比() As Global.System.Nullable(Of Integer)
        Get
            Return Me._正确得分比
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ' No range check is made, so any Integer, or Nothing, is stored and reported.
            Me._正确得分比 = value
            Me.OnPropertyChanged("正确得分比")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 分数() As Global.System.Nullable(Of Double)
        Get
            Return Me._分数
        End Get
        Set(ByVal value As Global.System.Nullable(Of Double))
            ' Updating 分数 leaves 得分 and 正确得分比 untouched. No related value is recomputed here.
            Me._分数 = value
            Me.OnPropertyChanged("分数")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 分析() As Byte()
        Get
            ' Same copy-on-read pattern as 用户分析: Nothing in, Nothing out.
            If (Not (Me._分析) Is Nothing) Then
                ' A fresh copy on every read, so repeated reads of a large file allocate that many
                ' bytes each time.
                Return CType(Me._分析.Clone,Byte())
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As Byte())
            ' The reference is kept without copying, so the caller and the entity share the array
            ' after this assignment.
            Me._分析 = value
            Me.OnPropertyChanged("分析")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 分析文件名() As String
        Get
            Return Me._分析文件名
        End Get
        Set(ByVal value As String)
            Me._分析文件名 = value
            Me.OnPropertyChanged("分析文件名")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 分析文件类型() As String
        Get
            Return Me._分析文件类型
        End Get
        Set(ByVal value As String)
            Me._分析文件类型 = value
            Me.OnPropertyChanged("分析文件类型")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set(ByVal value As String)
            Me._知识点OneselfID = value
            Me.OnPropertyChanged("知识点OneselfID")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 得分() As Global.System.Nullable(Of Double)
        Get
            Return Me._得分
        End Get
        Set(ByVal value As Global.System.Nullable(Of Double))
            ' Writes before notifying, so a handler reading 得分 already sees the new value, or
            ' HasValue False if Nothing was set.
            Me._得分 = value
            Me.OnPropertyChanged("得分")
        End Set
    End Property
    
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
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set(ByVal value As String)
            ' Any string, Nothing included, is accepted. No fixed set of values is enforced.
            Me._审核 = value
            Me.OnPropertyChanged("审核")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核用户OneselfID() As String
        Get
            Return Me._审核用户OneselfID
        End Get
        Set(ByVal value As String)
            ' Changes only the id. 审核用户 and 审核姓名 keep their previous values and raise no event.
            Me._审核用户OneselfID = value
            Me.OnPropertyChanged("审核用户OneselfID")
        End Set
    End Property
    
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
    Public Property 审核日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me._审核日期 = value
            Me.OnPropertyChanged("审核日期")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set(ByVal value As String)
            ' Independent of 添加用户 and 添加姓名. Each setter raises only its own name.
            Me._添加OneselfID = value
            Me.OnPropertyChanged("添加OneselfID")
        End Set
    End Property
    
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
    Public Property 添加日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ' Accepts Nothing to clear the date, and notifies either way.
            Me._添加日期 = value
            Me.OnPropertyChanged("添加日期")
        End Set
    End Property
    
    ''' <summary>
    ''' The INotifyPropertyChanged event for this class. It is separate from the event on
    ''' 用户试题参考答案g3, so handlers must subscribe to each instance they track.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter funnels through here. Because it is Protected Overridable, an override that
    ''' skips this version stops all notifications from derived instances.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' Checks the event's hidden backing delegate. With no subscribers it is Nothing, and no
        ' event arguments are created.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' Passes Me and the property name only. Subscribers read the property again to obtain
            ' the value.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class
