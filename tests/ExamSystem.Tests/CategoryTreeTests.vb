Imports System.Windows.Forms
Imports ExamSystem.EXamUser
Imports ExamSystem.ExamManagement

''' <summary>
''' The category trees of 分类维护 and 用户分类管理 as the main window opens them (MDI children), for a user
''' with full rights, on a prepared local database.
''' </summary>
<Collection("Forms")>
Public Class CategoryTreeTests
    Implements IDisposable

    Private ReadOnly Local As New LocalExamSystem
    Private ReadOnly Main As New Form With {.IsMdiContainer = True, .Size = New Drawing.Size(1280, 900)}

    Public Sub New()
        Local.User.用户表.Rows(0)("权限") = New String("1"c, 400)
        ' 用户分类管理 makes its data service context on load (used only by 下载分类)
        Local.User.LoginsvcUri = "http://127.0.0.1/"
        Main.Show()
        For Each C As String() In {({"CX10011", "一年级", "0"}), ({"CX10021", "二年级", "0"}), ({"CX1001102", "数学", "CX10011"}), ({"CX100110201", "勾股定理", "CX1001102"})}
            Local.Run("INSERT INTO [用户试题分类] ([OneselfID],[名称],[FatherID],[试题资料],[排序]) VALUES (@p0,@p1,@p2,'共用',0)", C(0), C(1), C(2))
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Dispose()
        Local.Dispose()
    End Sub

    ''' <summary>The form as the main window's menu opens it: the user handed over, an MDI child.</summary>
    Private Function Opened(Of T As {Form, New})() As T
        Opened = New T
        DirectCast(Opened, Object).ConnstrUserStr = Local.User
        Opened.MdiParent = Main
        Opened.Show()
        Application.DoEvents()
    End Function

    Private Function Named(ByVal 名称 As String) As DataRow
        Return Local.Table("SELECT * FROM [用户试题分类] WHERE [名称]=@p0", 名称).Rows.Cast(Of DataRow).Single
    End Function

    <Fact>
    Public Sub 分类维护_TheNameTypedAfter新建下级LandsOnTheNewRow()
        Dim Frm As 分类维护 = Opened(Of 分类维护)()
        Dim Tree As TreeView = Find(Of TreeView)(Frm, "UltraTree")
        Activate(Tree, "一年级")
        Click(Frm, "UltraButton新建下级")
        ' back to the tree (to open the new category's parent) before typing its name
        Tree.Focus()
        ManagementTests.Type(Frm, "UltraTextEditor名称", "语文")
        Answering(Sub() Click(Frm, "UltraButton退出"))
        Assert.Equal({"一年级", "语文", "数学", "勾股定理", "二年级"}, Local.Table("SELECT [名称] FROM [用户试题分类] ORDER BY [OneselfID]").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
        Assert.Equal("CX10011", Named("语文")("FatherID"))
    End Sub

    <Fact>
    Public Sub 分类维护_ShowsASubcategorysChildrenAndMakesOneThreeLevelsDeep()
        Dim Frm As 分类维护 = Opened(Of 分类维护)()
        ManagementTests.Open(Frm, "勾股定理")
        Activate(Find(Of TreeView)(Frm, "UltraTree"), "数学")
        Click(Frm, "UltraButton新建下级")
        ManagementTests.Type(Frm, "UltraTextEditor名称", "代数")
        ManagementTests.Open(Frm, "代数")
        Answering(Sub() Click(Frm, "UltraButton退出"))
        Assert.Equal("CX1001102", Named("代数")("FatherID"))
    End Sub

    <Fact>
    Public Sub 用户分类管理_SavesTheTypedNameOfASavedSubcategorysNewChild()
        Local.Run("INSERT INTO [用户分类] VALUES ('U1000','我的分类','复习重点','0','U1')")
        Local.Run("INSERT INTO [用户分类] VALUES ('U1001','数学','复习重点','U1000','U1')")
        Dim Frm As 用户分类管理 = Opened(Of 用户分类管理)()
        ManagementTests.Open(Frm, "数学")
        Click(Frm, "UltraButton新建下级")
        ManagementTests.Type(Frm, "UltraTextEditor分类", "函数")
        Answering(Sub() Click(Frm, "UltraButton退出"))
        Assert.Equal("函数", Local.Scalar("SELECT [分类] FROM [用户分类] WHERE [FatherID]='U1001'"))
    End Sub

End Class
