Imports System.Data.SqlServerCe
Imports System.Reflection
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports ExamSystem.DataUpdate
Imports ExamSystem.EXamUser
Imports ExamSystem.Function
Imports ExamSystem.Variables

''' <summary>
''' A signed-in user's machine: a local database made from the shipped Examsystem.sql (batch by batch,
''' as 设置数据库地址 runs it) over the SQL Server Compact stand-in, the TableAdapters pointed at it
''' through SetCliConnString, the temp folders of ExamSystemConnUser, and WinRAR (the stand-in) named
''' in the registry as 006's WinRar looks it up.
''' </summary>
Public Class LocalExamSystem
    Implements IDisposable

    Public ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "examuser" & Guid.NewGuid().ToString("N"))
    Public ReadOnly User As New ExamSystemConnUser
    Private ReadOnly Conn As String

    Public Sub New()
        Directory.CreateDirectory(Dir)
        Call New SqlCeEngine("Data Source =" & Dir & "\ExamSystem.sdf").CreateDatabase()
        Conn = "Data Source=" & Dir & "\ExamSystem.sdf;Persist Security Info=True;Max Database Size=2047"
        For Each Batch As String In Replace(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Examsystem.sql")), "GO", "& ").Split("&"c)
            If Batch.Replace(" ", "").Length > 0 Then Run(Batch)
        Next
        SetCliConnString.Connstring(Conn)
        Dim Root As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do Until File.Exists(Path.Combine(Root.FullName, "stubs", "WinRAR", "WinRAR"))
            Root = Root.Parent
        Loop
        Using Key As RegistryKey = Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\App Paths\WinRAR.exe")
            Key.SetValue("", Path.Combine(Root.FullName, "stubs", "WinRAR", "WinRAR"))
        End Using
        With User
            .LocalConnectionString = Conn
            .OneselfID = "U1"
            .用户名 = "zhangsan"
            .用户表 = New DataTable("用户表")
            .用户表.Columns.Add("OneselfID")
            .用户表.Columns.Add("用户名")
            .用户表.Columns.Add("姓名")
            .用户表.Columns.Add("权限")
            .用户表.Rows.Add("U1", "zhangsan", "张三", "0")
            .RarTemp = Temp("rar") : .OfficeFileTemp = Temp("office") : .HtmlTemp = Temp("html")
            .RarZsdTemp = Temp("rarzsd") : .OfficeFileZsdTemp = Temp("officezsd") : .HtmlZsdTemp = Temp("htmlzsd")
        End With
    End Sub

    Private Function Temp(ByVal Name As String) As String
        Temp = Path.Combine(Dir, Name) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(Temp)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(Dir, True)
    End Sub

    ''' <summary>Runs Sql with @p0, @p1 … bound to Values.</summary>
    Public Sub Run(ByVal Sql As String, ByVal ParamArray Values As Object())
        Command(Sql, Values, Sub(c) c.ExecuteNonQuery())
    End Sub

    Public Function Scalar(ByVal Sql As String, ByVal ParamArray Values As Object()) As Object
        Dim Result As Object = Nothing
        Command(Sql, Values, Sub(c) Result = c.ExecuteScalar())
        Return Result
    End Function

    Public Function Table(ByVal Sql As String, ByVal ParamArray Values As Object()) As DataTable
        Dim Result As New DataTable
        Command(Sql, Values, Sub(c) Call New SqlCeDataAdapter(c).Fill(Result))
        Return Result
    End Function

    Private Sub Command(ByVal Sql As String, ByVal Values As Object(), ByVal Use As Action(Of SqlCeCommand))
        Using Con As New SqlCeConnection(Conn)
            Con.Open()
            Dim Cmd As New SqlCeCommand(Sql, Con)
            For i As Integer = 0 To Values.Length - 1
                Cmd.Parameters.AddWithValue("@p" & i, Values(i))
            Next
            Use(Cmd)
        End Using
    End Sub

    ''' <summary>A document holding Text, packed by 006's WinRar from OfficeTemp as the forms that save
    ''' documents pack it (archive Name.rar, password its name); returns the archive's bytes.</summary>
    Public Function Pack(ByVal RarTemp As String, ByVal OfficeTemp As String, ByVal Name As String, ByVal Text As String) As Byte()
        File.WriteAllText(OfficeTemp & Name & ".doc", Text)
        Dim Archive As String = New WinRar().WrarCompression(RarTemp, OfficeTemp, OfficeTemp & Name & ".doc")
        Pack = File.ReadAllBytes(RarTemp & Archive)
        File.Delete(RarTemp & Archive)
    End Function

    ''' <summary>A question or knowledge point of a question table, with its packed document.</summary>
    Public Sub AddQuestion(ByVal Table As String, ByVal OneselfID As String, ByVal 分类 As String, ByVal 标题 As String, ByVal 资料 As String, ByVal Document As Byte())
        Run("INSERT INTO [" & Table & "] ([OneselfID],[试题分类OneselfID],[标题],[试题资料],[文理],[文件名],[文件名类型],[试题内容]) VALUES (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7)",
            OneselfID, 分类, 标题, 资料, "理", OneselfID & ".rar", "DOC文档", Document)
    End Sub
End Class

''' <summary>Drives shown forms the way a user does: buttons, tree nodes, grid rows, message boxes.</summary>
Friend Module FormDriver

    ''' <summary>The form's control Name (its designer field, as not every designer sets Name).</summary>
    Public Function Find(Of T As Control)(ByVal Owner As Control, ByVal Name As String) As T
        Return DirectCast(Owner.GetType.GetProperty(Name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Owner), T)
    End Function

    Public Sub Click(ByVal Owner As Control, ByVal Name As String)
        Find(Of Button)(Owner, Name).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks the grid's row Index in its first visible column.</summary>
    Public Sub ClickRow(ByVal Grid As DataGridView, ByVal Index As Integer)
        Application.DoEvents()
        Dim Column As DataGridViewColumn = Grid.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.Visible)
        Dim Cell As Drawing.Rectangle = Grid.GetCellDisplayRectangle(Column.Index, Index, False)
        Dim Args As New MouseEventArgs(MouseButtons.Left, 1, Cell.X + Cell.Width \ 2, Cell.Y + Cell.Height \ 2, 0)
        Grid.GetType.GetMethod("OnMouseDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Grid, {Args})
        Grid.GetType.GetMethod("OnMouseUp", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Grid, {Args})
        Application.DoEvents()
    End Sub

    ''' <summary>Activates the tree's node with this text (as a click on it does).</summary>
    Public Function Activate(ByVal Tree As TreeView, ByVal Text As String) As TreeNode
        Activate = Nodes(Tree.Nodes).First(Function(n) n.Text = Text)
        Tree.SelectedNode = Activate
        Application.DoEvents()
    End Function

    Private Function Nodes(ByVal List As TreeNodeCollection) As IEnumerable(Of TreeNode)
        Return List.Cast(Of TreeNode).SelectMany(Function(n) {n}.Concat(Nodes(n.Nodes)))
    End Function

    Public Function RowCount(ByVal Grid As DataGridView) As Integer
        Return Grid.Rows.Count
    End Function

    ''' <summary>Pumps messages until Done or 60 seconds.</summary>
    Public Sub Until(ByVal Done As Func(Of Boolean))
        Dim Limit As Date = Now.AddSeconds(60)
        Do Until Done() OrElse Now > Limit
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>Runs Job, answering each message box (on any thread) with OK and handing each modal
    ''' dialog it opens to Act; returns the boxes' texts in order (Mono's message box form keeps its
    ''' text in msgbox_text).</summary>
    Public Function Answering(ByVal Job As Action, Optional ByVal Act As Action(Of Form) = Nothing) As List(Of String)
        Dim Shown As New List(Of String), Seen As New HashSet(Of Form)
        Using Tick As New Timer With {.Interval = 100}
            AddHandler Tick.Tick, Sub()
                                      For Each Box As Form In Application.OpenForms.Cast(Of Form).ToList
                                          If Not Box.IsHandleCreated OrElse Not Seen.Add(Box) Then Continue For
                                          If Box.GetType.Name = "MessageBoxForm" Then
                                              SyncLock Shown
                                                  Shown.Add(Box.GetType.GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Box))
                                              End SyncLock
                                              Box.BeginInvoke(New MethodInvoker(AddressOf Box.Close))
                                          ElseIf Act IsNot Nothing AndAlso Box.Modal Then
                                              Dim Dialog As Form = Box
                                              Box.BeginInvoke(New MethodInvoker(Sub() Act(Dialog)))
                                          End If
                                      Next
                                  End Sub
            Tick.Start()
            Job()
            Application.DoEvents()
        End Using
        Return Shown
    End Function
