' Defines the Entity Framework entity 用户试题错误表 in the ExamSystemModel model. It has a string key,
' OneselfID, plus nullable scalar columns, including one binary column, 演试过程. It follows the same
' pattern as 用户试题分类: the factory Create用户试题错误表 assigns only the key, and each setter brackets its
' write with ReportPropertyChanging and ReportPropertyChanged so that the inherited EntityObject
' tracking records it. Serializable and DataContract with IsReference let instances pass through
' DataContractSerializer while keeping shared references intact.
Option Strict On
Option Explicit On


''' <summary>
''' The Name and NamespaceName in EdmEntityTypeAttribute bind this class to its model entity type.
''' They must match the model even if the class is renamed.
''' </summary>
<Global.System.Serializable(),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
 Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试题错误表")>  _
Public Class 用户试题错误表
    Inherits Global.System.Data.Objects.DataClasses.EntityObject
    
    #Region "工厂方法"
    
    '''<summary>
    '''创建新的“用户试题错误表”对象。
    '''</summary>
    '''<param name="oneselfID">OneselfID 属性的初始值。</param>
    Public Shared Function Create用户试题错误表(ByVal oneselfID As String) As 用户试题错误表
        ' Only the key is assigned. All other properties start as Nothing, which their IsNullable
        ' true declarations allow.
        Dim 用户试题错误表 As New 用户试题错误表()
        用户试题错误表.OneselfID = oneselfID
        Return 用户试题错误表
    End Function

    #End Region

    #Region "简单属性"
    
    ''' <summary>
    ''' The sole key property and the sole non-nullable one. The object layer uses it to identify
    ''' the row.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set
            ' The equality guard skips notification when the key is unchanged. A still-Nothing
            ' field assigned Nothing therefore never reaches SetValidValue.
            If (Me._OneselfID <> Value) Then
                Me.ReportPropertyChanging("OneselfID")
                ' False makes SetValidValue refuse Nothing for the key.
                Me._OneselfID = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, false)
                Me.ReportPropertyChanged("OneselfID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Writing this field directly would bypass change reporting. The same applies to every backing
    ''' field below.
    ''' </summary>
    Private _OneselfID As String
    
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 试卷OneselfID() As String
        Get
            Return Me._试卷OneselfID
        End Get
        Set
            ' Non-key setters have no equality check, so every assignment raises the notification
            ' pair, even when the value is the same.
            Me.ReportPropertyChanging("试卷OneselfID")
            Me._试卷OneselfID = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("试卷OneselfID")
        End Set
    End Property
    Private _试卷OneselfID As String
    
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 试题OneselfID() As String
        Get
            Return Me._试题OneselfID
        End Get
        Set
            Me.ReportPropertyChanging("试题OneselfID")
            Me._试题OneselfID = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("试题OneselfID")
        End Set
    End Property
    Private _试题OneselfID As String
    
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 试卷名称() As String
        Get
            Return Me._试卷名称
        End Get
        Set
            Me.ReportPropertyChanging("试卷名称")
            Me._试卷名称 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("试卷名称")
        End Set
    End Property
    Private _试卷名称 As String
    
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 试题名称() As String
        Get
            Return Me._试题名称
        End Get
        Set
            Me.ReportPropertyChanging("试题名称")
            Me._试题名称 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("试题名称")
        End Set
    End Property
    Private _试题名称 As String
    
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 提交原因() As String
        Get
            Return Me._提交原因
        End Get
        Set
            Me.ReportPropertyChanging("提交原因")
            Me._提交原因 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("提交原因")
        End Set
    End Property
    Private _提交原因 As String
    
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 演试过程() As Byte()
        Get
            Return Global.System.Data.Objects.DataClasses.StructuralObject.GetValidValue(Me._演试过程)
        End Get
        Set
            Me.ReportPropertyChanging("演试过程")
            ' True lets SetValidValue accept Nothing, so the binary column may stay empty.
            Me._演试过程 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("演试过程")
        End Set
    End Property
    Private _演试过程 As Byte()
    
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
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
    
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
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
    
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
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
    
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 审核日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._审核日期
        End Get
        Set
            Me.ReportPropertyChanging("审核日期")
            ' The Nullable(Of Date) overload of SetValidValue has no isNullable flag, because the
            ' type already admits Nothing.
            Me._审核日期 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("审核日期")
        End Set
    End Property
    Private _审核日期 As Global.System.Nullable(Of Date)
    
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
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
    
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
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
    Private _添加日期 As Global.System.Nullable(Of Date)
    
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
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
    ''' <summary>
    ''' Last backing field. Assign it through 状态 so that the change is reported.
    ''' </summary>
    Private _状态 As String

    #End Region

End Class
