' Shows an answer file from a byte array in an embedded browser so it can be edited, then packs it
' back into the same public byte array. The caller sets 分析文件data, 分析文件WinRarFile and FileType
' before the form loads. On load, the bytes are written to a temp archive and extracted to the
' Office temp folder, and the extracted file is opened in the browser. The browser's navigation
' event keeps the hosted document in oDocument. The finish button saves that document,
' recompresses the file and reloads 分析文件data for the caller.
Imports Microsoft.Office.Interop
Public Class 答案分析
    Public 分析文件data() As Byte
    Public 分析文件WinRarFile As String
    Public FileType As String
    Public ConnstrUserStr As New Variables.ExamSystemConnUser

    Private oDocument
    Private 分析文件名WordFile As String
    Private FileSize As Integer

    Private Sub 答案分析_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        SaveWordFromSqlserver()
    End Sub

    Private Sub SaveWordFromSqlserver()
        ' Loads a blank page and waits until it completes, so the browser control is ready before
        ' the real file is opened.
        AxWebBrowser答案分析.Navigate("about:blank")
        '加入下面语句
        While AxWebBrowser答案分析.ReadyState <> SHDocVw.tagREADYSTATE.READYSTATE_COMPLETE
            Application.DoEvents()
        End While

        ' Both temp folders are cleared first because FileMode.CreateNew throws if the archive
        ' file already exists.
        [Function].ExamSystemFileOperation.DeleteDirFile(ConnstrUserStr.RarDaTemp, False)
        [Function].ExamSystemFileOperation.DeleteDirFile(ConnstrUserStr.OfficeFileDATemp, False)
        '读入试卷
        Dim 文件nFS As System.IO.FileStream = New System.IO.FileStream(ConnstrUserStr.RarDaTemp + 分析文件WinRarFile, System.IO.FileMode.CreateNew)
        Dim 文件nBR As System.IO.BinaryWriter = New System.IO.BinaryWriter(文件nFS)
        文件nBR.Write(分析文件data)
        文件nBR.Close()
        Dim winrar As New [Function].WinRar
        分析文件名WordFile = winrar.WrarDecompression(ConnstrUserStr.RarDaTemp,
                                               ConnstrUserStr.OfficeFileDATemp, 分析文件WinRarFile, FileType)
        AxWebBrowser答案分析.Navigate(分析文件名WordFile)
    End Sub


    Private Sub UltraButton完成_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton完成.Click
        Dim objMiss1 As Object = System.Reflection.Missing.Value
        Dim WordDoc As New Word.Document
        ' Uses the document captured by NavigateComplete2, so the Word file must have finished
        ' loading first.
        WordDoc = oDocument
        ' Save has to come before the blank navigation, because that navigation replaces
        ' oDocument.
        WordDoc.Save()
        AxWebBrowser答案分析.Navigate("about:blank")
        '加入下面语句
        While AxWebBrowser答案分析.ReadyState <> SHDocVw.tagREADYSTATE.READYSTATE_COMPLETE
            Application.DoEvents()
        End While
        '压缩RAR
        Dim winrar As New [Function].WinRar
        分析文件WinRarFile = winrar.WrarCompression(ConnstrUserStr.RarDaTemp,
                                                     ConnstrUserStr.OfficeFileDATemp, 分析文件名WordFile)
        '读入试卷
        Dim 文件FS As System.IO.FileStream =
            New System.IO.FileStream(ConnstrUserStr.RarDaTemp + 分析文件WinRarFile, System.IO.FileMode.Open)
        Dim 文件BR As System.IO.BinaryReader = New System.IO.BinaryReader(文件FS)
        FileSize = 文件FS.Length
        分析文件data = 文件BR.ReadBytes(FileSize)
        文件BR.Close()
        '上传试卷
        Dim SQLstream As New System.IO.FileStream(ConnstrUserStr.RarDaTemp + 分析文件WinRarFile,
                                                  System.IO.FileMode.Open, System.IO.FileAccess.Read)
        分析文件data = New [Byte](CInt(SQLstream.Length - 1)) {}

        SQLstream.Read(分析文件data, 0, Convert.ToInt32(SQLstream.Length))
        SQLstream.Close()

        Me.Close()
    End Sub


    Private Sub AxWebBrowser答案分析_Enter(sender As Object, e As System.EventArgs) Handles AxWebBrowser答案分析.Enter
    End Sub

    Private Sub AxWebBrowser答案分析_NavigateComplete2(ByVal sender As Object, ByVal e As AxSHDocVw.DWebBrowserEvents2_NavigateComplete2Event) Handles AxWebBrowser答案分析.NavigateComplete2
        Dim o As Object = e.pDisp
        ' Reads Document by late binding from the frame that just navigated, and replaces the
        ' value on every navigation.
        oDocument = o.GetType().InvokeMember("Document", System.Reflection.BindingFlags.GetProperty, Nothing, o, Nothing)
        e.pDisp = Me.AxWebBrowser答案分析.Application
    End Sub
End Class
