Imports System.Data.Services.Client
Imports ExamSystem.Dataset.LoginService
Imports ExamSystem.Encryption
Imports ExamSystem.Variables
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinEditors

''' <summary>
''' 用户登录：用户名和密码与服务器的用户表核对，成功后填写ConnstrUserStr
''' </summary>
Public Class 登录
    Inherits Form
    Public ConnstrUserStr As ExamSystemConnUser
    Friend WithEvents UltraTextEditor用户名 As New UltraTextEditor With {.Location = New Point(90, 20), .Width = 180}
    Friend WithEvents UltraTextEditor密码 As New UltraTextEditor With {.Location = New Point(90, 55), .Width = 180, .PasswordChar = "*"c}
    Friend WithEvents UltraButton登录 As New UltraButton With {.Text = "登录", .Location = New Point(20, 95)}
    Friend WithEvents UltraButton注册 As New UltraButton With {.Text = "注册", .Location = New Point(110, 95)}
    Friend WithEvents UltraButton退出 As New UltraButton With {.Text = "退出", .Location = New Point(200, 95)}

    Public Sub New()
        Text = "用户登录"
        ClientSize = New Size(290, 135)
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterParent
        Controls.AddRange(New Control() {New UltraLabel With {.Text = "用户名", .Location = New Point(20, 23)}, UltraTextEditor用户名, _
                                         New UltraLabel With {.Text = "密码", .Location = New Point(20, 58)}, UltraTextEditor密码, _
                                         UltraButton登录, UltraButton注册, UltraButton退出})
        AcceptButton = UltraButton登录
    End Sub

    Private Sub UltraButton登录_Click(sender As Object, e As EventArgs) Handles UltraButton登录.Click
        If UltraTextEditor用户名.Text = "" Or UltraTextEditor密码.Text = "" Then
            MsgBox("请输入用户名和密码!!")
            Exit Sub
        End If
        Dim ServicContext As New ServiceExamSystemEntities(New Uri(ConnstrUserStr.LoginsvcUri))
        ServicContext.Credentials = ConnstrUserStr.meNetworkCredential
        Dim 用户名 As String = UltraTextEditor用户名.Text
        Dim 用户 As List(Of 用户表) = (From o In ServicContext.用户表 Where o.用户名 = 用户名 Select o).ToList
        If 用户.Count = 0 OrElse 用户(0).用户密码 <> ExamSystemMD5.MD5(UltraTextEditor密码.Text, 32) Then
            MsgBox("用户名或密码不正确!!")
            Exit Sub
        End If
        Dim OneselfID As String = 用户(0).OneselfID
        With ConnstrUserStr
            .用户表 = 实体表(用户)
            .OneselfID = OneselfID
            .用户名 = 用户(0).用户名
            .姓名 = 用户(0).姓名
            .当前日期 = ServicContext.Systime.ToList()(0).Now
            .meNetworkCredential = New Net.NetworkCredential(用户名, UltraTextEditor密码.Text)
            .用户购买模块表 = 实体表((From o In ServicContext.用户购买模块 Where o.用户OneselfID = OneselfID Select o).ToList)
        End With
        Variables.ConnstrUserStr.用户表 = ConnstrUserStr.用户表
        DialogResult = DialogResult.OK
    End Sub

    '把实体列表转为同名列的数据表
    Private Shared Function 实体表(Of T)(ByVal 列表 As List(Of T)) As DataTable
        Dim 表 As New DataTable(GetType(T).Name)
        Dim 属性 = GetType(T).GetProperties()
        For Each p In 属性
            表.Columns.Add(p.Name, If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType))
        Next
        For Each 行 As T In 列表
            表.Rows.Add(属性.Select(Function(p) If(p.GetValue(行, Nothing), DBNull.Value)).ToArray)
        Next
        Return 表
    End Function

    Private Sub UltraButton注册_Click(sender As Object, e As EventArgs) Handles UltraButton注册.Click
        Dim f As New ExamSystem.ExamManagement.用户注册
        f.ConnstrUserStr = ConnstrUserStr
        f.ShowDialog(Me)
    End Sub

    Private Sub UltraButton退出_Click(sender As Object, e As EventArgs) Handles UltraButton退出.Click
        DialogResult = DialogResult.Cancel
    End Sub
End Class
