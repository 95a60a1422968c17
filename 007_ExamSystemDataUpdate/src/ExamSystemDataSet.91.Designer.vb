Option Strict Off
Option Explicit On

Partial Public Class ExamSystemDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 用户试题难度Row
        Inherits Global.System.Data.DataRow
        
        Private table用户试题难度 As 用户试题难度DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is审核姓名Null() As Boolean
            Return Me.IsNull(Me.table用户试题难度.审核姓名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set审核姓名Null()
            Me(Me.table用户试题难度.审核姓名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is审核日期Null() As Boolean
            Return Me.IsNull(Me.table用户试题难度.审核日期Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set审核日期Null()
            Me(Me.table用户试题难度.审核日期Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is添加OneselfIDNull() As Boolean
            Return Me.IsNull(Me.table用户试题难度.添加OneselfIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set添加OneselfIDNull()
            Me(Me.table用户试题难度.添加OneselfIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is添加用户Null() As Boolean
            Return Me.IsNull(Me.table用户试题难度.添加用户Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set添加用户Null()
            Me(Me.table用户试题难度.添加用户Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is添加姓名Null() As Boolean
            Return Me.IsNull(Me.table用户试题难度.添加姓名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set添加姓名Null()
            Me(Me.table用户试题难度.添加姓名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is添加日期Null() As Boolean
            Return Me.IsNull(Me.table用户试题难度.添加日期Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set添加日期Null()
            Me(Me.table用户试题难度.添加日期Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is排序Null() As Boolean
            Return Me.IsNull(Me.table用户试题难度.排序Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set排序Null()
            Me(Me.table用户试题难度.排序Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class 用户所试题属试卷名Row
        Inherits Global.System.Data.DataRow
        
        Private table用户所试题属试卷名 As 用户所试题属试卷名DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table用户所试题属试卷名 = CType(Me.Table,用户所试题属试卷名DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property oneselfID() As String
            Get
                Return CType(Me(Me.table用户所试题属试卷名.oneselfIDColumn),String)
            End Get
            Set
                Me(Me.table用户所试题属试卷名.oneselfIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 试题分类oneselfID() As String
            Get
                Try 
                    Return CType(Me(Me.table用户所试题属试卷名.试题分类oneselfIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户所试题属试卷名""中列""试题分类oneselfID""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户所试题属试卷名.试题分类oneselfIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 所属试卷名() As String
            Get
                Try 
                    Return CType(Me(Me.table用户所试题属试卷名.所属试卷名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户所试题属试卷名""中列""所属试卷名""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户所试题属试卷名.所属试卷名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 审核() As String
            Get
                Try 
                    Return CType(Me(Me.table用户所试题属试卷名.审核Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户所试题属试卷名""中列""审核""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户所试题属试卷名.审核Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 审核用户OneselfID() As String
            Get
                Try 
                    Return CType(Me(Me.table用户所试题属试卷名.审核用户OneselfIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户所试题属试卷名""中列""审核用户OneselfID""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户所试题属试卷名.审核用户OneselfIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 审核用户() As String
            Get
                Try 
                    Return CType(Me(Me.table用户所试题属试卷名.审核用户Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户所试题属试卷名""中列""审核用户""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户所试题属试卷名.审核用户Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 审核姓名() As String
            Get
                Try 
                    Return CType(Me(Me.table用户所试题属试卷名.审核姓名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户所试题属试卷名""中列""审核姓名""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户所试题属试卷名.审核姓名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 审核日期() As Date
            Get
                Try 
                    Return CType(Me(Me.table用户所试题属试卷名.审核日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户所试题属试卷名""中列""审核日期""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户所试题属试卷名.审核日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 添加OneselfID() As String
            Get
                Try 
                    Return CType(Me(Me.table用户所试题属试卷名.添加OneselfIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户所试题属试卷名""中列""添加OneselfID""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户所试题属试卷名.添加OneselfIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 添加用户() As String
            Get
                Try 
                    Return CType(Me(Me.table用户所试题属试卷名.添加用户Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户所试题属试卷名""中列""添加用户""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户所试题属试卷名.添加用户Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 添加姓名() As String
            Get
                Try 
                    Return CType(Me(Me.table用户所试题属试卷名.添加姓名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户所试题属试卷名""中列""添加姓名""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户所试题属试卷名.添加姓名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 添加日期() As Date
            Get
                Try 
                    Return CType(Me(Me.table用户所试题属试卷名.添加日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户所试题属试卷名""中列""添加日期""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户所试题属试卷名.添加日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 排序() As Integer
            Get
                Try 
                    Return CType(Me(Me.table用户所试题属试卷名.排序Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户所试题属试卷名""中列""排序""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户所试题属试卷名.排序Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is试题分类oneselfIDNull() As Boolean
            Return Me.IsNull(Me.table用户所试题属试卷名.试题分类oneselfIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set试题分类oneselfIDNull()
            Me(Me.table用户所试题属试卷名.试题分类oneselfIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is所属试卷名Null() As Boolean
            Return Me.IsNull(Me.table用户所试题属试卷名.所属试卷名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set所属试卷名Null()
            Me(Me.table用户所试题属试卷名.所属试卷名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is审核Null() As Boolean
            Return Me.IsNull(Me.table用户所试题属试卷名.审核Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set审核Null()
            Me(Me.table用户所试题属试卷名.审核Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is审核用户OneselfIDNull() As Boolean
            Return Me.IsNull(Me.table用户所试题属试卷名.审核用户OneselfIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set审核用户OneselfIDNull()
            Me(Me.table用户所试题属试卷名.审核用户OneselfIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is审核用户Null() As Boolean
            Return Me.IsNull(Me.table用户所试题属试卷名.审核用户Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set审核用户Null()
            Me(Me.table用户所试题属试卷名.审核用户Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is审核姓名Null() As Boolean
            Return Me.IsNull(Me.table用户所试题属试卷名.审核姓名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set审核姓名Null()
            Me(Me.table用户所试题属试卷名.审核姓名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is审核日期Null() As Boolean
            Return Me.IsNull(Me.table用户所试题属试卷名.审核日期Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set审核日期Null()
            Me(Me.table用户所试题属试卷名.审核日期Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is添加OneselfIDNull() As Boolean
            Return Me.IsNull(Me.table用户所试题属试卷名.添加OneselfIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set添加OneselfIDNull()
            Me(Me.table用户所试题属试卷名.添加OneselfIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is添加用户Null() As Boolean
            Return Me.IsNull(Me.table用户所试题属试卷名.添加用户Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set添加用户Null()
            Me(Me.table用户所试题属试卷名.添加用户Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is添加姓名Null() As Boolean
            Return Me.IsNull(Me.table用户所试题属试卷名.添加姓名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set添加姓名Null()
            Me(Me.table用户所试题属试卷名.添加姓名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is添加日期Null() As Boolean
            Return Me.IsNull(Me.table用户所试题属试卷名.添加日期Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set添加日期Null()
            Me(Me.table用户所试题属试卷名.添加日期Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is排序Null() As Boolean
            Return Me.IsNull(Me.table用户所试题属试卷名.排序Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set排序Null()
            Me(Me.table用户所试题属试卷名.排序Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 用户题型Row
        Inherits Global.System.Data.DataRow
        
        Private table用户题型 As 用户题型DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table用户题型 = CType(Me.Table,用户题型DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OneSelfID() As String
            Get
                Return CType(Me(Me.table用户题型.OneSelfIDColumn),String)
            End Get
            Set
                Me(Me.table用户题型.OneSelfIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 题型() As String
            Get
                Try 
                    Return CType(Me(Me.table用户题型.题型Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户题型""中列""题型""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户题型.题型Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 审核() As String
            Get
                Try 
                    Return CType(Me(Me.table用户题型.审核Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户题型""中列""审核""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户题型.审核Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 审核用户OneselfID() As String
            Get
                Try 
                    Return CType(Me(Me.table用户题型.审核用户OneselfIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户题型""中列""审核用户OneselfID""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户题型.审核用户OneselfIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 审核用户() As String
            Get
                Try 
                    Return CType(Me(Me.table用户题型.审核用户Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户题型""中列""审核用户""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户题型.审核用户Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 审核姓名() As String
            Get
                Try 
                    Return CType(Me(Me.table用户题型.审核姓名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户题型""中列""审核姓名""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户题型.审核姓名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 审核日期() As Date
            Get
                Try 
                    Return CType(Me(Me.table用户题型.审核日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户题型""中列""审核日期""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户题型.审核日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 添加OneselfID() As String
            Get
                Try 
                    Return CType(Me(Me.table用户题型.添加OneselfIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""用户题型""中列""添加OneselfID""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table用户题型.添加OneselfIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
