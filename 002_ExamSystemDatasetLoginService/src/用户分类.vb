' Defines a WCF Data Services entity with a string key and four more string columns. Each column
' sits behind a property whose setter stores the value and then announces the change. The shared
' factory builds an instance and assigns the key through that same setter. Every setter funnels
' into OnPropertyChanged, which raises PropertyChanged only when a handler is attached. The
' EntitySet and DataServiceKey attributes tell the data-service client which set the type belongs
' to and that OneselfID identifies an instance.
Imports System.ComponentModel
Imports System.Data.Services.Common
<EntitySet("用户分类")> _
<DataServiceKey("OneselfID")>  _
Public Partial Class 用户分类
    Implements System.ComponentModel.INotifyPropertyChanged
    
    #Region "基础特性"

    ''' <summary>
    ''' Sets only the key, so 分类, 类别, FatherID and 用户OneselfID stay Nothing until assigned. The key
    ''' goes through the property setter, so a PropertyChanged for "OneselfID" is raised, but a
    ''' brand-new object can have no handler yet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function Create用户分类(ByVal oneselfID As String) As 用户分类
        Dim 用户分类 = New 用户分类()
        用户分类.OneselfID = oneselfID
        Return 用户分类
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set
            ' There is no equality check, so assigning the same value twice raises PropertyChanged
            ' twice.
            Me._OneselfID = value
            Me.OnPropertyChanged("OneselfID")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _OneselfID As String
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 分类() As String
        Get
            Return Me._分类
        End Get
        Set
            Me._分类 = value
            Me.OnPropertyChanged("分类")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _分类 As String
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 类别() As String
        Get
            Return Me._类别
        End Get
        Set
            Me._类别 = value
            Me.OnPropertyChanged("类别")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _类别 As String
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property FatherID() As String
        Get
            Return Me._FatherID
        End Get
        Set
            Me._FatherID = value
            Me.OnPropertyChanged("FatherID")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _FatherID As String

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
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' PropertyChangedEvent is the hidden delegate field VB creates for the PropertyChanged
        ' event. Testing it first means the event-args object is built only when at least one
        ' handler is subscribed.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
        End If
    End Sub
    #End Region
    
End Class
