''' <summary>
''' Maps the 用户试卷年份 entity of ExamSystemModel onto an Entity Framework EntityObject that WCF can
''' serialize by reference. It holds a string key, a 年份 string, a 日期 value and groups of 审核 and 添加
''' columns. The shared factory sets only the key, and the rest stay Nothing until they are assigned
''' through their properties. Each setter reports the change to the tracker before and after writing
''' its backing field, which is how the context learns which columns to update. Only the key rejects
''' Nothing and ignores unchanged values, while every other setter accepts Nothing and reports each
''' assignment.
''' </summary>
<Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="ExamSystemModel", Name:="用户试卷年份"), _
 Global.System.Serializable(), _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
Public Class 用户试卷年份
    Inherits Global.System.Data.Objects.DataClasses.EntityObject
    '''<summary>
    ''' 创建新的“用户试卷年份”对象。
    '''</summary>
    '''<param name="oneselfID">oneselfID 属性的初始值。</param>
    Public Shared Function Create用户试卷年份(ByVal oneselfID As String) As 用户试卷年份
        ' The local variable shares the class name. The member access below resolves to this
        ' instance, and the right-hand oneselfID resolves to the parameter, since inside this
        ' Shared function the parameter is the nearer name.
        Dim 用户试卷年份 As New 用户试卷年份
        用户试卷年份.oneselfID = oneselfID
        ' Only the key is set, so the entity is detached and every other property reads as
        ' Nothing.
        Return 用户试卷年份
    End Function

#Region "基元属性"

    ''' <summary>
    ''' VB is case-insensitive and treats oneselfID and OneselfID as one identifier. The strings
    ''' passed to ReportPropertyChanging and ReportPropertyChanged below spell it oneselfID,
    ''' matching this declaration, so rename both together.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property oneselfID() As String
        Get
            Return Me._oneselfID
        End Get
        Set
            ' The guard uses VB string comparison, so "" and Nothing count as equal and neither
            ' triggers the setter when the other is stored. Equal keys send no change reports.
            If (Me._oneselfID <> Value) Then
                Me.ReportPropertyChanging("oneselfID")
                ' SetValidValue with false throws on Nothing after the changing report has gone
                ' out, so a key that is already set cannot be cleared.
                Me._oneselfID = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value, false)
                Me.ReportPropertyChanged("oneselfID")
            End If
        End Set
    End Property
    Private _oneselfID As String

    ''' <summary>
    ''' 年份 is a String here too, so its values compare as text, and a leading space makes otherwise
    ''' identical values different to the tracker and the store.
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

    ''' <summary>
    ''' 日期 is optional and is stored exactly as passed, and nothing here stamps it.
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
    ''' The four 审核 columns are set field by field with no link between them, so callers keep
    ''' 审核用户OneselfID, 审核用户, 审核姓名 and 审核日期 in agreement.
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
    ''' The 添加 fields repeat that pattern, each with its own change reports and no cross-check.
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
            ' Nullable(Of Date) values go through the flagless SetValidValue overload, which lets
            ' Nothing through, so 添加日期 can be cleared after being set.
            Me._添加日期 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("添加日期")
        End Set
    End Property
    ''' <summary>
    ''' This is the last backing field of the entity. A new field needs its own property with
    ''' matching EdmScalarProperty and DataMember attributes before it is tracked and serialized.
    ''' </summary>
    Private _添加日期 As Global.System.Nullable(Of Date)

#End Region

End Class
