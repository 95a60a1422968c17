Option Strict Off
Option Explicit On

Partial Public Class ExamSystemDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 用户试题参考答案zkDataTable
        Inherits Global.System.Data.TypedTableBase(Of 用户试题参考答案zkRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOneselfID = New Global.System.Data.DataColumn("OneselfID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOneselfID)
            Me.column试题OneselfID = New Global.System.Data.DataColumn("试题OneselfID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column试题OneselfID)
            Me.column编号 = New Global.System.Data.DataColumn("编号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column编号)
            Me.column用户答案 = New Global.System.Data.DataColumn("用户答案", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column用户答案)
            Me.column用户分析 = New Global.System.Data.DataColumn("用户分析", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column用户分析)
            Me.column用户分析文件名 = New Global.System.Data.DataColumn("用户分析文件名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column用户分析文件名)
            Me.column用户分析文件类型 = New Global.System.Data.DataColumn("用户分析文件类型", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column用户分析文件类型)
            Me.column用户答题日期 = New Global.System.Data.DataColumn("用户答题日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column用户答题日期)
            Me.column参考答案 = New Global.System.Data.DataColumn("参考答案", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column参考答案)
            Me.column答案关键字 = New Global.System.Data.DataColumn("答案关键字", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column答案关键字)
            Me.column正确得分比 = New Global.System.Data.DataColumn("正确得分比", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column正确得分比)
            Me.column分数 = New Global.System.Data.DataColumn("分数", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column分数)
            Me.column分析 = New Global.System.Data.DataColumn("分析", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column分析)
            Me.column分析文件名 = New Global.System.Data.DataColumn("分析文件名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column分析文件名)
            Me.column分析文件类型 = New Global.System.Data.DataColumn("分析文件类型", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column分析文件类型)
            Me.column知识点OneselfID = New Global.System.Data.DataColumn("知识点OneselfID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column知识点OneselfID)
            Me.column得分 = New Global.System.Data.DataColumn("得分", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column得分)
            Me.column日期 = New Global.System.Data.DataColumn("日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日期)
            Me.column审核 = New Global.System.Data.DataColumn("审核", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column审核)
            Me.column审核用户OneselfID = New Global.System.Data.DataColumn("审核用户OneselfID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column审核用户OneselfID)
            Me.column审核用户 = New Global.System.Data.DataColumn("审核用户", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column审核用户)
            Me.column审核姓名 = New Global.System.Data.DataColumn("审核姓名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column审核姓名)
            Me.column审核日期 = New Global.System.Data.DataColumn("审核日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column审核日期)
            Me.column添加OneselfID = New Global.System.Data.DataColumn("添加OneselfID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column添加OneselfID)
            Me.column添加用户 = New Global.System.Data.DataColumn("添加用户", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column添加用户)
            Me.column添加姓名 = New Global.System.Data.DataColumn("添加姓名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column添加姓名)
            Me.column添加日期 = New Global.System.Data.DataColumn("添加日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column添加日期)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnOneselfID}, true))
            Me.columnOneselfID.AllowDBNull = false
            Me.columnOneselfID.Unique = true
            Me.columnOneselfID.MaxLength = 50
            Me.column试题OneselfID.MaxLength = 50
            Me.column编号.MaxLength = 50
            Me.column用户答案.MaxLength = 2000
            Me.column用户分析文件名.MaxLength = 50
            Me.column用户分析文件类型.MaxLength = 50
            Me.column参考答案.MaxLength = 2000
            Me.column答案关键字.MaxLength = 300
            Me.column分析文件名.MaxLength = 50
            Me.column分析文件类型.MaxLength = 50
            Me.column知识点OneselfID.MaxLength = 536870911
            Me.column审核.MaxLength = 50
            Me.column审核用户OneselfID.MaxLength = 50
            Me.column审核用户.MaxLength = 50
            Me.column审核姓名.MaxLength = 50
            Me.column添加OneselfID.MaxLength = 50
            Me.column添加用户.MaxLength = 50
            Me.column添加姓名.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New用户试题参考答案zkRow() As 用户试题参考答案zkRow
            Return CType(Me.NewRow,用户试题参考答案zkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 用户试题参考答案zkRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(用户试题参考答案zkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.用户试题参考答案zkRowChangedEvent) Is Nothing) Then
                RaiseEvent 用户试题参考答案zkRowChanged(Me, New 用户试题参考答案zkRowChangeEvent(CType(e.Row,用户试题参考答案zkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.用户试题参考答案zkRowChangingEvent) Is Nothing) Then
                RaiseEvent 用户试题参考答案zkRowChanging(Me, New 用户试题参考答案zkRowChangeEvent(CType(e.Row,用户试题参考答案zkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.用户试题参考答案zkRowDeletedEvent) Is Nothing) Then
                RaiseEvent 用户试题参考答案zkRowDeleted(Me, New 用户试题参考答案zkRowChangeEvent(CType(e.Row,用户试题参考答案zkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.用户试题参考答案zkRowDeletingEvent) Is Nothing) Then
                RaiseEvent 用户试题参考答案zkRowDeleting(Me, New 用户试题参考答案zkRowChangeEvent(CType(e.Row,用户试题参考答案zkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove用户试题参考答案zkRow(ByVal row As 用户试题参考答案zkRow)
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
            attribute2.FixedValue = "用户试题参考答案zkDataTable"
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
    Partial Public Class 用户试题错误表DataTable
        Inherits Global.System.Data.TypedTableBase(Of 用户试题错误表Row)
        
        Private columnOneselfID As Global.System.Data.DataColumn
        
        Private column试卷OneselfID As Global.System.Data.DataColumn
        
        Private column试题OneselfID As Global.System.Data.DataColumn
        
        Private column试卷名称 As Global.System.Data.DataColumn
        
        Private column试题名称 As Global.System.Data.DataColumn
        
        Private column提交原因 As Global.System.Data.DataColumn
        
        Private column演试过程 As Global.System.Data.DataColumn
        
        Private column审核 As Global.System.Data.DataColumn
        
        Private column审核用户OneselfID As Global.System.Data.DataColumn
        
        Private column审核用户 As Global.System.Data.DataColumn
        
        Private column审核姓名 As Global.System.Data.DataColumn
        
        Private column审核日期 As Global.System.Data.DataColumn
        
        Private column添加OneselfID As Global.System.Data.DataColumn
        
        Private column添加用户 As Global.System.Data.DataColumn
        
        Private column添加姓名 As Global.System.Data.DataColumn
        
        Private column添加日期 As Global.System.Data.DataColumn
        
        Private column状态 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "用户试题错误表"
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
        Public ReadOnly Property 试卷OneselfIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column试卷OneselfID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 试题OneselfIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column试题OneselfID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 试卷名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column试卷名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 试题名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column试题名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 提交原因Column() As Global.System.Data.DataColumn
            Get
                Return Me.column提交原因
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 演试过程Column() As Global.System.Data.DataColumn
            Get
                Return Me.column演试过程
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 审核Column() As Global.System.Data.DataColumn
            Get
                Return Me.column审核
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 审核用户OneselfIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column审核用户OneselfID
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
        Public ReadOnly Property 审核姓名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column审核姓名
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
        Public ReadOnly Property 添加OneselfIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column添加OneselfID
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
        Public ReadOnly Property 添加姓名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column添加姓名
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
        Public ReadOnly Property 状态Column() As Global.System.Data.DataColumn
            Get
                Return Me.column状态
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As 用户试题错误表Row
            Get
                Return CType(Me.Rows(index),用户试题错误表Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 用户试题错误表RowChanging As 用户试题错误表RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 用户试题错误表RowChanged As 用户试题错误表RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 用户试题错误表RowDeleting As 用户试题错误表RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 用户试题错误表RowDeleted As 用户试题错误表RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add用户试题错误表Row(ByVal row As 用户试题错误表Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add用户试题错误表Row( _
                    ByVal OneselfID As String,  _
                    ByVal 试卷OneselfID As String,  _
                    ByVal 试题OneselfID As String,  _
                    ByVal 试卷名称 As String,  _
                    ByVal 试题名称 As String,  _
                    ByVal 提交原因 As String,  _
                    ByVal 演试过程() As Byte,  _
                    ByVal 审核 As String,  _
                    ByVal 审核用户OneselfID As String,  _
                    ByVal 审核用户 As String,  _
                    ByVal 审核姓名 As String,  _
                    ByVal 审核日期 As Date,  _
                    ByVal 添加OneselfID As String,  _
                    ByVal 添加用户 As String,  _
                    ByVal 添加姓名 As String,  _
                    ByVal 添加日期 As Date,  _
                    ByVal 状态 As String) As 用户试题错误表Row
            Dim row用户试题错误表Row As 用户试题错误表Row = CType(Me.NewRow,用户试题错误表Row)
            Dim columnValuesArray() As Object = New Object() {OneselfID, 试卷OneselfID, 试题OneselfID, 试卷名称, 试题名称, 提交原因, 演试过程, 审核, 审核用户OneselfID, 审核用户, 审核姓名, 审核日期, 添加OneselfID, 添加用户, 添加姓名, 添加日期, 状态}
            row用户试题错误表Row.ItemArray = columnValuesArray
            Me.Rows.Add(row用户试题错误表Row)
            Return row用户试题错误表Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByOneselfID(ByVal OneselfID As String) As 用户试题错误表Row
            Return CType(Me.Rows.Find(New Object() {OneselfID}),用户试题错误表Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 用户试题错误表DataTable = CType(MyBase.Clone,用户试题错误表DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 用户试题错误表DataTable()
        End Function
        
    End Class
    
End Class
