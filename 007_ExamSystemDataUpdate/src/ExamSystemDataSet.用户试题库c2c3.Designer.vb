Option Strict Off
Option Explicit On

Partial Public Class ExamSystemDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 用户试题库c2DataTable
        Inherits Global.System.Data.TypedTableBase(Of 用户试题库c2Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.用户试题库c2RowChangingEvent) Is Nothing) Then
                RaiseEvent 用户试题库c2RowChanging(Me, New 用户试题库c2RowChangeEvent(CType(e.Row,用户试题库c2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.用户试题库c2RowDeletedEvent) Is Nothing) Then
                RaiseEvent 用户试题库c2RowDeleted(Me, New 用户试题库c2RowChangeEvent(CType(e.Row,用户试题库c2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.用户试题库c2RowDeletingEvent) Is Nothing) Then
                RaiseEvent 用户试题库c2RowDeleting(Me, New 用户试题库c2RowChangeEvent(CType(e.Row,用户试题库c2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove用户试题库c2Row(ByVal row As 用户试题库c2Row)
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
            attribute2.FixedValue = "用户试题库c2DataTable"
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
    Partial Public Class 用户试题库c3DataTable
        Inherits Global.System.Data.TypedTableBase(Of 用户试题库c3Row)
        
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "用户试题库c3"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OneselfIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOneselfID
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 试题分类OneselfIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column试题分类OneselfID
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 添加人OneselfIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column添加人OneselfID
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 题型Column() As Global.System.Data.DataColumn
            Get
                Return Me.column题型
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 难度Column() As Global.System.Data.DataColumn
            Get
                Return Me.column难度
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 适用级别Column() As Global.System.Data.DataColumn
            Get
                Return Me.column适用级别
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 添加日期Column() As Global.System.Data.DataColumn
            Get
                Return Me.column添加日期
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 添加用户Column() As Global.System.Data.DataColumn
            Get
                Return Me.column添加用户
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 添加人姓名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column添加人姓名
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 标题Column() As Global.System.Data.DataColumn
            Get
                Return Me.column标题
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 试题内容预览Column() As Global.System.Data.DataColumn
            Get
                Return Me.column试题内容预览
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 试题内容Column() As Global.System.Data.DataColumn
            Get
                Return Me.column试题内容
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 文件名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column文件名
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 文件名类型Column() As Global.System.Data.DataColumn
            Get
                Return Me.column文件名类型
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 分数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column分数
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 所属试卷名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column所属试卷名
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 提取次数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column提取次数
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 提取日期Column() As Global.System.Data.DataColumn
            Get
                Return Me.column提取日期
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 审核OneselfIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column审核OneselfID
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 审核用户Column() As Global.System.Data.DataColumn
            Get
                Return Me.column审核用户
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 审核人姓名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column审核人姓名
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 审核日期Column() As Global.System.Data.DataColumn
            Get
                Return Me.column审核日期
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 推荐程度Column() As Global.System.Data.DataColumn
            Get
                Return Me.column推荐程度
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 选取标志Column() As Global.System.Data.DataColumn
            Get
                Return Me.column选取标志
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 屏蔽标志Column() As Global.System.Data.DataColumn
            Get
                Return Me.column屏蔽标志
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 日期Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日期
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 试题资料Column() As Global.System.Data.DataColumn
            Get
                Return Me.column试题资料
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 知识点OneselfIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column知识点OneselfID
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 状态Column() As Global.System.Data.DataColumn
            Get
                Return Me.column状态
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 是否免费Column() As Global.System.Data.DataColumn
            Get
                Return Me.column是否免费
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 出售价格Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出售价格
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As 用户试题库c3Row
            Get
                Return CType(Me.Rows(index),用户试题库c3Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 用户试题库c3RowChanging As 用户试题库c3RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 用户试题库c3RowChanged As 用户试题库c3RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 用户试题库c3RowDeleting As 用户试题库c3RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 用户试题库c3RowDeleted As 用户试题库c3RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add用户试题库c3Row(ByVal row As 用户试题库c3Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add用户试题库c3Row( _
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
                    ByVal 试题内容() As Byte,  _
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
                    ByVal 文理 As String) As 用户试题库c3Row
            Dim row用户试题库c3Row As 用户试题库c3Row = CType(Me.NewRow,用户试题库c3Row)
            Dim columnValuesArray() As Object = New Object() {OneselfID, 试题分类OneselfID, 添加人OneselfID, 题型, 难度, 适用级别, 添加日期, 添加用户, 添加人姓名, 标题, 试题内容预览, 试题内容, 文件名, 文件名类型, 分数, 所属试卷名, 提取次数, 提取日期, 审核OneselfID, 审核用户, 审核人姓名, 审核日期, 推荐程度, 选取标志, 屏蔽标志, 日期, 试题资料, 知识点OneselfID, 状态, 是否免费, 出售价格, 文理}
            row用户试题库c3Row.ItemArray = columnValuesArray
            Me.Rows.Add(row用户试题库c3Row)
            Return row用户试题库c3Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByOneselfID(ByVal OneselfID As String) As 用户试题库c3Row
            Return CType(Me.Rows.Find(New Object() {OneselfID}),用户试题库c3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 用户试题库c3DataTable = CType(MyBase.Clone,用户试题库c3DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 用户试题库c3DataTable()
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
        
    End Class
    
End Class
