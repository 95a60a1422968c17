' Defines six Entity Framework entity classes of the ExamSystemModel conceptual model, each
' deriving from EntityObject so that an ObjectContext can track, query and save it. Every class
' has the same shape: a required string key OneselfID, nullable string and Nullable(Of Date)
' scalar properties, and a shared Create factory that sets only the key. Each setter wraps its
' assignment in ReportPropertyChanging and ReportPropertyChanged, which is how the change tracker
' learns which columns to write on SaveChanges. Option Strict Off permits implicit narrowing
' conversions and late binding throughout the file.
Option Strict Off
Imports System.Data.Services
Imports System.Web
Imports System.Data.Objects.DataClasses

Imports System.Runtime.Serialization


''' <summary>
''' Serializable lets instances pass through field-based formatters. EdmEntityType binds the class
''' to the entity type of the same name in the ExamSystemModel namespace, and that name has to match
''' the model for query results to materialize into this class. DataContract with IsReference True
''' makes the data contract serializer write each object once and refer back to it, so shared or
''' cyclic references survive a round trip.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="分类市地区")>
<DataContractAttribute(IsReference:=True)>
Public Class 分类市地区
    Inherits EntityObject
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property OneselfID() As String
        Get
            Return _OneselfID
        End Get
        Set(ByVal value As String)
            ' Only a real change raises notifications, so reassigning the current key to an entity
            ' already attached to a context does not trip Entity Framework's refusal to modify key
            ' properties. The VB <> operator treats Nothing and an empty string as equal. On a
            ' fresh object whose field is Nothing, assigning Nothing skips the body entirely, so
            ' the key stays Nothing without any exception.
            If (_OneselfID <> value) Then
                ' The order matters. The Changing call lets the tracker capture the original value
                ' before the field is overwritten, and the Changed call afterwards marks the
                ' property modified. Swapping or dropping either call leaves the tracker with the
                ' wrong original value or no record of the edit.
                ReportPropertyChanging("OneselfID")
                ' Passing False declares the key non-nullable. A Nothing that gets past the
                ' comparison above, such as replacing an existing key with Nothing, is rejected
                ' with a ConstraintException.
                _OneselfID = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("OneselfID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' DataMember sits on the property, so data contract serialization goes through the getter and
    ''' setter, while the Serializable path copies this field directly.
    ''' </summary>
    Private _OneselfID As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 市地区() As String
        Get
            Return _市地区
        End Get
        Set(ByVal value As String)
            ' Unlike the key, this setter has no equality check. Every assignment, even of the
            ' value already held, raises both notifications, so the tracker is told of an edit
            ' each time.
            ReportPropertyChanging("市地区")
            ' True declares the column nullable for this call, so Nothing is stored rather than
            ' rejected.
            _市地区 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("市地区")
        End Set
    End Property
    Private _市地区 As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 省份OneselfID() As String
        Get
            ' Holds another row's key as a plain string. The class declares no navigation property
            ' or association, so nothing here loads the referenced row or checks that it exists.
            Return _省份OneselfID
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("省份OneselfID")
            _省份OneselfID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("省份OneselfID")
        End Set
    End Property
    Private _省份OneselfID As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 日期() As Nullable(Of Date)
        Get
            Return _日期
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("日期")
            ' The Nullable(Of Date) overload takes no nullability flag. A value with HasValue
            ' False stands for a missing date and is stored as given.
            _日期 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("日期")
        End Set
    End Property
    Private _日期 As Nullable(Of Date)
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 审核() As String
        Get
            Return _审核
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("审核")
            ' 审核 is a free-form nullable string. No set of allowed values is enforced by this
            ' setter.
            _审核 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("审核")
        End Set
    End Property
    Private _审核 As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 审核用户OneselfID() As String
        Get
            Return _审核用户OneselfID
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("审核用户OneselfID")
            ' 审核用户OneselfID, 审核用户 and 审核姓名 are set by three independent setters with no shared
            ' logic. Nothing in the class keeps them in step with each other.
            _审核用户OneselfID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("审核用户OneselfID")
        End Set
    End Property
    Private _审核用户OneselfID As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 审核用户() As String
        Get
            Return _审核用户
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("审核用户")
            _审核用户 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("审核用户")
        End Set
    End Property
    Private _审核用户 As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 审核姓名() As String
        Get
            Return _审核姓名
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("审核姓名")
            _审核姓名 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("审核姓名")
        End Set
    End Property
    Private _审核姓名 As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 审核日期() As Nullable(Of Date)
        Get
            Return _审核日期
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("审核日期")
            ' Like the other dates, this is never filled automatically. It stays Nothing until a
            ' caller or loaded data supplies it.
            _审核日期 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("审核日期")
        End Set
    End Property
    Private _审核日期 As Nullable(Of Date)
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 添加OneselfID() As String
        Get
            Return _添加OneselfID
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("添加OneselfID")
            ' The 添加 group (OneselfID, 用户, 姓名, 日期) follows the same independent-setter pattern as
            ' the 审核 group. Each assignment raises its own pair of notifications, so setting all
            ' four produces four modified properties.
            _添加OneselfID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("添加OneselfID")
        End Set
    End Property
    Private _添加OneselfID As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 添加用户() As String
        Get
            Return _添加用户
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("添加用户")
            _添加用户 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("添加用户")
        End Set
    End Property
    Private _添加用户 As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 添加姓名() As String
        Get
            Return _添加姓名
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("添加姓名")
            _添加姓名 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("添加姓名")
        End Set
    End Property
    Private _添加姓名 As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 添加日期() As Nullable(Of Date)
        Get
            Return _添加日期
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("添加日期")
            _添加日期 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("添加日期")
        End Set
    End Property
    Private _添加日期 As Nullable(Of Date)

    '''<summary>
    ''' 创建新的“分类市地区”对象。
    '''</summary>
    '''<param name="oneselfID">OneselfID 属性的初始值。</param>
    Public Shared Function Create分类市地区(ByVal oneselfID As String) As 分类市地区
        ' Builds an unattached instance and assigns the key through the property rather than the
        ' field, so the setter's comparison and nullability rules apply. All other properties
        ' start as Nothing, and the object is tracked only once the caller adds it to a context.
        ' Calling this with Nothing returns an object whose key is Nothing instead of throwing,
        ' because the setter sees no change.
        Dim 分类市地区 As New 分类市地区()
        分类市地区.OneselfID = oneselfID
        Return 分类市地区
    End Function

End Class

''' <summary>
''' Same structure as 分类市地区, with 城区县份 in place of 市地区 and a 市地区OneselfID string where that class
''' has 省份OneselfID. The attributes bind it to the 分类县份城区 entity type of the same model namespace.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="分类县份城区")>
<DataContractAttribute(IsReference:=True)>
Public Class 分类县份城区
    Inherits EntityObject
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property OneselfID() As String
        Get
            Return _OneselfID
        End Get
        Set(ByVal value As String)
            ' Same guarded key setter. Assigning "C1" twice to a new object runs the notifications
            ' once: the first assignment differs from Nothing, and the second equals the stored
            ' value.
            If (_OneselfID <> value) Then
                ReportPropertyChanging("OneselfID")
                ' False again makes a later attempt to clear a set key fail with a
                ' ConstraintException rather than store Nothing.
                _OneselfID = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("OneselfID")
            End If
        End Set
    End Property
    Private _OneselfID As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 城区县份() As String
        Get
            Return _城区县份
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("城区县份")
            _城区县份 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("城区县份")
        End Set
    End Property
    Private _城区县份 As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 市地区OneselfID() As String
        Get
            Return _市地区OneselfID
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("市地区OneselfID")
            ' Stores a related row's key as text only, like 省份OneselfID in the class above.
            ' Renaming or deleting that row does not change this value through any code here.
            _市地区OneselfID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("市地区OneselfID")
        End Set
    End Property
    Private _市地区OneselfID As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 日期() As Nullable(Of Date)
        Get
            Return _日期
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("日期")
            ' Each assignment, including one that repeats the current date, raises both
            ' notifications and so marks the property modified.
            _日期 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("日期")
        End Set
    End Property
    Private _日期 As Nullable(Of Date)
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 审核() As String
        Get
            Return _审核
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("审核")
            ' A nullable string with no validation. Any value, including Nothing, is accepted and
            ' reported.
            _审核 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("审核")
        End Set
    End Property
    Private _审核 As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 审核用户OneselfID() As String
        Get
            Return _审核用户OneselfID
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("审核用户OneselfID")
            _审核用户OneselfID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("审核用户OneselfID")
        End Set
    End Property
    Private _审核用户OneselfID As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 审核用户() As String
        Get
            Return _审核用户
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("审核用户")
            ' 审核用户 is independent of 审核用户OneselfID above. Changing one leaves the other as it was.
            _审核用户 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("审核用户")
        End Set
    End Property
    Private _审核用户 As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 审核姓名() As String
        Get
            Return _审核姓名
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("审核姓名")
            _审核姓名 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("审核姓名")
        End Set
    End Property
    Private _审核姓名 As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 审核日期() As Nullable(Of Date)
        Get
            Return _审核日期
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("审核日期")
            _审核日期 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("审核日期")
        End Set
    End Property
    Private _审核日期 As Nullable(Of Date)
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 添加OneselfID() As String
        Get
            Return _添加OneselfID
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("添加OneselfID")
            _添加OneselfID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("添加OneselfID")
        End Set
    End Property
    Private _添加OneselfID As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 添加用户() As String
        Get
            Return _添加用户
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("添加用户")
            ' Same add-side field as in 分类市地区. Its nullability comes only from the True flag
            ' passed here, not from any check in the class.
            _添加用户 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("添加用户")
        End Set
    End Property
    Private _添加用户 As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 添加姓名() As String
        Get
            Return _添加姓名
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("添加姓名")
            _添加姓名 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("添加姓名")
        End Set
    End Property
    Private _添加姓名 As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 添加日期() As Nullable(Of Date)
        Get
            Return _添加日期
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("添加日期")
            _添加日期 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("添加日期")
        End Set
    End Property
    Private _添加日期 As Nullable(Of Date)

    '''<summary>
    ''' 创建新的“分类县份城区”对象。
    '''</summary>
    '''<param name="oneselfID">OneselfID 属性的初始值。</param>
    Public Shared Function Create分类县份城区(ByVal oneselfID As String) As 分类县份城区
        ' Same factory pattern. The key goes through the guarded setter, and the remaining ten
        ' properties stay Nothing until set.
        Dim 分类县份城区 As New 分类县份城区()
        分类县份城区.OneselfID = oneselfID
        Return 分类县份城区
    End Function

End Class

''' <summary>
''' Maps the 个人收发信息 entity type. Besides its key it carries seven nullable strings, four of which
''' hold other rows' keys (用户分类, 用户发送, 知识点, 用户接收), plus two nullable dates. None of these links is
''' expressed as an association, so each is just text to this class.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="个人收发信息")>
<DataContractAttribute(IsReference:=True)>
Public Class 个人收发信息
    Inherits EntityObject
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property OneselfID() As String
        Get
            Return _OneselfID
        End Get
        Set(ByVal value As String)
            ' Same key rule. The body runs for "M1" replacing "M2" but not for "M1" replacing
            ' "M1", and not for Nothing replacing Nothing on a new object.
            If (_OneselfID <> value) Then
                ReportPropertyChanging("OneselfID")
                _OneselfID = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("OneselfID")
            End If
        End Set
    End Property
    Private _OneselfID As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 用户分类OneselfID() As String
        Get
            Return _用户分类OneselfID
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("用户分类OneselfID")
            _用户分类OneselfID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("用户分类OneselfID")
        End Set
    End Property
    Private _用户分类OneselfID As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 用户发送OneselfID() As String
        Get
            Return _用户发送OneselfID
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("用户发送OneselfID")
            ' Sender and receiver keys are separate columns with separate setters. Nothing here
            ' requires them to differ or to be set together.
            _用户发送OneselfID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("用户发送OneselfID")
        End Set
    End Property
    Private _用户发送OneselfID As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 发送日期() As Nullable(Of Date)
        Get
            Return _发送日期
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("发送日期")
            ' 发送日期 and 日期 are unrelated in code. Neither is derived from or copied to the other.
            _发送日期 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("发送日期")
        End Set
    End Property
    Private _发送日期 As Nullable(Of Date)
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 标题() As String
        Get
            Return _标题
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("标题")
            _标题 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("标题")
        End Set
    End Property
    Private _标题 As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 内容() As String
        Get
            Return _内容
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("内容")
            ' 内容 is stored as given with nullability allowed. The setter places no limit on its
            ' length.
            _内容 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("内容")
        End Set
    End Property
    Private _内容 As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 知识点OneselfID() As String
        Get
            Return _知识点OneselfID
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("知识点OneselfID")
            _知识点OneselfID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("知识点OneselfID")
        End Set
    End Property
    Private _知识点OneselfID As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 用户接收OneselfID() As String
        Get
            Return _用户接收OneselfID
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("用户接收OneselfID")
            _用户接收OneselfID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("用户接收OneselfID")
        End Set
    End Property
    Private _用户接收OneselfID As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 状态() As String
        Get
            Return _状态
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("状态")
            ' 状态 is an unconstrained string. Any meaning attached to its values lives outside this
            ' class.
            _状态 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("状态")
        End Set
    End Property
    Private _状态 As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 日期() As Nullable(Of Date)
        Get
            Return _日期
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("日期")
            _日期 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("日期")
        End Set
    End Property
    Private _日期 As Nullable(Of Date)

    '''<summary>
    ''' 创建新的“个人收发信息”对象。
    '''</summary>
    '''<param name="oneselfID">OneselfID 属性的初始值。</param>
    Public Shared Function Create个人收发信息(ByVal oneselfID As String) As 个人收发信息
        ' Returns a detached message object with only the key assigned. The caller must set the
        ' sender, receiver and other fields before saving if they are needed.
        Dim 个人收发信息 As New 个人收发信息()
        个人收发信息.OneselfID = oneselfID
        Return 个人收发信息
    End Function

End Class

''' <summary>
''' Maps the 数据库升级SQL entity type: a key, one text property and one date. The text property is named
''' 数据库升级SQL1 while the type is 数据库升级SQL, so code and queries address that column by the suffixed
''' name.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="数据库升级SQL")>
<DataContractAttribute(IsReference:=True)>
Public Class 数据库升级SQL
    Inherits EntityObject
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property OneselfID() As String
        Get
            Return _OneselfID
        End Get
        Set(ByVal value As String)
            ' Same change-only key guard as the other classes, with the same Nothing-equals-empty
            ' behaviour of the VB comparison.
            If (_OneselfID <> value) Then
                ReportPropertyChanging("OneselfID")
                _OneselfID = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("OneselfID")
            End If
        End Set
    End Property
    Private _OneselfID As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 数据库升级SQL1() As String
        Get
            Return _数据库升级SQL1
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("数据库升级SQL1")
            ' The text is stored exactly as passed. Nothing in this class runs it, parses it or
            ' checks its content.
            _数据库升级SQL1 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("数据库升级SQL1")
        End Set
    End Property
    Private _数据库升级SQL1 As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 日期() As Nullable(Of Date)
        Get
            Return _日期
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("日期")
            ' 日期 here has no ties to any other entity's date. It changes only through this setter.
            _日期 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("日期")
        End Set
    End Property
    Private _日期 As Nullable(Of Date)

    '''<summary>
    ''' 创建新的“数据库升级SQL”对象。
    '''</summary>
    '''<param name="oneselfID">OneselfID 属性的初始值。</param>
    Public Shared Function Create数据库升级SQL(ByVal oneselfID As String) As 数据库升级SQL
        ' The local variable reuses the property's name 数据库升级SQL1. Inside this shared function it
        ' is an ordinary local with no connection to that property.
        Dim 数据库升级SQL1 As New 数据库升级SQL()
        数据库升级SQL1.OneselfID = oneselfID
        Return 数据库升级SQL1
    End Function

End Class

''' <summary>
''' Same pattern, but DataMember is listed before EdmScalarProperty on each property. Attribute
''' order has no effect on mapping or serialization.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="系统版本")>
<DataContractAttribute(IsReference:=True)>
Public Class 系统版本
    Inherits EntityObject
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    Public Property OneselfID() As String
        Get
            Return _OneselfID
        End Get
        Set(ByVal value As String)
            ' Same guard. Once the object is attached, only assigning the value already held
            ' passes without Entity Framework refusing the key change.
            If (_OneselfID <> value) Then
                ReportPropertyChanging("OneselfID")
                _OneselfID = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("OneselfID")
            End If
        End Set
    End Property
    Private _OneselfID As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property 数据库版本() As String
        Get
            Return _数据库版本
        End Get
        Set(ByVal value As String)
            ' 数据库版本 and 软件版本 are plain strings. Nothing here parses, compares or orders them as
            ' version numbers.
            ReportPropertyChanging("数据库版本")
            _数据库版本 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("数据库版本")
        End Set
    End Property
    Private _数据库版本 As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property 软件版本() As String
        Get
            Return _软件版本
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("软件版本")
            _软件版本 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("软件版本")
        End Set
    End Property
    Private _软件版本 As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property 数据库升级代码() As String
        Get
            Return _数据库升级代码
        End Get
        Set(ByVal value As String)
            ' Stored as given, like 数据库升级SQL1. This class does not execute or validate it.
            ReportPropertyChanging("数据库升级代码")
            _数据库升级代码 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("数据库升级代码")
        End Set
    End Property
    Private _数据库升级代码 As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property 日期() As Nullable(Of Date)
        Get
            Return _日期
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("日期")
            _日期 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("日期")
        End Set
    End Property
    Private _日期 As Nullable(Of Date)

    '''<summary>
    ''' 创建新的“系统版本”对象。
    '''</summary>
    '''<param name="oneselfID">OneselfID 属性的初始值。</param>
    Public Shared Function Create系统版本(ByVal oneselfID As String) As 系统版本
        ' Builds a detached 系统版本 with only its key set, subject to the setter rules above.
        Dim 系统版本 As New 系统版本()
        系统版本.OneselfID = oneselfID
        Return 系统版本
    End Function

