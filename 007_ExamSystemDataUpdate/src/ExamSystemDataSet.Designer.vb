'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ExamSystemDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ExamSystemDataSet
    Inherits Global.System.Data.DataSet
    
    Private table分类省份 As 分类省份DataTable
    
    Private table分类市地区 As 分类市地区DataTable
    
    Private table分类县份城区 As 分类县份城区DataTable
    
    Private table系统版本 As 系统版本DataTable
    
    Private table系统年级 As 系统年级DataTable
    
    Private table系统信息 As 系统信息DataTable
    
    Private table用户测试成绩 As 用户测试成绩DataTable
    
    Private table用户测试答案 As 用户测试答案DataTable
    
    Private table用户测试评测 As 用户测试评测DataTable
    
    Private table用户登陆日志 As 用户登陆日志DataTable
    
    Private table用户分组 As 用户分组DataTable
    
    Private table用户复习重点 As 用户复习重点DataTable
    
    Private table用户年级 As 用户年级DataTable
    
    Private table用户日志表 As 用户日志表DataTable
    
    Private table用户试卷 As 用户试卷DataTable
    
    Private table用户试卷类别 As 用户试卷类别DataTable
    
    Private table用户试卷年份 As 用户试卷年份DataTable
    
    Private table用户试卷适用级别 As 用户试卷适用级别DataTable
    
    Private table用户试题参考答案 As 用户试题参考答案DataTable
    
    Private table用户试题参考答案c1 As 用户试题参考答案c1DataTable
    
    Private table用户试题参考答案c2 As 用户试题参考答案c2DataTable
    
    Private table用户试题参考答案c3 As 用户试题参考答案c3DataTable
    
    Private table用户试题参考答案c4 As 用户试题参考答案c4DataTable
    
    Private table用户试题参考答案c5 As 用户试题参考答案c5DataTable
    
    Private table用户试题参考答案c6 As 用户试题参考答案c6DataTable
    
    Private table用户试题参考答案c8 As 用户试题参考答案c8DataTable
    
    Private table用户试题参考答案c9 As 用户试题参考答案c9DataTable
    
    Private table用户试题参考答案g1 As 用户试题参考答案g1DataTable
    
    Private table用户试题参考答案g2 As 用户试题参考答案g2DataTable
    
    Private table用户试题参考答案g3 As 用户试题参考答案g3DataTable
    
    Private table用户试题参考答案gk As 用户试题参考答案gkDataTable
    
    Private table用户试题参考答案zk As 用户试题参考答案zkDataTable
    
    Private table用户试题错误表 As 用户试题错误表DataTable
    
    Private table用户试题分类 As 用户试题分类DataTable
    
    Private table用户试题库 As 用户试题库DataTable
    
    Private table用户试题库c1 As 用户试题库c1DataTable
    
    Private table用户试题库c2 As 用户试题库c2DataTable
    
    Private table用户试题库c3 As 用户试题库c3DataTable
    
    Private table用户试题库c4 As 用户试题库c4DataTable
    
    Private table用户试题库c5 As 用户试题库c5DataTable
    
    Private table用户试题库c6 As 用户试题库c6DataTable
    
    Private table用户试题库c7 As 用户试题库c7DataTable
    
    Private table用户试题库c8 As 用户试题库c8DataTable
    
    Private table用户试题库c9 As 用户试题库c9DataTable
    
    Private table用户试题库g2 As 用户试题库g2DataTable
    
    Private table用户试题库g3 As 用户试题库g3DataTable
    
    Private table用户试题库gk As 用户试题库gkDataTable
    
    Private table用户试题库ZK As 用户试题库ZKDataTable
    
    Private table用户试题难度 As 用户试题难度DataTable
    
    Private table用户所试题属试卷名 As 用户所试题属试卷名DataTable
    
    Private table用户题型 As 用户题型DataTable
    
    Private table用户校名 As 用户校名DataTable
    
    Private table用户学户学习计划 As 用户学户学习计划DataTable
    
    Private table用户学习测试 As 用户学习测试DataTable
    
    Private table用户学习计划分类 As 用户学习计划分类DataTable
    
    Private tableEmail As EmailDataTable
    
    Private tableEmail标题关键字 As Email标题关键字DataTable
    
    Private tableEmail发件信息 As Email发件信息DataTable
    
    Private table用户分类 As 用户分类DataTable
    
    Private table用户试题参考答案c7 As 用户试题参考答案c7DataTable
    
    Private table用户试题库g1 As 用户试题库g1DataTable
    
    Private table数据库升级SQL As 数据库升级SQLDataTable
    
    Private table个人收发信息 As 个人收发信息DataTable
    
    Private tableEmail接收服务器 As Email接收服务器DataTable
    
    Private tableEmailQQ号段 As EmailQQ号段DataTable
    
    Private tableEmail接收用户 As Email接收用户DataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("分类省份")) Is Nothing) Then
                MyBase.Tables.Add(New 分类省份DataTable(ds.Tables("分类省份")))
            End If
            If (Not (ds.Tables("分类市地区")) Is Nothing) Then
                MyBase.Tables.Add(New 分类市地区DataTable(ds.Tables("分类市地区")))
            End If
            If (Not (ds.Tables("分类县份城区")) Is Nothing) Then
                MyBase.Tables.Add(New 分类县份城区DataTable(ds.Tables("分类县份城区")))
            End If
            If (Not (ds.Tables("系统版本")) Is Nothing) Then
                MyBase.Tables.Add(New 系统版本DataTable(ds.Tables("系统版本")))
            End If
            If (Not (ds.Tables("系统年级")) Is Nothing) Then
                MyBase.Tables.Add(New 系统年级DataTable(ds.Tables("系统年级")))
            End If
            If (Not (ds.Tables("系统信息")) Is Nothing) Then
                MyBase.Tables.Add(New 系统信息DataTable(ds.Tables("系统信息")))
            End If
            If (Not (ds.Tables("用户测试成绩")) Is Nothing) Then
                MyBase.Tables.Add(New 用户测试成绩DataTable(ds.Tables("用户测试成绩")))
            End If
            If (Not (ds.Tables("用户测试答案")) Is Nothing) Then
                MyBase.Tables.Add(New 用户测试答案DataTable(ds.Tables("用户测试答案")))
            End If
            If (Not (ds.Tables("用户测试评测")) Is Nothing) Then
                MyBase.Tables.Add(New 用户测试评测DataTable(ds.Tables("用户测试评测")))
            End If
            If (Not (ds.Tables("用户登陆日志")) Is Nothing) Then
                MyBase.Tables.Add(New 用户登陆日志DataTable(ds.Tables("用户登陆日志")))
            End If
            If (Not (ds.Tables("用户分组")) Is Nothing) Then
                MyBase.Tables.Add(New 用户分组DataTable(ds.Tables("用户分组")))
            End If
            If (Not (ds.Tables("用户复习重点")) Is Nothing) Then
                MyBase.Tables.Add(New 用户复习重点DataTable(ds.Tables("用户复习重点")))
            End If
            If (Not (ds.Tables("用户年级")) Is Nothing) Then
                MyBase.Tables.Add(New 用户年级DataTable(ds.Tables("用户年级")))
            End If
            If (Not (ds.Tables("用户日志表")) Is Nothing) Then
                MyBase.Tables.Add(New 用户日志表DataTable(ds.Tables("用户日志表")))
            End If
            If (Not (ds.Tables("用户试卷")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试卷DataTable(ds.Tables("用户试卷")))
            End If
            If (Not (ds.Tables("用户试卷类别")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试卷类别DataTable(ds.Tables("用户试卷类别")))
            End If
            If (Not (ds.Tables("用户试卷年份")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试卷年份DataTable(ds.Tables("用户试卷年份")))
            End If
            If (Not (ds.Tables("用户试卷适用级别")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试卷适用级别DataTable(ds.Tables("用户试卷适用级别")))
            End If
            If (Not (ds.Tables("用户试题参考答案")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试题参考答案DataTable(ds.Tables("用户试题参考答案")))
            End If
            If (Not (ds.Tables("用户试题参考答案c1")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试题参考答案c1DataTable(ds.Tables("用户试题参考答案c1")))
            End If
            If (Not (ds.Tables("用户试题参考答案c2")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试题参考答案c2DataTable(ds.Tables("用户试题参考答案c2")))
            End If
            If (Not (ds.Tables("用户试题参考答案c3")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试题参考答案c3DataTable(ds.Tables("用户试题参考答案c3")))
            End If
            If (Not (ds.Tables("用户试题参考答案c4")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试题参考答案c4DataTable(ds.Tables("用户试题参考答案c4")))
            End If
            If (Not (ds.Tables("用户试题参考答案c5")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试题参考答案c5DataTable(ds.Tables("用户试题参考答案c5")))
            End If
            If (Not (ds.Tables("用户试题参考答案c6")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试题参考答案c6DataTable(ds.Tables("用户试题参考答案c6")))
            End If
            If (Not (ds.Tables("用户试题参考答案c8")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试题参考答案c8DataTable(ds.Tables("用户试题参考答案c8")))
            End If
            If (Not (ds.Tables("用户试题参考答案c9")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试题参考答案c9DataTable(ds.Tables("用户试题参考答案c9")))
            End If
            If (Not (ds.Tables("用户试题参考答案g1")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试题参考答案g1DataTable(ds.Tables("用户试题参考答案g1")))
            End If
            If (Not (ds.Tables("用户试题参考答案g2")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试题参考答案g2DataTable(ds.Tables("用户试题参考答案g2")))
            End If
            If (Not (ds.Tables("用户试题参考答案g3")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试题参考答案g3DataTable(ds.Tables("用户试题参考答案g3")))
            End If
            If (Not (ds.Tables("用户试题参考答案gk")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试题参考答案gkDataTable(ds.Tables("用户试题参考答案gk")))
            End If
            If (Not (ds.Tables("用户试题参考答案zk")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试题参考答案zkDataTable(ds.Tables("用户试题参考答案zk")))
            End If
            If (Not (ds.Tables("用户试题错误表")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试题错误表DataTable(ds.Tables("用户试题错误表")))
            End If
            If (Not (ds.Tables("用户试题分类")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试题分类DataTable(ds.Tables("用户试题分类")))
            End If
            If (Not (ds.Tables("用户试题库")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试题库DataTable(ds.Tables("用户试题库")))
            End If
            If (Not (ds.Tables("用户试题库c1")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试题库c1DataTable(ds.Tables("用户试题库c1")))
            End If
            If (Not (ds.Tables("用户试题库c2")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试题库c2DataTable(ds.Tables("用户试题库c2")))
            End If
            If (Not (ds.Tables("用户试题库c3")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试题库c3DataTable(ds.Tables("用户试题库c3")))
            End If
            If (Not (ds.Tables("用户试题库c4")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试题库c4DataTable(ds.Tables("用户试题库c4")))
            End If
            If (Not (ds.Tables("用户试题库c5")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试题库c5DataTable(ds.Tables("用户试题库c5")))
            End If
            If (Not (ds.Tables("用户试题库c6")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试题库c6DataTable(ds.Tables("用户试题库c6")))
            End If
            If (Not (ds.Tables("用户试题库c7")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试题库c7DataTable(ds.Tables("用户试题库c7")))
            End If
            If (Not (ds.Tables("用户试题库c8")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试题库c8DataTable(ds.Tables("用户试题库c8")))
            End If
            If (Not (ds.Tables("用户试题库c9")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试题库c9DataTable(ds.Tables("用户试题库c9")))
            End If
            If (Not (ds.Tables("用户试题库g2")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试题库g2DataTable(ds.Tables("用户试题库g2")))
            End If
            If (Not (ds.Tables("用户试题库g3")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试题库g3DataTable(ds.Tables("用户试题库g3")))
            End If
            If (Not (ds.Tables("用户试题库gk")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试题库gkDataTable(ds.Tables("用户试题库gk")))
            End If
            If (Not (ds.Tables("用户试题库ZK")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试题库ZKDataTable(ds.Tables("用户试题库ZK")))
            End If
            If (Not (ds.Tables("用户试题难度")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试题难度DataTable(ds.Tables("用户试题难度")))
            End If
            If (Not (ds.Tables("用户所试题属试卷名")) Is Nothing) Then
                MyBase.Tables.Add(New 用户所试题属试卷名DataTable(ds.Tables("用户所试题属试卷名")))
            End If
            If (Not (ds.Tables("用户题型")) Is Nothing) Then
                MyBase.Tables.Add(New 用户题型DataTable(ds.Tables("用户题型")))
            End If
            If (Not (ds.Tables("用户校名")) Is Nothing) Then
                MyBase.Tables.Add(New 用户校名DataTable(ds.Tables("用户校名")))
            End If
            If (Not (ds.Tables("用户学户学习计划")) Is Nothing) Then
                MyBase.Tables.Add(New 用户学户学习计划DataTable(ds.Tables("用户学户学习计划")))
            End If
            If (Not (ds.Tables("用户学习测试")) Is Nothing) Then
                MyBase.Tables.Add(New 用户学习测试DataTable(ds.Tables("用户学习测试")))
            End If
            If (Not (ds.Tables("用户学习计划分类")) Is Nothing) Then
                MyBase.Tables.Add(New 用户学习计划分类DataTable(ds.Tables("用户学习计划分类")))
            End If
            If (Not (ds.Tables("Email")) Is Nothing) Then
                MyBase.Tables.Add(New EmailDataTable(ds.Tables("Email")))
            End If
            If (Not (ds.Tables("Email标题关键字")) Is Nothing) Then
                MyBase.Tables.Add(New Email标题关键字DataTable(ds.Tables("Email标题关键字")))
            End If
            If (Not (ds.Tables("Email发件信息")) Is Nothing) Then
                MyBase.Tables.Add(New Email发件信息DataTable(ds.Tables("Email发件信息")))
            End If
            If (Not (ds.Tables("用户分类")) Is Nothing) Then
                MyBase.Tables.Add(New 用户分类DataTable(ds.Tables("用户分类")))
            End If
            If (Not (ds.Tables("用户试题参考答案c7")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试题参考答案c7DataTable(ds.Tables("用户试题参考答案c7")))
            End If
            If (Not (ds.Tables("用户试题库g1")) Is Nothing) Then
                MyBase.Tables.Add(New 用户试题库g1DataTable(ds.Tables("用户试题库g1")))
            End If
            If (Not (ds.Tables("数据库升级SQL")) Is Nothing) Then
                MyBase.Tables.Add(New 数据库升级SQLDataTable(ds.Tables("数据库升级SQL")))
            End If
            If (Not (ds.Tables("个人收发信息")) Is Nothing) Then
                MyBase.Tables.Add(New 个人收发信息DataTable(ds.Tables("个人收发信息")))
            End If
            If (Not (ds.Tables("Email接收服务器")) Is Nothing) Then
                MyBase.Tables.Add(New Email接收服务器DataTable(ds.Tables("Email接收服务器")))
            End If
            If (Not (ds.Tables("EmailQQ号段")) Is Nothing) Then
                MyBase.Tables.Add(New EmailQQ号段DataTable(ds.Tables("EmailQQ号段")))
            End If
            If (Not (ds.Tables("Email接收用户")) Is Nothing) Then
                MyBase.Tables.Add(New Email接收用户DataTable(ds.Tables("Email接收用户")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 分类省份() As 分类省份DataTable
        Get
            Return Me.table分类省份
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 分类市地区() As 分类市地区DataTable
        Get
            Return Me.table分类市地区
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 分类县份城区() As 分类县份城区DataTable
        Get
            Return Me.table分类县份城区
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 系统版本() As 系统版本DataTable
        Get
            Return Me.table系统版本
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 系统年级() As 系统年级DataTable
        Get
            Return Me.table系统年级
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 系统信息() As 系统信息DataTable
        Get
            Return Me.table系统信息
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 用户测试成绩() As 用户测试成绩DataTable
        Get
            Return Me.table用户测试成绩
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 用户测试答案() As 用户测试答案DataTable
        Get
            Return Me.table用户测试答案
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 用户测试评测() As 用户测试评测DataTable
        Get
            Return Me.table用户测试评测
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 用户登陆日志() As 用户登陆日志DataTable
        Get
            Return Me.table用户登陆日志
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 用户分组() As 用户分组DataTable
        Get
            Return Me.table用户分组
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 用户复习重点() As 用户复习重点DataTable
        Get
            Return Me.table用户复习重点
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 用户年级() As 用户年级DataTable
        Get
            Return Me.table用户年级
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 用户日志表() As 用户日志表DataTable
        Get
            Return Me.table用户日志表
        End Get
    End Property
    
End Class
