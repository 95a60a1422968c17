''' <summary>
''' Maps the 用户试卷类别 entity of ExamSystemModel onto an Entity Framework EntityObject, which an
''' ObjectContext tracks and WCF serializes by reference. It has a string key and nullable text,
''' integer and date columns. Create用户试卷类别 is the factory that sets just the key through its
''' property, leaving the other columns Nothing. Reads return the backing field directly, and writes
''' pass through StructuralObject.SetValidValue between ReportPropertyChanging and
''' ReportPropertyChanged so the tracker records old and new values. The key is the one member that
''' is non-nullable and guarded against unchanged assignments.
''' </summary>
<Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试卷类别"), _
 Global.System.Serializable(), _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
Public Class 用户试卷类别
    Inherits Global.System.Data.Objects.DataClasses.EntityObject
    '''<summary>
    ''' 创建新的“用户试卷类别”对象。
    '''</summary>
    '''<param name="oneselfID">OneselfID 属性的初始值。</param>
    Public Shared Function Create用户试卷类别(ByVal oneselfID As String) As 用户试卷类别
        ' New gives a detached entity with all fields Nothing, and only the key is then set
        ' through its validating setter.
        Dim 用户试卷类别 As New 用户试卷类别
        用户试卷类别.OneselfID = oneselfID
        ' The entity is returned without a context, so it must be added to one before it can be
        ' saved.
        Return 用户试卷类别
    End Function

#Region "基元属性"

    ''' <summary>
    ''' OneselfID is the entity key and the only column declared IsNullable:=false. The false passed
    ''' to SetValidValue below enforces that at assignment time.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set
            ' Nothing and "" are equal under VB string comparison, so a fresh entity given ""
            ' keeps a Nothing key. Any real change passes on to the reports.
            If (Me._OneselfID <> Value) Then
                ' For an entity already tracked by a context, the change tracker refuses a key
                ' change when it is reported here, before the field is written.
                Me.ReportPropertyChanging("OneselfID")
                Me._OneselfID = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, false)
                Me.ReportPropertyChanged("OneselfID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Assign through OneselfID rather than here, or the null check and change reports are skipped.
    ''' </summary>
    Private _OneselfID As String

    ''' <summary>
    ''' 年级OneselfID is a plain nullable string. Its setter reports every assignment, even of an
    ''' unchanged value, and does not check it against any other entity.
    ''' </summary>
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
    ''' 试卷类别 also exists as a column on 用户试卷, and nothing in either class keeps the two values in
    ''' sync.
    ''' </summary>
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

    ''' <summary>
    ''' 排序 is Nullable(Of Integer), so unlike the String columns it compares numerically, putting 2
    ''' before 10. Rows without a value hold Nothing, and any ordering query has to place those
    ''' itself.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property 排序() As Global.System.Nullable(Of Integer)
        Get
            Return Me._排序
        End Get
        Set
            Me.ReportPropertyChanging("排序")
            ' The flagless SetValidValue overload passes Nothing and any integer through
            ' unchanged, and no range is enforced.
            Me._排序 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("排序")
        End Set
    End Property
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

    ''' <summary>
    ''' 审核 is free text, and the setter imposes no set of allowed values.
    ''' </summary>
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
    ''' The 审核 columns are set independently, so callers must write 审核用户OneselfID, 审核用户, 审核姓名 and
    ''' 审核日期 together to keep them consistent.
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
    ''' The 添加 columns follow the same pattern, and no setter fills in the others or the date.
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

    ''' <summary>
    ''' The entity never stamps 添加日期 itself, and Create用户试卷类别 leaves it empty until it is assigned.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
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
    ''' Each backing field is read straight by its getter, so an unset column reads as Nothing and
    ''' no default is supplied.
    ''' </summary>
    Private _添加日期 As Global.System.Nullable(Of Date)

#End Region

End Class
