Imports ExamSystem.Variables
Imports ExamSystem.Dataset
Imports System.Data.Services.Client
Imports ExamSystem.Dataset.LoginService

Imports System.Threading
Imports ExamSystem.Function
Imports ExamSystem.Function.ExamSystemStr
Imports ExamSystem.Encryption
''' <summary>
''' Registration form that fills three linked province, city and county combos from a local
''' database, then registers a new user through a remote data service. Get分类省份 fills the province
''' list on load, and each RowSelected handler reloads the next combo from the selected row's
''' OneselfID. The register button starts a thread that runs Regedit, which re-invokes itself on the
''' UI thread. Regedit validates the input, checks the name against both 用户表 and UserList, adds one
''' entity to each and submits both with a single SaveChanges on the shared ServicContext.
''' ServicContext is only created in Load, so registering depends on Load having run first.
''' </summary>
Public Class 用户注册
    ''' <summary>
    ''' Supplies the service URI, the credentials and the local connection string used by both the
    ''' combo loaders and ServicContext.
    ''' </summary>
    Public ConnstrUserStr As New ExamSystemConnUser
    ''' <summary>
    ''' Stays Nothing until the register button is first clicked; the exit handler depends on this.
    ''' </summary>
    Private ExamSystemThread As Thread
    ''' <summary>
    ''' Shared by the name checks, the server-time query and the final SaveChanges; entities added
    ''' to collections built from its queries are sent as inserts when SaveChanges runs.
    ''' </summary>
    Private ServicContext As ServiceExamSystemEntities
    ''' <summary>
    ''' Rebuilt on every registration attempt so that the new user entity is tracked by
    ''' ServicContext.
    ''' </summary>
    Private tracked用户表 As DataServiceCollection(Of 用户表)
    Private trackedUserList As DataServiceCollection(Of UserList)

    Private UserListBindingSource As New BindingSource()
    ''' <summary>
    ''' One reused helper: each loader overwrites its command text, connection and table name before
    ''' RetrunDataSet, so two loads must not run at the same time.
    ''' </summary>
    Private crakdata As New ExamSystemInDeDataDataset
    Private Sub 用户注册_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False
        ''在这里调用分类省份的获取。
        Get分类省份()

        ServicContext = New ServiceExamSystemEntities(New Uri(ConnstrUserStr.LoginsvcUri))
        ServicContext.Credentials = ConnstrUserStr.meNetworkCredential
    End Sub
#Region "省市县三级合作"
    ''' <summary>
    ''' Loads every province row and binds OneselfID as the value, which the city loader then
    ''' filters by; the layout handler hides that column.
    ''' </summary>
    Private Sub Get分类省份()
        Dim DatasetTable As New System.Data.DataSet
        With crakdata
            .SqlRemoteCommand = Nothing
            .SqlLocalCommand.CommandText = "SELECT  [OneselfID],[省份],[日期] FROM  [分类省份]"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "分类省份"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        DatasetTable = crakdata.RetrunDataSet()
        ''绑定数据源
        Me.UltraCombo省份.DataSource = DatasetTable
        ''设置要显示的值
        Me.UltraCombo省份.DisplayMember = "省份"
        ''设置用于索引的"Id"属性值
        Me.UltraCombo省份.ValueMember = "OneselfID"

    End Sub
    ''分类市地区
    Private Sub Get分类市地区(ByVal 省份OneselfID As String)
        ' Called only from the province RowSelected handler; the county combo keeps its old list
        ' until a city is selected.
        Dim DatasetTable As New System.Data.DataSet
        With crakdata
            .SqlRemoteCommand = Nothing
            ' Doubling quotes keeps the id inside the SQL literal, e.g. a'b becomes 'a''b'.
            .SqlLocalCommand.CommandText = "SELECT  [OneselfID],[市地区],[省份OneselfID],[日期] FROM  [分类市地区] where 省份OneselfID='" & Replace(省份OneselfID, "'", "''") & "'"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "分类市地区"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        DatasetTable = crakdata.RetrunDataSet()
        ''绑定数据源
        Me.UltraCombo市.DataSource = DatasetTable
        ''设置要显示的值
        Me.UltraCombo市.DisplayMember = "市地区"
        ''设置用于索引的"Id"属性值
        Me.UltraCombo市.ValueMember = "OneselfID"

    End Sub
    ''分类县份城区
    Private Sub Get分类县份城区(ByVal 市地区OneselfID As String)
        ' Called only from the city RowSelected handler with the selected city's OneselfID.
        Dim DatasetTable As New System.Data.DataSet
        With crakdata
            .SqlRemoteCommand = Nothing
            ' Quote doubling works the same way as in the city query.
            .SqlLocalCommand.CommandText = "SELECT [OneselfID],[城区县份],[市地区OneselfID],[日期] FROM  [分类县份城区] where 市地区OneselfID='" & Replace(市地区OneselfID, "'", "''") & "'"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "分类县份城区"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        DatasetTable = crakdata.RetrunDataSet()
        ''绑定数据源
        Me.UltraCombo城区县份.DataSource = DatasetTable
        ''设置要显示的值
        Me.UltraCombo城区县份.DisplayMember = "城区县份"
        ''设置用于索引的"Id"属性值
        Me.UltraCombo城区县份.ValueMember = "OneselfID"

    End Sub
