' Counts how many records the user in 用户OneselfID entered, and how many they reviewed, in each of
' 44 entity sets, and shows the counts in UltraGrid1. The method first returns at once if the ID
' is empty, then disables the statistics button. It builds a four-column DataTable, binds it to
' the grid and adds one row per set in a fixed order. Each row comes from two Count queries over
' ServicContext, or one for the mail set, so a run makes 87 queries. Three running totals feed a
' closing 总计 row, and only then is the button enabled again.
Imports ExamSystem.Dataset
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports ExamSystem.Function

Partial Public Class 录入信息统计
  Inherits System.Windows.Forms.Form

#Region "管理员录入信息统计"


  ''' <summary>
  ''' Builds one grid row per content table for the current user: how many records carry their ID
  ''' as adder, how many as reviewer, and the sum of the two. A closing row holds the column
  ''' totals. Every Count below runs its query at once, two per table (one for the mail accounts),
  ''' one after another, so one run lasts as long as all those requests together.
  ''' </summary>
  Private Sub Get个人录入数据统计()
    ' Entered count for the set being processed. Every block assigns it again before using it, so
    ' no value carries over from the previous set.
    Dim 录入数 As Integer
    ' Reviewed count for the set being processed. Every block assigns it before computing
    ' SumRscount; a block that skipped this would reuse the previous set's figure.
    Dim 审核数 As Integer
    ' Per-row total, always 录入数 + 审核数 for the current set and recomputed in every block.
    Dim SumRscount As Integer


    ' Running total of the 录入数量 column. It is typed Object, so each addition is late-bound; that
    ' compiles only with Option Strict Off. It starts at 0, so the total row shows 0 rather than
    ' an empty cell when nothing matches.
    Dim legall As Object = 0 '录入数合计
    ' Running total of the 审核数量 column, built the same late-bound way as legall.
    Dim daishenhe As Object = 0 '审核数合计
    ' Running total of the 合计数量 column. Each row adds 录入数 + 审核数, so at the end this equals legall
    ' + daishenhe. For example, rows of (2, 1) and (4, 0) give 3 + 4 = 7, which matches 6 + 1.
    Dim SumSumRscount As Object = 0 ' 合计数

    '令引用UltraButton不可用（统计的时候点击按钮会出现卡死的问题）
    If 用户OneselfID = "" Then Exit Sub
    ' The only early exit is the ID check above, so every run that gets this far disables the
    ' button. The button is enabled again only after the 总计 row has been added.
    UltraButton统计录入.Enabled = False


    '定义统计数据列表
    Dim Dataset系统维护 As New System.Data.DataSet
    ' A new DataTable and DataSet are created on every call, so a second run replaces the grid's
    ' data instead of adding rows to the first run's table.
    Dim dttable1新闻发布 As New DataTable
    ' Columns added by name alone get the String data type, so every count passed to Rows.Add
    ' below is stored as text.
    dttable1新闻发布.Columns.Add("名称")
    dttable1新闻发布.Columns.Add("录入数量")
    dttable1新闻发布.Columns.Add("审核数量")
    dttable1新闻发布.Columns.Add("合计数量")
    ' The table joins the DataSet under a default name, since none is given. It is the set's only
    ' table, so it is the one the grid shows.
    Dataset系统维护.Tables.Add(dttable1新闻发布)

    ' The grid is bound before any row exists. The rows added below reach it through the
    ' DataTable's change notifications, so this line does not need to move after the loop of
    ' blocks.
    Me.UltraGrid1.DataSource = Dataset系统维护

    '------------------------------------------------1
    Dim reslut = From EF In ServicContext.Email发件信息 Where EF.用户OneselfID = 用户OneselfID
    录入数 = reslut.Count

    ' Email发件信息 has no reviewer field: a user's mail account is never reviewed.
    审核数 = 0
    ' 审核数 is 0 here, so this row's 合计数量 always equals its 录入数量.
    SumRscount = 录入数 + 审核数
    ' Values are matched to columns by position, in the order 名称, 录入数量, 审核数量, 合计数量. Every later
    ' Rows.Add keeps that order.
    dttable1新闻发布.Rows.Add("Email信箱", 录入数, 审核数, SumRscount)

    ' Each block ends with these three additions. Leaving them out of a block would drop that set
    ' from the 总计 row but still show its own row.
    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount

    '--------------------------------------------------------1
    Dim reslt分类省份 = From EF In ServicContext.分类省份 Where EF.添加OneselfID = 用户OneselfID
    录入数 = reslt分类省份.Count

    ' The reviewer count is a separate query over the same set, not a split of the adder query. A
    ' record this user both added and reviewed is counted in both columns.
    Dim und1分类省份 = From EF In ServicContext.分类省份 Where EF.审核用户OneselfID = 用户OneselfID
    审核数 = und1分类省份.Count
    ' Because the two queries overlap, the row total can exceed the number of distinct records.
    ' For example, 3 added and 2 reviewed, with 1 record in both, gives 5 here for 4 records.
    SumRscount = 录入数 + 审核数
    ' For this set and the ones up to 用户试题参考答案, the row label is the same as the queried entity
    ' set name.
    dttable1新闻发布.Rows.Add("分类省份", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '------------------------------------------------------------1
    Dim reslt分类市地区 = From EF In ServicContext.分类市地区 Where EF.添加OneselfID = 用户OneselfID
    录入数 = reslt分类市地区.Count

    Dim und1分类市地区 = From EF In ServicContext.分类市地区 Where EF.审核用户OneselfID = 用户OneselfID
    审核数 = und1分类市地区.Count
    ' Same pattern as the block above: the adder query filters on 添加OneselfID and the reviewer
    ' query on 审核用户OneselfID.
    SumRscount = 录入数 + 审核数
    dttable1新闻发布.Rows.Add("分类市地区", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '------------------------------------------------------------1
    Dim reslt分类县份城区 = From EF In ServicContext.分类县份城区 Where EF.添加OneselfID = 用户OneselfID
    录入数 = reslt分类县份城区.Count

    Dim und1分类县份城区 = From EF In ServicContext.分类县份城区 Where EF.审核用户OneselfID = 用户OneselfID
    审核数 = und1分类县份城区.Count
    SumRscount = 录入数 + 审核数
    dttable1新闻发布.Rows.Add("分类县份城区", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '------------------------------------------------------------1
    Dim reslt系统年级 = From EF In ServicContext.系统年级 Where EF.添加OneselfID = 用户OneselfID
    录入数 = reslt系统年级.Count

    Dim und1系统年级 = From EF In ServicContext.系统年级 Where EF.审核用户OneselfID = 用户OneselfID
    审核数 = und1系统年级.Count
    SumRscount = 录入数 + 审核数
    ' Rows appear in the grid in the order these blocks run, because nothing sorts the table.
    dttable1新闻发布.Rows.Add("系统年级", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '------------------------------------------------------------1
    Dim reslt用户年级 = From EF In ServicContext.用户年级 Where EF.添加OneselfID = 用户OneselfID
    录入数 = reslt用户年级.Count

    Dim und1用户年级 = From EF In ServicContext.用户年级 Where EF.审核用户OneselfID = 用户OneselfID
    审核数 = und1用户年级.Count
    SumRscount = 录入数 + 审核数
    dttable1新闻发布.Rows.Add("用户年级", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '------------------------------------------------------------1
    Dim reslt用户试卷 = From EF In ServicContext.用户试卷 Where EF.添加OneselfID = 用户OneselfID
    录入数 = reslt用户试卷.Count

    Dim und1用户试卷 = From EF In ServicContext.用户试卷 Where EF.审核用户OneselfID = 用户OneselfID
    审核数 = und1用户试卷.Count
    SumRscount = 录入数 + 审核数
    dttable1新闻发布.Rows.Add("用户试卷", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '------------------------------------------------------------1
    Dim reslt用户试卷类别 = From EF In ServicContext.用户试卷类别 Where EF.添加OneselfID = 用户OneselfID
    录入数 = reslt用户试卷类别.Count

    Dim und1用户试卷类别 = From EF In ServicContext.用户试卷类别 Where EF.审核用户OneselfID = 用户OneselfID
    审核数 = und1用户试卷类别.Count
    SumRscount = 录入数 + 审核数
    dttable1新闻发布.Rows.Add("用户试卷类别", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '------------------------------------------------------------1
    Dim reslt用户试卷年份 = From EF In ServicContext.用户试卷年份 Where EF.添加OneselfID = 用户OneselfID
    录入数 = reslt用户试卷年份.Count

    Dim und1用户试卷年份 = From EF In ServicContext.用户试卷年份 Where EF.审核用户OneselfID = 用户OneselfID
    审核数 = und1用户试卷年份.Count
    SumRscount = 录入数 + 审核数
    dttable1新闻发布.Rows.Add("用户试卷年份", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户试卷适用级别 = From EF In ServicContext.用户试卷适用级别 Where EF.添加OneselfID = 用户OneselfID
    录入数 = reslt用户试卷适用级别.Count

    Dim und1用户试卷适用级别 = From EF In ServicContext.用户试卷适用级别 Where EF.审核用户OneselfID = 用户OneselfID
    审核数 = und1用户试卷适用级别.Count
    SumRscount = 录入数 + 审核数
    dttable1新闻发布.Rows.Add("用户试卷适用级别", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '---------------------------------------------------------------1
    Dim reslt用户试题参考答案 = From EF In ServicContext.用户试题参考答案 Where EF.添加OneselfID = 用户OneselfID
    录入数 = reslt用户试题参考答案.Count

    Dim und1用户试题参考答案 = From EF In ServicContext.用户试题参考答案 Where EF.审核用户OneselfID = 用户OneselfID
    审核数 = und1用户试题参考答案.Count
    SumRscount = 录入数 + 审核数
    ' The plain 用户试题参考答案 set gets its own row, apart from the c1–c9, zk, g1–g3 and gk variants
    ' below.
    dttable1新闻发布.Rows.Add("用户试题参考答案", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户试题参考答案c1 = From EF In ServicContext.用户试题参考答案c1 Where EF.添加OneselfID = 用户OneselfID
    录入数 = reslt用户试题参考答案c1.Count

    Dim und1用户试题参考答案c1 = From EF In ServicContext.用户试题参考答案c1 Where EF.审核用户OneselfID = 用户OneselfID
    审核数 = und1用户试题参考答案c1.Count
    SumRscount = 录入数 + 审核数
    ' From here the label no longer matches the set name. The set 用户试题参考答案c1 is shown as
    ' 一年级用户试题参考答案, and the following blocks pair each suffixed set with its own label in the same
    ' way.
    dttable1新闻发布.Rows.Add("一年级用户试题参考答案", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户试题参考答案c2 = From EF In ServicContext.用户试题参考答案c2 Where EF.添加OneselfID = 用户OneselfID
    录入数 = reslt用户试题参考答案c2.Count

    Dim und1用户试题参考答案c2 = From EF In ServicContext.用户试题参考答案c2 Where EF.审核用户OneselfID = 用户OneselfID
    审核数 = und1用户试题参考答案c2.Count
    SumRscount = 录入数 + 审核数
    dttable1新闻发布.Rows.Add("二年级用户试题参考答案", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户试题参考答案c = From EF In ServicContext.用户试题参考答案c3 Where EF.添加OneselfID = 用户OneselfID
    录入数 = reslt用户试题参考答案c.Count

    ' This block queries 用户试题参考答案c3 through variables without the 3 suffix. The set queried and
    ' the label 三年级用户试题参考答案 are what decide the row.
    Dim und1用户试题参考答案c = From EF In ServicContext.用户试题参考答案c3 Where EF.审核用户OneselfID = 用户OneselfID
    审核数 = und1用户试题参考答案c.Count
    SumRscount = 录入数 + 审核数
    dttable1新闻发布.Rows.Add("三年级用户试题参考答案", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户试题参考答案c4 = From EF In ServicContext.用户试题参考答案c4 Where EF.添加OneselfID = 用户OneselfID
    录入数 = reslt用户试题参考答案c4.Count

    Dim und1用户试题参考答案c4 = From EF In ServicContext.用户试题参考答案c4 Where EF.审核用户OneselfID = 用户OneselfID
    审核数 = und1用户试题参考答案c4.Count
    SumRscount = 录入数 + 审核数
    dttable1新闻发布.Rows.Add("四年级用户试题参考答案", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户试题参考答案c5 = From EF In ServicContext.用户试题参考答案c5 Where EF.添加OneselfID = 用户OneselfID
    录入数 = reslt用户试题参考答案c5.Count

    Dim und1用户试题参考答案c5 = From EF In ServicContext.用户试题参考答案c5 Where EF.审核用户OneselfID = 用户OneselfID
    审核数 = und1用户试题参考答案c5.Count
    SumRscount = 录入数 + 审核数
    dttable1新闻发布.Rows.Add("五年级用户试题参考答案", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户试题参考答案c6 = From EF In ServicContext.用户试题参考答案c6 Where EF.添加OneselfID = 用户OneselfID
    录入数 = reslt用户试题参考答案c6.Count

    Dim und1用户试题参考答案c6 = From EF In ServicContext.用户试题参考答案c6 Where EF.审核用户OneselfID = 用户OneselfID
    审核数 = und1用户试题参考答案c6.Count
    SumRscount = 录入数 + 审核数
    dttable1新闻发布.Rows.Add("六年级用户试题参考答案", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户试题参考答案c7 = From EF In ServicContext.用户试题参考答案c7 Where EF.添加OneselfID = 用户OneselfID
    录入数 = reslt用户试题参考答案c7.Count

    Dim und1用户试题参考答案c7 = From EF In ServicContext.用户试题参考答案c7 Where EF.审核用户OneselfID = 用户OneselfID
    审核数 = und1用户试题参考答案c7.Count
    SumRscount = 录入数 + 审核数
    dttable1新闻发布.Rows.Add("七年级用户试题参考答案", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户试题参考答案c8 = From EF In ServicContext.用户试题参考答案c8 Where EF.添加OneselfID = 用户OneselfID
    录入数 = reslt用户试题参考答案c8.Count

    Dim und1用户试题参考答案c8 = From EF In ServicContext.用户试题参考答案c8 Where EF.审核用户OneselfID = 用户OneselfID
    审核数 = und1用户试题参考答案c8.Count
    SumRscount = 录入数 + 审核数
    dttable1新闻发布.Rows.Add("八年级用户试题参考答案", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户试题参考答案c9 = From EF In ServicContext.用户试题参考答案c9 Where EF.添加OneselfID = 用户OneselfID
    录入数 = reslt用户试题参考答案c9.Count

    Dim und1用户试题参考答案c9 = From EF In ServicContext.用户试题参考答案c9 Where EF.审核用户OneselfID = 用户OneselfID
    审核数 = und1用户试题参考答案c9.Count
    SumRscount = 录入数 + 审核数
    dttable1新闻发布.Rows.Add("九年级用户试题参考答案", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户试题参考答案zk = From EF In ServicContext.用户试题参考答案zk Where EF.添加OneselfID = 用户OneselfID
    录入数 = reslt用户试题参考答案zk.Count

    Dim und1用户试题参考答案zk = From EF In ServicContext.用户试题参考答案zk Where EF.审核用户OneselfID = 用户OneselfID
    审核数 = und1用户试题参考答案zk.Count
    SumRscount = 录入数 + 审核数
    ' The zk set gets the label 中考用户试题参考答案. It sits between the c9 and g1 rows, which fixes its
    ' place in the grid.
    dttable1新闻发布.Rows.Add("中考用户试题参考答案", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户试题参考答案g1 = From EF In ServicContext.用户试题参考答案g1 Where EF.添加OneselfID = 用户OneselfID
    录入数 = reslt用户试题参考答案g1.Count

    Dim und1用户试题参考答案g1 = From EF In ServicContext.用户试题参考答案g1 Where EF.审核用户OneselfID = 用户OneselfID
    审核数 = und1用户试题参考答案g1.Count
    SumRscount = 录入数 + 审核数
    dttable1新闻发布.Rows.Add("高一用户试题参考答案", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户试题参考答案g2 = From EF In ServicContext.用户试题参考答案g2 Where EF.添加OneselfID = 用户OneselfID
    录入数 = reslt用户试题参考答案g2.Count

    Dim und1用户试题参考答案g2 = From EF In ServicContext.用户试题参考答案g2 Where EF.审核用户OneselfID = 用户OneselfID
    审核数 = und1用户试题参考答案g2.Count
    SumRscount = 录入数 + 审核数
    dttable1新闻发布.Rows.Add("高二用户试题参考答案", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户试题参考答案g3 = From EF In ServicContext.用户试题参考答案g3 Where EF.添加OneselfID = 用户OneselfID
    录入数 = reslt用户试题参考答案g3.Count

    Dim und1用户试题参考答案g3 = From EF In ServicContext.用户试题参考答案g3 Where EF.审核用户OneselfID = 用户OneselfID
    审核数 = und1用户试题参考答案g3.Count
    SumRscount = 录入数 + 审核数
    dttable1新闻发布.Rows.Add("高三用户试题参考答案", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户试题参考答案gk = From EF In ServicContext.用户试题参考答案gk Where EF.添加OneselfID = 用户OneselfID
    录入数 = reslt用户试题参考答案gk.Count

    Dim und1用户试题参考答案gk = From EF In ServicContext.用户试题参考答案gk Where EF.审核用户OneselfID = 用户OneselfID
    审核数 = und1用户试题参考答案gk.Count
    SumRscount = 录入数 + 审核数
    ' The gk set is the last of the 用户试题参考答案 variants, and its row is 高考用户试题参考答案.
    dttable1新闻发布.Rows.Add("高考用户试题参考答案", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户试题分类 = From EF In ServicContext.用户试题分类 Where EF.添加OneselfID = 用户OneselfID
    录入数 = reslt用户试题分类.Count

    Dim und1用户试题分类 = From EF In ServicContext.用户试题分类 Where EF.审核用户OneselfID = 用户OneselfID
    审核数 = und1用户试题分类.Count
    SumRscount = 录入数 + 审核数
    dttable1新闻发布.Rows.Add("用户试题分类", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户试题库c1 = From EF In ServicContext.用户试题库c1 Where EF.添加人OneselfID = 用户OneselfID
    录入数 = reslt用户试题库c1.Count

    ' The 用户试题库 sets name their fields differently from the other sets. The adder filter uses
    ' 添加人OneselfID and the reviewer filter uses 审核OneselfID, and every 用户试题库 block below uses this
    ' pair.
    Dim und1用户试题库c1 = From EF In ServicContext.用户试题库c1 Where EF.审核OneselfID = 用户OneselfID
    审核数 = und1用户试题库c1.Count
    SumRscount = 录入数 + 审核数
    ' The label pattern repeats for the question banks: set c1 is shown as 一年级用户试题库, and so on
    ' through c9.
    dttable1新闻发布.Rows.Add("一年级用户试题库", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户试题库c2 = From EF In ServicContext.用户试题库c2 Where EF.添加人OneselfID = 用户OneselfID
    录入数 = reslt用户试题库c2.Count

    Dim und1用户试题库c2 = From EF In ServicContext.用户试题库c2 Where EF.审核OneselfID = 用户OneselfID
    审核数 = und1用户试题库c2.Count
    SumRscount = 录入数 + 审核数
    dttable1新闻发布.Rows.Add("二年级用户试题库", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户试题库c3 = From EF In ServicContext.用户试题库c3 Where EF.添加人OneselfID = 用户OneselfID
    录入数 = reslt用户试题库c3.Count

    Dim und1用户试题库c3 = From EF In ServicContext.用户试题库c3 Where EF.审核OneselfID = 用户OneselfID
    审核数 = und1用户试题库c3.Count
    SumRscount = 录入数 + 审核数
    dttable1新闻发布.Rows.Add("三年级用户试题库", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户试题库c4 = From EF In ServicContext.用户试题库c4 Where EF.添加人OneselfID = 用户OneselfID
    录入数 = reslt用户试题库c4.Count

    Dim und1用户试题库c4 = From EF In ServicContext.用户试题库c4 Where EF.审核OneselfID = 用户OneselfID
    审核数 = und1用户试题库c4.Count
    SumRscount = 录入数 + 审核数
    dttable1新闻发布.Rows.Add("四年级用户试题库", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户试题库c5 = From EF In ServicContext.用户试题库c5 Where EF.添加人OneselfID = 用户OneselfID
    录入数 = reslt用户试题库c5.Count

    Dim und1用户试题库c5 = From EF In ServicContext.用户试题库c5 Where EF.审核OneselfID = 用户OneselfID
    审核数 = und1用户试题库c5.Count
    SumRscount = 录入数 + 审核数
    dttable1新闻发布.Rows.Add("五年级用户试题库", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户试题库c6 = From EF In ServicContext.用户试题库c6 Where EF.添加人OneselfID = 用户OneselfID
    录入数 = reslt用户试题库c6.Count

    Dim und1用户试题库c6 = From EF In ServicContext.用户试题库c6 Where EF.审核OneselfID = 用户OneselfID
    审核数 = und1用户试题库c6.Count
    SumRscount = 录入数 + 审核数
    dttable1新闻发布.Rows.Add("六年级用户试题库", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户试题库c7 = From EF In ServicContext.用户试题库c7 Where EF.添加人OneselfID = 用户OneselfID
    录入数 = reslt用户试题库c7.Count

    Dim und1用户试题库c7 = From EF In ServicContext.用户试题库c7 Where EF.审核OneselfID = 用户OneselfID
    审核数 = und1用户试题库c7.Count
    SumRscount = 录入数 + 审核数
    dttable1新闻发布.Rows.Add("七年级用户试题库", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户试题库c8 = From EF In ServicContext.用户试题库c8 Where EF.添加人OneselfID = 用户OneselfID
    录入数 = reslt用户试题库c8.Count

    Dim und1用户试题库c8 = From EF In ServicContext.用户试题库c8 Where EF.审核OneselfID = 用户OneselfID
    审核数 = und1用户试题库c8.Count
    SumRscount = 录入数 + 审核数
    dttable1新闻发布.Rows.Add("八年级用户试题库", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户试题库c9 = From EF In ServicContext.用户试题库c9 Where EF.添加人OneselfID = 用户OneselfID
    录入数 = reslt用户试题库c9.Count

    Dim und1用户试题库c9 = From EF In ServicContext.用户试题库c9 Where EF.审核OneselfID = 用户OneselfID
    审核数 = und1用户试题库c9.Count
    SumRscount = 录入数 + 审核数
    dttable1新闻发布.Rows.Add("九年级用户试题库", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户试题库zk = From EF In ServicContext.用户试题库ZK Where EF.添加人OneselfID = 用户OneselfID
    录入数 = reslt用户试题库zk.Count

    ' This entity set is spelled 用户试题库ZK, in upper case, unlike the lower-case zk of 用户试题参考答案zk.
    ' Its row is labelled 中考用户试题库.
    Dim und1用户试题库zk = From EF In ServicContext.用户试题库ZK Where EF.审核OneselfID = 用户OneselfID
    审核数 = und1用户试题库zk.Count
    SumRscount = 录入数 + 审核数
    dttable1新闻发布.Rows.Add("中考用户试题库", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户试题库g1 = From EF In ServicContext.用户试题库g1 Where EF.添加人OneselfID = 用户OneselfID
    录入数 = reslt用户试题库g1.Count

    Dim und1用户试题库g1 = From EF In ServicContext.用户试题库g1 Where EF.审核OneselfID = 用户OneselfID
    审核数 = und1用户试题库g1.Count
    SumRscount = 录入数 + 审核数
    dttable1新闻发布.Rows.Add("高一用户试题库", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户试题库g2 = From EF In ServicContext.用户试题库g2 Where EF.添加人OneselfID = 用户OneselfID
    录入数 = reslt用户试题库g2.Count

    Dim und1用户试题库g2 = From EF In ServicContext.用户试题库g2 Where EF.审核OneselfID = 用户OneselfID
    审核数 = und1用户试题库g2.Count
    SumRscount = 录入数 + 审核数
    dttable1新闻发布.Rows.Add("高二用户试题库", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户试题库g3 = From EF In ServicContext.用户试题库g3 Where EF.添加人OneselfID = 用户OneselfID
    录入数 = reslt用户试题库g3.Count

    Dim und1用户试题库g3 = From EF In ServicContext.用户试题库g3 Where EF.审核OneselfID = 用户OneselfID
    审核数 = und1用户试题库g3.Count
    SumRscount = 录入数 + 审核数
    dttable1新闻发布.Rows.Add("高三用户试题库", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户试题库gk = From EF In ServicContext.用户试题库gk Where EF.添加人OneselfID = 用户OneselfID
    录入数 = reslt用户试题库gk.Count

    Dim und1用户试题库gk = From EF In ServicContext.用户试题库gk Where EF.审核OneselfID = 用户OneselfID
    审核数 = und1用户试题库gk.Count
    SumRscount = 录入数 + 审核数
    ' The gk question bank is the last set that uses the 添加人OneselfID / 审核OneselfID pair.
    dttable1新闻发布.Rows.Add("高考用户试题库", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户试题难度 = From EF In ServicContext.用户试题难度 Where EF.添加OneselfID = 用户OneselfID
    录入数 = reslt用户试题难度.Count

    ' From 用户试题难度 on, the blocks return to the 添加OneselfID / 审核用户OneselfID pair used by the
    ' earlier sets.
    Dim und1用户试题难度 = From EF In ServicContext.用户试题难度 Where EF.审核用户OneselfID = 用户OneselfID
    审核数 = und1用户试题难度.Count
    SumRscount = 录入数 + 审核数
    dttable1新闻发布.Rows.Add("用户试题难度", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户所试题属试卷名 = From EF In ServicContext.用户所试题属试卷名 Where EF.添加OneselfID = 用户OneselfID
    录入数 = reslt用户所试题属试卷名.Count

    Dim und1用户所试题属试卷名 = From EF In ServicContext.用户所试题属试卷名 Where EF.审核用户OneselfID = 用户OneselfID
    审核数 = und1用户所试题属试卷名.Count
    SumRscount = 录入数 + 审核数
    ' The label repeats the entity set name 用户所试题属试卷名 exactly as written.
    dttable1新闻发布.Rows.Add("用户所试题属试卷名", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户题型 = From EF In ServicContext.用户题型 Where EF.添加OneselfID = 用户OneselfID
    录入数 = reslt用户题型.Count

    Dim und1用户题型 = From EF In ServicContext.用户题型 Where EF.审核用户OneselfID = 用户OneselfID
    审核数 = und1用户题型.Count
    SumRscount = 录入数 + 审核数
    dttable1新闻发布.Rows.Add("用户题型", 录入数, 审核数, SumRscount)

    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    Dim reslt用户校名 = From EF In ServicContext.用户校名 Where EF.添加OneselfID = 用户OneselfID
    录入数 = reslt用户校名.Count

    Dim und1用户校名 = From EF In ServicContext.用户校名 Where EF.审核用户OneselfID = 用户OneselfID
    审核数 = und1用户校名.Count
    SumRscount = 录入数 + 审核数
    ' This is the last per-set row, the 44th. The 总计 row that follows makes 45 rows in all.
    dttable1新闻发布.Rows.Add("用户校名", 录入数, 审核数, SumRscount)

    ' After this block the three totals hold the sums of all 44 rows. The 总计 row below shows them
    ' as they stand, with no further query.
    legall = legall + 录入数
    daishenhe = daishenhe + 审核数
    SumSumRscount = SumSumRscount + SumRscount
    '--------------------------------------------------------------1
    '总的
    dttable1新闻发布.Rows.Add("总计", legall, daishenhe, SumSumRscount)
    ' This is reached only after every query and row has been added, so the button stays disabled
    ' for the whole run of 87 queries.
    UltraButton统计录入.Enabled = True

  End Sub

#End Region

End Class
