Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Services.Common


'''<summary>
'''There are no comments for 个人收发信息 in the schema.
'''</summary>
<EntitySet("个人收发信息"),  _
 DataServiceKey("OneselfID")>  _
Public Class 个人收发信息
    Implements INotifyPropertyChanged

    '''<summary>
    '''There are no comments for Property OneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property OneselfID() As String
        Get
            Return _OneselfID
        End Get
        Set
            ' No validation is done. Nothing, empty and overlong strings are stored as given.
            ' OneselfID is the key named in DataServiceKey, so the attribute text and this
            ' property name must stay identical.
            _OneselfID = value
            ' The event fires on every assignment, even when the new value equals the old one.
            ' Listeners may see repeated notifications and should not treat each one as a real
            ' change.
            OnPropertyChanged("OneselfID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _OneselfID As String

    '''<summary>
    '''There are no comments for Property 用户分类OneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户分类OneselfID() As String
        Get
            Return _用户分类OneselfID
        End Get
        Set
            ' The value is stored as given, with no check that it refers to an existing
            ' record.
            _用户分类OneselfID = value
            OnPropertyChanged("用户分类OneselfID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户分类OneselfID As String

    '''<summary>
    '''There are no comments for Property 用户发送OneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户发送OneselfID() As String
        Get
            Return _用户发送OneselfID
        End Get
        Set
            _用户发送OneselfID = value
            OnPropertyChanged("用户发送OneselfID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户发送OneselfID As String

    '''<summary>
    '''There are no comments for Property 发送日期 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 发送日期() As Global.System.Nullable(Of Date)
        Get
            Return _发送日期
        End Get
        Set
            ' Nothing means no date. Check HasValue before reading Value, because Value throws
            ' InvalidOperationException when there is no date.
            _发送日期 = value
            OnPropertyChanged("发送日期")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _发送日期 As Global.System.Nullable(Of Date)

    '''<summary>
    '''There are no comments for Property 标题 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 标题() As String
        Get
            Return _标题
        End Get
        Set
            _标题 = value
            OnPropertyChanged("标题")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _标题 As String

    '''<summary>
    '''There are no comments for Property 内容 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 内容() As String
        Get
            Return _内容
        End Get
        Set
            _内容 = value
            OnPropertyChanged("内容")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _内容 As String

    '''<summary>
    '''There are no comments for Property 知识点OneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 知识点OneselfID() As String
        Get
            Return _知识点OneselfID
        End Get
        Set
            _知识点OneselfID = value
            OnPropertyChanged("知识点OneselfID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _知识点OneselfID As String

    '''<summary>
    '''There are no comments for Property 用户接收OneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户接收OneselfID() As String
        Get
            Return _用户接收OneselfID
        End Get
        Set
            _用户接收OneselfID = value
            OnPropertyChanged("用户接收OneselfID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户接收OneselfID As String

    '''<summary>
    '''There are no comments for Property 状态 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 状态() As String
        Get
            Return _状态
        End Get
        Set
            _状态 = value
            OnPropertyChanged("状态")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _状态 As String

    '''<summary>
    '''There are no comments for Property 日期 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 日期() As Global.System.Nullable(Of Date)
        Get
            Return _日期
        End Get
        Set
            _日期 = value
            OnPropertyChanged("日期")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _日期 As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' The public parameterless constructor lets the data service client build instances when
    ''' it reads a response. Adding only constructors that take parameters would stop that.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    '''<summary>
    '''Create a new 个人收发信息 object.
    '''</summary>
    '''<param name="oneselfID">Initial value of the OneselfID property.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function Create个人收发信息(ByVal oneselfID As String) As 个人收发信息
        ' Only the key is set. Every other property stays Nothing, and nullable dates stay
        ' without a value.
        Dim 个人收发信息 As 个人收发信息
        个人收发信息 = New 个人收发信息()
        个人收发信息.OneselfID = oneselfID
        ' Setting OneselfID above raised PropertyChanged before any caller could attach a
        ' handler, so no listener saw it.
        Return 个人收发信息
    End Function

    ''' <summary>
    ''' A subscriber stays reachable for as long as this record is, until it removes its
    ''' handler.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    '''<summary>
    '''This method is invoked whenever a property value is changed.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' This method is Overridable. An override that does not call this base method silences
        ' PropertyChanged for every property of the class.
        Dim currentHandler As PropertyChangedEventHandler
        ' PropertyChangedEvent is the hidden backing field Visual Basic creates for the
        ' PropertyChanged event. It stays Nothing until the first handler is attached.
        currentHandler = Me.PropertyChangedEvent
        ' With no handler attached, no PropertyChangedEventArgs is built. That is always the
        ' case for a record just made by New or Create个人收发信息.
        If Not (currentHandler Is Nothing) Then
            ' The name passed in must match the property name exactly, because listeners match
            ' on that string. If a property is renamed without its string, updates for it stop
            ' with no error.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class

'''<summary>
'''There are no comments for 数据库升级SQL in the schema.
'''</summary>
<DataServiceKey("OneselfID"),  _
 EntitySet("数据库升级SQL")>  _
