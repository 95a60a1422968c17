Imports Microsoft.Win32
Imports ExamSystem.ExamManagement
Imports ExamSystem.EXamUser
Imports ExamSystem.statistics
Imports ExamSystem.Variables

''' <summary>
''' 主窗体：首页、应用及其打开的窗体都是它的MDI子窗体
''' </summary>
Public Class 主界面
    Inherits Form
    Public ConnstrUserStr As ExamSystemConnUser

    Public Sub New()
        Text = "考试系统"
        IsMdiContainer = True
        WindowState = FormWindowState.Maximized
        MainMenuStrip = New MenuStrip
        Controls.Add(MainMenuStrip)
        添加菜单("系统管理", GetType(权限管理), GetType(分类维护), GetType(知识点管理), GetType(添加编号), GetType(用户所属卷名), GetType(用户试题难度), _
                 GetType(用户题型管理), GetType(用户试卷适用级别), GetType(数据库管理), GetType(设置数据库地址), GetType(本地登陆设置), GetType(系统风格), _
                 GetType(注册office), GetType(公式录入), GetType(字符串加解密))
        添加菜单("个人", GetType(个人信息), GetType(用户注册), GetType(用户分类管理))
        添加菜单("统计充值", GetType(录入信息统计), GetType(系统成绩), GetType(系统用户), GetType(用户充值), GetType(充值金额管理), GetType(充值卡密管理))
    End Sub

    Private Sub 添加菜单(ByVal 名称 As String, ByVal ParamArray 窗体() As Type)
        Dim 菜单 As New ToolStripMenuItem(名称)
        For Each t As Type In 窗体
            菜单.DropDownItems.Add(t.Name, Nothing, Sub() 打开窗体(Activator.CreateInstance(t)))
        Next
        MainMenuStrip.Items.Add(菜单)
    End Sub

    '打开MDI子窗体，有ConnstrUserStr的交给它当前用户
    Public Sub 打开窗体(ByVal f As Object)
        If f.GetType.GetField("ConnstrUserStr") IsNot Nothing Then f.ConnstrUserStr = ConnstrUserStr
        f.MdiParent = Me
        f.Show()
    End Sub

    '读取本机设置(首次运行或本地数据库已重置时先设置数据库地址)并登录，成功时返回True
    Public Function 登录() As Boolean
        Dim 设置 As New 设置数据库地址
        Dim myRegistryKey As RegistryKey = Registry.CurrentConfig.OpenSubKey("ExamSystem\students")
        If myRegistryKey Is Nothing OrElse Not IO.File.Exists(myRegistryKey.GetValue("DatabasePath")) Then
            '首次设置完成后程序退出，重新启动再登录
            设置.ShowDialog()
            Return False
        End If
        设置.GetConnStr()
        ConnstrUserStr = 设置.ConnstrUserStr
        Dim 登录窗体 As New 登录 With {.ConnstrUserStr = ConnstrUserStr}
        Return 登录窗体.ShowDialog() = DialogResult.OK
    End Function

    '登录后打开首页和应用
    Private Sub 主界面_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        打开窗体(New 首页)
        打开窗体(New 应用)
    End Sub
End Class

Module Program
    Sub Main()
        Application.EnableVisualStyles()
        Dim Main As New 主界面
        If Main.登录() Then Application.Run(Main)
    End Sub
End Module
