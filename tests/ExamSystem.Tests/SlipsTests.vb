Imports System.Data.Services.Client
Imports System.Windows.Forms
Imports ExamSystem.Dataset.LoginService
Imports ExamSystem.DataUpdate
Imports ExamSystem.ExamManagement
Imports ExamSystem.statistics
Imports ExamSystem.Variables

''' <summary>
''' Slips seen by a user: ids made one after another, a message between two users through the sync,
''' 系统成绩's query of the user's own 自动用户.
''' </summary>
<Collection("Forms")>
Public Class SlipsTests
    Implements IClassFixture(Of ExamServerFixture)

    Private ReadOnly Id As String = "T" & Guid.NewGuid().ToString("N").Substring(0, 10)
    Private ReadOnly User As ExamSystemConnUser
    Private ReadOnly Server As ServiceExamSystemEntities

    Public Sub New(ByVal Fixture As ExamServerFixture)
        User = New ExamSystemConnUser With {.LoginsvcUri = Fixture.ServiceUri.ToString, .OneselfID = Id}
        Server = New ServiceExamSystemEntities(Fixture.ServiceUri)
    End Sub

    <Fact>
    Public Sub 充值金额管理_TwoNewOffersBothSave()
        Using Frm As 充值金额管理 = ManagementTests.Show(New 充值金额管理 With {.ConnstrUserStr = User})
            Click(Frm, "UltraButton新建")
            ' a user's second click comes a moment later
            Threading.Thread.Sleep(5)
            Click(Frm, "UltraButton新建")
            Assert.Equal({"保存成功！！"}, Answering(Sub() Click(Frm, "UltraButton保存退出")))
        End Using
        Dim Saved As List(Of String) = (From o In Server.充值金额 Select o).ToList.Select(Function(o) o.OneselfID).Where(Function(o) o.StartsWith(Id)).ToList
        Assert.Equal(2, Saved.Count)
        ' the user's id and four digits
        Assert.All(Saved, Sub(o) Assert.Matches("^" & Id & "\d{4}$", o))
    End Sub

    <Fact>
    Public Sub 系统成绩_查询随机用户_ListsTheUsersAutomaticUsers()
        Dim Tracked As New DataServiceCollection(Of 用户表)(Server, Enumerable.Empty(Of 用户表), TrackingMode.AutoChangeTracking, "用户表", Nothing, Nothing)
        Tracked.Add(New 用户表 With {.OneselfID = "A" & Id, .用户名 = "a" & Id, .推广代码 = Id, .用户性质 = "自动用户", .F币 = 0, .金额 = 0})
        Tracked.Add(New 用户表 With {.OneselfID = "R" & Id, .用户名 = "r" & Id, .推广代码 = Id, .用户性质 = "注册用户", .F币 = 0, .金额 = 0})
        Server.SaveChanges()
        Using Frm As 系统成绩 = ManagementTests.Show(New 系统成绩 With {.ConnstrUserStr = User})
            Click(Frm, "UltraButton1")
            Dim Grid As DataGridView = Find(Of DataGridView)(Frm, "UltraGrid随机用户")
            Assert.Equal(1, RowCount(Grid))
            Assert.Equal("A" & Id, Grid.Rows(0).Cells("OneselfID").Value)
        End Using
    End Sub

    ''' <summary>A signed-in user on a machine of his own, its local database set up by a first sync.</summary>
    Private Function Machine(ByVal OneselfID As String, ByVal 权限 As String) As LocalExamSystem
        Machine = New LocalExamSystem
        Machine.User.OneselfID = OneselfID
        Machine.User.用户表.Rows(0)("OneselfID") = OneselfID
        Machine.User.用户表.Rows(0)("权限") = 权限
        Machine.User.LoginsvcUri = User.LoginsvcUri
        ClientUpdateServerUpdate.UpdateDate(Machine.User)
    End Function

    <Fact>
    Public Sub 个人信息箱_AMessageSentReachesTheOtherUserAfterASync()
        ' the sync service at the address of this project's App.config, on a store of its own
        Dim Store As String = Path.Combine(Path.GetTempPath(), "slips" & Guid.NewGuid().ToString("N") & ".db3")
        ExamServer.ExamStore.Open(Store).Dispose()
        Dim Service As New ExamServer.SyncService(Store)
        Service.Start("http://127.0.0.1:8187/ExamSystem/students/SyncService/LocalDataCacheSyncService.svc")
        Try
            Using Sender As LocalExamSystem = Machine("640102S1", New String("0"c, 400)),
                  Frm As 个人信息箱 = ManagementTests.Show(New 个人信息箱 With {.ConnstrUserStr = Sender.User})
                Find(Of TabControl)(Frm, "UltraTabControl1").SelectedIndex = 1
                ManagementTests.Type(Frm, "UltraTextEditor收件人", "640102R1")
                ManagementTests.Type(Frm, "UltraTextEditor发件标题", "hello")
                Assert.Equal({"发送成功!!"}, Answering(Sub() Click(Frm, "UltraButton发信")))
                ClientUpdateServerUpdate.UpdateDate(Sender.User)
            End Using
            Using Receiver As LocalExamSystem = Machine("640102R1", "1" & New String("0"c, 399)),
                  Frm As 个人信息箱 = ManagementTests.Show(New 个人信息箱 With {.ConnstrUserStr = Receiver.User})
                Dim Grid As DataGridView = Find(Of DataGridView)(Frm, "UltraGrid个人收发信息")
                Assert.Equal(1, RowCount(Grid))
                ClickRow(Grid, 0)
                Assert.Equal({"hello", "640102S1"}, {Find(Of Control)(Frm, "UltraTextEditor标题").Text, Find(Of Control)(Frm, "UltraTextEditor发件人").Text})
            End Using
        Finally
            Service.Stop()
            File.Delete(Store)
        End Try
    End Sub
End Class
