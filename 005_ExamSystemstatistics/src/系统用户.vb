Imports System.Data.Services.Client
Imports ExamSystem.Dataset.LoginService
Public Class 系统用户
    ''' <summary>
    ''' Holds the service address, network credentials, the current account's own ID used as the
    ''' promotion code, and the current date that every generated row is stamped with.
    ''' </summary>
    Public ConnstrUserStr As New ExamSystem.Variables.ExamSystemConnUser
    ''' <summary>
    ''' One data-service context shared by loading, username lookups and saving, so rows added
    ''' through the binding source are the ones SaveChanges sends.
    ''' </summary>
    Dim ServicContext As ServiceExamSystemEntities
    Dim crakdata As New ExamSystem.Dataset.ExamSystemInDeDataDataset
    ''' <summary>
    ''' Sits between the grid and the tracked collection; adding to it also adds to the collection,
    ''' so new rows reach the context.
    ''' </summary>
    Dim 用户表BindingSource As New BindingSource
    ''' <summary>
    ''' Inserted into every extended username candidate when the plain pinyin name is already taken.
    ''' </summary>
    Dim 校名OneselfID As String
    Dim ExamSystemThread As System.Threading.Thread
    Private Sub 系统生成用户_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Turns off the cross-thread check on controls, so the grid and buttons can be touched
        ' from a thread other than the one that created them.
        Control.CheckForIllegalCrossThreadCalls = False
        ' The context must exist before loading because every later query and save goes through
        ' it.
        ServicContext = New ServiceExamSystemEntities(New Uri(ConnstrUserStr.LoginsvcUri))
        ServicContext.Credentials = ConnstrUserStr.meNetworkCredential
        Get查询用户表()
    End Sub

    Private Sub Get查询用户表()
        Try
            ' Loads only rows whose promotion code is this account's ID and whose kind is "自动用户",
            ' so the grid lists the auto users this account created, which are also the rows
            ' AddUser later checks for duplicate names.
            Dim query = From o In ServicContext.用户表 Where o.推广代码 = ConnstrUserStr.OneselfID And o.用户性质 = "自动用户" Select o
            用户表BindingSource.DataSource = New DataServiceCollection(Of 用户表)(query)
            ' Binding through a DataServiceCollection keeps rows tracked by the context, so grid
            ' edits and additions are saved later.
            UltraGrid用户表.DataSource = 用户表BindingSource
        Catch ex As Exception
            ExamSystem.Function.ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", ex.ToString, Me.Text & "Get查询卡密")
            MsgBox("网络错误!!")
        End Try
    End Sub

    Private Sub UltraButton创建用户_Click(sender As Object, e As EventArgs) Handles UltraButton创建用户.Click
        Try
            ' The worker thread only calls AddUser, which at once marshals itself back to the form
            ' thread with Invoke, so generation still runs on the UI thread.
            ExamSystemThread = New System.Threading.Thread(AddressOf AddUser)
            ExamSystemThread.SetApartmentState(Threading.ApartmentState.STA)
            ExamSystemThread.Start()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub
    Private Sub AddUser()
        ' Called from the worker thread, this re-enters AddUser on the form thread and returns;
        ' the second call finds InvokeRequired false and does the work.
        If Me.InvokeRequired Then
            Me.Invoke(New MethodInvoker(AddressOf AddUser))
            Return
        End If
        ' Both buttons stay off during generation and are re-enabled after the loop even when an
        ' exception is caught, because the catch does not rethrow.
        Me.UltraButton创建用户.Enabled = False
        Me.UltraButton保存退出.Enabled = False
        Dim 性别boolean As Boolean
        Dim OneselfID As String
        Dim 获取信息 As New ExamSystem.Function.ExamSystemGetName
        Dim 证件号分解 As String() = New String(3) {}
        Dim 性别 As String = UltraComboEditor性别.Value
        Dim 人数 As Integer = UltraNumericEditor人数.Value
        Dim 姓名性别 As String
        Dim 姓名 As String = ""
        Dim 用户名 As String = ""
        Try
            ' Makes one user per count; a count of zero adds nothing.
            For i As Integer = 1 To 人数
                ' "男" or "女" fixes the sex for every user, while any other value picks a random
                ' sex for each user separately.
                Select Case 性别
                    Case "男"
                        姓名性别 = "男"
                        性别boolean = True
                    Case "女"
                        姓名性别 = "女"
                        性别boolean = False
                    Case Else
                        If ExamSystem.Function.ExamSystemGetName.GetSex = True Then
                            姓名性别 = "男"
                            性别boolean = True
                        Else
                            姓名性别 = "女"
                            性别boolean = False
                        End If
                End Select
                Dim 姓名是否重复 As Boolean
                ' Regenerates name, ID parts and username until the name matches no row in the
                ' binding source, which holds both the loaded rows and rows added earlier in this
                ' run; each attempt also queries the service through Get用户名.
                Do While True
                    姓名是否重复 = False
                    姓名 = 获取信息.GetName(性别boolean)
                    证件号分解 = 获取信息.Getcode(性别boolean)
                    用户名 = Get用户名(姓名)
                    Dim s As 用户表
                    For Each s In 用户表BindingSource
                        If s.姓名 = 姓名 Then
                            姓名是否重复 = True
                            Exit For
                        End If
                    Next
                    If 姓名是否重复 = False Then
                        Exit Do
                    End If
                Loop
                ' From Getcode's result, part 0 becomes the ID number, part 1 becomes both the
                ' prefix of the new OneselfID and 校名OneselfID, and part 2 becomes 县份城区.
                OneselfID = GetOneselfID(证件号分解(1))
                ' Each new row is filled in full, with empty strings and zeros, and stamped three
                ' times with the same formatted current date.
                Dim 用户表attributes As New ExamSystem.Dataset.LoginService.用户表
                用户表attributes.OneselfID = OneselfID
                用户表attributes.校名OneselfID = 证件号分解(1)
                用户表attributes.县份城区 = 证件号分解(2)
                用户表attributes.校名 = ""
                用户表attributes.年级 = ""
                用户表attributes.班级 = ""
                用户表attributes.姓名 = 姓名
                用户表attributes.性别 = 姓名性别
                用户表attributes.身份证号 = 证件号分解(0)
                用户表attributes.详细地址 = ""
                用户表attributes.用户名 = 用户名
                用户表attributes.用户密码 = ExamSystem.Encryption.ExamSystemMD5.MD5(用户名, 32)
                用户表attributes.机器码 = ""
                用户表attributes.注册码 = ""
                用户表attributes.权限 = "0111010110011011110001101111000110111100001011110000101011000010101100000000000111000000000000000000000000000000000000100000000000000000000000000000011111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111"
                用户表attributes.电话 = ""
                用户表attributes.手机 = ""
                用户表attributes.QQ号 = ""
                用户表attributes.Email = ""
                用户表attributes.缴费代码 = ""
                用户表attributes.缴费方式 = ""
                用户表attributes.注册日期 = Format(ConnstrUserStr.当前日期, "yyyy-MM-dd HH:mm:ss")
                用户表attributes.用户性质 = "自动用户"
                用户表attributes.录入积分 = 0
                用户表attributes.推广积分 = 0
                用户表attributes.用户积分 = 0
                用户表attributes.F币 = 0
                用户表attributes.金额 = 0
                用户表attributes.推广代码 = ConnstrUserStr.OneselfID
                用户表attributes.数据库升级日期 = Format(ConnstrUserStr.当前日期, "yyyy-MM-dd HH:mm:ss")
                用户表attributes.上次登陆日期 = Format(ConnstrUserStr.当前日期, "yyyy-MM-dd HH:mm:ss")
                用户表attributes.支付方式 = ""
                用户表attributes.账号 = ""
                用户表attributes.开户名 = ""
                用户表attributes.支付备注 = ""
                用户表attributes.锁定 = "否"
                用户表BindingSource.Add(用户表attributes)
                用户表BindingSource.MoveLast()
                用户表BindingSource.EndEdit()
            Next
        Catch ex As Exception
            ' Any failure stops the rest of the batch, but rows added before it stay in the
            ' binding source and can still be saved.
            ExamSystem.Function.ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", ex.ToString, Me.Text & "AddUser")
            MsgBox("网络错误!!")
        End Try
        Me.UltraButton创建用户.Enabled = True
        Me.UltraButton保存退出.Enabled = True
    End Sub
    ''' <summary>
    ''' Starts from the pinyin of the name with asterisks removed. Each time the candidate is
    ''' already taken, it appends 校名OneselfID and five more characters to it. So suffixes stack: a
    ''' taken "zhangsan" becomes "zhangsan"+field+5 chars, and if that is taken too, another block
    ''' is added to the longer string.
    ''' </summary>
    Public Function Get用户名(ByVal 姓名 As String)
        Dim 拼音 As String = ExamSystem.Function.ExamSystemGetName.GetPinYin(姓名)
        拼音 = Replace(拼音, "*", "")
        Dim 用户名 As String = 拼音
        Do While 1
            If 用户名是否有效(拼音) = True Then
                Exit Do
            End If
            用户名 = 拼音
            拼音 = 拼音 & 校名OneselfID & Mid(ExamSystem.Function.ExamSystemStr.RemoveChar(Replace(ExamSystem.Function.ExamSystemStr.GetTimeOneself(3), ".", "") & ExamSystem.Encryption.ExamSystemMD5.MD5(Now, 32), "abcdefghigklmnopqrstuvwxyz"), 1, 5)
        Loop
        ' Returns the candidate that just passed the uniqueness check.
        Return 拼音
    End Function
    ''' <summary>
    ''' Checks uniqueness against every row on the service, not only this account's rows; true means
    ''' no row has that username.
    ''' </summary>
    Public Function 用户名是否有效(用户名 As String)
        Dim query = From o In ServicContext.用户表
                    Where o.用户名 = 用户名
                    Select o
        ' Building the collection runs the query at once, and each call makes one round trip to
        ' the service.
        Dim DataMaxVersion = New DataServiceCollection(Of 用户表)(query)
        If DataMaxVersion.Count < 1 Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Joins the area part with the first 14 characters of a string made the same way as the
    ''' username suffix, but with time argument 8 instead of 3.
    ''' </summary>
    Public Function GetOneselfID(ByVal IDArea As String)
        Dim OneselfID As String = IDArea & Mid(ExamSystem.Function.ExamSystemStr.RemoveChar(Replace(ExamSystem.Function.ExamSystemStr.GetTimeOneself(8), ".", "") & ExamSystem.Encryption.ExamSystemMD5.MD5(Now, 32), "abcdefghigklmnopqrstuvwxyz"), 1, 14)
        Return OneselfID
    End Function

    Private Sub UltraButton保存退出_Click(sender As Object, e As EventArgs) Handles UltraButton保存退出.Click
        ' On failure the form stays open, so generated rows are kept and saving can be tried
        ' again.
        If Save充值卡密() = False Then
            MsgBox("保存失败!!")
            Return
        End If
        Me.Close()
    End Sub
    ''' <summary>
    ''' EndEdit commits any pending grid edit before SaveChanges sends every tracked addition and
    ''' change in one call. Any exception is logged and returns False instead of being thrown.
    ''' </summary>
    Public Function Save充值卡密()
        Try
            用户表BindingSource.EndEdit()
            ServicContext.SaveChanges()
            Return True
        Catch ex As Exception
            ExamSystem.Function.ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", ex.ToString, Me.Text)
            Return False
        End Try
    End Function

    Private Sub UltraGrid用户表_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid用户表.InitializeLayout
        ' Hides the address, contact, payment and licence columns, plus 权限, leaving the identity,
        ' username and score fields on show.
        UltraGrid用户表.DisplayLayout.Bands(0).Columns("校名OneselfID").Hidden = True
        UltraGrid用户表.DisplayLayout.Bands(0).Columns("校名").Hidden = True
        UltraGrid用户表.DisplayLayout.Bands(0).Columns("年级").Hidden = True
        UltraGrid用户表.DisplayLayout.Bands(0).Columns("班级").Hidden = True
        UltraGrid用户表.DisplayLayout.Bands(0).Columns("文件名").Hidden = True
        UltraGrid用户表.DisplayLayout.Bands(0).Columns("头像").Hidden = True
        UltraGrid用户表.DisplayLayout.Bands(0).Columns("详细地址").Hidden = True
        UltraGrid用户表.DisplayLayout.Bands(0).Columns("机器码").Hidden = True
        UltraGrid用户表.DisplayLayout.Bands(0).Columns("注册码").Hidden = True
        UltraGrid用户表.DisplayLayout.Bands(0).Columns("权限").Hidden = True
        UltraGrid用户表.DisplayLayout.Bands(0).Columns("电话").Hidden = True
        UltraGrid用户表.DisplayLayout.Bands(0).Columns("手机").Hidden = True
        UltraGrid用户表.DisplayLayout.Bands(0).Columns("QQ号").Hidden = True
        UltraGrid用户表.DisplayLayout.Bands(0).Columns("Email").Hidden = True
        UltraGrid用户表.DisplayLayout.Bands(0).Columns("缴费代码").Hidden = True
        UltraGrid用户表.DisplayLayout.Bands(0).Columns("缴费方式").Hidden = True
        UltraGrid用户表.DisplayLayout.Bands(0).Columns("支付方式").Hidden = True
        UltraGrid用户表.DisplayLayout.Bands(0).Columns("账号").Hidden = True
        UltraGrid用户表.DisplayLayout.Bands(0).Columns("开户名").Hidden = True
        UltraGrid用户表.DisplayLayout.Bands(0).Columns("支付备注").Hidden = True
    End Sub

End Class
