' Drives the exam client's home page inside an MDI parent. On load it fills the latest-papers and
' weekly-results grids from a shared dataset and starts a background sync of the local database
' with the server. Picture-box buttons open single-instance child forms, each handed the same
' ConnstrUserStr, and show a message instead while its 用户表 is Nothing, which the code treats as
' not logged in. Sync runs on a worker thread guarded by the Updata flag and adds its upload and
' download counts to running totals. If a sync fails, CreactDatabse applies the stored
' schema-upgrade script, and worker-thread UI writes go through SetEditorText.
Imports System.Threading
Imports Microsoft.Synchronization.Data
Imports System.IO
Imports ExamSystem.[Function]
Imports ExamSystem.Variables
Imports ExamSystem.EXamUser
Imports ExamSystem.ExamManagement
Imports System.Text
Imports Microsoft.Win32
Imports System.Data.SqlServerCe

Public Class 首页
    ''' <summary>
    ''' Every handler checks 用户表 to decide whether the user is logged in, and the same instance is
    ''' handed to each child form opened here.
    ''' </summary>
    Public ConnstrUserStr As New ExamSystemConnUser
    Dim ServerConnStr As String
    Dim Machinecode As String
    Dim Registrationcode As String
    Dim 机器码 As String
    Dim ExamSystemThread As Thread
    ''' <summary>
    ''' Helper for local queries; CreactDatabse replaces it with a fresh instance before each use.
    ''' </summary>
    Dim crakdata As New ExamSystem.Dataset.ExamSystemInDeDataDataset
    ''' <summary>
    ''' Guard flag where True means no sync is running: StarExamSystemThread starts a worker only
    ''' while it is True, and UpdateDatabase sets it back to True when finished, so clicks and timer
    ''' ticks during a sync are ignored.
    ''' </summary>
    Dim Updata As Boolean
    ''' <summary>
    ''' These four totals are reset only in Load and grow after each successful sync, so the boxes
    ''' show sums since the form opened, e.g. 3 downloads applied then 2 gives "5条记录".
    ''' </summary>
    Dim DownloadInfoOK As Integer
    Dim UploadInforOK As Integer
    Dim DownloadInfoFailed As Integer
    Dim UploadInforFailed As Integer
    ''' <summary>
    ''' Backing store for both home-page grids; each Get method refills one table of it.
    ''' </summary>
    Dim ExamSystemDataSet As New ExamSystem.DataUpdate.ExamSystemDataSet

    Private Sub 首页_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Turns off the cross-thread check for controls; UpdateDatabase still routes its writes
        ' through SetEditorText so they run on the UI thread.
        Control.CheckForIllegalCrossThreadCalls = False
        AxWebBrowser最新信息.Navigate2("http://www.examsite.example/index.php?m=bbs")
        Get最新试卷()
        Get本周排名()
        ' Updata must be True and the counters zeroed before StarExamSystemThread is called, or
        ' the first sync would not start.
        Updata = True
        DownloadInfoOK = 0
        DownloadInfoFailed = 0
        UploadInforOK = 0
        UploadInforFailed = 0
        StarExamSystemThread()
        ' The periodic sync timer is enabled only if a user is already logged in when the form
        ' loads; its tick handler checks again on each tick.
        If ConnstrUserStr.用户表 Is Nothing Then
            Timer更新数据.Enabled = False
        Else
            Timer更新数据.Enabled = True
        End If
    End Sub

    Private Sub Get本周排名()
        ' Fills 用户测试成绩 with the FillBy最新成绩 query and binds the grid through a new BindingSource on
        ' each call.
        Dim TB最新成绩 As New ExamSystem.DataUpdate.ExamSystemDataSetTableAdapters.用户测试成绩TableAdapter
        Dim 最新成绩BindingSource As New BindingSource
        TB最新成绩.FillBy最新成绩(Me.ExamSystemDataSet.用户测试成绩)
        最新成绩BindingSource.DataSource = Me.ExamSystemDataSet
        最新成绩BindingSource.DataMember = "用户测试成绩"
        UltraGrid最新成绩.DataSource = 最新成绩BindingSource
    End Sub

    Private Sub Get最新试卷()
        ' Called at load, by the 帮助 button and on every Timer1 tick; each call refills 用户试卷 via
        ' FillBy首页 and rebinds the grid with a new BindingSource.
        Dim tb最新试卷 As New ExamSystem.DataUpdate.ExamSystemDataSetTableAdapters.用户试卷TableAdapter
        Dim 最新试卷BindingSource As New BindingSource
        tb最新试卷.FillBy首页(Me.ExamSystemDataSet.用户试卷)
        最新试卷BindingSource.DataSource = Me.ExamSystemDataSet
        最新试卷BindingSource.DataMember = "用户试卷"
        UltraGrid最新试卷.DataSource = 最新试卷BindingSource
    End Sub

    Private Sub PictureBox复习重点_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2复习重点.Click

        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
        Else
            Open复习重点()
        End If

    End Sub

    Private Sub Open复习重点()
        ' Keeps a single 复习重点 window by bringing an existing one among the MDI parent's children
        ' forward instead of opening another; this form must itself be an MDI child, since
        ' Me.MdiParent is used directly.
        For Each f As Form In Me.MdiParent.MdiChildren
            If TypeOf f Is 复习重点 Then
                f.Activate()
                Return
            End If
        Next
        Dim f1 As New 复习重点
        With f1
            ' The child gets the same connection-and-user object before it is shown, so it sees
            ' the current login.
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            .Show()
        End With
    End Sub

    Private Sub PictureBox我要测试_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox0我要测试.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
        Else
            OpenUserExam()
        End If
    End Sub

    Private Sub OpenUserExam()

        ' Same single-instance pattern as Open复习重点, for 试卷信息.
        For Each f As Form In Me.MdiParent.MdiChildren
            If TypeOf f Is 试卷信息 Then
                f.Activate()
                Return
            End If
        Next
        Dim f1 As New 试卷信息
        With f1
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            .Show()
        End With

    End Sub

    ''' <summary>
    ''' Hover effect: each Enter and Leave pair swaps the picture box between two resource images.
    ''' </summary>
    Private Sub PictureBox我要测试_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox0我要测试.MouseEnter
        PictureBox0我要测试.Image = My.Resources.我要测试Enter
    End Sub

    Private Sub PictureBox我要测试_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox0我要测试.MouseLeave
        PictureBox0我要测试.Image = My.Resources.我要测试Leave
    End Sub

    Private Sub PictureBox我的测评_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3我的测评.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
        Else
            Open我的测评()
        End If
    End Sub

    Private Sub Open我的测评()
        ' Same single-instance pattern, for 用户评测.
        For Each f As Form In Me.MdiParent.MdiChildren
            If TypeOf f Is 用户评测 Then
                f.Activate()
                Return
            End If
        Next
        Dim f1 As New 用户评测
        With f1
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            .Show()
        End With
    End Sub

    Private Sub PictureBox我的测评_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3我的测评.MouseEnter
        PictureBox3我的测评.Image = My.Resources.我的排名Enter
    End Sub

    Private Sub PictureBox我的测评_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3我的测评.MouseLeave
        PictureBox3我的测评.Image = My.Resources.我的排名Leave
    End Sub

    Private Sub PictureBox历史排名_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1我的排名.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
        Else

        End If
    End Sub

    Private Sub PictureBox历史排名_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1我的排名.MouseEnter
        PictureBox1我的排名.Image = My.Resources.历史排名Enter


    End Sub

    Private Sub PictureBox历史排名_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1我的排名.MouseLeave
        PictureBox1我的排名.Image = My.Resources.历史排名leave
    End Sub

    Private Sub PictureBox更新数据_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4更新数据.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
        Else
            ' Manual sync; if one is already running, StarExamSystemThread does nothing because
            ' Updata is False.
            StarExamSystemThread()
        End If

    End Sub

    Private Sub Timer更新数据_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer更新数据.Tick
        If ConnstrUserStr.用户表 Is Nothing Then
        Else
            ' Syncs on each tick only when logged in; ticks that arrive while a sync is running
            ' are dropped by the Updata check.
            StarExamSystemThread()
        End If

    End Sub


    Private Sub UpdateDatabase()
        ' Updata is cleared here, as StarExamSystemThread did before starting this thread, and restored
        ' after the try block on both the success and failure paths.
        Updata = False
        ' Shows the current totals with zero time and a busy status before the sync call, which
        ' may take a while.
        SetEditorText(Me.UltraTextEditor上传成功, UploadInforOK.ToString & "条记录")
        SetEditorText(Me.UltraTextEditor上传失败, UploadInforFailed.ToString & "条记录")
        SetEditorText(Me.UltraTextEditor下载成功, DownloadInfoOK.ToString & "条记录")
        SetEditorText(Me.UltraTextEditor下载失败, DownloadInfoFailed.ToString & "条记录")
        SetEditorText(Me.UltraTextEditor执行时间, "0天0时0分0秒0毫秒")
        SetEditorText(Me.UltraTextEditor更新状态, "正在更新...")
        Dim StartTime1 As Date
        Dim EndTime1 As Date
        Try
            ' Runs the sync with the shared connection object and adds this run's applied and
            ' failed counts from the returned statistics to the running totals.
            Dim syncStats As SyncStatistics = ExamSystem.DataUpdate.ClientUpdateServerUpdate.UpdateDate(ConnstrUserStr)
            DownloadInfoOK = DownloadInfoOK + syncStats.DownloadChangesApplied
            DownloadInfoFailed = DownloadInfoFailed + syncStats.DownloadChangesFailed
            UploadInforOK = UploadInforOK + syncStats.UploadChangesApplied
            UploadInforFailed = UploadInforFailed + syncStats.UploadChangesFailed
            StartTime1 = syncStats.SyncStartTime
            EndTime1 = syncStats.SyncCompleteTime
            SetEditorText(Me.UltraTextEditor更新状态, "更新完毕!")
        Catch ex As Exception
            ' Any sync failure is logged to ExamSystemError.txt and the local upgrade script is
            ' then applied; the elapsed time shows as zero because start and end are set equal.
            ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", ex.ToString, Me.Text)
            SetEditorText(Me.UltraTextEditor更新状态, "更新数据库构架!")
            StartTime1 = Now()
            EndTime1 = StartTime1
            CreactDatabse()
        End Try
        ' Set back before the final display, so a new sync can be requested as soon as this one
        ' has finished.
        Updata = True
        SetEditorText(Me.UltraTextEditor上传成功, UploadInforOK.ToString & "条记录")
        SetEditorText(Me.UltraTextEditor上传失败, UploadInforFailed.ToString & "条记录")
        SetEditorText(Me.UltraTextEditor下载成功, DownloadInfoOK.ToString & "条记录")
        SetEditorText(Me.UltraTextEditor下载失败, DownloadInfoFailed.ToString & "条记录")

        ' Elapsed time split into days, hours, minutes, seconds and milliseconds; for example, a
        ' 62.5-second sync shows "0天0时1分2秒500毫秒".
        Dim dTimeSpan1 As TimeSpan = EndTime1.Subtract(StartTime1)
        Dim dHMS1 As String = String.Format("{0}天{1}时{2}分{3}秒{4}毫秒", dTimeSpan1.Days, dTimeSpan1.Hours, dTimeSpan1.Minutes, dTimeSpan1.Seconds, dTimeSpan1.Milliseconds)
        SetEditorText(Me.UltraTextEditor执行时间, dHMS1)

    End Sub

    Private Sub SetEditorText(ByVal box As Control, ByVal value As String)
        ' On the worker thread InvokeRequired is True, so the call is re-run on the control's UI
        ' thread through Invoke; there InvokeRequired is False and the text is assigned directly.
        If Not box.IsDisposed AndAlso box.InvokeRequired Then
            box.Invoke(New Action(Of Control, String)(AddressOf SetEditorText), box, value)
        Else
            box.Text = value
        End If
    End Sub

    ''' <summary>
    ''' Holds the statement segments of the upgrade script currently being applied in CreactDatabse.
    ''' </summary>
    Dim strSQLs() As String
    Dim tmpSTR As String

    Private Sub CreactDatabse()
        ' The upgrade needs the local database file, so without it the method stops after a
        ' message.
        If Not File.Exists(ConnstrUserStr.DatabasePath) Then
            MsgBox("数据库不存在，升级失败！！")
            Exit Sub
        End If
        Dim DatabaseVersion1 As String = ""
        crakdata = New ExamSystem.Dataset.ExamSystemInDeDataDataset
        With crakdata
            .SqlRemoteCommand = Nothing
            ' Reads only the newest 系统版本 row by 日期, so the loop below runs at most once; that
            ' row's 数据库升级代码 is the script and its 数据库版本 is the version that gets recorded.
            .SqlLocalCommand.CommandText = "SELECT TOP (1) * FROM  系统版本 order by 日期 DESC"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "系统版本"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        Dim DATASET1 As System.Data.DataSet = crakdata.RetrunDataSet
        Try
            Dim i As String = 0
            ' Walks the rows of the result. With no rows, no script runs, yet the delete and
            ' registry write below still happen with an empty version.
            While i < DATASET1.Tables("系统版本").Rows.Count

                Dim strSQL As String = DATASET1.Tables("系统版本").Rows(i).Item("数据库升级代码")
                DatabaseVersion1 = DATASET1.Tables("系统版本").Rows(i).Item("数据库版本")
                ' The upgrade script is split at each GO marker because SQL Server Compact runs
                ' one statement per command. For example, "A GO B GO" splits into "A ", " B "
                ' and "".
                strSQLs = Regex.Split(strSQL, "\bGO\b")
                For ii As Integer = 0 To strSQLs.Length - 1
                    ' Segments made only of spaces, such as the empty tail after a final GO, are
                    ' skipped.
                    If strSQLs(ii).Replace(" ", "").Length > 0 Then
                        '创建Connection和Command对象
                        Using oneConn As New SqlCeConnection(ConnstrUserStr.LocalConnectionString)

                            Dim oneCmd As New SqlCeCommand
                            oneConn.Open()
                            With oneCmd
                                .Connection = oneConn
                                .CommandType = CommandType.Text
                                .CommandText = strSQLs(ii)
                            End With
                            oneCmd.ExecuteNonQuery()
                            oneConn.Close()
                        End Using
                        ' The status box shows each statement after it has run, as progress.
                        SetEditorText(Me.UltraTextEditor更新状态, strSQLs(ii))
                    End If
                Next
                i = i + 1
            End While
            crakdata = New ExamSystem.Dataset.ExamSystemInDeDataDataset
            With crakdata
                .SqlRemoteCommand = Nothing
                ' Runs only after the whole script has succeeded and removes every 系统版本 row, so
                ' the same script is not applied again on the next failed sync.
                .SqlLocalCommand.CommandText = "DELETE FROM [系统版本]"
                .SqlConnStr = ConnstrUserStr.LocalConnectionString
                .SqlDaTaStr = "系统版本"
                .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
                .InUpSelectDelData()
            End With
            Dim rk As RegistryKey
            Dim Acct_RegKey As RegistryKey
            ' The applied version is stored as DatabaseVersion under ExamSystem\students in the
            ' current-config hive. The key must already exist and be writable, and any failure
            ' here is logged and shown as 更新失败! like a script error.
            rk = My.Computer.Registry.CurrentConfig
            Acct_RegKey = rk.OpenSubKey("ExamSystem\students", True)
            Acct_RegKey.SetValue("DatabaseVersion", DatabaseVersion1)

        Catch ex As Exception
            ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", ex.ToString, Me.Text)
            SetEditorText(Me.UltraTextEditor更新状态, "更新失败!")
        End Try

    End Sub
    Private Sub StarExamSystemThread()
        ' Does nothing while a sync is running. When not logged in, it shows the totals and a
        ' log-in prompt, written directly because every caller is a form event handler on the UI
        ' thread.
        If Updata Then
            If ConnstrUserStr.用户表 Is Nothing Then
                Me.UltraTextEditor上传成功.Text = UploadInforOK.ToString & "条记录"
                Me.UltraTextEditor上传失败.Text = UploadInforFailed.ToString & "条记录"
                Me.UltraTextEditor下载成功.Text = DownloadInfoOK.ToString & "条记录"
                Me.UltraTextEditor下载失败.Text = DownloadInfoFailed.ToString & "条记录"
                Me.UltraTextEditor执行时间.Text = "0天0时0分0秒0毫秒"
                Me.UltraTextEditor更新状态.Text = "登陆后更新!"
            Else
                ' Cleared before the thread starts, so a second call arriving right away cannot
                ' start another worker.
                Updata = False
                ExamSystemThread = New Thread(AddressOf UpdateDatabase)
                ' The worker runs in a single-threaded apartment.
                ExamSystemThread.SetApartmentState(ApartmentState.STA)
                ExamSystemThread.Start()
            End If
        End If
    End Sub


    Private Sub PictureBox更新数据_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4更新数据.MouseEnter
        PictureBox4更新数据.Image = My.Resources.更新数据Enter
    End Sub

    Private Sub PictureBox更新数据_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4更新数据.MouseLeave
        PictureBox4更新数据.Image = My.Resources.更新数据leare
    End Sub

    Private Sub PictureBox我的信箱_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3我的信箱.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
        Else
            OpenMyInfor()
        End If
    End Sub

    Private Sub OpenMyInfor()

        ' Same single-instance pattern, for 个人信息箱.
        For Each f As Form In Me.MdiParent.MdiChildren
            If TypeOf f Is 个人信息箱 Then
                f.Activate()
                Return
            End If
        Next
        Dim f1 As New 个人信息箱
        With f1
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            .Show()
        End With

    End Sub

    Private Sub PictureBox我的信箱_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3我的信箱.MouseEnter
        PictureBox3我的信箱.Image = My.Resources.个人信息Enter
    End Sub

    Private Sub PictureBox我的信箱_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3我的信箱.MouseLeave

        PictureBox3我的信箱.Image = My.Resources.个人信息leave

    End Sub

    ''' <summary>
    ''' Runs when the grid lays out its bound table and hides the key, ownership, pricing and review
    ''' columns, leaving only the remaining descriptive columns of the latest papers visible.
    ''' </summary>
    Private Sub UltraGrid最新试卷_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid最新试卷.InitializeLayout
        '隐藏列

        Me.UltraGrid最新试卷.DisplayLayout.Bands(0).Columns("OneselfID").Hidden = True
        Me.UltraGrid最新试卷.DisplayLayout.Bands(0).Columns("分类OneselfID").Hidden = True
        Me.UltraGrid最新试卷.DisplayLayout.Bands(0).Columns("年级OneselfID").Hidden = True

        Me.UltraGrid最新试卷.DisplayLayout.Bands(0).Columns("年份").Hidden = True
        Me.UltraGrid最新试卷.DisplayLayout.Bands(0).Columns("测试目标").Hidden = True
        Me.UltraGrid最新试卷.DisplayLayout.Bands(0).Columns("命题人").Hidden = True
        Me.UltraGrid最新试卷.DisplayLayout.Bands(0).Columns("状态").Hidden = True
        Me.UltraGrid最新试卷.DisplayLayout.Bands(0).Columns("ID列表").Hidden = True
        Me.UltraGrid最新试卷.DisplayLayout.Bands(0).Columns("用户OneselfID").Hidden = True
        Me.UltraGrid最新试卷.DisplayLayout.Bands(0).Columns("考试标记").Hidden = True
        Me.UltraGrid最新试卷.DisplayLayout.Bands(0).Columns("新试卷").Hidden = True
        Me.UltraGrid最新试卷.DisplayLayout.Bands(0).Columns("日期").Hidden = True
        Me.UltraGrid最新试卷.DisplayLayout.Bands(0).Columns("是否免费").Hidden = True
        Me.UltraGrid最新试卷.DisplayLayout.Bands(0).Columns("出售价格").Hidden = True
        Me.UltraGrid最新试卷.DisplayLayout.Bands(0).Columns("审核").Hidden = True
        Me.UltraGrid最新试卷.DisplayLayout.Bands(0).Columns("审核用户OneselfID").Hidden = True
        Me.UltraGrid最新试卷.DisplayLayout.Bands(0).Columns("审核用户").Hidden = True
        Me.UltraGrid最新试卷.DisplayLayout.Bands(0).Columns("审核姓名").Hidden = True
        Me.UltraGrid最新试卷.DisplayLayout.Bands(0).Columns("审核日期").Hidden = True
        Me.UltraGrid最新试卷.DisplayLayout.Bands(0).Columns("添加OneselfID").Hidden = True
        Me.UltraGrid最新试卷.DisplayLayout.Bands(0).Columns("添加姓名").Hidden = True
        Me.UltraGrid最新试卷.DisplayLayout.Bands(0).Columns("添加日期").Hidden = True

    End Sub

    ''' <summary>
    ''' Hides the id, paper-link, school and name columns of the results grid when it lays out its
    ''' bound table.
    ''' </summary>
    Private Sub UltraGrid最新成绩_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid最新成绩.InitializeLayout

        '隐藏列
        Me.UltraGrid最新成绩.DisplayLayout.Bands(0).Columns("OneselfID").Hidden = True
        Me.UltraGrid最新成绩.DisplayLayout.Bands(0).Columns("用户OneselfID").Hidden = True

        Me.UltraGrid最新成绩.DisplayLayout.Bands(0).Columns("用户试卷OneselfID").Hidden = True

        Me.UltraGrid最新成绩.DisplayLayout.Bands(0).Columns("校名").Hidden = True

        Me.UltraGrid最新成绩.DisplayLayout.Bands(0).Columns("姓名").Hidden = True

    End Sub

    Private Sub PictureBox帮助_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5帮助.Click
        ' The help button only reloads the latest-papers grid.
        Get最新试卷()
    End Sub

    Private Sub PictureBox帮助_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5帮助.MouseEnter
        PictureBox5帮助.Image = My.Resources.help底r
    End Sub

    Private Sub PictureBox帮助_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox5帮助.MouseLeave
        PictureBox5帮助.Image = My.Resources.help
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Refreshes the latest-papers grid on each tick.
        Get最新试卷()
    End Sub
End Class
