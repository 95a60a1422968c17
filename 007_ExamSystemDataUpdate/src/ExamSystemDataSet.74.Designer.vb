Option Strict Off
Option Explicit On

Partial Public Class ExamSystemDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 用户试题参考答案c1Row
        Inherits Global.System.Data.DataRow
        
        Private table用户试题参考答案c1 As 用户试题参考答案c1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 编号() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c1.编号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题参考答案c1""中列""编号""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c1.编号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 用户答案() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c1.用户答案Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题参考答案c1""中列""用户答案""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c1.用户答案Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 用户分析() As Byte()
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c1.用户分析Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题参考答案c1""中列""用户分析""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c1.用户分析Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 用户分析文件名() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c1.用户分析文件名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题参考答案c1""中列""用户分析文件名""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c1.用户分析文件名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 用户分析文件类型() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c1.用户分析文件类型Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题参考答案c1""中列""用户分析文件类型""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c1.用户分析文件类型Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 用户答题日期() As Date
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c1.用户答题日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题参考答案c1""中列""用户答题日期""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c1.用户答题日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 参考答案() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c1.参考答案Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题参考答案c1""中列""参考答案""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c1.参考答案Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 答案关键字() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c1.答案关键字Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题参考答案c1""中列""答案关键字""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c1.答案关键字Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 正确得分比() As Integer
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c1.正确得分比Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题参考答案c1""中列""正确得分比""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c1.正确得分比Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 分数() As Double
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c1.分数Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题参考答案c1""中列""分数""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c1.分数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 分析() As Byte()
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c1.分析Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题参考答案c1""中列""分析""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c1.分析Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 分析文件名() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c1.分析文件名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题参考答案c1""中列""分析文件名""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c1.分析文件名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 分析文件类型() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c1.分析文件类型Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题参考答案c1""中列""分析文件类型""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c1.分析文件类型Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 知识点OneselfID() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c1.知识点OneselfIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题参考答案c1""中列""知识点OneselfID""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c1.知识点OneselfIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 得分() As Double
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c1.得分Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题参考答案c1""中列""得分""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c1.得分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日期() As Date
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c1.日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题参考答案c1""中列""日期""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c1.日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 审核() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c1.审核Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题参考答案c1""中列""审核""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c1.审核Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 审核用户OneselfID() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c1.审核用户OneselfIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题参考答案c1""中列""审核用户OneselfID""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c1.审核用户OneselfIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 审核用户() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c1.审核用户Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题参考答案c1""中列""审核用户""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c1.审核用户Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 审核姓名() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c1.审核姓名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题参考答案c1""中列""审核姓名""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c1.审核姓名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 审核日期() As Date
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c1.审核日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题参考答案c1""中列""审核日期""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c1.审核日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 添加OneselfID() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c1.添加OneselfIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题参考答案c1""中列""添加OneselfID""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c1.添加OneselfIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 添加用户() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c1.添加用户Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题参考答案c1""中列""添加用户""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c1.添加用户Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 添加姓名() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c1.添加姓名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题参考答案c1""中列""添加姓名""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c1.添加姓名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 添加日期() As Date
            Get
                Try 
                    Return CType(Me(Me.table用户试题参考答案c1.添加日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题参考答案c1""中列""添加日期""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题参考答案c1.添加日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is试题OneselfIDNull() As Boolean
            Return Me.IsNull(Me.table用户试题参考答案c1.试题OneselfIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set试题OneselfIDNull()
            Me(Me.table用户试题参考答案c1.试题OneselfIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is编号Null() As Boolean
            Return Me.IsNull(Me.table用户试题参考答案c1.编号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set编号Null()
            Me(Me.table用户试题参考答案c1.编号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is用户答案Null() As Boolean
            Return Me.IsNull(Me.table用户试题参考答案c1.用户答案Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set用户答案Null()
            Me(Me.table用户试题参考答案c1.用户答案Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is用户分析Null() As Boolean
            Return Me.IsNull(Me.table用户试题参考答案c1.用户分析Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set用户分析Null()
            Me(Me.table用户试题参考答案c1.用户分析Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is用户分析文件名Null() As Boolean
            Return Me.IsNull(Me.table用户试题参考答案c1.用户分析文件名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set用户分析文件名Null()
            Me(Me.table用户试题参考答案c1.用户分析文件名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is用户分析文件类型Null() As Boolean
            Return Me.IsNull(Me.table用户试题参考答案c1.用户分析文件类型Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set用户分析文件类型Null()
            Me(Me.table用户试题参考答案c1.用户分析文件类型Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is用户答题日期Null() As Boolean
            Return Me.IsNull(Me.table用户试题参考答案c1.用户答题日期Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set用户答题日期Null()
            Me(Me.table用户试题参考答案c1.用户答题日期Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is参考答案Null() As Boolean
            Return Me.IsNull(Me.table用户试题参考答案c1.参考答案Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set参考答案Null()
            Me(Me.table用户试题参考答案c1.参考答案Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is答案关键字Null() As Boolean
            Return Me.IsNull(Me.table用户试题参考答案c1.答案关键字Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set答案关键字Null()
            Me(Me.table用户试题参考答案c1.答案关键字Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is正确得分比Null() As Boolean
            Return Me.IsNull(Me.table用户试题参考答案c1.正确得分比Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set正确得分比Null()
            Me(Me.table用户试题参考答案c1.正确得分比Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is分数Null() As Boolean
            Return Me.IsNull(Me.table用户试题参考答案c1.分数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set分数Null()
            Me(Me.table用户试题参考答案c1.分数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is分析Null() As Boolean
            Return Me.IsNull(Me.table用户试题参考答案c1.分析Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set分析Null()
            Me(Me.table用户试题参考答案c1.分析Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is分析文件名Null() As Boolean
            Return Me.IsNull(Me.table用户试题参考答案c1.分析文件名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set分析文件名Null()
            Me(Me.table用户试题参考答案c1.分析文件名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is分析文件类型Null() As Boolean
            Return Me.IsNull(Me.table用户试题参考答案c1.分析文件类型Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set分析文件类型Null()
            Me(Me.table用户试题参考答案c1.分析文件类型Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is知识点OneselfIDNull() As Boolean
            Return Me.IsNull(Me.table用户试题参考答案c1.知识点OneselfIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set知识点OneselfIDNull()
            Me(Me.table用户试题参考答案c1.知识点OneselfIDColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
