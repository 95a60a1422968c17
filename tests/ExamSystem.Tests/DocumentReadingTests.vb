Imports System.Windows.Forms
Imports ExamSystem.EXamUser
Imports ExamSystem.Function
Imports ExamSystem.Variables

''' <summary>
''' 004's forms show a point's or a question's document from the temp folders as the program joins
''' them onto TempPath (设置数据库地址.GetConnStr: TempPath &amp; "\RarZsdTemp\" …), documents packed there too.
''' </summary>
<Collection("Forms")>
Public Class DocumentReadingTests
    Implements IDisposable

    Private ReadOnly Local As New LocalExamSystem
    Private Opened As Form

    Public Sub New()
        Local.User.TempPath = Local.Dir
        For Each Folder In {"RarTemp", "OfficeFileTemp", "HtmlTemp", "RarZsdTemp", "OfficeFileZsdTemp", "HtmlZsdTemp"}
            GetType(ExamSystemConnUser).GetField(Folder).SetValue(Local.User, Local.User.TempPath & "\" & Folder & "\")
            ExamSystemFileOperation.DirectoryExists(Local.User.TempPath & "\" & Folder & "\")
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Opened?.Dispose()
        Local.Dispose()
    End Sub

    Private Sub Open(ByVal Frm As Form)
        Opened = Frm
        Frm.Show()
        Application.DoEvents()
    End Sub

    ''' <summary>Opens Frm, activates the tree's node and clicks the grid's first row; returns the page shown.</summary>
    Private Function PickedPage(ByVal Frm As Form, ByVal Node As String, ByVal Grid As String) As String
        Open(Frm)
        Activate(Find(Of TreeView)(Frm, "UltraTree"), Node)
        ClickRow(Find(Of DataGridView)(Frm, Grid), 0)
        Return Find(Of Control)(Frm, "AxWebBrowser知识点").Controls(0).Text
    End Function

    ''' <summary>Knowledge point K1 of 勾股定理, packed as 知识点管理 packs it.</summary>
    Private Sub AddPoint()
        Local.AddQuestion("用户试题库c1", "K1", "CX100110201", "勾股定理的证明", "资料", Local.Pack(Local.User.RarZsdTemp, Local.User.OfficeFileZsdTemp, "K1", "a2+b2=c2"))
    End Sub

    <Fact>
    Public Sub 知识点_ShowsThePickedPoint()
        Local.Run("INSERT INTO [用户试题分类] ([OneselfID],[名称],[FatherID]) VALUES ('CX100110201','勾股定理','CX1001102')")
        AddPoint()
        ' as 应用's 数学x1 button opens it
        Assert.Contains("a2+b2=c2", PickedPage(New 知识点 With {.ConnstrUserStr = Local.User, .用户试题分类OneselfID = "CX1001102"}, "勾股定理", "UltraGrid知识点"))
    End Sub

    <Fact>
    Public Sub 复习重点_ShowsThePickedRowsPoint()
        Local.Run("INSERT INTO [用户分类] VALUES ('U1000','数学重点','复习重点','0','U1')")
        AddPoint()
        Local.Run("INSERT INTO [用户复习重点] ([OneselfID],[用户OneselfID],[用户分类OneselfID],[表名],[标题],[知识点OneselfID]) VALUES ('R1','U1','U1000','用户试题库c1','勾股定理的证明','K1')")
        Assert.Contains("a2+b2=c2", PickedPage(New 复习重点 With {.ConnstrUserStr = Local.User}, "数学重点", "UltraGrid复习重点"))
    End Sub

    <Fact>
    Public Sub 用户测试_ShowsEachQuestionOfThePaper()
        Local.Run("INSERT INTO [用户试卷] ([OneselfID],[分类OneselfID],[年级OneselfID],[试卷名称],[ID列表]) VALUES ('P1','CX1001102','XX01','第一单元测试','Q1;Q2')")
        Local.AddQuestion("用户试题库c1", "Q1", "CX100110201", "第一题", "试题", Local.Pack(Local.User.RarTemp, Local.User.OfficeFileTemp, "Q1", "1+1=?"))
        Local.AddQuestion("用户试题库c1", "Q2", "CX100110201", "第二题", "试题", Local.Pack(Local.User.RarTemp, Local.User.OfficeFileTemp, "Q2", "2+2=?"))
        ' as 试卷信息's 我要测试 opens it
        Open(New 用户测试 With {.ConnstrUserStr = Local.User, .用户试卷OneselfID = "P1"})
        Dim Question As Func(Of String) = Function() Find(Of Control)(Opened, "AxWebBrowser试题内容").Controls(0).Text
        Click(Opened, "UltraButton下一道题")
        Assert.Contains("1+1=?", Question())
        Click(Opened, "UltraButton下一道题")
        Assert.Contains("2+2=?", Question())
    End Sub

End Class
