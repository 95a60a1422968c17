''' <summary>
''' Represents one 用户试卷 record of the ExamSystemModel conceptual model as an Entity Framework
''' EntityObject, so an ObjectContext can materialize, track and save it and WCF can serialize it by
''' reference. The shared Create用户试卷 factory sets only the key, OneselfID, and every other column
''' starts as Nothing until it is assigned through its property. Each property setter wraps the
''' write to its backing field in ReportPropertyChanging and ReportPropertyChanged, which is how the
''' change tracker learns which columns to write. The key is the only non-nullable member and the
''' only setter that skips assignment when the value is unchanged. All other members accept Nothing.
''' </summary>
<Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试卷"), _
 Global.System.Serializable(), _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
Public Class 用户试卷
    Inherits Global.System.Data.Objects.DataClasses.EntityObject
    '''<summary>
    ''' 创建新的“用户试卷”对象。
    '''</summary>
    '''<param name="oneselfID">OneselfID 属性的初始值。</param>
    Public Shared Function Create用户试卷(ByVal oneselfID As String) As 用户试卷
        ' New leaves every backing field at Nothing and the entity detached. The key assignment on
        ' the next line is the only value set, and it goes through the validating OneselfID setter
        ' rather than the field.
        Dim 用户试卷 As New 用户试卷
        用户试卷.OneselfID = oneselfID
        ' The returned entity belongs to no context. A caller must add or attach it to an
        ' ObjectContext before SaveChanges can insert it, and all other properties read as Nothing
        ' until they are assigned.
        Return 用户试卷
    End Function

#Region "基元属性"

    ''' <summary>
    ''' EntityKeyProperty:=true makes OneselfID the entity key used for identity within a context.
    ''' IsNullable:=false agrees with the false passed to SetValidValue below, so keep the attribute
    ''' and that argument in step if either one changes.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OneselfID() As String
        Get
            ' Getters only return the backing field and report nothing, so reading any property
            ' never marks the entity modified.
            Return Me._OneselfID
        End Get
        Set
            ' VB string comparison treats Nothing and "" as equal, so this guard skips both of
            ' those swaps. A fresh entity given "" keeps Nothing in the field, and assigning
            ' Nothing over Nothing never reaches the null check. An identical value also raises no
            ' change reports.
            If (Me._OneselfID <> Value) Then
                ' Changing is reported before the field is written so the tracker sees the old
                ' key. For an entity that an ObjectContext is already tracking, the tracker
                ' refuses a key change at this point.
                Me.ReportPropertyChanging("OneselfID")
                ' The false argument makes SetValidValue throw on Nothing. Replacing "abc" with
                ' Nothing therefore fails here after the changing report has already gone out, and
                ' the old key stays in the field.
                Me._OneselfID = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, false)
                ' Reporting after the write lets the tracker record the new value and raise
                ' PropertyChanged for bound listeners.
                Me.ReportPropertyChanged("OneselfID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Writing this field directly would bypass both the null check and change tracking, so
    ''' assignments go through OneselfID.
    ''' </summary>
    Private _OneselfID As String

    ''' <summary>
    ''' This is an optional string column. Unlike the key, its setter has no equality guard, so
    ''' every assignment, even of the current value, sends both change reports to the tracker.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property 分类OneselfID() As String
        Get
            Return Me._分类OneselfID
        End Get
        Set
            Me.ReportPropertyChanging("分类OneselfID")
            ' Passing true lets SetValidValue return Nothing unchanged, so clearing this column is
            ' allowed. An empty string is kept as empty and not turned into Nothing.
            Me._分类OneselfID = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("分类OneselfID")
        End Set
    End Property
    Private _分类OneselfID As String

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property 年级OneselfID() As String
        Get
            Return Me._年级OneselfID
        End Get
        Set
            Me.ReportPropertyChanging("年级OneselfID")
            Me._年级OneselfID = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("年级OneselfID")
        End Set
    End Property
    Private _年级OneselfID As String

    ''' <summary>
    ''' 年份 is a String, so comparisons and ordering on it follow text rules: "9" sorts after "10" in
    ''' an ordered query.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property 年份() As String
        Get
            Return Me._年份
        End Get
        Set
            Me.ReportPropertyChanging("年份")
            Me._年份 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("年份")
        End Set
    End Property
    Private _年份 As String

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property 年级() As String
        Get
            Return Me._年级
        End Get
        Set
            Me.ReportPropertyChanging("年级")
            Me._年级 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("年级")
        End Set
    End Property
    Private _年级 As String

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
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

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property 测试目标() As String
        Get
            Return Me._测试目标
        End Get
        Set
            Me.ReportPropertyChanging("测试目标")
            Me._测试目标 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("测试目标")
        End Set
    End Property
    Private _测试目标 As String

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property 试卷类别() As String
        Get
            Return Me._试卷类别
        End Get
        Set
            Me.ReportPropertyChanging("试卷类别")
            Me._试卷类别 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("试卷类别")
        End Set
    End Property
    Private _试卷类别 As String

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property 命题人() As String
        Get
            Return Me._命题人
        End Get
        Set
            Me.ReportPropertyChanging("命题人")
            Me._命题人 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("命题人")
        End Set
    End Property
    Private _命题人 As String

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

    ''' <summary>
    ''' Count-like columns use Nullable(Of Integer) to match IsNullable:=true. After Create用户试卷 this
    ''' one has no value, so reading .Value before assignment throws and callers should test
    ''' HasValue first.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property 试卷题数() As Global.System.Nullable(Of Integer)
        Get
            Return Me._试卷题数
        End Get
        Set
            Me.ReportPropertyChanging("试卷题数")
            ' This SetValidValue overload takes no nullability flag and returns the Nullable as
            ' given, so Nothing is stored and reported like any other value.
            Me._试卷题数 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("试卷题数")
        End Set
    End Property
    Private _试卷题数 As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' ID列表 is held as one String. The setter does not split, count or validate it, and nothing
    ''' here ties it to 试卷题数.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ID列表() As String
        Get
            Return Me._ID列表
        End Get
        Set
            Me.ReportPropertyChanging("ID列表")
            Me._ID列表 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("ID列表")
        End Set
    End Property
    Private _ID列表 As String

    ''' <summary>
    ''' 用户OneselfID is only a nullable string column, and the setter does not check its value
    ''' against any other entity.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property 用户OneselfID() As String
        Get
            Return Me._用户OneselfID
        End Get
        Set
            Me.ReportPropertyChanging("用户OneselfID")
            Me._用户OneselfID = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("用户OneselfID")
        End Set
    End Property
    Private _用户OneselfID As String

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property 考试标记() As String
        Get
            Return Me._考试标记
        End Get
        Set
            Me.ReportPropertyChanging("考试标记")
            Me._考试标记 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("考试标记")
        End Set
    End Property
    Private _考试标记 As String

    ''' <summary>
    ''' 测试时间 is a plain integer, and the setter enforces no unit or range on it.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property 测试时间() As Global.System.Nullable(Of Integer)
        Get
            Return Me._测试时间
        End Get
        Set
            Me.ReportPropertyChanging("测试时间")
            Me._测试时间 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("测试时间")
        End Set
    End Property
    Private _测试时间 As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' Date columns are Nullable(Of Date) and stored exactly as passed. The setter neither stamps
    ''' the current time nor changes the value's Kind.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property 出题日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._出题日期
        End Get
        Set
            Me.ReportPropertyChanging("出题日期")
            Me._出题日期 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("出题日期")
        End Set
    End Property
    Private _出题日期 As Global.System.Nullable(Of Date)

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property 新试卷() As String
        Get
            Return Me._新试卷
        End Get
        Set
            Me.ReportPropertyChanging("新试卷")
            Me._新试卷 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("新试卷")
        End Set
    End Property
    Private _新试卷 As String

    ''' <summary>
    ''' 日期 is separate from 出题日期, 审核日期 and 添加日期, and setting one never touches the others.
    ''' </summary>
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

    ''' <summary>
    ''' 是否免费 is a free-form String rather than a Boolean. Any text is accepted, so the spelling that
    ''' means each state is fixed only by callers.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property 是否免费() As String
        Get
            Return Me._是否免费
        End Get
        Set
            Me.ReportPropertyChanging("是否免费")
            Me._是否免费 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("是否免费")
        End Set
    End Property
    Private _是否免费 As String

    ''' <summary>
    ''' 出售价格 holds whole numbers only as Nullable(Of Integer). Any finer amount has to be scaled by
    ''' callers before it is assigned.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property 出售价格() As Global.System.Nullable(Of Integer)
        Get
            Return Me._出售价格
        End Get
        Set
            Me.ReportPropertyChanging("出售价格")
            Me._出售价格 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("出售价格")
        End Set
    End Property
    Private _出售价格 As Global.System.Nullable(Of Integer)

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

    ''' <summary>
    ''' 审核用户OneselfID, 审核用户, 审核姓名 and 审核日期 are independent columns. No setter updates another, so
    ''' callers must assign the group together if the values are to agree.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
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

    ''' <summary>
    ''' The 添加 columns work the same way as the 审核 group: nothing links 添加OneselfID, 添加用户, 添加姓名 and
    ''' 添加日期 to one another.
    ''' </summary>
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

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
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

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property 添加日期() As Global.System.Nullable(Of Date)
        Get
            Return Me._添加日期
        End Get
        Set
            Me.ReportPropertyChanging("添加日期")
            ' 添加日期 is not filled automatically on creation. Create用户试卷 leaves it empty until a
            ' caller assigns it before saving.
            Me._添加日期 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("添加日期")
        End Set
    End Property
    ''' <summary>
    ''' Like every backing field here, it is read straight by the getter, with no default or lazy
    ''' load, so an unset column reads as Nothing.
    ''' </summary>
    Private _添加日期 As Global.System.Nullable(Of Date)

#End Region

End Class
