Option Strict Off
Option Explicit On

Partial Public Class ExamSystemDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 用户试题库c4DataTable
        Inherits Global.System.Data.TypedTableBase(Of 用户试题库c4Row)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 用户试题库c4RowChanged As 用户试题库c4RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 用户试题库c4RowDeleting As 用户试题库c4RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 用户试题库c4RowDeleted As 用户试题库c4RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add用户试题库c4Row(ByVal row As 用户试题库c4Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add用户试题库c4Row(ByVal OneselfID As String, ByVal 试题分类OneselfID As String, ByVal 添加人OneselfID As String, ByVal 题型 As String, ByVal 难度 As String, ByVal 适用级别 As String, ByVal 添加日期 As Date, ByVal 添加用户 As String, ByVal 添加人姓名 As String, ByVal 标题 As String, ByVal 试题内容预览 As String, ByVal 试题内容() As Byte, ByVal 文件名 As String, ByVal 文件名类型 As String, ByVal 分数 As Double, ByVal 所属试卷名 As String, ByVal 提取次数 As Integer, ByVal 提取日期 As Date, ByVal 审核OneselfID As String, ByVal 审核用户 As String, ByVal 审核人姓名 As String, ByVal 审核日期 As Date, ByVal 推荐程度 As Integer, ByVal 选取标志 As Integer, ByVal 屏蔽标志 As Integer, ByVal 日期 As Date, ByVal 试题资料 As String, ByVal 知识点OneselfID As String, ByVal 状态 As String, ByVal 是否免费 As String, ByVal 出售价格 As Integer, ByVal 文理 As String) As 用户试题库c4Row
            Dim row0 As 用户试题库c4Row = CType(Me.NewRow,用户试题库c4Row)
            Dim columnValuesArray() As Object = New Object() {OneselfID, 试题分类OneselfID, 添加人OneselfID, 题型, 难度, 适用级别, 添加日期, 添加用户, 添加人姓名, 标题, 试题内容预览, 试题内容, 文件名, 文件名类型, 分数, 所属试卷名, 提取次数, 提取日期, 审核OneselfID, 审核用户, 审核人姓名, 审核日期, 推荐程度, 选取标志, 屏蔽标志, 日期, 试题资料, 知识点OneselfID, 状态, 是否免费, 出售价格, 文理}
            row0.ItemArray = columnValuesArray
            Me.Rows.Add(row0)
            Return row0
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByOneselfID(ByVal OneselfID As String) As 用户试题库c4Row
            Return CType(Me.Rows.Find(New Object() {OneselfID}),用户试题库c4Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 用户试题库c4DataTable = CType(MyBase.Clone,用户试题库c4DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 用户试题库c4DataTable()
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
        Public Function New用户试题库c4Row() As 用户试题库c4Row
            Return CType(Me.NewRow,用户试题库c4Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 用户试题库c4Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(用户试题库c4Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent 用户试题库c4RowChanged(Me, New 用户试题库c4RowChangeEvent(CType(e.Row,用户试题库c4Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent 用户试题库c4RowChanging(Me, New 用户试题库c4RowChangeEvent(CType(e.Row,用户试题库c4Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent 用户试题库c4RowDeleted(Me, New 用户试题库c4RowChangeEvent(CType(e.Row,用户试题库c4Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent 用户试题库c4RowDeleting(Me, New 用户试题库c4RowChangeEvent(CType(e.Row,用户试题库c4Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove用户试题库c4Row(ByVal row As 用户试题库c4Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ExamSystemDataSet = New ExamSystemDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "用户试题库c4DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class 用户试题库c5DataTable
        Inherits Global.System.Data.TypedTableBase(Of 用户试题库c5Row)
        
        Private columnOneselfID As Global.System.Data.DataColumn
        
        Private column试题分类OneselfID As Global.System.Data.DataColumn
        
        Private column添加人OneselfID As Global.System.Data.DataColumn
        
        Private column题型 As Global.System.Data.DataColumn
        
        Private column难度 As Global.System.Data.DataColumn
        
        Private column适用级别 As Global.System.Data.DataColumn
        
        Private column添加日期 As Global.System.Data.DataColumn
        
        Private column添加用户 As Global.System.Data.DataColumn
        
        Private column添加人姓名 As Global.System.Data.DataColumn
        
        Private column标题 As Global.System.Data.DataColumn
        
        Private column试题内容预览 As Global.System.Data.DataColumn
        
        Private column试题内容 As Global.System.Data.DataColumn
        
        Private column文件名 As Global.System.Data.DataColumn
        
        Private column文件名类型 As Global.System.Data.DataColumn
        
        Private column分数 As Global.System.Data.DataColumn
        
        Private column所属试卷名 As Global.System.Data.DataColumn
        
        Private column提取次数 As Global.System.Data.DataColumn
        
        Private column提取日期 As Global.System.Data.DataColumn
        
        Private column审核OneselfID As Global.System.Data.DataColumn
        
        Private column审核用户 As Global.System.Data.DataColumn
        
        Private column审核人姓名 As Global.System.Data.DataColumn
        
        Private column审核日期 As Global.System.Data.DataColumn
        
        Private column推荐程度 As Global.System.Data.DataColumn
        
        Private column选取标志 As Global.System.Data.DataColumn
        
        Private column屏蔽标志 As Global.System.Data.DataColumn
        
        Private column日期 As Global.System.Data.DataColumn
        
        Private column试题资料 As Global.System.Data.DataColumn
        
        Private column知识点OneselfID As Global.System.Data.DataColumn
        
        Private column状态 As Global.System.Data.DataColumn
        
        Private column是否免费 As Global.System.Data.DataColumn
        
        Private column出售价格 As Global.System.Data.DataColumn
        
        Private column文理 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "用户试题库c5"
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 用户试题库c5RowChanging As 用户试题库c5RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 用户试题库c5RowChanged As 用户试题库c5RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 用户试题库c5RowDeleting As 用户试题库c5RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 用户试题库c5RowDeleted As 用户试题库c5RowChangeEventHandler
        
    End Class
    
End Class
