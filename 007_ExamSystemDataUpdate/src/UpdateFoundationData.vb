' Moves table data between a local database cache and the server through a
' LocalDataCacheSyncAgent, with one Shared function for each table that should only be downloaded.
' Every function does the same steps in the same order. It reads LocalConnectionString from its
' ExamSystemConnUser argument, builds a LocalDataCacheClientSyncProvider from that string and
' attaches it to a new agent. It then marks a long list of agent tables Bidirectional, switches
' one named table to DownloadOnly, and runs Synchronize once. The DownloadOnly write only takes
' effect because it comes after the bulk writes, which otherwise would leave that table
' Bidirectional. Nothing is shared between calls, and each function returns that one session's
' SyncStatistics, typed as Object.
Imports Microsoft.Synchronization
Imports Microsoft.Synchronization.Data
Imports Microsoft.Synchronization.Data.SqlServerCe
Imports System.Data.SqlServerCe

Imports System.Data.SqlClient

Imports ExamSystem.Variables
''' <summary>
''' Holds the per-table update entry points. Each one is Shared, so callers invoke them on the class
''' and pass the connection settings in as an argument rather than through an instance.
''' </summary>
Public Class UpdateFoundationData

    Public ConnstrUserStr As New ExamSystemConnUser


#Region "更新基础数据"
    ''' <summary>
    ''' Runs one sync session in which 分类省份 is only downloaded, while every other table in the list
    ''' is synchronized both ways. This list also sets 用户分类, which no other method in this region
    ''' assigns. Calling this method can therefore upload local 用户分类 changes, while the other
    ''' methods leave that table's direction untouched.
    ''' </summary>
    Public Shared Function Update分类省份(ByVal ConnstrUserStr As ExamSystemConnUser)
        ' Only the local connection string is taken from the argument. A Nothing argument fails
        ' here with a NullReferenceException before any sync object is built.
        Dim LocalContext As String = ConnstrUserStr.LocalConnectionString

        Dim localProvider As LocalDataCacheClientSyncProvider
        ' A new agent per call keeps the direction settings below private to this run, so none of
        ' them carry over into the next Update call.
        Dim agent As LocalDataCacheSyncAgent = New LocalDataCacheSyncAgent()

        ' The client provider is where the agent reads local changes from and applies downloaded
        ' rows to, so LocalContext decides which local database this session works against.
        localProvider = New LocalDataCacheClientSyncProvider(LocalContext)

        ' The provider must be attached before Synchronize runs. The table settings below only
        ' choose a direction; none of them names a database.
        agent.LocalProvider = localProvider
        ' Bidirectional means local inserts, updates and deletes for the table are uploaded and
        ' server changes are downloaded in the same session. The order of these writes among
        ' themselves does not matter, because only the last write to a given table counts.
        agent.分类省份.SyncDirection = SyncDirection.Bidirectional
        agent.分类市地区.SyncDirection = SyncDirection.Bidirectional
        agent.分类县份城区.SyncDirection = SyncDirection.Bidirectional
        agent.数据库升级SQL.SyncDirection = SyncDirection.Bidirectional
        agent.系统版本.SyncDirection = SyncDirection.Bidirectional
        agent.系统信息.SyncDirection = SyncDirection.Bidirectional
        agent.用户日志表.SyncDirection = SyncDirection.Bidirectional
        ' 用户分类 is set only in this method. In every other method of this region, its direction
        ' stays at whatever value the new agent was created with.
        agent.用户分类.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题错误表.SyncDirection = SyncDirection.Bidirectional
        agent.用户年级.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷类别.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷年份.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷适用级别.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题分类.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题难度.SyncDirection = SyncDirection.Bidirectional
        agent.用户所试题属试卷名.SyncDirection = SyncDirection.Bidirectional
        agent.用户题型.SyncDirection = SyncDirection.Bidirectional
        agent.用户校名.SyncDirection = SyncDirection.Bidirectional
        ' The answer table and the question-bank table for each suffix are set as a pair: c1
        ' through c9, then zk, g1, g2, g3 and gk. A new suffix needs both of its tables added here
        ' and in every sibling method.
        agent.用户试题参考答案c1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c4.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c4.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c5.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c5.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c6.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c6.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c7.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c7.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c8.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c8.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c9.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c9.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案zk.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库ZK.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案gk.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库gk.SyncDirection = SyncDirection.Bidirectional
        ' Must stay after the Bidirectional block. 分类省份 was made Bidirectional at the top, and
        ' this later assignment replaces that value, so local 分类省份 rows are not uploaded in this
        ' run. If this line moved above the block, the Bidirectional write that follows would
        ' overwrite it.
        agent.分类省份.SyncDirection = SyncDirection.DownloadOnly
        ' One Synchronize call processes every table configured on the agent, not just 分类省份. The
        ' returned counts therefore cover uploads and downloads across all of them. Failures
        ' surface as exceptions from this call, and this method catches none of them.
        Dim syncStats As SyncStatistics = agent.Synchronize()
        ' The function is declared without an As clause, so it returns Object. A caller that wants
        ' totals such as TotalChangesDownloaded has to convert the result to SyncStatistics first.
        Return syncStats

    End Function
    ''' <summary>
    ''' Same session shape as Update分类省份, but here 分类市地区 is the download-only table and 用户分类 is not
    ''' assigned. Worked trace: calling Update分类省份 and then this method runs two full sessions.
    ''' 分类市地区 is Bidirectional in the first session, so its local edits upload there, and it is
    ''' download only in the second.
    ''' </summary>
    Public Shared Function Update分类市地区(ByVal ConnstrUserStr As ExamSystemConnUser)
        ' The ExamSystemConnUser argument supplies just LocalConnectionString. This method reads
        ' nothing else from it.
        Dim LocalContext As String = ConnstrUserStr.LocalConnectionString

        Dim localProvider As LocalDataCacheClientSyncProvider
        Dim agent As LocalDataCacheSyncAgent = New LocalDataCacheSyncAgent()

        localProvider = New LocalDataCacheClientSyncProvider(LocalContext)

        ' Only the local side is wired up here. No remote provider is assigned in this method, so
        ' the agent uses whatever it was given when it was constructed.
        agent.LocalProvider = localProvider
        ' Worked trace: 分类省份 gets Bidirectional here and nothing later changes it, so it uploads
        ' local edits in this run. 分类市地区 is set Bidirectional on the next line and then
        ' DownloadOnly at the end, so it ends up download only.
        agent.分类省份.SyncDirection = SyncDirection.Bidirectional
        agent.分类市地区.SyncDirection = SyncDirection.Bidirectional
        agent.分类县份城区.SyncDirection = SyncDirection.Bidirectional
        agent.数据库升级SQL.SyncDirection = SyncDirection.Bidirectional
        agent.系统版本.SyncDirection = SyncDirection.Bidirectional
        agent.系统信息.SyncDirection = SyncDirection.Bidirectional
        agent.用户日志表.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题错误表.SyncDirection = SyncDirection.Bidirectional
        agent.用户年级.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷类别.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷年份.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷适用级别.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题分类.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题难度.SyncDirection = SyncDirection.Bidirectional
        agent.用户所试题属试卷名.SyncDirection = SyncDirection.Bidirectional
        agent.用户题型.SyncDirection = SyncDirection.Bidirectional
        agent.用户校名.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c4.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c4.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c5.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c5.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c6.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c6.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c7.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c7.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c8.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c8.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c9.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c9.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案zk.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库ZK.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案gk.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库gk.SyncDirection = SyncDirection.Bidirectional
        ' The last assignment wins. This overrides the Bidirectional value given to 分类市地区 in the
        ' block above, so its rows in the local cache are refreshed from the server while local
        ' edits to them stay unsent in this session.
        agent.分类市地区.SyncDirection = SyncDirection.DownloadOnly
        ' Although only one table is switched, this runs the full table set. It can take as long
        ' as a complete sync and can upload changes from any table left Bidirectional.
        Dim syncStats As SyncStatistics = agent.Synchronize()
        ' The SyncStatistics object is handed back as Object. Failure does not show up in this
        ' value, because it arrives as an exception from Synchronize instead.
        Return syncStats

    End Function

    ''' <summary>
    ''' The download-only target here is 分类县份城区. All other tables in the list sync both ways, and
    ''' the list is the same one that Update分类市地区 uses.
    ''' </summary>
    Public Shared Function Update分类县份城区(ByVal ConnstrUserStr As ExamSystemConnUser)
        ' The string is not checked here. An empty or wrong connection string only causes trouble
        ' once the provider is built or Synchronize runs.
        Dim LocalContext As String = ConnstrUserStr.LocalConnectionString

        Dim localProvider As LocalDataCacheClientSyncProvider
        Dim agent As LocalDataCacheSyncAgent = New LocalDataCacheSyncAgent()

        ' The provider and agent are local to this method, so concurrent calls each get their own
        ' pair. Such calls still work on the same local database if they are given the same
        ' connection string.
        localProvider = New LocalDataCacheClientSyncProvider(LocalContext)
        agent.LocalProvider = localProvider
        agent.分类省份.SyncDirection = SyncDirection.Bidirectional
        agent.分类市地区.SyncDirection = SyncDirection.Bidirectional
        ' 分类县份城区 is written twice in this method: Bidirectional here and DownloadOnly at the end.
        ' Only the final value is in effect when Synchronize runs.
        agent.分类县份城区.SyncDirection = SyncDirection.Bidirectional
        agent.数据库升级SQL.SyncDirection = SyncDirection.Bidirectional
        agent.系统版本.SyncDirection = SyncDirection.Bidirectional
        agent.系统信息.SyncDirection = SyncDirection.Bidirectional
        agent.用户日志表.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题错误表.SyncDirection = SyncDirection.Bidirectional
        agent.用户年级.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷类别.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷年份.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷适用级别.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题分类.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题难度.SyncDirection = SyncDirection.Bidirectional
        agent.用户所试题属试卷名.SyncDirection = SyncDirection.Bidirectional
        agent.用户题型.SyncDirection = SyncDirection.Bidirectional
        agent.用户校名.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c4.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c4.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c5.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c5.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c6.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c6.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c7.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c7.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c8.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c8.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c9.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c9.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案zk.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库ZK.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案gk.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库gk.SyncDirection = SyncDirection.Bidirectional
        ' Placed after the bulk block so that it wins. Apart from the method name, this is the
        ' only statement that differs from Update分类市地区.
        agent.分类县份城区.SyncDirection = SyncDirection.DownloadOnly
        ' Synchronize is synchronous, so the calling thread is blocked until the whole multi-table
        ' session has finished.
        Dim syncStats As SyncStatistics = agent.Synchronize()
        ' The statistics describe the entire session, so they cannot be read as a count for 分类县份城区
        ' alone.
        Return syncStats

    End Function

    ''' <summary>
    ''' Refreshes 系统信息 from the server without sending local changes to it, while every other listed
    ''' table syncs both ways in the same session.
    ''' </summary>
    Public Shared Function Update系统信息(ByVal ConnstrUserStr As ExamSystemConnUser)
        ' The property is read first, so a Nothing argument is reported before any provider or
        ' agent exists.
        Dim LocalContext As String = ConnstrUserStr.LocalConnectionString

        Dim localProvider As LocalDataCacheClientSyncProvider
        Dim agent As LocalDataCacheSyncAgent = New LocalDataCacheSyncAgent()
        localProvider = New LocalDataCacheClientSyncProvider(LocalContext)
        agent.LocalProvider = localProvider
        ' Each line sets the direction of a table the agent already exposes as a property. To
        ' bring a new table into these runs, the agent needs that property first, and then each
        ' sibling method needs a matching line.
        agent.分类省份.SyncDirection = SyncDirection.Bidirectional
        agent.分类市地区.SyncDirection = SyncDirection.Bidirectional
        agent.分类县份城区.SyncDirection = SyncDirection.Bidirectional
        agent.数据库升级SQL.SyncDirection = SyncDirection.Bidirectional
        agent.系统版本.SyncDirection = SyncDirection.Bidirectional
        ' 系统信息 is set Bidirectional here along with the rest, then overridden at the end of the
        ' method.
        agent.系统信息.SyncDirection = SyncDirection.Bidirectional
        agent.用户日志表.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题错误表.SyncDirection = SyncDirection.Bidirectional
        agent.用户年级.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷类别.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷年份.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷适用级别.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题分类.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题难度.SyncDirection = SyncDirection.Bidirectional
        agent.用户所试题属试卷名.SyncDirection = SyncDirection.Bidirectional
        agent.用户题型.SyncDirection = SyncDirection.Bidirectional
        agent.用户校名.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c4.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c4.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c5.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c5.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c6.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c6.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c7.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c7.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c8.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c8.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c9.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c9.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案zk.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库ZK.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案gk.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库gk.SyncDirection = SyncDirection.Bidirectional
        ' The final value for 系统信息 is DownloadOnly. A table's direction holds one value at a time,
        ' so running the same table both ways in different calls depends on each call building its
        ' own agent, as this method does.
        agent.系统信息.SyncDirection = SyncDirection.DownloadOnly
        ' The counts include 系统信息 and every Bidirectional table, so a non-zero upload count does
        ' not mean that 系统信息 was uploaded.
        Dim syncStats As SyncStatistics = agent.Synchronize()
        ' The result goes back as Object, so the caller has to convert it before reading any
        ' counts.
        Return syncStats

    End Function
    ''' <summary>
    ''' Syncs every configured table, with 系统年级 download only. It
    ''' returns the run's SyncStatistics as Object.
    ''' </summary>
    Public Shared Function Update系统年级(ByVal ConnstrUserStr As ExamSystemConnUser)
        ' As in the other methods, only the connection string comes from the argument, and a
        ' Nothing argument fails on this line.
        Dim LocalContext As String = ConnstrUserStr.LocalConnectionString

        Dim localProvider As LocalDataCacheClientSyncProvider
        ' The agent and its provider exist only for this call, so the DownloadOnly setting for
        ' 系统年级 does not affect later calls to the other methods here.
        Dim agent As LocalDataCacheSyncAgent = New LocalDataCacheSyncAgent()
        localProvider = New LocalDataCacheClientSyncProvider(LocalContext)
        ' Attaching the provider ties this run to the local cache named by the argument's
        ' LocalConnectionString.
        agent.LocalProvider = localProvider
        ' Unlike the other methods, this method's download-only table, 系统年级, does not appear
        ' anywhere in this Bidirectional block. Its direction comes entirely from the single
        ' assignment after the block.
        agent.分类省份.SyncDirection = SyncDirection.Bidirectional
        agent.分类市地区.SyncDirection = SyncDirection.Bidirectional
        agent.分类县份城区.SyncDirection = SyncDirection.Bidirectional
        agent.数据库升级SQL.SyncDirection = SyncDirection.Bidirectional
        agent.系统版本.SyncDirection = SyncDirection.Bidirectional
        agent.系统信息.SyncDirection = SyncDirection.Bidirectional
        agent.用户日志表.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题错误表.SyncDirection = SyncDirection.Bidirectional
        agent.用户年级.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷类别.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷年份.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷适用级别.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题分类.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题难度.SyncDirection = SyncDirection.Bidirectional
        agent.用户所试题属试卷名.SyncDirection = SyncDirection.Bidirectional
        agent.用户题型.SyncDirection = SyncDirection.Bidirectional
        agent.用户校名.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c4.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c4.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c5.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c5.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c6.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c6.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c7.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c7.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c8.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c8.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c9.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c9.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案zk.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库ZK.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案gk.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库gk.SyncDirection = SyncDirection.Bidirectional
        ' Must follow the Bidirectional block, or an earlier direction
        ' write would stand. Local edits to 系统年级 are not uploaded in this run.
        agent.系统年级.SyncDirection = SyncDirection.DownloadOnly
        ' The returned counts cover every configured table, not just 系统年级. Exceptions are not
        ' caught here.
        Dim syncStats As SyncStatistics = agent.Synchronize()
        ' The result is returned exactly as Synchronize produced it, with nothing inspected or
        ' summarized first.
        Return syncStats

    End Function
    ''' <summary>
    ''' The download-only target is 用户年级. The remaining tables in the list are both uploaded and
    ''' downloaded during the same session.
    ''' </summary>
    Public Shared Function Update用户年级(ByVal ConnstrUserStr As ExamSystemConnUser)
        ' The connection string is copied into a local String here. Changing the
        ' ExamSystemConnUser object after this line does not redirect the provider built below.
        Dim LocalContext As String = ConnstrUserStr.LocalConnectionString

        Dim localProvider As LocalDataCacheClientSyncProvider
        Dim agent As LocalDataCacheSyncAgent = New LocalDataCacheSyncAgent()
        localProvider = New LocalDataCacheClientSyncProvider(LocalContext)
        agent.LocalProvider = localProvider
        agent.分类省份.SyncDirection = SyncDirection.Bidirectional
        agent.分类市地区.SyncDirection = SyncDirection.Bidirectional
        agent.分类县份城区.SyncDirection = SyncDirection.Bidirectional
        agent.数据库升级SQL.SyncDirection = SyncDirection.Bidirectional
        agent.系统版本.SyncDirection = SyncDirection.Bidirectional
        agent.系统信息.SyncDirection = SyncDirection.Bidirectional
        agent.用户日志表.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题错误表.SyncDirection = SyncDirection.Bidirectional
        ' 用户年级 is Bidirectional at this point and becomes DownloadOnly at the end of the method.
        agent.用户年级.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷类别.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷年份.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷适用级别.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题分类.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题难度.SyncDirection = SyncDirection.Bidirectional
        agent.用户所试题属试卷名.SyncDirection = SyncDirection.Bidirectional
        agent.用户题型.SyncDirection = SyncDirection.Bidirectional
        agent.用户校名.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c4.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c4.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c5.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c5.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c6.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c6.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c7.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c7.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c8.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c8.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c9.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c9.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案zk.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库ZK.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案gk.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库gk.SyncDirection = SyncDirection.Bidirectional
        ' For this run, server changes to 用户年级 are applied to the local cache and its local rows
        ' are not sent up.
        agent.用户年级.SyncDirection = SyncDirection.DownloadOnly
        ' If the connection or any table fails during the session, the error arrives as an
        ' exception, and in that case no statistics are returned.
        Dim syncStats As SyncStatistics = agent.Synchronize()
        ' The caller receives Object and has to cast it to SyncStatistics to read the totals.
        Return syncStats

    End Function
    ''' <summary>
    ''' Same pattern, with 用户试卷类别 as the download-only table. Its list of Bidirectional tables
    ''' matches the one in Update用户年级.
    ''' </summary>
    Public Shared Function Update用户试卷类别(ByVal ConnstrUserStr As ExamSystemConnUser)
        Dim LocalContext As String = ConnstrUserStr.LocalConnectionString

        Dim localProvider As LocalDataCacheClientSyncProvider
        Dim agent As LocalDataCacheSyncAgent = New LocalDataCacheSyncAgent()
        ' Passing a different LocalConnectionString applies the same table settings to another
        ' local cache. The argument is the only way a caller chooses the database.
        localProvider = New LocalDataCacheClientSyncProvider(LocalContext)
        agent.LocalProvider = localProvider
        agent.分类省份.SyncDirection = SyncDirection.Bidirectional
        agent.分类市地区.SyncDirection = SyncDirection.Bidirectional
        agent.分类县份城区.SyncDirection = SyncDirection.Bidirectional
        agent.数据库升级SQL.SyncDirection = SyncDirection.Bidirectional
        agent.系统版本.SyncDirection = SyncDirection.Bidirectional
        agent.系统信息.SyncDirection = SyncDirection.Bidirectional
        agent.用户日志表.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题错误表.SyncDirection = SyncDirection.Bidirectional
        agent.用户年级.SyncDirection = SyncDirection.Bidirectional
        ' 用户试卷类别 first receives Bidirectional here together with its neighbours.
        agent.用户试卷类别.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷年份.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷适用级别.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题分类.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题难度.SyncDirection = SyncDirection.Bidirectional
        agent.用户所试题属试卷名.SyncDirection = SyncDirection.Bidirectional
        agent.用户题型.SyncDirection = SyncDirection.Bidirectional
        agent.用户校名.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c4.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c4.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c5.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c5.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c6.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c6.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c7.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c7.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c8.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c8.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c9.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c9.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案zk.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库ZK.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案gk.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库gk.SyncDirection = SyncDirection.Bidirectional
        ' Overrides the Bidirectional value set for 用户试卷类别 above. When tables are added, keep this
        ' line last, so that no later write for the same table can land after it.
        agent.用户试卷类别.SyncDirection = SyncDirection.DownloadOnly
        ' Every table configured on the agent takes part in this call, so the time it takes grows
        ' with the whole list and not with the one table the method is named for.
        Dim syncStats As SyncStatistics = agent.Synchronize()
        ' Returned untyped, so a caller reads TotalChangesDownloaded or TotalChangesUploaded only
        ' after converting to SyncStatistics.
        Return syncStats

    End Function
    ''' <summary>
    ''' Runs the shared multi-table sync with only 用户试卷年份 restricted to downloads.
    ''' </summary>
    Public Shared Function Update用户试卷年份(ByVal ConnstrUserStr As ExamSystemConnUser)
        Dim LocalContext As String = ConnstrUserStr.LocalConnectionString

        Dim localProvider As LocalDataCacheClientSyncProvider
        Dim agent As LocalDataCacheSyncAgent = New LocalDataCacheSyncAgent()
        ' A fresh provider per call means no connection or cache state from an earlier Update call
        ' is reused here.
        localProvider = New LocalDataCacheClientSyncProvider(LocalContext)
        agent.LocalProvider = localProvider
        agent.分类省份.SyncDirection = SyncDirection.Bidirectional
        agent.分类市地区.SyncDirection = SyncDirection.Bidirectional
        agent.分类县份城区.SyncDirection = SyncDirection.Bidirectional
        agent.数据库升级SQL.SyncDirection = SyncDirection.Bidirectional
        agent.系统版本.SyncDirection = SyncDirection.Bidirectional
        agent.系统信息.SyncDirection = SyncDirection.Bidirectional
        agent.用户日志表.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题错误表.SyncDirection = SyncDirection.Bidirectional
        agent.用户年级.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷类别.SyncDirection = SyncDirection.Bidirectional
        ' Set Bidirectional here, then replaced by the assignment after the block.
        agent.用户试卷年份.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷适用级别.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题分类.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题难度.SyncDirection = SyncDirection.Bidirectional
        agent.用户所试题属试卷名.SyncDirection = SyncDirection.Bidirectional
        agent.用户题型.SyncDirection = SyncDirection.Bidirectional
        agent.用户校名.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c4.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c4.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c5.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c5.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c6.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c6.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c7.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c7.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c8.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c8.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c9.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c9.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案zk.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库ZK.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案gk.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库gk.SyncDirection = SyncDirection.Bidirectional
        ' Makes 用户试卷年份 download only for this session. Local edits to it stay in the cache unsent
        ' until a method that leaves it Bidirectional runs.
        agent.用户试卷年份.SyncDirection = SyncDirection.DownloadOnly
        ' Uploads from the other tables and downloads for all of them happen inside this one call.
        Dim syncStats As SyncStatistics = agent.Synchronize()
        Return syncStats

    End Function
    ''' <summary>
    ''' Download-only target is 用户试卷适用级别. Every other table in the list is synchronized in both
    ''' directions.
    ''' </summary>
    Public Shared Function Update用户试卷适用级别(ByVal ConnstrUserStr As ExamSystemConnUser)
        Dim LocalContext As String = ConnstrUserStr.LocalConnectionString

        Dim localProvider As LocalDataCacheClientSyncProvider
        Dim agent As LocalDataCacheSyncAgent = New LocalDataCacheSyncAgent()
        ' Building the provider from LocalContext fixes which local database every table setting
        ' below applies to.
        localProvider = New LocalDataCacheClientSyncProvider(LocalContext)
        agent.LocalProvider = localProvider
        agent.分类省份.SyncDirection = SyncDirection.Bidirectional
        agent.分类市地区.SyncDirection = SyncDirection.Bidirectional
        agent.分类县份城区.SyncDirection = SyncDirection.Bidirectional
        agent.数据库升级SQL.SyncDirection = SyncDirection.Bidirectional
        agent.系统版本.SyncDirection = SyncDirection.Bidirectional
        agent.系统信息.SyncDirection = SyncDirection.Bidirectional
        agent.用户日志表.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题错误表.SyncDirection = SyncDirection.Bidirectional
        agent.用户年级.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷类别.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷年份.SyncDirection = SyncDirection.Bidirectional
        ' 用户试卷适用级别 is written twice in this method, and only the DownloadOnly write at the end
        ' stays in effect.
        agent.用户试卷适用级别.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题分类.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题难度.SyncDirection = SyncDirection.Bidirectional
        agent.用户所试题属试卷名.SyncDirection = SyncDirection.Bidirectional
        agent.用户题型.SyncDirection = SyncDirection.Bidirectional
        agent.用户校名.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c4.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c4.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c5.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c5.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c6.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c6.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c7.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c7.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c8.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c8.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c9.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c9.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案zk.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库ZK.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案gk.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库gk.SyncDirection = SyncDirection.Bidirectional
        ' Example of the override: the table went Bidirectional, then DownloadOnly, so in this
        ' session it only receives server changes.
        agent.用户试卷适用级别.SyncDirection = SyncDirection.DownloadOnly
        ' The statistics come from the whole session, so download counts here include rows for
        ' tables other than 用户试卷适用级别.
        Dim syncStats As SyncStatistics = agent.Synchronize()
        Return syncStats

    End Function
    ''' <summary>
    ''' Syncs every listed table, with 用户试题分类 restricted to downloads.
    ''' </summary>
    Public Shared Function Update用户试题分类(ByVal ConnstrUserStr As ExamSystemConnUser)
        Dim LocalContext As String = ConnstrUserStr.LocalConnectionString

        Dim localProvider As LocalDataCacheClientSyncProvider
        Dim agent As LocalDataCacheSyncAgent = New LocalDataCacheSyncAgent()
        ' Each call builds and attaches its own provider, so two calls made one after another are
        ' two independent sessions.
        localProvider = New LocalDataCacheClientSyncProvider(LocalContext)
        agent.LocalProvider = localProvider
        agent.分类省份.SyncDirection = SyncDirection.Bidirectional
        agent.分类市地区.SyncDirection = SyncDirection.Bidirectional
        agent.分类县份城区.SyncDirection = SyncDirection.Bidirectional
        agent.数据库升级SQL.SyncDirection = SyncDirection.Bidirectional
        agent.系统版本.SyncDirection = SyncDirection.Bidirectional
        agent.系统信息.SyncDirection = SyncDirection.Bidirectional
        agent.用户日志表.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题错误表.SyncDirection = SyncDirection.Bidirectional
        agent.用户年级.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷类别.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷年份.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷适用级别.SyncDirection = SyncDirection.Bidirectional
        ' 用户试题分类 gets Bidirectional here, but the assignment at the end of the method replaces it.
        agent.用户试题分类.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题难度.SyncDirection = SyncDirection.Bidirectional
        agent.用户所试题属试卷名.SyncDirection = SyncDirection.Bidirectional
        agent.用户题型.SyncDirection = SyncDirection.Bidirectional
        agent.用户校名.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c4.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c4.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c5.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c5.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c6.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c6.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c7.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c7.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c8.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c8.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c9.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c9.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案zk.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库ZK.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案gk.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库gk.SyncDirection = SyncDirection.Bidirectional
        ' Must follow the bulk block. If it came earlier, the Bidirectional write just above would
        ' overwrite it.
        agent.用户试题分类.SyncDirection = SyncDirection.DownloadOnly
        ' Nothing here catches exceptions, so a failed session propagates to the caller unchanged.
        Dim syncStats As SyncStatistics = agent.Synchronize()
        Return syncStats

    End Function
    ''' <summary>
    ''' Download-only target is 用户试题难度, and the rest of the list syncs both ways in the same
    ''' session.
    ''' </summary>
    Public Shared Function Update用户试题难度(ByVal ConnstrUserStr As ExamSystemConnUser)
        Dim LocalContext As String = ConnstrUserStr.LocalConnectionString

        Dim localProvider As LocalDataCacheClientSyncProvider
        Dim agent As LocalDataCacheSyncAgent = New LocalDataCacheSyncAgent()
        ' As in every other method here, the provider depends only on the connection string taken
        ' from the argument.
        localProvider = New LocalDataCacheClientSyncProvider(LocalContext)
        agent.LocalProvider = localProvider
        agent.分类省份.SyncDirection = SyncDirection.Bidirectional
        agent.分类市地区.SyncDirection = SyncDirection.Bidirectional
        agent.分类县份城区.SyncDirection = SyncDirection.Bidirectional
        agent.数据库升级SQL.SyncDirection = SyncDirection.Bidirectional
        agent.系统版本.SyncDirection = SyncDirection.Bidirectional
        agent.系统信息.SyncDirection = SyncDirection.Bidirectional
        agent.用户日志表.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题错误表.SyncDirection = SyncDirection.Bidirectional
        agent.用户年级.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷类别.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷年份.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷适用级别.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题分类.SyncDirection = SyncDirection.Bidirectional
        ' This is a temporary value for 用户试题难度. The override at the end of the method decides the
        ' direction it actually uses.
        agent.用户试题难度.SyncDirection = SyncDirection.Bidirectional
        agent.用户所试题属试卷名.SyncDirection = SyncDirection.Bidirectional
        agent.用户题型.SyncDirection = SyncDirection.Bidirectional
        agent.用户校名.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c4.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c4.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c5.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c5.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c6.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c6.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c7.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c7.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c8.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c8.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c9.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c9.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案zk.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库ZK.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案gk.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库gk.SyncDirection = SyncDirection.Bidirectional
        ' In this run 用户试题难度 takes server changes only, and its local changes wait for a session
        ' in which it is Bidirectional.
        agent.用户试题难度.SyncDirection = SyncDirection.DownloadOnly
        ' A single blocking call covers all configured tables, and its totals are returned below.
        Dim syncStats As SyncStatistics = agent.Synchronize()
        Return syncStats

    End Function
    ''' <summary>
    ''' Runs the shared sync with 用户所试题属试卷名 as the only table set to download only.
    ''' </summary>
    Public Shared Function Update用户所试题属试卷名(ByVal ConnstrUserStr As ExamSystemConnUser)
        Dim LocalContext As String = ConnstrUserStr.LocalConnectionString

        Dim localProvider As LocalDataCacheClientSyncProvider
        Dim agent As LocalDataCacheSyncAgent = New LocalDataCacheSyncAgent()
        ' Provider construction uses the same connection string handling as the other methods, so
        ' the same argument always targets the same local cache.
        localProvider = New LocalDataCacheClientSyncProvider(LocalContext)
        agent.LocalProvider = localProvider
        agent.分类省份.SyncDirection = SyncDirection.Bidirectional
        agent.分类市地区.SyncDirection = SyncDirection.Bidirectional
        agent.分类县份城区.SyncDirection = SyncDirection.Bidirectional
        agent.数据库升级SQL.SyncDirection = SyncDirection.Bidirectional
        agent.系统版本.SyncDirection = SyncDirection.Bidirectional
        agent.系统信息.SyncDirection = SyncDirection.Bidirectional
        agent.用户日志表.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题错误表.SyncDirection = SyncDirection.Bidirectional
        agent.用户年级.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷类别.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷年份.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷适用级别.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题分类.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题难度.SyncDirection = SyncDirection.Bidirectional
        ' 用户所试题属试卷名 is Bidirectional at this point and becomes download only at the end of the
        ' method.
        agent.用户所试题属试卷名.SyncDirection = SyncDirection.Bidirectional
        agent.用户题型.SyncDirection = SyncDirection.Bidirectional
        agent.用户校名.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c4.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c4.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c5.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c5.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c6.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c6.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c7.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c7.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c8.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c8.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c9.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c9.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案zk.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库ZK.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案gk.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库gk.SyncDirection = SyncDirection.Bidirectional
        ' Final direction for 用户所试题属试卷名. Because it comes last, it replaces the Bidirectional
        ' value set above.
        agent.用户所试题属试卷名.SyncDirection = SyncDirection.DownloadOnly
        ' The upload totals from this session can be non-zero even though 用户所试题属试卷名 itself uploads
        ' nothing, because the other tables are Bidirectional.
        Dim syncStats As SyncStatistics = agent.Synchronize()
        Return syncStats

    End Function
    ''' <summary>
    ''' Download-only target is 用户题型. All other tables in the list are uploaded and downloaded in
    ''' the same session.
    ''' </summary>
    Public Shared Function Update用户题型(ByVal ConnstrUserStr As ExamSystemConnUser)
        Dim LocalContext As String = ConnstrUserStr.LocalConnectionString

        Dim localProvider As LocalDataCacheClientSyncProvider
        Dim agent As LocalDataCacheSyncAgent = New LocalDataCacheSyncAgent()
        ' The provider is created anew for every call, and nothing in this class keeps a reference
        ' to it after the method returns.
        localProvider = New LocalDataCacheClientSyncProvider(LocalContext)
        agent.LocalProvider = localProvider
        agent.分类省份.SyncDirection = SyncDirection.Bidirectional
        agent.分类市地区.SyncDirection = SyncDirection.Bidirectional
        agent.分类县份城区.SyncDirection = SyncDirection.Bidirectional
        agent.数据库升级SQL.SyncDirection = SyncDirection.Bidirectional
        agent.系统版本.SyncDirection = SyncDirection.Bidirectional
        agent.系统信息.SyncDirection = SyncDirection.Bidirectional
        agent.用户日志表.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题错误表.SyncDirection = SyncDirection.Bidirectional
        agent.用户年级.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷类别.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷年份.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷适用级别.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题分类.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题难度.SyncDirection = SyncDirection.Bidirectional
        agent.用户所试题属试卷名.SyncDirection = SyncDirection.Bidirectional
        ' 用户题型 is set Bidirectional here with the rest of the list, and that value does not
        ' survive to Synchronize.
        agent.用户题型.SyncDirection = SyncDirection.Bidirectional
        agent.用户校名.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c4.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c4.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c5.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c5.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c6.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c6.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c7.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c7.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c8.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c8.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c9.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c9.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案zk.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库ZK.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案gk.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库gk.SyncDirection = SyncDirection.Bidirectional
        ' The override after the block makes 用户题型 download only for this run.
        agent.用户题型.SyncDirection = SyncDirection.DownloadOnly
        ' Synchronize both uploads pending local changes for the Bidirectional tables and pulls
        ' server changes for every table.
        Dim syncStats As SyncStatistics = agent.Synchronize()
        Return syncStats

    End Function
    ''' <summary>
    ''' Download-only target is 用户校名. Its table list is the same one used by every method here
    ''' except Update分类省份.
    ''' </summary>
    Public Shared Function Update用户校名(ByVal ConnstrUserStr As ExamSystemConnUser)
        Dim LocalContext As String = ConnstrUserStr.LocalConnectionString

        Dim localProvider As LocalDataCacheClientSyncProvider
        Dim agent As LocalDataCacheSyncAgent = New LocalDataCacheSyncAgent()
        ' This provider becomes the agent's local side for the single session this method runs.
        localProvider = New LocalDataCacheClientSyncProvider(LocalContext)
        agent.LocalProvider = localProvider
        agent.分类省份.SyncDirection = SyncDirection.Bidirectional
        agent.分类市地区.SyncDirection = SyncDirection.Bidirectional
        agent.分类县份城区.SyncDirection = SyncDirection.Bidirectional
        agent.数据库升级SQL.SyncDirection = SyncDirection.Bidirectional
        agent.系统版本.SyncDirection = SyncDirection.Bidirectional
        agent.系统信息.SyncDirection = SyncDirection.Bidirectional
        agent.用户日志表.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题错误表.SyncDirection = SyncDirection.Bidirectional
        agent.用户年级.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷类别.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷年份.SyncDirection = SyncDirection.Bidirectional
        agent.用户试卷适用级别.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题分类.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题难度.SyncDirection = SyncDirection.Bidirectional
        agent.用户所试题属试卷名.SyncDirection = SyncDirection.Bidirectional
        agent.用户题型.SyncDirection = SyncDirection.Bidirectional
        ' 用户校名 first receives Bidirectional here, as in every other method of this region.
        agent.用户校名.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c4.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c4.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c5.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c5.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c6.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c6.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c7.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c7.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c8.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c8.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案c9.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库c9.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案zk.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库ZK.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g1.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g2.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库g3.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题参考答案gk.SyncDirection = SyncDirection.Bidirectional
        agent.用户试题库gk.SyncDirection = SyncDirection.Bidirectional
        ' Because this assignment is the last one to 用户校名, it ends download only, so local edits
        ' to it are not sent in this session.
        agent.用户校名.SyncDirection = SyncDirection.DownloadOnly
        ' Any failure in the session comes back as an exception, and this method does not wrap or
        ' handle it.
        Dim syncStats As SyncStatistics = agent.Synchronize()
        ' The SyncStatistics value is returned as Object, so callers convert it before reading any
        ' counts.
        Return syncStats

    End Function
#End Region

End Class
