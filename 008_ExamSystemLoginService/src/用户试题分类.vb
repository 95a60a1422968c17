' Defines an Entity Framework entity class, 用户试题分类, bound to the entity type of the same name in
' the ExamSystemModel conceptual model. It holds one string key, OneselfID, and a set of nullable
' scalar columns. A new instance is built through Create用户试题分类, which assigns only the key; the
' caller then fills the other properties. Every setter wraps its field write between
' ReportPropertyChanging and ReportPropertyChanged, so the change tracking inherited from
' EntityObject sees the change. The DataContract and DataMember attributes let the object go
' through DataContractSerializer, and IsReference keeps shared or cyclic references as one object.
Option Strict On
Option Explicit On


''' <summary>
''' The object layer binds this class to the model through the NamespaceName and Name given here, so
''' they must stay in step with the model's entity type when either side is renamed.
''' </summary>
<Global.System.Serializable(),  _
 Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试题分类"),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class 用户试题分类
    Inherits Global.System.Data.Objects.DataClasses.EntityObject
    
    #Region "工厂方法"
    
    '''<summary>
    '''创建新的“用户试题分类”对象。
    '''</summary>
    '''<param name="oneselfID">OneselfID 属性的初始值。</param>
    Public Shared Function Create用户试题分类(ByVal oneselfID As String) As 用户试题分类
        ' Only the key is set. Every other property keeps its default of Nothing until assigned,
        ' which the model permits because each of them is declared IsNullable true.
        Dim 用户试题分类 As New 用户试题分类()
        用户试题分类.OneselfID = oneselfID
        ' The object comes back detached. It takes part in change tracking only after the caller
        ' adds or attaches it to an ObjectContext.
        Return 用户试题分类
    End Function

    #End Region

    #Region "简单属性"
    
    ''' <summary>
    ''' EntityKeyProperty true makes OneselfID the entity key, and IsNullable false forbids Nothing.
    ''' It is the only property the factory takes as a parameter.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set
            ' Only an actual change is reported, so assigning the current key again raises no
            ' change events. Under VB string comparison, a field that is still Nothing, assigned
            ' Nothing, counts as unchanged and never reaches SetValidValue.
            If (Me._OneselfID <> Value) Then
                ' The changing notice has to come before the field write, so that the tracker and
                ' PropertyChanging listeners see the old value. The changed notice after the write
                ' completes the pair; dropping either half leaves the tracker out of step.
                Me.ReportPropertyChanging("OneselfID")
                ' The False argument makes SetValidValue reject Nothing, which matches the
                ' non-nullable key declared in the model.
                Me._OneselfID = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, false)
                Me.ReportPropertyChanged("OneselfID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the key. Writing any backing field directly bypasses the notification
    ''' pair, so the tracker would not record the new value.
    ''' </summary>
    Private _OneselfID As String
    
    ''' <summary>
    ''' Nullable string column. Unlike the key setter, this setter and every later setter in the
    ''' class has no equality check, so each assignment raises the changing and changed pair, even
    ''' when the value is the same.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property 名称() As String
        Get
            Return Me._名称
        End Get
        Set
            Me.ReportPropertyChanging("名称")
            ' True lets SetValidValue accept Nothing, as the model declares 名称 nullable. The same
            ' flag is passed for every later String property in this class.
            Me._名称 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("名称")
        End Set
    End Property
    Private _名称 As String
    
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 备注() As String
        Get
            Return Me._备注
        End Get
        Set
            Me.ReportPropertyChanging("备注")
            Me._备注 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("备注")
        End Set
    End Property
    Private _备注 As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FatherID() As String
        Get
            Return Me._FatherID
        End Get
        Set
            Me.ReportPropertyChanging("FatherID")
            Me._FatherID = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("FatherID")
        End Set
    End Property
    Private _FatherID As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property 排序() As Global.System.Nullable(Of Integer)
        Get
            Return Me._排序
        End Get
        Set
            Me.ReportPropertyChanging("排序")
            Me._排序 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("排序")
        End Set
    End Property
    ''' <summary>
    ''' HasValue is False until assigned, so readers must handle Nothing rather than assume 0.
    ''' </summary>
    Private _排序 As Global.System.Nullable(Of Integer)
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property 日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._日期
        End Get
        Set
            Me.ReportPropertyChanging("日期")
            Me._日期 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("日期")
        End Set
    End Property
    Private _日期 As Global.System.Nullable(Of Date)
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property 状态() As String
        Get
            Return Me._状态
        End Get
        Set
            Me.ReportPropertyChanging("状态")
            Me._状态 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("状态")
        End Set
    End Property
    Private _状态 As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property 试题资料() As String
        Get
            Return Me._试题资料
        End Get
        Set
            Me.ReportPropertyChanging("试题资料")
            Me._试题资料 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("试题资料")
        End Set
    End Property
    Private _试题资料 As String
    
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 对应试题库() As String
        Get
            Return Me._对应试题库
        End Get
        Set
            Me.ReportPropertyChanging("对应试题库")
            Me._对应试题库 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("对应试题库")
        End Set
    End Property
    Private _对应试题库 As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property 对答案库() As String
        Get
            Return Me._对答案库
        End Get
        Set
            Me.ReportPropertyChanging("对答案库")
            Me._对答案库 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("对答案库")
        End Set
    End Property
    Private _对答案库 As String
    
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 价格() As Global.System.Nullable(Of Integer)
        Get
            Return Me._价格
        End Get
        Set
            Me.ReportPropertyChanging("价格")
            Me._价格 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("价格")
        End Set
    End Property
    Private _价格 As Global.System.Nullable(Of Integer)
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set
            Me.ReportPropertyChanging("审核")
            Me._审核 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("审核")
        End Set
    End Property
    Private _审核 As String
    
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 审核用户OneselfID() As String
        Get
            Return Me._审核用户OneselfID
        End Get
        Set
            Me.ReportPropertyChanging("审核用户OneselfID")
            Me._审核用户OneselfID = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("审核用户OneselfID")
        End Set
    End Property
    Private _审核用户OneselfID As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("审核用户")
        End Set
    End Property
    Private _审核用户 As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property 审核姓名() As String
        Get
            Return Me._审核姓名
        End Get
        Set
            Me.ReportPropertyChanging("审核姓名")
            Me._审核姓名 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("审核姓名")
        End Set
    End Property
    Private _审核姓名 As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property 审核日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._审核日期
        End Get
        Set
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("审核日期")
        End Set
    End Property
    Private _审核日期 As Global.System.Nullable(Of Date)
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set
            Me.ReportPropertyChanging("添加OneselfID")
            Me._添加OneselfID = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("添加OneselfID")
        End Set
    End Property
    Private _添加OneselfID As String
    
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("添加用户")
        End Set
    End Property
    Private _添加用户 As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property 添加姓名() As String
        Get
            Return Me._添加姓名
        End Get
        Set
            Me.ReportPropertyChanging("添加姓名")
            Me._添加姓名 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("添加姓名")
        End Set
    End Property
    Private _添加姓名 As String
    
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 添加日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._添加日期
        End Get
        Set
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("添加日期")
        End Set
    End Property
    ''' <summary>
    ''' Last backing field. As with the others, assign through the property and not the field, or
    ''' the change is not reported.
    ''' </summary>
    Private _添加日期 As Global.System.Nullable(Of Date)

    #End Region

End Class
