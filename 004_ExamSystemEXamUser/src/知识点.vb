Imports System.IO
Imports Infragistics.Win.UltraWinTree
Imports ExamSystem.Variables
Imports ExamSystem.Dataset
Imports ExamSystem.DataUpdate
Imports ExamSystem.[Function]

''' <summary>
''' The knowledge points (试题资料='资料') filed under one 用户试题分类 category. The client's 应用 sets
''' ConnstrUserStr and 用户试题分类OneselfID before Show, because Load reads both.
''' </summary>
Public Class 知识点
    Public ConnstrUserStr As New ExamSystemConnUser
    Public 用户试题分类OneselfID As String
    Private 用户试题库 As String
    Private 试题OneselfID As String
    Private 试题标题 As String
    Private WinRarFile As String
    Private WordFile As String
    Private FileData() As Byte
    Private FileType As String
    Private ExamSystemDataSet As New ExamSystemDataSet
    Private 用户试题分类TableAdapter As New ExamSystemDataSetTableAdapters.用户试题分类TableAdapter

    Private Sub 知识点_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The first 7 characters of the category are its grade, which picks the question table.
        Select Case Mid(用户试题分类OneselfID, 1, 7)
            Case "CX10011"
                用户试题库 = "用户试题库c1"
            Case "CX10021"
                用户试题库 = "用户试题库c2"
            Case "CX10031"
                用户试题库 = "用户试题库c3"
            Case "CX10041"
                用户试题库 = "用户试题库c4"
            Case "CX10051"
                用户试题库 = "用户试题库c5"
            Case "CX10061"
                用户试题库 = "用户试题库c6"
            Case "CX10071"
                用户试题库 = "用户试题库c7"
            Case "CX10081"
                用户试题库 = "用户试题库c8"
            Case "CX10091"
                用户试题库 = "用户试题库c9"
            Case "CX10101", "CX10102", "CX10103"
                用户试题库 = "用户试题库ZK"
            Case "GZ20011"
                用户试题库 = "用户试题库g1"
            Case "GZ20021"
                用户试题库 = "用户试题库g2"
            Case "GZ20031"
                用户试题库 = "用户试题库g3"
            Case "GZ20041", "GZ20042", "GZ20043"
                用户试题库 = "用户试题库gk"
        End Select
        用户试题分类TableAdapter.Fill(ExamSystemDataSet.用户试题分类)
        LoadNodes(Nothing)
        Get用户试题库(用户试题分类OneselfID)
    End Sub

    ''' <summary>
    ''' The roots are the children of 用户试题分类OneselfID; deeper levels load on expand.
    ''' </summary>
    Private Sub LoadNodes(ByVal ParentNode As UltraTreeNode)
        Dim treeNode As UltraTreeNode
        Dim dv As DataView
        If ParentNode Is Nothing Then
            Me.UltraTree.Nodes.Clear()
            dv = ExamSystemDV.GetDataView("FatherID='" & 用户试题分类OneselfID & "'", "用户试题分类", ExamSystemDataSet, "DS")
            For i = 0 To dv.Count - 1
                treeNode = Me.UltraTree.Nodes.Add(dv.Item(i).Row("OneselfID").ToString, dv.Item(i).Row("名称").ToString)
                treeNode.DataKey = dv.Item(i).Row("OneselfID").ToString
            Next
        Else
            ParentNode.Nodes.Clear()
            dv = ExamSystemDV.GetDataView("FatherID='" & ParentNode.DataKey & "'", "用户试题分类", ExamSystemDataSet, "DS")
            For i = 0 To dv.Count - 1
                treeNode = ParentNode.Nodes.Add(dv.Item(i).Row("OneselfID").ToString, dv.Item(i).Row("名称").ToString)
                treeNode.DataKey = dv.Item(i).Row("OneselfID").ToString
            Next
        End If
    End Sub

    ''' <summary>
    ''' Lists the knowledge points of one category in the grid. An unknown grade leaves the grid as
    ''' it was.
    ''' </summary>
    Private Sub Get用户试题库(ByVal 试题分类OneselfID As String)
        If 用户试题库 = Nothing Then Exit Sub
        Dim InUpDelSelClass As New ExamSystemInDeDataDataset()
        With InUpDelSelClass
            .SqlRemoteCommand = Nothing
            .SqlLocalCommand.CommandText = "SELECT [OneselfID],[标题],[文理],[添加人姓名],[文件名],[文件名类型],[试题内容] FROM [" & 用户试题库 & "] where [试题分类OneselfID]=@试题分类OneselfID and [试题资料]='资料'"
            .SqlLocalCommand.Parameters.Add("@试题分类OneselfID", SqlDbType.NVarChar, 50)
            .SqlLocalCommand.Parameters("@试题分类OneselfID").Value = 试题分类OneselfID
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = 用户试题库
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        Me.UltraGrid知识点.DataSource = InUpDelSelClass.RetrunDataSet()
    End Sub

    Private Sub UltraGrid知识点_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid知识点.InitializeLayout
        Me.UltraGrid知识点.DisplayLayout.Bands(0).Columns("OneselfID").Hidden = True
        Me.UltraGrid知识点.DisplayLayout.Bands(0).Columns("标题").Width = 200
        Me.UltraGrid知识点.DisplayLayout.Bands(0).Columns("文件名").Hidden = True
        Me.UltraGrid知识点.DisplayLayout.Bands(0).Columns("文件名类型").Hidden = True
        Me.UltraGrid知识点.DisplayLayout.Bands(0).Columns("试题内容").Hidden = True
    End Sub

    Private Sub UltraTree_AfterActivate(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTree.NodeEventArgs) Handles UltraTree.AfterActivate
        Me.UltraTile1.Caption = "知识点:" & e.TreeNode.Text
        Call Get用户试题库(e.TreeNode.Key)
    End Sub

    Private Sub UltraTree_BeforeExpand(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTree.CancelableNodeEventArgs) Handles UltraTree.BeforeExpand
        Call LoadNodes(e.TreeNode)
    End Sub

    ''' <summary>
    ''' Opens the chosen knowledge point in the browser, as 复习重点 does.
    ''' </summary>
    Private Sub UltraGrid知识点_BeforeSelectChange(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeSelectChangeEventArgs) Handles UltraGrid知识点.BeforeSelectChange
        If Not (Me.UltraGrid知识点.ActiveRow Is Nothing) Then
            Dim rowindex As Integer = Me.UltraGrid知识点.ActiveRow.Index
            Me.试题OneselfID = Me.UltraGrid知识点.Rows(rowindex).Cells("OneselfID").Value
            Me.试题标题 = Me.UltraGrid知识点.Rows(rowindex).Cells("标题").Value.ToString
            Me.FileType = Me.UltraGrid知识点.Rows(rowindex).Cells("文件名类型").Value.ToString
            Me.WinRarFile = Me.UltraGrid知识点.Rows(rowindex).Cells("文件名").Value
            Me.FileData = Me.UltraGrid知识点.Rows(rowindex).Cells("试题内容").Value
            Call SaveWordFromSqlserver()
        End If
    End Sub

    Private Sub SaveWordFromSqlserver()
        Me.AxWebBrowser知识点.Navigate("about:blank")
        Do While Me.AxWebBrowser知识点.ReadyState <> 4
            Application.DoEvents()
        Loop
        Call ExamSystemFileOperation.DeleteDirFile(Me.ConnstrUserStr.RarZsdTemp, False)
        Call ExamSystemFileOperation.DeleteDirFile(Me.ConnstrUserStr.OfficeFileZsdTemp, False)
        Dim fs As New FileStream(Me.ConnstrUserStr.RarZsdTemp & Me.WinRarFile, FileMode.CreateNew)
        Dim bw As New BinaryWriter(fs)
        bw.Write(Me.FileData)
        bw.Close()
        Dim WinRar As New WinRar
        Me.WordFile = WinRar.WrarDecompression(Me.ConnstrUserStr.RarZsdTemp, Me.ConnstrUserStr.OfficeFileZsdTemp, Me.WinRarFile, FileType)
        Me.AxWebBrowser知识点.Navigate(ExamSystemFileOperation.GetHtml(Me.ConnstrUserStr.HtmlZsdTemp, Me.WordFile))
    End Sub

    ''' <summary>
    ''' Files the chosen knowledge point under one of the user's 复习重点 categories.
    ''' </summary>
    Private Sub UltraButton加入复习重点_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton加入复习重点.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
            Return
        End If
        If Me.试题OneselfID = Nothing Then
            MsgBox("请选择知识点!!", MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        Dim frm As New 选取分类
        With frm
            .ConnstrUserStr = ConnstrUserStr
            .用户试题库 = 用户试题库
            .试题标题 = 试题标题
            .试题OneselfID = 试题OneselfID
            .ShowDialog()
        End With
    End Sub

    Private Sub UltraButton退出_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton退出.Click
        Me.Close()
    End Sub

End Class
