
''' <summary>
''' Defines three client-side entity classes for a WCF Data Services feed. Attributes tie each class
''' to an entity set and to the string property that acts as its key. Each class keeps one private
''' backing field per property. Every setter writes its field and then calls OnPropertyChanged with
''' the property's own name, which raises the INotifyPropertyChanged event only when a handler is
''' attached. Each class has a shared Create factory that returns an instance with only the key
''' filled in. No field is Shared, so instances never share state.
''' </summary>
<Global.System.Data.Services.Common.DataServiceKeyAttribute("OneselfID")>  _
<Global.System.Data.Services.Common.EntitySetAttribute("用户试卷类别")>  _
Public Class 用户试卷类别
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing field for the key named by the DataServiceKey attribute on the class. It stays
    ''' Nothing until Create用户试卷类别 or the OneselfID setter assigns it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _OneselfID As String
    
    ''' <summary>
    ''' Plain string with no validation. Nothing and an empty string stay distinct, and nothing in
    ''' this class checks what the ID refers to.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _年级OneselfID As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _试卷类别 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _排序 As Global.System.Nullable(Of Integer)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _日期 As Global.System.Nullable(Of Date)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核 As String
    
    ''' <summary>
    ''' This field and the three after it are independent strings. Setting one never updates the
    ''' others, so callers that need them consistent must assign each one.
    ''' </summary>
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
    '''Create a new 用户试卷类别 object.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function Create用户试卷类别(ByVal oneselfID As String) As 用户试卷类别
        ' Uses the parameterless constructor, so every field except the key keeps its default:
        ' Nothing for strings and no value for the Nullable fields.
        Dim l用户试卷类别 As New 用户试卷类别
        ' Assigning through the property runs OnPropertyChanged, but the new object has no
        ' handlers yet, so no event reaches anyone. A Nothing argument is accepted and yields an
        ' object without a key.
        l用户试卷类别.OneselfID = oneselfID
        Return l用户试卷类别
    End Function
    
    '''<summary>
    '''There are no comments for Property OneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set(ByVal value As String)
            ' The field is written before the notification so that a handler reading OneselfID
            ' inside PropertyChanged already sees the new value.
            Me._OneselfID = value
            ' The literal must equal the property name exactly, because listeners look the
            ' property up by this string. Renaming the property without changing this literal
            ' leaves listeners refreshing a member that does not exist.
            Me.OnPropertyChanged("OneselfID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property 年级OneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 年级OneselfID() As String
        Get
            Return Me._年级OneselfID
        End Get
        Set(ByVal value As String)
            Me._年级OneselfID = value
            ' Notification fires on every assignment, with no comparison to the old value. Setting
            ' 年级OneselfID to "a" twice raises PropertyChanged twice.
            Me.OnPropertyChanged("年级OneselfID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property 试卷类别 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 试卷类别() As String
        Get
            Return Me._试卷类别
        End Get
        Set(ByVal value As String)
            ' Any string is stored as given, with no trimming or length check.
            Me._试卷类别 = value
            Me.OnPropertyChanged("试卷类别")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property 排序 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 排序() As Global.System.Nullable(Of Integer)
        Get
            Return Me._排序
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ' For example, assigning 5 stores a Nullable holding 5 and raises
            ' PropertyChanged("排序"). Assigning Nothing clears it to HasValue = False and still
            ' raises the event.
            Me._排序 = value
            Me.OnPropertyChanged("排序")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property 日期 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ' The Date is stored as given, including its time portion and Kind. No truncation or
            ' time-zone conversion happens here.
            Me._日期 = value
            Me.OnPropertyChanged("日期")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property 审核 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set(ByVal value As String)
            ' Changing 审核 does not touch 审核日期 or the 审核用户 fields. Each has its own setter and its
            ' own notification.
            Me._审核 = value
            Me.OnPropertyChanged("审核")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property 审核用户OneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核用户OneselfID() As String
        Get
            Return Me._审核用户OneselfID
        End Get
        Set(ByVal value As String)
            ' Only this property's name is reported, so a listener watching 审核用户 is not told when
            ' this ID changes.
            Me._审核用户OneselfID = value
            Me.OnPropertyChanged("审核用户OneselfID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property 审核用户 in the schema.
    '''</summary>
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
    
    '''<summary>
    '''There are no comments for Property 审核姓名 in the schema.
    '''</summary>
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
    
    '''<summary>
    '''There are no comments for Property 审核日期 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ' Like the other date setters, this one accepts Nothing and reports the change even
            ' when the stored value becomes empty.
            Me._审核日期 = value
            Me.OnPropertyChanged("审核日期")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property 添加OneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set(ByVal value As String)
            ' Independent of 添加用户 and 添加姓名. Assigning one leaves the other two unchanged.
            Me._添加OneselfID = value
            Me.OnPropertyChanged("添加OneselfID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property 添加用户 in the schema.
    '''</summary>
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
    
    '''<summary>
    '''There are no comments for Property 添加姓名 in the schema.
    '''</summary>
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
    
    '''<summary>
    '''There are no comments for Property 添加日期 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me._添加日期 = value
            ' The notification name matches this property exactly, as for every setter above. A
            ' mismatched literal would compile but misinform listeners.
            Me.OnPropertyChanged("添加日期")
        End Set
    End Property
    
    ''' <summary>
    ''' This declaration makes Visual Basic create a hidden delegate field named
    ''' PropertyChangedEvent, which OnPropertyChanged tests. Handlers added with AddHandler run in
    ''' the order they were attached.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter in the class funnels through this method, so a subclass override intercepts all
    ''' change notifications. An override that does not call MyBase.OnPropertyChanged stops the
    ''' event from reaching any listener.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' PropertyChangedEvent is Nothing while no handler is attached. In that case no
        ' PropertyChangedEventArgs is built and nothing is raised.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' The sender is Me and the arguments carry only the property name. Listeners must read
            ' the property again to learn the new value.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class

''' <summary>
''' Same shape as 用户试卷类别, but with 年份 text instead of 年级OneselfID, 试卷类别 and 排序. The key attribute
''' names "oneselfID" in lower case to match this class's property. The string and the property name
''' must stay identical if either is renamed.
''' </summary>
<Global.System.Data.Services.Common.EntitySetAttribute("用户试卷年份"),  _
 Global.System.Data.Services.Common.DataServiceKeyAttribute("oneselfID")>  _
