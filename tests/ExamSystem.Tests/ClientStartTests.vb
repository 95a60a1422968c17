Imports System.Reflection
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports ExamSystem.client

''' <summary>
''' The client's start as a user meets it: the settings in the registry as 设置数据库地址 writes them,
''' a user registered on the server, the login answered, then 首页 and 应用 in the main window.
''' </summary>
<Collection("Forms")>
Public Class ClientStartTests
    Implements IClassFixture(Of ExamServerFixture), IDisposable

    Private ReadOnly Local As New LocalExamSystem
    Private ReadOnly Before As New Dictionary(Of String, Object)

    Public Sub New(ByVal Fixture As ExamServerFixture)
        Local.User.LoginsvcUri = Fixture.ServiceUri.ToString
        Using Key As RegistryKey = Registry.CurrentConfig.CreateSubKey("ExamSystem\students")
            For Each Setting In {"LoginsvcUri", "LocalConnectionString", "TempPath", "DatabasePath", "StyleLibraryFile", "DatabaseVersion"}
                Before(Setting) = Key.GetValue(Setting)
            Next
            Key.SetValue("LoginsvcUri", Fixture.ServiceUri.ToString)
            Key.SetValue("LocalConnectionString", Local.User.LocalConnectionString)
            Key.SetValue("TempPath", Local.Dir)
            Key.SetValue("DatabasePath", Path.Combine(Local.Dir, "ExamSystem.sdf"))
            Key.SetValue("StyleLibraryFile", "")
        End Using
        Dim Ctx As New ExamSystem.Dataset.LoginService.ServiceExamSystemEntities(Fixture.ServiceUri)
        Dim Users As New System.Data.Services.Client.DataServiceCollection(Of ExamSystem.Dataset.LoginService.用户表)(From o In Ctx.用户表 Where o.用户名 = "lisi")
        ' rights: only 一年级 语文 (position 10)
        If Users.Count = 0 Then Users.Add(New ExamSystem.Dataset.LoginService.用户表 With {.OneselfID = "L1", .用户名 = "lisi", .姓名 = "李四",
            .用户密码 = ExamSystem.Encryption.ExamSystemMD5.MD5("abc123", 32), .权限 = New String("0"c, 9) & "1" & New String("0"c, 390), .锁定 = "否", .F币 = 0, .金额 = 0})
        Ctx.SaveChanges()
        Local.Run("INSERT INTO [用户试题分类] ([OneselfID],[状态]) VALUES ('CX10011','有效')")
        Local.Run("INSERT INTO [用户试题分类] ([OneselfID],[状态]) VALUES ('CX10021','有效')")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each Open As Form In Application.OpenForms.Cast(Of Form).ToList
            Open.Dispose()
        Next
        Using Key As RegistryKey = Registry.CurrentConfig.CreateSubKey("ExamSystem\students")
            For Each Setting In Before
                If Setting.Value Is Nothing Then Key.DeleteValue(Setting.Key, False) Else Key.SetValue(Setting.Key, Setting.Value)
            Next
        End Using
        ' a key left empty would tell the next start that the setup has run
        If Registry.CurrentConfig.OpenSubKey("ExamSystem\students").ValueCount = 0 Then Registry.CurrentConfig.DeleteSubKey("ExamSystem\students")
        Local.Dispose()
    End Sub

    ''' <summary>Starts the main window as Sub Main does, answering the login dialog with these entries; returns the messages shown.</summary>
    Private Function Start(ByVal Main As 主界面, ByVal 用户名 As String, ByVal 密码 As String) As List(Of String)
        Dim Shown As New List(Of String), Clicked As Boolean
        Using Tick As New Timer With {.Interval = 200}
            AddHandler Tick.Tick, Sub()
                                      For Each Open As Form In Application.OpenForms.Cast(Of Form).ToList
                                          If Open.GetType.Name = "MessageBoxForm" Then
                                              Shown.Add(Open.GetType.GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Open))
                                              Open.Close()
                                          ElseIf TypeOf Open Is 登录 AndAlso Open.Visible Then
                                              If Shown.Count > 0 Then ManagementTests.Member(Of Object)(Open, "UltraButton退出").PerformClick() : Continue For
                                              If Clicked Then Continue For
                                              Clicked = True
                                              ManagementTests.Member(Of Control)(Open, "UltraTextEditor用户名").Text = 用户名
                                              ManagementTests.Member(Of Control)(Open, "UltraTextEditor密码").Text = 密码
                                              ' clicked after this tick returns, so the tick can answer the message box it may show
                                              Dim Login As Form = Open
                                              Login.BeginInvoke(New MethodInvoker(Sub() ManagementTests.Member(Of Object)(Login, "UltraButton登录").PerformClick()))
                                          End If
                                      Next
                                  End Sub
            Tick.Start()
            If Main.登录() Then Main.Show()
            Application.DoEvents()
        End Using
        Return Shown
    End Function

    <Fact>
    Public Sub RegisteredUserLogsInAndSeesHisTabs()
        Dim Main As New 主界面
        Assert.Empty(Start(Main, "lisi", "abc123"))
        Dim Home = Main.MdiChildren.OfType(Of 首页).Single
        Dim App = Main.MdiChildren.OfType(Of 应用).Single
        Assert.Equal("lisi", App.ConnstrUserStr.用户表.Rows(0)("用户名"))
        Assert.Same(App.ConnstrUserStr.用户表, ExamSystem.Variables.ConnstrUserStr.用户表)
        Dim Tabs As Object = ManagementTests.Member(Of Object)(App, "UltraTabControl")
        Assert.True(Tabs.Tabs("一年级").Visible)
        Assert.False(Tabs.Tabs("二年级").Visible)
        ' 首页's sync ends before the test deletes its local database (else it shows 数据库不存在 from its thread to the next test)
        Dim Sync As Threading.Thread = GetType(首页).GetField("ExamSystemThread", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Home)
        Until(Function() Not Sync.IsAlive)
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefused()
        Dim Main As New 主界面
        Assert.Equal({"用户名或密码不正确!!"}, Start(Main, "lisi", "wrong"))
        Assert.False(Main.Visible)
    End Sub

    <Fact>
    Public Sub MenuOpensEveryFormWithTheUser()
        Dim Main As New 主界面 With {.ConnstrUserStr = Local.User}
        Local.User.用户表.Rows(0)("权限") = New String("1"c, 400)
        ' 设置数据库地址 and 数据库管理 end the program when their job is done; they are tested in ManagementTests
        For Each Item As ToolStripItem In Main.MainMenuStrip.Items.Cast(Of ToolStripMenuItem).SelectMany(Function(m) m.DropDownItems.Cast(Of ToolStripItem)).Where(Function(i) i.Text <> "设置数据库地址" AndAlso i.Text <> "数据库管理").ToList
            Item.PerformClick()
            Application.DoEvents()
            Dim Opened As Form = Main.MdiChildren.Last
            Assert.Equal(Item.Text, Opened.GetType.Name)
            Dim Field = Opened.GetType.GetField("ConnstrUserStr")
            If Field IsNot Nothing Then Assert.Same(Local.User, Field.GetValue(Opened))
        Next
        Assert.Equal(22, Main.MdiChildren.Length)
    End Sub

    <Fact>
    Public Sub 应用_AnotherIconShowsItsOwnCategorysKnowledgePoints()
        Dim Main As New 主界面 With {.ConnstrUserStr = Local.User}
        Main.打开窗体(New 应用)
        Dim App = Main.MdiChildren.OfType(Of 应用).Single
        ' 数学 x1, then 语文 x1 while the first 知识点 window is still open
        For Each Icon In {"PictureBox数学资知点x1", "PictureBox语文资知点x1"}
            GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(ManagementTests.Member(Of Control)(App, Icon), {EventArgs.Empty})
            Application.DoEvents()
        Next
        Assert.Equal("CX1001101", Main.MdiChildren.OfType(Of ExamSystem.EXamUser.知识点).Single.用户试题分类OneselfID)
    End Sub

    <Fact>
    Public Sub 应用_HistoryIconsOpenTheirOwnGradesCategory()
        Dim Main As New 主界面 With {.ConnstrUserStr = Local.User}
        Main.打开窗体(New 应用)
        Dim App = Main.MdiChildren.OfType(Of 应用).Single
        Dim Opened As New List(Of String)
        For Each Icon In {"PictureBox历史资知点G2", "PictureBox历史资知点zksj"}
            GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(ManagementTests.Member(Of Control)(App, Icon), {EventArgs.Empty})
            Application.DoEvents()
            Opened.Add(Main.MdiChildren.OfType(Of ExamSystem.EXamUser.知识点).Single.用户试题分类OneselfID)
        Next
        Assert.Equal({"GZ2002107", "CX1010308"}, Opened)
    End Sub

    <Fact>
    Public Sub 应用_EachTabsRightsShowAndHideItsOwnIcons()
        For Each Grade In {"CX10031", "CX10101", "CX10102", "CX10103", "GZ20042", "GZ20043"}
            Local.Run("INSERT INTO [用户试题分类] ([OneselfID],[状态]) VALUES (@p0,'有效')", Grade)
        Next
        ' every right but 三年级's 语文 and 英语 and the 语文 of 中考复习, 高考试卷, 中考测试 and 中考试卷
        Dim Rights As Char() = New String("1"c, 400).ToCharArray
        For Each Position In {30, 34, 100, 160, 170, 180}
            Rights(Position - 1) = "0"c
        Next
        Local.User.用户表.Rows(0)("权限") = New String(Rights)
        ' as 登录 leaves it for 应用
        Dim LoggedIn = ExamSystem.Variables.ConnstrUserStr.用户表
        ExamSystem.Variables.ConnstrUserStr.用户表 = Local.User.用户表
        Dim App As New 应用 With {.ConnstrUserStr = Local.User}
        App.Show()
        ExamSystem.Variables.ConnstrUserStr.用户表 = LoggedIn
        ' the icon's own Show or Hide, whether or not its tab is the one on top
        Dim Shown = Function(Icon As String) CBool(GetType(Control).GetField("is_visible", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(ManagementTests.Member(Of Control)(App, "PictureBox" & Icon)))
        Assert.Equal({True, False, False, True, False, False, False, False},
                     {"语文资知点x2", "语文资知点x3", "英语资知点x3", "语文资知点Gkcs", "语文资知点Gksj", "语文资知点zkfx", "语文资知点zkcs", "语文资知点zksj"}.Select(Shown))
    End Sub
End Class
