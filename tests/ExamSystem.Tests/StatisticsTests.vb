Imports System.Data.Services.Client
Imports System.Reflection
Imports System.Windows.Forms
Imports ExamSystem.Dataset.LoginService
Imports ExamSystem.Encryption
Imports ExamSystem.statistics
Imports ExamSystem.Variables

''' <summary>
''' 005's statistics and recharge forms as the program opens them, under Xvfb, against the server
''' stand-in; each test works as its own user on the shared store.
''' </summary>
<Collection("Forms")>
Public Class StatisticsTests
    Implements IDisposable, IClassFixture(Of ExamServerFixture)

    Private ReadOnly Uri As Uri
    Private ReadOnly Id As String = "T" & Guid.NewGuid().ToString("N").Substring(0, 10)
    Private ReadOnly User As New ExamSystemConnUser

    Public Sub New(ByVal Server As ExamServerFixture)
        Uri = Server.ServiceUri
        With User
            .LoginsvcUri = Uri.ToString
            .OneselfID = Id
            .用户名 = "u" & Id
            .用户表 = New DataTable("用户表")
            .用户表.Columns.Add("OneselfID")
            .用户表.Columns.Add("权限")
            .用户表.Rows.Add(Id, "0")
        End With
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each Open As Form In Application.OpenForms.Cast(Of Form).ToList
            Open.Dispose()
        Next
    End Sub

    Private Function Context() As ServiceExamSystemEntities
        Return New ServiceExamSystemEntities(Uri)
    End Function

    ''' <summary>Adds the entities to the server through a tracked collection, as the forms add them.</summary>
    Private Sub Add(Of T)(ByVal ParamArray Entities As T())
        Dim Ctx As ServiceExamSystemEntities = Context()
        Dim Tracked As New DataServiceCollection(Of T)(Ctx, Enumerable.Empty(Of T), TrackingMode.AutoChangeTracking, GetType(T).Name, Nothing, Nothing)
        For Each Entity As T In Entities
            Tracked.Add(Entity)
        Next
        Ctx.SaveChanges()
    End Sub

    Private Function Show(Of TForm As Form)(ByVal Frm As TForm) As TForm
        Frm.Show()
        Application.DoEvents()
        Return Frm
    End Function

    Private Function Me用户() As 用户表
        Return (From o In Context().用户表 Where o.OneselfID = Id Select o).ToList.Single
    End Function

    <Fact>
    Public Sub 系统用户_CreatesAUserUnderTheUsersReferralCodeAndSavesIt()
        Dim Frm As 系统用户 = Show(New 系统用户 With {.ConnstrUserStr = User})
        ' one user: GetOneselfID gives users made from one area code within the same 10 ms the same id
        Find(Of NumericUpDown)(Frm, "UltraNumericEditor人数").Value = 1
        Click(Frm, "UltraButton创建用户")
        Dim Worker As Threading.Thread = GetType(系统用户).GetField("ExamSystemThread", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Frm)
        ' AddUser runs on the form's thread (the worker hands it over), so the wait pumps messages
        Until(Function() Not Worker.IsAlive)
        Assert.False(Worker.IsAlive)
        Application.DoEvents()
        Assert.Equal(1, RowCount(Find(Of DataGridView)(Frm, "UltraGrid用户表")))
        Click(Frm, "UltraButton保存退出")
        Dim Made As 用户表 = (From o In Context().用户表 Where o.推广代码 = Id Select o).ToList.Single
        Assert.Equal("自动用户", Made.用户性质)
        ' the password is the user name
        Assert.Equal(ExamSystemMD5.MD5(Made.用户名, 32), Made.用户密码)
    End Sub

    ''' <summary>The user with F币 5 and an unused card FB&lt;Id&gt; worth 100 F币, password 12345678.</summary>
    Private Sub AddCard()
        Add(New 用户表 With {.OneselfID = Id, .用户名 = "u" & Id, .F币 = 5, .金额 = 0})
        Add(New 充值卡密 With {.OneselfID = "C" & Id, .用户OneselfID = "seller", .卡号 = "FB" & Id, .密码 = ExamSystemMD5.MD5("12345678", 32),
            .金额 = 10, .F币 = 100, .锁定 = "未锁定", .状态 = "未充值", .充值用户OneselfID = "", .锁定用户OneselfID = ""})
    End Sub

    Private Function Recharge(ByVal Frm As 用户充值) As List(Of String)
        Find(Of TextBox)(Frm, "UltraTextEditor卡号").Text = "FB " & Id
        Find(Of TextBox)(Frm, "UltraTextEditor密码").Text = "1234 5678"
        Return Answering(Sub() Click(Frm, "UltraButton充值"))
    End Function

    <Fact>
    Public Sub 用户充值_CreditsTheCardsFCoinsAndMarksTheCardUsed()
        AddCard()
        Dim Frm As 用户充值 = Show(New 用户充值 With {.ConnstrUserStr = User})
        Assert.Equal({"充值成功!!"}, Recharge(Frm))
        Assert.Equal(105, Me用户.F币)
        Dim Card As 充值卡密 = (From o In Context().充值卡密 Where o.卡号 = "FB" & Id Select o).ToList.Single
        Assert.Equal({"充值成功", Id}, {Card.状态, Card.充值用户OneselfID})
    End Sub

    <Fact>
    Public Sub 用户充值_AUsedCardIsRefused()
        AddCard()
        Dim Frm As 用户充值 = Show(New 用户充值 With {.ConnstrUserStr = User})
        Recharge(Frm)
        Assert.Equal({"网络忙或卡密不正常"}, Recharge(Frm))
        Assert.Equal(105, Me用户.F币)
    End Sub

    <Fact>
    Public Sub 充值金额管理_ShowsTheOffersAndSavesANewOne()
        Add(New 充值金额 With {.OneselfID = "O" & Id, .金额 = 50, .倍数 = 1, .备注 = "五十"})
        Dim Frm As 充值金额管理 = Show(New 充值金额管理 With {.ConnstrUserStr = User})
        Dim Grid As DataGridView = Find(Of DataGridView)(Frm, "UltraGrid充值金额")
        Dim Before As Integer = RowCount(Grid)
        Assert.Contains("五十", Enumerable.Range(0, Before).Select(Function(i) CStr(Grid.Rows(i).Cells("备注").Value)))
        Click(Frm, "UltraButton新建")
        Assert.Equal(Before + 1, RowCount(Grid))
        Assert.Equal({"保存成功！！"}, Answering(Sub() Click(Frm, "UltraButton保存退出")))
        Dim Saved As 充值金额 = (From o In Context().充值金额 Select o).ToList.Single(Function(o) o.OneselfID.StartsWith(Id))
        Assert.Equal({100D, 2D}, {Saved.金额.Value, CDec(Saved.倍数.Value)})
    End Sub

    ''' <summary>充值卡密管理 with the offer O&lt;Id&gt; (100 元, 倍数 2) chosen; the user has 金额 Balance.</summary>
    Private Function OpenCards(ByVal Balance As Integer) As 充值卡密管理
        Add(New 用户表 With {.OneselfID = Id, .用户名 = "u" & Id, .F币 = 0, .金额 = Balance})
        Add(New 充值金额 With {.OneselfID = "O" & Id, .金额 = 100, .倍数 = 2, .备注 = "双倍"})
        Dim Frm As 充值卡密管理 = Show(New 充值卡密管理 With {.ConnstrUserStr = User})
        Find(Of Infragistics.Win.UltraWinGrid.UltraCombo)(Frm, "UltraCombo金额").Value = "O" & Id
        Application.DoEvents()
        Return Frm
    End Function

    <Fact>
    Public Sub 充值卡密管理_GeneratesACardPaidFromTheBalance()
        Dim Frm As 充值卡密管理 = OpenCards(500)
        Assert.Equal({"保存成功！！"}, Answering(Sub() Click(Frm, "UltraButton生成卡密")))
        Dim Card As 充值卡密 = (From o In Context().充值卡密 Where o.用户OneselfID = Id Select o).ToList.Single
        Assert.Equal({100D, 2000D}, {Card.金额.Value, CDec(Card.F币.Value)})
        Assert.Equal({"未锁定", "未充值"}, {Card.锁定, Card.状态})
        Assert.Equal(ExamSystemMD5.MD5(Find(Of TextBox)(Frm, "UltraTextEditor密码").Text, 32), Card.密码)
        Assert.Equal(400, Me用户.金额)
    End Sub

    <Fact>
    Public Sub 充值卡密管理_ABalanceBelowTheAmountMakesNoCard()
        Dim Frm As 充值卡密管理 = OpenCards(50)
        Assert.Equal({"你的余额不足,或网络忙，请充值后重试..."}, Answering(Sub() Click(Frm, "UltraButton生成卡密")))
        Assert.Empty((From o In Context().充值卡密 Where o.用户OneselfID = Id Select o).ToList)
        Assert.Equal(50, Me用户.金额)
    End Sub

    <Fact>
    Public Sub 充值卡密管理_ResetsTheChosenCardsPassword()
        Add(New 充值卡密 With {.OneselfID = "C" & Id, .用户OneselfID = Id, .卡号 = "FB" & Id, .密码 = "OLD", .金额 = 10, .F币 = 100,
            .锁定 = "未锁定", .状态 = "未充值", .充值用户OneselfID = "", .锁定用户OneselfID = ""})
        Dim Frm As 充值卡密管理 = OpenCards(0)
        Dim Grid As DataGridView = Find(Of DataGridView)(Frm, "UltraGrid卡密")
        Assert.Equal(1, RowCount(Grid))
        ClickRow(Grid, 0)
        Assert.Equal({"密码修改成功！"}, Answering(Sub() Click(Frm, "UltraButton重置密码")))
        Dim Card As 充值卡密 = (From o In Context().充值卡密 Where o.OneselfID = "C" & Id Select o).ToList.Single
        Assert.Equal(ExamSystemMD5.MD5(Find(Of TextBox)(Frm, "UltraTextEditor密码").Text, 32), Card.密码)
    End Sub

    <Fact>
    Public Sub 录入信息统计_CountsTheChosenUsersEntriesPerTable()
        User.用户表.Rows(0)("权限") = "1"
        Dim Text As String() = {"校名OneselfID", "校名", "年级", "班级", "姓名", "性别", "身份证号", "机器码", "注册码", "权限", "电话", "手机", "QQ号", "Email", "缴费代码", "缴费方式", "用户性质", "支付方式", "账号", "开户名", "支付备注"}
        Dim Admin As New 用户表 With {.OneselfID = Id, .用户名 = "u" & Id, .推广代码 = "TG" & Id, .数据库升级日期 = #1/2/2020#}
        For Each Name As String In Text
            GetType(用户表).GetProperty(Name).SetValue(Admin, "x")
        Next
        Admin.用户性质 = "系统用户"
        Add(Admin)
        Add(New 用户试题参考答案c2 With {.OneselfID = "A1" & Id, .添加OneselfID = Id},
            New 用户试题参考答案c2 With {.OneselfID = "A2" & Id, .添加OneselfID = Id, .审核用户OneselfID = Id},
            New 用户试题参考答案c2 With {.OneselfID = "A3" & Id, .添加OneselfID = "other"})
        Add(New Email发件信息 With {.OneselfID = "E" & Id, .用户OneselfID = Id})
        Dim Frm As 录入信息统计 = Show(New 录入信息统计 With {.ConnstrUserStr = User})
        Dim Users As Infragistics.Win.UltraWinGrid.UltraCombo = Find(Of Infragistics.Win.UltraWinGrid.UltraCombo)(Frm, "UltraCombo用户信息")
        Users.Value = Id
        Assert.Equal("TG" & Id, CType(Users.SelectedItem, DataRowView)("推广代码"))
        Click(Frm, "UltraButton统计录入")
        Dim Row = Function(Grid As String, Name As String) Find(Of DataGridView)(Frm, Grid).Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells("名称").Value) = Name)
        Dim Own As DataGridViewRow = Row("UltraGrid1", "二年级用户试题参考答案")
        Assert.Equal({"2", "1", "3"}, {Own.Cells("录入数量").Value, Own.Cells("审核数量").Value, Own.Cells("合计数量").Value})
        Assert.Equal("0", Row("UltraGrid1", "一年级用户试题参考答案").Cells("录入数量").Value)
        ' a mail account has no reviewer
        Dim Mail As DataGridViewRow = Row("UltraGrid1", "Email信箱")
        Assert.Equal({"1", "0", "1"}, {Mail.Cells("录入数量").Value, Mail.Cells("审核数量").Value, Mail.Cells("合计数量").Value})
        Assert.Equal("3", Row("UltraGrid2", "二年级用户试题参考答案").Cells(1).Value)
    End Sub
End Class
