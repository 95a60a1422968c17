
''' <summary>
''' Defines two client-side entity types for WCF Data Services. Each is a flat record of string,
''' byte-array, nullable-number and nullable-date values keyed by OneselfID. Callers build an
''' instance with the shared Create function or New, then assign properties. Every setter stores the
''' value and then calls OnPropertyChanged, which raises INotifyPropertyChanged.PropertyChanged with
''' that property's name so subscribed listeners learn what changed. The two classes share no state
''' and differ only in type name, factory name and the entity set named in their attributes.
''' Byte-array getters hand out copies, while byte-array setters keep the caller's own array.
''' </summary>
<Global.System.Data.Services.Common.DataServiceKeyAttribute("OneselfID"),  _
 Global.System.Data.Services.Common.EntitySetAttribute("用户试题参考答案g1")>  _
Public Class 用户试题参考答案g1
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing field of the key property named in DataServiceKeyAttribute; it stays Nothing until
    ''' the factory or the OneselfID setter assigns it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _OneselfID As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _试题OneselfID As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _编号 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户答案 As String
    
    ''' <summary>
    ''' Held by reference: the 用户分析 setter stores whatever array it is given without copying, so
    ''' this field may share its array with the code that set it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户分析 As Byte()
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户分析文件名 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户分析文件类型 As String
    
    ''' <summary>
    ''' Nullable(Of Date) lets an unset value be Nothing (HasValue False) rather than a default
    ''' date; every other date field in the class follows the same rule.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户答题日期 As Global.System.Nullable(Of Date)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _参考答案 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _答案关键字 As String
    
    ''' <summary>
    ''' Nullable(Of Integer), so an unset value (HasValue False) stays distinct from an explicit 0.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _正确得分比 As Global.System.Nullable(Of Integer)
    
    ''' <summary>
    ''' 分数 and 得分 are independent Nullable(Of Double) fields; the class computes neither of them
    ''' from 正确得分比 or from any other field.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分数 As Global.System.Nullable(Of Double)
    
    ''' <summary>
    ''' Second byte-array field with the same ownership rule as _用户分析: it holds the exact array last
    ''' passed to its setter.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分析 As Byte()
    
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
    ''' Returns a new instance with only the key set; every other field keeps its default, which is
    ''' Nothing for strings and arrays and no value for the Nullable fields. oneselfID is not
    ''' checked, so Nothing or an empty string is stored as given.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function Create用户试题参考答案g1(ByVal oneselfID As String) As 用户试题参考答案g1
        Dim __result As 用户试题参考答案g1 = New 用户试题参考答案g1()
        ' Assigns through the property rather than the field; the PropertyChanged raise that
        ' follows finds no handler on a brand-new object, so no listener is notified at this
        ' point.
        __result.OneselfID = oneselfID
        Return __result
    End Function
    
    ''' <summary>
    ''' The setter accepts any string, including Nothing. It raises PropertyChanged even when the
    ''' new value equals the old one, because no comparison is made.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set
            Me._OneselfID = value
            ' The string must match the property name exactly, because listeners use it to
            ' identify the changed property. Renaming the property without updating this string
            ' makes notifications name a property that no longer exists.
            Me.OnPropertyChanged("OneselfID")
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as a plain string; the class does not check that it refers to any existing record.
    ''' </summary>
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户分析() As Byte()
        Get
            ' Returns a copy so that a caller who edits the returned array cannot change the
            ' stored bytes. For example, with stored bytes {1, 2, 3}, setting element 0 of the
            ' result to 9 leaves the stored first byte at 1.
            If (Not (Me._用户分析) Is Nothing) Then
                ' Array.Clone makes a shallow copy, which for Byte elements copies every value.
                ' Each read allocates a new array, so repeated reads of a large payload copy it
                ' each time.
                Return CType(Me._用户分析.Clone,Byte())
            Else
                ' A missing array is returned as Nothing, because calling Clone on Nothing would
                ' throw a NullReferenceException.
                Return Nothing
            End If
        End Get
        Set
            ' Stores the caller's array itself. If the caller later sets element 0 of that same
            ' array to 9, the next read returns a copy that already shows 9.
            Me._用户分析 = value
            Me.OnPropertyChanged("用户分析")
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing in the class keeps 用户分析文件名 and 用户分析文件类型 consistent with the 用户分析 bytes; setting one
    ''' leaves the others unchanged.
    ''' </summary>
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
    
    ''' <summary>
    ''' Accepts any Integer or Nothing; no range is enforced, so negative values or values above 100
    ''' are stored unchanged.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 正确得分比() As Global.System.Nullable(Of Integer)
        Get
            Return Me._正确得分比
        End Get
        Set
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
            Me._分数 = value
            Me.OnPropertyChanged("分数")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 分析() As Byte()
        Get
            ' Follows the same rule as 用户分析: each read returns a fresh copy, and Nothing is passed
            ' through without calling Clone.
            If (Not (Me._分析) Is Nothing) Then
                Return CType(Me._分析.Clone,Byte())
            Else
                Return Nothing
            End If
        End Get
        Set
            ' Keeps the given reference rather than a copy, so later edits the caller makes to
            ' that array show up in subsequent reads.
            Me._分析 = value
            Me.OnPropertyChanged("分析")
        End Set
    End Property
    
    ''' <summary>
    ''' Like the 用户分析 trio, 分析文件名 and 分析文件类型 are set independently of 分析; no setter updates a
    ''' companion field.
    ''' </summary>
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
    
    ''' <summary>
    ''' Plain string with no validation; any value, including Nothing, is stored and announced.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set
            Me._审核 = value
            Me.OnPropertyChanged("审核")
        End Set
    End Property
    
    ''' <summary>
    ''' 审核用户OneselfID, 审核用户, 审核姓名 and 审核日期 are four separate fields; assigning one never fills in or
    ''' clears the others.
    ''' </summary>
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
    
    ''' <summary>
    ''' The 添加 group, like the 审核 group, consists of independent fields that the class never fills
    ''' in itself.
    ''' </summary>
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
    
    ''' <summary>
    ''' No code in the class sets this automatically; it stays Nothing (HasValue False) unless a
    ''' caller assigns it.
    ''' </summary>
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
    
    ''' <summary>
    ''' Declaring the event makes VB generate the hidden PropertyChangedEvent delegate field that
    ''' OnPropertyChanged tests; handlers added with AddHandler are combined into that field.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Overridable so a subclass can intercept or extend every notification; each setter in the
    ''' class passes its own property name here.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' Skips allocating PropertyChangedEventArgs when no handler is attached, as on a freshly
        ' created instance.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' Handlers run synchronously before the setter returns. An exception thrown by a
            ' handler propagates out of the property assignment after the field has already been
            ' updated.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class

