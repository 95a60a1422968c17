' Defines a WCF Data Services entity keyed by OneselfID. It holds several strings named after
' other entities' keys, the text columns 表名 and 标题, and an optional date. Each property setter
' writes its backing field and then calls OnPropertyChanged with the property's name, which raises
' PropertyChanged if anyone listens. The shared factory goes through the same path to set the key.
' Nothing here checks that the referenced keys exist or fit together, so keeping 学习计划OneselfID,
' 用户OneselfID, 用户分类OneselfID and 知识点OneselfID consistent is left to callers.
Imports System.ComponentModel
Imports System.Data.Services.Common
<EntitySet("用户复习重点")> _
<DataServiceKey("OneselfID")>  _
Public Partial Class 用户复习重点
    Implements System.ComponentModel.INotifyPropertyChanged
    
    #Region "基础特性"
    ''' <summary>
    ''' Creates the object with only its key, so every reference property and 日期 start as Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function Create用户复习重点(ByVal oneselfID As String) As 用户复习重点
        Dim 用户复习重点 = New 用户复习重点()
        用户复习重点.OneselfID = oneselfID
        Return 用户复习重点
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
    Public Property 学习计划OneselfID() As String
        Get
            Return Me._学习计划OneselfID
        End Get
        Set
            ' Each *OneselfID property is a plain string, not a navigation link. Assigning one
            ' raises PropertyChanged under that exact property name; for example, setting
            ' 学习计划OneselfID = "p1" notifies "学习计划OneselfID".
            Me._学习计划OneselfID = value
            Me.OnPropertyChanged("学习计划OneselfID")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _学习计划OneselfID As String
    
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
    Public Property 用户分类OneselfID() As String
        Get
            Return Me._用户分类OneselfID
        End Get
        Set
            Me._用户分类OneselfID = value
            Me.OnPropertyChanged("用户分类OneselfID")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _用户分类OneselfID As String
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 表名() As String
        Get
            Return Me._表名
        End Get
        Set
            ' 表名 and 标题 are stored exactly as given, with no trimming or length check.
            Me._表名 = value
            Me.OnPropertyChanged("表名")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _表名 As String
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 标题() As String
        Get
            Return Me._标题
        End Get
        Set
            Me._标题 = value
            Me.OnPropertyChanged("标题")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _标题 As String
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 知识点OneselfID() As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set
            Me._知识点OneselfID = value
            Me.OnPropertyChanged("知识点OneselfID")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _知识点OneselfID As String
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 日期() As System.Nullable(Of Date)
        Get
            ' Because this is a Nullable(Of Date), Nothing means no date is recorded. Callers must
            ' check HasValue before reading .Value, which throws InvalidOperationException when
            ' empty.
            Return Me._日期
        End Get
        Set
            ' Clearing the date by assigning Nothing still raises PropertyChanged for 日期.
            Me._日期 = value
            Me.OnPropertyChanged("日期")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _日期 As System.Nullable(Of Date)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' This is the same guard as in the other entity types: the event args are allocated only
        ' when a handler is subscribed.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
        End If
    End Sub
    #End Region
    
End Class
