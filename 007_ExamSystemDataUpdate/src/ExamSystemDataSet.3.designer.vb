Partial Public Class ExamSystemDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.table分类省份 = CType(MyBase.Tables("分类省份"),分类省份DataTable)
        If (initTable = true) Then
            If (Not (Me.table分类省份) Is Nothing) Then
                Me.table分类省份.InitVars
            End If
        End If
        Me.table分类市地区 = CType(MyBase.Tables("分类市地区"),分类市地区DataTable)
        If (initTable = true) Then
            If (Not (Me.table分类市地区) Is Nothing) Then
                Me.table分类市地区.InitVars
            End If
        End If
        Me.table分类县份城区 = CType(MyBase.Tables("分类县份城区"),分类县份城区DataTable)
        If (initTable = true) Then
            If (Not (Me.table分类县份城区) Is Nothing) Then
                Me.table分类县份城区.InitVars
            End If
        End If
        Me.table系统版本 = CType(MyBase.Tables("系统版本"),系统版本DataTable)
        If (initTable = true) Then
            If (Not (Me.table系统版本) Is Nothing) Then
                Me.table系统版本.InitVars
            End If
        End If
        Me.table系统年级 = CType(MyBase.Tables("系统年级"),系统年级DataTable)
        If (initTable = true) Then
            If (Not (Me.table系统年级) Is Nothing) Then
                Me.table系统年级.InitVars
            End If
        End If
        Me.table系统信息 = CType(MyBase.Tables("系统信息"),系统信息DataTable)
        If (initTable = true) Then
            If (Not (Me.table系统信息) Is Nothing) Then
                Me.table系统信息.InitVars
            End If
        End If
        Me.table用户测试成绩 = CType(MyBase.Tables("用户测试成绩"),用户测试成绩DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户测试成绩) Is Nothing) Then
                Me.table用户测试成绩.InitVars
            End If
        End If
        Me.table用户测试答案 = CType(MyBase.Tables("用户测试答案"),用户测试答案DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户测试答案) Is Nothing) Then
                Me.table用户测试答案.InitVars
            End If
        End If
        Me.table用户测试评测 = CType(MyBase.Tables("用户测试评测"),用户测试评测DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户测试评测) Is Nothing) Then
                Me.table用户测试评测.InitVars
            End If
        End If
        Me.table用户登陆日志 = CType(MyBase.Tables("用户登陆日志"),用户登陆日志DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户登陆日志) Is Nothing) Then
                Me.table用户登陆日志.InitVars
            End If
        End If
        Me.table用户分组 = CType(MyBase.Tables("用户分组"),用户分组DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户分组) Is Nothing) Then
                Me.table用户分组.InitVars
            End If
        End If
        Me.table用户复习重点 = CType(MyBase.Tables("用户复习重点"),用户复习重点DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户复习重点) Is Nothing) Then
                Me.table用户复习重点.InitVars
            End If
        End If
        Me.table用户年级 = CType(MyBase.Tables("用户年级"),用户年级DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户年级) Is Nothing) Then
                Me.table用户年级.InitVars
            End If
        End If
        Me.table用户日志表 = CType(MyBase.Tables("用户日志表"),用户日志表DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户日志表) Is Nothing) Then
                Me.table用户日志表.InitVars
            End If
        End If
        Me.table用户试卷 = CType(MyBase.Tables("用户试卷"),用户试卷DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试卷) Is Nothing) Then
                Me.table用户试卷.InitVars
            End If
        End If
        Me.table用户试卷类别 = CType(MyBase.Tables("用户试卷类别"),用户试卷类别DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试卷类别) Is Nothing) Then
                Me.table用户试卷类别.InitVars
            End If
        End If
        Me.table用户试卷年份 = CType(MyBase.Tables("用户试卷年份"),用户试卷年份DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试卷年份) Is Nothing) Then
                Me.table用户试卷年份.InitVars
            End If
        End If
        Me.table用户试卷适用级别 = CType(MyBase.Tables("用户试卷适用级别"),用户试卷适用级别DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试卷适用级别) Is Nothing) Then
                Me.table用户试卷适用级别.InitVars
            End If
        End If
        Me.table用户试题参考答案 = CType(MyBase.Tables("用户试题参考答案"),用户试题参考答案DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试题参考答案) Is Nothing) Then
                Me.table用户试题参考答案.InitVars
            End If
        End If
        Me.table用户试题参考答案c1 = CType(MyBase.Tables("用户试题参考答案c1"),用户试题参考答案c1DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试题参考答案c1) Is Nothing) Then
                Me.table用户试题参考答案c1.InitVars
            End If
        End If
        Me.table用户试题参考答案c2 = CType(MyBase.Tables("用户试题参考答案c2"),用户试题参考答案c2DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试题参考答案c2) Is Nothing) Then
                Me.table用户试题参考答案c2.InitVars
            End If
        End If
        Me.table用户试题参考答案c3 = CType(MyBase.Tables("用户试题参考答案c3"),用户试题参考答案c3DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试题参考答案c3) Is Nothing) Then
                Me.table用户试题参考答案c3.InitVars
            End If
        End If
        Me.table用户试题参考答案c4 = CType(MyBase.Tables("用户试题参考答案c4"),用户试题参考答案c4DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试题参考答案c4) Is Nothing) Then
                Me.table用户试题参考答案c4.InitVars
            End If
        End If
        Me.table用户试题参考答案c5 = CType(MyBase.Tables("用户试题参考答案c5"),用户试题参考答案c5DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试题参考答案c5) Is Nothing) Then
                Me.table用户试题参考答案c5.InitVars
            End If
        End If
        Me.table用户试题参考答案c6 = CType(MyBase.Tables("用户试题参考答案c6"),用户试题参考答案c6DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试题参考答案c6) Is Nothing) Then
                Me.table用户试题参考答案c6.InitVars
            End If
        End If
        Me.table用户试题参考答案c8 = CType(MyBase.Tables("用户试题参考答案c8"),用户试题参考答案c8DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试题参考答案c8) Is Nothing) Then
                Me.table用户试题参考答案c8.InitVars
            End If
        End If
        Me.table用户试题参考答案c9 = CType(MyBase.Tables("用户试题参考答案c9"),用户试题参考答案c9DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试题参考答案c9) Is Nothing) Then
                Me.table用户试题参考答案c9.InitVars
            End If
        End If
        Me.table用户试题参考答案g1 = CType(MyBase.Tables("用户试题参考答案g1"),用户试题参考答案g1DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试题参考答案g1) Is Nothing) Then
                Me.table用户试题参考答案g1.InitVars
            End If
        End If
        Me.table用户试题参考答案g2 = CType(MyBase.Tables("用户试题参考答案g2"),用户试题参考答案g2DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试题参考答案g2) Is Nothing) Then
                Me.table用户试题参考答案g2.InitVars
            End If
        End If
        Me.table用户试题参考答案g3 = CType(MyBase.Tables("用户试题参考答案g3"),用户试题参考答案g3DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试题参考答案g3) Is Nothing) Then
                Me.table用户试题参考答案g3.InitVars
            End If
        End If
        Me.table用户试题参考答案gk = CType(MyBase.Tables("用户试题参考答案gk"),用户试题参考答案gkDataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试题参考答案gk) Is Nothing) Then
                Me.table用户试题参考答案gk.InitVars
            End If
        End If
        Me.table用户试题参考答案zk = CType(MyBase.Tables("用户试题参考答案zk"),用户试题参考答案zkDataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试题参考答案zk) Is Nothing) Then
                Me.table用户试题参考答案zk.InitVars
            End If
        End If
        Me.table用户试题错误表 = CType(MyBase.Tables("用户试题错误表"),用户试题错误表DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试题错误表) Is Nothing) Then
                Me.table用户试题错误表.InitVars
            End If
        End If
        Me.table用户试题分类 = CType(MyBase.Tables("用户试题分类"),用户试题分类DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试题分类) Is Nothing) Then
                Me.table用户试题分类.InitVars
            End If
        End If
        Me.table用户试题库 = CType(MyBase.Tables("用户试题库"),用户试题库DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试题库) Is Nothing) Then
                Me.table用户试题库.InitVars
            End If
        End If
        Me.table用户试题库c1 = CType(MyBase.Tables("用户试题库c1"),用户试题库c1DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试题库c1) Is Nothing) Then
                Me.table用户试题库c1.InitVars
            End If
        End If
        Me.table用户试题库c2 = CType(MyBase.Tables("用户试题库c2"),用户试题库c2DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试题库c2) Is Nothing) Then
                Me.table用户试题库c2.InitVars
            End If
        End If
        Me.table用户试题库c3 = CType(MyBase.Tables("用户试题库c3"),用户试题库c3DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试题库c3) Is Nothing) Then
                Me.table用户试题库c3.InitVars
            End If
        End If
        Me.table用户试题库c4 = CType(MyBase.Tables("用户试题库c4"),用户试题库c4DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试题库c4) Is Nothing) Then
                Me.table用户试题库c4.InitVars
            End If
        End If
        Me.table用户试题库c5 = CType(MyBase.Tables("用户试题库c5"),用户试题库c5DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试题库c5) Is Nothing) Then
                Me.table用户试题库c5.InitVars
            End If
        End If
        Me.table用户试题库c6 = CType(MyBase.Tables("用户试题库c6"),用户试题库c6DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试题库c6) Is Nothing) Then
                Me.table用户试题库c6.InitVars
            End If
        End If
        Me.table用户试题库c7 = CType(MyBase.Tables("用户试题库c7"),用户试题库c7DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试题库c7) Is Nothing) Then
                Me.table用户试题库c7.InitVars
            End If
        End If
        Me.table用户试题库c8 = CType(MyBase.Tables("用户试题库c8"),用户试题库c8DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试题库c8) Is Nothing) Then
                Me.table用户试题库c8.InitVars
            End If
        End If
        Me.table用户试题库c9 = CType(MyBase.Tables("用户试题库c9"),用户试题库c9DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试题库c9) Is Nothing) Then
                Me.table用户试题库c9.InitVars
            End If
        End If
        Me.table用户试题库g2 = CType(MyBase.Tables("用户试题库g2"),用户试题库g2DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试题库g2) Is Nothing) Then
                Me.table用户试题库g2.InitVars
            End If
        End If
        Me.table用户试题库g3 = CType(MyBase.Tables("用户试题库g3"),用户试题库g3DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试题库g3) Is Nothing) Then
                Me.table用户试题库g3.InitVars
            End If
        End If
        Me.table用户试题库gk = CType(MyBase.Tables("用户试题库gk"),用户试题库gkDataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试题库gk) Is Nothing) Then
                Me.table用户试题库gk.InitVars
            End If
        End If
        Me.table用户试题库ZK = CType(MyBase.Tables("用户试题库ZK"),用户试题库ZKDataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试题库ZK) Is Nothing) Then
                Me.table用户试题库ZK.InitVars
            End If
        End If
        Me.table用户试题难度 = CType(MyBase.Tables("用户试题难度"),用户试题难度DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试题难度) Is Nothing) Then
                Me.table用户试题难度.InitVars
            End If
        End If
        Me.table用户所试题属试卷名 = CType(MyBase.Tables("用户所试题属试卷名"),用户所试题属试卷名DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户所试题属试卷名) Is Nothing) Then
                Me.table用户所试题属试卷名.InitVars
            End If
        End If
        Me.table用户题型 = CType(MyBase.Tables("用户题型"),用户题型DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户题型) Is Nothing) Then
                Me.table用户题型.InitVars
            End If
        End If
        Me.table用户校名 = CType(MyBase.Tables("用户校名"),用户校名DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户校名) Is Nothing) Then
                Me.table用户校名.InitVars
            End If
        End If
        Me.table用户学户学习计划 = CType(MyBase.Tables("用户学户学习计划"),用户学户学习计划DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户学户学习计划) Is Nothing) Then
                Me.table用户学户学习计划.InitVars
            End If
        End If
        Me.table用户学习测试 = CType(MyBase.Tables("用户学习测试"),用户学习测试DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户学习测试) Is Nothing) Then
                Me.table用户学习测试.InitVars
            End If
        End If
        Me.table用户学习计划分类 = CType(MyBase.Tables("用户学习计划分类"),用户学习计划分类DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户学习计划分类) Is Nothing) Then
                Me.table用户学习计划分类.InitVars
            End If
        End If
        Me.tableEmail = CType(MyBase.Tables("Email"),EmailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmail) Is Nothing) Then
                Me.tableEmail.InitVars
            End If
        End If
        Me.tableEmail标题关键字 = CType(MyBase.Tables("Email标题关键字"),Email标题关键字DataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmail标题关键字) Is Nothing) Then
                Me.tableEmail标题关键字.InitVars
            End If
        End If
        Me.tableEmail发件信息 = CType(MyBase.Tables("Email发件信息"),Email发件信息DataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmail发件信息) Is Nothing) Then
                Me.tableEmail发件信息.InitVars
            End If
        End If
        Me.table用户分类 = CType(MyBase.Tables("用户分类"),用户分类DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户分类) Is Nothing) Then
                Me.table用户分类.InitVars
            End If
        End If
        Me.table用户试题参考答案c7 = CType(MyBase.Tables("用户试题参考答案c7"),用户试题参考答案c7DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试题参考答案c7) Is Nothing) Then
                Me.table用户试题参考答案c7.InitVars
            End If
        End If
        Me.table用户试题库g1 = CType(MyBase.Tables("用户试题库g1"),用户试题库g1DataTable)
        If (initTable = true) Then
            If (Not (Me.table用户试题库g1) Is Nothing) Then
                Me.table用户试题库g1.InitVars
            End If
        End If
        Me.table数据库升级SQL = CType(MyBase.Tables("数据库升级SQL"),数据库升级SQLDataTable)
        If (initTable = true) Then
            If (Not (Me.table数据库升级SQL) Is Nothing) Then
                Me.table数据库升级SQL.InitVars
            End If
        End If
        Me.table个人收发信息 = CType(MyBase.Tables("个人收发信息"),个人收发信息DataTable)
        If (initTable = true) Then
            If (Not (Me.table个人收发信息) Is Nothing) Then
                Me.table个人收发信息.InitVars
            End If
        End If
        Me.tableEmail接收服务器 = CType(MyBase.Tables("Email接收服务器"),Email接收服务器DataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmail接收服务器) Is Nothing) Then
                Me.tableEmail接收服务器.InitVars
            End If
        End If
        Me.tableEmailQQ号段 = CType(MyBase.Tables("EmailQQ号段"),EmailQQ号段DataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmailQQ号段) Is Nothing) Then
                Me.tableEmailQQ号段.InitVars
            End If
        End If
        Me.tableEmail接收用户 = CType(MyBase.Tables("Email接收用户"),Email接收用户DataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmail接收用户) Is Nothing) Then
                Me.tableEmail接收用户.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ExamSystemDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ExamSystemDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.table分类省份 = New 分类省份DataTable()
        MyBase.Tables.Add(Me.table分类省份)
        Me.table分类市地区 = New 分类市地区DataTable()
        MyBase.Tables.Add(Me.table分类市地区)
        Me.table分类县份城区 = New 分类县份城区DataTable()
        MyBase.Tables.Add(Me.table分类县份城区)
        Me.table系统版本 = New 系统版本DataTable()
        MyBase.Tables.Add(Me.table系统版本)
        Me.table系统年级 = New 系统年级DataTable()
        MyBase.Tables.Add(Me.table系统年级)
        Me.table系统信息 = New 系统信息DataTable()
        MyBase.Tables.Add(Me.table系统信息)
        Me.table用户测试成绩 = New 用户测试成绩DataTable()
        MyBase.Tables.Add(Me.table用户测试成绩)
        Me.table用户测试答案 = New 用户测试答案DataTable()
        MyBase.Tables.Add(Me.table用户测试答案)
        Me.table用户测试评测 = New 用户测试评测DataTable()
        MyBase.Tables.Add(Me.table用户测试评测)
        Me.table用户登陆日志 = New 用户登陆日志DataTable()
        MyBase.Tables.Add(Me.table用户登陆日志)
        Me.table用户分组 = New 用户分组DataTable()
        MyBase.Tables.Add(Me.table用户分组)
        Me.table用户复习重点 = New 用户复习重点DataTable()
        MyBase.Tables.Add(Me.table用户复习重点)
        Me.table用户年级 = New 用户年级DataTable()
        MyBase.Tables.Add(Me.table用户年级)
        Me.table用户日志表 = New 用户日志表DataTable()
        MyBase.Tables.Add(Me.table用户日志表)
        Me.table用户试卷 = New 用户试卷DataTable()
        MyBase.Tables.Add(Me.table用户试卷)
        Me.table用户试卷类别 = New 用户试卷类别DataTable()
        MyBase.Tables.Add(Me.table用户试卷类别)
        Me.table用户试卷年份 = New 用户试卷年份DataTable()
        MyBase.Tables.Add(Me.table用户试卷年份)
        Me.table用户试卷适用级别 = New 用户试卷适用级别DataTable()
        MyBase.Tables.Add(Me.table用户试卷适用级别)
        Me.table用户试题参考答案 = New 用户试题参考答案DataTable()
        MyBase.Tables.Add(Me.table用户试题参考答案)
        Me.table用户试题参考答案c1 = New 用户试题参考答案c1DataTable()
        MyBase.Tables.Add(Me.table用户试题参考答案c1)
        Me.table用户试题参考答案c2 = New 用户试题参考答案c2DataTable()
        MyBase.Tables.Add(Me.table用户试题参考答案c2)
        Me.table用户试题参考答案c3 = New 用户试题参考答案c3DataTable()
        MyBase.Tables.Add(Me.table用户试题参考答案c3)
        Me.table用户试题参考答案c4 = New 用户试题参考答案c4DataTable()
        MyBase.Tables.Add(Me.table用户试题参考答案c4)
        Me.table用户试题参考答案c5 = New 用户试题参考答案c5DataTable()
        MyBase.Tables.Add(Me.table用户试题参考答案c5)
        Me.table用户试题参考答案c6 = New 用户试题参考答案c6DataTable()
        MyBase.Tables.Add(Me.table用户试题参考答案c6)
        Me.table用户试题参考答案c8 = New 用户试题参考答案c8DataTable()
        MyBase.Tables.Add(Me.table用户试题参考答案c8)
        Me.table用户试题参考答案c9 = New 用户试题参考答案c9DataTable()
        MyBase.Tables.Add(Me.table用户试题参考答案c9)
        Me.table用户试题参考答案g1 = New 用户试题参考答案g1DataTable()
        MyBase.Tables.Add(Me.table用户试题参考答案g1)
        Me.table用户试题参考答案g2 = New 用户试题参考答案g2DataTable()
        MyBase.Tables.Add(Me.table用户试题参考答案g2)
        Me.table用户试题参考答案g3 = New 用户试题参考答案g3DataTable()
        MyBase.Tables.Add(Me.table用户试题参考答案g3)
        Me.table用户试题参考答案gk = New 用户试题参考答案gkDataTable()
        MyBase.Tables.Add(Me.table用户试题参考答案gk)
        Me.table用户试题参考答案zk = New 用户试题参考答案zkDataTable()
        MyBase.Tables.Add(Me.table用户试题参考答案zk)
        Me.table用户试题错误表 = New 用户试题错误表DataTable()
        MyBase.Tables.Add(Me.table用户试题错误表)
        Me.table用户试题分类 = New 用户试题分类DataTable()
        MyBase.Tables.Add(Me.table用户试题分类)
        Me.table用户试题库 = New 用户试题库DataTable()
        MyBase.Tables.Add(Me.table用户试题库)
        Me.table用户试题库c1 = New 用户试题库c1DataTable()
        MyBase.Tables.Add(Me.table用户试题库c1)
        Me.table用户试题库c2 = New 用户试题库c2DataTable()
        MyBase.Tables.Add(Me.table用户试题库c2)
        Me.table用户试题库c3 = New 用户试题库c3DataTable()
        MyBase.Tables.Add(Me.table用户试题库c3)
        Me.table用户试题库c4 = New 用户试题库c4DataTable()
        MyBase.Tables.Add(Me.table用户试题库c4)
        Me.table用户试题库c5 = New 用户试题库c5DataTable()
        MyBase.Tables.Add(Me.table用户试题库c5)
        Me.table用户试题库c6 = New 用户试题库c6DataTable()
        MyBase.Tables.Add(Me.table用户试题库c6)
        Me.table用户试题库c7 = New 用户试题库c7DataTable()
        MyBase.Tables.Add(Me.table用户试题库c7)
        Me.table用户试题库c8 = New 用户试题库c8DataTable()
        MyBase.Tables.Add(Me.table用户试题库c8)
        Me.table用户试题库c9 = New 用户试题库c9DataTable()
        MyBase.Tables.Add(Me.table用户试题库c9)
        Me.table用户试题库g2 = New 用户试题库g2DataTable()
        MyBase.Tables.Add(Me.table用户试题库g2)
        Me.table用户试题库g3 = New 用户试题库g3DataTable()
        MyBase.Tables.Add(Me.table用户试题库g3)
        Me.table用户试题库gk = New 用户试题库gkDataTable()
        MyBase.Tables.Add(Me.table用户试题库gk)
        Me.table用户试题库ZK = New 用户试题库ZKDataTable()
        MyBase.Tables.Add(Me.table用户试题库ZK)
        Me.table用户试题难度 = New 用户试题难度DataTable()
        MyBase.Tables.Add(Me.table用户试题难度)
        Me.table用户所试题属试卷名 = New 用户所试题属试卷名DataTable()
        MyBase.Tables.Add(Me.table用户所试题属试卷名)
        Me.table用户题型 = New 用户题型DataTable()
        MyBase.Tables.Add(Me.table用户题型)
        Me.table用户校名 = New 用户校名DataTable()
        MyBase.Tables.Add(Me.table用户校名)
        Me.table用户学户学习计划 = New 用户学户学习计划DataTable()
        MyBase.Tables.Add(Me.table用户学户学习计划)
        Me.table用户学习测试 = New 用户学习测试DataTable()
        MyBase.Tables.Add(Me.table用户学习测试)
        Me.table用户学习计划分类 = New 用户学习计划分类DataTable()
        MyBase.Tables.Add(Me.table用户学习计划分类)
        Me.tableEmail = New EmailDataTable()
        MyBase.Tables.Add(Me.tableEmail)
        Me.tableEmail标题关键字 = New Email标题关键字DataTable()
        MyBase.Tables.Add(Me.tableEmail标题关键字)
        Me.tableEmail发件信息 = New Email发件信息DataTable()
        MyBase.Tables.Add(Me.tableEmail发件信息)
        Me.table用户分类 = New 用户分类DataTable()
        MyBase.Tables.Add(Me.table用户分类)
        Me.table用户试题参考答案c7 = New 用户试题参考答案c7DataTable()
        MyBase.Tables.Add(Me.table用户试题参考答案c7)
        Me.table用户试题库g1 = New 用户试题库g1DataTable()
        MyBase.Tables.Add(Me.table用户试题库g1)
        Me.table数据库升级SQL = New 数据库升级SQLDataTable()
        MyBase.Tables.Add(Me.table数据库升级SQL)
        Me.table个人收发信息 = New 个人收发信息DataTable()
        MyBase.Tables.Add(Me.table个人收发信息)
        Me.tableEmail接收服务器 = New Email接收服务器DataTable()
        MyBase.Tables.Add(Me.tableEmail接收服务器)
        Me.tableEmailQQ号段 = New EmailQQ号段DataTable()
        MyBase.Tables.Add(Me.tableEmailQQ号段)
        Me.tableEmail接收用户 = New Email接收用户DataTable()
        MyBase.Tables.Add(Me.tableEmail接收用户)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize分类省份() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize分类市地区() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize分类县份城区() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize系统版本() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize系统年级() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize系统信息() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize用户测试成绩() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize用户测试答案() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize用户测试评测() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize用户登陆日志() As Boolean
        Return false
    End Function
    
End Class