''' <summary>
''' Same fields, behaviour and copy rules as 用户试题参考答案g1, but bound to the entity set 用户试题参考答案g2. The
''' two types share no fields or events, so a change to one never notifies listeners of the other.
''' </summary>
<Global.System.Data.Services.Common.DataServiceKeyAttribute("OneselfID"),  _
 Global.System.Data.Services.Common.EntitySetAttribute("用户试题参考答案g2")>  _
Public Class 用户试题参考答案g2
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Key field for this type. It starts as Nothing and is set by Create用户试题参考答案g2 or the
    ''' OneselfID setter.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _OneselfID As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _试题OneselfID As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _编号 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户答案 As String
    
    ''' <summary>
    ''' Shares its array with whoever last assigned 用户分析, because the setter stores the reference
    ''' rather than a copy.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户分析 As Byte()
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户分析文件名 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户分析文件类型 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户答题日期 As Global.System.Nullable(Of Date)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _参考答案 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _答案关键字 As String
    
    ''' <summary>
    ''' Unset is Nothing (HasValue False), which is different from 0. Neither this value nor the
    ''' score fields constrain one another.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _正确得分比 As Global.System.Nullable(Of Integer)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分数 As Global.System.Nullable(Of Double)
    
    ''' <summary>
    ''' Holds the exact array passed to the 分析 setter; reads go through a Clone, writes do not.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分析 As Byte()
    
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
    ''' Builds an instance whose only assigned field is the key. The argument is not checked, so
    ''' Nothing or an empty string becomes the key as given.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function Create用户试题参考答案g2(ByVal oneselfID As String) As 用户试题参考答案g2
        Dim __result As 用户试题参考答案g2 = New 用户试题参考答案g2()
        ' The setter raises PropertyChanged, but no handler can have been attached to an object
        ' created on the previous line, so nothing is notified.
        __result.OneselfID = oneselfID
        Return __result
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set
            Me._OneselfID = value
            ' Raised on every assignment, including one that repeats the current value. The
            ' literal must keep matching the property name for listeners to identify it.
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
    ''' Getter and setter are asymmetric: reads hand out a copy, writes keep the caller's array.
    ''' Code that mutates a buffer after assigning it therefore changes what this entity holds.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户分析() As Byte()
        Get
            ' Nothing short-circuits to Nothing so that Clone is only called on a real array.
            If (Not (Me._用户分析) Is Nothing) Then
                ' For example, stored bytes {4, 5}: the caller gets a new {4, 5}, and writing to
                ' it leaves the stored {4, 5} unchanged.
                Return CType(Me._用户分析.Clone,Byte())
            Else
                Return Nothing
            End If
        End Get
        Set
            ' The field is updated before the notification, so a handler reading 用户分析 inside
            ' PropertyChanged already sees the new array.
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
    
    ''' <summary>
    ''' Accepts any Integer or Nothing without a range check; 150 or -5 are stored as given.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 正确得分比() As Global.System.Nullable(Of Integer)
        Get
            Return Me._正确得分比
        End Get
        Set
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
            Me._分数 = value
            Me.OnPropertyChanged("分数")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 分析() As Byte()
        Get
            ' Same copy-on-read rule as 用户分析 in this class; a Nothing field yields Nothing.
            If (Not (Me._分析) Is Nothing) Then
                Return CType(Me._分析.Clone,Byte())
            Else
                Return Nothing
            End If
        End Get
        Set
            ' Stores the reference unchanged; a later edit to the caller's array is visible on the
            ' next read.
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
    
    ''' <summary>
    ''' Nullable(Of Date): Nothing means unset and is announced through PropertyChanged like any
    ''' other value.
    ''' </summary>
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
    
    ''' <summary>
    ''' Plain string with no validation. Assigning Nothing is stored and announced like any other
    ''' value.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set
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
    
    ''' <summary>
    ''' Never filled in by the class itself; it remains Nothing until a caller assigns a date.
    ''' </summary>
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
    
    ''' <summary>
    ''' The generated PropertyChangedEvent field behind this event is separate from g1's, so
    ''' subscribers must attach to each instance they want to hear from.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter in this class routes through here; an override must call the base to keep
    ''' listeners informed.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' When no subscriber is attached, no event-args object is created and the call returns at
        ' once.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' Runs handlers on the calling thread before the setter returns; a throwing handler
            ' surfaces from the assignment, while the field keeps its new value.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class
