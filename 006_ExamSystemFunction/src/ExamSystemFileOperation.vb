Imports System.IO
Imports System.Text
Imports Microsoft.Win32

Public Class ExamSystemFileOperation

    '把出错信息追加到程序目录下的文本文件
    Public Shared Sub SaveTxt(ByVal FileName As String, ByVal ErrorText As String, ByVal FormName As String)
        Try
            Dim errInfo As New StringBuilder
            errInfo.AppendLine("*************** FAQ发生错误代码信息***************")
            errInfo.AppendLine("出错时间: " & Date.Now)
            errInfo.AppendLine("出错窗体: " & FormName)
            errInfo.AppendLine("出错信息: " & ErrorText)
            File.AppendAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, FileName), errInfo.ToString)
        Catch
        End Try
    End Sub

    '清空文件夹，保留文件夹本身；Flag为True时连同子文件夹一起删除
    Public Shared Sub DeleteDirFile(ByVal DirPath As String, ByVal Flag As Boolean)
        If Not Directory.Exists(DirPath) Then Exit Sub
        For Each FileName As String In Directory.GetFiles(DirPath)
            File.Delete(FileName)
        Next
        If Flag Then
            For Each SubDir As String In Directory.GetDirectories(DirPath)
                Directory.Delete(SubDir, True)
            Next
        End If
    End Sub

    '文件夹不存在时建立
    Public Shared Sub DirectoryExists(ByVal DirPath As String)
        If Not Directory.Exists(DirPath) Then Directory.CreateDirectory(DirPath)
    End Sub

    '返回文件大小
    Public Shared Function RetrunFileSize(ByVal FileName As String) As String
        Dim Size As Double = New FileInfo(FileName).Length
        If Size < 1024 Then Return Size & " B"
        If Size < 1024 * 1024 Then Return Format(Size / 1024, "0.00") & " KB"
        Return Format(Size / 1024 / 1024, "0.00") & " MB"
    End Function

    '隐藏文件夹
    Public Shared Sub DirectoryHide(ByVal DirPath As String)
        Dim Dir As New DirectoryInfo(DirPath)
        Dir.Attributes = Dir.Attributes Or FileAttributes.Hidden
    End Sub

    '把Office文档转换为HtmlPath下的网页，返回网页文件
    Public Shared Function GetHtml(ByVal HtmlPath As String, ByVal OfficeFile As String) As String
        DirectoryExists(HtmlPath)
        'soffice 是另一程序：路径用本机分隔符，目录去掉结尾分隔符（否则它转义了右引号）
        HtmlPath = HtmlPath.Replace("\"c, Path.DirectorySeparatorChar).TrimEnd(Path.DirectorySeparatorChar)
        OfficeFile = OfficeFile.Replace("\"c, Path.DirectorySeparatorChar)
        Dim psi As New ProcessStartInfo("soffice", "--headless --convert-to html --outdir """ & HtmlPath & """ """ & OfficeFile & """")
        psi.UseShellExecute = False
        psi.WindowStyle = ProcessWindowStyle.Hidden
        Process.Start(psi).WaitForExit()
        Return Path.Combine(HtmlPath, Path.GetFileNameWithoutExtension(OfficeFile) & ".html")
    End Function

    '关闭所有可能运行的word进程
    Public Shared Sub KillOffice()
        For Each proc As Process In Process.GetProcessesByName("WINWORD")
            proc.Kill()
        Next
    End Sub

    '得到WinRar注册信息
    Public Shared Function GetRegWinRARPath() As String
        Dim Key As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\App Paths\WinRAR.exe")
        If Key Is Nothing Then Return Nothing
        Return Key.GetValue("")
    End Function
End Class