End Class

''' <summary>
''' Has only two non-key properties and, unlike the other classes, no date. Its 数据库版本 shares a name
''' with the property in 系统版本, but the two classes share no code and no association.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="系统版本信息")>
<DataContractAttribute(IsReference:=True)>
Public Class 系统版本信息
    Inherits EntityObject
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    Public Property OneselfID() As String
        Get
            Return _OneselfID
        End Get
        Set(ByVal value As String)
            ' Same guarded key setter as every class in this file. Assigning Nothing to a fresh
            ' instance is a no-op, and clearing an existing key throws.
            If (_OneselfID <> value) Then
                ReportPropertyChanging("OneselfID")
                _OneselfID = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("OneselfID")
            End If
        End Set
    End Property
    Private _OneselfID As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property 系统版本() As String
        Get
            Return _系统版本
        End Get
        Set(ByVal value As String)
            ' The 系统版本 property holds a string and has no link to the 系统版本 class. Only the names
            ' coincide.
            ReportPropertyChanging("系统版本")
            _系统版本 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("系统版本")
        End Set
    End Property
    Private _系统版本 As String
    '''<summary>
    ''' 没有添加任何元数据文档注释。
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property 数据库版本() As String
        Get
            Return _数据库版本
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("数据库版本")
            ' Raises both notifications on every assignment, so repeated writes of the same text
            ' still mark the column modified.
            _数据库版本 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("数据库版本")
        End Set
    End Property
    Private _数据库版本 As String

    '''<summary>
    ''' 创建新的“系统版本信息”对象。
    '''</summary>
    '''<param name="oneselfID">OneselfID 属性的初始值。</param>
    Public Shared Function Create系统版本信息(ByVal oneselfID As String) As 系统版本信息
        ' Returns a detached instance with the key assigned through the property, so a Nothing
        ' argument leaves the key Nothing rather than raising a ConstraintException.
        Dim 系统版本信息 As New 系统版本信息()
        系统版本信息.OneselfID = oneselfID
        Return 系统版本信息
    End Function

End Class
