Option Strict On
Option Explicit On


''' <summary>
''' OneselfID is declared as the entity key, and the entity set name must match the set exposed by
''' the data service. Renaming either breaks the mapping between this class and the service.
''' </summary>
<System.Data.Services.Common.DataServiceKey("OneselfID"),  _
 System.Data.Services.Common.EntitySet("用户试题参考答案zk")>  _
Public Class 用户试题参考答案zk
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    '''<summary>
    '''Create a new 用户试题参考答案zk object.
    '''</summary>
    '''<param name="oneselfID">Initial value of the OneselfID property.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function Create用户试题参考答案zk(ByVal oneselfID As String) As 用户试题参考答案zk
        ' Only the key is set. Every other string and array stays Nothing, and every Nullable
        ' field has no value. The PropertyChanged raised by this assignment reaches no one,
        ' because no handler can be attached yet.
        Dim 用户试题参考答案zk As 用户试题参考答案zk = New 用户试题参考答案zk()
        用户试题参考答案zk.OneselfID = oneselfID
        Return 用户试题参考答案zk
    End Function
    
    ''' <summary>
    ''' The key is not checked on assignment, so Nothing, an empty string and duplicate keys are all
    ''' accepted here. Changing it after the entity is attached changes which key this object
    ''' reports.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _OneselfID As String
    '''<summary>
    '''There are no comments for OneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set
            Me._OneselfID = value
            ' Every setter raises PropertyChanged, even when the new value equals the old one. Any
            ' listener therefore sees each assignment as a change. The string passed must match
            ' the property name exactly, or listeners that look the property up by name will miss
            ' it.
            Me.OnPropertyChanged("OneselfID")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _试题OneselfID As String
    '''<summary>
    '''There are no comments for 试题OneselfID in the schema.
    '''</summary>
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
    Private _编号 As String
    '''<summary>
    '''There are no comments for 编号 in the schema.
    '''</summary>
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
    Private _用户答案 As String
    '''<summary>
    '''There are no comments for 用户答案 in the schema.
    '''</summary>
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
    Private _用户分析 As Byte()
    '''<summary>
    '''There are no comments for 用户分析 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户分析() As Byte()
        Get
            ' Each read returns a fresh copy of the array, so changing the returned bytes never
            ' alters the stored value and never raises PropertyChanged. Every read of a large
            ' attachment also allocates and copies the whole array again, so read it once into a
            ' local before looping over it. Nothing stays Nothing rather than becoming an empty
            ' array.
            If (Not (Me._用户分析) Is Nothing) Then
                Return CType(Me._用户分析.Clone,Byte())
            Else
                Return Nothing
            End If
        End Get
        Set
            ' The setter stores the caller's array itself, not a copy. Changing that array's
            ' contents after assigning it changes this entity without any PropertyChanged
            ' notification. Assign a new array to have the change announced.
            Me._用户分析 = value
            Me.OnPropertyChanged("用户分析")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户分析文件名 As String
    '''<summary>
    '''There are no comments for 用户分析文件名 in the schema.
    '''</summary>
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
    Private _用户分析文件类型 As String
    '''<summary>
    '''There are no comments for 用户分析文件类型 in the schema.
    '''</summary>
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
    
    ''' <summary>
    ''' A Nullable with no value is different from a default Date. The absence of a value is kept as
    ''' no value and is not turned into a placeholder date.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户答题日期 As Global.System.Nullable(Of Date)
    '''<summary>
    '''There are no comments for 用户答题日期 in the schema.
    '''</summary>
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
    Private _参考答案 As String
    '''<summary>
    '''There are no comments for 参考答案 in the schema.
    '''</summary>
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
    Private _答案关键字 As String
    '''<summary>
    '''There are no comments for 答案关键字 in the schema.
    '''</summary>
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
    ''' No value and a value of 0 are different states. No range is enforced, so negative numbers
    ''' and numbers above 100 are stored as given.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _正确得分比 As Global.System.Nullable(Of Integer)
    '''<summary>
    '''There are no comments for 正确得分比 in the schema.
    '''</summary>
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
    
    ''' <summary>
    ''' Being Nullable lets "not set" be told apart from a score of 0.0. Any Double is accepted,
    ''' including NaN and infinities.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分数 As Global.System.Nullable(Of Double)
    '''<summary>
    '''There are no comments for 分数 in the schema.
    '''</summary>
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
    Private _分析 As Byte()
    '''<summary>
    '''There are no comments for 分析 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 分析() As Byte()
        Get
            ' The getter clones like the one for 用户分析, and the same rules apply. Bytes written
            ' into the returned array are lost, and a stored Nothing comes back as Nothing.
            If (Not (Me._分析) Is Nothing) Then
                Return CType(Me._分析.Clone,Byte())
            Else
                Return Nothing
            End If
        End Get
        Set
            ' The caller's array reference is kept as given, so later changes to its contents go
            ' unannounced.
            Me._分析 = value
            Me.OnPropertyChanged("分析")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分析文件名 As String
    '''<summary>
    '''There are no comments for 分析文件名 in the schema.
    '''</summary>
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
    Private _分析文件类型 As String
    '''<summary>
    '''There are no comments for 分析文件类型 in the schema.
    '''</summary>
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
    Private _知识点OneselfID As String
    '''<summary>
    '''There are no comments for 知识点OneselfID in the schema.
    '''</summary>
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
    
    ''' <summary>
    ''' As with 分数, no value means unset, not zero, and no bounds are checked.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _得分 As Global.System.Nullable(Of Double)
    '''<summary>
    '''There are no comments for 得分 in the schema.
    '''</summary>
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
    ''' An unset value stays without a value and is not replaced by Date's default.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _日期 As Global.System.Nullable(Of Date)
    '''<summary>
    '''There are no comments for 日期 in the schema.
    '''</summary>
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
    ''' The field is free text with no fixed values checked here, and it is not tied to
    ''' 审核用户OneselfID or 审核日期 being set.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核 As String
    '''<summary>
    '''There are no comments for 审核 in the schema.
    '''</summary>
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
    Private _审核用户OneselfID As String
    '''<summary>
    '''There are no comments for 审核用户OneselfID in the schema.
    '''</summary>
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
    Private _审核用户 As String
    '''<summary>
    '''There are no comments for 审核用户 in the schema.
    '''</summary>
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
    Private _审核姓名 As String
    '''<summary>
    '''There are no comments for 审核姓名 in the schema.
    '''</summary>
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
    
    ''' <summary>
    ''' No ordering against 添加日期 or any other date is enforced here.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核日期 As Global.System.Nullable(Of Date)
    '''<summary>
    '''There are no comments for 审核日期 in the schema.
    '''</summary>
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
    Private _添加OneselfID As String
    '''<summary>
    '''There are no comments for 添加OneselfID in the schema.
    '''</summary>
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
    Private _添加用户 As String
    '''<summary>
    '''There are no comments for 添加用户 in the schema.
    '''</summary>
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
    Private _添加姓名 As String
    '''<summary>
    '''There are no comments for 添加姓名 in the schema.
    '''</summary>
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
    ''' This date is not filled in automatically. It keeps no value unless the caller sets one.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加日期 As Global.System.Nullable(Of Date)
    '''<summary>
    '''There are no comments for 添加日期 in the schema.
    '''</summary>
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
    ''' This event implements INotifyPropertyChanged. Handlers attached here receive every
    ''' assignment made through a setter, but not changes made inside a byte array after it was
    ''' stored.
    ''' </summary>
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter in this class calls this. A subclass that overrides it and does not call the
    ''' base method stops all notifications for this entity.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' PropertyChangedEvent is the hidden field behind the PropertyChanged event. It is Nothing
        ' while no handler is attached, and in that case no event args object is allocated.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class

''' <summary>
''' OneselfID is the key here too, and the entity set name must match the service's 用户试题错误表 set. The
''' class has its own copies of the 审核 and 添加 fields, so changes to the matching fields in
''' 用户试题参考答案zk do not carry over.
''' </summary>
<System.Data.Services.Common.DataServiceKey("OneselfID"),  _
 System.Data.Services.Common.EntitySet("用户试题错误表")>  _
