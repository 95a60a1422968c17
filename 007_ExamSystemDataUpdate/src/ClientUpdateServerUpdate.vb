Imports ExamSystem.Variables
Imports Microsoft.Synchronization.Data

''' <summary>
''' Sets the sync direction of each local-cache table from the signed-in user's permission string,
''' then runs one synchronization.
''' </summary>
Public Class ClientUpdateServerUpdate

    ''' <summary>
    ''' Each ClientUpdateServerUpdate instance gets its own new ExamSystemConnUser here. UpdateDate
    ''' is Shared and its parameter has the same name, so inside that method the name means the
    ''' argument, and this field is neither read nor written there.
    ''' </summary>
    Public ConnstrUserStr As New ExamSystemConnUser()

    ''' <summary>
    ''' Builds the sync agent, sets each table's direction from the first row's 权限 string, runs one
    ''' sync and returns its statistics. The caller must pass a 用户表 with at least one row, since
    ''' Rows(0) on an empty table throws before any direction is set. Only row 0 is read, so extra
    ''' rows change nothing.
    ''' </summary>
    Public Shared Function UpdateDate(ByVal ConnstrUserStr As ExamSystemConnUser)
        ' The same argument supplies both the cache location and the 用户表 that every permission
        ' test below reads. The caller must therefore fill both on one ExamSystemConnUser before
        ' calling.
        Dim Connstr As String = ConnstrUserStr.LocalConnectionString

        ' A new agent is built on every call, and each table direction below is set on this
        ' instance only. The agent exposes one member per cached table, and each member carries
        ' its own SyncDirection.
        Dim agent As New LocalDataCacheSyncAgent()
        ' The local provider works on the cache database named by LocalConnectionString of the
        ' passed user object.
        Dim localProvider As New LocalDataCacheClientSyncProvider(Connstr)

        ' The provider must be attached to the agent before Synchronize, and it is the only
        ' provider this method assigns.
        agent.LocalProvider = localProvider

        ' This is assigned only by the Synchronize call at the end. If any permission test throws
        ' first, the method leaves without a value ever being stored here.
        Dim Statistics As SyncStatistics

        ' One variable per subject block. Each is assigned character 5 just before its block, so
        ' all fourteen hold the same value.
        Dim 权限_A1 As String
        Dim 权限_A2 As String
        Dim 权限_A3 As String
        Dim 权限_A4 As String
        Dim 权限_A5 As String
        Dim 权限_A6 As String
        Dim 权限_A7 As String
        Dim 权限_A8 As String
        Dim 权限_A9 As String
        Dim 权限_A10 As String
        Dim 权限_A11 As String
        Dim 权限_A12 As String
        Dim 权限_A13 As String
        ' Worked example: if 权限 begins "00003", Mid(权限, 5, 1) is "3". All fourteen variables then
        ' hold "3", and every subject block takes its "3" branch. The blocks differ only in which
        ' flag position they read.
        Dim 权限_A14 As String
        ' Character 5 is the user level, and every subject block below reads it again. Here it is
        ' parsed as a number, so only "1" makes 用户试卷 two-way, matching the only level that gets
        ' two-way subject tables. Every other digit gives DownloadOnly, and a non-digit makes CDbl
        ' throw.
        If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 5, 1)) = 1 Then '管理员
            ' Mid counts from 1, so position 5 is the fifth character. For 权限 = "10001…" it gives
            ' "1", CDbl turns that into 1.0 and 用户试卷 becomes two-way. This CDbl runs before any
            ' subject block, so a character 5 that cannot be parsed throws here first.
            agent.用户试卷.SyncDirection = SyncDirection.Bidirectional
        Else
            ' This runs for "0", for "2" through "9", or for any other character 5 that CDbl
            ' accepts but that is not 1. 用户试卷 then only takes server changes.
            agent.用户试卷.SyncDirection = SyncDirection.DownloadOnly
        End If
        ' Character 1 decides the shared lookup and user tables. The Email tables are
        ' Bidirectional in both branches, 数据库升级SQL and 系统版本 are DownloadOnly in both, and 系统信息 is
        ' Snapshot in both. These tables therefore do not depend on this flag, and changing one
        ' means changing it in both branches.
        If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 1, 1)) = 1 Then '管理员
            ' Character 1 and character 5 are tested independently. For example, 权限 = "00001…"
            ' makes 用户试卷 two-way above but sends these shared tables through the Else. 权限 =
            ' "10000…" lands here yet leaves 用户试卷 DownloadOnly.
            agent.Email.SyncDirection = SyncDirection.Bidirectional
            agent.EmailQQ号段.SyncDirection = SyncDirection.Bidirectional
            agent.Email标题关键字.SyncDirection = SyncDirection.Bidirectional
            agent.Email发件信息.SyncDirection = SyncDirection.Bidirectional
            agent.Email接收服务器.SyncDirection = SyncDirection.Bidirectional
            ' After this line all six Email tables are two-way. They are set the same way in the
            ' Else, so their outcome does not depend on whether character 1 is 1.
            agent.Email接收用户.SyncDirection = SyncDirection.Bidirectional

            ' With character 1 set, the lookup and user tables sync both ways, so local edits are
            ' sent to the server as well as server changes being received.
            agent.分类省份.SyncDirection = SyncDirection.Bidirectional
            ' The three region tables, 分类省份, 分类市地区 and 分类县份城区, always share one direction: all
            ' Bidirectional here and all DownloadOnly in the Else. Keep the three together when
            ' changing either branch.
            agent.分类市地区.SyncDirection = SyncDirection.Bidirectional
            agent.分类县份城区.SyncDirection = SyncDirection.Bidirectional
            ' DownloadOnly even in this branch, so these two tables are never uploaded from any
            ' client by this method.
            agent.数据库升级SQL.SyncDirection = SyncDirection.DownloadOnly
            agent.系统版本.SyncDirection = SyncDirection.DownloadOnly
            ' Of the three 系统 tables, only 系统年级 follows character 1: Bidirectional here and
            ' DownloadOnly in the Else. 系统版本 and 系统信息 are fixed in both branches.
            agent.系统年级.SyncDirection = SyncDirection.Bidirectional
            ' Snapshot in both branches means the whole table is downloaded on each sync and local
            ' changes to it are never sent up.
            agent.系统信息.SyncDirection = SyncDirection.Snapshot
            ' 用户日志表, 用户分类, 用户试题错误表 and 个人收发信息 are Bidirectional in this branch and UploadOnly in
            ' the Else. With character 1 set they also receive server rows; without it they only
            ' send.
            agent.用户日志表.SyncDirection = SyncDirection.Bidirectional
            agent.用户分类.SyncDirection = SyncDirection.Bidirectional
            agent.用户试题错误表.SyncDirection = SyncDirection.Bidirectional
            agent.个人收发信息.SyncDirection = SyncDirection.Bidirectional
            ' 用户年级 and the eight tables after it, nine catalogue tables in all, are Bidirectional
            ' here and DownloadOnly in the Else. For a user without character 1 set, that is the
            ' opposite flow from the four tables above.
            agent.用户年级.SyncDirection = SyncDirection.Bidirectional
            agent.用户试卷类别.SyncDirection = SyncDirection.Bidirectional
            agent.用户试卷年份.SyncDirection = SyncDirection.Bidirectional
            agent.用户试卷适用级别.SyncDirection = SyncDirection.Bidirectional
            agent.用户试题分类.SyncDirection = SyncDirection.Bidirectional
            agent.用户试题难度.SyncDirection = SyncDirection.Bidirectional

            ' 用户试卷 is not listed in either branch. Its direction comes only from character 5
            ' above, so edits to these two lists never change it.
            agent.用户所试题属试卷名.SyncDirection = SyncDirection.Bidirectional
            agent.用户题型.SyncDirection = SyncDirection.Bidirectional
            agent.用户校名.SyncDirection = SyncDirection.Bidirectional
        Else
            ' These are the same six Email settings as in the first branch. The Else runs for any
            ' first character that CDbl can parse and that is not 1, so the Email tables are
            ' two-way on every call that gets this far.
            agent.Email.SyncDirection = SyncDirection.Bidirectional
            agent.EmailQQ号段.SyncDirection = SyncDirection.Bidirectional
            agent.Email标题关键字.SyncDirection = SyncDirection.Bidirectional
            agent.Email发件信息.SyncDirection = SyncDirection.Bidirectional
            agent.Email接收服务器.SyncDirection = SyncDirection.Bidirectional
            agent.Email接收用户.SyncDirection = SyncDirection.Bidirectional

            ' Without character 1 set, the region and grade lookups and the exam-catalogue tables
            ' only come down from the server, so local edits to them are never uploaded.
            agent.分类省份.SyncDirection = SyncDirection.DownloadOnly
            ' Example: with 权限 = "2…", CDbl gives 2.0, not 1, so this branch runs and all three
            ' region tables become DownloadOnly together.
            agent.分类市地区.SyncDirection = SyncDirection.DownloadOnly
            agent.分类县份城区.SyncDirection = SyncDirection.DownloadOnly
            agent.数据库升级SQL.SyncDirection = SyncDirection.DownloadOnly
            agent.系统版本.SyncDirection = SyncDirection.DownloadOnly
            ' In this branch 系统年级 moves to DownloadOnly along with the region tables. For users
            ' without character 1 set, the region tables and 系统年级 are therefore all receive-only.
            agent.系统年级.SyncDirection = SyncDirection.DownloadOnly
            agent.系统信息.SyncDirection = SyncDirection.Snapshot
            ' For users without character 1 set, these four tables are UploadOnly. Local rows go
            ' up to the server, but server rows for these tables are not brought down into this
            ' cache.
            agent.用户日志表.SyncDirection = SyncDirection.UploadOnly
            agent.用户分类.SyncDirection = SyncDirection.UploadOnly
            agent.用户试题错误表.SyncDirection = SyncDirection.UploadOnly
            agent.个人收发信息.SyncDirection = SyncDirection.UploadOnly
            ' Within this branch the direction splits by table group. The four tables above only
            ' send, 用户年级 and the eight after it only receive, and the six Email tables are the
            ' only ones set two-way here.
            agent.用户年级.SyncDirection = SyncDirection.DownloadOnly
            agent.用户试卷类别.SyncDirection = SyncDirection.DownloadOnly
            agent.用户试卷年份.SyncDirection = SyncDirection.DownloadOnly
            agent.用户试卷适用级别.SyncDirection = SyncDirection.DownloadOnly
            agent.用户试题分类.SyncDirection = SyncDirection.DownloadOnly
            agent.用户试题难度.SyncDirection = SyncDirection.DownloadOnly

            ' After this branch, a user without character 1 set can change the server only through
            ' the Email tables and the four UploadOnly tables. 用户试卷 and subject tables can also
            ' upload, but only when character 5 and the flags open them.
            agent.用户所试题属试卷名.SyncDirection = SyncDirection.DownloadOnly
            agent.用户题型.SyncDirection = SyncDirection.DownloadOnly
            agent.用户校名.SyncDirection = SyncDirection.DownloadOnly
        End If


        权限_A1 = Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 5, 1)

        ' Subject 1 (c1). 权限_A1 holds character 5, the same level character that the 用户试卷 check
        ' reads. Level "1" with the flag set gives two-way sync, any other level from "0" to "6"
        ' with the flag set gives DownloadOnly, and an unset flag gives Snapshot. A level
        ' character outside "0" to "6" matches no branch, so this method sets no direction for the
        ' c1 pair.
        If 权限_A1 = "0" Then
            ' Subject flags sit ten characters apart, with flag n at 19 + 10*(n-1). Subject 1 is
            ' at 19 and the last, gk (n = 14), is at 19 + 130 = 149. 权限 must therefore be at least
            ' 149 characters long, or Mid returns no character for the higher flags and CDbl
            ' throws before Synchronize runs. A flag counts as set only when its character is the
            ' digit 1; any other digit counts as unset, and a non-digit makes CDbl throw.
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 19, 1)) = 1 Then
                ' In every branch a subject's reference-answer table and its question table get
                ' the same direction, so keep the two lines paired when editing any branch.
                agent.用户试题参考答案c1.SyncDirection = SyncDirection.DownloadOnly
                ' Example: character 5 "0" with character 19 "1" gives DownloadOnly for both c1
                ' tables. With character 19 "0", the Else runs and both become Snapshot.
                agent.用户试题库c1.SyncDirection = SyncDirection.DownloadOnly
            Else
                ' With the subject flag unset, both tables are fetched in full on every sync and
                ' nothing is uploaded. Local edits to a subject the user does not hold never reach
                ' the server.
                agent.用户试题参考答案c1.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c1.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A1 = "1" Then
            ' Only one of the seven level branches runs, so position 19 is parsed once per call,
            ' and only when the level is "0" to "6".
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 19, 1)) = 1 Then
                ' Level "1" is the only level that uploads question-bank edits, and only for
                ' subjects whose flag is set.
                agent.用户试题参考答案c1.SyncDirection = SyncDirection.Bidirectional
                ' Level "1" also made 用户试卷 two-way at the top. A level-1 user with this flag set
                ' therefore uploads both 用户试卷 and the c1 question and answer tables.
                agent.用户试题库c1.SyncDirection = SyncDirection.Bidirectional
            Else
                ' A level-1 user without the c1 flag gets Snapshot, exactly as every other level
                ' does. The level changes the result only when the flag is 1.
                agent.用户试题参考答案c1.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c1.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A1 = "2" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 19, 1)) = 1 Then
                ' Levels "0" and "2" to "6" all give the same c1 result. The separate branches
                ' exist only to list each level.
                agent.用户试题参考答案c1.SyncDirection = SyncDirection.DownloadOnly
                ' Example: a level-"2" user whose 19th character is "1" gets c1 as DownloadOnly,
                ' the same result as level "0" above.
                agent.用户试题库c1.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c1.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c1.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A1 = "3" Then
            ' Levels "3" to "6" repeat the level "2" branch line for line. Changing the c1 rule
            ' for users other than level 1 means editing the "0", "2", "3", "4", "5" and "6"
            ' branches together, and then the same six in every later block.
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 19, 1)) = 1 Then
                agent.用户试题参考答案c1.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c1.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c1.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c1.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A1 = "4" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 19, 1)) = 1 Then
                agent.用户试题参考答案c1.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c1.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c1.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c1.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A1 = "5" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 19, 1)) = 1 Then
                agent.用户试题参考答案c1.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c1.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c1.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c1.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A1 = "6" Then
            ' Level "6" is the last level tested. A level of "7", "8" or "9" passes the CDbl check
            ' at the top but skips all fourteen blocks. No flag is then read, so a 权限 of only five
            ' characters reaches Synchronize without an error.
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 19, 1)) = 1 Then
                agent.用户试题参考答案c1.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c1.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c1.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c1.SyncDirection = SyncDirection.Snapshot
            End If
        End If

        权限_A2 = Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 5, 1)

        ' Subject 2 (c2): flag at character 29 (19 + 10*1). The level-to-direction mapping is the
        ' same as for c1.
        If 权限_A2 = "0" Then
            ' Each subject is decided on its own. Example: a level-"0" user whose 19th character
            ' is "0" and 29th is "1" gets Snapshot for c1 but DownloadOnly for both c2 tables.
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 29, 1)) = 1 Then
                agent.用户试题参考答案c2.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c2.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c2.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c2.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A2 = "1" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 29, 1)) = 1 Then
                ' Two-way c2 needs level "1" and a 29th character of 1, whatever the c1 flag was.
                ' One level-1 user can thus upload c1 edits while c2 is only refreshed as a
                ' snapshot.
                agent.用户试题参考答案c2.SyncDirection = SyncDirection.Bidirectional
                agent.用户试题库c2.SyncDirection = SyncDirection.Bidirectional
            Else
                agent.用户试题参考答案c2.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c2.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A2 = "2" Then
            ' Level "2" for c2 works like level "2" for c1, but reads position 29 instead of 19.
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 29, 1)) = 1 Then
                agent.用户试题参考答案c2.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c2.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c2.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c2.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A2 = "3" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 29, 1)) = 1 Then
                agent.用户试题参考答案c2.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c2.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c2.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c2.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A2 = "4" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 29, 1)) = 1 Then
                agent.用户试题参考答案c2.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c2.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c2.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c2.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A2 = "5" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 29, 1)) = 1 Then
                agent.用户试题参考答案c2.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c2.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c2.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c2.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A2 = "6" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 29, 1)) = 1 Then
                agent.用户试题参考答案c2.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c2.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c2.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c2.SyncDirection = SyncDirection.Snapshot
            End If
        End If

        权限_A3 = Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 5, 1)

        ' Subject 3 (c3): flag at character 39 (19 + 10*2). The mapping is the same as for c1.
        If 权限_A3 = "0" Then
            ' By the time position 39 is read, positions 19 and 29 have already been parsed for
            ' the same level, so a 权限 that gets here is at least 29 characters long. It must reach
            ' 39 characters for this Mid to return a character.
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 39, 1)) = 1 Then
                agent.用户试题参考答案c3.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c3.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c3.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c3.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A3 = "1" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 39, 1)) = 1 Then
                ' Example: 权限 with "1" at positions 5 and 39 makes both c3 tables Bidirectional,
                ' even if positions 19 and 29 are "0" and c1 and c2 are Snapshot.
                agent.用户试题参考答案c3.SyncDirection = SyncDirection.Bidirectional
                agent.用户试题库c3.SyncDirection = SyncDirection.Bidirectional
            Else
                agent.用户试题参考答案c3.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c3.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A3 = "2" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 39, 1)) = 1 Then
                agent.用户试题参考答案c3.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c3.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c3.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c3.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A3 = "3" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 39, 1)) = 1 Then
                agent.用户试题参考答案c3.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c3.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c3.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c3.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A3 = "4" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 39, 1)) = 1 Then
                agent.用户试题参考答案c3.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c3.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c3.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c3.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A3 = "5" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 39, 1)) = 1 Then
                agent.用户试题参考答案c3.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c3.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c3.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c3.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A3 = "6" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 39, 1)) = 1 Then
                agent.用户试题参考答案c3.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c3.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c3.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c3.SyncDirection = SyncDirection.Snapshot
            End If
        End If

        权限_A4 = Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 5, 1)

        ' Subject 4 (c4): flag at character 49 (19 + 10*3). The mapping is the same as for c1.
        If 权限_A4 = "0" Then
            ' Worked offset: 19 + 10*3 = 49. Take a 权限 of exactly 48 characters with a level from
            ' "0" to "6". It passes the c1 to c3 tests, but Mid returns an empty string here and
            ' CDbl throws, so none of the directions already set reach Synchronize.
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 49, 1)) = 1 Then
                agent.用户试题参考答案c4.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c4.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c4.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c4.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A4 = "1" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 49, 1)) = 1 Then
                ' Example: 权限 with "1" at position 5 and at position 49 gives two-way c4. If the
                ' c1 flag is also set, both subjects upload on the same Synchronize.
                agent.用户试题参考答案c4.SyncDirection = SyncDirection.Bidirectional
                agent.用户试题库c4.SyncDirection = SyncDirection.Bidirectional
            Else
                agent.用户试题参考答案c4.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c4.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A4 = "2" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 49, 1)) = 1 Then
                agent.用户试题参考答案c4.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c4.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c4.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c4.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A4 = "3" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 49, 1)) = 1 Then
                agent.用户试题参考答案c4.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c4.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c4.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c4.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A4 = "4" Then
            ' Level "4" tests position 49 like every other branch in this block. At this level the
            ' result can only be DownloadOnly or Snapshot.
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 49, 1)) = 1 Then
                agent.用户试题参考答案c4.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c4.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c4.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c4.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A4 = "5" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 49, 1)) = 1 Then
                agent.用户试题参考答案c4.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c4.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c4.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c4.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A4 = "6" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 49, 1)) = 1 Then
                agent.用户试题参考答案c4.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c4.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c4.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c4.SyncDirection = SyncDirection.Snapshot
            End If
        End If

        权限_A5 = Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 5, 1)
        ' Subject 5 (c5): flag at character 59 (19 + 10*4). Level "1" with the flag set is the
        ' only two-way case.
        If 权限_A5 = "0" Then
            ' Position 59 belongs to c5. The c1 to c4 results already set on the agent stay as
            ' they are, whatever this test gives, because no block reads or changes another
            ' subject's tables.
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 59, 1)) = 1 Then
                agent.用户试题参考答案c5.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c5.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c5.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c5.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A5 = "1" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 59, 1)) = 1 Then
                ' Example: level "1" with a 59th character "0" falls to the Else below, and both
                ' c5 tables become Snapshot. A "1" at position 59 gives this two-way setting
                ' instead.
                agent.用户试题参考答案c5.SyncDirection = SyncDirection.Bidirectional
                agent.用户试题库c5.SyncDirection = SyncDirection.Bidirectional
            Else
                agent.用户试题参考答案c5.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c5.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A5 = "2" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 59, 1)) = 1 Then
                agent.用户试题参考答案c5.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c5.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c5.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c5.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A5 = "3" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 59, 1)) = 1 Then
                agent.用户试题参考答案c5.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c5.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c5.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c5.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A5 = "4" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 59, 1)) = 1 Then
                agent.用户试题参考答案c5.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c5.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c5.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c5.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A5 = "5" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 59, 1)) = 1 Then
                agent.用户试题参考答案c5.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c5.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c5.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c5.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A5 = "6" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 59, 1)) = 1 Then
                agent.用户试题参考答案c5.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c5.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c5.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c5.SyncDirection = SyncDirection.Snapshot
            End If
        End If

        权限_A6 = Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 5, 1)

        ' Subject 6 (c6): flag at character 69 (19 + 10*5). The mapping is the same as for c1.
        If 权限_A6 = "0" Then
            ' For c6, level "0" behaves like levels "2" to "6". The flag at 69 picks DownloadOnly
            ' or Snapshot, never Bidirectional.
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 69, 1)) = 1 Then
                agent.用户试题参考答案c6.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c6.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c6.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c6.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A6 = "1" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 69, 1)) = 1 Then
                agent.用户试题参考答案c6.SyncDirection = SyncDirection.Bidirectional
                agent.用户试题库c6.SyncDirection = SyncDirection.Bidirectional
            Else
                agent.用户试题参考答案c6.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c6.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A6 = "2" Then
            ' Example: a level-"2" user with "1" at positions 19 and 69 and "0" at every other
            ' flag gets DownloadOnly for c1 and c6 and Snapshot for every other subject.
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 69, 1)) = 1 Then
                agent.用户试题参考答案c6.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c6.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c6.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c6.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A6 = "3" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 69, 1)) = 1 Then
                agent.用户试题参考答案c6.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c6.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c6.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c6.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A6 = "4" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 69, 1)) = 1 Then
                agent.用户试题参考答案c6.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c6.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c6.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c6.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A6 = "5" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 69, 1)) = 1 Then
                agent.用户试题参考答案c6.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c6.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c6.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c6.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A6 = "6" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 69, 1)) = 1 Then
                agent.用户试题参考答案c6.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c6.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c6.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c6.SyncDirection = SyncDirection.Snapshot
            End If
        End If

        权限_A7 = Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 5, 1)

        ' Subject 7 (c7): flag at character 79 (19 + 10*6). Level "1" with the flag set is the
        ' only two-way case.
        If 权限_A7 = "0" Then
            ' Position 79 is c7. Each flag slot is one character, read at its start position. The
            ' nine characters after each slot, such as 20 to 28 after c1, are never read by this
            ' method.
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 79, 1)) = 1 Then
                agent.用户试题参考答案c7.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c7.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c7.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c7.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A7 = "1" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 79, 1)) = 1 Then
                ' For c7, level "1" with position 79 equal to 1 is the only path to Bidirectional.
                ' Every other level stays one-way or Snapshot.
                agent.用户试题参考答案c7.SyncDirection = SyncDirection.Bidirectional
                agent.用户试题库c7.SyncDirection = SyncDirection.Bidirectional
            Else
                agent.用户试题参考答案c7.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c7.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A7 = "2" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 79, 1)) = 1 Then
                agent.用户试题参考答案c7.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c7.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c7.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c7.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A7 = "3" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 79, 1)) = 1 Then
                agent.用户试题参考答案c7.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c7.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c7.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c7.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A7 = "4" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 79, 1)) = 1 Then
                agent.用户试题参考答案c7.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c7.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c7.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c7.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A7 = "5" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 79, 1)) = 1 Then
                agent.用户试题参考答案c7.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c7.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c7.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c7.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A7 = "6" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 79, 1)) = 1 Then
                agent.用户试题参考答案c7.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c7.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c7.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c7.SyncDirection = SyncDirection.Snapshot
            End If
        End If

        权限_A8 = Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 5, 1)

        ' Subject 8 (c8): flag at character 89 (19 + 10*7). The mapping is the same as for c1.
        If 权限_A8 = "0" Then
            ' c8 reads position 89 (19 + 10*7). Characters 2 to 4 and 6 to 18 of 权限 are never read
            ' either. Only positions 1, 5 and the fourteen flag slots affect the result.
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 89, 1)) = 1 Then
                agent.用户试题参考答案c8.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c8.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c8.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c8.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A8 = "1" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 89, 1)) = 1 Then
                ' Example: level "1" with position 89 "1" makes both c8 tables two-way, so local
                ' edits to c8 questions and answers are sent on this Synchronize.
                agent.用户试题参考答案c8.SyncDirection = SyncDirection.Bidirectional
                agent.用户试题库c8.SyncDirection = SyncDirection.Bidirectional
            Else
                agent.用户试题参考答案c8.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c8.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A8 = "2" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 89, 1)) = 1 Then
                agent.用户试题参考答案c8.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c8.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c8.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c8.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A8 = "3" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 89, 1)) = 1 Then
                agent.用户试题参考答案c8.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c8.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c8.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c8.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A8 = "4" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 89, 1)) = 1 Then
                agent.用户试题参考答案c8.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c8.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c8.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c8.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A8 = "5" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 89, 1)) = 1 Then
                agent.用户试题参考答案c8.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c8.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c8.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c8.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A8 = "6" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 89, 1)) = 1 Then
                agent.用户试题参考答案c8.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c8.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c8.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c8.SyncDirection = SyncDirection.Snapshot
            End If
        End If

        权限_A9 = Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 5, 1)

        ' Subject 9 (c9): flag at character 99 (19 + 10*8). The mapping is the same as for c1.
        If 权限_A9 = "0" Then
            ' c9 at 99 is the last subject with a c-number name. The next five blocks use zk, g1,
            ' g2, g3 and gk but keep the ten-character spacing, so block n still reads 19 +
            ' 10*(n-1).
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 99, 1)) = 1 Then
                agent.用户试题参考答案c9.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c9.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c9.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c9.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A9 = "1" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 99, 1)) = 1 Then
                ' Two-way c9 needs both character 5 and character 99 to be 1. With level "1" and a
                ' 99th character "0", the Else below sets Snapshot.
                agent.用户试题参考答案c9.SyncDirection = SyncDirection.Bidirectional
                agent.用户试题库c9.SyncDirection = SyncDirection.Bidirectional
            Else
                agent.用户试题参考答案c9.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c9.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A9 = "2" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 99, 1)) = 1 Then
                agent.用户试题参考答案c9.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c9.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c9.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c9.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A9 = "3" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 99, 1)) = 1 Then
                agent.用户试题参考答案c9.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c9.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c9.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c9.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A9 = "4" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 99, 1)) = 1 Then
                agent.用户试题参考答案c9.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c9.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c9.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c9.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A9 = "5" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 99, 1)) = 1 Then
                agent.用户试题参考答案c9.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c9.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c9.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c9.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A9 = "6" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 99, 1)) = 1 Then
                agent.用户试题参考答案c9.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库c9.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案c9.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库c9.SyncDirection = SyncDirection.Snapshot
            End If
        End If


        权限_A10 = Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 5, 1)

        ' zk is the tenth flag, at character 109 (19 + 10*9). The mapping is the same as for c1.
        If 权限_A10 = "0" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 109, 1)) = 1 Then
                agent.用户试题参考答案zk.SyncDirection = SyncDirection.DownloadOnly
                ' The question table is written 用户试题库ZK, while the answer table uses lower-case
                ' zk. VB matches member names without regard to case, so the capitalisation here
                ' does not change which member is set.
                agent.用户试题库ZK.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案zk.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库ZK.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A10 = "1" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 109, 1)) = 1 Then
                ' Example: level "1" with a 109th character "1" gives this two-way pair. The same
                ' level with "0" there falls to Snapshot just below.
                agent.用户试题参考答案zk.SyncDirection = SyncDirection.Bidirectional
                agent.用户试题库ZK.SyncDirection = SyncDirection.Bidirectional
            Else
                agent.用户试题参考答案zk.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库ZK.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A10 = "2" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 109, 1)) = 1 Then
                agent.用户试题参考答案zk.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库ZK.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案zk.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库ZK.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A10 = "3" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 109, 1)) = 1 Then
                agent.用户试题参考答案zk.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库ZK.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案zk.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库ZK.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A10 = "4" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 109, 1)) = 1 Then
                agent.用户试题参考答案zk.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库ZK.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案zk.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库ZK.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A10 = "5" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 109, 1)) = 1 Then
                agent.用户试题参考答案zk.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库ZK.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案zk.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库ZK.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A10 = "6" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 109, 1)) = 1 Then
                agent.用户试题参考答案zk.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库ZK.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案zk.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库ZK.SyncDirection = SyncDirection.Snapshot
            End If
        End If

        权限_A11 = Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 5, 1)

        ' g1 is the eleventh flag, at character 119 (19 + 10*10). The mapping is the same as for
        ' c1.
        If 权限_A11 = "0" Then
            ' g1 reads position 119. A 权限 that got through the zk test is at least 109 characters
            ' long, and it needs 119 characters for this test to parse.
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 119, 1)) = 1 Then
                agent.用户试题参考答案g1.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库g1.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案g1.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库g1.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A11 = "1" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 119, 1)) = 1 Then
                ' With every flag set, a level-1 user reaches this line in each block. Once g1 is
                ' set, 22 of the 28 subject tables are already two-way.
                agent.用户试题参考答案g1.SyncDirection = SyncDirection.Bidirectional
                agent.用户试题库g1.SyncDirection = SyncDirection.Bidirectional
            Else
                agent.用户试题参考答案g1.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库g1.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A11 = "2" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 119, 1)) = 1 Then
                agent.用户试题参考答案g1.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库g1.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案g1.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库g1.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A11 = "3" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 119, 1)) = 1 Then
                agent.用户试题参考答案g1.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库g1.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案g1.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库g1.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A11 = "4" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 119, 1)) = 1 Then
                agent.用户试题参考答案g1.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库g1.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案g1.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库g1.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A11 = "5" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 119, 1)) = 1 Then
                agent.用户试题参考答案g1.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库g1.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案g1.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库g1.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A11 = "6" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 119, 1)) = 1 Then
                agent.用户试题参考答案g1.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库g1.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案g1.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库g1.SyncDirection = SyncDirection.Snapshot
            End If
        End If

        权限_A12 = Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 5, 1)

        ' g2 is the twelfth flag, at character 129 (19 + 10*11). The mapping is the same as for
        ' c1.
        If 权限_A12 = "0" Then
            ' g2 reads position 129 (19 + 10*11). The level branch taken here is always the
            ' same-numbered branch taken for g1 and every block before it, since all of them use
            ' character 5.
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 129, 1)) = 1 Then
                agent.用户试题参考答案g2.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库g2.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案g2.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库g2.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A12 = "1" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 129, 1)) = 1 Then
                ' Example: a level-"1" user with "1" at position 129 but "0" at 119 ends with g2
                ' two-way and g1 on Snapshot.
                agent.用户试题参考答案g2.SyncDirection = SyncDirection.Bidirectional
                agent.用户试题库g2.SyncDirection = SyncDirection.Bidirectional
            Else
                agent.用户试题参考答案g2.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库g2.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A12 = "2" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 129, 1)) = 1 Then
                agent.用户试题参考答案g2.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库g2.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案g2.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库g2.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A12 = "3" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 129, 1)) = 1 Then
                agent.用户试题参考答案g2.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库g2.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案g2.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库g2.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A12 = "4" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 129, 1)) = 1 Then
                agent.用户试题参考答案g2.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库g2.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案g2.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库g2.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A12 = "5" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 129, 1)) = 1 Then
                agent.用户试题参考答案g2.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库g2.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案g2.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库g2.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A12 = "6" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 129, 1)) = 1 Then
                agent.用户试题参考答案g2.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库g2.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案g2.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库g2.SyncDirection = SyncDirection.Snapshot
            End If
        End If

        权限_A13 = Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 5, 1)

        ' g3 is the thirteenth flag, at character 139 (19 + 10*12). The mapping is the same as for
        ' c1.
        If 权限_A13 = "0" Then
            ' g3 reads position 139 (19 + 10*12), the slot just before the last.
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 139, 1)) = 1 Then
                agent.用户试题参考答案g3.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库g3.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案g3.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库g3.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A13 = "1" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 139, 1)) = 1 Then
                ' g3 is two-way only when both position 5 and position 139 hold 1.
                agent.用户试题参考答案g3.SyncDirection = SyncDirection.Bidirectional
                agent.用户试题库g3.SyncDirection = SyncDirection.Bidirectional
            Else
                agent.用户试题参考答案g3.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库g3.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A13 = "2" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 139, 1)) = 1 Then
                agent.用户试题参考答案g3.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库g3.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案g3.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库g3.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A13 = "3" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 139, 1)) = 1 Then
                agent.用户试题参考答案g3.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库g3.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案g3.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库g3.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A13 = "4" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 139, 1)) = 1 Then
                agent.用户试题参考答案g3.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库g3.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案g3.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库g3.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A13 = "5" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 139, 1)) = 1 Then
                agent.用户试题参考答案g3.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库g3.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案g3.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库g3.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A13 = "6" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 139, 1)) = 1 Then
                agent.用户试题参考答案g3.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库g3.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案g3.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库g3.SyncDirection = SyncDirection.Snapshot
            End If
        End If

        权限_A14 = Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 5, 1)

        ' gk is the fourteenth flag, at character 149 (19 + 10*13). It is the highest position
        ' this method reads, and it sets the minimum length of 权限.
        If 权限_A14 = "0" Then
            ' For a level from "0" to "6", one call makes sixteen CDbl conversions: character 5
            ' and character 1 at the top, then one flag in each of the fourteen blocks. If any of
            ' them throws, Synchronize is never reached.
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 149, 1)) = 1 Then
                agent.用户试题参考答案gk.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库gk.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案gk.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库gk.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A14 = "1" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 149, 1)) = 1 Then
                ' This is the last Bidirectional assignment in the method. Every table that can
                ' become two-way has been decided before this point.
                agent.用户试题参考答案gk.SyncDirection = SyncDirection.Bidirectional
                agent.用户试题库gk.SyncDirection = SyncDirection.Bidirectional
            Else
                agent.用户试题参考答案gk.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库gk.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A14 = "2" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 149, 1)) = 1 Then
                agent.用户试题参考答案gk.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库gk.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案gk.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库gk.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A14 = "3" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 149, 1)) = 1 Then
                agent.用户试题参考答案gk.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库gk.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案gk.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库gk.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A14 = "4" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 149, 1)) = 1 Then
                agent.用户试题参考答案gk.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库gk.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案gk.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库gk.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A14 = "5" Then
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 149, 1)) = 1 Then
                agent.用户试题参考答案gk.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库gk.SyncDirection = SyncDirection.DownloadOnly
            Else
                agent.用户试题参考答案gk.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库gk.SyncDirection = SyncDirection.Snapshot
            End If
        ElseIf 权限_A14 = "6" Then
            ' Level "6" is the final gk branch. Every branch of each block sets both of its
            ' tables, so for any level from "0" to "6" all 28 subject tables have a direction once
            ' this block ends.
            If CDbl(Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 149, 1)) = 1 Then
                ' Take a level-"1" user whose characters 19, 29, …, 149 are all "1". That user
                ' instead takes the "1" branch, so all 28 subject tables (14 question tables and
                ' 14 answer tables) end up Bidirectional. A level-"6" user with the same flags
                ' gets DownloadOnly for all 28 here.
                agent.用户试题参考答案gk.SyncDirection = SyncDirection.DownloadOnly
                agent.用户试题库gk.SyncDirection = SyncDirection.DownloadOnly
            Else
                ' Example: a 149-character 权限 with level "6" and every flag "0" puts all 28
                ' subject tables on Snapshot, so each sync downloads them in full.
                agent.用户试题参考答案gk.SyncDirection = SyncDirection.Snapshot
                agent.用户试题库gk.SyncDirection = SyncDirection.Snapshot
            End If
        End If

        ' Every direction must be set before this call, because the agent applies them when
        ' Synchronize runs. Nothing here catches errors, so a failed sync throws to the caller and
        ' no statistics are returned.
        Statistics = agent.Synchronize()

        ' Assigning to the function name sets the return value. The declaration has no As clause,
        ' so callers receive the SyncStatistics typed as Object and must cast it.
        UpdateDate = Statistics
    End Function

End Class
