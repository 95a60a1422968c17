' Defines a WCF Data Services entity keyed by OneselfID that carries seven further values: six
' strings and one byte array. Each value sits behind a property that stores it and then raises
' PropertyChanged with the property's own name. The shared factory builds an instance with only
' the key set, and the other members start as Nothing. All setters route through
' OnPropertyChanged, so a handler attached once sees every assignment in the order it happens. The
' byte-array property differs from the rest because its getter hands back a copy rather than the
' stored array.
Imports System.ComponentModel
Imports System.Data.Services.Common
<EntitySet("用户分组")> _
<DataServiceKey("OneselfID")>  _
Public Partial Class 用户分组
    Implements System.ComponentModel.INotifyPropertyChanged
    
    #Region "基础特性"
    ''' <summary>
    ''' Only the key is assigned here. 用户名, 姓名 and the other string columns remain Nothing, and 头像
    ''' reads back as Nothing until it is set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function Create用户分组(ByVal oneselfID As String) As 用户分组
        Dim 用户分组 = New 用户分组()
        用户分组.OneselfID = oneselfID
        Return 用户分组
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set
            Me._OneselfID = value
            Me.OnPropertyChanged("OneselfID")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _OneselfID As String
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户OneselfID() As String
        Get
            Return Me._用户OneselfID
        End Get
        Set
            Me._用户OneselfID = value
            Me.OnPropertyChanged("用户OneselfID")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户OneselfID As String
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 头像() As Byte()
        Get
            ' Returning a clone keeps callers from editing the stored bytes in place. Each read
            ' allocates a new array, so x.头像 Is x.头像 evaluates to False, and code that reads this
            ' property in a loop pays for a full copy every time.
            If (Not (Me._头像) Is Nothing) Then
                Return CType(Me._头像.Clone,Byte())
            Else
                Return Nothing
            End If
        End Get
        Set
            ' The setter keeps the caller's array itself, not a copy. Changing that array's
            ' elements after assignment therefore alters the entity without any PropertyChanged
            ' being raised.
            Me._头像 = value
            Me.OnPropertyChanged("头像")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _头像() As Byte
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户名() As String
        Get
            Return Me._用户名
        End Get
        Set
            Me._用户名 = value
            ' The string passed to OnPropertyChanged must match the property name exactly, because
            ' bound listeners match on that text. Renaming the property without updating the
            ' string would leave bound views stale.
            Me.OnPropertyChanged("用户名")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户名 As String
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 姓名() As String
        Get
            Return Me._姓名
        End Get
        Set
            Me._姓名 = value
            Me.OnPropertyChanged("姓名")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _姓名 As String
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 性别() As String
        Get
            Return Me._性别
        End Get
        Set
            Me._性别 = value
            Me.OnPropertyChanged("性别")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _性别 As String
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 用户性质() As String
        Get
            Return Me._用户性质
        End Get
        Set
            Me._用户性质 = value
            Me.OnPropertyChanged("用户性质")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户性质 As String
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 状态() As String
        Get
            Return Me._状态
        End Get
        Set
            Me._状态 = value
            Me.OnPropertyChanged("状态")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _状态 As String
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' Raises the event only when a handler is attached. Because this method is Protected
        ' Overridable, a subclass overriding it can react to every property change of this entity.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
        End If
    End Sub
    #End Region
    
End Class
