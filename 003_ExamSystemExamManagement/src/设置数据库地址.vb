' Lets the user choose a folder for the local SQL Server Compact file ExamSystem.sdf, records
' settings for it in the registry, builds the database from a script, then pulls base tables from
' a data service. The create button drives the path: CreateDatabaseRegedit calls CreateRegedit and
' then CreateDatabase, GetConnStr reads the registry values back into ConnstrUserStr, and
' UpdateDatabase runs the table updates. GetConnStr relies on the values CreateRegedit has just
' written, so CreateRegedit must run first. Every step reports its progress through showsInfor
' into RichTextBoxInfor. Setting DelFileTF before the form loads makes Load delete and rebuild the
' database at once.
Imports ExamSystem.Dataset.LoginService
Imports Infragistics.Win.UltraMessageBox
Imports Infragistics.Win.Misc
Imports Microsoft.Win32
Imports System.IO
Imports Microsoft.Synchronization.Data
Imports ExamSystem.Variables
Imports ExamSystem.Function
Imports ExamSystem.Encryption
Imports ExamSystem.DataUpdate
Imports System.Resources

''' <summary>
''' Settings form whose registry key lives under CurrentConfig at ExamSystem\students; Load,
''' GetConnStr and CreateRegedit all open that same subkey.
''' </summary>
Public Class 设置数据库地址
    Public Sub New()

        ' 此调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。

    End Sub
    ''' <summary>
    ''' Set in Load; both message-box functions read their captions from it, so they must not run
    ''' before Load.
    ''' </summary>
    Private rm As ResourceManager
    Private assm As System.Reflection.Assembly = Reflection.Assembly.GetExecutingAssembly

    Private stream As IO.Stream = Nothing
    Private streamImage1 As Image = Nothing
    ''' <summary>
    ''' Only assigned by StarExamSystemThread.
    ''' </summary>
    Dim ExamSystemThread As Threading.Thread '程序工作线程
    ''' <summary>
    ''' Shared settings object: Load fills only DatabasePath, GetConnStr fills the rest, and
    ''' UpdateDatabase passes it to every UpdateFoundationData call.
    ''' </summary>
    Public ConnstrUserStr As New ExamSystemConnUser
    '是否删除文件
    Public DelFileTF As Boolean
    ''' <summary>
    ''' Holds the size of an existing ExamSystem.sdf, captured just before the delete prompt so the
    ''' prompt text can show it.
    ''' </summary>
    Private FileSize As String
    Private Sub 设置数据库地址_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Turns off the Windows Forms check that throws when a control is touched from a non-UI
        ' thread. showsInfor relies on this when UpdateDatabase runs on the thread started by
        ' StarExamSystemThread.
        Control.CheckForIllegalCrossThreadCalls = False
        ' This must come before any message box, because both prompt functions format text from
        ' rm.
        rm = My.Resources.SetDataBaseResource.ResourceManager '取得资源
        Dim myCurrentConfig As RegistryKey = My.Computer.Registry.CurrentConfig
        ' Opened writable. It is Nothing on a machine where CreateRegedit has never run; the form
        ' then shows an empty path and does nothing more.
        Dim myRegistryKey As RegistryKey = myCurrentConfig.OpenSubKey("ExamSystem\students", True)
        If myRegistryKey Is Nothing Then
            Exit Sub
        Else
            ConnstrUserStr.DatabasePath = myRegistryKey.GetValue("DatabasePath")
            ' TempPath holds the bare folder, while DatabasePath holds folder plus file. For
            ' example, folder D:\x gives TempPath D:\x and DatabasePath D:\x\ExamSystem.sdf.
            UltraTextEditor数据库地址.Text = myRegistryKey.GetValue("TempPath")
            ' The rebuild path deletes the file first, so CreateDatabaseRegedit takes its "folder
            ' exists, no file" branch and skips the prompt. This path does not call GetConnStr or
            ' UpdateDatabase.
            If DelFileTF = True Then
                Dim datapath As String = UltraTextEditor数据库地址.Text
                File.Delete(datapath & "\ExamSystem.sdf")
                CreateDatabaseRegedit(datapath)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Writes the registry first and the database second. There are three cases: a missing folder
    ''' is created along with a new database; an existing folder without the file gets the readme
    ''' copied and a new database; an existing file is deleted and rebuilt only if DelFileTF is True
    ''' or the user answers Yes, and is otherwise left untouched. The two buttons are disabled at
    ''' the start.
    ''' </summary>
    Private Sub CreateDatabaseRegedit(ByVal DatabasePath As String)
        '创建注册表
        UltraButton创建数据库.Enabled = False
        UltraButton浏览地址.Enabled = False
        ' The Boolean returned by CreateRegedit is not consulted, so the database steps below run
        ' whatever it returns.
        CreateRegedit(DatabasePath)
        '创建数据库

        If Directory.Exists(DatabasePath) = False Then
            Directory.CreateDirectory(DatabasePath)
            CreateDatabase(DatabasePath)
        Else
            If File.Exists(DatabasePath & "\ExamSystem.sdf") Then
                FileSize = ExamSystemFileOperation.RetrunFileSize(DatabasePath & "\ExamSystem.sdf")
                ' A Yes answer latches DelFileTF to True, and it stays set for any later call on
                ' this form instance.
                If DelFileTF = False Then DelFileTF = (messageinfo是否删除文件() = DialogResult.Yes)
                If DelFileTF = True Then
                    File.Delete(DatabasePath & "\ExamSystem.sdf")
                    ' The readme is copied from the executable's folder with overwrite on.
                    ' File.Copy throws if that source file is absent.
                    File.Copy(Application.StartupPath & "\必读.txt", DatabasePath & "\必读.txt", True)
                    CreateDatabase(DatabasePath)
                End If
            Else
                File.Copy(Application.StartupPath & "\必读.txt", DatabasePath & "\必读.txt", True)
                CreateDatabase(DatabasePath)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Everything runs synchronously on the UI thread in this order: registry and database, then
    ''' reading the settings back, then the table updates. On success UpdateDatabase calls
    ''' Application.Exit. On failure it only logs, and Me.Close then closes the form.
    ''' </summary>
    Private Sub UltraButton创建数据库_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton创建数据库.Click
        Dim DatabasePath As String = UltraTextEditor数据库地址.Text
        CreateDatabaseRegedit(DatabasePath)
        '获取数据库连接字符串
        GetConnStr()
        '更新基础数据
        UpdateDatabase()
        Me.Close()
    End Sub

    '获取连接字符串
    Public Sub GetConnStr()
        Dim myCurrentConfig As RegistryKey = My.Computer.Registry.CurrentConfig
        Dim myRegistryKey As RegistryKey = myCurrentConfig.OpenSubKey("ExamSystem\students", False)

        ConnstrUserStr.DatabasePath = myRegistryKey.GetValue("DatabasePath")
        ConnstrUserStr.LoginsvcUri = myRegistryKey.GetValue("LoginsvcUri")
        ConnstrUserStr.LocalConnectionString = myRegistryKey.GetValue("LocalConnectionString")
        ConnstrUserStr.TempPath = myRegistryKey.GetValue("TempPath")
        ' The template path comes from the executable's folder, not from the registry.
        ConnstrUserStr.OfficeFileTemplate = Application.StartupPath & "\OfficeFile\template.doc"
        ' Each working folder is TempPath plus a name with a trailing backslash. For example,
        ' TempPath D:\x gives D:\x\OfficeFileTemp\.
        ConnstrUserStr.OfficeFileTemp = myRegistryKey.GetValue("TempPath") & "\OfficeFileTemp\"
        ConnstrUserStr.RarTemp = myRegistryKey.GetValue("TempPath") & "\RarTemp\"
        ConnstrUserStr.HtmlTemp = myRegistryKey.GetValue("TempPath") & "\HtmlTemp\"

        ConnstrUserStr.OfficeFileDATemp = myRegistryKey.GetValue("TempPath") & "\OfficeFileDATemp\"
        ConnstrUserStr.RarDaTemp = myRegistryKey.GetValue("TempPath") & "\RarDaTemp\"
        ConnstrUserStr.HtmlDaTemp = myRegistryKey.GetValue("TempPath") & "\HtmlDaTemp\"


        ConnstrUserStr.RarZsdTemp = myRegistryKey.GetValue("TempPath") & "\RarZsdTemp\"
        '知识点用到的缓存区
        ConnstrUserStr.OfficeFileZsdTemp = myRegistryKey.GetValue("TempPath") & "\OfficeFileZsdTemp\"
        ConnstrUserStr.HtmlZsdTemp = myRegistryKey.GetValue("TempPath") & "\HtmlZsdTemp\"

        SetCliConnString.Connstring(ConnstrUserStr.LocalConnectionString)

        '加装控件格式
        If myRegistryKey.GetValue("StyleLibraryFile") <> "" Then
            Dim Isl As New GetStyleLibrary, Slibrary As String = Isl.GetIsl
            ' Any error from loading the style library is swallowed, so a bad style file does not
            ' stop the setup.
            Try
                Infragistics.Win.AppStyling.StyleManager.Load(Slibrary)
            Catch ex As Exception
            End Try
        End If
        ' The key is closed before the folder work; nothing below reads the registry.
        myRegistryKey.Close()

        ' Each working folder under TempPath is passed to DirectoryExists. Temp, OfficeFileSTTemp
        ' and RarSTTemp are handled here although no ConnstrUserStr field points at them, while
        ' HtmlTemp is set above but appears in neither list.
        ExamSystemFileOperation.DirectoryExists(ConnstrUserStr.TempPath & "\RarTemp\")
        ExamSystemFileOperation.DirectoryExists(ConnstrUserStr.TempPath & "\OfficeFileTemp\")
        ExamSystemFileOperation.DirectoryExists(ConnstrUserStr.TempPath & "\Temp\")
        ExamSystemFileOperation.DirectoryExists(ConnstrUserStr.TempPath & "\HtmlDaTemp\")
        ExamSystemFileOperation.DirectoryExists(ConnstrUserStr.TempPath & "\OfficeFileSTTemp\")
        ExamSystemFileOperation.DirectoryExists(ConnstrUserStr.TempPath & "\RarSTTemp\")
        ExamSystemFileOperation.DirectoryExists(ConnstrUserStr.TempPath & "\RarDaTemp\")
        ExamSystemFileOperation.DirectoryExists(ConnstrUserStr.TempPath & "\OfficeFileDATemp\")
        ExamSystemFileOperation.DirectoryExists(ConnstrUserStr.TempPath & "\OfficeFileZsdTemp\")
        ExamSystemFileOperation.DirectoryExists(ConnstrUserStr.TempPath & "\RarZsdTemp\")
        ExamSystemFileOperation.DirectoryExists(ConnstrUserStr.TempPath & "\HtmlZsdTemp\")


        ' Nine of the folders go to DeleteDirFile with False. OfficeFileZsdTemp and HtmlZsdTemp
        ' only go through DirectoryExists.
        ExamSystemFileOperation.DeleteDirFile(ConnstrUserStr.TempPath & "\RarTemp\", False)
        ExamSystemFileOperation.DeleteDirFile(ConnstrUserStr.TempPath & "\OfficeFileTemp\", False)
        ExamSystemFileOperation.DeleteDirFile(ConnstrUserStr.TempPath & "\Temp\", False)
        ExamSystemFileOperation.DeleteDirFile(ConnstrUserStr.TempPath & "\HtmlDaTemp\", False)
        ExamSystemFileOperation.DeleteDirFile(ConnstrUserStr.TempPath & "\OfficeFileSTTemp\", False)
        ExamSystemFileOperation.DeleteDirFile(ConnstrUserStr.TempPath & "\RarSTTemp\", False)
        ExamSystemFileOperation.DeleteDirFile(ConnstrUserStr.TempPath & "\RarDaTemp\", False)
        ExamSystemFileOperation.DeleteDirFile(ConnstrUserStr.TempPath & "\OfficeFileDATemp\", False)
        ExamSystemFileOperation.DeleteDirFile(ConnstrUserStr.TempPath & "\RarZsdTemp\", False)

        ExamSystemFileOperation.DirectoryExists(ConnstrUserStr.TempPath & "\HtmlZsdTemp\")
    End Sub
    ''' <summary>
    ''' Runs UpdateDatabase on its own thread. The apartment state must be set before Start, because
    ''' Thread.SetApartmentState throws once the thread is running. The click handler calls
    ''' UpdateDatabase directly instead of going through here.
    ''' </summary>
    Private Sub StarExamSystemThread()
        ExamSystemThread = New Threading.Thread(AddressOf UpdateDatabase)
        ExamSystemThread.SetApartmentState(Threading.ApartmentState.STA)
        ExamSystemThread.Start()
    End Sub
    ''' <summary>
    ''' Each table's block overwrites these with that table's counts; they are not summed across
    ''' tables.
    ''' </summary>
    Private DownloadInfoOK, UploadInforOK, DownloadInfoFailed, UploadInforFailed As Integer  '统计总的上传下载的成功的条数和失败的条数
    ''' <summary>
    ''' Runs fourteen table updates in a fixed order, from 分类省份 through 用户校名, and reports each
    ''' SyncStatistics result. An exception at any step skips the remaining tables, is logged to
    ''' ExamSystemError.txt and shows a failure line. Full success shows a blocking MsgBox and then
    ''' ends the application.
    ''' </summary>
    Private Sub UpdateDatabase()
        Dim Syncstartime, ENDstartime As Date, REStime As TimeSpan  '同步的开始时间和结束时间,时间段  
        Dim msg, msgTemp, spantime As String
        Dim statistics As SyncStatistics
        msg = vbCrLf & vbCrLf & vbCrLf & "正在更新基础数据......"
        showsInfor(msg)
        msg = vbCrLf & vbCrLf & vbCrLf & "请稍后......"
        showsInfor(msg)
        Try
            msg = vbCrLf & vbCrLf & vbCrLf & "正在更新分类省份......"
            showsInfor(msg)
            ' Each UpdateFoundationData call returns a Sync Framework SyncStatistics holding
            ' applied and failed change counts for both directions, plus start and end times.
            statistics = UpdateFoundationData.Update分类省份(ConnstrUserStr)
            DownloadInfoOK = statistics.DownloadChangesApplied
            DownloadInfoFailed = statistics.DownloadChangesFailed
            UploadInforOK = statistics.UploadChangesApplied
            UploadInforFailed = statistics.UploadChangesFailed
            Syncstartime = statistics.SyncStartTime
            ENDstartime = statistics.SyncCompleteTime

            ' The span is shown by component, not as a total. For example, a start of 10:00:00.000
            ' and an end of 10:01:02.345 give 0天0时1分2秒345毫秒; a run longer than a day puts the
            ' whole days in {0} and only the remainder in hours.
            REStime = ENDstartime.Subtract(Syncstartime)
            spantime = String.Format("{0}天{1}时{2}分{3}秒{4}毫秒", REStime.Days, REStime.Hours, REStime.Minutes, REStime.Seconds, REStime.Milliseconds)
            ' Only this first report starts with an extra line break; the later ones begin
            ' directly with the upload count.
            msg = vbCrLf & "上传成功:" & UploadInforOK.ToString & "条记录    " & vbCrLf & vbCrLf & "上传失败:" & _
                        UploadInforFailed.ToString & "条记录    " & vbCrLf & vbCrLf & "下载成功:" & _
                        DownloadInfoOK.ToString & "条记录    " & vbCrLf & vbCrLf & "下载失败:" & _
                        DownloadInfoFailed.ToString & "条记录    " & vbCrLf & vbCrLf & "更新时间:" & spantime
            showsInfor(msg)

            msg = vbCrLf & vbCrLf & vbCrLf & "正在更新分类市地区......"
            showsInfor(msg)
            statistics = UpdateFoundationData.Update分类市地区(ConnstrUserStr)
            DownloadInfoOK = statistics.DownloadChangesApplied
            DownloadInfoFailed = statistics.DownloadChangesFailed
            UploadInforOK = statistics.UploadChangesApplied
            UploadInforFailed = statistics.UploadChangesFailed
            Syncstartime = statistics.SyncStartTime
            ENDstartime = statistics.SyncCompleteTime

            REStime = ENDstartime.Subtract(Syncstartime)
            spantime = String.Format("{0}天{1}时{2}分{3}秒{4}毫秒", REStime.Days, REStime.Hours, REStime.Minutes, REStime.Seconds, REStime.Milliseconds)
            msg = "上传成功:" & UploadInforOK.ToString & "条记录    " & vbCrLf & vbCrLf & "上传失败:" & _
                        UploadInforFailed.ToString & "条记录    " & vbCrLf & vbCrLf & "下载成功:" & _
                        DownloadInfoOK.ToString & "条记录    " & vbCrLf & vbCrLf & "下载失败:" & _
                        DownloadInfoFailed.ToString & "条记录    " & vbCrLf & vbCrLf & "更新时间:" & spantime
            showsInfor(msg)

            msg = vbCrLf & vbCrLf & vbCrLf & "正在更新分类县份城区......"
            showsInfor(msg)
            statistics = UpdateFoundationData.Update分类县份城区(ConnstrUserStr)
            DownloadInfoOK = statistics.DownloadChangesApplied
            DownloadInfoFailed = statistics.DownloadChangesFailed
            UploadInforOK = statistics.UploadChangesApplied
            UploadInforFailed = statistics.UploadChangesFailed
            Syncstartime = statistics.SyncStartTime
            ENDstartime = statistics.SyncCompleteTime

            REStime = ENDstartime.Subtract(Syncstartime)
            spantime = String.Format("{0}天{1}时{2}分{3}秒{4}毫秒", REStime.Days, REStime.Hours, REStime.Minutes, REStime.Seconds, REStime.Milliseconds)
            msg = "上传成功:" & UploadInforOK.ToString & "条记录    " & vbCrLf & vbCrLf & "上传失败:" & _
                        UploadInforFailed.ToString & "条记录    " & vbCrLf & vbCrLf & "下载成功:" & _
                        DownloadInfoOK.ToString & "条记录    " & vbCrLf & vbCrLf & "下载失败:" & _
                        DownloadInfoFailed.ToString & "条记录    " & vbCrLf & vbCrLf & "更新时间:" & spantime
            showsInfor(msg)

            msg = vbCrLf & vbCrLf & vbCrLf & "正在更新系统年级......"
            showsInfor(msg)
            statistics = UpdateFoundationData.Update系统年级(ConnstrUserStr)
            DownloadInfoOK = statistics.DownloadChangesApplied
            DownloadInfoFailed = statistics.DownloadChangesFailed
            UploadInforOK = statistics.UploadChangesApplied
            UploadInforFailed = statistics.UploadChangesFailed
            Syncstartime = statistics.SyncStartTime
            ENDstartime = statistics.SyncCompleteTime

            REStime = ENDstartime.Subtract(Syncstartime)
            spantime = String.Format("{0}天{1}时{2}分{3}秒{4}毫秒", REStime.Days, REStime.Hours, REStime.Minutes, REStime.Seconds, REStime.Milliseconds)
            msg = "上传成功:" & UploadInforOK.ToString & "条记录    " & vbCrLf & vbCrLf & "上传失败:" & _
                        UploadInforFailed.ToString & "条记录    " & vbCrLf & vbCrLf & "下载成功:" & _
                        DownloadInfoOK.ToString & "条记录    " & vbCrLf & vbCrLf & "下载失败:" & _
                        DownloadInfoFailed.ToString & "条记录    " & vbCrLf & vbCrLf & "更新时间:" & spantime
            showsInfor(msg)

            msg = vbCrLf & vbCrLf & vbCrLf & "正在更新系统信息......"
            showsInfor(msg)
            statistics = UpdateFoundationData.Update系统信息(ConnstrUserStr)
            DownloadInfoOK = statistics.DownloadChangesApplied
            DownloadInfoFailed = statistics.DownloadChangesFailed
            UploadInforOK = statistics.UploadChangesApplied
            UploadInforFailed = statistics.UploadChangesFailed
            Syncstartime = statistics.SyncStartTime
            ENDstartime = statistics.SyncCompleteTime

            REStime = ENDstartime.Subtract(Syncstartime)
            spantime = String.Format("{0}天{1}时{2}分{3}秒{4}毫秒", REStime.Days, REStime.Hours, REStime.Minutes, REStime.Seconds, REStime.Milliseconds)
            msg = "上传成功:" & UploadInforOK.ToString & "条记录    " & vbCrLf & vbCrLf & "上传失败:" & _
                        UploadInforFailed.ToString & "条记录    " & vbCrLf & vbCrLf & "下载成功:" & _
                        DownloadInfoOK.ToString & "条记录    " & vbCrLf & vbCrLf & "下载失败:" & _
                        DownloadInfoFailed.ToString & "条记录    " & vbCrLf & vbCrLf & "更新时间:" & spantime
            showsInfor(msg)


            msg = vbCrLf & vbCrLf & vbCrLf & "正在更新用户年级......"
            showsInfor(msg)
            statistics = UpdateFoundationData.Update用户年级(ConnstrUserStr)
            DownloadInfoOK = statistics.DownloadChangesApplied
            DownloadInfoFailed = statistics.DownloadChangesFailed
            UploadInforOK = statistics.UploadChangesApplied
            UploadInforFailed = statistics.UploadChangesFailed
            Syncstartime = statistics.SyncStartTime
            ENDstartime = statistics.SyncCompleteTime

            REStime = ENDstartime.Subtract(Syncstartime)
            spantime = String.Format("{0}天{1}时{2}分{3}秒{4}毫秒", REStime.Days, REStime.Hours, REStime.Minutes, REStime.Seconds, REStime.Milliseconds)
            msg = "上传成功:" & UploadInforOK.ToString & "条记录    " & vbCrLf & vbCrLf & "上传失败:" & _
                        UploadInforFailed.ToString & "条记录    " & vbCrLf & vbCrLf & "下载成功:" & _
                        DownloadInfoOK.ToString & "条记录    " & vbCrLf & vbCrLf & "下载失败:" & _
                        DownloadInfoFailed.ToString & "条记录    " & vbCrLf & vbCrLf & "更新时间:" & spantime
            showsInfor(msg)


            msg = vbCrLf & vbCrLf & vbCrLf & "正在更新用户试卷类别......"
            showsInfor(msg)
            statistics = UpdateFoundationData.Update用户试卷类别(ConnstrUserStr)
            DownloadInfoOK = statistics.DownloadChangesApplied
            DownloadInfoFailed = statistics.DownloadChangesFailed
            UploadInforOK = statistics.UploadChangesApplied
            UploadInforFailed = statistics.UploadChangesFailed
            Syncstartime = statistics.SyncStartTime
            ENDstartime = statistics.SyncCompleteTime

            REStime = ENDstartime.Subtract(Syncstartime)
            spantime = String.Format("{0}天{1}时{2}分{3}秒{4}毫秒", REStime.Days, REStime.Hours, REStime.Minutes, REStime.Seconds, REStime.Milliseconds)
            msg = "上传成功:" & UploadInforOK.ToString & "条记录    " & vbCrLf & vbCrLf & "上传失败:" & _
                        UploadInforFailed.ToString & "条记录    " & vbCrLf & vbCrLf & "下载成功:" & _
                        DownloadInfoOK.ToString & "条记录    " & vbCrLf & vbCrLf & "下载失败:" & _
                        DownloadInfoFailed.ToString & "条记录    " & vbCrLf & vbCrLf & "更新时间:" & spantime
            showsInfor(msg)

            msg = vbCrLf & vbCrLf & vbCrLf & "正在更新用户试卷年份......"
            showsInfor(msg)
            statistics = UpdateFoundationData.Update用户试卷年份(ConnstrUserStr)
            DownloadInfoOK = statistics.DownloadChangesApplied
            DownloadInfoFailed = statistics.DownloadChangesFailed
            UploadInforOK = statistics.UploadChangesApplied
            UploadInforFailed = statistics.UploadChangesFailed
            Syncstartime = statistics.SyncStartTime
            ENDstartime = statistics.SyncCompleteTime

            REStime = ENDstartime.Subtract(Syncstartime)
            spantime = String.Format("{0}天{1}时{2}分{3}秒{4}毫秒", REStime.Days, REStime.Hours, REStime.Minutes, REStime.Seconds, REStime.Milliseconds)
            msg = "上传成功:" & UploadInforOK.ToString & "条记录    " & vbCrLf & vbCrLf & "上传失败:" & _
                        UploadInforFailed.ToString & "条记录    " & vbCrLf & vbCrLf & "下载成功:" & _
                        DownloadInfoOK.ToString & "条记录    " & vbCrLf & vbCrLf & "下载失败:" & _
                        DownloadInfoFailed.ToString & "条记录    " & vbCrLf & vbCrLf & "更新时间:" & spantime
            showsInfor(msg)


            msg = vbCrLf & vbCrLf & vbCrLf & "正在更新用户试卷适用级别......"
            showsInfor(msg)
            statistics = UpdateFoundationData.Update用户试卷适用级别(ConnstrUserStr)
            DownloadInfoOK = statistics.DownloadChangesApplied
            DownloadInfoFailed = statistics.DownloadChangesFailed
            UploadInforOK = statistics.UploadChangesApplied
            UploadInforFailed = statistics.UploadChangesFailed
            Syncstartime = statistics.SyncStartTime
            ENDstartime = statistics.SyncCompleteTime

            REStime = ENDstartime.Subtract(Syncstartime)
            spantime = String.Format("{0}天{1}时{2}分{3}秒{4}毫秒", REStime.Days, REStime.Hours, REStime.Minutes, REStime.Seconds, REStime.Milliseconds)
            msg = "上传成功:" & UploadInforOK.ToString & "条记录    " & vbCrLf & vbCrLf & "上传失败:" & _
                        UploadInforFailed.ToString & "条记录    " & vbCrLf & vbCrLf & "下载成功:" & _
                        DownloadInfoOK.ToString & "条记录    " & vbCrLf & vbCrLf & "下载失败:" & _
                        DownloadInfoFailed.ToString & "条记录    " & vbCrLf & vbCrLf & "更新时间:" & spantime
            showsInfor(msg)

            msg = vbCrLf & vbCrLf & vbCrLf & "正在更新用户试题分类......"
            showsInfor(msg)
            statistics = UpdateFoundationData.Update用户试题分类(ConnstrUserStr)
            DownloadInfoOK = statistics.DownloadChangesApplied
            DownloadInfoFailed = statistics.DownloadChangesFailed
            UploadInforOK = statistics.UploadChangesApplied
            UploadInforFailed = statistics.UploadChangesFailed
            Syncstartime = statistics.SyncStartTime
            ENDstartime = statistics.SyncCompleteTime

            REStime = ENDstartime.Subtract(Syncstartime)
            spantime = String.Format("{0}天{1}时{2}分{3}秒{4}毫秒", REStime.Days, REStime.Hours, REStime.Minutes, REStime.Seconds, REStime.Milliseconds)
            msg = "上传成功:" & UploadInforOK.ToString & "条记录    " & vbCrLf & vbCrLf & "上传失败:" & _
                        UploadInforFailed.ToString & "条记录    " & vbCrLf & vbCrLf & "下载成功:" & _
                        DownloadInfoOK.ToString & "条记录    " & vbCrLf & vbCrLf & "下载失败:" & _
                        DownloadInfoFailed.ToString & "条记录    " & vbCrLf & vbCrLf & "更新时间:" & spantime
            showsInfor(msg)

            msg = vbCrLf & vbCrLf & vbCrLf & "正在更新用户试题难度......"
            showsInfor(msg)
            statistics = UpdateFoundationData.Update用户试题难度(ConnstrUserStr)
            DownloadInfoOK = statistics.DownloadChangesApplied
            DownloadInfoFailed = statistics.DownloadChangesFailed
            UploadInforOK = statistics.UploadChangesApplied
            UploadInforFailed = statistics.UploadChangesFailed
            Syncstartime = statistics.SyncStartTime
            ENDstartime = statistics.SyncCompleteTime

            REStime = ENDstartime.Subtract(Syncstartime)
            spantime = String.Format("{0}天{1}时{2}分{3}秒{4}毫秒", REStime.Days, REStime.Hours, REStime.Minutes, REStime.Seconds, REStime.Milliseconds)
            msg = "上传成功:" & UploadInforOK.ToString & "条记录    " & vbCrLf & vbCrLf & "上传失败:" & _
                        UploadInforFailed.ToString & "条记录    " & vbCrLf & vbCrLf & "下载成功:" & _
                        DownloadInfoOK.ToString & "条记录    " & vbCrLf & vbCrLf & "下载失败:" & _
                        DownloadInfoFailed.ToString & "条记录    " & vbCrLf & vbCrLf & "更新时间:" & spantime
            showsInfor(msg)

            msg = vbCrLf & vbCrLf & vbCrLf & "正在更新用户所试题属试卷名......"
            showsInfor(msg)
            statistics = UpdateFoundationData.Update用户所试题属试卷名(ConnstrUserStr)
            DownloadInfoOK = statistics.DownloadChangesApplied
            DownloadInfoFailed = statistics.DownloadChangesFailed
            UploadInforOK = statistics.UploadChangesApplied
            UploadInforFailed = statistics.UploadChangesFailed
            Syncstartime = statistics.SyncStartTime
            ENDstartime = statistics.SyncCompleteTime

            REStime = ENDstartime.Subtract(Syncstartime)
            spantime = String.Format("{0}天{1}时{2}分{3}秒{4}毫秒", REStime.Days, REStime.Hours, REStime.Minutes, REStime.Seconds, REStime.Milliseconds)
            msgTemp = "上传成功:" & UploadInforOK.ToString & "条记录    " & vbCrLf & vbCrLf & "上传失败:" & _
                        UploadInforFailed.ToString & "条记录    " & vbCrLf & vbCrLf & "下载成功:" & _
                        DownloadInfoOK.ToString & "条记录    " & vbCrLf & vbCrLf & "下载失败:" & _
                        DownloadInfoFailed.ToString & "条记录    " & vbCrLf & vbCrLf & "更新时间:" & spantime
            msg = "上传成功:" & UploadInforOK.ToString & "条记录    " & vbCrLf & vbCrLf & "上传失败:" & _
                       UploadInforFailed.ToString & "条记录    " & vbCrLf & vbCrLf & "下载成功:" & _
                       DownloadInfoOK.ToString & "条记录    " & vbCrLf & vbCrLf & "下载失败:" & _
                       DownloadInfoFailed.ToString & "条记录    " & vbCrLf & vbCrLf & "更新时间:" & spantime
            showsInfor(msg)

            msg = vbCrLf & vbCrLf & vbCrLf & "正在更新用户题型......"
            showsInfor(msg)
            statistics = UpdateFoundationData.Update用户题型(ConnstrUserStr)
            DownloadInfoOK = statistics.DownloadChangesApplied
            DownloadInfoFailed = statistics.DownloadChangesFailed
            UploadInforOK = statistics.UploadChangesApplied
            UploadInforFailed = statistics.UploadChangesFailed
            Syncstartime = statistics.SyncStartTime
            ENDstartime = statistics.SyncCompleteTime

            REStime = ENDstartime.Subtract(Syncstartime)
            spantime = String.Format("{0}天{1}时{2}分{3}秒{4}毫秒", REStime.Days, REStime.Hours, REStime.Minutes, REStime.Seconds, REStime.Milliseconds)
            msg = "上传成功:" & UploadInforOK.ToString & "条记录    " & vbCrLf & vbCrLf & "上传失败:" & _
                        UploadInforFailed.ToString & "条记录    " & vbCrLf & vbCrLf & "下载成功:" & _
                        DownloadInfoOK.ToString & "条记录    " & vbCrLf & vbCrLf & "下载失败:" & _
                        DownloadInfoFailed.ToString & "条记录    " & vbCrLf & vbCrLf & "更新时间:" & spantime
            showsInfor(msg)

            msg = vbCrLf & vbCrLf & vbCrLf & "正在更新用户校名......"
            showsInfor(msg)
            statistics = UpdateFoundationData.Update用户校名(ConnstrUserStr)
            DownloadInfoOK = statistics.DownloadChangesApplied
            DownloadInfoFailed = statistics.DownloadChangesFailed
            UploadInforOK = statistics.UploadChangesApplied
            UploadInforFailed = statistics.UploadChangesFailed
            Syncstartime = statistics.SyncStartTime
            ENDstartime = statistics.SyncCompleteTime

            REStime = ENDstartime.Subtract(Syncstartime)
            spantime = String.Format("{0}天{1}时{2}分{3}秒{4}毫秒", REStime.Days, REStime.Hours, REStime.Minutes, REStime.Seconds, REStime.Milliseconds)
            msg = "上传成功:" & UploadInforOK.ToString & "条记录    " & vbCrLf & vbCrLf & "上传失败:" & _
                       UploadInforFailed.ToString & "条记录    " & vbCrLf & vbCrLf & "下载成功:" & _
                       DownloadInfoOK.ToString & "条记录    " & vbCrLf & vbCrLf & "下载失败:" & _
                       DownloadInfoFailed.ToString & "条记录    " & vbCrLf & vbCrLf & "更新时间:" & spantime
            showsInfor(msg)


            msg = "数据更新完毕!!"
            showsInfor(msg)
            ' MsgBox blocks this thread until dismissed, and Application.Exit then asks every form
            ' to close. The Me.Close in the click handler runs after this call returns.
            MsgBox("数据更新完毕!!!")
            Application.Exit()
        Catch ex As Exception
            ' The form's title is passed along with the exception text. The remaining tables are
            ' not attempted.
            ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", ex.ToString, Me.Text)
            msg = "数据更新失败，请查看系统日志!!"
            showsInfor(msg)
        End Try

    End Sub
    Public Function messageinfo是否删除文件()
        With messageinfo
            .Caption = rm.GetString("CaptionTextDel")
            .Header = rm.GetString("HeaderTextDEL")
            .Icon = MessageBoxIcon.Question
            .TextFormatted = String.Format(rm.GetString("ContentTextDEL"), FileSize)
            .Buttons = MessageBoxButtons.YesNo
            .FooterAppearance.Image = ImageListMessageBox.Images.Item("info.png")
            .FooterFormatted = rm.GetString("FooterTextDEL")
        End With
        Return UltraMessageBoxManager.ShowMessageBox(messageinfo)
    End Function
    ''' <summary>
    ''' Same dialog as the delete prompt but filled from the resource keys without the DEL suffix.
    ''' It also formats FileSize into {0}.
    ''' </summary>
    Public Function messageinfo是否覆盖文件()
        With messageinfo
            .Caption = rm.GetString("CaptionText")
            .Header = rm.GetString("HeaderText")
            .Icon = MessageBoxIcon.Question
            .TextFormatted = String.Format(rm.GetString("ContentText"), FileSize)
            .Buttons = MessageBoxButtons.YesNo
            .FooterAppearance.Image = ImageListMessageBox.Images.Item("info.png")
            .FooterFormatted = rm.GetString("FooterText")
        End With
        Return UltraMessageBoxManager.ShowMessageBox(messageinfo)
    End Function
    Private Sub UltraButton浏览地址_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton浏览地址.Click
        Dim input As New FolderBrowserDialog
        ' Only a starting suggestion for the dialog. Cancelling leaves the text box unchanged.
        input.SelectedPath = "d:\ExamSystemdatabase\"
        If input.ShowDialog = DialogResult.OK Then

            UltraTextEditor数据库地址.Text = input.SelectedPath

        End If
    End Sub

    ''' <summary>
    ''' A single message info object serves both prompts; each With block rewrites the properties it
    ''' sets before showing the box.
    ''' </summary>
    Dim messageinfo As New UltraMessageBoxInfo
    '创建注册表
    Public Function CreateRegedit(ByVal DatabasePath As String) As Boolean
        ' Declared with indexes 0 to 2 but replaced by the array RetrunDatabasePath returns. Only
        ' elements 0 and 1 are read.
        Dim strdatabaseVersion(2) As String, msg As String
        Dim myCurrentConfig As RegistryKey = My.Computer.Registry.CurrentConfig
        Dim myRegistryKey As RegistryKey = myCurrentConfig.OpenSubKey("ExamSystem\students", True)
        ' This address is used for the version query and also stored as LoginsvcUri for
        ' GetConnStr.
        Dim instr As String = "http://127.0.0.1:8090/ExamSystem/students/LoginService/ServiceExamSystem.svc/"
        msg = vbCrLf & vbCrLf & "读取系统版本数据表......"
        showsInfor(msg)

        '取得数据库版本号
        Try
            strdatabaseVersion = RetrunDatabasePath(instr)
        Catch exSql As Exception
            ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", exSql.ToString, Me.Text)
            MsgBox("网络忙，请稍后得试")
            Return False
        End Try
        '调取数据库版本代码结束

        '创建注册表子键
        If myRegistryKey Is Nothing Then
            Try
                ' CreateSubKey returns the key opened for writing, so the SetValue calls below
                ' work on this path too.
                myRegistryKey = myCurrentConfig.CreateSubKey("ExamSystem\students")
            Catch ex As Exception
                ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", ex.ToString, Me.Text)
                MsgBox("注册表写失败!!系统将退出....")
                Return False
            End Try
        End If
        '创建子键结束

        '创建子键中的单元
        msg = vbCrLf & vbCrLf & "创建注册表......"
        showsInfor(msg)
        msg = vbCrLf & "创建键值:" & "StyleLibraryFile"
        showsInfor(msg)
        ' The empty value makes GetConnStr skip loading a style library.
        myRegistryKey.SetValue("StyleLibraryFile", "")

        msg = vbCrLf & "创建键值:" & "LoginsvcUri"
        showsInfor(msg)
        myRegistryKey.SetValue("LoginsvcUri", instr)
        msg = vbCrLf & "创建键值:" & "LocalConnectionString"
        showsInfor(msg)
        ' Max Database Size is the SQL Server Compact limit in megabytes for the file.
        myRegistryKey.SetValue("LocalConnectionString", "Data Source=" & DatabasePath & "\ExamSystem.sdf" & ";Persist Security Info=True;Max Database Size=2047")
        msg = vbCrLf & "创建键值:" & "TempPath"
        showsInfor(msg)
        myRegistryKey.SetValue("TempPath", DatabasePath)
        msg = vbCrLf & "创建键值:" & "DatabasePath"
        showsInfor(msg)
        myRegistryKey.SetValue("DatabasePath", DatabasePath & "\ExamSystem.sdf")
        msg = vbCrLf & "创建键值:" & "DatabaseVersion"
        showsInfor(msg)
        ' Element 0 holds 数据库版本 and element 1 holds 系统版本, as filled by RetrunDatabasePath.
        myRegistryKey.SetValue("DatabaseVersion", strdatabaseVersion(0))

        msg = vbCrLf & "创建键值:" & "SystemVersion"
        showsInfor(msg)
        myRegistryKey.SetValue("SystemVersion", strdatabaseVersion(1))
        Return True
    End Function
    ''' <summary>
    ''' Queries the 系统版本信息 entity set through a WCF Data Services context that uses ConnStr's
    ''' meNetworkCredential. Each row overwrites both slots, so the last row returned wins. An empty
    ''' set leaves both slots as Nothing, which CreateRegedit then passes to SetValue.
    ''' </summary>
    Private Shared Function RetrunDatabasePath(ByVal Uri As String)
        Dim CurrentdatabaseVersion(2) As String
        Dim ConnStr As ExamSystemConnUser = New ExamSystemConnUser, _
                    dsQuery As ServiceExamSystemEntities
        ConnStr.LoginsvcUri = Uri
        dsQuery = New ServiceExamSystemEntities(New Uri(Uri))
        dsQuery.Credentials = ConnStr.meNetworkCredential

        dsQuery = New ServiceExamSystemEntities(New Uri(ConnStr.LoginsvcUri))
        dsQuery.Credentials = ConnStr.meNetworkCredential

        Dim query = From o In dsQuery.系统版本信息
        ' Building the DataServiceCollection from the query executes it and loads the rows; a
        ' network or service error surfaces here and is caught in CreateRegedit.
        Dim list = New System.Data.Services.Client.DataServiceCollection(Of 系统版本信息)(query)
        For Each info In list
            CurrentdatabaseVersion(0) = info.数据库版本
            CurrentdatabaseVersion(1) = info.系统版本
        Next
        Return CurrentdatabaseVersion
    End Function
    'ExamSystem.sdf
    Private Function CreateDatabase(ByVal DatabasePath As String)
        Dim sr As New StreamReader(Application.StartupPath & "\Examsystem.sql"), msg As String
        msg = vbCrLf & vbCrLf & vbCrLf & vbCrLf & "开始创建数据库......"
        showsInfor(msg)
        Dim ssql As String = sr.ReadToEnd()

        Dim strReplace As String = Replace(ssql, "GO", "& ")
        Dim strs() As String = strReplace.Split("&")
        Dim db As System.Data.SqlServerCe.SqlCeEngine
        ' A new file is created only when absent; an existing file is reused and the script runs
        ' against it.
        If File.Exists(DatabasePath & "\ExamSystem.sdf") = False Then
            db = New System.Data.SqlServerCe.SqlCeEngine("Data Source =" & DatabasePath & "\ExamSystem.sdf")
            db.CreateDatabase()
            msg = vbCrLf & "创建数据库成功......"
            showsInfor(msg)
        End If
        msg = vbCrLf & vbCrLf & vbCrLf & vbCrLf & "开始创建数据表......"
        showsInfor(msg)
        Try
            For i = 0 To strs.Length - 1
                ' Only space characters are removed for this test, so a piece containing only line
                ' breaks or tabs still counts as non-empty and is executed.
                If strs(i).Replace(" ", "").Length > 0 Then
                    msg = vbCrLf & vbCrLf & "创建数据表:"
                    showsInfor(msg)
                    msg = vbCrLf & strs(i)
                    showsInfor(msg)
                    ' Each statement gets its own connection, opened before and closed after it
                    ' runs.
                    Dim con As New System.Data.SqlServerCe.SqlCeConnection("Data Source =" & DatabasePath & "\ExamSystem.sdf")
                    Dim com As New System.Data.SqlServerCe.SqlCeCommand
                    con.Open()
                    With com
                        .Connection = con
                        .CommandType = CommandType.Text
                        .CommandText = strs(i)
                    End With
                    com.ExecuteNonQuery()
                    con.Close()
                    msg = vbCrLf & "数据表创建成功!!"
                    showsInfor(msg)
                End If

            Next
        Catch ex As Exception
            ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", ex.ToString, Me.Text)
            Return False
        End Try

        Return True
    End Function

    Dim strSQLs() As String
    Dim tmpSTR As String
    '在窗体中显示返回信息函数
    Private Sub showsInfor(ByVal Infor As String)
        RichTextBoxInfor.Text += Infor
        '设置当前插入点到文本结尾 
        RichTextBoxInfor.SelectionStart = RichTextBoxInfor.Text.Length
        '让插入点所在行显示到编辑区的可视范围 
        RichTextBoxInfor.ScrollToCaret()
        '将焦点自动设置到富文本编辑器上
        RichTextBoxInfor.Focus()
    End Sub

End Class
