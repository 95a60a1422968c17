Imports System.Data.Services.Client
Imports System.Diagnostics
Imports System.Net
Imports System.Net.Sockets
Imports System.Windows.Forms
Imports ExamSystem.Dataset.LoginService

' Starts the server stand-in (stubs/ExamServer) under mono on a free loopback port and a new store,
' and stops it when the tests are done.
Public Class ExamServerFixture
    Implements IDisposable

    Public ReadOnly ServiceUri As Uri
    Private ReadOnly server As Process
    Private ReadOnly store As String = Path.Combine(Path.GetTempPath(), "ExamServerTests" & Guid.NewGuid().ToString("N") & ".db3")

    Public Sub New()
        ServiceUri = New Uri("http://127.0.0.1:" & FreePort() & "/ExamSystem/students/LoginService/ServiceExamSystem.svc/")
        Dim sync As String = "http://127.0.0.1:" & FreePort() & "/ExamSystem/students/SyncService/LocalDataCacheSyncService.svc"
        Dim exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ExamServer.exe")
        server = Process.Start(New ProcessStartInfo("mono", """" & exe & """ " & ServiceUri.ToString() & " """ & store & """ " & sync) With {.UseShellExecute = False})
        For i As Integer = 1 To 150
            Try
                Using c As New WebClient()
                    c.DownloadString(ServiceUri)
                End Using
                Return
            Catch ex As WebException
                Threading.Thread.Sleep(200)
            End Try
        Next
        Throw New Exception("ExamServer did not answer at " & ServiceUri.ToString())
    End Sub

    Private Shared Function FreePort() As Integer
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Kill()
        server.WaitForExit()
        File.Delete(store)
    End Sub
End Class

Public Class ServerTests
    Implements IClassFixture(Of ExamServerFixture)

    Private ReadOnly uri As Uri

    Public Sub New(ByVal fixture As ExamServerFixture)
        uri = fixture.ServiceUri
    End Sub

    Private Function Context() As ServiceExamSystemEntities
        Dim ctx As New ServiceExamSystemEntities(uri)
        ctx.Credentials = New ExamSystem.Variables.ExamSystemConnUser().meNetworkCredential
        Return ctx
    End Function

    ' as 003's 注册: the server clock from Systime, the new user added to a tracked 用户表 query
    Private Function Register(ByVal ctx As ServiceExamSystemEntities, ByVal oneselfID As String, ByVal name As String) As 用户表
        Dim clock As New DataServiceCollection(Of Systime)(From o In ctx.Systime)
        Dim tracked As New DataServiceCollection(Of 用户表)(From o In ctx.用户表 Where (o.用户名 = "Username") Select o)
        Dim user As New 用户表 With {.OneselfID = oneselfID, .用户名 = name, .用户密码 = "0CC175B9C0F1B6A831C399E269772661",
            .用户性质 = "注册用户", .锁定 = "否", .F币 = 0, .金额 = 0, .注册日期 = clock(0).Now}
        tracked.Add(user)
        ctx.SaveChanges()
        Return user
    End Function

    <Fact>
    Public Sub RegisteredUserIsReadBackByName()
        Dim user As 用户表 = Register(Context(), "640102R1", "张三")
        Assert.InRange(user.注册日期.Value, DateTime.Now.AddMinutes(-2), DateTime.Now.AddMinutes(2))

        Dim found = (From o In Context().用户表 Where o.用户名 = "张三" Select o).ToList()
        Assert.Equal(1, found.Count)
        Assert.Equal("640102R1", found(0).OneselfID)
        Assert.Equal("注册用户", found(0).用户性质)
        Assert.Equal(user.注册日期, found(0).注册日期)
    End Sub

    <Fact>
    Public Sub ChangedPasswordIsSaved()
        Register(Context(), "640102R2", "李四")
        ' as 003's 修改密码
        Dim ctx As ServiceExamSystemEntities = Context()
        Dim tracked As New DataServiceCollection(Of 用户表)(From o In ctx.用户表 Where o.OneselfID = "640102R2" Select o)
        tracked(0).用户密码 = "NEWHASH"
        ctx.SaveChanges()

        Dim again = (From o In Context().用户表 Where o.OneselfID = "640102R2" Select o).ToList()
        Assert.Equal("NEWHASH", again(0).用户密码)
        Assert.Equal("李四", again(0).用户名)
    End Sub

    <Fact>
    Public Sub RemovedRechargeAmountIsDeleted()
        ' as 005's 充值金额管理: rows added and removed through a BindingSource over the tracked set
        Dim ctx As ServiceExamSystemEntities = Context()
        Dim source As New BindingSource With {.DataSource = New DataServiceCollection(Of 充值金额)(From o In ctx.充值金额 Select o)}
        source.Add(New 充值金额 With {.OneselfID = "M1", .金额 = 100, .倍数 = 2, .开始日期 = #1/1/2026#, .备注 = "一"})
        source.Add(New 充值金额 With {.OneselfID = "M2", .金额 = 50.5D, .倍数 = 1, .备注 = "二"})
        ctx.SaveChanges()

        Dim ctx2 As ServiceExamSystemEntities = Context()
        Dim source2 As New BindingSource With {.DataSource = New DataServiceCollection(Of 充值金额)(From o In ctx2.充值金额 Select o)}
        Assert.Equal(2, source2.Count)
        source2.Position = 0
        source2.RemoveCurrent()
        ctx2.SaveChanges()

        Dim left = (From o In Context().充值金额 Select o).ToList()
        Assert.Equal(1, left.Count)
        Assert.Equal("M2", left(0).OneselfID)
        Assert.Equal(50.5D, left(0).金额)
    End Sub

    <Fact>
    Public Sub CountOfFilteredSet()
        ' as 005's 充值: cards looked up by number, password and state
        Dim ctx As ServiceExamSystemEntities = Context()
        Dim cards As New DataServiceCollection(Of 充值卡密)(From o In ctx.充值卡密 Where o.卡号 = "" Select o)
        cards.Add(New 充值卡密 With {.OneselfID = "K1", .卡号 = "1001", .密码 = "P1", .状态 = "未充值", .金额 = 100})
        cards.Add(New 充值卡密 With {.OneselfID = "K2", .卡号 = "1002", .密码 = "P2", .状态 = "已充值", .金额 = 100})
        ctx.SaveChanges()

        Dim c As ServiceExamSystemEntities = Context()
        Assert.Equal(1, (From o In c.充值卡密 Where o.卡号 = "1001" And o.密码 = "P1" And o.状态 = "未充值" Select o).Count())
        Assert.Equal(0, (From o In c.充值卡密 Where o.卡号 = "1002" And o.密码 = "P2" And o.状态 = "未充值" Select o).Count())
        Assert.Equal(0, (From o In c.充值卡密 Where o.卡号 = "1001" And o.密码 = "wrong" Select o).Count())
    End Sub

    <Fact>
    Public Sub DuplicateKeyInsertFailsAsTheClientReportsIt()
        Register(Context(), "640102R3", "王五")
        Dim ex = Assert.Throws(Of DataServiceRequestException)(Sub() Register(Context(), "640102R3", "赵六"))
        Assert.Equal(500, CType(ex.InnerException, DataServiceClientException).StatusCode)
        Assert.Equal(0, (From o In Context().用户表 Where o.用户名 = "赵六").Count())
    End Sub

    <Fact>
    Public Sub UnknownKeyIsNotFound()
        Dim ex = Assert.Throws(Of DataServiceQueryException)(Sub() Call (From o In Context().用户表 Where o.OneselfID = "none" Select o).ToList())
        Assert.Equal(404, ex.Response.StatusCode)
    End Sub

End Class
