' Defines four Entity Framework entity classes for the ExamSystemModel conceptual model. Each
' derives from EntityObject and is mapped by EdmEntityTypeAttribute to a model entity of the same
' name. An instance is made through its Shared Create function, which sets only the string key
' OneselfID, and is then filled through scalar properties. Every setter follows one order: partial
' Changing hook, ReportPropertyChanging, SetValidValue write, ReportPropertyChanged, partial
' Changed hook. That order gives hooks, the change tracker and PropertyChanged listeners the old
' value before the write and the new one after. Only the key setters skip unchanged values and
' reject Nothing.
Option Strict On
Option Explicit On

Imports System.Xml.Serialization
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Data.EntityClient
Imports System.Runtime.Serialization

''' <summary>
''' 没有文档可用。
''' </summary>
<Serializable(), _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=True), _
 EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户复习重点")> _
Partial Public Class 用户复习重点
    Inherits EntityObject
    
    #Region "工厂方法"
    
    ''' <summary>
    ''' 创建一个新的“用户复习重点”对象。
    ''' </summary>
    ''' <param name="oneselfID">OneselfID 属性的初始值。</param>
    Public Shared Function Create用户复习重点(oneselfID As String) As 用户复习重点
        ' New gives a detached instance that no ObjectContext tracks. DataContract IsReference
        ' means the serializer writes a shared instance once and refers back to it, rather than
        ' copying it per reference.
        Dim 用户复习重点 As New 用户复习重点()
        用户复习重点.OneselfID = oneselfID
        ' Passing Nothing does not throw. The fresh instance's key field is already Nothing, so
        ' the setter's guard finds the values equal and skips SetValidValue, and the entity comes
        ' back with a Nothing key.
        Return 用户复习重点
    End Function

    #End Region

    #Region "简单属性"
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), _
     DataMemberAttribute()> _
    Public Property OneselfID As String
        Get
            ' Returns the backing field directly; a read never notifies the change tracker.
            Return Me._OneselfID
        End Get
        Set
            ' The key setter is the only one in this class with an equality guard. Assigning the
            ' current value returns at once, so no hook runs and no change is reported.
            If (Me._OneselfID <> value) Then
                ' Runs while _OneselfID still holds the old value, so an implementation can
                ' compare old and new values, or throw to stop the assignment before anything is
                ' reported.
                Me.OnOneselfIDChanging(value)
                ' Reporting before the write lets the tracker capture the original value. The
                ' literal must match the model property name exactly, so renaming the property
                ' means changing every copy of this string as well.
                Me.ReportPropertyChanging("OneselfID")
                ' False marks the key as non-nullable, so SetValidValue throws on Nothing instead
                ' of storing it; any other string is stored as given.
                Me._OneselfID = StructuralObject.SetValidValue(value, false)
                ' Sent only after the field holds the new value, so the tracker and
                ' PropertyChanged subscribers read the updated key.
                Me.ReportPropertyChanged("OneselfID")
                ' Comes last, after both reports, so work done here sees the object already in its
                ' new state.
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Entity key storage. It starts as Nothing and is written only through the OneselfID setter.
    ''' </summary>
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 学习计划OneselfID As String
        Get
            ' Plain read of the study-plan ID; no lookup of the related row happens here.
            Return Me._学习计划OneselfID
        End Get
        Set
            ' There is no equality check here. Every assignment, even of the same string, runs
            ' both hooks and both reports. Its hooks are named OnLearn学习计划OneselfIDChanging and
            ' OnLearn学习计划OneselfIDChanged.
            Me.OnLearn学习计划OneselfIDChanging(value)
            Me.ReportPropertyChanging("学习计划OneselfID")
            ' True allows Nothing, so clearing the ID is a valid write; the string is stored with
            ' no trimming or length check.
            Me._学习计划OneselfID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("学习计划OneselfID")
            Me.OnLearn学习计划OneselfIDChanged()
        End Set
    End Property
    ''' <summary>
    ''' String ID; nothing in this class checks that it names an existing row.
    ''' </summary>
    Private _学习计划OneselfID As String
    Partial Private Sub OnLearn学习计划OneselfIDChanging(value As String)
    End Sub
    Partial Private Sub OnLearn学习计划OneselfIDChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 用户OneselfID As String
        Get
            Return Me._用户OneselfID
        End Get
        Set
            ' Hook names use the OnUser prefix rather than the Chinese property name, so a partial
            ' implementation must match these exact names.
            Me.OnUserOneselfIDChanging(value)
            Me.ReportPropertyChanging("用户OneselfID")
            ' Nullable write; Nothing clears the user link without an error.
            Me._用户OneselfID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("用户OneselfID")
            Me.OnUserOneselfIDChanged()
        End Set
    End Property
    ''' <summary>
    ''' Under Serializable binary serialization this private field is what gets written. Renaming it
    ''' therefore affects binary-serialized data, while data-contract output follows the property
    ''' name.
    ''' </summary>
    Private _用户OneselfID As String
    Partial Private Sub OnUserOneselfIDChanging(value As String)
    End Sub
    Partial Private Sub OnUserOneselfIDChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 用户分类OneselfID As String
        Get
            Return Me._用户分类OneselfID
        End Get
        Set
            ' Its hooks are OnUserSortOneselfIDChanging and OnUserSortOneselfIDChanged, and the
            ' value they receive is the raw string, possibly Nothing.
            Me.OnUserSortOneselfIDChanging(value)
            Me.ReportPropertyChanging("用户分类OneselfID")
            ' Stored unchanged. No check ties this category ID to 用户OneselfID.
            Me._用户分类OneselfID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("用户分类OneselfID")
            Me.OnUserSortOneselfIDChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing store for the user category ID.
    ''' </summary>
    Private _用户分类OneselfID As String
    Partial Private Sub OnUserSortOneselfIDChanging(value As String)
    End Sub
    Partial Private Sub OnUserSortOneselfIDChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 表名 As String
        Get
            Return Me._表名
        End Get
        Set
            ' Table-name hooks. The value is text, and no list of allowed names is enforced here.
            Me.OnTableNameChanging(value)
            Me.ReportPropertyChanging("表名")
            ' Any string, including Nothing, is accepted.
            Me._表名 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("表名")
            Me.OnTableNameChanged()
        End Set
    End Property
    ''' <summary>
    ''' Holds the table name written by the setter above.
    ''' </summary>
    Private _表名 As String
    Partial Private Sub OnTableNameChanging(value As String)
    End Sub
    Partial Private Sub OnTableNameChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 标题 As String
        Get
            Return Me._标题
        End Get
        Set
            ' Title hook. It runs before the tracker is told, so throwing here leaves the title
            ' unchanged.
            Me.OnTitleChanging(value)
            Me.ReportPropertyChanging("标题")
            Me._标题 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("标题")
            Me.OnTitleChanged()
        End Set
    End Property
    ''' <summary>
    ''' Title storage, written only through 标题.
    ''' </summary>
    Private _标题 As String
    Partial Private Sub OnTitleChanging(value As String)
    End Sub
    Partial Private Sub OnTitleChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 知识点OneselfID As String
        Get
            Return Me._知识点OneselfID
        End Get
        Set
            ' Knowledge-point ID setter. Like the other non-key setters, it reports even when the
            ' value does not change.
            Me.OnKnowledgeOneselfIDChanging(value)
            Me.ReportPropertyChanging("知识点OneselfID")
            Me._知识点OneselfID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("知识点OneselfID")
            Me.OnKnowledgeOneselfIDChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the knowledge-point ID.
    ''' </summary>
    Private _知识点OneselfID As String
    Partial Private Sub OnKnowledgeOneselfIDChanging(value As String)
    End Sub
    Partial Private Sub OnKnowledgeOneselfIDChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 日期 As Global.System.Nullable(Of Date)
        Get
            ' Returns Nullable(Of Date); HasValue is False until a date is assigned, so callers
            ' must check it before reading Value.
            Return Me._日期
        End Get
        Set
            ' OnDateChanging receives the Nullable itself, so it sees Nothing when the date is
            ' being cleared.
            Me.OnDateChanging(value)
            Me.ReportPropertyChanging("日期")
            ' The Nullable overload of SetValidValue takes no nullability flag: Nothing and every
            ' Date value pass through unchanged.
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.OnDateChanged()
        End Set
    End Property
    ''' <summary>
    ''' Date storage; no default date is set at construction.
    ''' </summary>
    Private _日期 As Global.System.Nullable(Of Date)
    Partial Private Sub OnDateChanging(value As Global.System.Nullable(Of Date))
    End Sub
    Partial Private Sub OnDateChanged()
    End Sub

    #End Region

End Class

''' <summary>
''' 没有文档可用。
''' </summary>
<Serializable(), _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=True), _
 EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户购买模块")> _
