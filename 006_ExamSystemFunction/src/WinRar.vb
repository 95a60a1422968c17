' Wraps the WinRAR command-line program to pack one file into a password-protected archive and to
' unpack it again. WrarCompression names the archive after the source file and also uses that name
' as the password. WrarDecompression passes the archive name as the password, so the two match.
' Both shared helpers find WinRAR through GetRegWinRARPath and stop with a message box when it or
' the input file is missing. Both also block until WinRAR exits. Each public function then calls
' DeleteDirFile on a temporary folder.
Imports System
Imports System.IO
Imports System.Management
Imports System.Security.Cryptography
Imports System.Diagnostics
Imports ExamSystem.Encryption

Public Class WinRar

#Region "生成方法"

    ''' <summary>
    ''' Returns the archive name rather than its full path, or Nothing when no archive appeared in
    ''' RarTemp. Example: WordFile "C:\t\exam1.doc" gives "exam1.rar" as both the archive name and
    ''' the password.
    ''' </summary>
    Public Function WrarCompression(ByVal RarTemp As String, ByVal OfficeFileTemp As String, ByVal WordFile As String)
        Dim RarTmp As String
        RarTmp = RarTemp '生成压缩文件 路径
        Dim WinRarFilename As String
        WinRarFilename = Path.GetFileNameWithoutExtension(WordFile) & ".rar"     '压缩下的rar文件名称
        '生成压缩文件
        RarCreateFile(WordFile, WinRarFilename, WinRarFilename, RarTmp) '通过 WinRar命令行生成一个 rar文件  
        ' When no archive was produced, Nothing is returned and the buffer files are kept.
        If Not File.Exists(Path.Combine(RarTmp, WinRarFilename)) Then
            Return Nothing
        End If
        '删除生成的缓冲文件
        ExamSystemFileOperation.DeleteDirFile(OfficeFileTemp, False)

        Return WinRarFilename
    End Function

    Public Function WrarDecompression(ByVal RarTemp As String,
                                      ByVal OfficeFileTemp As String,
                                      ByVal WinRarFile As String,
                                      ByVal FileType As String
                                  ) As Object
        Dim DecodeRar As String
        Dim OfficeFileString As String = Nothing
        DecodeRar = RarTemp
        ' Plain concatenation means RarTemp needs a trailing separator. Output goes to the drive
        ' root of OfficeFileTemp, e.g. "D:\exam\tmp\" gives "D:\".
        RarDSFile(DecodeRar & WinRarFile, WinRarFile, Path.GetPathRoot(OfficeFileTemp).Replace(Path.DirectorySeparatorChar, "\"c))  '解压缩rar文件程序 

        Dim AFilesString As String() = Directory.GetFiles(OfficeFileTemp)
        Dim i As Integer = 0
        Select Case FileType
            Case "DOC文档"
                ' OfficeFileTemp is concatenated directly, so it needs a trailing separator. The
                ' path is built from the archive name without checking that the file exists.
                OfficeFileString = OfficeFileTemp & Path.GetFileNameWithoutExtension(WinRarFile) & ".doc"
            Case "PPT文档"
                OfficeFileString = OfficeFileTemp & Path.GetFileNameWithoutExtension(WinRarFile) & ".PPT"

            Case Else
                i = 0
                ' Each pass overwrites OfficeFileString, so the result is the last file GetFiles
                ' returns. An empty folder leaves Nothing.
                For Each x As String In AFilesString
                    AFilesString(i) = x
                    OfficeFileString = AFilesString(i)
                    i = i + 1
                Next
        End Select

        '删除生成的缓冲文件

        ExamSystemFileOperation.DeleteDirFile(RarTemp, False)

        Return OfficeFileString
    End Function

    Public Shared Sub RarCreateFile(ByVal SourRarPathFileName As String, ByVal RarFilePass As String,
                            ByVal OputRarFileName As String, ByVal OutRarPath As String)
        '   SourRarPathFileName 生成压缩包file 路径与文件名：    D:\Test\DicMdisc.mdf
        '   RarFilePass 设置压缩密码
        '   OputRarFileName 设置生成的压缩rar文件名、压缩目录名：    "dic.rar"
        '   OutRarPath 输出压缩包目录：C:\test

        ' 得到WinRar注册信息
        Dim WinRarPath As Object


        ' 压缩成rar

        WinRarPath = ExamSystemFileOperation.GetRegWinRARPath
        If WinRarPath = Nothing Then
            MsgBox("你未安装winrar！！")
            Exit Sub
        End If
        If SourRarPathFileName = Nothing Or File.Exists(SourRarPathFileName) = False Then
            MsgBox("待压缩文件不存在！！")
            Exit Sub
        End If

        Try
            Dim WinRarPath1 As String = WinRarPath
            ' The archive name is relative, so WinRAR writes it into the working directory set
            ' below. "--" ends switch parsing. RarDSFile wraps the password in the same "-p[...]"
            ' form.
            Dim strCmd As String = " a   ""-p[" & RarFilePass & "]""  -- """ & OputRarFileName & """ """ & SourRarPathFileName & """"
            Dim psi As New ProcessStartInfo
            psi.FileName = WinRarPath
            psi.Arguments = strCmd
            psi.WindowStyle = ProcessWindowStyle.Hidden    '不显示
            psi.WorkingDirectory = OutRarPath.Replace("\"c, Path.DirectorySeparatorChar)
            Using proc As New Process
                proc.StartInfo = psi
                proc.Start()
                ' Spins until WinRAR exits, so WrarCompression can test for the archive as soon as
                ' this returns.
                While (Not proc.HasExited)
                End While
            End Using
        Catch ex As Exception
            ' Failures are only logged, so callers see them only as a missing archive.
            ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", ex.ToString, "ExamSystemFileOperation")
        End Try
    End Sub

    ''' <summary>
    ''' 使用WinRar命令解缩文件
    ''' </summary>
    ''' <param name="SourRarPathFileName">需解缩文件，指定解缩后文件目录名</param>
    ''' <param name="RarFilePass">解缩密码</param>
    Public Shared Sub RarDSFile(ByVal SourRarPathFileName As String, ByVal RarFilePass As String, ByVal OutRarPath As String)
        '参数： 
        '   SourRarPathFileName 解缩rar文件file  路径与文件名
        '   RarFilePass 压缩文件密码
        '   OutRarPath 解缩后的文件  路母：       "d:\"

        Dim WinRarPath As String
        Dim strCmd As String
        Dim proc As Process = Nothing

        ' 得到WinRar注册信息
        WinRarPath = ExamSystemFileOperation.GetRegWinRARPath()  '解压缩rar文件程序

        If WinRarPath = Nothing Then
            MsgBox("你未安装winrar！！")
            Exit Sub
        End If
        If SourRarPathFileName = Nothing Or File.Exists(SourRarPathFileName) = False Then
            MsgBox("解缩文件不存在！！")
            Exit Sub
        End If

        Try
            ' OutRarPath is quoted like the other paths, its closing backslash doubled so it does not escape the quote.
            strCmd = " X   ""-p[" & RarFilePass & "]""  -- """ & SourRarPathFileName & """ """ & OutRarPath & "\"""

            Dim psi As New ProcessStartInfo
            psi.FileName = WinRarPath
            psi.Arguments = strCmd
            psi.WindowStyle = ProcessWindowStyle.Hidden    '不显示
            proc = New Process
            proc.StartInfo = psi
            proc.Start()
            ' Waits for extraction to finish, so WrarDecompression lists the folder afterwards.
            While (Not proc.HasExited)
            End While
        Catch ex As Exception
            ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", ex.ToString, "ExamSystemFileOperation")
        Finally
            ' proc is still Nothing if the failure came before it was created.
            If proc IsNot Nothing Then proc.Dispose()
        End Try
    End Sub

#End Region

End Class