Public Class 数据库升级SQL
    Implements INotifyPropertyChanged

    '''<summary>
    '''There are no comments for Property OneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property OneselfID() As String
        Get
            Return _OneselfID
        End Get
        Set
            ' This is the key named in DataServiceKey. The client tells records apart by this
            ' value, so two records with the same OneselfID are treated as the same entity.
            _OneselfID = value
            OnPropertyChanged("OneselfID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _OneselfID As String

    '''<summary>
    '''There are no comments for Property 数据库升级SQL1 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 数据库升级SQL1() As String
        Get
            Return _数据库升级SQL1
        End Get
        Set
            ' The text is stored unchanged. Nothing here checks or runs it.
            _数据库升级SQL1 = value
            OnPropertyChanged("数据库升级SQL1")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _数据库升级SQL1 As String

    '''<summary>
    '''There are no comments for Property 日期 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 日期() As Global.System.Nullable(Of Date)
        Get
            Return _日期
        End Get
        Set
            ' Nothing is a valid value and means no date was supplied.
            _日期 = value
            OnPropertyChanged("日期")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _日期 As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' The parameterless constructor is required for materialization from service responses.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    '''<summary>
    '''Create a new 数据库升级SQL object.
    '''</summary>
    '''<param name="oneselfID">Initial value of the OneselfID property.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function Create数据库升级SQL(ByVal oneselfID As String) As 数据库升级SQL
        ' Only OneselfID is filled in. 数据库升级SQL1 and 日期 stay empty until they are set.
        Dim 数据库升级SQL As 数据库升级SQL
        数据库升级SQL = New 数据库升级SQL()
        数据库升级SQL.OneselfID = oneselfID
        Return 数据库升级SQL
    End Function

    ''' <summary>
    ''' Handlers attached here keep their owners alive as long as this record lives.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    '''<summary>
    '''This method is invoked whenever a property value is changed.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' PropertyChangedEvent is the compiler-made field behind the event declared above.
        Dim currentHandler As PropertyChangedEventHandler
        currentHandler = Me.PropertyChangedEvent
        ' As in the other records, the check avoids allocating event arguments when there are
        ' no listeners.
        If Not (currentHandler Is Nothing) Then
            ' The string comes from the setter that called this method and must match that
            ' property's name.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class

'''<summary>
'''There are no comments for 系统版本 in the schema.
'''</summary>
<EntitySet("系统版本"),  _
 DataServiceKey("OneselfID")>  _
Public Class 系统版本
    Implements INotifyPropertyChanged

    '''<summary>
    '''There are no comments for Property OneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property OneselfID() As String
        Get
            Return _OneselfID
        End Get
        Set
            ' This is the key property from DataServiceKey, so it must keep this exact name.
            _OneselfID = value
            OnPropertyChanged("OneselfID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _OneselfID As String

    '''<summary>
    '''There are no comments for Property 数据库版本 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 数据库版本() As String
        Get
            Return _数据库版本
        End Get
        Set
            ' Version values are plain strings. Comparing them as text does not order them
            ' numerically, for example "10" sorts before "9".
            _数据库版本 = value
            OnPropertyChanged("数据库版本")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _数据库版本 As String

    '''<summary>
    '''There are no comments for Property 软件版本 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 软件版本() As String
        Get
            Return _软件版本
        End Get
        Set
            _软件版本 = value
            OnPropertyChanged("软件版本")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _软件版本 As String

    '''<summary>
    '''There are no comments for Property 数据库升级代码 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 数据库升级代码() As String
        Get
            Return _数据库升级代码
        End Get
        Set
            _数据库升级代码 = value
            OnPropertyChanged("数据库升级代码")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _数据库升级代码 As String

    '''<summary>
    '''There are no comments for Property 日期 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 日期() As Global.System.Nullable(Of Date)
        Get
            Return _日期
        End Get
        Set
            ' The date is nullable, so code that reads it must handle a missing value.
            _日期 = value
            OnPropertyChanged("日期")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _日期 As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' The client creates instances through this constructor when reading responses.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    '''<summary>
    '''Create a new 系统版本 object.
    '''</summary>
    '''<param name="oneselfID">Initial value of the OneselfID property.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function Create系统版本(ByVal oneselfID As String) As 系统版本
        ' Create系统版本 sets only the key. The version strings come back as Nothing until
        ' assigned.
        Dim 系统版本 As 系统版本
        系统版本 = New 系统版本()
        系统版本.OneselfID = oneselfID
        Return 系统版本
    End Function

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    '''<summary>
    '''This method is invoked whenever a property value is changed.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' The local copy is only tested for Nothing. RaiseEvent below reads the event field
        ' again on its own.
        Dim currentHandler As PropertyChangedEventHandler
        currentHandler = Me.PropertyChangedEvent
        ' When no handler is attached, the method returns without doing anything.
        If Not (currentHandler Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class

'''<summary>
'''There are no comments for 系统版本信息 in the schema.
'''</summary>
<EntitySet("系统版本信息"),  _
 DataServiceKey("OneselfID")>  _
Public Class 系统版本信息
    Implements INotifyPropertyChanged

    '''<summary>
    '''There are no comments for Property OneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property OneselfID() As String
        Get
            Return _OneselfID
        End Get
        Set
            ' This is the key named in DataServiceKey. The attribute and this property name
            ' must change together.
            _OneselfID = value
            OnPropertyChanged("OneselfID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _OneselfID As String

    '''<summary>
    '''There are no comments for Property 系统版本 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 系统版本() As String
        Get
            Return _系统版本
        End Get
        Set
            ' The property 系统版本 shares its name with the class 系统版本. Inside this class the
            ' bare name means the property, so the class has to be qualified when it is needed
            ' here.
            _系统版本 = value
            OnPropertyChanged("系统版本")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _系统版本 As String

    '''<summary>
    '''There are no comments for Property 数据库版本 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 数据库版本() As String
        Get
            Return _数据库版本
        End Get
        Set
            ' The string is stored as given, with no format check.
            _数据库版本 = value
            OnPropertyChanged("数据库版本")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _数据库版本 As String

    ''' <summary>
    ''' A parameterless constructor is needed so the client can materialize records.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    '''<summary>
    '''Create a new 系统版本信息 object.
    '''</summary>
    '''<param name="oneselfID">Initial value of the OneselfID property.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function Create系统版本信息(ByVal oneselfID As String) As 系统版本信息
        ' Only the key is set. Both version strings start as Nothing.
        Dim 系统版本信息 As 系统版本信息
        系统版本信息 = New 系统版本信息()
        系统版本信息.OneselfID = oneselfID
        Return 系统版本信息
    End Function

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    '''<summary>
    '''This method is invoked whenever a property value is changed.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' Same pattern as the other records: the event field is read and tested before
        ' raising.
        Dim currentHandler As PropertyChangedEventHandler
        currentHandler = Me.PropertyChangedEvent
        If Not (currentHandler Is Nothing) Then
            ' The name passed in must equal the property name or listeners will ignore it.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class

'''<summary>
'''There are no comments for 系统年级 in the schema.
'''</summary>
<DataServiceKey("OneselfID"),  _
 EntitySet("系统年级")>  _
Public Class 系统年级
    Implements INotifyPropertyChanged

    '''<summary>
    '''There are no comments for Property OneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property OneselfID() As String
        Get
            Return _OneselfID
        End Get
        Set
            ' The key property named in DataServiceKey. Records are identified by this value.
            _OneselfID = value
            OnPropertyChanged("OneselfID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _OneselfID As String

    '''<summary>
    '''There are no comments for Property 年级 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 年级() As String
        Get
            Return _年级
        End Get
        Set
            ' The value is stored as given, and duplicates across records are not prevented
            ' here.
            _年级 = value
            OnPropertyChanged("年级")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _年级 As String

    '''<summary>
    '''There are no comments for Property 排序 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 排序() As Global.System.Nullable(Of Integer)
        Get
            Return _排序
        End Get
        Set
            ' Nullable(Of Integer): Nothing is a distinct state, not zero. When sorting on
            ' this value, decide where records without a value should go.
            _排序 = value
            OnPropertyChanged("排序")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _排序 As Global.System.Nullable(Of Integer)

    '''<summary>
    '''There are no comments for Property 日期 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 日期() As Global.System.Nullable(Of Date)
        Get
            Return _日期
        End Get
        Set
            ' Nothing means no date. Reading Value without checking HasValue throws.
            _日期 = value
            OnPropertyChanged("日期")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _日期 As Global.System.Nullable(Of Date)

    '''<summary>
    '''There are no comments for Property 审核 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核() As String
        Get
            Return _审核
        End Get
        Set
            ' Stored as a free string, with no set of allowed values enforced here.
            _审核 = value
            OnPropertyChanged("审核")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核 As String

    '''<summary>
    '''There are no comments for Property 审核用户OneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核用户OneselfID() As String
        Get
            Return _审核用户OneselfID
        End Get
        Set
            ' These OneselfID fields hold plain strings. Nothing checks that they match the
            ' companion user and name fields.
            _审核用户OneselfID = value
            OnPropertyChanged("审核用户OneselfID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核用户OneselfID As String

    '''<summary>
    '''There are no comments for Property 审核用户 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核用户() As String
        Get
            Return _审核用户
        End Get
        Set
            _审核用户 = value
            OnPropertyChanged("审核用户")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核用户 As String

    '''<summary>
    '''There are no comments for Property 审核姓名 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核姓名() As String
        Get
            Return _审核姓名
        End Get
        Set
            _审核姓名 = value
            OnPropertyChanged("审核姓名")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核姓名 As String

    '''<summary>
    '''There are no comments for Property 审核日期 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 审核日期() As Global.System.Nullable(Of Date)
        Get
            Return _审核日期
        End Get
        Set
            ' This date is independent of 日期 and 添加日期. Nothing here keeps the three in any
            ' order.
            _审核日期 = value
            OnPropertyChanged("审核日期")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _审核日期 As Global.System.Nullable(Of Date)

    '''<summary>
    '''There are no comments for Property 添加OneselfID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加OneselfID() As String
        Get
            Return _添加OneselfID
        End Get
        Set
            ' Like the 审核 fields, the 添加 fields are set one by one. Each assignment raises its
            ' own notification.
            _添加OneselfID = value
            OnPropertyChanged("添加OneselfID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加OneselfID As String

    '''<summary>
    '''There are no comments for Property 添加用户 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加用户() As String
        Get
            Return _添加用户
        End Get
        Set
            _添加用户 = value
            OnPropertyChanged("添加用户")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加用户 As String

    '''<summary>
    '''There are no comments for Property 添加姓名 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加姓名() As String
        Get
            Return _添加姓名
        End Get
        Set
            _添加姓名 = value
            OnPropertyChanged("添加姓名")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加姓名 As String

    '''<summary>
    '''There are no comments for Property 添加日期 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 添加日期() As Global.System.Nullable(Of Date)
        Get
            Return _添加日期
        End Get
        Set
            ' A nullable date, so a missing value must be handled.
            _添加日期 = value
            OnPropertyChanged("添加日期")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _添加日期 As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' The client needs the parameterless constructor to build records from responses.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    '''<summary>
    '''Create a new 系统年级 object.
    '''</summary>
    '''<param name="oneselfID">Initial value of the OneselfID property.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function Create系统年级(ByVal oneselfID As String) As 系统年级
        ' Create系统年级 sets only OneselfID. 排序 and every date stay without a value until
        ' assigned.
        Dim 系统年级 As 系统年级
        系统年级 = New 系统年级()
        系统年级.OneselfID = oneselfID
        Return 系统年级
    End Function

    ''' <summary>
    ''' Subscribers are kept alive by this record until they remove their handlers.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    '''<summary>
    '''This method is invoked whenever a property value is changed.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' This is the compiler-made event field, tested before raising so that no event
        ' arguments are built when there are no listeners.
        Dim currentHandler As PropertyChangedEventHandler
        currentHandler = Me.PropertyChangedEvent
        If Not (currentHandler Is Nothing) Then
            ' The property name string must match exactly, or listeners matching by name will
            ' miss the change.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class
