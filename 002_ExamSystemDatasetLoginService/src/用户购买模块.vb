' Defines a WCF Data Services entity keyed by OneselfID. It records several *OneselfID strings
' alongside the text columns 年级, 科目 and 备注, an optional decimal 价格, three optional dates, and 是否启用
' kept as a String. Every property follows one pattern: write the private backing field, then call
' OnPropertyChanged with the property name so attached listeners see the change. The shared
' factory sets just the key. No member compares values, so the entity does not itself keep 起始有效期
' before 终止有效期, keep 价格 non-negative, or keep 年级 in step with 年级OneselfID.
Imports System.ComponentModel
Imports System.Data.Services.Common
<EntitySet("用户购买模块")> _
<DataServiceKey("OneselfID")>  _
Public Partial Class 用户购买模块
    Implements System.ComponentModel.INotifyPropertyChanged

#Region "基础特性"
    ''' <summary>
    ''' Returns an instance whose only set member is the key. 价格 and the three date properties start
    ''' as Nothing, not as zero or Date.MinValue.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function Create用户购买模块(ByVal oneselfID As String) As 用户购买模块
        Dim 用户购买模块 = New 用户购买模块()
        用户购买模块.OneselfID = oneselfID
        Return 用户购买模块
    End Function

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property OneselfID() As String
        Get
            Return Me._OneselfID
        End Get
        Set
            Me._OneselfID = value
            Me.OnPropertyChanged("OneselfID")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _OneselfID As String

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

    ''' <summary>
    ''' 科目OneselfID and 科目 are stored independently, and updating one never touches the other, so
    ''' callers must keep them in step.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 科目OneselfID() As String
        Get
            Return Me._科目OneselfID
        End Get
        Set
            Me._科目OneselfID = value
            Me.OnPropertyChanged("科目OneselfID")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _科目OneselfID As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 年级OneselfID() As String
        Get
            Return Me._年级OneselfID
        End Get
        Set
            Me._年级OneselfID = value
            Me.OnPropertyChanged("年级OneselfID")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _年级OneselfID As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 年级() As String
        Get
            Return Me._年级
        End Get
        Set
            Me._年级 = value
            Me.OnPropertyChanged("年级")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _年级 As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 科目() As String
        Get
            Return Me._科目
        End Get
        Set
            Me._科目 = value
            Me.OnPropertyChanged("科目")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _科目 As String

    ''' <summary>
    ''' Nullable(Of Decimal) distinguishes no price (Nothing) from a price of 0. For example,
    ''' assigning 0D gives HasValue True, while a freshly created instance reports HasValue False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 价格() As System.Nullable(Of Decimal)
        Get
            Return Me._价格
        End Get
        Set
            Me._价格 = value
            Me.OnPropertyChanged("价格")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _价格 As System.Nullable(Of Decimal)

    ''' <summary>
    ''' 起始有效期 and 终止有效期 are set separately and raise separate notifications. A listener can
    ''' therefore observe a moment where a newly assigned start is later than the old end.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 起始有效期() As System.Nullable(Of Date)
        Get
            Return Me._起始有效期
        End Get
        Set
            Me._起始有效期 = value
            Me.OnPropertyChanged("起始有效期")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _起始有效期 As System.Nullable(Of Date)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 终止有效期() As System.Nullable(Of Date)
        Get
            Return Me._终止有效期
        End Get
        Set
            Me._终止有效期 = value
            Me.OnPropertyChanged("终止有效期")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _终止有效期 As System.Nullable(Of Date)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 备注() As String
        Get
            Return Me._备注
        End Get
        Set
            Me._备注 = value
            Me.OnPropertyChanged("备注")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _备注 As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 日期() As System.Nullable(Of Date)
        Get
            Return Me._日期
        End Get
        Set
            Me._日期 = value
            Me.OnPropertyChanged("日期")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _日期 As System.Nullable(Of Date)

    ''' <summary>
    ''' Kept as a String rather than a Boolean, so any text is accepted. Callers decide which string
    ''' values they compare it against.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property 是否启用() As String
        Get
            Return Me._是否启用
        End Get
        Set
            Me._是否启用 = value
            Me.OnPropertyChanged("是否启用")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _是否启用 As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' Uses IsNot where the sibling classes use Not ... Is. Both forms test the same hidden
        ' PropertyChangedEvent delegate field and skip creating event args when no handler is
        ' attached.
        If (Me.PropertyChangedEvent IsNot Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
        End If
    End Sub
#End Region

End Class
