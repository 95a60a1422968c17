Imports ExamSystem.Encryption
Public Class 修改密码
    Public ConnstrUserStr As New Variables.ExamSystemConnUser '定义我们的变量池
    Private TxtFileOperation As [Function].ExamSystemFileOperation '读写文件
    Private ServicContext As Dataset.LoginService.ServiceExamSystemEntities
    Private tracked用户表 As Data.Services.Client.DataServiceCollection(Of Dataset.LoginService.用户表)
    Private crakdata As New Dataset.ExamSystemInDeDataDataset
    Private Sub 修改密码_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The logged-in user's OneselfID is taken from the first row of the shared user table, so
        ' that row must already be filled before this form loads; it filters the service query
        ' below.
        Dim lComputerName As String = ConnstrUserStr.用户表.Rows(0).Item("OneselfID")
        ServicContext = New Dataset.LoginService.ServiceExamSystemEntities(New Uri(ConnstrUserStr.LoginsvcUri)) '声明一个用工作站名接收上下文
        ServicContext.Credentials = ConnstrUserStr.meNetworkCredential '这里需要验证凭据，不然死活不让连接
        Dim lquery = (From o In ServicContext.用户表 Where o.OneselfID = lComputerName Select o)
        ' Wrapping the query in a DataServiceCollection runs it and tracks the returned entities,
        ' so a property change on one is sent to the service by SaveChanges.
        tracked用户表 = New Data.Services.Client.DataServiceCollection(Of Dataset.LoginService.用户表)(lquery)
        ' All three editors start empty here, so the change button starts disabled.
        entryTF()
    End Sub

    Private Sub UltraButton修改密码_Click(sender As Object, e As EventArgs) Handles UltraButton修改密码.Click
        If UltraTextEditor新密码.Text <> UltraTextEditor重复新密码.Text Then
            ' Clearing both fields raises their ValueChanged handlers, which disables the button
            ' again.
            UltraTextEditor新密码.Text = Nothing
            UltraTextEditor重复新密码.Text = Nothing
            MsgBox("两次录入新密码不一致!!")
            Exit Sub
        End If
        ' The old password is checked as a 32-length MD5 hash against the hash cached in the
        ' shared user table, not against the service.
        If ExamSystemMD5.MD5(UltraTextEditor旧密码.Text, 32) <> ConnstrUserStr.用户表.Rows(0).Item("用户密码") Then
            MsgBox("旧密码输入不正确!!")
            Exit Sub
        End If
        If ConnstrUserStr.用户表.Rows(0).Item("用户名") = "user" Then
            MsgBox("试用用户不能修改!!")
            Exit Sub
        End If
        ' This uses the first tracked entity, which assumes the query matched at least one row;
        ' assigning the hash marks it changed for SaveChanges.
        tracked用户表(0).用户密码 = ExamSystemMD5.MD5(UltraTextEditor新密码.Text, 32)
        ServicContext.SaveChanges()
        MsgBox("密码修改完毕!!")
        Me.Close()
    End Sub

    Private Sub UltraButton退出修改_Click(sender As Object, e As EventArgs) Handles UltraButton退出修改.Click
        Me.Close()
    End Sub

    Private Sub UltraTextEditor旧密码_ValueChanged(sender As Object, e As EventArgs) Handles UltraTextEditor旧密码.ValueChanged
        entryTF()
    End Sub

    Private Sub UltraTextEditor新密码_ValueChanged(sender As Object, e As EventArgs) Handles UltraTextEditor新密码.ValueChanged
        entryTF()
    End Sub

    Private Sub UltraTextEditor重复新密码_ValueChanged(sender As Object, e As EventArgs) Handles UltraTextEditor重复新密码.ValueChanged
        entryTF()
    End Sub

    Private Sub entryTF()
        ' In VB, comparing Text to Nothing is also true for an empty string, so the button enables
        ' only when all three fields hold four or more characters; "abc" in any field keeps it
        ' disabled.
        If UltraTextEditor旧密码.Text = Nothing Or UltraTextEditor新密码.Text = Nothing Or UltraTextEditor重复新密码.Text = Nothing Then
            UltraButton修改密码.Enabled = False
        ElseIf UltraTextEditor旧密码.Text.Length < 4 Or UltraTextEditor新密码.Text.Length < 4 Or UltraTextEditor重复新密码.Text.Length < 4 Then
            UltraButton修改密码.Enabled = False
        Else
            UltraButton修改密码.Enabled = True
        End If
    End Sub

End Class
