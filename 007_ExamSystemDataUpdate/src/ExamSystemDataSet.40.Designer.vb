Partial Public Class ExamSystemDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 用户试题库c2DataTable
        Inherits Global.System.Data.TypedTableBase(Of 用户试题库c2Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "用户试题库c2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OneselfIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOneselfID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 试题分类OneselfIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column试题分类OneselfID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 添加人OneselfIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column添加人OneselfID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 题型Column() As Global.System.Data.DataColumn
            Get
                Return Me.column题型
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 难度Column() As Global.System.Data.DataColumn
            Get
                Return Me.column难度
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 适用级别Column() As Global.System.Data.DataColumn
            Get
                Return Me.column适用级别
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 添加日期Column() As Global.System.Data.DataColumn
            Get
                Return Me.column添加日期
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 添加用户Column() As Global.System.Data.DataColumn
            Get
                Return Me.column添加用户
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 添加人姓名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column添加人姓名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 标题Column() As Global.System.Data.DataColumn
            Get
                Return Me.column标题
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 试题内容预览Column() As Global.System.Data.DataColumn
            Get
                Return Me.column试题内容预览
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 试题内容Column() As Global.System.Data.DataColumn
            Get
                Return Me.column试题内容
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 文件名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column文件名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 文件名类型Column() As Global.System.Data.DataColumn
            Get
                Return Me.column文件名类型
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 分数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column分数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 所属试卷名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column所属试卷名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 提取次数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column提取次数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 提取日期Column() As Global.System.Data.DataColumn
            Get
                Return Me.column提取日期
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 审核OneselfIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column审核OneselfID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 审核用户Column() As Global.System.Data.DataColumn
            Get
                Return Me.column审核用户
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 审核人姓名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column审核人姓名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 审核日期Column() As Global.System.Data.DataColumn
            Get
                Return Me.column审核日期
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 推荐程度Column() As Global.System.Data.DataColumn
            Get
                Return Me.column推荐程度
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 选取标志Column() As Global.System.Data.DataColumn
            Get
                Return Me.column选取标志
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 屏蔽标志Column() As Global.System.Data.DataColumn
            Get
                Return Me.column屏蔽标志
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日期Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日期
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 试题资料Column() As Global.System.Data.DataColumn
            Get
                Return Me.column试题资料
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 知识点OneselfIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column知识点OneselfID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 状态Column() As Global.System.Data.DataColumn
            Get
                Return Me.column状态
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 是否免费Column() As Global.System.Data.DataColumn
            Get
                Return Me.column是否免费
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 出售价格Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出售价格
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 文理Column() As Global.System.Data.DataColumn
            Get
                Return Me.column文理
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 用户试题库c2Row
            Get
                Return CType(Me.Rows(index),用户试题库c2Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add用户试题库c2Row(ByVal row As 用户试题库c2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add用户试题库c2Row( _
                    ByVal OneselfID As String,  _
                    ByVal 试题分类OneselfID As String,  _
                    ByVal 添加人OneselfID As String,  _
                    ByVal 题型 As String,  _
                    ByVal 难度 As String,  _
                    ByVal 适用级别 As String,  _
                    ByVal 添加日期 As Date,  _
                    ByVal 添加用户 As String,  _
                    ByVal 添加人姓名 As String,  _
                    ByVal 标题 As String,  _
                    ByVal 试题内容预览 As String,  _
                    ByVal 试题内容 As Byte(),  _
                    ByVal 文件名 As String,  _
                    ByVal 文件名类型 As String,  _
                    ByVal 分数 As Double,  _
                    ByVal 所属试卷名 As String,  _
                    ByVal 提取次数 As Integer,  _
                    ByVal 提取日期 As Date,  _
                    ByVal 审核OneselfID As String,  _
                    ByVal 审核用户 As String,  _
                    ByVal 审核人姓名 As String,  _
                    ByVal 审核日期 As Date,  _
                    ByVal 推荐程度 As Integer,  _
                    ByVal 选取标志 As Integer,  _
                    ByVal 屏蔽标志 As Integer,  _
                    ByVal 日期 As Date,  _
                    ByVal 试题资料 As String,  _
                    ByVal 知识点OneselfID As String,  _
                    ByVal 状态 As String,  _
                    ByVal 是否免费 As String,  _
                    ByVal 出售价格 As Integer,  _
                    ByVal 文理 As String) As 用户试题库c2Row
            Dim row用户试题库c2Row As 用户试题库c2Row = CType(Me.NewRow,用户试题库c2Row)
            Dim columnValuesArray() As Object = New Object() {OneselfID, 试题分类OneselfID, 添加人OneselfID, 题型, 难度, 适用级别, 添加日期, 添加用户, 添加人姓名, 标题, 试题内容预览, 试题内容, 文件名, 文件名类型, 分数, 所属试卷名, 提取次数, 提取日期, 审核OneselfID, 审核用户, 审核人姓名, 审核日期, 推荐程度, 选取标志, 屏蔽标志, 日期, 试题资料, 知识点OneselfID, 状态, 是否免费, 出售价格, 文理}
            row用户试题库c2Row.ItemArray = columnValuesArray
            Me.Rows.Add(row用户试题库c2Row)
            Return row用户试题库c2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByOneselfID(ByVal OneselfID As String) As 用户试题库c2Row
            Return CType(Me.Rows.Find(New Object() {OneselfID}),用户试题库c2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 用户试题库c2DataTable = CType(MyBase.Clone,用户试题库c2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 用户试题库c2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnOneselfID = MyBase.Columns("OneselfID")
            Me.column试题分类OneselfID = MyBase.Columns("试题分类OneselfID")
            Me.column添加人OneselfID = MyBase.Columns("添加人OneselfID")
            Me.column题型 = MyBase.Columns("题型")
            Me.column难度 = MyBase.Columns("难度")
            Me.column适用级别 = MyBase.Columns("适用级别")
            Me.column添加日期 = MyBase.Columns("添加日期")
            Me.column添加用户 = MyBase.Columns("添加用户")
            Me.column添加人姓名 = MyBase.Columns("添加人姓名")
            Me.column标题 = MyBase.Columns("标题")
            Me.column试题内容预览 = MyBase.Columns("试题内容预览")
            Me.column试题内容 = MyBase.Columns("试题内容")
            Me.column文件名 = MyBase.Columns("文件名")
            Me.column文件名类型 = MyBase.Columns("文件名类型")
            Me.column分数 = MyBase.Columns("分数")
            Me.column所属试卷名 = MyBase.Columns("所属试卷名")
            Me.column提取次数 = MyBase.Columns("提取次数")
            Me.column提取日期 = MyBase.Columns("提取日期")
            Me.column审核OneselfID = MyBase.Columns("审核OneselfID")
            Me.column审核用户 = MyBase.Columns("审核用户")
            Me.column审核人姓名 = MyBase.Columns("审核人姓名")
            Me.column审核日期 = MyBase.Columns("审核日期")
            Me.column推荐程度 = MyBase.Columns("推荐程度")
            Me.column选取标志 = MyBase.Columns("选取标志")
            Me.column屏蔽标志 = MyBase.Columns("屏蔽标志")
            Me.column日期 = MyBase.Columns("日期")
            Me.column试题资料 = MyBase.Columns("试题资料")
            Me.column知识点OneselfID = MyBase.Columns("知识点OneselfID")
            Me.column状态 = MyBase.Columns("状态")
            Me.column是否免费 = MyBase.Columns("是否免费")
            Me.column出售价格 = MyBase.Columns("出售价格")
            Me.column文理 = MyBase.Columns("文理")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOneselfID = New Global.System.Data.DataColumn("OneselfID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOneselfID)
            Me.column试题分类OneselfID = New Global.System.Data.DataColumn("试题分类OneselfID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column试题分类OneselfID)
            Me.column添加人OneselfID = New Global.System.Data.DataColumn("添加人OneselfID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column添加人OneselfID)
            Me.column题型 = New Global.System.Data.DataColumn("题型", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column题型)
            Me.column难度 = New Global.System.Data.DataColumn("难度", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column难度)
            Me.column适用级别 = New Global.System.Data.DataColumn("适用级别", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column适用级别)
            Me.column添加日期 = New Global.System.Data.DataColumn("添加日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column添加日期)
            Me.column添加用户 = New Global.System.Data.DataColumn("添加用户", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column添加用户)
            Me.column添加人姓名 = New Global.System.Data.DataColumn("添加人姓名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column添加人姓名)
            Me.column标题 = New Global.System.Data.DataColumn("标题", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column标题)
            Me.column试题内容预览 = New Global.System.Data.DataColumn("试题内容预览", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column试题内容预览)
            Me.column试题内容 = New Global.System.Data.DataColumn("试题内容", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column试题内容)
            Me.column文件名 = New Global.System.Data.DataColumn("文件名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column文件名)
            Me.column文件名类型 = New Global.System.Data.DataColumn("文件名类型", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column文件名类型)
            Me.column分数 = New Global.System.Data.DataColumn("分数", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column分数)
            Me.column所属试卷名 = New Global.System.Data.DataColumn("所属试卷名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column所属试卷名)
            Me.column提取次数 = New Global.System.Data.DataColumn("提取次数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column提取次数)
            Me.column提取日期 = New Global.System.Data.DataColumn("提取日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column提取日期)
            Me.column审核OneselfID = New Global.System.Data.DataColumn("审核OneselfID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column审核OneselfID)
            Me.column审核用户 = New Global.System.Data.DataColumn("审核用户", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column审核用户)
            Me.column审核人姓名 = New Global.System.Data.DataColumn("审核人姓名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column审核人姓名)
            Me.column审核日期 = New Global.System.Data.DataColumn("审核日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column审核日期)
            Me.column推荐程度 = New Global.System.Data.DataColumn("推荐程度", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column推荐程度)
            Me.column选取标志 = New Global.System.Data.DataColumn("选取标志", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column选取标志)
            Me.column屏蔽标志 = New Global.System.Data.DataColumn("屏蔽标志", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column屏蔽标志)
            Me.column日期 = New Global.System.Data.DataColumn("日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日期)
            Me.column试题资料 = New Global.System.Data.DataColumn("试题资料", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column试题资料)
            Me.column知识点OneselfID = New Global.System.Data.DataColumn("知识点OneselfID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column知识点OneselfID)
            Me.column状态 = New Global.System.Data.DataColumn("状态", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column状态)
            Me.column是否免费 = New Global.System.Data.DataColumn("是否免费", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column是否免费)
            Me.column出售价格 = New Global.System.Data.DataColumn("出售价格", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出售价格)
            Me.column文理 = New Global.System.Data.DataColumn("文理", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column文理)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnOneselfID}, true))
            Me.columnOneselfID.AllowDBNull = false
            Me.columnOneselfID.Unique = true
            Me.columnOneselfID.MaxLength = 50
            Me.column试题分类OneselfID.AllowDBNull = false
            Me.column试题分类OneselfID.MaxLength = 50
            Me.column添加人OneselfID.MaxLength = 50
            Me.column题型.MaxLength = 50
            Me.column难度.MaxLength = 50
            Me.column适用级别.MaxLength = 50
            Me.column添加用户.MaxLength = 50
            Me.column添加人姓名.MaxLength = 50
            Me.column标题.MaxLength = 500
            Me.column试题内容预览.MaxLength = 1000
            Me.column文件名.MaxLength = 50
            Me.column文件名类型.MaxLength = 50
            Me.column所属试卷名.MaxLength = 100
            Me.column审核OneselfID.MaxLength = 50
            Me.column审核用户.MaxLength = 50
            Me.column审核人姓名.MaxLength = 50
            Me.column试题资料.MaxLength = 50
            Me.column知识点OneselfID.MaxLength = 2000
            Me.column状态.MaxLength = 50
            Me.column是否免费.MaxLength = 50
            Me.column文理.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New用户试题库c2Row() As 用户试题库c2Row
            Return CType(Me.NewRow,用户试题库c2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 用户试题库c2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(用户试题库c2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent 用户试题库c2RowChanged(Me, New 用户试题库c2RowChangeEvent(CType(e.Row,用户试题库c2Row), e.Action))
        End Sub
        
    End Class
    
End Class
