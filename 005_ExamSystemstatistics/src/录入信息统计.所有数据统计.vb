' Partial form class whose code here builds an all-tables statistics view: Get所有数据统计 fills a
' one-table DataSet with record counts and binds it to UltraGrid2. The method relies on form
' members set up elsewhere: 用户OneselfID must hold the current user id, and ServicContext must
' expose the queried tables. UltraButton统计录入 is disabled while the counts run. Each table is
' counted by a LINQ query. Its counts are appended as one grid row, and most of them also feed
' running totals that end up in a final 总计 row.
Partial Class 录入信息统计
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Gets its result with one fixed block per table. Each block counts the table twice, writes a
  ''' row of name, first count, second count and their sum, and from the second block on adds the
  ''' three numbers to the running totals. There is no Try, so if any Count throws, the exception
  ''' leaves the method. Rows added before the failure stay in the bound table and the button stays
  ''' disabled.
  ''' </summary>
  Private Sub Get所有数据统计()
    ' Only Sourec, Sourec2 and CountTheSum are used below, as scratch values that every block
    ' overwrites. Each block must therefore write them into its row and the totals before the next
    ' block's Count runs.
    Dim Email发件信息Sourec, Email发件信息Sourec2, Email发件信息Count, Email发件信息Count2, CountTheSum As Integer

    ' Because these totals are Object, each "+" below is resolved at run time on the boxed Integer
    ' values. That compiles only with Option Strict Off.
    Dim Email发件信息SourecSum As Object = 0, Email发件信息Count2Sum As Object = 0, CountTheSumSum As Object = 0 '但是只有对象型可以初始化为NOTHING
    ' In Visual Basic, comparing a Nothing string to "" with = gives True. An unset id therefore
    ' also returns here, before the button is touched or the grid is rebound.
    If 用户OneselfID = "" Then Exit Sub
    ' Disabled before any query runs so the counting is not started again meanwhile. Nothing in
    ' this method sets Enabled back to True.
    UltraButton统计录入.Enabled = False
    ' A new DataSet is created on every call, so rebinding below replaces whatever the grid showed
    ' from an earlier run rather than appending to it.
    Dim ds As New System.Data.DataSet()
    Dim dt4 As New DataTable()
    ' The columns are added by name only, so each one has the DataTable default type String, and
    ' the counts are stored as text. The column order matters because every Rows.Add call below
    ' passes its four values by position: name, first count, second count, sum.
    dt4.Columns.Add("名称")
    dt4.Columns.Add("录入数量")
    dt4.Columns.Add("审核数量")
    dt4.Columns.Add("合计数量")
    ds.Tables.Add(dt4)
    ' The grid is bound before any row exists. Every row added below goes into this same dt4
    ' object that the grid's DataSource holds.
    UltraGrid2.DataSource = ds
    ' This is the only query filtered by 用户OneselfID. The query is deferred, so the database work
    ' happens when Count is called on the next line, not here.
    Dim prodProductDetail = From n In ServicContext.Email发件信息 Where n.用户OneselfID = 用户OneselfID
    Email发件信息Sourec = prodProductDetail.Count
    ' The second query is built identically to the first, so unless the data changes between the
    ' two calls both counts are equal. For example, 5 matching rows give 5 and 5.
    Dim prodProductDetail2 = From n In ServicContext.Email发件信息 Where n.用户OneselfID = 用户OneselfID
    Email发件信息Sourec2 = prodProductDetail2.Count
    ' With the example above, CountTheSum is 5 + 5 = 10, and the row reads Email信箱, 5, 5, 10.
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    ' This row is added without updating the three running totals. 总计 therefore covers only the
    ' rows from 分类省份 onward.
    dt4.Rows.Add("Email信箱", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)

    ' From here on no query has a Where clause, so each Count covers every row in the table, not
    ' just the current user's.
    Dim prodProductCategoryDetail = From n In ServicContext.分类省份
    Email发件信息Sourec = prodProductCategoryDetail.Count
    Dim prodProductCategoryDetail2 = From n In ServicContext.分类省份
    Email发件信息Sourec2 = prodProductCategoryDetail2.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("分类省份", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    ' Running totals start here. If 分类省份 has 3 rows, the totals become 3, 3 and 6. If 分类市地区 then
    ' has 7, they become 10, 10 and 20 after the next block.
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum
    ' Same shape as the block above. Only the table, the row label and the local query names
    ' change, and the local names are never reused across blocks.
    Dim prodProductDescriptionDetail = From n In ServicContext.分类市地区
    Email发件信息Sourec = prodProductDescriptionDetail.Count
    Dim prodProductDescriptionDetail2 = From n In ServicContext.分类市地区
    Email发件信息Sourec2 = prodProductDescriptionDetail2.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("分类市地区", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum
    Dim prodProductModelDetail = From n In ServicContext.分类县份城区
    Email发件信息Sourec = prodProductModelDetail.Count
    Dim prodProductModelDetail2 = From n In ServicContext.分类县份城区
    Email发件信息Sourec2 = prodProductModelDetail2.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("分类县份城区", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum
    ' 系统年级 and 用户年级 are separate tables and get separate rows, each added into the totals.
    Dim prodProductVendorDetail = From n In ServicContext.系统年级
    Email发件信息Sourec = prodProductVendorDetail.Count
    Dim prodProductVendorDetail2 = From n In ServicContext.系统年级
    Email发件信息Sourec2 = prodProductVendorDetail2.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("系统年级", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum


    ' The blank lines between blocks only separate groups visually. Every block still follows the
    ' same count, row and totals order.
    Dim email = From n In ServicContext.用户年级
    Email发件信息Sourec = email.Count
    Dim email2 = From n In ServicContext.用户年级
    Email发件信息Sourec2 = email2.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("用户年级", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    ' The exam-paper tables 用户试卷, its 类别, 年份 and 适用级别 come next, one row each in this order, which
    ' is also their order in the grid.
    Dim email3 = From n In ServicContext.用户试卷
    Email发件信息Sourec = email3.Count
    Dim email32 = From n In ServicContext.用户试卷
    Email发件信息Sourec2 = email32.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("用户试卷", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    Dim email4 = From n In ServicContext.用户试卷类别
    Email发件信息Sourec = email4.Count
    Dim email42 = From n In ServicContext.用户试卷类别
    Email发件信息Sourec2 = email42.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("用户试卷类别", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum


    Dim email5 = From n In ServicContext.用户试卷年份
    Email发件信息Sourec = email5.Count
    Dim email52 = From n In ServicContext.用户试卷年份
    Email发件信息Sourec2 = email52.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("用户试卷年份", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum


    Dim email6 = From n In ServicContext.用户试卷适用级别
    Email发件信息Sourec = email6.Count
    Dim email62 = From n In ServicContext.用户试卷适用级别
    Email发件信息Sourec2 = email62.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("用户试卷适用级别", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    ' The un-suffixed 用户试题参考答案 table gets its own row, separate from the per-grade tables that
    ' follow.
    Dim email7 = From n In ServicContext.用户试题参考答案
    Email发件信息Sourec = email7.Count
    Dim e5mail72 = From n In ServicContext.用户试题参考答案
    Email发件信息Sourec2 = e5mail72.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("用户试题参考答案", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    ' The reference-answer tables are split by suffix, and the labels map them: c1 to c9 are 一年级
    ' to 九年级, zk is 中考, g1 to g3 are 高一 to 高三, and gk is 高考. Adding a grade means adding a whole
    ' block like this one.
    Dim email110 = From n In ServicContext.用户试题参考答案c1
    Email发件信息Sourec = email110.Count
    Dim email120 = From n In ServicContext.用户试题参考答案c1
    Email发件信息Sourec2 = email120.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("一年级用户试题参考答案", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    Dim email21 = From n In ServicContext.用户试题参考答案c2
    Email发件信息Sourec = email21.Count
    Dim email23 = From n In ServicContext.用户试题参考答案c2
    Email发件信息Sourec2 = email23.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("二年级用户试题参考答案", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    Dim email31 = From n In ServicContext.用户试题参考答案c3
    Email发件信息Sourec = email31.Count
    Dim email32q1 = From n In ServicContext.用户试题参考答案c3
    Email发件信息Sourec2 = email32q1.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("三年级用户试题参考答案", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    Dim email410 = From n In ServicContext.用户试题参考答案c4
    Email发件信息Sourec = email410.Count
    Dim email4zc1 = From n In ServicContext.用户试题参考答案c4
    Email发件信息Sourec2 = email4zc1.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("四年级用户试题参考答案", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    Dim email51 = From n In ServicContext.用户试题参考答案c5
    Email发件信息Sourec = email51.Count
    Dim email5q1 = From n In ServicContext.用户试题参考答案c5
    Email发件信息Sourec2 = email5q1.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("五年级用户试题参考答案", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    Dim email16 = From n In ServicContext.用户试题参考答案c6
    Email发件信息Sourec = email16.Count
    Dim email6q1 = From n In ServicContext.用户试题参考答案c6
    Email发件信息Sourec2 = email6q1.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("六年级用户试题参考答案", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum


    ' The label text is what the grid shows. It is written by hand in each block rather than
    ' derived from the table name, so a renamed table keeps its old label unless the string is
    ' edited too.
    Dim email71 = From n In ServicContext.用户试题参考答案c7
    Email发件信息Sourec = email71.Count
    Dim email7q1 = From n In ServicContext.用户试题参考答案c7
    Email发件信息Sourec2 = email7q1.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("七年级用户试题参考答案", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    Dim email81 = From n In ServicContext.用户试题参考答案c8
    Email发件信息Sourec = email81.Count
    Dim email8q1 = From n In ServicContext.用户试题参考答案c8
    Email发件信息Sourec2 = email8q1.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("八年级用户试题参考答案", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    Dim email91 = From n In ServicContext.用户试题参考答案c9
    Email发件信息Sourec = email91.Count
    Dim email9q1 = From n In ServicContext.用户试题参考答案c9
    Email发件信息Sourec2 = email9q1.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("九年级用户试题参考答案", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    ' The 中考 answers table is queried as 用户试题参考答案zk in lower case. Its question-bank counterpart
    ' further down is queried as 用户试题库ZK in upper case.
    Dim email101 = From n In ServicContext.用户试题参考答案zk
    Email发件信息Sourec = email101.Count
    Dim email1001 = From n In ServicContext.用户试题参考答案zk
    Email发件信息Sourec2 = email1001.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("中考用户试题参考答案", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    ' The high-school answer tables g1, g2, g3 and gk follow the same pattern. Each adds its count
    ' twice and its sum once to the totals.
    Dim email1011 = From n In ServicContext.用户试题参考答案g1
    Email发件信息Sourec = email1011.Count
    Dim email10011 = From n In ServicContext.用户试题参考答案g1
    Email发件信息Sourec2 = email10011.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("高一用户试题参考答案", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    Dim email10121 = From n In ServicContext.用户试题参考答案g2
    Email发件信息Sourec = email10121.Count
    Dim email101211 = From n In ServicContext.用户试题参考答案g2
    Email发件信息Sourec2 = email101211.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("高二用户试题参考答案", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    Dim email10131 = From n In ServicContext.用户试题参考答案g3
    Email发件信息Sourec = email10131.Count
    Dim email101311 = From n In ServicContext.用户试题参考答案g3
    Email发件信息Sourec2 = email101311.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("高三用户试题参考答案", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    Dim email10141 = From n In ServicContext.用户试题参考答案gk
    Email发件信息Sourec = email10141.Count
    Dim email101411 = From n In ServicContext.用户试题参考答案gk
    Email发件信息Sourec2 = email101411.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("高考用户试题参考答案", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    ' 用户试题分类 sits between the answer tables and the question-bank tables. It is one shared table,
    ' not split by grade.
    Dim email3010 = From n In ServicContext.用户试题分类
    Email发件信息Sourec = email3010.Count
    Dim email309 = From n In ServicContext.用户试题分类
    Email发件信息Sourec2 = email309.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("用户试题分类", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    ' The question-bank tables use the same suffix-to-label mapping as the answer tables: c1 to
    ' c9, then ZK, g1, g2, g3 and gk.
    Dim email313 = From n In ServicContext.用户试题库c1
    Email发件信息Sourec = email313.Count
    Dim email2309 = From n In ServicContext.用户试题库c1
    Email发件信息Sourec2 = email2309.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("一年级用户试题库", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    Dim email313zk = From n In ServicContext.用户试题库c2
    Email发件信息Sourec = email313zk.Count
    Dim email2309zk = From n In ServicContext.用户试题库c2
    Email发件信息Sourec2 = email2309zk.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("二年级用户试题库", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    Dim email3130zk = From n In ServicContext.用户试题库c3
    Email发件信息Sourec = email3130zk.Count
    Dim email2130zk = From n In ServicContext.用户试题库c3
    Email发件信息Sourec2 = email2130zk.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("三年级用户试题库", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum


    ' Like every block, this one reassigns the shared scratch counters. The values left over from
    ' 三年级用户试题库 are already stored in its row and in the totals before they are overwritten.
    Dim email3130zkc = From n In ServicContext.用户试题库c4
    Email发件信息Sourec = email3130zkc.Count
    Dim email2130zkc = From n In ServicContext.用户试题库c4
    Email发件信息Sourec2 = email2130zkc.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("四年级用户试题库", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum


    Dim email3130zk5 = From n In ServicContext.用户试题库c5
    Email发件信息Sourec = email3130zk5.Count
    Dim email2130zk6 = From n In ServicContext.用户试题库c5
    Email发件信息Sourec2 = email2130zk6.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("五年级用户试题库", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    Dim email41 = From n In ServicContext.用户试题库c6
    Email发件信息Sourec = email41.Count
    Dim email42w1 = From n In ServicContext.用户试题库c6
    Email发件信息Sourec2 = email42w1.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("六年级用户试题库", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    Dim email43 = From n In ServicContext.用户试题库c7
    Email发件信息Sourec = email43.Count
    Dim email44w1 = From n In ServicContext.用户试题库c7
    Email发件信息Sourec2 = email44w1.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("七年级用户试题库", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    Dim email51w1 = From n In ServicContext.用户试题库c8
    Email发件信息Sourec = email51w1.Count
    Dim email65w1 = From n In ServicContext.用户试题库c8
    Email发件信息Sourec2 = email65w1.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("八年级用户试题库", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    Dim email52w1 = From n In ServicContext.用户试题库c9
    Email发件信息Sourec = email52w1.Count
    Dim email62w1 = From n In ServicContext.用户试题库c9
    Email发件信息Sourec2 = email62w1.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("九年级用户试题库", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    ' Queried as 用户试题库ZK in upper case, but labelled 中考用户试题库 like the other 中考 rows.
    Dim email67w1 = From n In ServicContext.用户试题库ZK
    Email发件信息Sourec = email67w1.Count
    Dim email72w1 = From n In ServicContext.用户试题库ZK
    Email发件信息Sourec2 = email72w1.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("中考用户试题库", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    Dim email221012 = From n In ServicContext.用户试题库g1
    Email发件信息Sourec = email221012.Count
    Dim email71012 = From n In ServicContext.用户试题库g1
    Email发件信息Sourec2 = email71012.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("高一用户试题库", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    Dim email8cgdb = From n In ServicContext.用户试题库g2
    Email发件信息Sourec = email8cgdb.Count
    Dim email71012db = From n In ServicContext.用户试题库g2
    Email发件信息Sourec2 = email71012db.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("高二用户试题库", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    ' The local query names in these last blocks differ only to avoid clashes within one method
    ' scope. Each name is used once, right after it is declared.
    Dim gfjh = From n In ServicContext.用户试题库g3
    Email发件信息Sourec = gfjh.Count
    Dim grtrt = From n In ServicContext.用户试题库g3
    Email发件信息Sourec2 = grtrt.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("高三用户试题库", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    Dim dnfgn = From n In ServicContext.用户试题库gk
    Email发件信息Sourec = dnfgn.Count
    Dim iugiug = From n In ServicContext.用户试题库gk
    Email发件信息Sourec2 = iugiug.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("高考用户试题库", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    ' The remaining tables, 用户试题难度, 用户所试题属试卷名, 用户题型 and 用户校名, are global lookup tables and are
    ' counted whole, like the rest after the first row.
    Dim dhbt = From n In ServicContext.用户试题难度
    Email发件信息Sourec = dhbt.Count
    Dim hjhj = From n In ServicContext.用户试题难度
    Email发件信息Sourec2 = hjhj.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("用户试题难度", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    Dim dhb5t = From n In ServicContext.用户所试题属试卷名
    Email发件信息Sourec = dhb5t.Count
    Dim hj5hj = From n In ServicContext.用户所试题属试卷名
    Email发件信息Sourec2 = hj5hj.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("用户所试题属试卷名", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    Dim dhbt8 = From n In ServicContext.用户题型
    Email发件信息Sourec = dhbt8.Count
    Dim hjhj8 = From n In ServicContext.用户题型
    Email发件信息Sourec2 = hjhj8.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("用户题型", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    ' This is the last table block. After it the totals hold the sums over every row except
    ' Email信箱.
    Dim dhbt9 = From n In ServicContext.用户校名
    Email发件信息Sourec = dhbt9.Count
    Dim hjhj9 = From n In ServicContext.用户校名
    Email发件信息Sourec2 = hjhj9.Count
    CountTheSum = Email发件信息Sourec + Email发件信息Sourec2
    dt4.Rows.Add("用户校名", Email发件信息Sourec, Email发件信息Sourec2, CountTheSum)
    Email发件信息SourecSum = Email发件信息SourecSum + Email发件信息Sourec
    Email发件信息Count2Sum = Email发件信息Count2Sum + Email发件信息Sourec2
    CountTheSumSum = CountTheSumSum + CountTheSum

    ' The totals row takes the three Object sums. With only the two example tables above, it would
    ' read 总计, 10, 10, 20. Because the columns are String, the boxed numbers are stored as text
    ' like every other row.
    dt4.Rows.Add("总计", Email发件信息SourecSum, Email发件信息Count2Sum, CountTheSumSum)
  End Sub
End Class