Partial Public Class 用户购买模块
    Inherits EntityObject
    
    #Region "工厂方法"
    
    ''' <summary>
    ''' 创建一个新的“用户购买模块”对象。
    ''' </summary>
    ''' <param name="oneselfID">OneselfID 属性的初始值。</param>
    Public Shared Function Create用户购买模块(oneselfID As String) As 用户购买模块
        ' Same factory pattern. Price, validity dates, remark and enable flag all start without a
        ' value.
        Dim 用户购买模块 As New 用户购买模块()
        用户购买模块.OneselfID = oneselfID
        ' Until the entity is attached to a context, the change reports in its setters have no
        ' tracker to record them, though PropertyChanged still fires.
        Return 用户购买模块
    End Function

    #End Region

    #Region "简单属性"
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), _
     DataMemberAttribute()> _
    Public Property OneselfID As String
        Get
            ' Getter for the purchase-row key.
            Return Me._OneselfID
        End Get
        Set
            ' Only a different string starts the change sequence, so reassigning the same key is
            ' silent.
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                ' Nothing makes SetValidValue throw, so this key can be replaced but never
                ' cleared.
                Me._OneselfID = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Key storage shared by the getter, the setter and Create用户购买模块.
    ''' </summary>
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 用户OneselfID As String
        Get
            Return Me._用户OneselfID
        End Get
        Set
            ' Unguarded, so even an identical user ID produces a Changing/Changed pair.
            Me.OnUserOneselfIDChanging(value)
            Me.ReportPropertyChanging("用户OneselfID")
            Me._用户OneselfID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("用户OneselfID")
            Me.OnUserOneselfIDChanged()
        End Set
    End Property
    ''' <summary>
    ''' User ID kept as an opaque string, with no format enforced.
    ''' </summary>
    Private _用户OneselfID As String
    Partial Private Sub OnUserOneselfIDChanging(value As String)
    End Sub
    Partial Private Sub OnUserOneselfIDChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 科目OneselfID As String
        Get
            Return Me._科目OneselfID
        End Get
        Set
            ' 科目OneselfID and 科目 are independent properties. Setting one never updates the other,
            ' so keeping them consistent is up to the caller.
            Me.OnSubjectOneselfIDChanging(value)
            Me.ReportPropertyChanging("科目OneselfID")
            Me._科目OneselfID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("科目OneselfID")
            Me.OnSubjectOneselfIDChanged()
        End Set
    End Property
    ''' <summary>
    ''' Subject ID storage.
    ''' </summary>
    Private _科目OneselfID As String
    Partial Private Sub OnSubjectOneselfIDChanging(value As String)
    End Sub
    Partial Private Sub OnSubjectOneselfIDChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 年级OneselfID As String
        Get
            Return Me._年级OneselfID
        End Get
        Set
            ' The grade is likewise held twice, as 年级OneselfID and the text 年级, and each setter
            ' touches only its own field.
            Me.OnGradeOneselfIDChanging(value)
            Me.ReportPropertyChanging("年级OneselfID")
            Me._年级OneselfID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("年级OneselfID")
            Me.OnGradeOneselfIDChanged()
        End Set
    End Property
    ''' <summary>
    ''' Grade ID storage.
    ''' </summary>
    Private _年级OneselfID As String
    Partial Private Sub OnGradeOneselfIDChanging(value As String)
    End Sub
    Partial Private Sub OnGradeOneselfIDChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 年级 As String
        Get
            ' Text grade, read straight from its field.
            Return Me._年级
        End Get
        Set
            ' In this class OnGradeChanging takes a String. In 用户日志表 a hook with the same name
            ' takes Nullable(Of Double).
            Me.OnGradeChanging(value)
            Me.ReportPropertyChanging("年级")
            Me._年级 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("年级")
            Me.OnGradeChanged()
        End Set
    End Property
    ''' <summary>
    ''' Grade text storage.
    ''' </summary>
    Private _年级 As String
    Partial Private Sub OnGradeChanging(value As String)
    End Sub
    Partial Private Sub OnGradeChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 科目 As String
        Get
            ' Subject text, separate from 科目OneselfID.
            Return Me._科目
        End Get
        Set
            Me.OnSubjectChanging(value)
            Me.ReportPropertyChanging("科目")
            Me._科目 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("科目")
            Me.OnSubjectChanged()
        End Set
    End Property
    ''' <summary>
    ''' Subject text storage.
    ''' </summary>
    Private _科目 As String
    Partial Private Sub OnSubjectChanging(value As String)
    End Sub
    Partial Private Sub OnSubjectChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 价格 As Global.System.Nullable(Of Decimal)
        Get
            ' HasValue is False until a price is set, and an unset price is distinct from a price
            ' of zero.
            Return Me._价格
        End Get
        Set
            ' OnPriceChanging receives the Nullable value, so a hook sees Nothing when the price
            ' is cleared.
            Me.OnPriceChanging(value)
            Me.ReportPropertyChanging("价格")
            ' Nothing and every Decimal, zero and negative amounts included, are stored unchanged.
            Me._价格 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("价格")
            Me.OnPriceChanged()
        End Set
    End Property
    ''' <summary>
    ''' Price storage. DataContractSerializer sets DataMember properties through their setters, so
    ''' on deserialisation these hooks and reports also run.
    ''' </summary>
    Private _价格 As Global.System.Nullable(Of Decimal)
    Partial Private Sub OnPriceChanging(value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnPriceChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 起始有效期 As Global.System.Nullable(Of Date)
        Get
            ' Start of the validity period; Nothing means no start has been set.
            Return Me._起始有效期
        End Get
        Set
            ' Start and end are set independently. Nothing here compares 起始有效期 with 终止有效期, so an
            ' end earlier than the start is stored as given.
            Me.OnStartDateChanging(value)
            Me.ReportPropertyChanging("起始有效期")
            Me._起始有效期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("起始有效期")
            Me.OnStartDateChanged()
        End Set
    End Property
    ''' <summary>
    ''' Start-date storage.
    ''' </summary>
    Private _起始有效期 As Global.System.Nullable(Of Date)
    Partial Private Sub OnStartDateChanging(value As Global.System.Nullable(Of Date))
    End Sub
    Partial Private Sub OnStartDateChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 终止有效期 As Global.System.Nullable(Of Date)
        Get
            ' End of the validity period, kept separate from the start.
            Return Me._终止有效期
        End Get
        Set
            Me.OnEndDateChanging(value)
            Me.ReportPropertyChanging("终止有效期")
            ' The Date keeps whatever time of day and Kind the caller supplied; no rounding to
            ' whole days happens here.
            Me._终止有效期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("终止有效期")
            Me.OnEndDateChanged()
        End Set
    End Property
    ''' <summary>
    ''' End-date storage.
    ''' </summary>
    Private _终止有效期 As Global.System.Nullable(Of Date)
    Partial Private Sub OnEndDateChanging(value As Global.System.Nullable(Of Date))
    End Sub
    Partial Private Sub OnEndDateChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 备注 As String
        Get
            ' Free-text remark with no length limit applied in this setter.
            Return Me._备注
        End Get
        Set
            Me.OnRemarkChanging(value)
            Me.ReportPropertyChanging("备注")
            Me._备注 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("备注")
            Me.OnRemarkChanged()
        End Set
    End Property
    ''' <summary>
    ''' Remark storage.
    ''' </summary>
    Private _备注 As String
    Partial Private Sub OnRemarkChanging(value As String)
    End Sub
    Partial Private Sub OnRemarkChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 日期 As Global.System.Nullable(Of Date)
        Get
            ' Record date for the purchase row, separate from the two validity dates.
            Return Me._日期
        End Get
        Set
            Me.OnDateChanging(value)
            Me.ReportPropertyChanging("日期")
            ' Nullable write; Nothing leaves the date unset.
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.OnDateChanged()
        End Set
    End Property
    Private _日期 As Global.System.Nullable(Of Date)
    Partial Private Sub OnDateChanging(value As Global.System.Nullable(Of Date))
    End Sub
    Partial Private Sub OnDateChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 是否启用 As String
        Get
            ' Typed String rather than Boolean, so any text is accepted. Readers must compare it
            ' against whatever strings the writers use.
            Return Me._是否启用
        End Get
        Set
            Me.OnUsingChanging(value)
            Me.ReportPropertyChanging("是否启用")
            ' Nothing is allowed, so an unset flag reads back as Nothing rather than as some
            ' default string.
            Me._是否启用 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("是否启用")
            Me.OnUsingChanged()
        End Set
    End Property
    ''' <summary>
    ''' Enable-flag storage.
    ''' </summary>
    Private _是否启用 As String
    Partial Private Sub OnUsingChanging(value As String)
    End Sub
    Partial Private Sub OnUsingChanged()
    End Sub

    #End Region

End Class

''' <summary>
''' 没有文档可用。
''' </summary>
<Serializable(), _
 EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户年级"), _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
Partial Public Class 用户年级
    Inherits EntityObject
    
    #Region "工厂方法"
    
    ''' <summary>
    ''' 创建一个新的“用户年级”对象。
    ''' </summary>
    ''' <param name="oneselfID">OneselfID 属性的初始值。</param>
    Public Shared Function Create用户年级(oneselfID As String) As 用户年级
        ' Same factory shape. The review and add fields below all stay unset after creation.
        Dim 用户年级 As New 用户年级()
        用户年级.OneselfID = oneselfID
        ' The returned grade row has only its key, so code that relies on 排序 or 审核 must set them
        ' before use.
        Return 用户年级
    End Function

    #End Region

    #Region "简单属性"
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), _
     DataMemberAttribute()> _
    Public Property OneselfID As String
        Get
            ' Key getter for the grade row.
            Return Me._OneselfID
        End Get
        Set
            ' The guard compares old and new keys and skips both hooks and both reports when they
            ' are equal.
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                ' Non-nullable write; Nothing throws here once it differs from the stored key.
                Me._OneselfID = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Grade-row key storage.
    ''' </summary>
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 校名OneselfID As String
        Get
            ' School-name ID as a string; the setter accepts Nothing.
            Return Me._校名OneselfID
        End Get
        Set
            Me.OnSchoolNameOneselfIDChanging(value)
            Me.ReportPropertyChanging("校名OneselfID")
            Me._校名OneselfID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("校名OneselfID")
            Me.OnSchoolNameOneselfIDChanged()
        End Set
    End Property
    ''' <summary>
    ''' School-name ID storage.
    ''' </summary>
    Private _校名OneselfID As String
    Partial Private Sub OnSchoolNameOneselfIDChanging(value As String)
    End Sub
    Partial Private Sub OnSchoolNameOneselfIDChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 年级 As String
        Get
            ' Grade text for this row.
            Return Me._年级
        End Get
        Set
            Me.OnGradeChanging(value)
            Me.ReportPropertyChanging("年级")
            Me._年级 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("年级")
            Me.OnGradeChanged()
        End Set
    End Property
    ''' <summary>
    ''' Grade text storage.
    ''' </summary>
    Private _年级 As String
    Partial Private Sub OnGradeChanging(value As String)
    End Sub
    Partial Private Sub OnGradeChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 排序 As Global.System.Nullable(Of Integer)
        Get
            ' Nullable(Of Integer): HasValue is False until a sort value is set, so any ordering
            ' on it must decide where unset rows go.
            Return Me._排序
        End Get
        Set
            ' OnSortChanging receives the Nullable, including Nothing when the value is cleared.
            Me.OnSortChanging(value)
            Me.ReportPropertyChanging("排序")
            ' Any Integer, zero and negatives included, is stored unchanged.
            Me._排序 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("排序")
            Me.OnSortChanged()
        End Set
    End Property
    ''' <summary>
    ''' Sort-value storage.
    ''' </summary>
    Private _排序 As Global.System.Nullable(Of Integer)
    Partial Private Sub OnSortChanging(value As Global.System.Nullable(Of Integer))
    End Sub
    Partial Private Sub OnSortChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 日期 As Global.System.Nullable(Of Date)
        Get
            ' Row date, separate from 审核日期 and 添加日期.
            Return Me._日期
        End Get
        Set
            Me.OnDateChanging(value)
            Me.ReportPropertyChanging("日期")
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.OnDateChanged()
        End Set
    End Property
    ''' <summary>
    ''' Row-date storage.
    ''' </summary>
    Private _日期 As Global.System.Nullable(Of Date)
    Partial Private Sub OnDateChanging(value As Global.System.Nullable(Of Date))
    End Sub
    Partial Private Sub OnDateChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 审核 As String
        Get
            ' Review status as text; no fixed set of values is enforced here.
            Return Me._审核
        End Get
        Set
            Me.OnAuditChanging(value)
            Me.ReportPropertyChanging("审核")
            Me._审核 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("审核")
            Me.OnAuditChanged()
        End Set
    End Property
    ''' <summary>
    ''' Review-status storage.
    ''' </summary>
    Private _审核 As String
    Partial Private Sub OnAuditChanging(value As String)
    End Sub
    Partial Private Sub OnAuditChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 审核用户OneselfID As String
        Get
            ' The reviewer is spread over several independent properties (ID, user, name) plus
            ' 审核日期, and each setter updates only its own field.
            Return Me._审核用户OneselfID
        End Get
        Set
            Me.OnAuditUserOneselfIDChanging(value)
            Me.ReportPropertyChanging("审核用户OneselfID")
            Me._审核用户OneselfID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("审核用户OneselfID")
            Me.OnAuditUserOneselfIDChanged()
        End Set
    End Property
    ''' <summary>
    ''' Reviewer ID storage.
    ''' </summary>
    Private _审核用户OneselfID As String
    Partial Private Sub OnAuditUserOneselfIDChanging(value As String)
    End Sub
    Partial Private Sub OnAuditUserOneselfIDChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 审核用户 As String
        Get
            ' Reviewer user text, not derived from 审核用户OneselfID.
            Return Me._审核用户
        End Get
        Set
            Me.OnAuditUserChanging(value)
            Me.ReportPropertyChanging("审核用户")
            Me._审核用户 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("审核用户")
            Me.OnAuditUserChanged()
        End Set
    End Property
    ''' <summary>
    ''' Reviewer user storage.
    ''' </summary>
    Private _审核用户 As String
    Partial Private Sub OnAuditUserChanging(value As String)
    End Sub
    Partial Private Sub OnAuditUserChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 审核姓名 As String
        Get
            ' Reviewer name, set separately from the reviewer ID.
            Return Me._审核姓名
        End Get
        Set
            Me.OnAuditNameChanging(value)
            Me.ReportPropertyChanging("审核姓名")
            Me._审核姓名 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("审核姓名")
            Me.OnAuditNameChanged()
        End Set
    End Property
    ''' <summary>
    ''' Reviewer name storage.
    ''' </summary>
    Private _审核姓名 As String
    Partial Private Sub OnAuditNameChanging(value As String)
    End Sub
    Partial Private Sub OnAuditNameChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 审核日期 As Global.System.Nullable(Of Date)
        Get
            ' Review date; it stays without a value until a review is recorded through this
            ' setter.
            Return Me._审核日期
        End Get
        Set
            ' The hook sees the incoming Nullable before the tracker is notified.
            Me.OnAuditDateChanging(value)
            Me.ReportPropertyChanging("审核日期")
            Me._审核日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("审核日期")
            Me.OnAuditDateChanged()
        End Set
    End Property
    ''' <summary>
    ''' Review-date storage.
    ''' </summary>
    Private _审核日期 As Global.System.Nullable(Of Date)
    Partial Private Sub OnAuditDateChanging(value As Global.System.Nullable(Of Date))
    End Sub
    Partial Private Sub OnAuditDateChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 添加OneselfID As String
        Get
            ' The adder fields mirror the reviewer fields. ID, user, name and date are each set on
            ' their own, and no setter fills the others.
            Return Me._添加OneselfID
        End Get
        Set
            Me.OnAddOneselfIDChanging(value)
            Me.ReportPropertyChanging("添加OneselfID")
            Me._添加OneselfID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("添加OneselfID")
            Me.OnAddOneselfIDChanged()
        End Set
    End Property
    ''' <summary>
    ''' Adder ID storage.
    ''' </summary>
    Private _添加OneselfID As String
    Partial Private Sub OnAddOneselfIDChanging(value As String)
    End Sub
    Partial Private Sub OnAddOneselfIDChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 添加用户 As String
        Get
            ' Adder user text, read directly from its field.
            Return Me._添加用户
        End Get
        Set
            Me.OnAddUserChanging(value)
            Me.ReportPropertyChanging("添加用户")
            Me._添加用户 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("添加用户")
            Me.OnAddUserChanged()
        End Set
    End Property
    ''' <summary>
    ''' Adder user storage.
    ''' </summary>
    Private _添加用户 As String
    Partial Private Sub OnAddUserChanging(value As String)
    End Sub
    Partial Private Sub OnAddUserChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 添加姓名 As String
        Get
            ' Adder name, independent of 添加OneselfID.
            Return Me._添加姓名
        End Get
        Set
            Me.OnAddNameChanging(value)
            Me.ReportPropertyChanging("添加姓名")
            Me._添加姓名 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("添加姓名")
            Me.OnAddNameChanged()
        End Set
    End Property
    ''' <summary>
    ''' Adder name storage.
    ''' </summary>
    Private _添加姓名 As String
    Partial Private Sub OnAddNameChanging(value As String)
    End Sub
    Partial Private Sub OnAddNameChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 添加日期 As Global.System.Nullable(Of Date)
        Get
            ' Date the row was added; HasValue is False until it is set.
            Return Me._添加日期
        End Get
        Set
            ' Reported like every other non-key property, even when the date is unchanged.
            Me.OnAddDateChanging(value)
            Me.ReportPropertyChanging("添加日期")
            Me._添加日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("添加日期")
            Me.OnAddDateChanged()
        End Set
    End Property
    ''' <summary>
    ''' Add-date storage.
    ''' </summary>
    Private _添加日期 As Global.System.Nullable(Of Date)
    Partial Private Sub OnAddDateChanging(value As Global.System.Nullable(Of Date))
    End Sub
    Partial Private Sub OnAddDateChanged()
    End Sub

    #End Region

End Class

''' <summary>
''' 没有文档可用。
''' </summary>
<Serializable(), _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=True), _
 EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户日志表")> _
