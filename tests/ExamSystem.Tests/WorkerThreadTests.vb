Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports ExamSystem.client
Imports ExamSystem.EXamUser

''' <summary>
''' The forms' worker threads write the forms' controls (CheckForIllegalCrossThreadCalls off), as the
''' program runs them: each write lands on the form's own thread while the user goes on working.
''' </summary>
<Collection("Forms")>
Public Class WorkerThreadTests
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

    Private Shared Function Worker(ByVal Frm As Form) As Thread
        Return Frm.GetType.GetField("ExamSystemThread", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Frm)
    End Function

    <Fact>
    Public Sub 用户分类管理_下载分类_ShowsItsProgressFromTheDownloadThread()
        Dim Ctx As New ExamSystem.Dataset.LoginService.ServiceExamSystemEntities(New Uri(Local.User.LoginsvcUri))
        Dim Tracked As New System.Data.Services.Client.DataServiceCollection(Of ExamSystem.Dataset.LoginService.用户分类)(From o In Ctx.用户分类 Where o.用户OneselfID = "U1" Select o)
        Tracked.Add(New ExamSystem.Dataset.LoginService.用户分类 With {.OneselfID = "S1", .分类 = "服务器分类", .类别 = "复习重点", .FatherID = "0", .用户OneselfID = "U1"})
        Ctx.SaveChanges()
        Dim Frm As New 用户分类管理 With {.ConnstrUserStr = Local.User}
        Frm.Show()
        Application.DoEvents()
        Dim Label As Control = Find(Of Control)(Frm, "UltraLabelInfor")
        Dim Lines As New List(Of String), Threads As New HashSet(Of Integer)
        AddHandler Label.TextChanged, Sub()
                                          Lines.Add(Label.Text)
                                          Threads.Add(Thread.CurrentThread.ManagedThreadId)
                                      End Sub
        Dim Shown = Answering(Sub()
                                  Click(Frm, "UltraButton下载分类")
                                  Until(Function() Not Worker(Frm).IsAlive)
                              End Sub)
        Assert.Equal({"下载完毕!!"}, Shown)
        Assert.Equal({Thread.CurrentThread.ManagedThreadId}, Threads)
        Assert.Equal({"正在下载,请稍候....", "下载完毕!!", "更新复习重点", "更新完毕!!"}, Lines(Lines.Count - 2).Split({vbCrLf}, StringSplitOptions.None))
        Assert.Equal("", Label.Text)
    End Sub

    <Fact>
    Public Sub 首页_SyncsAfterLoginWhileFormsOpenAtOnce()
        Dim Main As New 主界面 With {.ConnstrUserStr = Local.User}
        ' logged in: 主界面_Load opens 首页, whose sync starts on its own thread, and 应用
        Main.Show()
        Dim Home = Main.MdiChildren.OfType(Of 首页).Single
        Dim Threads As New HashSet(Of Integer)
        For Each Box In {"上传成功", "上传失败", "下载成功", "下载失败", "执行时间", "更新状态"}
            AddHandler Find(Of Control)(Home, "UltraTextEditor" & Box).TextChanged, Sub() Threads.Add(Thread.CurrentThread.ManagedThreadId)
        Next
        Dim Items = Main.MainMenuStrip.Items.Cast(Of ToolStripMenuItem).SelectMany(Function(m) m.DropDownItems.Cast(Of ToolStripItem))
        For Each Name In {"用户分类管理", "权限管理", "系统成绩", "知识点管理"}
            Items.First(Function(i) i.Text = Name).PerformClick()
        Next
        ' without a sync service and a local database path the sync ends in its upgrade's message
        Assert.Equal({"数据库不存在，升级失败！！"}, Answering(Sub() Until(Function() Not Worker(Home).IsAlive)))
        Assert.Equal({Thread.CurrentThread.ManagedThreadId}, Threads)
        Assert.Equal("更新数据库构架!", Find(Of Control)(Home, "UltraTextEditor更新状态").Text)
        Assert.Equal(6, Main.MdiChildren.Length)
    End Sub
End Class
