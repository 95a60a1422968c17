Option Strict Off
Option Explicit On

Partial Public Class ExamSystemDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 用户试题错误表Row
        Inherits Global.System.Data.DataRow
        
        Private table用户试题错误表 As 用户试题错误表DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 试题OneselfID() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题错误表.试题OneselfIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题错误表""中列""试题OneselfID""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题错误表.试题OneselfIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 试卷名称() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题错误表.试卷名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题错误表""中列""试卷名称""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题错误表.试卷名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 试题名称() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题错误表.试题名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题错误表""中列""试题名称""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题错误表.试题名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 提交原因() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题错误表.提交原因Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题错误表""中列""提交原因""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题错误表.提交原因Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 演试过程() As Byte()
            Get
                Try 
                    Return CType(Me(Me.table用户试题错误表.演试过程Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题错误表""中列""演试过程""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题错误表.演试过程Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 审核() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题错误表.审核Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题错误表""中列""审核""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题错误表.审核Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 审核用户OneselfID() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题错误表.审核用户OneselfIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题错误表""中列""审核用户OneselfID""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题错误表.审核用户OneselfIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 审核用户() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题错误表.审核用户Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题错误表""中列""审核用户""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题错误表.审核用户Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 审核姓名() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题错误表.审核姓名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题错误表""中列""审核姓名""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题错误表.审核姓名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 审核日期() As Date
            Get
                Try 
                    Return CType(Me(Me.table用户试题错误表.审核日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题错误表""中列""审核日期""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题错误表.审核日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 添加OneselfID() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题错误表.添加OneselfIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题错误表""中列""添加OneselfID""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题错误表.添加OneselfIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 添加用户() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题错误表.添加用户Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题错误表""中列""添加用户""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题错误表.添加用户Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 添加姓名() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题错误表.添加姓名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题错误表""中列""添加姓名""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题错误表.添加姓名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 添加日期() As Date
            Get
                Try 
                    Return CType(Me(Me.table用户试题错误表.添加日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题错误表""中列""添加日期""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题错误表.添加日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 状态() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题错误表.状态Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题错误表""中列""状态""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题错误表.状态Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is试卷OneselfIDNull() As Boolean
            Return Me.IsNull(Me.table用户试题错误表.试卷OneselfIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set试卷OneselfIDNull()
            Me(Me.table用户试题错误表.试卷OneselfIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is试题OneselfIDNull() As Boolean
            Return Me.IsNull(Me.table用户试题错误表.试题OneselfIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set试题OneselfIDNull()
            Me(Me.table用户试题错误表.试题OneselfIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is试卷名称Null() As Boolean
            Return Me.IsNull(Me.table用户试题错误表.试卷名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set试卷名称Null()
            Me(Me.table用户试题错误表.试卷名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is试题名称Null() As Boolean
            Return Me.IsNull(Me.table用户试题错误表.试题名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set试题名称Null()
            Me(Me.table用户试题错误表.试题名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is提交原因Null() As Boolean
            Return Me.IsNull(Me.table用户试题错误表.提交原因Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set提交原因Null()
            Me(Me.table用户试题错误表.提交原因Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is演试过程Null() As Boolean
            Return Me.IsNull(Me.table用户试题错误表.演试过程Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set演试过程Null()
            Me(Me.table用户试题错误表.演试过程Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is审核Null() As Boolean
            Return Me.IsNull(Me.table用户试题错误表.审核Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set审核Null()
            Me(Me.table用户试题错误表.审核Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is审核用户OneselfIDNull() As Boolean
            Return Me.IsNull(Me.table用户试题错误表.审核用户OneselfIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set审核用户OneselfIDNull()
            Me(Me.table用户试题错误表.审核用户OneselfIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is审核用户Null() As Boolean
            Return Me.IsNull(Me.table用户试题错误表.审核用户Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set审核用户Null()
            Me(Me.table用户试题错误表.审核用户Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is审核姓名Null() As Boolean
            Return Me.IsNull(Me.table用户试题错误表.审核姓名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set审核姓名Null()
            Me(Me.table用户试题错误表.审核姓名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is审核日期Null() As Boolean
            Return Me.IsNull(Me.table用户试题错误表.审核日期Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set审核日期Null()
            Me(Me.table用户试题错误表.审核日期Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is添加OneselfIDNull() As Boolean
            Return Me.IsNull(Me.table用户试题错误表.添加OneselfIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set添加OneselfIDNull()
            Me(Me.table用户试题错误表.添加OneselfIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is添加用户Null() As Boolean
            Return Me.IsNull(Me.table用户试题错误表.添加用户Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set添加用户Null()
            Me(Me.table用户试题错误表.添加用户Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is添加姓名Null() As Boolean
            Return Me.IsNull(Me.table用户试题错误表.添加姓名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set添加姓名Null()
            Me(Me.table用户试题错误表.添加姓名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is添加日期Null() As Boolean
            Return Me.IsNull(Me.table用户试题错误表.添加日期Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set添加日期Null()
            Me(Me.table用户试题错误表.添加日期Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is状态Null() As Boolean
            Return Me.IsNull(Me.table用户试题错误表.状态Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set状态Null()
            Me(Me.table用户试题错误表.状态Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 用户试题分类Row
        Inherits Global.System.Data.DataRow
        
        Private table用户试题分类 As 用户试题分类DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table用户试题分类 = CType(Me.Table,用户试题分类DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OneselfID() As String
            Get
                Return CType(Me(Me.table用户试题分类.OneselfIDColumn),String)
            End Get
            Set
                Me(Me.table用户试题分类.OneselfIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 名称() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题分类.名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题分类""中列""名称""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题分类.名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 备注() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题分类.备注Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题分类""中列""备注""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题分类.备注Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FatherID() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题分类.FatherIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题分类""中列""FatherID""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题分类.FatherIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 排序() As Integer
            Get
                Try 
                    Return CType(Me(Me.table用户试题分类.排序Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题分类""中列""排序""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题分类.排序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 日期() As Date
            Get
                Try 
                    Return CType(Me(Me.table用户试题分类.日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题分类""中列""日期""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题分类.日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 状态() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题分类.状态Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题分类""中列""状态""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题分类.状态Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 试题资料() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题分类.试题资料Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题分类""中列""试题资料""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题分类.试题资料Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 对应试题库() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题分类.对应试题库Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题分类""中列""对应试题库""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题分类.对应试题库Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 对答案库() As String
            Get
                Try 
                    Return CType(Me(Me.table用户试题分类.对答案库Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户试题分类""中列""对答案库""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户试题分类.对答案库Column) = value
            End Set
        End Property
        
    End Class
    
End Class