Partial Public Class 用户日志表
    Inherits EntityObject
    
    #Region "工厂方法"
    
    ''' <summary>
    ''' 创建一个新的“用户日志表”对象。
    ''' </summary>
    ''' <param name="oneselfID">OneselfID 属性的初始值。</param>
    Public Shared Function Create用户日志表(oneselfID As String) As 用户日志表
        ' Creates a log row with only its key. Operation name, table, score, state and date all
        ' start unset.
        Dim 用户日志表 As New 用户日志表()
        用户日志表.OneselfID = oneselfID
        ' The caller fills the remaining log fields on the returned object before it is saved.
        Return 用户日志表
    End Function

    #End Region

    #Region "简单属性"
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), _
     DataMemberAttribute()> _
    Public Property OneselfID As String
        Get
            ' Log-row key getter.
            Return Me._OneselfID
        End Get
        Set
            ' An equal key skips the whole change sequence, so repeated assignment of the same ID
            ' is harmless.
            If (Me._OneselfID <> value) Then
                Me.OnOneselfIDChanging(value)
                Me.ReportPropertyChanging("OneselfID")
                ' Non-nullable write; a log row cannot have its key cleared to Nothing.
                Me._OneselfID = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("OneselfID")
                Me.OnOneselfIDChanged()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Log-row key storage.
    ''' </summary>
    Private _OneselfID As String
    Partial Private Sub OnOneselfIDChanging(value As String)
    End Sub
    Partial Private Sub OnOneselfIDChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 用户OneselfID As String
        Get
            ' ID of the user the log row concerns, kept as a string.
            Return Me._用户OneselfID
        End Get
        Set
            Me.OnUserOneselfIDChanging(value)
            Me.ReportPropertyChanging("用户OneselfID")
            Me._用户OneselfID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("用户OneselfID")
            Me.OnUserOneselfIDChanged()
        End Set
    End Property
    ''' <summary>
    ''' User ID storage.
    ''' </summary>
    Private _用户OneselfID As String
    Partial Private Sub OnUserOneselfIDChanging(value As String)
    End Sub
    Partial Private Sub OnUserOneselfIDChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 操作名称 As String
        Get
            ' Operation name as free text.
            Return Me._操作名称
        End Get
        Set
            ' The Changing hook runs first, so it can inspect or reject the new operation name.
            Me.OnOperationNameChanging(value)
            Me.ReportPropertyChanging("操作名称")
            Me._操作名称 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("操作名称")
            Me.OnOperationNameChanged()
        End Set
    End Property
    ''' <summary>
    ''' Operation-name storage.
    ''' </summary>
    Private _操作名称 As String
    Partial Private Sub OnOperationNameChanging(value As String)
    End Sub
    Partial Private Sub OnOperationNameChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 表名 As String
        Get
            ' Table name as text. It pairs with 表OneselfID, but the two are set separately.
            Return Me._表名
        End Get
        Set
            Me.OnTableNameChanging(value)
            Me.ReportPropertyChanging("表名")
            Me._表名 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("表名")
            Me.OnTableNameChanged()
        End Set
    End Property
    ''' <summary>
    ''' Table-name storage.
    ''' </summary>
    Private _表名 As String
    Partial Private Sub OnTableNameChanging(value As String)
    End Sub
    Partial Private Sub OnTableNameChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 表OneselfID As String
        Get
            ' Row ID within the table named by 表名; nothing here checks that the pair matches.
            Return Me._表OneselfID
        End Get
        Set
            Me.OnTableOneselfIDChanging(value)
            Me.ReportPropertyChanging("表OneselfID")
            Me._表OneselfID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("表OneselfID")
            Me.OnTableOneselfIDChanged()
        End Set
    End Property
    ''' <summary>
    ''' Row ID storage.
    ''' </summary>
    Private _表OneselfID As String
    Partial Private Sub OnTableOneselfIDChanging(value As String)
    End Sub
    Partial Private Sub OnTableOneselfIDChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 分数 As Global.System.Nullable(Of Double)
        Get
            ' Nullable(Of Double): an unset score reads as HasValue False, which is distinct from
            ' a score of 0.
            Return Me._分数
        End Get
        Set
            ' The hooks for 分数 are named OnGradeChanging and OnGradeChanged, so an implementation
            ' must use these names with a Nullable(Of Double) parameter.
            Me.OnGradeChanging(value)
            Me.ReportPropertyChanging("分数")
            ' Fractions are kept exactly as the Double holds them; no rounding or range check
            ' happens here.
            Me._分数 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("分数")
            Me.OnGradeChanged()
        End Set
    End Property
    ''' <summary>
    ''' Score storage.
    ''' </summary>
    Private _分数 As Global.System.Nullable(Of Double)
    Partial Private Sub OnGradeChanging(value As Global.System.Nullable(Of Double))
    End Sub
    Partial Private Sub OnGradeChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 状态 As String
        Get
            ' State as text; no allowed values are enforced.
            Return Me._状态
        End Get
        Set
            ' OnStateChanging receives the raw string, possibly Nothing.
            Me.OnStateChanging(value)
            Me.ReportPropertyChanging("状态")
            Me._状态 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("状态")
            Me.OnStateChanged()
        End Set
    End Property
    ''' <summary>
    ''' State storage.
    ''' </summary>
    Private _状态 As String
    Partial Private Sub OnStateChanging(value As String)
    End Sub
    Partial Private Sub OnStateChanged()
    End Sub
    
    ''' <summary>
    ''' 没有文档可用。
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property 日期 As Global.System.Nullable(Of Date)
        Get
            ' Log date, read directly from its field.
            Return Me._日期
        End Get
        Set
            Me.OnDateChanging(value)
            Me.ReportPropertyChanging("日期")
            ' Nothing and any Date pass through unchanged.
            Me._日期 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("日期")
            Me.OnDateChanged()
        End Set
    End Property
    ''' <summary>
    ''' Log-date storage, written only by the 日期 setter or by binary deserialisation of the fields.
    ''' </summary>
    Private _日期 As Global.System.Nullable(Of Date)
    Partial Private Sub OnDateChanging(value As Global.System.Nullable(Of Date))
    End Sub
    Partial Private Sub OnDateChanged()
    End Sub

    #End Region

End Class
