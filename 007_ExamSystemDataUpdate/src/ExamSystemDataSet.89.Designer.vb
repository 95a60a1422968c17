Option Strict Off
Option Explicit On

Partial Public Class ExamSystemDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 用户试题库g2Row
        Inherits Global.System.Data.DataRow
        
        Private table用户试题库g2 As 用户试题库g2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is是否免费Null() As Boolean
            Return Me.IsNull(Me.table用户试题库g2.是否免费Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set是否免费Null()
            Me(Me.table用户试题库g2.是否免费Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is出售价格Null() As Boolean
            Return Me.IsNull(Me.table用户试题库g2.出售价格Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set出售价格Null()
            Me(Me.table用户试题库g2.出售价格Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is文理Null() As Boolean
            Return Me.IsNull(Me.table用户试题库g2.文理Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set文理Null()
            Me(Me.table用户试题库g2.文理Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 用户试题库g3Row
        Inherits Global.System.Data.DataRow
        
        Private table用户试题库g3 As 用户试题库g3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table用户试题库g3 = CType(Me.Table,用户试题库g3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OneselfID() As String
            Get
                Return CType(Me(Me.table用户试题库g3.OneselfIDColumn),String)
            End Get
            Set
                Me(Me.table用户试题库g3.OneselfIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 试题分类OneselfID() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题库g3.试题分类OneselfIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题库g3""中列""试题分类OneselfID""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题库g3.试题分类OneselfIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 添加人OneselfID() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题库g3.添加人OneselfIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题库g3""中列""添加人OneselfID""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题库g3.添加人OneselfIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 题型() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题库g3.题型Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题库g3""中列""题型""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题库g3.题型Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 难度() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题库g3.难度Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题库g3""中列""难度""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题库g3.难度Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 适用级别() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题库g3.适用级别Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题库g3""中列""适用级别""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题库g3.适用级别Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 添加日期() As Date
            Get
                Try 
                    Return CType(Me(Me.table用户试题库g3.添加日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题库g3""中列""添加日期""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题库g3.添加日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 添加用户() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题库g3.添加用户Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题库g3""中列""添加用户""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题库g3.添加用户Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 添加人姓名() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题库g3.添加人姓名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题库g3""中列""添加人姓名""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题库g3.添加人姓名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 标题() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题库g3.标题Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题库g3""中列""标题""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题库g3.标题Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 试题内容预览() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题库g3.试题内容预览Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题库g3""中列""试题内容预览""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题库g3.试题内容预览Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 试题内容() As Byte()
            Get
                Try 
                    Return CType(Me(Me.table用户试题库g3.试题内容Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题库g3""中列""试题内容""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题库g3.试题内容Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 文件名() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题库g3.文件名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题库g3""中列""文件名""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题库g3.文件名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 文件名类型() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题库g3.文件名类型Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题库g3""中列""文件名类型""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题库g3.文件名类型Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 分数() As Double
            Get
                Try 
                    Return CType(Me(Me.table用户试题库g3.分数Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题库g3""中列""分数""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题库g3.分数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 所属试卷名() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题库g3.所属试卷名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题库g3""中列""所属试卷名""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题库g3.所属试卷名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 提取次数() As Integer
            Get
                Try 
                    Return CType(Me(Me.table用户试题库g3.提取次数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题库g3""中列""提取次数""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题库g3.提取次数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 提取日期() As Date
            Get
                Try 
                    Return CType(Me(Me.table用户试题库g3.提取日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题库g3""中列""提取日期""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题库g3.提取日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 审核OneselfID() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题库g3.审核OneselfIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题库g3""中列""审核OneselfID""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题库g3.审核OneselfIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 审核用户() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题库g3.审核用户Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题库g3""中列""审核用户""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题库g3.审核用户Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 审核人姓名() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题库g3.审核人姓名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题库g3""中列""审核人姓名""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题库g3.审核人姓名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 审核日期() As Date
            Get
                Try 
                    Return CType(Me(Me.table用户试题库g3.审核日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题库g3""中列""审核日期""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题库g3.审核日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 推荐程度() As Integer
            Get
                Try 
                    Return CType(Me(Me.table用户试题库g3.推荐程度Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题库g3""中列""推荐程度""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题库g3.推荐程度Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 选取标志() As Integer
            Get
                Try 
                    Return CType(Me(Me.table用户试题库g3.选取标志Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题库g3""中列""选取标志""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题库g3.选取标志Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 屏蔽标志() As Integer
            Get
                Try 
                    Return CType(Me(Me.table用户试题库g3.屏蔽标志Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题库g3""中列""屏蔽标志""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题库g3.屏蔽标志Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日期() As Date
            Get
                Try 
                    Return CType(Me(Me.table用户试题库g3.日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题库g3""中列""日期""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题库g3.日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 试题资料() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题库g3.试题资料Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题库g3""中列""试题资料""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题库g3.试题资料Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 知识点OneselfID() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题库g3.知识点OneselfIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题库g3""中列""知识点OneselfID""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题库g3.知识点OneselfIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 状态() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题库g3.状态Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题库g3""中列""状态""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题库g3.状态Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 是否免费() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题库g3.是否免费Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题库g3""中列""是否免费""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题库g3.是否免费Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 出售价格() As Integer
            Get
                Try 
                    Return CType(Me(Me.table用户试题库g3.出售价格Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题库g3""中列""出售价格""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题库g3.出售价格Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 文理() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题库g3.文理Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题库g3""中列""文理""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题库g3.文理Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is试题分类OneselfIDNull() As Boolean
            Return Me.IsNull(Me.table用户试题库g3.试题分类OneselfIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set试题分类OneselfIDNull()
            Me(Me.table用户试题库g3.试题分类OneselfIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is添加人OneselfIDNull() As Boolean
            Return Me.IsNull(Me.table用户试题库g3.添加人OneselfIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set添加人OneselfIDNull()
            Me(Me.table用户试题库g3.添加人OneselfIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is题型Null() As Boolean
            Return Me.IsNull(Me.table用户试题库g3.题型Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set题型Null()
            Me(Me.table用户试题库g3.题型Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is难度Null() As Boolean
            Return Me.IsNull(Me.table用户试题库g3.难度Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set难度Null()
            Me(Me.table用户试题库g3.难度Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is适用级别Null() As Boolean
            Return Me.IsNull(Me.table用户试题库g3.适用级别Column)
        End Function
        
    End Class
    
End Class
