Imports System.Data.Services.Client
Imports ExamSystem.Dataset.LoginService
Public Class 充值卡密管理
    ''' <summary>
    ''' Supplies the service address, the network credentials and the current user's OneselfID that
    ''' every query and save in this form relies on.
    ''' </summary>
    Public ConnstrUserStr As New Variables.ExamSystemConnUser
    Private ServicContext As ServiceExamSystemEntities
    Private 充值卡密BindingSource As New BindingSource
    Private 充值金额BindingSource As New BindingSource
    Private 用户OneselfID As String
    ''' <summary>
    ''' Holds the OneselfID of the card row that was active in UltraGrid卡密; Get用户卡密 and modify用户卡密
    ''' both look up the card by this value.
    ''' </summary>
    Private 充值卡密密OneselfID As String
    ''' <summary>
    ''' Index of the chosen row in UltraCombo金额, or -1 until a row is picked; UltraButton生成卡密_Click
    ''' refuses to run while it is below zero.
    ''' </summary>
    Private 金额Index As Integer
    Private Sub 用户充值_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        金额Index = -1
        ' The context and its credentials must be set before the two loads below, because both
        ' query through ServicContext.
        ServicContext = New ServiceExamSystemEntities(New System.Uri(ConnstrUserStr.LoginsvcUri))
        ServicContext.Credentials = ConnstrUserStr.meNetworkCredential
        Get充值金额()
        Get查询卡密()
    End Sub
    ''' <summary>
    ''' 获取金额表
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Get充值金额()
        Try
            ' Wrapping the query in a DataServiceCollection lets the bound editors and later
            ' additions be tracked by ServicContext, so SaveChanges sends them to the service.
            Dim result = (From o In ServicContext.充值金额 _
                Select o)
            充值金额BindingSource.DataSource = New DataServiceCollection(Of 充值金额)(result)
            UltraCombo金额.DataSource = 充值金额BindingSource
            UltraCombo金额.DisplayMember = "金额"
            UltraCombo金额.ValueMember = "OneselfID"
            UltraTextEditor倍数.DataBindings.Add("text", 充值金额BindingSource, "倍数")
            UltraMaskedEdit开始日期.DataBindings.Add("Value", 充值金额BindingSource, "开始日期")
            UltraMaskedEdit终止日期.DataBindings.Add("Value", 充值金额BindingSource, "终止日期")
            UltraFormattedTextEditor备注.DataBindings.Add("text", 充值金额BindingSource, "备注")
        Catch ex As Exception
            ' Logs the full exception with the form's Text plus the method name as a tag, then
            ' shows a generic message; the form stays open with unbound controls.
            [Function].ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", ex.ToString(), Me.Text & "Get充值金额")
            MsgBox("网络错误!!")
        End Try
    End Sub
    Private Sub Get查询卡密()
        Try
            ' Only cards whose 用户OneselfID equals the current user are listed, so new cards
            ' created here show up because they carry that id.
            Dim result = (From o In ServicContext.充值卡密 _
            Where o.用户OneselfID = ConnstrUserStr.OneselfID _
                Select o)

            充值卡密BindingSource.DataSource = New DataServiceCollection(Of 充值卡密)(result)
            UltraGrid卡密.DataSource = 充值卡密BindingSource
            UltraTextEditor卡号.DataBindings.Add("text", 充值卡密BindingSource, "卡号")

        Catch ex As Exception
            [Function].ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", ex.ToString(), Me.Text & "Get查询卡密")
            MsgBox("网络错误!!")
        End Try
    End Sub
    Private Sub UltraButton保存退出_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton保存退出.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' 修改卡密
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub UltraButton重置密码_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton重置密码.Click
        ' The password is changed only when Get用户卡密 reports the card as 未锁定 and 未充值; any other
        ' state, a missing row or a failed query stops here.
        If Get用户卡密() = False Then
            MsgBox("卡状态不正常，密码修改失败！")
            Exit Sub
        End If
        If modify用户卡密() = True Then
            MsgBox("密码修改成功！")
        Else
            MsgBox("网络忙，请稍后重试......")
        End If
    End Sub
    ''' <summary>
    ''' 修改用户卡密
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function modify用户卡密()
        ' A new password is generated on each call. Only the value returned by
        ' Encryption.ExamSystemMD5.MD5 is stored, while the plain digits are shown once in
        ' UltraTextEditor密码.
        Dim 密码 As String = Get随机密码()
        Try
            ' ToList()(0) takes the first match; if no card has that OneselfID, the index throws
            ' and the Catch returns False.
            Dim 用户卡密 As 充值卡密 = (From cust In ServicContext.充值卡密 _
            Where cust.OneselfID = 充值卡密密OneselfID).ToList()(0)
            用户卡密.密码 = Encryption.ExamSystemMD5.MD5(密码, 32)
            ServicContext.SaveChanges()
            UltraTextEditor密码.Text = 密码
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function Get用户卡密()
        Try
            Dim 锁定 As String = ""
            Dim 状态 As String = ""
            Dim 充值用户OneselfID As String = ""
            Dim 锁定用户OneselfID As String = ""
            Dim result = From o In ServicContext.充值卡密 _
            Where o.OneselfID = 充值卡密密OneselfID _
            Select o

            Dim query As DataServiceCollection(Of 充值卡密) = New DataServiceCollection(Of 充值卡密)(result)
            ' If several rows matched, the last one wins. If none matched, 锁定 and 状态 stay empty,
            ' and the check below returns False.
            For Each iCategory As 充值卡密 In query
                锁定 = iCategory.锁定
                状态 = iCategory.状态
                充值用户OneselfID = iCategory.充值用户OneselfID
                锁定用户OneselfID = iCategory.锁定用户OneselfID
            Next
            If 锁定 = "未锁定" And 状态 = "未充值" Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' 生成卡密
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub UltraButton生成卡密_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton生成卡密.Click
        ' 金额Index is set only by UltraCombo金额_RowSelected, so an amount row must be selected
        ' first.
        If 金额Index < 0 Then
            MsgBox("请选取金额!!")
            Exit Sub
        End If
        Dim 用户金额 As Integer = Get用户金额()
        ' Get用户金额 returns 0 on failure, so a network error looks like too small a balance; hence
        ' the combined message.
        If 用户金额 < CInt(UltraCombo金额.Text) Then
            MsgBox("你的余额不足,或网络忙，请充值后重试...")
            Exit Sub
        End If
        Dim 密码 As String
        ' F币 is the amount times 10 times the multiplier. For example, an amount of 50 with 倍数 2
        ' gives 50*10*2 = 1000.
        Dim F币 As Integer = UltraCombo金额.Text * 10 * CInt(UltraTextEditor倍数.Text)
        Dim 金额 As Integer = CInt(UltraCombo金额.Text)
        Dim 卡号 As String
        Dim OneselfID As String
        卡号 = [Function].ExamSystemStr.GetTimeOneself(10)
        ' Prefixing with the current user's OneselfID ties the record id to its owner.
        OneselfID = ConnstrUserStr.OneselfID & [Function].ExamSystemStr.GetTimeOneself(10)
        卡号 = "FB" & Mid([Function].ExamSystemStr.RemoveChar(Replace([Function].ExamSystemStr.GetTimeOneself(5), ".", "") & Encryption.ExamSystemMD5.MD5(Now, 32), "abcdefghigklmnopqrstuvwxyz"), 1, 10)
        密码 = Get随机密码()
        Dim ADD新卡密 As New 充值卡密
        ADD新卡密.OneselfID = OneselfID
        ADD新卡密.用户OneselfID = ConnstrUserStr.OneselfID
        ADD新卡密.金额 = 金额
        ADD新卡密.F币 = F币
        ADD新卡密.卡号 = 卡号
        ADD新卡密.锁定 = "未锁定"
        ADD新卡密.密码 = Encryption.ExamSystemMD5.MD5(密码, 32)
        ADD新卡密.状态 = "未充值"
        ADD新卡密.充值用户OneselfID = ""
        ADD新卡密.锁定用户OneselfID = ""
        ' Adding through the BindingSource puts the card into the tracked DataServiceCollection,
        ' so ServicContext will insert it on SaveChanges.
        Dim NEW用户爆料 As 充值卡密 = ADD新卡密
        充值卡密BindingSource.Add(NEW用户爆料)
        充值卡密BindingSource.MoveLast()
        充值卡密BindingSource.EndEdit()
        UltraTextEditor密码.Text = 密码
        ' The balance read earlier is passed in and the selected amount is subtracted. For
        ' example, a balance of 120 and an amount of 50 leave 70.
        reduce用户金额(用户金额)
        If Save充值卡密() = True Then
            MsgBox("保存成功！！")
        Else
            MsgBox("保存失败！！")
        End If
    End Sub
    ''' <summary>
    ''' 生成8位随机数字密码
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Get随机密码() As String
        ' An upper bound of 7 gives 8 bytes. Each byte Mod 10 becomes one digit, for example 237
        ' gives 7, so the result is always 8 digits.
        Dim 字节(7) As Byte
        Using rng As New System.Security.Cryptography.RNGCryptoServiceProvider
            rng.GetBytes(字节)
        End Using
        Dim 密码 As String = ""
        For Each b As Byte In 字节
            密码 &= CStr(b Mod 10)
        Next
        Return 密码
    End Function
    ''' <summary>
    ''' 保存充值卡密信息
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Save充值卡密()
        ' EndEdit commits any pending edit in the grid binding before SaveChanges sends all
        ' tracked changes in ServicContext.
        Try
            充值卡密BindingSource.EndEdit()
            ServicContext.SaveChanges()
            Return True
        Catch ex As Exception
            [Function].ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", ex.ToString(), Me.Text)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' 获取用户金额
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Get用户金额()
        Try
            Dim 用户金额 As Integer
            Dim result = (From o In ServicContext.用户表 _
            Where o.OneselfID = ConnstrUserStr.OneselfID _
                Select o)

            Dim query As DataServiceCollection(Of 用户表) = New DataServiceCollection(Of 用户表)(result)

            ' Keeps the 金额 of the last matching row. With no match or an exception the result is
            ' 0, which callers cannot tell apart from a real zero balance.
            For Each iCategory As 用户表 In query
                用户金额 = iCategory.金额
            Next
            Return 用户金额
        Catch ex As Exception
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' 减少用户金额
    ''' </summary>
    ''' <param name="用户金额"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function reduce用户金额(ByVal 用户金额 As Integer)
        Try
            ' ToList()(0) throws when the user row is missing, and the Catch then returns False.
            ' Otherwise 金额 is set to the passed balance minus the combo amount and saved at once.
            Dim 用户时间 As 用户表 = (From cust In ServicContext.用户表 _
            Where cust.OneselfID = ConnstrUserStr.OneselfID _
            ).ToList()(0)
            用户时间.金额 = 用户金额 - CInt(UltraCombo金额.Text)
            ServicContext.SaveChanges()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Sub UltraCombo金额_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraCombo金额.InitializeLayout
        ' Only the 金额 column stays visible in the drop-down, stretched to the combo's width; the
        ' other fields are shown through the bound editors instead.
        UltraCombo金额.DisplayLayout.Bands(0).Columns("OneselfID").Hidden = True
        UltraCombo金额.DisplayLayout.Bands(0).Columns("金额").Width = UltraCombo金额.Width
        UltraCombo金额.DisplayLayout.Bands(0).Columns("倍数").Hidden = True
        UltraCombo金额.DisplayLayout.Bands(0).Columns("开始日期").Hidden = True
        UltraCombo金额.DisplayLayout.Bands(0).Columns("终止日期").Hidden = True
        UltraCombo金额.DisplayLayout.Bands(0).Columns("备注").Hidden = True
    End Sub

    Private Sub UltraGrid卡密_BeforeSelectChange(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeSelectChangeEventArgs) Handles UltraGrid卡密.BeforeSelectChange
        ' Records the OneselfID of whichever row is active when selection is about to change. If
        ' no row is active, the previous value is kept.
        If Not UltraGrid卡密.ActiveRow Is Nothing Then
            Dim i As Integer = UltraGrid卡密.ActiveRow.Index
            充值卡密密OneselfID = UltraGrid卡密.Rows(i).Cells("OneselfID").Value
        End If
    End Sub
    Private Sub UltraGrid卡密_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid卡密.InitializeLayout
        ' Id columns are hidden, and the visible card fields get a fixed width of 100.
        UltraGrid卡密.DisplayLayout.Bands(0).Columns("OneselfID").Hidden = True
        UltraGrid卡密.DisplayLayout.Bands(0).Columns("用户OneselfID").Hidden = True
        UltraGrid卡密.DisplayLayout.Bands(0).Columns("卡号").Width = 100
        UltraGrid卡密.DisplayLayout.Bands(0).Columns("密码").Width = 100
        UltraGrid卡密.DisplayLayout.Bands(0).Columns("金额").Width = 100
        UltraGrid卡密.DisplayLayout.Bands(0).Columns("F币").Width = 100
        UltraGrid卡密.DisplayLayout.Bands(0).Columns("锁定").Width = 100
        UltraGrid卡密.DisplayLayout.Bands(0).Columns("状态").Width = 100
        UltraGrid卡密.DisplayLayout.Bands(0).Columns("充值用户OneselfID").Hidden = True
        UltraGrid卡密.DisplayLayout.Bands(0).Columns("锁定用户OneselfID").Hidden = True
    End Sub

    Private Sub UltraCombo金额_RowSelected(sender As Object, e As Infragistics.Win.UltraWinGrid.RowSelectedEventArgs) Handles UltraCombo金额.RowSelected
        ' Besides storing the index, the row's 倍数, dates and 备注 are copied into the editors
        ' directly, alongside their bindings to 充值金额BindingSource.
        If Not UltraCombo金额.ActiveRow Is Nothing Then
            金额Index = UltraCombo金额.ActiveRow.Index
            UltraTextEditor倍数.Text = UltraCombo金额.Rows(金额Index).Cells("倍数").Value
            UltraMaskedEdit开始日期.Value = UltraCombo金额.Rows(金额Index).Cells("开始日期").Value
            UltraMaskedEdit终止日期.Value = UltraCombo金额.Rows(金额Index).Cells("终止日期").Value
            UltraFormattedTextEditor备注.Text = UltraCombo金额.Rows(金额Index).Cells("备注").Value
        End If
    End Sub
End Class
