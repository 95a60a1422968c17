Imports System.Windows.Forms
Imports ExamSystem.ExamManagement
Imports ExamSystem.Function
Imports ExamSystem.Variables

''' <summary>
''' 003's document jobs on the temp folders as 设置数据库地址.GetConnStr joins them from TempPath
''' (TempPath &amp; "\RarZsdTemp\" …), which WinRAR and soffice get as their folders.
''' </summary>
<Collection("Forms")>
Public Class DocumentManagementTests
    Implements IDisposable

    Private ReadOnly Local As New LocalExamSystem

    Public Sub New()
        With Local.User
            .TempPath = Local.Dir
            .OfficeFileTemplate = .TempPath & "\template.doc"
            File.WriteAllText(.OfficeFileTemplate, "")
            For Each Name As String In {"OfficeFileTemp", "RarTemp", "OfficeFileDATemp", "RarDaTemp", "HtmlDaTemp", "RarZsdTemp", "OfficeFileZsdTemp", "HtmlZsdTemp"}
                GetType(ExamSystemConnUser).GetField(Name).SetValue(Local.User, .TempPath & "\" & Name & "\")
                ExamSystemFileOperation.DirectoryExists(.TempPath & "\" & Name & "\")
            Next
        End With
        For Each C As String() In {({"CX10011", "一年级", "0"}), ({"CX1001102", "数学", "CX10011"}), ({"CX100110201", "勾股定理", "CX1001102"})}
            Local.Run("INSERT INTO [用户试题分类] ([OneselfID],[名称],[FatherID],[试题资料]) VALUES (@p0,@p1,@p2,'共用')", C(0), C(1), C(2))
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Application.OpenForms.Cast(Of Form).ToList.ForEach(Sub(Open) Open.Dispose())
        Local.Dispose()
    End Sub

    ''' <summary>Opens the tree down to 一年级 &gt; 数学 &gt; 勾股定理 and activates it.</summary>
    Private Shared Function OpenCategory(Of T As Form)(ByVal Frm As T) As T
        Dim Tree As TreeView = Find(Of TreeView)(Frm, "UltraTree")
        Activate(Tree, "一年级").Expand()
        Activate(Tree, "数学").Expand()
        Activate(Tree, "勾股定理")
        Return Frm
    End Function

    <Fact>
    Public Sub 知识点管理_SavesANewPointThatOpensAgain()
        Dim Frm As 知识点管理 = OpenCategory(ManagementTests.Show(New 知识点管理 With {.ConnstrUserStr = Local.User}))
        Click(Frm, "UltraButton新建知识点")
        ManagementTests.Type(Frm, "UltraTextEditor标题", "勾股定理的证明")
        Dim Page As Control = Find(Of Control)(Frm, "AxWebBrowser知识点").Controls(0)
        Page.Text = "a2+b2=c2"
        Assert.Empty(Answering(Sub() Click(Frm, "UltraButton保存知识点")))
        Assert.Equal("勾股定理的证明", Local.Scalar("SELECT [标题] FROM [用户试题库c1] WHERE [试题分类OneselfID]='CX100110201' AND [试题资料]='资料'"))
        ClickRow(Find(Of DataGridView)(Frm, "UltraGrid试题"), 0)
        Assert.Equal("a2+b2=c2", Page.Text)
    End Sub

    <Fact>
    Public Sub 试题管理_StoresAQuestionWithTwoAnswersAndShowsIt()
        Local.Run("INSERT INTO [用户题型] ([oneSelfID],[题型],[排序]) VALUES ('T1','选择题',1)")
        Dim Frm As 试题管理 = OpenCategory(ManagementTests.Show(New 试题管理 With {.ConnstrUserStr = Local.User}))
        Dim Analyses As New List(Of String)
        Dim Scores As New List(Of String)
        Dim Shown = Answering(Sub() Click(Frm, "UltraButton添加修改"),
                              Sub(Dialog)
                                  If TypeOf Dialog Is 答案分析 Then
                                      Dim Analysis As Control = Find(Of Control)(Dialog, "AxWebBrowser答案分析").Controls(0)
                                      Analyses.Add(Analysis.Text)
                                      Analysis.Text = "一个加一个是两个"
                                      Click(Dialog, "UltraButton完成")
                                      Return
                                  End If
                                  ' an error box closes, and 添加试题 too when a step fails, so that the run ends
                                  If Not TypeOf Dialog Is 添加试题 Then Dialog.Close() : Return
                                  Try
                                      Click(Dialog, "UltraButton新建试题")
                                      Find(Of Control)(Dialog, "AxWebBrowser试题").Controls(0).Text = "1+1=2"
                                      ManagementTests.Type(Dialog, "标题UltraTextEditor", "一加一")
                                      ManagementTests.Type(Dialog, "UltraComboEditor试题资料", "试题")
                                      ManagementTests.Type(Dialog, "UltraNumericEditor分数", "5")
                                      ' each answer filled in turn, the grid not clicked
                                      Click(Dialog, "UltraButton添加答案")
                                      ManagementTests.Type(Dialog, "UltraTextEditor编号", "x1")
                                      ManagementTests.Type(Dialog, "UltraTextEditor答案分数", "3")
                                      Click(Dialog, "UltraButton添加答案")
                                      ManagementTests.Type(Dialog, "UltraTextEditor编号", "x2")
                                      ManagementTests.Type(Dialog, "UltraTextEditor答案分数", "2")
                                      Click(Dialog, "UltraButton保存试题")
                                      Dim Answers As DataGridView = Find(Of DataGridView)(Dialog, "UltraGrid答案列表")
                                      ClickRow(Answers, 0)
                                      ClickRow(Answers, 1)
                                      ' picking an answer leaves the question's score and shows the answer's
                                      Scores.Add(Find(Of Control)(Dialog, "UltraNumericEditor分数").Text)
                                      Scores.Add(Find(Of Control)(Dialog, "UltraTextEditor答案分数").Text)
                                      ' a new question with one answer, after answer 2 was picked
                                      Click(Dialog, "UltraButton新建试题")
                                      Click(Dialog, "UltraButton添加答案")
                                      Click(Dialog, "UltraButton保存试题")
                                      ' one more, its answer picked and given an analysis
                                      Click(Dialog, "UltraButton新建试题")
                                      Click(Dialog, "UltraButton添加答案")
                                      ClickRow(Answers, 0)
                                      Click(Dialog, "UltraButton答案分析")
                                      Click(Dialog, "UltraButton保存试题")
                                      ' the saved answer's analysis opens again
                                      ClickRow(Answers, 0)
                                      Click(Dialog, "UltraButton答案分析")
                                  Finally
                                      Click(Dialog, "UltraButton退出")
                                  End Try
                              End Sub)
        Assert.Equal({"OK", "OK", "OK"}, Shown)
        Assert.Equal({"", "一个加一个是两个"}, Analyses)
        Assert.Equal({"5", "2"}, Scores)
        Assert.Equal(5.0, CDbl(Local.Scalar("SELECT [分数] FROM [用户试题库c1] WHERE [标题]='一加一'")))
        Assert.Equal({"x1 3", "x2 2"}, Local.Table("SELECT a.[编号],a.[分数] FROM [用户试题参考答案c1] a JOIN [用户试题库c1] q ON a.[试题OneselfID]=q.[OneselfID] WHERE q.[标题]='一加一' ORDER BY a.[编号]").Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & CDbl(r(1))))
        Assert.Equal(4, CInt(Local.Scalar("SELECT COUNT(*) FROM [用户试题参考答案c1]")))
        Dim Grid As DataGridView = Find(Of DataGridView)(Frm, "UltraGrid试题")
        Assert.Equal(3, RowCount(Grid))
        ClickRow(Grid, 0)
        Assert.Contains("1+1=2", Find(Of Control)(Frm, "AxWebBrowser试题内容").Controls(0).Text)
    End Sub

    <Fact>
    Public Sub 试题管理_添加修改_WithNoQuestionPickedStoresANewQuestionAndItsAnswer()
        Dim Frm As 试题管理 = OpenCategory(ManagementTests.Show(New 试题管理 With {.ConnstrUserStr = Local.User}))
        ' 添加试题 opens on the active category, no question picked: 添加答案 and 保存试题 only
        Dim Shown = Answering(Sub() Click(Frm, "UltraButton添加修改"),
                              Sub(Dialog)
                                  If Not TypeOf Dialog Is 添加试题 Then Dialog.Close() : Return
                                  Try
                                      Click(Dialog, "UltraButton添加答案")
                                      Click(Dialog, "UltraButton保存试题")
                                  Finally
                                      Click(Dialog, "UltraButton退出")
                                  End Try
                              End Sub)
        Assert.Equal({"OK"}, Shown)
        ' the answer stored with its question, in the active category
        Assert.Equal("CX100110201", Local.Scalar("SELECT q.[试题分类OneselfID] FROM [用户试题参考答案c1] a JOIN [用户试题库c1] q ON a.[试题OneselfID]=q.[OneselfID]"))
    End Sub

    <Fact>
    Public Sub 添加试题_删除_DeletesThePickedAnswersOfAReopenedQuestion()
        Local.Run("INSERT INTO [用户题型] ([oneSelfID],[题型],[排序]) VALUES ('T1','选择题',1)")
        Dim Frm As 试题管理 = OpenCategory(ManagementTests.Show(New 试题管理 With {.ConnstrUserStr = Local.User}))
        ' 添加修改, the steps run in 添加试题 on its answer list, then 保存试题
        Dim Edit = Function(Steps As Action(Of Form, DataGridView))
                       Return Answering(Sub() Click(Frm, "UltraButton添加修改"),
                                        Sub(Dialog)
                                            If Not TypeOf Dialog Is 添加试题 Then Dialog.Close() : Return
                                            Try
                                                Steps(Dialog, Find(Of DataGridView)(Dialog, "UltraGrid答案列表"))
                                                Click(Dialog, "UltraButton保存试题")
                                            Finally
                                                Click(Dialog, "UltraButton退出")
                                            End Try
                                        End Sub)
                   End Function
        Dim Stored = Function() Local.Table("SELECT [编号],[分数] FROM [用户试题参考答案c1] ORDER BY [编号]").Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & CDbl(r(1)))
        Assert.Equal({"OK"}, Edit(Sub(Dialog, Answers)
                                      Click(Dialog, "UltraButton新建试题")
                                      ManagementTests.Type(Dialog, "标题UltraTextEditor", "四个答案")
                                      ManagementTests.Type(Dialog, "UltraComboEditor试题资料", "试题")
                                      For Each Number As Integer In {1, 2, 3, 4}
                                          Click(Dialog, "UltraButton添加答案")
                                          ManagementTests.Type(Dialog, "UltraTextEditor编号", "a" & Number)
                                          ManagementTests.Type(Dialog, "UltraTextEditor答案分数", Number.ToString)
                                      Next
                                  End Sub))
        Dim Grid As DataGridView = Find(Of DataGridView)(Frm, "UltraGrid试题")
        ClickRow(Grid, 0)
        Assert.Equal({"OK"}, Edit(Sub(Dialog, Answers)
                                      ClickRow(Answers, 0)
                                      Click(Dialog, "UltraButton删除")
                                  End Sub))
        Assert.Equal({"a2 2", "a3 3", "a4 4"}, Stored())
        ClickRow(Grid, 0)
        Assert.Equal({"OK"}, Edit(Sub(Dialog, Answers)
                                      ClickRow(Answers, 0)
                                      Click(Dialog, "UltraButton删除")
                                      ClickRow(Answers, 1)
                                      Click(Dialog, "UltraButton删除")
                                      ClickRow(Answers, 0)
                                      ManagementTests.Type(Dialog, "UltraTextEditor答案分数", "9")
                                  End Sub))
        Assert.Equal({"a3 9"}, Stored())
    End Sub

    <Fact>
    Public Sub 添加试题_UltraButton修改_FillsTheNumberBuiltIn添加编号()
        Dim Frm As 添加试题 = ManagementTests.Show(New 添加试题 With {.ConnstrUserStr = Local.User})
        Answering(Sub() Click(Frm, "UltraButton修改"),
                  Sub(Dialog)
                      Click(Dialog, "UltraButton一")
                      Click(Dialog, "UltraButtonA")
                      Click(Dialog, "UltraButton完毕")
                  End Sub)
        Assert.Equal("一A", Find(Of Control)(Frm, "UltraTextEditor编号").Text)
    End Sub

End Class
