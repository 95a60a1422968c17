Imports System.Data.SqlServerCe
Imports System.ServiceModel
Imports ExamSystem.DataUpdate
Imports ExamSystem.Variables
Imports Microsoft.Synchronization.Data
Imports Mono.Data.Sqlite

''' <summary>
''' 007's ClientUpdateServerUpdate.UpdateDate (首页's 更新数据) between a local database made from the
''' shipped Examsystem.sql and the server stand-in's sync service on a new store. The agent's WCF
''' client takes its endpoint from this project's App.config, where the service is started.
''' </summary>
<Collection("Forms")>
Public Class SyncTests
    Implements IDisposable

    Private Const Address As String = "http://127.0.0.1:8187/ExamSystem/students/SyncService/LocalDataCacheSyncService.svc"
    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "sync" & Guid.NewGuid().ToString("N"))
    Private ReadOnly store As String = Path.Combine(dir, "ExamServer.db3")
    Private ReadOnly service As New ExamServer.SyncService(store)
    Private ReadOnly conn As String
    Private stopped As Boolean

    Public Sub New()
        Directory.CreateDirectory(dir)
        ExamServer.ExamStore.Open(store).Dispose()
        service.Start(Address)
        Call New SqlCeEngine("Data Source =" & dir & "\ExamSystem.sdf").CreateDatabase()
        conn = "Data Source=" & dir & "\ExamSystem.sdf;Persist Security Info=True;Max Database Size=2047"
        Dim script As String = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Examsystem.sql"))
        For Each batch As String In Replace(script, "GO", "& ").Split("&"c)
            If batch.Replace(" ", "").Length > 0 Then Local(batch)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not stopped Then service.Stop()
        Directory.Delete(dir, True)
    End Sub

    ' The signed-in user: 权限 character 1 (admin) and 5 (level) as given, no subject flags.
    Private Function User(ByVal admin As Char, ByVal level As Char) As ExamSystemConnUser
        Dim u As New ExamSystemConnUser With {.LocalConnectionString = conn, .用户表 = New DataTable("用户表")}
        u.用户表.Columns.Add("权限")
        u.用户表.Rows.Add(admin & "000" & level & New String("0"c, 155))
        Return u
    End Function

    Private Sub Local(ByVal sql As String)
        Using con As New SqlCeConnection(conn)
            con.Open()
            Call New SqlCeCommand(sql, con).ExecuteNonQuery()
        End Using
    End Sub

    Private Function LocalIds(ByVal table As String) As String()
        Using con As New SqlCeConnection(conn)
            con.Open()
            Dim read As New DataTable
            Call New SqlCeDataAdapter("SELECT OneselfID FROM [" & table & "] ORDER BY OneselfID", con).Fill(read)
            Return read.Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray()
        End Using
    End Function

    Private Sub Server(ByVal sql As String)
        Using con As New SqliteConnection("Data Source=" & store)
            con.Open()
            Call New SqliteCommand(sql, con).ExecuteNonQuery()
        End Using
    End Sub

    Private Function ServerIds(ByVal table As String) As String()
        Using con As New SqliteConnection("Data Source=" & store)
            con.Open()
            Dim read As New DataTable
            Call New SqliteDataAdapter("SELECT OneselfID FROM """ & table & """ ORDER BY OneselfID", con).Fill(read)
            Return read.Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray()
        End Using
    End Function

    <Fact>
    Public Sub UpdateDate_TwoWayTableSendsTheLocalRowUpAndBringsTheServerRowDown()
        Server("INSERT INTO 用户试卷 (OneselfID, 试卷名称) VALUES ('S1', '期中')")
        Dim first As SyncStatistics = ClientUpdateServerUpdate.UpdateDate(User("1"c, "1"c))
        Assert.Equal(1, first.DownloadChangesApplied)
        Assert.Equal({"S1"}, LocalIds("用户试卷"))

        Local("INSERT INTO [用户试卷] ([OneselfID], [试卷名称]) VALUES ('L1', '期末')")
        Server("INSERT INTO 用户试卷 (OneselfID, 试卷名称) VALUES ('S2', '月考')")
        Dim second As SyncStatistics = ClientUpdateServerUpdate.UpdateDate(User("1"c, "1"c))

        Assert.Equal(1, second.UploadChangesApplied)
        Assert.Equal(1, second.DownloadChangesApplied)
        Assert.Equal(0, second.UploadChangesFailed + second.DownloadChangesFailed)
        Assert.True(second.SyncStartTime <= second.SyncCompleteTime)
        Assert.Equal({"L1", "S1", "S2"}, ServerIds("用户试卷"))
        Assert.Equal({"L1", "S1", "S2"}, LocalIds("用户试卷"))
        ' The tables made from the server's on the first sync keep the columns the forms read.
        Local("UPDATE [用户试题库c1] SET [FatherID] = '', [添加人FatherID] = '', [知识点Father] = ''")
        ' Nothing changed since: nothing moves.
        Dim third As SyncStatistics = ClientUpdateServerUpdate.UpdateDate(User("1"c, "1"c))
        Assert.Equal(0, third.UploadChangesApplied + third.DownloadChangesApplied)
    End Sub

    <Fact>
    Public Sub UpdateDate_OneWayTablesMoveRowsOnlyTheirWay()
        ClientUpdateServerUpdate.UpdateDate(User("0"c, "0"c))
        ' 用户试卷 is download-only and 用户日志表 upload-only for a user who is neither admin nor level 1.
        Local("INSERT INTO [用户试卷] ([OneselfID]) VALUES ('L1')")
        Server("INSERT INTO 用户试卷 (OneselfID) VALUES ('S1')")
        Local("INSERT INTO [用户日志表] ([OneselfID]) VALUES ('L2')")
        Server("INSERT INTO 用户日志表 (OneselfID) VALUES ('S2')")
        Dim stats As SyncStatistics = ClientUpdateServerUpdate.UpdateDate(User("0"c, "0"c))

        Assert.Equal(1, stats.UploadChangesApplied)
        Assert.Equal(1, stats.DownloadChangesApplied)
        Assert.Equal({"S1"}, ServerIds("用户试卷"))
        Assert.Equal({"L1", "S1"}, LocalIds("用户试卷"))
        Assert.Equal({"L2", "S2"}, ServerIds("用户日志表"))
        Assert.Equal({"L2"}, LocalIds("用户日志表"))
    End Sub

    <Fact>
    Public Sub UpdateDate_ThrowsWhenTheServerIsStopped()
        service.Stop()
        stopped = True
        Local("INSERT INTO [用户试卷] ([OneselfID]) VALUES ('L1')")
        Assert.ThrowsAny(Of CommunicationException)(Function() ClientUpdateServerUpdate.UpdateDate(User("1"c, "1"c)))
        Assert.Equal({"L1"}, LocalIds("用户试卷"))
    End Sub
End Class
