Option Strict On
Option Explicit On


'''<summary>
'''No Metadata Documentation available.
'''</summary>
<System.Serializable(),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
 System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="系统年级")>  _
Public Class 系统年级
    Inherits System.Data.Objects.DataClasses.EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new 系统年级 object.
    '''</summary>
    '''<param name="oneselfID">Initial value of the OneselfID property.</param>
    Public Shared Function Create系统年级(ByVal oneselfID As String) As 系统年级
        Dim 系统年级 As 系统年级 = New 系统年级()
        系统年级.OneselfID = oneselfID
        Return 系统年级
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set
            If (Me._OneselfID <> Value) Then
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, false)
                Me.ReportPropertyChanged("OneselfID")
            End If
        End Set
    End Property
    Private _OneselfID As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 年级() As String
        Get
            Return Me._年级
        End Get
        Set
            Me.ReportPropertyChanging("年级")
            Me._年级 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("年级")
        End Set
    End Property
    Private _年级 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 排序() As System.Nullable(Of Integer)
        Get
            Return Me._排序
        End Get
        Set
            Me.ReportPropertyChanging("排序")
            Me._排序 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("排序")
        End Set
    End Property
    Private _排序 As System.Nullable(Of Integer)
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 日期() As System.Nullable(Of Date)
        Get
            Return Me._日期
        End Get
        Set
            Me.ReportPropertyChanging("日期")
            Me._日期 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("日期")
        End Set
    End Property
    Private _日期 As System.Nullable(Of Date)
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 审核() As String
        Get
            Return Me._审核
        End Get
        Set
            Me.ReportPropertyChanging("审核")
            Me._审核 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("审核")
        End Set
    End Property
    Private _审核 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 审核用户OneselfID() As String
        Get
            Return Me._审核用户OneselfID
        End Get
        Set
            Me.ReportPropertyChanging("审核用户OneselfID")
            Me._审核用户OneselfID = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("审核用户OneselfID")
        End Set
    End Property
    Private _审核用户OneselfID As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 审核用户() As String
        Get
            Return Me._审核用户
        End Get
        Set
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("审核用户")
        End Set
    End Property
    Private _审核用户 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 审核姓名() As String
        Get
            Return Me._审核姓名
        End Get
        Set
            Me.ReportPropertyChanging("审核姓名")
            Me._审核姓名 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("审核姓名")
        End Set
    End Property
    Private _审核姓名 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 审核日期() As System.Nullable(Of Date)
        Get
            Return Me._审核日期
        End Get
        Set
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("审核日期")
        End Set
    End Property
    Private _审核日期 As System.Nullable(Of Date)
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 添加OneselfID() As String
        Get
            Return Me._添加OneselfID
        End Get
        Set
            Me.ReportPropertyChanging("添加OneselfID")
            Me._添加OneselfID = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("添加OneselfID")
        End Set
    End Property
    Private _添加OneselfID As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 添加用户() As String
        Get
            Return Me._添加用户
        End Get
        Set
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("添加用户")
        End Set
    End Property
    Private _添加用户 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 添加姓名() As String
        Get
            Return Me._添加姓名
        End Get
        Set
            Me.ReportPropertyChanging("添加姓名")
            Me._添加姓名 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("添加姓名")
        End Set
    End Property
    Private _添加姓名 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 添加日期() As System.Nullable(Of Date)
        Get
            Return Me._添加日期
        End Get
        Set
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("添加日期")
        End Set
    End Property
    Private _添加日期 As System.Nullable(Of Date)
    
    #End Region
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<System.Serializable(),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
 System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="系统信息")>  _
Public Class 系统信息
    Inherits System.Data.Objects.DataClasses.EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new 系统信息 object.
    '''</summary>
    '''<param name="oneselfID">Initial value of the OneselfID property.</param>
    Public Shared Function Create系统信息(ByVal oneselfID As String) As 系统信息
        Dim 系统信息 As 系统信息 = New 系统信息()
        系统信息.OneselfID = oneselfID
        Return 系统信息
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set
            If (Me._OneselfID <> Value) Then
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, false)
                Me.ReportPropertyChanged("OneselfID")
            End If
        End Set
    End Property
    Private _OneselfID As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 标题() As String
        Get
            Return Me._标题
        End Get
        Set
            Me.ReportPropertyChanging("标题")
            Me._标题 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("标题")
        End Set
    End Property
    Private _标题 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 信息() As String
        Get
            Return Me._信息
        End Get
        Set
            Me.ReportPropertyChanging("信息")
            Me._信息 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("信息")
        End Set
    End Property
    Private _信息 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 日期() As System.Nullable(Of Date)
        Get
            Return Me._日期
        End Get
        Set
            Me.ReportPropertyChanging("日期")
            Me._日期 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("日期")
        End Set
    End Property
    Private _日期 As System.Nullable(Of Date)
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 新信息() As String
        Get
            Return Me._新信息
        End Get
        Set
            Me.ReportPropertyChanging("新信息")
            Me._新信息 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("新信息")
        End Set
    End Property
    Private _新信息 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 用户OneselfID() As String
        Get
            Return Me._用户OneselfID
        End Get
        Set
            Me.ReportPropertyChanging("用户OneselfID")
            Me._用户OneselfID = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("用户OneselfID")
        End Set
    End Property
    Private _用户OneselfID As String
    
    #End Region
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<System.Serializable(),  _
 System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户表"),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class 用户表
    Inherits System.Data.Objects.DataClasses.EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new 用户表 object.
    '''</summary>
    '''<param name="oneselfID">Initial value of the OneselfID property.</param>
    Public Shared Function Create用户表(ByVal oneselfID As String) As 用户表
        Dim 用户表 As 用户表 = New 用户表()
        用户表.OneselfID = oneselfID
        Return 用户表
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set
            If (Me._OneselfID <> Value) Then
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, false)
                Me.ReportPropertyChanged("OneselfID")
            End If
        End Set
    End Property
    Private _OneselfID As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 校名OneselfID() As String
        Get
            Return Me._校名OneselfID
        End Get
        Set
            Me.ReportPropertyChanging("校名OneselfID")
            Me._校名OneselfID = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("校名OneselfID")
        End Set
    End Property
    Private _校名OneselfID As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 县份城区() As String
        Get
            Return Me._县份城区
        End Get
        Set
            Me.ReportPropertyChanging("县份城区")
            Me._县份城区 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("县份城区")
        End Set
    End Property
    Private _县份城区 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 校名() As String
        Get
            Return Me._校名
        End Get
        Set
            Me.ReportPropertyChanging("校名")
            Me._校名 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("校名")
        End Set
    End Property
    Private _校名 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 年级() As String
        Get
            Return Me._年级
        End Get
        Set
            Me.ReportPropertyChanging("年级")
            Me._年级 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("年级")
        End Set
    End Property
    Private _年级 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 班级() As String
        Get
            Return Me._班级
        End Get
        Set
            Me.ReportPropertyChanging("班级")
            Me._班级 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("班级")
        End Set
    End Property
    Private _班级 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 姓名() As String
        Get
            Return Me._姓名
        End Get
        Set
            Me.ReportPropertyChanging("姓名")
            Me._姓名 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("姓名")
        End Set
    End Property
    Private _姓名 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 性别() As String
        Get
            Return Me._性别
        End Get
        Set
            Me.ReportPropertyChanging("性别")
            Me._性别 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("性别")
        End Set
    End Property
    Private _性别 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 身份证号() As String
        Get
            Return Me._身份证号
        End Get
        Set
            Me.ReportPropertyChanging("身份证号")
            Me._身份证号 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("身份证号")
        End Set
    End Property
    Private _身份证号 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 详细地址() As String
        Get
            Return Me._详细地址
        End Get
        Set
            Me.ReportPropertyChanging("详细地址")
            Me._详细地址 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("详细地址")
        End Set
    End Property
    Private _详细地址 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 头像() As Byte()
        Get
            Return Data.Objects.DataClasses.StructuralObject.GetValidValue(Me._头像)
        End Get
        Set
            Me.ReportPropertyChanging("头像")
            Me._头像 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("头像")
        End Set
    End Property
    Private _头像 As Byte()
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 文件名() As String
        Get
            Return Me._文件名
        End Get
        Set
            Me.ReportPropertyChanging("文件名")
            Me._文件名 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("文件名")
        End Set
    End Property
    Private _文件名 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 用户名() As String
        Get
            Return Me._用户名
        End Get
        Set
            Me.ReportPropertyChanging("用户名")
            Me._用户名 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("用户名")
        End Set
    End Property
    Private _用户名 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 用户密码() As String
        Get
            Return Me._用户密码
        End Get
        Set
            Me.ReportPropertyChanging("用户密码")
            Me._用户密码 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("用户密码")
        End Set
    End Property
    Private _用户密码 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 机器码() As String
        Get
            Return Me._机器码
        End Get
        Set
            Me.ReportPropertyChanging("机器码")
            Me._机器码 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("机器码")
        End Set
    End Property
    Private _机器码 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 注册码() As String
        Get
            Return Me._注册码
        End Get
        Set
            Me.ReportPropertyChanging("注册码")
            Me._注册码 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("注册码")
        End Set
    End Property
    Private _注册码 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 权限() As String
        Get
            Return Me._权限
        End Get
        Set
            Me.ReportPropertyChanging("权限")
            Me._权限 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("权限")
        End Set
    End Property
    Private _权限 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 电话() As String
        Get
            Return Me._电话
        End Get
        Set
            Me.ReportPropertyChanging("电话")
            Me._电话 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("电话")
        End Set
    End Property
    Private _电话 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 手机() As String
        Get
            Return Me._手机
        End Get
        Set
            Me.ReportPropertyChanging("手机")
            Me._手机 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("手机")
        End Set
    End Property
    Private _手机 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property QQ号() As String
        Get
            Return Me._QQ号
        End Get
        Set
            Me.ReportPropertyChanging("QQ号")
            Me._QQ号 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("QQ号")
        End Set
    End Property
    Private _QQ号 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property Email() As String
        Get
            Return Me._Email
        End Get
        Set
            Me.ReportPropertyChanging("Email")
            Me._Email = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("Email")
        End Set
    End Property
    Private _Email As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 缴费代码() As String
        Get
            Return Me._缴费代码
        End Get
        Set
            Me.ReportPropertyChanging("缴费代码")
            Me._缴费代码 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("缴费代码")
        End Set
    End Property
    Private _缴费代码 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 缴费方式() As String
        Get
            Return Me._缴费方式
        End Get
        Set
            Me.ReportPropertyChanging("缴费方式")
            Me._缴费方式 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("缴费方式")
        End Set
    End Property
    Private _缴费方式 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 注册日期() As System.Nullable(Of Date)
        Get
            Return Me._注册日期
        End Get
        Set
            Me.ReportPropertyChanging("注册日期")
            Me._注册日期 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("注册日期")
        End Set
    End Property
    Private _注册日期 As System.Nullable(Of Date)
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 用户性质() As String
        Get
            Return Me._用户性质
        End Get
        Set
            Me.ReportPropertyChanging("用户性质")
            Me._用户性质 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("用户性质")
        End Set
    End Property
    Private _用户性质 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 录入积分() As System.Nullable(Of Integer)
        Get
            Return Me._录入积分
        End Get
        Set
            Me.ReportPropertyChanging("录入积分")
            Me._录入积分 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("录入积分")
        End Set
    End Property
    Private _录入积分 As System.Nullable(Of Integer)
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 推广积分() As System.Nullable(Of Integer)
        Get
            Return Me._推广积分
        End Get
        Set
            Me.ReportPropertyChanging("推广积分")
            Me._推广积分 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("推广积分")
        End Set
    End Property
    Private _推广积分 As System.Nullable(Of Integer)
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 用户积分() As System.Nullable(Of Integer)
        Get
            Return Me._用户积分
        End Get
        Set
            Me.ReportPropertyChanging("用户积分")
            Me._用户积分 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("用户积分")
        End Set
    End Property
    Private _用户积分 As System.Nullable(Of Integer)
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property F币() As System.Nullable(Of Integer)
        Get
            Return Me._F币
        End Get
        Set
            Me.ReportPropertyChanging("F币")
            Me._F币 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("F币")
        End Set
    End Property
    Private _F币 As System.Nullable(Of Integer)
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 金额() As System.Nullable(Of Integer)
        Get
            Return Me._金额
        End Get
        Set
            Me.ReportPropertyChanging("金额")
            Me._金额 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("金额")
        End Set
    End Property
    Private _金额 As System.Nullable(Of Integer)
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 推广代码() As String
        Get
            Return Me._推广代码
        End Get
        Set
            Me.ReportPropertyChanging("推广代码")
            Me._推广代码 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("推广代码")
        End Set
    End Property
    Private _推广代码 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 数据库升级日期() As System.Nullable(Of Date)
        Get
            Return Me._数据库升级日期
        End Get
        Set
            Me.ReportPropertyChanging("数据库升级日期")
            Me._数据库升级日期 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("数据库升级日期")
        End Set
    End Property
    Private _数据库升级日期 As System.Nullable(Of Date)
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 上次登陆日期() As System.Nullable(Of Date)
        Get
            Return Me._上次登陆日期
        End Get
        Set
            Me.ReportPropertyChanging("上次登陆日期")
            Me._上次登陆日期 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("上次登陆日期")
        End Set
    End Property
    Private _上次登陆日期 As System.Nullable(Of Date)
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 支付方式() As String
        Get
            Return Me._支付方式
        End Get
        Set
            Me.ReportPropertyChanging("支付方式")
            Me._支付方式 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("支付方式")
        End Set
    End Property
    Private _支付方式 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 账号() As String
        Get
            Return Me._账号
        End Get
        Set
            Me.ReportPropertyChanging("账号")
            Me._账号 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("账号")
        End Set
    End Property
    Private _账号 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 开户名() As String
        Get
            Return Me._开户名
        End Get
        Set
            Me.ReportPropertyChanging("开户名")
            Me._开户名 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("开户名")
        End Set
    End Property
    Private _开户名 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 支付备注() As String
        Get
            Return Me._支付备注
        End Get
        Set
            Me.ReportPropertyChanging("支付备注")
            Me._支付备注 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("支付备注")
        End Set
    End Property
    Private _支付备注 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 锁定() As String
        Get
            Return Me._锁定
        End Get
        Set
            Me.ReportPropertyChanging("锁定")
            Me._锁定 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("锁定")
        End Set
    End Property
    Private _锁定 As String
    
    <System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property 锁定日期() As System.Nullable(Of Date)
        Get
            Return Me._锁定日期
        End Get
        Set
            Me.ReportPropertyChanging("锁定日期")
            Me._锁定日期 = Data.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("锁定日期")
        End Set
    End Property
    Private _锁定日期 As System.Nullable(Of Date)
    
    #End Region
End Class