Public Class 用户试卷年份
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Key backing field. It stays Nothing until Create用户试卷年份 or the oneselfID setter assigns it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _oneselfID As String
    
    ''' <summary>
    ''' Held as a String, so it is neither parsed nor range-checked. Sorting by it is textual, which
    ''' puts "10" before "9".
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _年份 As String
    
    ''' <summary>
    ''' Nullable date. It stays empty until assigned, and reading .Value while empty throws.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _日期 As Global.System.Nullable(Of Date)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核 As String
    
    ''' <summary>
    ''' Stored independently of 审核 and the other 审核 fields. Nothing here keeps them in step.
    ''' </summary>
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
    '''Create a new 用户试卷年份 object.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function Create用户试卷年份(ByVal oneselfID As String) As 用户试卷年份
        ' Only the key is set. Every other field keeps its default, so 年份 is Nothing and every
        ' date has no value.
        Dim l用户试卷年份 As New 用户试卷年份
        ' The parameter shares the property's name. Qualifying the assignment with the instance
        ' sends it to the property, so the setter runs; no handler exists yet, so no event is
        ' seen.
        l用户试卷年份.oneselfID = oneselfID
        Return l用户试卷年份
    End Function
    
    '''<summary>
    '''There are no comments for Property oneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property oneselfID() As String
        Get
            Return Me._oneselfID
        End Get
        Set(ByVal value As String)
            ' The field is written before notifying, so handlers reading oneselfID see the new
            ' value.
            Me._oneselfID = value
            ' Lower-case literal matching this class's property. It differs from the first class's
            ' "OneselfID", so code sharing handlers across the classes must not assume one
            ' spelling.
            Me.OnPropertyChanged("oneselfID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property 年份 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 年份() As String
        Get
            Return Me._年份
        End Get
        Set(ByVal value As String)
            Me._年份 = value
            ' Raised on every assignment, including one that repeats the current value.
            Me.OnPropertyChanged("年份")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property 日期 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me._日期 = value
            ' Accepts Nothing and still raises the notification.
            Me.OnPropertyChanged("日期")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property 审核 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set(ByVal value As String)
            Me._审核 = value
            ' Changing 审核 here does not set 审核日期 or 审核用户.
            Me.OnPropertyChanged("审核")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property 审核用户OneselfID in the schema.
    '''</summary>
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
    
    '''<summary>
    '''There are no comments for Property 审核用户 in the schema.
    '''</summary>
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
    
    '''<summary>
    '''There are no comments for Property 审核姓名 in the schema.
    '''</summary>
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
    
    '''<summary>
    '''There are no comments for Property 审核日期 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ' A stored date keeps its time portion and Kind unchanged.
            Me._审核日期 = value
            Me.OnPropertyChanged("审核日期")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property 添加OneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set(ByVal value As String)
            Me._添加OneselfID = value
            ' Reports only 添加OneselfID. Listeners tracking 添加用户 or 添加姓名 are not notified by this
            ' assignment.
            Me.OnPropertyChanged("添加OneselfID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property 添加用户 in the schema.
    '''</summary>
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
    
    '''<summary>
    '''There are no comments for Property 添加姓名 in the schema.
    '''</summary>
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
    
    '''<summary>
    '''There are no comments for Property 添加日期 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me._添加日期 = value
            ' Last property of this class. It follows the same write-then-notify order as every
            ' other setter.
            Me.OnPropertyChanged("添加日期")
        End Set
    End Property
    
    ''' <summary>
    ''' This event also gets a hidden PropertyChangedEvent field, separate from the one in each
    ''' other class.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Overriding this in a subclass intercepts every notification from this class's setters.
    ''' Skipping the base call silences them all.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' No arguments object is allocated when no handler is attached.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' Listeners receive Me and the property name only, never the old or new value.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class

''' <summary>
''' Same shape as 用户试卷类别 minus 年级OneselfID and 试卷类别: text in 适用级别 plus a nullable 排序. Its key
''' attribute names the lower-case "oneselfID", which must stay identical to the property below.
''' </summary>
<Global.System.Data.Services.Common.EntitySetAttribute("用户试卷适用级别"),  _
 Global.System.Data.Services.Common.DataServiceKeyAttribute("oneselfID")>  _
Public Class 用户试卷适用级别
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _oneselfID As String
    
    ''' <summary>
    ''' Plain string with no validation. Nothing and empty text are both accepted.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _适用级别 As String
    
    ''' <summary>
    ''' When sorting or filtering by 排序, entities without a value need explicit handling. In Visual
    ''' Basic, comparing an empty Nullable with a number yields Nothing, which an If treats as
    ''' False.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _排序 As Global.System.Nullable(Of Integer)
    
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
    '''Create a new 用户试卷适用级别 object.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function Create用户试卷适用级别(ByVal oneselfID As String) As 用户试卷适用级别
        ' Parameterless construction leaves 排序 and every date with no value and every string
        ' Nothing.
        Dim l用户试卷适用级别 As New 用户试卷适用级别
        ' Setting the key through the property notifies, but no handler can be attached to a
        ' brand-new object, so nothing observes it.
        l用户试卷适用级别.oneselfID = oneselfID
        Return l用户试卷适用级别
    End Function
    
    '''<summary>
    '''There are no comments for Property oneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property oneselfID() As String
        Get
            Return Me._oneselfID
        End Get
        Set(ByVal value As String)
            Me._oneselfID = value
            ' The literal must match the property's lower-case name exactly for listeners to
            ' resolve it.
            Me.OnPropertyChanged("oneselfID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property 适用级别 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 适用级别() As String
        Get
            Return Me._适用级别
        End Get
        Set(ByVal value As String)
            Me._适用级别 = value
            ' Raised on every assignment, with no comparison to the previous value.
            Me.OnPropertyChanged("适用级别")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property 排序 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 排序() As Global.System.Nullable(Of Integer)
        Get
            Return Me._排序
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ' For example, assigning 2 then 2 again stores 2 once in effect but raises
            ' PropertyChanged("排序") twice.
            Me._排序 = value
            Me.OnPropertyChanged("排序")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property 日期 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._日期
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me._日期 = value
            ' Nothing is a valid value and is reported like any other.
            Me.OnPropertyChanged("日期")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property 审核 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set(ByVal value As String)
            Me._审核 = value
            ' Independent of 审核日期 and the 审核用户 fields. None changes when this one does.
            Me.OnPropertyChanged("审核")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property 审核用户OneselfID in the schema.
    '''</summary>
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
    
    '''<summary>
    '''There are no comments for Property 审核用户 in the schema.
    '''</summary>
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
    
    '''<summary>
    '''There are no comments for Property 审核姓名 in the schema.
    '''</summary>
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
    
    '''<summary>
    '''There are no comments for Property 审核日期 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._审核日期
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ' The stored date is kept as given, with no rounding to the day.
            Me._审核日期 = value
            Me.OnPropertyChanged("审核日期")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property 添加OneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set(ByVal value As String)
            Me._添加OneselfID = value
            ' Changing the 添加 ID does not update 添加用户, 添加姓名 or 添加日期.
            Me.OnPropertyChanged("添加OneselfID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property 添加用户 in the schema.
    '''</summary>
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
    
    '''<summary>
    '''There are no comments for Property 添加姓名 in the schema.
    '''</summary>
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
    
    '''<summary>
    '''There are no comments for Property 添加日期 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._添加日期
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me._添加日期 = value
            ' Same write-then-notify order as the other setters, so handlers already see the new
            ' date.
            Me.OnPropertyChanged("添加日期")
        End Set
    End Property
    
    ''' <summary>
    ''' The hidden PropertyChangedEvent field is created for this class alone. Handlers attached to
    ''' one instance never see another instance's changes.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This is the single path for all notifications in this class, so overriding it controls every
    ''' setter's event.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' PropertyChangedEvent is Nothing until a handler is attached, so unobserved objects raise
        ' nothing.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' Only the sender and the property name are passed. Listeners read the property again
            ' for its current value.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class
