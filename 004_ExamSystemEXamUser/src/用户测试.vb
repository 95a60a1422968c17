Imports ExamSystem.Variables
Public Class 用户测试
    ''' <summary>
    ''' 本地数据库连接字符串
    ''' </summary>
    ''' <remarks></remarks>
    Public ConnstrUserStr As New ExamSystem.Variables.ExamSystemConnUser
    Public 用户试卷OneselfID As String  '试卷ID
    Dim 知识点FatherID As String
    Dim FatherID() As String
    ''' <summary>
    ''' Position in FatherID of the question shown; -1 means none yet, so the first 下一道题 click shows
    ''' entry 0.
    ''' </summary>
    Dim I As String
    Dim 年级OneselfID As String
    Dim crakdata As New ExamSystem.Dataset.ExamSystemInDeDataDataset
    Dim ExamSystemDataSet As New ExamSystem.DataUpdate.ExamSystemDataSet
    Dim 用户试卷TableAdapter As New ExamSystem.DataUpdate.ExamSystemDataSetTableAdapters.用户试卷TableAdapter
    Dim 用户试卷BindingSource As New BindingSource
    Private Sub 用户测试_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Reset on each load so navigation restarts before the first question.
        I = -1
        Get用户试卷(用户试卷OneselfID)
        Try
            '数据绑定（绑定显示）
            UltraTextEditor试卷名称.DataBindings.Add("text", 用户试卷BindingSource, "试卷名称")
            UltraTextEditor年份.DataBindings.Add("text", 用户试卷BindingSource, "年份")
            UltraTextEditor年级.DataBindings.Add("value", 用户试卷BindingSource, "年级")
            UltraTextEditor试卷类别.DataBindings.Add("text", 用户试卷BindingSource, "试卷类别")
            UltraTextEditor命题人.DataBindings.Add("text", 用户试卷BindingSource, "命题人")
            UltraTextEditor测试时间.DataBindings.Add("Value", 用户试卷BindingSource, "测试时间")
            UltraTextEditor试卷题数.DataBindings.Add("Value", 用户试卷BindingSource, "试卷题数")
            UltraTextEditor测试目标.DataBindings.Add("text", 用户试卷BindingSource, "测试目标")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' 获取用户试卷
    ''' </summary>
    ''' <param name="FatherID"></param>
    ''' <remarks></remarks>
    Private Sub Get用户试卷(ByVal FatherID As String)
        ' Despite its name, the parameter is the paper's own id here.
        Me.用户试卷TableAdapter.FillByOneselfID(Me.ExamSystemDataSet.用户试卷, FatherID)
        Me.用户试卷BindingSource.DataSource = Me.ExamSystemDataSet
        Me.用户试卷BindingSource.DataMember = "用户试卷"
        ' The paper's grade picks the question table, and its ID列表 holds its questions' ids.
        For Each 试卷 As DataRow In Me.ExamSystemDataSet.用户试卷.Rows
            年级OneselfID = 试卷("年级OneselfID").ToString
            ' ID列表 is split on ";" into FatherID, which the buttons walk in order; with several
            ' rows, the last row's grade and list stay.
            Me.FatherID = ExamSystem.Function.ExamSystemStr.ReturnArray(试卷("ID列表").ToString, ";")
        Next
    End Sub

    Private Sub UltraButton下一道题_Click(sender As Object, e As EventArgs) Handles UltraButton下一道题.Click
        If FatherID(I + 1) Is Nothing Then
            MsgBox("最后一条记录!!")
        Else
            I = I + 1
            Get用户试题库(FatherID(I))
        End If
    End Sub

    Private Sub UltraButton上一道题_Click(sender As Object, e As EventArgs) Handles UltraButton上一道题.Click
        If I <= 0 Then
            MsgBox("第一条记录!!")
        Else
            I = I - 1
            Get用户试题库(FatherID(I))
        End If
    End Sub
    Private Sub Get用户试题库(OneselfID As String)
        Dim dataset1 As New System.Data.DataSet
        Dim SQLStr As String = Nothing
        Dim SQLCommand As String
        ' The paper's grade picks one per-grade table, for example "CZ08" gives 用户试题库c8; the same
        ' name is used to read the result table.
        Select Case 年级OneselfID
            Case "XX01"
                SQLStr = "用户试题库c1"
            Case "XX02"
                SQLStr = "用户试题库c2"
            Case "XX03"
                SQLStr = "用户试题库c3"
            Case "XX04"
                SQLStr = "用户试题库c4"
            Case "XX05"
                SQLStr = "用户试题库c5"
            Case "XX06"
                SQLStr = "用户试题库c6"
            Case "CZ07"
                SQLStr = "用户试题库c7"
            Case "CZ08"
                SQLStr = "用户试题库c8"
            Case "CZ09"
                SQLStr = "用户试题库c9"
            Case "GZ01"
                SQLStr = "用户试题库g1"
            Case "GZ02"
                SQLStr = "用户试题库g2"
            Case "GZ03"
                SQLStr = "用户试题库g3"
            Case "ZK01"
                SQLStr = "用户试题库ZK"
            Case "GK01"
                SQLStr = "用户试题库gk"
        End Select

        ' Doubling single quotes keeps the id inside the quoted literal; the table name is
        ' bracketed.
        SQLCommand = "SELECT  [FatherID],[OneselfID],[添加人FatherID],[题型],[难度],[适用级别],[添加日期],[添加用户],[添加人姓名],[标题],[试题内容预览],[试题内容],[所属试卷名],[提取次数],[提取日期],[推荐程度],[选取标志],[屏蔽标志],[日期],[试题资料],[知识点Father],[文件名],[文件名类型]  FROM  [" & SQLStr & "] where OneselfID='" & Replace(OneselfID, "'", "''") & "'"

        With crakdata
            .SqlRemoteCommand = Nothing '设置远程数据库选项
            .SqlLocalCommand.CommandText = SQLCommand '设置执行的SQL命令
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = SQLStr
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        dataset1 = crakdata.RetrunDataSet
        ' The question's document is unpacked from its archive and shown, as 复习重点 shows a key point.
        Dim Row As DataRow = dataset1.Tables(SQLStr).Rows(0)
        ' A blank page is loaded and waited on until ReadyState 4 so the old question is released
        ' before its temp files are cleared.
        Me.AxWebBrowser试题内容.Navigate("about:blank")
        Do While Me.AxWebBrowser试题内容.ReadyState <> 4
            Application.DoEvents()
        Loop
        ExamSystem.Function.ExamSystemFileOperation.DeleteDirFile(ConnstrUserStr.RarTemp, False)
        ExamSystem.Function.ExamSystemFileOperation.DeleteDirFile(ConnstrUserStr.OfficeFileTemp, False)
        ' 试题内容 holds the archive bytes, written under its 文件名 so the unpacker can find it.
        IO.File.WriteAllBytes(ConnstrUserStr.RarTemp & Row("文件名"), Row("试题内容"))
        Dim WordFile As String = New ExamSystem.Function.WinRar().WrarDecompression(ConnstrUserStr.RarTemp, ConnstrUserStr.OfficeFileTemp, Row("文件名"), Row("文件名类型").ToString)
        ' The unpacked file is turned into HTML under HtmlTemp and shown in place of the blank
        ' page.
        Me.AxWebBrowser试题内容.Navigate(ExamSystem.Function.ExamSystemFileOperation.GetHtml(ConnstrUserStr.HtmlTemp, WordFile))
    End Sub

    Private Sub UltraButton开始测试_Click(sender As Object, e As EventArgs) Handles UltraButton开始测试.Click

    End Sub

    Private Sub UltraButton完成测试_Click(sender As Object, e As EventArgs) Handles UltraButton完成测试.Click
        ' Closes the form without saving anything.
        Me.Close()
    End Sub
End Class