Public Class 用户试题错误表
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    '''<summary>
    '''Create a new 用户试题错误表 object.
    '''</summary>
    '''<param name="oneselfID">Initial value of the OneselfID property.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function Create用户试题错误表(ByVal oneselfID As String) As 用户试题错误表
        ' Only OneselfID is filled in, and all other fields keep their defaults. The notification
        ' from this assignment fires before any handler exists.
        Dim 用户试题错误表 As 用户试题错误表 = New 用户试题错误表()
        用户试题错误表.OneselfID = oneselfID
        Return 用户试题错误表
    End Function
    
    ''' <summary>
    ''' The key accepts any string, including Nothing and empty, because no check is made before it
    ''' is stored.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _OneselfID As String
    '''<summary>
    '''There are no comments for OneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set
            Me._OneselfID = value
            Me.OnPropertyChanged("OneselfID")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _试卷OneselfID As String
    '''<summary>
    '''There are no comments for 试卷OneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 试卷OneselfID() As String
        Get
            Return Me._试卷OneselfID
        End Get
        Set
            Me._试卷OneselfID = value
            Me.OnPropertyChanged("试卷OneselfID")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _试题OneselfID As String
    '''<summary>
    '''There are no comments for 试题OneselfID in the schema.
    '''</summary>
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
    Private _试卷名称 As String
    '''<summary>
    '''There are no comments for 试卷名称 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 试卷名称() As String
        Get
            Return Me._试卷名称
        End Get
        Set
            Me._试卷名称 = value
            Me.OnPropertyChanged("试卷名称")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _试题名称 As String
    '''<summary>
    '''There are no comments for 试题名称 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 试题名称() As String
        Get
            Return Me._试题名称
        End Get
        Set
            Me._试题名称 = value
            Me.OnPropertyChanged("试题名称")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _提交原因 As String
    '''<summary>
    '''There are no comments for 提交原因 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 提交原因() As String
        Get
            Return Me._提交原因
        End Get
        Set
            Me._提交原因 = value
            Me.OnPropertyChanged("提交原因")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _演试过程 As Byte()
    '''<summary>
    '''There are no comments for 演试过程 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 演试过程() As Byte()
        Get
            ' A copy is returned on every read, so edits to the result do not reach the entity and
            ' a Nothing value stays Nothing.
            If (Not (Me._演试过程) Is Nothing) Then
                Return CType(Me._演试过程.Clone,Byte())
            Else
                Return Nothing
            End If
        End Get
        Set
            ' The array passed in is stored by reference. Only assigning a new array raises the
            ' notification for 演试过程.
            Me._演试过程 = value
            Me.OnPropertyChanged("演试过程")
        End Set
    End Property
    
    ''' <summary>
    ''' This is free text that the class does not validate. It can be set without setting the other
    ''' 审核 fields.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核 As String
    '''<summary>
    '''There are no comments for 审核 in the schema.
    '''</summary>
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
    Private _审核用户OneselfID As String
    '''<summary>
    '''There are no comments for 审核用户OneselfID in the schema.
    '''</summary>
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
    Private _审核用户 As String
    '''<summary>
    '''There are no comments for 审核用户 in the schema.
    '''</summary>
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
    Private _审核姓名 As String
    '''<summary>
    '''There are no comments for 审核姓名 in the schema.
    '''</summary>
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
    
    ''' <summary>
    ''' An unset review date stays without a value, and no check ties it to 审核 being set.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核日期 As Global.System.Nullable(Of Date)
    '''<summary>
    '''There are no comments for 审核日期 in the schema.
    '''</summary>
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
    Private _添加OneselfID As String
    '''<summary>
    '''There are no comments for 添加OneselfID in the schema.
    '''</summary>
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
    Private _添加用户 As String
    '''<summary>
    '''There are no comments for 添加用户 in the schema.
    '''</summary>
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
    Private _添加姓名 As String
    '''<summary>
    '''There are no comments for 添加姓名 in the schema.
    '''</summary>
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
    ''' This date is not stamped on creation and stays without a value until it is assigned.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加日期 As Global.System.Nullable(Of Date)
    '''<summary>
    '''There are no comments for 添加日期 in the schema.
    '''</summary>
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
    ''' Any string is accepted, including Nothing and empty. No set of allowed values is enforced in
    ''' this class.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _状态 As String
    '''<summary>
    '''There are no comments for 状态 in the schema.
    '''</summary>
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
    
    ''' <summary>
    ''' Only assignments through the setters reach these handlers.
    ''' </summary>
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This is the single path every setter here uses to announce a change. An override must call
    ''' the base method, or no change is announced.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' No event args are created unless a handler is attached. The name passed in is used
        ' unchanged as the PropertyName of the event args.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class
