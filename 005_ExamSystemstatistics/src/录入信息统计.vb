' Sets up an entry-statistics form that reads the current user from the shared login data,
' connects to the login data service with that user's credentials, and decides from the permission
' field whether the user may pick another user to inspect. Users who may pick others get a combo
' filled with every account of nature "系统用户", copied field by field into a string-column
' DataTable. The statistics button runs the overall statistics routine first and the personal
' entry statistics routine second.
Imports System.Data
Imports System.Data.Services.Client
Imports ExamSystem.Variables

Partial Public Class 录入信息统计
    Inherits System.Windows.Forms.Form

    Private Sub 录入信息统计_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        用户OneselfID = ConnstrUserStr.用户表.Rows(0).Item("OneselfID")
        ' The context and its credentials are set before any query, because the user query below
        ' runs through this context.
        ServicContext = New Dataset.LoginService.ServiceExamSystemEntities(New System.Uri(ConnstrUserStr.LoginsvcUri))
        ServicContext.Credentials = ConnstrUserStr.meNetworkCredential
        ' Takes the first character of the permission value and compares it with 1. For example,
        ' "1..." keeps the user combo visible and loads it, while any other leading digit hides
        ' the combo and its label.
        If Not Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 1, 1) = 1 Then '设置普通用户的权限
            UltraCombo用户信息.Hide() '选择用户的控件
            UltraLabel1.Hide()
        Else
            Try
                ' Index of the row just added, so Rows(i) addresses the new row; it must advance
                ' once per Rows.Add.
                Dim i As Integer = 0
                ' The query is only built here; the request to the service runs when the
                ' DataServiceCollection below enumerates it.
                Dim query = (From o In ServicContext.用户表 Where o.用户性质 = "系统用户" Select o)
                Dim ListOfTypeQuery As DataServiceCollection(Of Dataset.LoginService.用户表) = New DataServiceCollection(Of Dataset.LoginService.用户表)(query)

                ' Columns added by name alone default to String, so every value is stored as text.
                Dim NewUserDGVDataTable As New DataTable '定义数据表
                NewUserDGVDataTable.Columns.Add("OneselfID")
                NewUserDGVDataTable.Columns.Add("校名OneselfID")
                NewUserDGVDataTable.Columns.Add("校名")
                NewUserDGVDataTable.Columns.Add("年级")
                NewUserDGVDataTable.Columns.Add("班级")
                NewUserDGVDataTable.Columns.Add("姓名")
                NewUserDGVDataTable.Columns.Add("性别")
                NewUserDGVDataTable.Columns.Add("身份证号")
                NewUserDGVDataTable.Columns.Add("头像")
                NewUserDGVDataTable.Columns.Add("文件名")
                NewUserDGVDataTable.Columns.Add("用户名")
                NewUserDGVDataTable.Columns.Add("用户密码")
                NewUserDGVDataTable.Columns.Add("机器码")
                NewUserDGVDataTable.Columns.Add("注册码")
                NewUserDGVDataTable.Columns.Add("权限")
                NewUserDGVDataTable.Columns.Add("电话")
                NewUserDGVDataTable.Columns.Add("手机")
                NewUserDGVDataTable.Columns.Add("QQ号")
                NewUserDGVDataTable.Columns.Add("Email")
                NewUserDGVDataTable.Columns.Add("缴费代码")
                NewUserDGVDataTable.Columns.Add("缴费方式")
                NewUserDGVDataTable.Columns.Add("注册日期")
                NewUserDGVDataTable.Columns.Add("用户性质")
                NewUserDGVDataTable.Columns.Add("录入积分")
                NewUserDGVDataTable.Columns.Add("推广积分")
                NewUserDGVDataTable.Columns.Add("用户积分")
                NewUserDGVDataTable.Columns.Add("F币")
                NewUserDGVDataTable.Columns.Add("推广代码")
                NewUserDGVDataTable.Columns.Add("数据库升级日期")
                NewUserDGVDataTable.Columns.Add("上次登陆日期")
                NewUserDGVDataTable.Columns.Add("支付方式")
                NewUserDGVDataTable.Columns.Add("账号")
                NewUserDGVDataTable.Columns.Add("开户名")
                NewUserDGVDataTable.Columns.Add("支付备注")
                ' Columns 头像, 文件名, 用户密码 and 上次登陆日期 are never assigned in this loop and stay empty.
                For Each UserTableDataRow As Dataset.LoginService.用户表 In ListOfTypeQuery
                    ' Adds a row whose first column briefly holds the text "OneselfID"; the next
                    ' line overwrites it with the real id.
                    NewUserDGVDataTable.Rows.Add("OneselfID")
                    NewUserDGVDataTable.Rows(i).Item("OneselfID") = UserTableDataRow.OneselfID.ToString
                    NewUserDGVDataTable.Rows(i).Item("校名OneselfID") = UserTableDataRow.校名OneselfID.ToString
                    NewUserDGVDataTable.Rows(i).Item("校名") = UserTableDataRow.校名.ToString
                    NewUserDGVDataTable.Rows(i).Item("年级") = UserTableDataRow.年级.ToString
                    NewUserDGVDataTable.Rows(i).Item("班级") = UserTableDataRow.班级.ToString
                    NewUserDGVDataTable.Rows(i).Item("姓名") = UserTableDataRow.姓名.ToString
                    NewUserDGVDataTable.Rows(i).Item("性别") = UserTableDataRow.性别.ToString
                    NewUserDGVDataTable.Rows(i).Item("身份证号") = UserTableDataRow.身份证号.ToString
                    NewUserDGVDataTable.Rows(i).Item("用户名") = UserTableDataRow.用户名.ToString

                    NewUserDGVDataTable.Rows(i).Item("机器码") = UserTableDataRow.机器码.ToString
                    NewUserDGVDataTable.Rows(i).Item("注册码") = UserTableDataRow.注册码.ToString
                    NewUserDGVDataTable.Rows(i).Item("权限") = UserTableDataRow.权限.ToString
                    NewUserDGVDataTable.Rows(i).Item("电话") = UserTableDataRow.电话.ToString
                    NewUserDGVDataTable.Rows(i).Item("手机") = UserTableDataRow.手机.ToString
                    NewUserDGVDataTable.Rows(i).Item("QQ号") = UserTableDataRow.QQ号.ToString
                    NewUserDGVDataTable.Rows(i).Item("Email") = UserTableDataRow.Email.ToString
                    NewUserDGVDataTable.Rows(i).Item("缴费代码") = UserTableDataRow.缴费代码.ToString
                    NewUserDGVDataTable.Rows(i).Item("缴费方式") = UserTableDataRow.缴费方式.ToString
                    NewUserDGVDataTable.Rows(i).Item("注册日期") = UserTableDataRow.注册日期.ToString
                    NewUserDGVDataTable.Rows(i).Item("用户性质") = UserTableDataRow.用户性质.ToString
                    NewUserDGVDataTable.Rows(i).Item("录入积分") = UserTableDataRow.录入积分.ToString
                    NewUserDGVDataTable.Rows(i).Item("推广积分") = UserTableDataRow.推广积分.ToString
                    NewUserDGVDataTable.Rows(i).Item("用户积分") = UserTableDataRow.用户积分.ToString
                    NewUserDGVDataTable.Rows(i).Item("F币") = UserTableDataRow.F币.ToString
                    NewUserDGVDataTable.Rows(i).Item("推广代码") = UserTableDataRow.推广代码.ToString
                    NewUserDGVDataTable.Rows(i).Item("数据库升级日期") = UserTableDataRow.数据库升级日期.ToString
                    NewUserDGVDataTable.Rows(i).Item("支付方式") = UserTableDataRow.支付方式.ToString
                    NewUserDGVDataTable.Rows(i).Item("账号") = UserTableDataRow.账号.ToString
                    NewUserDGVDataTable.Rows(i).Item("开户名") = UserTableDataRow.开户名.ToString
                    NewUserDGVDataTable.Rows(i).Item("支付备注") = UserTableDataRow.支付备注.ToString
                    i = i + 1
                Next

                ' Shows user names in the combo while its selected value is the matching
                ' OneselfID.
                UltraCombo用户信息.DataSource = NewUserDGVDataTable '选择用户的控件
                UltraCombo用户信息.DisplayMember = "用户名"
                UltraCombo用户信息.ValueMember = "OneselfID"
            Catch ex As Exception
                MsgBox(ex.ToString())
            End Try

        End If
    End Sub


    Private Sub UltraButton退出_Click(sender As Object, e As EventArgs) Handles UltraButton退出.Click
        Me.Close()
    End Sub



    Private Sub UltraButton统计录入_Click(sender As Object, e As EventArgs) Handles UltraButton统计录入.Click
        ' The overall statistics run before the personal ones on each click.
        Get所有数据统计()
        Get个人录入数据统计()
    End Sub
End Class