#End Region
    ''' <summary>
    ''' The button is disabled before the thread starts, so a second click cannot start a second
    ''' registration; only the catch here or Regedit turns it back on.
    ''' </summary>
    Private Sub UltraButton注册_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton注册.Click
        Try
            Me.UltraButton注册.Enabled = False
            ExamSystemThread = New Thread(AddressOf Me.Regedit)
            ' The apartment state must be set before Start, or SetApartmentState throws.
            ExamSystemThread.SetApartmentState(ApartmentState.STA)
            ExamSystemThread.Start()
        Catch ex As Exception
            Me.UltraButton注册.Enabled = True
            MsgBox(ex.ToString)
        End Try

    End Sub

    Private Sub Regedit()
        ' On the worker thread, Invoke reruns this method on the UI thread, so the checks and
        ' service calls all run on the UI thread while the worker waits.
        If Me.InvokeRequired Then
            Me.Invoke(New System.Windows.Forms.MethodInvoker(AddressOf Me.Regedit))
            Exit Sub
        End If
        Me.UltraButton注册.Enabled = False
        ' Or evaluates both lengths; a name or password of 4 characters is rejected and one of 5
        ' passes.
        If Me.UltraTextEditor用户名.Text.Length < 5 Or Me.UltraTextEditor新密码.Text.Length < 5 Then
            MsgBox("你输入的用户名或密码长度要求大于5位!!")
            Me.UltraButton注册.Enabled = True
            Exit Sub
        End If
        If Me.UltraTextEditor重复新密码.Text <> Me.UltraTextEditor新密码.Text Then
            MsgBox("你两次输入的密码不一致!!")
            Me.UltraButton注册.Enabled = True
            Exit Sub
        End If
        Try
            ' The name must be free both as a Mailbox in UserList and as a 用户名 in 用户表; any query
            ' failure is logged to ExamSystemError.txt and reported as a network error.
            If ReturnUserListCount(Me.UltraTextEditor用户名.Text) > 0 Or Return用户表Count(Me.UltraTextEditor用户名.Text) > 0 Then
                MsgBox("对不起，你输入的用户名已存在!!")
                Me.UltraButton注册.Enabled = True
                Exit Sub
            End If
        Catch ex As Exception
            Me.UltraButton注册.Enabled = True
            ExamSystem.Function.ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", ex.ToString(), Me.Text & "UltraButton注册")
            MsgBox("网络异常,请重试!!")
            Exit Sub
        End Try

        ' Only the county text is checked here, but its Value is later used to build OneselfID.
        If UltraCombo城区县份.Text = "" Then
            MsgBox("对不起你未先择地区!!")
            Me.UltraButton注册.Enabled = True
            Exit Sub
        End If


        Me.UltraLabelInfor.Text = "正在注册，请稍候...."

        Try

            ' The filter uses the literal "Username", so only such rows are loaded; the collection
            ' exists to attach the new entity to ServicContext.
            Dim query = From o In ServicContext.用户表 _
                        Where (o.用户名 = "Username") _
                        Select o

            tracked用户表 = New DataServiceCollection(Of 用户表)(query)

            ' Every new user gets this same fixed permission string.
            Dim 权限 As String = "0111010110011011110001101111000110111100001011110000101011000010101100000000000111000000000000000000000000000000000000100000000000000000000000000000011111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111"

            Dim NewUser As New ExamSystem.Dataset.LoginService.用户表
            NewUser.录入积分 = 0
            NewUser.推广积分 = 0
            NewUser.用户积分 = 0
            ' Each call to 取当前日期 is a separate service request, so this date and 注册日期 come from
            ' two reads of the server time.
            NewUser.数据库升级日期 = 取当前日期()
            NewUser.推广代码 = ""
            ' The address is the pinyin of the user name followed by a fixed domain.
            NewUser.Email = ExamSystem.Function.ExamSystemGetName.GetPinYin(Me.UltraTextEditor用户名.Text) & "@rallenor.example"
            NewUser.机器码 = ""
            NewUser.注册码 = ""
            NewUser.文件名 = ""
            NewUser.缴费方式 = ""
            NewUser.权限 = 权限
            NewUser.缴费代码 = ""
            ' The selected county's OneselfID followed by the string from GetTimeOneself(6).
            NewUser.OneselfID = Me.UltraCombo城区县份.Value + ExamSystem.Function.ExamSystemStr.GetTimeOneself(6)
            NewUser.QQ号 = ""
            NewUser.班级 = ""
            NewUser.电话 = ""
            NewUser.开户名 = ""
            NewUser.年级 = ""
            NewUser.身份证号 = ""
            NewUser.手机 = ""
            NewUser.校名 = ""
            NewUser.校名OneselfID = ""
            NewUser.性别 = ""
            NewUser.姓名 = ""
            ''新用户注册时，同时对密码加密
            NewUser.用户密码 = ExamSystem.Encryption.ExamSystemMD5.MD5(Me.UltraTextEditor新密码.Text, 32)
            NewUser.用户名 = Me.UltraTextEditor用户名.Text
            NewUser.用户性质 = "注册用户"
            NewUser.账号 = ""
            NewUser.支付备注 = ""
            NewUser.支付方式 = ""
            NewUser.县份城区 = ""
            NewUser.详细地址 = ""
            NewUser.F币 = 0
            NewUser.金额 = 0
            NewUser.锁定 = "否"
            NewUser.注册日期 = 取当前日期()

            Dim newcustomer As 用户表 = NewUser

            tracked用户表.Add(newcustomer)
            ' Only adds the mail entity to tracking; nothing reaches the service until SaveChanges
            ' sends both inserts together.
            CreatEmailUser(Me.UltraTextEditor用户名.Text, Me.UltraTextEditor新密码.Text)
            Me.ServicContext.SaveChanges()

            ''~~成功，否则Catch
            MsgBox("注册成功!!")

            Me.UltraButton注册.Enabled = True
            Me.Close()
        Catch e As Exception
            Me.UltraLabelInfor.Text = ""
            Me.UltraButton注册.Enabled = True
            ExamSystem.Function.ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", e.ToString(), Me.Text & "UltraButton注册")
            MsgBox("网络异常,请重试!!")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the UserList entry whose Mailbox and FullName are the user name, and whose MailDir is
    ''' a fixed folder plus the name and a trailing backslash.
    ''' </summary>
    Private Sub CreatEmailUser(ByVal 用户名 As String, ByVal 密码 As String)
        ' The empty-Mailbox filter only serves to build a collection bound to ServicContext so
        ' that the Add below is tracked.
        Dim query2 = From o In ServicContext.UserList _
                     Where (o.Mailbox = "") _
                     Select o

        trackedUserList = New DataServiceCollection(Of UserList)(query2)
        Dim NewmailUSER As New UserList
        NewmailUSER.Mailbox = 用户名
        NewmailUSER.FullName = 用户名
        NewmailUSER.MailDir = "D:\PROGRA~2\MDAEMON\Users\rallenor.example\" & 用户名 & "\"
        NewmailUSER.Password = 密码
        NewmailUSER.AutoDecode = False
        NewmailUSER.IsForwarding = False
        NewmailUSER.AllowAccess = 1
        NewmailUSER.AllowChangeViaEmail = True
        NewmailUSER.KeepForwardedMail = True
        NewmailUSER.HideFromEveryone = False
        NewmailUSER.EncryptMail = False
        NewmailUSER.ApplyQuotas = False
        NewmailUSER.EnableMultiPop = False
        NewmailUSER.CanModifyGAB = False
        NewmailUSER.CalendarOnly = False
        NewmailUSER.MaxMessageCount = 0
        NewmailUSER.MaxDiskSpace = 0
        NewmailUSER.DomainID = 1



        Dim newcusUSER As UserList = NewmailUSER

        trackedUserList.Add(newcusUSER)

    End Sub
    ''' <summary>
    ''' Counts the 用户表 rows with this exact name through the service; with no As clause, the Integer
    ''' is returned as Object and compared with 0 in Regedit.
    ''' </summary>
    Public Function Return用户表Count(ByVal 用户名 As String)

        Dim sCustomerId = From cust In ServicContext.用户表 _
           Where cust.用户名 = 用户名
        Dim myCount As Integer = sCustomerId.Count()
        Return myCount

    End Function

    ''' <summary>
    ''' Same count against UserList, matching on Mailbox.
    ''' </summary>
    Public Function ReturnUserListCount(ByVal 用户名 As String)

        Dim sCustomerId = From cust In ServicContext.UserList _
           Where cust.Mailbox = 用户名

        Dim myCount As Integer = sCustomerId.Count()

        Return myCount

    End Function
    ''' <summary>
    ''' The DataServiceCollection constructor runs the query outside the Try, so a failed request
    ''' propagates to Regedit's catch.
    ''' </summary>
    Private Function 取当前日期()

        Dim ServerTime As New DateTime

        Dim query As DataServiceQuery(Of Systime) = From o In ServicContext.Systime

        Dim results = New DataServiceCollection(Of Systime)(query)

        Try
            ' If several Systime rows come back, the last row's Now is kept; with no rows the
            ' default DateTime is returned.
            For Each timeRow As Systime In results
                ServerTime = timeRow.Now

            Next
        Catch ex As Exception
            ServerTime = Nothing
        End Try
        Return ServerTime
    End Function
    Private Sub UltraButton退出_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton退出.Click
        Try
            ' If register was never clicked the field is Nothing; the resulting exception is
            ' swallowed and the form still closes.
            If ExamSystemThread.IsAlive = True Then
                ExamSystemThread.Abort()
            End If
        Catch ex As Exception

        End Try
        Me.Close()
    End Sub

    ''绑定数据到Combo控件
    Private Sub UltraCombo省份_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraCombo省份.InitializeLayout

        ' The column is only hidden; ValueMember still reads OneselfID from it.
        Me.UltraCombo省份.DisplayLayout.Bands(0).Columns("OneselfID").Hidden = True

    End Sub

    Private Sub UltraCombo省份_RowSelected(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.RowSelectedEventArgs) Handles UltraCombo省份.RowSelected
        ' The city list is reloaded with the selected province's Value, which is its OneselfID.
        If Me.UltraCombo省份.ActiveRow Is Nothing = False Then
            Get分类市地区(Me.UltraCombo省份.Value)
        End If

    End Sub


    Private Sub UltraCombo市_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraCombo市.InitializeLayout
        Me.UltraCombo市.DisplayLayout.Bands(0).Columns("OneselfID").Hidden = True
        ' Both id columns stay available to the value binding and to the county loader.
        Me.UltraCombo市.DisplayLayout.Bands(0).Columns("省份OneselfID").Hidden = True
    End Sub

    Private Sub UltraCombo市_RowSelected(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.RowSelectedEventArgs) Handles UltraCombo市.RowSelected

        If Me.UltraCombo市.ActiveRow Is Nothing = False Then
            ' Passes the city's OneselfID to filter the county rows.
            Get分类县份城区(Me.UltraCombo市.Value)
        End If
    End Sub

    Private Sub UltraCombo城区县份_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraCombo城区县份.InitializeLayout

        Me.UltraCombo城区县份.DisplayLayout.Bands(0).Columns("OneselfID").Hidden = True
        ' After hiding, only the county name and date columns stay visible.
        Me.UltraCombo城区县份.DisplayLayout.Bands(0).Columns("市地区OneselfID").Hidden = True

    End Sub

End Class
