''' <summary>
''' Shows the logged-in user's profile by binding text editors to columns of the user table held in
''' ConnstrUserStr, and binds the purchased-modules table to a grid. Binding happens once, when the
''' form loads, and is skipped when there is no user table. Two buttons open a profile-edit form or
''' a password-change form inside the same MDI parent. If one is already open, it is activated
''' instead, and each new form is handed this form's ConnstrUserStr.
''' </summary>
Public Class 个人信息
    Public ConnstrUserStr As New Variables.ExamSystemConnUser
    Private Sub 个人信息_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        UserInfor()
    End Sub
    Private Sub UserInfor()

        ' With no user table, the editors and grid stay unbound. The buttons treat the same
        ' condition as not logged in.
        If ConnstrUserStr.用户表 Is Nothing Then
            Exit Sub
        End If
        '主档 
        Dim ma As New BindingSource
        ma.DataSource = ConnstrUserStr.用户表

        '用户表
        UltraTextEditor校名.DataBindings.Add("text", ma, "校名")
        UltraTextEditor姓名.DataBindings.Add("text", ma, "姓名")
        UltraTextEditor性别.DataBindings.Add("text", ma, "性别")
        UltraTextEditor身份证号.DataBindings.Add("text", ma, "身份证号")
        UltraTextEditor用户名.DataBindings.Add("text", ma, "用户名")
        UltraTextEditor机器码.DataBindings.Add("text", ma, "机器码")

        UltraTextEditor电话.DataBindings.Add("text", ma, "电话")
        UltraTextEditor手机.DataBindings.Add("text", ma, "手机")
        UltraTextEditorQQ.DataBindings.Add("text", ma, "QQ号")
        UltraTextEditorEmail.DataBindings.Add("text", ma, "Email")
        UltraTextEditor缴费代码.DataBindings.Add("text", ma, "缴费代码")
        UltraTextEditor缴费方式.DataBindings.Add("text", ma, "缴费方式")
        UltraDateTimeEditor注册日期.DataBindings.Add("text", ma, "注册日期")
        UltraTextEditor推广代码.DataBindings.Add("text", ma, "推广代码")
        UltraTextEditor用户性质.DataBindings.Add("text", ma, "用户性质")
        UltraTextEditor用户积份.DataBindings.Add("text", ma, "用户积分")
        UltraTextEditor班级.DataBindings.Add("text", ma, "班级")

        Dim he As New BindingSource
        ' This table is bound as it stands, with no filtering against the current user row, so
        ' every row it holds appears in the grid.
        he.DataSource = ConnstrUserStr.用户购买模块表
        UltraGrid购买模块.DataSource = he

    End Sub
    Private Sub UltraButton完善信息_Click(sender As Object, e As EventArgs) Handles UltraButton完善信息.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
        Else
            ' Searching the MDI siblings keeps this form type to a single open instance.
            For Each frm As Form In MdiParent.MdiChildren
                If TypeOf frm Is 修改个人信息 Then
                    frm.Activate()
                    Exit Sub
                End If
            Next
            With New 修改个人信息
                ' The edit form receives the same connection holder, so it sees the user data
                ' loaded here.
                .ConnstrUserStr = Me.ConnstrUserStr
                .MdiParent = Me.MdiParent
                .Show()
            End With
        End If
    End Sub

    Private Sub UltraButton修改密码_Click(sender As Object, e As EventArgs) Handles UltraButton修改密码.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
        Else
            ' Uses the same single-instance check as the profile-edit button.
            For Each frm As Form In MdiParent.MdiChildren
                If TypeOf frm Is 修改密码 Then
                    frm.Activate()
                    Exit Sub
                End If
            Next
            With New 修改密码
                .ConnstrUserStr = Me.ConnstrUserStr
                .MdiParent = Me.MdiParent
                .Show()
            End With
        End If
    End Sub

End Class
