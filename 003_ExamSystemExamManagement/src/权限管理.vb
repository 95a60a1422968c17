' Lets an operator find user accounts through a data service and view one account's profile,
' permission flags and purchased modules. Loading sets up the service context; a search fills the
' user grid. Selecting a row copies its fields into the editors and decodes the Authority string
' into checkboxes and option sets. It then starts a background thread that loads the user's
' purchased modules. The shared execution flag blocks further selection changes until that thread
' finishes.
Imports ExamSystem.Function
Imports System.Threading
Imports System.Security.Cryptography
Imports System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
Imports System.Runtime.Serialization.Formatters.Binary
Imports ExamSystem.Dataset
Imports ExamSystem.Dataset.LoginService
Imports System.Data.Services.Client

Partial Public Class 权限管理
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every later query uses the service context built here, so the form must be loaded before
    ''' searching. Setting execution to True allows the first row selection.
    ''' </summary>
    Private Sub 权限管理_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ServicContext = New ServiceExamSystemEntities(New Uri(ConnstrUserStr.LoginsvcUri))
        ServicContext.Credentials = ConnstrUserStr.meNetworkCredential
        execution = True
    End Sub
    ''' <summary>
    ''' The keyword must match exactly, with no wildcard. Any condition other than 姓名 searches by
    ''' 用户名.
    ''' </summary>
    Private Sub UltraButton查询_Click(sender As Object, e As EventArgs) Handles UltraButton查询.Click
        Dim 关键字 As String = UltraTextEditor关键字.Text
        If UltraComboEditor条件.Text = "姓名" Then
            ' DataServiceCollection runs the query when it is built and tracks the returned
            ' entities, so later changes to them can be sent back through the same context.
            tracked用户表 = New DataServiceCollection(Of 用户表)(From o In ServicContext.用户表 Where o.姓名 = 关键字 Select o)
        Else
            tracked用户表 = New DataServiceCollection(Of 用户表)(From o In ServicContext.用户表 Where o.用户名 = 关键字 Select o)
        End If
        UltraGrid用户信息.DataSource = tracked用户表
    End Sub
    Private Sub UltraButton退出_Click(sender As Object, e As EventArgs) Handles UltraButton退出.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Acts as a gate: a selection change is cancelled while an earlier selection is still loading
    ''' its purchased modules.
    ''' </summary>
    Private Sub UltraGrid用户信息_BeforeSelectChange(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeSelectChangeEventArgs) Handles UltraGrid用户信息.BeforeSelectChange
        If execution = False Then
            e.Cancel = True
            Exit Sub
        End If
        ' If there is no active row, execution stays True and nothing is cleared, so the editors
        ' keep the previous user's data.
        If Not Me.UltraGrid用户信息.ActiveRow Is Nothing Then
            ' Cleared before any work starts. Only the Finally block of Get用户购买模块 sets it back to
            ' True, so any exception thrown before the thread starts leaves selection blocked.
            execution = False
            I = UltraGrid用户信息.ActiveRow.Index
            ' OneselfID and Authority are shared fields. The worker thread's query reads
            ' OneselfID, and the ReadAuthority methods decode Authority.
            OneselfID = UltraGrid用户信息.Rows(I).Cells("OneselfID").Value.ToString
            Authority = UltraGrid用户信息.Rows(I).Cells("权限").Value.ToString
            Me.UltraTextEditor校名.Text = UltraGrid用户信息.Rows(I).Cells("校名").Value.ToString
            Me.UltraTextEditor班级.Text = UltraGrid用户信息.Rows(I).Cells("班级").Value.ToString
            Me.UltraTextEditor姓名.Text = UltraGrid用户信息.Rows(I).Cells("姓名").Value.ToString
            Me.UltraTextEditor性别.Text = UltraGrid用户信息.Rows(I).Cells("性别").Value.ToString
            Me.UltraTextEditor身份证号.Text = UltraGrid用户信息.Rows(I).Cells("身份证号").Value.ToString
            Me.UltraTextEditor用户名.Text = UltraGrid用户信息.Rows(I).Cells("用户名").Value.ToString
            Me.UltraTextEditor机器码.Text = UltraGrid用户信息.Rows(I).Cells("机器码").Value.ToString
            Me.UltraTextEditor电话.Text = UltraGrid用户信息.Rows(I).Cells("电话").Value.ToString
            Me.UltraTextEditor手机.Text = UltraGrid用户信息.Rows(I).Cells("手机").Value.ToString
            Me.UltraTextEditorQQ.Text = UltraGrid用户信息.Rows(I).Cells("QQ号").Value.ToString
            Me.UltraTextEditorEmail.Text = UltraGrid用户信息.Rows(I).Cells("Email").Value.ToString
            Me.UltraTextEditor缴费代码.Text = UltraGrid用户信息.Rows(I).Cells("缴费代码").Value.ToString
            Me.UltraTextEditor缴费方式.Text = UltraGrid用户信息.Rows(I).Cells("缴费方式").Value.ToString
            Me.UltraTextEditor推广代码.Text = UltraGrid用户信息.Rows(I).Cells("OneselfID").Value.ToString
            Me.UltraTextEditor用户性质.Text = UltraGrid用户信息.Rows(I).Cells("用户性质").Value.ToString
            Me.UltraTextEditor用户积份.Text = UltraGrid用户信息.Rows(I).Cells("用户积分").Value.ToString
            ' CDate parses the cell text, and Date drops the time part, so only the registration
            ' day is shown.
            Me.UltraDateTimeEditor注册日期.Text = CDate(UltraGrid用户信息.Rows(I).Cells("注册日期").Value.ToString).Date
            ' The four decoders each cover their own character positions in Authority, so their
            ' order does not matter.
            ReadAuthority()
            ReadAuthority小学()
            ReadAuthority初中()
            ReadAuthority高中()
            ' Loads the purchased modules off the UI thread so the grid stays responsive while the
            ' service responds.
            Dim t7 As New Thread(AddressOf Get用户购买模块)
            t7.SetApartmentState(ApartmentState.STA)
            t7.Start()
        End If
    End Sub
    ''' <summary>
    ''' Runs on the worker thread. It must not touch controls directly, except through Invoke.
    ''' </summary>
    Private Sub Get用户购买模块()
        Try
            Dim query = From o In ServicContext.用户购买模块
                        Where o.用户OneselfID = OneselfID
                        Select o
            ' Building the collection runs the query at this point, so network or service errors
            ' are raised here and caught below.
            tracked用户购买模块 = New DataServiceCollection(Of 用户购买模块)(query)
            ' The grid belongs to the UI thread, so the binding is handed to that thread through
            ' Invoke.
            Me.Invoke(New System.Windows.Forms.MethodInvoker(Sub() Me.UltraGrid购买模块.DataSource = tracked用户购买模块))
        Catch ex As Exception
            ' On failure the module grid keeps its earlier data source, and the message box is
            ' shown from the worker thread.
            System.Windows.Forms.MessageBox.Show(ex.Message)
        Finally
            ' Runs on success and on failure, so selection is unblocked once the load ends either
            ' way.
            execution = True
        End Try
    End Sub

    ''' <summary>
    ''' Authority is a string of digits read by 1-based position with Mid. CBool turns "1" into True
    ''' and "0" into False. If the string is shorter than a position, Mid returns an empty string,
    ''' and the CBool or CInt call then throws.
    ''' </summary>
    Private Sub ReadAuthority()
        UltraCheckEditor超级管理员.Checked = CBool(Mid(Authority, 1, 1))
        UltraCheckEditor类别管理.Checked = CBool(Mid(Authority, 2, 1))
        UltraCheckEditor试题管理.Checked = CBool(Mid(Authority, 3, 1))
        ' These positions hold a digit used as an option index, so "2" selects the third option.
        ' Positions 6 and 7 are not read by this method.
        UltraOptionSet知识点管理.ValueList.SelectedIndex = CInt(Mid(Authority, 4, 1))
        UltraOptionSet管理员管理.ValueList.SelectedIndex = CInt(Mid(Authority, 5, 1))
        UltraCheckEditor购买模块管理.Checked = CBool(Mid(Authority, 8, 1))
        UltraOptionSet自动更新.ValueList.SelectedIndex = CInt(Mid(Authority, 9, 1))
    End Sub
    ''' <summary>
    ''' Each grade N uses positions N×10 to N×10+9. Offset 0 is 语文, 1 is 数学, 2 is 物理, 4 is 英语, 6 is
    ''' 历史 and 9 is the data update flag. For example, 三年级英语 is 3×10+4 = 34.
    ''' </summary>
    Private Sub ReadAuthority小学()
        '小学年级
        UltraCheckEditor一年级语文.Checked = CBool(Mid(Authority, 10, 1))
        UltraCheckEditor一年级数学.Checked = CBool(Mid(Authority, 11, 1))
        UltraCheckEditor一年级英语.Checked = CBool(Mid(Authority, 14, 1))
        UltraCheckEditor二年级语文.Checked = CBool(Mid(Authority, 20, 1))
        UltraCheckEditor二年级数学.Checked = CBool(Mid(Authority, 21, 1))
        UltraCheckEditor二年级英语.Checked = CBool(Mid(Authority, 24, 1))
        UltraCheckEditor三年级语文.Checked = CBool(Mid(Authority, 30, 1))
        UltraCheckEditor三年级数学.Checked = CBool(Mid(Authority, 31, 1))
        UltraCheckEditor三年级英语.Checked = CBool(Mid(Authority, 34, 1))
        UltraCheckEditor四年级语文.Checked = CBool(Mid(Authority, 40, 1))
        UltraCheckEditor四年级数学.Checked = CBool(Mid(Authority, 41, 1))
        UltraCheckEditor四年级物理.Checked = CBool(Mid(Authority, 42, 1))
        UltraCheckEditor四年级英语.Checked = CBool(Mid(Authority, 44, 1))
        UltraCheckEditor五年级语文.Checked = CBool(Mid(Authority, 50, 1))
        UltraCheckEditor五年级数学.Checked = CBool(Mid(Authority, 51, 1))
        UltraCheckEditor五年级物理.Checked = CBool(Mid(Authority, 52, 1))
        UltraCheckEditor五年级英语.Checked = CBool(Mid(Authority, 54, 1))
        UltraCheckEditor五年级历史.Checked = CBool(Mid(Authority, 56, 1))
        UltraCheckEditor六年级语文.Checked = CBool(Mid(Authority, 60, 1))
        UltraCheckEditor六年级数学.Checked = CBool(Mid(Authority, 61, 1))
        UltraCheckEditor六年级物理.Checked = CBool(Mid(Authority, 62, 1))
        UltraCheckEditor六年级英语.Checked = CBool(Mid(Authority, 64, 1))
        UltraCheckEditor六年级历史.Checked = CBool(Mid(Authority, 66, 1))
        ' The update flag is the last position (offset 9) of each grade's block, for example 19
        ' for grade one and 69 for grade six.
        UltraCheckEditor一年级数据理更新.Checked = CBool(Mid(Authority, 19, 1))
        UltraCheckEditor二年级数据理更新.Checked = CBool(Mid(Authority, 29, 1))
        UltraCheckEditor三年级数据理更新.Checked = CBool(Mid(Authority, 39, 1))
        UltraCheckEditor四年级数据理更新.Checked = CBool(Mid(Authority, 49, 1))
        UltraCheckEditor五年级数据理更新.Checked = CBool(Mid(Authority, 59, 1))
        UltraCheckEditor六年级数据理更新.Checked = CBool(Mid(Authority, 69, 1))
        '小学结束
    End Sub
    ''' <summary>
    ''' Continues the ten-position blocks: 七年级 starts at 70, 八年级 at 80, 九年级 at 90 and 中考复习 at 100.
    ''' Offsets 0 to 8 are 语文, 数学, 物理, 化学, 英语, 政治, 历史, 地理 and 生物, in that order. A full decode
    ''' therefore needs at least 109 characters.
    ''' </summary>
    Private Sub ReadAuthority初中()
        UltraCheckEditor七年级语文.Checked = CBool(Mid(Authority, 70, 1))
        UltraCheckEditor七年级数学.Checked = CBool(Mid(Authority, 71, 1))
        UltraCheckEditor七年级物理.Checked = CBool(Mid(Authority, 72, 1))
        UltraCheckEditor七年级化学.Checked = CBool(Mid(Authority, 73, 1))
        UltraCheckEditor七年级英语.Checked = CBool(Mid(Authority, 74, 1))
        UltraCheckEditor七年级政治.Checked = CBool(Mid(Authority, 75, 1))
        UltraCheckEditor七年级历史.Checked = CBool(Mid(Authority, 76, 1))
        UltraCheckEditor七年级地理.Checked = CBool(Mid(Authority, 77, 1))
        UltraCheckEditor七年级生物.Checked = CBool(Mid(Authority, 78, 1))

        UltraCheckEditor八年级语文.Checked = CBool(Mid(Authority, 80, 1))
        UltraCheckEditor八年级数学.Checked = CBool(Mid(Authority, 81, 1))
        UltraCheckEditor八年级物理.Checked = CBool(Mid(Authority, 82, 1))
        UltraCheckEditor八年级化学.Checked = CBool(Mid(Authority, 83, 1))
        UltraCheckEditor八年级英语.Checked = CBool(Mid(Authority, 84, 1))
        UltraCheckEditor八年级政治.Checked = CBool(Mid(Authority, 85, 1))
        UltraCheckEditor八年级历史.Checked = CBool(Mid(Authority, 86, 1))
        UltraCheckEditor八年级地理.Checked = CBool(Mid(Authority, 87, 1))
        UltraCheckEditor八年级生物.Checked = CBool(Mid(Authority, 88, 1))

        UltraCheckEditor九年级语文.Checked = CBool(Mid(Authority, 90, 1))
        UltraCheckEditor九年级数学.Checked = CBool(Mid(Authority, 91, 1))
        UltraCheckEditor九年级物理.Checked = CBool(Mid(Authority, 92, 1))
        UltraCheckEditor九年级化学.Checked = CBool(Mid(Authority, 93, 1))
        UltraCheckEditor九年级英语.Checked = CBool(Mid(Authority, 94, 1))
        UltraCheckEditor九年级政治.Checked = CBool(Mid(Authority, 95, 1))
        UltraCheckEditor九年级历史.Checked = CBool(Mid(Authority, 96, 1))
        UltraCheckEditor九年级地理.Checked = CBool(Mid(Authority, 97, 1))
        UltraCheckEditor九年级生物.Checked = CBool(Mid(Authority, 98, 1))

        UltraCheckEditor中考复习语文.Checked = CBool(Mid(Authority, 100, 1))
        UltraCheckEditor中考复习数学.Checked = CBool(Mid(Authority, 101, 1))
        UltraCheckEditor中考复习物理.Checked = CBool(Mid(Authority, 102, 1))
        UltraCheckEditor中考复习化学.Checked = CBool(Mid(Authority, 103, 1))
        UltraCheckEditor中考复习英语.Checked = CBool(Mid(Authority, 104, 1))
        UltraCheckEditor中考复习政治.Checked = CBool(Mid(Authority, 105, 1))
        UltraCheckEditor中考复习历史.Checked = CBool(Mid(Authority, 106, 1))
        UltraCheckEditor中考复习地理.Checked = CBool(Mid(Authority, 107, 1))
        UltraCheckEditor中考复习生物.Checked = CBool(Mid(Authority, 108, 1))

        ' Offset 9 of each block is the update flag, for example 99 for 九年级 and 109 for 中考复习,
        ' which is the highest position read anywhere.
        UltraCheckEditor七年级数据更新.Checked = CBool(Mid(Authority, 79, 1))
        UltraCheckEditor八年级数据更新.Checked = CBool(Mid(Authority, 89, 1))
        UltraCheckEditor九年级数据更新.Checked = CBool(Mid(Authority, 99, 1))
        UltraCheckEditor中考复习数据更新.Checked = CBool(Mid(Authority, 109, 1))
    End Sub

End Class
