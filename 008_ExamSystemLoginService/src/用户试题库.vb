' Defines an Entity Framework entity object for the 用户试题库 entity type of the ExamSystemModel
' conceptual model. It maps one record, keyed by the string OneselfID, to a set of nullable scalar
' columns holding text, dates, integers, a double and a byte array. Every property setter wraps
' its assignment between ReportPropertyChanging and ReportPropertyChanged, so a tracking
' ObjectContext learns which column changed and includes it in the next save. Values pass through
' StructuralObject.SetValidValue, which enforces the nullability declared in each
' EdmScalarPropertyAttribute. New instances are meant to come from Create用户试题库, which fills the
' key before the object is added to a context.
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' Serializable and DataContract with IsReference set to True let the entity travel through binary
''' or data-contract serialization, with object identity preserved so an instance referenced twice
''' in a graph comes back as one object. The Edm attribute ties the class to the model by namespace
''' and type name, so renaming the class without the model breaks the mapping.
''' </summary>
<Serializable(), _
 DataContract(IsReference:=True), _
 EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试题库")> _
Public Class 用户试题库
    Inherits System.Data.Objects.DataClasses.EntityObject

    ''' <summary>
    ''' Sets only the key and leaves every other property at Nothing or an empty Nullable, which the
    ''' model accepts because all of them are declared nullable. The key setter skips equal values,
    ''' and VB compares Nothing and "" as equal. Because of this, passing either one leaves the key
    ''' Nothing without raising any error; any other value goes through the null check in
    ''' SetValidValue.
    ''' </summary>
    Public Shared Function Create用户试题库(oneselfID As String) As 用户试题库
        Dim 用户试题库 As New 用户试题库()
        用户试题库.OneselfID = oneselfID
        Return 用户试题库
    End Function

    ''' <summary>
    ''' The only member marked as entity key and the only one declared non-nullable; identity of the
    ''' record in the context rests on this value.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
    DataMemberAttribute()> _
    Public Property OneselfID As String
        Get
            Return _OneselfID
        End Get
        Set(value As String)
            ' Only this setter compares before reporting. For example, with the key at "A1",
            ' assigning "A1" raises no events, while assigning "A2" raises both notifications and
            ' replaces the field.
            If (_OneselfID <> value) Then
                ' The changing notification must come before the field is overwritten, so the
                ' tracker is told a change is starting while the old value is still in place.
                ReportPropertyChanging("OneselfID")
                ' With isNullable False, SetValidValue throws a ConstraintException for Nothing,
                ' so a null never reaches the field once the comparison has let the value through.
                _OneselfID = StructuralObject.SetValidValue(value, False)
                ' Sent after the field holds the new value, so listeners reading the property see
                ' the updated key.
                ReportPropertyChanged("OneselfID")
            End If
        End Set
    End Property
    Private _OneselfID As String

    ''' <summary>
    ''' Unlike the key setter, this one reports a change on every assignment, even when the new
    ''' value equals the old one. That marks the property modified regardless, and isNullable True
    ''' lets Nothing through to be saved as NULL.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
    DataMemberAttribute()> _
    Public Property 试题分类OneselfID As String
        Get
            Return _试题分类OneselfID
        End Get
        Set(value As String)
            ' The string given here and to ReportPropertyChanged must match the model property
            ' name exactly; otherwise the tracker cannot match the member being changed.
            ReportPropertyChanging("试题分类OneselfID")
            _试题分类OneselfID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("试题分类OneselfID")
        End Set
    End Property
    Private _试题分类OneselfID As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
    DataMemberAttribute()> _
    Public Property 题型 As String
        Get
            Return _题型
        End Get
        Set(value As String)
            ReportPropertyChanging("题型")
            _题型 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("题型")
        End Set
    End Property
    Private _题型 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
    DataMemberAttribute()> _
    Public Property 难度 As String
        Get
            Return _难度
        End Get
        Set(value As String)
            ReportPropertyChanging("难度")
            _难度 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("难度")
        End Set
    End Property
    Private _难度 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
    DataMemberAttribute()> _
    Public Property 适用级别 As String
        Get
            Return _适用级别
        End Get
        Set(value As String)
            ReportPropertyChanging("适用级别")
            _适用级别 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("适用级别")
        End Set
    End Property
    Private _适用级别 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
    DataMemberAttribute()> _
    Public Property 添加人OneselfID As String
        Get
            Return _添加人OneselfID
        End Get
        Set(value As String)
            ReportPropertyChanging("添加人OneselfID")
            _添加人OneselfID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("添加人OneselfID")
        End Set
    End Property
    Private _添加人OneselfID As String

    ''' <summary>
    ''' Nullable(Of Date) uses the SetValidValue overload that takes no isNullable flag. An empty
    ''' Nullable is stored as it is and maps to NULL, since the attribute declares the column
    ''' nullable.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
    DataMemberAttribute()> _
    Public Property 添加日期 As Nullable(Of Date)
        Get
            Return _添加日期
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("添加日期")
            _添加日期 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("添加日期")
        End Set
    End Property
    Private _添加日期 As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
    DataMemberAttribute()> _
    Public Property 添加用户 As String
        Get
            Return _添加用户
        End Get
        Set(value As String)
            ReportPropertyChanging("添加用户")
            _添加用户 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("添加用户")
        End Set
    End Property
    Private _添加用户 As String

    ''' <summary>
    ''' The three text properties around this one are set independently; nothing in the class keeps
    ''' a name consistent with the matching OneselfID value.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
    DataMemberAttribute()> _
    Public Property 添加人姓名 As String
        Get
            Return _添加人姓名
        End Get
        Set(value As String)
            ReportPropertyChanging("添加人姓名")
            _添加人姓名 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("添加人姓名")
        End Set
    End Property
    Private _添加人姓名 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
    DataMemberAttribute()> _
    Public Property 标题 As String
        Get
            Return _标题
        End Get
        Set(value As String)
            ReportPropertyChanging("标题")
            _标题 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("标题")
        End Set
    End Property
    Private _标题 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
    DataMemberAttribute()> _
    Public Property 试题内容预览 As String
        Get
            Return _试题内容预览
        End Get
        Set(value As String)
            ReportPropertyChanging("试题内容预览")
            _试题内容预览 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("试题内容预览")
        End Set
    End Property
    Private _试题内容预览 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
    DataMemberAttribute()> _
    Public Property 文理 As String
        Get
            Return _文理
        End Get
        Set(value As String)
            ReportPropertyChanging("文理")
            _文理 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("文理")
        End Set
    End Property
    Private _文理 As String

    ''' <summary>
    ''' The only getter that passes its field through StructuralObject.GetValidValue instead of
    ''' returning it directly. Keep that call if this getter is edited, so byte-array reads stay
    ''' under the framework's handling.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
    DataMemberAttribute()> _
    Public Property 试题内容 As Byte()
        Get
            Return StructuralObject.GetValidValue(_试题内容)
        End Get
        Set(value As Byte())
            ReportPropertyChanging("试题内容")
            ' Nothing is accepted and clears the content; an empty array is a distinct, non-null
            ' value.
            _试题内容 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("试题内容")
        End Set
    End Property
    Private _试题内容 As Byte()

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
    DataMemberAttribute()> _
    Public Property 文件名 As String
        Get
            Return _文件名
        End Get
        Set(value As String)
            ReportPropertyChanging("文件名")
            _文件名 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("文件名")
        End Set
    End Property
    Private _文件名 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
    DataMemberAttribute()> _
    Public Property 文件名类型 As String
        Get
            Return _文件名类型
        End Get
        Set(value As String)
            ReportPropertyChanging("文件名类型")
            _文件名类型 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("文件名类型")
        End Set
    End Property
    Private _文件名类型 As String

    ''' <summary>
    ''' Assigning 2.5 stores a Nullable with HasValue True. Assigning Nothing stores an empty
    ''' Nullable, and both assignments report a change.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
    DataMemberAttribute()> _
    Public Property 分数 As Nullable(Of Double)
        Get
            Return _分数
        End Get
        Set(value As Nullable(Of Double))
            ReportPropertyChanging("分数")
            _分数 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("分数")
        End Set
    End Property
    Private _分数 As Nullable(Of Double)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
    DataMemberAttribute()> _
    Public Property 所属试卷名 As String
        Get
            Return _所属试卷名
        End Get
        Set(value As String)
            ReportPropertyChanging("所属试卷名")
            _所属试卷名 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("所属试卷名")
        End Set
    End Property
    Private _所属试卷名 As String

    ''' <summary>
    ''' The class holds no counting logic, so read-modify-write code must handle the empty case. In
    ''' VB, if 提取次数 is empty, x.提取次数 = x.提取次数 + 1 leaves it empty, because nullable arithmetic
    ''' propagates Nothing, yet it still reports a modification.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
    DataMemberAttribute()> _
    Public Property 提取次数 As Nullable(Of Integer)
        Get
            Return _提取次数
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("提取次数")
            _提取次数 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("提取次数")
        End Set
    End Property
    Private _提取次数 As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
    DataMemberAttribute()> _
    Public Property 提取日期 As Nullable(Of Date)
        Get
            Return _提取日期
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("提取日期")
            _提取日期 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("提取日期")
        End Set
    End Property
    Private _提取日期 As Nullable(Of Date)

    ''' <summary>
    ''' Like the other text properties, this one is only a stored string with no checks beyond
    ''' nullability; any value, including Nothing, is accepted.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
    DataMemberAttribute()> _
    Public Property 审核OneselfID As String
        Get
            Return _审核OneselfID
        End Get
        Set(value As String)
            ReportPropertyChanging("审核OneselfID")
            _审核OneselfID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("审核OneselfID")
        End Set
    End Property
    Private _审核OneselfID As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
    DataMemberAttribute()> _
    Public Property 审核用户 As String
        Get
            Return _审核用户
        End Get
        Set(value As String)
            ReportPropertyChanging("审核用户")
            _审核用户 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("审核用户")
        End Set
    End Property
    Private _审核用户 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
    DataMemberAttribute()> _
    Public Property 审核人姓名 As String
        Get
            Return _审核人姓名
        End Get
        Set(value As String)
            ReportPropertyChanging("审核人姓名")
            _审核人姓名 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("审核人姓名")
        End Set
    End Property
    Private _审核人姓名 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
    DataMemberAttribute()> _
    Public Property 审核日期 As Nullable(Of Date)
        Get
            Return _审核日期
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("审核日期")
            _审核日期 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("审核日期")
        End Set
    End Property
    Private _审核日期 As Nullable(Of Date)

    ''' <summary>
    ''' Integer columns such as this one carry no range limits in the class; any Integer or Nothing
    ''' is stored unchanged.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
    DataMemberAttribute()> _
    Public Property 推荐程度 As Nullable(Of Integer)
        Get
            Return _推荐程度
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("推荐程度")
            _推荐程度 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("推荐程度")
        End Set
    End Property
    Private _推荐程度 As Nullable(Of Integer)

    ''' <summary>
    ''' Stored as Nullable(Of Integer) rather than Boolean, so readers must treat an empty value as
    ''' a third state alongside any numbers used.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
    DataMemberAttribute()> _
    Public Property 选取标志 As Nullable(Of Integer)
        Get
            Return _选取标志
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("选取标志")
            _选取标志 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("选取标志")
        End Set
    End Property
    Private _选取标志 As Nullable(Of Integer)

    ''' <summary>
    ''' Same shape as 选取标志; the two are independent and nothing here prevents both from being set at
    ''' once.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
    DataMemberAttribute()> _
    Public Property 屏蔽标志 As Nullable(Of Integer)
        Get
            Return _屏蔽标志
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("屏蔽标志")
            _屏蔽标志 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("屏蔽标志")
        End Set
    End Property
    Private _屏蔽标志 As Nullable(Of Integer)

    ''' <summary>
    ''' A separate date column from 添加日期, 提取日期 and 审核日期; none of the setters fills one date from
    ''' another or from the clock.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
    DataMemberAttribute()> _
    Public Property 日期 As Nullable(Of Date)
        Get
            Return _日期
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("日期")
            _日期 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("日期")
        End Set
    End Property
    Private _日期 As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
    DataMemberAttribute()> _
    Public Property 试题资料 As String
        Get
            Return _试题资料
        End Get
        Set(value As String)
            ReportPropertyChanging("试题资料")
            _试题资料 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("试题资料")
        End Set
    End Property
    Private _试题资料 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
    DataMemberAttribute()> _
    Public Property 知识点OneselfID As String
        Get
            Return _知识点OneselfID
        End Get
        Set(value As String)
            ReportPropertyChanging("知识点OneselfID")
            _知识点OneselfID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("知识点OneselfID")
        End Set
    End Property
    Private _知识点OneselfID As String

    ''' <summary>
    ''' Kept as free text; the class defines no allowed set of values, so comparisons elsewhere
    ''' depend on exact string content.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
    DataMemberAttribute()> _
    Public Property 状态 As String
        Get
            Return _状态
        End Get
        Set(value As String)
            ReportPropertyChanging("状态")
            _状态 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("状态")
        End Set
    End Property
    Private _状态 As String

    ''' <summary>
    ''' A string rather than a Boolean, so its meaning rests entirely on the text stored; 出售价格 below
    ''' is not checked against it here.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
    DataMemberAttribute()> _
    Public Property 是否免费 As String
        Get
            Return _是否免费
        End Get
        Set(value As String)
            ReportPropertyChanging("是否免费")
            _是否免费 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("是否免费")
        End Set
    End Property
    Private _是否免费 As String

    ''' <summary>
    ''' Whole-number Nullable(Of Integer); fractional amounts cannot be held, and an empty value is
    ''' saved as NULL.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
    DataMemberAttribute()> _
    Public Property 出售价格 As Nullable(Of Integer)
        Get
            Return _出售价格
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("出售价格")
            _出售价格 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("出售价格")
        End Set
    End Property
    Private _出售价格 As Nullable(Of Integer)
End Class
