Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports ExamSystem.ExamManagement

''' <summary>
''' The program as started from its own folder: Application.StartupPath (Mono takes it from the
''' process's first argument, here the test host's) is the folder of the built client, where
''' Examsystem.sql ships; restored on Dispose.
''' </summary>
Public Class StartedFromClientFolder
    Implements IDisposable

    <DllImport("__Internal", EntryPoint:="mono_runtime_set_main_args")>
    Private Shared Function SetMainArgs(ByVal argc As Integer, <MarshalAs(UnmanagedType.LPArray, ArraySubType:=UnmanagedType.LPStr)> ByVal argv As String()) As Integer
    End Function

    Private ReadOnly Args As String() = Environment.GetCommandLineArgs()
    Public ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory

    Public Sub New()
        SetMainArgs(1, {Path.Combine(Folder, "ExamSystem.client.exe")})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SetMainArgs(Args.Length, Args)
    End Sub
End Class

''' <summary>
''' 003's management forms as a user works them, under Xvfb, on a prepared local database
''' (LocalExamSystem: Examsystem.sql over the SQL Server Compact stand-in).
''' </summary>
<Collection("Forms")>
Public Class ManagementTests
    Implements IDisposable

    Private ReadOnly Local As New LocalExamSystem

    Public Sub New()
        ' the signed-in user as 用户注册 writes a new one: 知识点管理 level 1, the other rights on
        Local.User.用户表.Rows(0)("权限") = "011101011" & New String("1"c, 391)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each Open As Form In Application.OpenForms.Cast(Of Form).ToList
            Open.Dispose()
        Next
        Local.Dispose()
    End Sub

    Friend Shared Function Show(Of T As Form)(ByVal Frm As T) As T
        Frm.Show()
        Frm.Activate()
        Application.DoEvents()
        Return Frm
    End Function

    ''' <summary>Types Text into the editor as a user does: focus, text, focus moves on.</summary>
    Friend Shared Sub Type(ByVal Owner As Control, ByVal Name As String, ByVal Text As String)
        Dim Box As Control = Find(Of Control)(Owner, Name)
        Box.Focus()
        Box.Text = Text
        Owner.SelectNextControl(Box, True, True, True, True)
        Application.DoEvents()
    End Sub

    ''' <summary>A control the designer left unnamed, by its field.</summary>
    Friend Shared Function Member(Of T)(ByVal Frm As Form, ByVal Name As String) As T
        Return DirectCast(Frm.GetType.GetProperty(Name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).GetValue(Frm), T)
    End Function

    ''' <summary>Opens the tree down to the node with this text (its parents load on expand) and
    ''' activates it.</summary>
    Friend Shared Sub Open(ByVal Frm As Form, ByVal Text As String)
        Dim Tree As TreeView = Find(Of TreeView)(Frm, "UltraTree")
        For Depth As Integer = 1 To 6
            Dim Shown = All(Tree.Nodes)
            If Shown.Any(Function(n) n.Text = Text) Then Exit For
            For Each Node As TreeNode In Shown
                If Not Node.IsExpanded Then Node.Expand()
            Next
            Application.DoEvents()
        Next
        Activate(Tree, Text)
    End Sub

    Private Shared Function All(ByVal List As TreeNodeCollection) As List(Of TreeNode)
        Return List.Cast(Of TreeNode).SelectMany(Function(n) {n}.Concat(All(n.Nodes))).ToList
    End Function

    ''' <summary>A category path as synced from the server: 一年级 &gt; 数学 &gt; 勾股定理.</summary>
    Private Sub AddCategories()
        For Each C As String() In {({"CX10011", "一年级", "0"}), ({"CX1001102", "数学", "CX10011"}), ({"CX100110201", "勾股定理", "CX1001102"})}
            Local.Run("INSERT INTO [用户试题分类] ([OneselfID],[名称],[FatherID],[试题资料],[排序]) VALUES (@p0,@p1,@p2,'共用',0)", C(0), C(1), C(2))
        Next
    End Sub

    ''' <summary>The template and folders that 添加试题 and 答案分析 write their documents with.</summary>
    Private Sub UseQuestionDocuments()
        With Local
            .User.OfficeFileTemplate = Path.Combine(.Dir, "template.doc")
            File.WriteAllText(.User.OfficeFileTemplate, "")
            .User.TempPath = .Dir
            .User.OfficeFileDATemp = Path.Combine(.Dir, "OfficeFileDATemp") & Path.DirectorySeparatorChar
            .User.RarDaTemp = Path.Combine(.Dir, "RarDaTemp") & Path.DirectorySeparatorChar
            .User.HtmlDaTemp = Path.Combine(.Dir, "HtmlDaTemp") & Path.DirectorySeparatorChar
            Directory.CreateDirectory(.User.OfficeFileDATemp)
            Directory.CreateDirectory(.User.RarDaTemp)
        End With
    End Sub

    ''' <summary>In 知识点关联: links the first knowledge point of the category both ways and closes.</summary>
    Private Sub LinkFirstKnowledgePoint(ByVal Dialog As Form, ByVal Category As String)
        Open(Dialog, Category)
        ClickRow(Find(Of DataGridView)(Dialog, "UltraGrid试题"), 0)
        Find(Of CheckBox)(Dialog, "UltraCheckEditor互相关联").Checked = True
        Click(Dialog, "UltraButton关联")
        Click(Dialog, "UltraButton完毕")
        Dialog.Close()
    End Sub

    Private Sub LookupEditorSavesANewRow(ByVal Frm As Form, ByVal Table As String, ByVal Column As String)
        Show(Frm)
        Click(Frm, "UltraButton添加题型")
        Type(Frm, "UltraTextEditor题型", "新值")
        Assert.Equal({"更新完毕!!"}, Answering(Sub() Click(Frm, "UltraButton保存数据")))
        Assert.Equal("新值", Local.Scalar("SELECT [" & Column & "] FROM [" & Table & "]"))
    End Sub

    <Fact>
    Public Sub 用户题型管理_AddsAQuestionType()
        LookupEditorSavesANewRow(New 用户题型管理 With {.ConnstrUserStr = Local.User}, "用户题型", "题型")
    End Sub

    <Fact>
    Public Sub 用户试题难度_AddsADifficulty()
        LookupEditorSavesANewRow(New 用户试题难度 With {.ConnstrUserStr = Local.User}, "用户试题难度", "试题难度")
    End Sub

    <Fact>
    Public Sub 用户试卷适用级别_AddsALevel()
        LookupEditorSavesANewRow(New 用户试卷适用级别 With {.ConnstrUserStr = Local.User}, "用户试卷适用级别", "适用级别")
    End Sub

    <Fact>
    Public Sub 用户所属卷名_AddsAPaperName()
        LookupEditorSavesANewRow(New 用户所属卷名 With {.ConnstrUserStr = Local.User}, "用户所试题属试卷名", "所属试卷名")
    End Sub

    <Fact>
    Public Sub 分类维护_AddsASubcategoryUnderTheActiveOne()
        AddCategories()
        Dim Frm As 分类维护 = Show(New 分类维护 With {.ConnstrUserStr = Local.User})
        Open(Frm, "一年级")
        Click(Frm, "UltraButton新建下级")
        Type(Frm, "UltraTextEditor名称", "语文")
        Assert.Equal({"更新完毕!!"}, Answering(Sub() Click(Frm, "UltraButton退出")))
        Dim Added As DataRow = Local.Table("SELECT * FROM [用户试题分类] WHERE [FatherID]='CX10011'").Rows.Cast(Of DataRow).Single(Function(r) r("OneselfID") <> "CX1001102")
        Assert.Equal({"CX1001101", "语文", "U1"}, {Added("OneselfID"), Added("名称"), Added("添加OneselfID")})
    End Sub

    <Fact>
    Public Sub 分类维护_册除分类TwiceDeletesTheActiveOneOnce()
        AddCategories()
        Dim Frm As 分类维护 = Show(New 分类维护 With {.ConnstrUserStr = Local.User})
        Open(Frm, "勾股定理")
        Click(Frm, "UltraButton册除分类")
        ' the second click finds no row for the deleted category and does nothing
        Click(Frm, "UltraButton册除分类")
        Assert.Equal({"更新完毕!!"}, Answering(Sub() Click(Frm, "UltraButton退出")))
        Assert.Equal({"CX10011", "CX1001102"}, Local.Table("SELECT [OneselfID] FROM [用户试题分类] ORDER BY [OneselfID]").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray)
    End Sub

    <Fact>
    Public Sub 试卷管理_AddsAPaperToTheActiveCategory()
        AddCategories()
        ' a paper type as synced from the server; the type list offers it
        Local.Run("INSERT INTO [用户试卷类别] ([OneselfID],[试卷类别]) VALUES ('L1','单元测试')")
        Dim Frm As 试卷管理 = Show(New 试卷管理 With {.ConnstrUserStr = Local.User})
        Open(Frm, "数学")
        Click(Frm, "UltraButton添加试卷")
        Type(Frm, "UltraTextEditor试卷名称", "期中测试")
        Type(Frm, "UltraCombo试卷类别", "单元测试")
        Assert.Equal({"更新完毕!!"}, Answering(Sub() Click(Frm, "UltraButton保存退出")))
        Dim Saved As DataRow = Local.Table("SELECT * FROM [用户试卷]").Rows.Cast(Of DataRow).Single
        Assert.Equal({"CX1001102", "期中测试", "单元测试", "U1"}, {Saved("分类OneselfID"), Saved("试卷名称"), Saved("试卷类别"), Saved("添加OneselfID")})
    End Sub

    <Fact>
    Public Sub 试卷管理_OffersToSaveAnAddedPaperBeforeShowingAnotherCategory()
        AddCategories()
        Dim Frm As 试卷管理 = Show(New 试卷管理 With {.ConnstrUserStr = Local.User})
        Open(Frm, "数学")
        Click(Frm, "UltraButton添加试卷")
        Type(Frm, "UltraTextEditor试卷名称", "期中测试")
        ' each message box answered with its first button: Yes to the question, then OK
        Using Yes As New Timer With {.Interval = 100, .Enabled = True}
            AddHandler Yes.Tick, Sub() Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType.Name = "MessageBoxForm").SelectMany(Function(f) f.Controls.OfType(Of Button)).FirstOrDefault?.PerformClick()
            Activate(Find(Of TreeView)(Frm, "UltraTree"), "一年级")
        End Using
        Assert.Equal("期中测试", Local.Scalar("SELECT [试卷名称] FROM [用户试卷]"))
    End Sub

    <Fact>
    Public Sub 试卷管理_重置试卷DropsTheAddedPaperAndTheNextOneSaves()
        AddCategories()
        Dim Frm As 试卷管理 = Show(New 试卷管理 With {.ConnstrUserStr = Local.User})
        Open(Frm, "数学")
        Click(Frm, "UltraButton添加试卷")
        Type(Frm, "UltraTextEditor试卷名称", "期中测试")
        Click(Frm, "UltraButton重置试卷")
        Click(Frm, "UltraButton添加试卷")
        Type(Frm, "UltraTextEditor试卷名称", "期末测试")
        Assert.Equal({"更新完毕!!"}, Answering(Sub() Click(Frm, "UltraButton保存退出")))
        Assert.Equal({"期末测试"}, Local.Table("SELECT [试卷名称] FROM [用户试卷]").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
    End Sub

    <Fact>
    Public Sub 知识点管理_SavesANewKnowledgePointDocument()
        AddCategories()
        Local.User.OfficeFileTemplate = Path.Combine(Local.Dir, "template.doc")
        File.WriteAllText(Local.User.OfficeFileTemplate, "")
        Local.AddQuestion("用户试题库c1", "K0", "CX100110201", "勾股定理", "资料", Local.Pack(Local.User.RarZsdTemp, Local.User.OfficeFileZsdTemp, "K0", "定理"))
        Dim Frm As 知识点管理 = Show(New 知识点管理 With {.ConnstrUserStr = Local.User})
        Open(Frm, "勾股定理")
        Click(Frm, "UltraButton新建知识点")
        Type(Frm, "UltraTextEditor标题", "勾股定理的证明")
        Member(Of Control)(Frm, "AxWebBrowser知识点").Controls(0).Text = "a2+b2=c2"
        Assert.Equal({}, Answering(Sub() Click(Frm, "UltraButton保存知识点")))
        Dim Saved As DataRow = Local.Table("SELECT * FROM [用户试题库c1] WHERE [OneselfID]<>'K0'").Rows.Cast(Of DataRow).Single
        Assert.Equal({"CX100110201", "勾股定理的证明", "资料", "U1"}, {Saved("试题分类OneselfID"), Saved("标题"), Saved("试题资料"), Saved("添加人OneselfID")})
        ' the stored document opens again from the grid
        ClickRow(Find(Of DataGridView)(Frm, "UltraGrid试题"), 1)
        Assert.Equal("a2+b2=c2", Member(Of Control)(Frm, "AxWebBrowser知识点").Controls(0).Text)
    End Sub

    <Fact>
    Public Sub 试题管理_AddsAQuestionWithItsAnswerAndLinksAKnowledgePoint()
        AddCategories()
        With Local
            .Run("INSERT INTO [用户题型] ([oneSelfID],[题型],[排序]) VALUES ('T1','选择题',1)")
            .Run("INSERT INTO [用户试题难度] ([OneselfID],[试题难度],[排序]) VALUES ('D1','容易',1)")
            .Run("INSERT INTO [用户试卷适用级别] ([oneselfID],[适用级别],[排序]) VALUES ('L1','基础',1)")
            .AddQuestion("用户试题库c1", "K0", "CX100110201", "勾股定理", "资料", .Pack(.User.RarZsdTemp, .User.OfficeFileZsdTemp, "K0", "定理"))
            ' a preview text and an empty link list (知识点管理's INSERT leaves the list NULL, which the link's + keeps NULL)
            .Run("UPDATE [用户试题库c1] SET [试题内容预览]='', [知识点OneselfID]='' WHERE [OneselfID]='K0'")
            .AddQuestion("用户试题库c1", "Q0", "CX100110201", "旧题", "试题", .Pack(.User.RarTemp, .User.OfficeFileTemp, "Q0", "旧题"))
        End With
        UseQuestionDocuments()
        Dim Frm As 试题管理 = Show(New 试题管理 With {.ConnstrUserStr = Local.User})
        Open(Frm, "勾股定理")
        Dim Shown = Answering(Sub() Click(Frm, "UltraButton添加修改"),
                              Sub(Dialog)
                                  If TypeOf Dialog Is 知识点关联 Then LinkFirstKnowledgePoint(Dialog, "勾股定理") : Return
                                  If TypeOf Dialog Is 答案分析 Then
                                      Member(Of Control)(Dialog, "AxWebBrowser答案分析").Controls(0).Text = "一个加一个是两个"
                                      Click(Dialog, "UltraButton完成")
                                      Return
                                  End If
                                  Click(Dialog, "UltraButton新建试题")
                                  Member(Of Control)(Dialog, "AxWebBrowser试题").Controls(0).Text = "1+1=2"
                                  Type(Dialog, "标题UltraTextEditor", "一加一")
                                  Type(Dialog, "题型UltraCombo", "选择题")
                                  Type(Dialog, "UltraComboEditor试题资料", "试题")
                                  Click(Dialog, "UltraButton关联知识点")
                                  Click(Dialog, "UltraButton添加答案")
                                  ClickRow(Find(Of DataGridView)(Dialog, "UltraGrid答案列表"), 0)
                                  Click(Dialog, "UltraButton答案分析")
                                  Type(Dialog, "UltraComboEditor参考答案", "b")
                                  Click(Dialog, "UltraButton保存试题")
                                  Click(Dialog, "UltraButton退出")
                              End Sub)
        Assert.Equal({"OK"}, Shown)
        Dim Question As DataRow = Local.Table("SELECT * FROM [用户试题库c1] WHERE [试题资料]='试题' AND [OneselfID]<>'Q0'").Rows.Cast(Of DataRow).Single
        Assert.Equal({"CX100110201", "一加一", "选择题", "DOC文档", "K0", "U1"}, {Question("试题分类OneselfID"), Question("标题"), Question("题型"), Question("文件名类型"), Question("知识点OneselfID"), Question("添加人OneselfID")})
        Dim Answer As DataRow = Local.Table("SELECT * FROM [用户试题参考答案c1]").Rows.Cast(Of DataRow).Single
        Assert.Equal({Question("OneselfID"), "B"}, {Answer("试题OneselfID"), Answer("参考答案")})
        ' its analysis document as edited in 答案分析
        File.WriteAllBytes(Local.User.RarDaTemp & Answer("分析文件名"), Answer("分析"))
        Assert.Equal("一个加一个是两个", File.ReadAllText(New ExamSystem.Function.WinRar().WrarDecompression(Local.User.RarDaTemp, Local.User.OfficeFileDATemp, Answer("分析文件名"), "DOC文档")))
        ' the knowledge point now lists the question
        Assert.Equal("%" & Question("OneselfID"), Local.Scalar("SELECT [知识点OneselfID] FROM [用户试题库c1] WHERE [OneselfID]='K0'"))
        ' and the list shows it, its document opening as a page
        Dim Grid As DataGridView = Find(Of DataGridView)(Frm, "UltraGrid试题")
        Assert.Equal(2, RowCount(Grid))
        ClickRow(Grid, 1)
        Assert.Contains("1+1=2", Member(Of Control)(Frm, "AxWebBrowser试题内容").Controls(0).Text)
    End Sub

    <Fact>
    Public Sub 添加试题_KeepsItsGradeTableAfterLinkingAKnowledgePointOfAnotherGrade()
        AddCategories()
        ' a knowledge point of 二年级, in 用户试题库c2
        For Each C As String() In {({"CX10021", "二年级", "0"}), ({"CX1002102", "语文", "CX10021"}), ({"CX100210201", "古诗", "CX1002102"})}
            Local.Run("INSERT INTO [用户试题分类] ([OneselfID],[名称],[FatherID],[试题资料],[排序]) VALUES (@p0,@p1,@p2,'共用',0)", C(0), C(1), C(2))
        Next
        With Local
            .AddQuestion("用户试题库c2", "CX100210201K", "CX100210201", "静夜思", "资料", .Pack(.User.RarZsdTemp, .User.OfficeFileZsdTemp, "CX100210201K", "床前明月光"))
            .Run("UPDATE [用户试题库c2] SET [试题内容预览]='', [知识点OneselfID]=''")
        End With
        UseQuestionDocuments()
        Dim Frm As 试题管理 = Show(New 试题管理 With {.ConnstrUserStr = Local.User})
        Open(Frm, "勾股定理")
        Answering(Sub() Click(Frm, "UltraButton添加修改"),
                  Sub(Dialog)
                      If TypeOf Dialog Is 知识点关联 Then LinkFirstKnowledgePoint(Dialog, "古诗") : Return
                      If Not TypeOf Dialog Is 添加试题 Then Dialog.Close() : Return
                      Try
                          ' two questions saved in turn, both linked to the point
                          For Each Title As String In {"一", "二"}
                              Click(Dialog, "UltraButton新建试题")
                              Type(Dialog, "标题UltraTextEditor", Title)
                              Type(Dialog, "UltraComboEditor试题资料", "试题")
                              If Title = "一" Then Click(Dialog, "UltraButton关联知识点")
                              Click(Dialog, "UltraButton添加答案")
                              Click(Dialog, "UltraButton保存试题")
                          Next
                      Finally
                          Click(Dialog, "UltraButton退出")
                      End Try
                  End Sub)
        Assert.Equal({"一", "二"}, Local.Table("SELECT [标题] FROM [用户试题库c1] WHERE [试题资料]='试题' ORDER BY [标题]").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
    End Sub

    <Fact>
    Public Sub 系统风格_StoresTheChosenStyleLibrary()
        ' the library the client ships in StyleLibrary beside the exe
        Using Program As New StartedFromClientFolder
            Dim Key As RegistryKey = Registry.CurrentConfig.CreateSubKey("ExamSystem\students")
            Dim Before As Object = Key.GetValue("StyleLibraryFile")
            Try
                Dim Frm As 系统风格 = Show(New 系统风格 With {.ConnstrUserStr = Local.User})
                Activate(Find(Of TreeView)(Frm, "UltraTreeStyle"), "IG.isl")
                Assert.Equal("IG.isl", Key.GetValue("StyleLibraryFile"))
                Assert.Equal({"风格取消成功,重新登陆生效！"}, Answering(Sub() Click(Frm, "UltraButton取消风格")))
                Assert.Equal("", Key.GetValue("StyleLibraryFile"))
            Finally
                If Before Is Nothing Then Key.DeleteValue("StyleLibraryFile", False) Else Key.SetValue("StyleLibraryFile", Before)
                If Key.ValueCount = 0 Then Registry.CurrentConfig.DeleteSubKey("ExamSystem\students")
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub 数据库管理_ShowsTheDatabaseAndResetsTheDataFolder()
        Local.User.DatabasePath = Path.Combine(Local.Dir, "ExamSystem.sdf")
        Local.User.TempPath = Local.Dir
        Dim Frm As 数据库管理 = Show(New 数据库管理 With {.ConnstrUserStr = Local.User})
        Assert.Equal(Local.User.DatabasePath, Find(Of Control)(Frm, "UltraTextEditor数据库路径").Text)
        Assert.EndsWith("KB", Find(Of Control)(Frm, "UltraTextEditor数据库大小").Text)
        Assert.Equal({"重起软件！！"}, Answering(Sub() Click(Frm, "UltraButton重置数据库")))
        Assert.Empty(Directory.GetFiles(Local.Dir))
        Assert.True(Frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub 个人信息箱_发信_KeepsTheSentMessage()
        Local.User.LoginsvcUri = "http://127.0.0.1:8090/ExamSystem/students/LoginService/ServiceExamSystem.svc/"
        Dim Frm As 个人信息箱 = Show(New 个人信息箱 With {.ConnstrUserStr = Local.User})
        Find(Of TabControl)(Frm, "UltraTabControl1").SelectedIndex = 1
        Type(Frm, "UltraTextEditor收件人", "640102S1")
        Type(Frm, "UltraTextEditor发件标题", "问候")
        Type(Frm, "UltraTextEditor发件内容", "你好")
        Assert.Equal({"发送成功!!"}, Answering(Sub() Click(Frm, "UltraButton发信")))
        Dim Sent As DataRow = Local.Table("SELECT * FROM [个人收发信息]").Rows.Cast(Of DataRow).Single
        Assert.Equal({"U1", "640102S1", "问候", "你好", "发送"}, {Sent("用户发送OneselfID"), Sent("用户接收OneselfID"), Sent("标题"), Sent("内容"), Sent("状态")})
        Assert.Equal(1, RowCount(Find(Of DataGridView)(Frm, "UltraGrid已发信息")))
    End Sub

    <Fact>
    Public Sub 个人信息箱_删除_RemovesTheMessagesFromTheDatabase()
        Local.User.LoginsvcUri = "http://127.0.0.1:8090/ExamSystem/students/LoginService/ServiceExamSystem.svc/"
        Local.Run("INSERT INTO [用户分类] ([OneselfID],[分类],[类别],[FatherID],[用户OneselfID]) VALUES ('C1','收件箱','个人信息分类','0','U1')")
        For Each M As String() In {({"M1", "640102A1", "U1"}), ({"M2", "U1", "640102S1"})}
            Local.Run("INSERT INTO [个人收发信息] VALUES (@p0,'C1',@p1,'2026-01-03','通知','明天考试','',@p2,'发送','2026-01-03')", M(0), M(1), M(2))
        Next
        Dim Frm As 个人信息箱 = Show(New 个人信息箱 With {.ConnstrUserStr = Local.User})
        Activate(Find(Of TreeView)(Frm, "UltraTree"), "收件箱")
        ClickRow(Find(Of DataGridView)(Frm, "UltraGrid个人收发信息"), 0)
        Click(Frm, "UltraButton删除信息接收")
        Click(Frm, "UltraButton删除信息接收")
        Find(Of TabControl)(Frm, "UltraTabControl1").SelectedIndex = 1
        ClickRow(Find(Of DataGridView)(Frm, "UltraGrid已发信息"), 0)
        Click(Frm, "UltraButton删除信息发送")
        Frm.Close()
        Assert.Empty(Local.Table("SELECT * FROM [个人收发信息]").Rows)
    End Sub

    <Fact>
    Public Sub 字符串加解密_DecryptsWhatItEncrypted()
        Dim Frm As 字符串加解密 = Show(New 字符串加解密)
        Type(Frm, "UltraTextEditor源字符串", "Data Source=127.0.0.1")
        Click(Frm, "UltraButton加密")
        Dim Secret As String = Find(Of Control)(Frm, "UltraTextEditor目标字符串").Text
        Assert.NotEqual("", Secret)
        Assert.NotEqual("Data Source=127.0.0.1", Secret)
        Type(Frm, "UltraTextEditor源字符串", Secret)
        Click(Frm, "UltraButton解密")
        Assert.Equal("Data Source=127.0.0.1", Find(Of Control)(Frm, "UltraTextEditor目标字符串").Text)
    End Sub

End Class

''' <summary>
''' 003's forms that work on the server (the stand-in the fixture starts), signed in as a user of it.
''' </summary>
<Collection("Forms")>
Public Class ManagementServerTests
    Implements IClassFixture(Of ExamServerFixture), IDisposable

    Private ReadOnly Local As New LocalExamSystem

    Public Sub New(ByVal Fixture As ExamServerFixture)
        Local.User.LoginsvcUri = Fixture.ServiceUri.ToString
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each Open As Form In Application.OpenForms.Cast(Of Form).ToList
            Open.Dispose()
        Next
        Local.Dispose()
    End Sub

    Private Function Context() As ExamSystem.Dataset.LoginService.ServiceExamSystemEntities
        Return New ExamSystem.Dataset.LoginService.ServiceExamSystemEntities(New Uri(Local.User.LoginsvcUri)) With {.Credentials = Local.User.meNetworkCredential}
    End Function

    ''' <summary>A user of the server, as 用户注册 leaves one (rights, lock, date) with these values.</summary>
    Private Sub AddUser(ByVal OneselfID As String, ByVal 用户名 As String, ByVal 密码 As String, ByVal 锁定 As String)
        Dim Ctx = Context()
        Dim Users As New System.Data.Services.Client.DataServiceCollection(Of ExamSystem.Dataset.LoginService.用户表)(From o In Ctx.用户表 Where o.用户名 = "Username")
        Users.Add(New ExamSystem.Dataset.LoginService.用户表 With {.OneselfID = OneselfID, .用户名 = 用户名, .用户密码 = ExamSystem.Encryption.ExamSystemMD5.MD5(密码, 32),
            .权限 = "011101011" & New String("0"c, 391), .用户性质 = "注册用户", .锁定 = 锁定, .F币 = 0, .金额 = 0, .录入积分 = 0, .推广积分 = 0, .用户积分 = 0,
            .注册日期 = #1/2/2026#, .数据库升级日期 = #1/2/2026#, .推广代码 = "", .Email = "", .机器码 = "", .注册码 = "", .文件名 = "", .缴费方式 = "", .缴费代码 = "",
            .QQ号 = "", .班级 = "", .电话 = "", .开户名 = "", .年级 = "", .身份证号 = "", .手机 = "", .校名 = "", .校名OneselfID = "", .性别 = "", .姓名 = "",
            .账号 = "", .支付备注 = "", .支付方式 = "", .县份城区 = "", .详细地址 = ""})
        Ctx.SaveChanges()
    End Sub

    Private Function Server(ByVal OneselfID As String) As ExamSystem.Dataset.LoginService.用户表
        Return (From o In Context().用户表 Where o.OneselfID = OneselfID).ToList.Single
    End Function

    ''' <summary>Signs in as the server's user, as the client's login fills ExamSystemConnUser.</summary>
    Private Sub SignIn(ByVal OneselfID As String)
        Dim U = Server(OneselfID)
        Dim Table As New DataTable("用户表")
        For Each P In GetType(ExamSystem.Dataset.LoginService.用户表).GetProperties
            Table.Columns.Add(P.Name, If(Nullable.GetUnderlyingType(P.PropertyType), P.PropertyType))
        Next
        Table.Rows.Add(GetType(ExamSystem.Dataset.LoginService.用户表).GetProperties.Select(Function(P) If(P.GetValue(U), DBNull.Value)).ToArray)
        Local.User.用户表 = Table
        Local.User.OneselfID = U.OneselfID
        Local.User.用户名 = U.用户名
        Local.User.姓名 = U.姓名
    End Sub

    Private Shared Function Show(Of T As Form)(ByVal Frm As T) As T
        Return ManagementTests.Show(Frm)
    End Function

    Private Shared Sub Type(ByVal Owner As Control, ByVal Name As String, ByVal Text As String)
        ManagementTests.Type(Owner, Name, Text)
    End Sub

    <Fact>
    Public Sub 权限管理_SavesTheFoundUsersRightsAndUnlocksHim()
        AddUser("640102A1", "admin01", "admin01", "是")
        AddUser("640102S1", "student01", "student01", "是")
        SignIn("640102A1")
        Dim Frm As 权限管理 = Show(New 权限管理 With {.ConnstrUserStr = Local.User})
        Type(Frm, "UltraTextEditor关键字", "student01")
        Click(Frm, "UltraButton查询")
        Dim Grid As DataGridView = Find(Of DataGridView)(Frm, "UltraGrid用户信息")
        Assert.Equal(1, RowCount(Grid))
        ClickRow(Grid, 0)
        Until(Function() Find(Of DataGridView)(Frm, "UltraGrid购买模块").DataSource IsNot Nothing)
        For Each Box As String In {"UltraCheckEditor高一数学", "UltraCheckEditor一年级数据理更新", "UltraCheckEditor高一数据更新", "UltraCheckEditor高考试卷数据更新"}
            Find(Of CheckBox)(Frm, Box).Checked = True
        Next
        Click(Frm, "UltraButton保存")
        Click(Frm, "UltraButton解锁")
        Dim Student = Server("640102S1")
        ' each box sets its own place: 110+1 高一数学, 10+9, 110+9 and 160+9 the data updates
        Assert.Equal({"1", "1", "1", "1"}, {Mid(Student.权限, 111, 1), Mid(Student.权限, 19, 1), Mid(Student.权限, 119, 1), Mid(Student.权限, 169, 1)})
        Assert.Equal(4, Student.权限.Count(Function(c) c = "1"c) - 6)
        Assert.Equal("否", Student.锁定)
        Assert.Equal("是", Server("640102A1").锁定)
    End Sub

    <Fact>
    Public Sub 个人信息_修改密码_SavesTheNewPassword()
        AddUser("640102P1", "lisi0001", "old0001", "否")
        SignIn("640102P1")
        Dim Main As New Form With {.IsMdiContainer = True}
        Show(Main)
        Dim Info As New 个人信息 With {.ConnstrUserStr = Local.User, .MdiParent = Main}
        Show(Info)
        Assert.Equal("lisi0001", ManagementTests.Member(Of Control)(Info, "UltraTextEditor用户名").Text)
        Click(Info, "UltraButton修改密码")
        Dim Frm As 修改密码 = Main.MdiChildren.OfType(Of 修改密码).Single
        Type(Frm, "UltraTextEditor旧密码", "old0001")
        Type(Frm, "UltraTextEditor新密码", "new0001")
        Type(Frm, "UltraTextEditor重复新密码", "new0001")
        Assert.Equal({"密码修改完毕!!"}, Answering(Sub() Click(Frm, "UltraButton修改密码")))
        Assert.Equal(ExamSystem.Encryption.ExamSystemMD5.MD5("new0001", 32), Server("640102P1").用户密码)
    End Sub

    ''' <summary>Opens 个人信息 in a main window and from it 完善信息 (修改个人信息).</summary>
    Private Function Open完善信息() As 修改个人信息
        Dim Main As New Form With {.IsMdiContainer = True}
        Show(Main)
        Dim Info As New 个人信息 With {.ConnstrUserStr = Local.User, .MdiParent = Main}
        Show(Info)
        Click(Info, "UltraButton完善信息")
        Return Main.MdiChildren.OfType(Of 修改个人信息).Single
    End Function

    <Fact>
    Public Sub 个人信息_完善信息_SavesTheEditedProfile()
        AddUser("640102I1", "wangwu01", "wangwu01", "否")
        SignIn("640102I1")
        Dim Frm As 修改个人信息 = Open完善信息()
        Assert.Equal("wangwu01", Find(Of Control)(Frm, "UltraTextEditor用户名").Text)
        Assert.Equal("0", Find(Of Control)(Frm, "UltraTextEditor用户积份").Text)
        Type(Frm, "UltraTextEditor姓名", "王五")
        Type(Frm, "UltraTextEditorQQ", "10001")
        Click(Frm, "UltraButton保存")
        Dim Saved = Server("640102I1")
        Assert.Equal({"王五", "10001", "wangwu01"}, {Saved.姓名, Saved.QQ号, Saved.用户名})
    End Sub

    <Fact>
    Public Sub 个人信息_完善信息_SavesThePickedSchoolAndGrade()
        AddUser("640102G1", "sunqi001", "sunqi001", "否")
        SignIn("640102G1")
        Local.Run("INSERT INTO [分类省份] ([OneselfID],[省份]) VALUES ('450000','广西')")
        Local.Run("INSERT INTO [分类市地区] ([OneselfID],[市地区],[省份OneselfID]) VALUES ('450100','南宁','450000')")
        Local.Run("INSERT INTO [分类县份城区] ([OneselfID],[城区县份],[市地区OneselfID]) VALUES ('450102','兴宁区','450100')")
        Local.Run("INSERT INTO [用户校名] ([OneselfID],[分类县份城区OneselfID],[校名],[排序]) VALUES ('450102X1','450102','兴宁中学',1)")
        Local.Run("INSERT INTO [用户年级] ([OneselfID],[校名OneselfID],[年级]) VALUES ('450102X1N1','450102X1','初二')")
        Dim Frm As 修改个人信息 = Open完善信息()
        Type(Frm, "UltraCombo省份", "广西")
        Type(Frm, "UltraCombo市", "南宁")
        Type(Frm, "UltraCombo城区县份", "兴宁区")
        Type(Frm, "UltraCombo校名", "兴宁中学")
        Type(Frm, "UltraCombo年级", "初二")
        Assert.Equal({"兴宁中学", "初二"}, {Find(Of Control)(Frm, "UltraTextEditor校名").Text, Find(Of Control)(Frm, "UltraTextEditor年级").Text})
        Click(Frm, "UltraButton保存")
        Dim Saved = Server("640102G1")
        Assert.Equal({"兴宁中学", "初二"}, {Saved.校名, Saved.年级})
    End Sub

    <Fact>
    Public Sub 用户注册_RegistersANewUserWithHisMailbox()
        Local.Run("INSERT INTO [分类省份] ([OneselfID],[省份]) VALUES ('450000','广西')")
        Local.Run("INSERT INTO [分类市地区] ([OneselfID],[市地区],[省份OneselfID]) VALUES ('450100','南宁','450000')")
        Local.Run("INSERT INTO [分类县份城区] ([OneselfID],[城区县份],[市地区OneselfID]) VALUES ('450102','兴宁区','450100')")
        Dim Frm As 用户注册 = Show(New 用户注册 With {.ConnstrUserStr = Local.User})
        Type(Frm, "UltraCombo省份", "广西")
        Type(Frm, "UltraCombo市", "南宁")
        Type(Frm, "UltraCombo城区县份", "兴宁区")
        Type(Frm, "UltraTextEditor用户名", "zhaoliu1")
        Type(Frm, "UltraTextEditor新密码", "secret1")
        Type(Frm, "UltraTextEditor重复新密码", "secret1")
        Assert.Equal({"注册成功!!"}, Answering(Sub()
                                                Click(Frm, "UltraButton注册")
                                                Until(Function() Frm.IsDisposed)
                                            End Sub))
        Dim Added = (From o In Context().用户表 Where o.用户名 = "zhaoliu1").ToList.Single
        Assert.StartsWith("450102", Added.OneselfID)
        Assert.Equal({ExamSystem.Encryption.ExamSystemMD5.MD5("secret1", 32), "否", "注册用户"}, {Added.用户密码, Added.锁定, Added.用户性质})
        Assert.Equal(400, Added.权限.Length)
        Assert.Equal(1, (From o In Context().UserList Where o.Mailbox = "zhaoliu1").Count())
    End Sub

    ''' <summary>Signs in as a new server user OneselfID with one message on the server for his
    ''' 收件箱, and opens his 个人信息箱.</summary>
    Private Function OpenMailbox(ByVal OneselfID As String) As 个人信息箱
        AddUser(OneselfID, OneselfID, "mailer01", "否")
        SignIn(OneselfID)
        Local.Run("INSERT INTO [用户分类] ([OneselfID],[分类],[类别],[FatherID],[用户OneselfID]) VALUES ('M1C1','收件箱','个人信息分类','0',@p0)", OneselfID)
        Dim Ctx = Context()
        Dim Mail As New System.Data.Services.Client.DataServiceCollection(Of ExamSystem.Dataset.LoginService.个人收发信息)(From o In Ctx.个人收发信息 Where o.标题 = "")
        Mail.Add(New ExamSystem.Dataset.LoginService.个人收发信息 With {.OneselfID = "MSG" & OneselfID, .用户分类OneselfID = "M1C1", .用户发送OneselfID = "640102A1", .发送日期 = #1/3/2026#,
            .标题 = "通知", .内容 = "明天考试", .知识点OneselfID = "", .用户接收OneselfID = OneselfID, .状态 = "发送", .日期 = #1/3/2026#})
        Ctx.SaveChanges()
        Return Show(New 个人信息箱 With {.ConnstrUserStr = Local.User})
    End Function

    ''' <summary>Clicks 收信 and waits for the message box that ends the download thread.</summary>
    Private Function Receive(ByVal Frm As 个人信息箱) As List(Of String)
        Dim Boxed As Boolean
        Return Answering(Sub()
                             Click(Frm, "UltraButton收信")
                             Until(Function()
                                       Dim Open As Boolean = Application.OpenForms.Cast(Of Form).Any(Function(f) f.GetType.Name = "MessageBoxForm")
                                       Boxed = Boxed Or Open
                                       Return Boxed And Not Open
                                   End Function)
                         End Sub)
    End Function

    <Fact>
    Public Sub 个人信息箱_收信_DownloadsTheUsersMessages()
        Dim Frm As 个人信息箱 = OpenMailbox("640102M1")
        Dim Grid As DataGridView = Find(Of DataGridView)(Frm, "UltraGrid个人收发信息")
        ' the rows reach the bound grid on the form's thread only
        Dim Elsewhere As Boolean
        AddHandler DirectCast(Grid.DataSource, BindingSource).ListChanged, Sub() Elsewhere = Elsewhere Or Grid.InvokeRequired
        Assert.Equal({"下载完毕!!"}, Receive(Frm))
        Assert.False(Elsewhere)
        Activate(Find(Of TreeView)(Frm, "UltraTree"), "收件箱")
        Assert.Equal(1, RowCount(Grid))
        ClickRow(Grid, 0)
        Assert.Equal("明天考试", Find(Of Control)(Frm, "UltraTextEditor内容").Text)
    End Sub

    <Fact>
    Public Sub 个人信息箱_收信_AgainKeepsOneCopyOfAMessageStillOnTheServer()
        Dim Frm As 个人信息箱 = OpenMailbox("640102M2")
        Receive(Frm)
        Assert.Equal({"下载完毕!!"}, Receive(Frm))
        Activate(Find(Of TreeView)(Frm, "UltraTree"), "收件箱")
        Assert.Equal(1, RowCount(Find(Of DataGridView)(Frm, "UltraGrid个人收发信息")))
    End Sub

End Class

''' <summary>
''' 003's first-run setup (设置数据库地址) on a machine without settings: it writes the registry, makes the
''' local database from the shipped Examsystem.sql and downloads the base data, from the server
''' stand-in at the addresses a new machine uses (the LoginService default this form writes, the
''' sync endpoint of App.config).
''' </summary>
<Collection("Forms")>
Public Class ManagementSetupTests
    Implements IDisposable

    Private Const Login As String = "http://127.0.0.1:8090/ExamSystem/students/LoginService/ServiceExamSystem.svc/"
    Private Const Sync As String = "http://127.0.0.1:8187/ExamSystem/students/SyncService/LocalDataCacheSyncService.svc"
    Private ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "setup" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Saved As New Dictionary(Of String, Object)
    Private ReadOnly Server As Process

    Public Sub New()
        ' the setup's addresses are fixed: another server there would get this test's data
        For Each Port As Integer In {8090, 8187}
            Dim Probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, Port)
            Probe.Start()
            Probe.Stop()
        Next
        Directory.CreateDirectory(Dir)
        Server = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ExamServer.exe") & """ " & Login & " """ & Path.Combine(Dir, "server.db3") & """ " & Sync) With {.UseShellExecute = False})
        Until(Function()
                  Try
                      If Server.HasExited Then Throw New Exception("ExamServer did not start")
                      Call New Net.WebClient().DownloadString(Login)
                      Return True
                  Catch ex As Net.WebException
                      Return False
                  End Try
              End Function)
        ' a machine without settings
        Using Key As RegistryKey = Registry.CurrentConfig.OpenSubKey("ExamSystem\students")
            If Key IsNot Nothing Then
                For Each Name As String In Key.GetValueNames
                    Saved(Name) = Key.GetValue(Name)
                Next
            End If
        End Using
        Registry.CurrentConfig.DeleteSubKeyTree("ExamSystem\students", False)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each Open As Form In Application.OpenForms.Cast(Of Form).ToList
            Open.Dispose()
        Next
        Server.Kill()
        Server.WaitForExit()
        Registry.CurrentConfig.DeleteSubKeyTree("ExamSystem\students", False)
        If Saved.Count > 0 Then
            Using Key As RegistryKey = Registry.CurrentConfig.CreateSubKey("ExamSystem\students")
                For Each Value In Saved
                    Key.SetValue(Value.Key, Value.Value)
                Next
            End Using
        End If
        Directory.Delete(Dir, True)
    End Sub

    ' the server's version row (the setup stores it) and one province
    Private Sub AddBaseData()
        Dim Ctx As New ExamSystem.Dataset.LoginService.ServiceExamSystemEntities(New Uri(Login))
        Dim Versions As New System.Data.Services.Client.DataServiceCollection(Of ExamSystem.Dataset.LoginService.系统版本信息)(From o In Ctx.系统版本信息)
        Versions.Add(New ExamSystem.Dataset.LoginService.系统版本信息 With {.OneselfID = "V1", .系统版本 = "2.0", .数据库版本 = "1.3"})
        Dim Provinces As New System.Data.Services.Client.DataServiceCollection(Of ExamSystem.Dataset.LoginService.分类省份)(From o In Ctx.分类省份)
        Provinces.Add(New ExamSystem.Dataset.LoginService.分类省份 With {.OneselfID = "450000", .省份 = "广西", .日期 = #1/1/2026#})
        Ctx.SaveChanges()
    End Sub

    <Fact>
    Public Sub 设置数据库地址_CreatesTheSettingsAndTheLocalDatabaseWithTheBaseData()
        AddBaseData()
        Dim Data As String = Path.Combine(Dir, "ExamSystemdatabase")
        Using New StartedFromClientFolder
            Dim Frm As New 设置数据库地址
            Frm.Show()
            Application.DoEvents()
            ' the folder as the folder dialog returns it
            Find(Of Control)(Frm, "UltraTextEditor数据库地址").Text = Data
            Assert.Equal({"数据更新完毕!!!"}, Answering(Sub() Click(Frm, "UltraButton创建数据库")))
        End Using
        Using Key As RegistryKey = Registry.CurrentConfig.OpenSubKey("ExamSystem\students")
            Assert.Equal(Login, Key.GetValue("LoginsvcUri"))
            Assert.Equal(Data, Key.GetValue("TempPath"))
            Assert.Equal(Data & "\ExamSystem.sdf", Key.GetValue("DatabasePath"))
            Assert.Equal({"1.3", "2.0"}, {Key.GetValue("DatabaseVersion"), Key.GetValue("SystemVersion")})
            Using Con As New System.Data.SqlServerCe.SqlCeConnection(Key.GetValue("LocalConnectionString"))
                Con.Open()
                Assert.Equal("广西", New System.Data.SqlServerCe.SqlCeCommand("SELECT [省份] FROM [分类省份] WHERE [OneselfID]='450000'", Con).ExecuteScalar())
                Assert.Equal(0, CInt(New System.Data.SqlServerCe.SqlCeCommand("SELECT COUNT(*) FROM [用户试题库c1]", Con).ExecuteScalar()))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub 主界面_登录_AfterTheDatabaseWasResetSetsItUpAgain()
        AddBaseData()
        Dim Data As String = Path.Combine(Dir, "ExamSystemdatabase")
        ' the settings of a setup; 重置数据库 emptied their folder
        Directory.CreateDirectory(Data)
        Using Key As RegistryKey = Registry.CurrentConfig.CreateSubKey("ExamSystem\students")
            Key.SetValue("LoginsvcUri", Login)
            Key.SetValue("LocalConnectionString", "Data Source=" & Data & "\ExamSystem.sdf;Persist Security Info=True;Max Database Size=2047")
            Key.SetValue("TempPath", Data)
            Key.SetValue("DatabasePath", Data & "\ExamSystem.sdf")
        End Using
        Dim LoggedIn As Boolean = True
        Using New StartedFromClientFolder
            ' clicked from the dialog's own loop: Click's DoEvents would take the quit Application.Exit posts to end it
            Assert.Equal({"数据更新完毕!!!"}, Answering(Sub() LoggedIn = New ExamSystem.client.主界面().登录(), Sub(Dialog) If TypeOf Dialog Is 设置数据库地址 Then Find(Of Button)(Dialog, "UltraButton创建数据库").PerformClick() Else Dialog.Close()))
        End Using
        Assert.False(LoggedIn)
        Using Con As New System.Data.SqlServerCe.SqlCeConnection("Data Source=" & Data & "\ExamSystem.sdf")
            Con.Open()
            Assert.Equal("广西", New System.Data.SqlServerCe.SqlCeCommand("SELECT [省份] FROM [分类省份] WHERE [OneselfID]='450000'", Con).ExecuteScalar())
        End Using
    End Sub

End Class
