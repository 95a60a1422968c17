Option Strict Off
Option Explicit On

Partial Public Class ExamSystemDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Email发件信息Row
        Inherits Global.System.Data.DataRow
        
        Private tableEmail发件信息 As Email发件信息DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set密码Null()
            Me(Me.tableEmail发件信息.密码Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IssmtpNull() As Boolean
            Return Me.IsNull(Me.tableEmail发件信息.smtpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetsmtpNull()
            Me(Me.tableEmail发件信息.smtpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPop3Null() As Boolean
            Return Me.IsNull(Me.tableEmail发件信息.Pop3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPop3Null()
            Me(Me.tableEmail发件信息.Pop3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsportNull() As Boolean
            Return Me.IsNull(Me.tableEmail发件信息.portColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetportNull()
            Me(Me.tableEmail发件信息.portColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named Data-Row class for a real table in storage.
    '''</summary>
    Public Class 用户分类Row
        Inherits Global.System.Data.DataRow
        
        Private table用户分类 As 用户分类DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table用户分类 = CType(Me.Table,用户分类DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OneselfID() As String
            Get
                Return CType(Me(Me.table用户分类.OneselfIDColumn),String)
            End Get
            Set
                Me(Me.table用户分类.OneselfIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 分类() As String
            Get
                Try 
                    Return CType(Me(Me.table用户分类.分类Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““用户分类””中列““分类””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户分类.分类Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 类别() As String
            Get
                Try 
                    Return CType(Me(Me.table用户分类.类别Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““用户分类””中列““类别””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户分类.类别Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FatherID() As String
            Get
                Try 
                    Return CType(Me(Me.table用户分类.FatherIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““用户分类””中列““FatherID””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户分类.FatherIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 用户OneselfID() As String
            Get
                Try 
                    Return CType(Me(Me.table用户分类.用户OneselfIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““用户分类””中列““用户OneselfID””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户分类.用户OneselfIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is分类Null() As Boolean
            Return Me.IsNull(Me.table用户分类.分类Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set分类Null()
            Me(Me.table用户分类.分类Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is类别Null() As Boolean
            Return Me.IsNull(Me.table用户分类.类别Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set类别Null()
            Me(Me.table用户分类.类别Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFatherIDNull() As Boolean
            Return Me.IsNull(Me.table用户分类.FatherIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFatherIDNull()
            Me(Me.table用户分类.FatherIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is用户OneselfIDNull() As Boolean
            Return Me.IsNull(Me.table用户分类.用户OneselfIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set用户OneselfIDNull()
            Me(Me.table用户分类.用户OneselfIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named Data-Row class for a real table in storage.
    '''</summary>
    Partial Public Class 用户试题参考答案c7Row
        Inherits Global.System.Data.DataRow
        
        Private table用户试题参考答案c7 As 用户试题参考答案c7DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table用户试题参考答案c7 = CType(Me.Table,用户试题参考答案c7DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OneselfID() As String
            Get
                Return CType(Me(Me.table用户试题参考答案c7.OneselfIDColumn),String)
            End Get
            Set
                Me(Me.table用户试题参考答案c7.OneselfIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 试题OneselfID() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c7.试题OneselfIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““用户试题参考答案c7””中列““试题OneselfID””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c7.试题OneselfIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 编号() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c7.编号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““用户试题参考答案c7””中列““编号””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c7.编号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 用户答案() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c7.用户答案Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““用户试题参考答案c7””中列““用户答案””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c7.用户答案Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 用户分析() As Byte()
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c7.用户分析Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““用户试题参考答案c7””中列““用户分析””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c7.用户分析Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 用户分析文件名() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c7.用户分析文件名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““用户试题参考答案c7””中列““用户分析文件名””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c7.用户分析文件名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 用户分析文件类型() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c7.用户分析文件类型Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““用户试题参考答案c7””中列““用户分析文件类型””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c7.用户分析文件类型Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 用户答题日期() As Date
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c7.用户答题日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““用户试题参考答案c7””中列““用户答题日期””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c7.用户答题日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 参考答案() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c7.参考答案Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““用户试题参考答案c7””中列““参考答案””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c7.参考答案Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 答案关键字() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c7.答案关键字Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““用户试题参考答案c7””中列““答案关键字””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c7.答案关键字Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 正确得分比() As Integer
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c7.正确得分比Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““用户试题参考答案c7””中列““正确得分比””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c7.正确得分比Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 分数() As Double
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c7.分数Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““用户试题参考答案c7””中列““分数””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c7.分数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 分析() As Byte()
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c7.分析Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““用户试题参考答案c7””中列““分析””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c7.分析Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 分析文件名() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c7.分析文件名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““用户试题参考答案c7””中列““分析文件名””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c7.分析文件名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 分析文件类型() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c7.分析文件类型Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““用户试题参考答案c7””中列““分析文件类型””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c7.分析文件类型Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 知识点OneselfID() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c7.知识点OneselfIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““用户试题参考答案c7””中列““知识点OneselfID””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c7.知识点OneselfIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 得分() As Double
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c7.得分Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““用户试题参考答案c7””中列““得分””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c7.得分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日期() As Date
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c7.日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““用户试题参考答案c7””中列““日期””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c7.日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 审核() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c7.审核Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““用户试题参考答案c7””中列““审核””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c7.审核Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 审核用户OneselfID() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c7.审核用户OneselfIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““用户试题参考答案c7””中列““审核用户OneselfID””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c7.审核用户OneselfIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 审核用户() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c7.审核用户Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““用户试题参考答案c7””中列““审核用户””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c7.审核用户Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 审核姓名() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c7.审核姓名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““用户试题参考答案c7””中列““审核姓名””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c7.审核姓名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 审核日期() As Date
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c7.审核日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““用户试题参考答案c7””中列““审核日期””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c7.审核日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 添加OneselfID() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c7.添加OneselfIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““用户试题参考答案c7””中列““添加OneselfID””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c7.添加OneselfIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 添加用户() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c7.添加用户Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““用户试题参考答案c7””中列““添加用户””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c7.添加用户Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 添加姓名() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c7.添加姓名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表““用户试题参考答案c7””中列““添加姓名””的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c7.添加姓名Column) = value
            End Set
        End Property
        
    End Class
    
End Class