End Module

''' <summary>
''' 004's student forms as the program opens them, under Xvfb, on a prepared local database.
''' </summary>
<Collection("Forms")>
Public Class ExamUserTests
    Implements IDisposable, IClassFixture(Of ExamServerFixture)

    Private ReadOnly Local As New LocalExamSystem

    Public Sub New(ByVal Server As ExamServerFixture)
        Local.User.LoginsvcUri = Server.ServiceUri.ToString
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each Open As Form In Application.OpenForms.Cast(Of Form).ToList
            Open.Dispose()
        Next
        Local.Dispose()
    End Sub

    Private Function Show(Of T As Form)(ByVal Frm As T) As T
        Frm.Show()
        Application.DoEvents()
        Return Frm
    End Function

    <Fact>
    Public Sub 知识点_ListsTheCategorysKnowledgePointsOpensOneAndFilesItAsAReviewPoint()
        With Local
            .Run("INSERT INTO [用户试题分类] ([OneselfID],[名称],[FatherID]) VALUES ('CX1001102','数学','CX10011')")
            .Run("INSERT INTO [用户试题分类] ([OneselfID],[名称],[FatherID]) VALUES ('CX100110201','勾股定理','CX1001102')")
            .AddQuestion("用户试题库c1", "K1", "CX100110201", "勾股定理的证明", "资料", .Pack(.User.RarZsdTemp, .User.OfficeFileZsdTemp, "K1", "a2+b2=c2"))
            .AddQuestion("用户试题库c1", "Q1", "CX100110201", "一道试题", "试题", .Pack(.User.RarZsdTemp, .User.OfficeFileZsdTemp, "Q1", "x"))
            .Run("INSERT INTO [用户分类] VALUES ('U1000','数学重点','复习重点','0','U1')")
        End With
        ' as 应用's 数学x1 button opens it
        Dim Frm As 知识点 = Show(New 知识点 With {.ConnstrUserStr = Local.User, .用户试题分类OneselfID = "CX1001102"})
        Activate(Find(Of TreeView)(Frm, "UltraTree"), "勾股定理")
        Dim Grid As DataGridView = Find(Of DataGridView)(Frm, "UltraGrid知识点")
        Assert.Equal(1, RowCount(Grid))
        ClickRow(Grid, 0)
        Assert.Contains("a2+b2=c2", Find(Of Control)(Frm, "AxWebBrowser知识点").Controls(0).Text)

        Dim Shown = Answering(Sub() Click(Frm, "UltraButton加入复习重点"),
                              Sub(Dialog)
                                  Activate(Find(Of TreeView)(Dialog, "UltraTree"), "数学重点")
                                  Click(Dialog, "UltraButton确认")
                              End Sub)
        Assert.Equal({"添加成功!!"}, Shown)
        Dim Saved As DataRow = Local.Table("SELECT * FROM [用户复习重点]").Rows.Cast(Of DataRow).Single
        Assert.Equal({"用户试题库c1", "勾股定理的证明", "K1", "U1000", "U1"}, {Saved("表名"), Saved("标题"), Saved("知识点OneselfID"), Saved("用户分类OneselfID"), Saved("用户OneselfID")})
    End Sub

    ''' <summary>A category 一年级 > 数学 holding paper P1 (grade XX01, questions Q1 and Q2).</summary>
    Private Sub AddPaper()
        Local.Run("INSERT INTO [用户试题分类] ([OneselfID],[名称],[FatherID]) VALUES ('CX10011','一年级','0')")
        Local.Run("INSERT INTO [用户试题分类] ([OneselfID],[名称],[FatherID]) VALUES ('CX1001102','数学','CX10011')")
        Local.Run("INSERT INTO [用户试卷] ([OneselfID],[分类OneselfID],[年级OneselfID],[年级],[试卷名称],[ID列表],[测试时间],[试卷题数]) VALUES ('P1','CX1001102','XX01','一年级','第一单元测试','Q1;Q2',45,2)")
    End Sub

    ''' <summary>试卷信息 in the main window, as 首页's 我要测试 opens it, on the category 一年级 > 数学.</summary>
    Private Function OpenPapers() As 试卷信息
        Dim Main As New Form With {.IsMdiContainer = True}
        Main.Show()
        Dim Frm As 试卷信息 = Show(New 试卷信息 With {.ConnstrUserStr = Local.User, .MdiParent = Main})
        Dim Tree As TreeView = Find(Of TreeView)(Frm, "UltraTree")
        Activate(Tree, "一年级").Expand()
        Activate(Tree, "数学")
        Return Frm
    End Function

    <Fact>
    Public Sub 试卷信息_ListsTheCategorysPapersAndAPapersRanking()
        AddPaper()
        Local.Run("INSERT INTO [用户测试成绩] ([OneselfID],[用户试卷OneselfID],[用户名],[地区],[分数]) VALUES ('S1','P1','lisi','东城区',95)")
        Local.Run("INSERT INTO [用户测试成绩] ([OneselfID],[用户试卷OneselfID],[用户名],[地区],[分数]) VALUES ('S2','P9','wangwu','黄浦区',80)")
        Dim Frm As 试卷信息 = OpenPapers()
        Dim Papers As DataGridView = Find(Of DataGridView)(Frm, "UltraGrid用户试卷")
        Assert.Equal(1, RowCount(Papers))
        ClickRow(Papers, 0)
        Assert.Equal("第一单元测试", Find(Of Control)(Frm, "UltraTextEditor试卷名称").Text)
        Dim Ranking As DataGridView = Find(Of DataGridView)(Frm, "UltraGrid测试排名")
        Assert.Equal(1, RowCount(Ranking))
        Assert.Equal("lisi", Ranking.Rows(0).Cells("用户名").Value)
    End Sub

    <Fact>
    Public Sub 用户测试_StepsThroughThePapersQuestions()
        AddPaper()
        Local.AddQuestion("用户试题库c1", "Q1", "CX100110201", "第一题", "试题", Local.Pack(Local.User.RarTemp, Local.User.OfficeFileTemp, "Q1", "1+1=?"))
        Local.AddQuestion("用户试题库c1", "Q2", "CX100110201", "第二题", "试题", Local.Pack(Local.User.RarTemp, Local.User.OfficeFileTemp, "Q2", "2+2=?"))
        Dim Frm As 试卷信息 = OpenPapers()
        ClickRow(Find(Of DataGridView)(Frm, "UltraGrid用户试卷"), 0)
        Click(Frm, "UltraButton我要测试")
        ' a second click brings the open test forward
        Click(Frm, "UltraButton我要测试")
        Dim Test As 用户测试 = Frm.MdiParent.MdiChildren.OfType(Of 用户测试).Single
        Assert.Equal("第一单元测试", Find(Of Control)(Test, "UltraTextEditor试卷名称").Text)
        Dim Question As Func(Of String) = Function() Find(Of Control)(Test, "AxWebBrowser试题内容").Controls(0).Text
        Click(Test, "UltraButton下一道题")
        Assert.Contains("1+1=?", Question())
        Click(Test, "UltraButton下一道题")
        Assert.Contains("2+2=?", Question())
        Click(Test, "UltraButton上一道题")
        Assert.Contains("1+1=?", Question())
        Assert.Equal({"第一条记录!!"}, Answering(Sub() Click(Test, "UltraButton上一道题")))
        Click(Test, "UltraButton下一道题")
        Assert.Equal({"最后一条记录!!"}, Answering(Sub() Click(Test, "UltraButton下一道题")))
        Assert.Contains("2+2=?", Question())
    End Sub

    <Fact>
    Public Sub 试卷信息_TestsThePickedPaperAfterANodeIsExpanded()
        AddPaper()
        Dim Frm As 试卷信息 = OpenPapers()
        ClickRow(Find(Of DataGridView)(Frm, "UltraGrid用户试卷"), 0)
        Find(Of TreeView)(Frm, "UltraTree").Nodes(0).Nodes(0).Expand()
        Click(Frm, "UltraButton我要测试")
        Dim Test As 用户测试 = Frm.MdiParent.MdiChildren.OfType(Of 用户测试).Single
        Assert.Equal("第一单元测试", Find(Of Control)(Test, "UltraTextEditor试卷名称").Text)
    End Sub

    <Fact>
    Public Sub 用户评测_ShowsAnEvaluationOfThePaper()
        AddPaper()
        Local.Run("INSERT INTO [用户测试评测] ([OneselfID],[用户试卷OneselfID],[试卷名称],[评测内容],[知识点OneselfID]) VALUES ('E1','P1','第一单元测试','计算要细心','K1;K2')")
        Local.Run("INSERT INTO [用户测试评测] ([OneselfID],[用户试卷OneselfID],[试卷名称],[评测内容],[知识点OneselfID]) VALUES ('E2','P9','第二单元测试','书写要工整','K3')")
        Dim Frm As 试卷信息 = OpenPapers()
        ClickRow(Find(Of DataGridView)(Frm, "UltraGrid用户试卷"), 0)
        Click(Frm, "UltraButton我的测评")
        Dim Evaluation As 用户评测 = Frm.MdiParent.MdiChildren.OfType(Of 用户评测).Single
        Dim Grid As DataGridView = Find(Of DataGridView)(Evaluation, "UltraGrid我的评测")
        Assert.Equal(1, RowCount(Grid))
        ClickRow(Grid, 0)
        Assert.Equal("计算要细心", Find(Of Control)(Evaluation, "UltraTextEditor评测内容").Text)
        Assert.True(Find(Of Button)(Evaluation, "UltraButton下一条").Enabled)
    End Sub

    <Fact>
    Public Sub 用户评测_StepsThroughTheEvaluationsKnowledgePoints()
        Local.Run("INSERT INTO [用户测试评测] ([OneselfID],[用户试卷OneselfID],[试卷名称],[评测内容],[知识点OneselfID]) VALUES ('E1','P1','第一单元测试','计算要细心','K1;K2')")
        Local.AddQuestion("用户试题库", "K1", "CX100110201", "勾股定理", "资料", Local.Pack(Local.User.RarZsdTemp, Local.User.OfficeFileZsdTemp, "K1", "a2+b2=c2"))
        Local.AddQuestion("用户试题库", "K2", "CX100110201", "乘法口诀", "资料", Local.Pack(Local.User.RarZsdTemp, Local.User.OfficeFileZsdTemp, "K2", "3x3=9"))
        Dim Evaluation As 用户评测 = Show(New 用户评测 With {.ConnstrUserStr = Local.User})
        ClickRow(Find(Of DataGridView)(Evaluation, "UltraGrid我的评测"), 0)
        Dim Point As Func(Of String) = Function() Find(Of Control)(Evaluation, "AxWebBrowser1").Controls(0).Text
        Click(Evaluation, "UltraButton下一条")
        Assert.Contains("a2+b2=c2", Point())
        Click(Evaluation, "UltraButton下一条")
        Assert.Contains("3x3=9", Point())
        Click(Evaluation, "UltraButton上一条")
        Assert.Contains("a2+b2=c2", Point())
    End Sub

    <Fact>
    Public Sub 用户评测_OpenedFromTheHomeScreenListsAllEvaluations()
        Local.Run("INSERT INTO [用户测试评测] ([OneselfID],[用户试卷OneselfID],[评测内容]) VALUES ('E1','P1','计算要细心')")
        Local.Run("INSERT INTO [用户测试评测] ([OneselfID],[用户试卷OneselfID],[评测内容]) VALUES ('E2','P9','书写要工整')")
        ' 首页's 我的测评 sets no paper
        Dim Evaluation As 用户评测 = Show(New 用户评测 With {.ConnstrUserStr = Local.User})
        Assert.Equal(2, RowCount(Find(Of DataGridView)(Evaluation, "UltraGrid我的评测")))
    End Sub

    ''' <summary>The user's 复习重点 category 数学重点 holding R1, which points at knowledge point K1.</summary>
    Private Sub AddReviewPoint()
        Local.Run("INSERT INTO [用户分类] VALUES ('U1000','数学重点','复习重点','0','U1')")
        Local.AddQuestion("用户试题库c1", "K1", "CX100110201", "勾股定理的证明", "资料", Local.Pack(Local.User.RarZsdTemp, Local.User.OfficeFileZsdTemp, "K1", "a2+b2=c2"))
        Local.Run("INSERT INTO [用户复习重点] ([OneselfID],[用户OneselfID],[用户分类OneselfID],[表名],[标题],[知识点OneselfID]) VALUES ('R1','U1','U1000','用户试题库c1','勾股定理的证明','K1')")
    End Sub

    <Fact>
    Public Sub 复习重点_OpensTheDocumentOfAFiledPoint()
        AddReviewPoint()
        Dim Frm As 复习重点 = Show(New 复习重点 With {.ConnstrUserStr = Local.User})
        Activate(Find(Of TreeView)(Frm, "UltraTree"), "数学重点")
        Dim Grid As DataGridView = Find(Of DataGridView)(Frm, "UltraGrid复习重点")
        Assert.Equal(1, RowCount(Grid))
        ClickRow(Grid, 0)
        Assert.Contains("a2+b2=c2", Find(Of Control)(Frm, "AxWebBrowser知识点").Controls(0).Text)
        ' the point's 文理 is 理
        Assert.Equal(2, Find(Of Infragistics.Win.UltraWinEditors.UltraOptionSet)(Frm, "UltraOptionSet文理").ValueList.SelectedIndex)
    End Sub

    <Fact>
    Public Sub 复习重点_DeletedPointIsGoneAfterSave()
        AddReviewPoint()
        Dim Frm As 复习重点 = Show(New 复习重点 With {.ConnstrUserStr = Local.User})
        Activate(Find(Of TreeView)(Frm, "UltraTree"), "数学重点")
        Dim Grid As DataGridView = Find(Of DataGridView)(Frm, "UltraGrid复习重点")
        ClickRow(Grid, 0)
        Click(Frm, "UltraButton删除重点")
        Assert.Equal({"更新完毕!!"}, Answering(Sub() Click(Frm, "UltraButton保存")))
        Assert.Equal(0, RowCount(Grid))
        Assert.Equal(0, CInt(Local.Scalar("SELECT COUNT(*) FROM [用户复习重点]")))
    End Sub

    <Fact>
    Public Sub 用户分类管理_AddsANamedSubcategoryAndSavesItOnExit()
        Local.Run("INSERT INTO [用户分类] VALUES ('U1000','我的分类','复习重点','0','U1')")
        Dim Frm As 用户分类管理 = Show(New 用户分类管理 With {.ConnstrUserStr = Local.User})
        Dim Tree As TreeView = Find(Of TreeView)(Frm, "UltraTree")
        Dim Root As TreeNode = Activate(Tree, "我的分类")
        Click(Frm, "UltraButton新建下级")
        Root.Expand()
        Activate(Tree, "新分类")
        Dim Name As TextBox = Find(Of TextBox)(Frm, "UltraTextEditor分类")
        Name.Focus()
        Name.Text = "函数"
        Tree.Focus()
        Assert.Equal({"更新完毕!!"}, Answering(Sub() Click(Frm, "UltraButton退出")))
        Dim Saved As DataRow = Local.Table("SELECT * FROM [用户分类] WHERE [OneselfID]='U1001'").Rows.Cast(Of DataRow).Single
        Assert.Equal({"函数", "复习重点", "U1000", "U1"}, {Saved("分类"), Saved("类别"), Saved("FatherID"), Saved("用户OneselfID")})
    End Sub

    <Fact>
    Public Sub 用户分类管理_DownloadsTheUsersCategoriesFromTheServer()
        Dim Ctx As New ExamSystem.Dataset.LoginService.ServiceExamSystemEntities(New Uri(Local.User.LoginsvcUri))
        Dim Tracked As New System.Data.Services.Client.DataServiceCollection(Of ExamSystem.Dataset.LoginService.用户分类)(From o In Ctx.用户分类 Where o.用户OneselfID = "U1" Select o)
        Tracked.Add(New ExamSystem.Dataset.LoginService.用户分类 With {.OneselfID = "S1", .分类 = "服务器分类", .类别 = "复习重点", .FatherID = "0", .用户OneselfID = "U1"})
        Tracked.Add(New ExamSystem.Dataset.LoginService.用户分类 With {.OneselfID = "S2", .分类 = "子分类", .类别 = "复习重点", .FatherID = "S1", .用户OneselfID = "U1"})
        Tracked.Add(New ExamSystem.Dataset.LoginService.用户分类 With {.OneselfID = "X1", .分类 = "别人的", .类别 = "复习重点", .FatherID = "0", .用户OneselfID = "U9"})
        Ctx.SaveChanges()
        Local.Run("INSERT INTO [用户分类] VALUES ('S1','服务器分类','复习重点','0','U1')")
        Dim Frm As 用户分类管理 = Show(New 用户分类管理 With {.ConnstrUserStr = Local.User})
        Dim Shown = Answering(Sub()
                                  Click(Frm, "UltraButton下载分类")
                                  Dim Worker As Threading.Thread = GetType(用户分类管理).GetField("ExamSystemThread", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Frm)
                                  Until(Function() Not Worker.IsAlive)
                              End Sub)
        Assert.Equal({"下载完毕!!"}, Shown)
        Answering(Sub() Click(Frm, "UltraButton退出"))
        Dim Saved = Local.Table("SELECT [OneselfID],[FatherID] FROM [用户分类] ORDER BY [OneselfID]").Rows.Cast(Of DataRow).Select(Function(r) r(0) & ">" & r(1))
        Assert.Equal({"S1>0", "S2>S1"}, Saved)
    End Sub

End Class
