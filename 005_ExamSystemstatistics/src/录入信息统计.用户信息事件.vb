' Configures a user-lookup combo box and a grid on a statistics form through their event handlers.
' When the combo's layout is built, it hides every column of the first band except those not
' listed, so the dropdown shows only a few user fields. Selecting a row copies the combo's value
' into 用户OneselfID, which other code on the form can read as the chosen user. A separate handler
' sets the width of the grid's 名称 column when that grid lays itself out.
Partial Public Class 录入信息统计
    Inherits System.Windows.Forms.Form

    '用户信息事件
    Private Sub UltraCombo用户信息_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraCombo用户信息.InitializeLayout
        ' Runs each time the combo's layout is built from its data source. Columns are looked up
        ' by key in band 0, so the bound data must contain every name listed here.
        Me.UltraCombo用户信息.DisplayLayout.Bands(0).Columns("OneselfID").Hidden = True
        Me.UltraCombo用户信息.DisplayLayout.Bands(0).Columns("校名OneselfID").Hidden = True
        Me.UltraCombo用户信息.DisplayLayout.Bands(0).Columns("校名").Hidden = True
        Me.UltraCombo用户信息.DisplayLayout.Bands(0).Columns("年级").Hidden = True
        Me.UltraCombo用户信息.DisplayLayout.Bands(0).Columns("班级").Hidden = True
        Me.UltraCombo用户信息.DisplayLayout.Bands(0).Columns("性别").Hidden = True
        Me.UltraCombo用户信息.DisplayLayout.Bands(0).Columns("身份证号").Hidden = True
        Me.UltraCombo用户信息.DisplayLayout.Bands(0).Columns("头像").Hidden = True
        Me.UltraCombo用户信息.DisplayLayout.Bands(0).Columns("文件名").Hidden = True
        Me.UltraCombo用户信息.DisplayLayout.Bands(0).Columns("用户密码").Hidden = True
        Me.UltraCombo用户信息.DisplayLayout.Bands(0).Columns("机器码").Hidden = True
        Me.UltraCombo用户信息.DisplayLayout.Bands(0).Columns("注册码").Hidden = True
        Me.UltraCombo用户信息.DisplayLayout.Bands(0).Columns("权限").Hidden = True
        Me.UltraCombo用户信息.DisplayLayout.Bands(0).Columns("电话").Hidden = True
        Me.UltraCombo用户信息.DisplayLayout.Bands(0).Columns("手机").Hidden = True
        Me.UltraCombo用户信息.DisplayLayout.Bands(0).Columns("QQ号").Hidden = True
        Me.UltraCombo用户信息.DisplayLayout.Bands(0).Columns("Email").Hidden = True
        Me.UltraCombo用户信息.DisplayLayout.Bands(0).Columns("缴费代码").Hidden = True
        Me.UltraCombo用户信息.DisplayLayout.Bands(0).Columns("缴费方式").Hidden = True
        Me.UltraCombo用户信息.DisplayLayout.Bands(0).Columns("用户性质").Hidden = True
        Me.UltraCombo用户信息.DisplayLayout.Bands(0).Columns("录入积分").Hidden = True
        Me.UltraCombo用户信息.DisplayLayout.Bands(0).Columns("推广积分").Hidden = True
        Me.UltraCombo用户信息.DisplayLayout.Bands(0).Columns("用户积分").Hidden = True
        Me.UltraCombo用户信息.DisplayLayout.Bands(0).Columns("推广代码").Hidden = True
        Me.UltraCombo用户信息.DisplayLayout.Bands(0).Columns("数据库升级日期").Hidden = True
        Me.UltraCombo用户信息.DisplayLayout.Bands(0).Columns("上次登陆日期").Hidden = True
        Me.UltraCombo用户信息.DisplayLayout.Bands(0).Columns("支付方式").Hidden = True
        Me.UltraCombo用户信息.DisplayLayout.Bands(0).Columns("账号").Hidden = True
        Me.UltraCombo用户信息.DisplayLayout.Bands(0).Columns("开户名").Hidden = True
        Me.UltraCombo用户信息.DisplayLayout.Bands(0).Columns("支付备注").Hidden = True
    End Sub

    Private Sub UltraCombo用户信息_RowSelected(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.RowSelectedEventArgs) Handles UltraCombo用户信息.RowSelected
        ' The RowSelected event can be raised without an active row, so the value is copied only
        ' when one exists. Otherwise 用户OneselfID keeps its previous value.
        If Not Me.UltraCombo用户信息.ActiveRow Is Nothing Then
            用户OneselfID = CStr(UltraCombo用户信息.Value)
        End If
    End Sub

    Private Sub UltraGrid1_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid1.InitializeLayout
        ' Applied on every layout pass, so this width of 200 is restored whenever the grid is
        ' rebound.
        Me.UltraGrid1.DisplayLayout.Bands(0).Columns("名称").Width = 200
    End Sub
End Class
